' Declares the controls and form-level state of a Windows Forms form that derives from
' FormFichaFinanciero, plus a constructor that builds the control tree. The control fields stay
' Nothing until InitializeComponent assigns them, so any code that touches them must run after
' that call in the constructor. The remaining fields are per-instance values that start at their
' language defaults and are shared by every method of the class.
Imports PreAppSION.PREHerramientaBuscarAG.Buscar
Imports PreAppSION.PREAsignacionProyectos.Informes
Imports PreAppSION.PREAsignacionProyectos.AsigProyectos
Imports PREAsignacionProyectos.SubPrograma
Imports PREFormTablaTipo.AlCompraEstado
Imports PreAppSION.PREFormTablaAdvGrid
Imports PREAsignacionProyectos.Mascaras
Imports PREFormTablaTipo.AlTallas
Imports ComponentFactory.Krypton.Toolkit
Imports PRENSerie.NumerosDeSerie

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers bind to these controls through Handles clauses, and
    ''' reassigning a field moves that binding from the old control to the new one.
    ''' </summary>
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    ''' <summary>
    ''' PowerPacks shapes such as the rectangle shapes below are drawn only when parented to a
    ''' ShapeContainer.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents almacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtalcompralin_19 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbalcompralin_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents chkalcompralin_21 As CLPCheckBox.CheckBoxEx
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents text_26 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents cmbalcompralin_22 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents Talla_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents txtalcompralin_23 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMTalla As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddCalibreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents txtalcompralin_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnFactor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnVerContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_VerNSerie As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    '%%% Variables globales
    Dim NegGeneral As New NEGGeneral.General
    ''' <summary>
    ''' These helper objects are created once per form instance during field initialization, which
    ''' runs before the constructor body and therefore before InitializeComponent.
    ''' </summary>
    Dim negFichaFinanciero As New NEGFichas.Financiero
    Dim NegFicha As New NEGFichas.General
    ''' <summary>
    ''' Starts as a new KryptonButton that is not added to any container, so it is never Nothing
    ''' even before another button is assigned to it.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Both integers start at 0 until assigned.
    ''' </summary>
    Dim idMat As Integer
    Dim idMatAlmacen As Integer
    Dim idLineaActualizarEstadoStock As Integer 'Esta variable indica el indice de la linea a analizar para modificar el estado de stock en la grid
    ''' <summary>
    ''' Also constructed during field initialization, separately from the other helper objects.
    ''' </summary>
    Dim ngSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' False by default, so the group box counts as not collapsed until this is set.
    ''' </summary>
    Dim EstadoGBFactor As Boolean 'Nos indica si el GroupBox Factor está colapsado
    ''' <summary>
    ''' These flags start as False and the doubles below start at 0 for each new form instance.
    ''' </summary>
    Dim PPUI As Boolean
    Dim ContadorActivo As Boolean
    Dim CantAntModificacion As Double
    Dim variacion As Double

    ''' <summary>
    ''' InitializeComponent creates and lays out all the controls declared above, so it must stay
    ''' the first statement before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
