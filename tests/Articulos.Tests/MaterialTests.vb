' The record forms of the articles' lists, as the lists open them: the article (PREMaterial's Material_F_General) with its
' header bound to Material by column ordinal and its annex tab bound to PMaterial_F_General's columns, and its barcode
' made from the company's EAN; the material type (PREMtrTipo's MtrTipo_F_General) with a family and a named subfamily added on
' its tab; the characteristic (EvdeLia's CaracteristicaMaterial_F_General) with a value added on its carvalor tab, and from
' the article's characteristics tab (Nueva).
Public Class MaterialTests
    Implements IClassFixture(Of BaseDatosArticulos)

    ''' <summary>
    ''' xUnit builds one BaseDatosArticulos for the whole class and hands that same instance to
    ''' every test, so all tests here work on one shared fixture.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    ''' <summary>
    ''' The mode and id go into the form's fields before CargaFormulario, because the load call
    ''' itself takes only the security object and 1. Show raises Load, and DoEvents then runs the
    ''' queued window messages so the boxes are filled before any assertion reads them.
    ''' </summary>
    Private Function Abrir(ByVal id As Integer) As PREMaterial.Material_F_General
        Dim ficha As New PREMaterial.Material_F_General
        ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        ' Searches the whole control tree, child containers included. Single throws when the name
        ' is missing or appears twice, so a renamed or duplicated box fails the test at this
        ' point.
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub ElAnexoDelArticuloSeEditaYSeGraba()
        EnHiloUI(Sub()
                     ' Article 2 in edit mode: header boxes text_1, text_2 and text_10 and the
                     ' check box text_5 are expected to show its stored values.
                     Dim ficha = Abrir(2)
                     Assert.Equal("Tornillo M8", Caja(ficha, "text_1").Text)
                     Assert.Equal("8400000000028", Caja(ficha, "text_2").Text)
                     Assert.Equal("TO-M8", Caja(ficha, "text_10").Text)
                     Assert.True(CType(Caja(ficha, "text_5"), CheckBox).Checked)

                     ' Another tab of the list on the left shows its own rows; then back to the annex.
                     Dim pestana = Sub(fila As Integer)
                                       ' The row set just before the click decides which tab
                                       ' opens: row 2 gives matalmacen here, and row 1 gives
                                       ' rlmatpro, row 3 rlmatcli and row 7 matcaracteristicas in
                                       ' the tests below.
                                       ficha.TDBGridBTN.Row = fila
                                       ' The handler is a non-public instance method of the base
                                       ' FormFicha. Reflection on the derived form type would not
                                       ' return a base class's private method, so it is looked up
                                       ' on FormFicha itself.
                                       GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, {ficha.TDBGridBTN, EventArgs.Empty})
                                   End Sub
                     pestana(2)
                     Assert.Equal("matalmacen", ficha.tablaRel)
                     Assert.Equal("Central", Caja(ficha, "almacen_1").Text)
                     ' Row 0 returns to the annex tab, and editarRelacion then works on that tab.
                     pestana(0)

                     ' In edit mode the annex's lookup boxes show the names of the article's type
                     ' and family.
                     ficha.editarRelacion()
                     Assert.Equal("Tornilleria", Caja(ficha, "mtrtipo_1").Text)
                     Assert.Equal("Metrica", Caja(ficha, "mtrfamilia_1").Text)
                     ' The price is typed with a decimal comma; after saving, the stored
                     ' PrecioVenta is expected to be 0.35.
                     Caja(ficha, "txtmatanexo_7").Text = "0,35"
                     ficha.GrabarRelacion()

                     ficha.Close()
                     ' The database is read only after Close, so the check sees what
                     ' GrabarRelacion wrote.
                     Assert.Equal(0.35, CDbl(mBD.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMaterial = 2")))
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnProveedorNuevoDelArticuloTomaSuPrecioDeCosteConDecimales()
        ' A non-integer cost is stored before the form opens, so a new supplier row has 12.5 to
        ' take.
        mBD.Ejecutar("UPDATE MatAnexo SET PrecioCoste = 12.5 WHERE idMaterial = 2")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(2)
                     ficha.TDBGridBTN.Row = 1
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, {ficha.TDBGridBTN, EventArgs.Empty})
                     Assert.Equal("rlmatpro", ficha.tablaRel)
                     ' On the rlmatpro tab, the new row's cost box is expected to show the stored
                     ' 12.5 as "12,5".
                     CType(Caja(ficha, "btnNuevaRela"), Button).PerformClick()
                     Assert.Equal("12,5", Caja(ficha, "txtrlmatpro_3").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub LasPestanasClienteYCaracteristicasAbrenYUnArticuloNuevoLeeSusMarcas()
        ' A client row for article 1 with supplier 1 is inserted, so the rlmatcli tab has a row
        ' whose proveedor_2 box shows that supplier's name.
        mBD.Ejecutar("INSERT INTO RlMatCli (idRlMatCli, idMaterial, idCliente, Referencia, Precio, idProveedor) VALUES (900, 1, 1, 'C-1', 0.45, 1)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(1)
                     ficha.TDBGridBTN.Row = 3
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, {ficha.TDBGridBTN, EventArgs.Empty})
                     Assert.Equal("rlmatcli", ficha.tablaRel)
                     Assert.Equal("Suministros Norte S.L.", Caja(ficha, "proveedor_2").Text)
                     ficha.TDBGridBTN.Row = 7
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha, {ficha.TDBGridBTN, EventArgs.Empty})
                     Assert.Equal("matcaracteristicas", ficha.tablaRel)
                     ficha.Close()

                     ' Article 3 has no characteristics, and its characteristics tab is expected
                     ' to open with an empty grid.
                     Dim sinCaracteristicas = Abrir(3)
                     sinCaracteristicas.TDBGridBTN.Row = 7
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sinCaracteristicas, {sinCaracteristicas.TDBGridBTN, EventArgs.Empty})
                     Assert.Equal(0, sinCaracteristicas.TDBGrid1.RowCount)
                     sinCaracteristicas.Close()

                     ' A new article gets mode Nuevo and no idTabla; its text_5 box is expected to
                     ' start unticked.
                     Dim nueva As New PREMaterial.Material_F_General
                     nueva.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     nueva.CargaFormulario(mBD.Seguridad(), 1)
                     nueva.Show()
                     Application.DoEvents()
                     Assert.False(CType(Caja(nueva, "text_5"), CheckBox).Checked)
                     nueva.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaFamiliaNuevaSeGrabaEnSuTipo()
        EnHiloUI(Sub()
                     Dim ficha As New PREMtrTipo.MtrTipo_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 2
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("Herramienta", ficha.Controls.Find("text_1", True).Single().Text)
                     Assert.False(CType(ficha.Controls.Find("text_4", True).Single(), CheckBox).Checked)

                     ' NuevaRelacion starts a family row on the open type's tab. After saving, the
                     ' family named Electrica must carry idMtrTipo 2, the id of the type being
                     ' shown.
                     ficha.NuevaRelacion()
                     ficha.Controls.Find("txtmtrfamilia_2", True).Single().Text = "Electrica"
                     ficha.GrabarRelacion()
                     ficha.Close()
                     Assert.Equal(2, CInt(mBD.Valor("SELECT idMtrTipo FROM MtrFamilia WHERE Nombre = 'Electrica'")))
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaSubfamiliaConNombreDejaLaCajaYSeGrabaEnSuFamilia()
        EnHiloUI(Sub()
                     ' estadoPrincipal is left at the form's default here, unlike the other record
                     ' forms opened in this class.
                     Dim ficha As New PREMtrTipo.MtrTipo_F_General
                     ficha.idTabla = 2
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     ficha.editarRelacion()
                     ' The name box takes focus before its text is set. Focus then moves to
                     ' BtnAceptarSubFamilia, and DoEvents lets the name box's leave handling run.
                     ' The Focused assertion checks that focus really left the box once a name was
                     ' typed.
                     CType(Caja(ficha, "BtnNuevaSubFamilia"), Button).PerformClick()
                     Dim nombre = Caja(ficha, "subfamilia_2")
                     nombre.Focus()
                     nombre.Text = "Cobre"
                     Dim aceptar = CType(Caja(ficha, "BtnAceptarSubFamilia"), Button)
                     aceptar.Focus()
                     Application.DoEvents()
                     Assert.True(aceptar.Focused)
                     aceptar.PerformClick()
                     ficha.Close()
                 End Sub)
        ' Checked after the UI lambda finishes and the form is closed: the subfamily must belong
        ' to family 2.
        Assert.Equal(2, CInt(mBD.Valor("SELECT idMtrFamilia FROM SubFamilia WHERE Nombre = 'Cobre'")))
    End Sub

    <Fact>
    Public Sub LaCaracteristicaSeEditaYGanaUnValor()
        EnHiloUI(Sub()
                     ' The characteristic form is created by assembly and type name, then
                     ' unwrapped and used only through the base FormFicha.
                     Dim ficha = CType(Activator.CreateInstance("EvdeLia", "EvdeLia.CaracteristicaMaterial_F_General").Unwrap, PREFormFicha.FormFicha)
                     ficha.idTabla = 5001
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("Paso de rosca", ficha.Controls.Find("text_2", True).Single().Text)
                     ' Orden is set to 5 and saved through MetodoBotonAceptar before NuevaRelacion
                     ' opens a carvalor row on the same form.
                     ficha.Controls.Find("text_4", True).Single().Text = "5"
                     ficha.MetodoBotonAceptar()

                     ficha.NuevaRelacion()
                     ' The value is free text and is expected back unchanged, comma and unit
                     ' included.
                     ficha.Controls.Find("txtcarvalor_3", True).Single().Text = "1,25 mm"
                     ficha.GrabarRelacion()
                     ficha.Close()
                     Assert.Equal(5, CInt(mBD.Valor("SELECT Orden FROM CaracteristicaMaterial WHERE idCaracteristicaMaterial = 5001")))
                     Assert.Equal("1,25 mm", mBD.Valor("SELECT Valor FROM CarValor WHERE idCaracteristicaMaterial = 5001").ToString)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NuevaEnCaracteristicasDelArticuloGrabaUnValor()
        ' A lambda runs the same count query before and after the test, so only a rise of one is
        ' asserted, not an absolute number.
        Dim valores = Function() CInt(mBD.Valor("SELECT COUNT(*) FROM CarValor WHERE idCaracteristicaMaterial = 5000"))
        Dim antes As Integer = valores()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(1)
                     ' This overload picks the tab by table name and caption; it is chosen by its
                     ' (String, String) signature instead of by setting a grid row.
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"matcaracteristicas", "Características"})
                     Dim menu As ContextMenuStrip = Caja(ficha, "BtnCaracteristicasMaterial").ContextMenuStrip
                     ' OnItemClicked is ToolStrip's protected raiser of ItemClicked. Invoking it
                     ' on the button's context menu with the TLSNueva item acts like clicking the
                     ' Nueva option.
                     GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(menu.Items("TLSNueva"))})
                     ' The new value typed in its row, then a move to another row: the row left is written.
                     Dim grid As Object = Caja(ficha, "TDBGrid1")
                     ' The new value is taken to be the one with the highest idCarValor. Column 5
                     ' of the grid shows the ids, and column 6 the values.
                     Dim id As String = mBD.Valor("SELECT MAX(idCarValor) FROM CarValor").ToString
                     Dim fila As Integer = Enumerable.Range(0, grid.RowCount).First(Function(i) grid.Columns(5).CellText(i) = id)
                     grid.Row = fila
                     grid.Columns(6).Value = "1,5 mm"
                     ' Moves to any other row: a new row at 0 goes to row 1, and one at 3 goes to
                     ' row 0.
                     grid.Row = If(fila = 0, 1, 0)
                     ' From the last row, a filter that leaves fewer rows shows no box.
                     grid.Row = grid.RowCount - 1
                     ' No assertion follows; this step only has to get through setting the filter
                     ' while the last row is current.
                     grid.Columns(6).FilterText = "1,5"
                     ficha.Close()
                 End Sub)
        ' Both checks run after the form has closed.
        Assert.Equal(antes + 1, valores())
        Assert.Equal("1,5 mm", mBD.Valor("SELECT Valor FROM CarValor WHERE idCarValor = (SELECT MAX(idCarValor) FROM CarValor)"))
    End Sub

    <Fact>
    Public Sub UnValorQueSaleDelFiltroSeGrabaAlDejarSuFila()
        ' Declared outside the UI lambda so the ids stay readable in the final database check.
        Dim ids As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(1)
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"matcaracteristicas", "Características"})
                     Dim menu As ContextMenuStrip = Caja(ficha, "BtnCaracteristicasMaterial").ContextMenuStrip
                     Dim opcion = Sub(nombre As String) GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(menu.Items(nombre))})
                     Dim grid As Object = Caja(ficha, "TDBGrid1")
                     ' Returns the index of the shown row whose column 5 holds the id. First
                     ' throws when no row matches, for example when the filter hides that row.
                     Dim fila = Function(id As String) Enumerable.Range(0, grid.RowCount).First(Function(i) grid.Columns(5).CellText(i) = id)
                     ' Two new values that the filter "10" shows.
                     For Each valor As String In {"10 mm", "10,5 mm"}
                         ' On each pass: Nueva, take the new highest id, go to its row, type the
                         ' value, then leave the row so it is written.
                         opcion("TLSNueva")
                         ids.Add(mBD.Valor("SELECT MAX(idCarValor) FROM CarValor").ToString)
                         grid.Row = fila(ids.Last())
                         grid.Columns(6).Value = valor
                         grid.Row = If(fila(ids.Last()) = 0, 1, 0)
                     Next
                     ' The filter "10" is expected to leave exactly the two values just added, "10
                     ' mm" and "10,5 mm".
                     grid.Columns(6).FilterText = "10"
                     Assert.Equal(2, grid.RowCount)
                     ' Editar on the first shown row, "11 mm" typed in its cell, then the other row.
                     grid.Col = 6
                     grid.Row = fila(ids(0))
                     opcion("TLSEditar")
                     Dim celdas As DataGridView = grid.InnerGrid
                     Assert.True(celdas.BeginEdit(True))
                     celdas.EditingControl.Text = "11 mm"
                     ' Leaving the edited row commits "11 mm", which no longer matches the filter.
                     ' One row remains, and the current row must be the second value's.
                     grid.Row = fila(ids(1))
                     Application.DoEvents()
                     Assert.Equal(1, grid.RowCount)
                     Assert.Equal(ids(1), grid.Columns(5).CellText(grid.Row))
                     ficha.Close()
                 End Sub)
        ' The edited value must be stored even though its row dropped out of the filtered view.
        Assert.Equal("11 mm", mBD.Valor("SELECT Valor FROM CarValor WHERE idCarValor = " & ids(0)))
    End Sub

    <Fact>
    Public Sub ElCodigoDeBarrasLlevaElEanDeLaEmpresa()
        mBD.Ejecutar("UPDATE CfgEmpresa SET EAN = '8412345678'")
        Dim ficha = Abrir(3)
        Assert.Equal({"Codigo Barras"}, EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(Caja(ficha, "BtnGenerarCodeBar"), Button).PerformClick()))
        Dim codigo As String = Caja(ficha, "text_2").Text
        ficha.Close()
        ' Read before Close. The code must be 13 characters: "84345678" followed by five digits.
        Assert.Matches("^84345678[0-9]{5}$", codigo)
    End Sub
End Class
