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
    Friend WithEvents BtnAsignarProyecto As ComponentFactory.Krypton.Toolkit.KryptonButton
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

    ' Botones de la línea que tienen sus gemelos en la factura (092) y el pedido (104).
    Private Sub InitializeComponentBotonesLinea()
        Me.BtnUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnAsignarProyecto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_VerNSeries = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnUnidades.Location = New System.Drawing.Point(712, 50)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(43, 24)
        Me.ToolTip1.SetToolTip(Me.BtnUnidades, "Calculo en otras unidades.")
        Me.BtnUnidades.Values.Text = "Uds."
        Me.BtnAsignarProyecto.Location = New System.Drawing.Point(712, 150)
        Me.BtnAsignarProyecto.Name = "BtnAsignarProyecto"
        Me.BtnAsignarProyecto.Size = New System.Drawing.Size(26, 24)
        Me.ToolTip1.SetToolTip(Me.BtnAsignarProyecto, "Asignar Proyecto")
        Me.BtnAsignarProyecto.Values.Text = ""
        Me.Btn_VerNSeries.Location = New System.Drawing.Point(740, 150)
        Me.Btn_VerNSeries.Name = "Btn_VerNSeries"
        Me.Btn_VerNSeries.Size = New System.Drawing.Size(26, 24)
        Me.ToolTip1.SetToolTip(Me.Btn_VerNSeries, "Ver N. Series")
        Me.Btn_VerNSeries.Values.Text = ""
        Me.UiTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnUnidades, Me.BtnAsignarProyecto, Me.Btn_VerNSeries})
    End Sub
End Class
