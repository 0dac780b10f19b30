Imports System.Windows.Forms
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports NEGGeneral.General
Imports NEGGeneralAdvGrid.General


Public Class EA_EliminacionArticulosMasivamente_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

#Region " Variables Locales "
    ''' <summary>
    ''' Runs the plain SQL of this form: the in-use check, the line listing, the DELETE and the
    ''' UPDATE.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Used only to run the filtered procedure in BtnFiltrador_Click.
    ''' </summary>
    Dim NGFichas As New NEGFichas.General
    ''' <summary>
    ''' Loop counter for the DARDEBAJAMATERIAL case; Material_Delete declares a local of the same
    ''' name that hides this field.
    ''' </summary>
    Dim nFila As Int32
#End Region
#Region " Constructores "
    ''' <summary>
    ''' A failure in InitializeComponent is shown and swallowed, so the form can still be created
    ''' with controls missing.
    ''' </summary>
    Public Sub New()
        'Llamada necesaria para el Diseñador de Windows Forms
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region
#Region " Eventos Controles "

    ''' <summary>
    ''' Order matters: the two actions are added before the grid is first loaded, and RB_Nada is
    ''' checked last.
    ''' </summary>
    Private Sub EA_EliminacionArticulosMasivamente_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.tipoPantalla = enumTipoPantalla.Formundefined
            Me.ControlAlmacen = False
            ' Items(0) and Items(1) assume the action list starts empty; the Name values,
            ' upper-cased, are the Case labels in EjecutarProceso.
            CmBtnEjecutarProceso.Items.Add("Eliminar Material")
            CmBtnEjecutarProceso.Items(0).Name = "EliminarMateriales"
            CmBtnEjecutarProceso.Items.Add("Dar de Baja Material")
            CmBtnEjecutarProceso.Items(1).Name = "DardeBajaMaterial"
            Me.CargarAdvancedGrid()
            Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Mitad
            ' If RB_Nada was not already checked, this raises RB_CheckedChanged, which reloads the
            ' grid a second time and hides the filter controls.
            Me.RB_Nada.Checked = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_EliminacionArticulosMasivamente_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub


    ''' <summary>
    ''' One handler serves six radio buttons and keys on the upper-cased control name; it never
    ''' tests Checked, so it also runs for the button being cleared.
    ''' </summary>
    Private Sub RB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Tipo.CheckedChanged, RB_SubFamilia.CheckedChanged, RB_Color.CheckedChanged, RB_Familia.CheckedChanged, RB_Nada.CheckedChanged, RB_Talla.CheckedChanged
        Try

            Select Case CType(sender, RadioButton).Name.ToUpper
                'RadioButton(s) que refrescan el Grid
                Case "RB_NADA"
                    ' RB_Nada means no filter: the unfiltered grid comes back and the search
                    ' controls are hidden.
                    CargarAdvancedGrid()
                    BtnFiltrador.Visible = False
                    LblBusqueda.Visible = False
                    txtInfoBusqueda.Visible = False
                Case Else
                    BtnFiltrador.Visible = True
                    LblBusqueda.Visible = True
                    txtInfoBusqueda.Visible = True
                    ' The radio button's Tag must hold a table name, because BtnFiltrador_Click
                    ' builds both the lookup query and the procedure argument from it.
                    BtnFiltrador.Tag = CType(sender, RadioButton).Tag
                    LblBusqueda.Text = CType(sender, RadioButton).Text
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Maps the table in the button's Tag to its description column, lets the user pick one row,
    ''' then reloads the grid filtered by that row's id.
    ''' </summary>
    Private Sub BtnFiltrador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltrador.Click
        Dim NombreCol As String
        Dim HerramientaBuscar As PREHerramientaBuscar.FRMBuscar
        Try
            ' A Nothing Tag throws on ToString here and is reported by the Catch below instead of
            ' by the message in the Else branch.
            If Me.BtnFiltrador.Tag.ToString <> "" Then
                Select Case Me.BtnFiltrador.Tag.ToString.ToUpper
                    Case "MTRTIPO"
                        NombreCol = "TIPO"
                    Case "MTRTALLA", "MTRFAMILIA", "SUBFAMILIA"
                        NombreCol = "NOMBRE"
                    Case "TIPCOLOR"
                        ' Example: Tag "TipColor" gives NombreCol "DESTIPCOLOR" and a lookup query
                        ' SELECT idTipColor, DESTIPCOLOR FROM TipColor.
                        NombreCol = "DES" & Me.BtnFiltrador.Tag.ToString.ToUpper
                    Case "ALMACEN"
                        ' A Tag that matches no Case leaves NombreCol as Nothing, which the
                        ' concatenations below treat as an empty string.
                        NombreCol = "NOMALMACEN"
                End Select

                ' The key column is "id" followed by the Tag exactly as written, so the Tag's
                ' casing carries into the SQL.
                HerramientaBuscar = New PREHerramientaBuscar.FRMBuscar("id" & Me.BtnFiltrador.Tag.ToString, _
                                                                        NombreCol, _
                                                                       " SELECT  id" & Me.BtnFiltrador.Tag.ToString & _
                                                                       ",      " & NombreCol & _
                                                                       " FROM " & Me.BtnFiltrador.Tag.ToString, "", "", Nothing)
                HerramientaBuscar.ShowDialog(Me)
                ' An empty DevolverColID means the dialog closed without a choice, so the grid is
                ' left as it was.
                If HerramientaBuscar.DevolverColID <> "" Then
                    ' Example: id 5 with Tag "MtrFamilia" runs EXEC PEA_<NAME> 5,'MtrFamilia'. The
                    ' result is bound to GC directly, not through NombreProc and RefrescarGrid, so
                    ' DiseñoAdvancedGrid does not hide columns on this result.
                    Me.GC.DataSource = Me.NGFichas.EjecutarSelect("EXEC PEA_" & Me.Name.ToUpper & " " & HerramientaBuscar.DevolverColID & ",'" & Me.BtnFiltrador.Tag.ToString & "'")
                    Me.txtInfoBusqueda.Text = HerramientaBuscar.DevolverColDesc
                End If
            Else
                MessageBox.Show("Por Favor,debes de escoger un opción de Filtrado", "Comprobar Filtrado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnFiltrador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

#End Region

#Region " Metodos "

    ''' <summary>
    ''' Runs after load, on RB_Nada and after each action. The procedure name is stored in
    ''' NombreProc before RefrescarGrid, and columns are hidden afterwards because they only exist
    ''' once the result is bound.
    ''' </summary>
    Public Sub CargarAdvancedGrid()
        Try
            Me.NombreProc = "EXEC PEA_" & Me.Name & " 0,'TODOS'"
            Me.RefrescarGrid()
            Me.DiseñoAdvancedGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' Columns are looked up by name in the procedure's result; if one is missing, the exception
    ''' stops the remaining hides and BestFitColumns.
    ''' </summary>
    Private Sub DiseñoAdvancedGrid()
        Try
            Me.GV.Columns("idTipEstadoMaterial").Visible = False
            Me.GV.Columns("idMaterial").Visible = False
            Me.GV.Columns("Venta").Visible = False
            Me.GV.Columns("Compra").Visible = False
            Me.GV.Columns("KitVenta").Visible = False
            Me.GV.Columns("GestionStock").Visible = False
            Me.GV.Columns("SubProducto").Visible = False
            Me.GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub Material_Delete()
        Try
            Dim dtCircuitoCompra As New DataTable
            Dim dtlinea As New DataTable
            Dim nFila As Integer

            ' Column lookups on this DataTable ignore case when there is no exact match, so
            ' "IDMATERIAL" and "idMaterial" reach the same column.
            For j As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1

                ' A material that appears on any document line is not deleted; its lines are shown
                ' to the user instead.
                If Not VerificarMaterialLibre(CType(dtFilasSeleccionadas.Rows(j).Item("IDMATERIAL"), Integer)) Then

                    dtCircuitoCompra = Lineas_CircuitoCompra(CType(dtFilasSeleccionadas.Rows(j).Item("idMaterial"), Integer))

                    ' The local nFila is never assigned, so it stays 0 and dtlinea is re-cloned
                    ' for every material. Each dialog therefore gets only the lines of the current
                    ' material.
                    If nFila = 0 Then
                        dtlinea = dtCircuitoCompra.Clone
                    End If

                    If dtCircuitoCompra.Rows.Count > 0 Then
                        For i As Integer = 0 To dtCircuitoCompra.Rows.Count - 1
                            ' ImportRow copies each row into the cloned table, which has the same
                            ' columns, including the SELECCION flag.
                            dtlinea.ImportRow(dtCircuitoCompra.Rows(i))
                        Next
                    End If

                    ' Modal, so the selected materials are handled one at a time and the loop
                    ' waits for each dialog to close.
                    Dim Eliminar As New PREEliminacionMaterial.FrmEliminarMaterial(dtlinea)
                    Eliminar.ShowDialog()

                ElseIf VerificarMaterialLibre(CType(dtFilasSeleccionadas.Rows(j).Item("IDMATERIAL"), Integer)) Then
                    NGSQL.EjecutarSQL(" DELETE FROM MATERIAL  WHERE (IDMATERIAL=" & CType(dtFilasSeleccionadas.Rows(j).Item("idMaterial"), Integer) & ")")
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Material_Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when a UNION over seven line tables, each left-joined to its header, finds
    ''' no row for the material. A query error also returns False, so a material whose check failed
    ''' is treated as in use and never deleted.
    ''' </summary>
    Private Function VerificarMaterialLibre(ByVal idMaterial As Integer) As Boolean

        Dim dt As New DataTable

        Try

            dt = NGSQL.EjecutarSelect("SELECT   " & _
                                      "	IDMATERIAL,IDPRELINEA AS IDLINEA,FECHA FROM          " & _
                                      "	PRELINEA LEFT OUTER JOIN  " & _
                                      "	PRESUPUESTO ON PRELINEA.IDPRESUPUESTO = PRESUPUESTO.IDPRESUPUESTO WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT   " & _
                                      "	IDMATERIAL,IDPEDVENTALINEA AS IDLINEA,FECHA FROM          " & _
                                      "	PEDVENTALINEA LEFT OUTER JOIN  " & _
                                      "	PEDVENTA ON PEDVENTALINEA.IDPEDVENTA = PEDVENTA.IDPEDVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & "  " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	IDMATERIAL,IDFAVENTALIN AS IDLINEA,FECHA FROM          " & _
                                      "	FAVENTALIN LEFT OUTER JOIN  " & _
                                      "	FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & "  " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	IDMATERIAL,IDALVENTALIN AS IDLINEA,FECHA FROM          " & _
                                      "	ALVENTALIN LEFT OUTER JOIN  " & _
                                      "	ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      "SELECT   " & _
                                      "	IDMATERIAL,IDPEDCOMPRALINEA AS IDLINEA,FECHAPEDIDO FROM          " & _
                                      "	PEDCOMPRALINEA LEFT OUTER JOIN  " & _
                                      "	PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA = PEDCOMPRA.IDPEDCOMPRA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & "  " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	IDMATERIAL,IDFACOMPRALIN AS IDLINEA,FECHA FROM          " & _
                                      "	FACOMPRALIN LEFT OUTER JOIN  " & _
                                      "	FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & "  " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	IDMATERIAL,IDALCOMPRALIN AS IDLINEA,FECHA FROM          " & _
                                      "	ALCOMPRALIN LEFT OUTER JOIN  " & _
                                      "	ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & "    ")

            ' Example: idMaterial 42 with one PEDVENTALINEA row gives one row, so the result is
            ' False.
            If dt.Rows.Count > 0 Then
                VerificarMaterialLibre = False
            Else
                VerificarMaterialLibre = True
            End If

        Catch ex As Exception
            VerificarMaterialLibre = False

        End Try

    End Function
    ''' <summary>
    ''' Lists every line that references the material, one row per line, across the same seven
    ''' tables as VerificarMaterialLibre.
    ''' </summary>
    Private Function Lineas_CircuitoCompra(ByVal idMaterial As Integer) As DataTable

        Dim dt As New DataTable

        Try

            ' SELECCION starts at 0 for every row, and TABLALINEA records the source table next to
            ' IDLINEA, so equal ids from different tables stay separate rows. UNION takes its
            ' column names from the first SELECT, so the FECHAPEDIDO values of the purchase order
            ' branch come out under FECHA.
            dt = NGSQL.EjecutarSelect("SELECT   " & _
                                      "	CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPRELINEA AS IDLINEA,NUMOFICIAL,'PRELINEA' AS TABLALINEA,FECHA FROM          " & _
                                      "	PRELINEA LEFT OUTER JOIN  " & _
                                      "	PRESUPUESTO ON PRELINEA.IDPRESUPUESTO = PRESUPUESTO.IDPRESUPUESTO WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT   " & _
                                      "	CAST (0 AS BIT) AS SELECCION,IDMATERIAL,DESLINEA,IDPEDVENTALINEA AS 'IDLINEA',NUMOFICIAL,'PEDVENTALINEA' AS TABLALINEA,FECHA FROM          " & _
                                      "	PEDVENTALINEA LEFT OUTER JOIN  " & _
                                      "	PEDVENTA ON PEDVENTALINEA.IDPEDVENTA = PEDVENTA.IDPEDVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDFAVENTALIN AS IDLINEA,NUMOFICIAL,'FAVENTALIN' AS TABLALINEA,FECHA FROM          " & _
                                      "	FAVENTALIN LEFT OUTER JOIN  " & _
                                      "	FAVENTA ON FAVENTALIN.IDFAVENTA=FAVENTA.IDFAVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALVENTALIN AS IDLINEA,NUMOFICIAL,'ALVENTALIN' AS TABLALINEA,FECHA FROM          " & _
                                      "	ALVENTALIN LEFT OUTER JOIN  " & _
                                      "	ALVENTA ON ALVENTALIN.IDALVENTA=ALVENTA.IDALVENTA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      "UNION " & _
                                      "SELECT   " & _
                                      "	CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDPEDCOMPRALINEA AS IDLINEA,NUMOFICIAL,'PEDCOMPRALINEA' AS TABLALINEA,FECHAPEDIDO FROM          " & _
                                      "	PEDCOMPRALINEA LEFT OUTER JOIN  " & _
                                      "	PEDCOMPRA ON PEDCOMPRALINEA.IDPEDCOMPRA = PEDCOMPRA.IDPEDCOMPRA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	CAST (0 AS BIT) AS SELECCION,  IDMATERIAL,DESLINEA,IDFACOMPRALIN AS IDLINEA,NUMOFICIAL,'FACOMPRALIN' AS TABLALINEA,FECHA FROM          " & _
                                      "	FACOMPRALIN LEFT OUTER JOIN  " & _
                                      "	FACOMPRA ON FACOMPRALIN.IDFACOMPRA=FACOMPRA.IDFACOMPRA WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " " & _
                                      " UNION " & _
                                      " SELECT     " & _
                                      "	CAST (0 AS BIT) AS SELECCION, IDMATERIAL,DESLINEA,IDALCOMPRALIN AS IDLINEA,NUMOFICIAL,'ALCOMPRALIN' AS TABLALINEA,FECHA FROM          " & _
                                      "	ALCOMPRALIN LEFT OUTER JOIN  " & _
                                      "	ALCOMPRACAB ON ALCOMPRALIN.IDALCOMPRACAB=ALCOMPRACAB.IDALCOMPRACAB WHERE  " & _
                                      "	IDMATERIAL=" & idMaterial & " ")

            Lineas_CircuitoCompra = dt
        Catch ex As Exception
            ' On error the new empty DataTable is returned, so the caller receives no lines rather
            ' than an exception.
            Lineas_CircuitoCompra = dt
        End Try
    End Function
    ''' <summary>
    ''' Dispatches the action chosen in CmBtnEjecutarProceso by its upper-cased item name and then
    ''' reloads the grid.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)

        ' The base call runs before any case and outside the Try, so an exception from it is not
        ' caught by this method.
        MyBase.EjecutarProceso(Caso)
        Try
            Select Case Caso.ToUpper
                Case "ELIMINARMATERIALES"
                    ' With no selected rows only the message is shown and no SQL runs.
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        Me.Material_Delete()
                        'Mostramos la información existente hasta el momento
                        Me.CargarAdvancedGrid()
                    Else
                        MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case "DARDEBAJAMATERIAL"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        For Me.nFila = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                            ' One UPDATE per selected row sets IDTIPESTADOMATERIAL to 3. The
                            ' materials stay in MATERIAL, and the grid is reloaded once after the
                            ' loop.
                            Me.NGSQL.EjecutarSQL(" UPDATE MATERIAL SET IDTIPESTADOMATERIAL = 3 WHERE (IDMATERIAL=" & CType(Me.dtFilasSeleccionadas.Rows(Me.nFila).Item("idMaterial"), Integer) & ")")
                        Next
                        Me.CargarAdvancedGrid()

                    Else
                        MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' F1 opens the help file at a relative path on topic id "2361".
    ''' </summary>
    Private Sub EA_EliminacionArticulosMasivamente_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2361")
        End If
    End Sub


End Class
