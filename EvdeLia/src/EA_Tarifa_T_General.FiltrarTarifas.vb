' Loads active tariffs into the form's grid, filtered by whichever of the six id text boxes
' (ProvApliId, AlmApliId, MatApliId, TipMApliId, FamApliId, SubFApliId) hold text. FiltrarDatos
' tests those boxes in a fixed precedence. It sends each filled box's value and 0 for each box it
' leaves out, together with an option string naming the combination, to CargarTarifasActivas. That
' method clears the grid and the selected-rows table, writes a "PEA_" command into NombreProc,
' refreshes the grid and then hides the internal columns. InicializarCajas is a separate helper
' that either writes 0 into, or hides, the TextBoxEx controls of a group box.
Imports NegocioGeneral.LNGeneral
Imports NegocioGeneral.LNAlbaranCompraVenta
Imports NegocioGeneral.LNComun
Imports DefinicionClases.ASPNetParamsTypes
Imports DefinicionClases.ASPNetDefaultValuesEA
Imports PREFormEjecutarAccion.frmEjecutarAccion

Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    ''' <summary>
    ''' Picks the query option from which boxes are empty. Box text is passed to Integer parameters,
    ''' so it is converted implicitly at each call: "12" becomes 12, while non-numeric or
    ''' out-of-range text throws, and the Catch below reports it with no reload. When every box is
    ''' empty, no branch calls CargarTarifasActivas and the grid keeps whatever it last showed.
    ''' </summary>
    Private Sub FiltrarDatos()
        Try
            ' With ProvApliId filled, AlmApliId then decides whether all remaining boxes are
            ' consulted (AlmApliId filled) or only a reduced set (AlmApliId empty).
            If ProvApliId.Text <> "" Then
                If AlmApliId.Text <> "" Then
                    If MatApliId.Text <> "" Then
                        ' Provider, warehouse and material are all set here, so the four
                        ' combinations of TipMApliId and FamApliId crossed with SubFApliId each
                        ' map to their own option string.
                        If TipMApliId.Text <> "" Then
                            If FamApliId.Text <> "" Then
                                If SubFApliId.Text <> "" Then
                                    CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFA_TOTAL_C")
                                Else
                                    If SubFApliId.Text = "" Then
                                        CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, TipMApliId.Text, FamApliId.Text, 0, "TARIFA_TOTAL_B")
                                    End If
                                End If
                            Else
                                If FamApliId.Text = "" Then
                                    If SubFApliId.Text <> "" Then
                                        CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, TipMApliId.Text, 0, SubFApliId.Text, "TARIFATOTAL_SINMTRFAMILIA")
                                    Else
                                        If SubFApliId.Text = "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, TipMApliId.Text, 0, 0, "TARIFA_TOTAL_A")
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            ' TipMApliId is empty on this side, so 0 goes in the idMtrTipo slot of
                            ' every call below.
                            If TipMApliId.Text = "" Then
                                If FamApliId.Text <> "" Then
                                    If SubFApliId.Text <> "" Then
                                        CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, 0, FamApliId.Text, SubFApliId.Text, "TARIFATOTAL_SINMTRTIPO")
                                    Else
                                        If SubFApliId.Text = "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, 0, FamApliId.Text, 0, "TARIFATOTAL_SINSUBFAMILIA_SINMTRTIPO")
                                        End If
                                    End If
                                Else
                                    If FamApliId.Text = "" Then
                                        If SubFApliId.Text <> "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, 0, 0, SubFApliId.Text, "TARIFATOTAL_SINMTRFAMILIA_SINMTRTIPO")
                                        Else
                                            If SubFApliId.Text = "" Then
                                                CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, MatApliId.Text, 0, 0, 0, "TARIFA_ALMACEN_PROVEEDOR_MATERIAL")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                        ' MatApliId is empty from here on, so 0 fills idMaterial while the
                        ' TipMApliId, FamApliId and SubFApliId combinations are still told apart.
                        If MatApliId.Text = "" Then
                            If TipMApliId.Text <> "" Then
                                If FamApliId.Text <> "" Then
                                    If SubFApliId.Text <> "" Then
                                        CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFATOTAL_SINMATERIAL")
                                    Else
                                        If SubFApliId.Text = "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, TipMApliId.Text, FamApliId.Text, 0, "TARIFATOTAL_SINMATERIAL_SINSUBFAMILIA")
                                        End If
                                    End If
                                Else
                                    If FamApliId.Text = "" Then
                                        If SubFApliId.Text <> "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, TipMApliId.Text, 0, SubFApliId.Text, "TARIFATOTAL_SINMATERIAL_SINMTRFAMILIA")
                                        Else
                                            If SubFApliId.Text = "" Then
                                                CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, TipMApliId.Text, 0, 0, "TARIFATOTAL_SINMATERIAL_SINMTRFAMILIA_SINSUBFAMILIA")
                                            End If
                                        End If
                                    End If
                                End If
                            Else
                                If TipMApliId.Text = "" Then
                                    If FamApliId.Text <> "" Then
                                        If SubFApliId.Text <> "" Then
                                            CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, 0, FamApliId.Text, SubFApliId.Text, "TARIFATOTAL_SINMTRTIPO_SINMATERIAL")
                                        Else
                                            If SubFApliId.Text = "" Then
                                                CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, 0, FamApliId.Text, 0, "TARIFATOTAL_SINSUBFAMILIA_SINMTRTIPO_SINMATERIAL")
                                            End If
                                        End If
                                    Else
                                        If FamApliId.Text = "" Then
                                            If SubFApliId.Text <> "" Then
                                                CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, 0, 0, SubFApliId.Text, "TARIFATOTAL_SINMTRTIPO_SINMATERIAL_SINMTRFAMILIA")
                                            Else
                                                If SubFApliId.Text = "" Then
                                                    ' Example: ProvApliId "12", AlmApliId "3", rest
                                                    ' empty reaches this call as (12, 3, 0, 0, 0, 0,
                                                    ' "TARIFA_ALMACEN_PROVEEDOR").
                                                    CargarTarifasActivas(ProvApliId.Text, AlmApliId.Text, 0, 0, 0, 0, "TARIFA_ALMACEN_PROVEEDOR")
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Without AlmApliId, fewer boxes count: an empty MatApliId ends at
                    ' TARIFA_PROVEEDOR, and an empty TipMApliId ends at TARIFA_PROVEEDOR_MATERIAL,
                    ' whatever FamApliId and SubFApliId hold.
                    If AlmApliId.Text = "" Then
                        If MatApliId.Text <> "" Then
                            If TipMApliId.Text <> "" Then
                                If FamApliId.Text <> "" Then
                                    If SubFApliId.Text <> "" Then
                                        CargarTarifasActivas(ProvApliId.Text, 0, MatApliId.Text, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFA_FAMILIA_A")
                                    Else
                                        If SubFApliId.Text = "" Then
                                            CargarTarifasActivas(ProvApliId.Text, 0, MatApliId.Text, TipMApliId.Text, FamApliId.Text, 0, "TARIFA_FAMILIA_B")
                                        End If
                                    End If
                                Else
                                    If FamApliId.Text = "" Then
                                        ' Only ProvApliId and MatApliId are sent here, and 0
                                        ' replaces TipMApliId even though it holds text.
                                        ' SubFApliId is not consulted on this path.
                                        CargarTarifasActivas(ProvApliId.Text, 0, MatApliId.Text, 0, 0, 0, "TARIFA_FAMILIA_C")
                                    End If
                                End If
                            Else
                                CargarTarifasActivas(ProvApliId.Text, 0, MatApliId.Text, 0, 0, 0, "TARIFA_PROVEEDOR_MATERIAL")
                            End If
                        Else
                            CargarTarifasActivas(ProvApliId.Text, 0, 0, 0, 0, 0, "TARIFA_PROVEEDOR")
                        End If
                    End If
                End If
        Else
            ' With no ProvApliId, a filled AlmApliId sends only AlmApliId and MatApliId, and the
            ' type, family and subfamily boxes are not consulted.
            If AlmApliId.Text <> "" Then
                If MatApliId.Text <> "" Then
                    CargarTarifasActivas(0, AlmApliId.Text, MatApliId.Text, 0, 0, 0, "TARIFA_ALMACEN_MATERIAL")
                Else
                    CargarTarifasActivas(0, AlmApliId.Text, 0, 0, 0, 0, "TARIFA_ALMACEN")
                End If
            Else
                ' Neither ProvApliId nor AlmApliId is filled here, so a filled MatApliId ends at
                ' TARIFA_MATERIAL with every other slot 0.
                If MatApliId.Text <> "" Then
                    If AlmApliId.Text <> "" Then
                        CargarTarifasActivas(0, AlmApliId.Text, MatApliId.Text, 0, 0, 0, "TARIFA_ALMACEN_MATERIAL")
                    Else
                        CargarTarifasActivas(0, 0, MatApliId.Text, 0, 0, 0, "TARIFA_MATERIAL")
                    End If
                Else
                    ' From here only TipMApliId, FamApliId and SubFApliId remain. The first three
                    ' id slots are always 0, and the option string lists the boxes that were
                    ' filled.
                    If TipMApliId.Text <> "" Then
                        If FamApliId.Text <> "" Then
                            If SubFApliId.Text <> "" Then
                                CargarTarifasActivas(0, 0, 0, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFA_MTRTIPO_MTRFAMILIA_SUBFAMILIA")
                            Else
                                CargarTarifasActivas(0, 0, 0, TipMApliId.Text, FamApliId.Text, 0, "TARIFA_MTRTIPO_MTRFAMILIA")
                            End If
                        Else
                            If FamApliId.Text = "" Then
                                If SubFApliId.Text <> "" Then
                                    CargarTarifasActivas(0, 0, 0, TipMApliId.Text, 0, SubFApliId.Text, "TARIFA_MTRTIPO_SUBFAMILIA")
                                Else
                                    CargarTarifasActivas(0, 0, 0, TipMApliId.Text, 0, 0, "TARIFA_MTRTIPO")
                                End If
                            End If
                        End If
                    Else
                        ' TipMApliId is empty in this branch, so FamApliId alone or with
                        ' SubFApliId selects TARIFA_MTRFAMILIA or TARIFA_MTRFAMILIA_SUBFAMILIA.
                        If FamApliId.Text <> "" Then
                            If TipMApliId.Text <> "" Then
                                If SubFApliId.Text <> "" Then
                                    CargarTarifasActivas(0, 0, 0, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFA_MTRTIPO_MTRFAMILIA_SUBFAMILIA")
                                Else
                                    CargarTarifasActivas(0, 0, 0, TipMApliId.Text, FamApliId.Text, 0, "TARIFA_MTRTIPO_MTRFAMILIA")
                                End If
                            Else
                                If TipMApliId.Text = "" Then
                                    If SubFApliId.Text <> "" Then
                                        CargarTarifasActivas(0, 0, 0, 0, FamApliId.Text, SubFApliId.Text, "TARIFA_MTRFAMILIA_SUBFAMILIA")
                                    Else
                                        CargarTarifasActivas(0, 0, 0, 0, FamApliId.Text, 0, "TARIFA_MTRFAMILIA")
                                    End If
                                End If
                            End If
                        Else
                            ' Reached only when TipMApliId and FamApliId are both empty.
                            ' SubFApliId alone yields MTRSUBFAMILIA, and an empty SubFApliId makes
                            ' no call at all.
                            If SubFApliId.Text <> "" Then
                                If FamApliId.Text <> "" Then
                                    If TipMApliId.Text <> "" Then
                                        CargarTarifasActivas(0, 0, 0, TipMApliId.Text, FamApliId.Text, SubFApliId.Text, "TARIFA_MTRTIPO_MTRFAMILIA_SUBFAMILIA")
                                    Else
                                        CargarTarifasActivas(0, 0, 0, 0, FamApliId.Text, SubFApliId.Text, "TARIFA_MTRFAMILIA_SUBFAMILIA")
                                    End If
                                Else
                                    If FamApliId.Text = "" Then
                                        If TipMApliId.Text <> "" Then
                                            CargarTarifasActivas(0, 0, 0, TipMApliId.Text, 0, SubFApliId.Text, "TARIFA_MTRTIPO_SUBFAMILIA")
                                        Else
                                            CargarTarifasActivas(0, 0, 0, 0, 0, SubFApliId.Text, "MTRSUBFAMILIA")
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Catch ex As Exception
            ' Conversion failures from box text land here as well as load errors. The message box
            ' is titled with the method name so the source is visible.
            MessageBox.Show(ex.Message, "FiltrarDatos", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Hides helper and id columns by name in the first split. Each name must exist in the column
    ''' set the grid just loaded, because DisplayColumns is indexed by those names.
    ''' </summary>
    Private Sub OcultarColumnasGrid()
        TDBGrid.Splits(0).DisplayColumns("idTipFirmReal").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTipFirmRev").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTipFirmAprob").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTarLineas").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idTarifa1").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idMaterial").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idCntFacturable").Visible = False
        TDBGrid.Splits(0).DisplayColumns("DescGenerico").Visible = False
        TDBGrid.Splits(0).DisplayColumns("DescProveedor").Visible = False
        TDBGrid.Splits(0).DisplayColumns("DescVenta").Visible = False
        TDBGrid.Splits(0).DisplayColumns("idProveedor").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Opcion").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Fecha1").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Cod").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Cambiar A").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Precio Nuevo").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Descuento Nuevo").Visible = False
        TDBGrid.Splits(0).DisplayColumns("Tipo").Visible = False
    End Sub
    ''' <summary>
    ''' Runs one tariff query. The six ids use 0 for an absent filter, and OpcionConsulta tells the
    ''' stored command which combination to apply.
    ''' </summary>
    Private Sub CargarTarifasActivas(ByVal idProveedor As Integer, ByVal idAlmacen As Integer, ByVal idMaterial As Integer, ByVal idMtrTipo As Integer, ByVal idMtrFamilia As Integer, ByVal idSubFamilia As Integer, ByVal OpcionConsulta As String)
        Try
            ' Dropping the columns of dtFilasSeleccionadas keeps the previous query's column
            ' layout from carrying over to rows selected after the reload.
            dtFilasSeleccionadas.Columns.Clear()
            ' Clearing the grid's fields lets RefrescarGrid build the columns of the new result
            ' instead of keeping the old ones.
            TDBGrid.ClearFields()
            ' Example: ids 12, 3, 0, 0, 0, 0 with "TARIFA_ALMACEN_PROVEEDOR" give "PEA_" & Name &
            ' " 12,3,0,0,0,0,'TARIFA_ALMACEN_PROVEEDOR'". The integers are written as digits and
            ' only the option is quoted.
            Me.NombreProc = "PEA_" & Name & " " & idProveedor & "," & idAlmacen & "," & idMaterial & "," & idMtrTipo & "," & idMtrFamilia & "," & idSubFamilia & ",'" & OpcionConsulta & "'"
            ' NombreProc must already be set at this point so the refresh runs the new command
            ' rather than the previous one.
            RefrescarGrid()
            ' Hiding comes after the refresh because ClearFields has just removed the grid's
            ' columns. The named columns can only be found once the grid is repopulated.
            OcultarColumnasGrid()
        Catch ex As Exception
            ' Any failure in clearing, refreshing or hiding is shown to the user, and the grid may
            ' then be left partly rebuilt.
            MessageBox.Show(ex.Message, "CargarTarifasActivas", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on direct children of gb that are CLPTextBox.TextBoxEx, so text boxes nested
    ''' inside other containers are untouched. The controls are late bound through Object.
    ''' </summary>
    Private Sub InicializarCajas(ByVal gb As GroupBox, Optional ByVal CajasVisible As Boolean = True)
        If CajasVisible = True Then
            For Each objControl As Object In gb.Controls
                If TypeOf (objControl) Is CLPTextBox.TextBoxEx Then
                    ' The text becomes "0", not empty. FiltrarDatos therefore treats such a box as
                    ' filled: it sends 0 in that slot but chooses the option string for a filled
                    ' box.
                    objControl.Text = 0
                End If
            Next
        Else
            If CajasVisible = False Then
                For Each objControl As Object In gb.Controls
                    If TypeOf (objControl) Is CLPTextBox.TextBoxEx Then
                        ' This branch only hides the boxes. The True branch resets their text and
                        ' never makes them visible again.
                        objControl.visible = CajasVisible
                    End If
                Next
            End If
        End If

    End Sub

End Class
