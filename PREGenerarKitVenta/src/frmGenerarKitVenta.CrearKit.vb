' Builds a sale kit, which is a material made of other materials. In creation mode the first added
' component gives the kit its material id, and each component is written at once to MatEstructura
' under that id, with the list reloaded from that table after every change. TBtnCrear then writes
' the Material, MatAnexo and MatAlmacen rows under the same id, and closing without creating
' deletes the recorded components. The constructor that takes a material id opens an existing kit
' in manufacturing mode. Net and VAT-inclusive prices are kept in step by CalculoPrecioIva, and
' the lookup buttons share one handler that opens a search dialog and copies back the chosen id
' and name.
Imports NEGGeneralAdvGrid
Imports nEGFichas

Partial Public Class frmGenerarKitVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NGSQL runs the grid-bound selects, inserts and deletes of this form; NGFicha computes new
    ''' ids and looks up VAT rows by description.
    ''' </summary>
    Dim NGSQL As New SQL
    Dim NGFicha As New NEGFichas.General
    Dim NGAlmacen As New NEGFichas.Almacen


    ''' <summary>
    ''' Declared without a type, so the value passes through to _idUsuario as an Object.
    ''' </summary>
    Public Property idUsuario()
        Get
            Return _idUsuario
        End Get
        Set(value)
            _idUsuario = value
        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' CREACION makes Load enable only TBtnCrear, and makes TBtnCerrar delete components left
        ' under an uncreated kit id.
        Origen = "CREACION"

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub New(ByVal pidMat As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Must be set before cargarDatos and BloqueoEdicion run; Load also reads it to fetch the
        ' kit's stored VAT type.
        idMat = pidMat
        Origen = "FABRICACION"

        ' In FABRICACION mode cargarDatos runs here and again at the end of Load, after the VAT
        ' list has been bound.
        Call cargarDatos()
        Call BloqueoEdicion()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' pUltimaCaja is the upper-cased name of the box the user last edited: TXTPRECIOCONIVA derives
    ''' the net price backwards, and any other value derives the VAT price forwards from the net
    ''' price.
    ''' </summary>
    Private Sub CalculoPrecioIva(ByVal pUltimaCaja As String)
        Try
            Dim precio As Double
            Dim precioiva As Double
            Dim iva As Integer

            ' Empty boxes become "0" so the implicit Double conversions below do not throw on
            ' blank text.
            If txtprecioventa.Text = "" Then txtprecioventa.Text = 0
            If txtprecioconiva.Text = "" Then txtprecioconiva.Text = 0

            precio = txtprecioventa.Text
            ' The third column of the bound TIPIVA row is taken as a whole percentage, so 21 means
            ' 21 %; storing it in an Integer rounds any fractional rate.
            iva = cmbiva.SelectedItem(2)

            'Cálculo del Precio Iva
            If pUltimaCaja = "TXTPRECIOVENTA" Then
                ' iva / 100 is floating division, so net 100 with iva 21 gives 100 + 21 = 121,
                ' shown as "121.00" with the culture's separators.
                precioiva = precio + (precio * (iva / 100))
                txtprecioconiva.Text = precioiva.ToString("#,##0.00")

            Else
                If pUltimaCaja = "TXTPRECIOCONIVA" Then
                    ' Inverse of the forward formula: 121 * 100 / (100 + 21) = 100, so switching
                    ' boxes round-trips the price.
                    precio = txtprecioconiva.Text * 100 / (100 + iva)
                    txtprecioventa.Text = precio.ToString("#,##0.00")
                Else
                    'Cálculo por defecto del Precio Iva
                    precioiva = precio + (precio * (iva / 100))
                    txtprecioconiva.Text = precioiva.ToString("#,##0.00")
                End If

            End If

        Catch ex As Exception
            ' A non-numeric box or a missing selected row ends here with a message, and both boxes
            ' keep their previous text.
            MessageBox.Show(ex.Message, "CalculoPrecioIva", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The family and subfamily searches are filtered by the id above them, so these boxes are
    ''' cleared whenever a new type is being chosen.
    ''' </summary>
    Private Sub LimpiarFamiliaMaterial()
        Try
            txtidtipo.Text = ""
            txtidfam.Text = ""
            txtidsubf.Text = ""
            txtnomfam.Text = ""
            txtnomsubf.Text = ""
            txtnomtipo.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarFamiliaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarComboIVA()
        Try
            ' ValueMember and DisplayMember are set before DataSource so the binding uses them at
            ' once; SelectedValue is then an idTipIva, as Load and TBtnCrear expect.
            cmbiva.ValueMember = "idTipIva"
            cmbiva.DisplayMember = "desTipIva"
            cmbiva.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TIPIVA", Grid.tipoAcceso.TAReadUncommited)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarComboIVA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarAdvancedGrid(ByVal idMaterial As Integer)
        Try
            ' Called after every add and delete, so the list shows exactly the MatEstructura rows
            ' stored under the kit id passed in.
            GC.DataSource = NGSQL.EjecutarSelect(" SELECT *  FROM MATESTRUCTURA  WHERE (IDMATERIAL=" & idMaterial & ")", Grid.tipoAcceso.TAReadUncommited)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Insert_Material(ByVal idMaterial As Integer, ByVal Descripcion As String, ByVal CodigoDeBarra As String, ByVal Fecha As String, ByVal idTipEstadoMaterial As Integer, ByVal Venta As Integer, ByVal Compra As Integer, ByVal KitVenta As Integer, ByVal GestionStock As Integer, ByVal SubProducto As Integer, ByVal Referencia As String)
        Try
            ' VALUES is positional, so the argument order must match the column order of Material;
            ' text fields have single quotes doubled.
            NGSQL.EjecutarSQL("INSERT INTO Material VALUES(  " & idMaterial & ",'" & Replace(Descripcion, "'", "''") & "',  '" & Replace(CodigoDeBarra, "'", "''") & "','" & Replace(Fecha, "'", "''") & "', " & idTipEstadoMaterial & ", " & Venta & ", " & Compra & ", " & KitVenta & ", " & GestionStock & ", " & SubProducto & ",'" & Replace(Referencia, "'", "''") & "')", Grid.tipoAcceso.TAReadUncommited)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insert_Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Insert_MatAlmacen(ByVal idMaterial As Integer, ByVal idAlmacen As Integer, ByVal StockSeguridad As Integer, ByVal LoteMin As Double, ByVal Predeterminado As Integer, ByVal Inventariado As Integer, ByVal GestionNumSerie As Integer, ByVal StockNegativo As Integer, ByVal GestionPtoPedido As Integer, ByVal Stock As Double)
        Try
            ' The new row id is computed immediately before the insert that uses it.
            Dim id As Integer = NGFicha.CalcularIdMaximo("MATALMACEN", NEGGeneral.General.tipoAcceso.TAReadUncommited)
            ' Concatenating a Double uses the current culture, so Replace turns a decimal comma
            ' into the point SQL expects, e.g. 2,5 becomes 2.5.
            NGSQL.EjecutarSQL("INSERT INTO MatAlmacen VALUES(  " & id & ", " & idMaterial & ", " & idAlmacen & ", " & StockSeguridad & ", " & Replace(LoteMin, ",", ".") & ", " & Predeterminado & ", " & Inventariado & ", " & GestionNumSerie & ", " & StockNegativo & ", " & GestionPtoPedido & ", " & Replace(Stock, ",", ".") & ") ", Grid.tipoAcceso.TAReadUncommited)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insert_MatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Insert_MatEstructura(ByVal idMaterial As Integer, ByVal idKitVenta As Integer, ByVal idTipUniMedInt As Integer, ByVal NombreKitVenta As String, ByVal Cantidad As Double)

        Try
            ' Each component line gets its own id, distinct from the kit id in idMaterial and the
            ' component id in idKitVenta.
            Dim id As Integer = NGFicha.CalcularIdMaximo("MATESTRUCTURA", NEGGeneral.General.tipoAcceso.TAReadUncommited)
            NGSQL.EjecutarSQL(" INSERT INTO MatEstructura VALUES (  " & id & ", " & idMaterial & ", " & idKitVenta & ", " & idTipUniMedInt & ",'" & Replace(NombreKitVenta, "'", "''") & "', " & Replace(Cantidad, ",", ".") & ")", Grid.tipoAcceso.TAReadUncommited)
            ' Set only after the insert succeeds, so the kit id is remembered from the first
            ' recorded component onward; if the insert throws, idMat stays unchanged while the
            ' caller still reloads the list and clears the inputs.
            idMat = idMaterial
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insert_MatEstructura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub Insert_MatAnexo(ByVal idMaterial As Integer, ByVal idMtrTipo As Integer, ByVal idMtrFamilia As Integer, ByVal idTipUniMedInt As Integer, ByVal idTipUniMedCom As Integer, ByVal idTipUniMedVen As Integer, ByVal StockActual As Double, ByVal PesoBruto As Double, ByVal PesoNeto As Double, ByVal PrecioVenta As Double, ByVal idTipIva As Integer, ByVal CuentaContableVenta As String, ByVal PrecMedCompra As Double, ByVal idProveedor As Integer, ByVal PrecUltComp As Double, ByVal FechaUltComp As String, ByVal CuentaContableComp As String, ByVal idSubFamilia As Integer, ByVal Observaciones As String, ByVal PrecioVentaIva As Double, ByVal PrecioCoste As Double, ByVal GenerarCaracteristicas As Integer, ByVal Iva As Integer)
        Try
            Dim id As Integer = NGFicha.CalcularIdMaximo("MATANEXO", NEGGeneral.General.tipoAcceso.TAReadUncommited)
            ' Uses an explicit column list, so only the listed columns are written; EnAlmacen is
            ' fixed at 1, and the three prices get their decimal comma replaced by a point.
            NGSQL.EjecutarSQL("INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PesoBruto, PesoNeto, PrecioVenta, idTipIva, " & _
                                       "CuentaContableVenta, PrecMedComp, idProveedor, PrecUltComp, FechaUltComp, CuentaContableComp, idSubFamilia, Observaciones, " & _
                                       "PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen)  " & _
                                    "VALUES(  " & id & ", " & idMaterial & ", " & idMtrTipo & ", " & idMtrFamilia & ", " & StockActual & ", " & PesoBruto & ", " & PesoNeto & ", " & Replace(PrecioVenta, ",", ".") & ", " & idTipIva & ",'" & Replace(CuentaContableVenta, "'", "''") & "', " & PrecMedCompra & ", " & idProveedor & ", " & PrecUltComp & ",'" & Replace(FechaUltComp, "'", "''") & "','" & Replace(CuentaContableComp, "'", "''") & "', " & idSubFamilia & ",'" & Replace(Observaciones, "'", "''") & "', " & Replace(PrecioVentaIva, ",", ".") & ", " & Replace(PrecioCoste, ",", ".") & ", " & GenerarCaracteristicas & ", " & Iva & ", 1) ", Grid.tipoAcceso.TAReadUncommited)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Insert_MatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Delete_DatosTabla(ByVal idTabla As Integer, ByVal Tabla As String)
        Try
            ' The key column is derived from the table name: "MatEstructura" gives DELETE FROM
            ' MATESTRUCTURA WHERE (IDMATESTRUCTURA= n), so it serves only tables whose key is ID
            ' followed by the table name.
            NGSQL.EjecutarSQL(" DELETE FROM " & Tabla.ToUpper & "  WHERE (ID" & Tabla.ToUpper & "= " & idTabla & ")", Grid.tipoAcceso.TAReadUncommited)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete_DatosTabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub VaciarCajas()
        Try
            Dim obj As Object
            ' Only direct children of KryptonPanel1 are visited, so text boxes inside nested
            ' containers keep their text.
            For Each obj In KryptonPanel1.Controls
                If TypeOf obj Is CLPTextBox.TextBoxEx Then
                    obj.text = ""
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "VaciarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Also runs on LostFocus so a VAT description typed by hand, rather than picked, is still
    ''' resolved.
    ''' </summary>
    Private Sub IVA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbiva.SelectedIndexChanged, cmbiva.LostFocus

        If cmbiva.SelectedIndex <> -1 Then
            ' A valid selection recalculates forwards from the net price.
            CalculoPrecioIva("TXTPRECIOVENTA")
        Else
            If cmbiva.Text <> "" Then
                Dim tabla As New DataTable
                ' The typed text is matched exactly against DESTIPIVA; no match leaves the combo
                ' and prices untouched.
                tabla = NGFicha.EjecutarSelect("SELECT * FROM TIPIVA WHERE DESTIPIVA='" & Replace(cmbiva.Text, "'", "''") & "'", NEGGeneral.General.tipoAcceso.TAReadUncommited)
                If tabla.Rows.Count > 0 Then
                    Dim posicion As Integer = tabla.Rows(0)("idTipIva")
                    Dim iva As Double = tabla.Rows(0)("ValorReal")
                    ' Selecting by id can raise SelectedIndexChanged again, which then takes the
                    ' branch with a valid index.
                    cmbiva.SelectedValue = posicion
                    CalculoPrecioIva("TXTPRECIOVENTA")
                End If
            End If
        End If

    End Sub

    Private Sub txtmatanexo_10_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprecioventa.KeyUp, txtprecioconiva.KeyUp
        Dim UltimaCaja As String

        ' The sender's upper-cased name matches the strings CalculoPrecioIva tests, so each
        ' keystroke recalculates the opposite box.
        UltimaCaja = CType(sender, CLPTextBox.TextBoxEx).Name.ToUpper()
        If cmbiva.SelectedIndex <> -1 Then
            CalculoPrecioIva(UltimaCaja)
        End If
    End Sub

    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMtrTipo.Click, BtnMtrFamilia.Click, BtnSubFamilia.Click, BtnOpcionRB.Click, BtnBuscarAlmacen_Material.Click

        Try

            ' First pass builds the search dialog; the procedure receives a parent id (0 when
            ' unfiltered) and the kind of list to return.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper()
                Case "BTNBUSCARALMACEN_MATERIAL"
                    FRMBuscar = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaSP, "PBUSCAR_GENERACIONKITVENTA 0,'ALMACEN'", ".:: Seleccione un almacen ::.", "Almacen")

                Case "BTNMTRFAMILIA"
                    If txtidtipo.Text = "" Then
                        ' A family can only be searched once a type has been chosen.
                        MessageBox.Show("Por Favor,antes de escoger la Familia debés escoger el Tipo de Material", "Comprobar Tipo Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else
                        ' A non-numeric id throws here and is reported by the Catch below.
                        Dim idTipo As Integer = Integer.Parse(txtidtipo.Text.Trim())
                        ' InvariantCulture keeps the id free of group separators inside the
                        ' procedure call text.
                        FRMBuscar = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaSP, "PBUSCAR_GENERACIONKITVENTA " & idTipo.ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'MTRFAMILIA'", ".:: Seleccione una familia de material ::.", "Material")
                    End If

                Case "BTNSUBFAMILIA"
                    If txtidfam.Text = "" Then
                        MessageBox.Show("Por Favor,antes de escoger la SubFamilia debés escoger la Familia del Material", "Comprobar Tipo Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else
                        Dim idFamilia As Integer = Integer.Parse(txtidfam.Text.Trim())
                        FRMBuscar = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaSP, "PBUSCAR_GENERACIONKITVENTA " & idFamilia.ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'SUBFAMILIA'", ".:: Seleccione una Subfamilia de material ::.", "Material")
                    End If

                Case "BTNMTRTIPO"
                    ' Family and subfamily are cleared even if the user then cancels the type
                    ' search.
                    Call LimpiarFamiliaMaterial()
                    FRMBuscar = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaSP, "PBUSCAR_GENERACIONKITVENTA 0,'MTRTIPO'", ".:: Seleccione un tipo de material ::.", "Material")

                Case "BTNOPCIONRB"
                    FRMBuscar = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.CargaSP, "PBUSCAR_GENERACIONKITVENTA 0,'MATERIAL'", "Seleccione un material como componente del kit", "Material")
            End Select

            ' Each of the five buttons wired to this handler assigns FRMBuscar above before it is
            ' shown.
            FRMBuscar.ShowDialog(Me)

            ' FilaADevolver stays Nothing when the dialog closes without a choice; column 0 is the
            ' id and column 1 the name.
            If Not IsNothing(FRMBuscar.FilaADevolver) Then
                Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper()
                    Case "BTNBUSCARALMACEN_MATERIAL"
                        TxTidalmacen.Text = FRMBuscar.FilaADevolver(0).ToString
                        TxTdesalmacen.Text = FRMBuscar.FilaADevolver(1).ToString

                    Case "BTNMTRTIPO"
                        txtidtipo.Text = FRMBuscar.FilaADevolver(0).ToString
                        txtnomtipo.Text = FRMBuscar.FilaADevolver(1).ToString

                    Case "BTNOPCIONRB"
                        TxTmaterialid_C.Text = FRMBuscar.FilaADevolver(0).ToString
                        TxTmaterialnom_C.Text = FRMBuscar.FilaADevolver(1).ToString

                    Case "BTNMTRFAMILIA"
                        txtidfam.Text = FRMBuscar.FilaADevolver(0).ToString
                        txtnomfam.Text = FRMBuscar.FilaADevolver(1).ToString

                    ' Picking a subfamily clears nothing, unlike picking a type.
                    Case "BTNSUBFAMILIA"
                        txtidsubf.Text = FRMBuscar.FilaADevolver(0).ToString
                        txtnomsubf.Text = FRMBuscar.FilaADevolver(1).ToString
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' FABRICACION shows the kit's own VAT type; loading the VAT list recalculates the price with
    ''' VAT, so the kit's stored prices are read again afterwards.
    ''' </summary>
    Private Sub frmGenerarKitVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list must be bound before SelectedValue is assigned, or the kit's VAT type would not
        ' match any item.
        Call CargarComboIVA()
        ' Exactly one of the two action buttons is enabled, according to the mode.
        TBtnCrear.Enabled = (Origen = "CREACION")
        TBtnFabricar.Enabled = (Origen = "FABRICACION")
        If Origen = "FABRICACION" Then
            Try
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idMaterial", idMat)
                Dim dt As DataTable = con.CargarDataTable("SELECT idTipIva FROM MatAnexo WHERE idMaterial = @idMaterial")
                ' A missing row or a null VAT type leaves the combo on whatever binding selected.
                If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("idTipIva")) Then cmbiva.SelectedValue = dt.Rows(0)("idTipIva")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "frmGenerarKitVenta_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
            Call cargarDatos()
        End If
    End Sub

    ''' <summary>
    ''' The kit takes its material id with its first component; the next components are recorded
    ''' under the same id. The component's internal unit comes from its own MatAnexo row.
    ''' </summary>
    Private Sub BtnAñadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAñadir.Click
        Try
            If TxTmaterialid_C.Text = "" Then
                MessageBox.Show("Seleccione el material que forma parte del kit.", "Añadir Componente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The quantity must be numeric and greater than zero before anything is written.
            If Not IsNumeric(TxTCantidad_C.Text) OrElse CDbl(TxTCantidad_C.Text) <= 0 Then
                MessageBox.Show("Indique la cantidad del componente.", "Añadir Componente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim idKit As Integer = idMat
            ' No id yet means this is the first component, so the kit takes a fresh material id
            ' from NGFicha.
            If idKit = 0 Then idKit = NGFicha.CalcularIdMaximo("MATERIAL", NEGGeneral.General.tipoAcceso.TAReadUncommited)

            Dim con As New DATConSQLServer.ConexionSQLSERVER
            con.AgregarParametro("idMaterial", CInt(TxTmaterialid_C.Text))
            Dim dt As DataTable = con.CargarDataTable("SELECT idTipUniMedInt FROM MatAnexo WHERE idMaterial = @idMaterial")
            Dim idUniMed As Integer = 0
            ' A component with no MatAnexo row or a null unit is recorded with unit 0.
            If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)(0)) Then idUniMed = CInt(dt.Rows(0)(0))

            Insert_MatEstructura(idKit, CInt(TxTmaterialid_C.Text), idUniMed, TxTmaterialnom_C.Text, CDbl(TxTCantidad_C.Text))
            ' Shows the kit id once Insert_MatEstructura has stored it in idMat.
            If idMat <> 0 Then TxTidmaterial_K.Text = idMat
            ' Reloads from idMat, which the insert just updated, not from the local idKit.
            CargarAdvancedGrid(idMat)

            ' Clears the component inputs for the next entry.
            TxTmaterialid_C.Text = ""
            TxTmaterialnom_C.Text = ""
            TxTCantidad_C.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnAñadir_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Try
            Dim fila As DataRow = GV.GetDataRow(GV.FocusedRowHandle)
            ' Nothing is deleted when no row is focused.
            If fila Is Nothing Then Exit Sub
            If MessageBox.Show("¿Desea eliminar la línea seleccionada del kit?", "Eliminar Línea", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Column 0 is the line's own id (idMatEstructura).
                Delete_DatosTabla(CInt(fila(0)), "MatEstructura")
                ' Reloads the list so it reflects the deleted line.
                CargarAdvancedGrid(idMat)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnEliminar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closing a kit that was not created drops the components already recorded under its id, so
    ''' the next material that takes that id does not inherit them.
    ''' </summary>
    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Try
            ' A non-zero idMat means at least one component was recorded under an uncreated kit.
            If Origen = "CREACION" AndAlso idMat <> 0 Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("idMaterial", idMat)
                con.EjecutarSQL("DELETE FROM MatEstructura WHERE idMaterial = @idMaterial")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' The form closes even when the delete reported an error.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Creates the kit as a sale, stock-managed material (state 1) with its prices, VAT, family
    ''' and default warehouse; its components were recorded as they were added.
    ''' </summary>
    Private Sub TBtnCrear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCrear.Click
        Try
            Dim falta As String = ""
            ' All missing requirements are gathered into one message instead of stopping at the
            ' first.
            If idMat = 0 Then falta &= " - Añada al menos un componente al kit." & vbCrLf
            If NombreKitVenta.Text.Trim = "" Then falta &= " - Escriba el nombre del kit." & vbCrLf
            If txtidtipo.Text = "" OrElse txtidfam.Text = "" Then falta &= " - Seleccione el tipo y la familia del kit." & vbCrLf
            If TxTidalmacen.Text = "" Then falta &= " - Seleccione el almacén del kit." & vbCrLf
            If cmbiva.SelectedIndex = -1 Then falta &= " - Seleccione el IVA del kit." & vbCrLf
            If falta <> "" Then
                MessageBox.Show("Para crear el kit:" & vbCrLf & vbCrLf & falta, "Crear Kit Venta", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim idSubFamilia As Integer = 0
            If txtidsubf.Text <> "" Then idSubFamilia = CInt(txtidsubf.Text)
            ' A blank or non-numeric price is stored as 0.
            Dim precioVenta As Double = If(IsNumeric(txtprecioventa.Text), CDbl(txtprecioventa.Text), 0)
            Dim precioIva As Double = If(IsNumeric(txtprecioconiva.Text), CDbl(txtprecioconiva.Text), 0)
            Dim precioCoste As Double = If(IsNumeric(txtpreciocoste.Text), CDbl(txtpreciocoste.Text), 0)

            ' The date is passed as dd/MM/yyyy text; the flags after it are state 1, sale 1,
            ' purchase 0, sale kit 1, stock management 1 and by-product 0.
            Insert_Material(idMat, NombreKitVenta.Text, "", Format(Now.Date, "dd/MM/yyyy"), 1, 1, 0, 1, 1, 0, TxtRefKit.Text)
            ' Units, stock, weights and purchase data are written as zero or empty; idTipIva comes
            ' from SelectedValue and the percentage from the third column of the selected VAT row.
            Insert_MatAnexo(idMat, CInt(txtidtipo.Text), CInt(txtidfam.Text), 0, 0, 0, 0, 0, 0, precioVenta, CInt(cmbiva.SelectedValue), "", 0, 0, 0, "", "", idSubFamilia, "", precioIva, precioCoste, 0, CInt(cmbiva.SelectedItem(2)))
            ' The chosen warehouse is stored as the kit's default (Predeterminado 1), with zero
            ' stock and every other flag 0.
            Insert_MatAlmacen(idMat, CInt(TxTidalmacen.Text), 0, 0, 1, 0, 0, 0, 0, 0)

            MessageBox.Show("Se ha creado el kit de venta " & NombreKitVenta.Text & ".", "Crear Kit Venta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCrear_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
