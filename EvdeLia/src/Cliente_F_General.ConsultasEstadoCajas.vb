' Partial code of the client record form that declares extra form controls, reads child-table rows
' and prices through NGSQL, and sets which price, increment, total and annex boxes are shown. Each
' query is built as SQL text from its arguments and, where used, the form's idTabla. Each helper
' catches its own errors and shows them in a message box instead of passing them on. The price
' helpers work in pairs: EstadoOcultoCajasPrecio hides the whole price area, and
' AsignarYEstadoPrecioInicial resets the values to zero and shows only the generic set.
Imports System.Data.SqlClient
Imports CLPTextBox.TextBoxEx
Imports System.Data
Partial Public Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' These controls are declared WithEvents so that methods with Handles clauses can bind to
    ''' their events.
    ''' </summary>
    Friend WithEvents txtTotalVenta As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalGenerico As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents txtclidomicilio_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage19 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents cmbcliespecialidad_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtcliespecialidad_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliespecialidad_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents txtcliespecialidad_0 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblDuraMax As CLPLabel.LabelEx

    Friend WithEvents txtclianexo_19 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents txtclianexo_18 As CLPTextBox.TextBoxEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage20 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents idioma_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcliidioma_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents cnpago_3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents cnpago_2 As CLPTextBox.TextBoxEx


    ''' <summary>
    ''' Returns the rows of a child table that belong to the current record (idTabla). The key
    ''' column is "ID" plus the main table name in upper case. For example, "clidomicilio" and
    ''' "cliente" give SELECT * FROM CLIDOMICILIO WHERE (IDCLIENTE = 5). If the query fails, the
    ''' error is shown as a message and the empty table made first is returned.
    ''' </summary>
    Private Function ComprobarNumFilas(ByVal NombreTablaHija As String, ByVal NombreTablaPrincipal As String) As DataTable
        ComprobarNumFilas = New DataTable
        Try
            ComprobarNumFilas = NGSQL.EjecutarSelect(" SELECT *  FROM " & NombreTablaHija.ToUpper & " WHERE (ID" & NombreTablaPrincipal.ToUpper & " = " & idTabla & ")")
            Return ComprobarNumFilas

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarNumFilas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' May return zero rows when the material has no MATANEXO entry. If the query fails, the error
    ''' is shown as a message and the empty table is returned.
    ''' </summary>
    Private Function PrecioMaterial(ByVal idMaterial As Integer) As DataTable
        PrecioMaterial = New DataTable
        Try
            PrecioMaterial = NGSQL.EjecutarSelect(" SELECT PRECIOVENTA  FROM MATANEXO  WHERE  (IDMATERIAL = " & idMaterial & ")")
            Return PrecioMaterial

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Reads the PRECIO of one CNTFACTURABLE row by its id, so the table has zero rows when the id
    ''' does not exist. If the query fails, the error is shown in a message box.
    ''' </summary>
    Private Function PrecioCntFacturable(ByVal idCntFacturable As Integer) As DataTable
        Dim dtPrecio As New DataTable
        Try
            dtPrecio = NGSQL.EjecutarSelect(" SELECT PRECIO  FROM CNTFACTURABLE  WHERE(IDCNTFACTURABLE = " & idCntFacturable & ")")
            Return dtPrecio
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Builds an instance of the calling form's class only to read its tipoFormulario. The class
    ''' name is the assembly name plus NGGeneral.DameNombres(NomFormularioLlamador). It then flags
    ''' the already open form with that name as opened from a search.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim formularioLlamador As New PREFormTabla.frmTabla
        Try
            formularioLlamador = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NGGeneral.DameNombres(NomFormularioLlamador)).Unwrap
            ' The cast must match the open form's base type, and tipoFormulario chooses which one
            ' to use. Any other value sets nothing. If no form with that name is open, OpenForms
            ' returns Nothing, and the exception is shown as a message.
            Select Case formularioLlamador.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps at most one default row per client in TablaRelacionada by clearing Predeterminado on
    ''' every other row of that client. For addresses, only rows of the same address type are
    ''' cleared. When predeterminado is False, nothing runs and the grid is not refreshed.
    ''' </summary>
    Private Sub Update_CheckPredeterminado(ByVal TablaRelacionada As String, ByVal predeterminado As Boolean, ByVal idTablaRelacionada As Integer, ByVal esDomicilio As Boolean, ByVal idTipDomicilio As Integer)
        Try
            If predeterminado = True Then
                If esDomicilio = True Then
                    ' For example, client 5, table clidomicilio, row 12 and type 2 sets
                    ' Predeterminado = 0 on every clidomicilio row with idCliente 5 and
                    ' idTipDomicilioCliente 2, except the row with idclidomicilio 12. The key
                    ' column name is "id" followed by the table name.
                    NGSQL.EjecutarSQL(" UPDATE " & TablaRelacionada & _
                    "  SET  " & TablaRelacionada & ".Predeterminado = 0 " & _
                    " WHERE        (idCliente =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ") AND " & _
                             "       (idTipDomicilioCliente = " & idTipDomicilio & " )")
                ElseIf esDomicilio = False Then
                    ' Without the type filter, every other row of the client in this table loses
                    ' its default flag.
                    NGSQL.EjecutarSQL(" UPDATE " & TablaRelacionada & _
                              "  SET  " & TablaRelacionada & ".Predeterminado = 0 " & _
                              " WHERE        (idCliente =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ")")

                End If
                ' The grid is reloaded so that it shows the flags just cleared in the database.
                RefrescarGrid()
            End If
      
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update_CheckPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <remarks>Limpiar el % al desactivar la bbdd vienen cargadas</remarks>
    Private Sub EstadoCajasAnexo(ByVal visible As Boolean)
        Try
            ' The check box follows the same flag as the boxes it shows or hides, so both stay in
            ' step.
            chkclianexo_4.Checked = visible
            txtclianexo_5.Visible = visible
            lblriesgo.Visible = visible
            lbleuro.Visible = visible
            ' The box is emptied whether it is being shown or hidden, so a value loaded from the
            ' database does not survive a toggle.
            txtclianexo_5.Text = ""
            txtclianexo_19.Visible = visible
            lblDuraMax.Visible = visible
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCajasAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Hides every price, increment and total box, the txtrlmatcli_9 to txtrlmatcli_13 boxes, the
    ''' discount labels and the supplier search controls. It changes no values.
    ''' </summary>
    Private Sub EstadoOcultoCajasPrecio()
        Me.tIncGenerico.Visible = False
        Me.tIncVenta.Visible = False
        Me.tIncProveedor.Visible = False
        Me.txtPrecioGenerico.Visible = False
        Me.txtPrecioVenta.Visible = False
        Me.txtPrecioProveedor.Visible = False
        Me.txtTotalProveedor.Visible = False
        Me.txtTotalGenerico.Visible = False
        Me.txtTotalVenta.Visible = False
        Me.txtrlmatcli_9.Visible = False
        Me.txtrlmatcli_10.Visible = False
        Me.txtrlmatcli_11.Visible = False
        Me.txtrlmatcli_12.Visible = False
        Me.txtrlmatcli_13.Visible = False
        Me.lbldesc.Visible = False
        Me.lbldescsigno.Visible = False
        'Proveedor
        Me.lblProveedor.Visible = False
        Me.proveedor_1.Visible = False
        Me.BtnBuscarProveedor.Visible = False
    End Sub

    ''' <summary>
    ''' Puts the price area into generic mode. All nine price, increment and total boxes are set to
    ''' "0", only the generic box of each kind is shown, and RbtnGenerico is checked. The supplier
    ''' boxes are turned off through EstadoCajasProveedor(False).
    ''' </summary>
    Private Sub AsignarYEstadoPrecioInicial()
        Me.txtPrecioGenerico.Text = "0" : Me.txtPrecioProveedor.Text = "0" : Me.txtPrecioVenta.Text = "0"
        Me.tIncVenta.Text = "0" : Me.tIncGenerico.Text = "0" : Me.tIncProveedor.Text = "0"
        Me.txtTotalGenerico.Text = "0" : Me.txtTotalProveedor.Text = "0" : Me.txtTotalVenta.Text = "0"
        'La inicial la de Generico siempre
        Me.txtPrecioGenerico.Visible = True
        Me.txtPrecioProveedor.Visible = False
        Me.txtPrecioVenta.Visible = False
        'Totales
        Me.txtTotalProveedor.Visible = False
        Me.txtTotalGenerico.Visible = True
        Me.txtTotalVenta.Visible = False
        'Incrementos
        Me.tIncGenerico.Visible = True
        Me.tIncVenta.Visible = False
        Me.tIncProveedor.Visible = False
        ' All three increment boxes are enabled, even the two that stay hidden, so making one
        ' visible later needs no further Enabled change.
        Me.tIncGenerico.Enabled = True
        Me.tIncProveedor.Enabled = True
        Me.tIncVenta.Enabled = True
        'Radiobuttons
        Me.RbtnGenerico.Checked = True
        Me.RbtnProveedor.Checked = False
        Me.RbtnVenta.Checked = False
        'Cajas proveedor
        Me.EstadoCajasProveedor(False)
    End Sub
End Class
