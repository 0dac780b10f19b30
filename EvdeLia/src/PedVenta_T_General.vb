' A grid list form whose rows open a detail form, and whose print menu shows a Crystal report for
' the focused row. Activation re-enables the MDI toolbar, and opening a detail form disables it
' again. Double-clicking a row checks that no copy of the detail form is open and that security
' allows it. It then creates the detail form by reflection from a name derived from this form's
' Name. Printing reads the report's settings from CFGINFORME, runs the PedidoVenta_RPT procedure
' for the selected id, and picks a report file that matches the client's language.
Imports NEGFichas
Imports NEGGeneral
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports WordDoc = Microsoft.Office.Interop.Word
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class PedVenta_T_General
    Inherits PREFormTablaAdvGrid.frmTabla


    Dim NEGGeneral As New NEGGeneral.General
    Dim negocioFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()

        Me.InitializeComponent()
        ' tipoFormulario is set here and again in Load, so it already holds "financiero" from
        ' construction onward.
        tipoFormulario = "financiero"
    End Sub

    Private Sub PedVenta_T_General_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation undoes the toolbar disable done when a detail form is opened from
        ' GC_DoubleClick.
        My.Forms.MenuMDI.krBotonesMDI.Enabled = True
        My.Forms.MenuMDI.ComprobarSeguridadNEM(idCfgCampo)

    End Sub

    Private Sub PEDVENTA_T_General_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then

        End If
    End Sub

    Private Sub PEDVENTA_T_General_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Overrides Sub GC_DoubleClick(sender As Object, e As EventArgs) Handles GC.DoubleClick
        ' A detail form is created only when EstaAbierto returns -1 for the derived name, so one
        ' already open is never duplicated.
        If My.Forms.MenuMDI.EstaAbierto(Me.NEGGeneral.DameNombres(Me.Name)) <> -1 Then
            Exit Sub
        End If
        Dim ok As Boolean = True

        ' This instance is replaced by the reflection-created form inside the Try.
        Dim MdiChild As New PREFormFichaFinanciero.FormFichaFinanciero
        ' The security key is "op" plus the form name, e.g. "opPedVenta_T_General".
        If Me.negocioFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) Then
            Try
                ' With Nothing as the assembly argument, CreateInstance looks in the calling
                ' assembly for "<AssemblyName>.<DameNombres result>". A type that is missing, or
                ' is not a FormFichaFinanciero, throws and is reported by the Catch.
                MdiChild = CType(System.Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & Me.NEGGeneral.DameNombres(Me.Name)).Unwrap, PREFormFichaFinanciero.FormFichaFinanciero)
                ' The id column name is "id" followed by DameNombres with sin_Tabla_o_de_Ficha,
                ' read from the focused row.
                MdiChild.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & Me.NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.sin_Tabla_o_de_Ficha))
                ' idTabla is assigned before CargaFormulario, so the record id is already set when
                ' loading runs.
                MdiChild.CargaFormulario(DtSeguridad, My.Forms.MenuMDI.idUsuario)

                MdiChild.MdiParent = My.Forms.MenuMDI

                MdiChild.Dock = System.Windows.Forms.DockStyle.Fill
                My.Forms.MenuMDI.krBotonesMDI.Enabled = False
                MdiChild.Show()

            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Name & "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

    Public Sub CmBtnImprimir_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim formu As New frmReport("cob")
        Dim dt As New DataTable
        Dim tabla As New DataTable
        Dim consulta, consultagen As String

        ' The item Name is matched against CFGINFORME.NombreInterno and the case list below, and
        ' the Tag holds the report folder.
        Dim nombre As String = e.ClickedItem.Name
        Dim ruta As String = CType(e.ClickedItem.Tag, String)
        formu.CrystalReportViewer1.Dock = DockStyle.Fill
        ' Single quotes are doubled so the name stays inside the SQL literal.
        tabla = negocioFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & Replace(nombre, "'", "''") & "' AND idCfgcampo=" & idCfgCampo & "", Global.NEGGeneral.General.tipoAcceso.Desconectado)

        If tabla.Rows.Count > 0 Then
            ' Type "1" produces nothing here, and type "2" only for the two names below.
            Select Case tabla.Rows(0).Item("idCfgTipInforme").ToString
                Case "1" 'LISTADO

                Case "2" 'FICHA

                    Select Case e.ClickedItem.Name.ToUpper()

                        ' The name is upper-cased first, so "PedidoVenta.rpt" matches the first
                        ' label.
                        Case "PEDIDOVENTA.RPT", "PEDIDOVENTASINOBSERVACIONES"
                            ' Both labels go through the language lookup, so a non-Spanish client
                            ' gets "PedidoVenta<suffix>.rpt" for either one.
                            nombre = comprobarIdiomaDoc(e.ClickedItem.Name)
                            consultagen = "Exec PedidoVenta_RPT '" & Replace(DevolveridTablaSeleccionada(), "'", "''") & "'"
                            Try
                                dt = negocioFichas.EjecutarSelect(consultagen, 0)

                                ' A UNC path starting with "\\" is used as given. Otherwise it is
                                ' appended to the application folder, e.g. "\Informes\" gives
                                ' "<appdir>\Informes\PedidoVenta.rpt", so ruta must end with a
                                ' separator.
                                If Microsoft.VisualBasic.Left(ruta, 2) = "\\" Then
                                    formu.reportDocument1.FileName = ruta & nombre
                                Else
                                    formu.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & ruta & nombre
                                End If
                                formu.reportDocument1.SetDataSource(dt)
                                formu.CrystalReportViewer1.ReportSource = formu.reportDocument1
                                formu.CrystalReportViewer1.Visible = True
                                formu.MdiParent = My.Forms.MenuMDI
                                formu.Dock = DockStyle.Fill
                                My.Forms.MenuMDI.krBotonesMDI.Enabled = True
                                formu.Show()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                    End Select

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Returns the generic name when the focused row has no client, the client has no cliIdioma
    ''' row, or the language is ESPAÑOL. Otherwise it builds a name from SufInformes, e.g. suffix
    ''' "_EN" gives "PedidoVenta_EN.rpt".
    ''' </summary>
    Private Function comprobarIdiomaDoc(generico As String) As Object

        ' Convert.ToString turns a missing or null cell into "", which triggers the early return.
        Dim idCliente As String = Convert.ToString(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente"))
        If idCliente = "" Then Return generico

        Dim dt As DataTable = negocioFichas.EjecutarSelect("SELECT idIdiomaPed FROM cliIdioma WHERE idCliente =" & idCliente, 0)
        Dim tipoIdioma As Integer
        Dim nombre As String
        If dt.Rows.Count < 1 Then ' Si es menor de uno quie dire que no encuentra el cliente en la tabla CliIdioma porque no tiene tirpo de Idioma.
            nombre = generico 'Restaura la ruta por defecto.
        Else
            ' Only the first cliIdioma row is used.
            tipoIdioma = dt.Rows(0).Item(0)

            Dim tipoIdiomaSufijoInforme As DataTable = negocioFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & tipoIdioma, 0)

            If tipoIdiomaSufijoInforme.Rows(0).Item(0) = "ESPAÑOL" Then
                nombre = generico
            Else
                nombre = "PedidoVenta" + tipoIdiomaSufijoInforme.Rows(0).Item(1) + ".rpt"
            End If
        End If

        Return nombre

    End Function
End Class
