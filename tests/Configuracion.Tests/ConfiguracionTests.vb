' The configuration jobs through the program's own classes: users, groups and permissions (PREAccesosUsuarios) and the menu a
' user then gets, document counters (NEGFichas.Contador), a list's saved queries (PREGestionConsultasAdvGrid), lookup tables (PREFormTablaTipo), company data (PREEmpresa), "Mis documentos" (PREGestionDocumental), report header and footer (PRECabeceraPieInforme), grid styles (PREHerramientaEstilosGrid), program versions (EvdeLia).
Imports System.Reflection

Public Class ConfiguracionTests
    Implements IClassFixture(Of BaseDatosConfiguracion)

    Private ReadOnly mBD As BaseDatosConfiguracion

    Public Sub New(ByVal bd As BaseDatosConfiguracion)
        mBD = bd
    End Sub

    Private Shared Function Campo(ByVal f As Object, ByVal nombre As String) As Object
        ' A WithEvents control is a property; a plain field is a field.
        Dim propiedad As PropertyInfo = f.GetType.GetProperty(nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If propiedad IsNot Nothing Then Return propiedad.GetValue(f)
        Return f.GetType.GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Ver granted to the group COMERCIAL on Configuración cascades to its entries (what a double click on the
    ''' permission grid does); the group's user then gets those entries, and nothing else, on his menu.
    ''' </summary>
    <Fact>
    Public Sub UnPermisoDeGrupoBajaEnCascadaYDaElMenuDelUsuario()
        EnHiloUI(Sub()
                     Using f As New PREAccesosUsuarios.FRMAccesos
                         f.Show()
                         CType(Campo(f, "cmbGruposAccesos"), ComboBox).SelectedValue = 2
                         f.GetType.GetMethod("InsertarSeguridad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {"Ver", 1, 13})
                         f.GetType.GetMethod("Actualizar_Permisos_En_Cascada", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {1, 13, "Ver"})
                         f.Close()
                     End Using
                     Dim navegador As New ComponentFactory.Krypton.Navigator.KryptonNavigator
                     Dim dt As DataTable = New NEGMenuMDI.General().CargarSeguridad(navegador, "TMPConfigTest_2", New DevExpress.XtraNavBar.NavBarControl, 2)
                     Dim ids = dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idCfgCampo"))).ToList()
                     Assert.True({13, 10000, 10001, 10002}.All(Function(i) ids.Contains(i)), String.Join(",", ids))
                     Assert.DoesNotContain(10, ids)
                     Assert.Equal({"Configuracion"}, navegador.Pages.Select(Function(p) p.Name).ToArray())
                 End Sub)
    End Sub

    ''' <summary>
    ''' In user mode the permission grid reads the chosen user's own rows (CfgRUsuCam), not his group's id, and a cascade
    ''' given twice leaves one row of the user per entry, with the last value.
    ''' </summary>
    <Fact>
    Public Sub EnModoUsuarioLosPermisosSonLosDelUsuarioElegido()
        EnHiloUI(Sub()
                     Using f As New PREAccesosUsuarios.FRMAccesos
                         f.Show()
                         CType(Campo(f, "cmbGruposAccesos"), ComboBox).SelectedValue = 2
                         CType(Campo(f, "rbUsuario"), RadioButton).Checked = True
                         Assert.Equal(2, CInt(Campo(f, "IDGrupoActualAccesos")))
                         Assert.Equal("CfgRUsuCam", Campo(f, "TablaGrupoUsuario"))
                         f.GetType.GetMethod("Actualizar_Permisos_En_Cascada", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {0, 13, "Ver"})
                         f.GetType.GetMethod("Actualizar_Permisos_En_Cascada", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {1, 13, "Ver"})
                         Assert.Equal(1, CInt(BaseDatosPruebas.Valor(mBD.BDSeguridad, "SELECT COUNT(*) FROM CfgRUsuCam WHERE idCfgUsuario = 2 AND idCfgCampo = 10000")))
                         Assert.Equal(1, CInt(BaseDatosPruebas.Valor(mBD.BDSeguridad, "SELECT Ver FROM CfgRUsuCam WHERE idCfgUsuario = 2 AND idCfgCampo = 10000")))
                         CType(Campo(f, "rbTodoElGrupo"), RadioButton).Checked = True
                         Assert.Equal("CfgRGruCam", Campo(f, "TablaGrupoUsuario"))
                         f.Close()
                     End Using
                 End Sub)
    End Sub

    ''' <summary>
    ''' Editing a group (Modificar, Aceptar): the department chosen is saved, and shown again, by its id (Calidad, 7, stands
    ''' fourth in the list).
    ''' </summary>
    <Fact>
    Public Sub ElGrupoGuardaYMuestraSuDepartamentoPorSuId()
        EnHiloUI(Sub()
                     Using f As New PREAccesosUsuarios.FRMAccesos
                         f.Show()
                         Dim pulsar = Sub(metodo As String) f.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                         Dim departamento = CType(Campo(f, "cmbDepartamento"), ComboBox)
                         CType(Campo(f, "cmbGruposGestion"), ComboBox).SelectedValue = 2
                         pulsar("krModificarGrupo_Click")
                         departamento.SelectedIndex = departamento.FindStringExact("Calidad")
                         pulsar("KrAceptarGrupo_Click")
                         Assert.Equal(7, CInt(BaseDatosPruebas.Valor(mBD.BDSeguridad, "SELECT idTipDepartamento FROM CfgGrupo WHERE idCfgGrupo = 2")))
                         CType(Campo(f, "cmbGruposGestion"), ComboBox).SelectedValue = 2
                         pulsar("krModificarGrupo_Click")
                         Assert.Equal("Calidad", departamento.Text)
                         f.Close()
                     End Using
                 End Sub)
    End Sub

    ''' <summary>A new document's number: the counter's prefix with the year (YYYY, YY), the next number padded to its length.</summary>
    <Fact>
    Public Sub ElContadorDaElSiguienteNumeroConElAnio()
        Dim neg As New NEGFichas.General
        Dim anio As String = Date.Now.Year.ToString
        Dim primero As String = neg.Contador(10000, "DocPrueba")
        Assert.Equal("P-" & anio & "-00001", primero)
        mBD.Ejecutar("INSERT INTO DocPrueba VALUES (1, '" & primero & "', 10000)")
        Assert.Equal("P-" & anio & "-00002", neg.Contador(10000, "DocPrueba"))
        Assert.Equal("PC0100/" & anio.Substring(2), neg.Contador(10001, "DocPrueba"))
    End Sub

    ''' <summary>
    ''' A new counter (EvdeLia's CfgContador_F_General, new record of the record-form base): the form reads its Activo check
    ''' box as a Boolean, shows the new number and Guardar keeps it; Activo is saved unticked.
    ''' </summary>
    <Fact>
    Public Sub UnContadorNuevoEnsenaSuNumeroYSeGuardaConEl()
        Dim id As Integer
        ' The permission table as the main window hands it to a record form: named after its table.
        mBD.Ejecutar("SELECT *, CAST(1 AS BIT) AS Ver, CAST(1 AS BIT) AS Crear, CAST(1 AS BIT) AS Modificar, CAST(1 AS BIT) AS Eliminar, " &
                     "CAST(1 AS BIT) AS Imprimir, CAST(1 AS BIT) AS Exportar INTO TMPContadorTest FROM " & mBD.BDSeguridad & ".dbo.CfgCampo")
        Dim seguridad As DataTable = mBD.Consultar("SELECT * FROM TMPContadorTest")
        seguridad.TableName = "TMPContadorTest"
        EnHiloUI(Sub()
                     Dim ficha As New EvdeLia.CfgContador_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     ficha.CargaFormulario(seguridad, 1)
                     ficha.Show()
                     id = ficha.idTabla
                     Assert.Equal(id.ToString, ficha.Controls.Find("text_0", True).Single().Text)
                     ficha.Controls.Find("text_1", True).Single().Text = "Contador nuevo"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        Dim fila As DataRow = mBD.Consultar("SELECT Descripcion, Activo FROM CfgContador WHERE idCfgContador = @p0", id).Rows(0)
        Assert.Equal("CONTADOR NUEVO", fila("Descripcion").ToString.ToUpper)
        Assert.False(CBool(fila("Activo")))
    End Sub

    ''' <summary>The list's queries are its procedures; the one chosen becomes the user's predefined Consulta.</summary>
    <Fact>
    Public Sub LaConsultaElegidaQuedaPredefinidaParaElUsuario()
        EnHiloUI(Sub()
                     Using f As New PREGestionConsultasAdvGrid.PREConsultasAdvGrid("CfgContador_T_General", False, 2, "TMP", Nothing, 0)
                         Assert.Equal({"Activos", "Todos"}, f.ConsultasDisponibles().OrderBy(Function(n) n).ToArray())
                         Dim id As Integer = f.ElegirConsulta("Activos")
                         Assert.Equal(id, f.ElegirConsulta("Activos"))
                         Assert.Equal("Activos", mBD.Consultar("SELECT NombreConsulta FROM Consulta WHERE idUsuario=2 AND NombreForm='CfgContador_T_General' AND Predefinida=1").Rows(0)(0))
                     End Using
                 End Sub)
    End Sub
    ''' <summary>A lookup table (PREFormTablaTipo, "Configurar Lista"): a row added and a row changed in its grid reach the table.</summary>
    <Fact>
    Public Sub LaTablaTipoGuardaLasFilasNuevasYCambiadas()
        EnHiloUI(Sub()
                     Using f As New PREFormTablaTipo.FormTablaTipo("TipContador", 800, 600, 0)
                         f.Show()
                         Dim t As DataTable = CType(Campo(f, "ds"), DataSet).Tables("TipContador")
                         t.Rows.Add(7, "Obras")
                         t.Rows.Find(2)("desTipContador") = "Compras y gastos"
                         f.actualizar()
                         f.Close()
                     End Using
                 End Sub)
        Assert.Equal("Obras", mBD.Consultar("SELECT desTipContador FROM TipContador WHERE idTipContador = 7").Rows(0)(0))
        Assert.Equal("Compras y gastos", mBD.Consultar("SELECT desTipContador FROM TipContador WHERE idTipContador = 2").Rows(0)(0))
    End Sub
    ''' <summary>Company data (PREEmpresa): Modificar loads the company into its fields (its province by id), Aceptar writes them back, DirRutaConta and the province's id included.</summary>
    <Fact>
    Public Sub LaEmpresaGuardaSusDatosYLaRutaDeContabilidad()
        EnHiloUI(Sub()
                     Using f As New PREEmpresa.PREEmpresa
                         f.Show()
                         Dim pulsar = Sub(boton As String) f.GetType.GetMethod(boton & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                         pulsar("Btn_PartesMod")
                         Assert.Equal("Calle Mayor 1", CType(Campo(f, "Txt_Empresa_4"), Control).Text)
                         Assert.Equal("Madrid", CType(Campo(f, "cmb_Empresa_7"), Control).Text)
                         CType(Campo(f, "Txt_Empresa_21"), Control).Text = "CONTA/2026/"
                         CType(Campo(f, "cmb_Empresa_7"), ComboBox).SelectedIndex = CType(Campo(f, "cmb_Empresa_7"), ComboBox).FindStringExact("Lugo")
                         pulsar("Btn_Aceptar")
                         pulsar("Btn_PartesMod")
                         Assert.Equal("Lugo", CType(Campo(f, "cmb_Empresa_7"), Control).Text)
                         f.Close()
                     End Using
                 End Sub)
        Assert.Equal("CONTA/2026/", mBD.Consultar("SELECT DirRutaConta FROM cfgEmpresa WHERE idCfgEmpresa = 1").Rows(0)(0))
        Assert.Equal(27, CInt(mBD.Consultar("SELECT idTipProvincia FROM cfgEmpresa WHERE idCfgEmpresa = 1").Rows(0)(0)))
    End Sub
    ''' <summary>"Mis documentos": the documents the program wrote beside it (RECURSOS\DOC, XLS, PDF), newest first.</summary>
    <Fact>
    Public Sub MisDocumentosListaLoQueElProgramaEscribio()
        Dim pdf As String = Path.Combine(Application.StartupPath, "RECURSOS", "PDF", "PruebaConfig.pdf")
        Dim xls As String = Path.Combine(Application.StartupPath, "RECURSOS", "XLS", "PruebaConfig.xls")
        Try
            For Each f As String In {pdf, xls}
                Directory.CreateDirectory(Path.GetDirectoryName(f))
                File.WriteAllText(f, "x")
            Next
            File.SetLastWriteTime(pdf, Date.Now.AddDays(-1))
            Using f As New PREGestionDocumental.FRMDocumento(1)
                Dim lista = f.Documentos()
                Assert.True(lista.IndexOf(xls) >= 0 AndAlso lista.IndexOf(xls) < lista.IndexOf(pdf), String.Join(",", lista))
            End Using
        Finally
            File.Delete(pdf)
            File.Delete(xls)
        End Try
    End Sub
    ''' <summary>Report header and footer (PRECabeceraPieInforme): the footer image chosen is stored with its record (UPLOADPIE).</summary>
    <Fact>
    Public Sub LaImagenDelPieSeGuardaConSuRegistro()
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "PiePruebaConfig.png")
        Using bmp As New Drawing.Bitmap(20, 10)
            bmp.Save(ruta, Drawing.Imaging.ImageFormat.Png)
        End Using
        EnHiloUI(Sub()
                     Using f As New PRECabeceraPieInforme.CabeceraPieInforme_F_General
                         f.idTabla = 10000
                         f.ConversionImagen(ruta, "PIE")
                     End Using
                 End Sub)
        Assert.Equal(File.ReadAllBytes(ruta), CType(mBD.Consultar("SELECT ImagenPie FROM CabeceraPieInforme WHERE idCabeceraPieInforme = 10000").Rows(0)(0), Byte()))
        File.Delete(ruta)
    End Sub
    ''' <summary>
    ''' Conditional grid styles (PREHerramientaEstilosGrid; no list's tool opens it, so it is called as a list would): a new style of the
    ''' user's query is saved with its column, condition, value and font size.
    ''' </summary>
    <Fact>
    Public Sub UnEstiloDeLaConsultaSeGuardaConSuColumnaYCondicion()
        EnHiloUI(Sub()
                     Dim gv As New DevExpress.XtraGrid.Views.Grid.GridView
                     For Each campo As String In {"Descripcion", "Longitud"}
                         gv.Columns.AddField(campo).Caption = campo
                     Next
                     Using f As New PREHerramientaEstilosGrid.frmEstilosGrid(10000, gv, "CfgContador_T_General", 1)
                         f.Show()
                         Dim pulsar = Sub(boton As String) f.GetType.GetMethod(boton & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                         pulsar("TBtnNuevo")
                         CType(Campo(f, "cmbColumnas"), ComboBox).SelectedIndex = 1
                         CType(Campo(f, "cmbCondiciones"), ComboBox).SelectedValue = 2
                         CType(Campo(f, "txtVal1"), Control).Text = "4"
                         CType(Campo(f, "txtTamañoFuente"), Control).Text = "12"
                         pulsar("btnAceptar")
                         f.Close()
                     End Using
                 End Sub)
        Dim fila As DataRow = mBD.Consultar("SELECT NombreColumna, IdCfgTipCondicionEstilo, Valor1, TamañoFuente FROM ConEstilo WHERE IdConsulta = 10000").Rows(0)
        Assert.Equal({"Longitud", "2", "4", "12"}, fila.ItemArray.Select(Function(v) v.ToString).ToArray())
    End Sub
    ''' <summary>
    ''' Program versions (EvdeLia's VersionProgramas_F_General, a new record as the list opens it): the program chosen fills
    ''' its name and database, a column type not yet known is added to TipDatoCampo, and Aceptar keeps the version.
    ''' </summary>
    <Fact>
    Public Sub UnaVersionGuardaSuProgramaYElTipoDeCampoNuevo()
        EnHiloUI(Sub()
                     Using f As New EvdeLia.VersionProgramas_F_General
                         f.estadoPrincipal = PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal.Nuevo
                         f.CargaFormulario(Nothing, 1)
                         f.Show()
                         CType(Campo(f, "text_1"), ComboBox).SelectedValue = 1
                         CType(Campo(f, "text_4"), Control).Text = "2.0"
                         CType(Campo(f, "text_10"), Control).Text = "importe"
                         Dim tipo = CType(f.GetType.GetMethod("IdTipDatoCampo", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {"money"}), DataTable)
                         Assert.Equal(1, tipo.Rows.Count)
                         f.MetodoBotonAceptar()
                         f.Close()
                     End Using
                 End Sub)
        Dim fila As DataRow = mBD.Consultar("SELECT Programa, BBDD, NombreCampo FROM VersionProgramas WHERE NumVersion = '2.0'").Rows(0)
        Assert.Equal({"EvdeLia", "code_desarrollo_cd", "importe"}, fila.ItemArray.Select(Function(v) v.ToString).ToArray())
        Assert.Equal(1, mBD.Consultar("SELECT idTipDatoCampo FROM TipDatoCampo WHERE DesTipDatoCampo = 'money'").Rows.Count)
    End Sub
End Class
