' Lists purchase invoices, opens the selected one in its detail form on double-click, and prints
' it through a Crystal report. Opening the detail form checks that it is not already open and that
' the user has the op-prefixed permission. It then builds the form by name through reflection and
' passes it the focused row's id. Printing finds the clicked menu item in CFGINFORME, chooses a
' report file for the supplier's language, and fills it from a stored procedure given the invoice
' id and the combined observations. krBotonesMDI is disabled when a detail form opens and
' re-enabled when this list is activated.
Imports PREFormTablaAdvGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports C1.Win.C1TrueDBGrid
Imports NEGGeneral.General
Imports NEGFichas.General
Imports System.ComponentModel
Imports DevExpress.Utils

Partial Public Class FaCompra_T_General

    ''' <summary>
    ''' negocioGeneral resolves related object names, and negocioFichas runs the security checks and
    ''' SQL selects used below.
    ''' </summary>
    Dim negocioGeneral As New NEGGeneral.General()
    Dim negocioFichas As New NEGFichas.General()
    Dim i As Integer

#Region "Métodos Lanzamiento de Formularios Secundarios"

#Region "Botones Barra Herramientas"

#Region "Métodos Consulta Tabla"

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick

        ' Any result other than -1 from EstaAbierto for the detail form's name means it is already
        ' open, so no second copy is created.
        If MenuMdi.EstaAbierto(negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.objetoNegocio)) <> -1 Then
            Exit Sub
        End If

        Dim EstadoTabla As Boolean = True
        Dim Seguridad As Boolean

        Dim frm As New PREFormFichaFinanciero.FormFichaFinanciero

        ' The permission key is "op" followed by this form's name, checked against the rows
        ' already loaded into DtSeguridad.
        Seguridad = negocioFichas.ComprobarSeguridad(Me.DtSeguridad, "op" + Me.Name.ToString)
        If Seguridad = False Then
            Exit Sub
        End If
        Try
            ' The detail class name is the assembly name, a dot, and the object name from
            ' DameNombres. If that class is missing or does not derive from FormFichaFinanciero,
            ' the exception goes to the message box.
            frm = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.objetoNegocio)).Unwrap(), PREFormFichaFinanciero.FormFichaFinanciero)
            ' The id column is "id" followed by the same object name, read from the focused grid
            ' row, and it is assigned before CargaFormulario runs.
            frm.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.objetoNegocio))
            frm.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
            frm.MdiParent = MenuMdi
            frm.Dock = System.Windows.Forms.DockStyle.Fill
            ' The shared toolbar stays disabled while the detail form is shown, and this list's
            ' Activated handler turns it back on.
            MenuMdi.krBotonesMDI.Enabled = False
            frm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#End Region

#End Region

#Region "Code comun"

    Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        tipoFormulario = "financiero"

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub FACOMPRA_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Si tenemos el formulario de filtros abiertos activamos el krBotonesMDI, cosa que hemos desactivado en el Activated del formulario de filtros
        MenuMdi.krBotonesMDI.Enabled = True
        ' Each activation re-enables the shared toolbar and re-applies its permissions for this
        ' list's idCfgCampo.
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)

    End Sub


    Private Sub FACOMPRA_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then

        End If
    End Sub
    Private Sub FACOMPRA_T_General_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#Region "Procedimientos IMpresión"


#Region "Procedimientos Impresion"

    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim frm As New frmReport("cob")
        Dim dt As New DataTable
        Dim Informe As DataTable = New DataTable
        Dim NombreBoton As String = e.ClickedItem.Name
        Dim sql As String
        Dim dr As String = e.ClickedItem.Tag
        frm.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ' The report definition is matched on the clicked item's Name, with quotes doubled, and on
        ' this list's idCfgCampo. If no row matches, nothing is printed.
        Informe = negocioFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & Replace(NombreBoton, "'", "''") & "' AND idCfgcampo=" & idCfgCampo & "")
        If Informe.Rows.Count > 0 Then
            ' Only type 2 reports named FACTURACOMPRA.RPT or FACTURACOMPRASINOBSERVACIONES
            ' (compared in upper case) are built, and every other type or name does nothing.
            Select Case Informe.Rows(0)("idCfgTipInforme").ToString
                Case "1"

                Case "2"
                    Select Case e.ClickedItem.Name.ToUpper
                        Case "FACTURACOMPRA.RPT", "FACTURACOMPRASINOBSERVACIONES"
                            ' The generic report name is replaced by a language-specific file when
                            ' the supplier's invoice language is not ESPAÑOL.
                            NombreBoton = comprobarIdiomaDoc(e.ClickedItem.Name)

                            sql = "Exec FacturaCompra_RPT '" & DevolveridTablaSeleccionada() & "' , '" & Replace(ObservacionesAlbaran(), "'", "''") & "'"
                            Try
                                dt = negocioFichas.EjecutarSelect(sql)
                                ' The item's Tag holds the report folder. A Tag starting with \\
                                ' is used as a full network path. Any other Tag is added after the
                                ' application folder, so Tag \Informes\ with FacturaCompra.rpt
                                ' gives <application folder>\Informes\FacturaCompra.rpt.
                                If Strings.Left(dr, 2) = "\\" Then
                                    frm.reportDocument1.FileName = dr & NombreBoton
                                Else
                                    frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & dr & NombreBoton
                                End If


                                frm.reportDocument1.SetDataSource(dt)
                                frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
                                frm.CrystalReportViewer1.Visible = True
                                frm.MdiParent = MenuMdi
                                frm.Dock = DockStyle.Fill
                                MenuMdi.krBotonesMDI.Enabled = True
                                frm.Show()

                            Catch ex As Exception
                                MessageBox.Show(ex.Message.ToString, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                    End Select
            End Select
        End If

    End Sub

    Private Function comprobarIdiomaDoc(ByVal generico As String)

        ' The language comes from the supplier on the focused grid row.
        Dim idProveedor As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor")
        Dim dt As DataTable = negocioFichas.EjecutarSelect("SELECT idIdiomaFac FROM proIdioma WHERE idProveedor =" & idProveedor)
        If dt.Rows.Count < 1 Then
            'Informe generico
            Return generico
        End If
        Dim idIdiomaFac As Integer = dt.Rows(0).Item(0)
        Dim idioma As DataTable = negocioFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & idIdiomaFac)
        ' Only ESPAÑOL keeps the generic name. Any other language builds FacturaCompra plus its
        ' SufInformes value plus .rpt, so suffix X gives FacturaCompraX.rpt.
        If idioma.Rows(0).Item(0) = "ESPAÑOL" Then
            'Informe generico
            Return generico
        Else
            'Informe segun tipIdioma
            Return "FacturaCompra" + idioma.Rows(0).Item(1) + ".rpt"
        End If


    End Function

#End Region

    ''' <summary>
    ''' Builds the observations text sent to the invoice report. The invoice's own Observaciones
    ''' comes first, followed by each distinct Observaciones of the delivery notes whose lines are
    ''' linked to this invoice's lines, each ending in a line break. On an error it shows the
    ''' message and returns an empty string.
    ''' </summary>
    Private Function ObservacionesAlbaran() As String
        Dim SQLOBSERVACIONES As String
        Dim dtOBSERVACIONES As New DataTable
        Dim ContadorOBSERVACIONES As Integer
        Dim ObservacionesALb As String = ""
        Try
            SQLOBSERVACIONES = " SELECT Observaciones  FROM FACOMPRA    WHERE IDFACOMPRA=" & DevolveridTablaSeleccionada() & " "
            dtOBSERVACIONES = negocioFichas.EjecutarSelect(SQLOBSERVACIONES)
            If dtOBSERVACIONES.Rows.Count > 0 Then
                ' ContadorOBSERVACIONES is still 0 here, so this reads the same first row that was
                ' tested, and an empty value adds no line.
                If dtOBSERVACIONES.Rows(0)(0).ToString <> "" Then ObservacionesALb = dtOBSERVACIONES.Rows(ContadorOBSERVACIONES)(0).ToString & vbCrLf
            End If
            ' DISTINCT works on the text itself, so repeats collapse whether they come from
            ' several lines of one delivery note or from notes with identical text.
            SQLOBSERVACIONES = " SELECT DISTINCT (AlCompraCab.Observaciones)  FROM AlCompraCab INNER JOIN  AlCompraLin ON AlCompraCab.idAlCompraCab = AlCompraLin.idAlCompraCab LEFT OUTER JOIN  FaCompraLin ON AlCompraLin.idAlCompraLin = FaCompraLin.idAlCompraLin  WHERE FACOMPRALIN.IDFACOMPRA=" & DevolveridTablaSeleccionada() & " "
            dtOBSERVACIONES = negocioFichas.EjecutarSelect(SQLOBSERVACIONES)
            For ContadorOBSERVACIONES = 0 To dtOBSERVACIONES.Rows.Count - 1
                ObservacionesALb = ObservacionesALb & dtOBSERVACIONES.Rows(ContadorOBSERVACIONES)(0).ToString & vbCrLf
            Next
            Return ObservacionesALb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObservacionsAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try

    End Function

#End Region

#End Region

End Class
