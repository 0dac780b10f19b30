' Drives the tariff form's create and modify process. Radio buttons choose between creating a new
' tariff and modifying lines of an existing one, and they also choose a pricing method whose input
' boxes are shown in the prices group box. Search dialogs built from SQL text fill either the grid
' or the "apply on" filter boxes. CalcularPrecioTarifa turns a base price and a percentage
' increment into a new price and writes it to the current grid row when the form state is
' MODIFICAR. EjecutarProceso then creates the tariff under a name asked from the user, or updates
' the selected rows, and afterwards clears the boxes and reloads the active tariffs. The state
' text in TxTestadoFicha ("NUEVO" or "MODIFICAR") is set by the radio-button handler and decides
' which branch later methods take, so that handler must run before prices are loaded or
' calculated.
Imports NEGGeneral
Imports NEGGeneral.EmpGlobal
Imports System.Windows.Forms
Imports EvdeLia.NEGFichas
Imports NEGFichas
Imports NEGPrilaLin
Imports EvdeLia.Modulo
Imports NEGExportarContabilidad
Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

#Region "Declaraciones"
    ''LimpiarText(GbAplicarSobre, True)->TABPAGES=TRUE

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Clears the boxes in one container. With uitabpages True the GB argument is ignored and only
    ''' the text boxes on UiTabPage1 are emptied. Otherwise the text boxes in GB are emptied and its
    ''' check boxes unchecked. Only direct children are visited, so controls nested inside panels
    ''' within the container keep their values.
    ''' </summary>
    Private Sub LimpiarText(ByVal GB As GroupBox, Optional ByVal uitabpages As Boolean = False)
        If uitabpages = True Then
            For Each c As Object In Me.UiTabPage1.Controls
                If TypeOf c Is CLPTextBox.TextBoxEx Then
                    c.Text = ""
                End If
            Next
        Else
            For Each c As Object In GB.Controls
                If TypeOf c Is CLPTextBox.TextBoxEx Then
                    c.Text = ""
                ElseIf TypeOf c Is CLPCheckBox.CheckBoxEx Then
                    c.Checked = False
                End If
            Next
        End If
    End Sub

#End Region


#Region "Funciones"


    ''' <summary>
    ''' Returns SQL text listing supplier and material price rows from RlMatPro, filtered on the
    ''' column "id" &amp; tabla. For example, tabla "PROVEEDOR" with idTabla 12 gives "WHERE
    ''' (RlMatPro.idPROVEEDOR = 12)". With Busqueda empty the first column is idProveedor; with
    ''' "MATERIAL" it is idMaterial, which the search dialog then uses as its id column. Any other
    ''' Busqueda value leaves the result as Nothing.
    ''' </summary>
    Private Function RlMatProvSql(ByVal tabla As String, ByVal idTabla As Integer, Optional ByVal Busqueda As String = "") As String
        Try
            '---> Busca los Proveedores que han sido ultilizados para la compra 
            If Busqueda = "" Then
                ' The LEFT OUTER JOIN keeps price rows whose supplier has no match, with empty
                ' supplier fields. The INNER JOIN on MatAnexo drops materials that have no annex
                ' row.
                RlMatProvSql = "SELECT  " & _
                    "	Proveedor.idProveedor, " & _
                    "	Proveedor.RazonSocial, " & _
                    "	Material.Descripcion,  " & _
                    "	RlMatPro.Precio,  " & _
                    "	RlMatPro.Descuento " & _
                    "FROM      " & _
                    "	RlMatPro INNER JOIN " & _
                    "	Material ON RlMatPro.idMaterial = Material.idMaterial INNER JOIN " & _
                    "	MatAnexo ON Material.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN " & _
                    "	Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                    "WHERE   " & _
                    "	 (RlMatPro.id" & tabla & " = " & idTabla & ")"
            ElseIf Busqueda = "MATERIAL" Then
                RlMatProvSql = "SELECT  " & _
                    "	Material.idMaterial, " & _
                    "	Material.Descripcion,  " & _
                    "	RlMatPro.Precio,  " & _
                    "	RlMatPro.Descuento, " & _
                    "	Proveedor.RazonSocial " & _
                    "FROM      " & _
                    "	RlMatPro INNER JOIN " & _
                    "	Material ON RlMatPro.idMaterial = Material.idMaterial INNER JOIN " & _
                    "	MatAnexo ON Material.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN " & _
                    "	Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor " & _
                    "WHERE   " & _
                    "	 (RlMatPro.id" & tabla & " = " & idTabla & ")"
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Reads the price and discount of one tariff line. Without Opcion it selects PRECIO. With
    ''' Opcion it selects PRECIOOPCION, and only when the line's OPCION matches; single quotes are
    ''' doubled so the literal stays closed. Because the table is created before the Try, an
    ''' exception leaves an empty DataTable rather than Nothing.
    ''' </summary>
    Private Function PrecioYDescuentoTarifa(ByVal idTarLineas As Integer, Optional ByVal Opcion As String = "") As DataTable
        PrecioYDescuentoTarifa = New DataTable
        Try
            If Opcion = "" Then
                PrecioYDescuentoTarifa = negFicha.EjecutarSelect(" SELECT PRECIO, DESCUENTO  FROM TARLINEAS  WHERE (idTarLineas = " & idTarLineas & ")", 0)
            ElseIf Not Opcion = "" Then
                PrecioYDescuentoTarifa = negFicha.EjecutarSelect(" SELECT PRECIOOPCION, DESCUENTO  FROM TARLINEAS  WHERE (idTarLineas = " & idTarLineas & ") AND  (OPCION = '" & Opcion.Replace("'", "''") & "')", 0)
            End If
        Catch ex As Exception
        End Try
    End Function

    ''PRIVATE SUB QUE LANZA EL CUADRO DE BUSQUEDA
    Private Sub LanzarCuadroBusqueda(ByVal Opcion As String)
        ' Opens a search of materials or billable concepts for the current grid row. When an item
        ' is picked, its id, description and upper-case type go into the row's Cod, "Cambiar A"
        ' and Tipo columns, and the prices group is shown.
        Dim consulta As String
        Try
            Select Case Opcion.ToUpper
                Case "MATERIAL"
                    ' Only active materials (state 1) that are not already a line of the tariff in
                    ' the current row are offered, so this dialog cannot add the same material to
                    ' a tariff twice.
                    consulta = " SELECT IDMATERIAL,DESCRIPCION " & _
                                " FROM MATERIAL " & _
                                " WHERE (IDTIPESTADOMATERIAL=1) AND " & _
                                " NOT (MATERIAL.IDMATERIAL IN ( " & _
                                "                               SELECT TARLINEAS.IDMATERIAL " & _
                                "                               FROM TARLINEAS " & _
                                "                               WHERE (TARLINEAS.IDTARIFA=" & TDBGrid.Columns("IDTARIFA").CellText(TDBGrid.Row) & ")" & _
                                " ))"
                Case "CNTFACTURABLE"
                    consulta = "SELECT IDCNTFACTURABLE,DESCRIPCION FROM CNTFACTURABLE"
            End Select
            ' The id column name is built from the option, so "material" becomes "IDMATERIAL",
            ' which matches the first column of each query.
            Dim FORMBUS2 As New PREHerramientaBuscar.FRMBuscar("ID" & Opcion.ToUpper, "DESCRIPCION", consulta, "", "")
            FORMBUS2.ShowDialog(Me)
            ' An empty returned id means the dialog closed without a choice, and the grid row
            ' stays as it was.
            If Not FORMBUS2.DevolverColID = "" Then
                TDBGrid.Columns("Cod").Value = FORMBUS2.DevolverColID
                TDBGrid.Columns("Cambiar A").Value = FORMBUS2.DevolverColDesc
                TDBGrid.Columns("Tipo").Value = (Opcion.ToUpper)
                GBPrecios.Visible = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "LanzarCuadroBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Computes the new price as base + base × increment / 100 for the checked pricing method. For
    ''' example, a base of 20 with an increment of 15 gives 20 + 3 = 23. Empty boxes are set to 0
    ''' first so that CDbl can read them. The method's Tag is copied into TxTopcion and the
    ''' increment into TxTincremento.
    ''' </summary>
    Private Sub CalcularPrecioTarifa()
        Dim vPrecioTarifa As Double

        If RbCompraGenerico.Checked = True Then
            If ComGenGenerarA.Text = "" Then
                ComGenGenerarA.Text = 0
            End If
            If ComGenGenerarC.Text = "" Then
                ComGenGenerarC.Text = 0
            End If
            If ComGenGenerarB.Text = "" Then
                ComGenGenerarB.Text = 0
            End If
            TxTopcion.Text = RbCompraGenerico.Tag
            TxTincremento.Text = ComGenGenerarB.Text
            ' The generic purchase method uses the A box as its base.
            vPrecioTarifa = CDbl(ComGenGenerarA.Text) + (CDbl(ComGenGenerarA.Text) * CDbl(ComGenGenerarB.Text) / 100)
        ElseIf RbCompraProveedor.Checked = True Then
            If ComProvGenerarA.Text = "" Then
                ComProvGenerarA.Text = 0
            End If
            If ComProvGenerarC.Text = "" Then
                ComProvGenerarC.Text = 0
            End If
            If ComProvGenerarB.Text = "" Then
                ComProvGenerarB.Text = 0
            End If
            TxTopcion.Text = RbCompraProveedor.Tag
            TxTincremento.Text = ComProvGenerarB.Text
            ' The supplier purchase method uses the C box, not A, as its base. The radio-button
            ' handler starts C equal to A, but C can then be edited on its own.
            vPrecioTarifa = (CDbl(ComProvGenerarC.Text) + ((CDbl(ComProvGenerarC.Text) * CDbl(ComProvGenerarB.Text)) / 100))
        ElseIf RbMedioCompraFecha.Checked = True Then
            If ComMed2GenerarA.Text = "" Then
                ComMed2GenerarA.Text = 0
            End If
            If ComMed2GenerarC.Text = "" Then
                ComMed2GenerarC.Text = 0
            End If
            If ComMed2GenerarB.Text = "" Then
                ComMed2GenerarB.Text = 0
            End If
            TxTopcion.Text = RbMedioCompraFecha.Tag
            TxTincremento.Text = ComMed2GenerarB.Text
            ' The average purchase method uses the A box, which holds the cost price when it is
            ' loaded from a material. Only this branch writes TxTTotal.
            vPrecioTarifa = (CDbl(ComMed2GenerarA.Text) + ((CDbl(ComMed2GenerarA.Text) * CDbl(ComMed2GenerarB.Text)) / 100))
            TxTTotal.Text = vPrecioTarifa
        End If

        ' The result reaches the grid only in modification mode and only when the current row has
        ' a code. In creation mode the values stay in the boxes. If no method radio button is
        ' checked, vPrecioTarifa stays 0 and that 0 is written.
        If Me.TxTestadoFicha.Text = "MODIFICAR" Then
            If Me.TDBGrid.Item(TDBGrid.Row, ("COD")) <> "" Then
                Me.TDBGrid.Item(TDBGrid.Row, "INCREMENTOOPCION") = Me.TxTincremento.Text
                Me.TDBGrid.Item(TDBGrid.Row, "PRECIO NUEVO") = vPrecioTarifa
                Me.TDBGrid.Item(TDBGrid.Row, "OPCION") = Me.TxTopcion.Text

            End If
        End If
    End Sub

#End Region


#Region "PROCESO"

    ''' <summary>
    ''' Runs the base process first, then creates or updates depending on the mode. Creation asks
    ''' for a name in a message dialog; an empty name stops with a message and nothing is reset.
    ''' Modification needs at least one row in dtFilasSeleccionadas. After either one succeeds, the
    ''' group boxes are cleared, the active tariffs are reloaded with zero filters, and the supplier
    ''' search button and its label are hidden.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        If RbCrear.Checked Then ''SI ESTA CHEQUEADO ACTIVARA EL CHECK DE CREAR
            Dim form As New PREMessagePersonal.FrmMessagePersonal("Tarifas ", True, "Nombre de la Tarifa a Crear", "")
            form.ShowDialog(Me)
            If Not form.ValorTextBox = "" Then
                CrearTarifa(form.ValorTextBox)
                LimpiarText(Me.GBAplicarSobre)
                LimpiarText(Me.GBPrecios)
                ' This third call clears the text boxes on UiTabPage1 rather than GBAplicarSobre,
                ' because its second argument is True.
                LimpiarText(Me.GBAplicarSobre, True)
                InicializarCajas(Me.GBPrecios, False)
                CargarTarifasActivas(0, 0, 0, 0, 0, 0, "TARIFA")
                Me.BtnBuscarProvGen.Visible = False
                Me.LabelEx1.Visible = False
            Else
                MessageBox.Show("Por Favor,debes de introducir un Nombre a la Tarifa que vas ha crear", "Crear Tarifa", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        ElseIf RbModificar.Checked Then
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                ActualizarTarifas()
                LimpiarText(Me.GBAplicarSobre)
                LimpiarText(Me.GBPrecios)
                CargarTarifasActivas(0, 0, 0, 0, 0, 0, "TARIFA")
                Me.BtnBuscarProvGen.Visible = False
                Me.LabelEx1.Visible = False
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        End If
    End Sub

    '''''SOLO ENTRAN UTILIZAN EL RADIO BUTTON EN EL QUE PIODEMOS SELECCIONAR LA OPCION QUE DESEEMOS
    Private Sub RADIOBUTTON_CLICK(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbCrear.Click, RbModificar.Click, RbCompraProveedor.Click, RbCompraGenerico.Click, RbMedioCompraFecha.Click
        ''CONTROL  QUE DESCONTROLA Y CONTROLA LAS DIFERENTES OPCIONES QUE PODEMOS
        ''PONER Y EMPLEAR--,EN ESTE CASO LOS RADIOBUTTON
        Dim vmaterialinfo As New Object
        ' Handles both mode buttons and the pricing-method buttons. The sender's TabIndex links it
        ' to its own controls in GBPrecios: controls with the same TabIndex are shown and all
        ' others hidden. The sender's name decides whether the mode is switched (RBCREAR or
        ' RBMODIFICAR, which set TxTestadoFicha) or a pricing method is shown and preloaded.
        Dim objapliSobre As New DataTable
        Dim nombre As String
        Dim tabindex As Integer
        tabindex = sender.TabIndex
        InicializarCajas(GBPrecios, True)
        nombre = sender.Name.ToUpper

        Select Case nombre
            Case "RBCREAR"
                TDBGrid.ClearFields()
                CargarTarifasActivas(0, 0, 0, 0, 0, 0, "TARIFA")
                GBAplicarSobre.Text = ("Tarifa Nueva Sobre:")
                TxTestadoFicha.Text = "NUEVO"
            Case "RBMODIFICAR"
                CargarTarifasActivas(0, 0, 0, 0, 0, 0, "TARIFA")
                GBAplicarSobre.Text = ("Filtrar Por:")
                TxTestadoFicha.Text = "MODIFICAR"
            Case "RBCOMPRAPROVEEDOR", "RBVENTAFIJO", "RBCOMPRAGENERICO", "RBMEDIOCOMPRAFECHA"
                tabindex = sender.TabIndex
                For Each Control As Object In Me.GBPrecios.Controls ''ASI ACCEDO AL CONTENIDO DE UN GRUPO BOX SEA EL QUE SEA
                    If TypeOf Control Is CLPTextBox.TextBoxEx Then
                        If Control.tabindex = tabindex Then
                            Control.Visible = True
                            ' In creation mode the base prices come from the material typed in
                            ' MatApliId. The sale price with VAT goes into the generic boxes and
                            ' the cost price into the average boxes, with each C box starting
                            ' equal to its A box.
                            If TxTestadoFicha.Text = "NUEVO" Then
                                If Not MatApliId.Text = "" Then
                                    objapliSobre = EnlazarPrecio("MATERIAL", CInt(MatApliId.Text))
                                    ComGenGenerarA.Text = objapliSobre.Rows(0)("PRECIOVENTAIVA").ToString
                                    ComGenGenerarC.Text = ComGenGenerarA.Text
                                    ComMed2GenerarA.Text = objapliSobre.Rows(0)("PRECIOCOSTE").ToString
                                    ComMed2GenerarC.Text = ComMed2GenerarA.Text
                                End If
                            ElseIf TxTestadoFicha.Text = "MODIFICAR" Then
                                ' In modification mode the source is the current grid row's Tipo
                                ' and Cod. A material fills both the sale and cost prices. A
                                ' billable concept fills only its PRECIO, and only into the
                                ' generic boxes.
                                If Not (TDBGrid.Item(TDBGrid.Row, "TIPO")) = "" Then
                                    objapliSobre = EnlazarPrecio(TDBGrid.Item(TDBGrid.Row, "TIPO"), CInt(TDBGrid.Item(TDBGrid.Row, "COD")))
                                    If TDBGrid.Item(TDBGrid.Row, "TIPO").ToString = "MATERIAL" Then
                                        ComGenGenerarA.Text = objapliSobre.Rows(0)("PRECIOVENTAIVA").ToString
                                        ComGenGenerarC.Text = ComGenGenerarA.Text
                                        ComMed2GenerarA.Text = objapliSobre.Rows(0)("PRECIOCOSTE").ToString
                                        ComMed2GenerarC.Text = ComMed2GenerarA.Text
                                    ElseIf TDBGrid.Item(TDBGrid.Row, "TIPO").ToString = "CNTFACTURABLE" Then
                                        ComGenGenerarA.Text = objapliSobre.Rows(0)("PRECIO").ToString
                                        ComGenGenerarC.Text = ComGenGenerarA.Text
                                    End If
                                End If
                            End If
                        Else
                            Control.Visible = False
                        End If
                    ElseIf TypeOf Control Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                        If Control.tabindex = tabindex Then
                            Control.Visible = True
                        Else
                            Control.Visible = False
                        End If
                    ElseIf TypeOf Control Is CLPLabel.LabelEx Then
                        If Control.tabindex = tabindex Then
                            Control.Visible = True
                        Else
                            Control.Visible = False
                        End If
                    ElseIf TypeOf Control Is CLPDateTimePicker.DateTimePickerEx Then
                        If Control.tabindex = tabindex Then
                            Control.Visible = True
                        Else
                            Control.Visible = False
                        End If
                    End If
                Next
        End Select
    End Sub

    Private Sub TxT_Precio_Articulo(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ''ACCION AL EVENTOTECLA PULSADA DE LA CAJA DE TEXTO QUE NOS DA EL PRECIO FINAL DERIVADO
        CalcularPrecioTarifa()
    End Sub

    ''' <summary>
    ''' Shows or hides the text boxes and buttons in GBAplicarSobre whose TabIndex matches the
    ''' toggled check box, so each filter check box controls its own id box and search button. The
    ''' matching text boxes are emptied both when checking and when unchecking.
    ''' </summary>
    Private Sub CheckedChanged_De_AplicarSobre(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkTipoMaterial.CheckedChanged, ChkFamilia.CheckedChanged, ChkSubFamilia.CheckedChanged, ChkProveedor.CheckedChanged, ChkMaterial.CheckedChanged, ChkAlmacen.CheckedChanged
        ''''''SON LOS CHECKBOX DE APLICAR SOBRE A LA DERECHA DEL FORMUALRIO PARA SELECCIONAR SOBRE QUE TIPO DE DATOS QUEREMOS SELECCIONAR
        ''''CHECKEO Y DESCHECKEO SEGUN LOS TABI INDEX LOS CONTROLES
        Dim vmaterialinfo As New Object
        Dim chequeado As Boolean
        Dim tabindex As Integer
        Try
            chequeado = CType(sender, CLPCheckBox.CheckBoxEx).Checked
            tabindex = CType(sender, CLPCheckBox.CheckBoxEx).TabIndex

            For Each Control As Object In Me.GBAplicarSobre.Controls ''ASI ACCEDO AL CONTENIDO DE UN GRUPO BOX SEA EL QUE SEA
                If TypeOf Control Is CLPTextBox.TextBoxEx Then
                    If Control.tabindex = tabindex Then
                        Control.Text = ""
                        Control.Visible = chequeado
                    End If
                ElseIf TypeOf Control Is ComponentFactory.Krypton.Toolkit.KryptonButton Then
                    If Control.tabindex = tabindex Then
                        Control.Visible = chequeado
                    End If
                End If
            Next
            For Each Control As Object In Me.GBAplicarSobre.Controls ''ASI ACCEDO AL CONTENIDO DE UN GRUPO BOX SEA EL QUE SEA
                If TypeOf Control Is CLPCheckBox.CheckBoxEx Then
                    If Not (CType(Control, CLPCheckBox.CheckBoxEx)).Name = "CHKPROVEEDOR" Then
                        Continue For
                    Else
                        If Not (CType(Control, CLPCheckBox.CheckBoxEx)).Name = "CHKMATERIAL" Then
                            CType(Control, ComponentFactory.Krypton.Toolkit.KryptonButton).Visible = True
                            CType(Control, CLPCheckBox.CheckBoxEx).Checked = False
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CheckedChanged_De_AplicarSobre", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''PRIVATE SUB PERTENCIENTE AL PAGINATEXT PARA LANZAR EL CUADRO DE BUSQUEDA QUE DEVOLVERA EL
    '''CODIGO DEL EJERCICIO,EMPRESA,MATERIAL,ARTICULO,FAMILIA...(CONDIFURACION GENERAL DE UNA EMPRESA).

    Private Sub BTNCuadros_de_Busqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFamApli.Click, BtnBuscarProvApl.Click, BtnMatApli.Click, BtnTipMApli.Click, BtnSubFApli.Click, BtnBuscarAlmacen.Click
        ''PARA SABER QUE CONTROL ES EL QUE LLAMA A LA FUNCION SENDER QDA COMO 'WHATEVER'.
        Try
            ' Builds a search query for the clicked filter button. colID names the entity, and the
            ' dialog's id column becomes "id" & colID, for example "idPROVEEDOR". colDESC names
            ' the description column shown. The chosen row is passed with the button to
            ' EnlazarCuadroBusqueda.
            Dim consulta As String
            Dim colID As String
            Dim colDESC As String
            ' The button name is compared in upper case, so the case used in the designer does not
            ' matter.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "BTNBUSCARPROVAPL"
                    colID = "PROVEEDOR"
                    colDESC = "NOMBRE"
                    consulta = " SELECT IDPROVEEDOR,NOMBRE,RAZONSOCIAL FROM PROVEEDOR "
                Case "BTNBUSCARALMACEN"
                    colID = "ALMACEN"
                    colDESC = "NOMALMACEN"
                    consulta = " SELECT  IDALMACEN,NOMALMACEN,DESCRIPCION  FROM ALMACEN "
                Case "BTNTIPMAPLI"
                    colID = "MTRTIPO"
                    colDESC = "TIPO MATERIAL"
                    consulta = " SELECT IDMTRTIPO,TIPO AS 'TIPO MATERIAL' FROM MTRTIPO "
                Case "BTNSUBFAPLI"
                    colID = "SUBFAMILIA"
                    colDESC = "NOMBRE"
                    consulta = " SELECT SUBFAMILIA.IDSUBFAMILIA,SUBFAMILIA.NOMBRE,MtrFamilia.Nombre AS 'Familia Material' FROM SUBFAMILIA " & _
                    " LEFT OUTER JOIN MtrFamilia ON SubFamilia.idMtrFamilia = MtrFamilia.idMtrFamilia "
                Case "BTNFAMAPLI"
                    colID = "MTRFAMILIA"
                    colDESC = "NOMBRE"
                    consulta = " SELECT MtrFamilia.idMtrFamilia, MtrFamilia.Nombre, MtrTipo.Tipo AS 'Tipo Material' FROM MTRFAMILIA " & _
                    " LEFT OUTER JOIN MtrTipo ON MtrFamilia.idMtrTipo = MtrTipo.idMtrTipo "
                Case "BTNMATAPLI"
                    ' With the supplier filter checked, only materials this supplier has prices
                    ' for are listed. RlMatProvSql is called with Busqueda "MATERIAL" so that the
                    ' first column is idMaterial. If the supplier id box is empty, no query is
                    ' assigned.
                    If ChkProveedor.Checked = True Then
                        If Not Me.ProvApliId.Text = "" Then
                            colID = "MATERIAL"
                            colDESC = "DESCRIPCION"
                            consulta = RlMatProvSql("PROVEEDOR", CInt(ProvApliId.Text), colID)
                        End If
                    Else
                        colID = "MATERIAL"
                        colDESC = "DESCRIPCION"
                        consulta = "SELECT IDMATERIAL, DESCRIPCION FROM MATERIAL WHERE (IDTIPESTADOMATERIAL = 1)"
                    End If
            End Select
            Dim FORMBUS2 As New PREHerramientaBuscar.FRMBuscar("id" & colID, colDESC, consulta, "", "", Nothing)
            FORMBUS2.ShowDialog(Me)
            ' An empty returned id means nothing was selected, and the filter boxes keep their
            ' previous values.
            If Not FORMBUS2.DevolverColID = "" Then
                EnlazarCuadroBusqueda(colID, sender, FORMBUS2)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BTNCuadros_de_Busqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


End Class
