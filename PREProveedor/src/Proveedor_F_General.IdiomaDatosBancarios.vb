' Adds supplier-form behaviour for language and bank-account data. Three search buttons fill
' language code and description boxes from the TIPIDIOMA lookup, and comprobarIdioma gives a
' supplier with no proidioma row a default one. Bank data typed in the four txtprobanco boxes goes
' through comprobacionDatosBancarios, which checks field lengths and only then calls DC to compute
' the two control digits and colour the control box. The grid handlers branch on the form's
' tablaRel value, so the same grid runs discount handling or bank checks depending on the related
' table shown. F1 opens a help topic chosen from the selected tab when the toolbar panel is
' disabled.
Imports PREHerramientaBuscar

Partial Public Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha


#Region "Atributos"

    ''' <summary>
    ''' Data-access object through which every query and insert in this file runs; EjecutarSelect
    ''' returns the DataTable whose rows the code reads.
    ''' </summary>
    Private NegFicha As New NEGFichas.General

    Private id As Integer

#End Region


#Region "Metodos"


#Region "Datos de Maestras"

#End Region

    ''' <summary>
    ''' Double-clicking the grid acts on the related table currently shown. For RLMATPRO it runs the
    ''' generic-price discount routine, and for RESBANCO it rechecks the bank fields in "M" mode,
    ''' which stays silent when all four are empty. Other tables do nothing.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Try
            Select Case tablaRel.ToUpper
                Case "RLMATPRO"
                    'Descuentos para el proveedor cuando tiene precio generico 
                    DescuentoPrecioGenerico()
                Case "RESBANCO"
                    'Comprobacion de los codigos de control de la cuenta bancaria.
                    comprobacionDatosBancarios("M")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_DoubleClick_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Moving between rows or cells reruns only the RLMATPRO discount routine, so discounts follow
    ''' the selected row; bank data is not rechecked here.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Try

            Select Case tablaRel.ToUpper
                Case "RLMATPRO"
                    'Descuentos para el proveedor cuando tiene precio generico 
                    DescuentoPrecioGenerico()

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "programacion de los botones buscar"

#Region "Boton Buscar Idioma"

    ''' <summary>
    ''' Opens the language search modally. ShowDialog blocks until the search closes, so the id and
    ''' description are read only afterwards. An empty returned id leaves both boxes unchanged. This
    ''' button fills txtproidioma_2 and idioma_0.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            ''indico la tabla que se utiliza para buscar en la maestra.
            Dim primerCampo As String = "TIPIDIOMA"
            ''indico el campo que contiene la descripcion
            Dim segundoCampo As String = "DESTIPIDIOMA"
            ''indico la sentencia sql a ejecutar
            Dim sentenciaSql As String = "SELECT IDTIPIDIOMA, DESTIPIDIOMA" & _
                                        " FROM TIPIDIOMA "
            ''creo las variable que va a utilizar el buscador
            Dim buscar As New PREHerramientaBuscar.FRMBuscar("id" & primerCampo, segundoCampo, sentenciaSql, "", "", Nothing)
            buscar.ShowDialog(Me)
            If buscar.DevolverColID <> "" Then
                ' primerCampo is the constant set above, so this case always matches; the Select
                ' only decides which pair of controls receives the result.
                Select Case primerCampo.ToUpper
                    Case "TIPIDIOMA"
                        txtproidioma_2.Text = buscar.DevolverColID
                        idioma_0.Text = buscar.DevolverColDesc
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonButton1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Boton Buscar Idioma"

    ''' <summary>
    ''' Same search as KryptonButton1_Click, but the result goes to txtproidioma_3 and idioma_1.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            ''indico la tabla que se utiliza para buscar en la maestra.
            Dim primerCampo As String = "TIPIDIOMA"
            ''indico el campo que contiene la descripcion
            Dim segundoCampo As String = "DESTIPIDIOMA"
            ''indico la sentencia sql a ejecutar
            Dim sentenciaSql As String = "SELECT IDTIPIDIOMA, DESTIPIDIOMA" & _
                                        " FROM TIPIDIOMA "
            ''creo las variable que va a utilizar el buscador
            Dim buscar As New PREHerramientaBuscar.FRMBuscar("id" & primerCampo, segundoCampo, sentenciaSql, "", "", Nothing)
            buscar.ShowDialog(Me)
            If buscar.DevolverColID <> "" Then
                Select Case primerCampo.ToUpper
                    Case "TIPIDIOMA"
                        txtproidioma_3.Text = buscar.DevolverColID
                        idioma_1.Text = buscar.DevolverColDesc
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonButton2_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Boton Buscar Idioma"


    ''' <summary>
    ''' Same search again, writing the result to txtproidioma_4 and idioma_2.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Try
            ''indico la tabla que se utiliza para buscar en la maestra.
            Dim primerCampo As String = "TIPIDIOMA"
            ''indico el campo que contiene la descripcion
            Dim segundoCampo As String = "DESTIPIDIOMA"
            ''indico la sentencia sql a ejecutar
            Dim sentenciaSql As String = "SELECT IDTIPIDIOMA, DESTIPIDIOMA" & _
                                        " FROM TIPIDIOMA "
            ''creo las variable que va a utilizar el buscador
            Dim buscar As New PREHerramientaBuscar.FRMBuscar("id" & primerCampo, segundoCampo, sentenciaSql, "", "", Nothing)
            buscar.ShowDialog(Me)
            If buscar.DevolverColID <> "" Then
                Select Case primerCampo.ToUpper
                    Case "TIPIDIOMA"
                        txtproidioma_4.Text = buscar.DevolverColID
                        idioma_2.Text = buscar.DevolverColDesc
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonButton3_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#End Region

#Region "Idioma por defecto"

    ''' <summary>
    ''' Makes sure the current supplier has a proidioma row. When it has none, one row is inserted
    ''' with the Spanish language in all three language columns; when a row exists nothing changes.
    ''' Any exception is shown in a message box.
    ''' </summary>
    Private Sub comprobarIdioma()

        Try

            Dim dtTablas As DataTable
            Dim idioma As Integer
            Dim idiomaEs As Integer

            'Comprobamos que exista idioma para el proveedor con el que estamos trabajando.
            dtTablas = NegFicha.EjecutarSelect("SELECT * FROM proidioma WHERE idProveedor=" & idTabla, NEGGeneral.General.tipoAcceso.acConsultar)
            If dtTablas.Rows.Count < 1 Then
                'Buscamos el último idproidioma 
                dtTablas = NegFicha.EjecutarSelect("SELECT idproidioma FROM proidioma ORDER BY idproidioma DESC", NEGGeneral.General.tipoAcceso.acConsultar)
                If dtTablas.Rows.Count < 1 Then
                    idioma = 0
                Else
                    idioma = dtTablas.Rows(0).Item(0) + 1
                End If
                'Buscamos el idioma de "ESPAÑOL"
                dtTablas = NegFicha.EjecutarSelect("SELECT idTipIdioma FROM tipidioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneral.General.tipoAcceso.acConsultar)
                'Guardamos el del español.
                idiomaEs = dtTablas.Rows(0).Item(0)

                ' The supplier id is idTabla, the same value that filtered the first query, and
                ' all three language columns get the Spanish id.
                NegFicha.EjecutarSQL("INSERT INTO proIdioma (idproidioma, idproveedor, idIdiomaPed, idIdiomaAlb, idIdiomaFac) VALUES(" & _
                                     idioma & ", " & _
                                     idTabla & ", " & _
                                     idiomaEs & ", " & _
                                     idiomaEs & ", " & _
                                     idiomaEs & ")", NEGGeneral.General.tipoAcceso.acConsultar)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarIdioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Validates the four bank boxes by length before computing control digits: bank and office
    ''' must be exactly 4 characters, the control box 2 and the account 10. Checks run in that order
    ''' and stop at the first failing box with a message, and DC runs only when all four lengths
    ''' match. Mode "M" returns silently when every box is empty. Any other value, as passed when
    ''' the account box loses focus, reports the empty bank box instead.
    ''' </summary>
    Private Sub comprobacionDatosBancarios(Optional ByVal dnd As String = "")
        Try
            If txtprobanco_2.Text = "" And txtprobanco_3.Text = "" And txtprobanco_4.Text = "" And txtprobanco_5.Text = "" Then
                Select Case dnd
                    Case "M"
                        Exit Sub
                    Case Else
                        ' Reached only with every box empty, so this first length check always
                        ' fails and shows the bank-length message.
                        If txtprobanco_2.Text.Length < 4 Or txtprobanco_2.Text.Length > 4 Then
                            MsgBox("El numero de banco, ha de ser de 4 cifras.")
                        ElseIf txtprobanco_3.Text.Length < 4 Or txtprobanco_3.Text.Length > 4 Or txtprobanco_3.Text = "" Then
                            MsgBox("El numero de oficina, ha de ser de 4 cifras.")
                        ElseIf txtprobanco_4.Text.Length < 2 Or txtprobanco_4.Text.Length > 2 Or txtprobanco_4.Text = "" Then
                            MsgBox("El numero de oficina, ha de ser de 2 cifras.")
                        ElseIf txtprobanco_5.Text.Length < 10 Or txtprobanco_5.Text.Length > 10 Or txtprobanco_5.Text = "" Then
                            MsgBox("El numero de oficina, ha de ser de 10 cifras.")
                        Else
                            DC()
                        End If
                End Select
            Else
                ' Length counts characters, not digits. DC later rejects bank, office or account
                ' text containing non-digits, while the control box is only compared as text.
                If txtprobanco_2.Text.Length < 4 Or txtprobanco_2.Text.Length > 4 Then
                    MsgBox("El numero de banco, ha de ser de 4 cifras.")
                ElseIf txtprobanco_3.Text.Length < 4 Or txtprobanco_3.Text.Length > 4 Or txtprobanco_3.Text = "" Then
                    MsgBox("El numero de oficina, ha de ser de 4 cifras.")
                ElseIf txtprobanco_4.Text.Length < 2 Or txtprobanco_4.Text.Length > 2 Or txtprobanco_4.Text = "" Then
                    MsgBox("El numero de oficina, ha de ser de 2 cifras.")
                ElseIf txtprobanco_5.Text.Length < 10 Or txtprobanco_5.Text.Length > 10 Or txtprobanco_5.Text = "" Then
                    MsgBox("El numero de oficina, ha de ser de 10 cifras.")
                Else
                    DC()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatosBancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Computes the two control digits with weighted sums modulo 11. The first comes from the eight
    ''' bank and office digits and the second from the ten account digits, both using one weight
    ''' table. The result is compared with the typed control box, which turns green-yellow on a
    ''' match and red otherwise. Non-digit input stops with a message before any colour change.
    ''' </summary>
    Private Sub DC()

        ' One-row table that holds the ten weights by column position; columns are named after
        ' their index, 0 to 9.
        Dim dtPesos As New DataTable

        Try

            Dim dwPeso As DataRow
            Dim acumulador As Integer
            Dim resultado As String

            Dim numBanco As String
            Dim numClabe As String
            Dim numDc As String


            For i As Integer = 0 To 9
                dtPesos.Columns.Add(CStr(i))
            Next


            dwPeso = dtPesos.NewRow
            acumulador = 0

            numBanco = txtprobanco_2.Text & txtprobanco_3.Text
            numDc = txtprobanco_4.Text
            numClabe = txtprobanco_5.Text
            ' These checks also reject empty text, because the pattern needs at least one digit.
            If Not System.Text.RegularExpressions.Regex.IsMatch(numBanco, "^[0-9]+$") Then
                MsgBox("Los numeros de banco y oficina, han de contener solo cifras.")
                Exit Sub
            End If
            If Not System.Text.RegularExpressions.Regex.IsMatch(numClabe, "^[0-9]+$") Then
                MsgBox("El numero de cuenta, ha de contener solo cifras.")
                Exit Sub
            End If


            ' Weights by position counted from the right of each number: position 0, the rightmost
            ' digit, gets 6, and position 9 gets 1.
            For i As Integer = 0 To 9
                Select Case i
                    Case 0
                        dwPeso(i) = 6
                    Case 1
                        dwPeso(i) = 3
                    Case 2
                        dwPeso(i) = 7
                    Case 3
                        dwPeso(i) = 9
                    Case 4
                        dwPeso(i) = 10
                    Case 5
                        dwPeso(i) = 5
                    Case 6
                        dwPeso(i) = 8
                    Case 7
                        dwPeso(i) = 4
                    Case 8
                        dwPeso(i) = 2
                    Case 9
                        dwPeso(i) = 1
                End Select
            Next

            dtPesos.Rows.Add(dwPeso)

            For i As Integer = 0 To 7
                ' Digits are read from the right, so the rightmost of the 8 bank and office digits
                ' gets weight 6 and the leftmost gets weight 4. The digit and weight strings are
                ' turned into numbers by implicit conversion; the checks above let only digits in.
                acumulador += numBanco.Substring(7 - i, 1) * dwPeso(i)
            Next

            ' resultado is a String, so the arithmetic result is stored as text. Example: a sum of
            ' 100 gives 100 Mod 11 = 1, and 11 - 1 = 10.
            resultado = 11 - (acumulador Mod 11)

            ' Results of 10 and 11 are not single digits, so they are folded: 10 gives 1 - 0 = 1
            ' and 11 gives 1 - 1 = 0. Results from 1 to 9 are kept.
            If resultado > 9 Then
                resultado = 1 - (resultado Mod 10)
            End If

            acumulador = 0

            ' Uses all ten weights, so the rightmost account digit is weighted 6 and the leftmost
            ' 1.
            For i As Integer = 0 To 9
                acumulador += numClabe.Substring(9 - i, 1) * dwPeso(i)
            Next


            acumulador = 11 - (acumulador Mod 11)

            If acumulador > 9 Then
                acumulador = 1 - (acumulador Mod 10)
            End If

            ' Joins the two digits as tens and units and pads to two characters. A first digit 0
            ' and second digit 5 give "05", which can match a typed "05"; without the padding the
            ' text would be "5".
            resultado = ((resultado * 10) + acumulador).ToString("00")


            ' Writes the values used back to the boxes; the office box receives the last four
            ' characters of the combined bank and office text.
            If txtprobanco_2.Text = "" Then
                txtprobanco_2.Text = Strings.Left(numBanco, 4)
            End If

            txtprobanco_3.Text = Strings.Right(numBanco, 4)
            txtprobanco_4.Text = numDc
            txtprobanco_5.Text = numClabe

            ' The comparison is textual, so the control box must hold exactly the two digits,
            ' including any leading zero, to turn green-yellow.
            If resultado = numDc Then
                txtprobanco_4.BackColor = Color.GreenYellow
            End If
            If resultado <> numDc Then
                txtprobanco_4.BackColor = Color.Red
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the account box, the last of the four, runs the full check in a non-"M" mode, so an
    ''' all-empty set of bank boxes is reported here.
    ''' </summary>
    Private Sub txtprobanco_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprobanco_5.LostFocus
        Try
            comprobacionDatosBancarios("")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtprobanco_5_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' F1 help: while KryptonPanelToolBarFicha is disabled, the topic depends on the key of the
    ''' selected tab, and a tab not listed shows no help. While the panel is enabled, one general
    ''' topic is shown.
    ''' </summary>
    Private Sub Proveedor_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then

            If KryptonPanelToolBarFicha.Enabled = False Then

                Select Case JTab.SelectedTab.Key.ToLower
                    Case "rlmatpro"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1207")
                    Case "proidioma"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1206")
                    Case "proanexo"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1202")
                    Case "probanco"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1203")
                    Case "procontacto"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1204")
                    Case "prodomicilio"
                        Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1205")
                End Select

            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\" & "Ayuda.chm", HelpNavigator.TopicId, "1201")

            End If

        End If
    End Sub
End Class
