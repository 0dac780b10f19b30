Imports System.Data
Imports System.Data.SqlClient

Public Class AlVenta
    Private ngFicha As New NEGFichas.General
#Region " Atributos "
    ''' <summary>
    ''' Backing fields, one per column of the AlVenta table, in the same order the integer Item
    ''' indexer uses, from 0 for _idAlVenta to 26 for _Hora.
    ''' </summary>
    Private _idAlVenta As Integer
    Private _NumOficial As String
    Private _Fecha As Date
    Private _FecFin As Date
    Private _idCliente As Integer
    Private _Nombre As String
    Private _RazonSocial As String
    Private _idTipEstadoAlVenta As Integer
    Private _Observaciones As String
    Private _idTipFormaPago As Integer
    Private _idCnPago As Integer
    ''' <summary>
    ''' The amount fields are Double and go to the database as Float parameters. Nothing in this
    ''' class derives one amount from another; each value is stored exactly as it is set.
    ''' </summary>
    Private _SubTotal As Double
    Private _DescPor As Double
    Private _DescEur As Double
    Private _BaseImponible As Double
    Private _idTipIva As Integer
    Private _IvaEuros As Double
    Private _RecargEquivPor As Double
    Private _RecargEquivEur As Double
    Private _RecargFinanPor As Double
    Private _RecargFinanEur As Double
    Private _Total As Double
    Private _idCfgContador As Integer
    Private _idCliBanco As Integer
    Private _DescProPagoPor As Double
    Private _DescProPagoEur As Double
    ''' <summary>
    ''' Hora is kept as text rather than a Date. The constructor fills it with the short time
    ''' string, and the column is sent as NVarChar of size 8.
    ''' </summary>
    Private _Hora As String
#End Region
#Region " Propiedades "
    ' Truncado de cadenas
    Private Function ajustarAncho(ByVal cadena As String, ByVal ancho As Integer) As String
        ' Pads the text with ancho spaces, keeps the first ancho characters and trims both ends,
        ' so the result is never longer than ancho. For example, "ABC" with ancho 8 becomes "ABC"
        ' plus five spaces, then "ABC" after Trim. A 10-character value with ancho 8 keeps its
        ' first 8. A Nothing value concatenates as empty and yields "".
        Dim sAjuste As System.Text.StringBuilder = New System.Text.StringBuilder(New String(" ", ancho))
        ' Trim also removes leading spaces, so " 12:30" comes back as "12:30".
        Return (cadena & sAjuste.ToString).Substring(0, ancho).Trim
    End Function

    ''' <summary>
    ''' The numeric and date properties simply pass the value through. Only the string getters
    ''' reshape what they return.
    ''' </summary>
    Property idAlVenta() As Integer
        Get
            Return _idAlVenta
        End Get
        Set(ByVal value As Integer)
            _idAlVenta = value
        End Set
    End Property
    Property NumOficial() As String
        Get
            Return ajustarAncho(_NumOficial, 50)
        End Get
        Set(ByVal value As String)
            _NumOficial = value
        End Set
    End Property
    Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property
    Property FecFin() As Date
        Get
            Return _FecFin
        End Get
        Set(ByVal value As Date)
            _FecFin = value
        End Set
    End Property
    Property idCliente() As Integer
        Get
            Return _idCliente
        End Get
        Set(ByVal value As Integer)
            _idCliente = value
        End Set
    End Property
    Property Nombre() As String
        Get
            Return ajustarAncho(_Nombre, 200)
        End Get
        Set(ByVal value As String)
            _Nombre = value
        End Set
    End Property
    Property RazonSocial() As String
        Get
            Return ajustarAncho(_RazonSocial, 200)
        End Get
        Set(ByVal value As String)
            _RazonSocial = value
        End Set
    End Property
    Property idTipEstadoAlVenta() As Integer
        Get
            Return _idTipEstadoAlVenta
        End Get
        Set(ByVal value As Integer)
            _idTipEstadoAlVenta = value
        End Set
    End Property
    ''' <summary>
    ''' Observaciones is not shortened, since its parameter is NText. The getter can return Nothing,
    ''' and the Item getters turn that into "" by concatenating with "".
    ''' </summary>
    Property Observaciones() As String
        Get
            Return _Observaciones
        End Get
        Set(ByVal value As String)
            _Observaciones = value
        End Set
    End Property
    Property idTipFormaPago() As Integer
        Get
            Return _idTipFormaPago
        End Get
        Set(ByVal value As Integer)
            _idTipFormaPago = value
        End Set
    End Property
    Property idCnPago() As Integer
        Get
            Return _idCnPago
        End Get
        Set(ByVal value As Integer)
            _idCnPago = value
        End Set
    End Property
    Property SubTotal() As Double
        Get
            Return _SubTotal
        End Get
        Set(ByVal value As Double)
            _SubTotal = value
        End Set
    End Property
    Property DescPor() As Double
        Get
            Return _DescPor
        End Get
        Set(ByVal value As Double)
            _DescPor = value
        End Set
    End Property
    Property DescEur() As Double
        Get
            Return _DescEur
        End Get
        Set(ByVal value As Double)
            _DescEur = value
        End Set
    End Property
    Property BaseImponible() As Double
        Get
            Return _BaseImponible
        End Get
        Set(ByVal value As Double)
            _BaseImponible = value
        End Set
    End Property
    Property idTipIva() As Integer
        Get
            Return _idTipIva
        End Get
        Set(ByVal value As Integer)
            _idTipIva = value
        End Set
    End Property
    Property IvaEuros() As Double
        Get
            Return _IvaEuros
        End Get
        Set(ByVal value As Double)
            _IvaEuros = value
        End Set
    End Property
    Property RecargEquivPor() As Double
        Get
            Return _RecargEquivPor
        End Get
        Set(ByVal value As Double)
            _RecargEquivPor = value
        End Set
    End Property
    Property RecargEquivEur() As Double
        Get
            Return _RecargEquivEur
        End Get
        Set(ByVal value As Double)
            _RecargEquivEur = value
        End Set
    End Property
    Property RecargFinanPor() As Double
        Get
            Return _RecargFinanPor
        End Get
        Set(ByVal value As Double)
            _RecargFinanPor = value
        End Set
    End Property
    Property RecargFinanEur() As Double
        Get
            Return _RecargFinanEur
        End Get
        Set(ByVal value As Double)
            _RecargFinanEur = value
        End Set
    End Property
    Property Total() As Double
        Get
            Return _Total
        End Get
        Set(ByVal value As Double)
            _Total = value
        End Set
    End Property
    Property idCfgContador() As Integer
        Get
            Return _idCfgContador
        End Get
        Set(ByVal value As Integer)
            _idCfgContador = value
        End Set
    End Property
    Property idCliBanco() As Integer
        Get
            Return _idCliBanco
        End Get
        Set(ByVal value As Integer)
            _idCliBanco = value
        End Set
    End Property
    Property DescProPagoPor() As Double
        Get
            Return _DescProPagoPor
        End Get
        Set(ByVal value As Double)
            _DescProPagoPor = value
        End Set
    End Property
    Property DescProPagoEur() As Double
        Get
            Return _DescProPagoEur
        End Get
        Set(ByVal value As Double)
            _DescProPagoEur = value
        End Set
    End Property
    Property Hora() As String
        Get
            Return ajustarAncho(_Hora, 8)
        End Get
        Set(ByVal value As String)
            _Hora = value
        End Set
    End Property

    ''' <summary>
    ''' Gives positional access to all 27 values as text, using indexes 0 to 26 in field order. Any
    ''' other index reads as "" and is ignored on write.
    ''' </summary>
    Property Item(ByVal index As Integer) As String
        Get
            Select Case index
                Case 0
                    ' Numbers and dates are turned into text with the current culture. The setter
                    ' below parses with the same culture, so a value read here can be written back
                    ' unchanged.
                    Return idAlVenta.ToString
                Case 1
                    Return NumOficial.ToString
                Case 2
                    Return Fecha.ToString
                Case 3
                    Return FecFin.ToString
                Case 4
                    Return idCliente.ToString
                Case 5
                    Return Nombre.ToString
                Case 6
                    Return RazonSocial.ToString
                Case 7
                    Return idTipEstadoAlVenta.ToString
                Case 8
                    ' Concatenating with "" turns a Nothing Observaciones into an empty string
                    ' instead of passing Nothing on.
                    Return Observaciones & ""
                Case 9
                    Return idTipFormaPago.ToString
                Case 10
                    Return idCnPago.ToString
                Case 11
                    Return SubTotal.ToString
                Case 12
                    Return DescPor.ToString
                Case 13
                    Return DescEur.ToString
                Case 14
                    Return BaseImponible.ToString
                Case 15
                    Return idTipIva.ToString
                Case 16
                    Return IvaEuros.ToString
                Case 17
                    Return RecargEquivPor.ToString
                Case 18
                    Return RecargEquivEur.ToString
                Case 19
                    Return RecargFinanPor.ToString
                Case 20
                    Return RecargFinanEur.ToString
                Case 21
                    Return Total.ToString
                Case 22
                    Return idCfgContador.ToString
                Case 23
                    Return idCliBanco.ToString
                Case 24
                    Return DescProPagoPor.ToString
                Case 25
                    Return DescProPagoEur.ToString
                Case 26
                    Return Hora.ToString
                Case Else
                    Return ""
            End Select
        End Get
        Set(ByVal value As String)
            Select Case index
                ' The integer cases prefix "0" so that an empty value parses as 0. For example,
                ' "42" becomes "042", which is 42. A minus sign cannot follow the 0, so "-5"
                ' becomes "0-5", fails, and the catch stores 0. Any other non-numeric text also
                ' gives 0.
                Case 0 ' Inserción de código idAlVenta
                    Try
                        idAlVenta = Integer.Parse("0" & value)
                    Catch
                        idAlVenta = Integer.Parse("0")
                    End Try
                Case 1 ' Inserción de código NumOficial
                    NumOficial = value
                Case 2 ' Inserción de código Fecha
                    ' Dates are parsed with the current culture. Text that is not a date stores
                    ' the current date and time, not an empty value.
                    Try
                        Fecha = DateTime.Parse(value)
                    Catch
                        Fecha = DateTime.Now
                    End Try
                Case 3 ' Inserción de código FecFin
                    Try
                        FecFin = DateTime.Parse(value)
                    Catch
                        FecFin = DateTime.Now
                    End Try
                Case 4 ' Inserción de código idCliente
                    Try
                        idCliente = Integer.Parse("0" & value)
                    Catch
                        idCliente = Integer.Parse("0")
                    End Try
                Case 5 ' Inserción de código Nombre
                    Nombre = value
                Case 6 ' Inserción de código RazonSocial
                    RazonSocial = value
                Case 7 ' Inserción de código idTipEstadoAlVenta
                    Try
                        idTipEstadoAlVenta = Integer.Parse("0" & value)
                    Catch
                        idTipEstadoAlVenta = Integer.Parse("0")
                    End Try
                Case 8 ' Inserción de código Observaciones
                    Observaciones = value
                Case 9 ' Inserción de código idTipFormaPago
                    Try
                        idTipFormaPago = Integer.Parse("0" & value)
                    Catch
                        idTipFormaPago = Integer.Parse("0")
                    End Try
                Case 10 ' Inserción de código idCnPago
                    Try
                        idCnPago = Integer.Parse("0" & value)
                    Catch
                        idCnPago = Integer.Parse("0")
                    End Try
                Case 11 ' Inserción de código SubTotal
                    ' The Double cases parse with the current culture and add no prefix. An empty
                    ' or malformed value therefore throws, and the catch stores 0.
                    Try
                        SubTotal = Double.Parse(value)
                    Catch
                        SubTotal = Double.Parse("0")
                    End Try
                Case 12 ' Inserción de código DescPor
                    Try
                        DescPor = Double.Parse(value)
                    Catch
                        DescPor = Double.Parse("0")
                    End Try
                Case 13 ' Inserción de código DescEur
                    Try
                        DescEur = Double.Parse(value)
                    Catch
                        DescEur = Double.Parse("0")
                    End Try
                Case 14 ' Inserción de código BaseImponible
                    Try
                        BaseImponible = Double.Parse(value)
                    Catch
                        BaseImponible = Double.Parse("0")
                    End Try
                Case 15 ' Inserción de código idTipIva
                    Try
                        idTipIva = Integer.Parse("0" & value)
                    Catch
                        idTipIva = Integer.Parse("0")
                    End Try
                Case 16 ' Inserción de código IvaEuros
                    Try
                        IvaEuros = Double.Parse(value)
                    Catch
                        IvaEuros = Double.Parse("0")
                    End Try
                Case 17 ' Inserción de código RecargEquivPor
                    Try
                        RecargEquivPor = Double.Parse(value)
                    Catch
                        RecargEquivPor = Double.Parse("0")
                    End Try
                Case 18 ' Inserción de código RecargEquivEur
                    Try
                        RecargEquivEur = Double.Parse(value)
                    Catch
                        RecargEquivEur = Double.Parse("0")
                    End Try
                Case 19 ' Inserción de código RecargFinanPor
                    Try
                        RecargFinanPor = Double.Parse(value)
                    Catch
                        RecargFinanPor = Double.Parse("0")
                    End Try
                Case 20 ' Inserción de código RecargFinanEur
                    Try
                        RecargFinanEur = Double.Parse(value)
                    Catch
                        RecargFinanEur = Double.Parse("0")
                    End Try
                Case 21 ' Inserción de código Total
                    Try
                        Total = Double.Parse(value)
                    Catch
                        Total = Double.Parse("0")
                    End Try
                Case 22 ' Inserción de código idCfgContador
                    Try
                        idCfgContador = Integer.Parse("0" & value)
                    Catch
                        idCfgContador = Integer.Parse("0")
                    End Try
                Case 23 ' Inserción de código idCliBanco
                    Try
                        idCliBanco = Integer.Parse("0" & value)
                    Catch
                        idCliBanco = Integer.Parse("0")
                    End Try
                Case 24 ' Inserción de código DescProPagoPor
                    Try
                        DescProPagoPor = Double.Parse(value)
                    Catch
                        DescProPagoPor = Double.Parse("0")
                    End Try
                Case 25 ' Inserción de código DescProPagoEur
                    Try
                        DescProPagoEur = Double.Parse(value)
                    Catch
                        DescProPagoEur = Double.Parse("0")
                    End Try
                ' The Hora setter only stores the text as given. Its 8-character cut happens when
                ' the value is read.
                Case 26 ' Inserción de código Hora
                    Try
                        Hora = value
                    Catch
                        Hora = DateTime.Now.ToShortTimeString
                    End Try
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Returns the same values keyed by column name instead of position, where each name is the
    ''' property name. An unknown name reads as "" and is ignored on write. Parsing follows the
    ''' integer indexer case for case.
    ''' </summary>
    Property Item(ByVal index As String) As String
        Get
            Select Case index
                Case "idAlVenta"
                    Return idAlVenta.ToString
                Case "NumOficial"
                    Return NumOficial.ToString
                Case "Fecha"
                    Return Fecha.ToString
                Case "FecFin"
                    Return FecFin.ToString
                Case "idCliente"
                    Return idCliente.ToString
                Case "Nombre"
                    Return Nombre.ToString
                Case "RazonSocial"
                    Return RazonSocial.ToString
                Case "idTipEstadoAlVenta"
                    Return idTipEstadoAlVenta.ToString
                Case "Observaciones"
                    Return Observaciones & ""
                Case "idTipFormaPago"
                    Return idTipFormaPago.ToString
                Case "idCnPago"
                    Return idCnPago.ToString
                Case "SubTotal"
                    Return SubTotal.ToString
                Case "DescPor"
                    Return DescPor.ToString
                Case "DescEur"
                    Return DescEur.ToString
                Case "BaseImponible"
                    Return BaseImponible.ToString
                Case "idTipIva"
                    Return idTipIva.ToString
                Case "IvaEuros"
                    Return IvaEuros.ToString
                Case "RecargEquivPor"
                    Return RecargEquivPor.ToString
                Case "RecargEquivEur"
                    Return RecargEquivEur.ToString
                Case "RecargFinanPor"
                    Return RecargFinanPor.ToString
                Case "RecargFinanEur"
                    Return RecargFinanEur.ToString
                Case "Total"
                    Return Total.ToString
                Case "idCfgContador"
                    Return idCfgContador.ToString
                Case "idCliBanco"
                    Return idCliBanco.ToString
                Case "DescProPagoPor"
                    Return DescProPagoPor.ToString
                Case "DescProPagoEur"
                    Return DescProPagoEur.ToString
                Case "Hora"
                    Return Hora.ToString
                Case Else
                    Return ""
            End Select
        End Get
        Set(ByVal value As String)
            Select Case index
                Case "idAlVenta"
                    Try
                        ' This is the same "0"-prefix rule as the integer indexer: an empty,
                        ' negative or non-numeric value all give 0.
                        idAlVenta = Integer.Parse("0" & value)
                    Catch
                        idAlVenta = Integer.Parse("0")
                    End Try
                Case "NumOficial"
                    NumOficial = value
                Case "Fecha"
                    Try
                        Fecha = DateTime.Parse(value)
                    Catch
                        Fecha = DateTime.Now
                    End Try
                Case "FecFin"
                    Try
                        FecFin = DateTime.Parse(value)
                    Catch
                        FecFin = DateTime.Now
                    End Try
                Case "idCliente"
                    Try
                        idCliente = Integer.Parse("0" & value)
                    Catch
                        idCliente = Integer.Parse("0")
                    End Try
                Case "Nombre"
                    Nombre = value
                Case "RazonSocial"
                    RazonSocial = value
                Case "idTipEstadoAlVenta"
                    Try
                        idTipEstadoAlVenta = Integer.Parse("0" & value)
                    Catch
                        idTipEstadoAlVenta = Integer.Parse("0")
                    End Try
                Case "Observaciones"
                    Observaciones = value
                Case "idTipFormaPago"
                    Try
                        idTipFormaPago = Integer.Parse("0" & value)
                    Catch
                        idTipFormaPago = Integer.Parse("0")
                    End Try
                Case "idCnPago"
                    Try
                        idCnPago = Integer.Parse("0" & value)
                    Catch
                        idCnPago = Integer.Parse("0")
                    End Try
                Case "SubTotal"
                    Try
                        SubTotal = Double.Parse(value)
                    Catch
                        SubTotal = Double.Parse("0")
                    End Try
                Case "DescPor"
                    Try
                        DescPor = Double.Parse(value)
                    Catch
                        DescPor = Double.Parse("0")
                    End Try
                Case "DescEur"
                    Try
                        DescEur = Double.Parse(value)
                    Catch
                        DescEur = Double.Parse("0")
                    End Try
                Case "BaseImponible"
                    Try
                        BaseImponible = Double.Parse(value)
                    Catch
                        BaseImponible = Double.Parse("0")
                    End Try
                Case "idTipIva"
                    Try
                        idTipIva = Integer.Parse("0" & value)
                    Catch
                        idTipIva = Integer.Parse("0")
                    End Try
                Case "IvaEuros"
                    Try
                        IvaEuros = Double.Parse(value)
                    Catch
                        IvaEuros = Double.Parse("0")
                    End Try
                Case "RecargEquivPor"
                    Try
                        RecargEquivPor = Double.Parse(value)
                    Catch
                        RecargEquivPor = Double.Parse("0")
                    End Try
                Case "RecargEquivEur"
                    Try
                        RecargEquivEur = Double.Parse(value)
                    Catch
                        RecargEquivEur = Double.Parse("0")
                    End Try
                Case "RecargFinanPor"
                    Try
                        RecargFinanPor = Double.Parse(value)
                    Catch
                        RecargFinanPor = Double.Parse("0")
                    End Try
                Case "RecargFinanEur"
                    Try
                        RecargFinanEur = Double.Parse(value)
                    Catch
                        RecargFinanEur = Double.Parse("0")
                    End Try
                Case "Total"
                    Try
                        Total = Double.Parse(value)
                    Catch
                        Total = Double.Parse("0")
                    End Try
                Case "idCfgContador"
                    Try
                        idCfgContador = Integer.Parse("0" & value)
                    Catch
                        idCfgContador = Integer.Parse("0")
                    End Try
                Case "idCliBanco"
                    Try
                        idCliBanco = Integer.Parse("0" & value)
                    Catch
                        idCliBanco = Integer.Parse("0")
                    End Try
                Case "DescProPagoPor"
                    Try
                        DescProPagoPor = Double.Parse(value)
                    Catch
                        DescProPagoPor = Double.Parse("0")
                    End Try
                Case "DescProPagoEur"
                    Try
                        DescProPagoEur = Double.Parse(value)
                    Catch
                        DescProPagoEur = Double.Parse("0")
                    End Try
                Case "Hora"
                    Try
                        ' As in the integer indexer, the text is stored as it is and shortened
                        ' only on read.
                        Hora = value
                    Catch
                        Hora = DateTime.Now.ToShortTimeString
                    End Try
            End Select
        End Set
    End Property

#End Region
    ''' <summary>
    ''' Every new instance runs this, including the ones row2AlVenta creates. It fetches the
    ''' connection string into the shared field and asks for the next AlVenta id. It then stamps
    ''' today's date in Fecha and FecFin and the current short time in Hora. Values loaded
    ''' afterwards overwrite these defaults.
    ''' </summary>
    Public Sub New()
        ' Setting the shared field here means that Actualizar, Crear and Borrar, which need an
        ' instance to run, find it already assigned.
        cadenaConexion = ngFicha.DevolverCadenaConexion()
        ' The id is computed once, here. Crear inserts whatever idAlVenta holds at the moment it
        ' runs.
        idAlVenta = ngFicha.CalcularIdMaximo("AlVenta", NEGGeneral.General.tipoAcceso.SqlServer)
        Fecha = Date.Today
        FecFin = Date.Today
        ' Hora takes the short time in the current culture's format.
        Hora = Now.ToShortTimeString()
    End Sub
#Region " Metodos Compartidos "
    ''' <summary>
    ''' This field is shared by all instances and by the shared methods. It stays empty until a
    ''' constructor, Tabla or Buscar fills it.
    ''' </summary>
    Private Shared cadenaConexion As String = ""
    ''' <summary>
    ''' The default query for Tabla() and the statement Crear loads its schema from.
    ''' </summary>
    Public Shared CadenaSelect As String = "SELECT * FROM AlVenta"
    ''' <summary>
    ''' Empty text gives 0. Anything else is parsed with the current culture and throws if it is not
    ''' a number. A DBNull column reaches here as "" through ToString, so a null reads as 0.
    ''' </summary>
    Private Shared Function aDouble(ByVal texto As String) As Double
        If texto.Length = 0 Then Return 0
        Return Double.Parse(texto)
    End Function

    ''' <summary>
    ''' Builds an instance from a data row. Nulls become 0 for numbers and "" for text. The integer
    ''' columns use the "0" prefix without a catch, so a negative value there throws out of this
    ''' function. New AlVenta() runs the constructor, so each call also queries for a fresh id
    ''' before the row's id overwrites it.
    ''' </summary>
    Private Shared Function row2AlVenta(ByVal r As DataRow) As AlVenta
        Dim obj As New AlVenta()
        obj.idAlVenta = Integer.Parse("0" & r("idAlVenta").ToString)
        obj.NumOficial = r("NumOficial").ToString
        ' A null or unreadable date becomes the current date and time rather than failing.
        Try
            obj.Fecha = DateTime.Parse(r("Fecha").ToString)
        Catch
            obj.Fecha = DateTime.Now
        End Try
        Try
            obj.FecFin = DateTime.Parse(r("FecFin").ToString)
        Catch
            obj.FecFin = DateTime.Now
        End Try
        obj.idCliente = Integer.Parse("0" & r("idCliente").ToString)
        obj.Nombre = r("Nombre").ToString
        obj.RazonSocial = r("RazonSocial").ToString
        obj.idTipEstadoAlVenta = Integer.Parse("0" & r("idTipEstadoAlVenta").ToString)
        obj.Observaciones = r("Observaciones").ToString
        obj.idTipFormaPago = Integer.Parse("0" & r("idTipFormaPago").ToString)
        obj.idCnPago = Integer.Parse("0" & r("idCnPago").ToString)
        ' The Double columns go through aDouble, so a null becomes 0, but text that is not a
        ' number throws.
        obj.SubTotal = aDouble(r("SubTotal").ToString)
        obj.DescPor = aDouble(r("DescPor").ToString)
        obj.DescEur = aDouble(r("DescEur").ToString)
        obj.BaseImponible = aDouble(r("BaseImponible").ToString)
        obj.idTipIva = Integer.Parse("0" & r("idTipIva").ToString)
        obj.IvaEuros = aDouble(r("IvaEuros").ToString)
        obj.RecargEquivPor = aDouble(r("RecargEquivPor").ToString)
        obj.RecargEquivEur = aDouble(r("RecargEquivEur").ToString)
        obj.RecargFinanPor = aDouble(r("RecargFinanPor").ToString)
        obj.RecargFinanEur = aDouble(r("RecargFinanEur").ToString)
        obj.Total = aDouble(r("Total").ToString)
        obj.idCfgContador = Integer.Parse("0" & r("idCfgContador").ToString)
        obj.idCliBanco = Integer.Parse("0" & r("idCliBanco").ToString)
        obj.DescProPagoPor = aDouble(r("DescProPagoPor").ToString)
        obj.DescProPagoEur = aDouble(r("DescProPagoEur").ToString)
        ' Hora is read as plain text, and a null column gives "".
        obj.Hora = r("Hora").ToString
        Return obj
    End Function
    ''' <summary>
    ''' Copies every property into the row through the getters, so strings arrive already cut to
    ''' their column widths. The row must have all 27 named columns, or the DataRow indexer throws.
    ''' </summary>
    Private Shared Sub AlVenta2Row(ByVal oAlVenta As AlVenta, ByVal r As DataRow)
        r("idAlVenta") = oAlVenta.idAlVenta
        r("NumOficial") = oAlVenta.NumOficial
        r("Fecha") = oAlVenta.Fecha
        r("FecFin") = oAlVenta.FecFin
        r("idCliente") = oAlVenta.idCliente
        r("Nombre") = oAlVenta.Nombre
        r("RazonSocial") = oAlVenta.RazonSocial
        r("idTipEstadoAlVenta") = oAlVenta.idTipEstadoAlVenta
        r("Observaciones") = oAlVenta.Observaciones
        r("idTipFormaPago") = oAlVenta.idTipFormaPago
        r("idCnPago") = oAlVenta.idCnPago
        r("SubTotal") = oAlVenta.SubTotal
        r("DescPor") = oAlVenta.DescPor
        r("DescEur") = oAlVenta.DescEur
        r("BaseImponible") = oAlVenta.BaseImponible
        r("idTipIva") = oAlVenta.idTipIva
        r("IvaEuros") = oAlVenta.IvaEuros
        r("RecargEquivPor") = oAlVenta.RecargEquivPor
        r("RecargEquivEur") = oAlVenta.RecargEquivEur
        r("RecargFinanPor") = oAlVenta.RecargFinanPor
        r("RecargFinanEur") = oAlVenta.RecargFinanEur
        r("Total") = oAlVenta.Total
        r("idCfgContador") = oAlVenta.idCfgContador
        r("idCliBanco") = oAlVenta.idCliBanco
        r("DescProPagoPor") = oAlVenta.DescProPagoPor
        r("DescProPagoEur") = oAlVenta.DescProPagoEur
        r("Hora") = oAlVenta.Hora
    End Sub
    ''' <summary>
    ''' Creates a blank row from dt's schema, turns it into an instance, copies each property of
    ''' oAlVenta onto it, writes it back and adds the row. An added row makes the next Update run
    ''' the adapter's InsertCommand. Because the copy goes through the setters and getters, the same
    ''' width cuts as in AlVenta2Row apply.
    ''' </summary>
    Private Shared Sub nuevoAlVenta(ByVal dt As DataTable, ByVal oAlVenta As AlVenta)
        Dim r As DataRow = dt.NewRow()
        ' On a blank row, row2AlVenta reads every column as empty. That gives zeros, empty strings
        ' and the current time, and the instance is built through the constructor.
        Dim o As AlVenta = row2AlVenta(r)
        o.idAlVenta = oAlVenta.idAlVenta
        o.NumOficial = oAlVenta.NumOficial
        o.Fecha = oAlVenta.Fecha
        o.FecFin = oAlVenta.FecFin
        o.idCliente = oAlVenta.idCliente
        o.Nombre = oAlVenta.Nombre
        o.RazonSocial = oAlVenta.RazonSocial
        o.idTipEstadoAlVenta = oAlVenta.idTipEstadoAlVenta
        o.Observaciones = oAlVenta.Observaciones
        o.idTipFormaPago = oAlVenta.idTipFormaPago
        o.idCnPago = oAlVenta.idCnPago
        o.SubTotal = oAlVenta.SubTotal
        o.DescPor = oAlVenta.DescPor
        o.DescEur = oAlVenta.DescEur
        o.BaseImponible = oAlVenta.BaseImponible
        o.idTipIva = oAlVenta.idTipIva
        o.IvaEuros = oAlVenta.IvaEuros
        o.RecargEquivPor = oAlVenta.RecargEquivPor
        o.RecargEquivEur = oAlVenta.RecargEquivEur
        o.RecargFinanPor = oAlVenta.RecargFinanPor
        o.RecargFinanEur = oAlVenta.RecargFinanEur
        o.Total = oAlVenta.Total
        o.idCfgContador = oAlVenta.idCfgContador
        o.idCliBanco = oAlVenta.idCliBanco
        o.DescProPagoPor = oAlVenta.DescProPagoPor
        o.DescProPagoEur = oAlVenta.DescProPagoEur
        o.Hora = oAlVenta.Hora
        AlVenta2Row(o, r)
        ' If the fill set a primary key on dt, a row whose idAlVenta is already loaded makes
        ' Rows.Add throw. Crear calls this method outside its Try blocks.
        dt.Rows.Add(r)
    End Sub
    ''' <summary>
    ''' Returns the whole AlVenta table through CadenaSelect.
    ''' </summary>
    Shared Function Tabla() As DataTable
        Return Tabla(CadenaSelect)
    End Function
    ''' <summary>
    ''' Runs the given SELECT into a table named AlVenta. Any failure, including a bad statement or
    ''' connection, returns Nothing instead of throwing, so callers must test for Nothing. The
    ''' connection string is fetched on first use when no instance has been built yet.
    ''' </summary>
    Shared Function Tabla(ByVal sel As String) As DataTable
        Dim dt As New DataTable("AlVenta")
        Try
            If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()
            ' SqlDataAdapter opens and closes the connection itself around Fill.
            Dim da As New SqlDataAdapter(sel, cadenaConexion)
            da.Fill(dt)
        Catch
            Return Nothing
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' sWhere is appended after WHERE as raw SQL text, for example "idAlVenta = 5". Only the first
    ''' matching row is mapped, and with no match the result is Nothing. Unlike Tabla, there is no
    ''' catch, so database errors reach the caller.
    ''' </summary>
    Shared Function Buscar(ByVal sWhere As String) As AlVenta
        Dim oAlVenta As AlVenta = Nothing
        Dim dt As New DataTable("AlVenta")
        Dim sel As String = "SELECT * FROM AlVenta WHERE " & sWhere
        If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()
        Dim da As New SqlDataAdapter(sel, cadenaConexion)
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            oAlVenta = row2AlVenta(dt.Rows(0))
        End If
        Return oAlVenta
    End Function
#End Region
#Region " Metodos Públicos "
    ''' <summary>
    ''' Saves this instance using its own idAlVenta to find the row.
    ''' </summary>
    Function Actualizar() As String
        Dim seleccion As String = "SELECT * FROM AlVenta WHERE idAlVenta = " & idAlVenta.ToString
        Return Actualizar(seleccion)
    End Function

    ''' <summary>
    ''' Loads the rows sel selects, overwrites the first with this instance's values and saves it
    ''' with the UPDATE below. When sel finds nothing, it inserts through Crear instead. The result
    ''' is text: "Actualizado correctamente", Crear's message, or "ERROR: " followed by the
    ''' exception message. Callers tell success from failure by that prefix.
    ''' </summary>
    Function Actualizar(ByVal sel As String) As String
        Dim dt As New DataTable("AlVenta")
        Dim cn As New SqlConnection(cadenaConexion)
        Dim da As New SqlDataAdapter(sel, cn)
        ' AddWithKey brings the key and column schema into dt along with the data.
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Dim sUpdate As String = "UPDATE AlVenta SET NumOficial = @NumOficial, Fecha = @Fecha, FecFin = @FecFin, idCliente = @idCliente, Nombre = @Nombre, RazonSocial = @RazonSocial, idTipEstadoAlVenta = @idTipEstadoAlVenta, Observaciones = @Observaciones, idTipFormaPago = @idTipFormaPago, idCnPago = @idCnPago, SubTotal = @SubTotal, DescPor = @DescPor, DescEur = @DescEur, BaseImponible = @BaseImponible, idTipIva = @idTipIva, IvaEuros = @IvaEuros, RecargEquivPor = @RecargEquivPor, RecargEquivEur = @RecargEquivEur, RecargFinanPor = @RecargFinanPor, RecargFinanEur = @RecargFinanEur, Total = @Total, idCfgContador = @idCfgContador, idCliBanco = @idCliBanco, DescProPagoPor = @DescProPagoPor, DescProPagoEur = @DescProPagoEur, Hora = @Hora " & _
                                " WHERE (idAlVenta = @idAlVenta)"
        da.UpdateCommand = New SqlCommand(sUpdate, cn)
        da.UpdateCommand.Parameters.Add("@idAlVenta", SqlDbType.Int, 0, "idAlVenta")
        ' Each parameter takes its value from the column of the same name in the changed row. The
        ' sizes 50, 200 and 8 match the widths the getters cut to.
        da.UpdateCommand.Parameters.Add("@NumOficial", SqlDbType.NVarChar, 50, "NumOficial")
        da.UpdateCommand.Parameters.Add("@Fecha", SqlDbType.DateTime, 0, "Fecha")
        da.UpdateCommand.Parameters.Add("@FecFin", SqlDbType.DateTime, 0, "FecFin")
        da.UpdateCommand.Parameters.Add("@idCliente", SqlDbType.Int, 0, "idCliente")
        da.UpdateCommand.Parameters.Add("@Nombre", SqlDbType.NVarChar, 200, "Nombre")
        da.UpdateCommand.Parameters.Add("@RazonSocial", SqlDbType.NVarChar, 200, "RazonSocial")
        da.UpdateCommand.Parameters.Add("@idTipEstadoAlVenta", SqlDbType.Int, 0, "idTipEstadoAlVenta")
        da.UpdateCommand.Parameters.Add("@Observaciones", SqlDbType.NText, 0, "Observaciones")
        da.UpdateCommand.Parameters.Add("@idTipFormaPago", SqlDbType.Int, 0, "idTipFormaPago")
        da.UpdateCommand.Parameters.Add("@idCnPago", SqlDbType.Int, 0, "idCnPago")
        da.UpdateCommand.Parameters.Add("@SubTotal", SqlDbType.Float, 0, "SubTotal")
        da.UpdateCommand.Parameters.Add("@DescPor", SqlDbType.Float, 0, "DescPor")
        da.UpdateCommand.Parameters.Add("@DescEur", SqlDbType.Float, 0, "DescEur")
        da.UpdateCommand.Parameters.Add("@BaseImponible", SqlDbType.Float, 0, "BaseImponible")
        da.UpdateCommand.Parameters.Add("@idTipIva", SqlDbType.Int, 0, "idTipIva")
        da.UpdateCommand.Parameters.Add("@IvaEuros", SqlDbType.Float, 0, "IvaEuros")
        da.UpdateCommand.Parameters.Add("@RecargEquivPor", SqlDbType.Float, 0, "RecargEquivPor")
        da.UpdateCommand.Parameters.Add("@RecargEquivEur", SqlDbType.Float, 0, "RecargEquivEur")
        da.UpdateCommand.Parameters.Add("@RecargFinanPor", SqlDbType.Float, 0, "RecargFinanPor")
        da.UpdateCommand.Parameters.Add("@RecargFinanEur", SqlDbType.Float, 0, "RecargFinanEur")
        da.UpdateCommand.Parameters.Add("@Total", SqlDbType.Float, 0, "Total")
        da.UpdateCommand.Parameters.Add("@idCfgContador", SqlDbType.Int, 0, "idCfgContador")
        da.UpdateCommand.Parameters.Add("@idCliBanco", SqlDbType.Int, 0, "idCliBanco")
        da.UpdateCommand.Parameters.Add("@DescProPagoPor", SqlDbType.Float, 0, "DescProPagoPor")
        da.UpdateCommand.Parameters.Add("@DescProPagoEur", SqlDbType.Float, 0, "DescProPagoEur")
        da.UpdateCommand.Parameters.Add("@Hora", SqlDbType.NVarChar, 8, "Hora")
        Try
            da.Fill(dt)
        Catch ex As Exception
            ' A failed load returns the error text before any row is touched.
            Return "ERROR: " & ex.Message
        End Try
        ' No matching row means there is nothing to update, so the instance is inserted instead.
        If dt.Rows.Count = 0 Then
            Return Crear()
        End If
        ' Writing into the loaded row marks it Modified, which is what makes Update run
        ' UpdateCommand. Only the first row is written, even if sel returned several.
        AlVenta2Row(Me, dt.Rows(0))
        Try
            ' Update sends UpdateCommand for each modified row, opening and closing the connection
            ' itself.
            da.Update(dt)
            ' AcceptChanges only resets the row states of the local table. The database has
            ' already been written by Update.
            dt.AcceptChanges()
            Return "Actualizado correctamente"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Inserts this instance as a new AlVenta row. Fill over CadenaSelect loads every existing row,
    ''' so dt gets the schema and key. nuevoAlVenta then adds one Added row, and Update sends it
    ''' through the INSERT below. The result is "Se ha creado un nuevo AlVenta" or "ERROR: " plus
    ''' the message.
    ''' </summary>
    Function Crear() As String
        Dim dt As New DataTable("AlVenta")
        Dim cn As New SqlConnection(cadenaConexion)
        Dim da As New SqlDataAdapter(CadenaSelect, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' All 27 columns are inserted, idAlVenta included, so the id comes from this instance
        ' rather than from the database.
        Dim sInsert As String = "INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, FecFin, idCliente, Nombre, RazonSocial, idTipEstadoAlVenta, Observaciones, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, idCliBanco, DescProPagoPor, DescProPagoEur, Hora) " & _
                                    "VALUES(@idAlVenta, @NumOficial, @Fecha, @FecFin, @idCliente, @Nombre, @RazonSocial, @idTipEstadoAlVenta, @Observaciones, @idTipFormaPago, @idCnPago, @SubTotal, @DescPor, @DescEur, @BaseImponible, @idTipIva, @IvaEuros, @RecargEquivPor, @RecargEquivEur, @RecargFinanPor, @RecargFinanEur, @Total, @idCfgContador, @idCliBanco, @DescProPagoPor, @DescProPagoEur, @Hora)"
        da.InsertCommand = New SqlCommand(sInsert, cn)
        da.InsertCommand.Parameters.Add("@idAlVenta", SqlDbType.Int, 0, "idAlVenta")
        da.InsertCommand.Parameters.Add("@NumOficial", SqlDbType.NVarChar, 50, "NumOficial")
        da.InsertCommand.Parameters.Add("@Fecha", SqlDbType.DateTime, 0, "Fecha")
        da.InsertCommand.Parameters.Add("@FecFin", SqlDbType.DateTime, 0, "FecFin")
        da.InsertCommand.Parameters.Add("@idCliente", SqlDbType.Int, 0, "idCliente")
        da.InsertCommand.Parameters.Add("@Nombre", SqlDbType.NVarChar, 200, "Nombre")
        da.InsertCommand.Parameters.Add("@RazonSocial", SqlDbType.NVarChar, 200, "RazonSocial")
        da.InsertCommand.Parameters.Add("@idTipEstadoAlVenta", SqlDbType.Int, 0, "idTipEstadoAlVenta")
        da.InsertCommand.Parameters.Add("@Observaciones", SqlDbType.NText, 0, "Observaciones")
        da.InsertCommand.Parameters.Add("@idTipFormaPago", SqlDbType.Int, 0, "idTipFormaPago")
        da.InsertCommand.Parameters.Add("@idCnPago", SqlDbType.Int, 0, "idCnPago")
        da.InsertCommand.Parameters.Add("@SubTotal", SqlDbType.Float, 0, "SubTotal")
        da.InsertCommand.Parameters.Add("@DescPor", SqlDbType.Float, 0, "DescPor")
        da.InsertCommand.Parameters.Add("@DescEur", SqlDbType.Float, 0, "DescEur")
        da.InsertCommand.Parameters.Add("@BaseImponible", SqlDbType.Float, 0, "BaseImponible")
        da.InsertCommand.Parameters.Add("@idTipIva", SqlDbType.Int, 0, "idTipIva")
        da.InsertCommand.Parameters.Add("@IvaEuros", SqlDbType.Float, 0, "IvaEuros")
        da.InsertCommand.Parameters.Add("@RecargEquivPor", SqlDbType.Float, 0, "RecargEquivPor")
        da.InsertCommand.Parameters.Add("@RecargEquivEur", SqlDbType.Float, 0, "RecargEquivEur")
        da.InsertCommand.Parameters.Add("@RecargFinanPor", SqlDbType.Float, 0, "RecargFinanPor")
        da.InsertCommand.Parameters.Add("@RecargFinanEur", SqlDbType.Float, 0, "RecargFinanEur")
        da.InsertCommand.Parameters.Add("@Total", SqlDbType.Float, 0, "Total")
        da.InsertCommand.Parameters.Add("@idCfgContador", SqlDbType.Int, 0, "idCfgContador")
        da.InsertCommand.Parameters.Add("@idCliBanco", SqlDbType.Int, 0, "idCliBanco")
        da.InsertCommand.Parameters.Add("@DescProPagoPor", SqlDbType.Float, 0, "DescProPagoPor")
        da.InsertCommand.Parameters.Add("@DescProPagoEur", SqlDbType.Float, 0, "DescProPagoEur")
        da.InsertCommand.Parameters.Add("@Hora", SqlDbType.NVarChar, 8, "Hora")
        Try
            da.Fill(dt)
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
        ' This call sits outside both Try blocks, so an exception from it reaches the caller
        ' instead of an "ERROR: " string.
        nuevoAlVenta(dt, Me)
        Try
            ' Only the added row is sent, since the rows loaded by Fill are Unchanged.
            da.Update(dt)
            dt.AcceptChanges()
            Return "Se ha creado un nuevo AlVenta"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Deletes the row whose id this instance holds.
    ''' </summary>
    Function Borrar() As String
        Dim sel As String = "SELECT * FROM AlVenta WHERE idAlVenta = " & idAlVenta.ToString
        Return Borrar(sel)
    End Function
    ''' <summary>
    ''' Loads the rows sel selects and deletes only the first. No rows gives "ERROR: No hay datos",
    ''' and a failed Update gives "ERROR: " plus the message. Fill is not inside a Try, so a bad
    ''' statement or connection throws to the caller.
    ''' </summary>
    Function Borrar(ByVal sel As String) As String
        Dim dt As New DataTable("AlVenta")
        Dim cn As New SqlConnection(cadenaConexion)
        Dim da As New SqlDataAdapter(sel, cn)
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' The key comes from @p1, which is bound to the idAlVenta column of the deleted row.
        Dim sDelete As String = "DELETE FROM AlVenta WHERE (idAlVenta = @p1)"
        da.DeleteCommand = New SqlCommand(sDelete, cn)
        da.DeleteCommand.Parameters.Add("@p1", SqlDbType.Int, 0, "idAlVenta")
        da.DeleteCommand.Parameters.Add("@p2", SqlDbType.Int, 0, "idAlVenta")
        da.Fill(dt)
        If dt.Rows.Count = 0 Then
            Return "ERROR: No hay datos"
        End If
        ' Delete only marks the row. The DELETE statement runs on the server when Update processes
        ' it.
        dt.Rows(0).Delete()
        Try
            da.Update(dt)
            dt.AcceptChanges()
            Return "Borrado satisfactoriamente"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function
#End Region
End Class
