<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CntFacturable_F_General

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.text_0 = New CLPTextBox.TextBoxEx()
        Me.text_1 = New CLPTextBox.TextBoxEx()
        Me.text_2 = New CLPTextBox.TextBoxEx()
        Me.text_3 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        '
        'text_0
        '
        Me.text_0.Location = New System.Drawing.Point(700, 10)
        Me.text_0.Name = "text_0"
        Me.text_0.Size = New System.Drawing.Size(60, 20)
        Me.text_0.Tag = "0"
        Me.text_0.Visible = False
        '
        'LabelEx1
        '
        Me.LabelEx1.Location = New System.Drawing.Point(10, 12)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(90, 20)
        Me.LabelEx1.Text = "Descripción"
        '
        'text_1
        '
        Me.text_1.Location = New System.Drawing.Point(105, 10)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(400, 20)
        Me.text_1.Tag = "1"
        '
        'LabelEx2
        '
        Me.LabelEx2.Location = New System.Drawing.Point(10, 40)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(90, 20)
        Me.LabelEx2.Text = "Precio"
        '
        'text_2
        '
        Me.text_2.Location = New System.Drawing.Point(105, 38)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(100, 20)
        Me.text_2.Tag = "2"
        '
        'LabelEx3
        '
        Me.LabelEx3.Location = New System.Drawing.Point(230, 40)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(40, 20)
        Me.LabelEx3.Text = "IVA"
        '
        'text_3
        '
        Me.text_3.CbBuscarEntidad = "tipiva"
        Me.text_3.Location = New System.Drawing.Point(275, 38)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(230, 21)
        Me.text_3.Tag = "3"
        '
        'CntFacturable_F_General
        '
        Me.Name = "CntFacturable_F_General"
        Me.Text = "Concepto facturable"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
End Class
