Imports System.Data
Imports NEGFichas

Public Class AlVentaLin

    ''' <summary>
    ''' Shared by every instance. It stays empty until the pAlVenta constructor or conexion() fills
    ''' it, and from then on every instance sees the same value.
    ''' </summary>
    Private Shared cadenaConexion As String = ""
    ''' <summary>
    ''' Default query for Tabla() and the query Crear uses to load the table schema before adding a
    ''' row. Because it is public and shared, changing it affects both for all callers.
    ''' </summary>
    Public Shared CadenaSelect As String = "SELECT * FROM AlVentaLin"


    ''' <summary>
    ''' Pads the text with ancho spaces, takes the first ancho characters and trims them, so the
    ''' result is never longer than ancho and has no outer spaces. For example, "ABC" with ancho 5
    ''' becomes "ABC  " and then "ABC", and "ABCDEFG" with ancho 4 becomes "ABCD". A Nothing cadena
    ''' concatenates as empty text, so the result is "".
    ''' </summary>
    Private Function ajustarAncho(ByVal cadena As String, ByVal ancho As Integer) As String
        ' Appending exactly ancho spaces guarantees the joined string is at least ancho long, so
        ' Substring(0, ancho) below cannot run past the end even for empty input.
        Dim espacios As New System.Text.StringBuilder(New String(" "c, ancho))
        Return (cadena & espacios.ToString()).Substring(0, ancho).Trim()
    End Function

    Private _idAlVentaLin, _idAlVenta As Integer
    Private _Orden As String
    Private _idMaterial, _idCntFacturable As Integer
    Private _DesLinea As String
    ''' <summary>
    ''' Starts at 1, so a new line has one unit unless a caller or a loaded row says otherwise. The
    ''' money fields below start at 0.
    ''' </summary>
    Private _Cantidad As Double = 1
    Private _PreUni As Double = 0
    Private _Subtotal As Double = 0
    Private _DescPor As Double = 0
    Private _DescEur As Double = 0
    Private _idTipIva As Integer
    Private _IvaEuros As Double = 0
    Private _Total As Double = 0
    Private _Observaciones As String
    Private _idPedVentaLinea As Integer
    Private _idTipEstadoAlVentaLin As Integer
    Private _NombreTarifa, _SeguimientoPrecio As String
    Private _idAlmacen As Integer
    Private _idTipEstadoStock As Integer
    Private _EtiquetaGenerada As Boolean
    ''' <summary>
    ''' Instance of NEGFichas.General. Only the pAlVenta constructor uses it, to get the connection
    ''' string and the id of the new line.
    ''' </summary>
    Dim ngFicha As New General()


    Public Property idAlVentaLin() As Integer
        Get
            Return _idAlVentaLin
        End Get
        Set(ByVal Value As Integer)
            _idAlVentaLin = Value
        End Set
    End Property

    Public Property idAlVenta() As Integer
        Get
            Return _idAlVenta
        End Get
        Set(ByVal Value As Integer)
            _idAlVenta = Value
        End Set
    End Property

    Public Property Orden() As String
        Get
            ' The getter cuts the text to 100 characters and trims it, matching the NVarChar size
            ' of 100 used for @Orden in Actualizar and Crear. An unset value reads as "".
            Return ajustarAncho(_Orden, 100)
        End Get
        Set(ByVal Value As String)
            _Orden = Value
        End Set
    End Property

    Public Property idMaterial() As Integer
        Get
            Return _idMaterial
        End Get
        Set(ByVal Value As Integer)
            _idMaterial = Value
        End Set
    End Property

    Public Property idCntFacturable() As Integer
        Get
            Return _idCntFacturable
        End Get
        Set(ByVal Value As Integer)
            _idCntFacturable = Value
        End Set
    End Property

    Public Property DesLinea() As String
        Get
            Return _DesLinea
        End Get
        Set(ByVal Value As String)
            _DesLinea = Value
        End Set
    End Property

    Public Property Cantidad() As Double
        Get
            Return _Cantidad
        End Get
        Set(ByVal Value As Double)
            _Cantidad = Value
        End Set
    End Property

    Public Property PreUni() As Double
        Get
            Return _PreUni
        End Get
        Set(ByVal Value As Double)
            _PreUni = Value
        End Set
    End Property

    Public Property Subtotal() As Double
        Get
            Return _Subtotal
        End Get
        Set(ByVal Value As Double)
            _Subtotal = Value
        End Set
    End Property

    Public Property DescPor() As Double
        Get
            Return _DescPor
        End Get
        Set(ByVal Value As Double)
            _DescPor = Value
        End Set
    End Property

    Public Property DescEur() As Double
        Get
            Return _DescEur
        End Get
        Set(ByVal Value As Double)
            _DescEur = Value
        End Set
    End Property

    Public Property idTipIva() As Integer
        Get
            Return _idTipIva
        End Get
        Set(ByVal Value As Integer)
            _idTipIva = Value
        End Set
    End Property

    Public Property IvaEuros() As Double
        Get
            Return _IvaEuros
        End Get
        Set(ByVal Value As Double)
            _IvaEuros = Value
        End Set
    End Property

    Public Property Total() As Double
        Get
            Return _Total
        End Get
        Set(ByVal Value As Double)
            _Total = Value
        End Set
    End Property

    Public Property Observaciones() As String
        Get
            Return _Observaciones
        End Get
        Set(ByVal Value As String)
            _Observaciones = Value
        End Set
    End Property

    Public Property idPedVentaLinea() As Integer
        Get
            Return _idPedVentaLinea
        End Get
        Set(ByVal Value As Integer)
            _idPedVentaLinea = Value
        End Set
    End Property

    Public Property idTipEstadoAlVentaLin() As Integer
        Get
            Return _idTipEstadoAlVentaLin
        End Get
        Set(ByVal Value As Integer)
            _idTipEstadoAlVentaLin = Value
        End Set
    End Property

    Public Property NombreTarifa() As String
        Get
            ' Same 100-character cut and trim as Orden, matching the @NombreTarifa parameter size.
            Return ajustarAncho(_NombreTarifa, 100)
        End Get
        Set(ByVal Value As String)
            _NombreTarifa = Value
        End Set
    End Property

    Public Property SeguimientoPrecio() As String
        Get
            ' Same 100-character cut and trim as Orden, matching the @SeguimientoPrecio parameter
            ' size.
            Return ajustarAncho(_SeguimientoPrecio, 100)
        End Get
        Set(ByVal Value As String)
            _SeguimientoPrecio = Value
        End Set
    End Property

    Public Property idAlmacen() As Integer
        Get
            Return _idAlmacen
        End Get
        Set(ByVal Value As Integer)
            _idAlmacen = Value
        End Set
    End Property

    Public Property idTipEstadoStock() As Integer
        Get
            Return _idTipEstadoStock
        End Get
        Set(ByVal Value As Integer)
            _idTipEstadoStock = Value
        End Set
    End Property

    Public Property EtiquetaGenerada() As Boolean
        Get
            Return _EtiquetaGenerada
        End Get
        Set(ByVal Value As Boolean)
            _EtiquetaGenerada = Value
        End Set
    End Property

    ''' <summary>
    ''' Positional string access to all 22 fields, numbered 0 to 21 in the same order as the columns
    ''' of the INSERT in Crear. Any other index returns "" on read and is ignored on write.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As String
        Get
            If index = 0 Then
                Return idAlVentaLin.ToString()
            ElseIf index = 1 Then
                Return idAlVenta.ToString()
            ElseIf index = 2 Then
                Return Orden.ToString()
            ElseIf index = 3 Then
                Return idMaterial.ToString()
            ElseIf index = 4 Then
                Return idCntFacturable.ToString()
            ElseIf index = 5 Then
                ' Appending "" turns a Nothing description into "", so callers always get a
                ' string. Observaciones at index 14 does the same.
                Return DesLinea & ""
            ElseIf index = 6 Then
                Return Cantidad.ToString()
            ElseIf index = 7 Then
                Return PreUni.ToString()
            ElseIf index = 8 Then
                Return Subtotal.ToString()
            ElseIf index = 9 Then
                Return DescPor.ToString()
            ElseIf index = 10 Then
                Return DescEur.ToString()
            ElseIf index = 11 Then
                Return idTipIva.ToString()
            ElseIf index = 12 Then
                Return IvaEuros.ToString()
            ElseIf index = 13 Then
                Return Total.ToString()
            ElseIf index = 14 Then
                Return Observaciones & ""
            ElseIf index = 15 Then
                Return idPedVentaLinea.ToString()
            ElseIf index = 16 Then
                Return idTipEstadoAlVentaLin.ToString()
            ElseIf index = 17 Then
                Return NombreTarifa.ToString()
            ElseIf index = 18 Then
                Return SeguimientoPrecio.ToString()
            ElseIf index = 19 Then
                Return idAlmacen.ToString()
            ElseIf index = 20 Then
                Return idTipEstadoStock.ToString()
            ElseIf index = 21 Then
                Return EtiquetaGenerada.ToString()
            End If
            ' Reached for any index outside 0 to 21.
            Return ""
        End Get
        Set(ByVal Value As String)
            ' Integer fields parse "0" + Value, so empty or Nothing input becomes "0", which is 0,
            ' and "12" becomes "012", which is 12. Input that cannot parse after the prefix, such
            ' as "-5" (which becomes "0-5") or "abc", falls into Catch and stores 0.
            If index = 0 Then
                Try
                    idAlVentaLin = Integer.Parse("0" + Value)
                Catch
                    ' Integer.Parse("0") is simply 0. The same fallback repeats for every integer
                    ' field below.
                    idAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = 1 Then
                Try
                    idAlVenta = Integer.Parse("0" + Value)
                Catch
                    idAlVenta = Integer.Parse("0")
                End Try
            ElseIf index = 2 Then
                Orden = Value
            ElseIf index = 3 Then
                Try
                    idMaterial = Integer.Parse("0" + Value)
                Catch
                    idMaterial = Integer.Parse("0")
                End Try
            ElseIf index = 4 Then
                Try
                    idCntFacturable = Integer.Parse("0" + Value)
                Catch
                    idCntFacturable = Integer.Parse("0")
                End Try
            ElseIf index = 5 Then
                DesLinea = Value
            ElseIf index = 6 Then
                Try
                    ' aDouble maps "" or Nothing to 0 and otherwise uses Double.Parse with the
                    ' current culture's separators. Text that does not parse lands in Catch and
                    ' stores 0.
                    Cantidad = aDouble(Value)
                Catch
                    Cantidad = Double.Parse("0")
                End Try
            ElseIf index = 7 Then
                Try
                    PreUni = aDouble(Value)
                Catch
                    PreUni = Double.Parse("0")
                End Try
            ElseIf index = 8 Then
                Try
                    Subtotal = aDouble(Value)
                Catch
                    Subtotal = Double.Parse("0")
                End Try
            ElseIf index = 9 Then
                Try
                    DescPor = aDouble(Value)
                Catch
                    DescPor = Double.Parse("0")
                End Try
            ElseIf index = 10 Then
                Try
                    DescEur = aDouble(Value)
                Catch
                    DescEur = Double.Parse("0")
                End Try
            ElseIf index = 11 Then
                Try
                    idTipIva = Integer.Parse("0" + Value)
                Catch
                    idTipIva = Integer.Parse("0")
                End Try
            ElseIf index = 12 Then
                Try
                    IvaEuros = aDouble(Value)
                Catch
                    IvaEuros = Double.Parse("0")
                End Try
            ElseIf index = 13 Then
                Try
                    Total = aDouble(Value)
                Catch
                    Total = Double.Parse("0")
                End Try
            ElseIf index = 14 Then
                Observaciones = Value
            ElseIf index = 15 Then
                Try
                    idPedVentaLinea = Integer.Parse("0" + Value)
                Catch
                    idPedVentaLinea = Integer.Parse("0")
                End Try
            ElseIf index = 16 Then
                Try
                    idTipEstadoAlVentaLin = Integer.Parse("0" + Value)
                Catch
                    idTipEstadoAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = 17 Then
                NombreTarifa = Value
            ElseIf index = 18 Then
                SeguimientoPrecio = Value
            ElseIf index = 19 Then
                Try
                    idAlmacen = Integer.Parse("0" + Value)
                Catch
                    idAlmacen = Integer.Parse("0")
                End Try
            ElseIf index = 20 Then
                Try
                    idTipEstadoStock = Integer.Parse("0" + Value)
                Catch
                    idTipEstadoStock = Integer.Parse("0")
                End Try
            ElseIf index = 21 Then
                Try
                    ' Boolean.Parse accepts only "True" or "False" in any letter case, as produced
                    ' by the getter. Anything else, including "", "1" and "0", stores False.
                    EtiquetaGenerada = Boolean.Parse(Value)
                Catch
                    EtiquetaGenerada = False
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same fields as the integer indexer, addressed by column name instead of position. Names are
    ''' compared with VB string equality, and an unknown name reads as "" and is ignored on write.
    ''' The parsing fallbacks below mirror those of the positional setter.
    ''' </summary>
    Default Public Property Item(ByVal index As String) As String
        Get
            If index = "idAlVentaLin" Then
                Return idAlVentaLin.ToString()
            ElseIf index = "idAlVenta" Then
                Return idAlVenta.ToString()
            ElseIf index = "Orden" Then
                Return Orden.ToString()
            ElseIf index = "idMaterial" Then
                Return idMaterial.ToString()
            ElseIf index = "idCntFacturable" Then
                Return idCntFacturable.ToString()
            ElseIf index = "DesLinea" Then
                Return DesLinea & ""
            ElseIf index = "Cantidad" Then
                Return Cantidad.ToString()
            ElseIf index = "PreUni" Then
                Return PreUni.ToString()
            ElseIf index = "Subtotal" Then
                Return Subtotal.ToString()
            ElseIf index = "DescPor" Then
                Return DescPor.ToString()
            ElseIf index = "DescEur" Then
                Return DescEur.ToString()
            ElseIf index = "idTipIva" Then
                Return idTipIva.ToString()
            ElseIf index = "IvaEuros" Then
                Return IvaEuros.ToString()
            ElseIf index = "Total" Then
                Return Total.ToString()
            ElseIf index = "Observaciones" Then
                Return Observaciones & ""
            ElseIf index = "idPedVentaLinea" Then
                Return idPedVentaLinea.ToString()
            ElseIf index = "idTipEstadoAlVentaLin" Then
                Return idTipEstadoAlVentaLin.ToString()
            ElseIf index = "NombreTarifa" Then
                Return NombreTarifa.ToString()
            ElseIf index = "SeguimientoPrecio" Then
                Return SeguimientoPrecio.ToString()
            ElseIf index = "idAlmacen" Then
                Return idAlmacen.ToString()
            ElseIf index = "idTipEstadoStock" Then
                Return idTipEstadoStock.ToString()
            ElseIf index = "EtiquetaGenerada" Then
                Return EtiquetaGenerada.ToString()
            End If
            Return ""
        End Get
        Set(ByVal Value As String)
            If index = "idAlVentaLin" Then
                Try
                    idAlVentaLin = Integer.Parse("0" + Value)
                Catch
                    idAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = "idAlVenta" Then
                Try
                    idAlVenta = Integer.Parse("0" + Value)
                Catch
                    idAlVenta = Integer.Parse("0")
                End Try
            ElseIf index = "Orden" Then
                Orden = Value
            ElseIf index = "idMaterial" Then
                Try
                    idMaterial = Integer.Parse("0" + Value)
                Catch
                    idMaterial = Integer.Parse("0")
                End Try
            ElseIf index = "idCntFacturable" Then
                Try
                    idCntFacturable = Integer.Parse("0" + Value)
                Catch
                    idCntFacturable = Integer.Parse("0")
                End Try
            ElseIf index = "DesLinea" Then
                DesLinea = Value
            ElseIf index = "Cantidad" Then
                Try
                    Cantidad = aDouble(Value)
                Catch
                    Cantidad = Double.Parse("0")
                End Try
            ElseIf index = "PreUni" Then
                Try
                    PreUni = aDouble(Value)
                Catch
                    PreUni = Double.Parse("0")
                End Try
            ElseIf index = "Subtotal" Then
                Try
                    Subtotal = aDouble(Value)
                Catch
                    Subtotal = Double.Parse("0")
                End Try
            ElseIf index = "DescPor" Then
                Try
                    DescPor = aDouble(Value)
                Catch
                    DescPor = Double.Parse("0")
                End Try
            ElseIf index = "DescEur" Then
                Try
                    DescEur = aDouble(Value)
                Catch
                    DescEur = Double.Parse("0")
                End Try
            ElseIf index = "idTipIva" Then
                Try
                    idTipIva = Integer.Parse("0" + Value)
                Catch
                    idTipIva = Integer.Parse("0")
                End Try
            ElseIf index = "IvaEuros" Then
                Try
                    IvaEuros = aDouble(Value)
                Catch
                    IvaEuros = Double.Parse("0")
                End Try
            ElseIf index = "Total" Then
                Try
                    Total = aDouble(Value)
                Catch
                    Total = Double.Parse("0")
                End Try
            ElseIf index = "Observaciones" Then
                Observaciones = Value
            ElseIf index = "idPedVentaLinea" Then
                Try
                    idPedVentaLinea = Integer.Parse("0" + Value)
                Catch
                    idPedVentaLinea = Integer.Parse("0")
                End Try
            ElseIf index = "idTipEstadoAlVentaLin" Then
                Try
                    idTipEstadoAlVentaLin = Integer.Parse("0" + Value)
                Catch
                    idTipEstadoAlVentaLin = Integer.Parse("0")
                End Try
            ElseIf index = "NombreTarifa" Then
                NombreTarifa = Value
            ElseIf index = "SeguimientoPrecio" Then
                SeguimientoPrecio = Value
            ElseIf index = "idAlmacen" Then
                Try
                    idAlmacen = Integer.Parse("0" + Value)
                Catch
                    idAlmacen = Integer.Parse("0")
                End Try
            ElseIf index = "idTipEstadoStock" Then
                Try
                    idTipEstadoStock = Integer.Parse("0" + Value)
                Catch
                    idTipEstadoStock = Integer.Parse("0")
                End Try
            ElseIf index = "EtiquetaGenerada" Then
                Try
                    EtiquetaGenerada = Boolean.Parse(Value)
                Catch
                    EtiquetaGenerada = False
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fills the shared connection string for all instances, takes the line id from
    ''' CalcularIdMaximo for the "AlVentaLin" table, and ties the line to the given idAlVenta. Other
    ''' fields keep their defaults, including Cantidad = 1.
    ''' </summary>
    Public Sub New(ByVal pAlVenta As Integer)
        cadenaConexion = ngFicha.DevolverCadenaConexion()
        idAlVentaLin = ngFicha.CalcularIdMaximo("AlVentaLin")
        idAlVenta = pAlVenta
    End Sub

    ''' <summary>
    ''' Leaves every field at its default and does not touch cadenaConexion. row2AlVentaLin uses it
    ''' to build objects from rows.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' VB treats Nothing as equal to "", so a Nothing or empty string returns 0 without calling
    ''' Double.Parse. Non-numeric text still throws, and callers catch that.
    ''' </summary>
    Private Shared Function aDouble(ByVal s As String) As Double
        If s = "" Then Return 0
        Return Double.Parse(s)
    End Function

    ''' <summary>
    ''' Fills the shared connection string on first use from a new General instance, then reuses it.
    ''' Tabla and Buscar reach the database only through this method.
    ''' </summary>
    Private Shared Function conexion() As String
        If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()
        Return cadenaConexion
    End Function

    ''' <summary>
    ''' DBNull values convert with ToString to "", so null columns become 0 through the "0" prefix
    ''' or aDouble, and "" for strings. This is why nuevoAlVentaLin can pass a freshly created row
    ''' with no values set.
    ''' </summary>
    Private Shared Function row2AlVentaLin(ByVal r As DataRow) As AlVentaLin
        Dim aux As New AlVentaLin

        aux.idAlVentaLin = Integer.Parse("0" + r("idAlVentaLin").ToString)
        aux.idAlVenta = Integer.Parse("0" + r("idAlVenta").ToString)
        aux.Orden = r("Orden").ToString
        aux.idMaterial = Integer.Parse("0" + r("idMaterial").ToString)
        aux.idCntFacturable = Integer.Parse("0" + r("idCntFacturable").ToString)
        aux.DesLinea = r("DesLinea").ToString
        aux.Cantidad = aDouble(r("Cantidad").ToString)
        aux.PreUni = aDouble(r("PreUni").ToString)
        aux.Subtotal = aDouble(r("Subtotal").ToString)
        aux.DescPor = aDouble(r("DescPor").ToString)
        aux.DescEur = aDouble(r("DescEur").ToString)
        aux.idTipIva = Integer.Parse("0" + r("idTipIva").ToString)
        aux.IvaEuros = aDouble(r("IvaEuros").ToString)
        aux.Total = aDouble(r("Total").ToString)
        aux.Observaciones = r("Observaciones").ToString
        aux.idPedVentaLinea = Integer.Parse("0" + r("idPedVentaLinea").ToString)
        aux.idTipEstadoAlVentaLin = Integer.Parse("0" + r("idTipEstadoAlVentaLin").ToString)
        aux.NombreTarifa = r("NombreTarifa").ToString
        aux.SeguimientoPrecio = r("SeguimientoPrecio").ToString
        aux.idAlmacen = Integer.Parse("0" + r("idAlmacen").ToString)
        aux.idTipEstadoStock = Integer.Parse("0" + r("idTipEstadoStock").ToString)
        ' A bit column converts to "True" or "False" and parses. A null column gives "", which
        ' throws, so the value falls back to False.
        Try
            aux.EtiquetaGenerada = Boolean.Parse(r("EtiquetaGenerada").ToString())
        Catch
            aux.EtiquetaGenerada = False
        End Try

        Return aux
    End Function

    ''' <summary>
    ''' Writes every property into the row's columns. Strings pass through their getters, so Orden,
    ''' NombreTarifa and SeguimientoPrecio arrive already trimmed and at most 100 characters long.
    ''' </summary>
    Private Shared Sub AlVentaLin2Row(ByVal oAlVentaLin As AlVentaLin, ByVal r As DataRow)
        r("idAlVentaLin") = oAlVentaLin.idAlVentaLin
        r("idAlVenta") = oAlVentaLin.idAlVenta
        ' The Orden getter returns "" for an unset value, so an empty Orden is stored as 0 in the
        ' column rather than as an empty string.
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
        r("NombreTarifa") = oAlVentaLin.NombreTarifa
        r("SeguimientoPrecio") = oAlVentaLin.SeguimientoPrecio
        r("idAlmacen") = oAlVentaLin.idAlmacen
        r("idTipEstadoStock") = oAlVentaLin.idTipEstadoStock
        r("EtiquetaGenerada") = oAlVentaLin.EtiquetaGenerada
    End Sub

    ''' <summary>
    ''' Builds a new row with the table's schema and turns it into a default object; because
    ''' row2AlVentaLin maps nulls, this yields zeros and empty strings. It then copies every field
    ''' from oAlVentaLin and writes the result back into the row. Adding the row marks it Added, so
    ''' the next Update runs the InsertCommand for it.
    ''' </summary>
    Private Shared Sub nuevoAlVentaLin(ByVal dt As DataTable, ByVal oAlVentaLin As AlVentaLin)
        Dim newRow As DataRow
        newRow = dt.NewRow
        Dim aux As AlVentaLin = row2AlVentaLin(newRow)
        aux.idAlVentaLin = oAlVentaLin.idAlVentaLin
        aux.idAlVenta = oAlVentaLin.idAlVenta
        aux.Orden = oAlVentaLin.Orden
        aux.idMaterial = oAlVentaLin.idMaterial
        aux.idCntFacturable = oAlVentaLin.idCntFacturable
        aux.DesLinea = oAlVentaLin.DesLinea
        aux.Cantidad = oAlVentaLin.Cantidad
        aux.PreUni = oAlVentaLin.PreUni
        aux.Subtotal = oAlVentaLin.Subtotal
        aux.DescPor = oAlVentaLin.DescPor
        aux.DescEur = oAlVentaLin.DescEur
        aux.idTipIva = oAlVentaLin.idTipIva
        aux.IvaEuros = oAlVentaLin.IvaEuros
        aux.Total = oAlVentaLin.Total
        aux.Observaciones = oAlVentaLin.Observaciones
        aux.idPedVentaLinea = oAlVentaLin.idPedVentaLinea
        aux.idTipEstadoAlVentaLin = oAlVentaLin.idTipEstadoAlVentaLin
        aux.NombreTarifa = oAlVentaLin.NombreTarifa
        aux.SeguimientoPrecio = oAlVentaLin.SeguimientoPrecio
        aux.idAlmacen = oAlVentaLin.idAlmacen
        aux.idTipEstadoStock = oAlVentaLin.idTipEstadoStock
        aux.EtiquetaGenerada = oAlVentaLin.EtiquetaGenerada

        ' The row must be filled before Rows.Add, so that it enters the table with all 22 values
        ' ready for the INSERT parameters.
        AlVentaLin2Row(aux, newRow)
        dt.Rows.Add(newRow)
    End Sub

    ''' <summary>
    ''' Loads every row of the table through CadenaSelect.
    ''' </summary>
    Public Shared Function Tabla() As DataTable
        Return Tabla(CadenaSelect)
    End Function

    ''' <summary>
    ''' Runs any SELECT given in sel. Every exception, whether from the connection or the SQL, is
    ''' swallowed and reported as Nothing, so callers must check for Nothing before using the
    ''' result.
    ''' </summary>
    Public Shared Function Tabla(ByVal sel As String) As DataTable
        Dim dt As New DataTable("AlVentaLin")

        Try
            Dim da As New SqlClient.SqlDataAdapter(sel, conexion())
            da.Fill(dt)
        Catch
            Return Nothing
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' sWhere is placed after WHERE as raw SQL text. Only the first matching row is returned, and
    ''' the result is Nothing when no row matches. Fill is not inside a Try, so database errors
    ''' reach the caller as exceptions.
    ''' </summary>
    Public Shared Function Buscar(ByVal sWhere As String) As AlVentaLin
        Dim aux As AlVentaLin = Nothing
        Dim dt As New DataTable("AlVentaLin")
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE " + sWhere
        Dim da As New SqlClient.SqlDataAdapter(sel, conexion())
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            aux = row2AlVentaLin(dt.Rows(0))
        End If
        Return aux
    End Function

    ''' <summary>
    ''' Updates the stored row that has this object's idAlVentaLin.
    ''' </summary>
    Public Function Actualizar() As String
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE idAlVentaLin = " + idAlVentaLin.ToString()
        Return Actualizar(sel)
    End Function

    ''' <summary>
    ''' Loads the rows chosen by sel, overwrites the first one with this object's values and saves
    ''' it with UPDATE. When sel finds no row, the method calls Crear instead, so it acts as an
    ''' insert-or-update and returns Crear's message.
    ''' </summary>
    Public Function Actualizar(ByVal sel As String) As String
        Dim dt As New DataTable("AlVentaLin")
        Dim cn As New SqlClient.SqlConnection(cadenaConexion)
        Dim da As New SqlClient.SqlDataAdapter(sel, cn)
        ' AddWithKey loads the table's primary key together with the columns, so the filled table
        ' carries the same key information as the database.
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Dim comm2 As String
        comm2 = "UPDATE AlVentaLin SET idAlVenta = @idAlVenta, Orden = @Orden, idMaterial = @idMaterial, idCntFacturable = @idCntFacturable, DesLinea = @DesLinea, Cantidad = @Cantidad, PreUni = @PreUni, Subtotal = @Subtotal, DescPor = @DescPor, DescEur = @DescEur, idTipIva = @idTipIva, IvaEuros = @IvaEuros, Total = @Total, Observaciones = @Observaciones, idPedVentaLinea = @idPedVentaLinea, idTipEstadoAlVentaLin = @idTipEstadoAlVentaLin, NombreTarifa = @NombreTarifa, SeguimientoPrecio = @SeguimientoPrecio, idAlmacen = @idAlmacen, idTipEstadoStock = @idTipEstadoStock, EtiquetaGenerada = @EtiquetaGenerada " & _
            " WHERE (idAlVentaLin = @idAlVentaLin)"

        ' Each parameter names its source column, so at Update time the adapter reads the value
        ' from the modified row's column of the same name. Dropping a mapping would leave that
        ' parameter without a value.
        da.UpdateCommand = New SqlClient.SqlCommand(comm2, cn)

        da.UpdateCommand.Parameters.Add("@idAlVentaLin", SqlDbType.Int, 0, "idAlVentaLin")
        da.UpdateCommand.Parameters.Add("@idAlVenta", SqlDbType.Int, 0, "idAlVenta")
        da.UpdateCommand.Parameters.Add("@Orden", SqlDbType.NVarChar, 100, "Orden")
        da.UpdateCommand.Parameters.Add("@idMaterial", SqlDbType.Int, 0, "idMaterial")
        da.UpdateCommand.Parameters.Add("@idCntFacturable", SqlDbType.Int, 0, "idCntFacturable")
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

        Try
            ' When the connection or the SELECT fails, the method returns the message instead of
            ' throwing, and nothing is changed.
            da.Fill(dt)
        Catch ex As Exception
            Return "ERROR: " + ex.Message
        End Try
        ' No existing row means there is nothing to update, so the object is inserted instead.
        If dt.Rows.Count = 0 Then
            Return Me.Crear
        End If
        ' Only the first row is changed. Update sends only rows in the Modified state, so any
        ' other rows returned by sel are left as they are in the database.
        AlVentaLin2Row(Me, dt.Rows(0))
        Try
            da.Update(dt)
            ' After a successful Update, AcceptChanges clears the row states of this local table,
            ' which is then discarded.
            dt.AcceptChanges()
            Return "Actualizado correctamente"
        Catch ex As Exception
            Return "ERROR: " + ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Inserts this object as a new row. Any Fill or Update failure, such as a duplicate
    ''' idAlVentaLin key, comes back as an "ERROR: " string.
    ''' </summary>
    Public Function Crear() As String
        Dim dt As New DataTable("AlVentaLin")
        Dim cn As New SqlClient.SqlConnection(cadenaConexion)
        ' CadenaSelect loads the whole table to get its schema. The loaded rows stay Unchanged, so
        ' Update sends none of them.
        Dim da As New SqlClient.SqlDataAdapter(CadenaSelect, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Dim comm2 As String
        comm2 = "INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idPedVentaLinea, idTipEstadoAlVentaLin, NombreTarifa, SeguimientoPrecio, idAlmacen, idTipEstadoStock, EtiquetaGenerada) " & _
            " VALUES(@idAlVentaLin, @idAlVenta, @Orden, @idMaterial, @idCntFacturable, @DesLinea, @Cantidad, @PreUni, @Subtotal, @DescPor, @DescEur, @idTipIva, @IvaEuros, @Total, @Observaciones, @idPedVentaLinea, @idTipEstadoAlVentaLin, @NombreTarifa, @SeguimientoPrecio, @idAlmacen, @idTipEstadoStock, @EtiquetaGenerada)"

        da.InsertCommand = New SqlClient.SqlCommand(comm2, cn)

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

        Try
            da.Fill(dt)
        Catch ex As Exception
            Return "ERROR: " + ex.Message
        End Try

        ' Adds the new row in the Added state, which is the only row Update sends to the INSERT.
        nuevoAlVentaLin(dt, Me)
        Try
            da.Update(dt)
            dt.AcceptChanges()
            Return "Se ha creado un nuevo AlVentaLin"
        Catch ex As Exception
            Return "ERROR: " + ex.Message
        End Try
    End Function

    Public Function Borrar() As String
        Dim sel As String = "SELECT * FROM AlVentaLin WHERE idAlVentaLin = " + idAlVentaLin.ToString()
        Return Borrar(sel)
    End Function

    ''' <summary>
    ''' Deletes the first row found by sel. Both overloads return an error string when the delete
    ''' fails or finds nothing.
    ''' </summary>
    Public Function Borrar(ByVal sel As String) As String
        Dim dt As New DataTable("AlVentaLin")
        Dim cn As New SqlClient.SqlConnection(cadenaConexion)
        Dim da As New SqlClient.SqlDataAdapter(sel, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Dim comm2 As String
        comm2 = "DELETE FROM AlVentaLin WHERE (idAlVentaLin = @p1)"
        da.DeleteCommand = New SqlClient.SqlCommand(comm2, cn)

        ' @p1 is the parameter used by the WHERE clause of the DELETE and takes the key from the
        ' idAlVentaLin column of the row being deleted.
        da.DeleteCommand.Parameters.Add("@p1", SqlDbType.Int, 0, "idAlVentaLin")
        da.DeleteCommand.Parameters.Add("@p2", SqlDbType.Int, 0, "idAlVentaLin")
        ' Unlike Actualizar and Crear, this Fill is outside a Try, so connection or SQL errors
        ' reach the caller as exceptions.
        da.Fill(dt)

        ' An empty result means no matching row exists, so nothing is deleted and the error string
        ' is returned.
        If dt.Rows.Count = 0 Then
            Return "ERROR: No hay datos"
        End If
        ' Marks only the first row as Deleted, so Update runs the DELETE for that single key.
        dt.Rows(0).Delete()
        Try
            da.Update(dt)
            dt.AcceptChanges()
            Return "Borrado satisfactoriamente"
        Catch ex As Exception
            Return "ERROR: " + ex.Message
        End Try
    End Function
End Class
