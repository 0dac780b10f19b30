''' <summary>
''' The record forms of area 080 as the main window opens them from their lists (estado modificar, idTabla,
''' CargaFormulario): the staff member (PREPersonal's Personal_F_General), the course (EvdeLia's Curso_F_General), the job position
''' (PREPuesto's Puesto_F_General), the process (PRESegProceso's SegProceso_F_General), the quality record (EvdeLia's ContRegCalidad_F_General);
''' the quality staff grid (PreGestionCalidadPersonal's CalidadPersonal), the internal audits' list (EvdeLia's AuditInt_T_General) and its record form,
''' the improvement action (PREAccMejora's AccMejora_F_General); the staff helpers (NEGPersonal).
''' </summary>
<Collection("BaseDatosPersonal")>
Public Class FichasTests
    ''' <summary>
    ''' This is the collection's one shared fixture. Its Seguridad table is handed to each form
    ''' these tests open.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosPersonal

    ''' <summary>
    ''' xUnit injects the same BaseDatosPersonal into every test class of the collection. Rows
    ''' inserted by one test therefore stay visible to the others, so each test uses its own ids
    ''' (8000 and up, 9001) or its own values to find its rows.
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosPersonal)
        mBD = bd
    End Sub

    <Fact>
    Public Sub VacacionesCuentanDiasHabilesSinFinesDeSemanaNiFestivos()
        EnHiloUI(Sub()
                     ' Employee 8000's record. Relation 10 is the holidays tab, and its
                     ' working-days box shows 10 for the existing row before a new one is started.
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     Assert.Equal("Lucia", Caja(ficha, "text_1").Text)
                     MostrarRelacion(ficha, 10)
                     Assert.Equal("pervacaciones", ficha.tablaRel)
                     Assert.Equal("10", Caja(ficha, "txtpervacaciones_6").Text)
                     ficha.NuevaRelacion()
                     ' 15-24/12: 10 days, a weekend (19-20); the holiday of 25/12 is past the end.
                     Caja(ficha, "txtpervacaciones_2").Value = New Date(2026, 12, 15)
                     Caja(ficha, "txtpervacaciones_3").Value = New Date(2026, 12, 24)
                     ' Box 6 is recomputed from the two dates alone, without saving.
                     Assert.Equal("8", Caja(ficha, "txtpervacaciones_6").Text)
                     Caja(ficha, "txtpervacaciones_2").Value = New Date(2026, 12, 21)
                     Caja(ficha, "txtpervacaciones_3").Value = New Date(2027, 1, 1)
                     ' The description is set so the final query can find this row among employee
                     ' 8000's holidays.
                     Caja(ficha, "txtpervacaciones_5").Text = "Navidad"
                     ' 12 days, a weekend (26-27) and two holidays of TipFestivos (25/12, 1/1).
                     Assert.Equal("12", Caja(ficha, "txtpervacaciones_4").Text)
                     ' Box 4 keeps the 12 calendar days, while box 6 drops Saturday 26, Sunday 27
                     ' and the two holidays: 12 - 2 - 2 = 8.
                     Assert.Equal("8", Caja(ficha, "txtpervacaciones_6").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' This confirms that the computed 8 reached the DiasHabiles column, not only the box.
        Assert.Equal(8, CInt(BaseDatosPersonal.Dato("SELECT DiasHabiles FROM PerVacaciones WHERE idPersonal = 8000 AND Descripcion = @p0", "Navidad")))
    End Sub

    <Fact>
    Public Sub AnexoMuestraSusCajasYElRecuadroDeSuShapeContainer()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     ' The annex (peranexo) is the relation shown on opening, with no
                     ' MostrarRelacion call.
                     Assert.Equal("peranexo", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' The loop lets the form paint for about half a second. The screen capture
                     ' below reads real pixels, so an unpainted form would give wrong colours.
                     For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(50) : Next
                     ' Copies one screen pixel at a point of a control. This returns what is
                     ' actually drawn there, including lines from other controls over it, unlike
                     ' the control's own BackColor.
                     Dim enPantalla = Function(c As Control, x As Integer, y As Integer)
                                          Using b As New Drawing.Bitmap(1, 1), g = Drawing.Graphics.FromImage(b)
                                              g.CopyFromScreen(c.PointToScreen(New Drawing.Point(x, y)), Drawing.Point.Empty, New Drawing.Size(1, 1))
                                              Return b.GetPixel(0, 0).ToArgb()
                                          End Using
                                      End Function
                     ' Salario Bruto Anual, inside the rectangle (478, 47, 243 x 93) that ShapeContainer2 draws over the whole page.
                     Dim salario As Control = Caja(ficha, "txtperanexo_9")
                     ' A pixel near the right edge of the salary box must be the box's own
                     ' background, so the rectangle drawn over the page does not cover the box.
                     Assert.Equal(salario.BackColor.ToArgb(), enPantalla(salario, salario.Width - 4, salario.Height \ 2))
                     ' x 600 lies between 478 and 478 + 243 = 721, and y 47 is the rectangle's top
                     ' edge, so that pixel must be the line itself in the window text colour.
                     Assert.Equal(Drawing.SystemColors.WindowText.ToArgb(), enPantalla(Caja(ficha, "UiTabPage1"), 600, 47))
                     ' The boxes' CbTipoTexto is NoLetrasNiNumeros (any text): the company's, on a text column, takes digits and letters as
                     ' typed, the salary's, on a FLOAT column, its figure; both are saved.
                     Dim tecla As Reflection.MethodInfo = GetType(CLPTextBox.TextBoxEx).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     ' '2' and 'T' check one digit and one letter on the company box.
                     For Each c As Char In "2T"
                         Dim e As New KeyPressEventArgs(c)
                         tecla.Invoke(Caja(ficha, "txtperanexo_4"), New Object() {e})
                         Assert.False(e.Handled, c)
                     Next
                     ' 24000 goes into a FLOAT column, which the final query reads back as
                     ' 24000.0.
                     salario.Text = "24000"
                     Caja(ficha, "txtperanexo_4").Text = "Transportes Lema 2"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' The company name, typed with its digit, is the key that finds the saved annex row.
        Assert.Equal(24000.0, CDbl(BaseDatosPersonal.Dato("SELECT SalarioBrutoAnual FROM PerAnexo WHERE Empresa = @p0", "Transportes Lema 2")))
    End Sub

    <Fact>
    Public Sub AnexoConGastosVaciosDejaLaCajaYSeGrabaSinEllos()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtperanexo_4").Text = "Gastos Vacios"
                     Dim salario As Control = Caja(ficha, "txtperanexo_9")
                     ' Focusing each box in turn stands in for tabbing. The salary box is given
                     ' focus before its text is set, as a user typing would.
                     salario.Focus()
                     salario.Text = "30000"
                     ' Tab into the empty Gastos S.S. % (a FLOAT column), then on to the next box and to Aceptar.
                     Dim gastos As Control = Caja(ficha, "txtperanexo_10")
                     gastos.Focus()
                     Dim siguiente As Control = Caja(ficha, "txtperanexo_11")
                     siguiente.Focus()
                     Application.DoEvents()
                     ' The next box holding focus shows that leaving the empty Gastos box was not
                     ' refused.
                     Assert.True(siguiente.Focused)
                     Dim enlace As Binding = gastos.DataBindings("Text")
                     ' The bound row's Gastos field must still be DBNull after the box loses
                     ' focus. An empty text written into the FLOAT field would fail here or on
                     ' saving.
                     Assert.IsType(Of DBNull)(CType(enlace.BindingManagerBase.Current, DataRowView)(enlace.BindingMemberInfo.BindingField))
                     Dim aceptar As Control = ficha.btnAceptar
                     aceptar.Focus()
                     Application.DoEvents()
                     ' Aceptar must also be able to take focus. The row is then saved through its
                     ' click rather than through GrabarRelacion.
                     Assert.True(aceptar.Focused)
                     ficha.btnAceptar.PerformClick()
                     ficha.Close()
                 End Sub)
        ' The row exists with its salary, so saving with the FLOAT field left empty succeeded.
        Assert.Equal(30000.0, CDbl(BaseDatosPersonal.Dato("SELECT SalarioBrutoAnual FROM PerAnexo WHERE Empresa = @p0", "Gastos Vacios")))
    End Sub

    <Fact>
    Public Sub NominaNuevaGrabaCadaImporteEnSuColumna()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8001, mBD.Seguridad())
                     MostrarRelacion(ficha, 13)
                     Assert.Equal("pernominas", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' The figures are consistent: gross 1500 less 200 to deduct gives net 1300.
                     ' Each goes into a different box, so a swapped binding would show in the
                     ' final query.
                     Caja(ficha, "txtpernominas_6").Text = "1500"
                     ' Importe a Deducir and Importe Neto: the treasury forecast (PREPrevTesoreria) reads ImporteNeto by name.
                     Caja(ficha, "txtpernominas_11").Text = "200"
                     Caja(ficha, "txtpernominas_7").Text = "1300"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' ImporteBruto 1500 finds the new row, and its ImporteNeto must be the 1300 typed into box
        ' 7.
        Assert.Equal(1300.0, CDbl(BaseDatosPersonal.Dato("SELECT ImporteNeto FROM PerNominas WHERE idPersonal = 8001 AND ImporteBruto = @p0", 1500)))
    End Sub

    <Fact>
    Public Sub NominaNuevaTomaElBancoPredeterminadoDelEmpleado()
        ' Employee 9001 gets bank 2 marked as the default (Predeterminado = 1), which the new
        ' payroll row should take.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO PerBanco (idPerBanco, idPersonal, idTipBanco, Predeterminado) VALUES (9001, 9001, 2, 1)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 9001, mBD.Seguridad())
                     MostrarRelacion(ficha, 13)
                     Assert.Equal("pernominas", ficha.tablaRel)
                     ' Nuevo of the toolbar, as the user clicks it.
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TBtnNuevo, {EventArgs.Empty})
                     ' Bank 2's name is shown before anything is typed, so the default was applied
                     ' when the row was created.
                     Assert.Equal("Caja Sur", Caja(ficha, "Banco_1").Text)
                     Caja(ficha, "txtpernominas_6").Text = "1400"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' The saved payroll, found by its gross 1400, keeps bank 2.
        Assert.Equal(2, CInt(BaseDatosPersonal.Dato("SELECT idTipBanco FROM PerNominas WHERE idPersonal = 9001 AND ImporteBruto = @p0", 1400)))
    End Sub

    <Fact>
    Public Sub ElBancoPredeterminadoMostradoSigueMarcado()
        ' Employee 8000 gets two banks: 8100 not marked and 8101 marked as the default.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO PerBanco (idPerBanco, idPersonal, idTipBanco, Predeterminado) VALUES (8100, 8000, 1, 0), (8101, 8000, 2, 1)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     MostrarRelacion(ficha, 3)
                     Assert.Equal("perbanco", ficha.tablaRel)
                     ' The second bank, the marked one, is shown: it keeps its mark.
                     ficha.TDBGrid1.Row = 1
                     Application.DoEvents()
                     ficha.Close()
                 End Sub)
        Assert.False(CBool(BaseDatosPersonal.Dato("SELECT Predeterminado FROM PerBanco WHERE idPerBanco = 8100")))
        Assert.True(CBool(BaseDatosPersonal.Dato("SELECT Predeterminado FROM PerBanco WHERE idPerBanco = 8101")))
    End Sub

    <Fact>
    Public Sub ClienteDelEmpleadoCuentaLosMesesPrevistos()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8001, mBD.Seguridad())
                     MostrarRelacion(ficha, 1)
                     Assert.Equal("percliente", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' From 15/12/2026 to 15/06/2027 is six whole months, which box 5 must show.
                     Caja(ficha, "txtpercliente_2").Value = New Date(2026, 12, 15)
                     ' The end date picker is checked before its value is set, so the end date is
                     ' taken as present.
                     Caja(ficha, "txtpercliente_9").Checked = True
                     Caja(ficha, "txtpercliente_9").Value = New Date(2027, 6, 15)
                     Assert.Equal("6", Caja(ficha, "txtpercliente_5").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub, avisos)
        ' No message was raised while computing the months or saving.
        Assert.Empty(avisos)
    End Sub

    <Fact>
    Public Sub CursoGrabaSuDuracion()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New EvdeLia.Curso_F_General, 8001, mBD.Seguridad())
                     Assert.Equal("Soldadura MIG", Caja(ficha, "text_1").Text)
                     ' text_5 holds the duration in hours. MetodoBotonAceptar saves the course, as
                     ' its Aceptar button does.
                     Caja(ficha, "text_5").Text = "64"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        ' The duration typed as 64 is read back as a number from DuracionHoras.
        Assert.Equal(64.0, CDbl(BaseDatosPersonal.Dato("SELECT DuracionHoras FROM Curso WHERE idCurso = 8001")))
    End Sub

    <Fact>
    Public Sub PuestoGanaUnCursoElegido()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPuesto.Puesto_F_General, 8001, mBD.Seguridad())
                     Assert.Equal("Administrativo", Caja(ficha, "text_1").Text)
                     MostrarRelacion(ficha, 1)
                     Assert.Equal("rlpuecur", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' Typing course id 8001 into the relation's id box, without using a search,
                     ' is enough for the row to save.
                     Caja(ficha, "txtrlpuecur_2").Text = "8001"
                     ficha.GrabarRelacion()
                     ' After saving, the course's name is shown in curso_0, looked up from the id
                     ' typed.
                     Assert.Equal("Soldadura MIG", Caja(ficha, "curso_0").Text)
                     ficha.Close()
                 End Sub)
        ' Exactly one RlPueCur row links job 8001 and course 8001.
        Assert.Equal(1, CInt(BaseDatosPersonal.Dato("SELECT COUNT(*) FROM RlPueCur WHERE idPuesto = 8001 AND idCurso = 8001")))
    End Sub

    <Fact>
    Public Sub ProcesoMuestraSusIndicadoresConSuResponsable()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PRESegProceso.SegProceso_F_General, 8000, mBD.Seguridad())
                     ' The indicators relation is shown on opening, with no MostrarRelacion call.
                     ' personal_1 shows the responsible person's name for the indicator row.
                     Assert.Equal("segindicador", ficha.tablaRel)
                     Assert.Equal("Pedidos con retraso", Caja(ficha, "txtsegindicador_3").Text)
                     Assert.Equal("Lucia", Caja(ficha, "personal_1").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub RegistroDeCalidadListaLosArchivosDeSuCarpeta()
        ' A trailing separator is added to the folder. The same text is typed into the form and
        ' compared with the saved value at the end, so they must match exactly.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "contregcalidad") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(carpeta)
        ' An empty file is enough, because only its name is listed.
        File.WriteAllText(carpeta & "PNC-001.txt", "")
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New EvdeLia.ContRegCalidad_F_General, 8001, mBD.Seguridad())
                     Assert.Equal("Papel", Caja(ficha, "text_9").Text)
                     Caja(ficha, "text_6").Text = carpeta
                     Caja(ficha, "BtnCargarDatos").PerformClick()
                     ' The file's name appears as the first child of the tree's first node.
                     Assert.Equal("PNC-001.txt", Caja(ficha, "TVHistMov").Nodes(0).Nodes(0).Text)
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub, avisos)
        ' The folder of the seed row is missing here: the form says so when it opens.
        Assert.Contains(avisos, Function(a) a.Contains("/srv/calidad/formacion"))
        ' The folder typed, with its trailing separator, replaced the seed row's
        ' LugarAlmacenamiento.
        Assert.Equal(carpeta, BaseDatosPersonal.Dato("SELECT LugarAlmacenamiento FROM ContRegCalidad WHERE idContRegCalidad = 8001").ToString)
    End Sub

    <Fact>
    Public Sub FormacionNuevaNaceSinPrevia()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     MostrarRelacion(ficha, 7)
                     Assert.Equal("performacion", ficha.tablaRel)
                     ' Only a description is entered on the new training row.
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtperformacion_5").Text = "Primeros auxilios"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' CBool would fail on a NULL, so this also shows that Previa was given a value, and it
        ' must be false.
        Assert.False(CBool(BaseDatosPersonal.Dato("SELECT Previa FROM PerFormacion WHERE Descripcion = @p0", "Primeros auxilios")))
    End Sub

    <Fact>
    Public Sub ClienteElegidoEnPersonalClienteSeGrabaConElEmpleado()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8001, mBD.Seguridad())
                     MostrarRelacion(ficha, 11)
                     Assert.Equal("rlpercli", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' Customer 2000 is picked through the search, and the saved RlPerCli row must
                     ' carry it with employee 8001.
                     ElegirEnFicha(ficha, "btnBuscarCliente_", 2000)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(2000, CInt(BaseDatosPersonal.Dato("SELECT idCliente FROM RlPerCli WHERE idPersonal = 8001")))
    End Sub

    <Fact>
    Public Sub AceptarDeLaRelacionMuestraSuTexto()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPersonal.Personal_F_General, 8000, mBD.Seguridad())
                     ' The designer makes the relation's Aceptar 61 x 21, lower than the base's 85 x 27.
                     Dim boton As Control = ficha.btnAceptar
                     Assert.Equal("Aceptar", boton.Text)
                     Using imagen As New Drawing.Bitmap(boton.Width, boton.Height)
                         boton.DrawToBitmap(imagen, New Drawing.Rectangle(Drawing.Point.Empty, boton.Size))
                         ' The pixel at (3, 3), just inside the border, is taken as the background
                         ' colour.
                         Dim fondo As Drawing.Color = imagen.GetPixel(3, 3)
                         ' This counts the pixels differing from the background inside a 4-pixel
                         ' margin. For a 61 x 21 button that is x 4 to 56 and y 4 to 16, 53 x 13 =
                         ' 689 pixels. More than 20 differing means the text was drawn in the
                         ' smaller button.
                         Dim trazos = Enumerable.Range(4, boton.Width - 8).Sum(Function(x) Enumerable.Range(4, boton.Height - 8).Count(Function(y) imagen.GetPixel(x, y) <> fondo))
                         Assert.True(trazos > 20, "Píxeles del texto: " & trazos)
                     End Using
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub PersonalDeCalidadGrabaLaCeldaEditadaEnSuTabla()
        EnHiloUI(Sub()
                     Using f As New PreGestionCalidadPersonal.CalidadPersonal
                         f.Show()
                         ' Find searches all child controls, and more than one may have that name.
                         ' Exactly one of them must be a button bar with groups.
                         Dim barra = f.Controls.Find("bntBarFicha", True).OfType(Of Janus.Windows.ButtonBar.ButtonBar).Single(Function(b) b.Groups.Count > 0)
                         ' The bar's first group holds 9 items.
                         Assert.Equal(9, barra.Groups(0).Items.Count)
                         ' Calling the SelectingItem handler with the PrsInterno item selects that
                         ' table, as clicking the item would.
                         f.bntBarFicha_SelectingItem(barra, New Janus.Windows.ButtonBar.ItemCancelEventArgs(barra.Groups(0).Items("PrsInterno")))
                         Dim filas As DataTable = f.TDBGrid1.DataSource
                         ' The DataTable behind the grid is edited directly. Row 8001's Cargo is
                         ' the only change the save must write.
                         filas.Select("idPrsInterno = 8001")(0)("Cargo") = "Auditor jefe"
                         ' The toolbar's Guardar of a form with no header saves the grid.
                         GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TBtnGuardar, {EventArgs.Empty})
                     End Using
                 End Sub)
        ' The edited cell reached PrsInterno through the toolbar's Guardar.
        Assert.Equal("Auditor jefe", BaseDatosPersonal.Dato("SELECT Cargo FROM PrsInterno WHERE idPrsInterno = 8001").ToString)
    End Sub

    <Fact>
    Public Sub AuditoriasSeListanConSuAuditor()
        EnHiloUI(Sub()
                     Using lista As New EvdeLia.AuditInt_T_General
                         ' The list needs its query, name, security table and user set before
                         ' RefrescarGrid loads it.
                         lista.idConsulta = 8005
                         lista.NombreForm = lista.Name
                         lista.DtSeguridad = mBD.Seguridad()
                         lista.idUsuario = 1
                         lista.RefrescarGrid()
                         Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                         ' Query 8005 returns two audits. The second row's Auditor column holds
                         ' the auditor's name, not an id.
                         Assert.Equal(2, vista.RowCount)
                         Assert.Equal("Andres Soto", vista.GetRowCellValue(1, "Auditor"))
                     End Using
                     ' The record form the list opens by name (AuditInt_F_General).
                     Dim ficha = Abrir(New EvdeLia.AuditInt_F_General, 8001, mBD.Seguridad())
                     ' Audit 8001's area is shown in text_2, and its description in text_3 is
                     ' changed and saved through MetodoBotonAceptar.
                     Assert.Equal("Taller", Caja(ficha, "text_2").Text)
                     Caja(ficha, "text_3").Text = "Calibración de equipos"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        ' The new description reached AuditInt.Descripcion.
        Assert.Equal("Calibración de equipos", BaseDatosPersonal.Dato("SELECT Descripcion FROM AuditInt WHERE idAuditInt = 8001"))
    End Sub

    <Fact>
    Public Sub AccionDeMejoraMuestraSuAnexoYSuPlan()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAccMejora.AccMejora_F_General, 8000, mBD.Seguridad())
                     Assert.Equal("AM-01", Caja(ficha, "text_1").Text)
                     ' The annex is the relation shown on opening. The responsible and involved
                     ' boxes show full names read for that relation's row.
                     Assert.Equal("accanexo", ficha.tablaRel)
                     Assert.Equal("Andres Soto", Caja(ficha, "persresponsable_1").Text)
                     Assert.Equal("Lucia Moreno", Caja(ficha, "persimplicado_1").Text)
                     ' Relation 1 is the follow-up plan. Its person is shown as first name and
                     ' surname in two boxes, whereas the annex shows one full name.
                     MostrarRelacion(ficha, 1)
                     Assert.Equal("accplanaccionseguimiento", ficha.tablaRel)
                     Assert.Equal("Andres", Caja(ficha, "personal_1").Text)
                     Assert.Equal("Soto", Caja(ficha, "personal_2").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    ' The annex grid of action AM-01 shows the names of its person responsible and person involved: its two Nombre
    ' columns are the described columns of PersResponsable and PersImplicado (PAccMejora_F_General, accanexo).
    <Fact>
    Public Sub AnexoDeAccionDeMejoraMuestraSusNombresEnLaRejilla()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAccMejora.AccMejora_F_General, 8000, mBD.Seguridad())
                     ' The Nombre columns are taken in grid order with their text in row 0, so the
                     ' order of the two names is also checked.
                     Dim nombres = ficha.TDBGrid1.Columns.Where(Function(c) c.Caption = "Nombre").Select(Function(c) c.CellText(0))
                     Assert.Equal({"Andres Soto", "Lucia Moreno"}, nombres)
                     ficha.Close()
                 End Sub)
    End Sub

    ' A new annex row of action AM-02: its non-conformity, person responsible and person involved from their searches
    ' (PBuscar_noconformidad, PBuscar_persresponsable, PBuscar_persimplicado), saved with the action.
    <Fact>
    Public Sub AccionDeMejoraTomaSuNoConformidadYSuGente()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREAccMejora.AccMejora_F_General, 8001, mBD.Seguridad())
                     ' Picking non-conformity 8001 fills text_8 with its id, and Aceptar saves it
                     ' on the action before the form is closed.
                     ElegirEnFicha(ficha, "BtnBuscarNoConformidad", 8001)
                     Assert.Equal("8001", Caja(ficha, "text_8").Text)
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                     ' The record is opened again, and the new annex row is added on this second
                     ' opening.
                     ficha = Abrir(New PREAccMejora.AccMejora_F_General, 8001, mBD.Seguridad())
                     Assert.Equal("accanexo", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ElegirEnFicha(ficha, "BtnBuscarPersonalResponsable", 8001)
                     ElegirEnFicha(ficha, "BtnBuscarPersonalImplicado", 8001)
                     ' The same id 8001 gives a different name in each box, Lucia Moreno as
                     ' responsible and Andres Soto as involved, so the two searches resolve the id
                     ' through different sources.
                     Assert.Equal({"8001", "Lucia Moreno", "8001", "Andres Soto"}, {Caja(ficha, "txtaccanexo_5").Text, Caja(ficha, "persresponsable_1").Text, Caja(ficha, "txtaccanexo_6").Text, Caja(ficha, "persimplicado_1").Text})
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(8001, CInt(BaseDatosPersonal.Dato("SELECT idNoConformidad FROM AccMejora WHERE idAccMejora = 8001")))
        ' Both person ids are cast and joined in SQL, so one returned value checks both AccAnexo
        ' columns.
        Assert.Equal("8001 8001", String.Join(" ", BaseDatosPersonal.Dato("SELECT CAST(idPersResponsable AS NVARCHAR(10)) + ' ' + CAST(idPersImplicado AS NVARCHAR(10)) FROM AccAnexo WHERE idAccMejora = 8001")))
    End Sub

    ' A quality record's document from its search (PBuscar_gstdocumentacion): its id and format, saved.
    <Fact>
    Public Sub RegistroDeCalidadTomaSuDocumento()
        ' Quality record 8053 is created for this test only, so picking its document does not
        ' change the seed rows other tests read.
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "INSERT INTO ContRegCalidad (idContRegCalidad, Codigo, NombreRegistro, LugarAlmacenamiento, idTipConservacion) VALUES (8053, 'RC-53', 'Actas de auditoria', '', 1)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New EvdeLia.ContRegCalidad_F_General, 8053, mBD.Seguridad())
                     ElegirEnFicha(ficha, "BtnBuscarGstDocumentacion", 8000)
                     ' Document 8000's id goes into text_8 and its format into text_9.
                     Assert.Equal({"8000", "PDF"}, {Caja(ficha, "text_8").Text, Caja(ficha, "text_9").Text})
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub, New List(Of String))
        ' The saved idGstDocumentacion is the document picked, 8000.
        Assert.Equal(8000, CInt(BaseDatosPersonal.Dato("SELECT idGstDocumentacion FROM ContRegCalidad WHERE idContRegCalidad = 8053")))
    End Sub

    ' Aceptar on a quality record refreshes the list it came from: the stock list the main window names
    ' ContRegCalidad_T_General (DameNombres with tipNombre.Clase gives the list's name). The seed's folder is missing here.
    <Fact>
    Public Sub RegistroDeCalidadAceptadoRefrescaSuLista()
        EnHiloUI(Sub()
                     ' Query 8004 loads the quality records into the list before it is shown, so
                     ' row 8000 is already in its DataTable.
                     Dim lista As New PREFormTablaAdvGrid.frmTabla With {.Name = "ContRegCalidad_T_General", .NombreForm = "ContRegCalidad_T_General", .idConsulta = 8004, .DtSeguridad = mBD.Seguridad(), .idUsuario = 1}
                     lista.RefrescarGrid()
                     lista.Show()
                     Dim ficha = Abrir(New EvdeLia.ContRegCalidad_F_General, 8000, mBD.Seguridad())
                     Caja(ficha, "text_3").Text = "Partes revisados"
                     ' Aceptar's protected OnClick runs its click handlers. The list's row 8000
                     ' must then carry the new name without the test refreshing the list.
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja(ficha, "TBtnAceptar"), {EventArgs.Empty})
                     Assert.Equal("Partes revisados", CType(lista.GC.DataSource, DataTable).Select("idContRegCalidad = 8000")(0)("NombreRegistro"))
                     lista.Close()
                 End Sub, "CargarTreeview")
    End Sub

    ''' <summary>NEGPersonal's helpers, which no form of the program calls.</summary>
    <Fact>
    Public Sub AyudasDePersonalLetraDelDniEdadYDias()
        Dim ayuda As New NEGPersonal.General(1, 0)
        ' 12345678 mod 23 = 14, and position 14 of the standard DNI letter sequence is Z.
        Assert.Equal("Z", ayuda.DevolverLetraDNI(12345678))
        ' Born 1 January, the birthday has always passed by today, so the age is exactly the year
        ' difference.
        Assert.Equal(Date.Today.Year - 1990, ayuda.CalcularEdad(New Date(1990, 1, 1)))
        ' The result is signed: from 10/12 back to 1/12 gives 1 - 10 = -9 days.
        Assert.Equal(-9, ayuda.CalculoDiasEntreFechas(New Date(2026, 12, 10), New Date(2026, 12, 1)))
        BaseDatosPruebas.Ejecutar(BaseDatosPersonal.BaseDatos, "UPDATE PerAnexo SET Fecha = @p0 WHERE idPersonal = 1", New Date(1990, 1, 1))
        ' Employee 1's birth date is set to 1/1/1990 just before, so the Edad written must be the
        ' same year difference.
        ayuda.ActulizarEdadPersonal()
        Assert.Equal(CDbl(Date.Today.Year - 1990), CDbl(BaseDatosPersonal.Dato("SELECT Edad FROM PerAnexo WHERE idPersonal = 1")))
    End Sub
End Class
