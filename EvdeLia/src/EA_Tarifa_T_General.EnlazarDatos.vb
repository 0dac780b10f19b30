' Fills and reads the fields of a tariff-generation form: on load it registers the single "Generar
' Tarifas" action and starts in create mode, using the hidden TxTestadoFicha text as a mode flag
' that the other methods read. Rows chosen in the search dialog are copied into the matching id
' and description text boxes. Picking a general supplier also loads its active tariffs and resets
' the supplier price boxes. In "MODIFICAR" mode every lookup re-runs FiltrarDatos. EnlazarPrecio
' returns price rows for a material, a billable concept or a material-supplier pair.
Imports NEGGeneral.General
Imports CLPTextBox
Imports NEGFichas
Imports NEGPrilaLin
Imports PREHerramientaBuscar
Imports System.Math
Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    Private Sub EA_Tarifa_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CmBtnEjecutarProceso.Items.Add("Generar Tarifas")
        ' The action is looked up by this name, and it sits at index 0 only because it is the sole
        ' item added.
        Me.CmBtnEjecutarProceso.Items(0).Name = "GenerarTarifas"
        Me.RbCrear.Checked = True
        Me.TxTestadoFicha.Text = "NUEVO"
        Me.TxTestadoFicha.Visible = False
    End Sub

#Region "Enlazar TextBox Cuadro de Busqueda"

    ''' <summary>
    ''' Tabla picks which id/description pair gets the chosen row; for PROVEEDOR, Obj must be a
    ''' KryptonButton, since its name tells the applied supplier from the general one, and any other
    ''' object throws into the Catch.
    ''' </summary>
    Private Sub EnlazarCuadroBusqueda(ByVal Tabla As String, ByVal Obj As Object, ByVal frmBuscar As FRMBuscar)
        Try
            Dim NomTM As String
            Select Case Tabla.ToUpper
                Case "PROVEEDOR"
                    NomTM = CType(Obj, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                    Select Case NomTM
                        Case "BTNBUSCARPROVAPL"
                            Me.ProvApliId.Text = frmBuscar.DevolverColID
                            Me.ProvApliNom.Text = frmBuscar.DevolverColDesc
                        Case "BTNBUSCARPROVGEN"
                            Me.ProGenId.Text = frmBuscar.DevolverColID
                            Me.ProGenNom.Text = frmBuscar.DevolverColDesc
                            ' An empty id is skipped because CInt("") would throw.
                            If Me.ProGenId.Text <> "" Then
                                Me.CargarTarifasActivas(CInt(Me.ProGenId.Text), 0, 0, 0, 0, 0, "TARIFAPROVEEDOR")
                                ' No price or discount is passed, so in MODIFICAR mode 8 - 7 = 1
                                ' selects the supplier boxes and both get CStr(0), which is "0".
                                EnlazarDatosYEstadoTextBox(8)

                            End If

                    End Select
                Case "ALMACEN"
                    Me.AlmApliId.Text = frmBuscar.DevolverColID
                    Me.AlmApliNom.Text = frmBuscar.DevolverColDesc

                Case "MATERIAL"
                    Me.MatApliId.Text = frmBuscar.DevolverColID
                    Me.MatApliNom.Text = frmBuscar.DevolverColDesc

                Case "MTRTIPO"
                    Me.TipMApliId.Text = frmBuscar.DevolverColID
                    Me.TipMApliDes.Text = frmBuscar.DevolverColDesc


                Case "SUBFAMILIA"
                    Me.SubFApliId.Text = frmBuscar.DevolverColID
                    Me.SubFApliNom.Text = frmBuscar.DevolverColDesc


                Case "MTRFAMILIA"
                    Me.FamApliId.Text = frmBuscar.DevolverColID
                    Me.FamApliDes.Text = frmBuscar.DevolverColDesc


            End Select

            ' Only the six listed tables, and only in MODIFICAR mode, trigger a refilter; any
            ' other Tabla is ignored by both Select blocks.
            Dim opcion As String
            Select Case Tabla.ToUpper
                Case "PROVEEDOR", "ALMACEN", "MATERIAL", "MTRFAMILIA", "SUBFAMILIA", "MTRTIPO"
                    opcion = Me.TxTestadoFicha.Text.ToUpper
                    Select Case opcion
                        Case "MODIFICAR"
                            FiltrarDatos()
                    End Select
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarCuadroBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Enlazar TextBox Estado y Precio"

    ''' <summary>
    ''' TabIndex is offset by 7: 7 selects the general boxes, 8 the supplier boxes and 10 the media
    ''' 2 boxes, while 9 or any other value does nothing, as does any mode other than MODIFICAR.
    ''' </summary>
    Private Sub EnlazarDatosYEstadoTextBox(ByVal TabIndex As Integer, Optional ByVal precio As Double = 0, Optional ByVal descuento As Double = 0)
        Try
            Dim opcion As String = Me.TxTestadoFicha.Text.ToUpper
            Select Case opcion
                Case "MODIFICAR"
                    Select Case TabIndex - 7
                        Case 0
                            Me.ComGenGenerarA.Text = CStr(precio)
                            Me.ComGenGenerarB.Text = CStr(descuento)
                        Case 1
                            Me.ComProvGenerarA.Text = CStr(precio)
                            Me.ComProvGenerarB.Text = CStr(descuento)
                        Case 3
                            Me.ComMed2GenerarA.Text = CStr(precio)
                            Me.ComMed2GenerarB.Text = CStr(descuento)
                    End Select
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDatosYEstadoTextBox", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Cargar Precios Directos, IVA, S/IVA..."

    ''' <summary>
    ''' The columns depend on opcion; an unknown opcion or a failed query returns an empty
    ''' DataTable, so callers must check the rows before reading them.
    ''' </summary>
    Private Function EnlazarPrecio(ByVal opcion As String, ByVal idTabla As Integer, Optional ByVal idTabla1 As Integer = 0) As DataTable
        Dim Dt As New DataTable
        Try
            '=======================================================================================================================================
            'Opcion = Tabla, idTabla = Id en esa tabla para buscar los precios
            '=======================================================================================================================================
            Select Case opcion.ToUpper
                Case "MATERIAL" 'MEDIA 2
                    Dt = negFicha.EjecutarSelect("SELECT PRECIOCOSTE,PRECIOVENTAIVA,PRECIOVENTA FROM MATANEXO WHERE (IDMATERIAL = " & idTabla & ")", tipoAcceso.SqlServer)
                Case "CNTFACTURABLE" 'PRECIO DIRECTO
                    Dt = negFicha.EjecutarSelect("SELECT PRECIO FROM CNTFACTURABLE WHERE (IDCNTFACTURABLE = " & idTabla & ")", tipoAcceso.SqlServer)
                ' Needs both ids: idTabla is the material and idTabla1 the supplier, with the
                ' default 0 when it is omitted.
                Case "PROVEEDOR"    'PRECIO CON OFERTA
                    Dt = negFicha.EjecutarSelect("SELECT PRECIO,DESCUENTO FROM RLMATPRO WHERE (RLMATPRO.IDMATERIAL=" & idTabla & ") AND (RLMATPRO.IDPROVEEDOR=" & idTabla1 & ")", tipoAcceso.SqlServer)
            End Select

            Return Dt
        Catch ex As Exception
            ' Errors are swallowed here, so a query failure looks the same as finding no price.
            Return Dt
        End Try
    End Function


#End Region
End Class
