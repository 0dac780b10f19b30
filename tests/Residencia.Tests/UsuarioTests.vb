Imports System.Reflection

''' <summary>
''' Social-services beneficiaries (114 Usuario_F_General on FormFicha): the record opens on its first tab
''' (reception); choosing courses in the related-tables grid shows them, and a new course row belongs to the record.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class UsuarioTests

    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub CambiaDePestanaYAnadeUnCurso()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, 1)
                     Assert.Equal("usuacogida", ficha.tablaRel)

                     ficha.TDBGridBTN.Row = 1
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ficha, {ficha, EventArgs.Empty})
                     Assert.Equal("usucurso", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     Assert.Equal(2, mBD.Consultar("SELECT idUsuCurso FROM UsuCurso WHERE idUsuario = @p0", 1).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

End Class
