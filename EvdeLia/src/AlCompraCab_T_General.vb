''' <summary>
''' Lists purchase header records and serves as the launch point for their detail form and their
''' printed reports, marking itself as a "financiero" form type. Double-clicking the grid opens the
''' detail form whose class name is derived from this form's name, passing the id of the focused
''' row. The print menu looks up the clicked item in the report configuration and, for type 2
''' entries with a known file name, fills a Crystal report from a stored procedure. The grid's
''' focused row is shared state: the double-click handler, the report query and the
''' supplier-language lookup all read it.
''' </summary>
Public Class AlCompraCab_T_General
    Private negGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Private i As Integer

    Public Sub New()
        InitializeComponent()
        tipoFormulario = "financiero"
    End Sub

    Private Sub AlCompraCab_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        ' Rechecks permissions for this form's field configuration every time it is brought to the
        ' front, which also re-enables the MDI buttons that opening a detail form disables.
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub

    Private Sub AlCompraCab_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub AlCompraCab_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' A result of -1 means no form with the derived detail-form name is open, so a second copy
        ' is never created.
        If MenuMdi.EstaAbierto(negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Ficha)) = -1 Then
            Dim frmFicha As New PREFormFichaFinanciero.FormFichaFinanciero

            ' The permission key is "op" plus the form name, e.g. "opAlCompraCab_T_General".
            If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) Then
                Try
                    ' With a null assembly name, Activator looks in the executing assembly for the
                    ' type "<AssemblyName>.<detail name>", so that class must exist there and be
                    ' assignable to FormFichaFinanciero.
                    frmFicha = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Ficha)).Unwrap
                    ' The key column is "id" plus the table name derived from this form's name,
                    ' read from the focused row.
                    frmFicha.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Tabla))
                    frmFicha.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                    frmFicha.MdiParent = MenuMdi
                    frmFicha.Dock = DockStyle.Fill

                    ' Stays disabled until this list form is activated again.
                    MenuMdi.krBotonesMDI.Enabled = False

                    frmFicha.Show()

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        Dim frmReport As New PREFormTablaAdvGrid.frmReport("cob")
        Dim ds As New DataTable
        Dim dtReports As New DataTable
        Dim Generico As String = e.ClickedItem.Name
        Dim idInforme As String
        Dim rutaCrystal As String = e.ClickedItem.Tag

        'El CrystalReportViewer.Dock pasará a valer el valor Fill por defecto (al redimensionar el formulario,
        'la CrystalReportViewer siempre será del mismo tamaño que el formulario)
        frmReport.CrystalReportViewer1.Dock = DockStyle.Fill


        ' Single quotes in the item name are doubled so the name stays inside the SQL literal;
        ' only the first matching row is used below.
        dtReports = negFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & Replace(Generico, "'", "''") & "' AND idCfgcampo=" & idCfgCampo & "", Global.NEGGeneral.General.tipoAcceso.Normal)

        If dtReports.Rows.Count > 0 Then
            idInforme = dtReports.Rows(0)("idCfgTipInforme").ToString

            If idInforme = "1" Then
                'Actualmente no haría nada, ya que cada formulario CmBtnImprimir_ItemClicked para Ficha filtraría por los informes del mismo,
                'por lo tanto no se le sopñan informes de tipo Tabla, de todas formas el control ya lo hemos hecho con un "<>" , con lo que si 
                'algún informe de tipo 1 apareciese en las FichasSimples no reconocería el informe, pero no daría error
            ElseIf idInforme = "2" Then
                ' Upper-casing makes the file-name match case-insensitive.
                Select Case e.ClickedItem.Name.ToUpper
                    Case "ALBARANCOMPRA.RPT", "ALBARANCOMPRASINOBSERVACIONES", "ALBARANCOMPRASINOBSERVACIONES.RPT"
                        ' May replace the report file with a language-specific one chosen from the
                        ' focused row's supplier.
                        Generico = comprobarIdiomaDoc(e.ClickedItem.Name)
                        Dim ConsultaAnterior As String = "Exec AlbaranCompra_RPT '" & Replace(CStr(DevolveridTablaSeleccionada()), "'", "''") & "'"

                        Try
                            ds = negFichas.EjecutarSelect(ConsultaAnterior, Global.NEGGeneral.General.tipoAcceso.Normal)

                            ' A UNC path in the item's Tag is used as is; otherwise it is appended
                            ' to the application folder, so the Tag must carry its own separators,
                            ' e.g. "\Informes\" gives "<app dir>\Informes\AlbaranCompra.rpt".
                            If Strings.Left(rutaCrystal, 2) = "\\" Then
                                frmReport.reportDocument1.FileName = rutaCrystal + Generico
                            Else
                                frmReport.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString + rutaCrystal + Generico
                            End If
                            frmReport.reportDocument1.SetDataSource(ds)
                            frmReport.CrystalReportViewer1.ReportSource = frmReport.reportDocument1
                            frmReport.CrystalReportViewer1.Visible = True

                            frmReport.MdiParent = MenuMdi
                            frmReport.Dock = DockStyle.Fill

                            MenuMdi.krBotonesMDI.Enabled = True

                            frmReport.Show()

                        Catch ex As Exception
                            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                End Select
            End If
        End If

        ' Releases the report form whenever it was never shown: no configuration row, type 1, an
        ' unlisted name, or an exception before Show.
        If Not frmReport.Visible Then
            frmReport.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns the passed name when the supplier has no language row or the language is ESPAÑOL.
    ''' Otherwise it builds "AlbaranCompra" + suffix + ".rpt" and ignores the passed name, so a
    ''' suffix "X" turns both the plain and the no-observations choices into "AlbaranCompraX.rpt".
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String)
        Dim idProveedor As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor")
        Dim dtDatos As DataTable = negFichas.EjecutarSelect("SELECT idIdiomaAlb FROM proIdioma WHERE idProveedor ='" & Replace(idProveedor, "'", "''") & "'", Global.NEGGeneral.General.tipoAcceso.Normal)

        If dtDatos.Rows.Count < 1 Then
            Return generico
        End If

        ' Only the first language row for the supplier is used.
        Dim idTipIdioma As Integer = CInt(dtDatos.Rows(0)(0))

        Dim dtDatosIdioma As DataTable = negFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & idTipIdioma, Global.NEGGeneral.General.tipoAcceso.Normal)

        'Si el idioma es español generaremos el documento específico de dicho idioma
        If dtDatosIdioma.Rows(0)(0) = "ESPAÑOL" Then
            Return generico
        End If

        Return CStr("AlbaranCompra" + dtDatosIdioma.Rows(0)(1) + ".rpt")

    End Function
End Class
