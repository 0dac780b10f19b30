' Designer half of the partial Windows Forms class frmCopiaMaterial. It declares the form's
' controls: combo boxes, check boxes, text boxes, labels, picture boxes, drawn shapes and
' DevExpress grids. It also releases the form's component container on disposal and holds private
' fields for a search form, a remote-access object and several integer and string values. Because
' each control is declared WithEvents, any method of the class can attach to its events with a
' Handles clause.
Imports NEGGeneralAdvGrid.SQL
Imports NEGGeneral.General
Imports NEGFichas.General
Imports PREHerramientaBuscar.FRMBuscar
Imports NEGFichas.Remoto

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally ensures the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), since a
            ' finalizer must not touch other managed objects; it may also be Nothing when no
            ' designer component needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose releases the window handle and child controls, so it runs last,
            ' after the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning a WithEvents field detaches Handles-bound handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents cmbComposicion As CLPComboBox.ComboBoxEx
    Friend WithEvents chkmattalcol_19 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_18 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_17 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_16 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_15 As CLPCheckBox.CheckBoxEx
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PowerPacks RectangleShape objects are drawn shapes hosted in a ShapeContainer rather than
    ''' ordinary controls.
    ''' </summary>
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmbtejido As CLPComboBox.ComboBoxEx
    Friend WithEvents AbrTalla As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkUdVenta As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkUdInterna As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkUdCompra As CLPCheckBox.CheckBoxEx
    Friend WithEvents cmbUdVenta As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbUdInterna As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbUdCompra As CLPComboBox.ComboBoxEx
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents grupotalla As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' A DevExpress GridControl shows its rows through a view object, so GridView and LayoutView
    ''' fields are kept beside the grid controls to reach columns and rows.
    ''' </summary>
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GCSedes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSedes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents chkEnAlmacen As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtReferencia As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents TxtFactor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TxtProveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtProveedor_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents BtnProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TextBoxEx3 As CLPTextBox.TextBoxEx

    'Negocio
    ''' <summary>
    ''' VB names are case-insensitive, so within the class FrmBuscar means this field rather than
    ''' the imported type, which is why the type is written fully qualified.
    ''' </summary>
    Dim FrmBuscar As PREHerramientaBuscar.FRMBuscar
    ''' <summary>
    ''' Dim at class level declares a Private field, so these are reachable only inside
    ''' frmCopiaMaterial and start as Nothing.
    ''' </summary>
    Dim NGRemoto As NEGFichas.Remoto

    'Propiedades
    Dim idMaterialSeleccionado As Integer
    ''' <summary>
    ''' Until assigned, these Integer fields read 0 and NombreTabla reads Nothing.
    ''' </summary>
    Dim idMaterialClonado As Integer
    Dim idCfgCampo As Integer
    Dim nFila As Integer
    Dim NombreTabla As String
    Dim vez As Integer
End Class
