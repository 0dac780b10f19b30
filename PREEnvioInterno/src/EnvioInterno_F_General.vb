' Builds an internal shipment from a chosen internal order, and records the receipt of a shipment
' line against warehouse stock. The user picks an order through a search dialog. Btn_0 then copies
' the order's origin and destination into the shipment row whose id is in text_0 and, once per
' form instance, copies the order's lines into shipment lines. On the line tab, the material and
' warehouse searches fill the text boxes that btnAceptar reads when the received box is ticked. It
' lowers the stock and, on a full receipt, closes the order line and recomputes the order's status
' from all its lines.
Imports PREHerramientaBuscar
Imports PREHerramientaBuscarAG
Imports NEGGeneral
Imports NEGFichas

Public Class EnvioInterno_F_General
    Inherits PREFormFicha.FormFicha

    Private NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Every select and every write in this form goes through this object.
    ''' </summary>
    Private NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Stays 0 until crearLineas finishes its insert loop, then becomes 1. Nothing in this form
    ''' resets it, so it lasts for the life of the form instance.
    ''' </summary>
    Dim estado As Integer
    ''' <summary>
    ''' Although it is a form field, only crearLineas' insert loop writes and reads it. After a copy
    ''' it holds the id of the last order line copied.
    ''' </summary>
    Dim idPedIntLinea As Integer

#Region "Sobreescritura de los métodos Padre"

    ''' <summary>
    ''' Exceptions from InitializeComponent are shown in a message box instead of being raised, so
    ''' the form can still open with its controls only partly built.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Buscar Pedido Interno"

    ''' <summary>
    ''' Searches through PBuscar_pedinterno, using IDPEDINTERNO as the key and NUMOFICIAL as the
    ''' description. An empty DevolverColID means nothing was picked, and the two boxes keep their
    ''' previous values.
    ''' </summary>
    Private Sub BtnBuscarPedInterno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarPedInterno.Click
        Dim consulta As String
        Dim formulario As PREHerramientaBuscar.FRMBuscar
        consulta = " PBuscar_pedinterno "
        formulario = New PREHerramientaBuscar.FRMBuscar("IDPEDINTERNO", "NUMOFICIAL", consulta, "", "", Nothing)
        formulario.ShowDialog(Me)
        If formulario.DevolverColID <> "" Then 'Se ha encontrado
            txtPedInterno_0.Text = formulario.DevolverColID
            txtPedInterno_1.Text = formulario.DevolverColDesc
        End If


    End Sub
    Private Sub Btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_0.Click
        If txtPedInterno_0.Text = "" Then
            MessageBox.Show("Para poder crear un envío tiene que buscar un envío dando al botón de la lupa", "Introducir pedido interno", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            Dim nombreO, IPO, nombreD, IPD As String
            Dim envioid As DataTable
            Dim idenvioIntNuevo As Integer
            ' The id comes from the search dialog, so exactly one row is expected and Rows(0) is
            ' read directly. Origin columns are taken as they come, while null destination columns
            ' become the text NO DEFINIDO.
            Dim TUB As DataTable = NGFicha.EjecutarSelect("Select NombreOrigen, IPOrigen, NombreDestino, IPDestino FROM pedInterno where idPedInterno=" & CInt(txtPedInterno_0.Text), NEGGeneral.General.tipoAcceso.Seleccion)
            nombreO = TUB.Rows(0)(0).ToString
            IPO = TUB.Rows(0)(1).ToString
            If IsDBNull(TUB.Rows(0)(2)) Then
                nombreD = "NO DEFINIDO"
            Else
                nombreD = TUB.Rows(0)(2).ToString
            End If
            If IsDBNull(TUB.Rows(0)(3)) Then
                IPD = "NO DEFINIDO"
            Else
                IPD = TUB.Rows(0)(3).ToString
            End If
            ' The next official number is the highest existing shipment id plus one, or 0 when the
            ' table is empty or its top id is null. For example, existing ids 4, 7 and 9 give 10.
            envioid = NGFicha.EjecutarSelect("SELECT idEnvioInterno FROM enviointerno ORDER BY idEnvioInterno DESC", NEGGeneral.General.tipoAcceso.Seleccion)
            If envioid.Rows.Count = 0 OrElse IsDBNull(envioid.Rows(0)(0)) Then
                idenvioIntNuevo = 0
            Else
                idenvioIntNuevo = CInt(envioid.Rows(0)(0)) + 1
            End If
            ' Updates the shipment row already identified by text_0; it does not insert one.
            ' Single quotes are doubled so that names containing apostrophes stay inside their SQL
            ' string literals, and enviado is set back to 0 on every click.
            NGFicha.EjecutarSQL("Update EnvioInterno set NumOficial=" & idenvioIntNuevo & ", FechaEnvio='" & text_2.Value & "', NombreOrigen='" & nombreO.Replace("'", "''") & "', IPOrigen='" & IPO.Replace("'", "''") & "', NombreDestino='" & nombreD.Replace("'", "''") & "', IPDestino='" & IPD.Replace("'", "''") & "', enviado=0 where idEnvioInterno=" & CInt(text_0.Text), NEGGeneral.General.tipoAcceso.Seleccion)
            ' Shows the stored values, including any NO DEFINIDO substitutions, so the screen
            ' matches what was written.
            text_3.Text = nombreO
            text_4.Text = IPO
            text_5.Text = nombreD
            text_6.Text = IPD
            ' estado is 1 once this shipment's lines were copied, so a second click copies none.
            If estado <> 1 Then
                crearLineas()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every line of the chosen order into EnvioInternoLinea under the current shipment.
    ''' Each new line gets its own id, counting up from the highest existing line id.
    ''' </summary>
    Private Sub crearLineas()
        Dim lineaE As Integer
        Dim idPedinternoA As Integer = CInt(txtPedInterno_0.Text)
        Dim idLEnvio As DataTable
        Dim idenvioIntLNuevo As Integer
        ' The first new id is the highest line id plus one, or 0 when there are none. For example,
        ' a top id of 41 with three order lines gives the ids 42, 43 and 44.
        idLEnvio = NGFicha.EjecutarSelect("SELECT idEnvioInternoLinea FROM enviointernolinea ORDER BY idEnvioInternoLinea DESC", NEGGeneral.General.tipoAcceso.Seleccion)
        If idLEnvio.Rows.Count = 0 OrElse IsDBNull(idLEnvio.Rows(0)(0)) Then
            idenvioIntLNuevo = 0
        Else
            idenvioIntLNuevo = CInt(idLEnvio.Rows(0)(0)) + 1

        End If
        lineaE = 0

        Dim pedidoint As DataTable
        ' The loops below read the columns by position: 0 material, 1 description, 2 quantity, 3
        ' received, 4 order line id and 5 order id. Reordering this select list would shift every
        ' value.
        pedidoint = NGFicha.EjecutarSelect("SELECT idMaterial, desLinea, cantidad, cantRecibida, idPedInternoLinea, idPedInterno FROM pedInternoLinea WHERE idPedInterno=" & idPedinternoA, NEGGeneral.General.tipoAcceso.Seleccion)
        Dim idmat1 As Integer
        Dim cant As Double
        Dim cantRec As Double
        Dim descL As String
        Dim idPinternoL As Integer
        ' Lines with a null quantity stop the copy before anything is inserted.
        For Each filaPed As DataRow In pedidoint.Rows
            ' The first pass checks every line before any insert. A null quantity on any line
            ' therefore leaves the shipment with no new lines, rather than with only the lines
            ' before it.
            If IsDBNull(filaPed(2)) OrElse IsDBNull(filaPed(3)) Then
                MessageBox.Show("El pedido interno tiene líneas sin cantidad. No se han creado las líneas del envío.", "Líneas del envío", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Next
        For Each auxpedidointlinea As DataRow In pedidoint.Rows
            idmat1 = CInt(auxpedidointlinea(0))
            descL = auxpedidointlinea(1).ToString
            ' Both quantities are written with the invariant culture, so the decimal separator is
            ' always a dot whatever the regional settings. For example, 2,5 under a Spanish locale
            ' goes into the SQL as 2.5.
            cant = CDbl(auxpedidointlinea(2))
            cantRec = CDbl(auxpedidointlinea(3))
            idPedIntLinea = CInt(auxpedidointlinea(4))
            idPinternoL = CInt(auxpedidointlinea(5))
            ' The order line's received quantity goes into CantRecepcion, and the order line id is
            ' kept so that receipt can later close that line.
            NGFicha.EjecutarSQL("INSERT INTO EnvioInternoLinea (idenviointernolinea,idEnvioInterno, idMaterial, desLinea, Cantidad, CantRecepcion, idPedIntLinea)VALUES(" & idenvioIntLNuevo & ", " & CInt(text_0.Text) & ", " & idmat1 & ", '" & descL.Replace("'", "''") & "', " & cant.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & cantRec.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & idPedIntLinea & ")", NEGGeneral.General.tipoAcceso.Seleccion)
            idenvioIntLNuevo = idenvioIntLNuevo + 1
        Next
        ' Set only after the whole loop completes. An early exit on a null quantity leaves estado
        ' at 0, so a later click on Btn_0 tries the copy again.
        estado = 1
        RefrescarGrid()
    End Sub

#End Region

#Region "TOOLBAR"
    ''' <summary>
    ''' Both the accept and the close toolbar buttons only close the form; this handler writes
    ''' nothing.
    ''' </summary>
    Private Sub TBtnAceptar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Try

            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Does nothing unless the received box is ticked. Every failure path unticks the box again.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            If chkenviointernolinea_8.CheckState = CheckState.Checked Then
                'preAcumulador
                Dim idenvioIntMaAlmNuevo As DataTable
                idenvioIntMaAlmNuevo = NGFicha.EjecutarSelect("SELECT idMatAlmacen FROM MatAlmacen ORDER BY idMatAlmacen DESC", NEGGeneral.General.tipoAcceso.Seleccion)
                Dim acceso As DataTable
                ' Finds the stock row for this material and warehouse only if it holds at least
                ' the received quantity. For example, with a stock of 10, receiving 4 finds the
                ' row, but receiving 12 finds none, which leads to the two-reason message below.
                acceso = NGFicha.EjecutarSelect("select idMatAlmacen, Stock from matalmacen WHERE (idMaterial=" & CInt(txtenviointernolinea_2.Text) & ")AND (idAlmacen=" & CInt(txtenviointernolinea_7.Text) & ") AND (STOCK>=" & CInt(txtenviointernolinea_5.Text) & ")", NEGGeneral.General.tipoAcceso.Seleccion)

                If acceso.Rows.Count <> 0 Then
                    'PREACCEDER al ALMACEN
                    Dim respuesta As MsgBoxResult
                    ' DialogResult.OK and Cancel have the same underlying values as
                    ' MsgBoxResult.Ok and Cancel, so the cast keeps the comparisons below valid.
                    respuesta = CType(MessageBox.Show("Se va a proceder ha actualizar el stock del Material: " & txtenviointernolinea_3.Text & " en el Almacen: " & almacen_0.Text & ". ¿Actualizar?", "ACTUALIZACION DE STOCK", MessageBoxButtons.OKCancel, MessageBoxIcon.Information), MsgBoxResult)
                    If respuesta = MsgBoxResult.Ok Then
                        Dim NuevaCantidad As Integer
                        Dim idMaAl As Integer
                        idMaAl = CInt(acceso.Rows(0)(0))
                        ' For example, a stock of 10 less a received quantity of 4 stores 6. The
                        ' select already required stock to be at least the quantity, so the result
                        ' was not negative when it was read.
                        NuevaCantidad = CInt(acceso.Rows(0)(1)) - CInt(txtenviointernolinea_5.Text) 'cantidad actual - cant recepcion
                        NGFicha.EjecutarSQL("UPDATE MatAlmacen SET idMaterial=" & CInt(txtenviointernolinea_2.Text) & ", idAlmacen=" & CInt(txtenviointernolinea_7.Text) & ", stock=" & NuevaCantidad & " WHERE idMatAlmacen=" & idMaAl, NEGGeneral.General.tipoAcceso.Seleccion)
                        ' The two boxes are compared as text, so a full receipt is detected only
                        ' when both show exactly the same string.
                        If txtenviointernolinea_5.Text = txtenviointernolinea_6.Text Then 'quiere decir que quieren recepcionarlo todo
                            NGFicha.EjecutarSQL("update pedInternoLinea set cerrado=1 where idPedInternolinea=" & CInt(txtenviointernolinea_9.Text), NEGGeneral.General.tipoAcceso.Seleccion)
                            '1.Comprobar que todas las lineas estan cerradas
                            'lo primero es coger la linea del pedido y de ahi su pedido.
                            Dim pl As DataTable
                            ' Looks up which order the just-closed line belongs to, so that
                            ' order's status can be recomputed.
                            pl = NGFicha.EjecutarSelect("select IDpedInterno from pedInternoLinea where idpedinternoLinea=" & CInt(txtenviointernolinea_9.Text), NEGGeneral.General.tipoAcceso.Seleccion)
                            If pl.Rows.Count > 0 Then

                                'HAY ALMENOS UN PEDIDO INTERNO
                                Dim idpinterno As Integer
                                idpinterno = CInt(pl.Rows(0)(0))
                                'SACAR LAS LINEAS CON ESE PEDIDO
                                Dim AcontC0, AcontC1 As Integer
                                Dim PL1 As DataTable
                                PL1 = NGFicha.EjecutarSelect("select cerrado from pedInternoLinea where idpedinterno=" & idpinterno, NEGGeneral.General.tipoAcceso.Seleccion)
                                For Each lineaped As DataRow In PL1.Rows
                                    ' A null cerrado value makes CBool throw, which ends in the
                                    ' handler's catch after the stock update has already run.
                                    If CBool(lineaped(0)) = True Then
                                        AcontC1 = AcontC1 + 1 'cerrados
                                    Else
                                        AcontC0 = AcontC0 + 1 'abiertos
                                    End If
                                Next
                                ' If every line is closed, the status becomes 2; if some are
                                ' closed and some open, it becomes 3. When no lines are closed,
                                ' the status is left alone. For example, two closed lines and one
                                ' open line give 3.
                                If AcontC0 < 1 And AcontC1 > 0 Then
                                    NGFicha.EjecutarSQL("update pedInterno set idTipestadoPedInterno=2 where idPedInterno=" & idpinterno, NEGGeneral.General.tipoAcceso.Seleccion)
                                ElseIf AcontC0 > 0 And AcontC1 > 0 Then
                                    NGFicha.EjecutarSQL("UPDATE PEDINTERNO SET IDTIPESTADOPEDINTERNO=3 WHERE IDPEDINTERNO=" & idpinterno, NEGGeneral.General.tipoAcceso.Seleccion)
                                End If
                            Else
                                MessageBox.Show("No existe ningún pedido interno", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        End If

                    ElseIf respuesta = MsgBoxResult.Cancel Then
                        MessageBox.Show("OPERACION CANCELADA", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Unticking the box means a further click on Aceptar does nothing until
                        ' the user ticks it again.
                        chkenviointernolinea_8.CheckState = CheckState.Unchecked
                    End If
                Else
                    MessageBox.Show("No se puede dar como recibido este envio, por alguna de las siguientes razones:" & vbCrLf & " - En este almacén no existe ese material " & vbCrLf & " - El stock de ese material en el almacén es inferior al necesario", "OPERACION CANCELADA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    chkenviointernolinea_8.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

            ' Any exception ends here, including CInt on an empty box. Updates that already ran
            ' before the failure are not undone.
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


        End Try
    End Sub
#End Region

#Region "BUSCADORES"
    ''' <summary>
    ''' A material must be chosen first, because the query lists only the warehouses that hold that
    ''' material, together with their stock.
    ''' </summary>
    Private Sub btnBuscarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnalmacen.Click
        If txtenviointernolinea_2.Text = "" Then
            MessageBox.Show("Debe introducir la Descripción del Material para poder introducir el Almacén", "Introducir Descripción", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            Dim consultaSQL As String

            consultaSQL = "SELECT MatAlmacen.idAlmacen, Almacen.NomAlmacen, Almacen.Descripcion, MatAlmacen.Stock FROM MATERIAL LEFT OUTER JOIN  MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial INNER JOIN  Almacen ON Almacen.idAlmacen = MatAlmacen.idAlmacen WHERE MATERIAL.idMaterial=" & CInt(txtenviointernolinea_2.Text)

            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.PalabraClave, consultaSQL, ToolTip1.GetToolTip(btnalmacen), tabla)
            frm.ShowDialog(Me)
            ' A cancelled search returns Nothing or DBNull, and the warehouse boxes then keep
            ' their previous values.
            If Not frm.FilaADevolver Is System.DBNull.Value AndAlso Not frm.FilaADevolver Is Nothing Then
                txtenviointernolinea_7.Text = frm.FilaADevolver(0).ToString
                almacen_0.Text = frm.FilaADevolver(1).ToString
                almacen_1.Text = frm.FilaADevolver(2).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnAlmacen_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub btnBuscarMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaterial.Click
        Try
            Dim consultaSQL As String
            ' Only materials with GestionStock=1 are offered, because receipt later adjusts their
            ' stock.
            consultaSQL = "SELECT * FROM Material WHERE GestionStock=1"
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.PalabraClave, consultaSQL, ToolTip1.GetToolTip(btnmaterial), tabla)
            frm.ShowDialog(Me)
            If Not frm.FilaADevolver Is System.DBNull.Value AndAlso Not frm.FilaADevolver Is Nothing Then
                txtenviointernolinea_2.Text = frm.FilaADevolver(0).ToString
                txtenviointernolinea_3.Text = frm.FilaADevolver(1).ToString
                txtenviointernolinea_4.Text = frm.FilaADevolver(2).ToString
                ' Picking a new material clears the warehouse fields and sets the order line id
                ' box to -1. The values shown before belonged to the previous material.
                txtenviointernolinea_7.Text = ""
                almacen_0.Text = ""
                almacen_1.Text = ""
                txtenviointernolinea_9.Text = "-1"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

    Private Sub EnvioInterno_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        estadoBotones()
    End Sub
#Region "METODOS PRIVADOS"

    ''' <summary>
    ''' Runs on every load: the order group and Btn_0 are always shown, and Btn_1 is always hidden.
    ''' </summary>
    Private Sub estadoBotones()
        GBPedInterno.Visible = True
        Btn_0.Visible = True
        Btn_1.Visible = False
    End Sub
#End Region


    ''' <summary>
    ''' F1 opens help. While the toolbar panel is disabled, the topic depends on the selected tab,
    ''' and only the enviointernolinea tab has one, so other tabs open nothing. Otherwise the form's
    ''' general topic opens.
    ''' </summary>
    Private Sub EnvioInterno_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim pestana As String
        If e.KeyCode = Keys.F1 Then

            If Me.KryptonPanelToolBarFicha.Enabled = False Then
                pestana = Me.JTab.SelectedTab.Key.ToLower
                Select Case pestana
                Case "enviointernolinea"
                    Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2622")

                End Select
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2621")
            End If
        End If
    End Sub
End Class
