<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddTirilla
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddTirilla))
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.CBPlanchaSuave = New System.Windows.Forms.CheckBox
        Me.CBNoPlanchar = New System.Windows.Forms.CheckBox
        Me.CBNoLavadoSeco = New System.Windows.Forms.CheckBox
        Me.CBNoLejia = New System.Windows.Forms.CheckBox
        Me.CBLavado30 = New System.Windows.Forms.CheckBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.TxtCantidad = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.TxtModelo = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.TxtPartida = New CLPTextBox.TextBoxEx
        Me.TxtAbreviatura = New CLPTextBox.TextBoxEx
        Me.TxtDesMtrGrupoTalla = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.TxtIdMtrTalla = New CLPTextBox.TextBoxEx
        Me.TxtIdMtrGrupoTalla = New CLPTextBox.TextBoxEx
        Me.BtnTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TxtDesTipComposicion = New CLPTextBox.TextBoxEx
        Me.TxtIdTipComposicion = New CLPTextBox.TextBoxEx
        Me.BtnComposicion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.TxtDesTipTejido = New CLPTextBox.TextBoxEx
        Me.TxtIdTipTejido = New CLPTextBox.TextBoxEx
        Me.BtnTejido = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtDesMaterial = New CLPTextBox.TextBoxEx
        Me.txtIdMaterial = New CLPTextBox.TextBoxEx
        Me.BtnMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.BtnNuevoReg = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnAddTirilla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEntrada = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.CBNoSecadora = New System.Windows.Forms.CheckBox
        Me.TxtDesMtrTipo = New CLPTextBox.TextBoxEx
        Me.TxtIdMtrTipo = New CLPTextBox.TextBoxEx
        Me.BtnTipo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.TxtDesMtrFamilia = New CLPTextBox.TextBoxEx
        Me.TxtIdMtrFamilia = New CLPTextBox.TextBoxEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.DTPFecha = New CLPDateTimePicker.DateTimePickerEx
        Me.DTPHora = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnComposicion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnTejido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.BtnNuevoReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAddTirilla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.White
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(278, 158)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx13.TabIndex = 4324370
        Me.LabelEx13.Text = "Planchado"
        '
        'CBPlanchaSuave
        '
        Me.CBPlanchaSuave.AutoSize = True
        Me.CBPlanchaSuave.Enabled = False
        Me.CBPlanchaSuave.Location = New System.Drawing.Point(300, 230)
        Me.CBPlanchaSuave.Name = "CBPlanchaSuave"
        Me.CBPlanchaSuave.Size = New System.Drawing.Size(15, 14)
        Me.CBPlanchaSuave.TabIndex = 4324369
        Me.CBPlanchaSuave.UseVisualStyleBackColor = True
        '
        'CBNoPlanchar
        '
        Me.CBNoPlanchar.AutoSize = True
        Me.CBNoPlanchar.Enabled = False
        Me.CBNoPlanchar.Location = New System.Drawing.Point(235, 230)
        Me.CBNoPlanchar.Name = "CBNoPlanchar"
        Me.CBNoPlanchar.Size = New System.Drawing.Size(15, 14)
        Me.CBNoPlanchar.TabIndex = 4324368
        Me.CBNoPlanchar.UseVisualStyleBackColor = True
        '
        'CBNoLavadoSeco
        '
        Me.CBNoLavadoSeco.AutoSize = True
        Me.CBNoLavadoSeco.Enabled = False
        Me.CBNoLavadoSeco.Location = New System.Drawing.Point(167, 230)
        Me.CBNoLavadoSeco.Name = "CBNoLavadoSeco"
        Me.CBNoLavadoSeco.Size = New System.Drawing.Size(15, 14)
        Me.CBNoLavadoSeco.TabIndex = 4324367
        Me.CBNoLavadoSeco.UseVisualStyleBackColor = True
        '
        'CBNoLejia
        '
        Me.CBNoLejia.AutoSize = True
        Me.CBNoLejia.Enabled = False
        Me.CBNoLejia.Location = New System.Drawing.Point(99, 230)
        Me.CBNoLejia.Name = "CBNoLejia"
        Me.CBNoLejia.Size = New System.Drawing.Size(15, 14)
        Me.CBNoLejia.TabIndex = 4324366
        Me.CBNoLejia.UseVisualStyleBackColor = True
        '
        'CBLavado30
        '
        Me.CBLavado30.AutoSize = True
        Me.CBLavado30.Enabled = False
        Me.CBLavado30.Location = New System.Drawing.Point(40, 230)
        Me.CBLavado30.Name = "CBLavado30"
        Me.CBLavado30.Size = New System.Drawing.Size(15, 14)
        Me.CBLavado30.TabIndex = 4324365
        Me.CBLavado30.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(283, 185)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(47, 41)
        Me.PictureBox5.TabIndex = 4324363
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(215, 185)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(53, 41)
        Me.PictureBox4.TabIndex = 4324362
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(343, 185)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox3.TabIndex = 4324361
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(80, 185)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox2.TabIndex = 4324360
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 185)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox1.TabIndex = 4324359
        Me.PictureBox1.TabStop = False
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(330, 296)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx6.TabIndex = 4324358
        Me.LabelEx6.Text = "Cantidad"
        '
        'TxtCantidad
        '
        Me.TxtCantidad.BackColor = System.Drawing.Color.White
        Me.TxtCantidad.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCantidad.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtCantidad.CbBuscarPosicion = 1
        Me.TxtCantidad.CbDecimals = CType(2, Byte)
        Me.TxtCantidad.CbDecSeparator = ","c
        Me.TxtCantidad.CbEsRequerido = False
        Me.TxtCantidad.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.TxtCantidad.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtCantidad.CbUserValues = Nothing
        Me.TxtCantidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCantidad.ForeColor = System.Drawing.Color.Black
        Me.TxtCantidad.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCantidad.Location = New System.Drawing.Point(326, 311)
        Me.TxtCantidad.Name = "TxtCantidad"
        Me.TxtCantidad.Size = New System.Drawing.Size(85, 20)
        Me.TxtCantidad.TabIndex = 4324357
        Me.TxtCantidad.Tag = "26"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(16, 296)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx5.TabIndex = 4324356
        Me.LabelEx5.Text = "Modelo"
        '
        'TxtModelo
        '
        Me.TxtModelo.BackColor = System.Drawing.Color.White
        Me.TxtModelo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtModelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtModelo.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtModelo.CbBuscarPosicion = 1
        Me.TxtModelo.CbDecimals = CType(2, Byte)
        Me.TxtModelo.CbDecSeparator = ","c
        Me.TxtModelo.CbEsRequerido = False
        Me.TxtModelo.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtModelo.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtModelo.CbUserValues = Nothing
        Me.TxtModelo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtModelo.ForeColor = System.Drawing.Color.Black
        Me.TxtModelo.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtModelo.Location = New System.Drawing.Point(12, 311)
        Me.TxtModelo.Name = "TxtModelo"
        Me.TxtModelo.Size = New System.Drawing.Size(310, 20)
        Me.TxtModelo.TabIndex = 4324355
        Me.TxtModelo.Tag = "26"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(318, 115)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx3.TabIndex = 4324354
        Me.LabelEx3.Text = "Partida"
        '
        'TxtPartida
        '
        Me.TxtPartida.BackColor = System.Drawing.Color.White
        Me.TxtPartida.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtPartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPartida.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtPartida.CbBuscarPosicion = 1
        Me.TxtPartida.CbDecimals = CType(2, Byte)
        Me.TxtPartida.CbDecSeparator = ","c
        Me.TxtPartida.CbEsRequerido = False
        Me.TxtPartida.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.TxtPartida.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtPartida.CbUserValues = Nothing
        Me.TxtPartida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPartida.ForeColor = System.Drawing.Color.Black
        Me.TxtPartida.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtPartida.Location = New System.Drawing.Point(314, 130)
        Me.TxtPartida.Name = "TxtPartida"
        Me.TxtPartida.Size = New System.Drawing.Size(97, 20)
        Me.TxtPartida.TabIndex = 4324353
        Me.TxtPartida.Tag = "26"
        '
        'TxtAbreviatura
        '
        Me.TxtAbreviatura.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtAbreviatura.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtAbreviatura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAbreviatura.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtAbreviatura.CbBuscarPosicion = 1
        Me.TxtAbreviatura.CbDecimals = CType(2, Byte)
        Me.TxtAbreviatura.CbDecSeparator = ","c
        Me.TxtAbreviatura.CbEsRequerido = False
        Me.TxtAbreviatura.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtAbreviatura.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.TxtAbreviatura.CbUserValues = Nothing
        Me.TxtAbreviatura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAbreviatura.ForeColor = System.Drawing.Color.Red
        Me.TxtAbreviatura.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtAbreviatura.Location = New System.Drawing.Point(342, 91)
        Me.TxtAbreviatura.Name = "TxtAbreviatura"
        Me.TxtAbreviatura.ReadOnly = True
        Me.TxtAbreviatura.Size = New System.Drawing.Size(69, 20)
        Me.TxtAbreviatura.TabIndex = 4324350
        Me.TxtAbreviatura.Tag = "26"
        '
        'TxtDesMtrGrupoTalla
        '
        Me.TxtDesMtrGrupoTalla.BackColor = System.Drawing.Color.White
        Me.TxtDesMtrGrupoTalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMtrGrupoTalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesMtrGrupoTalla.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtDesMtrGrupoTalla.CbBuscarPosicion = 0
        Me.TxtDesMtrGrupoTalla.CbDecimals = CType(2, Byte)
        Me.TxtDesMtrGrupoTalla.CbDecSeparator = ","c
        Me.TxtDesMtrGrupoTalla.CbEsRequerido = False
        Me.TxtDesMtrGrupoTalla.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtDesMtrGrupoTalla.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtDesMtrGrupoTalla.CbUserValues = Nothing
        Me.TxtDesMtrGrupoTalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesMtrGrupoTalla.ForeColor = System.Drawing.Color.Black
        Me.TxtDesMtrGrupoTalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesMtrGrupoTalla.Location = New System.Drawing.Point(375, 91)
        Me.TxtDesMtrGrupoTalla.Name = "TxtDesMtrGrupoTalla"
        Me.TxtDesMtrGrupoTalla.Size = New System.Drawing.Size(10, 20)
        Me.TxtDesMtrGrupoTalla.TabIndex = 4324352
        Me.TxtDesMtrGrupoTalla.Tag = "20"
        Me.TxtDesMtrGrupoTalla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(346, 76)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx4.TabIndex = 4324351
        Me.LabelEx4.Text = "Talla"
        '
        'TxtIdMtrTalla
        '
        Me.TxtIdMtrTalla.BackColor = System.Drawing.Color.White
        Me.TxtIdMtrTalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdMtrTalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdMtrTalla.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdMtrTalla.CbBuscarPosicion = 1
        Me.TxtIdMtrTalla.CbDecimals = CType(2, Byte)
        Me.TxtIdMtrTalla.CbDecSeparator = ","c
        Me.TxtIdMtrTalla.CbEsRequerido = False
        Me.TxtIdMtrTalla.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdMtrTalla.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdMtrTalla.CbUserValues = Nothing
        Me.TxtIdMtrTalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdMtrTalla.ForeColor = System.Drawing.Color.Black
        Me.TxtIdMtrTalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdMtrTalla.Location = New System.Drawing.Point(390, 91)
        Me.TxtIdMtrTalla.Name = "TxtIdMtrTalla"
        Me.TxtIdMtrTalla.Size = New System.Drawing.Size(9, 20)
        Me.TxtIdMtrTalla.TabIndex = 4324346
        Me.TxtIdMtrTalla.Tag = "26"
        '
        'TxtIdMtrGrupoTalla
        '
        Me.TxtIdMtrGrupoTalla.BackColor = System.Drawing.Color.White
        Me.TxtIdMtrGrupoTalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdMtrGrupoTalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdMtrGrupoTalla.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdMtrGrupoTalla.CbBuscarPosicion = 0
        Me.TxtIdMtrGrupoTalla.CbDecimals = CType(2, Byte)
        Me.TxtIdMtrGrupoTalla.CbDecSeparator = ","c
        Me.TxtIdMtrGrupoTalla.CbEsRequerido = False
        Me.TxtIdMtrGrupoTalla.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdMtrGrupoTalla.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdMtrGrupoTalla.CbUserValues = Nothing
        Me.TxtIdMtrGrupoTalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdMtrGrupoTalla.ForeColor = System.Drawing.Color.Black
        Me.TxtIdMtrGrupoTalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdMtrGrupoTalla.Location = New System.Drawing.Point(346, 91)
        Me.TxtIdMtrGrupoTalla.Name = "TxtIdMtrGrupoTalla"
        Me.TxtIdMtrGrupoTalla.Size = New System.Drawing.Size(10, 20)
        Me.TxtIdMtrGrupoTalla.TabIndex = 4324349
        Me.TxtIdMtrGrupoTalla.Tag = "20"
        Me.TxtIdMtrGrupoTalla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnTalla
        '
        Me.BtnTalla.Location = New System.Drawing.Point(314, 90)
        Me.BtnTalla.Name = "BtnTalla"
        Me.BtnTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.TabIndex = 4324348
        Me.BtnTalla.Values.Text = ""
        '
        'TxtDesTipComposicion
        '
        Me.TxtDesTipComposicion.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesTipComposicion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesTipComposicion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesTipComposicion.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtDesTipComposicion.CbBuscarPosicion = 1
        Me.TxtDesTipComposicion.CbDecimals = CType(2, Byte)
        Me.TxtDesTipComposicion.CbDecSeparator = ","c
        Me.TxtDesTipComposicion.CbEsRequerido = False
        Me.TxtDesTipComposicion.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtDesTipComposicion.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.TxtDesTipComposicion.CbUserValues = Nothing
        Me.TxtDesTipComposicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesTipComposicion.ForeColor = System.Drawing.Color.Red
        Me.TxtDesTipComposicion.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesTipComposicion.Location = New System.Drawing.Point(40, 130)
        Me.TxtDesTipComposicion.Name = "TxtDesTipComposicion"
        Me.TxtDesTipComposicion.ReadOnly = True
        Me.TxtDesTipComposicion.Size = New System.Drawing.Size(270, 20)
        Me.TxtDesTipComposicion.TabIndex = 4324342
        Me.TxtDesTipComposicion.Tag = "26"
        '
        'TxtIdTipComposicion
        '
        Me.TxtIdTipComposicion.BackColor = System.Drawing.Color.White
        Me.TxtIdTipComposicion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdTipComposicion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdTipComposicion.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdTipComposicion.CbBuscarPosicion = 0
        Me.TxtIdTipComposicion.CbDecimals = CType(2, Byte)
        Me.TxtIdTipComposicion.CbDecSeparator = ","c
        Me.TxtIdTipComposicion.CbEsRequerido = False
        Me.TxtIdTipComposicion.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdTipComposicion.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdTipComposicion.CbUserValues = Nothing
        Me.TxtIdTipComposicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdTipComposicion.ForeColor = System.Drawing.Color.Black
        Me.TxtIdTipComposicion.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdTipComposicion.Location = New System.Drawing.Point(40, 130)
        Me.TxtIdTipComposicion.Name = "TxtIdTipComposicion"
        Me.TxtIdTipComposicion.Size = New System.Drawing.Size(25, 20)
        Me.TxtIdTipComposicion.TabIndex = 4324345
        Me.TxtIdTipComposicion.Tag = "20"
        Me.TxtIdTipComposicion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnComposicion
        '
        Me.BtnComposicion.Location = New System.Drawing.Point(12, 129)
        Me.BtnComposicion.Name = "BtnComposicion"
        Me.BtnComposicion.Size = New System.Drawing.Size(26, 21)
        Me.BtnComposicion.StateDisabled.Back.Image = CType(resources.GetObject("BtnComposicion.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnComposicion.StateNormal.Back.Image = CType(resources.GetObject("BtnComposicion.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnComposicion.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnComposicion.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnComposicion.StateNormal.Border.Image = CType(resources.GetObject("BtnComposicion.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnComposicion.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnComposicion.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnComposicion.StatePressed.Back.Image = CType(resources.GetObject("BtnComposicion.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnComposicion.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnComposicion.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnComposicion.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnComposicion.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnComposicion.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateTracking.Back.Image = CType(resources.GetObject("BtnComposicion.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnComposicion.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnComposicion.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnComposicion.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnComposicion.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnComposicion.TabIndex = 4324344
        Me.BtnComposicion.Values.Text = ""
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(43, 115)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx2.TabIndex = 4324343
        Me.LabelEx2.Text = "Composición"
        '
        'TxtDesTipTejido
        '
        Me.TxtDesTipTejido.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesTipTejido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesTipTejido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesTipTejido.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtDesTipTejido.CbBuscarPosicion = 1
        Me.TxtDesTipTejido.CbDecimals = CType(2, Byte)
        Me.TxtDesTipTejido.CbDecSeparator = ","c
        Me.TxtDesTipTejido.CbEsRequerido = False
        Me.TxtDesTipTejido.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtDesTipTejido.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.TxtDesTipTejido.CbUserValues = Nothing
        Me.TxtDesTipTejido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesTipTejido.ForeColor = System.Drawing.Color.Red
        Me.TxtDesTipTejido.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesTipTejido.Location = New System.Drawing.Point(40, 91)
        Me.TxtDesTipTejido.Name = "TxtDesTipTejido"
        Me.TxtDesTipTejido.ReadOnly = True
        Me.TxtDesTipTejido.Size = New System.Drawing.Size(270, 20)
        Me.TxtDesTipTejido.TabIndex = 4324338
        Me.TxtDesTipTejido.Tag = "26"
        '
        'TxtIdTipTejido
        '
        Me.TxtIdTipTejido.BackColor = System.Drawing.Color.White
        Me.TxtIdTipTejido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdTipTejido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdTipTejido.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdTipTejido.CbBuscarPosicion = 0
        Me.TxtIdTipTejido.CbDecimals = CType(2, Byte)
        Me.TxtIdTipTejido.CbDecSeparator = ","c
        Me.TxtIdTipTejido.CbEsRequerido = False
        Me.TxtIdTipTejido.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdTipTejido.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdTipTejido.CbUserValues = Nothing
        Me.TxtIdTipTejido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdTipTejido.ForeColor = System.Drawing.Color.Black
        Me.TxtIdTipTejido.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdTipTejido.Location = New System.Drawing.Point(40, 91)
        Me.TxtIdTipTejido.Name = "TxtIdTipTejido"
        Me.TxtIdTipTejido.Size = New System.Drawing.Size(25, 20)
        Me.TxtIdTipTejido.TabIndex = 4324341
        Me.TxtIdTipTejido.Tag = "20"
        Me.TxtIdTipTejido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnTejido
        '
        Me.BtnTejido.Location = New System.Drawing.Point(12, 90)
        Me.BtnTejido.Name = "BtnTejido"
        Me.BtnTejido.Size = New System.Drawing.Size(26, 21)
        Me.BtnTejido.StateDisabled.Back.Image = CType(resources.GetObject("BtnTejido.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTejido.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTejido.StateNormal.Back.Image = CType(resources.GetObject("BtnTejido.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTejido.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnTejido.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTejido.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTejido.StateNormal.Border.Image = CType(resources.GetObject("BtnTejido.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTejido.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTejido.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTejido.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTejido.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTejido.StatePressed.Back.Image = CType(resources.GetObject("BtnTejido.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTejido.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTejido.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTejido.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTejido.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTejido.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTejido.StateTracking.Back.Image = CType(resources.GetObject("BtnTejido.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTejido.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTejido.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTejido.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTejido.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTejido.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTejido.TabIndex = 4324340
        Me.BtnTejido.Values.Text = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(43, 76)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx1.TabIndex = 4324339
        Me.LabelEx1.Text = "Tejido"
        '
        'txtDesMaterial
        '
        Me.txtDesMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDesMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDesMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDesMaterial.CbBuscarEntidad = "mtrgrupotalla"
        Me.txtDesMaterial.CbBuscarPosicion = 1
        Me.txtDesMaterial.CbDecimals = CType(2, Byte)
        Me.txtDesMaterial.CbDecSeparator = ","c
        Me.txtDesMaterial.CbEsRequerido = False
        Me.txtDesMaterial.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtDesMaterial.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtDesMaterial.CbUserValues = Nothing
        Me.txtDesMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDesMaterial.ForeColor = System.Drawing.Color.Red
        Me.txtDesMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtDesMaterial.Location = New System.Drawing.Point(40, 52)
        Me.txtDesMaterial.Name = "txtDesMaterial"
        Me.txtDesMaterial.ReadOnly = True
        Me.txtDesMaterial.Size = New System.Drawing.Size(371, 20)
        Me.txtDesMaterial.TabIndex = 4324334
        Me.txtDesMaterial.Tag = "26"
        '
        'txtIdMaterial
        '
        Me.txtIdMaterial.BackColor = System.Drawing.Color.White
        Me.txtIdMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIdMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIdMaterial.CbBuscarEntidad = "mtrgrupotalla"
        Me.txtIdMaterial.CbBuscarPosicion = 0
        Me.txtIdMaterial.CbDecimals = CType(2, Byte)
        Me.txtIdMaterial.CbDecSeparator = ","c
        Me.txtIdMaterial.CbEsRequerido = False
        Me.txtIdMaterial.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtIdMaterial.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtIdMaterial.CbUserValues = Nothing
        Me.txtIdMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtIdMaterial.ForeColor = System.Drawing.Color.Black
        Me.txtIdMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtIdMaterial.Location = New System.Drawing.Point(40, 52)
        Me.txtIdMaterial.Name = "txtIdMaterial"
        Me.txtIdMaterial.Size = New System.Drawing.Size(25, 20)
        Me.txtIdMaterial.TabIndex = 4324337
        Me.txtIdMaterial.Tag = "20"
        Me.txtIdMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnMaterial
        '
        Me.BtnMaterial.Location = New System.Drawing.Point(12, 51)
        Me.BtnMaterial.Name = "BtnMaterial"
        Me.BtnMaterial.Size = New System.Drawing.Size(26, 21)
        Me.BtnMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.TabIndex = 4324336
        Me.BtnMaterial.Values.Text = ""
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(43, 37)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx83.TabIndex = 4324335
        Me.LabelEx83.Text = "Material"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(424, 377)
        Me.ShapeContainer1.TabIndex = 4324364
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.White
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 154)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(398, 98)
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.BtnNuevoReg)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.BtnAddTirilla)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEntrada)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlToolStrip
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(424, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.KryptonPanelToolBarFicha.TabIndex = 4324292
        '
        'BtnNuevoReg
        '
        Me.BtnNuevoReg.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnNuevoReg.Location = New System.Drawing.Point(134, 2)
        Me.BtnNuevoReg.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnNuevoReg.Name = "BtnNuevoReg"
        Me.BtnNuevoReg.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnNuevoReg.Size = New System.Drawing.Size(102, 21)
        Me.BtnNuevoReg.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnNuevoReg.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnNuevoReg.StateCommon.Back.Image = CType(resources.GetObject("BtnNuevoReg.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnNuevoReg.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNuevoReg.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.BtnNuevoReg.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnNuevoReg.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnNuevoReg.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnNuevoReg.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnNuevoReg.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNuevoReg.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnNuevoReg.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnNuevoReg.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnNuevoReg.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnNuevoReg.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnNuevoReg.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnNuevoReg.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNuevoReg.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.BtnNuevoReg.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnNuevoReg.TabIndex = 7
        Me.BtnNuevoReg.Tag = "NuevoReg"
        Me.BtnNuevoReg.Values.Text = "Nuevo Registro"
        '
        'BtnAddTirilla
        '
        Me.BtnAddTirilla.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnAddTirilla.Location = New System.Drawing.Point(9, 2)
        Me.BtnAddTirilla.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnAddTirilla.Name = "BtnAddTirilla"
        Me.BtnAddTirilla.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnAddTirilla.Size = New System.Drawing.Size(58, 21)
        Me.BtnAddTirilla.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnAddTirilla.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnAddTirilla.StateCommon.Back.Image = CType(resources.GetObject("BtnAddTirilla.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAddTirilla.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAddTirilla.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.BtnAddTirilla.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnAddTirilla.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnAddTirilla.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnAddTirilla.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnAddTirilla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAddTirilla.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnAddTirilla.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnAddTirilla.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnAddTirilla.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnAddTirilla.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnAddTirilla.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnAddTirilla.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAddTirilla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.BtnAddTirilla.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnAddTirilla.TabIndex = 6
        Me.BtnAddTirilla.Tag = "Añadir"
        Me.BtnAddTirilla.Values.Text = "Añadir"
        '
        'TBtnEntrada
        '
        Me.TBtnEntrada.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEntrada.Location = New System.Drawing.Point(71, 2)
        Me.TBtnEntrada.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEntrada.Name = "TBtnEntrada"
        Me.TBtnEntrada.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEntrada.Size = New System.Drawing.Size(58, 21)
        Me.TBtnEntrada.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateCommon.Back.Image = CType(resources.GetObject("TBtnEntrada.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEntrada.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.TBtnEntrada.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.TBtnEntrada.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.TBtnEntrada.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.LeftBottom
        Me.TBtnEntrada.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEntrada.TabIndex = 5
        Me.TBtnEntrada.Tag = "Cancelar"
        Me.TBtnEntrada.Values.Text = "Cerrar"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.White
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(15, 162)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx7.TabIndex = 4324359
        Me.LabelEx7.Text = "Lavado 30º"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.White
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(83, 162)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx8.TabIndex = 4324360
        Me.LabelEx8.Text = "No Lejía"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.White
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(285, 169)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx9.TabIndex = 4324361
        Me.LabelEx9.Text = "Suave"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.White
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(229, 158)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(24, 13)
        Me.LabelEx10.TabIndex = 4324362
        Me.LabelEx10.Text = "No "
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.White
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(149, 158)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx11.TabIndex = 4324363
        Me.LabelEx11.Text = "No lavar "
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.White
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(149, 169)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx12.TabIndex = 4324364
        Me.LabelEx12.Text = "en Seco"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.White
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(65, 25)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx14.TabIndex = 4324360
        Me.LabelEx14.Text = "Lavado 30º"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(147, 185)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox6.TabIndex = 4324371
        Me.PictureBox6.TabStop = False
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.White
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(359, 158)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(24, 13)
        Me.LabelEx15.TabIndex = 4324372
        Me.LabelEx15.Text = "No "
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.White
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(341, 169)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx16.TabIndex = 4324361
        Me.LabelEx16.Text = "Secadora"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.White
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(214, 169)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx17.TabIndex = 4324361
        Me.LabelEx17.Text = "Planchar"
        '
        'CBNoSecadora
        '
        Me.CBNoSecadora.AutoSize = True
        Me.CBNoSecadora.Enabled = False
        Me.CBNoSecadora.Location = New System.Drawing.Point(363, 230)
        Me.CBNoSecadora.Name = "CBNoSecadora"
        Me.CBNoSecadora.Size = New System.Drawing.Size(15, 14)
        Me.CBNoSecadora.TabIndex = 4324373
        Me.CBNoSecadora.UseVisualStyleBackColor = True
        '
        'TxtDesMtrTipo
        '
        Me.TxtDesMtrTipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMtrTipo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMtrTipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesMtrTipo.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtDesMtrTipo.CbBuscarPosicion = 1
        Me.TxtDesMtrTipo.CbDecimals = CType(2, Byte)
        Me.TxtDesMtrTipo.CbDecSeparator = ","c
        Me.TxtDesMtrTipo.CbEsRequerido = False
        Me.TxtDesMtrTipo.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtDesMtrTipo.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.TxtDesMtrTipo.CbUserValues = Nothing
        Me.TxtDesMtrTipo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesMtrTipo.ForeColor = System.Drawing.Color.Red
        Me.TxtDesMtrTipo.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesMtrTipo.Location = New System.Drawing.Point(40, 272)
        Me.TxtDesMtrTipo.Name = "TxtDesMtrTipo"
        Me.TxtDesMtrTipo.ReadOnly = True
        Me.TxtDesMtrTipo.Size = New System.Drawing.Size(169, 20)
        Me.TxtDesMtrTipo.TabIndex = 4324374
        Me.TxtDesMtrTipo.Tag = "26"
        '
        'TxtIdMtrTipo
        '
        Me.TxtIdMtrTipo.BackColor = System.Drawing.Color.White
        Me.TxtIdMtrTipo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdMtrTipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdMtrTipo.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdMtrTipo.CbBuscarPosicion = 0
        Me.TxtIdMtrTipo.CbDecimals = CType(2, Byte)
        Me.TxtIdMtrTipo.CbDecSeparator = ","c
        Me.TxtIdMtrTipo.CbEsRequerido = False
        Me.TxtIdMtrTipo.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdMtrTipo.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdMtrTipo.CbUserValues = Nothing
        Me.TxtIdMtrTipo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdMtrTipo.ForeColor = System.Drawing.Color.Black
        Me.TxtIdMtrTipo.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdMtrTipo.Location = New System.Drawing.Point(40, 272)
        Me.TxtIdMtrTipo.Name = "TxtIdMtrTipo"
        Me.TxtIdMtrTipo.Size = New System.Drawing.Size(25, 20)
        Me.TxtIdMtrTipo.TabIndex = 4324377
        Me.TxtIdMtrTipo.Tag = "20"
        Me.TxtIdMtrTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnTipo
        '
        Me.BtnTipo.Location = New System.Drawing.Point(12, 271)
        Me.BtnTipo.Name = "BtnTipo"
        Me.BtnTipo.Size = New System.Drawing.Size(26, 21)
        Me.BtnTipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnTipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTipo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTipo.StateNormal.Back.Image = CType(resources.GetObject("BtnTipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTipo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnTipo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTipo.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTipo.StateNormal.Border.Image = CType(resources.GetObject("BtnTipo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTipo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTipo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTipo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipo.StatePressed.Back.Image = CType(resources.GetObject("BtnTipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTipo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTipo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTipo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTipo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipo.StateTracking.Back.Image = CType(resources.GetObject("BtnTipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTipo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnTipo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTipo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTipo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipo.TabIndex = 4324376
        Me.BtnTipo.Values.Text = ""
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(43, 257)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx18.TabIndex = 4324375
        Me.LabelEx18.Text = "Tipo"
        '
        'TxtDesMtrFamilia
        '
        Me.TxtDesMtrFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMtrFamilia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMtrFamilia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesMtrFamilia.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtDesMtrFamilia.CbBuscarPosicion = 1
        Me.TxtDesMtrFamilia.CbDecimals = CType(2, Byte)
        Me.TxtDesMtrFamilia.CbDecSeparator = ","c
        Me.TxtDesMtrFamilia.CbEsRequerido = False
        Me.TxtDesMtrFamilia.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtDesMtrFamilia.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.TxtDesMtrFamilia.CbUserValues = Nothing
        Me.TxtDesMtrFamilia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesMtrFamilia.ForeColor = System.Drawing.Color.Red
        Me.TxtDesMtrFamilia.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesMtrFamilia.Location = New System.Drawing.Point(211, 272)
        Me.TxtDesMtrFamilia.Name = "TxtDesMtrFamilia"
        Me.TxtDesMtrFamilia.ReadOnly = True
        Me.TxtDesMtrFamilia.Size = New System.Drawing.Size(200, 20)
        Me.TxtDesMtrFamilia.TabIndex = 4324378
        Me.TxtDesMtrFamilia.Tag = "26"
        '
        'TxtIdMtrFamilia
        '
        Me.TxtIdMtrFamilia.BackColor = System.Drawing.Color.White
        Me.TxtIdMtrFamilia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdMtrFamilia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdMtrFamilia.CbBuscarEntidad = "mtrgrupotalla"
        Me.TxtIdMtrFamilia.CbBuscarPosicion = 0
        Me.TxtIdMtrFamilia.CbDecimals = CType(2, Byte)
        Me.TxtIdMtrFamilia.CbDecSeparator = ","c
        Me.TxtIdMtrFamilia.CbEsRequerido = False
        Me.TxtIdMtrFamilia.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.TxtIdMtrFamilia.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtIdMtrFamilia.CbUserValues = Nothing
        Me.TxtIdMtrFamilia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdMtrFamilia.ForeColor = System.Drawing.Color.Black
        Me.TxtIdMtrFamilia.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdMtrFamilia.Location = New System.Drawing.Point(242, 272)
        Me.TxtIdMtrFamilia.Name = "TxtIdMtrFamilia"
        Me.TxtIdMtrFamilia.Size = New System.Drawing.Size(25, 20)
        Me.TxtIdMtrFamilia.TabIndex = 4324381
        Me.TxtIdMtrFamilia.Tag = "20"
        Me.TxtIdMtrFamilia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(214, 257)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx19.TabIndex = 4324379
        Me.LabelEx19.Text = "Familia"
        '
        'DTPFecha
        '
        Me.DTPFecha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DTPFecha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DTPFecha.ForeColorDisabled = System.Drawing.Color.Red
        Me.DTPFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFecha.Location = New System.Drawing.Point(110, 349)
        Me.DTPFecha.Name = "DTPFecha"
        Me.DTPFecha.Size = New System.Drawing.Size(99, 20)
        Me.DTPFecha.TabIndex = 4324382
        '
        'DTPHora
        '
        Me.DTPHora.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DTPHora.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DTPHora.ForeColorDisabled = System.Drawing.Color.Red
        Me.DTPHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTPHora.Location = New System.Drawing.Point(211, 349)
        Me.DTPHora.Name = "DTPHora"
        Me.DTPHora.Size = New System.Drawing.Size(99, 20)
        Me.DTPHora.TabIndex = 4324383
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(113, 334)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx20.TabIndex = 4324384
        Me.LabelEx20.Text = "Fecha"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(215, 334)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx21.TabIndex = 4324385
        Me.LabelEx21.Text = "Hora"
        '
        'frmAddTirilla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(424, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelEx21)
        Me.Controls.Add(Me.LabelEx20)
        Me.Controls.Add(Me.DTPHora)
        Me.Controls.Add(Me.DTPFecha)
        Me.Controls.Add(Me.TxtDesMtrFamilia)
        Me.Controls.Add(Me.TxtIdMtrFamilia)
        Me.Controls.Add(Me.LabelEx19)
        Me.Controls.Add(Me.TxtDesMtrTipo)
        Me.Controls.Add(Me.TxtIdMtrTipo)
        Me.Controls.Add(Me.BtnTipo)
        Me.Controls.Add(Me.LabelEx18)
        Me.Controls.Add(Me.CBNoSecadora)
        Me.Controls.Add(Me.LabelEx17)
        Me.Controls.Add(Me.LabelEx16)
        Me.Controls.Add(Me.LabelEx15)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.LabelEx12)
        Me.Controls.Add(Me.LabelEx11)
        Me.Controls.Add(Me.LabelEx10)
        Me.Controls.Add(Me.LabelEx9)
        Me.Controls.Add(Me.LabelEx8)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.LabelEx13)
        Me.Controls.Add(Me.CBPlanchaSuave)
        Me.Controls.Add(Me.CBNoPlanchar)
        Me.Controls.Add(Me.CBNoLavadoSeco)
        Me.Controls.Add(Me.CBNoLejia)
        Me.Controls.Add(Me.CBLavado30)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelEx6)
        Me.Controls.Add(Me.TxtCantidad)
        Me.Controls.Add(Me.LabelEx5)
        Me.Controls.Add(Me.TxtModelo)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.TxtPartida)
        Me.Controls.Add(Me.TxtAbreviatura)
        Me.Controls.Add(Me.TxtDesMtrGrupoTalla)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.TxtIdMtrTalla)
        Me.Controls.Add(Me.TxtIdMtrGrupoTalla)
        Me.Controls.Add(Me.BtnTalla)
        Me.Controls.Add(Me.TxtDesTipComposicion)
        Me.Controls.Add(Me.TxtIdTipComposicion)
        Me.Controls.Add(Me.BtnComposicion)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.TxtDesTipTejido)
        Me.Controls.Add(Me.TxtIdTipTejido)
        Me.Controls.Add(Me.BtnTejido)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.txtDesMaterial)
        Me.Controls.Add(Me.txtIdMaterial)
        Me.Controls.Add(Me.BtnMaterial)
        Me.Controls.Add(Me.LabelEx83)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddTirilla"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anadir Tirilla"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnComposicion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTejido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.BtnNuevoReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAddTirilla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDesMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents txtIdMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents BtnMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents BtnAddTirilla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtDesTipTejido As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdTipTejido As CLPTextBox.TextBoxEx
    Friend WithEvents BtnTejido As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents TxtCantidad As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents TxtModelo As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents TxtPartida As CLPTextBox.TextBoxEx
    Friend WithEvents TxtAbreviatura As CLPTextBox.TextBoxEx
    Friend WithEvents TxtDesMtrGrupoTalla As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents TxtIdMtrTalla As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdMtrGrupoTalla As CLPTextBox.TextBoxEx
    Friend WithEvents BtnTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtDesTipComposicion As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdTipComposicion As CLPTextBox.TextBoxEx
    Friend WithEvents BtnComposicion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CBNoPlanchar As System.Windows.Forms.CheckBox
    Friend WithEvents CBNoLavadoSeco As System.Windows.Forms.CheckBox
    Friend WithEvents CBNoLejia As System.Windows.Forms.CheckBox
    Friend WithEvents CBLavado30 As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CBPlanchaSuave As System.Windows.Forms.CheckBox
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents CBNoSecadora As System.Windows.Forms.CheckBox
    Friend WithEvents TxtDesMtrTipo As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdMtrTipo As CLPTextBox.TextBoxEx
    Friend WithEvents BtnTipo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents TxtDesMtrFamilia As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdMtrFamilia As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Protected WithEvents BtnNuevoReg As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DTPFecha As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents DTPHora As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
End Class
