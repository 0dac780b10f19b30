Partial Class frmTPVCobrar
    Inherits System.Windows.Forms.Form

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDevolucion As CLPTextBox.TextBoxEx
    Friend WithEvents txtVale As CLPTextBox.TextBoxEx
    Friend WithEvents txtCredito As CLPTextBox.TextBoxEx
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtCambio As CLPTextBox.TextBoxEx
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnFacturar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents BtnBuscarVale As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblVale As System.Windows.Forms.Label
    Friend WithEvents txtNumVale As CLPTextBox.TextBoxEx
    Friend WithEvents txt_desVendedor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txt_idVendedor As CLPTextBox.TextBoxEx
    Friend WithEvents GBCliente As System.Windows.Forms.GroupBox
    Friend WithEvents BtnContinuar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txt_dni As CLPTextBox.TextBoxEx
    Friend WithEvents txt_nomape As CLPTextBox.TextBoxEx
    Friend WithEvents txtEfectivo As CLPTextBox.TextBoxEx
    Friend WithEvents txtCheque As CLPTextBox.TextBoxEx
    Friend WithEvents txtTarjeta As CLPTextBox.TextBoxEx
    Friend WithEvents ChkRegalo As CLPCheckBox.CheckBoxEx
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

End Class
