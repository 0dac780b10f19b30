' Implements the label-sheet position picker and the barcode check-digit routine for the material
' form. The sheet has 21 label buttons, btnEt11 to btnEt73, named row then column: 7 rows of 3.
' Each button's click handler writes "row:column" into TxtIniEti or TxtFinEti and a sequential
' number into PosEti or PosFinEti, depending on which radio button is checked. Each handler then
' checks RBFinEti, so the next click sets the end position. Code inside the #If False block is not
' compiled, so its grid, price, IVA and barcode handlers are inactive. Generar_DC is the one
' shared helper and is compiled.
Imports PREFormFicha
Imports PREFormTablaAdvGrid
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports CLPTextBox
Imports CLPComboBox
Imports PREGenerarMaterial
Imports PRECopiarMaterial
Imports PREGenerarKitVenta
Imports PREGenerarPartida

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha
#If False Then ' older copies of members of Material_F_General.EventosBarraYRejilla.vb, which is built
    ''' <summary>
    ''' On a grid double-click, refreshes derived fields for the related table named by tablaRel,
    ''' then re-syncs the supplier price boxes with the selected radio button.
    ''' </summary>
    Private Sub TDBGrid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Dim ctrl As Object
        Select Case tablaRel.ToUpper
            Case "MATANEXO"
                ' The material type and family are only recalculated when txtmatanexo_2 holds
                ' text; the sale-price IVA recalculation runs either way.
                If txtmatanexo_2.Text <> "" Then
                    CambiarTipoFamiliaMaterial()
                End If
                CalculoPrecioIva("TXTMATANEXO_10") 'PRECIO DE VENTA
            Case "RLMATCLI" : RecuperarDatosPrecios()
        End Select
        'CAMBIAR PRECIO PROVEEDOR
        For Each ctrl In GroupBox1.Controls
            If TypeOf ctrl Is RadioButton Then
                Dim rad As RadioButton = TryCast(ctrl, RadioButton)
                If rad.Checked = True Then
                    Select Case ctrl.Name.ToString.ToUpper
                        Case "RBTNVENTA" : EstadoCajasProveedor(False)
                        Case "RBTNGENERICO" : EstadoCajasProveedor(False)
                        Case "RBTNPROVEEDOR" : EstadoCajasProveedor(True)
                    End Select
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' A second double-click handler on the same grid. For RLMATCLI it unlocks the three increment
    ''' boxes and the radio buttons. For MATANEXO it reloads stock and the IVA state of the current
    ''' material.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Dim Datos As New DataTable
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True
                EstadoRadioButton(True)
            Case "MATANEXO"
                StockMaterial()
                ComprobarDatosTabla(Me.idTabla, "IVA_ANEXO")
            Case "MATCARACTERISTICAS"
                ' The type search box opens only when the active column's caption is exactly
                ' "Nombre Familia"; double-clicks on other columns do nothing.
                If TDBGrid1.Columns(TDBGrid1.Col).Caption = "Nombre Familia" Then
                    CuadroBusquedaMtrTipo()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs whenever the grid's current row or column moves, so prices or characteristics follow
    ''' the selected row before the supplier boxes are re-synced.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim ctrl As Object
        Select Case tablaRel.ToUpper
            Case "RLMATCLI"
                RecuperarDatosPrecios()
            Case "MATCARACTERISTICAS"
                ' Grid editing is switched off before the characteristics are refreshed, so the
                ' characteristics grid stays read-only after any row change.
                TDBGrid1.AllowUpdate = False
                ActulizarCaracteristicas()
        End Select
        'CAMBIAR PRECIO PROVEEDOR
        For Each ctrl In GroupBox1.Controls
            If TypeOf ctrl Is RadioButton Then
                Dim rad As RadioButton = TryCast(ctrl, RadioButton)
                If rad.Checked = True Then
                    Select Case ctrl.Name.ToString.ToUpper
                        Case "RBTNVENTA" : EstadoCajasProveedor(False)
                        Case "RBTNGENERICO" : EstadoCajasProveedor(False)
                        Case "RBTNPROVEEDOR" : EstadoCajasProveedor(True)
                    End Select
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all three increment boxes, so a key press in any of them recalculates the
    ''' tariff price.
    ''' </summary>
    Private Sub txtIncGenerico_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tIncProveedor.KeyUp, tIncVenta.KeyUp, tIncGenerico.KeyUp
        CalcularPrecioTarifa()
    End Sub

    Private Sub txtmatanexo_10_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmatanexo_20.KeyUp, txtmatanexo_10.KeyUp
        Dim contrl As String
        ' The upper-cased sender name, for example "TXTMATANEXO_20", tells CalculoPrecioIva which
        ' of the two price boxes was edited.
        contrl = CType(sender, CLPTextBox.TextBoxEx).Name.ToUpper
        CalculoPrecioIva(contrl)
    End Sub

    ''' <summary>
    ''' Toggling the IVA check switches the label text, enables the IVA combo only when checked, and
    ''' resets its selection to 0 in both states.
    ''' </summary>
    Private Sub chkmatanexo_23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkmatanexo_23.CheckedChanged
        If chkmatanexo_23.Checked = True Then
            Me.LabelIva.Text = "Venta Con IVA"
            Me.cmbmatanexo_11.Enabled = True
            Me.cmbmatanexo_11.SelectedValue = 0
        ElseIf chkmatanexo_23.Checked = False Then
            Me.LabelIva.Text = "Venta Sin IVA"
            Me.cmbmatanexo_11.Enabled = False
            Me.cmbmatanexo_11.SelectedValue = 0
        End If
        ' The second price box is overwritten with the first before the recalculation, so both
        ' boxes start from the same base price.
        Me.txtmatanexo_20.Text = txtmatanexo_10.Text
        CalculoPrecioIva(False)
    End Sub

    ''' <summary>
    ''' Reads the Iva flag of MatAnexo for the given material id and sets the IVA label and combo to
    ''' match. The only case handled is "IVA_ANEXO"; any other caso does nothing.
    ''' </summary>
    Private Function ComprobarDatosTabla(ByVal idCaso As Integer, ByVal caso As String) As Boolean
        Dim Datos As New DataTable
        Try
            Select Case caso.ToUpper.ToString
                Case "IVA_ANEXO"
                    Datos = NGSQL.EjecutarSelect(" SELECT Iva " & _
                                                               " FROM MatAnexo " & _
                                                               " WHERE (idMaterial = " & idCaso & ") ", _
                                                               NEGGeneralAdvGrid.Grid.tipoAcceso.Escritura)
                    ' With no MatAnexo row, or an Iva value other than 1 or 0, the label and combo
                    ' keep their current state.
                    If Datos.Rows.Count > 0 Then
                        Select Case CInt(Datos.Rows(0).Item("Iva"))
                            Case 1
                                Me.LabelIva.Text = "Precio Con IVA"
                                Me.cmbmatanexo_11.Enabled = True
                                Me.cmbmatanexo_11.SelectedValue = 0
                            Case 0
                                Me.LabelIva.Text = "Precio Sin IVA"
                                Me.cmbmatanexo_11.Enabled = False
                                Me.cmbmatanexo_11.SelectedValue = 0
                        End Select
                    End If
            End Select
        Catch ex As Exception
            ' Query or conversion errors are shown in a message box rather than propagated, so the
            ' form keeps its state.
            MessageBox.Show(ex.Message, "ComprobarIva_Anexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Fills the batch fields of the current material (idTabla). "TALLA_COLOR" loads composition
    ''' and model; "MTRTIPO" loads the material type id and its name.
    ''' </summary>
    Private Sub Enlazar_MatPartidas(ByVal caso As String)
        Dim Datos As New DataTable
        Try
            Select Case caso.ToUpper.ToString
                Case "TALLA_COLOR"
                    ' TOP 1 without ORDER BY takes whichever size/colour row the database returns
                    ' first. A null model comes back as "-", so txtmatpartida_7 is never left
                    ' blank when a row exists.
                    Datos = NGSQL.EjecutarSelect(" SELECT TOP 1  " & _
                                                               "	TIPCOMPOSICION.DESTIPCOMPOSICION AS COMPOSICION, " & _
                                                               "	ISNULL(MODELO ,'-') as MODELO " & _
                                                               " FROM  " & _
                                                               "	MATTALCOL LEFT OUTER JOIN      " & _
                                                               "	TIPCOMPOSICION ON TIPCOMPOSICION.IDTIPCOMPOSICION = MATTALCOL.IDTIPCOMPOSICION " & _
                                                               " WHERE " & _
                                                               "	 " & _
                                                               "	(IDMATERIAL = " & idTabla & ")  ", _
                                                               NEGGeneralAdvGrid.Grid.tipoAcceso.Escritura)
                    'MODELO
                    If Datos.Rows.Count > 0 Then
                        Me.txtmatpartida_6.Text = Datos.Rows(0).Item("COMPOSICION").ToString
                        Me.txtmatpartida_7.Text = Datos.Rows(0).Item("MODELO").ToString
                    End If
                Case "MTRTIPO"
                    ' An empty type id on the first MatAnexo_IdMtrTipo row skips the lookup
                    ' entirely, so both type fields keep their previous text.
                    If MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO") Is DBNull.Value Then
                    Else
                        Datos = NGSQL.EjecutarSelect("SELECT Tipo" & _
                                               " FROM MtrTipo" & _
                                               " WHERE (idMtrTipo = " & CInt(MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO")) & ") ", _
                                               NEGGeneralAdvGrid.Grid.tipoAcceso.Escritura)
                        If Datos.Rows.Count > 0 Then
                            ' The type id box is only written when MtrTipo has a matching row, so
                            ' an id with no MtrTipo entry leaves both boxes untouched.
                            Me.txtmatpartida_9.Text = CInt(MatAnexo_IdMtrTipo().Rows(0).Item("IDMTRTIPO")).ToString
                            Me.mtrtipo_2.Text = Datos.Rows(0).Item("TIPO").ToString
                        End If
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_MatPartidas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' After a Yes confirmation, builds a 13-digit barcode: "84", six company digits, a four-digit
    ''' material sequence, and the check digit from Generar_DC. The result is written to text_2
    ''' only; nothing is saved here.
    ''' </summary>
    Private Sub BtnGenerarCodeBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenerarCodeBar.Click
        'genera el codigo de barras que se va a asignar al producto 
        Try
            If MessageBox.Show("¿Estas seguro que deseas generar el Código de Barras?", "Codigo Barras", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Dim Id84 As String
                Dim CodigoBarra As String
                Dim NumeroMaterial As String
                Id84 = "84"
                'datos que necesitamos para rellenar el id en orden de aparición son. 
                'Obtenemos el codigo de la empresa
                Dim DtEmp As DataTable
                Dim empresa As String
                ' The last six characters of the company's ean field give the company block. With
                ' no cfgempresa row, Rows(0) throws and the catch shows the message.
                DtEmp = NGFichas.EjecutarSelect("select RIGHT(ean,6) from cfgempresa", NEGGeneral.General.tipoAcceso.Escritura)
                empresa = DtEmp.Rows(0).Item(0).ToString
                'el numero de material
                Dim DtMaterial As DataTable
                'necesitamos ahora el ultimo numero 02781 del cod de barras + 1 y que sea el unico quehayal final del 84022 sin que haya ni 84 ni 97
                DtMaterial = NGFichas.EjecutarSelect("SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY CodigoBarra DESC", NEGGeneral.General.tipoAcceso.Escritura)
                Dim Numero As String
                ' When no barcode starting with 84 exists yet, the sequence starts at 0001.
                If DtMaterial.Rows.Count < 1 Then
                    NumeroMaterial = "0001"

                Else
                    ' The query takes the four characters before the last one of the highest such
                    ' barcode, which is the previous sequence number without its check digit. For
                    ' example, "0041" gives 42.
                    Numero = CInt(DtMaterial.Rows(0).Item(0)) + 1
                    ' Left-pads the sequence to four digits, so 42 becomes "0042" and 7 becomes
                    ' "0007".
                    If Len(Numero) = 1 Then
                        NumeroMaterial = "000" & Numero
                    ElseIf Len(Numero) = 2 Then
                        NumeroMaterial = "00" & Numero
                    ElseIf Len(Numero) = 3 Then
                        NumeroMaterial = "0" & Numero
                    Else
                        NumeroMaterial = Numero
                    End If
                End If
                ' Two prefix digits plus six company digits plus four sequence digits make the 12
                ' characters that Generar_DC reads.
                CodigoBarra = Id84 & empresa & NumeroMaterial
                'colocamos ahora el digito de control
                Dim DigCont As String
                DigCont = Generar_DC(CodigoBarra).ToString


                'le sumamos el cod de control
                CodigoBarra = CodigoBarra & DigCont
                'colocamos el texto
                text_2.Text = CodigoBarra
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End If
    ''' <summary>
    ''' Computes the EAN-13 check digit of the first 12 characters of Zona123 and returns it as a
    ''' one-character string.
    ''' </summary>
    Function Generar_DC(ByVal Zona123 As String) As String
        Try
            'Generamos el digito de control desde la propia tabla de la zona 123 con este bucle recorremos y generamos el digito de control, no necesitamos indicarle el dig de control.
            Dim CaracterI As String
            Dim CalculoParcial As Integer
            Dim CalculoTotal As Integer
            ' GetChar is 1-based. A string shorter than 12 characters, or a non-digit character,
            ' throws and ends up in the catch below.
            For Item As Integer = 1 To 12
                CaracterI = GetChar(Zona123, Item)
                ' Odd positions (1, 3, 5…) weigh 1 and even positions weigh 3. For "123456789012"
                ' the weighted sum is 1+6+3+12+5+18+7+24+9+0+1+6 = 92.
                If ((Item - 1) Mod 2 = 0) Then
                    CalculoParcial = CInt(CaracterI)
                Else
                    CalculoParcial = CInt(CaracterI) * 3
                End If
                CalculoTotal = CalculoTotal + CalculoParcial
            Next
            Dim ResultadoFinal As String
            ' Only the last digit of the sum matters. A sum ending in 0 gives check digit 0, so
            ' the result is always a single digit from 0 to 9.
            If Strings.Right(CalculoTotal.ToString, 1) = 0 Then
                ResultadoFinal = "0"
            Else
                ' Otherwise the digit completes the sum to the next multiple of ten: for 92 the
                ' last digit is 2, so 10 - 2 = 8, giving 1234567890128.
                ResultadoFinal = 10 - Strings.Right(CalculoTotal.ToString, 1)
            End If
            Return ResultadoFinal
        Catch ex As Exception
            ' On error the message is shown and the function ends without assigning a result, so
            ' callers receive Nothing.
            MessageBox.Show(ex.Message, "Generar_DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Position 1:1, number 1. Clicking a button sets the start position when RadioButton1 is
    ''' checked and the end position when RBFinEti is checked; both can happen in the same click.
    ''' </summary>
    Private Sub btnEt11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt11.Click
        ' Setting the start highlights this button (Standalone) and clears RadioButton1. Here no
        ' earlier position exists to reset.
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "1:1"
            Me.PosEti = 1
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.RadioButton1.Checked = False
        End If
        ' Setting the end highlights this button and returns every later position, 1:2 to 7:3, to
        ' the CalendarDay style. Buttons between start and end are not touched.
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "1:1"
            Me.PosFinEti = 1
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        ' RBFinEti is always left checked, so after the start is chosen the next click on any
        ' label button sets the end position.
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 1:2, number 2. The start branch resets the earlier button 1:1, and the end branch
    ''' resets the later buttons 1:3 to 7:3.
    ''' </summary>
    Private Sub bnEt12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt12.Click
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "1:2"
            Me.PosEti = 2
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.RadioButton1.Checked = False
        End If
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "1:2"
            Me.PosFinEti = 2
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 1:3, number 3. The start branch resets 1:1 and 1:2, and the end branch resets
    ''' everything from 2:1 onward.
    ''' </summary>
    Private Sub btnEt13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt13.Click
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "1:3"
            Me.PosEti = 3
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.RadioButton1.Checked = False
        End If
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "1:3"
            Me.PosFinEti = 3
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 2:1 starts the second row. Its number continues from the first row, so it is 4.
    ''' </summary>
    Private Sub btnEt21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt21.Click
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "2:1"
            ' The position number is (row - 1) * 3 + column: for 2:1 that is 1 * 3 + 1 = 4. PosEti
            ' and PosFinEti use the same numbering.
            Me.PosEti = 4
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.RadioButton1.Checked = False
        End If
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "2:1"
            Me.PosFinEti = 4
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 2:2, number (2 - 1) * 3 + 2 = 5. The start branch resets the four earlier buttons,
    ''' and the end branch resets 2:3 to 7:3.
    ''' </summary>
    Private Sub btnEt22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt22.Click
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "2:2"
            Me.PosEti = 5
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.RadioButton1.Checked = False
        End If
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "2:2"
            Me.PosFinEti = 5
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        Me.RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Position 2:3, number 6. The start branch resets all five earlier buttons, and the end branch
    ''' resets every button from 3:1 onward.
    ''' </summary>
    Private Sub btnEt23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt23.Click
        If RadioButton1.Checked = True Then
            Me.TxtIniEti.Text = "2:3"
            Me.PosEti = 6
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.RadioButton1.Checked = False
        End If
        ' When both radio buttons are checked, start and end both become 2:3 in this single click.
        If RBFinEti.Checked Then
            Me.TxtFinEti.Text = "2:3"
            Me.PosFinEti = 6
            Me.btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            Me.btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
            Me.btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.CalendarDay
        End If
        ' Checking RBFinEti here matches the other handlers, so the picker always expects an end
        ' position next.
        RBFinEti.Checked = True
    End Sub
End Class
