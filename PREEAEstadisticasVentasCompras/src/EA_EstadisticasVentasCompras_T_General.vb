Imports NEGGeneralAdvGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports CLPTextBox
Imports System.Data.SqlClient
Imports PREFormTablaAdvGrid
Public Class EA_EstadisticasVentasCompras_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    ''' <summary>
    ''' Database helper whose EjecutarSelect runs both the CfgInforme lookup and the report data
    ''' query when printing.
    ''' </summary>
    Dim ngSQL As New SQL
    ''' <summary>
    ''' Date range of the most recent search on either tab, with the time part dropped, kept so that
    ''' printing reuses it.
    ''' </summary>
    Dim FIni, FFin As Date
    ''' <summary>
    ''' Filter ids resolved by the last search, where -1 stands for no filter. The print handler
    ''' reads these fields again, so a print reflects the last search rather than what the filter
    ''' boxes show now.
    ''' </summary>
    Dim idComercial, idComercial_2, idContador, idProvincia, idProveedor, idCliente As Integer
    ''' <summary>
    ''' First argument of every statistics procedure, encoding which filters are active; computed in
    ''' the search handlers and reused when printing.
    ''' </summary>
    Dim Caso As Integer
    ''' <summary>
    ''' Argument text of the last grid query, without the EXEC prefix.
    ''' </summary>
    Dim procedimiento As String
    ''' <summary>
    ''' Set to "Compras" or "Ventas" only when the tab changes; until then it holds Nothing, which
    ''' the print handler treats like Ventas.
    ''' </summary>
    Dim TabActual As String
    Private Sub EA_EstadisticasVentasCompras_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tipoPantalla = enumTipoPantalla.Listados
        ControlAlmacen = False
        ' Puts the document icon on any print menu items present at load.
        cargarInformesManuales()
        If RBAllContador.Checked = True Then
            TxtIdContador.Text = -1
            TxtdesContador.Text = "TODOS"
        End If
        If RBAllComercial.Checked = True Then
            TxtIdComercial.Text = -1
            TxtDesComercial.Text = "TODOS"
        End If
        If RBAllComercial_2.Checked = True Then
            TxtIdComercial_2.Text = -1
            TxtDesComercial_2.Text = "TODOS"
        End If
        If RBAllProvincia.Checked = True Then
            TxtIdProvincia.Text = -1
            TxtDesProvincia.Text = "TODOS"
        End If
        If RBAllProveedor.Checked = True Then
            TxtIdProveedor.Text = -1
            TxtDesProveedor.Text = "TODOS"
        End If
    End Sub

    Private Sub JTab_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles JTab.SelectedTabChanged
        ' The Compras tab rebuilds the print menu with its own two reports. Switching back to
        ' Ventas rebuilds the menu for the report type already picked, if any.
        If e.Page.Text = "Compras" Then
            CmBtnImprimir.Items.Clear()
            Dim AddItemComi As New ToolStripMenuItem("Imprimir Informe General")
            AddItemComi.Name = "IG"
            CmBtnImprimir.Items.Add(AddItemComi)

            Dim AddItemCF As New ToolStripMenuItem("Imprimir Compras Fábrica")
            AddItemCF.Name = "ICF"
            CmBtnImprimir.Items.Add(AddItemCF)
            ' TabActual decides which argument list the print handler appends, so it is set on
            ' every tab change.
            TabActual = "Compras"
            CargarImagenesMenu()
        Else
            TabActual = "Ventas"
            If CmbInforme.SelectedIndex <> -1 Then
                ' Calling the combo handler directly replays its menu rebuild for the chosen
                ' report; it also clears the grid and swaps the filter group, as a real selection
                ' change would.
                CmbInforme_SelectedIndexChanged(CmbInforme, EventArgs.Empty)
            End If
        End If
        CargarImagenesMenu()
    End Sub

    ''' <summary>
    ''' Gives each print menu item a fresh bitmap of the document icon from RECURSOS\IMG under the
    ''' application folder. The loop counts CmBtnImprimir items but writes through
    ''' btnImprimir.ContextMenuStrip, so both must refer to the same strip or the index runs out of
    ''' range.
    ''' </summary>
    Private Sub CargarImagenesMenu()
        For i As Integer = 0 To CmBtnImprimir.Items.Count - 1
            ' The icon is disposed at the end of each pass; ToBitmap returns a separate bitmap, so
            ' the item's image stays usable.
            Using ico As New Icon(My.Application.Info.DirectoryPath & "\RECURSOS\IMG\Document.ico")
                ' The old image is disposed only after the new one is assigned, so the item never
                ' holds a disposed bitmap.
                Dim anterior As Image = btnImprimir.ContextMenuStrip.Items(i).Image
                btnImprimir.ContextMenuStrip.Items(i).Image = ico.ToBitmap
                If anterior IsNot Nothing Then anterior.Dispose()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Sets the same icon image as CargarImagenesMenu; a missing or unreadable icon file is shown
    ''' in a message box instead of stopping the form load.
    ''' </summary>
    Private Sub cargarInformesManuales()
        Try
            For i As Integer = 0 To CmBtnImprimir.Items.Count - 1
                btnImprimir.ContextMenuStrip.Items(i).Image = New Icon(My.Application.Info.DirectoryPath & "\RECURSOS\IMG\Document.ico").ToBitmap
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarInformesManuales", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs procInforme as full SQL text through EjecutarSelect, binds the returned table to the
    ''' report file and shows the viewer inside this form's MDI parent. rutaRPT and nomRPT are
    ''' joined as they are, so rutaRPT must end with a backslash.
    ''' </summary>
    Private Sub Imprimir(ByVal rutaRPT As String, ByVal nomRPT As String, ByVal procInforme As String)
        Dim ds As New DataTable
        Dim frmR As New frmReport("cob")

        ds = ngSQL.EjecutarSelect(procInforme)
        frmR.CrystalReportViewer1.Dock = DockStyle.Fill
        ' A path starting with \\ is a network share and is used as given; any other path is taken
        ' as relative to the application folder, so a RutaInforme of \Informes\ with nomRPT
        ' Ventas.rpt opens <application folder>\Informes\Ventas.rpt.
        If Microsoft.VisualBasic.Left(rutaRPT, 2) = "\\" Then
            frmR.reportDocument1.FileName = rutaRPT + nomRPT
        Else
            frmR.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & rutaRPT & nomRPT
        End If

        frmR.reportDocument1.SetDataSource(ds)
        frmR.CrystalReportViewer1.ReportSource = frmR.reportDocument1
        frmR.CrystalReportViewer1.Visible = True
        ' Sharing the MDI parent opens the report as a child window of the main frame instead of a
        ' separate top-level window.
        frmR.MdiParent = Me.MdiParent
        frmR.Dock = DockStyle.Fill
        frmR.Show()


    End Sub

    ''' <summary>
    ''' All-values option for the purchase invoice counter on the Compras tab: it unchecks the
    ''' single-counter option and writes the no-filter pair. CheckedChanged also fires on uncheck,
    ''' hence the guard.
    ''' </summary>
    Private Sub RBAllContador_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllContador_4.CheckedChanged
        Try
            If RBAllContador_4.Checked = True Then
                RBUnContador_4.Checked = False
                TxtIdContador_4.Text = -1
                TxtDesContador_4.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllContador_4_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RBUnContador_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnContador_4.CheckedChanged
        Try
            If RBUnContador_4.Checked = True Then
                Dim msg As String = "Contadores de Factura de Compra"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.StoreProcedure, "PBuscar_Contador_FaCompra", msg, "CfgContador")
                frmBuscar.ShowDialog(Me)
                If Not IsNothing(frmBuscar.FilaADevolver) Then

                    TxtIdContador_4.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesContador_4.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdContador_4.Text = -1
                    TxtDesContador_4.Text = "TODOS"
                End If
                ' The dialog is shown modally, so it is disposed here once its row has been read.
                frmBuscar.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnContador_4_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Compras search: reads the date range, resolves the counter filter and builds a PEC_Fabrica
    ''' call with Caso, both dates and the counter id.
    ''' </summary>
    Private Sub BtnBuscar_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar_4.Click
        Dim DtInf As New DataTable
        FIni = FechaInicio_4.Value.Date
        FFin = FechaFin_4.Value.Date


        If TxtIdContador_4.Text = "" Then
            idContador = -1
        Else
            If TxtDesContador_4.Text = "TODOS" Then
                idContador = -1
            Else
                idContador = CInt(TxtIdContador_4.Text)

            End If
        End If

        ' Caso is 1 for all counters and 2 for one; for example, counter 7 gives the text
        ' PEC_Fabrica 2, '<start>', '<end>', 7.
        If idContador = -1 Then
            Caso = 1
        End If

        If idContador <> -1 Then
            Caso = 2
        End If

        ' Dates are written as yyyyMMdd with the invariant culture, an eight-digit form that SQL
        ' Server reads the same under any language or date setting.
        procedimiento = "PEC_Fabrica " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idContador
        ' The EXEC text is handed over through NombreProc before RefrescarGrid; the column lookups
        ' after it rely on the result having Seleccion and idProveedor columns.
        NombreProc = "EXEC " & procedimiento
        RefrescarGrid()
        GV.BestFitColumns()
        GV.Columns("Seleccion").Visible = False
        GV.Columns("idProveedor").Visible = False
    End Sub

    ''' <summary>
    ''' All-values option for the first salesperson filter, which feeds idComercial for reports 0, 1
    ''' and 3.
    ''' </summary>
    Private Sub RBAllComercial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllComercial.CheckedChanged
        Try
            If RBAllComercial.Checked = True Then
                RBUnComercial.Checked = False
                TxtIdComercial.Text = -1
                TxtDesComercial.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllComercial_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Picks one salesperson through the search dialog over the Personal query; a cancelled dialog
    ''' falls back to the no-filter pair.
    ''' </summary>
    Private Sub RBUnComercial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnComercial.CheckedChanged
        Try
            If RBUnComercial.Checked = True Then
                Dim msg As String = "Comerciales"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.ConsultaSQL, "Personal", msg, "Personal")
                frmBuscar.ShowDialog(Me)

                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdComercial.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesComercial.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdComercial.Text = -1
                    TxtDesComercial.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnComercial_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Second salesperson filter, kept apart from the first because it belongs to the province
    ''' group and feeds idComercial_2 for report 4.
    ''' </summary>
    Private Sub RBAllComercial_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllComercial_2.CheckedChanged
        Try
            If RBAllComercial_2.Checked = True Then
                RBUnComercial_2.Checked = False
                TxtIdComercial_2.Text = -1
                TxtDesComercial_2.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllComercial_2_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog as the first salesperson filter, writing into the _2 boxes instead.
    ''' </summary>
    Private Sub RBUnComercial_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnComercial_2.CheckedChanged
        Try
            If RBUnComercial_2.Checked = True Then
                Dim msg As String = "Comerciales"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.ConsultaSQL, "Personal", msg, "Personal")
                frmBuscar.ShowDialog(Me)

                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdComercial_2.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesComercial_2.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdComercial_2.Text = -1
                    TxtDesComercial_2.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnComercial_2_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sales invoice counter filter, feeding idContador for reports 0, 1 and 3.
    ''' </summary>
    Private Sub RBAllContador_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllContador.CheckedChanged
        Try
            If RBAllContador.Checked = True Then
                RBUnContador.Checked = False
                TxtIdContador.Text = -1
                TxtdesContador.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllContador_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Searches sales invoice counters through PBuscar_Contador_FaVenta. idContador is the same
    ''' field the Compras search writes, so whichever search ran last sets it.
    ''' </summary>
    Private Sub RBUnContador_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnContador.CheckedChanged
        Try
            If RBUnContador.Checked = True Then
                Dim msg As String = "Contadores de Factura de Venta"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.StoreProcedure, "PBuscar_Contador_FaVenta", msg, "CfgContador")
                frmBuscar.ShowDialog(Me)
                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdContador.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtdesContador.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdContador.Text = -1
                    TxtdesContador.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnContador_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Province filter, feeding idProvincia for report 4.
    ''' </summary>
    Private Sub RBAllProvincia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllProvincia.CheckedChanged
        Try
            If RBAllProvincia.Checked = True Then
                RBUnProvincia.Checked = False
                TxtIdProvincia.Text = -1
                TxtDesProvincia.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllProvincia_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Province search through PBuscar_Provincia; a cancelled dialog gives the no-filter pair.
    ''' </summary>
    Private Sub RBUnProvincia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnProvincia.CheckedChanged
        Try
            If RBUnProvincia.Checked = True Then
                Dim msg As String = "Buscar Provincias"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.StoreProcedure, "PBuscar_Provincia ", msg, "TipProvincia")
                frmBuscar.ShowDialog(Me)
                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdProvincia.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesProvincia.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdProvincia.Text = -1
                    TxtDesProvincia.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnProvincia_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier filter, feeding idProveedor for reports 2 and 5.
    ''' </summary>
    Private Sub RBAllProveedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllProveedor.CheckedChanged
        Try
            If RBAllProveedor.Checked = True Then
                RBUnProveedor.Checked = False
                TxtIdProveedor.Text = -1
                TxtDesProveedor.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllProveedor_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The procedure text passed to the dialog already carries its arguments (0 and 'Caso'), unlike
    ''' the counter and province searches.
    ''' </summary>
    Private Sub RBUnProveedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnProveedor.CheckedChanged
        Try
            If RBUnProveedor.Checked = True Then
                Dim msg As String = "Buscar Proveedor"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.StoreProcedure, "PBuscar_proveedor  0, 'Caso'", msg, "Proveedor")
                frmBuscar.ShowDialog(Me)
                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdProveedor.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesProveedor.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdProveedor.Text = -1
                    TxtDesProveedor.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnProveedor_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the filter group for the chosen report, clears any earlier grid result and rebuilds
    ''' the print menu with that report's single item. Indexes 0, 1 and 3 use the
    ''' salesperson/counter group, 2 and 5 the supplier group, and 4 the salesperson/province group.
    ''' </summary>
    Private Sub CmbInforme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbInforme.SelectedIndexChanged
        Select Case CmbInforme.SelectedIndex
            Case 0, 1, 2, 3 'Ventas
                GBComercialContador.Enabled = True
                GBComercialContador.Visible = True
                GBComercialContador.BringToFront()
                GBComercialProvincia.Enabled = False
                GBComercialProvincia.Visible = False
                GBFiltroProveedor.Enabled = False
                GBFiltroProveedor.Visible = False
                ' Clearing the grid keeps rows of another report from staying on screen under the
                ' new filters.
                GC.DataSource = Nothing
                ' Menu item names are the keys looked up in CfgInforme.NombreExterno when
                ' printing, so each must match a row there.
                CmBtnImprimir.Items.Clear()
                If CmbInforme.SelectedIndex = 0 Then
                    Dim AddItemComi As New ToolStripMenuItem("Imprimir Ventas Cliente Comercial")
                    AddItemComi.Name = "IVCC"
                    CmBtnImprimir.Items.Add(AddItemComi)
                    CargarImagenesMenu()
                End If
                If CmbInforme.SelectedIndex = 1 Then
                    Dim AddItemComi As New ToolStripMenuItem("Imprimir Ventas Tipo Cliente")
                    AddItemComi.Name = "IVTC"
                    CmBtnImprimir.Items.Add(AddItemComi)
                    CargarImagenesMenu()
                End If
                ' Index 2 first passes through the shared 0–3 setup above and then swaps it for
                ' the supplier group, which is why the grid and menu are cleared again.
                If CmbInforme.SelectedIndex = 2 Then
                    GBComercialContador.Enabled = False
                    GBComercialContador.Visible = False
                    GBComercialProvincia.Enabled = False
                    GBComercialProvincia.Visible = False

                    GBFiltroProveedor.Enabled = True
                    GBFiltroProveedor.Visible = True
                    GBFiltroProveedor.BringToFront()

                    GC.DataSource = Nothing
                    CmBtnImprimir.Items.Clear()

                    Dim AddItemFV As New ToolStripMenuItem("Imprimir Ventas Cliente Fábrica")
                    AddItemFV.Name = "IVCF"
                    CmBtnImprimir.Items.Add(AddItemFV)
                    CargarImagenesMenu()
                End If
                If CmbInforme.SelectedIndex = 3 Then
                    Dim AddItemVF As New ToolStripMenuItem("Imprimir Ventas Fábrica")
                    AddItemVF.Name = "IVF"
                    CmBtnImprimir.Items.Add(AddItemVF)
                    CargarImagenesMenu()
                End If
            Case 4 ' Ventas Cliente Fabrica Provincia
                GBComercialContador.Enabled = False
                GBComercialContador.Visible = False
                GBComercialProvincia.Enabled = True
                GBComercialProvincia.Visible = True
                GBComercialProvincia.BringToFront()


                GBFiltroProveedor.Enabled = False
                GBFiltroProveedor.Visible = False
                GC.DataSource = Nothing
                CmBtnImprimir.Items.Clear()
                ' The caption repeats report 3's text, but the name IVCFP selects a different
                ' CfgInforme row.
                Dim AddItemVCFP As New ToolStripMenuItem("Imprimir Ventas Fábrica")
                AddItemVCFP.Name = "IVCFP"
                CmBtnImprimir.Items.Add(AddItemVCFP)
                CargarImagenesMenu()
            Case 5 'Ventas Material Proveedor
                GBComercialContador.Enabled = False
                GBComercialContador.Visible = False
                GBComercialProvincia.Enabled = False
                GBComercialProvincia.Visible = False


                GBFiltroProveedor.Enabled = True
                GBFiltroProveedor.Visible = True
                GBFiltroProveedor.BringToFront()
                GC.DataSource = Nothing
                CmBtnImprimir.Items.Clear()
                Dim AddItemMP As New ToolStripMenuItem("Imprimir Ventas Material Proveedor")
                AddItemMP.Name = "IVMP"
                CmBtnImprimir.Items.Add(AddItemMP)
                CargarImagenesMenu()

        End Select
        ' The date pickers, their labels and the search button are enabled here, so a search can
        ' run once a report type has been chosen.
        FechaInicio.Enabled = True
        FechaFin.Enabled = True
        LabelEx1.Enabled = True
        LabelEx2.Enabled = True
        BtnBuscar.Enabled = True
    End Sub

    ''' <summary>
    ''' Ventas search: resolves all six filter ids whatever the report, derives Caso from the two
    ''' filters that report uses, builds the matching procedure call and hides id columns in the
    ''' result.
    ''' </summary>
    Private Sub BtnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click

        FIni = FechaInicio.Value.Date
        FFin = FechaFin.Value.Date

        If TxtIdComercial.Text = "" Then
            idComercial = -1
        Else
            If TxtDesComercial.Text = "TODOS" Then
                idComercial = -1
            Else
                idComercial = CInt(TxtIdComercial.Text)

            End If
        End If
        If TxtIdComercial_2.Text = "" Then
            idComercial_2 = -1
        Else
            If TxtDesComercial_2.Text = "TODOS" Then
                idComercial_2 = -1
            Else
                idComercial_2 = CInt(TxtIdComercial_2.Text)

            End If
        End If

        If TxtIdContador.Text = "" Then
            idContador = -1
        Else
            If TxtdesContador.Text = "TODOS" Then
                idContador = -1
            Else
                idContador = CInt(TxtIdContador.Text)

            End If
        End If
        If TxtIdProvincia.Text = "" Then
            idProvincia = -1
        Else
            If TxtDesProvincia.Text = "TODOS" Then
                idProvincia = -1
            Else
                idProvincia = CInt(TxtIdProvincia.Text)

            End If
        End If
        If TxtIdProveedor.Text = "" Then
            idProveedor = -1
        Else
            If TxtDesProveedor.Text = "TODOS" Then
                idProveedor = -1
            Else
                idProveedor = CInt(TxtIdProveedor.Text)

            End If
        End If
        If TxtIdCliente.Text = "" Then
            idCliente = -1
        Else
            If TxtDesCliente.Text = "TODOS" Then
                idCliente = -1
            Else
                idCliente = CInt(TxtIdCliente.Text)

            End If
        End If


        ' For the two-filter reports Caso follows one table: 1 for neither filter, 2 for only the
        ' second, 3 for only the first, 4 for both. For example, report 0 with all salespeople and
        ' counter 12 gives Caso 2. The four tests exclude each other, so exactly one applies.
        Select Case CmbInforme.SelectedIndex
            Case 0, 1, 3 ' Ventas Cliente Comercial, Ventas por Tipo de Cliente, Ventas Fábrica caso Comercial-Contador
                If idComercial = -1 And idContador = -1 Then

                    Caso = 1 ' Todos

                End If
                If idComercial = -1 And idContador <> -1 Then

                    Caso = 2
                End If
                If idComercial <> -1 And idContador = -1 Then

                    Caso = 3
                End If
                If idComercial <> -1 And idContador <> -1 Then

                    Caso = 4
                End If
            ' Report 2 takes the supplier as its first filter and the client as its second.
            Case 2 ' Ventas cliente Fabrica
                If idProveedor = -1 And idCliente = -1 Then

                    Caso = 1 ' Todos

                End If
                If idProveedor = -1 And idCliente <> -1 Then

                    Caso = 2
                End If
                If idProveedor <> -1 And idCliente = -1 Then

                    Caso = 3
                End If
                If idProveedor <> -1 And idCliente <> -1 Then

                    Caso = 4
                End If
            ' Report 4 takes the second salesperson box and the province.
            Case 4 'Ventas Cliente Fabrica Provincia // comercial , Provincia

                If idComercial_2 = -1 And idProvincia = -1 Then

                    Caso = 1 ' Todos

                End If
                If idComercial_2 = -1 And idProvincia <> -1 Then

                    Caso = 2
                End If
                If idComercial_2 <> -1 And idProvincia = -1 Then

                    Caso = 3
                End If
                If idComercial_2 <> -1 And idProvincia <> -1 Then

                    Caso = 4
                End If

            ' Report 5 has a single supplier filter, so Caso is only 1 or 2.
            Case 5 ' Ventas Material Proveedor
                If idProveedor = -1 Then

                    Caso = 1 ' Todos

                Else
                    Caso = 2
                End If

        End Select

        ' Each call passes Caso, start date, end date, then the report's filter ids in the same
        ' order as in the Caso table.
        Select Case CmbInforme.SelectedIndex
            Case 0
                ' Report 0's procedure name is built from the form's Name, so renaming the form
                ' changes the procedure called.
                procedimiento = "PEA_" & Me.Name & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador
            Case 1
                procedimiento = "PEV_Tipo_Cliente " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador
            Case 2 ' Ventas Cliente Fabrica
                procedimiento = "PEV_Cliente_Fabrica " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idProveedor & ", " & idCliente
            Case 3 'Ventas Fábrica

                procedimiento = "PEV_Fabrica " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador
            Case 4 'Ventas Cliente Fábrica Provincia

                procedimiento = "PEV_Cliente_Fabrica_Provincia " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial_2 & ", " & idProvincia
            Case 5 'Ventas Material Proveedor

                procedimiento = "PEV_Ventas_Material_Proveedor " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idProveedor
        End Select
        ' NombreProc carries the EXEC text to the grid refresh, as on the Compras tab.
        NombreProc = "EXEC " & procedimiento
        RefrescarGrid()
        GV.BestFitColumns()
        GV.Columns("Seleccion").Visible = False
        ' Hides the id columns each report returns beside its descriptions; every name listed must
        ' exist in that report's result, or the lookup finds no column to hide.
        Select Case CmbInforme.SelectedIndex
            Case 0
                GV.Columns("idPersonal").Visible = False
                GV.Columns("idCliente").Visible = False
            Case 1
                GV.Columns("idPersonal").Visible = False
                GV.Columns("idTipCliente").Visible = False
                GV.Columns("idCfgContador").Visible = False
            Case 2
                GV.Columns("idPersonal").Visible = False
                GV.Columns("idProveedor").Visible = False
            Case 3
                GV.Columns("idPersonal").Visible = False
                GV.Columns("idProveedor").Visible = False
            Case 4
                GV.Columns("idPersonal").Visible = False
                GV.Columns("idProveedor").Visible = False
                GV.Columns("idTipProvincia").Visible = False
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Prints the report behind the clicked menu item: its Name is looked up in CfgInforme, whose
    ''' NombreInterno, RutaInforme and SQLValido give the report file, its folder and the procedure.
    ''' The procedure gets the same arguments as the last search, taken from the stored fields
    ''' rather than the filter boxes.
    ''' </summary>
    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked

        Dim condTipoInforme As String
        Dim DtInforme As New DataTable
        Try
            ' Single quotes in the item name are doubled so it stays inside the SQL literal.
            DtInforme = ngSQL.EjecutarSelect("SELECT * FROM CfgInforme WHERE NombreExterno='" & Replace(e.ClickedItem.Name, "'", "''") & "'")
            If DtInforme.Rows.Count > 0 Then

                Dim Nombreinfo As String = DtInforme.Rows(0).Item("NombreInterno").ToString
                Dim RutaInforme As String = DtInforme.Rows(0).Item("RutaInforme").ToString
                ' On Compras only the counter id follows the dates; Caso, the dates and idContador
                ' are those of the last search on either tab, since both search handlers write the
                ' same fields.
                If TabActual = "Compras" Then
                    condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idContador
                Else
                    ' Each branch mirrors the argument list of the grid query for the same index,
                    ' with SQLValido in place of the procedure name.
                    Select Case CmbInforme.SelectedIndex
                        Case 0
                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador
                        Case 1
                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador
                        Case 2


                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idProveedor & ", " & idCliente
                        Case 3
                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial & ", " & idContador


                        Case 4
                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idComercial_2 & ", " & idProvincia
                        Case 5
                            condTipoInforme = DtInforme.Rows(0).Item("SQLValido").ToString & " " & Caso & ", '" & FIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & FFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', " & idProveedor
                    End Select

                End If

                ' Imprimir runs the built text as the report's data query.
                Imprimir(RutaInforme, Nombreinfo, condTipoInforme)
            Else
                ' No CfgInforme row for this item name: the user is told the report is not
                ' registered and nothing prints.
                MessageBox.Show("El informe no fue dado de alta. Pongase en contacto con su agente.", "Estadísticas - Informes", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CmBtnImprimir_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' All-values option for the client filter, which feeds idCliente for report 2.
    ''' </summary>
    Private Sub RBAllClientes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllClientes.CheckedChanged
        Try
            If RBAllClientes.Checked = True Then
                RBUnCliente.Checked = False
                TxtIdCliente.Text = -1
                TxtDesCliente.Text = "TODOS"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBAllClientes_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Client search with its arguments (0 and 'Cliente') already in the procedure text; a
    ''' cancelled dialog falls back to all clients.
    ''' </summary>
    Private Sub RBUnCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBUnCliente.CheckedChanged
        Try
            If RBUnCliente.Checked = True Then
                Dim msg As String = "Buscar Cliente"
                Dim frmBuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.StoreProcedure, "PBuscar_cliente  0, 'Cliente'", msg, "Cliente")
                frmBuscar.ShowDialog(Me)
                If Not IsNothing(frmBuscar.FilaADevolver) Then
                    TxtIdCliente.Text = frmBuscar.FilaADevolver.Item(0).ToString
                    TxtDesCliente.Text = frmBuscar.FilaADevolver.Item(1).ToString
                Else
                    TxtIdCliente.Text = -1
                    TxtDesCliente.Text = "TODOS"
                End If
                frmBuscar.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBUnCliente_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
