Imports PREFormFicha
Imports PREHerramientaBuscar
Imports PREHerramientaBuscarAG
Imports NEGGeneralAdvGrid
Imports CLPComboBox
Imports CLPTextBox
Imports CLPDateTimePicker
Imports CLPLabel
Imports PREFormTablaAdvGrid
Imports PREFormTablaTipo
Imports PREGenerarMaterial
Imports NEGPrilaLin
Imports PRECopiarMaterial
Imports PRECopiarMaterial.Copiar
Imports PREGenerarKitVenta
Imports PREGenerarPartida

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Material_F_General
    Inherits FormFicha

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents BtnKitVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Every control field here is declared WithEvents, so a Handles clause naming it stays
    ''' attached if the field is later assigned a new instance, because Visual Basic moves the
    ''' handlers to the new object. The Friend access lets other code in the same assembly reach
    ''' these controls directly.
    ''' </summary>
    Friend WithEvents txtmatestructura_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatalmacen_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    ''' <summary>
    ''' text_10 has no txt, cmb or chk type prefix, unlike most indexed fields in this class, so
    ''' code that groups fields by a type prefix would not pick it up.
    ''' </summary>
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    ''' <summary>
    ''' PowerPacks shapes are not controls themselves; a RectangleShape is drawn only while it sits
    ''' in a ShapeContainer's Shapes collection, and this class declares ShapeContainer3,
    ''' ShapeContainer4 and ShapeContainer5 for that role.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' The matanexo group also mixes control types: txtmatanexo_18 is a text box, while
    ''' chkmatanexo_20 and chkmatanexo_21 are check boxes, and index 19 does not appear among these
    ''' declarations.
    ''' </summary>
    Friend WithEvents chkmatanexo_20 As CLPCheckBox.CheckBoxEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' UiTabPage15, UiTabPage16, UiTabPage19 and UiTabPage20 are all Janus UITabPage objects; their
    ''' numbers are not consecutive, so no page should be assumed from the gap.
    ''' </summary>
    Friend WithEvents UiTabPage15 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' In the mattalcol group the combo boxes take indexes 3, 4 and 5 and the text boxes take 0, 1,
    ''' 2, 6, 7 and 8. No index repeats between the two prefixes.
    ''' </summary>
    Friend WithEvents cmbmattalcol_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx40 As CLPLabel.LabelEx
    Friend WithEvents LabelEx39 As CLPLabel.LabelEx
    Friend WithEvents txtmattalcol_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage16 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' Btnproveedortaller and proveedortaller_1 share a name stem, as do BtnTalla with talla_1 and
    ''' talla_2, and BtnBuscarUdMedida with UdMedida_1; these text boxes carry no type prefix and
    ''' their indexes start at 1 rather than 0.
    ''' </summary>
    Friend WithEvents Btnproveedortaller As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents proveedortaller_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_4 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' txtmatpartida_3 is a date picker and cmbmatpartida_5 is a combo box. Both share the single 0
    ''' to 9 index run with the txtmatpartida text boxes, and no index repeats.
    ''' </summary>
    Friend WithEvents txtmatpartida_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtmatpartida_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    ''' <summary>
    ''' The txtmatpartida fields are declared in no index order, 4 then 2, 1, 0, then 9 down to 6,
    ''' so position in this list says nothing about a field's index.
    ''' </summary>
    Friend WithEvents txtmatpartida_9 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    ''' <summary>
    ''' mtrtipo_2 is the only mtrtipo field declared here, and its index is 2, not 0.
    ''' </summary>
    Friend WithEvents mtrtipo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnmtrtipoPartidas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents BtnTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents talla_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_2 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' CMTNuevo is a menu item inside the CMTHerramientaBuscar context menu, and declaring it
    ''' WithEvents lets its Click handler use a Handles clause.
    ''' </summary>
    Friend WithEvents CMTHerramientaBuscar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMTNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents talla_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' txtmatestructura_5 pairs with txtmatestructura_4 as the only two matestructura text boxes,
    ''' indexes 4 and 5.
    ''' </summary>
    Friend WithEvents txtmatestructura_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnGenerarCodeBar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtmatanexo_18 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' PictureBox1 to PictureBox5, ChkLavar30 and ChkPlancharCalorSuave carry no group prefix or
    ''' index suffix, so they fall outside the prefix_index naming that the other field groups
    ''' follow.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkLavar30 As CLPCheckBox.CheckBoxEx
    Friend WithEvents ChkPlancharCalorSuave As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    ''' <summary>
    ''' txtmatetiquetas_4 is the only matetiquetas field in this list, at index 4.
    ''' </summary>
    Friend WithEvents txtmatetiquetas_4 As CLPTextBox.TextBoxEx
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage20 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The matudmedidaab group is all text boxes, indexes 0 to 6 with no gaps.
    ''' </summary>
    Friend WithEvents txtmatudmedidaab_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatudmedidaab_0 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarUnidadB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarUnidadA As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage19 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtrlmatudmedida_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatudmedida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatudmedida_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    ''' <summary>
    ''' The rlmatudmedida group splits its index run by control type: text boxes take 0 to 2 and
    ''' check boxes take 3 to 5.
    ''' </summary>
    Friend WithEvents chkrlmatudmedida_5 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkrlmatudmedida_4 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkrlmatudmedida_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents BtnBuscarUdMedida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UdMedida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents chkmatanexo_21 As CLPCheckBox.CheckBoxEx
    ''' <summary>
    ''' btnGenEti2 starts with a lower-case btn while the other buttons use Btn, but Visual Basic
    ''' identifiers are not case-sensitive, so Handles clauses and references treat both spellings
    ''' the same.
    ''' </summary>
    Friend WithEvents btnGenEti2 As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' PosEti and PosFinEti are Integer fields that start at 0 when the form is created. Any code
    ''' that reads them before they are set sees 0.
    ''' </summary>
    Dim PosEti As Integer
    ''' <summary>
    ''' A class-level Dim declares a Private field, so PosFinEti, like PosEti, is visible to every
    ''' part of the partial class Material_F_General but not to any other type.
    ''' </summary>
    Dim PosFinEti As Integer

End Class
