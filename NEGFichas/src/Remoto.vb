Imports DATConSQLServer

Public Class Remoto

    Private Servidor As String
    Private BDDatos As String
    Private BDSeguridad As String


    Private Conexion As ConexionSQLSERVER

    ''' <summary>
    ''' Builds the one connection object that every method of this class reuses.
    ''' </summary>
    Sub New(ByVal pServidor As String, ByVal pBDDatos As String, ByVal pBDSeguridad As String)
        Servidor = pServidor
        BDDatos = pBDDatos
        BDSeguridad = pBDSeguridad

        Conexion = New ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)

    End Sub


    ''' <summary>parametros (name, value) give the values of the statement's @name markers, for this statement only.</summary>
    Function EjecutarSQL(ByVal cadenaSQL As String, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.acsSegu, Optional ByVal parametros As IDictionary(Of String, Object) = Nothing) As Integer
        ' Parameters are loaded onto the shared connection before running, and the Finally block
        ' clears them so they never leak into the next statement.
        Conexion.AgregarParametros(parametros)
        Try
            Return Conexion.EjecutarSQL(cadenaSQL, tipAcceso)
        Catch ex As Exception

            ' Retry calls this method again with the same arguments, so parameters are re-added.
            ' Abort rethrows the original exception. Ignore leaves the Select, and the function
            ' returns Integer's default of 0.
            Select Case MessageBox.Show(ex.Message, "EjecutarSQL", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
                Case DialogResult.Retry
                    Return EjecutarSQL(cadenaSQL, tipAcceso, parametros)
                Case DialogResult.Abort
                    Throw
            End Select
        Finally
            Conexion.Parametros.Clear()
        End Try


    End Function
    ''' <summary>
    ''' No error handling here, so any exception reaches the caller.
    ''' </summary>
    Function EjecutarSelect(ByVal cadenaSQL As String, Optional ByVal tipAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.acsSegu) As DataTable
        Dim _Tab As DataTable
        _Tab = Conexion.CargarDataTable(cadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, tipAcceso)
        Return _Tab


    End Function

    Public Function CalcularIdMaximo(ByVal Tabla As String, Optional ByVal TipoAcceso As NEGGeneral.General.tipoAcceso = NEGGeneral.General.tipoAcceso.acsSegu) As Integer
        Dim _Tabla As DataTable

        ' Assumes the key column is "id" followed by the table name; e.g. Tabla "Material" with
        ' max 41 gives 42, and an empty table gives 1.
        _Tabla = EjecutarSelect("Select ISNULL(Max(id" & Tabla & "),0) + 1  From " & Tabla & "", TipoAcceso)
        ' Reads the single cell of the one result row and converts it implicitly to Integer.
        Return _Tabla.Rows(0).Item(0)

    End Function



End Class
