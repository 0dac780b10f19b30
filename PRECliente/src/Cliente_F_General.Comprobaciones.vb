' Validates and looks up data for the client form. It checks the four bank-account fields and
' computes their two check digits, then colours the check-digit box to show whether they match. It
' makes sure the client has a language row, creating one set to Spanish when none exists. It also
' runs queries, keyed on the form's idTabla or on a passed id, for related-table rows, default
' addresses, material prices and billable-count prices. comprobacionDatosBancarios checks field
' lengths first and calls DC only when all of them pass; DC then reads the same text boxes again.
' ComprobarNumFilas, ComprobarSiDomicilioTieneCasillaActiva and PrecioMaterial pass errors to the
' caller, while the other routines show them in a message box.
Imports NEGGeneral
Imports NEGFichas

Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Designer controls declared WithEvents so that handlers elsewhere in the partial class can
    ''' attach with Handles; they include language search buttons for the albaran, pedido and
    ''' presupuesto documents.
    ''' </summary>
    Friend WithEvents BtnBuscarIdiomaAlbaran As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarIdiomaPedido As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarIdiomaPresupuesto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents cnpago_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents cnpago_2 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbclianexo_17 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents cmbclianexo_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage21 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage22 As Janus.Windows.UI.Tab.UITabPage

#Region "COMPROBACION DATOS BANCARIOS"
    ''' <summary>
    ''' Comprueba la longitud de los Datos Bancarios y, si son correctos, calcula el DC
    ''' </summary>
    Private Sub comprobacionDatosBancarios(Optional ByVal dnd As String = "")
        Try
            ' The silent exit applies only when all four fields are empty and the caller passed
            ' "M". With any other dnd value, empty fields fall through to the length checks and
            ' raise the entity message.
            If txtclibanco_2.Text = "" And txtclibanco_3.Text = "" And txtclibanco_4.Text = "" And txtclibanco_5.Text = "" Then
                Select Case dnd
                    Case "M"
                        Exit Sub
                End Select
            End If

            ' Only the first failing field is reported, checked in order: entity 4, branch 4,
            ' check digits 2, account 10. DC runs only when every length is exact.
            If txtclibanco_2.Text.Length < 4 Or txtclibanco_2.Text.Length > 4 Then
                MessageBox.Show("La entidad  ha de ser de 4 cifras.", "Comprobación Datos Bancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf txtclibanco_3.Text.Length < 4 Or txtclibanco_3.Text.Length > 4 Or txtclibanco_3.Text = "" Then
                MessageBox.Show("El numero de sucursal  ha de ser de 4 cifras.", "Comprobación Datos Bancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf txtclibanco_4.Text.Length < 2 Or txtclibanco_4.Text.Length > 2 Or txtclibanco_4.Text = "" Then
                MessageBox.Show("El numero de Dígito de Control ha de ser de 2 cifras.", "Comprobación Datos Bancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf txtclibanco_5.Text.Length < 10 Or txtclibanco_5.Text.Length > 10 Or txtclibanco_5.Text = "" Then
                MessageBox.Show("El numero de Cuenta ha de ser de 10 cifras.", "Comprobación Datos Bancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                DC()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatosBancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Computes the two check digits by weighted sum modulo 11 and compares them with the typed
    ''' ones. The first digit comes from the 8-character entity+branch string and the second from
    ''' the 10-character account.
    ''' </summary>
    Private Sub DC() 'Cálculo númerico del DC
        Dim df As New DataTable
        Dim dr As DataRow
        Dim entidadSucursal, cuentaCliente, dcCliente As String
        Dim sumaTotal

        Dim columnas = 0
        ' Creates ten columns named 0 to 9 so that the single row can hold one weight per digit
        ' position.
        While columnas <= 9
            df.Columns.Add(columnas)
            columnas += 1
        End While

        dr = df.NewRow()
        sumaTotal = 0

        Try
            entidadSucursal = txtclibanco_2.Text & txtclibanco_3.Text
            dcCliente = txtclibanco_4.Text
            cuentaCliente = txtclibanco_5.Text
            Dim fila = 0
            ' The weights are stored by position from the right: position 0 (the rightmost digit)
            ' gets 6, position 1 gets 3, and so on up to position 9, which gets 1.
            While fila <= 9
                Select Case fila
                    Case 0
                        dr(fila) = 6
                    Case 1
                        dr(fila) = 3
                    Case 2
                        dr(fila) = 7
                    Case 3
                        dr(fila) = 9
                    Case 4
                        dr(fila) = 10
                    Case 5
                        dr(fila) = 5
                    Case 6
                        dr(fila) = 8
                    Case 7
                        dr(fila) = 4
                    Case 8
                        dr(fila) = 2
                    Case 9
                        dr(fila) = 1
                End Select
                fila += 1
            End While
            df.Rows.Add(dr)

            'Cálculo final del DC
            Dim Columna_9 = 0
            While Columna_9 <= 7
                ' Digit 7 - i is read, so weight dr(i) is applied from the rightmost character
                ' leftwards. Only weights 0 to 7 are used for the 8 entity+branch digits. A
                ' non-digit character makes the multiplication throw, and the catch below reports
                ' it.
                sumaTotal = sumaTotal + (entidadSucursal.Substring(7 - Columna_9, 1) * dr(Columna_9))
                Columna_9 += 1
            End While
            ' Maps the remainder to a digit. A remainder of 0 gives 11, which the If turns into 1
            ' - 1 = 0. A remainder of 1 gives 10, which becomes 1 - 0 = 1. A remainder of 5 gives
            ' 6, which is kept.
            Dim DCFinal = 11 - (sumaTotal Mod 11)
            If DCFinal > 9 Then
                DCFinal = 1 - (DCFinal Mod 10)
            End If
            sumaTotal = 0
            Dim Columna_10 = 0
            While Columna_10 <= 9
                ' Same scheme over all ten account digits, with the rightmost digit multiplied by
                ' 6 and the leftmost by 1.
                sumaTotal = sumaTotal + (cuentaCliente.Substring(9 - Columna_10, 1) * dr(Columna_10))
                Columna_10 += 1
            End While
            sumaTotal = 11 - (sumaTotal Mod 11)
            If sumaTotal > 9 Then
                sumaTotal = 1 - (sumaTotal Mod 10)
            End If
            ' Joins the two digits into a two-digit number: a first digit of 7 and a second of 3
            ' give 73. A first digit of 0 gives a one-digit value, such as 3.
            DCFinal = (DCFinal * 10) + sumaTotal
            If txtclibanco_2.Text = "" Then txtclibanco_2.Text = Strings.Left(entidadSucursal, 4)
            ' Writes the values that were read back into the boxes; the entity box is refilled
            ' only when it is empty.
            txtclibanco_3.Text = Strings.Right(entidadSucursal, 4)
            txtclibanco_4.Text = dcCliente
            txtclibanco_5.Text = cuentaCliente

            ' Compares the number with the typed text numerically through late conversion, so a
            ' typed "03" matches a computed 3. Green means a match and red a mismatch.
            If DCFinal = dcCliente Then txtclibanco_4.BackColor = Color.GreenYellow
            If DCFinal <> dcCliente Then txtclibanco_4.BackColor = Color.Red
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Comprobar Idioma"
    ''' <summary>
    ''' Makes sure the current client (idTabla) has a cliidioma row and inserts one when it is
    ''' missing.
    ''' </summary>
    Private Sub comprobarIdioma()
        Try
            Dim tablaIdioma As DataTable
            Dim idCliIdioma, idTipIdioma As Integer

            tablaIdioma = NGFicha.EjecutarSelect("SELECT * FROM cliidioma WHERE idCliente=" & idTabla, NEGGeneral.General.tipoAcceso.Usuario)
            If tablaIdioma.Rows.Count < 1 Then
                ' The new key is the highest existing idcliidioma plus 1, or 0 when the table is
                ' empty. It is read separately from the insert, so it relies on nothing else
                ' inserting a row in between.
                tablaIdioma = NGFicha.EjecutarSelect("SELECT idcliidioma FROM cliidioma ORDER BY idcliidioma DESC", NEGGeneral.General.tipoAcceso.Usuario)
                If tablaIdioma.Rows.Count < 1 Then
                    idCliIdioma = 0
                Else
                    idCliIdioma = tablaIdioma.Rows(0)(0) + 1
                End If
                ' Needs a tipidioma row described exactly as 'ESPAÑOL'. If there is none, Rows(0)
                ' throws and only the message box below appears, with no row inserted.
                tablaIdioma = NGFicha.EjecutarSelect("SELECT idtipIdioma FROM tipidioma WHERE desTipIdioma='ESPAÑOL'", NEGGeneral.General.tipoAcceso.Usuario)
                idTipIdioma = tablaIdioma.Rows(0)(0)

                ' Pedido, albaran, factura and presupuesto all start with the same Spanish
                ' language id.
                NGFicha.EjecutarSQL("INSERT INTO cliIdioma (idcliidioma, idcliente, idIdiomaPed, idIdiomaAlb, idIdiomaFac, idIdiomaPres) VALUES(" & _
                                    idCliIdioma & ", " & _
                                    idTabla & ", " & _
                                    idTipIdioma & ", " & _
                                    idTipIdioma & ", " & _
                                    idTipIdioma & ", " & _
                                    idTipIdioma & ")", NEGGeneral.General.tipoAcceso.Usuario)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarIdioma", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "FUNCIONES TABLAS RELACIONADAS" 'Comprobar Numero de registros en las tablas relacionadas con tablaPrincipal

    ''' <summary>
    ''' Returns every row of the child table whose column named "ID" plus the upper-cased parent
    ''' table name equals idTabla. For example, with parent "cliente" it filters on IDCLIENTE. An
    ''' empty table means no related rows.
    ''' </summary>
    Private Function ComprobarNumFilas(NombreTablaHija As String, NombreTablaPrincipal As String) As DataTable

        Dim DT_Fila As New DataTable
        Try


            DT_Fila = NGSQL.EjecutarSelect(" SELECT *  FROM " & NombreTablaHija.ToUpper & " WHERE (ID" & _
                                            NombreTablaPrincipal.ToUpper & " = " & idTabla & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.usuario)

            Return DT_Fila


        Catch ex As Exception

            ' On failure the error is passed on to the caller.
            Throw

        End Try


    End Function


#End Region

#Region "Comprobar si un domicilio tiene el Check DOMICILIO ACTIVO Activado"

    ''' <summary>
    ''' If the count is not 1 the function reaches its end with no Return and gives the Boolean
    ''' default, False.
    ''' </summary>
    Private Function ComprobarSiDomicilioTieneCasillaActiva() As Boolean

        Try

            ' True only when exactly one default address exists. None or several give False; an
            ' error is passed on to the caller.
            If NGFicha.EjecutarSelect(" SELECT * FROM CLIDOMICILIO " & _
                               " WHERE (PREDETERMINADO = 1) AND " & _
                               "       (IDCLIENTE = " & Me.idTabla & ")" _
                               , NEGGeneral.General.tipoAcceso.Usuario).Rows.Count = 1 Then
                Return True
            End If


        Catch ex As Exception
            Throw
        End Try

    End Function
#End Region

#Region "Precios de Materiales e Importes de Conteos Facturables"
#Region "Precio de Material"
    ''' <summary>
    ''' Devuelve una tabla con el precio del material pasado por parametro
    ''' </summary>
    ''' <param name="idMaterial">Material del que se quiere saber el precio</param>
    ''' <returns>DataTable</returns>
    Private Function PrecioMaterial(ByVal idMaterial As Integer) As DataTable
        Dim dt As New DataTable
        Try

            ' One row comes back per matching MATANEXO row. On error the exception is passed on.
            dt = NGSQL.EjecutarSelect(" SELECT PRECIOVENTA " & _
                                      " FROM MATANEXO " & _
                                      " WHERE  (IDMATERIAL = " & idMaterial & ")" _
                                      , NEGGeneralAdvGrid.Grid.tipoAcceso.usuario)

            Return dt

        Catch ex As Exception

            Throw

        End Try
    End Function

#End Region

#Region "Precio Conteo Facturable"
    ''' <summary>
    ''' Devuelve una tabla con el precio del conteo pasado por parametro
    ''' </summary>
    ''' <param name="idCntFacturable">Conteo Facturable del que se quiere saber el precio</param>
    ''' <returns>DataTable</returns>
    Private Function PrecioCntFacturable(ByVal idCntFacturable As Integer) As DataTable
        ' Unlike PrecioMaterial, this function catches its own errors. After the message box it
        ' ends with no Return, so callers receive Nothing instead of a table.
        Dim dt As New DataTable
        Try

            ' Gives one PRECIO row per matching CNTFACTURABLE id, or an empty table when the id
            ' does not exist.
            dt = NGSQL.EjecutarSelect(" SELECT PRECIO " & _
                                      " FROM CNTFACTURABLE " & _
                                      " WHERE(IDCNTFACTURABLE = " & idCntFacturable & ")" _
                                      , NEGGeneralAdvGrid.Grid.tipoAcceso.usuario)

            Return dt

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Function

#End Region
#End Region

End Class
