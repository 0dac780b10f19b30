' Declares the controls and working state of a form that inherits PREFormFicha.FormFicha. The
' controls are Janus tab pages holding CLP text boxes, combo boxes, check boxes and date pickers,
' plus a DevExpress grid, Krypton buttons, context menus and PowerPacks rectangles. Most input
' controls are named as a type prefix (txt, cmb, chk), a section stem and a numeric suffix, and
' one stem can mix prefixes. Beside the controls, the class holds business-layer objects, three
' strings, Excel interop references, two flags and a last-button reference. Every one of these
' starts at its default value except NGFicha.
Imports System.Drawing.Drawing2D

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Imports System.ComponentModel
Imports PREFormFicha
Imports PREFormTablaAdvGrid
Imports PREFormTablaTipo

Imports NEGFichas
Imports NEGGeneral
Imports NEGUsuario
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports Word = Microsoft.Office.Interop.Word
Imports PREHerramientaBuscarAG
Imports System.Windows.Forms


Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Tab page suffixes are only names. Display order comes from how pages are added to their tab
    ''' control, not from these declarations. WithEvents on every field means reassigning a field
    ''' detaches any Handles-clause handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage6 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage7 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage8 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage9 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage10 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage11 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The domicilio controls share one suffix sequence across types: 0–3 and 5 are text boxes and
    ''' 4 is a combo box. Code that walks the group by suffix must allow for the mixed control
    ''' types.
    ''' </summary>
    Friend WithEvents txtusudomicilio_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtusudomicilio_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtusudomicilio_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtusudomicilio_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusudomicilio_5 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbusudomicilio_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    ''' <summary>
    ''' The contacto group follows the same pattern: 0, 1, 3 and 4 are text boxes and 2
    ''' (cmbusucontacto_2) is a combo box.
    ''' </summary>
    Friend WithEvents txtusucontacto_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusucontacto_0 As CLPTextBox.TextBoxEx
    Friend WithEvents lblEnlazar As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents txtusucontacto_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusucontacto_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuidioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuidioma_0 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The text_ prefix does not imply the control type: text_0 to text_4 and text_8 are text
    ''' boxes, text_7 and text_9 are check boxes, and text_10 is a combo box.
    ''' </summary>
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbusucontacto_2 As CLPComboBox.ComboBoxEx
    ''' <summary>
    ''' This context menu offers a single item, NuevoMenuItem, which is the only menu item declared
    ''' for it here.
    ''' </summary>
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage12 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The accion group uses text boxes at 0, 1, 4 and 5 and a combo box at 3.
    ''' </summary>
    Friend WithEvents cmbusuaccion_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuaccion_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuaccion_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    ''' <summary>
    ''' This is a second context menu, separate from CMCombo, and its only declared item is
    ''' CMTNuevo.
    ''' </summary>
    Friend WithEvents CMTHerramientaBuscar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMTNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage16 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage17 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtusuasesoriapsicologica_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuasesoriapsicologica_0 As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage18 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage19 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The anexo suffixes are sparse and spread over four control types. Text boxes are 0, 1, 2, 3,
    ''' 6, 11, 24, 25 and 28; combo boxes are 4, 7, 12, 19, 20, 23 and 26; date pickers are 5 and
    ''' 27; check boxes are 21 and 22.
    ''' </summary>
    Friend WithEvents txtusuanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbusuanexo_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuanexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuanexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents cmbusuanexo_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuanexo_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuanexo_5 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents cmbusuanexo_12 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuanexo_11 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx38 As CLPLabel.LabelEx
    ''' <summary>
    ''' The asesoriajuridica group starts at suffix 15 (text box), and 16 and 17 are combo boxes.
    ''' </summary>
    Friend WithEvents txtusuasesoriajuridica_15 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx105 As CLPLabel.LabelEx
    ''' <summary>
    ''' The acogida group is 5, 6 and 7, all text boxes.
    ''' </summary>
    Friend WithEvents txtusuacogida_5 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The empleo group has a date picker at 4 and text boxes at 0, 1, 3 and 7.
    ''' </summary>
    Friend WithEvents txtusuempleo_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx117 As CLPLabel.LabelEx
    Friend WithEvents LabelEx116 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmbusumedintercultural_6 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx118 As CLPLabel.LabelEx
    Friend WithEvents LabelEx119 As CLPLabel.LabelEx
    Friend WithEvents cmbusuasesoriajuridica_16 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuasistencia_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx120 As CLPLabel.LabelEx
    Friend WithEvents LabelEx121 As CLPLabel.LabelEx
    Friend WithEvents cmbusuanexo_19 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx122 As CLPLabel.LabelEx
    Friend WithEvents cmbusuanexo_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx123 As CLPLabel.LabelEx
    Friend WithEvents chkusuanexo_22 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuanexo_21 As CLPCheckBox.CheckBoxEx
    Friend WithEvents cmbusuanexo_23 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx124 As CLPLabel.LabelEx
    ''' <summary>
    ''' PowerPacks rectangles are drawn only inside a ShapeContainer, so each RectangleShape needs
    ''' its container as parent to appear.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx125 As CLPLabel.LabelEx
    Friend WithEvents txtusuanexo_24 As CLPTextBox.TextBoxEx
    Friend WithEvents text_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx126 As CLPLabel.LabelEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbusuasesoriajuridica_17 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx127 As CLPLabel.LabelEx
    Friend WithEvents txtusuaccion_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuaccion_4 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Both date pickers and both buttons sit inside this group box. Hiding or disabling the box
    ''' therefore hides or disables them together without touching each child.
    ''' </summary>
    Friend WithEvents GBFechasExcel As System.Windows.Forms.GroupBox
    Friend WithEvents FechaGBFin As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FechaGBInicio As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx129 As CLPLabel.LabelEx
    Friend WithEvents LabelEx128 As CLPLabel.LabelEx
    Friend WithEvents BtnGBCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnGBSiguiente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx130 As CLPLabel.LabelEx
    Friend WithEvents LabelEx131 As CLPLabel.LabelEx
    Friend WithEvents cmbusuanexo_26 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuanexo_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx132 As CLPLabel.LabelEx
    Friend WithEvents txtusuanexo_27 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx134 As CLPLabel.LabelEx
    Friend WithEvents txtusuformacion_9 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx135 As CLPLabel.LabelEx
    Friend WithEvents txtusuanexo_28 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_9 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx133 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtusuacogida_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuacogida_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx136 As CLPLabel.LabelEx
    Friend WithEvents LabelEx137 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage15 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage23 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The empleoanexo group has check boxes at 2–10 and 18, text boxes at 0, 1 and 11, and combo
    ''' boxes at 12–17.
    ''' </summary>
    Friend WithEvents chkusuempleoanexo_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_5 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_2 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_9 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_8 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_6 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkusuempleoanexo_4 As CLPCheckBox.CheckBoxEx
    Friend WithEvents ShapeContainer8 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtusuempleoanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuempleoanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuempleoanexo_11 As CLPTextBox.TextBoxEx
    Friend WithEvents chkusuempleoanexo_10 As CLPCheckBox.CheckBoxEx
    Friend WithEvents cmbusuempleoanexo_17 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuempleoanexo_14 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuempleoanexo_16 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuempleoanexo_15 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuempleoanexo_13 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbusuempleoanexo_12 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtusuempleo_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents LabelEx81 As CLPLabel.LabelEx
    Friend WithEvents LabelEx80 As CLPLabel.LabelEx
    Friend WithEvents txtusuempleo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtusuempleo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents chkusuempleoanexo_18 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtusuempleo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx139 As CLPLabel.LabelEx
    ''' <summary>
    ''' One GridControl can own several views, but only the one set as its MainView is shown. GV and
    ''' LayoutView1 are both declared, so the grid can display rows either as a table or as cards.
    ''' </summary>
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    ''' <summary>
    ''' This group box holds a pair of text boxes with add and delete buttons, and they are laid out
    ''' and shown as one unit.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDelTipAcogida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnAddTipAcogida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtTipAcogida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtTipAcogida_0 As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' This field is declared without New, so it stays Nothing until assigned. Any member access
    ''' before assignment raises NullReferenceException.
    ''' </summary>
    Private NGSQL As NEGFichas.General

    ''' <summary>
    ''' This field is also declared without New and stays Nothing until assigned, unlike NGFicha,
    ''' which is created with each form instance.
    ''' </summary>
    Private NGGeneral As NEGGeneral.General
    ''' <summary>NGFicha has the same type as NGSQL but is a separate field.</summary>
    Private NGFicha As New NEGFichas.General

    ''' <summary>
    ''' These three strings start as Nothing. Concatenation with &amp; treats Nothing as an empty
    ''' string, but calling a String method on them before assignment throws.
    ''' </summary>
    Private nomRPT As String
    Private rutaRPT As String
    Private procedimiento As String

    ''' <summary>
    ''' These four references follow Excel's object hierarchy: a Range belongs to a Worksheet, which
    ''' belongs to a Workbook, which belongs to the Application. While these fields hold the interop
    ''' objects, the underlying COM objects stay referenced, so the Excel process they belong to can
    ''' keep running.
    ''' </summary>
    Private oExcel As Excel.Application
    Private objHojaExcel As Excel.Worksheet
    Private objLibroExcel As Excel.Workbook
    Private objCelda As Excel.Range

    ''' <summary>
    ''' This Boolean starts as False for each new form instance and keeps its value until code
    ''' assigns it.
    ''' </summary>
    Private PulsarNuevo As Boolean

    ''' <summary>
    ''' This holds a reference to a KryptonButton and is Nothing until assigned, so readers must
    ''' check it for Nothing before using it.
    ''' </summary>
    Private ultimoBoton As KryptonButton

    ''' <summary>
    ''' This flag also starts as False for each new form instance.
    ''' </summary>
    Private clicinicial As Boolean
End Class
