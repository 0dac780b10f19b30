' Holds the helper routines and event handlers behind the material copy form. One routine runs a
' single SQL statement on each site ticked in the GCSedes grid, through NGSQL or through a Remoto
' built from that site's EmpSede row. Other routines keep the price-with-VAT box matched to the
' net price and the chosen VAT rate, and build a barcode from a fixed prefix, the company EAN
' tail, the next sequence number and a computed check digit. Lookup buttons fill fields from modal
' frmBuscar dialogs. The shared field vez counts tejido changes and gates both combo handlers, and
' NGRemoto is replaced on each DondeBBDD call.
Imports NEGFichas
Imports PREHerramientaBuscarAG
Imports NEGGeneralAdvGrid


Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

#Region "Funcionalidades"
    ''' <summary>
    ''' Runs StrSql once on each site ticked in the Seleccion column of GCSedes. Sites with no
    ''' EmpSede row are skipped without notice. An error stops the loop, so sites already processed
    ''' keep their changes and the later ones are not run. parametros give the values of StrSql's @name markers.
    ''' </summary>
    Private Sub ejecutarConsulta(ByVal StrSql As String, Optional ByVal parametros As Dictionary(Of String, Object) = Nothing)
        Try
            Dim tabla As DataTable
            Dim TablaSedesAdd As DataTable
            Dim tabla2 As DataTable
            tabla2 = New DataTable
            ' tabla2 records the site ids already run, so a site that appears on more than one
            ' ticked row gets the statement only once.
            tabla2.Columns.Add("Sede", GetType(String))
            tabla = New DataTable
            ' The empty table created above is discarded; tabla is the grid's own bound table, so
            ' the Seleccion values are read as the user left them.
            tabla = GCSedes.DataSource
            Dim cont As Integer
            For cont = 0 To tabla.Rows.Count - 1
                ' Seleccion is used directly as a Boolean; a DBNull there cannot convert, so it
                ' raises an error that ends the loop through the Catch below.
                If tabla.Rows(cont).Item("Seleccion") Then
                    Dim idsede As Integer = tabla.Rows(cont).Item("idSede")
                    TablaSedesAdd = New DataTable
                    TablaSedesAdd = NGSQL.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede)
                    If TablaSedesAdd.Rows.Count > 0 Then
                        Dim cont2 As Integer
                        If tabla2.Rows.Count > 0 Then
                            Dim AddFromLocal As Boolean = False
                            ' Scans every id already run, and AddFromLocal turns True on any
                            ' match.
                            For cont2 = 0 To tabla2.Rows.Count - 1 Step 1
                                If idsede = CInt(tabla2.Rows(cont2).Item("Sede")) Then
                                    AddFromLocal = True
                                End If
                            Next

                            If AddFromLocal = True Then
                                ' Continue For moves on to the next grid row, skipping the
                                ' duplicate site.
                                Continue For
                            Else
                                If AddFromLocal = False Then
                                    tabla2.Rows.Add(idsede)
                                    ' BBDDLocal True sends the statement through the shared NGSQL
                                    ' connection, and False sends it through a Remoto built for
                                    ' that site.
                                    If TablaSedesAdd.Rows(0).Item("BBDDLocal") Then
                                        NGSQL.EjecutarSQL(StrSql, , parametros)
                                    ElseIf Not TablaSedesAdd.Rows(0).Item("BBDDLocal") Then
                                        Dim conexionRemota As Remoto = DondeBBDD(idsede)
                                        conexionRemota.EjecutarSQL(StrSql, , parametros)
                                    End If


                                End If
                            End If
                        Else
                            ' tabla2 is still empty for the first qualifying site, so no duplicate
                            ' check is needed before recording and running it.
                            tabla2.Rows.Add(idsede)
                            If TablaSedesAdd.Rows(0).Item("BBDDLocal") Then
                                NGSQL.EjecutarSQL(StrSql, , parametros)
                            ElseIf Not TablaSedesAdd.Rows(0).Item("BBDDLocal") Then
                                Dim conexionRemota As Remoto = DondeBBDD(idsede)
                                conexionRemota.EjecutarSQL(StrSql, , parametros)
                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' Only the exception text is shown, and the caller gets no signal that the run stopped
            ' partway.
            MessageBox.Show(ex.Message, "CrearMateriales", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the IP and the two database names from the site's EmpSede row and builds a Remoto from
    ''' them. It stores that object in the shared NGRemoto field as well as returning it, so each
    ''' call replaces the previous one. With no matching row, Rows(0) throws; ejecutarConsulta only
    ''' calls it after finding a row.
    ''' </summary>
    Private Function DondeBBDD(ByVal idsede As Integer)

        Dim tblDatos As DataTable = NGSQL.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad FROM EmpSede WHERE idEmpSede=" & idsede)
        Dim IPNuevo As String = tblDatos.Rows(0).Item(0)
        Dim BBDDSQLDatos As String = tblDatos.Rows(0).Item(1)
        Dim BBDDSQLSeguridad As String = tblDatos.Rows(0).Item(2)
        NGRemoto = New Remoto(IPNuevo, BBDDSQLDatos, BBDDSQLSeguridad)
        Return NGRemoto

    End Function


    Private Sub CalculoPrecioIva()
        Try
            ' Empty boxes are set to 0 first so the text-to-Double conversion below does not fail
            ' on blank input.
            If PrecioVenta.Text = "" Then PrecioVenta.Text = 0
            If VentaMasIva.Text = "" Then VentaMasIva.Text = 0

            Dim PrecioSinIva, PrecioMasIva As Double
            Dim PorcentajeIva As Integer
            PrecioSinIva = PrecioVenta.Text
            ' The percentage is read from the third column of the selected VAT item and is stored
            ' in an Integer, so a fractional rate is rounded to a whole number.
            PorcentajeIva = Iva.SelectedItem(2)
            ' Worked example: a net price of 100 at 21 gives 100 + 100 × 0.21 = 121.
            PrecioMasIva = PrecioSinIva + (PrecioSinIva * (PorcentajeIva / 100))

            ' Formatted with two decimals and group separators from the current culture, so 1234.5
            ' shows as 1,234.50 under an English culture.
            VentaMasIva.Text = PrecioMasIva.ToString("#,##0.00")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoPrecioIva", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Function generarCodeBar()
        Dim DatosEmpresa As New DataTable
        Dim DatosCodigoBarra As New DataTable
        Dim CodigoBarras As String
        Try
            Dim ident As String
            ' The number 84 is stored as the string "84" and becomes the fixed prefix of every
            ' generated code.
            ident = 84
            ' Takes the last six characters of the EAN in the first cfgempresa row as the company
            ' part of the code.
            DatosEmpresa = NGFicha.EjecutarSelect("select RIGHT(ean,6) from cfgempresa")
            Dim clienete As String
            clienete = DatosEmpresa.Rows(0).Item(0)
            ' For each barcode starting with 84, except one fixed code, this takes the four
            ' characters just before the final check digit. Sorting them descending puts the
            ' highest sequence in the first row. The query does not filter by company part, so the
            ' sequence is shared by all 84 codes.
            DatosCodigoBarra = NGFicha.EjecutarSelect("SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY LEFT(RIGHT(CodigoBarra, 5), 4) DESC")
            Dim secuencia As String
            Dim secuenciaDes As String
            ' With no existing 84 codes the sequence starts at 0001.
            If DatosCodigoBarra.Rows.Count < 1 Then
                secuencia = "0001"
            Else
                ' Example: a top value of "0041" becomes 42, and the padding below turns it back
                ' into "0042".
                secuenciaDes = CInt(DatosCodigoBarra.Rows(0).Item(0)) + 1
                If Len(secuenciaDes) = 1 Then
                    secuencia = "000" & secuenciaDes
                ElseIf Len(secuenciaDes) = 2 Then
                    secuencia = "00" & secuenciaDes
                ElseIf Len(secuenciaDes) = 3 Then
                    secuencia = "0" & secuenciaDes
                Else
                    secuencia = secuenciaDes
                End If
            End If
            Dim codigoSinDC As String
            ' With a six-character company part and a four-digit sequence, this gives the 12
            ' characters that Generar_DC expects.
            codigoSinDC = ident & clienete & secuencia
            Dim DC As String
            DC = Generar_DC(codigoSinDC)
            CodigoBarras = codigoSinDC & DC

            Return CodigoBarras
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On any error the message is shown and an empty string is returned instead of a code.
            Return ""
        End Try
    End Function


    Public Function Generar_DC(ByVal Zona123 As String)
        Try
            'Función que calcula el digito de control a partir de los 12 primeros números del EAN13.
            '-------------------------------------------------------------------------
            Dim I As Integer
            Dim Digito As String
            Dim PASO2 As Integer
            Dim PASO4 As Integer
            Dim Control As String
            'Proceso del algorítmo (calcula la suma de los digitos en posición
            '                       impar y los digitos en posición par multiplicados por 3,
            '                       sin contar el último digito, correspondiente al de control).

            For I = 1 To 12
                ' GetChar counts from 1; input shorter than 12 characters throws, which leads to
                ' the message and an empty result.
                Digito = GetChar(Zona123, I)
                ' Odd positions (I = 1, 3, …, 11) are added as they are, and even positions are
                ' multiplied by 3.
                If (I - 1) Mod 2 = 0 Then
                    PASO2 = CInt(Digito)
                Else
                    PASO2 = CInt(Digito) * 3
                End If
                PASO4 = PASO4 + PASO2
            Next I
            'Obtiene la decena por exceso a la que pertenece la suma calculada y
            '        obtiene la diferencia entre ambas.
            If Strings.Right(PASO4, 1) = 0 Then
                Control = 0
            Else
                Control = 10 - Strings.Right(PASO4, 1)
            End If
            Return Control
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Generar_DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try
    End Function
#End Region
#Region "Eventos"

    ''' <summary>
    ''' Recalculates on every key release, so the VAT-inclusive box follows the net price as it is
    ''' typed.
    ''' </summary>
    Private Sub PrecioVenta_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PrecioVenta.KeyUp
        Try
            CalculoPrecioIva()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioVenta_KeyUp", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the VAT rate recalculates with the current net price.
    ''' </summary>
    Private Sub Iva_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Iva.SelectedIndexChanged
        Try
            CalculoPrecioIva()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Iva_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Almacen_StockNegativo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Almacen_StockNegativo.CheckedChanged
        Try
            ' This box and Almacen_GestionNSerie cannot both be checked. Clearing the other one
            ' fires its handler, which does nothing because its box is now unchecked, so the two
            ' handlers do not loop.
            If Almacen_StockNegativo.Checked Then
                Almacen_GestionNSerie.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Almacen_GestionNSerie_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Almacen_GestionNSerie_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Almacen_GestionNSerie.CheckedChanged
        Try
            If Almacen_GestionNSerie.Checked Then
                Almacen_StockNegativo.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Almacen_GestionNSerie_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbTejido_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtejido.SelectedValueChanged
        Try
            ' The first change event, vez = 0, is ignored; later ones reload the compositions for
            ' the tejido id held in the first column of the selected item.
            If vez > 0 Then
                With cmbComposicion
                    .ValueMember = "IdTipComposicion"
                    .DisplayMember = "desTipComposicion"
                    .DataSource = NGSQL.EjecutarSelect("SELECT TipComposicion.* FROM rlTejCom LEFT OUTER JOIN TipComposicion ON rlTejCom.idTipComposicion=TipComposicion.idTipcomposicion WHERE rlTejCom.idTipTejido=" & cmbtejido.SelectedItem(0))
                End With
            End If
            ' vez goes up after every event, including the ignored first one, and
            ' cmbComposicion_SelectedValueChanged reads it too.
            vez = vez + 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbTejido_SelectedValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbComposicion_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbComposicion.SelectedValueChanged
        Try
            ' Acts only once vez is above 1, so the composition events fired during start-up and
            ' during the first reload, which rebinds the DataSource, do not overwrite the care
            ' checkboxes.
            If vez > 1 Then
                Dim tblComposicion As DataTable
                tblComposicion = NGSQL.EjecutarSelect("SELECT * FROM TipComposicion WHERE idTipComposicion=" & cmbComposicion.SelectedItem(0))
                ' Copies five care flags from the composition row into the checkboxes. If no row
                ' is found, Rows(0) throws and the message is shown.
                chkmattalcol_15.Checked = tblComposicion.Rows(0).Item("Lavar30")
                chkmattalcol_16.Checked = tblComposicion.Rows(0).Item("NoLejia")
                chkmattalcol_17.Checked = tblComposicion.Rows(0).Item("NoLavarSeco")
                chkmattalcol_18.Checked = tblComposicion.Rows(0).Item("NoPlanchar")
                chkmattalcol_19.Checked = tblComposicion.Rows(0).Item("PlancharCalorSuave")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbComposicion_SelectedValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub frmCopiaMaterial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' While a child control has focus, the form only receives F1 if KeyPreview is on. The
            ' help file path is relative, not absolute.
            If e.KeyCode = Keys.F1 Then
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2312")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCopiaMaterial_KeyDown", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtTalla.Click
        ' The four columns are copied by position, so they depend on the column order of mtrTalla.
        ' FilaADevolver stays Nothing when the dialog closes without a choice.
        Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "mtrTalla", ".:: Talla / Calibre ::.", "material")

        ventana.ShowDialog(Me)
        If Not IsNothing(ventana.FilaADevolver) Then
            idtalla.Text = ventana.FilaADevolver.Item(0).ToString
            grupotalla.Text = ventana.FilaADevolver.Item(1).ToString
            nomtalla.Text = ventana.FilaADevolver.Item(2).ToString
            AbrTalla.Text = ventana.FilaADevolver.Item(3).ToString

        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        ventana.Dispose()
    End Sub

    Private Sub BtnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnColor.Click
        ' Columns 0 and 1 of tipColor give the id and the name.
        Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "tipColor", ".:: Color / Tono ::.", "material")

        ventana.ShowDialog(Me)
        If Not IsNothing(ventana.FilaADevolver) Then
            idColor.Text = ventana.FilaADevolver.Item(0).ToString
            nomColor.Text = ventana.FilaADevolver.Item(1).ToString
        End If
        ventana.Dispose()

    End Sub

    Private Sub BtnMtrTipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMtrTipo.Click
        ' Choosing a type leaves the family and subfamily fields as they are.
        Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "MtrTipo", ".:: Tipo de material ::.", "material")

        ventana.ShowDialog(Me)
        If Not IsNothing(ventana.FilaADevolver) Then
            mtrtipo_id.Text = ventana.FilaADevolver.Item(0).ToString
            mtrtipo_des.Text = ventana.FilaADevolver.Item(1).ToString

        End If
        ventana.Dispose()
    End Sub

    Private Sub BtnMtrFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMtrFamilia.Click
        If mtrtipo_id.Text = "" Then
            MessageBox.Show("Seleccione un tipo de material, para poder elegir entre una de sus familias.", "Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Val followed by CLng turns non-numeric text into 0, so the filter stays numeric.
            ' Column 2 of the chosen row is used as the description.
            Dim consultasql As String = "SELECT * FROM MTRFAMILIA WHERE IDMTRTIPO=" & CLng(Val(mtrtipo_id.Text))
            Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Sql, consultasql, ".:: Familia de material ::.", "material")

            ventana.ShowDialog(Me)
            If Not IsNothing(ventana.FilaADevolver) Then
                mtrfamilia_id.Text = ventana.FilaADevolver.Item(0).ToString
                mtrfamilia_des.Text = ventana.FilaADevolver.Item(2).ToString

            End If
            ventana.Dispose()
        End If
    End Sub

    Private Sub BtnSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubFamilia.Click
        If mtrfamilia_id.Text = "" Then
            MessageBox.Show("Seleccione una familia, para poder elegir entre una de sus subfamilias.", "SubFamilia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Same pattern as the family lookup, filtered by the family id that the previous
            ' button must have filled in.
            Dim consultasql As String = "SELECT * FROM SUBFAMILIA WHERE IDMTRFAMILIA=" & CLng(Val(mtrfamilia_id.Text))
            Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Sql, consultasql, ".:: SubFamilia de material ::.", "material")

            ventana.ShowDialog(Me)
            If Not IsNothing(ventana.FilaADevolver) Then
                subfamilia_id.Text = ventana.FilaADevolver.Item(0).ToString
                subfamilia_des.Text = ventana.FilaADevolver.Item(2).ToString

            End If
            ventana.Dispose()
        End If
    End Sub

    Private Sub BtnBuscarAlmacen_Material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarAlmacen_Material.Click
        ' Lists only active warehouses; picking one also ticks Almacen_Predetermiando.
        Dim consultasql As String = "SELECT IDALMACEN, NOMALMACEN AS 'ALMACÉN' FROM ALMACEN WHERE ACTIVO=1"
        Dim ventana As New frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Sql, consultasql, ".:: Almacén ::.", "material")

        ventana.ShowDialog(Me)
        If Not IsNothing(ventana.FilaADevolver) Then
            Almacen_Id.Text = ventana.FilaADevolver.Item(0).ToString
            Almacen_Nombre.Text = ventana.FilaADevolver.Item(1).ToString
            Almacen_Predetermiando.Checked = True
        End If
        ventana.Dispose()
    End Sub

#End Region
End Class
