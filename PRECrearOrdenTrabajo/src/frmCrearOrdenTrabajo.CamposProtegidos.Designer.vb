Partial Public Class frmCrearOrdenTrabajo
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This field is Protected rather than Friend, as are the two toolbar buttons, so subclasses of
    ''' this form can reach it. Narrowing the access breaks any such subclass.
    ''' </summary>
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' JTab is Protected, the same as the toolbar controls, so subclasses can reach the tab
    ''' control.
    ''' </summary>
    Protected WithEvents JTab As Janus.Windows.UI.Tab.UITab
    ''' <summary>
    ''' btnNuevaOrden is the only Protected button outside the toolbar panel.
    ''' </summary>
    Protected WithEvents btnNuevaOrden As ComponentFactory.Krypton.Toolkit.KryptonButton
#End Region
End Class
