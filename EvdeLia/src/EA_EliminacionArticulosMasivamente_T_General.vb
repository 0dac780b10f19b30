''' <summary>
''' Lists materials in a grid and lets the user filter it, delete the selected ones or set a new
''' state on them. Load adds two process entries and fills the grid through a PEA_ stored procedure
''' named after the form. The radio buttons and the lookup button run that procedure again with a
''' chosen id and table name. EjecutarProceso receives the chosen process name, works on the rows in
''' dtFilasSeleccionadas and reloads the grid afterwards. Deletion first checks seven document-line
''' tables through VerificarMaterialLibre; a material found there is not deleted, and its lines are
''' shown in a separate dialog instead.
''' </summary>
Public Class EA_EliminacionArticulosMasivamente_T_General

    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFichas As New NEGFichas.General
    ''' <summary>
    ''' Form-level row index, used as the loop counter in EjecutarProceso.
    ''' </summary>
    Private nFila As Integer


    Private Sub EA_EliminacionArticulosMasivamente_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            tipoPantalla = enumTipoPantalla.Normal
            ControlAlmacen = False



            '_______________________________________________________________________________________________________
            'PARA AÑADIR ELEMENTOS AL BOTON EJECUTAR PROCESO. La propiedad Name contiene el Nombre del Proceso 
            '_______________________________________________________________________________________________________
            

            Me.CmBtnEjecutarProceso.Items.Add("Eliminar Material")
            ' Items.Item(0) and Item(1) point at these two entries only if the list starts empty.
            ' EjecutarProceso compares these Names upper-cased, so ELIMINARMATERIALES and
            ' DARDEBAJAMATERIAL must stay in step with it.
            Me.CmBtnEjecutarProceso.Items.Item(0).Name = "EliminarMateriales"

            Me.CmBtnEjecutarProceso.Items.Add("Dar de Baja Material")
            Me.CmBtnEjecutarProceso.Items.Item(1).Name = "DardeBajaMaterial"

            ' Loads all materials first. If RB_Nada was not already checked, checking it below
            ' raises CheckedChanged, which loads the grid again and hides the filter controls.
            CargarAdvancedGrid()
            CbAjustarSplitTabPage = TipoEspacio.Medio


            RB_Nada.Checked = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_EliminacionArticulosMasivamente_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
    End Sub

    Private Sub RB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Nada.CheckedChanged, RB_Tipo.CheckedChanged, RB_Familia.CheckedChanged, RB_SubFamilia.CheckedChanged, RB_Color.CheckedChanged, RB_Talla.CheckedChanged

        ' Checked is not tested, so the branch runs for whichever button raised the event,
        ' including one being unchecked. A filter button's Tag is copied to BtnFiltrador and names
        ' the table that the lookup reads.
        Select Case CType(sender, RadioButton).Name.ToUpper
            Case "RB_NADA"
                CargarAdvancedGrid()
                BtnFiltrador.Visible = False
                LblBusqueda.Visible = False
                txtInfoBusqueda.Visible = False
            Case Else
                BtnFiltrador.Visible = True
                LblBusqueda.Visible = True
                txtInfoBusqueda.Visible = True
                BtnFiltrador.Tag = CType(sender, RadioButton).Tag
                LblBusqueda.Text = CType(sender, RadioButton).Text

        End Select


    End Sub


    Private Sub BtnFiltrador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFiltrador.Click
        Try
            ' An empty Tag means no filter option has been chosen yet.
            If Not BtnFiltrador.Tag.ToString = "" Then
                Dim NombreDesc As String


                ' Picks the description column for the lookup table. For example, TIPCOLOR gives
                ' DESTIPCOLOR. A tag matching no case leaves NombreDesc unset.
                Select Case BtnFiltrador.Tag.ToString.ToUpper
                    Case "MTRTIPO"
                        NombreDesc = "TIPO"
                    Case "MTRTALLA", "MTRFAMILIA", "SUBFAMILIA"
                        NombreDesc = "NOMBRE"
                    Case "TIPCOLOR"
                        NombreDesc = "DES" & BtnFiltrador.Tag.ToString.ToUpper
                    Case "ALMACEN"
                        NombreDesc = "NOMALMACEN"
                End Select


                ' The tag is both the table name and the suffix of its id column. For tag MTRTIPO
                ' the lookup runs SELECT idMTRTIPO, TIPO FROM MTRTIPO, with the id as key and TIPO
                ' as the shown text.
                Dim Buscador As New PREHerramientaBuscar.FRMBuscar("id" & BtnFiltrador.Tag.ToString, NombreDesc, " SELECT  id" & BtnFiltrador.Tag.ToString & ",      " & NombreDesc & " FROM " & BtnFiltrador.Tag.ToString, "", "", Nothing)
                Buscador.ShowDialog(Me)

                ' An empty DevolverColID means the dialog closed without a choice, and the grid is
                ' left as it was.
                If Not Buscador.DevolverColID = "" Then


                    ' Uses the same procedure as CargarAdvancedGrid, but with the form name
                    ' upper-cased and the picked id plus the table name, e.g. EXEC PEA_<NAME>
                    ' 5,'MTRTIPO'. DiseñoAdvancedGrid is not run again here.
                    GC.DataSource = NGFichas.EjecutarSelect("EXEC PEA_" & Me.Name.ToUpper & " " & Buscador.DevolverColID & ",'" & BtnFiltrador.Tag.ToString & "'")
                    txtInfoBusqueda.Text = Buscador.DevolverColDesc

                End If
            Else
                MessageBox.Show("Por Favor,debes de escoger un opción de Filtrado", "Comprobar Filtrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Sub CargarAdvancedGrid()
        Try


            NombreProc = "EXEC PEA_" & Me.Name & " 0,'TODOS'"
            RefrescarGrid()
            ' Runs after the refresh so that the columns it hides exist.
            DiseñoAdvancedGrid()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub DiseñoAdvancedGrid()
        Try
            ' A column name missing from the result throws, which leaves the remaining columns
            ' visible and skips BestFitColumns.
            GV.Columns("idTipEstadoMaterial").Visible = False
            GV.Columns("idMaterial").Visible = False
            GV.Columns("Venta").Visible = False
            GV.Columns("Compra").Visible = False
            GV.Columns("KitVenta").Visible = False
            GV.Columns("GestionStock").Visible = False
            GV.Columns("SubProducto").Visible = False

            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Walks dtFilasSeleccionadas. A material with no document lines is deleted directly; otherwise
    ''' its lines are loaded and a dialog opens for that material. An exception stops the loop at
    ''' that row, and rows before it stay processed.
    ''' </summary>
    Private Sub Material_Delete()
        Dim nContador As Integer
        Try
            Dim dtLineasCircuitoCompra As New DataTable
            Dim dtIdiomas As New DataTable


            For i = 0 To dtFilasSeleccionadas.Rows.Count - 1
                If Not VerificarMaterialLibre(dtFilasSeleccionadas.Rows(i).Item("IDMATERIAL")) Then
                    dtLineasCircuitoCompra = Lineas_CircuitoCompra(dtFilasSeleccionadas.Rows(i).Item("idMaterial"))

                    ' nContador is never changed, so this clone runs for every material in use,
                    ' and the dialog gets only that material's lines.
                    If nContador = 0 Then
                        dtIdiomas = dtLineasCircuitoCompra.Clone
                    End If
                    If dtLineasCircuitoCompra.Rows.Count > 0 Then
                        For j = 0 To dtLineasCircuitoCompra.Rows.Count - 1
                            dtIdiomas.ImportRow(dtLineasCircuitoCompra.Rows(j))
                        Next
                    End If
                    ' ShowDialog is modal, so each material in use gets its own dialog before the
                    ' next row is checked.
                    Dim f As New PREEliminacionMaterial.FrmEliminarMaterial(dtIdiomas)
                    f.ShowDialog()
                Else
                    ' Checks again right before deleting, so a line added between the two queries
                    ' keeps the material.
                    If VerificarMaterialLibre(dtFilasSeleccionadas.Rows(i).Item("IDMATERIAL")) Then
                        NGSQL.EjecutarSQL(" DELETE FROM MATERIAL  WHERE (IDMATERIAL=" & CInt(dtFilasSeleccionadas.Rows(i).Item("idMaterial")) & ")")
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Material_Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when none of the tables PRELINEA, PEDVENTALINEA, FAVENTALIN, ALVENTALIN,
    ''' PEDCOMPRALINEA, FACOMPRALIN or ALCOMPRALIN has a row for idMaterial. The header joins only
    ''' add a date column, which the check ignores.
    ''' </summary>
    Private Function VerificarMaterialLibre(ByVal idMaterial As Integer) As Boolean
        Dim dt As New DataTable

        Try

            dt = NGSQL.EjecutarSelect("SELECT   " & vbTab & "IDMATERIAL,IDPRELINEA AS IDLINEA,FECHA FROM          " & vbTab & "PRELINEA LEFT OUTER JOIN  " & vbTab & "PRESUPUESTO ON PRELINEA.IDPRESUPUESTO = PRESUPUESTO.IDPRESUPUESTO WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT   " & vbTab & "IDMATERIAL,IDPEDVENTALINEA AS IDLINEA,FECHA FROM          " & vbTab & "PEDVENTALINEA LEFT OUTER JOIN  " & vbTab & "PEDVENTA ON PEDVENTALINEA.IDPEDVENTA = PEDVENTA.IDPEDVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "   UNION  SELECT     " & vbTab & "IDMATERIAL,IDFAVENTALIN AS IDLINEA,FECHA FROM          " & vbTab & "FAVENTALIN LEFT OUTER JOIN  " & vbTab & "FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "   UNION  SELECT     " & vbTab & "IDMATERIAL,IDALVENTALIN AS IDLINEA,FECHA FROM          " & vbTab & "ALVENTALIN LEFT OUTER JOIN  " & vbTab & "ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION SELECT   " & vbTab & "IDMATERIAL,IDPEDCOMPRALINEA AS IDLINEA,FECHAPEDIDO FROM          " & vbTab & "PEDCOMPRALINEA LEFT OUTER JOIN  " & vbTab & "PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA = PEDCOMPRA.IDPEDCOMPRA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "   UNION  SELECT     " & vbTab & "IDMATERIAL,IDFACOMPRALIN AS IDLINEA,FECHA FROM          " & vbTab & "FACOMPRALIN LEFT OUTER JOIN  " & vbTab & "FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "   UNION  SELECT     " & vbTab & "IDMATERIAL,IDALCOMPRALIN AS IDLINEA,FECHA FROM          " & vbTab & "ALCOMPRALIN LEFT OUTER JOIN  " & vbTab & "ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "    ")


            If dt.Rows.Count > 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex3 As Exception
            ' A failed query returns False, so the material counts as in use and is not deleted.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Queries the same seven tables as VerificarMaterialLibre, with extra columns for the dialog.
    ''' SELECCION starts at 0, IDLINEA holds each table's line id, and TABLALINEA names the source
    ''' table so a row can be traced back. UNION drops exact duplicate rows.
    ''' </summary>
    Private Function Lineas_CircuitoCompra(ByVal idMaterial As Integer) As DataTable
        Dim dt As New DataTable
        Try
            dt = NGSQL.EjecutarSelect("SELECT   " & vbTab & "CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPRELINEA AS IDLINEA,NUMOFICIAL,'PRELINEA' AS TABLALINEA,FECHA FROM          " & vbTab & "PRELINEA LEFT OUTER JOIN  " & vbTab & "PRESUPUESTO ON PRELINEA.IDPRESUPUESTO = PRESUPUESTO.IDPRESUPUESTO WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT   " & vbTab & "CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPEDVENTALINEA AS 'IDLINEA',NUMOFICIAL,'PEDVENTALINEA' AS TABLALINEA,FECHA FROM          " & vbTab & "PEDVENTALINEA LEFT OUTER JOIN  " & vbTab & "PEDVENTA ON PEDVENTALINEA.IDPEDVENTA = PEDVENTA.IDPEDVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT     " & vbTab & "CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDFAVENTALIN AS IDLINEA,NUMOFICIAL,'FAVENTALIN' AS TABLALINEA,FECHA FROM          " & vbTab & "FAVENTALIN LEFT OUTER JOIN  " & vbTab & "FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT     " & vbTab & "CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALVENTALIN AS IDLINEA,NUMOFICIAL,'ALVENTALIN' AS TABLALINEA,FECHA FROM          " & vbTab & "ALVENTALIN LEFT OUTER JOIN  " & vbTab & "ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      " UNION SELECT   " & vbTab & "CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDPEDCOMPRALINEA AS IDLINEA,NUMOFICIAL,'PEDCOMPRALINEA' AS TABLALINEA,FECHAPEDIDO FROM          " & vbTab & "PEDCOMPRALINEA LEFT OUTER JOIN  " & vbTab & "PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA = PEDCOMPRA.IDPEDCOMPRA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT     " & vbTab & "CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDFACOMPRALIN AS IDLINEA,NUMOFICIAL,'FACOMPRALIN' AS TABLALINEA,FECHA FROM          " & vbTab & "FACOMPRALIN LEFT OUTER JOIN  " & vbTab & "FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      "  UNION  SELECT     " & vbTab & "CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALCOMPRALIN AS IDLINEA,NUMOFICIAL,'ALCOMPRALIN' AS TABLALINEA,FECHA FROM          " & vbTab & "ALCOMPRALIN LEFT OUTER JOIN  " & vbTab & "ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE  " & vbTab & "IDMATERIAL=" & idMaterial & _
                                      " ")

            Return dt
        Catch ex3 As Exception
            ' On error this is the empty table created above, with no columns, so Material_Delete
            ' imports nothing.
            Return dt
        End Try
    End Function

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' Base handling runs before the cases below.
        MyBase.EjecutarProceso(Caso)
        Try

            Select Case Caso.ToUpper

                Case "ELIMINARMATERIALES"
                    ' dtFilasSeleccionadas holds the rows chosen in the grid; an empty table means
                    ' there is nothing to act on.
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        Material_Delete()
                        ' Reloads so that deleted materials disappear from the grid.
                        CargarAdvancedGrid()
                    Else
                        MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case "DARDEBAJAMATERIAL"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        For nFila = 0 To dtFilasSeleccionadas.Rows.Count - 1
                            ' Sets IDTIPESTADOMATERIAL to 3 for each selected row, with no usage
                            ' check, unlike deletion. Each row is its own statement, so a failure
                            ' midway leaves earlier rows updated and skips the reload.
                            NGSQL.EjecutarSQL(" UPDATE MATERIAL SET IDTIPESTADOMATERIAL = 3 WHERE (IDMATERIAL=" & CInt(dtFilasSeleccionadas.Rows(nFila).Item("idMaterial")) & ")")
                        Next
                        CargarAdvancedGrid()
                    Else
                        MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
