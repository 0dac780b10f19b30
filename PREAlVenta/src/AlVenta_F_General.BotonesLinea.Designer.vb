Partial Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents text_24 As CLPTextBox.TextBoxEx
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx45 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents txtalventalin_17 As CLPTextBox.TextBoxEx
    Friend WithEvents txtalventalin_18 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmbalventalin_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents almacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents txtalventalin_19 As CLPTextBox.TextBoxEx
    Friend WithEvents chkalventalin_21 As CLPCheckBox.CheckBoxEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BtnBuscarclidomiciliofact As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_28 As CLPTextBox.TextBoxEx
    Friend WithEvents text_27 As CLPTextBox.TextBoxEx
    Friend WithEvents text_29 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents text_30 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents text_26 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtalventaanexo_11 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtalventaanexo_12 As CLPTextBox.TextBoxEx
    Friend WithEvents btnbuscarpersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Personal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx81 As CLPLabel.LabelEx
    Friend WithEvents text_36 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_31 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnUnidades As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents Talla_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents txtalventalin_23 As CLPTextBox.TextBoxEx

    ' Botones de la línea que tienen sus gemelos en la factura (PREFaVenta) y el pedido (PREPedVenta).
    Private Sub InitializeComponentBotonesLinea()
        Me.BtnUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_VerNSeries = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnUnidades.Location = New System.Drawing.Point(712, 50)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(43, 24)
        Me.ToolTip1.SetToolTip(Me.BtnUnidades, "Calculo en otras unidades.")
        Me.BtnUnidades.Values.Text = "Uds."
        Me.Btn_VerNSeries.Location = New System.Drawing.Point(740, 150)
        Me.Btn_VerNSeries.Name = "Btn_VerNSeries"
        Me.Btn_VerNSeries.Size = New System.Drawing.Size(26, 24)
        Me.ToolTip1.SetToolTip(Me.Btn_VerNSeries, "Ver N. Series")
        Me.Btn_VerNSeries.Values.Text = ""
        Me.UiTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnUnidades, Me.Btn_VerNSeries})
        InitializeComponentFactorTalla()
    End Sub

    ' El factor entre la unidad interna y la de venta (bajo Uds., el grupo oculto hasta pulsar Factor) y el
    ' calibre / talla de la línea (txtalventalin_23 = idMtrTalla, Talla_3 su abreviatura, columna 31 de PAlVenta_F_General).
    Private Sub InitializeComponentFactorTalla()
        Me.BtnFactor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBFactor = New System.Windows.Forms.GroupBox
        Me.LabelEx84 = New CLPLabel.LabelEx
        Me.LabelEx85 = New CLPLabel.LabelEx
        Me.FactorA_1 = New CLPTextBox.TextBoxEx
        Me.FactorB_1 = New CLPTextBox.TextBoxEx
        Me.FactorA_2 = New CLPTextBox.TextBoxEx
        Me.FactorB_2 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.Talla_3 = New CLPTextBox.TextBoxEx
        Me.txtalventalin_23 = New CLPTextBox.TextBoxEx
        Me.BtnFactor.Location = New System.Drawing.Point(712, 76)
        Me.BtnFactor.Name = "BtnFactor"
        Me.BtnFactor.Size = New System.Drawing.Size(46, 24)
        Me.ToolTip1.SetToolTip(Me.BtnFactor, "Visualizamos el factor entre las unidades interna y de venta")
        Me.BtnFactor.Values.Text = "Factor"
        Me.GBFactor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBFactor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GBFactor.Location = New System.Drawing.Point(517, 99)
        Me.GBFactor.Name = "GBFactor"
        Me.GBFactor.Size = New System.Drawing.Size(196, 92)
        Me.GBFactor.TabStop = False
        Me.GBFactor.Text = "Factor"
        Me.GBFactor.Visible = False
        For Each etiqueta As CLPLabel.LabelEx In New CLPLabel.LabelEx() {Me.LabelEx83, Me.LabelEx84, Me.LabelEx85}
            etiqueta.BackColor = System.Drawing.Color.Transparent
            etiqueta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
            etiqueta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Next
        Me.LabelEx84.Location = New System.Drawing.Point(12, 20)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx84.Text = "C. I."
        Me.LabelEx85.Location = New System.Drawing.Point(77, 20)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx85.Text = "C.V."
        Dim cajas() As CLPTextBox.TextBoxEx = {Me.FactorA_1, Me.FactorB_1, Me.FactorA_2, Me.FactorB_2, Me.Talla_3, Me.txtalventalin_23}
        For Each caja As CLPTextBox.TextBoxEx In cajas
            caja.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
            caja.BackColorDisabled = caja.BackColor
            caja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            caja.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
            caja.ForeColorDisabled = System.Drawing.Color.Red
        Next
        Dim nombres() As String = {"FactorA_1", "FactorB_1", "FactorA_2", "FactorB_2"}
        For i As Integer = 0 To 3
            cajas(i).CbFormat = CLPTextBox.tbFormats.Decimal
            cajas(i).CbDecimals = CType(2, Byte)
            cajas(i).ForeColor = System.Drawing.Color.Red
            cajas(i).Location = New System.Drawing.Point(If(i Mod 2 = 0, 11, 77), If(i < 2, 34, 59))
            cajas(i).Name = nombres(i)
            cajas(i).ReadOnly = True
            cajas(i).Size = New System.Drawing.Size(If(i Mod 2 = 0, 31, 79), 20)
            cajas(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Next
        Me.GBFactor.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelEx84, Me.LabelEx85, Me.FactorA_1, Me.FactorB_1, Me.FactorA_2, Me.FactorB_2})
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.Location = New System.Drawing.Point(284, 223)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Text = "Calibre"
        Me.BtnBuscarTalla.Location = New System.Drawing.Point(335, 219)
        Me.BtnBuscarTalla.Name = "BtnBuscarTalla"
        Me.BtnBuscarTalla.Size = New System.Drawing.Size(26, 21)
        Me.ToolTip1.SetToolTip(Me.BtnBuscarTalla, "Buscar Calibre / Talla")
        Me.BtnBuscarTalla.Values.Text = ""
        Me.Talla_3.CbBuscarEntidad = "mtrtalla"
        Me.Talla_3.CbBuscarPosicion = 3
        Me.Talla_3.ForeColor = System.Drawing.Color.Red
        Me.Talla_3.Location = New System.Drawing.Point(361, 220)
        Me.Talla_3.Name = "Talla_3"
        Me.Talla_3.ReadOnly = True
        Me.Talla_3.Size = New System.Drawing.Size(108, 20)
        Me.Talla_3.Tag = "31"
        Me.txtalventalin_23.CbBuscarEntidad = "mtrtalla"
        Me.txtalventalin_23.CbBuscarPosicion = 0
        Me.txtalventalin_23.Location = New System.Drawing.Point(361, 220)
        Me.txtalventalin_23.Name = "txtalventalin_23"
        Me.txtalventalin_23.Size = New System.Drawing.Size(25, 20)
        Me.txtalventalin_23.Tag = "23"
        Me.UiTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnFactor, Me.LabelEx83, Me.BtnBuscarTalla, Me.Talla_3, Me.txtalventalin_23, Me.GBFactor})
    End Sub
End Class
