' A form for splitting a purchase delivery-note line into quantities assigned to projects
' (PryGestion), stored as rows of RlAlCompraLinPry. When the row button is pressed on a line of
' the inherited main grid, the assignment tab opens. cargarSubGrid loads that line's assignments
' and fills three totals: Asi_0 is the line quantity, Asi_1 the amount assigned and Asi_2 the
' remainder. cargarSelector shows or hides the project and quantity inputs from that remainder.
' Adding or deleting an assignment writes to the database through the shared NGFicha object and
' then reloads or resets the tab.
Imports System.Data.SqlClient
Imports CLPComboBox
Imports DevExpress.XtraEditors.Controls
Imports PREHerramientaBuscar
Imports NEGGeneral
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Windows.Forms

Public Class EA_DesgloseAlbaran_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    ''' <summary>
    ''' Data-access object used for every query and statement on this form.
    ''' </summary>
    Dim NGFicha As New NEGFichas.General


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            Me.InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try  ' Agregue cualquier inicialización después de la llamada a Me.InitializeComponent().
    End Sub

    Private Sub DesgloseAlbaran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Set before RefrescarGrid and crearBoton run. The command text comes from the form's
            ' Name, so a form named X gives "EXEC PEA_X ".
            NombreProc = "EXEC PEA_" & Me.Name & " "
            RefrescarGrid()
            crearBoton()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DesgloseAlbaran_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Overrides Sub ButtonEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim dt As New DataTable
        Try
            ' Rows whose idmaterial is "0" do not open the assignment tab. The line id is kept in
            ' txtidlinea because later handlers read it back from there.
            If GV.GetFocusedRowCellValue("idmaterial").ToString <> "0" Then
                Dim idLinea As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idAlCompraLin")
                Dim cantidad As Double = GV.GetRowCellValue(GV.FocusedRowHandle, "Cantidad")
                JTab.Visible = True
                txtidlinea.Text = idLinea
                cargarSubGrid(idLinea, cantidad)
                cargarSelector(idLinea, cantidad)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' These three base-class hooks are overridden with empty bodies, so any call to them does
    ''' nothing on this form.
    ''' </summary>
    Public Overrides Sub metodoButtonCheck_CheckedChangedSinAlmacen(ByVal pFila As Integer, ByVal pValorCol As Boolean)

    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged(ByVal pFila As Integer, ByVal pValorCol As Boolean)

    End Sub

    Public Overrides Sub metodoButtonCheck_CheckedChanged()

    End Sub
#Region "Operaciones varias"
    ''' <summary>
    ''' Example: a line quantity of 10 with assignments of 3 and 2 gives Asi_0=10, Asi_1=5 and
    ''' Asi_2=5.
    ''' </summary>
    Private Sub cargarSubGrid(ByVal idLinea As Integer, ByVal cantidad As Double)
        Try
            Dim DT As DataTable = dtSubGrid(idLinea)

            TBDGPresupuesto.DataSource = DT
            ' The key column stays in the grid so Btn_BorrarAsig_Click can read it, but the user
            ' does not see it.
            GridView1.Columns("idRlAlCompraLinPry").Visible = False

            ' With no assignments, the whole quantity is unassigned and there is nothing to
            ' delete.
            If GridView1.RowCount < 1 Then
                Btn_BorrarAsig.Visible = False
                Me.Asi_0.Text = cantidad
                Me.Asi_1.Text = 0
                Me.Asi_2.Text = cantidad
            Else
                Btn_BorrarAsig.Visible = True
                Dim canasig As Double
                For i = 0 To GridView1.RowCount - 1
                    canasig += GridView1.GetRowCellValue(i, "cantidad")
                Next
                Me.Asi_0.Text = cantidad
                Me.Asi_1.Text = canasig
                Me.Asi_2.Text = cantidad - canasig
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarSubGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub cargarSelector(ByVal idLinea As Integer, ByVal cantidad As Double)
        Try
            ' Only an exact remainder of zero hides the inputs. Any other value, including a
            ' negative one, shows them again with empty fields.
            If Me.Asi_2.Text = 0 Then
                rlaclpry_0.Visible = False
                pry_0.Visible = False
                pry_1.Visible = False
                Btn_BuscarPry.Visible = False
                Btn_Add.Visible = False
                Btn_clean.Visible = False
            Else
                rlaclpry_0.Visible = True
                pry_0.Visible = True
                pry_1.Visible = True
                Btn_BuscarPry.Visible = True
                rlaclpry_0.Text = ""
                pry_0.Text = ""
                pry_1.Text = ""
                Btn_Add.Visible = True
                Btn_clean.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarSelector", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the generic search dialog over PryGestion. A chosen row fills pry_0 with the id and
    ''' pry_1 with the name.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_BuscarPry.Click

        Try
            Dim Id As String = "PryGestion"
            Dim Descripcion As String
            Dim pConsult As String
            Dim frm As FRMBuscar

            Descripcion = "Nombre"

            pConsult = "SELECT idPryGestion, Nombre FROM PryGestion"
            frm = New PREHerramientaBuscar.FRMBuscar("id" & Id, Descripcion, pConsult, "", "", Nothing)
            frm.ShowDialog(Me)
            ' An empty id means no row was chosen, so the current selection is kept.
            If frm.DevolverColID <> "" Then
                Me.pry_0.Text = frm.DevolverColID
                Me.pry_1.Text = frm.DevolverColDesc

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonButton1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the quantity before saving. An empty quantity counts as 1, and anything above the
    ''' remainder is rejected, e.g. 6 when Asi_2 is 5.
    ''' </summary>
    Private Sub Btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add.Click
        Try
            If Me.pry_0.Text = "" Then
                MessageBox.Show("Ha de seleccionar un proyecto para poder ser asignado.", "ERROR EN LA ASIGNACIÓN", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                If rlaclpry_0.Text = "" Then
                    rlaclpry_0.Text = 1
                End If
                If CDbl(rlaclpry_0.Text) > CDbl(Asi_2.Text) Then
                    MessageBox.Show("La cantidad que has asignado a ese proyecto no es valida ya que la cantidad máxima por asignar es " & Asi_2.Text, "Error en la cantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    ' Zero or negative quantities are raised to 1 and then checked again. This
                    ' second check rejects the add when the remainder is below 1.
                    If rlaclpry_0.Text <= 0 Then
                        MessageBox.Show("La cantidad mínima a asignar es 1. " & Chr(10) & Chr(13) & "Se pondrá por defecto", "ASIGNACIóN MíNIMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        rlaclpry_0.Text = 1
                        If CDbl(rlaclpry_0.Text) > CDbl(Asi_2.Text) Then
                            MessageBox.Show("La cantidad que has asignado a ese proyecto no es valida ya que la cantidad máxima por asignar es " & Asi_2.Text, "Error en la cantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                        Guardar()
                    Else
                        Guardar()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Add_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one assignment for the current line and then resets the tab, so another assignment
    ''' needs a new press of the row button.
    ''' </summary>
    Private Sub Guardar()
        Try
            Dim ultimaID As DataTable = NGFicha.EjecutarSelect("SELECT idRlAlCompraLinPry FROM RlAlCompraLinPry ORDER BY IDRlAlCompraLinPry DESC", NEGGeneral.General.tipoAcceso.IdentificarLadoCliente)
            Dim id As Integer
            If ultimaID.Rows.Count < 1 Then
                id = 0
            Else
                id = ultimaID.Rows(0).Item(0) + 1
            End If
            ' The new key is computed inside the INSERT as MAX+1, or 0 for an empty table. The
            ' lock hints stop another session from reading the same maximum before this statement
            ' ends. The quantity is formatted with InvariantCulture, so 2,5 entered under a comma
            ' culture is sent as 2.5.
            NGFicha.EjecutarSQL("INSERT INTO rlAlCompraLinPry (idRlAlCompraLinPry, idAlCompraLin, idPryGestion, cantidad) SELECT ISNULL(MAX(idRlAlCompraLinPry), -1) + 1, " & CInt(txtidlinea.Text) & ", " & CInt(pry_0.Text) & ", " & CDbl(rlaclpry_0.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " FROM RlAlCompraLinPry WITH (UPDLOCK, HOLDLOCK)", NEGGeneral.General.tipoAcceso.IdentificarLadoCliente)
            cargarSubGrid(txtidlinea.Text, Me.Asi_0.Text)
            ' After the reload, the tab is hidden and every input and total is cleared.
            JTab.Visible = False
            rlaclpry_0.Visible = True
            pry_0.Visible = True
            pry_1.Visible = True
            Btn_BuscarPry.Visible = True

            rlaclpry_0.Text = ""
            pry_0.Text = ""
            pry_1.Text = ""
            txtidlinea.Text = ""
            Asi_0.Text = ""
            Asi_1.Text = ""
            Asi_2.Text = ""

            TBDGPresupuesto.DataSource = ""
            Btn_Add.Visible = False
            Btn_clean.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Guardar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the project choice and sets the quantity back to 1, leaving the totals unchanged.
    ''' </summary>
    Private Sub Btn_clean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_clean.Click
        Try
            pry_0.Text = ""
            pry_1.Text = ""
            rlaclpry_0.Text = 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_clean_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub Btn_BorrarAsig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_BorrarAsig.Click
        Try
            If GridView1.RowCount > 0 Then
                If MessageBox.Show("¿Esta seguro de eliminar la asignación seleccionada?", "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' The key is read from the focused row of the sub-grid, so the user must focus
                    ' the row to delete before confirming.
                    Dim idfila As Integer = GridView1.GetFocusedRowCellDisplayText("idRlAlCompraLinPry")
                    NGFicha.EjecutarSQL("DELETE FROM RlAlCompraLinPry WHERE idRlAlCompraLinPry=" & idfila, NEGGeneral.General.tipoAcceso.IdentificarLadoCliente)
                    ' Reloads the sub-grid. cargarSubGrid then recomputes the totals, and
                    ' cargarSelector shows the inputs again now that the remainder has grown.
                    Dim DTRefrescarGrid As DataTable = dtSubGrid(txtidlinea.Text)
                    TBDGPresupuesto.DataSource = DTRefrescarGrid
                    GridView1.Columns("idRlAlCompraLinPry").Visible = False
                    cargarSubGrid(txtidlinea.Text, Me.Asi_0.Text)
                    cargarSelector(txtidlinea.Text, Me.Asi_0.Text)
                End If
            Else
                ' The button hides itself when the sub-grid has no rows left to delete.
                Btn_BorrarAsig.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_BorrarAsig_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the assignments of one line with their project data. The RIGHT OUTER JOIN keeps
    ''' assignments whose project row is missing, and a null quantity is returned as 0 so the sum in
    ''' cargarSubGrid can be computed.
    ''' </summary>
    Private Function dtSubGrid(ByVal idlinea As Integer)
        Try
            Dim DT As DataTable = NGFicha.EjecutarSelect("SELECT CAST(0 AS bit) AS Seleccion, PryGestion.idPryGestion, PryGestion.NumOficial, PryGestion.Nombre, PryGestion.EstadoProyecto, idRlAlCompraLinPry, ISNULL(RlAlCompraLinPry.cantidad, 0) AS cantidad FROM PryGestion RIGHT OUTER JOIN RlAlCompraLinPry ON PryGestion.idPryGestion = RlAlCompraLinPry.idPryGestion WHERE idAlCompraLin=" & idlinea, NEGGeneral.General.tipoAcceso.IdentificarLadoCliente)
            Return DT
        Catch ex As Exception
            MessageBox.Show(ex.Message, "dtSubGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The error is shown here and then rethrown, so the caller's handler shows its own
            ' message as well.
            Throw
        End Try
    End Function
#End Region


End Class
