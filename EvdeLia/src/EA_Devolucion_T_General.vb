' Lists rows for the Prestamo/PrsLinea tables in an advanced grid and, for the selected rows,
' either creates AlVenta delivery-note records, returns the loan lines, or transfers them to
' another customer, depending on which radio button is checked. Loading reads two configuration
' values and fills the grid. The radio buttons rebuild the single execute-menu entry and show the
' customer picker only for transfers. The search button sets idCliente, which only the transfer
' branch uses. The data is refreshed after any run with selected rows.
Imports NEGGeneral
Public Class EA_Devolucion_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

#Region "declaracion de objetos y variables"
    Private NGGeneral As New NEGGeneral.General

    ''' <summary>
    ''' Loaded from the STOCKNEGATIVO parameter on form load, implicitly converted to Boolean.
    ''' </summary>
    Dim tipStock As Boolean
    ''' <summary>
    ''' Id of the CfgCampo row named 'opAlCompraCab_T_General', passed to both the delivery-note and
    ''' the transfer business objects.
    ''' </summary>
    Dim idCfgCampoDest As Integer
    Dim cadenaSQL As String
    Dim objFichas As New NEGFichas.General

    Private negEAPrestamo As NEGPrilaLin.Prestamos
    Private negEAAlvaran As NEGPrilaLin.PrestamoAlbaran
    ''' <summary>
    ''' Target customer for transfers; stays 0 until the search sets it, and drops back to 0 when
    ''' the customer box is blank.
    ''' </summary>
    Dim idCliente As Integer
#End Region

#Region "Métodos y Eventos de los formularios"

    Private Sub BusquedaProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor_AlCompraCab.Click
        Dim class_name As String
        Dim Buscar As PREHerramientaBuscar.FRMBuscar
        ' The button's Tag carries the class name the search form looks up.
        class_name = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString()
        Buscar = New PREHerramientaBuscar.FRMBuscar(class_name, Me.JTab, "devolucion", MenuMdi.dtSeguridadUsuario, MenuMdi.idUsuario, 0, Nothing)
        ' Opened modally, so the lines below run only after the search window closes and cliente_0
        ' holds the chosen value.
        NGGeneral.AbrirVentana(Buscar, Me, NEGGeneral.General.tipoFormulario.Modal)
        If cliente_0.Text.Trim() = "" Then
            idCliente = 0
        Else
            ' Implicit string-to-Integer conversion; non-numeric text raises an
            ' InvalidCastException here.
            idCliente = cliente_0.Text
        End If
    End Sub

    Private Sub EA_PedVenta_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim objhost As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(System.Environment.MachineName)
        Dim aryip As System.Net.IPAddress() = objhost.AddressList
        'Establece el tipo de la pantalla
        Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.tptVentas
        Me.ControlAlmacen = True
        ' The stored procedure name is derived from the form name, e.g. "EXEC
        ' PEA_EA_Devolucion_T_General".
        Me.NombreProc = "EXEC PEA_" + Me.Name

        ' Rows(0)(0) requires the query to return at least one row, otherwise loading fails with
        ' an index error.
        idCfgCampoDest = objFichas.EjecutarSelect(" SELECT idCfgCampo " & " FROM  CfgCampo " & " WHERE NombreInterno='opAlCompraCab_T_General'", NEGGeneral.General.tipoAcceso.pTablas).Rows(0)(0)
        tipStock = objFichas.EjecutarSelect(" SELECT Valor " & " FROM  CfgParametro " & " WHERE nomParametro='STOCKNEGATIVO'", NEGGeneral.General.tipoAcceso.pDatos).Rows(0)(0)

        RefrescarGrid()

        Me.GV.BestFitColumns()
    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)

        ' The base implementation runs before the selected-row count is checked.
        MyBase.EjecutarProceso(Caso)
        If dtFilasSeleccionadas.Rows.Count > 0 Then

            ' Exactly one branch runs, chosen by the checked radio button.
            If rbAlbaran.Checked Then
                negEAAlvaran = New NEGPrilaLin.PrestamoAlbaran("Prestamo", _
                                                     "PrsLinea", _
                                                     "PrsAnexo", _
                                                     "AlVenta", _
                                                     "AlVentaLin", _
                                                     "AlVentaAnexo", _
                                                     "TipAgruparAlbCli", _
                                                     dtFilasSeleccionadas, idCfgCampoDest, False)
                negEAAlvaran.EjecutarProceso()
            ElseIf rbDevolver.Checked Then
                Dim negEAPrestamoDevolucion As NEGPrilaLin.PrestamoDevolucion
                negEAPrestamoDevolucion = New NEGPrilaLin.PrestamoDevolucion("PrsLinea", dtFilasSeleccionadas)
                negEAPrestamoDevolucion.EjecutarProceso()
            ElseIf rbTraspaso.Checked Then
                ' Source and destination tables are the same, so the rows stay loans but are
                ' assigned to idCliente.
                negEAPrestamo = New NEGPrilaLin.Prestamos("Prestamo", _
                                                     "PrsLinea", _
                                                     "PrsAnexo", _
                                                     "Prestamo", _
                                                     "PrsLinea", _
                                                     "PrsAnexo", _
                                                     "TipAgruparAlbCli", _
                                                     dtFilasSeleccionadas, idCfgCampoDest, False, idCliente)
                negEAPrestamo.EjecutarProceso()
            Else
                MessageBox.Show("Debe seleccionar que opción se va a ejecutar", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Runs whenever rows were selected, even if no option was chosen and nothing was
            ' processed.
            RefrescarDatos()
        Else
            MessageBox.Show("Debe seleccionar alguna fila para poder continuar", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    ''' <summary>
    ''' Shared by all three buttons, so a switch fires once for the unchecked button and once for
    ''' the checked one, and each call rebuilds the menu.
    ''' </summary>
    Private Sub rbAlbaran_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAlbaran.CheckedChanged, rbDevolver.CheckedChanged, rbTraspaso.CheckedChanged
        Me.CmBtnEjecutarProceso.Items.Clear()
        If rbTraspaso.Checked Then
            Me.cliente_0.Visible = True
            Me.cliente_1.Visible = True
            Me.LabelEx1.Visible = True
            Me.BtnBuscarProveedor_AlCompraCab.Visible = True
            Me.CmBtnEjecutarProceso.Items.Add("Traspasar prestamo")
        ElseIf rbAlbaran.Checked Then
            Me.cliente_0.Visible = False
            Me.cliente_1.Visible = False
            Me.LabelEx1.Visible = False
            Me.BtnBuscarProveedor_AlCompraCab.Visible = False
            Me.CmBtnEjecutarProceso.Items.Add("Generar albarán")
        ElseIf rbDevolver.Checked Then
            Me.cliente_0.Visible = False
            Me.cliente_1.Visible = False
            Me.LabelEx1.Visible = False
            Me.BtnBuscarProveedor_AlCompraCab.Visible = False
            Me.CmBtnEjecutarProceso.Items.Add("Devolver prestamo")
        End If
        ' Whatever its text, the single menu entry is named ActualizarDatos.
        Me.CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"
    End Sub

#End Region

End Class
