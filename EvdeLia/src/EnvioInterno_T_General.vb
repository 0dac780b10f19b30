' A grid list form, built on frmTabla, that opens a detail form for the focused row on
' double-click. The detail form's class name and the id column name both come from DameNombres
' applied to this form's name. The detail form is created by reflection, docked inside MenuMdi,
' and disables the MDI buttons, which Activated turns back on when this list regains focus.
Imports PREFormFicha.FormFicha

Public Class EnvioInterno_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    'Declaro la conexion con las librerias de acceso a datos
    Dim NEGGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()
        InitializeComponent()

        tipoFormulario = "normal"
    End Sub

    Private Sub EnvioInterno_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Re-enables the buttons that GC_DoubleClick disabled when it opened a detail form.
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub

    Private Sub EnvioInterno_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub EnvioInterno_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GC.DoubleClick
        'Condición para que no se muestre el mismo formulario dos veces
        If Not MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.formDetalle)) <> -1 Then
            Dim opcionEjecutada As Boolean = True
            Dim Ficha As New PREFormFicha.FormFicha()
            ' When the "op" plus form name permission check fails, the double-click does nothing
            ' and shows no message.
            If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString()) Then
                ' A missing detail class, a failed cast or a missing id column all end in the
                ' Catch below.
                Try
                    'Creo un formulario nuevo
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString() & "." & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.formDetalle)).Unwrap(), PREFormFicha.FormFicha)
                    'Traigo el id del fomulario actual y cargo la propiedad del nuevo formulario
                    Ficha.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Tabla))
                    'Cargo el formulario y le asigno el idUsuario
                    Ficha.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                    Ficha.MdiParent = MenuMdi
                    Ficha.Dock = DockStyle.Fill
                    MenuMdi.krBotonesMDI.Enabled = False
                    Ficha.Show()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub
End Class
