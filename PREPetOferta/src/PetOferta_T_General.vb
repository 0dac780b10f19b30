' Prints supplier offer-request reports with Crystal Reports from a table form, in one Crystal
' viewer window per supplier. A click on a print menu item looks up the current user's nick and
' asks imprimir how many suppliers are filled in on the first line of the selected request. For
' each of those suppliers, up to four, it runs the PeticionOferta_RPT procedure, loads the report
' file named by the clicked item and shows the result. The item's Name gives the report file name,
' with "1." swapped for the supplier number, and its Tag gives the folder. Windows that were never
' shown are closed and disposed at the end.
Imports System
Imports system.Data
Imports System.Data.SqlClient
Imports NEGGeneral.General
Imports PREFormTablaAdvGrid.frmTabla
Imports CrystalDecisions.CrystalReports.Engine


Public Class PetOferta_T_General : Inherits PREFormTablaAdvGrid.frmTabla

#Region "Declaraciones"
    ''' <summary>
    ''' One business-layer object runs every query in this class: the user lookup against the
    ''' configuration database and the line and report queries against the company database, each
    ''' returning a DataTable.
    ''' </summary>
    Dim NegFicha As NEGFichas.General = New NEGFichas.General
#End Region

#Region "Metodos Generales"
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
            ' Set only after the designer setup succeeds, so a failed InitializeComponent leaves
            ' it unset.
            tipoFormulario = "normal"

        Catch ex As Exception
            ' The error is only displayed, so the constructor still completes and the form is
            ' created even when designer setup failed.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Drives printing for the clicked menu item: the item's Name must hold a report file name
    ''' containing "1." and its Tag must hold the folder. A Tag of Nothing makes Tag.ToString throw,
    ''' which the Catch below reports.
    ''' </summary>
    Sub CmBtnImprimir_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked
        ' Four viewer windows are created up front, one per possible supplier slot; a run with n
        ' suppliers uses the first n, and the Finally block disposes whichever were not shown.
        Dim rptParaDocCrystal As New PREFormTablaAdvGrid.frmReport("cob")
        Dim rptParaDocCrystal1 As New PREFormTablaAdvGrid.frmReport("AAA")
        Dim rptParaDocCrystal2 As New PREFormTablaAdvGrid.frmReport("cob")
        Dim rptParaDocCrystal3 As New PREFormTablaAdvGrid.frmReport("cob")
        Dim DatosReport As New DataTable
        Dim fichero, valorsql, ruta As String
        
        Dim i As Integer
            Dim tblCFGUsuario As DataTable
        Dim nickUsu As String
        Try
            ' Reads the logged-in user's row from the configuration database to get the nick
            ' passed to the report procedure.
            tblCFGUsuario = NegFicha.EjecutarSelect("SELECT * FROM CODE_DESARROLLO_CS.DBO.CFGUSUARIO WHERE IDCFGUSUARIO=" & idUsuario, tipoAcceso.Configuracion)

            ' With no matching user row, "---" is sent as the nick so the procedure call still has
            ' three arguments.
            If tblCFGUsuario.Rows.Count > 0 Then
                nickUsu = tblCFGUsuario.Rows(0).Item("NICK").ToString

            Else
                nickUsu = "---"
            End If


            ' imprimir returns 1 to 4 for the supplier count, 5 when every slot is empty and 6
            ' when the request has no lines. It returns 0 when it fails or the slots are not
            ' filled in order, and 6 and 0 match no Case, so nothing is printed.
            Select Case imprimir() 'entramos en la funcion q decide cuantos informes se van a imprimir
                Case 1 'informe generico

                    fichero = e.ClickedItem.Name
                    ruta = e.ClickedItem.Tag.ToString
                    rptParaDocCrystal.CrystalReportViewer1.Dock = DockStyle.Fill

            ' Replacing "1." with "1." leaves the Name as it is, which is the same file name the
            ' loops below produce for i = 1.
            fichero = Replace(e.ClickedItem.Name, "1.", "1.")
            ' Builds the procedure call from the selected request id, the slot name and the nick,
            ' with quotes doubled so a nick such as O'Neil stays inside its literal. For id 15 and
            ' nick ana this gives Exec PeticionOferta_RPT '15',  'Proveedor1',  'ana'.
            valorsql = "Exec PeticionOferta_RPT " & "'" & DevolveridTablaSeleccionada() & "',  '" & "Proveedor1" & "',  '" & Replace(nickUsu, "'", "''") & "' "
            DatosReport = NegFicha.EjecutarSelect(valorsql, tipoAcceso.Empresa)


            ' A folder starting with "\\" is a network path and is used as it stands. Any other
            ' Tag is appended to the executable's folder, so it must start with a separator:
            ' "\Informes\" gives C:\App\Informes\ followed by the file name.
            If Strings.Left(ruta, 2) = "\\" Then
                rptParaDocCrystal.reportDocument1.FileName() = ruta & fichero

            Else
                rptParaDocCrystal.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

            End If

                    ' The data is bound before the viewer gets its source. The window then becomes
                    ' an MDI child of this form's parent, fills it and is shown, which also keeps
                    ' it out of the disposal in Finally.
                    rptParaDocCrystal.reportDocument1.SetDataSource(DatosReport)
                    rptParaDocCrystal.CrystalReportViewer1.ReportSource = rptParaDocCrystal.reportDocument1
                    rptParaDocCrystal.CrystalReportViewer1.Visible = True
                    rptParaDocCrystal.MdiParent = Me.MdiParent
                    rptParaDocCrystal.Dock = DockStyle.Fill
                    rptParaDocCrystal.Show()

                Case 2
                    ' Each pass reruns the procedure for supplier slot i and loads file i. For
                    ' Name PetOfertaProv1.rpt and i = 2, this loads PetOfertaProv2.rpt with
                    ' 'Proveedor2'. Replace changes every "1." in the Name, so the Name should
                    ' contain it only once.
                    For i = 1 To 2
                        fichero = e.ClickedItem.Name
                        ruta = e.ClickedItem.Tag.ToString
                        rptParaDocCrystal.CrystalReportViewer1.Dock = DockStyle.Fill

                        fichero = Replace(e.ClickedItem.Name, "1.", i & ".")
                        valorsql = "Exec PeticionOferta_RPT " & "'" & DevolveridTablaSeleccionada() & "',  '" & "Proveedor" & i & "',  '" & Replace(nickUsu, "'", "''") & "' "
                        DatosReport = NegFicha.EjecutarSelect(valorsql, tipoAcceso.Empresa)

                        ' Supplier i goes to its own window: 1 to rptParaDocCrystal and 2 to
                        ' rptParaDocCrystal1. Cases 3 and 4 continue this with rptParaDocCrystal2
                        ' and rptParaDocCrystal3, so each report stays open side by side.
                        Select Case i
                            Case 1

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal.CrystalReportViewer1.ReportSource = rptParaDocCrystal.reportDocument1
                                rptParaDocCrystal.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal.MdiParent = Me.MdiParent
                                rptParaDocCrystal.Dock = DockStyle.Fill
                                rptParaDocCrystal.Show()

                            Case 2

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal1.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal1.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal1.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal1.CrystalReportViewer1.ReportSource = rptParaDocCrystal1.reportDocument1
                                rptParaDocCrystal1.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal1.MdiParent = Me.MdiParent
                                rptParaDocCrystal1.Dock = DockStyle.Fill
                                rptParaDocCrystal1.Show()


                        End Select


                    Next i
                ' Same steps as the two-supplier case, extended to a third report in
                ' rptParaDocCrystal2.
                Case 3
                    For i = 1 To 3
                        fichero = e.ClickedItem.Name
                        ruta = e.ClickedItem.Tag.ToString
                        rptParaDocCrystal.CrystalReportViewer1.Dock = DockStyle.Fill

                        fichero = Replace(e.ClickedItem.Name, "1.", i & ".")
                        valorsql = "Exec PeticionOferta_RPT " & "'" & DevolveridTablaSeleccionada() & "',  '" & "Proveedor" & i & "',  '" & Replace(nickUsu, "'", "''") & "' "
                        DatosReport = NegFicha.EjecutarSelect(valorsql, tipoAcceso.Empresa)

                        Select Case i
                            Case 1

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal.CrystalReportViewer1.ReportSource = rptParaDocCrystal.reportDocument1
                                rptParaDocCrystal.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal.MdiParent = Me.MdiParent
                                rptParaDocCrystal.Dock = DockStyle.Fill
                                rptParaDocCrystal.Show()

                            Case 2

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal1.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal1.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal1.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal1.CrystalReportViewer1.ReportSource = rptParaDocCrystal1.reportDocument1
                                rptParaDocCrystal1.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal1.MdiParent = Me.MdiParent
                                rptParaDocCrystal1.Dock = DockStyle.Fill
                                rptParaDocCrystal1.Show()

                            Case 3
                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal2.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal2.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal2.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal2.CrystalReportViewer1.ReportSource = rptParaDocCrystal2.reportDocument1
                                rptParaDocCrystal2.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal2.MdiParent = Me.MdiParent
                                rptParaDocCrystal2.Dock = DockStyle.Fill
                                rptParaDocCrystal2.Show()


                        End Select


                    Next i
                ' Same steps again for four suppliers, using all four windows; imprimir never
                ' returns more than 4.
                Case 4
                    For i = 1 To 4
                        fichero = e.ClickedItem.Name
                        ruta = e.ClickedItem.Tag.ToString
                        rptParaDocCrystal.CrystalReportViewer1.Dock = DockStyle.Fill

                        fichero = Replace(e.ClickedItem.Name, "1.", i & ".")
                        valorsql = "Exec PeticionOferta_RPT " & "'" & DevolveridTablaSeleccionada() & "',  '" & "Proveedor" & i & "',  '" & Replace(nickUsu, "'", "''") & "' "
                        DatosReport = NegFicha.EjecutarSelect(valorsql, tipoAcceso.Empresa)

                        Select Case i
                            Case 1

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal.CrystalReportViewer1.ReportSource = rptParaDocCrystal.reportDocument1
                                rptParaDocCrystal.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal.MdiParent = Me.MdiParent
                                rptParaDocCrystal.Dock = DockStyle.Fill
                                rptParaDocCrystal.Show()

                            Case 2

                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal1.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal1.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal1.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal1.CrystalReportViewer1.ReportSource = rptParaDocCrystal1.reportDocument1
                                rptParaDocCrystal1.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal1.MdiParent = Me.MdiParent
                                rptParaDocCrystal1.Dock = DockStyle.Fill
                                rptParaDocCrystal1.Show()

                            Case 3
                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal2.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal2.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal2.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal2.CrystalReportViewer1.ReportSource = rptParaDocCrystal2.reportDocument1
                                rptParaDocCrystal2.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal2.MdiParent = Me.MdiParent
                                rptParaDocCrystal2.Dock = DockStyle.Fill
                                rptParaDocCrystal2.Show()

                            Case 4
                                If Strings.Left(ruta, 2) = "\\" Then
                                    rptParaDocCrystal3.reportDocument1.FileName() = ruta & fichero

                                Else
                                    rptParaDocCrystal3.reportDocument1.FileName() = My.Application.Info.DirectoryPath.ToString & ruta & fichero

                                End If
                                rptParaDocCrystal3.reportDocument1.SetDataSource(DatosReport)
                                rptParaDocCrystal3.CrystalReportViewer1.ReportSource = rptParaDocCrystal3.reportDocument1
                                rptParaDocCrystal3.CrystalReportViewer1.Visible = True
                                rptParaDocCrystal3.MdiParent = Me.MdiParent
                                rptParaDocCrystal3.Dock = DockStyle.Fill
                                rptParaDocCrystal3.Show()

                        End Select


                    Next i
                ' Every supplier slot on the first line is empty, so there is nothing to print.
                Case 5

                    MessageBox.Show("No hay proveedores asociados a esta peticion de oferta.", "Petición de oferta - Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Return still runs the Finally block, which disposes all four unused windows.
                    Return


            End Select
        Catch ex As Exception
            ' Any failure, such as a failed query, a missing report file or a Tag of Nothing, is
            ' only reported. Windows already shown stay open: if supplier 3 fails in the
            ' four-supplier case, windows 1 and 2 remain and 3 and 4 are disposed.
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            ' Only windows whose Visible is False, the ones never shown, are closed and disposed
            ' along with their report documents. Shown windows keep their documents.
            For Each rpt As PREFormTablaAdvGrid.frmReport In New PREFormTablaAdvGrid.frmReport() {rptParaDocCrystal, rptParaDocCrystal1, rptParaDocCrystal2, rptParaDocCrystal3}
                If Not rpt.Visible Then
                    rpt.reportDocument1.Close()
                    rpt.reportDocument1.Dispose()
                    rpt.Dispose()
                End If
            Next
        End Try

    End Sub

    ''' <summary>
    ''' Counts the suppliers on the selected offer request by reading the four supplier id columns
    ''' of the first line returned. Slots must be filled in order from the first one.
    ''' </summary>
    Private Function imprimir() As Integer
        Dim retorno As Integer
        Dim tblPetOfertaLin As New DataTable
        Try
            'comprobamos q numero de proveedores hay en la peticion de oferta
            tblPetOfertaLin = NegFicha.EjecutarSelect("SELECT * FROM PetOfertaLin WHERE idPetOferta=" & DevolveridTablaSeleccionada, tipoAcceso.Empresa)

            ' Only Rows(0) is examined, so supplier columns on any other lines of the same request
            ' have no effect on the count.
            If tblPetOfertaLin.Rows.Count > 0 Then
                Dim proveedor1 As Integer
                ' A DBNull slot counts as 0, so an empty slot and a stored id of 0 are treated the
                ' same. Non-null values are converted to Integer on assignment.
                If IsDBNull(tblPetOfertaLin.Rows(0).Item("idProveedor1")) Then
                    proveedor1 = 0
                Else
                    proveedor1 = tblPetOfertaLin.Rows(0).Item("idProveedor1")

                End If
                Dim proveedor2 As Integer
                If IsDBNull(tblPetOfertaLin.Rows(0).Item("idProveedor2")) Then
                    proveedor2 = 0
                Else
                    proveedor2 = tblPetOfertaLin.Rows(0).Item("idProveedor2")

                End If
                Dim proveedor3 As Integer
                If IsDBNull(tblPetOfertaLin.Rows(0).Item("idProveedor3")) Then
                    proveedor3 = 0
                Else
                    proveedor3 = tblPetOfertaLin.Rows(0).Item("idProveedor3")

                End If
                Dim proveedor4 As Integer
                If IsDBNull(tblPetOfertaLin.Rows(0).Item("idProveedor4")) Then
                    proveedor4 = 0
                Else
                    proveedor4 = tblPetOfertaLin.Rows(0).Item("idProveedor4")

                End If


                ' Each branch needs a gap-free run of filled slots from slot 1. For ids 5, 8, 0, 0
                ' the result is 2. For 5, 0, 8, 0 no branch matches and retorno stays 0, so the
                ' caller prints nothing.
                If proveedor1 <> 0 And proveedor2 = 0 And proveedor3 = 0 And proveedor4 = 0 Then
                    'solo hay 1 proveedor
                    retorno = 1
                ElseIf proveedor1 <> 0 And proveedor2 <> 0 And proveedor3 = 0 And proveedor4 = 0 Then
                    'hay 2 proveedores
                    retorno = 2
                ElseIf proveedor1 <> 0 And proveedor2 <> 0 And proveedor3 <> 0 And proveedor4 = 0 Then
                    'hay 3 proveedores
                    retorno = 3
                ElseIf proveedor1 <> 0 And proveedor2 <> 0 And proveedor3 <> 0 And proveedor4 <> 0 Then
                    'hay 4 proveedores
                    retorno = 4

                ElseIf proveedor1 = 0 And proveedor2 = 0 And proveedor3 = 0 And proveedor4 = 0 Then
                    ' 5 tells the caller to show its no-suppliers message instead of printing.
                    retorno = 5
                End If
            Else
                'la peticion no tiene lineas
                MessageBox.Show("Esta petición de oferta no tiene líneas", "Petición Ofertas - Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' 6 matches no Case in the caller, so this message is the only feedback the user
                ' sees.
                retorno = 6
            End If

            ' This assignment is skipped if anything above throws, so the function then returns
            ' the Integer default of 0.
            imprimir = retorno
        Catch ex As Exception
            ' Reporting the error here and returning 0 means the caller's Select matches no Case
            ' and shows no second message.
            MessageBox.Show(ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally

        End Try
    End Function

#End Region

End Class
