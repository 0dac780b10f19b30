' Declares the controls of a form that inherits FormFicha and clears selected text boxes on its
' first tab. The fields are the form's text boxes, combo boxes, date pickers, buttons, labels and
' rectangle shapes, declared WithEvents so that handlers in this partial class can bind to them
' through Handles clauses. LimpiarCajasAnexo walks the direct children of UiTabPage1 and empties
' only the TextBoxEx controls whose CbBuscarEntidad property is non-empty. It leaves every other
' control on the tab as it is.
Imports System.Data.SqlClient

Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports IAConfig = CrystalDecisions.Shared.TableLogOnInfos

Imports System.Data.Common
Imports NEGGeneral
Imports CLPLabel
Imports CLPTextBox
Partial Public Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

  ''' <summary>
  ''' Friend access lets any code in the same assembly reach these controls. WithEvents means any
  ''' handler attached with Handles is moved to a new instance whenever one of these fields is
  ''' reassigned.
  ''' </summary>
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents txtinmanexo_10 As CLPTextBox.TextBoxEx
  Friend WithEvents LabelEx26 As CLPLabel.LabelEx
  Friend WithEvents cmbinmcontrolaveria_3 As CLPComboBox.ComboBoxEx
  Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarProvedor As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarProveedor2 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBucarPersonal2 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents proveedor3_1 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmmantenimiento_7 As CLPTextBox.TextBoxEx
  Friend WithEvents text_3 As CLPComboBox.ComboBoxEx
  Friend WithEvents facompra_1 As CLPTextBox.TextBoxEx
  Friend WithEvents BtnBuscarFaCompra_Inm As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarAlCompra As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents LabelEx8 As CLPLabel.LabelEx
  Friend WithEvents txtinmgarantia_2 As CLPTextBox.TextBoxEx
  Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
  Friend WithEvents LabelEx18 As CLPLabel.LabelEx
  Friend WithEvents LabelEx20 As CLPLabel.LabelEx
  Friend WithEvents txtinmrealmantenimiento_2 As CLPDateTimePicker.DateTimePickerEx
  Friend WithEvents lbl As CLPLabel.LabelEx
  Friend WithEvents txtinmmantenimiento_5 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmrealmantenimiento_1 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmrealmantenimiento_0 As CLPTextBox.TextBoxEx
  Friend WithEvents LabelEx28 As CLPLabel.LabelEx
  Friend WithEvents inmmantenimiento_2 As CLPTextBox.TextBoxEx
  Friend WithEvents inmmantenimiento_1 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmrealmantenimiento_3 As CLPTextBox.TextBoxEx
  Friend WithEvents BtnBuscarInmMantenimiento As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarProveedor_InmReal As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents BtnBuscarPersonal_InmReal As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents personal_2 As CLPTextBox.TextBoxEx
  Friend WithEvents lblinmreal As CLPLabel.LabelEx
  Friend WithEvents LabelEx29 As CLPLabel.LabelEx
  Friend WithEvents cmbinmrealmantenimiento_4 As CLPComboBox.ComboBoxEx
  Friend WithEvents proveedor_2 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmrealmantenimiento_6 As CLPTextBox.TextBoxEx
  Friend WithEvents txtinmrealmantenimiento_5 As CLPTextBox.TextBoxEx
  ''' <summary>
  ''' A PowerPacks RectangleShape is not a Control, so it has to sit inside a ShapeContainer to be
  ''' drawn. That is why the containers and rectangles are declared together here.
  ''' </summary>
  Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Friend WithEvents LblEstadoProv As CLPLabel.LabelEx
  Friend WithEvents lblenlazador3 As CLPLabel.LabelEx
  Friend WithEvents lblinmreal1 As CLPLabel.LabelEx
  Friend WithEvents LabelEx30 As CLPLabel.LabelEx
  Friend WithEvents LabelEx16 As CLPLabel.LabelEx
  Friend WithEvents txtinmmantenimiento_3 As CLPDateTimePicker.DateTimePickerEx
  Friend WithEvents txtinmmantenimiento_2 As CLPDateTimePicker.DateTimePickerEx
  Friend WithEvents txtinmanexo_5 As CLPTextBox.TextBoxEx
  Friend WithEvents alcompracab_1 As CLPTextBox.TextBoxEx
  Friend WithEvents LabelEx31 As CLPLabel.LabelEx
  Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Friend WithEvents LabelEx32 As CLPLabel.LabelEx
  Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Friend WithEvents LabelEx33 As CLPLabel.LabelEx
  Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Friend WithEvents LabelEx34 As CLPLabel.LabelEx
  Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape

#Region "Limpiar anexos"
  ''' <summary>
  ''' Clears only the controls that sit directly in UiTabPage1.Controls, so text boxes inside a
  ''' panel or group box on that tab are not reached. For example, on a tab with three TextBoxEx
  ''' controls where only one has CbBuscarEntidad set, only that one loses its text.
  ''' </summary>
  Private Sub LimpiarCajasAnexo()

    ' The loop variable is typed Object, so the CbBuscarEntidad and Text accesses below are
    ' late-bound and resolved at run time. Setting Text does not add or remove controls, so the
    ' enumeration is not disturbed.
    For Each c As Object In Me.UiTabPage1.Controls
      If TypeOf c Is CLPTextBox.TextBoxEx Then
        ' The TypeOf check must come first, because a late-bound read of CbBuscarEntidad on
        ' another control type would throw at run time.
        If c.CbBuscarEntidad <> "" Then
          ' Assigning Text raises TextChanged on that box, so any handler bound to it runs once
          ' for each box cleared.
          c.Text = ""
        End If
      End If
    Next
  End Sub

#End Region

End Class
