Imports System.Reflection

''' <summary>
''' Social-services beneficiaries (PREUsuario's Usuario_F_General on FormFicha): the record opens on its first tab
''' (reception); choosing courses in the related-tables grid shows them, and a new course row belongs to the record.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class UsuarioTests

    ''' <summary>
    ''' The shared database fixture, used to open records and count their related rows.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub CambiaDePestanaYAnadeUnCurso()
        EnHiloUI(Sub()
                     ' Record 1 opens on its first related table, usuacogida.
                     Dim ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, 1)
                     Assert.Equal("usuacogida", ficha.tablaRel)

                     ' GetMethod on the derived type does not return private methods declared in a
                     ' base class. That is why the handler is looked up on FormFicha itself.
                     ficha.TDBGridBTN.Row = 1
                     GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ficha, {ficha, EventArgs.Empty})
                     Assert.Equal("usucurso", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' The seeded record already has one course, so the new row makes 2.
                     Assert.Equal(2, mBD.Consultar("SELECT idUsuCurso FROM UsuCurso WHERE idUsuario = @p0", 1).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CadaPestanaMuestraLasFilasDelUsuario()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, 1)
                     Dim mostrar As MethodInfo = GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance)
                     ' Rows 0 and 1 were covered by the previous test. Each later row has to make
                     ' the tab named after tablaRel visible and set idTablaRel; tablaRel is the
                     ' assertion message, so a failure names the page.
                     For fila As Integer = 2 To ficha.TDBGridBTN.RowCount - 1
                         ficha.TDBGridBTN.Row = fila
                         mostrar.Invoke(ficha, {ficha, EventArgs.Empty})
                         Assert.True(ficha.JTab.TabPages(ficha.tablaRel).TabVisible, ficha.tablaRel)
                         Assert.NotEqual("", ficha.idTablaRel.ToString)
                     Next
                     ' The loop ends on the last row, which is the employment annex.
                     Assert.Equal("usuempleoanexo", ficha.tablaRel)
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' The address, contacts, training, languages, housing mediation and employment annex pages, offered in the relation list:
    ''' on a new person a row added on each (Nuevo, its boxes, Aceptar), Guardar; reopened, each page shows its row, the
    ''' contact's value in its box, shown and labelled by its type.
    ''' </summary>
    <Fact>
    Public Sub PaginasNuevasGuardanSuFilaYLaMuestranAlReabrir()
        ' Each entry holds a page, a control on that page and the value to type into it. Pages
        ' with two entries get both values in a single row.
        Dim cajas = {({"usudomicilio", "txtusudomicilio_2", "Calle Mayor 5"}), ({"usudomicilio", "cmbusudomicilio_4", "Valencia"}),
                     ({"usucontacto", "cmbusucontacto_2", "Telefono"}), ({"usucontacto", "txtusucontacto_3", "600111222"}), ({"usuformacion", "cmbusuformacion_3", "Homologado"}),
                     ({"usuidioma", "cmbusuidioma_3", "Alto"}), ({"usumediacionvivienda", "cmbusumediacionvivienda_3", "Con inmobiliaria"}),
                     ({"usuempleoanexo", "cmbusuempleoanexo_16", "Fluido"})}
        ' The page is found by its name in column 0 of TDBGridBTN rather than by a fixed row. Its
        ' absence fails the assertion before the click runs.
        Dim mostrar = Sub(f As PREUsuario.Usuario_F_General, pagina As String)
                          Dim paginas = Enumerable.Range(0, f.TDBGridBTN.RowCount).Select(Function(i) f.TDBGridBTN.Columns(0).CellText(i)).ToList
                          Assert.Contains(pagina, paginas)
                          f.TDBGridBTN.Row = paginas.IndexOf(pagina)
                          GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
                      End Sub
        EnHiloUI(Sub()
                     Dim ficha As New PREUsuario.Usuario_F_General
                     ' The record is put into Nuevo state before CargaFormulario loads it, so
                     ' Aceptar later inserts a new person.
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     ficha.Controls.Find("text_1", True)(0).Text = "Nadia"
                     ' GroupBy keeps the order in which pages first appear, so the six pages are
                     ' visited once each.
                     For Each pagina In cajas.GroupBy(Function(c) c(0))
                         mostrar(ficha, pagina.Key)
                         ' The relation row is created before its boxes are filled, and
                         ' GrabarRelacion stores it before the next page is shown.
                         ficha.NuevaRelacion()
                         For Each c In pagina
                             ficha.Controls.Find(c(1), True)(0).Text = c(2)
                         Next
                         ficha.GrabarRelacion()
                     Next
                     ' Aceptar saves the person, and idTabla then holds its new id, which is used
                     ' to reopen the record.
                     ficha.MetodoBotonAceptar()
                     Dim id As Integer = ficha.idTabla
                     ficha.Close()
                     ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, id)
                     For Each c In cajas
                         mostrar(ficha, c(0))
                         Assert.Equal(c(2), ficha.Controls.Find(c(1), True)(0).Text)
                     Next
                     mostrar(ficha, "usucontacto")
                     ' The contact value box is visible, and lblEnlazar shows the contact's type.
                     Assert.Equal({"True", "Telefono"}, {ficha.Controls.Find("txtusucontacto_3", True)(0).Visible.ToString, ficha.Controls.Find("lblEnlazar", True)(0).Text})
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' A person made on the form is given its Nº Expediente, the next whole number, when Guardar saves it; the box shows
    ''' it on reopening and DOC.1A, which reads it as an integer, lists the person.
    ''' </summary>
    <Fact>
    Public Sub UsuarioNuevoRecibeSuExpedienteYSaleEnElDOC1A()
        ' Both values are declared outside the lambda so they can be checked after EnHiloUI has
        ' returned.
        Dim id As Integer
        Dim numero As String = ""
        EnHiloUI(Sub()
                     Dim ficha As New PREUsuario.Usuario_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     ficha.Controls.Find("text_1", True)(0).Text = "Yusuf"
                     ficha.Controls.Find("text_2", True)(0).Text = "Benali"
                     ficha.MetodoBotonAceptar()
                     id = ficha.idTabla
                     ficha.Close()
                     ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, id)
                     numero = ficha.Controls.Find("text_3", True)(0).Text
                     ficha.Close()
                 End Sub)
        ' The new number must be greater than every other user's NumExpediente read as an integer.
        ' The number itself is the failure message.
        Assert.True(CInt(numero) > CInt(BaseDatosResidencia.Leer("SELECT MAX(CAST(NumExpediente AS INT)) FROM Usuario WHERE idUsuario <> @p0", id)), numero)
        ' An action dated within the report's one-day range is added for the new user, so DOC.1A
        ' lists that user.
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "INSERT INTO UsuAccion (idUsuAccion, idUsuario, Fecha, idTipAccion, Cantidad, Importe) VALUES (@p0, @p1, @p2, 1, 1, 0)", 9001, id, New Date(2027, 1, 15))
        Dim texto As String = UsuarioInformesTests.InformeExcel("Doc1A_*", Sub(lista)
                                                                             CType(lista.Controls.Find("txtFeIni", True)(0), DateTimePicker).Value = New Date(2027, 1, 15)
                                                                             CType(lista.Controls.Find("txtFeFin", True)(0), DateTimePicker).Value = New Date(2027, 1, 15)
                                                                             ' The handler receives the BtnAceptar button as
                                                                             ' sender, as a real click would pass it.
                                                                             lista.GetType.GetMethod("BtnAceptar_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {lista.Controls.Find("BtnAceptar", True)(0), EventArgs.Empty})
                                                                         End Sub)
        Assert.Contains("Benali, Yusuf", texto)
    End Sub

    ''' <summary>Anexo 8 of the Anexo tab's Imprimir: the people placed in a job between the two dates.</summary>
    <Fact>
    Public Sub Anexo8ConLasInsercionesEntreLasFechas()
        ' Earlier Anexo8 files are deleted so that Single below finds only this run's output.
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RECURSOS", "XLS")
        For Each f As String In Directory.GetFiles(carpeta, "Anexo8_*")
            File.Delete(f)
        Next
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(New PREUsuario.Usuario_F_General, mBD, 1)
                     ' The menu item is built by hand. Its Name chooses the report, and its Tag
                     ' holds the templates folder.
                     ficha.CmTBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Anexo 8") With {.Name = "Anexo8", .Tag = "\RECURSOS\XLT\"}))
                     CType(ficha.Controls.Find("FechaGBInicio", True)(0), DateTimePicker).Value = New Date(2026, 11, 1)
                     CType(ficha.Controls.Find("FechaGBFin", True)(0), DateTimePicker).Value = New Date(2026, 11, 30)
                     ' Siguiente runs with November's dates set above.
                     Pulsar(ficha, "BtnGBSiguiente_Click")
                     ficha.Close()
                 End Sub)
        ' Exactly one Anexo8 file must exist after the run.
        Dim texto As String = File.ReadAllText(Directory.GetFiles(carpeta, "Anexo8_*").Single)
        Assert.Contains("El Idrissi, Amina", texto)
        Assert.Contains("Hostal Sol", texto)
        Assert.DoesNotContain("Popescu", texto)
    End Sub

End Class

''' <summary>
''' The beneficiaries' Word report (PREUsuario's Usuario_T_General, Imprimir "Área de integración social y laboral"): the
''' template's markers take the centre's data and the document is written to RECURSOS\DOC.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class UsuarioInformesTests

    <Fact>
    Public Sub InformeWordLlevaLosDatosDelCentro()
        ' The file name carries today's short date with its slashes replaced, so it depends on the
        ' culture's date format. An old file is deleted so the read below sees this run's
        ' document.
        Dim destino As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RECURSOS", "DOC", "IntegracionSocualLaboral_" & Date.Now.ToShortDateString.Replace("/", "_") & ".doc")
        If File.Exists(destino) Then File.Delete(destino)
        EnHiloUI(Sub()
                     Using lista As New PREUsuario.Usuario_T_General
                         Dim item As New ToolStripMenuItem("Área de integración social y laboral") With {.Name = "IntegracionSocualLaboral"}
                         ' The item-clicked handler is called with no sender, and the report is
                         ' chosen only by the item's Name.
                         lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(item))
                     End Using
                 End Sub)
        Dim texto As String = File.ReadAllText(destino)
        Assert.Contains("Empresa: Residencia Los Olmos", texto)
        Assert.Contains("Código postal: 50001", texto)
        ' A leftover xPoblacion marker would mean that template field was not replaced.
        Assert.DoesNotContain("xPoblacion", texto)
    End Sub

    ''' <summary>AISL: one sheet per action type with the centre's header, each user's line on the sheet of the action.</summary>
    <Fact>
    Public Sub InformeAISLUnaHojaPorTipoDeAccion()
        ' InformeExcel clears old Doc01 files and returns the text of the single new one.
        Dim texto As String = InformeExcel("Doc01_*", Sub(lista) lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("AISL") With {.Name = "AISL"})))
        Assert.Contains("Empresa de desarrollo", texto)
        ' Hoja cuts out the text from the "Alimentos" sheet up to the "Ropero" sheet, so the check
        ' applies only to that sheet.
        Assert.Contains("El Idrissi, Amina", Hoja(texto, "Alimentos", "Ropero"))
        Assert.DoesNotContain("Popescu", Hoja(texto, "Alimentos", "Ropero"))
    End Sub

    ''' <summary>DOC.1A: the users with an action between the dates, each on the sheet of the action's type, and on each sheet the totals the template's markers ask for.</summary>
    <Fact>
    Public Sub InformeDOC1AConLosUsuariosDelPeriodoYSusTotales()
        Dim texto As String = InformeExcel("Doc1A_*", Sub(lista)
                                                          CType(lista.Controls.Find("txtFeIni", True)(0), DateTimePicker).Value = New Date(2026, 11, 24)
                                                          CType(lista.Controls.Find("txtFeFin", True)(0), DateTimePicker).Value = New Date(2026, 12, 31)
                                                          lista.GetType.GetMethod("BtnAceptar_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {lista.Controls.Find("BtnAceptar", True)(0), EventArgs.Empty})
                                                      End Sub)
        ' Everything before the "Ropero" sheet, which takes in the first sheet.
        Dim primera As String = texto.Substring(0, texto.IndexOf("ss:Name=""Ropero"""))
        Assert.Contains("El Idrissi, Amina", primera)
        Assert.DoesNotContain("Popescu", primera)
        ' A leftover x_TotalE marker would mean the total was not written into the sheet.
        Assert.DoesNotContain("x_TotalE", primera)
        Assert.Contains("Popescu, Iulian", Hoja(texto, "Ropero", "NO DEFINIDO"))
        Assert.DoesNotContain("x_TotalE", Hoja(texto, "Ropero", "NO DEFINIDO"))
    End Sub

    ''' <summary>DOC.1B: each user's courses on the sheet of his action's type.</summary>
    <Fact>
    Public Sub InformeDOC1BCadaUsuarioEnLaHojaDeSuAccion()
        Dim texto As String = InformeExcel("Doc1B_*", Sub(lista) lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("DOC.1B") With {.Name = "DOC.1B"})))
        Assert.Contains("El Idrissi, Amina", Hoja(texto, "Alimentos", "Ropero"))
        Assert.DoesNotContain("Popescu", Hoja(texto, "Alimentos", "Ropero"))
        Assert.Contains("Popescu, Iulian", Hoja(texto, "Ropero", "NO DEFINIDO"))
    End Sub

    ''' <summary>The text of a sheet of the report, up to the next one.</summary>
    Private Shared Function Hoja(ByVal texto As String, ByVal nombre As String, ByVal siguiente As String) As String
        ' Sheets are located by their ss:Name attribute. With nombre at offset 100 and siguiente
        ' at 400, the result is the 300 characters from offset 100. The next sheet must come after
        ' this one, or the length is negative and Substring throws.
        Dim desde As Integer = texto.IndexOf("ss:Name=""" & nombre & """")
        Return texto.Substring(desde, texto.IndexOf("ss:Name=""" & siguiente & """") - desde)
    End Function

    ''' <summary>DOC.1A: a user with no annex, listed after one with every mark, gets none of those marks, only the non-EU one.</summary>
    <Fact>
    Public Sub InformeDOC1ANoPasaLasMarcasDeUnUsuarioAlSiguiente()
        ' User 9101 has an annex with every mark set, user 9102 has no annex, and both have an
        ' action on the same day.
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "INSERT INTO Usuario (idUsuario, Nombre, Apellidos, NumExpediente) VALUES (9101, 'Con', 'Marcas', '9101'), (9102, 'Sin', 'Anexo', '9102'); " &
            "INSERT INTO UsuAnexo (idUsuAnexo, idUsuario, idTipSexo, idTipCatalogacionEdad, idTipSituacionLaboral, idTipCaracteristicaSector, PoblacionGitana, InmigranteEuropeo) VALUES (9101, 9101, 1, 1, 1, 1, 1, 1); " &
            "INSERT INTO UsuAccion (idUsuAccion, idUsuario, Fecha, idTipAccion, Cantidad, Importe) VALUES (9101, 9101, '10/02/2027', 1, 1, 0), (9102, 9102, '10/02/2027', 1, 1, 0)")
        Dim texto As String = InformeExcel("Doc1A_*", Sub(lista)
                                                          CType(lista.Controls.Find("txtFeIni", True)(0), DateTimePicker).Value = New Date(2027, 2, 10)
                                                          CType(lista.Controls.Find("txtFeFin", True)(0), DateTimePicker).Value = New Date(2027, 2, 10)
                                                          lista.GetType.GetMethod("BtnAceptar_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {lista.Controls.Find("BtnAceptar", True)(0), EventArgs.Empty})
                                                      End Sub)
        ' Splitting on "<Row" gives one piece per spreadsheet row. Single requires exactly one row
        ' to hold the user without an annex.
        Dim fila As String = texto.Split({"<Row"}, StringSplitOptions.None).Single(Function(f) f.Contains("Anexo, Sin"))
        ' The number of ">X<" cells is the number of pieces minus one. Exactly one mark is
        ' allowed, the non-EU one.
        Assert.Equal(1, fila.Split({">X<"}, StringSplitOptions.None).Length - 1)
    End Sub

    ''' <summary>
    ''' Deletes the previous files matching patron, runs imprimir on a new list form on the UI
    ''' thread, and returns the text of the file produced. UsuarioTests also calls it, which is why
    ''' it is Friend Shared.
    ''' </summary>
    Friend Shared Function InformeExcel(ByVal patron As String, ByVal imprimir As Action(Of PREUsuario.Usuario_T_General)) As String
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RECURSOS", "XLS")
        For Each f As String In Directory.GetFiles(carpeta, patron)
            File.Delete(f)
        Next
        EnHiloUI(Sub()
                     Using lista As New PREUsuario.Usuario_T_General
                         imprimir(lista)
                     End Using
                 End Sub)
        ' Single fails if the run wrote no file or more than one file matching patron.
        Return File.ReadAllText(Directory.GetFiles(carpeta, patron).Single)
    End Function

End Class
