Partial Class FRMAccesos
    Inherits System.Windows.Forms.Form

    Friend WithEvents krNavAccesos As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krControlAccesos As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krGestionUsuariosGrupos As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KrSeguridadGeneral As ComponentFactory.Krypton.Navigator.KryptonPage

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents cmbUsuariosGrupoAccesos As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbGruposAccesos As CLPComboBox.ComboBoxEx
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TRProgramas As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents cmbGruposGestion As CLPComboBox.ComboBoxEx
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents TDBGUsuariosLibres As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents lblUsuariosGrupoAccesos As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodoElGrupo As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents TDBGPermisos As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents TDBGUsuariosGrupo As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents KrEliiminarGrupo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents krModificarGrupo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KrNuevoGrupo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txtIDGrupo As CLPTextBox.TextBoxEx
    Friend WithEvents txtNombreGrupo As CLPTextBox.TextBoxEx
    Friend WithEvents KrCancelarGrupo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KrAceptarGrupo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDepartamento As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents btnVerTodas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOcultarTodas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnVerUna As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOcultarUna As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents KREliminarUsuario As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KRModificarUsuario As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KRNuevoUsuario As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents KRCancelarUsuario As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtRepetirPass As CLPTextBox.TextBoxEx
    Friend WithEvents KRAceptarUsuario As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents Text_2 As CLPTextBox.TextBoxEx
End Class
