' Form that lets the user turn selected loan lines into a sales delivery note, return them, or
' transfer them to another customer. On load it fills the grid through a procedure named after the
' form and reads two configuration values. The radio buttons pick the action and fill the action
' menu, which btnEjecutarProceso reveals. EjecutarProceso then builds the matching NEGPrilaLin
' object from dtFilasSeleccionadas, runs it and refreshes the data. A transfer uses idCliente,
' which only the customer search sets.
Imports NEGGeneral.General
Imports NEGPrilaLin
Imports PREEjecutarAccionAdvGrid
Imports PREHerramientaBuscar

Public Class EA_Devolucion_T_General
    
  Dim NGGeneral As New NEGGeneral.General
  Dim tipStock As Boolean
  ''' <summary>
  ''' CfgCampo id read at load and passed to the delivery-note process; it stays 0 if that lookup
  ''' fails.
  ''' </summary>
  Dim idCfgCampoDest As Integer
  Dim cadenaSQL As String

  Private NegFichas As New NEGFichas.General
  Dim negEAPrestamo As NEGPrilaLin.Prestamos
    Dim negEAAlvaran As NEGPrilaLin.PrestamoAlbaran

    ''' <summary>
    ''' Target customer of a transfer; only BusquedaProveedor_Click sets it.
    ''' </summary>
    Dim idCliente As Integer

    Sub New()

    ' Llamada requerida por el diseñador.
    Try
      InitializeComponent()
    Catch ex As Exception
      ' A failure here is only reported, and the form is still constructed.
      MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub BusquedaProveedor_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscarProveedor_AlCompraCab.Click
        Try
            ' Opens a modal picker over the Cliente table, with idcliente as the returned ID and
            ' RazonSocial as the description; the two values fill cliente_0 and cliente_1.
            Dim frmBuscar As New FRMBuscar("idCliente", _
                                    "RazonSocial", _
                                         "SELECT      idcliente, RazonSocial FROM Cliente", "", "", Nothing)
            frmBuscar.ShowDialog(Me)
            cliente_0.Text = frmBuscar.DevolverColID
            cliente_1.Text = frmBuscar.DevolverColDesc
            ' CInt throws when the search leaves cliente_0 without a number, and idCliente
            ' then stays at 0.
            idCliente = 0
            idCliente = CInt(cliente_0.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BusquedaProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
  ''' Cargar la pantalla de manera predeterminada
  ''' </summary>
  Private Sub EA_PedVenta_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      'PARAMETROS PREDETERMINADOS----------
      tipoPantalla = enumTipoPantalla.Novisible
      ControlAlmacen = True    'COnsultar existencias.

      ' The stored procedure name is built from the form name, so renaming the form changes which
      ' PEA_ procedure RefrescarGrid runs.
      NombreProc = "EXEC PEA_" & Me.Name
      Call RefrescarGrid()

      GV.BestFitColumns()

      ' Rows(0) throws when no row matches. The catch then leaves idCfgCampoDest at 0 and skips
      ' the STOCKNEGATIVO read. If only the second lookup fails, tipStock stays False.
      idCfgCampoDest = CInt(NegFichas.EjecutarSelect(" SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opAlVenta_T_General'", tipoAcceso.Configuracion).Rows(0)(0))
      tipStock = CBool(NegFichas.EjecutarSelect(" SELECT Valor  FROM  CfgParametro  WHERE nomParametro='STOCKNEGATIVO'", tipoAcceso.TablaCFG).Rows(0)(0))
    Catch ex As Exception
      MessageBox.Show(ex.Message, "EA_PedVenta_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
  End Sub


  ''-----------------------------------------------------
  ''EjecutarProceso
  Public Overrides Sub EjecutarProceso(ByVal Caso As String)
    ' The base handling runs first, before dtFilasSeleccionadas is checked.
    MyBase.EjecutarProceso(Caso)

    Try
      If dtFilasSeleccionadas.Rows.Count > 0 Then
        If rbAlbaran.Checked Then
          ' Every branch hides the action menu again once a choice is run.
          CmBtnEjecutarProceso.Visible = False
          ' Delivery note path: the source is the loan tables and the destination is the AlVenta
          ' tables, grouped by TipAgruparAlbCli and numbered with idCfgCampoDest from load.
          negEAAlvaran = New NEGPrilaLin.PrestamoAlbaran("Prestamo", "PrsLinea", "PrsAnexo", "AlVenta", "AlVentaLin", "AlVentaAnexo", "TipAgruparAlbCli", dtFilasSeleccionadas, idCfgCampoDest, False)
          negEAAlvaran.EjecutarProceso()
                ElseIf rbDevolver.Checked Then
                    CmBtnEjecutarProceso.Visible = False
                    Dim prestamoDevolucion As NEGPrilaLin.PrestamoDevolucion = _
                        New NEGPrilaLin.PrestamoDevolucion("PrsLinea", dtFilasSeleccionadas)
                    prestamoDevolucion.EjecutarProceso()
                ElseIf rbTraspaso.Checked Then
                    CmBtnEjecutarProceso.Visible = False
                    ' Source and destination tables are the same loan tables, and the target
                    ' customer is idCliente, which stays 0 until a search succeeds.
                    ' A transfer makes a loan, so it takes the loans' counter (a note the sales notes').
                    Dim idCfgCampoPrestamo As Integer = CInt(NegFichas.EjecutarSelect(" SELECT idCfgCampo  FROM  CfgCampo  WHERE NombreInterno='opPrestamo_T_General'", tipoAcceso.Configuracion).Rows(0)(0))
                    negEAPrestamo = New NEGPrilaLin.Prestamos("Prestamo", "PrsLinea", "PrsAnexo", "Prestamo", "PrsLinea", "PrsAnexo", "TipAgruparAlbCli", dtFilasSeleccionadas, idCfgCampoPrestamo, False, idCliente)
                    negEAPrestamo.EjecutarProceso()
                Else
                    CmBtnEjecutarProceso.Visible = False
                    MessageBox.Show("Debe seleccionar que opción se va a ejecutar", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' The refresh runs after every branch, including when no option was chosen.
                Call RefrescarDatos()
      Else
        MessageBox.Show("Debe seleccionar alguna fila para poder continuar", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
    Catch ex As Exception
      MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
  End Sub

  Private Sub rbAlbaran_CheckedChanged(sender As Object, e As EventArgs) Handles rbAlbaran.CheckedChanged, rbTraspaso.CheckedChanged, rbDevolver.CheckedChanged
    Try
      ' One handler serves all three buttons. The menu is cleared and given one entry for the
      ' checked option, and the customer fields are shown only for a transfer.
      CmBtnEjecutarProceso.Items.Clear()
      If rbTraspaso.Checked Then
        cliente_0.Visible = True
        cliente_1.Visible = True
        LabelEx1.Visible = True
        BtnBuscarProveedor_AlCompraCab.Visible = True
        CmBtnEjecutarProceso.Items.Add("Traspasar prestamo")
      ElseIf rbAlbaran.Checked Then
        cliente_0.Visible = False
        cliente_1.Visible = False
        LabelEx1.Visible = False
        BtnBuscarProveedor_AlCompraCab.Visible = False
        CmBtnEjecutarProceso.Items.Add("Generar albarán")
      ElseIf rbDevolver.Checked Then
        cliente_0.Visible = False
        cliente_1.Visible = False
        LabelEx1.Visible = False
        BtnBuscarProveedor_AlCompraCab.Visible = False
        CmBtnEjecutarProceso.Items.Add("Devolver prestamo")
      End If
      ' The single item is always named ActualizarDatos. If no button is checked, the list is
      ' empty, so Item(0) throws and the catch reports it.
      CmBtnEjecutarProceso.Items.Item(0).Name = "ActualizarDatos"
    Catch ex As Exception
      MessageBox.Show(ex.Message, "rbAlbaran_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
  End Sub

  Private Sub EA_Devolucion_T_General_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    If e.KeyCode = Keys.F1 Then
      ' Mostrar ayuda
      Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "1911")
    End If
  End Sub

  Private Sub btnEjecutarProceso_Click(sender As System.Object, e As System.EventArgs) Handles btnEjecutarProceso.Click
    ' Only reveals the menu that the radio handler filled.
    Me.CmBtnEjecutarProceso.Visible = True
  End Sub
  End Class
