' Turns checked price-request lines into purchase orders. A stored procedure named after the form
' fills the grid. Each row carries up to four provider prices, and a button column opens a search
' that writes the chosen winning provider into the row; BtnGuardarLineasSel then saves it to
' PeticionOfLin. Running the process validates the selected rows and copies them into the
' TMPPetOfSel table. It then walks that table in sorted order, calling crearCabeceraPedido at each
' change of group and then crearLineaPedido and crearSeguimiento for each row. Those three share
' the field idPedCompra, so a header must exist before its lines, and every new line recomputes
' the header totals through actualizarCabecera.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports NEGFichas.General
Imports NEGGeneral.General
Imports PREHerramientaBuscarAG
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Public Class EA_PeticionOf_T_General 

    ''' <summary>
    ''' Query and command helper through which every read and write in this form goes; each call
    ''' here passes tipoAcceso.Principal.
    ''' </summary>
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General

    ''' <summary>
    ''' Single editor shared by the provider button column; crearBoton reconfigures this same
    ''' instance on every call instead of creating a new one.
    ''' </summary>
    Private ButtonEdit As New RepositoryItemButtonEdit

    ''' <summary>
    ''' Unbound column that shows the search button; the same instance is added to the grid again
    ''' after each generation and each reload.
    ''' </summary>
    Dim colBoton As New GridColumn
    ''' <summary>
    ''' Provider ids of the focused row, refreshed by BuscarProveedorGanador just before they are
    ''' passed to the search procedure.
    ''' </summary>
    Dim idprov1 As Integer
    Dim idprov2 As Integer
    Dim idprov3 As Integer
    Dim idprov4 As Integer

    ''' <summary>
    ''' Winning provider id of the row being saved in BtnGuardarLineasSel; overwritten on each
    ''' iteration, so after the loop it holds the last saved row's value.
    ''' </summary>
    Dim idProveedorG As Integer

    ''' <summary>
    ''' One message per missing field, built by EjecutarProceso; its only column is added in Load,
    ''' so Load must run before any validation.
    ''' </summary>
    Dim dtError As New DataTable

    Dim idCfgCampoDest As Integer
    ''' <summary>
    ''' Id of the purchase order being filled. crearCabeceraPedido sets it, and crearLineaPedido,
    ''' actualizarCabecera and crearSeguimiento all write against whatever value it holds, so a
    ''' header must be created before any line of its group.
    ''' </summary>
    Dim idPedCompra As Integer

    ''' <summary>
    ''' Snapshot of the checked grid rows, rebuilt from scratch on each save.
    ''' </summary>
    Dim dtSel As New DataTable

    ''' <summary>
    ''' Sets up the base form before the first fill: the dropdown item that starts generation, and
    ''' the query the base grid runs. That query is built from the form's own name, so renaming the
    ''' form changes the procedure called.
    ''' </summary>
    Private Sub EA_PeticionOf_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            dtError.Columns.Add("Error", GetType(String))

            MyBase.tipoPantalla = enumTipoPantalla.NoEspecificado
            MyBase.ControlAlmacen = 0

            MyBase.CmBtnEjecutarProceso.Items.Add("Generar Pedido de Compra")

            MyBase.NombreProc = "EXEC PEA_" + Me.Name

            MyBase.RefrescarGrid()

            ' The button column is added after the grid has been filled. crearBoton later looks up
            ' Columns("colBoton"), so this setup has to come before that call.
            colBoton.Caption = "Proveedor"
            colBoton.Name = "colBoton"
            MyBase.GV.Columns.Add(colBoton)

            ' The column at index 1 is addressed by position here, after each generation and in
            ' recargarInfo.
            MyBase.GV.Columns(1).Visible = True
            MyBase.GV.Columns(1).FieldName = "colBoton"
            MyBase.GV.Columns(1).SortIndex = 4

            MyBase.GV.BestFitColumns()

            Call crearBoton()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PeticionOf_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Validates every selected row before anything is written, then generates orders with the
    ''' grouping chosen by the radio buttons. Missing values are collected across all rows so they
    ''' appear in one dialog rather than one at a time.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        Try
            'Ejecutar registros marcados
            MyBase.EjecutarProceso(Caso)

            ' Stays True only if every checked field of every selected row has text; one empty
            ' value in any row blocks the whole run.
            Dim Existe As Boolean
            Existe = True

            ' Hides the generation item in the dropdown; btnEjecutarProceso_Click makes it visible
            ' again.
            MyBase.CmBtnEjecutarProceso.Items(0).Visible = 0

            Dim filaSelec As Integer
            ' Cleared on each run so messages from an earlier attempt do not reappear.
            dtError.Rows.Clear()
            For filaSelec = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' Each test compares the cell's text with an empty string, so both a database null
                ' and an empty string count as missing. Example: a row with RazonSocialG and
                ' PrecProv3 both empty adds two messages, each quoting that row's idPeticionOfLin.
                If dtFilasSeleccionadas.Rows(filaSelec).Item("RazonSocialG").ToString = "" Then
                    dtError.Rows.Add("Seleccione un proveedor Ganador (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("PrecProv1").ToString = "" Then

                    dtError.Rows.Add("Introduzca Precio del Proveedor 1 (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("PrecProv2").ToString = "" Then

                    dtError.Rows.Add("Introduzca Precio del Proveedor 2 (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("PrecProv3").ToString = "" Then

                    dtError.Rows.Add("Introduzca Precio del Proveedor 3 (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("PrecProv4").ToString = "" Then

                    dtError.Rows.Add("Introduzca Precio del Proveedor 4 (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("Descripcion").ToString = "" Then

                    dtError.Rows.Add("Introduzca la Descripción del producto (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If

                If dtFilasSeleccionadas.Rows(filaSelec).Item("Cantidad").ToString = "" Then

                    dtError.Rows.Add("Introduzca la Cantidad (Petición de oferta Nº: " + dtFilasSeleccionadas.Rows(filaSelec).Item("idPeticionOfLin").ToString + ")")
                    Existe = False
                End If
            Next

            If Existe = False Then
                ' The dialog receives the whole list; nothing is generated in this run.
                Dim frm As New frmCamposVacios(dtError)
                frm.ShowDialog()
            Else
           
                ' rbCliente groups order lines by provider only. rbFinanciero, or neither button
                ' checked, groups by request and provider.
                If rbFinanciero.Checked = True Then
                    generacionOferta()
                ElseIf rbCliente.Checked = True Then
                    generacionOfertaCliente()
                Else
                    generacionOferta()
                End If

                ' A failed header ends the generation in the catch below. Lines and follow-ups
                ' catch and show their own errors, so this message also appears after one fails.
                MessageBox.Show("Pedidos generados con éxito.", "Operación realizada", _
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' After generation the grid is refreshed and the button column is set up again,
                ' repeating the steps from Load.
                RefrescarGrid()

                colBoton.Caption = "Proveedor"
                colBoton.Name = "colBoton"
                MyBase.GV.Columns.Add(colBoton)

                MyBase.GV.Columns(1).Visible = True
                MyBase.GV.Columns(1).FieldName = "colBoton"
                MyBase.GV.Columns(1).SortIndex = 4

                MyBase.GV.BestFitColumns()

                Call crearBoton()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the search button in a row is pressed. The row handle is saved first. Focus then
    ''' moves to another column, back to the grid control and view, and the saved row and column 7
    ''' are restored. BuscarProveedorGanador therefore reads, through FocusedRowHandle, the row the
    ''' button belongs to.
    ''' </summary>
    Private Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            Dim fila As Integer = MyBase.GV.FocusedRowHandle
            MyBase.GV.FocusedColumn = MyBase.GV.Columns(2)

            MyBase.GC.Focus()
            MyBase.GV.Focus()

            MyBase.GV.FocusedRowHandle = fila
            MyBase.GV.FocusedColumn = MyBase.GV.Columns(7)

            MyBase.GV.SelectCell(fila, MyBase.GV.Columns(7))

            Call BuscarProveedorGanador()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the winning provider and the four prices of every checked row to PeticionOfLin, one
    ''' UPDATE per row, then reloads the grid from the database.
    ''' </summary>
    Private Sub BtnGuardarLineasSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardarLineasSel.Click

        Try
            Dim dt As New DataTable
            ' Rows are read from the bound table, and the Seleccion column decides which ones are
            ' saved.
            dt = GC.DataSource

            ' A new table is made each time. When the grid has no rows it gets no columns and no
            ' rows, so the update loop below runs zero times.
            dtSel = New DataTable
            If dt.Rows.Count > 0 Then

                dtSel.Columns.Add("idProveedorG", GetType(Integer))
                dtSel.Columns.Add("RazonSocialG", GetType(String))
                dtSel.Columns.Add("idPeticionOfLin", GetType(Integer))
                dtSel.Columns.Add("PrecProv1", GetType(Double))
                dtSel.Columns.Add("PrecProv2", GetType(Double))
                dtSel.Columns.Add("PrecProv3", GetType(Double))
                dtSel.Columns.Add("PrecProv4", GetType(Double))

                Dim cont As Integer

                For intfilaGV = 0 To dt.Rows.Count - 1
                    Dim SelLinea As Boolean

                    SelLinea = dt.Rows(intfilaGV).Item("Seleccion")

                    If SelLinea = True Then
                        cont = cont + 1
                        dtSel.Rows.Add(dt.Rows(intfilaGV).Item("idProveedorG"), _
                                   dt.Rows(intfilaGV).Item("RazonSocialG"), _
                                   dt.Rows(intfilaGV).Item("idPeticionOfLin"), _
                                   dt.Rows(intfilaGV).Item("PrecProv1"), _
                                   dt.Rows(intfilaGV).Item("PrecProv2"), _
                                   dt.Rows(intfilaGV).Item("PrecProv3"), _
                                   dt.Rows(intfilaGV).Item("PrecProv4"))
                    End If
                Next

            End If

            For intfilaSel = 0 To dtSel.Rows.Count - 1
                idProveedorG = dtSel.Rows(intfilaSel).Item("idProveedorG")
                Dim RazonSocialG = dtSel.Rows(intfilaSel).Item("RazonSocialG").ToString
                Dim idPetOfeLin As Integer = dtSel.Rows(intfilaSel).Item("idPeticionOfLin")
                Dim PrecProv1 As String = dtSel.Rows(intfilaSel).Item("PrecProv1").ToString
                Dim PrecProv2 As String = dtSel.Rows(intfilaSel).Item("PrecProv2").ToString
                Dim PrecProv3 As String = dtSel.Rows(intfilaSel).Item("PrecProv3").ToString
                Dim PrecProv4 As String = dtSel.Rows(intfilaSel).Item("PrecProv4").ToString

                Dim ActGrilla As String

                ' Single quotes in the provider name are doubled before it is embedded. The prices
                ' go through FormatoSql as text; an empty price cell arrives there as an empty
                ' string.
                ActGrilla = "UPDATE PeticionOfLin SET " + _
                "   idProveedorG=" + idProveedorG.ToString + _
                ",   RazonSocialG='" + RazonSocialG.Replace("'", "''") + "'" + _
                ",   PrecProv1=" + NGFicha.FormatoSql(PrecProv1) + _
                ",   PrecProv2=" + NGFicha.FormatoSql(PrecProv2) + _
                ",   PrecProv3=" + NGFicha.FormatoSql(PrecProv3) + _
                ",   PrecProv4=" + NGFicha.FormatoSql(PrecProv4) + _
                " WHERE idPeticionOfLin =" + idPetOfeLin.ToString


                NGFicha.EjecutarSQL(ActGrilla, NEGGeneral.General.tipoAcceso.Principal)

            Next

            ' The reload replaces the data source, so the button column is set up again there.
            recargarInfo()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGuardarLineasSel_Click", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Restores the generation item that EjecutarProceso hides; the integer 1 converts to True.
    ''' </summary>
    Private Sub btnEjecutarProceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEjecutarProceso.Click

        MyBase.CmBtnEjecutarProceso.Items(0).Visible = 1

    End Sub

#Region "funciones ayuda"

    ''' <summary>
    ''' Called from Load, after each generation and after each reload. Removing the handler before
    ''' adding it keeps exactly one ButtonClick subscription, so one click opens one search dialog.
    ''' </summary>
    Private Sub crearBoton()
        Try

            RemoveHandler ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
            AddHandler ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick

            ButtonEdit.TextEditStyle = TextEditStyles.DisableTextEditor
            ButtonEdit.Buttons(0).ToolTip = "Seleccionar el proveedor"
            ButtonEdit.Buttons(0).Kind = ButtonPredefines.Glyph
            ' The icon is read from disk on every call. If the file is missing, reading it throws
            ' and the column editor below is not assigned.
            ButtonEdit.Buttons(0).Image = Bitmap.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath + "\RECURSOS\IMG\findBoton.ico"))
            ButtonEdit.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
            ButtonEdit.Buttons(0).Appearance.BackColor = Color.Transparent
            ButtonEdit.Buttons(0).Appearance.BorderColor = Color.Transparent
            ButtonEdit.ButtonsStyle = BorderStyles.UltraFlat

            MyBase.GV.Columns("colBoton").ColumnEdit = ButtonEdit
            ' ShowAlways draws the button in every row, not only in the focused one; the width is
            ' fixed at 60 with resizing turned off.
            MyBase.GV.Columns("colBoton").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            MyBase.GV.Columns("colBoton").Width = 60
            MyBase.GV.Columns("colBoton").OptionsColumn.AllowSize = 0
            MyBase.GV.Columns(1).VisibleIndex = 1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Offers only the providers already quoted on the focused row, passing their four ids as
    ''' arguments of PBuscar_ProveedorGanador. A null provider cell fails the Integer conversion and
    ''' ends in the message below. The chosen row's first value becomes idProveedorG and its third
    ''' becomes RazonSocialG. The values stay in the grid until BtnGuardarLineasSel saves them.
    ''' </summary>
    Private Sub BuscarProveedorGanador()
        Try

            idprov1 = MyBase.GV.GetRowCellValue(MyBase.GV.FocusedRowHandle, "idProveedor1")
            idprov2 = MyBase.GV.GetRowCellValue(MyBase.GV.FocusedRowHandle, "idProveedor2")
            idprov3 = MyBase.GV.GetRowCellValue(MyBase.GV.FocusedRowHandle, "idProveedor3")
            idprov4 = MyBase.GV.GetRowCellValue(MyBase.GV.FocusedRowHandle, "idProveedor4")

            Dim frm As New frmBuscar(frmBuscar.TipoCarga.StoredProcedure, _
                                     "PBuscar_ProveedorGanador " + idprov1.ToString + ", " + idprov2.ToString + ", " + idprov3.ToString + ", " + idprov4.ToString, _
                                     "Proveedor Ganador", _
                                     "Proveedor")
            frm.ShowDialog()

            ' When FilaADevolver is Nothing the row is left unchanged.
            If IsNothing(frm.FilaADevolver) = False Then
                MyBase.GV.SetRowCellValue(MyBase.GV.FocusedRowHandle, "idProveedorG", frm.FilaADevolver(0))
                MyBase.GV.SetRowCellValue(MyBase.GV.FocusedRowHandle, "RazonSocialG", frm.FilaADevolver(2))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BuscarProveedorGanador", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid directly with the same procedure the base form uses, then rebuilds the button
    ''' column. It also adjusts visibility: the third and fourth provider id columns are hidden, and
    ''' idProveedorG is captioned as the winner's code.
    ''' </summary>
    Private Sub recargarInfo()
        Try

            Dim dt As New DataTable
            dt = NGFicha.EjecutarSelect("EXEC PEA_" + Me.Name, NEGGeneral.General.tipoAcceso.Principal)
            GC.DataSource = dt

            colBoton.Caption = "Proveedor"
            colBoton.Name = "colBoton"
            MyBase.GV.Columns.Add(colBoton)
            MyBase.GV.Columns(1).Visible = True
            MyBase.GV.Columns(1).FieldName = "colBoton"
            MyBase.GV.Columns(1).SortIndex = 4

            MyBase.GV.Columns(2).Visible = True
            ' Runs after colBoton has been added, so its lookup by name finds the column.
            Call crearBoton()

            MyBase.GV.Columns(3).Visible = True
            MyBase.GV.Columns("idProveedorG").Caption = "Cod. Ganador"
            MyBase.GV.Columns("idProveedor3").Visible = False
            MyBase.GV.Columns("idProveedor4").Visible = False

            MyBase.GV.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "recargarInfo", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates one order per request and provider pair. Example with TMPPetOfSel rows sorted as
    ''' (request 5, provider 2), (5, 2), (5, 3), (6, 2): headers are created at the first, third and
    ''' fourth rows, giving three orders, the first with two lines.
    ''' </summary>
    Private Sub generacionOferta()
        Try
            Dim dt3 As New DataTable

            If dtFilasSeleccionadas.Rows.Count > 0 Then

                ' Rebuilds TMPPetOfSel from the current selection so the sort below can group rows
                ' by request and provider.
                infoaTMPPetOfSel()

                Dim idProv As Integer
                Dim idPet As Integer
                Dim idPetOfeLin As Integer
                Dim ProvAnterior As Integer
                Dim PetOfeAnterior As Integer
                Dim PetOfeLinAnterior As Integer

                ' Starting at -1 makes the first row always open a header, as long as no provider
                ' or request has id -1.
                ProvAnterior = -1
                PetOfeAnterior = -1
                dt3 = New DataTable
                dt3 = NGFicha.EjecutarSelect("SELECT * FROM TMPPetOfSel ORDER BY idPeticionOf, idProveedor ", NEGGeneral.General.tipoAcceso.Principal)

                If dt3.Rows.Count > 0 Then
                    For item As Integer = 0 To dt3.Rows.Count - 1
                        idProv = dt3.Rows(item).Item("idProveedor")
                        idPet = dt3.Rows(item).Item("idPeticionOf")
                        idPetOfeLin = dt3.Rows(item).Item("idPeticionOfLin")

                        ' A header is created when the provider or the request differs from the
                        ' previous row, so each request and provider gets its own order. Otherwise
                        ' the line joins the order held in idPedCompra.
                        If idProv <> ProvAnterior Or idPet <> PetOfeAnterior Then
                            crearCabeceraPedido(idProv, idPetOfeLin)
                        End If
                        crearLineaPedido(idProv, idPetOfeLin)

                        ' Called once per line, so an order with several lines gets one follow-up
                        ' row per line, all pointing at the same order.
                        crearSeguimiento(idPetOfeLin)

                        ProvAnterior = idProv
                        PetOfeAnterior = idPet
                        PetOfeLinAnterior = idPetOfeLin
                    Next
                End If
            Else
                MessageBox.Show("Seleccione alguna de las ofertas, para poder generar el pedido. ", "Ninguna fila seleccionada.", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "generacionOferta", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The error is shown here and again by EjecutarProceso, whose handler then skips the
            ' success message and the grid refresh.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the order header and stores its id in idPedCompra for the lines that follow. The
    ''' delivery date comes from the request header, reached through the given line, and falls back
    ''' to today when no row is found. Provider name, type, payment condition and payment method are
    ''' read from Proveedor joined to ProAnexo; any null or missing value becomes an empty string or
    ''' 0.
    ''' </summary>
    Private Sub crearCabeceraPedido(ByVal idProv As Integer, ByVal idPetOfeLin As Integer)
        Try

            Dim dtPetOfe As New DataTable
            Dim dtProvee As New DataTable

            ' crearLineaPedido, actualizarCabecera and crearSeguimiento all use this id as the
            ' order they belong to.
            idPedCompra = NGFicha.CalcularIdMaximo("PedCompra", NEGGeneral.General.tipoAcceso.Principal)

            Dim idCfgContador As Integer
            ' NumOficial is produced from the counter configuration returned here, and the same
            ' idCfgContador is stored on the header.
            idCfgContador = NGFicha.ContadorPredefinido(102)

            Dim NumOficial As String = NGFicha.Contador(idCfgContador, "PedCompra")

            dtPetOfe = NGFicha.EjecutarSelect("SELECT * FROM PeticionOfLin " + _
                                              "INNER JOIN PeticionOf ON PeticionOfLin.idPeticionOf=PeticionOf.idPeticionOf " + _
                                              "WHERE idPeticionOfLin=" + idPetOfeLin.ToString, NEGGeneral.General.tipoAcceso.Principal)

            Dim fechaEntr As String
            ' In generacionOfertaCliente one order can span several requests; its delivery date
            ' then comes from the request of the line that opened it.
            If dtPetOfe.Rows.Count > 0 Then
                fechaEntr = dtPetOfe.Rows(0).Item("FechaEntrega").ToString()
            Else
                fechaEntr = Today.Date.ToString
            End If


            dtProvee = NGFicha.EjecutarSelect("SELECT * FROM Proveedor " + _
                                              "LEFT OUTER JOIN ProAnexo ON ProAnexo.idProveedor=Proveedor.idProveedor " + _
                                              "WHERE Proveedor.idProveedor=" + idProv.ToString, NEGGeneral.General.tipoAcceso.Principal)

            Dim NomProve As String
            Dim RazonProve As String
            Dim TipProve As Integer
            Dim CPProve As Integer
            Dim FormaPago As Integer
            If dtProvee.Rows.Count > 0 Then
                If IsDBNull(dtProvee.Rows(0).Item("Nombre")) Then
                    NomProve = ""
                Else
                    NomProve = dtProvee.Rows(0).Item("Nombre").ToString
                End If

                If IsDBNull(dtProvee.Rows(0).Item("RazonSocial")) Then
                    RazonProve = ""
                Else
                    RazonProve = dtProvee.Rows(0).Item("RazonSocial").ToString
                End If
                If IsDBNull(dtProvee.Rows(0).Item("idTipProveedor")) Then
                    TipProve = 0
                Else
                    TipProve = dtProvee.Rows(0).Item("idTipProveedor")
                End If

                If IsDBNull(dtProvee.Rows(0).Item("idCnPago")) Then
                    CPProve = 0
                Else
                    CPProve = dtProvee.Rows(0).Item("idCnPago")
                End If

                If IsDBNull(dtProvee.Rows(0).Item("idTipFormaPago")) Then
                    FormaPago = 0
                Else
                    FormaPago = dtProvee.Rows(0).Item("idTipFormaPago")
                End If


            Else
                NomProve = ""
                RazonProve = ""
                TipProve = 0
                CPProve = 0
                FormaPago = 0
            End If

            Dim crearPedComp As String
            ' Both dates are embedded as strings in the current culture's format, and the order
            ' starts with idTipEstadoPedCompra 0.
            crearPedComp = "INSERT INTO PedCompra " + _
            "(idPedCompra, NumOficial, FechaPedido, FechaEntrega, idProveedor, Nombre, RazonSocial, " + _
            "idTipProveedor, idTipEstadoPedCompra, idCnPago, idTipFormaPago, idCfgContador) " + _
            "VALUES ( " + _
            " " + idPedCompra.ToString + ", '" + _
            NumOficial.Replace("'", "''") + "', '" + _
            Today.Date.ToString + "', '" + _
            fechaEntr.Replace("'", "''") + "', " + _
            " " + idProv.ToString + ", '" + _
            NomProve.Replace("'", "''") + "', '" + _
            RazonProve.Replace("'", "''") + "', " + _
            " " + TipProve.ToString + ", 0, " + _
            " " + CPProve.ToString + ", " + _
            " " + FormaPago.ToString + ", " + _
            " " + idCfgContador.ToString + ") "

            NGFicha.EjecutarSQL(crearPedComp, NEGGeneral.General.tipoAcceso.Principal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearCabeceraPedido", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one order line under the current idPedCompra, marks the request line with
    ''' idTipEstadoPetOfertaLin 1, and recomputes the header totals. The price is the one the
    ''' winning provider quoted: the provider's slot among idProveedor1 to idProveedor4 on the
    ''' request selects PrecProv1 to PrecProv4 on the line. Errors are shown but not rethrown, so
    ''' the generating loop continues with the next line.
    ''' </summary>
    Private Sub crearLineaPedido(ByVal idProv As Integer, ByVal idPetOfeLin As Integer)
        Try

            Dim precio As Double
            Dim dtPetOfeLin As New DataTable
            Dim dtPetOfe As New DataTable

            Dim idPedCompLineaMAX As Integer
            ' The line id is fetched again for each line inserted.
            idPedCompLineaMAX = NGFicha.CalcularIdMaximo("PedCompraLinea", NEGGeneral.General.tipoAcceso.Principal)

            dtPetOfeLin = NGFicha.EjecutarSelect("SELECT * FROM PeticionOfLin WHERE idPeticionOfLin=" + idPetOfeLin.ToString, NEGGeneral.General.tipoAcceso.Principal)

            Dim CantPetOfeLin As Double
            Dim idMatPetOfeLin As Integer
            Dim idCntFacPetOfeLin As Integer
            Dim DescripMatPetOfeLin As String
            Dim ObservPetOfeLin As String

            If dtPetOfeLin.Rows.Count > 0 Then
                If IsDBNull(dtPetOfeLin.Rows(0).Item("idmaterial")) Then
                    ' -1 marks a line without material; a missing billable counter is treated the
                    ' same way below.
                    idMatPetOfeLin = -1
                Else
                    idMatPetOfeLin = dtPetOfeLin.Rows(0).Item("idmaterial")
                End If

                If IsDBNull(dtPetOfeLin.Rows(0).Item("idcntfacturable")) Then
                    idCntFacPetOfeLin = -1
                Else
                    idCntFacPetOfeLin = dtPetOfeLin.Rows(0).Item("idcntfacturable")
                End If

                If IsDBNull(dtPetOfeLin.Rows(0).Item("descLinea")) Then
                    DescripMatPetOfeLin = "NULL"
                Else
                    DescripMatPetOfeLin = dtPetOfeLin.Rows(0).Item("descLinea").ToString
                End If

                If IsDBNull(dtPetOfeLin.Rows(0).Item("observaciones")) Then
                    ObservPetOfeLin = "NULL"
                Else
                    ObservPetOfeLin = dtPetOfeLin.Rows(0).Item("observaciones").ToString
                End If


                ' A null quantity becomes 0, which gives a zero subtotal and zero pending
                ' quantity.
                If IsDBNull(dtPetOfeLin.Rows(0).Item("cantidad")) Then
                    CantPetOfeLin = 0
                Else
                    CantPetOfeLin = dtPetOfeLin.Rows(0).Item("cantidad")
                End If
            End If

            dtPetOfe = NGFicha.EjecutarSelect("SELECT * FROM PeticionOf " + _
                                              "INNER JOIN PeticionOfLin ON PeticionOf.idPeticionOf=PeticionOfLin.idPeticionOf " + _
                                              "WHERE PeticionOfLin.idPeticionOfLin=" + idPetOfeLin.ToString, NEGGeneral.General.tipoAcceso.Principal)


            Dim selecPreci As Integer

            ' Slots are checked in order and a later match overwrites an earlier one, so a
            ' provider listed in slots 1 and 3 takes PrecProv3. When no slot matches, selecPreci
            ' stays 0, no case runs and precio stays 0.
            If dtPetOfe.Rows.Count > 0 Then

                If IsDBNull(dtPetOfe.Rows(0).Item("idProveedor1")) = False Then
                    If CInt(dtPetOfe.Rows(0).Item("idProveedor1")) = idProv Then
                        selecPreci = 1
                    End If
                End If

                If IsDBNull(dtPetOfe.Rows(0).Item("idProveedor2")) = False Then
                    If CInt(dtPetOfe.Rows(0).Item("idProveedor2")) = idProv Then
                        selecPreci = 2
                    End If
                End If

                If IsDBNull(dtPetOfe.Rows(0).Item("idProveedor3")) = False Then
                    If CInt(dtPetOfe.Rows(0).Item("idProveedor3")) = idProv Then
                        selecPreci = 3
                    End If
                End If

                If IsDBNull(dtPetOfe.Rows(0).Item("idProveedor4")) = False Then
                    If CInt(dtPetOfe.Rows(0).Item("idProveedor4")) = idProv Then
                        selecPreci = 4
                    End If
                End If


                Select Case selecPreci
                    Case 1
                        precio = dtPetOfeLin.Rows(0).Item("PrecProv1")
                    Case 2
                        precio = dtPetOfeLin.Rows(0).Item("PrecProv2")
                    Case 3
                        precio = dtPetOfeLin.Rows(0).Item("PrecProv3")
                    Case 4
                        precio = dtPetOfeLin.Rows(0).Item("PrecProv4")
                End Select

            End If


            Dim eur As Double

            ' Example: PrecProv2 of 12.5 and quantity 4 give 50. That amount is written as both
            ' SubTotal and Total, with zero discount and zero IVA on the line. CantPteServir
            ' starts at the full quantity and CantServida at 0.
            eur = precio * CantPetOfeLin

            Dim crearPedCompLin As String

            crearPedCompLin = "INSERT INTO PedCompraLinea " + _
            "(idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, " + _
            "desLinea, Cantidad, PreUni, SubTotal, DescPor, " + _
            "DescEur, idtipIva, IvaEuros, Total, Observaciones, " + _
            "idTipEstadoPedCompraLinea, CantPteServir, CantServida) " + _
            "VALUES( " + _
            " " + idPedCompLineaMAX.ToString + ", " + _
            " " + idPedCompra.ToString + ", " + _
            "0, " + _
            " " + idMatPetOfeLin.ToString + ", " + _
            " " + idCntFacPetOfeLin.ToString + ", '" + _
            DescripMatPetOfeLin.Replace("'", "''") + "', " + _
            " " + NGFicha.FormatoSql(CantPetOfeLin.ToString) + ", " + _
            " " + NGFicha.FormatoSql(precio.ToString) + ", " + _
            " " + NGFicha.FormatoSql(eur.ToString) + ", " + _
            "0, 0, 0, 0, " + _
            NGFicha.FormatoSql(eur.ToString) + ", '" + _
            ObservPetOfeLin.Replace("'", "''") + "', " + _
            "0, " + _
            " " + NGFicha.FormatoSql(CantPetOfeLin.ToString) + ", " + _
            "0) "

            NGFicha.EjecutarSQL(crearPedCompLin, NEGGeneral.General.tipoAcceso.Principal)


            ' The request line is marked only after its order line has been inserted.
            NGFicha.EjecutarSQL("UPDATE PeticionOfLin SET idTipEstadoPetOfertaLin=1 WHERE idPeticionOfLin=" + idPetOfeLin.ToString, NEGGeneral.General.tipoAcceso.Principal)


            ' Runs after every line, so the header totals always include all lines inserted so far
            ' for this order.
            actualizarCabecera(idProv)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearLineaPedido", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the header from scratch. It sums Total over every line of idPedCompra, applies
    ''' the prompt-payment discount of the provider's payment condition, then adds IVA, equivalence
    ''' surcharge and financial surcharge, each a percentage of the discounted base. Example: line
    ''' totals 100 and 50 give 150; DtoProntoPago 2 gives a discount of 3 and a base of 147;
    ''' ValorReal 21 adds 30.87, RE 5.2 adds 7.644 and RecargoFinanciero 1 adds 1.47, for a Total of
    ''' 186.984.
    ''' </summary>
    Private Sub actualizarCabecera(ByVal ProvG As Integer)
        Try

            Dim BaseImponible As Double
            Dim ImporteDto As Double

            Dim dtPedProve As New DataTable
            Dim dtCnPago As New DataTable
            Dim dtTipIva As New DataTable
            Dim dtPedCompLinea As New DataTable

            Dim idCnPago As Integer
            Dim DtoPP As Double
            Dim DtoPPEuro As Double
            Dim RecargoFinan As Double
            Dim RecargoFinanEuro As Double
            Dim idTipIva As Integer
            Dim RecarEquiv As Double
            Dim RecarEquivEuro As Double
            Dim IvaPorce As Double
            Dim TotalEur As Double
            Dim SubTotalIter As Double

            ' Reads every line already inserted for this order, including the one crearLineaPedido
            ' just added.
            dtPedCompLinea = NGFicha.EjecutarSelect("SELECT Total FROM PedCompraLinea WHERE idPedCompra=" + idPedCompra.ToString, NEGGeneral.General.tipoAcceso.Principal)

            SubTotalIter = 0

            If dtPedCompLinea.Rows.Count > 0 Then
                For item As Integer = 0 To dtPedCompLinea.Rows.Count - 1
                    SubTotalIter = SubTotalIter + CDbl(dtPedCompLinea.Rows(item).Item("Total"))
                Next
            Else
                SubTotalIter = 0
            End If

            ' Tax type and payment condition come from ProAnexo for the winning provider. When
            ' absent they become 0, and the lookups below then search for id 0.
            dtPedProve = NGFicha.EjecutarSelect("SELECT * FROM ProAnexo WHERE idProveedor=" + ProvG.ToString, NEGGeneral.General.tipoAcceso.Principal)

            If dtPedProve.Rows.Count > 0 Then
                If IsDBNull(dtPedProve.Rows(0).Item("idTipIva")) = False Then
                    idTipIva = dtPedProve.Rows(0).Item("idTipIva")
                Else
                    idTipIva = 0
                End If
                If IsDBNull(dtPedProve.Rows(0).Item("idcnPago")) = False Then
                    idCnPago = dtPedProve.Rows(0).Item("idcnPago")
                Else
                    idCnPago = 0
                End If
            Else
                idTipIva = 0
                idCnPago = 0
            End If


            dtCnPago = NGFicha.EjecutarSelect("SELECT * FROM CnPago WHERE idCnPago=" + idCnPago.ToString, NEGGeneral.General.tipoAcceso.Principal)

            If dtCnPago.Rows.Count > 0 Then
                If IsDBNull(dtCnPago.Rows(0).Item("DtoProntoPago")) = False Then
                    DtoPP = dtCnPago.Rows(0).Item("DtoProntoPago")
                Else
                    DtoPP = 0
                End If

                If IsDBNull(dtCnPago.Rows(0).Item("RecargoFinanciero")) = False Then
                    RecargoFinan = dtCnPago.Rows(0).Item("RecargoFinanciero")
                Else
                    RecargoFinan = 0
                End If

                ' The discount applies only when the payment condition row exists; otherwise all
                ' of its amounts stay 0 and the base equals the subtotal.
                ImporteDto = (SubTotalIter * DtoPP) / 100

            Else
                DtoPP = 0
                ImporteDto = 0
                RecargoFinan = 0
                RecargoFinanEuro = 0
            End If

            BaseImponible = SubTotalIter - ImporteDto

            dtTipIva = NGFicha.EjecutarSelect("SELECT * FROM tipIva WHERE idTipIva=" + idTipIva.ToString, NEGGeneral.General.tipoAcceso.Principal)

            ' Without a tax row the IVA and equivalence surcharge amounts are 0, and Total becomes
            ' the base plus the financial surcharge.
            If dtTipIva.Rows.Count > 0 Then
                If IsDBNull(dtTipIva.Rows(0).Item("ValorReal")) = False Then
                    IvaPorce = dtTipIva.Rows(0).Item("ValorReal")
                Else
                    IvaPorce = 0
                End If

                If IsDBNull(dtTipIva.Rows(0).Item("RE")) = False Then
                    RecarEquiv = dtTipIva.Rows(0).Item("RE")
                Else
                    RecarEquiv = 0
                End If

                ' DtoPPEuro holds the IVA amount and is written to IvaEuros below.
                DtoPPEuro = (BaseImponible * IvaPorce) / 100
                RecarEquivEuro = (BaseImponible * RecarEquiv) / 100
            Else
                DtoPPEuro = 0
                RecarEquiv = 0
                RecarEquivEuro = 0
            End If

            ' Computed from the base whether or not a payment condition was found; with none,
            ' RecargoFinan is 0 and so is this amount.
            RecargoFinanEuro = (BaseImponible * RecargoFinan) / 100

            TotalEur = BaseImponible + DtoPPEuro + RecarEquivEuro + RecargoFinanEuro


            Dim ActCabecera As String

            ' The BaseImponible column receives the base after the prompt-payment discount, from
            ' which IVA, surcharges and Total were computed.
            ActCabecera = "UPDATE PedCompra SET " + _
            "   subTotal=" + NGFicha.FormatoSql(SubTotalIter.ToString) + _
            ",   descPor=0, descEur=0," + _
            "   BaseImponible=" + NGFicha.FormatoSql(BaseImponible.ToString) + _
            ",   idTipIva=" + idTipIva.ToString + _
            ",   IvaEuros=" + NGFicha.FormatoSql(DtoPPEuro.ToString) + _
            ",   RecargEquivPor=" + NGFicha.FormatoSql(RecarEquiv.ToString) + _
            ",   RecargEquivEur=" + NGFicha.FormatoSql(RecarEquivEuro.ToString) + _
            ",   RecargFinanPor=" + NGFicha.FormatoSql(RecargoFinan.ToString) + _
            ",   RecargFinanEur=" + NGFicha.FormatoSql(RecargoFinanEuro.ToString) + _
            ",   Total=" + NGFicha.FormatoSql(TotalEur.ToString) + _
            ",   DescProPagoPor=" + NGFicha.FormatoSql(DtoPP.ToString) + _
            ",   DescProPagoEur=" + NGFicha.FormatoSql(ImporteDto.ToString) + _
            "    WHERE idPedCompra=" + idPedCompra.ToString

            NGFicha.EjecutarSQL(ActCabecera, NEGGeneral.General.tipoAcceso.Principal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarCabecera", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a PedCompraSeguimiento row linking the current idPedCompra to the request that owns the
    ''' given line. Nothing is written when the line is not found, and errors are shown without
    ''' stopping the generating loop.
    ''' </summary>
    Private Sub crearSeguimiento(ByVal idPetOfertaLin As Integer)
        Try

            Dim dtPetOfe As New DataTable

            dtPetOfe = NGFicha.EjecutarSelect("SELECT * FROM PeticionOf " + _
                                              "INNER JOIN PeticionOfLin ON PeticionOf.idPeticionOf=PeticionOfLin.idPeticionOf " + _
                                              "WHERE idPeticionOfLin=" + idPetOfertaLin.ToString, NEGGeneral.General.tipoAcceso.Principal)
            Dim idPetOfe As Integer
            Dim idPedSegui As Integer
            Dim crearSegu As String

            If dtPetOfe.Rows.Count > 0 Then

                idPetOfe = dtPetOfe.Rows(0).Item("idPeticionOf")

                ' The follow-up id is fetched for each row inserted, after the request has been
                ' found.
                idPedSegui = NGFicha.CalcularIdMaximo("PedCompraSeguimiento", NEGGeneral.General.tipoAcceso.Principal)

                crearSegu = "INSERT INTO PedCompraSeguimiento " + _
                "(idPedCompraSeguimiento, idPedCompra, idPetOferta) " + _
                "VALUES( " + _
                " " + idPedSegui.ToString + ", " + _
                " " + idPedCompra.ToString + ", " + _
                " " + idPetOfe.ToString + ") "


                NGFicha.EjecutarSelect(crearSegu, NEGGeneral.General.tipoAcceso.Principal)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearSeguimiento", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Works like generacionOferta, but TMPPetOfSel is sorted only by provider and a header opens
    ''' only when the provider changes. Lines from different requests with the same winner therefore
    ''' share one order. Example: rows for providers 2, 2 and 3 coming from requests 5, 6 and 5 give
    ''' two orders.
    ''' </summary>
    Private Sub generacionOfertaCliente()
        Try
            Dim dt3 As New DataTable

            If dtFilasSeleccionadas.Rows.Count > 0 Then

                infoaTMPPetOfSel()

                Dim idProv As Integer
                Dim idPetOfeLin As Integer
                Dim ProvAnterior As Integer
                Dim PetOfeLinAnterior As Integer

                dt3 = New DataTable
                ProvAnterior = -1
                dt3 = NGFicha.EjecutarSelect("SELECT * FROM TMPPetOfSel ORDER BY idProveedor ", NEGGeneral.General.tipoAcceso.Principal)

                If dt3.Rows.Count > 0 Then
                    For item As Integer = 0 To dt3.Rows.Count - 1
                        idProv = dt3.Rows(item).Item("idProveedor")
                        idPetOfeLin = dt3.Rows(item).Item("idPeticionOfLin")

                        ' Only the provider is compared; this variant never reads the request id
                        ' from the temporary table.
                        If idProv <> ProvAnterior Then
                            crearCabeceraPedido(idProv, idPetOfeLin)
                        End If

                        crearLineaPedido(idProv, idPetOfeLin)

                        crearSeguimiento(idPetOfeLin)

                        ProvAnterior = idProv
                        PetOfeLinAnterior = idPetOfeLin
                    Next
                End If
            Else
                MessageBox.Show("Seleccione alguna de las ofertas, para poder generar el pedido. ", "Ninguna fila seleccionada.", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "generacionOfertaCliente", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' TMPPetOfSel is a regular table in the database, found by name in SysObjects. When it is
    ''' present its rows are deleted; otherwise it is created. In both cases it is then filled from
    ''' the current selection.
    ''' </summary>
    Private Sub infoaTMPPetOfSel()
        Try

            Dim dt As New DataTable
            ' Existence is checked by name only.
            dt = NGFicha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TMPPetOfSel' ", NEGGeneral.General.tipoAcceso.Principal)

            If dt.Rows.Count > 0 Then
                limpiarTMPPetOfSel()
                rellenarTMPPetOfSel()
            Else
                crearTMPPetOfSel()
                rellenarTMPPetOfSel()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "infoaTMPPetOfSel", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub crearTMPPetOfSel()
        Try

            ' No key or index is defined; the rows are read back only through the ORDER BY clauses
            ' in the generation methods.
            NGFicha.EjecutarSQL("CREATE TABLE [dbo].[TMPPetOfSel] (" + _
                        "    [idProveedor] [int] NULL ," + _
                        "    [idPeticionOf] [int] NULL ," + _
                        "    [idPeticionOfLin] [int] NULL ) " + _
                        "ON [PRIMARY]", NEGGeneral.General.tipoAcceso.Principal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearTMPPetOfSel", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub limpiarTMPPetOfSel()
        Try

            ' Deletes every row, so rows left by an earlier run never mix with this one.
            NGFicha.EjecutarSQL("DELETE FROM TMPPetOfSel ", NEGGeneral.General.tipoAcceso.Principal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "limpiarTMPPetOfSel", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one row per selected grid line: the winning provider from idProveedorG, the line id,
    ''' and the request id looked up from PeticionOfLin. A null idProveedorG fails the Integer
    ''' conversion; the error is shown and the remaining rows are not inserted.
    ''' </summary>
    Private Sub rellenarTMPPetOfSel()
        Try
            Dim dtPetOfeLin As New DataTable
            Dim idPetOf As Integer
            Dim idPetOfeLin As Integer
            Dim idProv As Integer

            For item As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1

                idProv = dtFilasSeleccionadas.Rows(item).Item("idProveedorG")
                idPetOfeLin = dtFilasSeleccionadas.Rows(item).Item("idPeticionOfLin")

                dtPetOfeLin = NGFicha.EjecutarSelect("SELECT * FROM PeticionOfLin WHERE idPeticionOfLin=" + idPetOfeLin.ToString, NEGGeneral.General.tipoAcceso.Principal)

                If dtPetOfeLin.Rows.Count > 0 Then
                    idPetOf = dtPetOfeLin.Rows(0).Item("idPeticionOf")
                End If

                ' All three values are integers converted to text, so no quoting is involved.
                NGFicha.EjecutarSQL("INSERT INTO TMPPetOfSel " + _
                   "   (idProveedor, idPeticionOf, idPeticionOfLin) VALUES " + _
                   "   (" + _
                   idProv.ToString + ", " + _
                   idPetOf.ToString + ", " + _
                   idPetOfeLin.ToString + ") ", NEGGeneral.General.tipoAcceso.Principal)

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "rellenarTMPPetOfSel", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
