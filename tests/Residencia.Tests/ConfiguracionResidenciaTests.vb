Imports System.Reflection
Imports PREConfiguracionResidencia

''' <summary>
''' The residence configuration (PREConfiguracionResidencia's frmConfiguracionResidencia): a new floor with automatic generation makes its
''' rooms and each room's places; the general data are saved from their boxes.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class ConfiguracionResidenciaTests

    ''' <summary>
    ''' Finds a control by name anywhere in the form and casts it to T. If no control has that name,
    ''' indexing the empty result throws.
    ''' </summary>
    Private Shared Function Control(Of T As System.Windows.Forms.Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    <Fact>
    Public Sub NuevaPlantaGeneraSusHabitacionesYPlazas()
        ' Mensajes captures the messages the form shows. Assert.Empty at the end checks that
        ' saving the new floor produced none.
        Using avisos As New Mensajes
            Using f As New frmConfiguracionResidencia
                f.Show()
                ' Nuevo has to run first so that the boxes filled next belong to a new floor, and
                ' Aceptar then saves them.
                Pulsar(f, "TBtnNuevo_Click")
                Control(Of CLPTextBox.TextBoxEx)(f, "txtDescripcion").Text = "Planta primera"
                Control(Of CLPTextBox.TextBoxEx)(f, "txtNumHabitaciones").Text = "3"
                Control(Of ComboBox)(f, "cmbTipHabitacionPredefinida").SelectedValue = 2
                Control(Of CLPTextBox.TextBoxEx)(f, "txtNumPlazasPredefinidas").Text = "2"
                Pulsar(f, "btnAceptar_Click")

                ' The new floor is found by its description, and its id is then used as the
                ' parameter of both counts.
                Dim planta As Object = BaseDatosResidencia.Leer("SELECT idCfgPlanta FROM CfgPlanta WHERE Descripcion=@p0", "Planta primera")
                ' Three rooms were requested, all of the predefined room type 2.
                Assert.Equal(3, CInt(BaseDatosResidencia.Leer("SELECT COUNT(*) FROM CfgPlaHabitacion WHERE idCfgPlanta=@p0 AND idTipHabitacion=2", planta)))
                ' Each of the 3 rooms gets the 2 predefined places, so 3 × 2 gives 6 place rows.
                Assert.Equal(6, CInt(BaseDatosResidencia.Leer("SELECT COUNT(*) FROM CfgPlaHabitacionPlaza p JOIN CfgPlaHabitacion h ON p.idCfgPlaHabitacion=h.idCfgPlaHabitacion WHERE h.idCfgPlanta=@p0", planta)))
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub AnadirPlazasNumeraTrasLasConcertadasYLasCuenta()
        ' Three contracted places stored; two additions of 2 (answered Yes) number 4 to 7, and the count follows.
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "UPDATE CfgResidencia SET NumPlazasConcertadas = 3")
        ' The table is emptied and reseeded with places 1 to 3, matching the 3 contracted places
        ' set just above.
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "DELETE FROM CfgPlaza")
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "INSERT INTO CfgPlaza VALUES (1, 0), (2, 0), (3, 0)")
        ' Respuestas answers Yes to the confirmation shown by each addition. It expects two
        ' questions, one per pass of the loop.
        Using respuestas As New Respuestas
            Using f As New frmConfiguracionResidencia
                f.Show()
                ' Each pass adds 2 places: 3 + 2 gives 5, then 5 + 2 gives 7.
                For vez As Integer = 1 To 2
                    Control(Of CLPTextBox.TextBoxEx)(f, "txtNuevasPlazas").Text = "2"
                    Pulsar(f, "brnAñadirPlazas_Click")
                Next
                ' The form's count box, text_16, follows the additions and shows 7.
                Assert.Equal(7, CInt(Control(Of CLPTextBox.TextBoxEx)(f, "text_16").Text))
            End Using
            Assert.Equal(2, respuestas.Textos.Count)
        End Using
        Assert.Equal(7, CInt(BaseDatosResidencia.Leer("SELECT COUNT(*) FROM CfgPlaza")))
        ' A highest id of 7 shows the new places were numbered 4 to 7, after the three existing
        ' ones.
        Assert.Equal(7, CInt(BaseDatosResidencia.Leer("SELECT MAX(idCfgPlaza) FROM CfgPlaza")))
        Assert.Equal(7, CInt(BaseDatosResidencia.Leer("SELECT NumPlazasConcertadas FROM CfgResidencia")))
    End Sub

End Class
