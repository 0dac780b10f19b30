' Drives a payment record form built on FormFichaSimple. On load, when text_1 holds a purchase
' invoice id, it fills the invoice number, total and bank type description from the database, then
' formats the amount in text_13. The four search buttons share one handler: it opens FRMBuscar
' with a query per button, copies the picked id and description into the matching boxes, and then
' runs the lookup that fills the dependent fields. Picking a supplier into text_6 loads its
' default bank, and the invoice and bank searches stay closed until text_6 is filled, since their
' queries filter by it. All queries go through NegFicha with exclusive access, and errors are
' shown in a message box titled with the method name.
Imports PREFormFichaSimple
Imports NEGGeneral
Imports CLPTextBox
Imports CLPComboBox
Imports PREHerramientaBuscar
Public Class GstPago_F_General
    Inherits PREFormFichaSimple.FormFichaSimple
    Private negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Read only by GstPago_F_General_Activated, which checks its Name.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Runs every query and combo load in this form; each call passes tipoAcceso.exclusivo.
    ''' </summary>
    Dim NegFicha As New NEGFichas.General

    ''' <summary>
    ''' Puts the default bank of the supplier in text_6 into text_9 (ProBanco id) and text_10 (bank
    ''' type description). Nothing happens while text_6 is empty; a non-numeric text_6 makes CInt
    ''' throw, and the Catch reports it.
    ''' </summary>
    Private Sub BancoPredeterminadoProveedor()
        Dim dt As New DataTable
        Try
            If Not text_6.Text = "" Then


                ' CInt converts text_6 before concatenation, so "42" yields "... AND (IDPROVEEDOR
                ' = 42)".
                dt = NegFicha.EjecutarSelect(" SELECT PROBANCO.IDPROBANCO,TIPBANCO.DESTIPBANCO" &
                " FROM PROBANCO  LEFT OUTER JOIN TIPBANCO ON PROBANCO.IDTIPBANCO = TIPBANCO.IDTIPBANCO " &
                " WHERE (PREDETERMINADO = 1) AND " &
                "       (IDPROVEEDOR = " & CInt(text_6.Text) & ")", NEGGeneral.General.tipoAcceso.exclusivo)
                ' Only the first row is used if a supplier has several default banks. With none,
                ' text_9 and text_10 are emptied, so no earlier supplier's bank stays.
                If dt.Rows.Count > 0 Then
                    text_9.Text = CInt(dt.Rows(0).Item(0))
                    text_10.Text = dt.Rows(0).Item(1).ToString
                Else
                    text_9.Text = ""
                    text_10.Text = ""
                    ' The message names the supplier from text_8, which the supplier search fills
                    ' just before calling this method.
                    MessageBox.Show("El Proveedor " & text_8.Text & vbNewLine & " No tiene ningún Banco como predeterminado", "BancoPredeterminadoProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)


                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BancoPredeterminadoProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Shows in text_17 the bank type description for the CfgBanco row whose idCfgBanco equals the
    ''' argument, despite the parameter name. With no matching row, Rows(0) throws and the Catch
    ''' shows the error, leaving text_17 unchanged.
    ''' </summary>
    Private Sub NombreCfgBanco(ByVal pidtipbanco As Integer)
        Dim dt As New DataTable
        Try


            dt = NegFicha.EjecutarSelect(" select destipbanco " & _
                                            " from  CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco " & _
                                            " where ( CfgBanco.idCfgBanco = " & pidtipbanco & ")", NEGGeneral.General.tipoAcceso.exclusivo)

            text_17.Text = dt.Rows(0).Item(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "NombreCfgBanco", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Empty becomes "0", then "0.00"; "1234.5" becomes "1,234.50" under a culture with comma
    ''' grouping and dot decimals. The text-to-Double conversion follows the current culture, and a
    ''' non-numeric value throws to the caller.
    ''' </summary>
    Private Sub ValorInicial()
        If Me.text_13.Text = "" Then
            text_13.Text = "0"
        End If
        Dim suma As Double = Me.text_13.Text()
        text_13.Text = suma.ToString("#,##0.00")
    End Sub
    ''' <summary>
    ''' Writes NumOficial to text_15 and the invoice total, formatted like text_13, to text_16. If
    ''' no row matches, both boxes keep their previous values.
    ''' </summary>
    Private Sub NumOficialFaCompra()
        Dim dt As New DataTable
        Try
            If Not text_1.Text = "" Then
                dt = NegFicha.EjecutarSelect(" SELECT NUMOFICIAL,TOTAL FROM FACOMPRA " & _
                                             " WHERE (IDFACOMPRA = " & CInt(text_1.Text) & ")", NEGGeneral.General.tipoAcceso.exclusivo)
                If dt.Rows.Count > 0 Then
                    text_15.Text = dt.Rows(0).Item(0)
                    Dim valor As Double = dt.Rows(0).Item(1)
                    text_16.Text = valor.ToString("#,##0.00")
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NumOficialFaCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Clears abiertoDesdeBusqueda on activation, but only when ultimoBoton has a non-empty Name.
    ''' </summary>
    Private Sub GstPago_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then

            abiertoDesdeBusqueda = False
        End If
    End Sub
    ''' <summary>
    ''' An empty text_1 means no invoice is linked, so the invoice and bank display boxes are
    ''' cleared; otherwise they are filled from the database.
    ''' </summary>
    Private Sub GstPago_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If Me.text_1.Text = "" Then
                Me.text_17.Text = ""
                Me.text_15.Text = ""
                Me.text_16.Text = ""
            Else
                NumOficialFaCompra()
                ' text_11.Text is converted to Integer implicitly here; an empty or non-numeric
                ' value throws, the Catch reports it, and ValorInicial and the "-1" default below
                ' are skipped.
                NombreCfgBanco(Me.text_11.Text)
            End If

            ValorInicial()
            ' This is set last so the empty check above still tells a new record apart; afterwards
            ' text_1 holds -1 when no invoice is linked.
            If Me.text_1.Text = "" Then
                Me.text_1.Text = "-1"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GstPago_F_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Only the NuevoMenuItem entry acts. The table name comes from the combo that opened the menu,
    ''' and the column names are built from it, so table TipBanco gives idTipBanco and desTipBanco.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim Lista As New ComboBoxEx
        Dim consultSQL As String
        Dim consulColDesTipo As String

        Dim tablaTipoform As PREFormTablaTipo.FormTablaTipo
        Dim tablaeditada As String = DirectCast(DirectCast(sender, System.Windows.Forms.ContextMenuStrip).SourceControl(), CLPComboBox.ComboBoxEx).CbBuscarEntidad
        Dim consulColIdTipo As String = "id" & tablaeditada 'Nombre Columna ID del combo que se va a añadir
        consulColDesTipo = "des" & tablaeditada ' Nombre Columna Descriptcion del combo que se va añadir
        Lista = DirectCast(DirectCast(sender, System.Windows.Forms.ContextMenuStrip).SourceControl(), CLPComboBox.ComboBoxEx)
        ' QUERY EQUIVALENTE AL SELECT * FROM TABLA
        consultSQL = "SELECT *  FROM " & tablaeditada & ""

        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                tablaTipoform = New PREFormTablaTipo.FormTablaTipo(tablaeditada, Me.Width, Me.Height, Me.Top)
                tablaTipoform.ShowInTaskbar = False
                tablaTipoform.Dock = DockStyle.Fill
                tablaTipoform.Owner = Me
                ' The editing form is modal, so the combo is reloaded only after it closes and is
                ' disposed, which picks up any rows added there.
                tablaTipoform.ShowDialog()
                tablaTipoform.Dispose()

                NegFicha.CargarCombo(tablaeditada, consulColIdTipo, consulColDesTipo, 0, Lista, NEGGeneral.General.tipoConsulta.Seleccion, NEGGeneral.General.tipoAcceso.exclusivo)

        End Select
    End Sub
    ''' <summary>
    ''' Buttons are told apart by their upper-cased Name, so renaming one in the designer makes it
    ''' fall through every case. frmBuscar stays Nothing when a search is refused for lack of a
    ''' supplier, and the Exit Sub below then stops.
    ''' </summary>
    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCfgBanco.Click, BtnBuscarBanco.Click, BtnBuscarFacturaCompra.Click, BtnBuscarProveedor.Click
        Dim idcodBuscar As String
        Dim descBuscar As String
        Dim sql As String
        Dim frmBuscar As PREHerramientaBuscar.FRMBuscar = Nothing

        Try
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "BTNCFGBANCO" ' Configuracion de banco

                    idcodBuscar = "idCfgBanco"
                    ' No description column is requested; only the id is used afterwards, and the
                    ' description comes from NombreCfgBanco.
                    descBuscar = ""
                    sql = " SELECT " & _
                            "      idCfgBanco, " & _
                            "     TipBanco.DesTipBanco " & _
                            " FROM " & _
                            "      cfgbanco left outer join " & _
                            "     tipbanco on cfgbanco.idtipbanco = tipbanco.idtipbanco "

                    frmBuscar = New PREHerramientaBuscar.FRMBuscar(idcodBuscar, descBuscar, sql, "", "", Nothing)
                    frmBuscar.ShowDialog(Me)

                Case "BTNBUSCARPROVEEDOR" ' Proveedor

                    idcodBuscar = "idProveedor"
                    descBuscar = "Nombre"

                    sql = "SELECT " & _
                                "     	idProveedor, " & _
                                " 	Nombre, " & _
                                " 	RazonSocial" & _
                                " FROM " & _
                                "         	Proveedor  "

                    frmBuscar = New PREHerramientaBuscar.FRMBuscar(idcodBuscar, descBuscar, sql, "", "", Nothing)
                    frmBuscar.ShowDialog(Me)

                Case "BTNBUSCARFACTURACOMPRA" ' Factura de Compra

                    ' The invoice list is limited to the chosen supplier, so a supplier must be
                    ' picked first.
                    If Me.text_6.Text = "" Then
                        MessageBox.Show("Por Favor,debe seleccionar primero un Destinatario de Factura.", "Buscar Destinatario Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else


                        idcodBuscar = "idFaCompra"
                        descBuscar = "NumOficial"
                        sql = "SELECT " & _
                                   "     	idFaCompra, " & _
                                   " 	NumOficial, " & _
                                   " 	Fecha" & "," & _
                                   " 	Total" & _
                                   " FROM " & _
                                   "         	FaCompra" & _
                                   " WHERE " & _
                                   "     	(idProveedor = " & CInt(text_6.Text) & ") "

                        frmBuscar = New PREHerramientaBuscar.FRMBuscar(idcodBuscar, descBuscar, sql, "", "", Nothing)
                        frmBuscar.ShowDialog(Me)
                    End If

                Case "BTNBUSCARBANCO" ' Banco de pago de pago

                    If Me.text_6.Text = "" Then
                        MessageBox.Show("Por Favor,debe seleccionar primero un Destinatario de Factura.", "Buscar Destinatario Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Else
                        idcodBuscar = "idProBanco"
                        descBuscar = "DesTipBanco"
                        sql = "SELECT " & _
                              " 	idProBanco ," & _
                               " 	TipBanco.DesTipBanco" & _
                               " FROM " & _
                                " 	probanco " & _
                                " INNER JOIN " & _
                                " 	[TipBanco] ON [ProBanco].[idTipBanco] = [TipBanco].[idTipBanco]" & _
                                " WHERE " & _
                                " [ProBanco].[idProveedor]=" & CInt(text_6.Text) & " "

                        frmBuscar = New PREHerramientaBuscar.FRMBuscar(idcodBuscar, descBuscar, sql, "", "", Nothing)
                        frmBuscar.ShowDialog(Me)
                    End If

            End Select

            If frmBuscar Is Nothing Then Exit Sub

            ' An empty DevolverColID means nothing was picked, so every field stays as it was.
            If Not frmBuscar.DevolverColID = "" Then

                Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper

                    Case "BTNCFGBANCO"
                        text_11.Text = frmBuscar.DevolverColID
                        NombreCfgBanco(frmBuscar.DevolverColID)

                    Case "BTNBUSCARPROVEEDOR" ' Proveedor
                        text_6.Text = frmBuscar.DevolverColID
                        text_8.Text = frmBuscar.DevolverColDesc
                        ' A newly picked supplier's default bank replaces whatever bank was in
                        ' text_9 and text_10.
                        BancoPredeterminadoProveedor()
                    Case "BTNBUSCARFACTURACOMPRA" ' Factura de Compra
                        text_1.Text = frmBuscar.DevolverColID
                        text_15.Text = frmBuscar.DevolverColDesc
                        ' text_15 is written from the search row and then again by
                        ' NumOficialFaCompra, which also fills the total in text_16.
                        NumOficialFaCompra()


                    Case "BTNBUSCARBANCO" 'banco de pago
                        ' Here the picked row fills the bank fields directly, with no extra query.
                        text_9.Text = frmBuscar.DevolverColID
                        text_10.Text = frmBuscar.DevolverColDesc
                End Select

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' No field is checked or written here before the form closes.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click


        Me.Close()

    End Sub
    ''' <summary>
    ''' Behaves the same as the Accept button in this code.
    ''' </summary>
    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub
End Class
