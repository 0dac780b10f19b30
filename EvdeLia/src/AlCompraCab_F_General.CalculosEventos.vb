' Drives the header and line calculations and the events of a purchase document form built on
' FormFichaFinanciero. On load it adds two stock menu items and, when inserting, fills the counter
' boxes. Choosing a supplier pulls its payment form, payment condition and VAT type from ProAnexo
' and CnPago, then its supplier type from Proveedor. Line totals come from CalcularLineaFinanciero
' after empty line boxes are set to zero. Header totals come from CalcularSubTotalFactura over the
' stored AlCompraLin rows, then CalcularCabeceraFinanciero, but only once FormularioCargado is
' true.
#Region " Imports "
Imports System.Windows.Forms
Imports CLPComboBox
Imports System.Data
Imports NEGGeneral
Imports System.Security.Permissions
Imports NEGFichas
Imports PreFormTablaTipo
Imports PREFormTabla
Imports PREFormFicha
Imports PREFormFichaSimple
Imports PREFormFichaFinanciero
#End Region

Partial Public Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region " Propiedades "

    ''' <summary>
    ''' Clears only the direct children of SplitContainer4.Panel2 that are TextBoxEx with a search
    ''' position of zero or more, a nonempty search entity other than CfgContador, and normal text
    ''' type, so counter boxes keep their values; properties are read late-bound through Object.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()

        Dim ctrls As IEnumerator
        ctrls = SplitContainer4.Panel2.Controls.GetEnumerator()

        While ctrls.MoveNext
            Dim cajaActual As Object
            cajaActual = ctrls.Current

            If TypeOf (cajaActual) Is CLPTextBox.TextBoxEx Then
                ' And is not short-circuit, so all four properties are read on every TextBoxEx
                ' even when the first test already fails.
                If (cajaActual.CbBuscarPosicion >= 0) And (cajaActual.CbBuscarEntidad <> "CfgContador") And _
                   (cajaActual.CbTipoTexto = CLPTextBox.TipTexto.Normal) And (cajaActual.CbBuscarEntidad <> "") Then

                    cajaActual.Text = ""

                End If
            End If
        End While

    End Sub

    ''' <summary>
    ''' Runs only in the Insertar state; NegFicha fills text_1, text_22 and text_27 from idCfgCampo
    ''' and tabla, and the form then keeps text_1 as NumOficial and text_22 as idCfgContador.
    ''' </summary>
    Private Sub ComprobarContador()
        'Metodo que ha de rellenar los datos del contador y del numerador de la ficha maestra
        Try
            If estadoPrincipal = FormFichaFinanciero.tipestadoPrincipal.Insertar Then 'Si estoy insertando entonces compruebo el contador

                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_27, idCfgCampo, tabla)
                NumOficial = text_1.Text
                ' CInt fails on an empty or non-numeric text_22; the Catch shows the message and
                ' idCfgContador keeps its previous value.
                idCfgContador = CInt(text_22.Text)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the table form's type name from the assembly name plus
    ''' DameNombres(NomFormularioLlamador, frmTabla), creates it only to read tipoFormulario, and
    ''' uses that value to pick the base class for casting the open caller form before flagging it
    ''' abiertoDesdeBusqueda.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim frmTabla As PREFormTabla.frmTabla
        Try
            frmTabla = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NegGeneral.DameNombres(NomFormularioLlamador, Global.NEGGeneral.General.tipNombre.frmTabla)).Unwrap(), PREFormTabla.frmTabla)

            ' A tipoFormulario other than normal, financiero or simple leaves the caller form
            ' unflagged, and the temporary instance is still disposed.
            Select Case frmTabla.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), FormFicha).abiertoDesdeBusqueda = True

                Case "financiero"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), FormFichaFinanciero).abiertoDesdeBusqueda = True

                Case "simple"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), FormFichaSimple).abiertoDesdeBusqueda = True

            End Select
            frmTabla.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the payment condition whose id is in text_9; the Item indexes follow the SELECT
    ''' order, so Descripcion goes to text_28, RecargoFinanciero to text_19 and DtoProntoPago to
    ''' text_23.
    ''' </summary>
    Private Sub DescripcionCondicionPago()

        'Metodo que pondra la descripcion de la condicion de pago en la caja correspondiente 
        Dim strSQL As String
        Dim dts As New DataTable

        Try

            If Not text_9.Text = "" Then
                'Montamos la sentencia
                strSQL = "SELECT Descripcion,RecargoFinanciero,DtoProntoPago FROM CnPago WHERE (idCnPago = " & CInt(text_9.Text) & ")"

                'Establezco la conexion
                dts = NegFicha.EjecutarSelect(strSQL, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)

                ' With no matching row, the three boxes keep what they held.
                If (dts.Rows.Count > 0) Then

                    text_28.Text = dts.Rows(0).Item(0).ToString
                    text_19.Text = dts.Rows(0).Item(1).ToString
                    text_23.Text = dts.Rows(0).Item(2).ToString


                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescripcionCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Takes the supplier id from text_3 and loads its ProAnexo row joined to CnPago, filling
    ''' payment form, condition, discounts and VAT type.
    ''' </summary>
    Private Sub EnlazarFormaCondicionCobro()
        'Metodo que busca la condición de pago y la forma de pago 

        Dim dtsCondiciones As New DataTable

        Dim strSQL As String

        Try
            If Not text_3.Text = "" Then


                strSQL = " SELECT  ProAnexo.idTipFormaPago, CnPago.Descripcion,  " & _
                         "     CnPago.DtoProntoPago, CnPago.RecargoFinanciero,   " & _
                         "     ProAnexo.idCnPago,ProAnexo.idTipIva " & _
                         " FROM  ProAnexo  INNER JOIN  CnPago ON ProAnexo.idCnPago = CnPago.idCnPago " & _
                         " WHERE     (idProveedor = " & CInt(text_3.Text) & ")"

                dtsCondiciones = NegFicha.EjecutarSelect(strSQL, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)

                ' Resetting first means that a supplier without a ProAnexo row ends with zeros
                ' instead of the previous supplier's values; text_17 is zeroed here and refilled
                ' only through text_15's handler.
                text_7.selectedValue = 0
                text_9.Text = "0"
                text_10.selectedValue = 0
                text_15.SelectedValue = 0
                text_28.Text = "0"
                text_19.Text = "0"
                text_23.Text = "0"
                text_17.Text = "0"

                If dtsCondiciones.Rows.Count > 0 Then

                    text_10.SelectedValue = dtsCondiciones.Rows(0).Item(0)
                    text_28.Text = dtsCondiciones.Rows(0).Item(1).ToString
                    ' Index 3 is RecargoFinanciero and index 2 is DtoProntoPago, giving the same
                    ' box mapping as DescripcionCondicionPago.
                    text_19.Text = dtsCondiciones.Rows(0).Item(3).ToString
                    text_23.Text = dtsCondiciones.Rows(0).Item(2).ToString
                    text_9.Text = dtsCondiciones.Rows(0).Item(4).ToString
                    ' Setting text_15 may raise its SelectedIndexChanged, which copies column 3
                    ' into text_17 and recalculates the header when the form is loaded.
                    text_15.SelectedValue = dtsCondiciones.Rows(0).Item(5).ToString
                    TipoProveedor(CInt(text_3.Text))
                Else
                    MessageBox.Show("El Proveedor " & text_4.Text & " " & vbCrLf & _
                                    "no tiene ni forma de pago ni condición de pago asignada", "EnlazarFormaCondicionCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets text_6 to the supplier's idTipProveedor; if no Proveedor row matches, Rows(0) throws
    ''' and the Catch shows the message.
    ''' </summary>
    Private Sub TipoProveedor(ByVal idProveedor As Integer)
        Dim strSQL As String
        Dim dtsTipoProveedor As New DataTable


        Try
            'MONTAMOS LA SENTENCIA SQL
            strSQL = " SELECT Proveedor.idTipProveedor " & _
                     " FROM Proveedor " & _
                     " WHERE     (Proveedor.idProveedor = " & idProveedor & ")"

            dtsTipoProveedor = NegFicha.EjecutarSelect(strSQL, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)

            text_6.SelectedValue = dtsTipoProveedor.Rows(0).Item(0)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "TipoProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Prepares the line boxes before a search: txtalcompralin_6 becomes 1, boxes 4 and 3 become
    ''' -1, and the search position is 2. Only "Material" gets the "Compra" suffix, so "Material"
    ''' searches "MaterialCompra" while any other name is used as given.
    ''' </summary>
    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        txtalcompralin_6.Text = 1
        txtalcompralin_4.Text = -1
        txtalcompralin_3.Text = -1
        txtalcompralin_5.CbBuscarPosicion = 2
        If NombraTabla = "Material" Then
            BtnBusquedaEspecial.Tag = NombraTabla & "Compra"
            txtalcompralin_5.CbBuscarEntidad = NombraTabla & "Compra"
        Else
            BtnBusquedaEspecial.Tag = NombraTabla
            txtalcompralin_5.CbBuscarEntidad = NombraTabla
        End If


        ' Remembering the sender lets the Activated handler reopen the same search; the search
        ' itself uses the sender's Tag, not BtnBusquedaEspecial.Tag.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)

        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))



    End Sub

    ''' <summary>
    ''' Appends two stock items to the print grid context menu; their Name values are the keys for
    ''' finding them in the Items collection.
    ''' </summary>
    Private Sub AddItemContextMenuStreep()

        Dim menuIt As New System.Windows.Forms.ToolStripMenuItem("Actualizar Stock")
        Dim menuIt2 As New System.Windows.Forms.ToolStripMenuItem("Actualizar Stock Línea")
        menuIt.Name = "StockTStripMItem"
        menuIt2.Name = "StockLineaTStripMItem"
        CMTbtnImprimirCuadricula.Items.Add(menuIt)
        CMTbtnImprimirCuadricula.Items.Add(menuIt2)

    End Sub
    Private Sub BorrarRelaccionAlmacenMaterial()
        Try
            ' Deletes the MATALMACEN row for idMatAlmacen only while the relation state is
            ' Insertar; in any other state nothing is deleted.
            If estadoRelacion = FormFichaFinanciero.tipestadoRelacion.Insertar Then

                NegFicha.EjecutarSQL(" DELETE FROM MATALMACEN " & _
                                      " WHERE (IDMATALMACEN = " & idMatAlmacen & ")", Global.NEGGeneral.General.tipoAcceso.FichaGeneral)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BorrarRelaccionAlmacenMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Zero-fills empty line boxes so the CDbl calls in CalcularDatosLinea do not throw on an empty
    ''' string.
    ''' </summary>
    Private Sub ValorInicialDatosLinea()

        If txtalcompralin_6.Text = "" Then txtalcompralin_6.Text = 0
        If txtalcompralin_7.Text = "" Then txtalcompralin_7.Text = 0
        If txtalcompralin_8.Text = "" Then txtalcompralin_8.Text = 0
        If txtalcompralin_9.Text = "" Then txtalcompralin_9.Text = 0
        If txtalcompralin_10.Text = "" Then txtalcompralin_10.Text = 0
        If txtalcompralin_12.Text = "" Then txtalcompralin_12.Text = 0
        If txtalcompralin_13.Text = "" Then txtalcompralin_13.Text = 0

    End Sub
    Private Sub CalcularDatosLinea()

        'Llamada al calculo de los datos de linea
        ValorInicialDatosLinea()
        Try
            Dim dts As New DataTable

            ' Boxes 6, 7 and 9 feed the purchase line calculation, and the first result row's
            ' SUBTOTAL, DESCEUROS and TOTALLINEA go back to boxes 8, 10 and 13.
            dts = negFichaFinanciero.CalcularLineaFinanciero(CDbl(txtalcompralin_6.Text), CDbl(txtalcompralin_7.Text), CDbl(txtalcompralin_9.Text), NEGFichas.Financiero.Entidad.COMPRAS)

            txtalcompralin_8.Text = dts.Rows(0).Item("SUBTOTAL")
            txtalcompralin_10.Text = dts.Rows(0).Item("DESCEUROS")
            txtalcompralin_13.Text = dts.Rows(0).Item("TOTALLINEA")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Same zero-fill for the header boxes; text_15 is not a text box here, and its value comes
    ''' from the selected item's column 2.
    ''' </summary>
    Private Sub AsignarValorCajasCabecera()
        If text_11.Text = "" Then text_11.Text = 0
        If text_12.Text = "" Then text_12.Text = 0
        If text_13.Text = "" Then text_13.Text = 0
        If text_14.Text = "" Then text_14.Text = 0
        If text_16.Text = "" Then text_16.Text = 0
        If text_17.Text = "" Then text_17.Text = 0
        If text_18.Text = "" Then text_18.Text = 0
        If text_19.Text = "" Then text_19.Text = 0
        If text_21.Text = "" Then text_21.Text = 0
        If text_20.Text = "" Then text_20.Text = 0
        If text_23.Text = "" Then text_23.Text = 0

        If text_24.Text = "" Then text_24.Text = 0
    End Sub
    Private Sub CalculoDatosCabecera()
        ' The guard skips calculation while the form is still loading and its boxes and combos are
        ' being filled.
        If FormularioCargado Then
            Dim SubTotalFactura As Double

            'Calculo el subtotal de la factura 
            SubTotalFactura = negFichaFinanciero.CalcularSubTotalFactura("AlCompraCab", "AlCompraLin", idTabla)


            'Llamada al calculo de los datos de cabecera
            AsignarValorCajasCabecera()
            Try
                Dim dts As New DataTable

                ' Passes the subtotal, text_12, column 2 of text_15's selected item, text_17,
                ' text_19 and text_23; the result row then fills eight header totals.
                dts = negFichaFinanciero.CalcularCabeceraFinanciero(SubTotalFactura, CDbl(text_12.Text), CDbl(text_15.SelectedItem(2)), CDbl(text_17.Text), CDbl(text_19.Text), CDbl(text_23.Text))

                text_11.Text = dts.Rows(0).Item("SUBTOTAL")
                text_13.Text = dts.Rows(0).Item("DESCEUROS")
                text_14.Text = dts.Rows(0).Item("BASEIMPONIBLE")
                text_16.Text = dts.Rows(0).Item("IVAEUROS")
                text_24.Text = dts.Rows(0).Item("PROPAGOEUROS")
                text_20.Text = dts.Rows(0).Item("RFEUROS")
                text_18.Text = dts.Rows(0).Item("REEUROS")
                text_21.Text = dts.Rows(0).Item("TOTALCAB").ToString

            Catch ex As Exception
                MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If

    End Sub

#End Region

#Region " Eventos "

    Private Sub AlCompraCab_F_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The menu items are added before the counter check, so a counter failure does not stop
        ' them from appearing.
        AddItemContextMenuStreep()
        ComprobarContador()
    End Sub

    Private Sub AlCompraCab_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Comprobamos si el formulario se ha abierto desde búsqueda
        MenuMdi.krBotonesMDI.Enabled = False

        ' The flag is cleared after one relaunch, so later activations do not reopen the search;
        ' the MDI buttons are disabled on every activation.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then

            LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)
            abiertoDesdeBusqueda = False

        End If

    End Sub


    ''' <summary>
    ''' When not opened from a search, refreshes the grid of the matching frmTabla from
    ''' PREFormTablaAdvGrid; otherwise it flags the caller form. The form closes only if Continuar
    ''' is True.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        'Metodo para definir el comportamiento del boton aceptar
        'Si existe el formFicha entonces salta al evento click del boton
        If abiertoDesdeBusqueda = False Then


            'Cerrar la ficha actual y establecer el focus en la tabla que llama
            CType(My.Application.OpenForms.Item(NegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.frmTabla)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()


        Else
            'Vuelvo a abrir el formulario llamador


            AbrirFormularioLLamadorBusqueda()
        End If


        If Continuar = True Then
            Me.Close()
        End If
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click


        ' The empty branch means a form not opened from a search just closes, while one opened
        ' from a search flags its caller first.
        If Not abiertoDesdeBusqueda Then
        Else
            AbrirFormularioLLamadorBusqueda()

        End If
        Me.Close()
    End Sub

    Private Sub TBtnNuevo_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        'si es una ficha con Relacions (tiene Hijos) entonces habra que comprobar el tipoEstado

        Dim NombreTabla As String = CStr(tablaRel).ToUpper

        ' ToUpper makes the check case-insensitive; for the AlCompraLin relation,
        ' txtalcompralin_19 starts as the text "NULL".
        If NombreTabla = "ALCOMPRALIN" Then
            txtalcompralin_19.Text = "NULL"
        End If
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tabla As String
        Dim campoID As String
        Dim campoDes As String
        Dim ConsultaCombo As String
        Dim cmbCombo As CLPComboBox.ComboBoxEx = New ComboBoxEx
        ' The clicked combo's CbBuscarEntidad names the table, and the key and description columns
        ' follow by prefix, e.g. entity "TipIva" gives "idTipIva" and "desTipIva".
        tabla = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
        campoID = "id" & tabla
        campoDes = "des" & tabla
        cmbCombo = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
        ConsultaCombo = "SELECT *  FROM " & tabla & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"

                Dim frmTablaTipo As New FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)


                frmTablaTipo.ShowInTaskbar = False
                frmTablaTipo.Dock = DockStyle.Fill
                frmTablaTipo.Owner = Me
                ' After the modal type editor closes, the combo is reloaded from the table so new
                ' entries appear in it.
                frmTablaTipo.ShowDialog()
                frmTablaTipo.Dispose()

                NegFicha.CargarCombo(tabla, campoID, campoDes, 0, cmbCombo, Global.NEGGeneral.General.tipoConsulta.General, Global.NEGGeneral.General.tipoAcceso.FichaGeneral)

        End Select

    End Sub

    Private Sub text_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_15.SelectedIndexChanged
        If Me.FormularioCargado Then
            ' Column 0 is the item's id; for an id above zero, column 3 is copied into text_17,
            ' and the header is recalculated in either case.
            If text_15.SelectedItem(0) > 0 Then
                text_17.Text = text_15.SelectedItem(3)
            End If

            CalculoDatosCabecera()

        End If

    End Sub

#End Region


End Class
