' Header-side helpers for the sales invoice form: they read the posting flag of the current
' invoice, run a material or billable-concept search for the line fields, clear header boxes,
' check the official invoice number and clear the default address boxes. BusquedaRadioButton
' resets the line id boxes, then fills them from the row chosen in the search dialog, so either
' the material id or the concept id is set and the other stays -1. ComprobarContador copies the
' official number and counter id into form fields only when an official number is present. The
' methods share form state such as idTabla, tabla, estadoPrincipal and NegFicha.
Imports CLP
Imports CLP.Entidades
Imports CLP.Negocio
Imports CrystalDecisions.CrystalReports.Engine
Imports NegocioGeneral
Imports PREAsignacionProyectos.N_Proyecto
Imports SeguridadClp
Imports System.Drawing.Printing

Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Personal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx80 As CLPLabel.LabelEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtfaventaanexo_7 As CLPTextBox.TextBoxEx
    Friend WithEvents btnbuscarpersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx81 As CLPLabel.LabelEx
    Friend WithEvents text_35 As CLPTextBox.TextBoxEx
    Friend WithEvents text_41 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnComercial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PBAlarmComercial As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents cmbfaventalin_19 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents txtfaventalin_20 As CLPTextBox.TextBoxEx
    Friend WithEvents Talla_3 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMTalla As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddCalibreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnVerContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents text_36 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtfaventalin_21 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnFactor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnNIFCliVarios As ComponentFactory.Krypton.Toolkit.KryptonButton

#Region " Funciones o procedimientos Realizados "

#Region " Funciones y procedimientos Generados "


    ''' <summary>
    ''' Selects CONTABILIZADO from FAVENTA for the row whose id is idTabla. Any exception, including
    ''' a failed CLng conversion, returns the empty table created first, so callers must handle zero
    ''' rows rather than an error.
    ''' </summary>
    Private Function EstContabilizado() As DataTable
        Dim dt As New DataTable
        Try
            dt = NegFicha.EjecutarSelect("SELECT CONTABILIZADO FROM FAVENTA WHERE (IDFAVENTA = " & CLng(idTabla) & ")", Global.NEGGeneral.General.tipoAcceso.Aplicacion)
            Return dt
        Catch ex As Exception
            Return dt
        End Try
    End Function

#End Region

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As System.Object)

        ' These values are set before the dialog opens, so a cancelled search leaves a line count
        ' of 1 and both material and concept ids at -1.
        txtfaventalin_6.Text = 1 ' Contador de lineas 
        txtfaventalin_4.Text = -1  ' Tipos de id Concepto vacio 
        txtfaventalin_3.Text = -1
        txtfaventalin_5.CbBuscarPosicion = 2


        ' Only "Material" gets the "Venta" suffix. For example, "Material" yields entity
        ' "MaterialVenta" and procedure text "PBuscar_MaterialVenta 0, 0 ". Any other name is used
        ' unchanged.
        If NombraTabla = "Material" Then

            BtnBusquedaEspecial.Tag = NombraTabla & "Venta"

            txtfaventalin_5.CbBuscarEntidad = NombraTabla & "Venta"

        Else

            BtnBusquedaEspecial.Tag = NombraTabla
            txtfaventalin_5.CbBuscarEntidad = NombraTabla

        End If

        Dim fBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaNombres, "PBuscar_" & BtnBusquedaEspecial.Tag & " 0, 0 ", "Buscar Material / Concepto Facturable", tabla.ToString())
        fBuscar.ShowDialog(Me)
        ' FilaADevolver is Nothing when no row was chosen. Otherwise column 0 supplies the id and
        ' column 2 supplies the text shown in txtfaventalin_5.
        If Not IsNothing(fBuscar.FilaADevolver) Then
            If NombraTabla = "Material" Then
                txtfaventalin_3.Text = fBuscar.FilaADevolver(0).ToString
                txtfaventalin_4.Text = -1
                txtfaventalin_5.Text = fBuscar.FilaADevolver(2).ToString
            Else

                txtfaventalin_3.Text = -1
                txtfaventalin_4.Text = fBuscar.FilaADevolver(0).ToString
                txtfaventalin_5.Text = fBuscar.FilaADevolver(2).ToString
                ' idMatCom is reset only on the concept path, so a previous material selection is
                ' not carried over to a concept line.
                idMatCom = -1

            End If
        End If
        fBuscar.Dispose()

    End Sub

    Private Sub LimpiarCajasCabecera()
        ' ctrl is untyped, so its properties are resolved at run time. `And` does not
        ' short-circuit, so every condition is evaluated.
        For Each ctrl In SplitContainer4.Panel2.Controls
            If TypeOf (ctrl) Is CLPTextBox.TextBoxEx Then
                ' A box is cleared only if it is search-bound (position >= 0 and a non-empty
                ' entity) and of text type. The counter box bound to "CfgContador" keeps its
                ' value.
                If ctrl.CbBuscarPosicion >= 0 And ctrl.CbBuscarEntidad <> "CfgContador" And ctrl.CbTipoTexto = CLPTextBox.TipTexto.TEXTO And ctrl.CbBuscarEntidad <> "" Then
                    ctrl.Text = ""
                End If
            End If
        Next
    End Sub

    Private Sub ComprobarContador()
        Try

            ' The predefined counter is applied only to new invoices, before the empty-number
            ' check below.
            If estadoPrincipal = tipestadoPrincipal.Nuevo Then 'Rellena los datos de la factura NumOficial ne
                NegFicha.ComprobarContadorPredefinido(text_1, text_11, text_37, idCfgCampo, tabla)
            End If

            'Comprobar Contador
            If text_1.Text = "" Then
                MessageBox.Show("No tiene número oficial. Seleccione un contador para la factura.", "Factura Venta - Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Leaving here keeps NumOficial and idCfgContador at their earlier values.
                Exit Sub
            End If

            NumOficial = text_1.Text
            idCfgContador = text_11.Text
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so callers continue after a failed
            ' check.
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        ' When limpiar is False nothing is touched. When it is True, text_6 through text_10 are
        ' emptied.
        If limpiar Then
            text_6.Text = ""
            text_7.Text = ""
            text_8.Text = ""
            text_9.Text = ""
            text_10.Text = ""
        End If
    End Sub

#End Region

End Class
