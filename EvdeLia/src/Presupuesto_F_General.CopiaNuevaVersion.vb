' Adds to the presupuesto form the printing of its report in the client's language, a check that
' keeps one responsible person per presupuesto, and the creation of a new version of the current
' presupuesto. Printing runs the Presupuesto_RPT procedure for idTabla, picks the .rpt file
' through comprobarIdiomaDoc and shows it in a child window of MenuMDI. A new version is built in
' order: versionarCabecera inserts a copy of the header under the next free id with Version raised
' by one, and that id is then passed to each copy step so the copied rows hang off the new header.
' The inserts are assembled as text, with fechaSQL, textoSQL and numeroSQL turning values into
' literals that do not depend on the machine's culture.
Imports NEGGeneral
Imports NEGFichas

Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Every query and insert below except the cleanup delete goes through this object:
    ''' EjecutarSelect returns a DataTable and EjecutarSQL runs a statement without results.
    ''' </summary>
    Private NegFicha As NEGFichas.General

    ''' <summary>
    ''' The clicked item's Name is the .rpt file name and its Tag is the folder. Only the two
    ''' presupuesto report names, compared in upper case, do anything; any other item is ignored.
    ''' Errors, including those from the language lookup, end in a message box and no report window
    ''' opens.
    ''' </summary>
    Private Sub CmTBtnImprimir_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim dtsubInforme As New DataTable
        Dim infor As New frmReport("cob")

        Dim nombreIdioma As String = e.ClickedItem.Name
        Dim select_ As String
        Dim NombreRuta As String = e.ClickedItem.Tag  'aqui ira la ruta de la carpeta
        infor.CrystalReportViewer1.Dock = DockStyle.Fill

        Try
            Select Case e.ClickedItem.Name.ToUpper
                Case "PRESUPUESTO.RPT", "PRESUPUESTOSINOBSERVACIONES.RPT" 'En caso de ser el informe deseado, se carga
                    select_ = "Exec Presupuesto_RPT '" & idTabla & "'"
                    'comprobamos el lenguaje a travez de la tabla cliIdioma
                    nombreIdioma = comprobarIdiomaDoc(e.ClickedItem.Name)
                    ' comprobamos que exista el idioma en los datos a mostrar.
                    dtsubInforme = NegFicha.EjecutarSelect(select_)
                    ' A Tag starting with \\ is a network path and is used as is; any other Tag is
                    ' appended to the application folder, which has no trailing separator, so the
                    ' Tag must start with one, e.g. \Informes\ gives <app folder>\Informes\
                    ' followed by the file name.
                    if Left(NombreRuta,2)="\\" Then 'Se ha definido la ruta como UNC
                        infor.reportDocument1.FileName = NombreRuta & nombreIdioma
                    Else
                        infor.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & NombreRuta & nombreIdioma
                    End If
                    infor.reportDocument1.SetDataSource(dtsubInforme)
                    infor.CrystalReportViewer1.ReportSource = infor.reportDocument1
                    infor.CrystalReportViewer1.Visible = True
                    ' The report opens as a child of the main MDI window, and that window's button
                    ' strip is enabled.
                    infor.MdiParent = MenuMDI
                    infor.Dock = DockStyle.Fill
                    MenuMDI.krBotonesMDI.Enabled = True
                    infor.Show()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the generic name when the client id in text_2 is not numeric, the client has no
    ''' cliIdioma row, or the language description is ESPAÑOL; otherwise it returns Presupuesto plus
    ''' the language's SufInformes plus .rpt, whichever generic name was asked for. For example a
    ''' suffix of _X gives Presupuesto_X.rpt. Only the first cliIdioma row counts, and a language id
    ''' with no tipIdioma row throws, which the caller reports.
    ''' </summary>
    Private Function comprobarIdiomaDoc(ByVal generico As String)
        Dim sql As String
        Dim dtIdioma As DataTable

        ' guardamos la variable en el código para que ordene el rpt a imprimir de acuerdo al idioma del cliente
        Dim idcliente As String

        idcliente = text_2.Text
        If Not IsNumeric(idcliente) Then
            Return generico
        End If
        'Comprobamos en la tabla cliIdioma que exista algún idioma para ese cliente
        sql = "SELECT idIdiomaPres FROM cliIdioma WHERE idCliente =" & idcliente
        dtIdioma = NegFicha.EjecutarSelect(sql)
        Dim intidioma As Integer
        Dim selectTipIdioma As String
        Dim ruta As String
        Dim dttTipIdioma As DataTable

        If dtIdioma.Rows.Count < 1 Then
            ruta = generico
        Else
            intidioma = dtIdioma.Rows(0)(0)

            selectTipIdioma = "SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" & intidioma
            dttTipIdioma = NegFicha.EjecutarSelect(selectTipIdioma)

            If dttTipIdioma.Rows(0)(0) = "ESPAÑOL" Then
                ruta = generico
            Else
                ruta = "Presupuesto" + dttTipIdioma.Rows(0)(1) + ".rpt"
            End If
        End If

        Return ruta
    End Function

    ''' <summary>
    ''' The lower panel is collapsed when the tab page keyed by tablaRel carries -1 in its Tag and
    ''' shown for any other Tag; a failure while reading it ends in a message box.
    ''' </summary>
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            If Me.JTab.TabPages.Item(tablaRel).Tag = -1 Then
                Me.SplitContainer3.Panel2Collapsed = True
                Exit Sub
            End If

            Me.SplitContainer3.Panel2Collapsed = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' If PrePersonal already holds a responsible row for idTabla whose idPrePersonal differs from
    ''' the id in the grid's current row, ticking the box is undone with a message; only the first
    ''' row found is compared. Unticking fires this handler again, but then Checked is False and
    ''' nothing more is shown.
    ''' </summary>
    Private Sub chkprepersonal_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkprepersonal_3.CheckedChanged
        Dim sql As String
        Dim dtPrePersonal As New DataTable

        Try
            sql = " SELECT Responsable,idPrePersonal  " & _
                " FROM PrePersonal " & _
                " WHERE idPresupuesto=" & idTabla & _
                " AND RESPONSABLE=1"
            dtPrePersonal = NegFicha.EjecutarSelect(sql)
            If dtPrePersonal.Rows.Count > 0 Then
                If CType(dtPrePersonal.Rows(0)(0), Boolean) = True And dtPrePersonal.Rows(0)(1) <> TDBGrid1.Columns(0).CellText(TDBGrid1.Row) Then
                    If Me.chkprepersonal_3.Checked = True Then
                        MessageBox.Show("Ya existe un responsable asignado a este presupuesto", "Cambio de responsable", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.chkprepersonal_3.Checked = False
                    End If
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkprepersonal_3_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub text_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_5.TextChanged

    End Sub

    Private Sub Btn_NewVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_NewVer.Click
        ' For example, a version of 2 becomes 3, and an empty version counts as 0. This only changes the text box.
        Me.text_29.Text = Val(Me.text_29.Text) + 1
    End Sub

    Private Function copiarCabecera()

    End Function

    ''' <summary>
    ''' The new annex id is one more than the highest idPreAnexo in the table, e.g. 41 gives 42; an
    ''' empty table makes Rows(0) throw. When the presupuesto idTabla has no annex nothing is
    ''' written, and if it has several only the first row returned is copied under siguienteP.
    ''' </summary>
    Private Sub copiarAnexo(ByVal siguienteP As Integer)
        Dim dttPreAnexo As DataTable
        Dim dtrNuevoAnexo As DataRow
        Dim sqlSelect As String
        Dim sqlInsert As String
        Dim siguienteA As Integer
        Dim fecprevent As Date
        Dim fecrealpres As Date
        Dim fecentcli As Date
        Dim fecinival As Date
        Dim fecfinval As Date

        sqlSelect = "SELECT idPreAnexo FROM preAnexo ORDER BY idPreAnexo DESC"
        dttPreAnexo = NegFicha.EjecutarSelect(sqlSelect)
        siguienteA = dttPreAnexo.Rows(0)(0) + 1

        sqlSelect = "SELECT idPreAnexo, idPresupuesto, FechPrevEntrega, " & _
                "FechRealPres, FechEntregCli, FechIniVal, FechFinVal, " & _
                "idTipFirmReal, idTipFirmRev, idTipFirmAprob, Observaciones, " & _
                "Dirigido FROM preAnexo WHERE idPresupuesto=" & idTabla

        dttPreAnexo = NegFicha.EjecutarSelect(sqlSelect)
        If dttPreAnexo.Rows.Count < 1 Then
            Exit Sub
        Else
            dtrNuevoAnexo = dttPreAnexo.Rows(0)
        End If

        'Acondiciono las fechas
        If IsDBNull(dtrNuevoAnexo(2)) = True Then
            ' A null date is written as 1 January 1900 rather than NULL; with day and month both
            ' 01, this text parses to the same date under any culture.
            fecprevent = CDate("01/01/1900")
        Else
            fecprevent = CDate(dtrNuevoAnexo(2))
        End If

        If IsDBNull(dtrNuevoAnexo(3)) = True Then
            fecrealpres = CDate("01/01/1900")
        Else
            fecrealpres = CDate(dtrNuevoAnexo(3))
        End If

        If IsDBNull(dtrNuevoAnexo(4)) = True Then
            fecentcli = CDate("01/01/1900")
        Else
            fecentcli = CDate(dtrNuevoAnexo(4))
        End If

        If IsDBNull(dtrNuevoAnexo(5)) = True Then
            fecinival = CDate("01/01/1900")
        Else
            fecinival = CDate(dtrNuevoAnexo(5))
        End If

        If IsDBNull(dtrNuevoAnexo(6)) = True Then
            fecfinval = CDate("01/01/1900")
        Else
            fecfinval = CDate(dtrNuevoAnexo(6))
        End If

        ' Values follow the column order of the SELECT above: dates through fechaSQL, ids through
        ' numeroSQL and text through textoSQL, so a null id or text stays NULL in the copy.
        sqlInsert = "INSERT INTO PreAnexo ( idPreAnexo, idPresupuesto, " & _
                "FechPrevEntrega, FechRealPres, FechEntregCli, " & _
                "FechIniVal, FechFinVal, idTipFirmReal, idTipFirmRev, " & _
                "idTipFirmAprob, Observaciones, Dirigido ) " & _
                "VALUES(  " & _
                siguienteA & ", " & " " & siguienteP & ", " & _
                " " & fechaSQL(fecprevent) & ", " & " " & fechaSQL(fecrealpres) & ", " & _
                " " & fechaSQL(fecentcli) & ", " & " " & fechaSQL(fecinival) & ", " & _
                " " & fechaSQL(fecfinval) & ", " & " " & numeroSQL(dtrNuevoAnexo(7)) & ", " & _
                " " & numeroSQL(dtrNuevoAnexo(8)) & ", " & " " & numeroSQL(dtrNuevoAnexo(9)) & ", " & _
                textoSQL(dtrNuevoAnexo(10)) & ", " & textoSQL(dtrNuevoAnexo(11)) & ") "
        NegFicha.EjecutarSQL(sqlInsert)
    End Sub

    ''' <summary>
    ''' The form needs a value in text_0 and a stored presupuesto whose NumOficial equals text_1,
    ''' with apostrophes doubled for the query. The header is written first because every copy step
    ''' takes its new id, and text_5 becomes CERRADO only when all steps finish.
    ''' </summary>
    Private Sub Btn_NuevaVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_NuevaVersion.Click
        Dim dtt_cabecera As DataTable
        Dim entero As Integer

        If Me.text_0.Text = "" Then
            MsgBox("Para poder generar otra versión del presupuesto ha de asignarle un número de presupuesto y guardarlo primero.", MsgBoxStyle.Information, "Error Nueva Versión")
            Exit Sub
        End If

        dtt_cabecera = NegFicha.EjecutarSelect("SELECT * FROM presupuesto WHERE NumOficial='" & Replace(Me.text_1.Text, "'", "''") & "'")
        If dtt_cabecera.Rows.Count < 1 Then
            MsgBox("Para poder generar otra versión del presupuesto ha de asignarle un número de presupuesto y guardarlo primero.", MsgBoxStyle.Information, "Error Nueva Versión")
            Exit Sub
        Else
            Try
                'Primero obtenemos el siguiente
                entero = versionarCabecera()
                copiarAnexo(entero)
                copiarLineas(entero)
                copiarTransporte(entero)
                copiarPersonal(entero)
                Me.text_5.Text = "CERRADO"
            Catch ex As Exception
                ' The header insert is the last step of versionarCabecera, so entero is nonzero
                ' only once the new header row exists; a failure before that leaves nothing to
                ' delete.
                MessageBox.Show(ex.Message, "Btn_NuevaVersion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' A version whose header was written is removed, and what was copied under it goes with it.
                If entero <> 0 Then
                    Dim con As New DATConSQLServer.ConexionSQLSERVER
                    con.AgregarParametro("id", entero)
                    con.EjecutarSQL("DELETE FROM Presupuesto WHERE idPresupuesto = @id")
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Inserts a copy of the idTabla header and returns its new idPresupuesto, one more than the
    ''' highest present. The 31 columns are read and written in the same order, so dtr_cabecera(i)
    ''' feeds the i-th value, with index 0 replaced by the new id. NumOficial is copied unchanged,
    ''' so the new version keeps the same official number, and Version goes up by one, e.g. 2 gives
    ''' 3 and NULL gives 1.
    ''' </summary>
    Private Function versionarCabecera()
        Dim dtt_cabecera As DataTable
        Dim dtr_cabecera As DataRow
        Dim sql_cabecera As String
        Dim inst_cabecera As String
        Dim siguienteP As Integer
        Dim fechafac As Date
        Dim fechaval As Date
        Dim version As Integer
        dtt_cabecera = NegFicha.EjecutarSelect("SELECT idPresupuesto FROM presupuesto ORDER BY idPresupuesto DESC")
        siguienteP = dtt_cabecera.Rows(0)(0) + 1
        sql_cabecera = "SELECT idPresupuesto, NumOficial, " & _
        "idCliente, Nombre, RazonSocial, idTipEstadoPresupuesto, " & _
        "idTipFormaPago, idCnPago, Observaciones, SubTotal, " & _
        "DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, " & _
        "RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, " & _
        "Total, idCfgContador, Fecha, idCliDomicilio, Direccion, Poblacion, Provincia, CP, " & _
        "DescProPagoPor, DescProPagoEur, Version, FechaValidez FROM presupuesto WHERE idPresupuesto=" & idTabla
        dtt_cabecera = NegFicha.EjecutarSelect(sql_cabecera)
        ' Rows(0) throws if idTabla has no row; the caller catches it before anything is written.
        dtr_cabecera = dtt_cabecera.Rows(0)

        If IsDBNull(dtr_cabecera(21)) = True Then
            fechafac = CDate("01/01/1900")
        Else
            fechafac = CDate(dtr_cabecera(21))
        End If

        If IsDBNull(dtr_cabecera(30)) = True Then
            fechaval = CDate("01/01/1900")
        Else
            fechaval = CDate(dtr_cabecera(30))
        End If

        If IsDBNull(dtr_cabecera(29)) = True Then
            version = 0
        Else
            version = CInt(dtr_cabecera(29))
        End If


        inst_cabecera = "INSERT INTO Presupuesto ( idPresupuesto, NumOficial, " & _
        "idCliente, Nombre, RazonSocial, idTipEstadoPresupuesto, " & _
        "idTipFormaPago, idCnPago, Observaciones, SubTotal, " & _
        "DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, " & _
        "RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, " & _
        "Total, idCfgContador, Fecha, idCliDomicilio, Direccion, Poblacion, Provincia, CP, " & _
        "DescProPagoPor, DescProPagoEur, Version, FechaValidez ) " & _
        "VALUES(  " & siguienteP & ", " & textoSQL(dtr_cabecera(1)) & ", " & " " & numeroSQL(dtr_cabecera(2)) & ", " & textoSQL(dtr_cabecera(3)) & ", " & _
        textoSQL(dtr_cabecera(4)) & ", " & " " & numeroSQL(dtr_cabecera(5)) & ", " & " " & numeroSQL(dtr_cabecera(6)) & ", " & _
        " " & numeroSQL(dtr_cabecera(7)) & ", " & textoSQL(dtr_cabecera(8)) & ", " & " " & numeroSQL(dtr_cabecera(9)) & ", " & _
        " " & numeroSQL(dtr_cabecera(10)) & ", " & " " & numeroSQL(dtr_cabecera(11)) & ", " & " " & numeroSQL(dtr_cabecera(12)) & ", " & " " & numeroSQL(dtr_cabecera(13)) & ", " & _
        " " & numeroSQL(dtr_cabecera(14)) & ", " & " " & numeroSQL(dtr_cabecera(15)) & ", " & " " & numeroSQL(dtr_cabecera(16)) & ", " & " " & numeroSQL(dtr_cabecera(17)) & ", " & " " & numeroSQL(dtr_cabecera(18)) & ", " & _
        " " & numeroSQL(dtr_cabecera(19)) & ", " & " " & numeroSQL(dtr_cabecera(20)) & ", " & " " & fechaSQL(fechafac) & ", " & " " & numeroSQL(dtr_cabecera(22)) & ", " & textoSQL(dtr_cabecera(23)) & ", " & _
        textoSQL(dtr_cabecera(24)) & ", " & textoSQL(dtr_cabecera(25)) & ", " & textoSQL(dtr_cabecera(26)) & ", " & " " & numeroSQL(dtr_cabecera(27)) & ", " & _
        " " & numeroSQL(dtr_cabecera(28)) & ", " & " " & version + 1 & ", " & " " & fechaSQL(fechaval) & ")"
        NegFicha.EjecutarSQL(inst_cabecera)
        Return siguienteP
    End Function

    ''' <summary>
    ''' Example: 1 January 1900 becomes '19000101 00:00:00'. SQL Server reads this unseparated form
    ''' the same way whatever its language or date format setting.
    ''' </summary>
    Private Function fechaSQL(ByVal fecha As Date) As String
        Return "'" & fecha.ToString("yyyyMMdd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'"
    End Function

    ''' <summary>
    ''' Each apostrophe is doubled inside the quotes, e.g. l'eau becomes 'l''eau'; a database null
    ''' becomes the bare word NULL.
    ''' </summary>
    Private Function textoSQL(ByVal valor As Object) As String
        If IsDBNull(valor) Then Return "NULL"
        Return "'" & Replace(CStr(valor), "'", "''") & "'"
    End Function

    ''' <summary>
    ''' The number is written without quotes using the invariant culture, so a decimal shown as 12,5
    ''' on a Spanish-culture machine still comes out as 12.5; a database null becomes NULL.
    ''' </summary>
    Private Function numeroSQL(ByVal valor As Object) As String
        If IsDBNull(valor) Then Return "NULL"
        Return Convert.ToString(valor, System.Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
