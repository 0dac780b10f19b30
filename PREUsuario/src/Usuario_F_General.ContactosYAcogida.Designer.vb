Imports CLPLabel.LabelEx
Imports CLPTextBox.TextBoxEx
Imports CLPComboBox.ComboBoxEx
Imports CLPDateTimePicker.DateTimePickerEx
Imports CLPCheckBox.CheckBoxEx
Imports ComponentFactory.Krypton.Toolkit
Imports C1.Win.C1List
Imports PREFormFicha.FormFicha
Imports C1.Win.C1TrueDBGrid
Imports NEGFichas.Fichas
Imports NEGGeneral
Imports NEGUsuario.UsuarioBD
Imports ControlesUsuario.Dialogos
Imports Publicos
Imports ComponentFactory.Krypton.Toolkit.KryptonCheckedListBox
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports Janus.Windows.GridEX
Imports Janus.Windows
Imports Microsoft.Office.Interop
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports Microsoft.VisualBasic.CallType
Imports ControlesUsuario

Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha


    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usuario_F_General))
        Me.txtusucontacto_4.Size = New System.Drawing.Size(674, 68)
        Me.txtusucontacto_4.TabIndex = 2
        Me.txtusucontacto_4.Tag = "4"
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(5, 39)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx19.TabIndex = 121
        Me.LabelEx19.Text = "Observaciones"
        Me.txtusucontacto_3.BackColor = System.Drawing.Color.White
        Me.txtusucontacto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontacto_3.CbBuscarEntidad = Nothing
        Me.txtusucontacto_3.CbBuscarPosicion = 0
        Me.txtusucontacto_3.CbDecimals = CType(2, Byte)
        Me.txtusucontacto_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontacto_3.CbEsRequerido = False
        Me.txtusucontacto_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusucontacto_3.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusucontacto_3.CbUserValues = Nothing
        Me.txtusucontacto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontacto_3.ForeColor = System.Drawing.Color.Black
        Me.txtusucontacto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontacto_3.Location = New System.Drawing.Point(178, 17)
        Me.txtusucontacto_3.MaxLength = 15
        Me.txtusucontacto_3.Name = "txtusucontacto_3"
        Me.txtusucontacto_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusucontacto_3.Size = New System.Drawing.Size(502, 20)
        Me.txtusucontacto_3.TabIndex = 1
        Me.txtusucontacto_3.Tag = "3"
        Me.txtusucontacto_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusucontacto_3.Visible = False
        Me.txtusucontacto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontacto_0.CbBuscarEntidad = Nothing
        Me.txtusucontacto_0.CbBuscarPosicion = 0
        Me.txtusucontacto_0.CbDecimals = CType(2, Byte)
        Me.txtusucontacto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontacto_0.CbEsRequerido = False
        Me.txtusucontacto_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusucontacto_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtusucontacto_0.CbUserValues = Nothing
        Me.txtusucontacto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontacto_0.ForeColor = System.Drawing.Color.Red
        Me.txtusucontacto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontacto_0.Location = New System.Drawing.Point(38, 17)
        Me.txtusucontacto_0.Name = "txtusucontacto_0"
        Me.txtusucontacto_0.ReadOnly = True
        Me.txtusucontacto_0.Size = New System.Drawing.Size(52, 20)
        Me.txtusucontacto_0.TabIndex = 115
        Me.txtusucontacto_0.Tag = "0"
        Me.lblEnlazar.AutoSize = True
        Me.lblEnlazar.BackColor = System.Drawing.Color.Transparent
        Me.lblEnlazar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEnlazar.Location = New System.Drawing.Point(175, -1)
        Me.lblEnlazar.Name = "lblEnlazar"
        Me.lblEnlazar.Size = New System.Drawing.Size(138, 13)
        Me.lblEnlazar.TabIndex = 114
        Me.lblEnlazar.Text = "Opción Forma Contacto"
        Me.lblEnlazar.Visible = False
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(3, 2)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx13.TabIndex = 113
        Me.LabelEx13.Text = "Formas Contacto"
        Me.txtusucontacto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontacto_1.CbBuscarEntidad = Nothing
        Me.txtusucontacto_1.CbBuscarPosicion = 0
        Me.txtusucontacto_1.CbDecimals = CType(2, Byte)
        Me.txtusucontacto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontacto_1.CbEsRequerido = False
        Me.txtusucontacto_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusucontacto_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtusucontacto_1.CbUserValues = Nothing
        Me.txtusucontacto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontacto_1.ForeColor = System.Drawing.Color.Red
        Me.txtusucontacto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontacto_1.Location = New System.Drawing.Point(120, 17)
        Me.txtusucontacto_1.Name = "txtusucontacto_1"
        Me.txtusucontacto_1.ReadOnly = True
        Me.txtusucontacto_1.Size = New System.Drawing.Size(17, 20)
        Me.txtusucontacto_1.TabIndex = 112
        Me.txtusucontacto_1.Tag = "1"
        Me.UiTabPage5.Controls.Add(Me.GroupBox1)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_7)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_6)
        Me.UiTabPage5.Controls.Add(Me.LabelEx136)
        Me.UiTabPage5.Controls.Add(Me.LabelEx137)
        Me.UiTabPage5.Controls.Add(Me.LabelEx105)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_5)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_4)
        Me.UiTabPage5.Controls.Add(Me.lblacogida)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_2)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_3)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_0)
        Me.UiTabPage5.Controls.Add(Me.LabelEx15)
        Me.UiTabPage5.Controls.Add(Me.txtusuacogida_1)
        Me.UiTabPage5.Key = "usuacogida"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "270"
        Me.UiTabPage5.Text = "Acogida"
        Me.GroupBox1.Controls.Add(Me.TxtTipAcogida_1)
        Me.GroupBox1.Controls.Add(Me.TxtTipAcogida_0)
        Me.GroupBox1.Controls.Add(Me.BtnDelTipAcogida)
        Me.GroupBox1.Controls.Add(Me.BtnAddTipAcogida)
        Me.GroupBox1.Controls.Add(Me.GC)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(292, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 233)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ayudas / Derivaciones"
        Me.TxtTipAcogida_1.BackColor = System.Drawing.Color.White
        Me.TxtTipAcogida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtTipAcogida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtTipAcogida_1.CbBuscarEntidad = Nothing
        Me.TxtTipAcogida_1.CbBuscarPosicion = 0
        Me.TxtTipAcogida_1.CbDecimals = CType(2, Byte)
        Me.TxtTipAcogida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtTipAcogida_1.CbEsRequerido = False
        Me.TxtTipAcogida_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtTipAcogida_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.TxtTipAcogida_1.CbUserValues = Nothing
        Me.TxtTipAcogida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTipAcogida_1.ForeColor = System.Drawing.Color.Black
        Me.TxtTipAcogida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtTipAcogida_1.Location = New System.Drawing.Point(174, 203)
        Me.TxtTipAcogida_1.Name = "TxtTipAcogida_1"
        Me.TxtTipAcogida_1.Size = New System.Drawing.Size(123, 20)
        Me.TxtTipAcogida_1.TabIndex = 117
        Me.TxtTipAcogida_1.Tag = "5"
        Me.TxtTipAcogida_1.Visible = False
        Me.TxtTipAcogida_0.BackColor = System.Drawing.Color.White
        Me.TxtTipAcogida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtTipAcogida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtTipAcogida_0.CbBuscarEntidad = Nothing
        Me.TxtTipAcogida_0.CbBuscarPosicion = 0
        Me.TxtTipAcogida_0.CbDecimals = CType(2, Byte)
        Me.TxtTipAcogida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtTipAcogida_0.CbEsRequerido = False
        Me.TxtTipAcogida_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtTipAcogida_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.TxtTipAcogida_0.CbUserValues = Nothing
        Me.TxtTipAcogida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTipAcogida_0.ForeColor = System.Drawing.Color.Black
        Me.TxtTipAcogida_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtTipAcogida_0.Location = New System.Drawing.Point(135, 203)
        Me.TxtTipAcogida_0.Name = "TxtTipAcogida_0"
        Me.TxtTipAcogida_0.Size = New System.Drawing.Size(33, 20)
        Me.TxtTipAcogida_0.TabIndex = 117
        Me.TxtTipAcogida_0.Tag = "5"
        Me.TxtTipAcogida_0.Visible = False
        Me.BtnDelTipAcogida.Location = New System.Drawing.Point(64, 198)
        Me.BtnDelTipAcogida.Name = "BtnDelTipAcogida"
        Me.BtnDelTipAcogida.Size = New System.Drawing.Size(64, 25)
        Me.BtnDelTipAcogida.StateCommon.Back.Image = CType(resources.GetObject("BtnDelTipAcogida.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnDelTipAcogida.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDelTipAcogida.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnDelTipAcogida.TabIndex = 116
        Me.BtnDelTipAcogida.Values.Text = "Eliminar"
        Me.BtnAddTipAcogida.Location = New System.Drawing.Point(5, 198)
        Me.BtnAddTipAcogida.Name = "BtnAddTipAcogida"
        Me.BtnAddTipAcogida.Size = New System.Drawing.Size(56, 25)
        Me.BtnAddTipAcogida.StateCommon.Back.Image = CType(resources.GetObject("BtnAddTipAcogida.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAddTipAcogida.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAddTipAcogida.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnAddTipAcogida.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnAddTipAcogida.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnAddTipAcogida.TabIndex = 6
        Me.BtnAddTipAcogida.Values.Text = "Añadir"
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(5, 20)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(292, 172)
        Me.GC.TabIndex = 115
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LayoutView1})
        Me.GV.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GV.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Empty.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.EvenRow.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.Options.UseForeColor = True
        Me.GV.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GV.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GV.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GV.Appearance.FixedLine.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GV.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GV.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupButton.Options.UseBackColor = True
        Me.GV.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GV.Appearance.GroupButton.Options.UseForeColor = True
        Me.GV.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GV.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GV.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GV.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GV.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GV.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupRow.Options.UseBackColor = True
        Me.GV.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Options.UseForeColor = True
        Me.GV.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GV.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GV.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GV.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.HorzLine.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.OddRow.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.Options.UseForeColor = True
        Me.GV.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GV.Appearance.Preview.Options.UseBackColor = True
        Me.GV.Appearance.Preview.Options.UseForeColor = True
        Me.GV.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.Row.Options.UseBackColor = True
        Me.GV.Appearance.Row.Options.UseForeColor = True
        Me.GV.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GV.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GV.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.VertLine.Options.UseBackColor = True
        Me.GV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GV.Name = "GV"
        Me.GV.OptionsBehavior.AllowIncrementalSearch = True
        Me.GV.OptionsBehavior.Editable = False
        Me.GV.OptionsCustomization.AllowFilter = False
        Me.GV.OptionsCustomization.AllowRowSizing = True
        Me.GV.OptionsNavigation.EnterMoveNextColumn = True
        Me.GV.OptionsPrint.AutoWidth = False
        Me.GV.OptionsPrint.ExpandAllGroups = False
        Me.GV.OptionsPrint.PrintDetails = True
        Me.GV.OptionsPrint.PrintFilterInfo = True
        Me.GV.OptionsPrint.UsePrintStyles = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsSelection.MultiSelect = True
        Me.GV.OptionsView.ColumnAutoWidth = False
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office2003
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.PaintStyleName = "MixedXP"
        Me.GV.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GV.ViewCaption = "Prueba"
        Me.LayoutView1.GridControl = Me.GC
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        Me.txtusuacogida_7.BackColor = System.Drawing.Color.White
        Me.txtusuacogida_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_7.CbBuscarEntidad = Nothing
        Me.txtusuacogida_7.CbBuscarPosicion = 0
        Me.txtusuacogida_7.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_7.CbEsRequerido = False
        Me.txtusuacogida_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_7.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuacogida_7.CbUserValues = Nothing
        Me.txtusuacogida_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_7.ForeColor = System.Drawing.Color.Black
        Me.txtusuacogida_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_7.Location = New System.Drawing.Point(11, 65)
        Me.txtusuacogida_7.MaxLength = 20
        Me.txtusuacogida_7.Name = "txtusuacogida_7"
        Me.txtusuacogida_7.Size = New System.Drawing.Size(186, 20)
        Me.txtusuacogida_7.TabIndex = 6
        Me.txtusuacogida_7.Tag = "7"
        Me.txtusuacogida_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusuacogida_6.BackColor = System.Drawing.Color.White
        Me.txtusuacogida_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_6.CbBuscarEntidad = Nothing
        Me.txtusuacogida_6.CbBuscarPosicion = 0
        Me.txtusuacogida_6.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_6.CbEsRequerido = False
        Me.txtusuacogida_6.CbFormat = CLPTextBox.tbFormats.FechaCorta
        Me.txtusuacogida_6.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuacogida_6.CbUserValues = Nothing
        Me.txtusuacogida_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_6.ForeColor = System.Drawing.Color.Black
        Me.txtusuacogida_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_6.Location = New System.Drawing.Point(215, 20)
        Me.txtusuacogida_6.MaxLength = 8
        Me.txtusuacogida_6.Name = "txtusuacogida_6"
        Me.txtusuacogida_6.Size = New System.Drawing.Size(57, 20)
        Me.txtusuacogida_6.TabIndex = 5
        Me.txtusuacogida_6.Tag = "6"
        Me.txtusuacogida_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx136.AutoSize = True
        Me.LabelEx136.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx136.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx136.Location = New System.Drawing.Point(8, 48)
        Me.LabelEx136.Name = "LabelEx136"
        Me.LabelEx136.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx136.TabIndex = 114
        Me.LabelEx136.Text = "Nº de Carnet"
        Me.LabelEx137.AutoSize = True
        Me.LabelEx137.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx137.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx137.Location = New System.Drawing.Point(215, 3)
        Me.LabelEx137.Name = "LabelEx137"
        Me.LabelEx137.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx137.TabIndex = 113
        Me.LabelEx137.Text = "Nº Lotes"
        Me.LabelEx105.AutoSize = True
        Me.LabelEx105.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx105.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx105.Location = New System.Drawing.Point(112, 3)
        Me.LabelEx105.Name = "LabelEx105"
        Me.LabelEx105.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx105.TabIndex = 104
        Me.LabelEx105.Text = "IMI"
        Me.LabelEx105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtusuacogida_5.BackColor = System.Drawing.Color.White
        Me.txtusuacogida_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_5.CbBuscarEntidad = Nothing
        Me.txtusuacogida_5.CbBuscarPosicion = 0
        Me.txtusuacogida_5.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_5.CbEsRequerido = False
        Me.txtusuacogida_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_5.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuacogida_5.CbUserValues = Nothing
        Me.txtusuacogida_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_5.ForeColor = System.Drawing.Color.Black
        Me.txtusuacogida_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_5.Location = New System.Drawing.Point(109, 20)
        Me.txtusuacogida_5.Name = "txtusuacogida_5"
        Me.txtusuacogida_5.Size = New System.Drawing.Size(100, 20)
        Me.txtusuacogida_5.TabIndex = 1
        Me.txtusuacogida_5.Tag = "5"
        Me.txtusuacogida_4.BackColor = System.Drawing.Color.White
        Me.txtusuacogida_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_4.CbBuscarEntidad = Nothing
        Me.txtusuacogida_4.CbBuscarPosicion = 0
        Me.txtusuacogida_4.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_4.CbEsRequerido = False
        Me.txtusuacogida_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_4.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuacogida_4.CbUserValues = Nothing
        Me.txtusuacogida_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_4.ForeColor = System.Drawing.Color.Black
        Me.txtusuacogida_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_4.Location = New System.Drawing.Point(11, 104)
        Me.txtusuacogida_4.Multiline = True
        Me.txtusuacogida_4.Name = "txtusuacogida_4"
        Me.txtusuacogida_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuacogida_4.Size = New System.Drawing.Size(274, 90)
        Me.txtusuacogida_4.TabIndex = 4
        Me.txtusuacogida_4.Tag = "4"
        Me.lblacogida.AutoSize = True
        Me.lblacogida.BackColor = System.Drawing.Color.Transparent
        Me.lblacogida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblacogida.Location = New System.Drawing.Point(10, 88)
        Me.lblacogida.Name = "lblacogida"
        Me.lblacogida.Size = New System.Drawing.Size(90, 13)
        Me.lblacogida.TabIndex = 108
        Me.lblacogida.Text = "Observaciones"
        Me.txtusuacogida_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuacogida_2.Location = New System.Drawing.Point(11, 20)
        Me.txtusuacogida_2.Name = "txtusuacogida_2"
        Me.txtusuacogida_2.Size = New System.Drawing.Size(93, 20)
        Me.txtusuacogida_2.TabIndex = 0
        Me.txtusuacogida_2.Tag = "2"
        Me.txtusuacogida_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_3.CbBuscarEntidad = Nothing
        Me.txtusuacogida_3.CbBuscarPosicion = 0
        Me.txtusuacogida_3.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_3.CbEsRequerido = False
        Me.txtusuacogida_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_3.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtusuacogida_3.CbUserValues = Nothing
        Me.txtusuacogida_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_3.ForeColor = System.Drawing.Color.Red
        Me.txtusuacogida_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_3.Location = New System.Drawing.Point(69, 20)
        Me.txtusuacogida_3.MaxLength = 100
        Me.txtusuacogida_3.Name = "txtusuacogida_3"
        Me.txtusuacogida_3.ReadOnly = True
        Me.txtusuacogida_3.Size = New System.Drawing.Size(20, 20)
        Me.txtusuacogida_3.TabIndex = 1
        Me.txtusuacogida_3.Tag = "3"
        Me.txtusuacogida_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_0.CbBuscarEntidad = Nothing
        Me.txtusuacogida_0.CbBuscarPosicion = 0
        Me.txtusuacogida_0.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_0.CbEsRequerido = False
        Me.txtusuacogida_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtusuacogida_0.CbUserValues = Nothing
        Me.txtusuacogida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuacogida_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_0.Location = New System.Drawing.Point(36, 20)
        Me.txtusuacogida_0.Name = "txtusuacogida_0"
        Me.txtusuacogida_0.ReadOnly = True
        Me.txtusuacogida_0.Size = New System.Drawing.Size(20, 20)
        Me.txtusuacogida_0.TabIndex = 0
        Me.txtusuacogida_0.Tag = "0"
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(10, 3)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx15.TabIndex = 104
        Me.LabelEx15.Text = "Fecha  "
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtusuacogida_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuacogida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuacogida_1.CbBuscarEntidad = Nothing
        Me.txtusuacogida_1.CbBuscarPosicion = 0
        Me.txtusuacogida_1.CbDecimals = CType(2, Byte)
        Me.txtusuacogida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuacogida_1.CbEsRequerido = False
        Me.txtusuacogida_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuacogida_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtusuacogida_1.CbUserValues = Nothing
        Me.txtusuacogida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuacogida_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuacogida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuacogida_1.Location = New System.Drawing.Point(58, 20)
        Me.txtusuacogida_1.Name = "txtusuacogida_1"
        Me.txtusuacogida_1.ReadOnly = True
        Me.txtusuacogida_1.Size = New System.Drawing.Size(20, 20)
        Me.txtusuacogida_1.TabIndex = 0
        Me.txtusuacogida_1.Tag = "1"
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_6)
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_5)
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_4)
        Me.UiTabPage6.Controls.Add(Me.cmbusuayuacogida_3)
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_2)
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_1)
        Me.UiTabPage6.Controls.Add(Me.txtusuayuacogida_0)
        Me.UiTabPage6.Controls.Add(Me.LabelEx71)
        Me.UiTabPage6.Controls.Add(Me.LabelEx52)
        Me.UiTabPage6.Controls.Add(Me.LabelEx73)
        Me.UiTabPage6.Controls.Add(Me.LabelEx36)
        Me.UiTabPage6.Controls.Add(Me.LabelEx30)
        Me.UiTabPage6.Key = "usuayuacogida"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "290"
        Me.UiTabPage6.Text = "Recursos"
        Me.txtusuayuacogida_6.BackColor = System.Drawing.Color.White
        Me.txtusuayuacogida_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuayuacogida_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuayuacogida_6.CbBuscarEntidad = Nothing
        Me.txtusuayuacogida_6.CbBuscarPosicion = 0
        Me.txtusuayuacogida_6.CbDecimals = CType(2, Byte)
        Me.txtusuayuacogida_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuayuacogida_6.CbEsRequerido = False
        Me.txtusuayuacogida_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuayuacogida_6.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuayuacogida_6.CbUserValues = Nothing
        Me.txtusuayuacogida_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuayuacogida_6.ForeColor = System.Drawing.Color.Black
        Me.txtusuayuacogida_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuayuacogida_6.Location = New System.Drawing.Point(8, 88)
        Me.txtusuayuacogida_6.Multiline = True
        Me.txtusuayuacogida_6.Name = "txtusuayuacogida_6"
        Me.txtusuayuacogida_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuayuacogida_6.Size = New System.Drawing.Size(556, 87)
        Me.txtusuayuacogida_6.TabIndex = 4
        Me.txtusuayuacogida_6.Tag = "6"
        Me.txtusuayuacogida_5.BackColor = System.Drawing.Color.White
        Me.txtusuayuacogida_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuayuacogida_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuayuacogida_5.CbBuscarEntidad = Nothing
        Me.txtusuayuacogida_5.CbBuscarPosicion = 0
        Me.txtusuayuacogida_5.CbDecimals = CType(2, Byte)
        Me.txtusuayuacogida_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuayuacogida_5.CbEsRequerido = False
        Me.txtusuayuacogida_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuayuacogida_5.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuayuacogida_5.CbUserValues = Nothing
        Me.txtusuayuacogida_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuayuacogida_5.ForeColor = System.Drawing.Color.Black
        Me.txtusuayuacogida_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuayuacogida_5.Location = New System.Drawing.Point(395, 43)
        Me.txtusuayuacogida_5.MaxLength = 20
        Me.txtusuayuacogida_5.Name = "txtusuayuacogida_5"
        Me.txtusuayuacogida_5.Size = New System.Drawing.Size(169, 20)
        Me.txtusuayuacogida_5.TabIndex = 3
        Me.txtusuayuacogida_5.Tag = "5"
        Me.txtusuayuacogida_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusuayuacogida_4.BackColor = System.Drawing.Color.White
        Me.txtusuayuacogida_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuayuacogida_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuayuacogida_4.CbBuscarEntidad = Nothing
        Me.txtusuayuacogida_4.CbBuscarPosicion = 0
        Me.txtusuayuacogida_4.CbDecimals = CType(2, Byte)
        Me.txtusuayuacogida_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuayuacogida_4.CbEsRequerido = False
        Me.txtusuayuacogida_4.CbFormat = CLPTextBox.tbFormats.FechaCorta
        Me.txtusuayuacogida_4.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuayuacogida_4.CbUserValues = Nothing
        Me.txtusuayuacogida_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuayuacogida_4.ForeColor = System.Drawing.Color.Black
        Me.txtusuayuacogida_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuayuacogida_4.Location = New System.Drawing.Point(329, 43)
        Me.txtusuayuacogida_4.MaxLength = 8
        Me.txtusuayuacogida_4.Name = "txtusuayuacogida_4"
        Me.txtusuayuacogida_4.Size = New System.Drawing.Size(60, 20)
        Me.txtusuayuacogida_4.TabIndex = 2
        Me.txtusuayuacogida_4.Tag = "4"
        Me.txtusuayuacogida_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cmbusuayuacogida_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuayuacogida_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    End Sub

End Class
