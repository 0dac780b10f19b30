' The record cycle of a single-table ficha (PREFormFichaSimple.FormFichaSimple) through PREParametros' parámetros
' (CfgParametro_F_General): new record, fields saved through NEGFichas.Simple, read back when opened again.
Public Class FichaSimpleTests
    Implements IClassFixture(Of BaseDatosFicha)

    ''' <summary>
    ''' A single BaseDatosFicha is shared by the tests of this class through IClassFixture.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosFicha

    Public Sub New(ByVal bd As BaseDatosFicha)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Uses the same opening sequence as the other fichas, typed to FormFichaSimple's state enum.
    ''' Seguridad is called with its default, so creating periods is allowed.
    ''' </summary>
    Private Function Abrir(ByVal estado As PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal, ByVal id As Integer) As PREParametros.CfgParametro_F_General
        Dim ficha As New PREParametros.CfgParametro_F_General
        ficha.estadoPrincipal = estado
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub ParametroNuevoSeGrabaYSeVuelveALeer()
        EnHiloUI(Sub()
                                Dim nuevo = Abrir(PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal.Nuevo, 0)
                                Dim id As Integer = nuevo.idTabla
                                ' The new record already exists as a row once the form is open in
                                ' Nuevo state, before any save.
                                Assert.Equal(1, mBD.Consultar("SELECT idCfgParametro FROM CfgParametro WHERE idCfgParametro = @p0", id).Rows.Count)
                                ' Text_1, Text_4 and Text_5 map to idCfgCampo, nomParametro and
                                ' Valor, as the read-back below checks with 10, "7" and "25".
                                Caja(nuevo, "Text_1").Text = "10"
                                Caja(nuevo, "Text_4").Text = "7"
                                Caja(nuevo, "Text_5").Text = "25"
                                nuevo.MetodoBotonAceptar()
                                nuevo.Close()

                                Dim fila As DataRow = mBD.Consultar("SELECT idCfgCampo, nomParametro, Valor FROM CfgParametro WHERE idCfgParametro = @p0", id).Rows(0)
                                Assert.Equal(10, CInt(fila("idCfgCampo")))
                                Assert.Equal("7", fila("nomParametro").ToString)
                                Assert.Equal("25", fila("Valor").ToString)

                                Dim otro = Abrir(PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal.modificar, id)
                                Assert.Equal("25", Caja(otro, "Text_5").Text)
                                ' When the ficha is reopened, Text_0 shows the record id.
                                Assert.Equal(id.ToString, Caja(otro, "Text_0").Text)
                                otro.Close()
                            End Sub)
    End Sub

    ' Text_4 (nomParametro) and Text_6 (RefParametro) are numeric in the designer: bound by their Tag to text columns, they take letters.
    <Fact>
    Public Sub NombreYReferenciaAdmitenLetras()
        EnHiloUI(Sub()
                                Dim nuevo = Abrir(PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal.Nuevo, 0)
                                ' OnKeyPress is not public, so it is reached through reflection
                                ' and invoked directly with a letter. Handled staying false means
                                ' the box accepted the key.
                                Dim tecla As Reflection.MethodInfo = GetType(CLPTextBox.TextBoxEx).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                For Each nombre As String In New String() {"Text_4", "Text_6"}
                                    Dim e As New KeyPressEventArgs("I"c)
                                    tecla.Invoke(Caja(nuevo, nombre), New Object() {e})
                                    ' The control name is the assertion message, so a failure
                                    ' tells which box rejected the letter.
                                    Assert.False(e.Handled, nombre)
                                Next
                                nuevo.Close()
                            End Sub)
    End Sub

End Class
