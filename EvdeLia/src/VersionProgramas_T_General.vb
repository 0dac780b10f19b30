' Provides a list form whose grid opens a detail form for the selected row. On each activation it
' enables the MDI parent's button bar and runs the parent's security check. A double-click first
' needs a security check on DtSeguridad to pass. It then closes any open form with the detail
' form's name, builds a new one by reflection, passes it the row's first-column value, docks it in
' the MDI parent and disables the button bar while it shows.
Imports NEGGeneralAdvGrid

Imports System.Drawing
Imports System.Windows.Forms
Imports C1.Win.C1TrueDBGrid
Imports System.Data
Imports System.Data.SqlClient
Imports PREFormFicha
Imports NEGFichas

Imports NEGGeneral

Imports DevExpress.XtraEditors
Imports Microsoft.VisualBasic
Imports System.Resources

Public Class VersionProgramas_T_General

#Region "Declaramos variables"
    Dim NegocioGeneral As New NEGGeneral.General
    Dim NegocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Class-level counter, used only as the loop variable in the double-click handler.
    ''' </summary>
    Dim i As Integer
#End Region

#Region "Inicializaciones"
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        tipoFormulario = "simple"
    End Sub
    'Asignamos un valor al abrir el formulario

    Private Sub VersionProgramas_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Undoes the disabling done when a detail form is opened, once this form is active again.
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)


    End Sub
    Private Sub VersionPRogramas_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then


        End If
    End Sub
    Private Sub VersionProgramas_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        Try
            tipoFormulario = "simple"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
#End Region

#Region "Transferencia de datos"
    'Cargamos la información en la ficha
    Private Sub TDBGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid.DoubleClick
        Dim Cargar As Boolean = True
        Dim Ficha As New PREFormFichaSimple.FormFichaSimple
        Dim dt As New DataTable

        ' Only continues when the check for "op" plus this form's name passes; otherwise the
        ' double-click does nothing.
        If NegocioFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) Then

            ' Index of the last open form; looping downwards keeps closing a form from shifting
            ' indexes still to visit.
            Dim intF As Integer = My.Application.OpenForms.Count - 1
            ' DataSource must be a DataTable.
            Try
            dt = TDBGrid.DataSource
            Dim dv As DataRowView = TDBGrid(TDBGrid.Bookmark)
            ' Example: if the bookmarked row is the third row of dt, PosicionActual is 2 and
            ' idTabla gets dt.Rows(2).Item(0).
            Dim PosicionActual As Integer = dt.Rows.IndexOf(dv.Row)
            'comprobamos que el formulario no está abierto
                For i = intF To 0 Step -1
                    If My.Application.OpenForms.Item(i).Name = NegocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Programas) Then
                        Cargar = False
                        My.Application.OpenForms.Item(i).Close()
                    End If
                Next
                ' The type name is the assembly name, a dot and the detail form name; a failed
                ' lookup or cast is caught below.
                Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NegocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Programas)).Unwrap, PREFormFichaSimple.FormFichaSimple)
                Ficha.idTabla = dt.Rows(PosicionActual).Item(0)
                Ficha.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                Ficha.MdiParent = MenuMdi
                Ficha.Dock = DockStyle.Fill
                MenuMdi.krBotonesMDI.Enabled = False
                Ficha.Show()
            Catch ex As Exception
                ' Every failure in the steps above ends here, titled with the handler name.
                MessageBox.Show(ex.Message(), "TDBGrid_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

#End Region

End Class
