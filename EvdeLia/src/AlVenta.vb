Option Strict Off
Option Explicit On 

''' <summary>
''' Maps one row of the AlVenta table to an object with one property per column. The shared members
''' Tabla and Buscar read rows without an instance, while Actualizar, Crear and Borrar save or
''' remove the row for this object through a SqlDataAdapter with parameterised commands.
''' </summary>
Public Class AlVenta
#Region "Sub y Funciones del Framework - modificar con cuidado"

    ''' <summary>
    ''' Created with each instance and used only by the constructor, to read the connection string
    ''' and to get the starting id.
    ''' </summary>
    Private ngFicha As New NEGFichas.General
    ''' <summary>
    ''' Shared by every instance and rewritten by each constructor. Tabla and Buscar load it only
    ''' while it is still empty, so they also work before any instance exists. Actualizar, Crear and
    ''' Borrar read it as it stands.
    ''' </summary>
    Private Shared cadenaConexion As String = ""

    ' Porcion de SQL a Ejecutar si no se especifica ninguna
    Public Shared CadenaSelect As String = "SELECT * FROM AlVenta"

#Region "Propiedades"

    ''' <summary>
    ''' Holds the key column. Actualizar(), Borrar() and the WHERE of the UPDATE are all built from
    ''' this value.
    ''' </summary>
    Private _idAlVenta As Integer

    ' Género Ficha Ajustando Ancho a lo que hay creado en la Base de Datos
    Private Function ajustarAncho(ByVal cadena As String, ByVal ancho As Integer) As String

        ' Pads cadena with ancho spaces, keeps the first ancho characters and trims both ends, so
        ' the result is never longer than ancho. Example: "AB" with 5 becomes "AB" plus five
        ' spaces, is cut to "AB   " and is trimmed to "AB". A 60-character text with 50 loses its
        ' last 10 characters. A Nothing cadena concatenates as empty and gives "".
        Dim aux As System.Text.StringBuilder
        aux = New System.Text.StringBuilder(New String(" "c, ancho))
        Return (cadena & aux.ToString).Substring(0, ancho).Trim()

    End Function

    ''' <summary>
    ''' The fields keep exactly what was assigned. Only the NumOficial, Nombre and RazonSocial
    ''' getters reshape text, and Fecha and FecFin start as today's date set in the constructor.
    ''' </summary>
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

    ' Propiedades Publicas -> Columnas en la Tabla
    Public Property idAlVenta() As Integer
        Get
            idAlVenta = _idAlVenta
        End Get
        Set(ByVal Value As Integer)
            _idAlVenta = Value
        End Set
    End Property

    Public Property NumOficial() As String
        Get
            ' Read through ajustarAncho, so the value comes back trimmed and capped at 50
            ' characters, the size of the @NumOficial parameter in Crear and Actualizar. The field
            ' itself still holds the full assigned text.
            NumOficial = ajustarAncho(_NumOficial, 50)
        End Get
        Set(ByVal Value As String)
            _NumOficial = Value
        End Set
    End Property

    Public Property Fecha() As Date
        Get
            Fecha = _Fecha
        End Get
        Set(ByVal Value As Date)
            _Fecha = Value
        End Set
    End Property

    Public Property FecFin() As Date
        Get
            FecFin = _FecFin
        End Get
        Set(ByVal Value As Date)
            _FecFin = Value
        End Set
    End Property

    Public Property idCliente() As Integer
        Get
            idCliente = _idCliente
        End Get
        Set(ByVal Value As Integer)
            _idCliente = Value
        End Set
    End Property

    Public Property Nombre() As String
        Get
            ' Trimmed and capped at 200 characters on read, which matches the NVarChar 200
            ' parameter used for this column when saving.
            Nombre = ajustarAncho(_Nombre, 200)
        End Get
        Set(ByVal Value As String)
            _Nombre = Value
        End Set
    End Property

    Public Property RazonSocial() As String
        Get
            ' Same 200-character cap and trim as Nombre, matching its NVarChar 200 parameter.
            RazonSocial = ajustarAncho(_RazonSocial, 200)
        End Get
        Set(ByVal Value As String)
            _RazonSocial = Value
        End Set
    End Property

    Public Property idTipEstadoAlVenta() As Integer
        Get
            idTipEstadoAlVenta = _idTipEstadoAlVenta
        End Get
        Set(ByVal Value As Integer)
            _idTipEstadoAlVenta = Value
        End Set
    End Property

    Public Property Observaciones() As String
        Get
            ' Unlike the other text properties, this one is returned untouched, with no trim or
            ' length limit. It is saved through an NText parameter.
            Observaciones = _Observaciones
        End Get
        Set(ByVal Value As String)
            _Observaciones = Value
        End Set
    End Property

    Public Property idTipFormaPago() As Integer
        Get
            idTipFormaPago = _idTipFormaPago
        End Get
        Set(ByVal Value As Integer)
            _idTipFormaPago = Value
        End Set
    End Property

    Public Property idCnPago() As Integer
        Get
            idCnPago = _idCnPago
        End Get
        Set(ByVal Value As Integer)
            _idCnPago = Value
        End Set
    End Property

    Public Property SubTotal() As Double
        Get
            SubTotal = _SubTotal
        End Get
        Set(ByVal Value As Double)
            _SubTotal = Value
        End Set
    End Property

    Public Property DescPor() As Double
        Get
            DescPor = _DescPor
        End Get
        Set(ByVal Value As Double)
            _DescPor = Value
        End Set
    End Property

    Public Property DescEur() As Double
        Get
            DescEur = _DescEur
        End Get
        Set(ByVal Value As Double)
            _DescEur = Value
        End Set
    End Property

    Public Property BaseImponible() As Double
        Get
            BaseImponible = _BaseImponible
        End Get
        Set(ByVal Value As Double)
            _BaseImponible = Value
        End Set
    End Property

    Public Property idTipIva() As Integer
        Get
            idTipIva = _idTipIva
        End Get
        Set(ByVal Value As Integer)
            _idTipIva = Value
        End Set
    End Property

    Public Property IvaEuros() As Double
        Get
            IvaEuros = _IvaEuros
        End Get
        Set(ByVal Value As Double)
            _IvaEuros = Value
        End Set
    End Property

    Public Property RecargEquivPor() As Double
        Get
            RecargEquivPor = _RecargEquivPor
        End Get
        Set(ByVal Value As Double)
            _RecargEquivPor = Value
        End Set
    End Property

    Public Property RecargEquivEur() As Double
        Get
            RecargEquivEur = _RecargEquivEur
        End Get
        Set(ByVal Value As Double)
            _RecargEquivEur = Value
        End Set
    End Property

    Public Property RecargFinanPor() As Double
        Get
            RecargFinanPor = _RecargFinanPor
        End Get
        Set(ByVal Value As Double)
            _RecargFinanPor = Value
        End Set
    End Property

    Public Property RecargFinanEur() As Double
        Get
            RecargFinanEur = _RecargFinanEur
        End Get
        Set(ByVal Value As Double)
            _RecargFinanEur = Value
        End Set
    End Property

    Public Property Total() As Double
        Get
            Total = _Total
        End Get
        Set(ByVal Value As Double)
            _Total = Value
        End Set
    End Property

    Public Property idCfgContador() As Integer
        Get
            idCfgContador = _idCfgContador
        End Get
        Set(ByVal Value As Integer)
            _idCfgContador = Value
        End Set
    End Property

    Public Property idCliBanco() As Integer
        Get
            idCliBanco = _idCliBanco
        End Get
        Set(ByVal Value As Integer)
            _idCliBanco = Value
        End Set
    End Property

    Public Property DescProPagoPor() As Double
        Get
            DescProPagoPor = _DescProPagoPor
        End Get
        Set(ByVal Value As Double)
            _DescProPagoPor = Value
        End Set
    End Property

    Public Property DescProPagoEur() As Double
        Get
            DescProPagoEur = _DescProPagoEur
        End Get
        Set(ByVal Value As Double)
            _DescProPagoEur = Value
        End Set
    End Property

    ' Propiedades Públicas adicionales para recorrer todos los campos

    Default Public Property Item(ByVal index As Integer) As String
        Get
            ' Ordinal access follows the column order of the INSERT in Crear, from 0 for idAlVenta
            ' to 25 for DescProPagoEur. Any other index returns "". Dates and numbers are turned
            ' into text with the current culture.
            If index = 0 Then Return idAlVenta.ToString()
            If index = 1 Then Return NumOficial.ToString()
            If index = 2 Then Return Fecha.ToString()
            If index = 3 Then Return FecFin.ToString()
            If index = 4 Then Return idCliente.ToString()
            If index = 5 Then Return Nombre.ToString()
            If index = 6 Then Return RazonSocial.ToString()
            If index = 7 Then Return idTipEstadoAlVenta.ToString()
            ' Concatenated with "" instead of calling ToString, so an Observaciones that was never
            ' set reads as "" rather than failing on Nothing.
            If index = 8 Then Return Observaciones & ""
            If index = 9 Then Return idTipFormaPago.ToString()
            If index = 10 Then Return idCnPago.ToString()
            If index = 11 Then Return SubTotal.ToString()
            If index = 12 Then Return DescPor.ToString()
            If index = 13 Then Return DescEur.ToString()
            If index = 14 Then Return BaseImponible.ToString()
            If index = 15 Then Return idTipIva.ToString()
            If index = 16 Then Return IvaEuros.ToString()
            If index = 17 Then Return RecargEquivPor.ToString()
            If index = 18 Then Return RecargEquivEur.ToString()
            If index = 19 Then Return RecargFinanPor.ToString()
            If index = 20 Then Return RecargFinanEur.ToString()
            If index = 21 Then Return Total.ToString()
            If index = 22 Then Return idCfgContador.ToString()
            If index = 23 Then Return idCliBanco.ToString()
            If index = 24 Then Return DescProPagoPor.ToString()
            If index = 25 Then Return DescProPagoEur.ToString()
            Return ""
        End Get
        Set(ByVal Value As String)
            ' Each index is tested in turn by its own If. A value outside 0 to 25 matches no
            ' branch, and the assignment is silently ignored.
            If index = 0 Then
                Try
                    ' The "0" prefix lets an empty text parse as 0 and leaves plain digits
                    ' unchanged, so "12" becomes "012" and then 12. A sign or any other character
                    ' breaks the parse, for example "-5" becomes "0-5", and the Catch stores 0.
                    idAlVenta = Integer.Parse("0" & Value)
                Catch
                    idAlVenta = Integer.Parse("0")
                End Try
            End If
            If index = 1 Then
                ' Stored as given. Trimming and truncation happen only when NumOficial is read.
                NumOficial = Value
            End If
            If index = 2 Then
                Try
                    ' A text that Date.Parse rejects stores the current date and time. That
                    ' differs from the constructor's default, which is today at midnight.
                    Fecha = Date.Parse(Value)
                Catch
                    Fecha = Date.Now
                End Try
            End If
            If index = 3 Then
                Try
                    FecFin = Date.Parse(Value)
                Catch
                    FecFin = Date.Now
                End Try
            End If
            If index = 4 Then
                Try
                    idCliente = Integer.Parse("0" & Value)
                Catch
                    idCliente = Integer.Parse("0")
                End Try
            End If
            If index = 5 Then
                Nombre = Value
            End If
            If index = 6 Then
                RazonSocial = Value
            End If
            If index = 7 Then
                Try
                    idTipEstadoAlVenta = Integer.Parse("0" & Value)
                Catch
                    idTipEstadoAlVenta = Integer.Parse("0")
                End Try
            End If
            If index = 8 Then
                Observaciones = Value
            End If
            If index = 9 Then
                Try
                    idTipFormaPago = Integer.Parse("0" & Value)
                Catch
                    idTipFormaPago = Integer.Parse("0")
                End Try
            End If
            If index = 10 Then
                Try
                    idCnPago = Integer.Parse("0" & Value)
                Catch
                    idCnPago = Integer.Parse("0")
                End Try
            End If
            If index = 11 Then
                Try
                    ' Doubles are parsed without the "0" prefix, so "-3.5" is accepted here,
                    ' unlike the integer indexes. An empty or invalid text throws and falls back
                    ' to 0. Parsing uses the current culture, the same one the getter's ToString
                    ' uses.
                    SubTotal = Double.Parse(Value)
                Catch
                    SubTotal = Double.Parse("0")
                End Try
            End If
            If index = 12 Then
                Try
                    DescPor = Double.Parse(Value)
                Catch
                    DescPor = Double.Parse("0")
                End Try
            End If
            If index = 13 Then
                Try
                    DescEur = Double.Parse(Value)
                Catch
                    DescEur = Double.Parse("0")
                End Try
            End If
            If index = 14 Then
                Try
                    BaseImponible = Double.Parse(Value)
                Catch
                    BaseImponible = Double.Parse("0")
                End Try
            End If
            If index = 15 Then
                Try
                    idTipIva = Integer.Parse("0" & Value)
                Catch
                    idTipIva = Integer.Parse("0")
                End Try
            End If
            If index = 16 Then
                Try
                    IvaEuros = Double.Parse(Value)
                Catch
                    IvaEuros = Double.Parse("0")
                End Try
            End If
            If index = 17 Then
                Try
                    RecargEquivPor = Double.Parse(Value)
                Catch
                    RecargEquivPor = Double.Parse("0")
                End Try
            End If
            If index = 18 Then
                Try
                    RecargEquivEur = Double.Parse(Value)
                Catch
                    RecargEquivEur = Double.Parse("0")
                End Try
            End If
            If index = 19 Then
                Try
                    RecargFinanPor = Double.Parse(Value)
                Catch
                    RecargFinanPor = Double.Parse("0")
                End Try
            End If
            If index = 20 Then
                Try
                    RecargFinanEur = Double.Parse(Value)
                Catch
                    RecargFinanEur = Double.Parse("0")
                End Try
            End If
            If index = 21 Then
                Try
                    Total = Double.Parse(Value)
                Catch
                    Total = Double.Parse("0")
                End Try
            End If
            If index = 22 Then
                Try
                    idCfgContador = Integer.Parse("0" & Value)
                Catch
                    idCfgContador = Integer.Parse("0")
                End Try
            End If
            If index = 23 Then
                Try
                    idCliBanco = Integer.Parse("0" & Value)
                Catch
                    idCliBanco = Integer.Parse("0")
                End Try
            End If
            If index = 24 Then
                Try
                    DescProPagoPor = Double.Parse(Value)
                Catch
                    DescProPagoPor = Double.Parse("0")
                End Try
            End If
            If index = 25 Then
                Try
                    DescProPagoEur = Double.Parse(Value)
                Catch
                    DescProPagoEur = Double.Parse("0")
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same mapping keyed by column name instead of position, with the same parsing and fallbacks
    ''' as the ordinal indexer. A name not listed here reads as "" and is ignored when written.
    ''' </summary>
    Default Public Property Item(ByVal index As String) As String
        Get
            If index = "idAlVenta" Then Return idAlVenta.ToString()
            If index = "NumOficial" Then Return NumOficial.ToString()
            If index = "Fecha" Then Return Fecha.ToString()
            If index = "FecFin" Then Return FecFin.ToString()
            If index = "idCliente" Then Return idCliente.ToString()
            If index = "Nombre" Then Return Nombre.ToString()
            If index = "RazonSocial" Then Return RazonSocial.ToString()
            If index = "idTipEstadoAlVenta" Then Return idTipEstadoAlVenta.ToString()
            If index = "Observaciones" Then Return Observaciones & ""
            If index = "idTipFormaPago" Then Return idTipFormaPago.ToString()
            If index = "idCnPago" Then Return idCnPago.ToString()
            If index = "SubTotal" Then Return SubTotal.ToString()
            If index = "DescPor" Then Return DescPor.ToString()
            If index = "DescEur" Then Return DescEur.ToString()
            If index = "BaseImponible" Then Return BaseImponible.ToString()
            If index = "idTipIva" Then Return idTipIva.ToString()
            If index = "IvaEuros" Then Return IvaEuros.ToString()
            If index = "RecargEquivPor" Then Return RecargEquivPor.ToString()
            If index = "RecargEquivEur" Then Return RecargEquivEur.ToString()
            If index = "RecargFinanPor" Then Return RecargFinanPor.ToString()
            If index = "RecargFinanEur" Then Return RecargFinanEur.ToString()
            If index = "Total" Then Return Total.ToString()
            If index = "idCfgContador" Then Return idCfgContador.ToString()
            If index = "idCliBanco" Then Return idCliBanco.ToString()
            If index = "DescProPagoPor" Then Return DescProPagoPor.ToString()
            If index = "DescProPagoEur" Then Return DescProPagoEur.ToString()
            Return ""
        End Get
        Set(ByVal Value As String)
            If index = "idAlVenta" Then
                Try
                    idAlVenta = Integer.Parse("0" & Value)
                Catch
                    idAlVenta = Integer.Parse("0")
                End Try
            End If
            If index = "NumOficial" Then
                NumOficial = Value
            End If
            If index = "Fecha" Then
                Try
                    Fecha = Date.Parse(Value)
                Catch
                    Fecha = Date.Now
                End Try
            End If
            If index = "FecFin" Then
                Try
                    FecFin = Date.Parse(Value)
                Catch
                    FecFin = Date.Now
                End Try
            End If
            If index = "idCliente" Then
                Try
                    idCliente = Integer.Parse("0" & Value)
                Catch
                    idCliente = Integer.Parse("0")
                End Try
            End If
            If index = "Nombre" Then
                Nombre = Value
            End If
            If index = "RazonSocial" Then
                RazonSocial = Value
            End If
            If index = "idTipEstadoAlVenta" Then
                Try
                    idTipEstadoAlVenta = Integer.Parse("0" & Value)
                Catch
                    idTipEstadoAlVenta = Integer.Parse("0")
                End Try
            End If
            If index = "Observaciones" Then
                Observaciones = Value
            End If
            If index = "idTipFormaPago" Then
                Try
                    idTipFormaPago = Integer.Parse("0" & Value)
                Catch
                    idTipFormaPago = Integer.Parse("0")
                End Try
            End If
            If index = "idCnPago" Then
                Try
                    idCnPago = Integer.Parse("0" & Value)
                Catch
                    idCnPago = Integer.Parse("0")
                End Try
            End If
            If index = "SubTotal" Then
                Try
                    SubTotal = Double.Parse(Value)
                Catch
                    SubTotal = Double.Parse("0")
                End Try
            End If
            If index = "DescPor" Then
                Try
                    DescPor = Double.Parse(Value)
                Catch
                    DescPor = Double.Parse("0")
                End Try
            End If
            If index = "DescEur" Then
                Try
                    DescEur = Double.Parse(Value)
                Catch
                    DescEur = Double.Parse("0")
                End Try
            End If
            If index = "BaseImponible" Then
                Try
                    BaseImponible = Double.Parse(Value)
                Catch
                    BaseImponible = Double.Parse("0")
                End Try
            End If
            If index = "idTipIva" Then
                Try
                    idTipIva = Integer.Parse("0" & Value)
                Catch
                    idTipIva = Integer.Parse("0")
                End Try
            End If
            If index = "IvaEuros" Then
                Try
                    IvaEuros = Double.Parse(Value)
                Catch
                    IvaEuros = Double.Parse("0")
                End Try
            End If
            If index = "RecargEquivPor" Then
                Try
                    RecargEquivPor = Double.Parse(Value)
                Catch
                    RecargEquivPor = Double.Parse("0")
                End Try
            End If
            If index = "RecargEquivEur" Then
                Try
                    RecargEquivEur = Double.Parse(Value)
                Catch
                    RecargEquivEur = Double.Parse("0")
                End Try
            End If
            If index = "RecargFinanPor" Then
                Try
                    RecargFinanPor = Double.Parse(Value)
                Catch
                    RecargFinanPor = Double.Parse("0")
                End Try
            End If
            If index = "RecargFinanEur" Then
                Try
                    RecargFinanEur = Double.Parse(Value)
                Catch
                    RecargFinanEur = Double.Parse("0")
                End Try
            End If
            If index = "Total" Then
                Try
                    Total = Double.Parse(Value)
                Catch
                    Total = Double.Parse("0")
                End Try
            End If
            If index = "idCfgContador" Then
                Try
                    idCfgContador = Integer.Parse("0" & Value)
                Catch
                    idCfgContador = Integer.Parse("0")
                End Try
            End If
            If index = "idCliBanco" Then
                Try
                    idCliBanco = Integer.Parse("0" & Value)
                Catch
                    idCliBanco = Integer.Parse("0")
                End Try
            End If
            If index = "DescProPagoPor" Then
                Try
                    DescProPagoPor = Double.Parse(Value)
                Catch
                    DescProPagoPor = Double.Parse("0")
                End Try
            End If
            If index = "DescProPagoEur" Then
                Try
                    DescProPagoEur = Double.Parse(Value)
                Catch
                    DescProPagoEur = Double.Parse("0")
                End Try
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Each construction refreshes the shared connection string and asks ngFicha.CalcularIdMaximo
    ''' for an AlVenta id using Remoto access. Creating an instance therefore always queries the
    ''' database. Crear inserts with whatever idAlVenta the object holds when it runs.
    ''' </summary>
    Public Sub New()
        cadenaConexion = ngFicha.DevolverCadenaConexion()
        Me.idAlVenta = ngFicha.CalcularIdMaximo("AlVenta", NEGGeneral.General.tipoAcceso.Remoto)

        ' Both dates default to today with no time part. row2AlVenta and the indexers replace them
        ' when data is loaded.
        Fecha = Date.Today
        FecFin = Date.Today

    End Sub

#Region "Funciones Privadas para pasar el DataRow al Objeto y viceversa"

    ''' <summary>
    ''' Only an empty text maps to 0. That is what a DBNull column gives through ToString. Any other
    ''' text that Double.Parse rejects still throws, because there is no Try here.
    ''' </summary>
    Private Shared Function aDouble(ByVal texto As String) As Double
        If texto.Length = 0 Then Return 0
        Return Double.Parse(texto)
    End Function

    ''' <summary>
    ''' Builds a fresh AlVenta, which runs the constructor and its database lookup, then copies
    ''' every column. DBNull columns reach here as "": integers become 0 through the "0" prefix,
    ''' doubles become 0 through aDouble, dates become Date.Now through the Catch, and strings
    ''' become "". Unparseable integer or double text throws out of this function, because only the
    ''' dates are guarded.
    ''' </summary>
    Private Shared Function row2AlVenta(ByVal r As DataRow) As AlVenta
        Dim aAlVenta As New AlVenta()

        ' A negative id in the column would turn into text such as "0-3" and make Integer.Parse
        ' throw here.
        aAlVenta.idAlVenta = Integer.Parse("0" & r("idAlVenta").ToString())

        aAlVenta.NumOficial = r("NumOficial").ToString()
        Try
            aAlVenta.Fecha = Date.Parse(r("Fecha").ToString())
        Catch
            aAlVenta.Fecha = Date.Now
        End Try

        Try
            aAlVenta.FecFin = Date.Parse(r("FecFin").ToString())
        Catch
            aAlVenta.FecFin = Date.Now
        End Try

        aAlVenta.idCliente = Integer.Parse("0" & r("idCliente").ToString())

        aAlVenta.Nombre = r("Nombre").ToString()

        aAlVenta.RazonSocial = r("RazonSocial").ToString()

        aAlVenta.idTipEstadoAlVenta = Integer.Parse("0" & r("idTipEstadoAlVenta").ToString())

        aAlVenta.Observaciones = r("Observaciones").ToString()

        aAlVenta.idTipFormaPago = Integer.Parse("0" & r("idTipFormaPago").ToString())

        aAlVenta.idCnPago = Integer.Parse("0" & r("idCnPago").ToString())

        aAlVenta.SubTotal = aDouble(r("SubTotal").ToString())

        aAlVenta.DescPor = aDouble(r("DescPor").ToString())

        aAlVenta.DescEur = aDouble(r("DescEur").ToString())

        aAlVenta.BaseImponible = aDouble(r("BaseImponible").ToString())

        aAlVenta.idTipIva = Integer.Parse("0" & r("idTipIva").ToString())

        aAlVenta.IvaEuros = aDouble(r("IvaEuros").ToString())

        aAlVenta.RecargEquivPor = aDouble(r("RecargEquivPor").ToString())

        aAlVenta.RecargEquivEur = aDouble(r("RecargEquivEur").ToString())

        aAlVenta.RecargFinanPor = aDouble(r("RecargFinanPor").ToString())

        aAlVenta.RecargFinanEur = aDouble(r("RecargFinanEur").ToString())

        aAlVenta.Total = aDouble(r("Total").ToString())

        aAlVenta.idCfgContador = Integer.Parse("0" & r("idCfgContador").ToString())

        aAlVenta.idCliBanco = Integer.Parse("0" & r("idCliBanco").ToString())

        aAlVenta.DescProPagoPor = aDouble(r("DescProPagoPor").ToString())

        aAlVenta.DescProPagoEur = aDouble(r("DescProPagoEur").ToString())


        Return aAlVenta
    End Function

    ''' <summary>
    ''' Writes every property into the row by column name. NumOficial, Nombre and RazonSocial go
    ''' through their getters, so the row receives the trimmed, length-capped text. The row must
    ''' contain all 26 column names, or the first missing one throws.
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
    End Sub

    ''' <summary>
    ''' Creates a blank row from dt's schema and reads it with row2AlVenta, which yields an object
    ''' with default values. It then copies all 26 properties from oAlVenta and writes the result
    ''' back into the row. Because every property is overwritten, the row ends up holding oAlVenta's
    ''' values. The blank read adds none of its own, though it still runs the constructor's database
    ''' lookup.
    ''' </summary>
    Private Shared Sub nuevoAlVenta(ByVal dt As DataTable, ByVal oAlVenta As AlVenta)
        Dim r As DataRow
        r = dt.NewRow()

        'Asignar los atributos
        Dim nuevo As AlVenta = AlVenta.row2AlVenta(r)
        nuevo.idAlVenta = oAlVenta.idAlVenta
        nuevo.NumOficial = oAlVenta.NumOficial
        nuevo.Fecha = oAlVenta.Fecha
        nuevo.FecFin = oAlVenta.FecFin
        nuevo.idCliente = oAlVenta.idCliente
        nuevo.Nombre = oAlVenta.Nombre
        nuevo.RazonSocial = oAlVenta.RazonSocial
        nuevo.idTipEstadoAlVenta = oAlVenta.idTipEstadoAlVenta
        nuevo.Observaciones = oAlVenta.Observaciones
        nuevo.idTipFormaPago = oAlVenta.idTipFormaPago
        nuevo.idCnPago = oAlVenta.idCnPago
        nuevo.SubTotal = oAlVenta.SubTotal
        nuevo.DescPor = oAlVenta.DescPor
        nuevo.DescEur = oAlVenta.DescEur
        nuevo.BaseImponible = oAlVenta.BaseImponible
        nuevo.idTipIva = oAlVenta.idTipIva
        nuevo.IvaEuros = oAlVenta.IvaEuros
        nuevo.RecargEquivPor = oAlVenta.RecargEquivPor
        nuevo.RecargEquivEur = oAlVenta.RecargEquivEur
        nuevo.RecargFinanPor = oAlVenta.RecargFinanPor
        nuevo.RecargFinanEur = oAlVenta.RecargFinanEur
        nuevo.Total = oAlVenta.Total
        nuevo.idCfgContador = oAlVenta.idCfgContador
        nuevo.idCliBanco = oAlVenta.idCliBanco
        nuevo.DescProPagoPor = oAlVenta.DescProPagoPor
        nuevo.DescProPagoEur = oAlVenta.DescProPagoEur


        'Volcar al row
        AlVenta2Row(nuevo, r)
        ' Adding the row leaves it in the Added state. That is what makes da.Update in Crear send
        ' an INSERT for it.
        dt.Rows.Add(r)
    End Sub

#End Region

    ''' <summary>
    ''' Uses the shared CadenaSelect. Changing that string changes what this overload returns and
    ''' also what Crear loads before inserting.
    ''' </summary>
    Public Shared Function Tabla() As DataTable
        'Se pasa el select por defecto de la clase
        Return Tabla(AlVenta.CadenaSelect)
    End Function

    ''' <summary>
    ''' Runs any SELECT text against the AlVenta connection and returns its rows in a table named
    ''' "AlVenta". An empty result gives an empty table. Any failure, whether reading the connection
    ''' string or in Fill, returns Nothing instead of throwing, so callers must test for Nothing.
    ''' </summary>
    Public Shared Function Tabla(ByVal sel As String) As DataTable
        Dim dt As New DataTable("AlVenta")

        Try
            If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()

            ' SqlDataAdapter opens and closes the connection itself during Fill, so no connection
            ' is left open after this call.
            Dim da As New SqlClient.SqlDataAdapter(sel, AlVenta.cadenaConexion)
            da.Fill(dt)
        Catch
            Return Nothing ' ERROR
        End Try

        Return dt
    End Function

#Region "Buscar"

    ''' <summary>
    ''' sWhere is placed verbatim after WHERE, so it must be a complete condition such as "idAlVenta
    ''' = 7". There is no Try, so a malformed condition or a connection error reaches the caller as
    ''' an exception.
    ''' </summary>
    Public Shared Function Buscar(ByVal sWhere As String) As AlVenta
        Dim oColl As AlVenta = Nothing
        Dim dt As New DataTable("AlVenta")

        Dim sel As String = "SELECT * FROM AlVenta WHERE " & sWhere
        If cadenaConexion = "" Then cadenaConexion = (New NEGFichas.General).DevolverCadenaConexion()

        Dim da As New SqlClient.SqlDataAdapter(sel, AlVenta.cadenaConexion)
        da.Fill(dt)

        ' Only the first matching row is converted, even when the condition matches several. No
        ' match returns Nothing.
        If dt.Rows.Count > 0 Then oColl = AlVenta.row2AlVenta(dt.Rows(0))
        Return oColl
    End Function

#End Region

    ''' <summary>
    ''' Selects this object's own row by idAlVenta and passes it to Actualizar(sel). That call
    ''' updates the row, or creates it when it does not exist.
    ''' </summary>
    Public Function Actualizar() As String
        'Se actualiza este AlVenta Asignando la cadena de conexión por defecto
        'Obtener el objeto de negocio, las propiedades
        'Actualizar los datos en la fuente de datos
        Dim sel As String = "SELECT * FROM AlVenta WHERE idAlVenta = " & idAlVenta.ToString()
        Return Actualizar(sel)
    End Function

#Region "Actualizar"

    ''' <summary>
    ''' Loads the rows of sel. If there are none, it calls Crear. Otherwise it writes this object's
    ''' values into the first row and sends the UPDATE. Errors in Fill or Update are returned as
    ''' text starting with "ERROR: ", and success returns "Actualizado correctamente".
    ''' </summary>
    Public Function Actualizar(ByVal sel As String) As String
        Dim dt As New Data.DataTable("AlVenta")
        Dim cn As New SqlClient.SqlConnection(AlVenta.cadenaConexion)

        ' Se puede construir el select y el where a partir de la clave principal
        ' ver constructor de otras clases para mas indicaciones
        Dim da As New SqlClient.SqlDataAdapter(sel, cn)
        ' AddWithKey loads the table's key information along with the columns, so the filled table
        ' carries the same schema and key as the database table.
        da.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey

        Dim sUpd As String = ""
        sUpd = sUpd + "UPDATE AlVenta"
        sUpd = sUpd + " SET NumOficial = @NumOficial, Fecha = @Fecha, FecFin = @FecFin, idCliente = @idCliente, Nombre = @Nombre, RazonSocial = @RazonSocial, idTipEstadoAlVenta = @idTipEstadoAlVenta, Observaciones = @Observaciones, idTipFormaPago = @idTipFormaPago, idCnPago = @idCnPago, SubTotal = @SubTotal, DescPor = @DescPor, DescEur = @DescEur, BaseImponible = @BaseImponible, idTipIva = @idTipIva, IvaEuros = @IvaEuros, RecargEquivPor = @RecargEquivPor, RecargEquivEur = @RecargEquivEur, RecargFinanPor = @RecargFinanPor, RecargFinanEur = @RecargFinanEur, Total = @Total, idCfgContador = @idCfgContador, idCliBanco = @idCliBanco, DescProPagoPor = @DescProPagoPor, DescProPagoEur = @DescProPagoEur "
        sUpd = sUpd + " WHERE (idAlVenta = @idAlVenta)"

        ' Parameters are bound by source column and use the row's current values. So @idAlVenta in
        ' the WHERE is the id that AlVenta2Row wrote in, which is this object's id, even when sel
        ' fetched a row with a different id.
        da.UpdateCommand = New SqlClient.SqlCommand(sUpd, cn)
        da.UpdateCommand.Parameters.Add("@idAlVenta", System.Data.SqlDbType.Int, 0, "idAlVenta")
        da.UpdateCommand.Parameters.Add("@NumOficial", System.Data.SqlDbType.NVarChar, 50, "NumOficial")
        da.UpdateCommand.Parameters.Add("@Fecha", System.Data.SqlDbType.DateTime, 0, "Fecha")
        da.UpdateCommand.Parameters.Add("@FecFin", System.Data.SqlDbType.DateTime, 0, "FecFin")
        da.UpdateCommand.Parameters.Add("@idCliente", System.Data.SqlDbType.Int, 0, "idCliente")
        da.UpdateCommand.Parameters.Add("@Nombre", System.Data.SqlDbType.NVarChar, 200, "Nombre")
        da.UpdateCommand.Parameters.Add("@RazonSocial", System.Data.SqlDbType.NVarChar, 200, "RazonSocial")
        da.UpdateCommand.Parameters.Add("@idTipEstadoAlVenta", System.Data.SqlDbType.Int, 0, "idTipEstadoAlVenta")
        da.UpdateCommand.Parameters.Add("@Observaciones", System.Data.SqlDbType.NText, 0, "Observaciones")
        da.UpdateCommand.Parameters.Add("@idTipFormaPago", System.Data.SqlDbType.Int, 0, "idTipFormaPago")
        da.UpdateCommand.Parameters.Add("@idCnPago", System.Data.SqlDbType.Int, 0, "idCnPago")
        da.UpdateCommand.Parameters.Add("@SubTotal", System.Data.SqlDbType.Float, 0, "SubTotal")
        da.UpdateCommand.Parameters.Add("@DescPor", System.Data.SqlDbType.Float, 0, "DescPor")
        da.UpdateCommand.Parameters.Add("@DescEur", System.Data.SqlDbType.Float, 0, "DescEur")
        da.UpdateCommand.Parameters.Add("@BaseImponible", System.Data.SqlDbType.Float, 0, "BaseImponible")
        da.UpdateCommand.Parameters.Add("@idTipIva", System.Data.SqlDbType.Int, 0, "idTipIva")
        da.UpdateCommand.Parameters.Add("@IvaEuros", System.Data.SqlDbType.Float, 0, "IvaEuros")
        da.UpdateCommand.Parameters.Add("@RecargEquivPor", System.Data.SqlDbType.Float, 0, "RecargEquivPor")
        da.UpdateCommand.Parameters.Add("@RecargEquivEur", System.Data.SqlDbType.Float, 0, "RecargEquivEur")
        da.UpdateCommand.Parameters.Add("@RecargFinanPor", System.Data.SqlDbType.Float, 0, "RecargFinanPor")
        da.UpdateCommand.Parameters.Add("@RecargFinanEur", System.Data.SqlDbType.Float, 0, "RecargFinanEur")
        da.UpdateCommand.Parameters.Add("@Total", System.Data.SqlDbType.Float, 0, "Total")
        da.UpdateCommand.Parameters.Add("@idCfgContador", System.Data.SqlDbType.Int, 0, "idCfgContador")
        da.UpdateCommand.Parameters.Add("@idCliBanco", System.Data.SqlDbType.Int, 0, "idCliBanco")
        da.UpdateCommand.Parameters.Add("@DescProPagoPor", System.Data.SqlDbType.Float, 0, "DescProPagoPor")
        da.UpdateCommand.Parameters.Add("@DescProPagoEur", System.Data.SqlDbType.Float, 0, "DescProPagoEur")

        Try
            da.Fill(dt)
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try

        ' No row for sel means the record is missing. The call then switches to Crear, which uses
        ' its own connection, adapter and INSERT.
        If dt.Rows.Count = 0 Then
            Return Crear() ' No existe, lo crea
        Else
            ' Only the first row is modified. Any other rows sel returned stay Unchanged, and
            ' Update sends nothing for them.
            AlVenta2Row(Me, dt.Rows(0))
            Try
                da.Update(dt)
                dt.AcceptChanges()
                Return "Actualizado correctamente"
            Catch ex As Exception
                Return "ERROR: " & ex.Message
            End Try
        End If
    End Function

#End Region

    ''' <summary>
    ''' Inserts this object as a new row and reports the outcome as text. Fill runs CadenaSelect,
    ''' which by default loads every AlVenta row, to get the schema and key. nuevoAlVenta then adds
    ''' one row in the Added state, so Update sends a single INSERT.
    ''' </summary>
    Public Function Crear() As String
        'Inserta un nuevo registro con los valores de este objeto AlVenta
        '  con la cadena de conexión por defecto

        Dim dt As New DataTable("AlVenta")
        Dim cn As New SqlClient.SqlConnection(AlVenta.cadenaConexion)
        Dim da As New SqlClient.SqlDataAdapter(AlVenta.CadenaSelect, cn)
        da.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey


        Dim sIns As String = ""
        sIns = sIns + "INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, FecFin, idCliente, Nombre, RazonSocial, idTipEstadoAlVenta, Observaciones, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, idCliBanco, DescProPagoPor, DescProPagoEur) "
        sIns = sIns + " VALUES(@idAlVenta, @NumOficial, @Fecha, @FecFin, @idCliente, @Nombre, @RazonSocial, @idTipEstadoAlVenta, @Observaciones, @idTipFormaPago, @idCnPago, @SubTotal, @DescPor, @DescEur, @BaseImponible, @idTipIva, @IvaEuros, @RecargEquivPor, @RecargEquivEur, @RecargFinanPor, @RecargFinanEur, @Total, @idCfgContador, @idCliBanco, @DescProPagoPor, @DescProPagoEur)"

        da.InsertCommand = New SqlClient.SqlCommand(sIns, cn)
        da.InsertCommand.Parameters.Add("@idAlVenta", System.Data.SqlDbType.Int, 0, "idAlVenta")
        da.InsertCommand.Parameters.Add("@NumOficial", System.Data.SqlDbType.NVarChar, 50, "NumOficial")
        da.InsertCommand.Parameters.Add("@Fecha", System.Data.SqlDbType.DateTime, 0, "Fecha")
        da.InsertCommand.Parameters.Add("@FecFin", System.Data.SqlDbType.DateTime, 0, "FecFin")
        da.InsertCommand.Parameters.Add("@idCliente", System.Data.SqlDbType.Int, 0, "idCliente")
        da.InsertCommand.Parameters.Add("@Nombre", System.Data.SqlDbType.NVarChar, 200, "Nombre")
        da.InsertCommand.Parameters.Add("@RazonSocial", System.Data.SqlDbType.NVarChar, 200, "RazonSocial")
        da.InsertCommand.Parameters.Add("@idTipEstadoAlVenta", System.Data.SqlDbType.Int, 0, "idTipEstadoAlVenta")
        da.InsertCommand.Parameters.Add("@Observaciones", System.Data.SqlDbType.NText, 0, "Observaciones")
        da.InsertCommand.Parameters.Add("@idTipFormaPago", System.Data.SqlDbType.Int, 0, "idTipFormaPago")
        da.InsertCommand.Parameters.Add("@idCnPago", System.Data.SqlDbType.Int, 0, "idCnPago")
        da.InsertCommand.Parameters.Add("@SubTotal", System.Data.SqlDbType.Float, 0, "SubTotal")
        da.InsertCommand.Parameters.Add("@DescPor", System.Data.SqlDbType.Float, 0, "DescPor")
        da.InsertCommand.Parameters.Add("@DescEur", System.Data.SqlDbType.Float, 0, "DescEur")
        da.InsertCommand.Parameters.Add("@BaseImponible", System.Data.SqlDbType.Float, 0, "BaseImponible")
        da.InsertCommand.Parameters.Add("@idTipIva", System.Data.SqlDbType.Int, 0, "idTipIva")
        da.InsertCommand.Parameters.Add("@IvaEuros", System.Data.SqlDbType.Float, 0, "IvaEuros")
        da.InsertCommand.Parameters.Add("@RecargEquivPor", System.Data.SqlDbType.Float, 0, "RecargEquivPor")
        da.InsertCommand.Parameters.Add("@RecargEquivEur", System.Data.SqlDbType.Float, 0, "RecargEquivEur")
        da.InsertCommand.Parameters.Add("@RecargFinanPor", System.Data.SqlDbType.Float, 0, "RecargFinanPor")
        da.InsertCommand.Parameters.Add("@RecargFinanEur", System.Data.SqlDbType.Float, 0, "RecargFinanEur")
        da.InsertCommand.Parameters.Add("@Total", System.Data.SqlDbType.Float, 0, "Total")
        da.InsertCommand.Parameters.Add("@idCfgContador", System.Data.SqlDbType.Int, 0, "idCfgContador")
        da.InsertCommand.Parameters.Add("@idCliBanco", System.Data.SqlDbType.Int, 0, "idCliBanco")
        da.InsertCommand.Parameters.Add("@DescProPagoPor", System.Data.SqlDbType.Float, 0, "DescProPagoPor")
        da.InsertCommand.Parameters.Add("@DescProPagoEur", System.Data.SqlDbType.Float, 0, "DescProPagoEur")

        Try
            da.Fill(dt)
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try

        'Agrega un AlVenta a la tabla de datos y le asigna 
        nuevoAlVenta(dt, Me)
        ' nuevoAlVenta runs before this Try. A failure while building or adding the row, such as a
        ' key value already present among the loaded rows, therefore reaches the caller as an
        ' exception instead of an "ERROR: " string.
        Try
            da.Update(dt)
            dt.AcceptChanges()
            Return "Se ha creado un nuevo AlVenta"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Deletes by this object's current idAlVenta through Borrar(sel), which returns an error
    ''' string when no such row exists.
    ''' </summary>
    Public Function Borrar() As String

        'Borra un AlVenta de la tabla
        'Si no existe devuelve mensaje de error
        Dim sel As String = "SELECT * FROM AlVenta WHERE idAlVenta = " & idAlVenta.ToString
        Return Borrar(sel)
    End Function

    ''' <summary>
    ''' Unlike in Actualizar and Crear, Fill here sits outside any Try, so a malformed sel or a
    ''' connection error throws. With no rows it returns "ERROR: No hay datos". Otherwise only the
    ''' first row is marked deleted, and Update sends the DELETE for it alone.
    ''' </summary>
    Public Function Borrar(ByVal sel As String) As String
        Dim dt As New DataTable("AlVenta")
        Dim cn As New SqlClient.SqlConnection(AlVenta.cadenaConexion)
        Dim da As New SqlClient.SqlDataAdapter(sel, cn)

        da.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey

        Dim sDel As String
        sDel = "DELETE FROM AlVenta WHERE (idAlVenta = @p1)"
        da.DeleteCommand = New SqlClient.SqlCommand(sDel, cn)
        ' @p1 is bound to the idAlVenta column of the deleted row, so the DELETE targets the id of
        ' the row that sel fetched.
        da.DeleteCommand.Parameters.Add("@p1", System.Data.SqlDbType.Int, 0, "idAlVenta")

        da.Fill(dt)

        If dt.Rows.Count = 0 Then
            Return "ERROR: No hay datos"
        Else
            dt.Rows(0).Delete()
            Try
                da.Update(dt)
                dt.AcceptChanges()
                Return "Borrado satisfactoriamente"
            Catch ex As Exception
                Return "ERROR: " & ex.Message
            End Try
        End If

    End Function

#End Region

End Class
