' gest_bd.cfg beside the program: server, data database, security database, one a line.
Public Class ConexionCFGTests

    <Fact>
    Public Sub LeeServidorYBasesDeGestBd()
        Dim ruta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
        ' Keeps the text of any existing gest_bd.cfg so the Finally block can put it back. Nothing
        ' here means there was no file, and the file is deleted instead.
        Dim anterior As String = If(File.Exists(ruta), File.ReadAllText(ruta), Nothing)
        Try
            ' The three lines are written in the order the constructor reads them: server, data
            ' database, security database.
            File.WriteAllLines(ruta, {"127.0.0.1,14330", "PRUEBA_CD", "PRUEBA_CS"})
            Dim cfg As New DATConCFG.ConexionCFG()
            Assert.Equal("127.0.0.1,14330", cfg._Servidor)
            Assert.Equal("PRUEBA_CD", cfg._BaseDatos)
            Assert.Equal("PRUEBA_CS", cfg._BaseDatosSeg)
        Finally
            If anterior Is Nothing Then File.Delete(ruta) Else File.WriteAllText(ruta, anterior)
        End Try
    End Sub

End Class
