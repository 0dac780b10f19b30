''' <summary>
''' Maintains the cfgEmpresa table from one form: the grid GC lists the stored rows, and a hidden
''' tab panel (JTab) is shown to enter or edit the fields of one row. The field estado is set by the
''' add or the modify button, and Btn_Aceptar_Click reads it to decide whether the panel's boxes
''' become an INSERT or an UPDATE. Each Txt_Empresa_N box maps to one column, and the province combo
''' cmb_Empresa_7 supplies idTipProvincia from the tipprovincia table loaded at start-up. After a
''' save, cancel or delete, the panel is hidden and cleared by vaciarTab, and the grid is reloaded
''' by CargarGrid, which also decides whether adding is allowed. Every query and command is built as
''' a string and run through the ngsql helper.
''' </summary>
Public Class PREEmpresa
    ''' <summary>
    ''' Single helper used for every SELECT and every INSERT, UPDATE or DELETE on this form, and
    ''' each call passes tipoAcceso.Normal.
    ''' </summary>
    Dim ngsql As New NEGFichas.General
    ''' <summary>
    ''' Holds "ADD" or "MOD" and is read only by Btn_Aceptar_Click. It is not reset after a save or
    ''' cancel, so it keeps the last mode until a button sets it again. While it is still Nothing,
    ''' Aceptar runs no SQL and only closes and clears the panel.
    ''' </summary>
    Dim estado As String
    ''' <summary>
    ''' cargarProv runs here, before any save, because both INSERT and UPDATE read
    ''' cmb_Empresa_7.SelectedValue and the ADD path sets SelectedIndex to 0, which needs a loaded list.
    ''' </summary>
    Private Sub PREEmpresa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        OcultarBotonesGrid()
        CargarGrid()
        ' The edit panel starts hidden, and only the add and modify handlers make it visible.
        JTab.Visible = False
        cargarProv()

    End Sub
    ''' <summary>
    ''' Hides the grid toolbar buttons. An exception is caught and shown in a message box, so a
    ''' failure here does not stop the rest of the Load handler.
    ''' </summary>
    Private Sub OcultarBotonesGrid()
        Try
            'Ocultamos los Botones
            btnEjecutarProceso.Visible = False
            btnMarcarTodos.Visible = False
            btnDesMarcarTodos.Visible = False
            btnVerSeleccionados.Visible = False
            btnVerTodos.Visible = False
            btnHerramientas.Visible = False
            btnImprimir.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarBotonesGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarGrid()
        ' The new DataTable is discarded at once, because the variable is replaced by the table
        ' that EjecutarSelect returns.
        Dim tbempresa As DataTable = New DataTable
        tbempresa = ngsql.EjecutarSelect("SELECT * FROM cfgEmpresa", NEGGeneral.General.tipoAcceso.Normal)
        ' Nuevo is enabled only while cfgEmpresa is empty, so the screen lets the user create at
        ' most one row. The grid is rebound whether or not there are rows.
        If Not tbempresa.Rows.Count < 1 Then
            Btn_EmpresaAdd.Enabled = False
            GC.DataSource = tbempresa
        Else
            Btn_EmpresaAdd.Enabled = True
            GC.DataSource = tbempresa
        End If
    End Sub

    ''' <summary>
    ''' Switches to add mode, puts the next id into Txt_Empresa_0 and shows the panel. The other
    ''' boxes are not cleared here, so they rely on vaciarTab having run after the previous save or
    ''' cancel.
    ''' </summary>
    Private Sub Btn_EmpresaAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_EmpresaAdd.Click
        estado = "ADD"
        ' The Object returned by siguienteEmpresa is converted to Integer here, and then converted
        ' implicitly to text for the box.
        Dim id As Integer = siguienteEmpresa()
        Txt_Empresa_0.Text = id
        JTab.Visible = True
    End Sub
    ''' <summary>
    ''' Finds the next id by sorting the ids in descending order and adding one to the first row.
    ''' For example, ids 1, 2 and 5 give 6, and an empty table gives 0. The function has no declared
    ''' return type, so it returns Object.
    ''' </summary>
    Private Function siguienteEmpresa()
        Dim idEmpresa As DataTable = ngsql.EjecutarSelect("SELECT idcfgEmpresa FROM cfgEmpresa ORDER BY idcfgEmpresa DESC", NEGGeneral.General.tipoAcceso.Normal)
        Dim sql As Integer
        If idEmpresa.Rows.Count < 1 Then
            sql = 0
        Else
            sql = idEmpresa.Rows(0).Item(0) + 1
        End If
        Return (sql)
    End Function
    ''' <summary>
    ''' Lets the user pick the folder stored in Txt_Empresa_21, which is saved to DirRutaConta. The
    ''' dialog opens at C:\ and cannot create folders. Cancel leaves the box unchanged.
    ''' </summary>
    Private Sub BtnCambiarRuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCambiarRuta.Click
        Try
            With FBBuscarProyect
                .SelectedPath = "C:\"
                .ShowNewFolderButton = False
                .Description = "Selecciona la ruta dode se generara los ficheros de exportacion de contabilidad."

                If .ShowDialog() = DialogResult.OK Then
                    Txt_Empresa_21.Text = .SelectedPath
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnRutasProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil, which the database reads as O'Neil. Only string columns pass through
    ''' here; the id and the province value are joined into the SQL without quotes.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Saves the panel according to estado, then hides the panel, clears it and reloads the grid in
    ''' the same way for both modes.
    ''' </summary>
    Private Sub Btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        Select Case estado
            Case "ADD"
                ' In add mode each empty box gets a placeholder before the INSERT, so these string
                ' columns never receive an empty string. The placeholders appear in the boxes only
                ' until vaciarTab clears them after the save.
                If Txt_Empresa_1.Text = "" Then
                    Txt_Empresa_1.Text = "---"
                End If
                If Txt_Empresa_2.Text = "" Then
                    Txt_Empresa_2.Text = "---"
                End If
                If Txt_Empresa_3.Text = "" Then
                    Txt_Empresa_3.Text = "---"
                End If
                If Txt_Empresa_4.Text = "" Then
                    Txt_Empresa_4.Text = "---"
                End If
                If Txt_Empresa_5.Text = "" Then
                    Txt_Empresa_5.Text = "---"
                End If
                If Txt_Empresa_6.Text = "" Then
                    Txt_Empresa_6.Text = "---"
                End If
                If cmb_Empresa_7.Text = "" Then
                    ' If tipprovincia returned no rows, this line would throw, because index 0
                    ' does not exist in an empty list.
                    cmb_Empresa_7.SelectedIndex = 0
                End If
                If Txt_Empresa_8.Text = "" Then
                    Txt_Empresa_8.Text = "---"
                End If
                If Txt_Empresa_9.Text = "" Then
                    Txt_Empresa_9.Text = "---"
                End If
                If Txt_Empresa_10.Text = "" Then
                    Txt_Empresa_10.Text = "---"
                End If
                If Txt_Empresa_11.Text = "" Then
                    Txt_Empresa_11.Text = "---"
                End If
                If Txt_Empresa_12.Text = "" Then
                    Txt_Empresa_12.Text = "---"
                End If
                If Txt_Empresa_13.Text = "" Then
                    Txt_Empresa_13.Text = "---"
                End If
                If Txt_Empresa_14.Text = "" Then
                    Txt_Empresa_14.Text = "---"
                End If
                If Txt_Empresa_15.Text = "" Then
                    Txt_Empresa_15.Text = "---"
                End If
                If Txt_Empresa_16.Text = "" Then
                    Txt_Empresa_16.Text = "---"
                End If
                If Txt_Empresa_17.Text = "" Then
                    Txt_Empresa_17.Text = "---"
                End If
                If Txt_Empresa_18.Text = "" Then
                    Txt_Empresa_18.Text = "--"
                End If
                If Txt_Empresa_19.Text = "" Then
                    Txt_Empresa_19.Text = "---"
                End If
                If Txt_Empresa_20.Text = "" Then
                    Txt_Empresa_20.Text = "---"
                End If
                If Txt_Empresa_21.Text = "" Then
                    Txt_Empresa_21.Text = "---"
                End If
                If Txt_Empresa_22.Text = "" Then
                    Txt_Empresa_22.Text = "---"
                End If
                If Txt_Empresa_23.Text = "" Then
                    Txt_Empresa_23.Text = "---"
                End If
                If Txt_Empresa_24.Text = "" Then
                    Txt_Empresa_24.Text = "---"
                End If
                If Txt_Empresa_25.Text = "" Then
                    Txt_Empresa_25.Text = "---"
                End If
                If Txt_Empresa_26.Text = "" Then
                    Txt_Empresa_26.Text = "---"
                End If
                If Txt_Empresa_27.Text = "" Then
                    Txt_Empresa_27.Text = "---"
                End If
                ' The column list and the value list are matched by position, so add or move both
                ' together. Txt_Empresa_13 goes to LogoEmpresa, Txt_Empresa_20 to img and
                ' Txt_Empresa_27 to RutaDesarrolloActual. Fix(Val()) reads the leading number and
                ' truncates it, so "12abc" gives 12 and "" gives 0. idTipProvincia stores the
                ' combo's ValueMember (the province's id).
                ngsql.EjecutarSQL("INSERT INTO cfgEmpresa " & _
                                  "(idCfgEmpresa, [Nombre Empresa], [Razon Social], CIF, Direccion, Poblacion, CP, idTipProvincia, Tlfno1, Tlfno2, Fax, Email, Web, LogoEmpresa, DatosReg, EAN, Entidad, Oficina, DigitoControl, NCuenta, img, DirRutaConta, CCVentas, DesCCVentas, CCCompras, DesCCCompras, ApdoCorreos, RutaDesarrolloActual) " & _
                                  "VALUES(  " & _
                                    Fix(Val(Txt_Empresa_0.Text)) & ", '" & _
                                    TextoSQL(Txt_Empresa_1.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_2.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_3.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_4.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_5.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_6.Text) & "',  " & _
                                    cmb_Empresa_7.SelectedValue & ", '" & _
                                    TextoSQL(Txt_Empresa_8.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_9.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_10.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_11.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_12.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_13.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_14.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_15.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_16.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_17.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_18.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_19.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_20.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_21.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_22.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_23.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_24.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_25.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_26.Text) & "', '" & _
                                    TextoSQL(Txt_Empresa_27.Text) & "' )", NEGGeneral.General.tipoAcceso.Normal)
            ' Modify mode writes the boxes exactly as they are, with no placeholder fill, so an
            ' empty box is stored as an empty string. The SET list leaves idCfgEmpresa,
            ' LogoEmpresa, img and RutaDesarrolloActual unchanged. This matches cargarEmp, which
            ' does not load Txt_Empresa_13, 20 or 27. The province id is added without quotes,
            ' like in the INSERT.
            Case "MOD"
                ngsql.EjecutarSQL("UPDATE cfgEmpresa " & _
                     "SET [Nombre Empresa]='" & TextoSQL(Txt_Empresa_1.Text) & _
                     "', [Razon Social]='" & TextoSQL(Txt_Empresa_2.Text) & _
                     "', CIF='" & TextoSQL(Txt_Empresa_3.Text) & _
                     "', Direccion='" & TextoSQL(Txt_Empresa_4.Text) & _
                     "', Poblacion='" & TextoSQL(Txt_Empresa_5.Text) & _
                     "', CP='" & TextoSQL(Txt_Empresa_6.Text) & _
                     "', idTipProvincia=" & cmb_Empresa_7.SelectedValue & _
                     ", Tlfno1='" & TextoSQL(Txt_Empresa_8.Text) & _
                     "', Tlfno2='" & TextoSQL(Txt_Empresa_9.Text) & _
                     "', Fax='" & TextoSQL(Txt_Empresa_10.Text) & _
                     "', Email='" & TextoSQL(Txt_Empresa_11.Text) & _
                     "', Web='" & TextoSQL(Txt_Empresa_12.Text) & _
                     "', DatosReg='" & TextoSQL(Txt_Empresa_14.Text) & _
                     "', EAN='" & TextoSQL(Txt_Empresa_15.Text) & _
                     "', Entidad='" & TextoSQL(Txt_Empresa_16.Text) & _
                     "', Oficina='" & TextoSQL(Txt_Empresa_17.Text) & _
                     "', DigitoControl='" & TextoSQL(Txt_Empresa_18.Text) & _
                     "', NCuenta='" & TextoSQL(Txt_Empresa_19.Text) & _
                     "', DirRutaConta='" & TextoSQL(Txt_Empresa_21.Text) & _
                     "', CCVentas='" & TextoSQL(Txt_Empresa_22.Text) & _
                     "', DesCCVentas='" & TextoSQL(Txt_Empresa_23.Text) & _
                     "', CCCompras='" & TextoSQL(Txt_Empresa_24.Text) & _
                     "', DesCCCompras='" & TextoSQL(Txt_Empresa_25.Text) & _
                     "', ApdoCorreos='" & TextoSQL(Txt_Empresa_26.Text) & _
                     "' ", NEGGeneral.General.tipoAcceso.Normal)
        End Select
        ' CargarGrid runs again after every save, so after a first INSERT the add button becomes
        ' disabled because the table now has a row.
        JTab.Visible = False
        vaciarTab()
        CargarGrid()

    End Sub
    ''' <summary>
    ''' Blanks every text box, including the id box Txt_Empresa_0. The province combo is not reset,
    ''' so its last selection carries over to the next add or modify.
    ''' </summary>
    Private Sub vaciarTab()
        Txt_Empresa_0.Text = ""
        Txt_Empresa_1.Text = ""
        Txt_Empresa_2.Text = ""
        Txt_Empresa_3.Text = ""
        Txt_Empresa_4.Text = ""
        Txt_Empresa_5.Text = ""
        Txt_Empresa_6.Text = ""
        Txt_Empresa_8.Text = ""
        Txt_Empresa_9.Text = ""
        Txt_Empresa_10.Text = ""
        Txt_Empresa_11.Text = ""
        Txt_Empresa_12.Text = ""
        Txt_Empresa_13.Text = ""
        Txt_Empresa_14.Text = ""
        Txt_Empresa_15.Text = ""
        Txt_Empresa_16.Text = ""
        Txt_Empresa_17.Text = ""
        Txt_Empresa_18.Text = ""
        Txt_Empresa_19.Text = ""
        Txt_Empresa_20.Text = ""
        Txt_Empresa_21.Text = ""
        Txt_Empresa_22.Text = ""
        Txt_Empresa_23.Text = ""
        Txt_Empresa_24.Text = ""
        Txt_Empresa_25.Text = ""
        Txt_Empresa_26.Text = ""
        Txt_Empresa_27.Text = ""

    End Sub

    ''' <summary>
    ''' Enters modify mode for the row that has focus in the grid. comprobarLinea reads the row's
    ''' id, and cargarEmp fills the panel and shows it.
    ''' </summary>
    Private Sub Btn_PartesMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesMod.Click
        estado = "MOD"
        Dim idEmpresa As Integer = comprobarLinea()
        cargarEmp(idEmpresa)
    End Sub
    ''' <summary>
    ''' Reads the idCfgEmpresa cell of the focused grid row. The function is untyped, and the value
    ''' is converted when it is assigned to the Integer. This handler and the delete handler both
    ''' depend on it.
    ''' </summary>
    Private Function comprobarLinea()
        Dim idEmp As Integer
        idEmp = GV.GetRowCellValue(GV.FocusedRowHandle, "idCfgEmpresa")
        Return (idEmp)
    End Function
    ''' <summary>
    ''' Shows the panel first, then reads the row again from the database by id instead of using the
    ''' grid's copy. If no row matches, the panel stays visible and the boxes keep their previous
    ''' text.
    ''' </summary>
    Private Sub cargarEmp(ByVal idemp As Integer)
        JTab.Visible = True
        Dim tbEmpresa As DataTable = ngsql.EjecutarSelect("SELECT * FROM cfgEmpresa WHERE idcfgEmpresa=" & idemp, NEGGeneral.General.tipoAcceso.Normal)
        If Not tbEmpresa.Rows.Count < 1 Then
            Txt_Empresa_0.Text = idemp
            ' Each column follows the same pattern: DBNull becomes an empty box, and any other
            ' value is converted implicitly to String when it is assigned.
            If IsDBNull(tbEmpresa.Rows(0).Item("Nombre Empresa")) Then
                Txt_Empresa_1.Text = ""
            Else
                Txt_Empresa_1.Text = tbEmpresa.Rows(0).Item("Nombre Empresa")
            End If

            If IsDBNull(tbEmpresa.Rows(0).Item("Razon Social")) Then
                Txt_Empresa_2.Text = ""
            Else
                Txt_Empresa_2.Text = tbEmpresa.Rows(0).Item("Razon Social")
            End If
            ' This assignment repeats the one inside the If; ToString turns DBNull into "".
            ' The same pattern applies to Direccion, Poblacion and CP.
            Txt_Empresa_2.Text = tbEmpresa.Rows(0).Item("Razon Social").ToString()
            If IsDBNull(tbEmpresa.Rows(0).Item("CIF")) Then
                Txt_Empresa_3.Text = ""
            Else
                Txt_Empresa_3.Text = tbEmpresa.Rows(0).Item("CIF")
            End If

            If IsDBNull(tbEmpresa.Rows(0).Item("Direccion")) Then
                Txt_Empresa_4.Text = ""
            Else
                Txt_Empresa_4.Text = tbEmpresa.Rows(0).Item("Direccion")
            End If
            Txt_Empresa_4.Text = tbEmpresa.Rows(0).Item("Direccion").ToString()
            If IsDBNull(tbEmpresa.Rows(0).Item("Poblacion")) Then
                Txt_Empresa_5.Text = ""
            Else
                Txt_Empresa_5.Text = tbEmpresa.Rows(0).Item("Poblacion")
            End If
            Txt_Empresa_5.Text = tbEmpresa.Rows(0).Item("Poblacion").ToString()
            If IsDBNull(tbEmpresa.Rows(0).Item("CP")) Then
                Txt_Empresa_6.Text = ""
            Else
                Txt_Empresa_6.Text = tbEmpresa.Rows(0).Item("CP")
            End If
            Txt_Empresa_6.Text = tbEmpresa.Rows(0).Item("CP").ToString()
            If IsDBNull(tbEmpresa.Rows(0).Item("idTipProvincia")) Then
                cmb_Empresa_7.SelectedItem = 0
            Else
                cmb_Empresa_7.SelectedItem = tbEmpresa.Rows(0).Item("idTipProvincia")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Tlfno1")) Then
                Txt_Empresa_8.Text = ""
            Else
                Txt_Empresa_8.Text = tbEmpresa.Rows(0).Item("Tlfno1")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Tlfno2")) Then
                Txt_Empresa_9.Text = ""
            Else
                Txt_Empresa_9.Text = tbEmpresa.Rows(0).Item("Tlfno2")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Fax")) Then
                Txt_Empresa_10.Text = ""
            Else
                Txt_Empresa_10.Text = tbEmpresa.Rows(0).Item("Fax")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Email")) Then
                Txt_Empresa_11.Text = ""
            Else
                Txt_Empresa_11.Text = tbEmpresa.Rows(0).Item("Email")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Web")) Then
                Txt_Empresa_12.Text = ""
            Else
                Txt_Empresa_12.Text = tbEmpresa.Rows(0).Item("Web")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("DatosReg")) Then
                Txt_Empresa_14.Text = ""
            Else
                Txt_Empresa_14.Text = tbEmpresa.Rows(0).Item("DatosReg")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("EAN")) Then
                Txt_Empresa_15.Text = ""
            Else
                Txt_Empresa_15.Text = tbEmpresa.Rows(0).Item("EAN")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Entidad")) Then
                Txt_Empresa_16.Text = ""
            Else
                Txt_Empresa_16.Text = tbEmpresa.Rows(0).Item("Entidad")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("Oficina")) Then
                Txt_Empresa_17.Text = ""
            Else
                Txt_Empresa_17.Text = tbEmpresa.Rows(0).Item("Oficina")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("DigitoControl")) Then
                Txt_Empresa_18.Text = ""
            Else
                Txt_Empresa_18.Text = tbEmpresa.Rows(0).Item("DigitoControl")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("NCuenta")) Then
                Txt_Empresa_19.Text = ""
            Else
                Txt_Empresa_19.Text = tbEmpresa.Rows(0).Item("NCuenta")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("DirRutaConta")) Then
                ' A missing DirRutaConta shows C:\CONTABILIDAD instead of an empty box. A later
                ' save in modify mode then writes that text back to the column.
                Txt_Empresa_21.Text = "C:\CONTABILIDAD"
            Else
                Txt_Empresa_21.Text = tbEmpresa.Rows(0).Item("DirRutaConta")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("CCVentas")) Then
                Txt_Empresa_22.Text = ""
            Else
                Txt_Empresa_22.Text = tbEmpresa.Rows(0).Item("CCVentas")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("DesCCVentas")) Then
                Txt_Empresa_23.Text = ""
            Else
                Txt_Empresa_23.Text = tbEmpresa.Rows(0).Item("DesCCVentas")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("CCCompras")) Then
                Txt_Empresa_24.Text = ""
            Else
                Txt_Empresa_24.Text = tbEmpresa.Rows(0).Item("CCCompras")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("DesCCCompras")) Then
                Txt_Empresa_25.Text = ""
            Else
                Txt_Empresa_25.Text = tbEmpresa.Rows(0).Item("DesCCCompras")
            End If
            If IsDBNull(tbEmpresa.Rows(0).Item("ApdoCorreos")) Then
                Txt_Empresa_26.Text = ""
            Else
                Txt_Empresa_26.Text = tbEmpresa.Rows(0).Item("ApdoCorreos")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Discards the panel's contents without running any SQL. The grid is reloaded so that the add
    ''' button's state matches the table.
    ''' </summary>
    Private Sub Btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        JTab.Visible = False
        vaciarTab()
        CargarGrid()
    End Sub

    ''' <summary>
    ''' Deletes the focused row by its id, then reloads the grid. If this empties the table,
    ''' CargarGrid enables adding again, and siguienteEmpresa will start again at 0.
    ''' </summary>
    Private Sub Btn_PartesDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesDel.Click
        Dim idEmp As Integer = comprobarLinea()
        ngsql.EjecutarSQL("DELETE FROM cfgEmpresa WHERE idCfgEmpresa=" & idEmp, NEGGeneral.General.tipoAcceso.Normal)
        CargarGrid()
    End Sub
    ''' <summary>
    ''' The first column of tipprovincia is the value (the id that gets saved) and the second is the text shown.
    ''' </summary>
    Private Sub cargarProv()
        Dim sql As DataTable
        sql = ngsql.EjecutarSelect("select * from tipprovincia", NEGGeneral.General.tipoAcceso.Normal)
        cmb_Empresa_7.DataSource = sql
        ' The members are looked up by column index rather than by name. Reordering the columns of
        ' tipprovincia would therefore change both the value saved in idTipProvincia and the text
        ' the user sees.
        cmb_Empresa_7.ValueMember = sql.Columns(0).ToString
        cmb_Empresa_7.DisplayMember = sql.Columns(1).ToString
    End Sub

End Class
