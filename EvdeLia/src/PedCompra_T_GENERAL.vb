' Lists purchase orders in a grid, opens the matching record form on double-click and prints the
' purchase order report for the focused row. The record form's class and key column are derived
' from Me.Name through DameNombres, and the class is created by reflection from the running
' assembly. Printing first reads the report's configuration from CFGINFORME, and only
' configuration type 2 goes on to build the viewer. The report file name depends on the language
' of the focused row's supplier.
Imports System.ComponentModel
Partial Public Class PedCompra_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

#Region "Declaración de variables"
    Private negGeneral As New NEGGeneral.General()
    Private negFichas As New NEGFichas.General()
    Private i As Integer
#End Region

#Region "Metodos Constructor"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' tipoFormulario is set here and set again on Load.
        tipoFormulario = "financiero"
    End Sub

#End Region

#Region "Metodos de la clase"

    'EVENTO QUE GESTIONA LOS PROBLEMAS DE SEGURIDAD
    'EVENTO QUE GESTIONA EL CIERRE DEL FORMULARIO
    Private Sub PEDCOMPRA_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' On every activation the MDI buttons are re-enabled and the menu security is checked
        ' again for this form's idCfgCampo.
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub

    Private Sub PEDCOMPRA_T_General_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub PEDCOMPRA_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoFormulario = "financiero"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'EVENTO PARA GESTIONAR EL DOUBLE CLICK EN EL GRID
    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        Dim camposEspecificos As Boolean
        ' A record form is opened only when EstaAbierto returns -1. The user must also pass the op
        ' plus form name security check.
        Select Case MenuMdi.EstaAbierto(negGeneral.DameNombres(Me.Name, 2))
            Case -1
                camposEspecificos = True
                Dim frmfichaFinanciero As New PREFormFichaFinanciero.FormFichaFinanciero
                If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) = True Then
                    Try
                        ' Replaces the instance created above with the class named
                        ' DameNombres(Me.Name, 2) in the current assembly.
                        frmfichaFinanciero = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(Me.Name, 2)).Unwrap
                        ' The record id comes from the focused row's column named id followed by
                        ' DameNombres(Me.Name, 0).
                        frmfichaFinanciero.idTabla = Me.GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negGeneral.DameNombres(Me.Name, 0))
                        frmfichaFinanciero.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
                        frmfichaFinanciero.MdiParent = MenuMdi
                        frmfichaFinanciero.Dock = DockStyle.Fill
                        MenuMdi.krBotonesMDI.Enabled = False
                        frmfichaFinanciero.Show()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
        End Select
    End Sub

    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked

        Dim frmNavegador As New PREFormTablaAdvGrid.frmReport("cob")
        Dim dtSegOficial As New DataTable
        Dim consulta As String
        Dim myds As New DataTable

        Dim NombreInforme = e.ClickedItem.Name

        Dim rutaInforme As String
        rutaInforme = e.ClickedItem.Tag

        frmNavegador.CrystalReportViewer1.Dock = DockStyle.Fill

        ' The report is looked up by the item name, with quotes doubled, and by idCfgCampo. With
        ' no row, or a type other than 2, nothing is shown and the viewer is disposed at the end.
        dtSegOficial = negFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & Replace(NombreInforme, "'", "''") & "' AND idCfgcampo=" & idCfgCampo, 0)
        Dim tipoInforme As String
        If dtSegOficial.Rows.Count > 0 Then
            tipoInforme = dtSegOficial.Rows(0)("idCfgTipInforme").ToString
            Select Case tipoInforme
                Case "1"
                Case "2"
                    Select Case e.ClickedItem.Name.ToUpper
                        ' The upper-cased item name must match one of these strings exactly.
                        Case "PEDIDOCOMPRA.RPT", "PEDIDOCOMPRASINOBSERVACIONES"

                            ' The id of the selected grid row is passed as the stored procedure's
                            ' parameter.
                            consulta = "Exec PedidoCompra_RPT '" & DevolveridTablaSeleccionada() & "'"
                            Try
                                NombreInforme = comprobarIdiomaDoc(e.ClickedItem.Name)
                                myds = negFichas.EjecutarSelect(consulta, 0)
                                If Microsoft.VisualBasic.Left(rutaInforme, 2) = "\\" Then
                                    frmNavegador.reportDocument1.FileName = rutaInforme & NombreInforme
                                Else
                                    frmNavegador.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaInforme & NombreInforme
                                End If
                                frmNavegador.reportDocument1.SetDataSource(myds)
                                frmNavegador.CrystalReportViewer1.ReportSource = frmNavegador.reportDocument1
                                frmNavegador.CrystalReportViewer1.Visible = True
                                frmNavegador.MdiParent = MenuMdi
                                frmNavegador.Dock = DockStyle.Fill
                                MenuMdi.krBotonesMDI.Enabled = True
                                frmNavegador.Show()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try

                    End Select
            End Select
        End If
        If Not frmNavegador.Visible Then
            frmNavegador.reportDocument1.Dispose()
            frmNavegador.Dispose()
        End If
    End Sub
#End Region

#Region "Funciones para gestionar el informe oficial"
    Private Function comprobarIdiomaDoc(ByVal generico As String)
        ' Takes the supplier from the focused grid row instead of a text box; the language lookup
        ' is the same as in the record form.
        Dim codProve As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor")
        Dim idProve As Integer
        Integer.TryParse(codProve, idProve)
        Dim dtPedido As DataTable = negFichas.EjecutarSelect("SELECT idIdiomaPed FROM proIdioma WHERE idProveedor =" & idProve, 0)
        If dtPedido.Rows.Count < 1 Then
            Return generico
        Else
            Dim i As Integer = dtPedido.Rows(0)(0)
            Dim dtIdioma As DataTable = negFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & i, 0)
            If dtIdioma.Rows(0)(0) = "ESPAÑOL" Then
                Return generico
            Else
                Return "PedidoCompra" + dtIdioma.Rows(0)(1) + ".rpt"
            End If
        End If
    End Function
#End Region

End Class
