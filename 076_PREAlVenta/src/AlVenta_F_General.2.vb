Imports NEGGeneral
Imports NEGGeneral.Varios
Imports NEGGeneralAdvGrid
Imports NEGFichas.Agente
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports PREFormFichaFinanciero
Imports PREFormTablaAdvGrid
Imports NEGFichas


Partial Public Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents BtnBuscarTalla As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMTalla As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddCalibreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbalventalin_22 As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnVerContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtalventaanexo_13 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents text_32 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtalventalin_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents BtnFactor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    Friend WithEvents Btn_VerNSeries As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNIFCliVarios As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

    '-----------------------------------------------------
    '-               CODIGO PRIVADO
    '-----------------------------------------------------
#Region "Codigo Privado"

    Private Sub EnlazarDomicilioPredeterminado()
        Dim dtDomicilio As New DataTable
        Try
            ' With no client id, the address boxes are left untouched and no message is shown.
            If text_4.Text <> "" Then
                ' Only the client's default address of type 5 is read, and only the first row is
                ' used if several match. A non-numeric client id makes CLng throw, which ends in
                ' the message below.
                dtDomicilio = NegFicha.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,       CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia        LEFT OUTER JOIN TIPDOMICILIOCLIENTE ON CLIDOMICILIO.IDTIPDOMICILIOCLIENTE = TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE  WHERE        (CliDomicilio.idCliente = " & CStr(CLng(text_4.Text)) & ") AND       (CliDomicilio.Predeterminado = 1) AND        (TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE=5) ", Global.NEGGeneral.General.tipoAcceso.Normal)
                ' The boxes are cleared before the result is checked, so a client with no default
                ' address does not keep the previous client's address.
                text_26.Text = ""
                text_27.Text = ""
                text_28.Text = ""
                text_29.Text = ""
                text_30.Text = ""
                If dtDomicilio.Rows.Count > 0 Then
                    text_26.Text = dtDomicilio.Rows(0)(0).ToString()
                    text_27.Text = dtDomicilio.Rows(0)(1).ToString()
                    text_28.Text = dtDomicilio.Rows(0)(2).ToString()
                    text_30.Text = dtDomicilio.Rows(0)(4).ToString()
                    ' Column 3 is the province name and column 4 the postcode, so text_29 and
                    ' text_30 take them out of column order.
                    text_29.Text = dtDomicilio.Rows(0)(3).ToString()
                Else
                    MessageBox.Show("El Cliente " & text_5.Text & vbCrLf & " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)
        Try
            ' This resets the line before searching: quantity 1, and material and family set to -1
            ' for none. After a pick only one of the two ids is filled, and the other stays -1.
            txtalventalin_6.Text = CStr(1)
            txtalventalin_4.Text = CStr(-1)
            txtalventalin_3.Text = CStr(-1)
            txtalventalin_5.CbBuscarPosicion = 2
            ' Materials are searched through the entity "MaterialVenta", giving the procedure text
            ' "PBuscar_MaterialVenta 0, 0". Other tables use their name as given.
            If NombraTabla = "Material" Then
                BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
                txtalventalin_5.CbBuscarEntidad = NombraTabla & "Venta"
            Else
                BtnBusquedaEspecial.Tag = NombraTabla
                txtalventalin_5.CbBuscarEntidad = NombraTabla
            End If
            Dim frmBusqueda As PREHerramientaBuscarAG.frmBuscar
            ' The sender must be a KryptonButton with a Tag, or the exception goes to the message
            ' below. The dialog title comes from this button's tag, not from BtnBusquedaEspecial.
            Dim tagBoton As String = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
            Dim titulo As String = tagBoton.ToString()
            frmBusqueda = New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_" & txtalventalin_5.CbBuscarEntidad & " 0, 0", titulo, tabla.ToString())
            frmBusqueda.ShowDialog(Me)
            ' If the dialog closes with no row chosen, the line keeps the reset values set above.
            ' Column 0 of the row is the id and column 2 is the text shown.
            If Not IsNothing(frmBusqueda.FilaADevolver) Then
                If NombraTabla = "Material" Then
                    txtalventalin_3.Text = frmBusqueda.FilaADevolver(0).ToString()
                    txtalventalin_5.Text = frmBusqueda.FilaADevolver(2).ToString()
                Else
                    txtalventalin_4.Text = frmBusqueda.FilaADevolver(0).ToString()
                    txtalventalin_5.Text = frmBusqueda.FilaADevolver(2).ToString()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub LimpiarCajasCabecera()
        Dim ctrl As Object
        Try
            For Each ctrl In SplitContainer4.Panel2.Controls
                ' Late binding on Object needs these properties on every TextBoxEx. Counter boxes,
                ' boxes with no search entity and boxes with a negative position keep their text.
                ' Only direct children of Panel2 are visited.
                If TypeOf ctrl Is CLPTextBox.TextBoxEx AndAlso CBool(ctrl.CbBuscarPosicion >= 0 And ctrl.CbBuscarEntidad <> "CfgContador" And ctrl.CbTipoTexto = CLPTextBox.TipTexto.Normal And ctrl.CbBuscarEntidad <> "") Then
                    ctrl.Text = ""
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LimpiarCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub ComprobarContador()
        Try
            ' Only a new document is given its default counter. Otherwise the values already in
            ' the boxes are read.
            If estadoPrincipal = FormFichaFinanciero.tipestadoPrincipal.Nuevo Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_22, text_33, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            ' An empty or non-numeric text_22 throws here after NumOficial has already been set.
            idCfgContador = CInt(text_22.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub AddItemContextMenuStreep()
        Try
            Dim itemStock As New ToolStripMenuItem("Actualizar Stock")
            Dim itemStockLinea As New ToolStripMenuItem("Actualizar Stock Línea")
            itemStock.Name = "StockTStripMItem"
            itemStockLinea.Name = "StockLineaTStripMItem"
            ' Each call adds two more items, so calling it twice shows duplicates.
            CMTbtnImprimirCuadricula.Items.Add(itemStock)
            CMTbtnImprimirCuadricula.Items.Add(itemStockLinea)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddItemContextMenuStreep", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private idMatAlmacen As Integer
    Private Sub BorrarRelaccionAlmacenMaterial()
        Try
            ' The warehouse link row is deleted only while the relation is in the new state.
            If estadoRelacion = FormFichaFinanciero.tipestadoRelacion.Nuevo Then
                NegFicha.EjecutarSQL(" DELETE FROM MATALMACEN  WHERE (IDMATALMACEN = " & CStr(idMatAlmacen) & ")", Global.NEGGeneral.General.tipoAcceso.Normal)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BorrarRelaccionAlmacenMaterial", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub ValorInicialDatosLinea()
        Try
            ' Empty line fields are set to 0 so they hold a number. Fields that already have text
            ' are left as they are.
            If txtalventalin_6.Text = "" Then
                txtalventalin_6.Text = CStr(0)
            End If
            If txtalventalin_7.Text = "" Then
                txtalventalin_7.Text = CStr(0)
            End If
            If txtalventalin_8.Text = "" Then
                txtalventalin_8.Text = CStr(0)
            End If
            If txtalventalin_9.Text = "" Then
                txtalventalin_9.Text = CStr(0)
            End If
            If txtalventalin_10.Text = "" Then
                txtalventalin_10.Text = CStr(0)
            End If
            If txtalventalin_12.Text = "" Then
                txtalventalin_12.Text = CStr(0)
            End If
            If txtalventalin_13.Text = "" Then
                txtalventalin_13.Text = CStr(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ValorInicialDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

End Class
