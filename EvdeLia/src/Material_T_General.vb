' Lists material records in a grid form built on the shared table-grid base and opens the tools
' that work on them. Double-clicking a row builds the matching record form by name from the
' PREMaterial assembly and shows it docked inside the MDI parent (MenuMdi). This happens only if
' no form of that class is already open and the security table allows it. Opening a record form
' disables the MDI button strip, and reactivating this grid turns it back on and rechecks field
' security. A toolbar button drops down a menu whose items open modal tools.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Public Class Material_T_General
    Inherits PREFormTablaAdvGrid.frmTabla
#Region "Constructor"
    Dim NEGGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()
        ' Llamada necesaria para el Diseñador.

        InitializeComponent()
        tipoFormulario = "normal"
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region


    Private Sub Material_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This undoes the disabling done when a record form opens, so the MDI buttons work again
        ' whenever this grid regains focus.
        MenuMdi.krBotonesMDI.Enabled = True
        Call MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub

    Private Sub Material_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        Else
        End If
    End Sub

    Private Sub Material_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        'Introducimos algo para evitar que salgan dos formularios al hacer doblecli

        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.clase)) <> -1 Then
            ' Reached when EstaAbierto gives anything but -1, which stops a second copy of the
            ' record form from opening on repeated double-clicks.
            Exit Sub
        End If
        Dim bNuevo As Boolean = True
        Dim frmNuevo As New PREFormFicha.FormFicha
        ' The permission key is "op" followed by this form's name. When the check fails, the
        ' double-click does nothing and shows no message.
        If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Name.ToString) = True Then
            Try
                ' The type name is the record form's part (PREMaterial) plus the class name from
                ' DameNombres; without such a class, the catch below shows the error.
                frmNuevo = Activator.CreateInstance("PREMaterial", "PREMaterial." & NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.clase)).Unwrap
                ' The key column is "id" plus the table name from DameNombres, so a table name X
                ' reads column "idX" from the focused row.
                frmNuevo.idTabla = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.tabla)))
                frmNuevo.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
                frmNuevo.MdiParent = MenuMdi
                frmNuevo.Dock = DockStyle.Fill
                ' Kept off while the record form is open. Material_T_General_Activated turns it
                ' back on.
                MenuMdi.krBotonesMDI.Enabled = False
                frmNuevo.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub CmBtnHerraMat_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnHerraMat.ItemClicked
        ' Item names are upper-cased before matching, so their casing in the designer does not
        ' matter. Names not listed here do nothing.
        Select Case e.ClickedItem.Name.ToUpper.ToString

            Case "TSMGENERARMAT"

                Dim frmGeneraMaterial As New PREGenerarMaterial.frmGenerarMaterial
                frmGeneraMaterial.ShowDialog(Me)
                ' ShowDialog blocks until the tool closes. A form shown modally is not disposed on
                ' close, so it is released here.
                frmGeneraMaterial.Dispose()

            Case "TSMCOPIARMAT"

                ' The copy tool receives the id of the selected grid row and this form's
                ' field-configuration id.
                Dim frmCopiaMaterial As New PRECopiarMaterial.frmCopiaMaterial(Me.DevolveridTablaSeleccionada, Me.idCfgCampo)
                frmCopiaMaterial.ShowDialog(Me)
                frmCopiaMaterial.BringToFront()
                frmCopiaMaterial.Dispose()

            Case "TSMGENKITVENTA"

                Dim frmGeneraKitVenta As New PREGenerarKitVenta.frmGenerarKitVenta
                frmGeneraKitVenta.ShowDialog(Me)
                frmGeneraKitVenta.BringToFront()
                frmGeneraKitVenta.Dispose()
            Case "TSMGENPARTIDA"

                Dim frmGenerarPartida As New PREGenerarPartida.frmGenerarPartida
                frmGenerarPartida.ShowDialog(Me)
                frmGenerarPartida.BringToFront()
                frmGenerarPartida.Dispose()
        End Select
    End Sub

    Private Sub BtnHerrMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHerrMaterial.Click
        ' The context menu opens at the mouse's screen position rather than anchored to the
        ' button.
        CmBtnHerraMat.Show(Cursor.Position())
    End Sub

  
End Class
