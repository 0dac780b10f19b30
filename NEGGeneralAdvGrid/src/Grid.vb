Option Explicit On

''' <summary>
''' Carga de los grids AdvGrid (GridControl y su vista) desde una consulta.
''' </summary>
Public Class Grid

    ''' <summary>
    ''' Base de datos de la consulta: 0 la de datos, 1 la de seguridad (CfgCampo, CfgUsuario ...).
    ''' </summary>
    Public Enum tipoAcceso
        Administrador = 0
        Advanced = 0
        Cajon = 0
        ConId = 0
        Consulta = 0
        Empresa = 0
        Escritura = 0
        FichasIntranet = 0
        Grabacion = 0
        HOME = 0
        Informacion = 0
        Lectura = 0
        Leer = 0
        Local = 0
        Normal = 0
        PermisoLectura = 0
        Read = 0
        Remoto = 0
        [Select] = 0
        SIN_PERMISOS = 0
        SQLServer = 0
        SinTransaccion = 0
        SoloLectura = 0
        TAReadUncommited = 0
        Tabla = 0
        Texto = 0
        UnaTabla = 0
        Write = 0
        acsSegu = 0
        edicion = 0
        kSQLstring = 0
        usuario = 0
        CON_PERMISOS_ADMIN = 1
        DosTablas = 1
        FichasExtranet = 1
        Produccion = 1
    End Enum

    ''' <summary>
    ''' Mismos valores que DATConSQLServer.ConexionSQLSERVER.tipoConsulta.
    ''' </summary>
    Public Enum tipoConsulta
        SQL = 0
    End Enum

    ''' <summary>
    ''' Enlaza el resultado de strSQL al GridControl y rehace las columnas de la vista.
    ''' </summary>
    Public Function CargarAdvGrid(ByVal _GC As Object, ByVal _Vista As Object, ByVal strSQL As String, ByVal tipConsulta As tipoConsulta, ByVal tipAcceso As tipoAcceso, ByVal idUsuario As Integer, ByVal idConsulta As Integer) As DataTable
        Dim dt As DataTable = New DATConSQLServer.ConexionSQLSERVER().CargarDataTable(strSQL, tipConsulta, tipAcceso)
        _GC.DataSource = dt
        _Vista.PopulateColumns()
        Return dt
    End Function

End Class
