Imports DATConSQLServer
Imports NEGGeneral

' ConexionSQLSERVER reaches the data or the security database named in gest_bd.cfg according to the access
' kind, whichever enum the caller passes it, and runs procedures with the parameters added before.
<Collection("BaseDatosNEG")>
Public Class AccesoTests

    Private Shared Function Base(ByVal dt As DataTable) As String
        Return dt.Rows(0)("Base").ToString
    End Function

    <Fact>
    Public Sub CadaTipoDeAccesoLeeSuBaseDeDatos()
        Dim con As New ConexionSQLSERVER
        Const sql As String = "SELECT Base FROM Lugar"
        Assert.Equal("CD", Base(con.CargarDataTable(sql)))
        Assert.Equal("CS", Base(con.CargarDataTable(sql, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.Produccion)))
        Using New SinMensajes
            Assert.Equal("CD", Base(New NEGFichas.General().EjecutarSelect(sql)))
        End Using
        ' The AdvGrid layer's kinds.
        Dim ngSQL As New NEGGeneralAdvGrid.SQL
        Assert.Equal("CS", Base(ngSQL.EjecutarSelect(sql, NEGGeneralAdvGrid.Grid.tipoAcceso.Produccion)))
        Assert.Equal("CD", Base(ngSQL.EjecutarSelect(sql, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)))
        ' A table of one database is not seen from the other, and the error reaches the caller.
        con.EjecutarSQL("CREATE TABLE SoloSeguridad (id int NULL)", ConexionSQLSERVER.tipoAcceso.TEMPORAL)
        Dim ex As SqlClient.SqlException = Assert.Throws(Of SqlClient.SqlException)(Sub() con.CargarDataTable("SELECT id FROM SoloSeguridad"))
        Assert.Equal(208, ex.Number)
        Assert.Equal(0, con.CargarDataTable("SELECT id FROM SoloSeguridad", ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.TEMPORAL).Rows.Count)
    End Sub

    <Fact>
    Public Sub UnProcedimientoRecibeLosParametrosAnadidos()
        Dim gen As New General
        Dim con As New ConexionSQLSERVER
        con.EjecutarSQL("CREATE PROCEDURE PCliente_T_General @Cliente int, @caso nvarchar(20) AS SELECT @Cliente AS id, @caso AS caso")
        ' As CargarGrid does: the first parameter is named after the form's table.
        con.AgregarParametro(gen.DameNombres("Cliente_T_General"), 7)
        con.AgregarParametro("caso", "Todos")
        Dim dt As DataTable = con.CargarDataTable(gen.DameNombres("Cliente_T_General", General.tipNombre.P), General.tipoConsulta.P, General.tipoAcceso.Empresa)
        con.Parametros.Clear()
        Assert.Equal(7, CInt(dt.Rows(0)("id")))
        Assert.Equal("Todos", dt.Rows(0)("caso").ToString)
        Assert.Equal(7, CInt(con.CargarDataTable("EXEC PCliente_T_General 7, 'Todos'")(0)("id")))
    End Sub

End Class
