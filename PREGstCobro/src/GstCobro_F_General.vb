' A payment-record form that links a customer, one of their bank accounts, a bank configuration
' and a sales invoice by filling paired text fields from database lookups. Search buttons open a
' picker dialog with a query chosen per button, and the chosen id and description go into the
' matching fields. Some picks trigger a follow-up lookup: a customer brings in their default bank,
' and an invoice brings in its official number, date and total. The invoice and customer-bank
' searches need the customer id in text_6 first. Every method catches its exceptions and shows the
' message in a dialog.
Imports PREFormFichaSimple
Imports CLPTextBox
Imports CLPLabel
Imports CLPDateTimePicker
Imports CLPComboBox

Public Class GstCobro_F_General
    Inherits FormFichaSimple

    ''' <summary>
    ''' ultimoBoton starts as a new, unnamed button, and the Activated handler reads its Name.
    ''' </summary>
    Private negocioGeneral As New NEGGeneral.General(), ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton()
    ''' <summary>
    ''' NegFicha runs every select in this form and reloads combos after a new table entry.
    ''' </summary>
    Private NegFicha As New NEGFichas.General()

    ''' <summary>
    ''' Finds the customer's bank row flagged PREDETERMINADO = 1 and copies its id to text_9 and its
    ''' bank type to text_10. If there is no such row, it only shows a message naming the customer
    ''' from text_8, and both fields keep their values. An empty text_6 does nothing.
    ''' </summary>
    Private Sub BancoPredeterminadoCliente()
        Dim tbBanco As New DataTable()
        Try
            If (Me.text_6.Text <> "") Then
                ' CLng runs before concatenation, so a non-numeric text_6 throws into the Catch
                ' and the query is never sent. If several rows match, only the first is used.
                tbBanco = NegFicha.EjecutarSelect(" SELECT CLIBANCO.IDCLIBANCO,TIPBANCO.DESTIPBANCO " & _
            " FROM CLIBANCO LEFT OUTER JOIN  TIPBANCO ON CLIBANCO.IDTIPBANCO = TIPBANCO.IDTIPBANCO " & _
            " WHERE (PREDETERMINADO = 1) AND (IDCLIENTE = " & CLng(Me.text_6.Text).ToString() & ")", NEGGeneral.General.tipoAcceso.Seleccionar)
                If tbBanco.Rows.Count > 0 Then
                    ' CInt and then CStr turn the database value into plain digits, so an id of 42
                    ' becomes "42".
                    Me.text_9.Text = CStr(CInt(tbBanco.Rows(0)(0)))
                    Me.text_10.Text = tbBanco.Rows(0)(1).ToString()
                Else
                    MessageBox.Show("El Cliente " & Me.text_8.Text & vbCrLf & " No tiene ningún Banco como predeterminado", "BancoPredeterminadoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BancoPredeterminadoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills text_17 with the bank type description of the configuration whose id is in text_11. An
    ''' empty text_11 does nothing.
    ''' </summary>
    Private Sub NombreCfgBanco()
        Dim tbCfgBanco As New DataTable()
        Try
            If (Me.text_11.Text <> "") Then
                tbCfgBanco = NegFicha.EjecutarSelect(" SELECT DESTIPBANCO " & _
                " FROM  CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco " & _
                " WHERE ( CfgBanco.idCfgBanco = " & CLng(text_11.Text).ToString() & ")", NEGGeneral.General.tipoAcceso.Seleccionar)
                ' There is no row-count check here. If the id matches no row, Rows(0) throws, the
                ' Catch shows the message, and text_17 keeps its value.
                Me.text_17.Text = tbCfgBanco.Rows(0)(0).ToString() 'INTRODUZCA EL INDICE DE LA COLUMNA DONDE 
                'ESTA EL VALOR (DESTIPBANCO) VISTO EN LA SELECT DE ARRIBA
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NombreCfgBanco", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' An empty amount becomes "0". The text is then parsed with the current culture and rewritten
    ''' with group separators and two decimals, so with "," as the group separator and "." as the
    ''' decimal separator, "1234.5" becomes "1,234.50". Text that cannot be parsed shows a message
    ''' and is left unchanged.
    ''' </summary>
    Private Sub ValorInicial()
        Try
            If (text_13.Text = "") Then
                text_13.Text = "0"

            End If
            Dim miValor As Double = CDbl(text_13.Text)
            text_13.Text = miValor.ToString("#,##0.00")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ValorInicial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the invoice whose id is in text_1. It writes the official number to text_15, the
    ''' date to text_2 and the total to text_16, formatted the same way as ValorInicial. When no row
    ''' is found, these fields are left untouched.
    ''' </summary>
    Private Sub NumOficialFaVenta()
        Dim tbNumFaVenta As New DataTable()

        Try
            If (Me.text_1.Text <> "") Then
                tbNumFaVenta = NegFicha.EjecutarSelect(" SELECT NUMOFICIAL,TOTAL,FECHA" & _
            " FROM FAVENTA " & _
            " WHERE (IDFAVENTA = " & CLng(Me.text_1.Text).ToString() & ")", NEGGeneral.General.tipoAcceso.Seleccionar)
                If tbNumFaVenta.Rows.Count > 0 Then
                    ' The indices follow the SELECT order: 0 is NUMOFICIAL, 1 is TOTAL and 2 is
                    ' FECHA.
                    text_15.Text = tbNumFaVenta.Rows(0)(0).ToString
                    text_2.Text = tbNumFaVenta.Rows(0)(2).ToString

                    Dim miTotal As Double = CDbl((tbNumFaVenta.Rows(0)(1)))
                    text_16.Text = miTotal.ToString("#,##0.00")

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NumOficialFaVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ContRegCalidad_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ' abiertoDesdeBusqueda is cleared only when it is set and ultimoBoton has a non-empty
            ' Name.
            If abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
                abiertoDesdeBusqueda = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ContRegCalidad_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the combo context menu. The source combo's CbBuscarEntidad names a table, and the id
    ''' and description columns are "id" and "des" plus that name, so "TipBanco" gives "idTipBanco"
    ''' and "desTipBanco". Items other than NuevoMenuItem do nothing.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim cbCombo As New CLPComboBox.ComboBoxEx
        Try
            ' If the menu was opened on a control that is not a ComboBoxEx, this cast throws and
            ' the Catch shows the message.
            Dim tabla As String = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
            Dim id As String = "id" & tabla
            Dim des As String = "des" & tabla
            cbCombo = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim consulta As String = "SELECT *  FROM " & tabla & ""

            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    Dim frm As New PREFormTablaTipo.FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)
                    frm.ShowInTaskbar = False
                    frm.Dock = DockStyle.Fill
                    frm.Owner = Me
                    frm.ShowDialog()
                    frm.Dispose()
                    ' The combo is reloaded after the modal dialog closes, so entries added there
                    ' show up right away.
                    Me.NegFicha.CargarCombo(tabla, id, des, 0, cbCombo, NEGGeneral.General.tipoConsulta.Tabla, NEGGeneral.General.tipoAcceso.Seleccionar)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs in two phases. The first builds the query for the clicked button and shows the picker.
    ''' The second, if a picker was shown and returned an id, copies the id and description into
    ''' that button's field pair and runs any follow-up lookup. Button names are upper-cased, so the
    ''' case of Name does not matter.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarBanco.Click, BtnBuscarCliente.Click, BtnCfgBanco.Click, BtnBuscarFacturaVenta.Click
        Dim frmB As PREHerramientaBuscar.FRMBuscar = Nothing
        Dim consulta, consultaDesc, consultaID As String
        Try

            Select Case CType(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name, String).ToUpper
                Case Is = "BTNCFGBANCO" 'cfgbanco
                    ' Cleared before the search; a cancelled pick reloads the bank name for the
                    ' id that text_11 keeps.
                    text_17.Text = ""
                    consultaID = "idCfgBanco"
                    consultaDesc = "DesTipBanco"
                    consulta = " SELECT       idCfgBanco,      TipBanco.DesTipBanco " & _
                    " FROM       cfgbanco left outer join      tipbanco on cfgbanco.idtipbanco = tipbanco.idtipbanco "

                    frmB = New PREHerramientaBuscar.FRMBuscar(consultaID, consultaDesc, consulta, "", "", Nothing)

                    frmB.ShowDialog(Me)
                    If frmB.DevolverColID = "" Then NombreCfgBanco()
                Case Is = "BTNBUSCARCLIENTE" 'Cliente
                    consultaID = "idCliente"
                    consultaDesc = "Nombre"
                    consulta = "SELECT      " & _
                    vbTab & "Cliente.idCliente,  " & _
                    vbTab & "Cliente.Nombre,  " & _
                    vbTab & "Cliente.RazonSocial" & _
                    " FROM          " & _
                    vbTab & "Cliente  "

                    frmB = New PREHerramientaBuscar.FRMBuscar(consultaID, consultaDesc, consulta, "", "", Nothing)

                    frmB.ShowDialog(Me)
                Case Is = "BTNBUSCARFACTURAVENTA" 'BtnBuscarFacturaVenta
                    'faventacli  
                    If (text_6.Text = "") Then
                        ' On this path frmB stays Nothing, so the exit after the Select leaves
                        ' every field as it was.
                        MessageBox.Show("Debes seleccionar primero un Destinatario de Factura.", "Buscar Destinatario Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        consultaID = "idFaVenta"
                        consultaDesc = "NumOficial"
                        ' Only invoices of the customer in text_6 are listed.
                        consulta = "SELECT  " & _
vbTab & "idFaVenta,  " & _
vbTab & "NumOficial,  " & _
vbTab & "Fecha, " & _
vbTab & "Total " & _
" FROM  " & _
vbTab & "FaVenta " & _
" WHERE idCliente" & vbTab & "=" & CLng(text_6.Text).ToString() & " "

                        frmB = New PREHerramientaBuscar.FRMBuscar(consultaID, consultaDesc, consulta, "", "", Nothing)
                        frmB.ShowDialog(Me)
                    End If

                Case Is = "BTNBUSCARBANCO" 'BtnBuscarBanco
                    'clibancopredeterminado
                    If (text_6.Text = "") Then
                        MessageBox.Show("Debe seleccionar primero un Destinatario de Factura.", "Buscar Destinatario Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        consultaID = "idCliBanco"
                        consultaDesc = "DesTipBanco"
                        ' The INNER JOIN lists only customer banks that have a TipBanco row.
                        consulta = " SELECT     " & _
vbTab & "idCliBanco , " & vbTab & "    TipBanco.DesTipBanco " & _
" FROM  " & vbTab & "    CliBanco  INNER JOIN  " & vbTab & "    TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco " & _
" WHERE         CliBanco.idCliente = " & CLng(text_6.Text).ToString() & " "

                        frmB = New PREHerramientaBuscar.FRMBuscar(consultaID, consultaDesc, consulta, "", "", Nothing)
                        frmB.ShowDialog(Me)
                    End If
            End Select
            ' frmB is Nothing when a customer guard blocked the search or when the button name
            ' matched no case.
            If frmB Is Nothing Then Exit Sub

            ' An empty id means nothing was picked, so the fields keep their values.
            If Not frmB.DevolverColID = "" Then
                Select Case CType(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name, String).ToUpper
                    Case Is = "BTNCFGBANCO" 'cfgbanco 
                        text_11.Text = frmB.DevolverColID
                        text_17.Text = frmB.DevolverColDesc
                    Case Is = "BTNBUSCARCLIENTE" 'Cliente                        
                        text_6.Text = frmB.DevolverColID
                        text_8.Text = frmB.DevolverColDesc
                        ' After a customer is picked, that customer's default bank immediately
                        ' overwrites any earlier bank in text_9 and text_10.
                        BancoPredeterminadoCliente()
                    Case Is = "BTNBUSCARFACTURAVENTA" 'BtnBuscarFacturaVenta
                        text_1.Text = frmB.DevolverColID
                        text_15.Text = frmB.DevolverColDesc
                        ' This reloads text_15 from FAVENTA and also fills the date and the
                        ' formatted total.
                        NumOficialFaVenta()
                    Case Is = "BTNBUSCARBANCO" 'BtnBuscarBanco
                        text_9.Text = frmB.DevolverColID
                        text_10.Text = frmB.DevolverColDesc
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCfgBanco_Click",
             MessageBoxButtons.OK,
             MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both Aceptar and Cerrar only close the form, and neither saves anything here.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(sender As Object, e As EventArgs) Handles TBtnCerrar.Click, TBtnAceptar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GstCobro_F_General_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' An empty text_1 means there is no invoice yet, so the derived fields are cleared and
            ' the amount is set to its initial format instead of being looked up.
            If text_1.Text = "" Then
                text_17.Text = ""
                text_15.Text = ""
                text_16.Text = ""
                ValorInicial()
            Else
                NumOficialFaVenta()
                NombreCfgBanco()
            End If
            ' "-1" is assigned after the branch, so the lookups above never run with it during
            ' load.
            If text_1.Text = "" Then
                text_1.Text = "-1"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GstCobro_F_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
