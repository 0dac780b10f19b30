Imports ComponentFactory.Krypton.Toolkit

''' <summary>
''' Base de las fichas "normales" (X_F_General): una tabla principal cuyas cajas de la cabecera
''' (text_n, Tag = índice de columna) están en SplitContainer2.Panel1, y sus tablas relacionadas
''' (CfgCampo de tipo 4 y 11) en TDBGridBTN, con su cuadrícula TDBGrid1 y su pestaña de JTab
''' (Key = nombre de la tabla, cajas txt&lt;tabla&gt;_n).
''' </summary>
Public Class FormFicha

    Public Event Event_TBtnAceptar_Click()
    Public Event Event_TBtnCerrar_Click()

#Region "Enumeraciones"
    ''' <summary>Espacio que se deja a la cabecera y a la pestaña; Ocultar pliega el panel.</summary>
    Public Enum TipoEspacio As Integer
        Ocultar = 0
        SinEspacio = 2
        None = 0
        Ninguno = 0
        Minimizado = 0
        Reducido = 1
        Arriba = 1
        C2 = 1
        R_26 = 1
        tres_pts = 1
        lim_espacio = 1
        k = 1
        J = 1
        lineXlineY4 = 1
        Estandar = 2
        Medio = 2
        Mediano = 2
        Normal = 2
        Conservar = 2
        Intuitivo = 2
        PedirConfiguracion = 2
        Formulario = 2
        Cabecera = 2
        TabPage = 2
        NavigationBar = 2
        AjustarSplitContainer4 = 2
        Espacio160 = 2
        HalfCabAdvExc = 2
        HalfLiAdvExc = 2
        ATabsXList = 2
        lineXlineY12 = 2
        TamAñoObjetosSinTabPage1 = 2
        Doble = 3
        Dos = 3
        Alto = 3
        Grande = 3
        Espacio200 = 3
        BotonesNuevosFichaConTab = 3
        Triple = 4
        tTriple = 4
        GranEspacio = 4
        CasiTodos = 4
        Cuadrúple = 5
        tCuadruple = 5
        Quintuple = 6
    End Enum

    ''' <summary>Estado del registro principal; los valores coinciden en las tres fichas base.</summary>
    Public Enum tipestadoPrincipal As Integer
        Editar = 0
        modificar = 0
        modificando = 0
        Nuevo = 1
        Insertar = 1
        CrearCopia = 2
    End Enum

    Public Enum tipestadoRelacion As Integer
        Editar = 0
        Edicion = 0
        Nuevo = 1
        Insertar = 1
    End Enum

    ''' <summary>Clase base de una ficha: FormFicha, FormFichaFinanciero o FormFichaSimple.</summary>
    Public Enum HerenciaFicha As Integer
        Normal = 0
        Financiero = 1
        Simple = 2
    End Enum
#End Region

#Region "Variables"
    Private mNegFichas As New NEGFichas.General
    Private mNegGeneral As New Global.NEGGeneral.General
    Protected NegFicha As New NEGFichas.General

    Public idTabla As Integer
    ' The related row's key as text: the record forms compare it with "" before using it.
    Public idTablaRel As Object = ""
    Public tabla As String = ""
    Public tablaRel As String = ""
    Public idUsuario As Integer
    Public idCfgCampo As Integer = -1
    Public idCfgCampoRel As Integer = -1
    Public abiertoDesdeBusqueda As Boolean = False
    Public casoBusqueda As String = ""
    Public NomFormularioLlamador As String = ""
    Public tipoFormularioFicha As String = "normal"
    Public estadoPrincipal As tipestadoPrincipal = tipestadoPrincipal.Editar
    Public estadoRelacion As tipestadoRelacion = tipestadoRelacion.Editar
    Protected ultimoBoton As New KryptonButton
    ''' <summary>Filas de la relación seleccionada, tal como las devuelve P&lt;Formulario&gt;.</summary>
    Protected dt As New DataTable
    Protected nomTablaRelExt As String = ""

    Private mAjustarSplitCabecera As TipoEspacio = TipoEspacio.Estandar
    Private mAjustarSplitTabPage As TipoEspacio = TipoEspacio.Estandar
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Espacio de la cabecera (SplitContainer2.Panel1); Ocultar la pliega.</summary>
    Public Property CbAjustarSplitCabecera() As TipoEspacio
        Get
            Return mAjustarSplitCabecera
        End Get
        Set(ByVal value As TipoEspacio)
            mAjustarSplitCabecera = value
            SplitContainer2.Panel1Collapsed = (value = TipoEspacio.Ocultar)
        End Set
    End Property

    ''' <summary>Espacio de las pestañas (SplitContainer3.Panel2); Ocultar las pliega.</summary>
    Public Property CbAjustarSplitTabPage() As TipoEspacio
        Get
            Return mAjustarSplitTabPage
        End Get
        Set(ByVal value As TipoEspacio)
            mAjustarSplitTabPage = value
            SplitContainer3.Panel2Collapsed = (value = TipoEspacio.Ocultar)
        End Set
    End Property

    ''' <summary>Coloca un botón de las barras (diseñador).</summary>
    Private Sub ColocarBoton(ByVal boton As KryptonButton, ByVal nombre As String, ByVal texto As String, ByVal x As Integer)
        boton.Name = nombre
        boton.Values.Text = texto
        boton.Location = New Point(x, 3)
        boton.Size = New Size(85, 27)
    End Sub

#Region "Cargar la ficha"
    ''' <summary>
    ''' Guarda la seguridad y el usuario, crea el registro si la ficha es nueva, rellena la cabecera,
    ''' carga la lista de relaciones y muestra la primera.
    ''' </summary>
    Public Overridable Sub CargaFormulario(ByVal dtSeguridadUsuario As DataTable, ByVal idUsuarioActual As Integer)
        Try
            dtSeguridadUsuarioFicha = dtSeguridadUsuario
            idUsuario = idUsuarioActual
            tabla = mNegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.T)
            EstablecerIdcfgcampo()

            If estadoPrincipal = tipestadoPrincipal.Nuevo Then
                ' El registro nuevo se crea vacío en seguida, para que las relaciones tengan a quién apuntar.
                idTabla = mNegFichas.CalcularIdMaximo(tabla)
                mNegFichas.insertarId(tabla, idTabla)
                CasillasFilaNuevaACero(tabla, idTabla)
            End If

            RellenarCabecera()

            mNegFichas.CargarGridBTN(TDBGridBTN, "", "op" & tabla, dtSeguridadUsuarioFicha)
            Metodo_TDBGridBTN_Click()
            ' Sin tablas relacionadas (CfgCampo de tipo 4) no hay fila de pestaña que crear, editar ni borrar.
            If tablaRel = "" Then
                TBtnNuevo.Enabled = False
                btnNuevaRela.Enabled = False
                TBtnEditar.Enabled = False
                TBtnEliminar.Enabled = False
            End If
            ComprobarSeguridadFicha()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Formulario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' insertarId crea la fila nueva sólo con sus claves, y las casillas de la ficha leen su columna BIT como Boolean
    ''' (NEGFichas RellenarText, TabVisible): las columnas BIT de la fila nueva empiezan a 0, no NULL.
    ''' </summary>
    Private Sub CasillasFilaNuevaACero(ByVal pTabla As String, ByVal pId As Integer)
        Dim conexion As New DATConSQLServer.ConexionSQLSERVER
        conexion.AgregarParametro("id", pId)
        Dim fila As DataTable = conexion.CargarDataTable("SELECT * FROM " & pTabla & " WHERE id" & pTabla & "=@id")
        Dim columnas As New List(Of String)
        For Each columna As DataColumn In fila.Columns
            If columna.DataType Is GetType(Boolean) Then columnas.Add(columna.ColumnName & "=ISNULL(" & columna.ColumnName & ",0)")
        Next
        If columnas.Count > 0 Then conexion.EjecutarSQL("UPDATE " & pTabla & " SET " & String.Join(", ", columnas) & " WHERE id" & pTabla & "=@id")
    End Sub

    ''' <summary>La ficha pasa a enseñar el registro pId (con sus relaciones si pRelaciones).</summary>
    Public Sub cargarRegistro(ByVal pRelaciones As Boolean, ByVal pId As Integer)
        idTabla = pId
        estadoPrincipal = tipestadoPrincipal.Editar
        RellenarCabecera()
        If pRelaciones Then RefrescarGrid()
    End Sub

    ''' <summary>Rellena las cajas de la cabecera con el registro idTabla.</summary>
    Protected Overridable Sub RellenarCabecera()
        mNegFichas.RellenarText(Me, idTabla)
    End Sub

    ''' <summary>idCfgCampo de la opción de menú op&lt;Lista&gt;, leído de la seguridad del usuario.</summary>
    Private Sub EstablecerIdcfgcampo()
        Dim filas() As DataRow = BuscarSeguridad("op" & mNegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.NOMT))
        If filas.Length > 0 Then
            idCfgCampo = CInt(filas(0)("idCfgCampo"))
        Else
            idCfgCampo = -1
        End If
    End Sub

    Private Function BuscarSeguridad(ByVal nombreInterno As String) As DataRow()
        If dtSeguridadUsuarioFicha Is Nothing OrElse Not dtSeguridadUsuarioFicha.Columns.Contains("NombreInterno") Then
            Return New DataRow() {}
        End If
        Return dtSeguridadUsuarioFicha.Select("NombreInterno='" & nombreInterno.Replace("'", "''") & "'")
    End Function

    ''' <summary>Guardar y Aceptar sólo con permiso de modificar la opción de la lista.</summary>
    Private Sub ComprobarSeguridadFicha()
        Dim filas() As DataRow = BuscarSeguridad("op" & mNegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.NOMT))
        If filas.Length > 0 AndAlso filas(0).Table.Columns.Contains("Modificar") Then
            TBtnGuardar.Enabled = CInt(filas(0)("Modificar")) <> 0
        End If
    End Sub
#End Region

#Region "Relaciones"
    ''' <summary>Muestra la relación de la fila actual de TDBGridBTN (columnas NombreInterno, NombreExterno, idCfgCampo).</summary>
    Protected Sub Metodo_TDBGridBTN_Click()
        Dim interno As String = ""
        Try
            If TDBGridBTN.DataSource Is Nothing Then Exit Sub
            interno = TDBGridBTN.Columns(0).CellText(TDBGridBTN.Row)
        Catch ex As Exception
            interno = ""
        End Try
        If interno <> "" Then
            Metodo_TDBGridBTN_Click(interno, TDBGridBTN.Columns(1).CellText(TDBGridBTN.Row))
        End If
    End Sub

    ''' <summary>Muestra la relación pTablaMostrarInt: carga su cuadrícula y su pestaña en sólo lectura.</summary>
    Protected Sub Metodo_TDBGridBTN_Click(ByVal pTablaMostrarInt As String, ByVal pTablaMostrarExt As String)
        If pTablaMostrarInt = "" Then Exit Sub
        tablaRel = pTablaMostrarInt
        nomTablaRelExt = pTablaMostrarExt
        Try
            idCfgCampoRel = CInt(Val(TDBGridBTN.Columns(2).CellText(TDBGridBTN.Row)))
        Catch ex As Exception
            idCfgCampoRel = -1
        End Try
        Try
            ' Showing a relation leaves it browsed (Editar), so another one can be chosen in TDBGridBTN.
            estadoRelacion = tipestadoRelacion.Editar
            JTab.Visible = False
            RedimensionarTabPage()
            For i As Integer = 0 To JTab.TabPages.Count - 1
                JTab.TabPages(i).TabVisible = False
            Next
            RefrescarGrid()
            ' The page's boxes are bound to the first row: its key is the related row the handlers of its boxes read.
            If dt.Rows.Count > 0 Then idTablaRel = dt.Rows(0)(0)
            Dim pagina As Janus.Windows.UI.Tab.UITabPage = JTab.TabPages(tablaRel)
            ' Una pestaña con Tag -1 es de una sola vez y no se muestra.
            If pagina IsNot Nothing AndAlso CStr(pagina.Tag) <> "-1" Then
                pagina.TabVisible = True
                pagina.Selected = True
                mNegFichas.TabVisible(JTab, dt, TDBGrid1, tablaRel, True, False)
                MostrarVistaPrevia()
                ComprobarSeguridadRelacion()
            End If
            CargarInformes()
            DesabilitarNuevo(tablaRel)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Metodo_TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ComprobarSeguridadRelacion()
        If BuscarSeguridad(tablaRel).Length > 0 Then
            mNegFichas.ComprobarSeguridad(dtSeguridadUsuarioFicha, tablaRel, TBtnNuevo, TBtnEditar, TBtnEliminar, WORDTStripMItem, EXCELTStripMItem)
            TBtnImprimir.Enabled = WORDTStripMItem.Enabled
            TBtnImprimirCuadricula.Enabled = EXCELTStripMItem.Enabled
        End If
    End Sub

    ''' <summary>El Tag de la pestaña guarda el alto de la cuadrícula (SplitContainer3).</summary>
    Private Sub RedimensionarTabPage()
        Try
            Dim pagina As Janus.Windows.UI.Tab.UITabPage = JTab.TabPages(tablaRel)
            If pagina IsNot Nothing AndAlso IsNumeric(pagina.Tag) AndAlso CInt(pagina.Tag) > 0 Then
                SplitContainer3.SplitterDistance = CInt(pagina.Tag)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Carga en TDBGrid1 las filas de tablaRel del registro idTabla (procedimiento P&lt;Formulario&gt;, @caso = tablaRel).</summary>
    Public Overridable Sub RefrescarGrid()
        Try
            Dim filas As DataTable = mNegGeneral.CargarGrid(TDBGrid1, Name, Global.NEGGeneral.General.tipoConsulta.P, Global.NEGGeneral.General.tipoAcceso.D, idTabla, tablaRel, idUsuario, True)
            If filas IsNot Nothing Then dt = filas
            mNegGeneral.CargarEstilosGridNaranja(TDBGrid1)
            TDBGrid1.Splits(0).Caption = nomTablaRelExt & "  : Filas Totales " & dt.Rows.Count & " Filas Filtradas : " & TDBGrid1.RowCount
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refrescar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Enseña en la pestaña, sin poder editar, la fila actual de la cuadrícula (no mientras RefrescarGrid
    ''' le pone las filas de otra relación y dt es aún la anterior: sus columnas irían a las cajas de la nueva pestaña).</summary>
    Public Sub MostrarVistaPrevia()
        Try
            If TDBGrid1.DataSource Is dt AndAlso dt.Rows.Count > 0 AndAlso TDBGrid1.Row >= 0 AndAlso TDBGrid1.Row < dt.Rows.Count Then
                idTablaRel = TDBGrid1(TDBGrid1.Row, 0).ToString
                Me.BindingContext(TDBGrid1.DataSource).Position = dt.Rows.IndexOf(CType(TDBGrid1(TDBGrid1.Row), DataRowView).Row)
                mNegFichas.TabVisible(JTab, dt, TDBGrid1, tablaRel, True, False)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Bloquea (False) o libera (True) la navegación mientras se edita una fila relacionada.</summary>
    Public Sub deshabilitarControles(ByVal estado As Boolean)
        TDBGrid1.Enabled = estado
        TDBGridBTN.Enabled = estado
        SplitContainer2.Panel1.Enabled = estado
        SplitContainer1.Panel1.Enabled = estado
    End Sub

    ''' <summary>Crea una fila nueva de tablaRel enlazada al registro y deja la pestaña en edición.</summary>
    Public Sub NuevaRelacion()
        Try
            If Not validarDatosCabecera() Then Exit Sub
            estadoRelacion = tipestadoRelacion.Nuevo
            deshabilitarControles(False)
            idTablaRel = CStr(mNegFichas.CalcularIdMaximo(tablaRel))
            mNegFichas.insertarId(tablaRel, tabla, idTabla, CInt(idTablaRel))
            CasillasFilaNuevaACero(tablaRel, CInt(idTablaRel))
            RefrescarGrid()
            SeleccionarFila(dt.Rows.Count - 1)
            mNegFichas.TabVisible(JTab, dt, TDBGrid1, tablaRel, False, True)
            ' La clave del registro principal va a la caja de la columna id<tabla>, la que escribe insertarId: en RlPerCli
            ' (idRlPerCli, idPersonal, idCliente) la de Tag 1 es la del personal que se elige.
            Dim tagPadre As Integer = dt.Columns.IndexOf("id" & tabla)
            For Each control As Control In JTab.TabPages(tablaRel).Controls
                If TypeOf control Is CLPTextBox.TextBoxEx AndAlso IsNumeric(control.Tag) Then
                    ' Tag 0 recibe la clave de la fila nueva y la caja de id<tabla> la del registro principal.
                    If CInt(control.Tag) = 0 Then
                        control.Text = CStr(idTablaRel)
                    ElseIf tagPadre > 0 AndAlso CInt(control.Tag) = tagPadre Then
                        control.Text = CStr(idTabla)
                    End If
                End If
            Next
            mNegFichas.ManejoBotonesFicha(btnCancelar, btnAceptar, btnNuevaRela, NEGFichas.General.estadoBotones.Enabled)
            btnNuevaRela.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NuevaRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Pone en edición la fila actual de la cuadrícula. No con la pestaña plegada (SplitContainer3.Panel2, la
    ''' estructura de un artículo que no es kit): sin su Aceptar y Cancelar la edición no se podría dejar.</summary>
    Public Sub editarRelacion()
        Try
            If dt.Rows.Count > 0 AndAlso TDBGrid1.Row >= 0 AndAlso Not SplitContainer3.Panel2Collapsed Then
                estadoRelacion = tipestadoRelacion.Editar
                idTablaRel = TDBGrid1(TDBGrid1.Row, 0).ToString
                mNegFichas.EditarRelacion(JTab, dt, TDBGrid1, tablaRel)
                mNegFichas.TabVisible(JTab, dt, TDBGrid1, tablaRel, False, False)
                mNegFichas.ManejoBotonesFicha(btnCancelar, btnAceptar, btnNuevaRela, NEGFichas.General.estadoBotones.Enabled)
                btnNuevaRela.Enabled = False
                deshabilitarControles(False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "editarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Graba las cajas de la pestaña en la fila idTablaRel de tablaRel.</summary>
    Public Sub GrabarRelacion()
        Try
            If Not validarDatosTab() Then Exit Sub
            Me.BindingContext(dt).EndCurrentEdit()
            mNegFichas.GrabarDatos(CLng(idTablaRel), "txt" & tablaRel, dt, tablaRel, "campopadre", JTab, Name)
            TerminarEdicionRelacion()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Grabar relación", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Deja la edición: una fila nueva sin grabar se borra.</summary>
    Public Sub CancelarRelacion()
        Try
            If estadoRelacion = tipestadoRelacion.Nuevo AndAlso CStr(idTablaRel) <> "" Then
                mNegGeneral.EliminarRelacion(tablaRel, CLng(idTablaRel), -1)
            End If
            TerminarEdicionRelacion()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cancelar relación", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TerminarEdicionRelacion()
        estadoRelacion = tipestadoRelacion.Editar
        deshabilitarControles(True)
        Dim fila As Integer = TDBGrid1.Row
        RefrescarGrid()
        SeleccionarFila(fila)
        mNegFichas.TabVisible(JTab, dt, TDBGrid1, tablaRel, True, False)
        MostrarVistaPrevia()
        mNegFichas.ManejoBotonesFicha(btnCancelar, btnAceptar, btnNuevaRela, NEGFichas.General.estadoBotones.Disabled)
        DesabilitarNuevo(tablaRel)
    End Sub

    Private Sub SeleccionarFila(ByVal fila As Integer)
        If fila < 0 OrElse fila >= dt.Rows.Count Then Exit Sub
        Try
            Me.BindingContext(TDBGrid1.DataSource).Position = fila
            TDBGrid1.Row = fila
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Borra la fila actual de la relación, o (tablaPrincipal) el registro de la ficha.</summary>
    Public Sub eliminarRelacion(ByVal tablaPrincipal As Boolean)
        Try
            If tablaPrincipal = False Then
                mNegGeneral.EliminarRelacion(tablaRel, CLng(idTablaRel), -1)
                RefrescarGrid()
                MostrarVistaPrevia()
            Else
                mNegGeneral.EliminarRelacion(tabla, idTabla, -1)
            End If
        Catch ex As Exception
            MessageBox.Show("Tiene que seleccionar una relación para poder borrarla", "Eliminar relación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>Las tablas ANEXO tienen una fila como mucho: Nuevo sólo mientras no la hay.</summary>
    Private Sub DesabilitarNuevo(ByVal pNombreTablaRelSel As String)
        If pNombreTablaRelSel.ToUpper.Contains("ANEXO") Then
            If dt.Rows.Count >= 1 Then
                TBtnNuevo.Enabled = False
            Else
                TBtnNuevo.Enabled = True
            End If
            btnNuevaRela.Enabled = False
        Else
            btnNuevaRela.Enabled = TBtnNuevo.Enabled
        End If
    End Sub

    ''' <summary>Comprobaciones de la pestaña antes de grabarla; las fichas las sobrescriben.</summary>
    Public Overridable Function validarDatosTab() As Boolean
        Return True
    End Function

    ''' <summary>Comprobaciones de la cabecera antes de grabarla; las fichas las sobrescriben.</summary>
    Public Overridable Function validarDatosCabecera() As Boolean
        Return True
    End Function
#End Region

#Region "Grabar la cabecera"
    ''' <summary>Graba las cajas de la cabecera en el registro idTabla.</summary>
    Public Overridable Sub MetodoBotonAceptar()
        If Not validarDatosCabecera() Then Exit Sub
        estadoPrincipal = tipestadoPrincipal.Editar
        GrabarCabecera()
    End Sub

    Protected Overridable Sub GrabarCabecera()
        mNegFichas.GrabarDatos(idTabla, "text", tabla, "campopadre", SplitContainer2, Name)
    End Sub
#End Region

#Region "Informes"
    ''' <summary>Los informes de CfgInforme de la relación (o de la ficha) en el menú de imprimir.</summary>
    Private Sub CargarInformes()
        Dim informes As DataTable
        Try
            Dim idCampo As Integer = If(idCfgCampoRel > 0, idCfgCampoRel, idCfgCampo)
            For i As Integer = CmTBtnImprimir.Items.Count - 1 To 0 Step -1
                If CmTBtnImprimir.Items(i) IsNot WORDTStripMItem Then CmTBtnImprimir.Items.RemoveAt(i)
            Next
            Dim conexion As New DATConSQLServer.ConexionSQLSERVER
            conexion.AgregarParametro("idCfgCampo", idCampo)
            informes = conexion.CargarDataTable("SELECT NombreInterno, NombreExterno, RutaInforme FROM CfgInforme WHERE idCfgCampo=@idCfgCampo")
            For Each fila As DataRow In informes.Rows
                Dim item As New ToolStripMenuItem(fila("NombreExterno").ToString)
                item.Name = fila("NombreInterno").ToString
                item.Tag = fila("RutaInforme").ToString
                CmTBtnImprimir.Items.Add(item)
            Next
            WORDTStripMItem.Visible = CmTBtnImprimir.Items.Count = 1
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Manejadores"
    Private Sub TDBGridBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        If estadoRelacion = tipestadoRelacion.Editar Then Metodo_TDBGridBTN_Click()
    End Sub

    Public Overridable Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        If TDBGrid1.Enabled Then MostrarVistaPrevia()
    End Sub

    Public Overridable Sub TDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        If TBtnEditar.Enabled Then editarRelacion()
    End Sub

    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        NuevaRelacion()
    End Sub

    Private Sub btnNuevaRela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        NuevaRelacion()
    End Sub

    Private Sub TBtnEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click
        editarRelacion()
    End Sub

    Private Sub TBtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        If dt.Rows.Count = 0 Then Exit Sub
        If MessageBox.Show("¿Desea eliminar el registro seleccionado?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            idTablaRel = TDBGrid1(TDBGrid1.Row, 0).ToString
            eliminarRelacion(False)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        GrabarRelacion()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        CancelarRelacion()
    End Sub

    Private Sub TBtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnGuardar.Click
        Try
            MetodoBotonAceptar()
        Catch ' GrabarDatos ya mostró el error
        End Try
    End Sub

    Private Sub TBtnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnImprimir.Click
        CmTBtnImprimir.Show(TBtnImprimir, New Point(0, TBtnImprimir.Height))
    End Sub

    Private Sub TBtnImprimirCuadricula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnImprimirCuadricula.Click
        CMTbtnImprimirCuadricula.Show(TBtnImprimirCuadricula, New Point(0, TBtnImprimirCuadricula.Height))
    End Sub

    ''' <summary>Graba la cabecera y cierra la ficha.</summary>
    Public Overridable Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            If TBtnGuardar.Enabled Then MetodoBotonAceptar()
        Catch
            Exit Sub ' GrabarDatos ya mostró el error: la ficha sigue abierta con lo escrito
        End Try
        RaiseEvent Event_TBtnAceptar_Click()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mono valida al cerrar todas las cajas enlazadas (.NET solo la activa), y una caja vacía de una columna numérica
    ''' no se deja leer: eso no impide cerrar la ficha; lo que la ficha cancele en su FormClosing sí.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        e.Cancel = False
        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>Cierra la ficha sin grabar la cabecera.</summary>
    Public Overridable Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        RaiseEvent Event_TBtnCerrar_Click()
        Me.Close()
    End Sub
#End Region

End Class
