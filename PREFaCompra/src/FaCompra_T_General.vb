' Prints purchase invoices through Crystal Reports and sends a supplier email, working from the
' supplier and invoice on the focused row of GV. A print menu click looks up the report's setup in
' CFGINFORME. For invoice reports it chooses a report file in the supplier's language with
' comprobarIdiomaDoc and builds an observations text with ObservacionesAlbaran. It then passes
' that text to the FacturaCompra_RPT stored procedure and binds the result to a new report window.
' All reads go through objNegFichas with read access.
Imports NEGGeneral
Imports NEGFichas
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Imports PREEnviarEmail
Imports PREFormTablaAdvGrid

Public Class FaCompra_T_General

    Dim objNegGeneral As New NEGGeneral.General
    Dim objNegFichas As New NEGFichas.General

    ''' <summary>
    ''' ObservacionesAlbaran declares its own local i, which hides this field inside that function.
    ''' </summary>
    Dim i As Integer

    Public Sub New()

        Try
            ' Llamada necesaria para el Diseñador de Windows Forms.
            InitializeComponent()

            ' InitializeComponent runs first; any exception from either step is only shown in a
            ' message box, so the form is still built.
            tipoFormulario = "financiero"

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The clicked item's Name is the report's internal name, and its Tag is the folder the report
    ''' file is loaded from.
    ''' </summary>
    Public Sub CmBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CmBtnImprimir.ItemClicked

        Dim sconsulta As String
        Dim sdocumento As String
        Dim dsDatos As New DataTable
        Dim dtiTable As New DataTable
        Dim filtro As String
        ' A new report window is created on every click; the Finally below disposes it when it is not shown.
        Dim crReport As New PREFormTablaAdvGrid.frmReport("cob")

        'Informes individuales 
        Try
            sdocumento = e.ClickedItem.Name
            filtro = e.ClickedItem.Tag

            crReport.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill

            'Chequeo si el informe depende del tipocfgcampo.
            dtiTable = objNegFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" & Replace(sdocumento, "'", "''") & "' AND idCfgcampo=" & Me.idCfgCampo & "", NEGGeneral.General.tipoAcceso.lectura)
            If dtiTable.Rows.Count > 0 Then
                ' Only type "2" does any work; type "1" and other types leave the report unshown,
                ' so the Finally disposes it.
                Select Case dtiTable.Rows(0).Item("idCfgTipInforme").ToString
                    Case Is = "1"

                    Case Is = "2" 'FACTURA

                        Select Case e.ClickedItem.Name.ToUpper
                            ' Matching is done on the upper-cased name, so only these exact names,
                            ' one with the ".rpt" extension and one without, print.
                            Case "FACTURACOMPRA.RPT", "FACTURACOMPRASINOBSERVACIONES"

                                sdocumento = comprobarIdiomaDoc(e.ClickedItem.Name)

                                'Ejecuto el SP para que me actualice y me devuelva los datos necesarios para el informe.
                                sconsulta = "Exec FacturaCompra_RPT '" & DevolveridTablaSeleccionada() & "' , '" & Replace(ObservacionesAlbaran(), "'", "''") & "'"

                                Try
                                    dsDatos = objNegFichas.EjecutarSelect(sconsulta, NEGGeneral.General.tipoAcceso.lectura)
                                    ' A Tag starting with "\\" is used as a full network path;
                                    ' otherwise it is added to the program folder, e.g.
                                    ' "\Informes\" gives DirectoryPath &
                                    ' "\Informes\FacturaCompra.rpt".
                                    If Strings.Left(filtro, 2) = "\\" Then
                                        crReport.reportDocument1.FileName = filtro + sdocumento
                                    Else
                                        crReport.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString + filtro + sdocumento
                                    End If

                                    crReport.reportDocument1.SetDataSource(dsDatos)
                                    crReport.CrystalReportViewer1.ReportSource = crReport.reportDocument1
                                    crReport.CrystalReportViewer1.Visible = True

                                    ' Setting MdiParent opens the report inside the same MDI
                                    ' container as this form; once shown it is no longer disposed
                                    ' below.
                                    crReport.MdiParent = Me.MdiParent
                                    crReport.Dock = System.Windows.Forms.DockStyle.Fill
                                    crReport.Show()
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End Try


                        End Select
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CmBtnImprimir_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Every path that fails or skips Show leaves the window hidden, so it is released
            ' here.
            If Not crReport.Visible Then crReport.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' With no proIdioma row, the generic name is returned. If the language description is
    ''' "ESPAÑOL", the generic name is also returned. Otherwise the name is "FacturaCompra" &amp;
    ''' SufInformes &amp; ".rpt", e.g. suffix "_EN" gives "FacturaCompra_EN.rpt". In that case the
    ''' clicked name is ignored, so both invoice variants load the same file.
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String)
        'esta funcion devuelve el documento que se va a imprimir en funcion del idioma 
        'del proveedor

        Dim tabla As DataTable
        Dim Idioma As Integer
        Dim idProveedor As String
        idProveedor = GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor")
        tabla = objNegFichas.EjecutarSelect("SELECT idIdiomaFac FROM proIdioma WHERE idProveedor =" & idProveedor, NEGGeneral.General.tipoAcceso.lectura)

        If tabla.Rows.Count < 1 Then
            comprobarIdiomaDoc = generico
            Exit Function
        Else
            Idioma = tabla.Rows(0).Item(0)
        End If

        Dim tabla2 As DataTable = objNegFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & Idioma, NEGGeneral.General.tipoAcceso.lectura)

        If tabla2.Rows(0).Item(0) = "ESPAÑOL" Then
            comprobarIdiomaDoc = generico
            Exit Function
        Else
            comprobarIdiomaDoc = "FacturaCompra" + tabla2.Rows(0).Item(1) + ".rpt"
        End If

    End Function

    ''' <summary>
    ''' Builds the invoice's own observations plus one line per distinct delivery-note observation,
    ''' each ending in CRLF. For example, "Urgent" with notes "A" and "B" gives
    ''' "Urgent\r\nA\r\nB\r\n".
    ''' </summary>
    Private Function ObservacionesAlbaran() As String
        Dim consulta As String
        Dim dt As New DataTable
        Dim i As Integer
        Dim TextoObserva As String = ""

        Try
            consulta = " SELECT Observaciones  FROM FACOMPRA    WHERE IDFACOMPRA=" & DevolveridTablaSeleccionada() & " "

            dt = objNegFichas.EjecutarSelect(consulta, NEGGeneral.General.tipoAcceso.lectura)

            If dt.Rows.Count > 0 Then
                If dt.Rows(0).Item(0).ToString <> "" Then
                    ' i has not been assigned yet and is 0, so this reads the same first row
                    ' tested above.
                    TextoObserva = dt.Rows(i).Item(0).ToString & vbCrLf
                End If
            End If

            ' DISTINCT works on the text itself, so notes with identical observations, or one note
            ' reached through several lines, add a single line.
            consulta = " SELECT DISTINCT (AlCompraCab.Observaciones)  FROM AlCompraCab INNER JOIN  AlCompraLin ON AlCompraCab.idAlCompraCab = AlCompraLin.idAlCompraCab LEFT OUTER JOIN  FaCompraLin ON AlCompraLin.idAlCompraLin = FaCompraLin.idAlCompraLin  WHERE FACOMPRALIN.IDFACOMPRA=" & DevolveridTablaSeleccionada() & " "

            dt = objNegFichas.EjecutarSelect(consulta, NEGGeneral.General.tipoAcceso.lectura)

            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    TextoObserva = TextoObserva & dt.Rows(i).Item(0).ToString & vbCrLf
                Next
            ElseIf TextoObserva = "" Then
                ' With no delivery-note rows and no invoice observations, the report gets
                ' just ".".
                TextoObserva = "."
            End If

            Return TextoObserva

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObservacionsAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On error the caller still gets ".", so the stored procedure is called with a
            ' non-empty text.
            Return "."
        End Try

    End Function
    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked

        Dim idProveedor As Integer
        Dim idFaCompra As Integer

        'FILTRAMOS SI TENEMOS O NO PROVEEDOR
        If GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor") Is Nothing OrElse GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor").ToString = "" Then

            MessageBox.Show("Ha seleccionado un presupuesto sin proveedor. El Albarán ha de tener proveedor poder utilizar estas herramientas.", "Comprobar Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            idProveedor = -1

        Else
            idProveedor = GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor")

        End If

        If idProveedor <> -1 Then

            Select Case e.ClickedItem.Name.ToUpper

                ' Only the email item is handled; other item names do nothing.
                Case "IENVIAREMAIL"

                    'enviar email al proveedor con los datos
                    If MessageBox.Show("¿Desea enviar un email con el presupuesto al proveedor?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        If GV.GetRowCellValue(GV.FocusedRowHandle, "idProveedor").ToString <> "" Then
                            idFaCompra = GV.GetRowCellValue(GV.FocusedRowHandle, "idFaCompra")
                            ' Only the constructor is called, with the invoice id, the "FaCompra"
                            ' kind and the supplier id; the instance is not used afterwards.
                            Dim envioEmail As New PREEnviarEmail.PREEnviarEmail(idFaCompra, "FaCompra", idProveedor)
                        End If
                    End If


            End Select
        End If


    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' Opens the utilities menu at the current mouse position rather than under the button.
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub
End Class
