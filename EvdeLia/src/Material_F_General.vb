#Region "Imports"
Imports NEGFichas
Imports NEGGeneral
Imports System.Windows.Forms
Imports PREMenuMDI
Imports System.Math
Imports PREFormTablaAdvGrid.TablaTipo
Imports NEGGeneralAdvGrid
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Each control here is a Friend WithEvents field, so any code in the same assembly can reach
    ''' it, and a method of this class can bind to its events with a Handles clause. Assigning a new
    ''' object to such a field moves those Handles bindings from the old object to the new one, so
    ''' swapping a control at run time keeps its handlers attached.
    ''' </summary>
    Friend WithEvents LabelEx81 As CLPLabel.LabelEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    ''' <summary>
    ''' RectangleShape1 to RectangleShape15 each appear once among these fields, and the six
    ''' ShapeContainer fields carry the numbers 2 to 7. A PowerPacks shape is not a control by
    ''' itself; it is drawn only through the ShapeContainer that holds it, so a rectangle that is
    ''' not placed in a container never shows.
    ''' </summary>
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx75 As CLPLabel.LabelEx
    Friend WithEvents LabelEx74 As CLPLabel.LabelEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    ''' <summary>
    ''' Among these declarations the txtmatanexo text boxes carry the numbers 2, 3, 10, 18, 20 and
    ''' 21, and the chkmatanexo check boxes carry 22 and 23. The two prefixes share one numbering
    ''' with no number used twice, so a new matanexo control should take a number that neither
    ''' prefix already holds.
    ''' </summary>
    Friend WithEvents txtmatanexo_20 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' LabelIva is one of the few labels here with a descriptive name. Most labels are LabelEx
    ''' followed by a number, and those numbers skip values: for example, LabelEx71, 72, 74 and 75
    ''' are declared but LabelEx73 is not.
    ''' </summary>
    Friend WithEvents LabelIva As CLPLabel.LabelEx
    Friend WithEvents txtmatanexo_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    ''' <summary>
    ''' Only the numbers 3 and 6 are declared for txtrlmatpro, while txtrlmatcli covers a full
    ''' range.
    ''' </summary>
    Friend WithEvents txtrlmatpro_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    ''' <summary>
    ''' UiTabPage9 through UiTabPage17 are all declared here, nine Janus tab pages with consecutive
    ''' numbers, although they are spread through the list rather than kept together.
    ''' </summary>
    Friend WithEvents UiTabPage9 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' Because identifiers ignore case, a second field named cliente_1 could not be declared
    ''' alongside this one.
    ''' </summary>
    Friend WithEvents Cliente_1 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The rlmatcli fields are declared in the order 2, 4, 6, 3, 1, 0 and 7, and later 5, 10, 12,
    ''' 11, 9, 8 and 13. Any loop or lookup that needs them in numeric order has to sort by the
    ''' number in the name, because declaration order does not give it.
    ''' </summary>
    Friend WithEvents txtrlmatcli_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx93 As CLPLabel.LabelEx
    Friend WithEvents txtrlmatcli_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx94 As CLPLabel.LabelEx
    Friend WithEvents LabelEx95 As CLPLabel.LabelEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents txtrlmatcli_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx92 As CLPLabel.LabelEx
    Friend WithEvents txtrlmatcli_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx97 As CLPLabel.LabelEx
    Friend WithEvents LabelEx96 As CLPLabel.LabelEx
    ''' <summary>
    ''' The chkmatalmacen check boxes carry 5 to 9, and the txtmatalmacen text boxes carry 4 and 10.
    ''' Within these declarations the almacen numbers 4 to 10 are split across two control types
    ''' with no number used twice.
    ''' </summary>
    Friend WithEvents chkmatalmacen_8 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmatalmacen_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmatalmacen_6 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmatalmacen_5 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx98 As CLPLabel.LabelEx
    Friend WithEvents txtmatalmacen_4 As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage10 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents BtnBuscarMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' The txtmatalternativo fields cover 0 to 4 and are all text boxes, and BtnBuscarMaterial is
    ''' declared directly before them.
    ''' </summary>
    Friend WithEvents txtmatalternativo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatalternativo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatalternativo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatalternativo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage11 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtmatidioma_3 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' The matidioma numbers run from 0 to 3, and only 2 is a combo box.
    ''' </summary>
    Friend WithEvents cmbmatidioma_2 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtmatidioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatidioma_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx36 As CLPLabel.LabelEx
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage12 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The txtmatespecificacion fields cover 0 to 3, and in this list every one of them is a
    ''' TextBoxEx.
    ''' </summary>
    Friend WithEvents txtmatespecificacion_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatespecificacion_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatespecificacion_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatespecificacion_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx38 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage13 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Despite the text prefix, text_5 to text_9 are CheckBoxEx controls, while text_10, which is
    ''' declared much later, is a TextBoxEx. A DirectCast of the whole text_ group to one control
    ''' type would throw InvalidCastException for the members of the other type.
    ''' </summary>
    Friend WithEvents text_5 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_9 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_8 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_6 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the capital letter does not set this apart
    ''' from almacen_1; only the number does. A field named Almacen_1 would clash with almacen_1.
    ''' </summary>
    Friend WithEvents Almacen_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents chkmatalmacen_9 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtrlmatcli_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage14 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtmatestructura_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatestructura_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    ''' <summary>
    ''' The matestructura numbers run from 0 to 5, and only 3 is a combo box.
    ''' </summary>
    Friend WithEvents cmbmatestructura_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtmatestructura_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents LabelEx26 As CLPLabel.LabelEx
    Friend WithEvents txtrlmatcli_5 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents LabelEx31 As CLPLabel.LabelEx
    Friend WithEvents txtrlmatpro_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatanexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatanexo_18 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatanexo_2 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Unlike most text boxes here, subfamilia_1, mtrfamilia_1, mtrtipo_1, mtrtipo_2, proveedor_2,
    ''' proveedortaller_1 and the talla fields have no txt prefix. A search for txt therefore misses
    ''' them even though each one is a TextBoxEx.
    ''' </summary>
    Friend WithEvents subfamilia_1 As CLPTextBox.TextBoxEx
    Friend WithEvents mtrfamilia_1 As CLPTextBox.TextBoxEx
    Friend WithEvents mtrtipo_1 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' BtnSubFamilia, BtnMrpFamilia and BtnMtrTipo come right after subfamilia_1, mtrfamilia_1 and
    ''' mtrtipo_1. Mrp and mtr are spelled differently, so a text search for one spelling does not
    ''' find the other.
    ''' </summary>
    Friend WithEvents BtnSubFamilia As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMrpFamilia As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMtrTipo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkmatanexo_22 As CLPCheckBox.CheckBoxEx
    Friend WithEvents proveedor_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_10 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_12 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_11 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx43 As CLPLabel.LabelEx
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The price area repeats three parallel name sets, txtPrecio, tInc and txtTotal, each in
    ''' Venta, Generico and Proveedor forms, which match the RbtnVenta, RbtnGenerico and
    ''' RbtnProveedor radio buttons. Adding or renaming one variant means changing it in all four
    ''' sets to keep the names aligned.
    ''' </summary>
    Friend WithEvents txtPrecioVenta As CLPTextBox.TextBoxEx
    Friend WithEvents txtPrecioGenerico As CLPTextBox.TextBoxEx
    Friend WithEvents txtPrecioProveedor As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Windows Forms makes radio buttons mutually exclusive only among siblings in the same
    ''' container. Whether RbtnVenta, RbtnProveedor and RbtnGenerico exclude one another therefore
    ''' depends on the parent each is placed in, which these declarations do not set.
    ''' </summary>
    Friend WithEvents RbtnVenta As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnProveedor As System.Windows.Forms.RadioButton
    Friend WithEvents tIncProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents tIncVenta As CLPTextBox.TextBoxEx
    Friend WithEvents RbtnGenerico As System.Windows.Forms.RadioButton
    Friend WithEvents tIncGenerico As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtrlmatcli_9 As CLPTextBox.TextBoxEx
    Friend WithEvents lblProveedor As CLPLabel.LabelEx
    Friend WithEvents LabelEx44 As CLPLabel.LabelEx
    ''' <summary>
    ''' This is a date picker even though it has the txt prefix. The rlmatcli numbers 0 to 13 each
    ''' appear exactly once, and 8 is the only one that is not a TextBoxEx.
    ''' </summary>
    Friend WithEvents txtrlmatcli_8 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents txtTotalVenta As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalGenerico As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlmatcli_13 As CLPTextBox.TextBoxEx
    Friend WithEvents lbldescsigno As CLPLabel.LabelEx
    Friend WithEvents lbldesc As CLPLabel.LabelEx
    Friend WithEvents BtnCaracteristicasMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' CMCarMat and CMTHerramientaBuscar are ContextMenuStrip fields, and TLSNueva, TLSEliminar,
    ''' TLSEditar, TLSRefrescar and CMTNuevo are ToolStripMenuItem fields. A menu item is shown and
    ''' can raise Click only after it is added to a strip's Items collection, which a field
    ''' declaration alone does not do.
    ''' </summary>
    Friend WithEvents CMCarMat As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TLSNueva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TLSEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TLSEditar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TLSRefrescar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents txtmatalternativo_4 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnKitVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtmatestructura_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatalmacen_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    Friend WithEvents BtnGenerarReferencia As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkmatanexo_23 As CLPCheckBox.CheckBoxEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage15 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' In the mattalcol group, 0, 1, 2, 4 to 8, 13 and 14 are text boxes, 3 is a combo box and 15
    ''' to 19 are check boxes. No control carries a number from 9 to 12.
    ''' </summary>
    Friend WithEvents txtmattalcol_4 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbmattalcol_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx40 As CLPLabel.LabelEx
    Friend WithEvents LabelEx39 As CLPLabel.LabelEx
    Friend WithEvents txtmattalcol_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage16 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' Btnproveedortaller has a lower-case p after Btn. Visual Basic names ignore case, so writing
    ''' BtnProveedorTaller in code still refers to this same field, and no second field differing
    ''' only in case can be added.
    ''' </summary>
    Friend WithEvents Btnproveedortaller As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents proveedortaller_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_4 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' This is also a date picker under a txt prefix. The matpartida numbers 0 to 8 each appear
    ''' once, and only 3 is a DateTimePickerEx.
    ''' </summary>
    Friend WithEvents txtmatpartida_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtmatpartida_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents txtmatpartida_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    ''' <summary>
    ''' mtrtipo_1 and mtrtipo_2 are both text boxes declared far apart, one near BtnMtrTipo and the
    ''' other just before BtnmtrtipoPartidas, so the two lookups share a name stem but not a
    ''' declaration block.
    ''' </summary>
    Friend WithEvents mtrtipo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnmtrtipoPartidas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents BtnTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' talla_1, talla_2 and talla_3 are declared at three separate points in the list, all as
    ''' TextBoxEx, with BtnTalla declared just before talla_1.
    ''' </summary>
    Friend WithEvents talla_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_2 As CLPTextBox.TextBoxEx
    Friend WithEvents CMTHerramientaBuscar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMTNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents talla_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtmatestructura_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' KryptonButton1 and KryptonButton2 keep a default numbered name. Every other KryptonButton
    ''' field here begins with Btn or btn, so these two can only be told apart by their properties
    ''' and event handlers.
    ''' </summary>
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnGenerarCodeBar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage17 As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' The etiquetas range controls pair a start text box and an end text box, TxtIniEti and
    ''' TxtFinEti, with two radio buttons. Of those two, only RBFinEti follows the Eti naming,
    ''' because RadioButton1 keeps a default name, and both choices are exclusive only if the
    ''' buttons share one parent.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnGenEti As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtFinEti As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIniEti As CLPTextBox.TextBoxEx
    Friend WithEvents RBFinEti As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The txtmatetiquetas fields cover 0 to 3 and are all text boxes, declared in descending
    ''' order.
    ''' </summary>
    Friend WithEvents txtmatetiquetas_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents txtmatetiquetas_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatetiquetas_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatetiquetas_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    ''' <summary>
    ''' There are 21 buttons named btnEt plus two digits: the first digit runs from 1 to 7 and the
    ''' second from 1 to 3, with every pair present.
    ''' </summary>
    Friend WithEvents btnEt73 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt72 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt71 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt63 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt62 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt61 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt53 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt52 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt51 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt43 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt42 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt41 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt33 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt32 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt31 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt23 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt21 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEt11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtmatanexo_21 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_14 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmattalcol_13 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' PictureBox1 to PictureBox5 each appear once, declared as 1 and then 5 down to 2.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkmattalcol_15 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents chkmattalcol_19 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_18 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_17 As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkmattalcol_16 As CLPCheckBox.CheckBoxEx
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtmattalcol_8 As CLPTextBox.TextBoxEx
    Friend WithEvents talla_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx

#Region "Declaraciones"
#Region "Objetos"
#End Region
#Region "Variables"

#End Region

    ''' <summary>
    ''' Both fields start at 0 as Integer fields, and that starting value cannot be told apart from
    ''' an explicitly stored 0.
    ''' </summary>
    Private PosEti As Integer
    ''' <summary>
    ''' PosEti and PosFinEti are Private, unlike the Friend controls above. Every part of this
    ''' partial class can read and write them, but no other class can, so any change to either one
    ''' has to happen through this class's own members.
    ''' </summary>
    Private PosFinEti As Integer

#End Region

End Class
