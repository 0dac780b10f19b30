' Handles grid and button events for the material form, choosing what to do from the related table
' name held in tablaRel. Grid double-clicks and row changes load prices, VAT state or
' characteristics. They then read the checked radio button in GroupBox1 to turn the supplier boxes
' on or off. A 7-by-3 grid of label buttons records a start and then an end sticker position in
' PosEti and PosFinEti, and RadioButton1 and RBFinEti decide which one the next click fills. A
' 13-digit bar code is built from a country prefix, six company digits and a four-digit running
' reference, closed by a check digit from Generar_DC.
Imports NEGFichas

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha


    ''' <summary>
    ''' Cancel clears the selection state of the active relation panel. For RLMATCLI it hides the
    ''' price boxes and disables the radio buttons. For MATETIQUETAS it puts all 21 label buttons
    ''' back to the Standalone style and empties both position texts. Any other relation name does
    ''' nothing.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click


        ' tablaRel is upper-cased before matching, so its stored casing does not affect which
        ' branch runs.
        Select Case tablaRel.ToUpper

            Case "RLMATCLI"

                EstadoOcultoCajasPrecio()
                EstadoRadioButton(False)

            Case "MATETIQUETAS"

                'BORRADO DE CHECKBOX DE ETIQUETAS
                btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

                btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
                btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


                ' Only the texts are cleared here; PosEti and PosFinEti keep their last numbers
                ' until another label button is clicked.
                TxtIniEti.Text = ""
                TxtFinEti.Text = ""

        End Select

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to DoubleClick, as is TDBGrid1_DoubleClick_1, so one
    ''' double-click runs both sets of per-table work.
    ''' </summary>
    Private Sub TDBGrid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick

        Select Case tablaRel.ToUpper

            Case "MATANEXO"

                ' The material's family type is changed only when txtmatanexo_2 holds text; the
                ' VAT price is recalculated either way.
                If Not txtmatanexo_2.Text = "" Then
                    CambiarTipoFamiliaMaterial()
                End If


                ' Passes the same upper-cased control name that txtmatanexo_10_KeyUp builds from
                ' its sender, so the VAT price is recomputed as if that box had just been edited.
                CalculoPrecioIva("TXTMATANEXO_10")

            Case "RLMATCLI"

                RecuperarDatosPrecios()

        End Select

        ' Only the checked RadioButton in GroupBox1 counts: RBTNPROVEEDOR enables the supplier
        ' boxes, while RBTNVENTA and RBTNGENERICO disable them. Other controls are skipped, and if
        ' no radio is checked the boxes keep their current state.
        For Each objeto As Object In GroupBox1.Controls

            If TypeOf (objeto) Is RadioButton Then
                If CType(objeto, RadioButton).Checked Then

                    ' The control name is upper-cased so the match below does not depend on the
                    ' casing used in the designer.
                    Dim valor As String = objeto.Name.ToString.ToUpper

                    Select Case valor

                        Case "RBTNVENTA"

                            EstadoCajasProveedor(False)

                        Case "RBTNGENERICO"

                            EstadoCajasProveedor(False)

                        Case "RBTNPROVEEDOR"

                            EstadoCajasProveedor(True)

                    End Select


                End If
            End If

        Next

    End Sub


    ''' <summary>
    ''' For RLMATCLI this enables the three tInc controls and the radio buttons for the row just
    ''' double-clicked. For MATANEXO it refreshes stock and the VAT flag. For MATCARACTERISTICAS it
    ''' may open the type search.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick

        Dim dtDatos As New DataTable

        Select Case tablaRel.ToUpper

            Case "RLMATCLI"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True

                EstadoRadioButton(True)

            Case "MATANEXO"

                StockMaterial()
                ' The Boolean result is discarded; only the side effects of ComprobarDatosTabla on
                ' LabelIva and cmbmatanexo_11 are used.
                ComprobarDatosTabla(idTabla, "IVA_ANEXO")

            Case "MATCARACTERISTICAS"

                ' The type search opens only when the double-clicked column is captioned "Nombre
                ' Familia"; a double-click on any other column does nothing here.
                If TDBGrid1.Columns(TDBGrid1.Col).Caption = "Nombre Familia" Then
                    CuadroBusquedaMtrTipo()
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Runs whenever the grid's current row or column changes, so the price boxes and
    ''' characteristics follow the selected row. It ends with the same radio-button scan as the
    ''' double-click handler.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange

        Select Case tablaRel.ToUpper

            Case "RLMATCLI"

                RecuperarDatosPrecios()

            Case "MATCARACTERISTICAS"

                ' Editing is switched off before ActulizarCaracteristicas runs, so the
                ' characteristics grid stays read-only after each move.
                TDBGrid1.AllowUpdate = False
                ActulizarCaracteristicas()

        End Select

        For Each objeto As Object In GroupBox1.Controls

            If TypeOf (objeto) Is RadioButton Then
                If CType(objeto, RadioButton).Checked Then

                    Dim valor As String = objeto.Name.ToString.ToUpper

                    Select Case valor

                        Case "RBTNVENTA"

                            EstadoCajasProveedor(False)

                        Case "RBTNGENERICO"

                            EstadoCajasProveedor(False)

                        Case "RBTNPROVEEDOR"

                            EstadoCajasProveedor(True)

                    End Select


                End If
            End If

        Next

    End Sub


    Private Sub txtIncGenerico_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Every key release recomputes the tariff price, so the price follows the typed increment
        ' as the user types.
        CalcularPrecioTarifa()

    End Sub

    Private Sub txtmatanexo_10_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' The sender must be a CLPTextBox.TextBoxEx, or CType throws. Its name is upper-cased,
        ' giving for example "TXTMATANEXO_10", which CalculoPrecioIva receives.
        Dim SENDER_NAME As String = CType(sender, CLPTextBox.TextBoxEx).Name.ToUpper()
        CalculoPrecioIva(SENDER_NAME)

    End Sub
    ''' <summary>
    ''' When checked, the label reads "Venta Con IVA" and the VAT combo is enabled; when unchecked,
    ''' the combo is disabled. In both cases the combo is reset to value 0 and txtmatanexo_10 is
    ''' copied into txtmatanexo_20 before the price is recalculated.
    ''' </summary>
    Private Sub chkmatanexo_23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkmatanexo_23.Checked = True Then
            LabelIva.Text = "Venta Con IVA"
            cmbmatanexo_11.Enabled = True
            cmbmatanexo_11.SelectedValue = 0
        ElseIf chkmatanexo_23.Checked = False Then
            LabelIva.Text = "Venta Sin IVA"
            cmbmatanexo_11.Enabled = False
            cmbmatanexo_11.SelectedValue = 0
        End If
        txtmatanexo_20.Text = txtmatanexo_10.Text
        CalculoPrecioIva(False)
    End Sub

    ''' <summary>
    ''' Reads the Iva flag for material idCaso from MatAnexo and sets the VAT label and combo from
    ''' it. A flag of 1 enables the combo, a flag of 0 disables it, and both reset it to 0. No row,
    ''' or any other flag value, leaves the controls unchanged. Errors are shown in a message box
    ''' titled ComprobarIva_Anexo and not rethrown.
    ''' </summary>
    Private Function ComprobarDatosTabla(ByVal idCaso As Integer, ByVal caso As String) As Boolean

        Dim dtDatos As New DataTable

        Try

            ' Only "IVA_ANEXO" is handled, matched without regard to case; any other caso does
            ' nothing.
            Dim vcaso As String = caso.ToUpper.ToString

            Select Case vcaso

                Case "IVA_ANEXO"

                    dtDatos = NGSQL.EjecutarSelect(" SELECT Iva " & _
                                              " FROM MatAnexo " & _
                                              " WHERE (idMaterial = " & idCaso & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Cajon)


                    If dtDatos.Rows.Count > 0 Then

                        ' A null Iva makes CInt throw, which ends in the Catch message rather than
                        ' in either branch.
                        Select Case CInt(dtDatos.Rows(0).Item("Iva"))

                            Case 1

                                LabelIva.Text = "Precio Con IVA"
                                cmbmatanexo_11.Enabled = True
                                cmbmatanexo_11.SelectedValue = 0

                            Case 0

                                LabelIva.Text = "Precio Sin IVA"
                                cmbmatanexo_11.Enabled = False
                                cmbmatanexo_11.SelectedValue = 0


                        End Select

                    End If

            End Select

        Catch ex As Exception

            MessageBox.Show(ex.Message, "ComprobarIva_Anexo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try


    End Function

    ''' <summary>
    ''' Fills the partida text boxes from linked tables, picked by caso without regard to case:
    ''' size-and-colour data for material idTabla, or the type name for the id held in
    ''' MatAnexo_IdMtrTipo. Errors are shown in a message box and swallowed.
    ''' </summary>
    Private Sub Enlazar_MatPartidas(ByVal caso As String)

        Dim dtDatos As New DataTable

        Try
            Dim vcaso As String = caso.ToUpper.ToString

            Select Case vcaso

                Case "TALLA_COLOR"

                    dtDatos = NGSQL.EjecutarSelect("SELECT     TOP 1 COMPOSICION, MODELO" & _
                                     " FROM         MATTALCOL" & _
                                     " WHERE     (IDMATERIAL = " & idTabla & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Cajon)

                    ' Only the first row returned is read; with no rows, txtmatpartida_5 and
                    ' txtmatpartida_6 keep their previous text.
                    If dtDatos.Rows.Count > 0 Then

                        txtmatpartida_5.Text = dtDatos.Rows(0).Item("COMPOSICION").ToString
                        txtmatpartida_6.Text = dtDatos.Rows(0).Item("MODELO").ToString

                    End If

                Case "MTRTIPO"

                    ' MatAnexo_IdMtrTipo must have at least one row, or Rows(0) throws into the
                    ' Catch. A null id skips the lookup and leaves txtmatpartida_8 and mtrtipo_2
                    ' unchanged.
                    If Not MatAnexo_IdMtrTipo.Rows(0).Item("IDMTRTIPO") Is DBNull.Value Then

                        dtDatos = NGSQL.EjecutarSelect("SELECT Tipo FROM MtrTipo WHERE (idMtrTipo = " & CInt(MatAnexo_IdMtrTipo.Rows(0).Item("IDMTRTIPO")) & ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Cajon)

                        If dtDatos.Rows.Count > 0 Then

                            ' The id is written only when the type row exists, so the id box and
                            ' the type name always change together.
                            txtmatpartida_8.Text = CInt(MatAnexo_IdMtrTipo.Rows(0).Item("IDMTRTIPO"))
                            mtrtipo_2.Text = dtDatos.Rows(0).Item("TIPO").ToString

                        End If

                    End If


            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Enlazar_MatPartidas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Builds a new bar code after the user confirms; 6 is the value of DialogResult.Yes. The code
    ''' is only shown in text_2, and nothing is saved here.
    ''' </summary>
    Private Sub BtnGenerarCodeBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            If MessageBox.Show("¿Estas seguro que deseas generar el Código de Barras?", "Codigo Barras", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = 6 Then

                'Código País
                Dim CodigoPais As String = "84"

                'Nº Empresa 
                Dim dtEmpresa = NGFichas.EjecutarSelect("select RIGHT(ean,6) from cfgempresa", NEGGeneral.General.tipoAcceso.Cajon)
                ' cfgempresa must return at least one row, or Rows(0) throws into the Catch.
                ' RIGHT(ean,6) supplies the six company digits.
                Dim IdEmpresa As String = dtEmpresa.Rows(0).Item(0)

                'NºReferencia
                Dim dtReferencia = NGFichas.EjecutarSelect("SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY CodigoBarra DESC", NEGGeneral.General.tipoAcceso.Cajon)
                ' The query above lists bar codes starting with 84, except one fixed code, highest
                ' first. LEFT(RIGHT(code,5),4) drops the final check digit and keeps the four
                ' reference digits before it, and only row 0, the highest, is used.
                Dim NumReferencia As String

                ' With no matching bar code yet, numbering starts at 0001.
                If dtReferencia.Rows.Count < 1 Then
                    NumReferencia = "0001"

                Else
                    ' Example: "8412345600427" gives RIGHT 5 "00427", then LEFT 4 "0042", then
                    ' CInt 42 + 1 = 43, stored as the text "43".
                    Dim Codigo As String = CInt(dtReferencia.Rows(0).Item(0)) + 1

                    ' Left-pads the reference to four digits, so "43" becomes "0043". A value of
                    ' five or more digits, which is reached after 9999, passes through unpadded.
                    If Len(Codigo) = 1 Then
                        NumReferencia = "000" & Codigo

                    ElseIf Len(Codigo) = 2 Then
                        NumReferencia = "00" & Codigo

                    ElseIf Len(Codigo) = 3 Then
                        NumReferencia = "0" & Codigo

                    Else
                        NumReferencia = Codigo

                    End If

                End If

                'Código de Control
                Dim EAN12 As String = CodigoPais & IdEmpresa & NumReferencia
                ' Country prefix (2 digits) + company (6) + reference (4) gives the 12 digits the
                ' check digit is computed over; the digit is then appended to make 13.
                Dim CodigoDC As String = Generar_DC(EAN12)
                'Muestro el código de Barras en el text box
                Dim CodeBar As String = EAN12 & CodigoDC
                text_2.Text = CodeBar

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    'Función para calcular código de control
    Function Generar_DC(ByVal Zona123 As String)
        ' Computes the check digit for the first 12 digits of Zona123 using alternating weights of
        ' 1 and 3, and returns it as text.
        Dim i As Integer
        Dim CodigoBarra As String
        Dim Caracter As String
        Dim Multiplico As Integer
        Dim Suma As Integer

        Try
            ' Odd positions (i-1 even) weigh 1 and even positions weigh 3. For "123456789012": the
            ' odd digits give 1+3+5+7+9+1 = 26, and the even digits give (2+4+6+8+0+2)*3 = 66, so
            ' the sum is 92.
            For i = 1 To 12
                ' GetChar is 1-based and needs at least 12 characters. A shorter string or a
                ' non-digit character throws, which lands in the Catch.
                Caracter = GetChar(Zona123, i)
                If (i - 1) Mod 2 = 0 Then
                    Multiplico = Caracter
                Else
                    Multiplico = CInt(Caracter) * 3
                End If
                Suma = Suma + Multiplico
            Next i

            ' Right(Suma,1) is the last decimal digit, that is Suma Mod 10. For 92 it is 2, giving
            ' 10-2 = 8 and the code 1234567890128. A sum ending in 0 gives 0 rather than 10, so
            ' the result stays a single digit.
            If Strings.Right(Suma, 1) = 0 Then
                CodigoBarra = 0
            Else
                CodigoBarra = 10 - Strings.Right(Suma, 1)
            End If

            Return CodigoBarra

        Catch ex As Exception
            ' After this message the function yields Nothing, so the caller then joins only the
            ' twelve digits.
            MessageBox.Show(ex.Message, "Generar_DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function


    'DEVUELVE LOS VALORES DE LAS ETIQUETAS ADHESIVAS
    Private Sub btnEt11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' RadioButton1 selects start mode. The position text uses "row:column", and PosEti numbers
        ' the 21 cells row by row as (row-1)*3+column, so cell 1:1 is 1.
        If RadioButton1.Checked = True Then

            TxtIniEti.Text = "1:1"
            PosEti = 1

            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
            ' Unchecking RadioButton1 ends start mode; together with RBFinEti being set at the
            ' end, the next click fills the end position.
            RadioButton1.Checked = False

        End If

        ' In end mode the clicked cell gets the Standalone style and every cell after it gets
        ' Command. Earlier cells keep their styles, so the cells from start to end stand apart
        ' from those outside.
        If RBFinEti.Checked = True Then

            TxtFinEti.Text = "1:1"
            PosFinEti = 1

            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

        End If

        ' Always leaves end mode selected, so further clicks keep moving the end position until
        ' start mode is chosen again.
        RBFinEti.Checked = True

    End Sub

    ''' <summary>
    ''' Same pattern for cell 1:2, position 2. In start mode, the one earlier cell, 1:1, gets the
    ''' Command style to mark it as before the range.
    ''' </summary>
    Private Sub bnEt12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If RadioButton1.Checked = True Then

            TxtIniEti.Text = "1:2"
            PosEti = 2

            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If

        ' The end branch restyles only the cells after 1:2 to Command, leaving 1:1 as the start
        ' branch set it.
        If RBFinEti.Checked = True Then

            TxtFinEti.Text = "1:2"
            PosFinEti = 2

            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

        End If

        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Cell 1:3, position 3. In start mode both earlier cells of row 1 get Command; in end mode
    ''' every cell from row 2 onward does.
    ''' </summary>
    Private Sub btnEt13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If RadioButton1.Checked = True Then

            TxtIniEti.Text = "1:3"
            PosEti = 3

            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If

        If RBFinEti.Checked = True Then

            TxtFinEti.Text = "1:3"
            PosFinEti = 3

            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

        End If

        RBFinEti.Checked = True

    End Sub

    ''' <summary>
    ''' Cell 2:1, whose position is (2-1)*3+1 = 4. In start mode all three cells of row 1 get
    ''' Command; in end mode the rest of row 2 and all of rows 3 to 7 do.
    ''' </summary>
    Private Sub btnEt21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If RadioButton1.Checked = True Then

            TxtIniEti.Text = "2:1"

            PosEti = 4

            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If

        If RBFinEti.Checked = True Then

            TxtFinEti.Text = "2:1"
            PosFinEti = 4

            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If

        ' As in the other label handlers, end mode stays selected after the click.
        RBFinEti.Checked = True

    End Sub

End Class
