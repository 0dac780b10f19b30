''' <summary>
''' A grid list form that opens a detail form for the focused row when the grid is double-clicked.
''' The detail form type is found by reflection from a name that DameNombres derives from this
''' form's Name. The MDI button strip is disabled while a detail form is shown, and is re-enabled,
''' with security rechecked, when this list is activated again.
''' </summary>
Public Class CaracteristicaMaterial_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    Dim NEGGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim i As Integer
    Dim consultaSql As String

    Public Sub New()

        InitializeComponent()
        tipoFormulario = "normal"

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub CaracteristicaMaterial_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Undoes the disabling done on double-click, and reapplies security for idCfgCampo each
        ' time the list regains focus.
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub

    Private Sub CaracteristicaMaterial_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub CaracteristicaMaterial_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' A result other than -1 means that detail form is already open, so a second copy is not
        ' created.
        If MenuMdi.EstaAbierto(Me.NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Ficha)) <> -1 Then
            Exit Sub
        End If

        Dim anularDobleClick As Boolean = True
        Dim Forma As New PREFormFicha.FormFicha

        'comprobar seguridad de la ficha-------------------
        If negFichas.ComprobarSeguridad(DtSeguridad, "op" + Me.Name.ToString) Then

            ' Runs only when ComprobarSeguridad accepts the key "op" plus Name; otherwise the
            ' double-click does nothing.
            Try
                'Leer el dobleclick de laficha que nos indica.

                Forma = CType(Activator.CreateInstance(Nothing, String.Concat(My.Application.Info.AssemblyName.ToString, ".", Me.NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Ficha))).Unwrap, PREFormFicha.FormFicha)

                ' The key column is "id" plus the Tabla name; for example, a Tabla name of
                ' "Material" reads column "idMaterial".
                Forma.idTabla = CType(GV.GetRowCellValue(GV.FocusedRowHandle, String.Concat("id", Me.NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Tabla))), Integer)
                Forma.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                Forma.MdiParent = MenuMdi
                Forma.Dock = DockStyle.Fill
                ' Stays disabled until the Activated handler runs again.
                MenuMdi.krBotonesMDI.Enabled = False
                Forma.Show()

            Catch ex As Exception
                ' Failures in creating the form, the cast, or reading the column end here, before
                ' Show is reached.
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

End Class
