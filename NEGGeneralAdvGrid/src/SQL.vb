Option Explicit On

''' <summary>
''' Consultas de la capa AdvGrid sobre DATConSQLServer.ConexionSQLSERVER: la base de datos la elige
''' el tipo de acceso (0 datos, 1 seguridad), como en NEGGeneral.General.tipoAcceso.
''' </summary>
Public Class SQL

    Public Enum tipoAcceso
        Privilegiado = 0
        Usuario = 1
    End Enum

    Private Conexion As New DATConSQLServer.ConexionSQLSERVER

    Public Function EjecutarSelect(ByVal cadenaSQL As String, Optional ByVal tipAcceso As Grid.tipoAcceso = Grid.tipoAcceso.Normal) As DataTable
        Return Conexion.CargarDataTable(cadenaSQL, DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, tipAcceso)
    End Function

    ''' <summary>parametros (name, value) give the values of the statement's @name markers, for this statement only.</summary>
    Public Function EjecutarSQL(ByVal cadenaSQL As String, Optional ByVal tipAcceso As Grid.tipoAcceso = Grid.tipoAcceso.Normal, Optional ByVal parametros As IDictionary(Of String, Object) = Nothing) As Integer
        Conexion.AgregarParametros(parametros)
        Try
            Return Conexion.EjecutarSQL(cadenaSQL, tipAcceso)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Function

End Class
