Option Explicit On

Imports System.Data.SqlClient

''' <summary>
''' Acceso a SQL Server: el servidor y las dos bases de datos (datos _CD y seguridad _CS) salen de
''' gest_bd.cfg (DATConCFG.ConexionCFG) o, para las tiendas remotas, del constructor; el usuario y la
''' contraseña, de My.Settings. Cada llamada abre su conexión contra la base que pide el tipo de acceso.
''' </summary>
Public Class ConexionSQLSERVER

    ''' <summary>
    ''' Texto/S: la cadena es una sentencia. storeProcedure/P: nombre de procedimiento, con los
    ''' parámetros acumulados. T/TABLAENDATASET: una tabla (o la SELECT ya montada sobre ella).
    ''' Mismos valores que NEGGeneral.General.tipoConsulta.
    ''' </summary>
    Public Enum tipoConsulta
        Texto = 0
        S = 0
        TABLAENDATATABLE = 0
        storeProcedure = 1
        P = 1
        T = 2
        TABLAENDATASET = 2
        FormTABLA = 3
    End Enum

    ''' <summary>
    ''' Base de datos a la que se conecta: 0 la de datos (línea 2 de gest_bd.cfg), 1 la de seguridad
    ''' (línea 3). Mismos valores que NEGGeneral.General.tipoAcceso.
    ''' </summary>
    Public Enum tipoAcceso
        D = 0
        Normal = 0
        acsSegu = 0
        SoloLectura = 0
        SEGURIDAD = 0
        S = 1
        TEMPORAL = 1
        Produccion = 1
    End Enum

    Private Servidor As String
    Private BaseDatos As String
    Private BaseDatosSeg As String
    Private _Parametros As New List(Of SqlParameter)

    Public Sub New()
        Dim cfg As New DATConCFG.ConexionCFG
        Servidor = cfg._Servidor
        BaseDatos = cfg._BaseDatos
        BaseDatosSeg = cfg._BaseDatosSeg
    End Sub

    Public Sub New(ByVal pServidor As String, ByVal pBDDatos As String, ByVal pBDSeguridad As String)
        Servidor = pServidor
        BaseDatos = pBDDatos
        BaseDatosSeg = pBDSeguridad
    End Sub

#Region "Propiedades"
    Public ReadOnly Property DevServidor() As String
        Get
            Return Servidor
        End Get
    End Property

    Public ReadOnly Property DevBaseDatos() As String
        Get
            Return BaseDatos
        End Get
    End Property

    Public ReadOnly Property DevBaseDatosSEG() As String
        Get
            Return BaseDatosSeg
        End Get
    End Property

    Public ReadOnly Property UsuBBDD() As String
        Get
            Return My.Settings.UsuarioBBDD
        End Get
    End Property

    Public ReadOnly Property PassBBDD() As String
        Get
            Return My.Settings.PasswordBBDD
        End Get
    End Property

    ''' <summary>
    ''' Parámetros que reciben los procedimientos (@nombre); los vacía quien los añadió.
    ''' </summary>
    Public ReadOnly Property Parametros() As List(Of SqlParameter)
        Get
            Return _Parametros
        End Get
    End Property
#End Region

#Region "Metodos"
    Public Sub AgregarParametro(ByVal nombre As String, ByVal valor As Object)
        If valor Is Nothing Then valor = DBNull.Value
        ' Un parámetro con el mismo nombre sustituye al anterior.
        _Parametros.RemoveAll(Function(p) String.Equals(p.ParameterName, "@" & nombre, StringComparison.OrdinalIgnoreCase))
        _Parametros.Add(New SqlParameter("@" & nombre, valor))
    End Sub

    ''' <summary>Cada par (nombre, valor) como AgregarParametro; Nothing no añade ninguno.</summary>
    Public Sub AgregarParametros(ByVal parametros As IDictionary(Of String, Object))
        If parametros Is Nothing Then Exit Sub
        For Each p As KeyValuePair(Of String, Object) In parametros
            AgregarParametro(p.Key, p.Value)
        Next
    End Sub

    Public Function CargarDataTable(ByVal cadenaSQL As String, Optional ByVal tipConsulta As tipoConsulta = tipoConsulta.Texto, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.Normal) As TablaDatos
        Dim dt As New TablaDatos
        Using cn As New SqlConnection(CadenaConexion(tipAcceso)), da As New SqlDataAdapter(CrearComando(cn, cadenaSQL, tipConsulta))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Function CargarDataSet(ByVal cadenaSQL As String, Optional ByVal tipConsulta As tipoConsulta = tipoConsulta.Texto, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.Normal) As DataSet
        Dim ds As New DataSet
        Using cn As New SqlConnection(CadenaConexion(tipAcceso)), da As New SqlDataAdapter(CrearComando(cn, cadenaSQL, tipConsulta))
            da.Fill(ds)
        End Using
        Return ds
    End Function

    Public Function EjecutarSQL(ByVal cadenaSQL As String, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.Normal) As Integer
        Using cn As New SqlConnection(CadenaConexion(tipAcceso))
            Dim cmd As SqlCommand = CrearComando(cn, cadenaSQL, tipoConsulta.Texto)
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function EjecutarProcedimientoAlmacenado(ByVal nombreProcedimiento As String, Optional ByVal tipAcceso As tipoAcceso = tipoAcceso.Normal) As TablaDatos
        Return CargarDataTable(nombreProcedimiento, tipoConsulta.storeProcedure, tipAcceso)
    End Function

    Private Function CadenaConexion(ByVal tipAcceso As tipoAcceso) As String
        Dim bd As String = BaseDatos
        If tipAcceso = tipoAcceso.S Then bd = BaseDatosSeg
        Dim cad As New SqlConnectionStringBuilder
        cad.DataSource = Servidor
        cad.InitialCatalog = bd
        cad.UserID = UsuBBDD
        cad.Password = PassBBDD
        Return cad.ConnectionString
    End Function

    Private Function CrearComando(ByVal cn As SqlConnection, ByVal cadenaSQL As String, ByVal tipConsulta As tipoConsulta) As SqlCommand
        Dim cmd As New SqlCommand(cadenaSQL, cn)
        Select Case tipConsulta
            Case tipoConsulta.P, tipoConsulta.FormTABLA
                cmd.CommandType = CommandType.StoredProcedure
            Case tipoConsulta.T
                ' Sólo el nombre de la tabla: se lee entera.
                If cadenaSQL.Trim.IndexOfAny(New Char() {" "c, vbTab, vbCr, vbLf}) < 0 Then cmd.CommandText = "SELECT * FROM " & cadenaSQL.Trim
        End Select
        For Each p As SqlParameter In _Parametros
            cmd.Parameters.Add(New SqlParameter(p.ParameterName, p.Value))
        Next
        Return cmd
    End Function
#End Region

End Class
