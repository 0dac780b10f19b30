' Checks whether the lines of the current work order (idTabla) that use serial-number-managed
' materials have as many serial numbers assigned as their quantity, and lets the user choose to
' stay and fix them. It also manages the line editor's switch between material and concept entry,
' and proposes the next line order number. comprobarGNSerieLineas reads the order's material
' lines. For each line with a warehouse, it calls comprobadorGNSerie to test the
' material-warehouse pair, then counts that line's serial records. All mismatches are gathered
' into a single Yes/No prompt.
Imports NEGGeneral
Imports NEGFichas


Partial Public Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "Funciones"

#Region "NumSerie"


    '.devolvemos true si todos los numSerie tiene la misma cantidad que cantidad
    '.False si no y se quiere quedar 
    Private Function comprobarGNSerieLineas()

        Dim objetoGenerico As New DataTable

        Dim idAlmacen As Integer
        Dim idMat As Integer

        Dim gNumSerie As Boolean = True
        Dim CadenaAux As String = ""
        'seleccionamos las lineas de la orden de trabajo 
        Try
            ' Lines whose idMaterial is 0, -1 or null are excluded here, so lines without a
            ' material never reach the serial check.
            objetoGenerico = NegFicha.EjecutarSelect("SELECT * FROM OrdenTrabajoLin WHERE idOrdenTrabajo=" & idTabla & " AND (idMaterial<>0 and idMaterial<>-1 and idMaterial is not null) ", Global.NEGGeneral.General.tipoAcceso.Normal)
            If objetoGenerico.Rows.Count > 0 Then
                For i As Integer = 0 To objetoGenerico.Rows.Count - 1
                    'comprabamos si tiene un material
                    If Not IsDBNull(objetoGenerico.Rows(i)("idMaterial")) Then
                        idMat = objetoGenerico.Rows(i)("idMaterial")
                        'si idMaterial no es vacio, comrpobando el almacen
                        If Not IsDBNull(objetoGenerico.Rows(i)("idAlmacen")) Then
                            idAlmacen = (objetoGenerico.Rows(i)("idAlmacen"))
                            'si existe el almacen entonces comprobamos si tiene gestion de numSerrie
                            If comprobadorGNSerie(idMat, idAlmacen) = True Then
                                Dim idOT As Integer
                                Dim cant As Integer
                                idOT = objetoGenerico.Rows(i)("idOrdenTrabajoLin")
                                cant = objetoGenerico.Rows(i)("Cantidad")

                                Dim objJ As New DataTable
                                ' Each serial record with Cantidad=1 counts as one unit. For
                                ' example, a line with Cantidad 3 and two such records gives 3 <>
                                ' 2, so the line is listed in the message.
                                objJ = NegFicha.EjecutarSelect("SELECT COUNT(*) as CA FROM AlVentaLinNSerie WHERE idOrdenTrabajoLin=" & idOT & " AND Cantidad=1", Global.NEGGeneral.General.tipoAcceso.Normal)

                                Dim cantNsrie As Integer
                                If objJ.Rows.Count > 0 Then
                                    cantNsrie = objJ.Rows(0)("CA")
                                Else
                                    cantNsrie = 0
                                End If
                                If cant <> cantNsrie Then

                                    ' The header text is added only once, before the first
                                    ' mismatched line.
                                    If CadenaAux = "" Then
                                        CadenaAux = "Las siguientes líneas de la orden de trabajo no tienen asignado el mismo NSeries que cantidad: " & vbCrLf & vbCrLf

                                    End If

                                    CadenaAux &= " - " & "Nº:" & objetoGenerico.Rows(i)("idOrdenTrabajoLin") & " Mat.: " & objetoGenerico.Rows(i)("DesLinea") & " Cant.: " & cant & vbCrLf

                                End If
                            End If

                        End If
                    End If
                Next
            End If
            If CadenaAux <> "" Then

                CadenaAux &= vbCrLf & "¿Desea asignar o desasignar los NSerie antes de salir?"

                ' Answering Yes means the user wants to go back and assign serial numbers, so the
                ' result becomes False.
                If MessageBox.Show(CadenaAux, "NSeries sin asignar", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    gNumSerie = False
                End If
            End If
            Return gNumSerie

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarGNSerieLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After showing the error, the function returns True, so the caller proceeds as if
            ' every line matched.
            Return True
        End Try

    End Function


    ''' <summary>
    ''' Returns True when at least one MatAlmacen row for this material and warehouse has
    ''' GestionNumSerie=1. If the query fails, it returns False, which treats the material as not
    ''' serial-managed.
    ''' </summary>
    Private Function comprobadorGNSerie(ByVal idMat As Integer, ByVal idAlm As Integer)

        Dim objetoGenerico As New DataTable

        Try
            objetoGenerico = NegFicha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm & " AND GestionNumSerie=1", Global.NEGGeneral.General.tipoAcceso.Normal)
            If objetoGenerico.Rows.Count > 0 Then
                'tiene gestion de numSerie
                Return True

            Else

                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobadorGNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function
#End Region

#End Region

#Region "Eventos"
    Private Sub rbConcepto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbConcepto.CheckedChanged
        If rbConcepto.Checked = True Then
            ' Selecting concept mode clears both warehouse fields and writes -1 into
            ' txtOrdenTrabajoLin_22. Selecting material mode clears that field to empty instead.
            Almacen_1.Text = ""
            Almacen_2.Text = ""
            txtOrdenTrabajoLin_22.Text = "-1"
        End If
    End Sub
    Private Sub rbMaterial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMaterial.CheckedChanged
        If rbMaterial.Checked = True Then
            Almacen_1.Text = ""
            Almacen_2.Text = ""
            txtOrdenTrabajoLin_22.Text = ""
        End If
    End Sub

    Private Sub txtOrdenTrabajoLin_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrdenTrabajoLin_7.TextChanged
        Try
            ' Typing in txtOrdenTrabajoLin_7 while it has focus, with material mode on and
            ' txtOrdenTrabajoLin_5 empty, switches the editor to concept mode. Text changes made
            ' while the box lacks focus leave the mode unchanged.
            If rbMaterial.Checked = True And txtOrdenTrabajoLin_5.Text = "" And (txtOrdenTrabajoLin_7.Focused = True) Then
                rbMaterial.Checked = False
                rbConcepto.Checked = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtOrdenTrabajoLin_7_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        ' The relation name is compared in upper case, so only new work-order-line relations get
        ' an automatic order number and material mode, regardless of how tablaRel is cased.
        Dim tabNueva As String = tablaRel.ToString.ToUpper
        If tabNueva = "ORDENTRABAJOLIN" Then
            calcularAutoOrden()
            rbMaterial.Checked = True
        End If
    End Sub
#Region "rutinas"
    Private Sub calcularAutoOrden()

        Dim objetoGenerico As New DataTable

        Try
            ' The proposed order is the highest existing Orden plus one. For example, a maximum of
            ' 4 yields 5. An order with no lines returns NULL and yields 1.
            objetoGenerico = NegFicha.EjecutarSelect("SELECT     MAX(Orden) as OrdenMax FROM OrdenTrabajoLin WHERE     (idOrdenTrabajo =" & idTabla & ")", Global.NEGGeneral.General.tipoAcceso.Normal)
            Dim ValorMax As Integer
            If objetoGenerico.Rows.Count > 0 Then
                If Not IsDBNull(objetoGenerico.Rows(0)("OrdenMax")) Then
                    ValorMax = objetoGenerico.Rows(0)("OrdenMax") + 1
                Else
                    ValorMax = 1
                End If
            Else
                ValorMax = 1
            End If
            ' The Integer is converted implicitly to text when it is placed in the order field of
            ' the new line.
            txtOrdenTrabajoLin_21.Text = ValorMax
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calcularAutoOrden", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
#End Region

End Class
