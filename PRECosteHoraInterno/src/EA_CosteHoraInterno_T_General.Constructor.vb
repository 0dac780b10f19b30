Partial Public Class EA_CosteHoraInterno_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' VB runs field initializers before the constructor body, so these business objects exist
    ''' before InitializeComponent, one set per form instance.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' If InitializeComponent throws, only the message is shown and construction still completes,
    ''' so any control not yet created by then stays Nothing for the life of the form.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Add any initialization after the InitializeComponent() call.
    End Sub

End Class
