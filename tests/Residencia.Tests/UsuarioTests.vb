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

''' <summary>
''' The beneficiaries' Word report (114 Usuario_T_General, Imprimir "Área de integración social y laboral"): the
''' template's markers take the centre's data and the document is written to RECURSOS\DOC.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class UsuarioInformesTests

    <Fact>
    Public Sub InformeWordLlevaLosDatosDelCentro()
        Dim destino As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RECURSOS", "DOC", "IntegracionSocualLaboral_" & Date.Now.ToShortDateString.Replace("/", "_") & ".doc")
        If File.Exists(destino) Then File.Delete(destino)
        EnHiloUI(Sub()
                     Using lista As New PREUsuario.Usuario_T_General
                         Dim item As New ToolStripMenuItem("Área de integración social y laboral") With {.Name = "IntegracionSocualLaboral"}
                         lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(item))
                     End Using
                 End Sub)
        Dim texto As String = File.ReadAllText(destino)
        Assert.Contains("Empresa: Residencia Los Olmos", texto)
        Assert.Contains("Código postal: 50001", texto)
        Assert.DoesNotContain("xPoblacion", texto)
    End Sub

End Class
