Imports DevExpress.XtraEditors
Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid

Partial Public Class Prestamo_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Private i As Integer

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        '**************************************************************************
        'En tipo formulario debemos definir si la ficha es de tipo normal o financiera. 
        '"normal" son fichas sin facturas, y "financiero" son las que la llevan.
        '**************************************************************************
        tipoFormulario = "normal" 'estado del formulario

    End Sub

    ''' <summary>
    ''' Runs on every activation, so returning to this list re-enables the toolbar that opening a
    ''' record disables.
    ''' </summary>
    Private Sub Prestamo_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'activamos el menu al activar cualquier formulario Ficha
        MenuMdi.krBotonesMDI.Enabled = True

        'Comprobamos si tiene seguridad para el botón de Nuevo, Modificar y Borrar
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)

    End Sub

    Private Sub Prestamo_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If

    End Sub

    ''' <summary>
    ''' This replaces the constructor's "normal", so once loaded the form works as a record with
    ''' invoices.
    ''' </summary>
    Private Sub Prestamo_T_General_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            '********************************************
            tipoFormulario = "financiero" 'estado del formulario
            '********************************************

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' A result other than -1 means a window with this menu name is already open, so no second
        ' record opens.
        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Menu)) <> -1 Then
            Exit Sub
        End If

        Dim UnExitos As Boolean = True

        '#################################################################
        'Debemos comprobar si tiene seguridad necesaria para abrir la ficha
        '#################################################################
        Dim oFicha As New PREFormFichaFinanciero.FormFichaFinanciero
        ' Without the "op" permission for this form's name, the double-click does nothing and
        ' shows no message.
        If negFichas.ComprobarSeguridad(DtSeguridad, String.Concat("op", Me.Name.ToString)) = True Then
            Try
                ' The record form is created by type name, built from the assembly name and this
                ' form's derived record name. If it is missing or not a FormFichaFinanciero, the
                ' catch below reports it.
                oFicha = CType(System.Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Ficha)).Unwrap, PREFormFichaFinanciero.FormFichaFinanciero)

                '*************************************************
                'Cargamos los datos necesarios a la ficha a abrir
                '*************************************************
                'Generica (esta linea no se puede borrar)
                oFicha.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, String.Concat("id", NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Tabla)))

                'Propias del formulario
                oFicha.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)

                '*************************************************
                'Definimos la ventana como maximizada y la visibilidad del menu
                '*************************************************
                'Abrimos el formulario de forma MDI
                oFicha.MdiParent = MenuMdi

                oFicha.Dock = DockStyle.Fill

                'no mostramos los botones que nos ofrece el MDI porque solamente puede estar abierta una ficha a la vez
                MenuMdi.krBotonesMDI.Enabled = False

                'Mostramos la ficha
                oFicha.Show()

            Catch ex As Exception
                ' If the failure happens before the toolbar is disabled, the toolbar stays
                ' enabled.
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
