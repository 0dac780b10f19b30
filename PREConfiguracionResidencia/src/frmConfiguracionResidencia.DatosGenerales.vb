' Loads and edits the residence's general configuration record and shows its dining rooms, tables
' and seats in three True DBGrid grids. The CfgResidencia rows are read into DtConfRes and shown
' through TextBoxEx controls in SplitContainer7.Panel2, each mapped to a column by its Tag. The
' toolbar handlers switch those boxes between read-only and editable and enable buttons according
' to whether a record exists; accepting inserts when DtConfRes is empty and modifies otherwise.
' The dining grids depend on call order: tables are filtered by idCfgComedor, and seats by the
' idCfgComMesa that CargarMesas sets. Two buttons regenerate or extend the numbered CFGPLAZA rows
' against the stored concerted-places count.
Option Strict Off
Imports System.Data
Imports System.Windows.Forms
Imports C1.Win.C1TrueDBGrid

Partial Public Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form


    Private Sub CargarComedores()
        Try

            ' Loads every dining room into the shared dtPlantas table, which then becomes the
            ' grid's data source.
            cadenaSql = "SELECT * FROM CfgComedor"
            dtPlantas = negFichas.EjecutarSelect(cadenaSql)

            Dim objGeneral As New NEGGeneral.General

            TDBGridComedores.DataSource = dtPlantas
            ' Column layout is set while the grid is in Normal view; the switch to Form view comes
            ' only after styling.
            TDBGridComedores.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.Normal
            ' The key column is hidden by name, while the others are addressed by position, so
            ' their meaning follows the column order of CfgComedor.
            TDBGridComedores.Splits(0).DisplayColumns("idCfgComedor").Visible = False
            TDBGridComedores.Splits(0).DisplayColumns(1).Width = 80
            TDBGridComedores.Splits(0).DisplayColumns(2).Width = 80
            TDBGridComedores.Columns(2).Caption = "Nº Mesas"
            TDBGridComedores.Splits(0).DisplayColumns(3).Visible = False

            TDBGridComedores.Splits(0).DisplayColumns(4).Visible = False

            ' Styling is applied before the view changes, so the form layout picks it up.
            negGeneral.CargarEstilosGridNaranja(TDBGridComedores)


            TDBGridComedores.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.Form
            TDBGridComedores.ViewColumnWidth = 150


        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarComedores", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CargarMesas()
        Try

            ' The filter is built by concatenating the shared idCfgComedor field, so that field
            ' must hold the selected dining room before this runs.
            cadenaSql = "SELECT * FROM CfgComMesa WHERE idCfgComedor=" & idCfgComedor & ""
            dtHabitaciones = negFichas.EjecutarSelect(cadenaSql)

            TDBGridMesas.DataSource = dtHabitaciones
            TDBGridMesas.Splits(0).DisplayColumns("idCfgComMesa").Visible = False
            TDBGridMesas.Splits(0).DisplayColumns("idCfgComedor").Visible = False


            TDBGridMesas.Splits(0).DisplayColumns("DesMesa").Width = 200
            TDBGridMesas.Columns(2).Caption = "Nº Mesa Interno"
            TDBGridMesas.Columns(3).Caption = "Descripción"
            TDBGridMesas.Columns(4).Caption = "Nº Puestos"

            ' Stores the current row's table id for CargarPuestos to use in its filter; with no
            ' tables the id becomes -1, so a following seat load filters on -1 rather than on the
            ' previous table.
            If TDBGridMesas.RowCount > 0 Then
                idCfgComMesa = TDBGridMesas.Columns("idCfgComMesa").CellText(TDBGridMesas.Row)
            Else
                idCfgComMesa = -1
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarMesas", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub CargarPuestos()
        Try

            ' Depends on idCfgComMesa having been set by CargarMesas or by the caller before this
            ' runs.
            cadenaSql = "SELECT * FROM CfgComMesaPuesto WHERE idCfgComMesa=" & idCfgComMesa & ""
            dtPlazas = negFichas.EjecutarSelect(cadenaSql)

            TDBGridPuestos.DataSource = dtPlazas
            TDBGridPuestos.Splits(0).DisplayColumns("idCfgComMesaPuesto").Visible = False
            TDBGridPuestos.Splits(0).DisplayColumns("idCfgComMesa").Visible = False
            ' The seat's resident link is hidden; only description and state stay visible, with
            ' captions set by column position 3 and 4.
            TDBGridPuestos.Splits(0).DisplayColumns("idResidente").Visible = False

            TDBGridPuestos.Columns(3).Caption = "Descripcion"
            TDBGridPuestos.Columns(4).Caption = "Estado Puesto"


            Dim cadSql As String
            Dim dtTipEstadoMesaPuesto As DataTable

            cadSql = "Select * from TipEstadoPuestoMesa"
            ' The state lookup is reloaded on every seat load and bound to a dropdown that the
            ' state column then uses.
            dtTipEstadoMesaPuesto = negFichas.EjecutarSelect(cadSql)

            TrueDBDropdownTipEstadoMesaPuesto.DataSource = dtTipEstadoMesaPuesto
            TrueDBDropdownTipEstadoMesaPuesto.DataField = "idTipEstadoPuestoMesa"
            TrueDBDropdownTipEstadoMesaPuesto.ListField = "desTipEstadoPuestoMesa"

            ' The grid column keeps the numeric idTipEstadoPuestoMesa; the dropdown supplies
            ' desTipEstadoPuestoMesa as its display text.
            TDBGridPuestos.Columns("idTipEstadoPuestoMesa").DropDown = TrueDBDropdownTipEstadoMesaPuesto
            TDBGridPuestos.Columns("idTipEstadoPuestoMesa").DropDown.DropdownWidth = C1.Win.C1TrueDBGrid.DropdownWidthEnum.Column

            TrueDBDropdownTipEstadoMesaPuesto.DisplayColumns(0).Visible = False
            ' With ValueTranslate on, cells show the description that matches the stored id
            ' instead of the raw number, and the dropdown's id column is hidden.
            TrueDBDropdownTipEstadoMesaPuesto.ValueTranslate = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarPuestos", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub chkGenerarComedores_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGenerarComedores.CheckedChanged
        ' Checking shows the generation options; when modificar is set, the user is warned that
        ' regenerating replaces the earlier data.
        If chkGenerarComedores.Checked Then
            chkGenerarComedores.Text = "Generar comedores"
            GroupBoxComedores.Visible = True
            If modificar Then
                MessageBox.Show("Si  vuelve a generar automaticamente las habitaciones " & _
                                "se reconfigurarán los datos anteriores " _
                        , _
                        "Configuración residencia", _
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            chkGenerarComedores.Text = "No Generar comedores"
            GroupBoxComedores.Visible = False
        End If
    End Sub

    Private Sub CargarDatos()
        Try
            Dim cadenaSql As String
            ' This local cadenaSql hides the shared field of the same name, so the grid loaders'
            ' SQL text is left untouched.
            cadenaSql = "SELECT CfgResidencia.* FROM CfgResidencia"
            DtConfRes = negFichas.EjecutarSelect(cadenaSql)
            ' With no record, edit and delete are disabled and the boxes are cleared and locked;
            ' New stays in whatever state it already had.
            If DtConfRes.Rows.Count <= 0 Then
                TBtnEditarDatGen.Enabled = False
                TBtnEliminarDatGen.Enabled = False
                LimpiarTextBox()
                EstadoCajas(True)
            Else
                TBtnEditarDatGen.Enabled = True
                TBtnEliminarDatGen.Enabled = True
                ' With a record present, New and Accept are disabled, so the record is changed
                ' through Edit rather than by adding a second one.
                TBtnNuevoDatGen.Enabled = False
                TBtnAceptarDatGen.Enabled = False
                CargarCajas()
            End If
        Catch objException As Exception
            MessageBox.Show(objException.Message, "CargarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarCajas()
        Try
            Dim i As Integer
            ' Each row overwrites the same boxes, so with several rows the last row's values are
            ' the ones left showing.
            For i = 0 To DtConfRes.Rows.Count - 1
                If DtConfRes.Rows.Count > 0 Then
                    EstadoCajas(True)
                    RellenarTextBox(i)
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "CargarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EliminarDatos()
        Try
            Dim cadenaSQL As String

            ' Removes every row of CfgResidencia, not just the shown one.
            cadenaSQL = "DELETE FROM CfgResidencia"
            negFichas.EjecutarSQL(cadenaSQL)
            ' Clearing the cached table makes the next Accept take the insert path.
            DtConfRes.Clear()
            LimpiarTextBox()
            TBtnEditarDatGen.Enabled = False
            TBtnAceptarDatGen.Enabled = False
        Catch objException As Exception
            MessageBox.Show(objException.Message, "EliminarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ModificarDatos()
        Try
            ' Passes the record id held in text_0 and the container of the bound boxes to
            ' GrabarDatos, then locks the boxes again.
            negFichasSimple.GrabarDatos(text_0.Text, "text", "CfgResidencia", "campopadre", SplitContainer7, Me.Name)
            TBtnEditarDatGen.Enabled = False
            TBtnEliminarDatGen.Enabled = True
            TBtnNuevoDatGen.Enabled = False
            EstadoCajas(True)
        Catch objException As Exception
            MessageBox.Show(objException.Message, "ModificarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub InsertarDatos()
        Try

            Dim numIndice As Integer
            ' The new id comes from CalcularIdMaximo and is inserted as a row before the other
            ' fields are saved, so GrabarDatos has a row to write into.
            numIndice = negFichas.CalcularIdMaximo("cfgResidencia")
            negFichas.insertarId("cfgResidencia", numIndice)
            ' The id is copied into text_0 so the box bound to the key shows the new record.
            text_0.Text = numIndice
            negFichasSimple.GrabarDatos(numIndice, "text", "CfgResidencia", "campopadre", SplitContainer7, Me.Name)
            ' Reloading DtConfRes means the table now has a row, so the next Accept calls
            ' ModificarDatos instead of inserting again.
            DtConfRes = negFichas.EjecutarSelect("SELECT CfgResidencia.* FROM CfgResidencia")
            EstadoCajas(True)
            TBtnNuevoDatGen.Enabled = False
            TBtnEditarDatGen.Enabled = True
            TBtnEliminarDatGen.Enabled = True
        Catch objException As Exception
            MessageBox.Show(objException.Message, "InsertarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RellenarTextBox(ByVal numFila As Integer)
        Try
            Dim numeroCampo As Integer
            ' Only TextBoxEx controls are filled; other controls in the panel are skipped.
            For Each object1 As Object In SplitContainer7.Panel2.Controls
                If TypeOf object1 Is CLPTextBox.TextBoxEx Then
                    ' Tag holds the column index: a box tagged "3" gets column 3 of the row. A
                    ' non-numeric Tag throws, the message is shown, and the boxes after it stay
                    ' unfilled.
                    numeroCampo = CInt(CType(object1, CLPTextBox.TextBoxEx).Tag)
                    CType(object1, CLPTextBox.TextBoxEx).Text = DtConfRes.Rows(numFila).Item(numeroCampo).ToString
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "RellenarTextBox", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ComprobarTabla()
        Dim dtCompro As New DataTable()
        Dim i As Integer
        Try
            For i = 0 To dtCompro.Rows.Count - 1
                If dtCompro.Rows.Count >= 0 Then
                    TBtnNuevoDatGen.Enabled = False
                    TBtnEliminarDatGen.Enabled = True
                    TBtnEditarDatGen.Enabled = True
                    EstadoCajas(True)
                Else
                    TBtnNuevoDatGen.Enabled = True
                    TBtnEditarDatGen.Enabled = False
                    TBtnEliminarDatGen.Enabled = False
                    EstadoCajas(False)
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "ComprobarTabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EstadoCajas(ByVal estado As Boolean)
        ' True means read-only and False means editable, as every caller in this form assumes.
        If estado Then
            CajasLectura()
        Else
            CajasNormal()
        End If
    End Sub

    Private Sub CajasLectura()
        Try
            For Each object1 As Object In SplitContainer7.Panel2.Controls
                If TypeOf object1 Is CLPTextBox.TextBoxEx Then
                    ' The property is set through an Object variable, a late-bound call that
                    ' compiles only because Option Strict is Off.
                    object1.CbTipoTexto = CLPTextBox.TipTexto.Blanco_Lectura
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "CajasLectura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CajasNormal()
        Try
            For Each object1 As Object In SplitContainer7.Panel2.Controls
                If TypeOf object1 Is CLPTextBox.TextBoxEx Then
                    ' Normal is the editable style that the New and Edit handlers rely on.
                    object1.CbTipoTexto = CLPTextBox.TipTexto.Normal
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "CajasNormal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RestoTBtn()
        TBtnEliminarDatGen.Enabled = True
    End Sub

    Private Sub LimpiarTextBox()
        Try
            For Each object1 As Object In SplitContainer7.Panel2.Controls
                If TypeOf object1 Is CLPTextBox.TextBoxEx Then
                    ' Uses the same late-bound access as the read-only switch, so only TextBoxEx
                    ' controls are emptied.
                    object1.Text = ""
                End If
            Next
        Catch objException As Exception
            MessageBox.Show(objException.Message, "LimpiarTextBox", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnAceptarDatGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptarDatGen.Click
        ' The loop's upper bound is read once when the loop starts; with an empty table the single
        ' pass inserts the record.
        For i As Integer = 0 To DtConfRes.Rows.Count
            If DtConfRes.Rows.Count <= 0 Then
                InsertarDatos()
            ElseIf DtConfRes.Rows.Count > 0 Then
                ModificarDatos()
            End If
        Next
    End Sub

    Private Sub TBtnNuevoDatGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevoDatGen.Click
        ' Unlocks the boxes for a first record and enables Accept to save it.
        EstadoCajas(False)
        TBtnAceptarDatGen.Enabled = True
        TBtnNuevoDatGen.Enabled = False
    End Sub

    Private Sub TBtnEditarDatGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditarDatGen.Click
        ' Edit and Delete stay disabled until Accept ends the edit.
        EstadoCajas(False)
        TBtnAceptarDatGen.Enabled = True
        TBtnEditarDatGen.Enabled = False
        TBtnEliminarDatGen.Enabled = False
    End Sub

    Private Sub TBtnCerrarDatGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrarDatGen.Click
        Me.Close()
    End Sub

    Private Sub TBtnEliminarDatGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEliminarDatGen.Click
        Dim resp As String
        ' The answer is kept in a String and compared with vbYes, which relies on the implicit
        ' conversions that Option Strict Off allows.
        resp = MessageBox.Show("¿Estas seguro que desas eliminar la siguiente residencia?", "Eliminar datos residencia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If resp = vbYes Then
            EliminarDatos()
            EstadoCajas(True)
            TBtnEliminarDatGen.Enabled = False
            TBtnNuevoDatGen.Enabled = True
        End If
    End Sub

    Private Sub frmConfiguracionResidencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The general data page is selected before the record loads so the form opens on it.
        KrNavConfiguracion.Pages(KrPageDatosGenerales.Name.ToString).Select()
        CargarDatos()
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGenerarPlazas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerarPlazas.Click

        'NumPlazasConcertadas
        Dim dt As New DataTable
        ' Only the first row's NumPlazasConcertadas is read; if there is no row or the value is
        ' not numeric, nothing happens.
        dt = NGSql.EjecutarSelect("SELECT  NumPlazasConcertadas FROM CfgResidencia ")
        If dt.Rows.Count > 0 AndAlso IsNumeric(dt.Rows(0).Item(0)) Then
            ' Regeneration is offered only when text_16 differs from the stored count; when they
            ' match this button does nothing.
            If CInt(dt.Rows(0).Item(0)) <> CInt(text_16.Text) Then
                Dim resp As String = MessageBox.Show("La configuración de las Plazas Concertadas que tiene la Residencia ha cambiado." + vbNewLine + _
                "Pulse Aceptar para borrar toda la información actual y generar de nuevo las plazas." + vbNewLine + _
                "Pulse Cancelar para mantener la información actual de las Plazas Concertadas." + vbNewLine + _
                "Nota : Si quiere ampliar el número de plazas que dispone, introduzca en la casilla Nuevas Plazas la cantidad que desea incrementar y Pulse el Boton Añadir nuevas plazas", _
                "Plazas Concertadas", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If resp = DialogResult.OK Then
                    ' All places are deleted and renumbered from 1: with text_16 set to 5 the rows
                    ' become (1,0) through (5,0).
                    NGSql.EjecutarSQL("DELETE FROM CFGPLAZA")
                    For i As Integer = 1 To CInt(text_16.Text)
                        NGSql.EjecutarSQL("INSERT INTO CFGPLAZA VALUES (" & i & ", 0 )")
                    Next
                End If
            End If

        End If
    End Sub

    Private Sub brnAñadirPlazas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnAñadirPlazas.Click
        Dim dt As New DataTable
        dt = NGSql.EjecutarSelect("SELECT  NumPlazasConcertadas FROM CfgResidencia ")
        If dt.Rows.Count > 0 AndAlso IsNumeric(dt.Rows(0).Item(0)) Then
            ' Adding places only runs when the stored count matches text_16, so the new numbers
            ' follow the existing places.
            If CInt(dt.Rows(0).Item(0)) = CInt(text_16.Text) Then
                Dim resp As String = MessageBox.Show("Actualmente dispone de " + text_16.Text + " Plazas Concertadas." + vbNewLine + _
                "¿Esta seguro que quiere ampliar en " + txtNuevasPlazas.Text + " las Plazas ? .", _
                "Ampliar Plazas Concertadas", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If resp = vbYes Then
                    For i As Integer = 1 To CInt(txtNuevasPlazas.Text)
                        ' The + is evaluated before &, so with text_16 at 10 and three new places
                        ' the inserted numbers are 11, 12 and 13.
                        NGSql.EjecutarSQL("INSERT INTO CFGPLAZA VALUES (" & CInt(text_16.Text) + i & ", 0 )")
                    Next
                    ' The stored and shown count grow with the places added, so the next addition
                    ' numbers after them.
                    text_16.Text = CInt(text_16.Text) + CInt(txtNuevasPlazas.Text)
                    ' The count is written as a parameter, and the UPDATE has no WHERE, so every
                    ' row of CfgResidencia receives it.
                    Dim con As New DATConSQLServer.ConexionSQLSERVER
                    con.AgregarParametro("num", CInt(text_16.Text))
                    con.EjecutarSQL("UPDATE CfgResidencia SET NumPlazasConcertadas = @num")
                End If
            End If

        End If
    End Sub

    Private Sub cmbTipHabitacionPredefinida_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipHabitacionPredefinida.SelectedIndexChanged
        ' Reads the third field (index 2) of the selected item through the late-bound default
        ' indexer and copies it into the predefined places box.
        txtNumPlazasPredefinidas.Text = cmbTipHabitacionPredefinida.SelectedItem(2).ToString()
    End Sub
End Class
