Imports System.Data.SqlClient
Imports System.Data


'''-----------------------------------------------------------------------------
''' Project	 : ERP
''' Class	 : AlVentaLin
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' <para>Clase AlVentaLin.</para>
''' <para> Propiedades: NO MODIFICAR ENTRE ETIQUETAS</para>
''' </summary>
''' <remarks>
''' </remarks>
'''-----------------------------------------------------------------------------
Public Class AlVentaLin

#Region " Propiedades y Variables "

    ''' <summary>
    ''' cadena de conexion para la clase
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared cadenaConexion As String = ""

    ''' <summary>
    ''' Cadena de select completo de la clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared CadenaSelect As String = "SELECT * FROM AlVentaLin"

    ''' <summary>
    ''' AjustarAncho
    ''' </summary>
    ''' <param name="cadena"></param>
    ''' <param name="ancho"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ajustarAncho(ByVal cadena As String, ByVal ancho As Integer) As String

        ' If cadena is Nothing, the & below treats it as an empty string, so the result is ""
        ' instead of an exception. Padding first guarantees Substring never runs past the end. For
        ' example, "ABC" with ancho 5 becomes "ABC  ", is cut to five characters and trims back to
        ' "ABC", while a 120-character text keeps only its first 100 characters.
        Dim relleno As New System.Text.StringBuilder(New String(" "c, ancho)) ' creamos una cadena de "ancho" cantidad de espacios.
        ' Trim also strips leading spaces, so a value read through a getter that uses this helper
        ' can differ from what was assigned even when it is shorter than ancho.
        Return (cadena & relleno.ToString).Substring(0, ancho).Trim() ' le agrego a la cadena pasada un monton de espacios y luego me quedo con el largo de "ancho" caracteres.

    End Function

    ''' <summary>
    ''' Propiedad: idAlVentaLin
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidAlVentaLin"
    ''' <summary>
    ''' Key of the line. Actualizar() and Borrar() build their SELECT from it, and the UPDATE and
    ''' DELETE commands match rows on this column.
    ''' </summary>
    Private _idAlVentaLin As Integer

    Public Property idAlVentaLin() As Integer
        Get
            Return _idAlVentaLin
        End Get
        Set(ByVal Value As Integer)
            _idAlVentaLin = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idAlVenta
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidAlVenta"
    ''' <summary>
    ''' Set by the parameterized constructor from pAlVenta. It is stored and written back like any
    ''' other column; nothing in this class checks it.
    ''' </summary>
    Private _idAlVenta As Integer

    Public Property idAlVenta() As Integer
        Get
            Return _idAlVenta
        End Get
        Set(ByVal Value As Integer)
            _idAlVenta = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: Orden
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadOrden"
    Private _Orden As String

    Public Property Orden() As String
        Get
            ' Never returns Nothing: an unset or all-space value reads as "". AlVentaLin2Row
            ' relies on that to detect the empty case and write 0 instead.
            Return ajustarAncho(_Orden, 100)
        End Get
        Set(ByVal Value As String)
            _Orden = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idMaterial
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidMaterial"
    Private _idMaterial As Integer

    Public Property idMaterial() As Integer
        Get
            Return _idMaterial
        End Get
        Set(ByVal Value As Integer)
            _idMaterial = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idCntFacturable
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidCntFacturable"
    Private _idCntFacturable As Integer

    Public Property idCntFacturable() As Integer
        Get
            Return _idCntFacturable
        End Get
        Set(ByVal Value As Integer)
            _idCntFacturable = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: DesLinea
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadDesLinea"
    Private _DesLinea As String

    Public Property DesLinea() As String
        Get
            Return _DesLinea
        End Get
        Set(ByVal Value As String)
            _DesLinea = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: Cantidad
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadCantidad"
    ''' <summary>
    ''' Starts at 1, so a line built with either constructor counts one unit until set.
    ''' row2AlVentaLin overwrites it, and a null database value becomes 0 there, not 1.
    ''' </summary>
    Private _Cantidad As Double = 1

    Public Property Cantidad() As Double
        Get
            Return _Cantidad
        End Get
        Set(ByVal Value As Double)
            _Cantidad = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: PreUni
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadPreUni"
    ''' <summary>
    ''' PreUni, Subtotal, DescPor, DescEur, IvaEuros and Total are independent stored values. No
    ''' property in this class computes one from another, so callers must keep them consistent
    ''' before saving.
    ''' </summary>
    Private _PreUni As Double = 0

    Public Property PreUni() As Double
        Get
            Return _PreUni
        End Get
        Set(ByVal Value As Double)
            _PreUni = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: Subtotal
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadSubtotal"
    Private _Subtotal As Double = 0

    Public Property Subtotal() As Double
        Get
            Return _Subtotal
        End Get
        Set(ByVal Value As Double)
            _Subtotal = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: DescPor
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadDescPor"
    ''' <summary>
    ''' Stored and saved as given; setting it does not change DescEur, Subtotal or Total.
    ''' </summary>
    Private _DescPor As Double = 0

    Public Property DescPor() As Double
        Get
            Return _DescPor
        End Get
        Set(ByVal Value As Double)
            _DescPor = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: DescEur
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadDescEur"
    Private _DescEur As Double = 0

    Public Property DescEur() As Double
        Get
            Return _DescEur
        End Get
        Set(ByVal Value As Double)
            _DescEur = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idTipIva
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidTipIva"
    Private _idTipIva As Integer

    Public Property idTipIva() As Integer
        Get
            Return _idTipIva
        End Get
        Set(ByVal Value As Integer)
            _idTipIva = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: IvaEuros
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadIvaEuros"
    ''' <summary>
    ''' Stored as given; this class derives it from nothing, not even idTipIva.
    ''' </summary>
    Private _IvaEuros As Double = 0

    Public Property IvaEuros() As Double
        Get
            Return _IvaEuros
        End Get
        Set(ByVal Value As Double)
            _IvaEuros = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: Total
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadTotal"
    ''' <summary>
    ''' Written to the Total column exactly as set; nothing here recomputes it from the other
    ''' amounts.
    ''' </summary>
    Private _Total As Double = 0

    Public Property Total() As Double
        Get
            Return _Total
        End Get
        Set(ByVal Value As Double)
            _Total = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: Observaciones
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadObservaciones"
    Private _Observaciones As String

    Public Property Observaciones() As String
        Get
            Return _Observaciones
        End Get
        Set(ByVal Value As String)
            _Observaciones = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idPedVentaLinea
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidPedVentaLinea"
    Private _idPedVentaLinea As Integer

    Public Property idPedVentaLinea() As Integer
        Get
            Return _idPedVentaLinea
        End Get
        Set(ByVal Value As Integer)
            _idPedVentaLinea = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idTipEstadoAlVentaLin
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidTipEstadoAlVentaLin"
    Private _idTipEstadoAlVentaLin As Integer

    Public Property idTipEstadoAlVentaLin() As Integer
        Get
            Return _idTipEstadoAlVentaLin
        End Get
        Set(ByVal Value As Integer)
            _idTipEstadoAlVentaLin = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: NombreTarifa
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadNombreTarifa"
    Private _NombreTarifa As String

    Public Property NombreTarifa() As String
        Get
            Return ajustarAncho(_NombreTarifa, 100)
        End Get
        Set(ByVal Value As String)
            _NombreTarifa = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: SeguimientoPrecio
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadSeguimientoPrecio"
    ''' <summary>
    ''' Same handling as Orden and NombreTarifa: the getter returns at most 100 characters, trimmed,
    ''' and "" for Nothing.
    ''' </summary>
    Private _SeguimientoPrecio As String

    Public Property SeguimientoPrecio() As String
        Get
            Return ajustarAncho(_SeguimientoPrecio, 100)
        End Get
        Set(ByVal Value As String)
            _SeguimientoPrecio = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idAlmacen
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidAlmacen"
    Private _idAlmacen As Integer

    Public Property idAlmacen() As Integer
        Get
            Return _idAlmacen
        End Get
        Set(ByVal Value As Integer)
            _idAlmacen = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: idTipEstadoStock
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadidTipEstadoStock"
    Private _idTipEstadoStock As Integer

    Public Property idTipEstadoStock() As Integer
        Get
            Return _idTipEstadoStock
        End Get
        Set(ByVal Value As Integer)
            _idTipEstadoStock = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Propiedad: EtiquetaGenerada
    ''' </summary>
    ''' <remarks></remarks>
#Region "PropiedadEtiquetaGenerada"
    ''' <summary>
    ''' Defaults to False. The Item setters and row2AlVentaLin fall back to False when the text
    ''' cannot be parsed.
    ''' </summary>
    Private _EtiquetaGenerada As Boolean

    Public Property EtiquetaGenerada() As Boolean
        Get
            Return _EtiquetaGenerada
        End Get
        Set(ByVal Value As Boolean)
            _EtiquetaGenerada = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Acceso a los campos por posicion
    ''' </summary>
    ''' <param name="index">Posicion del campo</param>
    ''' <remarks></remarks>
    Default Public Property Item(ByVal index As Integer) As String
        Get
            ' The positions 0 to 21 follow the same column order as row2AlVentaLin and the INSERT
            ' column list in Crear. Keep the three in step when a column is added or moved. Any
            ' other index reads as "".
            If index = 0 Then
                Return idAlVentaLin.ToString
            ElseIf index = 1 Then
                Return idAlVenta.ToString
            ElseIf index = 2 Then
                ' The Orden getter already returns a trimmed, non-null string, so this ToString
                ' cannot fail on an unset value.
                Return Orden.ToString
            ElseIf index = 3 Then
                Return idMaterial.ToString
            ElseIf index = 4 Then
                Return idCntFacturable.ToString
            ElseIf index = 5 Then
                ' Concatenating "" turns an unset (Nothing) description into an empty string.
                ' Calling ToString on Nothing would throw instead.
                Return DesLinea & ""
            ElseIf index = 6 Then
                ' Double.ToString uses the current culture, as does Double.Parse inside aDouble in
                ' the setter. A value read here and written back through Item therefore parses the
                ' same way, as long as the culture does not change in between.
                Return Cantidad.ToString
            ElseIf index = 7 Then
                Return PreUni.ToString
            ElseIf index = 8 Then
                Return Subtotal.ToString
            ElseIf index = 9 Then
                Return DescPor.ToString
            ElseIf index = 10 Then
                Return DescEur.ToString
            ElseIf index = 11 Then
                Return idTipIva.ToString
            ElseIf index = 12 Then
                Return IvaEuros.ToString
            ElseIf index = 13 Then
                Return Total.ToString
            ElseIf index = 14 Then
                Return Observaciones & ""
            ElseIf index = 15 Then
                Return idPedVentaLinea.ToString
            ElseIf index = 16 Then
                Return idTipEstadoAlVentaLin.ToString
            ElseIf index = 17 Then
                Return NombreTarifa.ToString
            ElseIf index = 18 Then
                Return SeguimientoPrecio.ToString
            ElseIf index = 19 Then
                Return idAlmacen.ToString
            ElseIf index = 20 Then
                Return idTipEstadoStock.ToString
            ElseIf index = 21 Then
                ' Yields "True" or "False", which Boolean.Parse in the setter accepts, so reading
                ' and writing back through Item keeps the flag.
                Return EtiquetaGenerada.ToString
            Else
                ' Unknown positions read as an empty string rather than raising an error, so a
                ' wrong index goes unnoticed.
                Return ""
            End If
        End Get
        Set(ByVal value As String)
            ' Writes never throw for the known positions: each numeric parse sits in a Try that
            ' falls back to 0 (False for index 21). Indexes outside 0 to 21 are silently ignored.
            If index = 0 Then
                Try
                    ' The leading "0" makes an empty or Nothing value parse as 0, and "15" becomes
                    ' "015", which is 15. A negative value such as "-5" becomes "0-5", fails to
                    ' parse and falls to the Catch, so it is stored as 0. A value too large for
                    ' Integer is stored as 0 the same way.
                    idAlVentaLin = Integer.Parse("0" & value)
                Catch ex As Exception
                    ' Fallback for text that is not a non-negative Integer; the field is set to 0
                    ' instead of keeping its previous value.
                    idAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = 1 Then
                Try
                    idAlVenta = Integer.Parse("0" & value)
                Catch ex As Exception
                    idAlVenta = Integer.Parse("0")
                End Try
            ElseIf index = 2 Then
                ' Strings are stored untouched here; truncation and trimming happen only when
                ' Orden is read.
                Orden = value
            ElseIf index = 3 Then
                Try
                    idMaterial = Integer.Parse("0" & value)
                Catch ex As Exception
                    idMaterial = Integer.Parse("0")
                End Try
            ElseIf index = 4 Then
                Try
                    idCntFacturable = Integer.Parse("0" & value)
                Catch ex As Exception
                    idCntFacturable = Integer.Parse("0")
                End Try
            ElseIf index = 5 Then
                DesLinea = value
            ElseIf index = 6 Then
                Try
                    ' aDouble returns 0 for "" and for Nothing, because VB compares Nothing equal
                    ' to "". Text that Double.Parse rejects in the current culture throws and is
                    ' caught below, so Cantidad becomes 0, not its default of 1.
                    Cantidad = aDouble(value)
                Catch ex As Exception
                    Cantidad = Double.Parse("0")
                End Try
            ElseIf index = 7 Then
                Try
                    PreUni = aDouble(value)
                Catch ex As Exception
                    PreUni = Double.Parse("0")
                End Try
            ElseIf index = 8 Then
                Try
                    Subtotal = aDouble(value)
                Catch ex As Exception
                    Subtotal = Double.Parse("0")
                End Try
            ElseIf index = 9 Then
                Try
                    DescPor = aDouble(value)
                Catch ex As Exception
                    DescPor = Double.Parse("0")
                End Try
            ElseIf index = 10 Then
                Try
                    DescEur = aDouble(value)
                Catch ex As Exception
                    DescEur = Double.Parse("0")
                End Try
            ElseIf index = 11 Then
                Try
                    idTipIva = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipIva = Integer.Parse("0")
                End Try
            ElseIf index = 12 Then
                Try
                    IvaEuros = aDouble(value)
                Catch ex As Exception
                    IvaEuros = Double.Parse("0")
                End Try
            ElseIf index = 13 Then
                Try
                    Total = aDouble(value)
                Catch ex As Exception
                    Total = Double.Parse("0")
                End Try
            ElseIf index = 14 Then
                Observaciones = value
            ElseIf index = 15 Then
                Try
                    idPedVentaLinea = Integer.Parse("0" & value)
                Catch ex As Exception
                    idPedVentaLinea = Integer.Parse("0")
                End Try
            ElseIf index = 16 Then
                Try
                    idTipEstadoAlVentaLin = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipEstadoAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = 17 Then
                NombreTarifa = value
            ElseIf index = 18 Then
                SeguimientoPrecio = value
            ElseIf index = 19 Then
                Try
                    idAlmacen = Integer.Parse("0" & value)
                Catch ex As Exception
                    idAlmacen = Integer.Parse("0")
                End Try
            ElseIf index = 20 Then
                Try
                    idTipEstadoStock = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipEstadoStock = Integer.Parse("0")
                End Try
            ElseIf index = 21 Then
                Try
                    ' Boolean.Parse accepts only "True" or "False", in any letter case and with
                    ' surrounding spaces. Values such as "1", "0" or "" throw and end in False.
                    EtiquetaGenerada = Boolean.Parse(value)
                Catch ex As Exception
                    EtiquetaGenerada = False
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Acceso a los campos por nombre
    ''' </summary>
    ''' <param name="index">Nombre del campo</param>
    ''' <remarks></remarks>
    Default Public Property Item(ByVal index As String) As String
        Get
            ' Same field order and conversions as the positional Item above. The name must match
            ' one of these literals for the comparison to succeed; any other name reads as "" and
            ' is ignored when written.
            If index = "idAlVentaLin" Then
                Return idAlVentaLin.ToString
            ElseIf index = "idAlVenta" Then
                Return idAlVenta.ToString
            ElseIf index = "Orden" Then
                Return Orden.ToString
            ElseIf index = "idMaterial" Then
                Return idMaterial.ToString
            ElseIf index = "idCntFacturable" Then
                Return idCntFacturable.ToString
            ElseIf index = "DesLinea" Then
                Return DesLinea & ""
            ElseIf index = "Cantidad" Then
                Return Cantidad.ToString
            ElseIf index = "PreUni" Then
                Return PreUni.ToString
            ElseIf index = "Subtotal" Then
                Return Subtotal.ToString
            ElseIf index = "DescPor" Then
                Return DescPor.ToString
            ElseIf index = "DescEur" Then
                Return DescEur.ToString
            ElseIf index = "idTipIva" Then
                Return idTipIva.ToString
            ElseIf index = "IvaEuros" Then
                Return IvaEuros.ToString
            ElseIf index = "Total" Then
                Return Total.ToString
            ElseIf index = "Observaciones" Then
                Return Observaciones & ""
            ElseIf index = "idPedVentaLinea" Then
                Return idPedVentaLinea.ToString
            ElseIf index = "idTipEstadoAlVentaLin" Then
                Return idTipEstadoAlVentaLin.ToString
            ElseIf index = "NombreTarifa" Then
                Return NombreTarifa.ToString
            ElseIf index = "SeguimientoPrecio" Then
                Return SeguimientoPrecio.ToString
            ElseIf index = "idAlmacen" Then
                Return idAlmacen.ToString
            ElseIf index = "idTipEstadoStock" Then
                Return idTipEstadoStock.ToString
            ElseIf index = "EtiquetaGenerada" Then
                Return EtiquetaGenerada.ToString
            Else
                Return ""
            End If
        End Get
        Set(ByVal value As String)
            ' Same Try/Catch fallbacks as the positional setter: numeric columns fall back to 0
            ' and EtiquetaGenerada to False.
            If index = "idAlVentaLin" Then
                Try
                    idAlVentaLin = Integer.Parse("0" & value)
                Catch ex As Exception
                    idAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = "idAlVenta" Then
                Try
                    idAlVenta = Integer.Parse("0" & value)
                Catch ex As Exception
                    idAlVenta = Integer.Parse("0")
                End Try
            ElseIf index = "Orden" Then
                Orden = value
            ElseIf index = "idMaterial" Then
                Try
                    idMaterial = Integer.Parse("0" & value)
                Catch ex As Exception
                    idMaterial = Integer.Parse("0")
                End Try
            ElseIf index = "idCntFacturable" Then
                Try
                    idCntFacturable = Integer.Parse("0" & value)
                Catch ex As Exception
                    idCntFacturable = Integer.Parse("0")
                End Try
            ElseIf index = "DesLinea" Then
                DesLinea = value
            ElseIf index = "Cantidad" Then
                Try
                    Cantidad = aDouble(value)
                Catch ex As Exception
                    Cantidad = Double.Parse("0")
                End Try
            ElseIf index = "PreUni" Then
                Try
                    PreUni = aDouble(value)
                Catch ex As Exception
                    PreUni = Double.Parse("0")
                End Try
            ElseIf index = "Subtotal" Then
                Try
                    Subtotal = aDouble(value)
                Catch ex As Exception
                    Subtotal = Double.Parse("0")
                End Try
            ElseIf index = "DescPor" Then
                Try
                    DescPor = aDouble(value)
                Catch ex As Exception
                    DescPor = Double.Parse("0")
                End Try
            ElseIf index = "DescEur" Then
                Try
                    DescEur = aDouble(value)
                Catch ex As Exception
                    DescEur = Double.Parse("0")
                End Try
            ElseIf index = "idTipIva" Then
                Try
                    idTipIva = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipIva = Integer.Parse("0")
                End Try
            ElseIf index = "IvaEuros" Then
                Try
                    IvaEuros = aDouble(value)
                Catch ex As Exception
                    IvaEuros = Double.Parse("0")
                End Try
            ElseIf index = "Total" Then
                Try
                    Total = aDouble(value)
                Catch ex As Exception
                    Total = Double.Parse("0")
                End Try
            ElseIf index = "Observaciones" Then
                Observaciones = value
            ElseIf index = "idPedVentaLinea" Then
                Try
                    idPedVentaLinea = Integer.Parse("0" & value)
                Catch ex As Exception
                    idPedVentaLinea = Integer.Parse("0")
                End Try
            ElseIf index = "idTipEstadoAlVentaLin" Then
                Try
                    idTipEstadoAlVentaLin = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipEstadoAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = "NombreTarifa" Then
                NombreTarifa = value
            ElseIf index = "SeguimientoPrecio" Then
                SeguimientoPrecio = value
            ElseIf index = "idAlmacen" Then
                Try
                    idAlmacen = Integer.Parse("0" & value)
                Catch ex As Exception
                    idAlmacen = Integer.Parse("0")
                End Try
            ElseIf index = "idTipEstadoStock" Then
                Try
                    idTipEstadoStock = Integer.Parse("0" & value)
                Catch ex As Exception
                    idTipEstadoStock = Integer.Parse("0")
                End Try
            ElseIf index = "EtiquetaGenerada" Then
                Try
                    EtiquetaGenerada = Boolean.Parse(value)
                Catch ex As Exception
                    EtiquetaGenerada = False
                End Try
            End If
        End Set
    End Property

#End Region

#Region " Constructores "

    ''' <summary>
    ''' Per-instance helper, used here only by the parameterized constructor to get the connection
    ''' string and the next id.
    ''' </summary>
    Private ngFicha As New NEGFichas.General

    ''' <summary>
    ''' Constructor de la clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal pAlVenta As Integer)

        ' cadenaConexion is Shared, so this assignment applies to every AlVentaLin. Actualizar,
        ' Crear and Borrar read that field directly rather than calling conexion(). It must
        ' already be filled, by this constructor or by an earlier Tabla or Buscar call, before
        ' they run on an object built with New().
        cadenaConexion = ngFicha.DevolverCadenaConexion()
        ' The key comes from ngFicha.CalcularIdMaximo for the "AlVentaLin" table. Crear inserts it
        ' as given, because the INSERT lists idAlVentaLin explicitly rather than letting the
        ' database assign it.
        idAlVentaLin = ngFicha.CalcularIdMaximo("AlVentaLin", NEGGeneral.General.tipoAcceso.SqlServer)
        idAlVenta = pAlVenta
    End Sub

    ''' <summary>
    ''' Leaves every field at its declared default: ids 0, amounts 0 except Cantidad at 1, strings
    ''' Nothing and EtiquetaGenerada False. It does not touch the shared connection string, which is
    ''' why row2AlVentaLin can use it cheaply.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

#Region " Metodos Generador "

    ''' <summary>
    ''' Empty text maps to 0. Anything else goes through Double.Parse with the current culture and
    ''' throws on bad input: the Item setters catch that, row2AlVentaLin does not.
    ''' </summary>
    Private Shared Function aDouble(ByVal s As String) As Double
        If s = "" Then Return 0
        Return Double.Parse(s)
    End Function

    ''' <summary>
    ''' Lazily fills the shared connection string on first use and then reuses it. Tabla and Buscar
    ''' go through here, so after either has run the instance methods also find cadenaConexion set.
    ''' </summary>
    Private Shared Function conexion() As String
        If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()
        Return cadenaConexion
    End Function

    ''' <summary>
    ''' Funcion de paso de DataRow a clase AlVentaLin
    ''' </summary>
    ''' <param name="r">DataRow a transformar</param>
    ''' <returns>Objeto AlVentaLin creado</returns>
    ''' <remarks></remarks>
    Private Shared Function row2AlVentaLin(ByVal r As DataRow) As AlVentaLin
        ' hay que hacerle un new.. sino da error.
        Dim o As New AlVentaLin
        ' DBNull.ToString is "", so a null id column becomes "0" and parses as 0. The same "0" &
        ' prefix is used for every integer column below.
        o.idAlVentaLin = Integer.Parse("0" & r.Item("idAlVentaLin").ToString)
        o.idAlVenta = Integer.Parse("0" & r.Item("idAlVenta").ToString)
        o.Orden = r.Item("Orden").ToString
        o.idMaterial = Integer.Parse("0" & r.Item("idMaterial").ToString)
        o.idCntFacturable = Integer.Parse("0" & r.Item("idCntFacturable").ToString)
        o.DesLinea = r.Item("DesLinea").ToString
        ' A null amount column gives "" and therefore 0 through aDouble. Unlike the Item setters
        ' there is no Try, so a text that cannot be parsed makes the whole conversion throw.
        o.Cantidad = aDouble(r.Item("Cantidad").ToString)
        o.PreUni = aDouble(r.Item("PreUni").ToString)
        o.Subtotal = aDouble(r.Item("Subtotal").ToString)
        o.DescPor = aDouble(r.Item("DescPor").ToString)
        o.DescEur = aDouble(r.Item("DescEur").ToString)
        o.idTipIva = Integer.Parse("0" & r.Item("idTipIva").ToString)
        o.IvaEuros = aDouble(r.Item("IvaEuros").ToString)
        o.Total = aDouble(r.Item("Total").ToString)
        o.Observaciones = r.Item("Observaciones").ToString
        o.idPedVentaLinea = Integer.Parse("0" & r.Item("idPedVentaLinea").ToString)
        o.idTipEstadoAlVentaLin = Integer.Parse("0" & r.Item("idTipEstadoAlVentaLin").ToString)
        o.NombreTarifa = r.Item("NombreTarifa").ToString
        o.SeguimientoPrecio = r.Item("SeguimientoPrecio").ToString
        o.idAlmacen = Integer.Parse("0" & r.Item("idAlmacen").ToString)
        o.idTipEstadoStock = Integer.Parse("0" & r.Item("idTipEstadoStock").ToString)
        Try
            ' A bit column's ToString is "True" or "False", which parses directly. A null column
            ' gives "", which throws and is mapped to False by the Catch.
            o.EtiquetaGenerada = Boolean.Parse(r.Item("EtiquetaGenerada").ToString)
        Catch
            o.EtiquetaGenerada = False
        End Try

        Return o
    End Function

    ''' <summary>
    ''' Funcion de paso de oAlVentaLin a fila de DataRow
    ''' </summary>
    ''' <param name="oAlVentaLin">Objeto a transformar</param>
    ''' <param name="r">DataRow a actualizar con los valores del objeto</param>
    ''' <remarks></remarks>
    Private Shared Sub AlVentaLin2Row(ByVal oAlVentaLin As AlVentaLin, ByVal r As DataRow)

        ' Writes every property into the row under its column name. The DataRow converts each
        ' value to the column's type, so a mismatch raises here.
        r("idAlVentaLin") = oAlVentaLin.idAlVentaLin
        r("idAlVenta") = oAlVentaLin.idAlVenta
        ' The Orden getter returns "" when the value is unset or blank, and that case is written
        ' as 0 instead of an empty string.
        If oAlVentaLin.Orden = "" Then
            r("Orden") = 0
        Else
            r("Orden") = oAlVentaLin.Orden
        End If
        r("idMaterial") = oAlVentaLin.idMaterial
        r("idCntFacturable") = oAlVentaLin.idCntFacturable
        r("DesLinea") = oAlVentaLin.DesLinea
        r("Cantidad") = oAlVentaLin.Cantidad
        r("PreUni") = oAlVentaLin.PreUni
        r("Subtotal") = oAlVentaLin.Subtotal
        r("DescPor") = oAlVentaLin.DescPor
        r("DescEur") = oAlVentaLin.DescEur
        r("idTipIva") = oAlVentaLin.idTipIva
        r("IvaEuros") = oAlVentaLin.IvaEuros
        r("Total") = oAlVentaLin.Total
        r("Observaciones") = oAlVentaLin.Observaciones
        r("idPedVentaLinea") = oAlVentaLin.idPedVentaLinea
        r("idTipEstadoAlVentaLin") = oAlVentaLin.idTipEstadoAlVentaLin
        ' Goes through the getter, so the stored text is trimmed and at most 100 characters,
        ' matching the @NombreTarifa parameter size.
        r("NombreTarifa") = oAlVentaLin.NombreTarifa
        r("SeguimientoPrecio") = oAlVentaLin.SeguimientoPrecio
        r("idAlmacen") = oAlVentaLin.idAlmacen
        r("idTipEstadoStock") = oAlVentaLin.idTipEstadoStock
        r("EtiquetaGenerada") = oAlVentaLin.EtiquetaGenerada
    End Sub

    ''' <summary>
    ''' Funcion de creacion de una nueva fila de la tabla
    ''' </summary>
    ''' <param name="dt">DataTable en la que hay que crear el nuevo registro</param>
    ''' <param name="oAlVentaLin">Objeto de tipo AlVentaLin que se quiere agregar a la tabla</param>
    ''' <remarks></remarks>
    Private Shared Sub nuevoAlVentaLin(ByVal dt As DataTable, ByVal oAlVentaLin As AlVentaLin)

        ' NewRow gives a row with the table's columns, all without values, and it is not part of
        ' dt until Rows.Add below.
        Dim r As DataRow = dt.NewRow
        ' Converting the empty row only produces an object with zeroed fields; every one of them
        ' is overwritten from oAlVentaLin in the next lines. Together with AlVentaLin2Row, the
        ' effect is that oAlVentaLin's values, passed through the same getters, land in r.
        Dim o As AlVentaLin = row2AlVentaLin(r)

        o.idAlVentaLin = oAlVentaLin.idAlVentaLin
        o.idAlVenta = oAlVentaLin.idAlVenta
        o.Orden = oAlVentaLin.Orden
        o.idMaterial = oAlVentaLin.idMaterial
        o.idCntFacturable = oAlVentaLin.idCntFacturable
        o.DesLinea = oAlVentaLin.DesLinea
        o.Cantidad = oAlVentaLin.Cantidad
        o.PreUni = oAlVentaLin.PreUni
        o.Subtotal = oAlVentaLin.Subtotal
        o.DescPor = oAlVentaLin.DescPor
        o.DescEur = oAlVentaLin.DescEur
        o.idTipIva = oAlVentaLin.idTipIva
        o.IvaEuros = oAlVentaLin.IvaEuros
        o.Total = oAlVentaLin.Total
        o.Observaciones = oAlVentaLin.Observaciones
        o.idPedVentaLinea = oAlVentaLin.idPedVentaLinea
        o.idTipEstadoAlVentaLin = oAlVentaLin.idTipEstadoAlVentaLin
        o.NombreTarifa = oAlVentaLin.NombreTarifa
        o.SeguimientoPrecio = oAlVentaLin.SeguimientoPrecio
        o.idAlmacen = oAlVentaLin.idAlmacen
        o.idTipEstadoStock = oAlVentaLin.idTipEstadoStock
        o.EtiquetaGenerada = oAlVentaLin.EtiquetaGenerada
        ' Writing through AlVentaLin2Row applies the same rules as updates: Orden "" becomes 0,
        ' and the string columns are cut to 100 characters.
        AlVentaLin2Row(o, r)
        ' Adding marks the row as Added, which is what makes da.Update in Crear send it through
        ' the InsertCommand.
        dt.Rows.Add(r)

    End Sub

    ''' <summary>
    ''' Accede a la tabla AlVentaLin y la devuelve en un DataTable
    ''' </summary>
    ''' <returns>DataTable con la tabla accedida</returns>
    ''' <remarks></remarks>
    Public Shared Function Tabla() As DataTable
        ' Uses the Public Shared CadenaSelect. Whatever a caller assigns there changes what this
        ' overload returns and what Crear loads for its schema.
        Return Tabla(CadenaSelect)
    End Function

    ''' <summary>
    ''' Accede a la tabla AlVentaLin y la devuelve en un DataTable
    ''' </summary>
    ''' <param name="sel">Select que se aplicará a la tabla</param>
    ''' <returns>DataTable con la tabla actualizada</returns>
    ''' <remarks>Siempre se devuelven todos los registros</remarks>
    Public Shared Function Tabla(ByVal sel As String) As DataTable

        ' sel is run exactly as given, so it may select any columns or rows; the table is always
        ' named "AlVentaLin".
        Dim dt As New DataTable("AlVentaLin")
        Dim da As SqlDataAdapter

        Try
            ' Built from a connection string, the adapter opens and closes its own connection
            ' during Fill.
            da = New SqlDataAdapter(sel, conexion())
            da.Fill(dt)
        Catch
            ' Any failure, whether connection or SQL, returns Nothing instead of a table or an
            ' exception, so callers must check for Nothing before using the result.
            Return Nothing
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Accede a un tipo dado filtrando por el Where pasado por parametro y lo devuelve en un objeto del tipo Ficha de Opinion.
    ''' </summary>
    ''' <param name="sWhere">Condicion Where de la busqueda.</param>
    ''' <returns>Objeto del tipo AlVentaLin </returns>
    ''' <remarks>Solo devuelve un elemento. Siempre el primero</remarks>
    Public Shared Function Buscar(ByVal sWhere As String) As AlVentaLin
        ' Stays Nothing when no row matches, which is how callers learn the search found nothing.
        Dim o As AlVentaLin = Nothing
        Dim dt As New DataTable("AlVentaLin")

        ' sWhere is appended as written, so it must be a complete SQL condition such as "idAlVenta
        ' = 7 AND Orden = '2'".
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE " & sWhere
        Dim da As New SqlDataAdapter(sel, conexion())
        ' There is no Try here: connection or SQL errors reach the caller as exceptions, unlike
        ' Tabla, which returns Nothing.
        da.Fill(dt)

        If dt.Rows.Count > 0 Then
            ' Only the first row is converted. Without an ORDER BY inside sWhere, which row comes
            ' first when several match is up to the database.
            o = row2AlVentaLin(dt.Rows(0))
        End If

        Return o
    End Function

    ''' <summary>
    ''' Funcion que actualiza la fila del objeto en la tabla
    ''' </summary>
    ''' <remarks>Si no existe la fila, la crea.</remarks>
    Public Function Actualizar() As String
        ' Looks up the row by this object's current key; with idAlVentaLin still 0 it matches only
        ' a row whose key is 0.
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE idAlVentaLin = " & _
        idAlVentaLin.ToString
        Return Me.Actualizar(sel)
    End Function
    ''' <summary>
    ''' Funcion que actualiza la fila del objeto en la tabla
    ''' </summary>
    ''' <param name="sel">Select que filtra la actualizacion, se use cuando se quiere filtrar por mas de un campo</param>
    ''' <returns>string con el SQL ejecutado o un Error y el texto del mismo</returns>
    ''' <remarks>Si no existe la fila, la crea.</remarks>
    Public Function Actualizar(ByVal sel As String) As String
        ' Control flow: load the rows chosen by sel, then create the line through Crear if none
        ' exist. Otherwise copy this object into the first row and let the adapter send one
        ' UPDATE. Every outcome is reported as a string, and failures start with "ERROR: ".
        Dim dt As New DataTable("AlVentaLin")
        ' Uses the shared field directly, not conexion(), so it depends on the connection string
        ' having been filled earlier.
        Dim cn As New SqlConnection(cadenaConexion)
        Dim da As New SqlDataAdapter(sel, cn)
        ' AddWithKey loads the table's primary key with the schema, so the filled rows carry key
        ' information alongside their values.
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' aqui ponemos el codigo cn para el update
        Dim strUpdate = "UPDATE AlVentaLin SET " & _
         "idAlVenta = @idAlVenta, Orden = @Orden, idMaterial = @idMaterial, idCntFacturable = @idCntFacturable, " & _
         "DesLinea = @DesLinea, Cantidad = @Cantidad, PreUni = @PreUni, Subtotal = @Subtotal, DescPor = @DescPor, " & _
         "DescEur = @DescEur, idTipIva = @idTipIva, IvaEuros = @IvaEuros, Total = @Total, Observaciones = @Observaciones, " & _
         "idPedVentaLinea = @idPedVentaLinea, idTipEstadoAlVentaLin = @idTipEstadoAlVentaLin, NombreTarifa = @NombreTarifa, " & _
         "SeguimientoPrecio = @SeguimientoPrecio, idAlmacen = @idAlmacen, idTipEstadoStock = @idTipEstadoStock, " & _
         "EtiquetaGenerada = @EtiquetaGenerada " & _
          " WHERE (idAlVentaLin = @idAlVentaLin)"
        'aqui la llamada
        da.UpdateCommand = New SqlCommand(strUpdate, cn)
        ' Each Parameters.Add binds a parameter to a DataTable column by its last argument. During
        ' Update the adapter fills it from the row's current values. Since AlVentaLin2Row writes
        ' Me.idAlVentaLin into the row, the WHERE targets this object's key, even if sel found a
        ' row with another key.
        da.UpdateCommand.Parameters.Add("@idAlVentaLin", SqlDbType.Int, 0, "idAlVentaLin")
        da.UpdateCommand.Parameters.Add("@idAlVenta", SqlDbType.Int, 0, "idAlVenta")
        ' Size 100 matches the 100 characters the Orden getter keeps, so the value sent is never
        ' longer than the parameter.
        da.UpdateCommand.Parameters.Add("@Orden", SqlDbType.NVarChar, 100, "Orden")
        da.UpdateCommand.Parameters.Add("@idMaterial", SqlDbType.Int, 0, "idMaterial")
        da.UpdateCommand.Parameters.Add("@idCntFacturable", SqlDbType.Int, 0, "idCntFacturable")
        ' The NText columns carry size 0 and no limit from this class; DesLinea and Observaciones
        ' are sent as stored.
        da.UpdateCommand.Parameters.Add("@DesLinea", SqlDbType.NText, 0, "DesLinea")
        da.UpdateCommand.Parameters.Add("@Cantidad", SqlDbType.Float, 0, "Cantidad")
        da.UpdateCommand.Parameters.Add("@PreUni", SqlDbType.Float, 0, "PreUni")
        da.UpdateCommand.Parameters.Add("@Subtotal", SqlDbType.Float, 0, "Subtotal")
        da.UpdateCommand.Parameters.Add("@DescPor", SqlDbType.Float, 0, "DescPor")
        da.UpdateCommand.Parameters.Add("@DescEur", SqlDbType.Float, 0, "DescEur")
        da.UpdateCommand.Parameters.Add("@idTipIva", SqlDbType.Int, 0, "idTipIva")
        da.UpdateCommand.Parameters.Add("@IvaEuros", SqlDbType.Float, 0, "IvaEuros")
        da.UpdateCommand.Parameters.Add("@Total", SqlDbType.Float, 0, "Total")
        da.UpdateCommand.Parameters.Add("@Observaciones", SqlDbType.NText, 0, "Observaciones")
        da.UpdateCommand.Parameters.Add("@idPedVentaLinea", SqlDbType.Int, 0, "idPedVentaLinea")
        da.UpdateCommand.Parameters.Add("@idTipEstadoAlVentaLin", SqlDbType.Int, 0, "idTipEstadoAlVentaLin")
        da.UpdateCommand.Parameters.Add("@NombreTarifa", SqlDbType.NVarChar, 100, "NombreTarifa")
        da.UpdateCommand.Parameters.Add("@SeguimientoPrecio", SqlDbType.NVarChar, 100, "SeguimientoPrecio")
        da.UpdateCommand.Parameters.Add("@idAlmacen", SqlDbType.Int, 0, "idAlmacen")
        da.UpdateCommand.Parameters.Add("@idTipEstadoStock", SqlDbType.Int, 0, "idTipEstadoStock")
        da.UpdateCommand.Parameters.Add("@EtiquetaGenerada", SqlDbType.Bit, 0, "EtiquetaGenerada")
        'fin  del codigo para el update 
        Try
            ' Errors while reading are turned into an "ERROR: " string instead of an exception, so
            ' callers must inspect the returned text.
            da.Fill(dt)
        Catch e As Exception
            Return "ERROR: " & e.Message
        End Try

        ' When sel matches nothing, Crear inserts the object instead, and its message is returned
        ' unchanged.
        If dt.Rows.Count = 0 Then
            'No existe la fila para actualizar, crearla
            Return Me.Crear()
        Else

            ' Only the first matching row is overwritten, even if sel returned several. The other
            ' rows stay unchanged and are not sent.
            AlVentaLin2Row(Me, dt.Rows(0))
            Try
                ' Sends the UPDATE through the shared adapter; database errors, such as a
                ' constraint failure, come back as an "ERROR: " string.
                da.Update(dt)
                dt.AcceptChanges()
                Return "Actualizado correctamente"
            Catch e As Exception
                Return "ERROR: " & e.Message
            End Try
        End If
    End Function

    ''' <summary>
    ''' Funcion que crea una nueva fila en la tabla
    ''' </summary>
    Public Function Crear() As String
        ' Control flow: load the table to obtain its schema, append this object as a new row, and
        ' let the adapter send only that row as an INSERT. The result comes back as a message
        ' string.
        Dim dt As New DataTable("AlVentaLin")
        Dim cn As New SqlConnection(cadenaConexion)
        ' Fills with CadenaSelect, which by default reads every row of AlVentaLin just to get the
        ' schema, so the cost grows with the table. Reassigning CadenaSelect also changes what is
        ' loaded here.
        Dim da As New SqlDataAdapter(CadenaSelect, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' aqui ponemos el codigo cn para el insert
        Dim strInsert = "INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, " & _
         "idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, " & _
         "Observaciones, idPedVentaLinea, idTipEstadoAlVentaLin, NombreTarifa, SeguimientoPrecio, idAlmacen, " & _
         "idTipEstadoStock, EtiquetaGenerada) " & _
         " VALUES(@idAlVentaLin, @idAlVenta, @Orden, @idMaterial, @idCntFacturable, @DesLinea, @Cantidad, @PreUni, " & _
         "@Subtotal, @DescPor, @DescEur, @idTipIva, @IvaEuros, @Total, @Observaciones, @idPedVentaLinea, " & _
         "@idTipEstadoAlVentaLin, @NombreTarifa, @SeguimientoPrecio, @idAlmacen, @idTipEstadoStock, " & _
         "@EtiquetaGenerada)"
        'aqui la llamada
        da.InsertCommand = New SqlCommand(strInsert, cn)
        ' Parameters are bound to columns by name like the UPDATE ones, and idAlVentaLin is
        ' supplied explicitly, so the value set by the constructor or by a caller becomes the
        ' stored key.
        da.InsertCommand.Parameters.Add("@idAlVentaLin", SqlDbType.Int, 0, "idAlVentaLin")
        da.InsertCommand.Parameters.Add("@idAlVenta", SqlDbType.Int, 0, "idAlVenta")
        da.InsertCommand.Parameters.Add("@Orden", SqlDbType.NVarChar, 100, "Orden")
        da.InsertCommand.Parameters.Add("@idMaterial", SqlDbType.Int, 0, "idMaterial")
        da.InsertCommand.Parameters.Add("@idCntFacturable", SqlDbType.Int, 0, "idCntFacturable")
        da.InsertCommand.Parameters.Add("@DesLinea", SqlDbType.NText, 0, "DesLinea")
        da.InsertCommand.Parameters.Add("@Cantidad", SqlDbType.Float, 0, "Cantidad")
        da.InsertCommand.Parameters.Add("@PreUni", SqlDbType.Float, 0, "PreUni")
        da.InsertCommand.Parameters.Add("@Subtotal", SqlDbType.Float, 0, "Subtotal")
        da.InsertCommand.Parameters.Add("@DescPor", SqlDbType.Float, 0, "DescPor")
        da.InsertCommand.Parameters.Add("@DescEur", SqlDbType.Float, 0, "DescEur")
        da.InsertCommand.Parameters.Add("@idTipIva", SqlDbType.Int, 0, "idTipIva")
        da.InsertCommand.Parameters.Add("@IvaEuros", SqlDbType.Float, 0, "IvaEuros")
        da.InsertCommand.Parameters.Add("@Total", SqlDbType.Float, 0, "Total")
        da.InsertCommand.Parameters.Add("@Observaciones", SqlDbType.NText, 0, "Observaciones")
        da.InsertCommand.Parameters.Add("@idPedVentaLinea", SqlDbType.Int, 0, "idPedVentaLinea")
        da.InsertCommand.Parameters.Add("@idTipEstadoAlVentaLin", SqlDbType.Int, 0, "idTipEstadoAlVentaLin")
        da.InsertCommand.Parameters.Add("@NombreTarifa", SqlDbType.NVarChar, 100, "NombreTarifa")
        da.InsertCommand.Parameters.Add("@SeguimientoPrecio", SqlDbType.NVarChar, 100, "SeguimientoPrecio")
        da.InsertCommand.Parameters.Add("@idAlmacen", SqlDbType.Int, 0, "idAlmacen")
        da.InsertCommand.Parameters.Add("@idTipEstadoStock", SqlDbType.Int, 0, "idTipEstadoStock")
        da.InsertCommand.Parameters.Add("@EtiquetaGenerada", SqlDbType.Bit, 0, "EtiquetaGenerada")
        'fin  del codigo para el insert
        Try
            ' Errors while loading the schema are returned as text and nothing is inserted.
            da.Fill(dt)
        Catch e As Exception
            Return "ERROR: " & e.Message
        End Try

        ' Adds a single Added row built from Me; the rows loaded by Fill stay Unchanged, so only
        ' this one is sent.
        nuevoAlVentaLin(dt, Me)

        Try
            ' A duplicate idAlVentaLin or any other insert failure comes back as an "ERROR: "
            ' string rather than an exception.
            da.Update(dt)
            dt.AcceptChanges()
            Return "Se ha creado un nuevo AlVentaLin"
        Catch e As Exception
            Return "ERROR: " & e.Message
        End Try
    End Function

    ''' <summary>
    ''' Funcion que borra la fila en la BBDD
    ''' </summary>
    Public Function Borrar() As String
        ' Selects this object's row by key. The overload below then deletes the first row
        ' returned.
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE idAlVentaLin = " & _
        idAlVentaLin.ToString
        Return Me.Borrar(sel)

    End Function

    ''' <summary>
    ''' Funcion que borra la fila en la BBDD
    ''' </summary>
    ''' <param name="sel">Select que filtra la actualizacion, se use cuando se quiere filtrar por mas de un campo</param>
    ''' <returns>string con el estado de la actualizacion o el Error producido</returns>
    Public Function Borrar(ByVal sel As String) As String
        ' Control flow: load the rows chosen by sel, mark the first one deleted and let the
        ' adapter send one DELETE keyed on that row's idAlVentaLin. A missing row and a failed
        ' delete both come back as "ERROR: " strings.
        Dim dt As New DataTable("AlVentaLin")
        ' Reads cadenaConexion directly, like Actualizar and Crear, so the shared connection
        ' string must already be set.
        Dim cn As New SqlConnection(cadenaConexion)
        Dim da As New SqlDataAdapter(sel, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Dim strDelete As String = "DELETE FROM AlVentaLin WHERE (idAlVentaLin = @p1)"
        da.DeleteCommand = New SqlCommand(strDelete, cn)
        ' @p1 is bound to the idAlVentaLin column of the row being deleted, and it is the only
        ' parameter the DELETE text references.
        da.DeleteCommand.Parameters.Add("@p1", SqlDbType.Int, 0, "idAlVentaLin")
        da.DeleteCommand.Parameters.Add("@p2", SqlDbType.Int, 0, "idAlVentaLin")

        ' This Fill has no Try, so connection or SQL errors reach the caller as exceptions, unlike
        ' in Actualizar and Crear.
        da.Fill(dt)

        ' When nothing matches, nothing is deleted and the caller gets this message instead.
        If dt.Rows.Count = 0 Then
            Return "ERROR: No hay datos"
        End If

        ' Marks only the first matching row as Deleted, so da.Update runs the DeleteCommand once
        ' even if sel returned several rows.
        dt.Rows(0).Delete()
        Try
            ' Database errors while deleting, such as rows elsewhere that still refer to this one,
            ' are returned as an "ERROR: " string.
            da.Update(dt)
            dt.AcceptChanges()
            Return "Borrado satisfactoriamente"
        Catch e As Exception
            Return "ERROR: " & e.Message
        End Try

    End Function

#End Region


#Region "Metodos Personalizados"

#End Region

End Class
