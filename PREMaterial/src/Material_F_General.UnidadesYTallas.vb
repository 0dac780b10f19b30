' Keeps the current material's units of measure in table RlMatUdMedida covering purchase, internal
' and sale use, and handles the size-group and size pickers on the material form. comprobarUds
' reads the material's rows by idTabla. If there are none, it inserts one row of unit type 0 with
' all three flags set. If there are one to three rows, it asks the user about each missing role
' and then either flags an existing type-0 row or inserts a new one. The size picker filters by
' the group already held in txtmattalcol_8 and fills in the group when that box is empty.
Imports Accesos = NEGGeneral.General.tipoAcceso

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Checks the unit roles only after the material exists under idTabla, because every insert and
    ''' update uses that id. Each error is caught and shown in a message box, so the caller always
    ''' continues.
    ''' </summary>
    Private Sub comprobarUds()
        Try
            Dim dtMatUm As New DataTable
            Dim existeCompra As Boolean
            Dim existeInterna As Boolean
            Dim existeVenta As Boolean
            Dim i As Integer
            Dim idRlMatUdMedidaCompra As Integer
            Dim idRlMatUdMedidaInterna As Integer
            Dim idRlMatUdMedidaVenta As Integer
            Dim idRlMaxMedida As Integer


            Dim sql As String
            ' idTabla is joined straight into the SQL text, so it must hold the material's numeric
            ' id.
            sql = "SELECT * FROM RlMatUdMedida WHERE idMaterial=" & idTabla
            dtMatUm = NegFichas.EjecutarSelect(sql, Accesos.Lectura)
            If dtMatUm.Rows.Count > 0 Then
                ' With four or more unit rows the roles are not checked at all. Only one to three
                ' rows reach the per-role prompts.
                If dtMatUm.Rows.Count < 4 Then
                    For i = 0 To dtMatUm.Rows.Count - 1 Step +1
                        ' A role counts as covered if any row has its flag set. One row may cover
                        ' several roles; for example, a single row with Compra, Interna and Venta
                        ' all true causes no prompt.
                        If dtMatUm.Rows(i)("Compra") = True Then
                            existeCompra = True
                        End If
                        If dtMatUm.Rows(i)("interna") = True Then
                            existeInterna = True
                        End If
                        If dtMatUm.Rows(i)("venta") = True Then
                            existeVenta = True
                        End If
                    Next
                    ' The three roles are handled one after another with a separate prompt each.
                    ' Answering No leaves that role unassigned and moves on to the next check.
                    If existeCompra = False Then
                        If MessageBox.Show("No hay una unidad asignada para la gestión de compras. " & vbCrLf & _
                                                            "¿Desea que se asigne la unidad UD. automaticamente? " & vbCrLf & _
                                                            "Sí, se asigna ud automaticamente como unidad para la compra." & vbCrLf & _
                                                            "No, revise la información relativa a las unidades del material.", "Unidades de medida de los materiales", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            'Unidad UD.
                            idRlMatUdMedidaCompra = 0
                            ' Looks for the row whose unit type is 0. If several match, the last
                            ' one wins. A result of 0 means no such row was found.
                            For i = 0 To dtMatUm.Rows.Count - 1 Step +1
                                If dtMatUm.Rows(i)("idTipUnidadMedida") = 0 Then
                                    idRlMatUdMedidaCompra = dtMatUm.Rows(i)("idRlMatUdMedida")
                                End If
                            Next
                            ' A type-0 row already exists, so only its purchase flag is switched
                            ' on instead of adding a duplicate unit.
                            If idRlMatUdMedidaCompra <> 0 Then
                                'Hacemos un UDATE
                                NegFichas.EjecutarSQL("UPDATE RlMatUdMedida SET compra=1 WHERE idRlMatUdMedida=" & idRlMatUdMedidaCompra, Accesos.Lectura)
                            Else
                                'Hacemos un INSERT
                                idRlMaxMedida = NegFichas.CalcularIdMaximo("RlMatUdMedida", Accesos.Lectura)
                                ' The new key is one obtained from CalcularIdMaximo just before
                                ' the insert. Columns not listed, including Interna and Venta,
                                ' take whatever the table supplies.
                                NegFichas.EjecutarSQL("INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Compra) VALUES (" & idRlMaxMedida & _
                                                  ", " & idTabla & ", 0, 1)", Accesos.Lectura)

                            End If

                        End If
                    End If
                    'Se pide que se asigna ud automaticamente como unidad para la gestión interna
                    If existeInterna = False Then
                        If MessageBox.Show("No hay una unidad asignada para la gestión interna. " & vbCrLf & _
                                                            "¿Desea que se asigne la unidad UD. automaticamente? " & vbCrLf & _
                                                            "Sí, se asigna ud automaticamente como unidad interna." & vbCrLf & _
                                                            "No, revise la información relativa a las unidades del material.", "Unidades de medida de los materiales", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            'Unidad UD.
                            idRlMatUdMedidaInterna = 0
                            ' Same search as for purchase, but over the rows read at the start.
                            ' The table is not reloaded between the three role checks.
                            For i = 0 To dtMatUm.Rows.Count - 1 Step +1
                                If dtMatUm.Rows(i)("idTipUnidadMedida") = 0 Then
                                    idRlMatUdMedidaInterna = dtMatUm.Rows(i)("idRlMatUdMedida")
                                End If
                            Next
                            ' A found type-0 row has Interna set. Otherwise a new type-0 row is
                            ' inserted with only Interna given.
                            If idRlMatUdMedidaInterna <> 0 Then
                                'Hacemos un UDATE
                                NegFichas.EjecutarSQL("UPDATE RlMatUdMedida SET Interna=1 WHERE idRlMatUdMedida=" & idRlMatUdMedidaInterna, Accesos.Lectura)
                            Else
                                'Hacemos un INSERT
                                idRlMaxMedida = NegFichas.CalcularIdMaximo("RlMatUdMedida", Accesos.Lectura)
                                NegFichas.EjecutarSQL("INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Interna) VALUES (" & idRlMaxMedida & _
                                                  ", " & idTabla & ", 0, 1)", Accesos.Lectura)

                            End If

                        End If
                    End If
                    'Se pide que se asigna ud automaticamente como unidad para la venta.
                    If existeVenta = False Then
                        If MessageBox.Show("No hay una unidad asignada para la gestión de venta. " & vbCrLf & _
                                                            "¿Desea que se asigne la unidad UD. automaticamente? " & vbCrLf & _
                                                            "Sí, se asigna ud automaticamente como unidad para la venta." & vbCrLf & _
                                                            "No, revise la información relativa a las unidades del material.", "Unidades de medida de los materiales", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            'Unidad UD.
                            idRlMatUdMedidaVenta = 0
                            ' Same search again, this time to attach the sale role to the type-0
                            ' row.
                            For i = 0 To dtMatUm.Rows.Count - 1 Step +1
                                If dtMatUm.Rows(i)("idTipUnidadMedida") = 0 Then
                                    idRlMatUdMedidaVenta = dtMatUm.Rows(i)("idRlMatUdMedida")
                                End If
                            Next
                            ' A found type-0 row has Venta set. Otherwise a new type-0 row flagged
                            ' only for sale is inserted.
                            If idRlMatUdMedidaVenta <> 0 Then
                                'Hacemos un UDATE
                                NegFichas.EjecutarSQL("UPDATE RlMatUdMedida SET Venta=1 WHERE idRlMatUdMedida=" & idRlMatUdMedidaVenta, Accesos.Lectura)
                            Else
                                'Hacemos un INSERT
                                idRlMaxMedida = NegFichas.CalcularIdMaximo("RlMatUdMedida", Accesos.Lectura)
                                NegFichas.EjecutarSQL("INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Venta) VALUES (" & idRlMaxMedida & _
                                                  ", " & idTabla & ", 0, 1)", Accesos.Lectura)

                            End If
                        End If
                    End If
                End If
            Else
                'Meter las 3 juntas
                Dim idRlMaxUm As Integer
                ' A material with no unit rows gets one type-0 row keyed by CalcularIdMaximo. That
                ' row has Compra, Interna and Venta all set to 1, so all three roles are covered
                ' without asking.
                idRlMaxUm = NegFichas.CalcularIdMaximo("RlMatUdMedida", Accesos.Lectura)
                NegFichas.EjecutarSQL("INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Compra, Interna, Venta) VALUES (" & idRlMaxUm & _
                                                      ", " & idTabla & ", 0,1,1,1)", Accesos.Lectura)
            End If

        Catch ex As Exception
            ' The exception message is shown with the method name as the caption and is then
            ' discarded.
            MessageBox.Show(ex.Message, "comprobarUds", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub BtnMtrGrupoTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMtrGrupoTalla.Click
        ' Opens the search dialog over every size group. The chosen row's first column is taken as
        ' the group id and its second as the name.
        Dim f As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaDinamica, "SELECT * FROM MtrGrupoTalla ", "Buscar Grupo Talla", "MtrGrupoTalla")
        f.ShowDialog(Me)
        ' FilaADevolver stays Nothing when the dialog closes without a choice, and then the group
        ' fields are left unchanged.
        If Not IsNothing(f.FilaADevolver) Then
            txtmattalcol_8.Text = f.FilaADevolver(0).ToString
            talla_2.Text = f.FilaADevolver(1).ToString
        End If
    End Sub

    Private Sub BtnTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTalla.Click
        Dim sql As String
        ' With no group chosen, all sizes are listed with their group name joined in as Grupo.
        ' Otherwise only sizes of that group are listed.
        If txtmattalcol_8.Text = "" Then
            sql = "SELECT MtrTalla.*, MtrGrupoTalla.nombre as Grupo FROM MtrTalla left outer join MtrGrupoTalla ON MtrTalla.idMtrGrupoTalla=MtrGrupoTalla.idMtrGrupoTalla "
        Else
            ' CInt throws if the group box holds non-numeric text.
            sql = "SELECT * FROM MtrTalla WHERE idMtrGrupoTalla=" & CInt(txtmattalcol_8.Text)
        End If
        Dim f As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaDinamica, sql, "Buscar Talla", "MtrTalla")
        f.ShowDialog(Me)
        If Not IsNothing(f.FilaADevolver) Then
            ' Columns 0, 2 and 3 of the chosen size row fill the size id and its two descriptive
            ' fields.
            txtmattalcol_2.Text = f.FilaADevolver(0).ToString
            talla_3.Text = f.FilaADevolver(2).ToString
            talla_1.Text = f.FilaADevolver(3).ToString
            ' Only the unfiltered query carries the joined group name. It back-fills the group id
            ' from column 1 and the group name from column 5, so the next search is filtered by
            ' that group.
            If txtmattalcol_8.Text = "" Then
                txtmattalcol_8.Text = f.FilaADevolver(1).ToString
                talla_2.Text = f.FilaADevolver(5).ToString
            End If

        End If
    End Sub


    Private Sub JTab_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles JTab.SelectedTabChanged

    End Sub

    Private Sub txtmatalmacen_10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only shows where stock can be changed; nothing on the form or in the database is
        ' modified.
        MessageBox.Show("Puede cambiar el stock de este material en este almacén, mediante la pantalla de regularización de stock.", "ERP CoDe - Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
