''' <summary>
''' Lets the user pick materials to add to one tariff, whose number is given to the constructor. On
''' load, the stored procedure TarifaSeleccionMaterial is run for that tariff and the rows are bound
''' to GC; if none come back, the user is told and the form closes. The mark and unmark buttons set
''' the "Seleccion" cell of every row of GV. Accepting copies the ticked rows into a new table of
''' strings and passes it, with the tariff and the mode "NUEVO", to frmCalcularMateriales as a modal
''' dialog. Each handler catches its own exceptions and shows the message with the form and handler
''' name as the caption.
''' </summary>
Public Class frmMateriales
    ''' <summary>
    ''' Set once in the constructor and reused both by the query in Load and by the pricing form
    ''' opened in ComprobarSeleccionados.
    ''' </summary>
    Dim idTarifa As Integer
    Dim negFicha As New NEGFichas.General


    Public Sub New(ByVal Tarifa As Integer)
        ' Llamada necesaria para el Diseñador de Windows Forms.
        Try
            InitializeComponent()
            ' Stored after InitializeComponent, so Load always sees the tariff passed in.
            idTarifa = Tarifa
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub frmMateriales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DT As New DataTable
        Try
            ' The tariff number is joined straight into the EXEC text, so the procedure receives
            ' it as its single argument, for example "EXEC TarifaSeleccionMaterial 7".
            DT = negFicha.EjecutarSelect("EXEC TarifaSeleccionMaterial " & idTarifa, NEGGeneral.General.tipoAcceso.Consulta)
            If DT.Rows.Count > 0 Then
                GC.DataSource = DT
                ' The code column is hidden only from view; it stays in the bound table, where
                ' ComprobarSeleccionados reads it for each ticked row.
                GV.Columns.Item("Cod. Material").Visible = False
                GV.BestFitColumns()


            Else
                MessageBox.Show("Todos los materiales de venta y en estado activo ya están asociados a esta tarifa.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Closing from inside Load means the user never works with an empty selection.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        Try
            ComprobarSeleccionados()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - TbtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - TBtnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ComprobarSeleccionados()
        Dim DTGrid As New DataTable
        Try
            DTGrid = GC.DataSource
            ' With no rows nothing happens: no message, and the form stays open.
            If DTGrid.Rows.Count > 0 Then
                Dim valorSeleccionados As Boolean = False
                Dim i As Integer

                ' A first pass only finds out whether any row is ticked, so the copy below is
                ' built only when there is at least one.
                For i = 0 To DTGrid.Rows.Count - 1
                    If DTGrid.Rows(i)("Seleccion") Then
                        valorSeleccionados = True
                    End If
                Next

                If valorSeleccionados = True Then
                    Dim SeleccionadosDT As New DataTable
                    ' All three columns are strings, so the code and price are passed to the
                    ' pricing form as text, not as numbers.
                    SeleccionadosDT.Columns.Add("idMaterial", GetType(String))
                    SeleccionadosDT.Columns.Add("desMaterial", GetType(String))
                    SeleccionadosDT.Columns.Add("PrecioVenta", GetType(String))
                    Dim idMaterial As Integer
                    Dim j As Integer
                    ' Starts at zero by default and rises by one per ticked row; for example,
                    ' ticking 3 of 10 rows gives 3.
                    Dim totMaterialesSeleccionados As Integer
                    For j = 0 To DTGrid.Rows.Count - 1
                        If DTGrid.Rows(j)("Seleccion") Then
                            ' Read into an Integer first, so the code becomes a whole number
                            ' before it is turned into text.
                            idMaterial = DTGrid.Rows(j)("Cod. Material")
                            SeleccionadosDT.Rows.Add(idMaterial.ToString, DTGrid.Rows(j)("Nombre").ToString, DTGrid.Rows(j)("PrecioVenta").ToString)
                            totMaterialesSeleccionados = totMaterialesSeleccionados + 1
                        End If
                    Next

                    Dim FormCalcularMateriales As New frmCalcularMateriales(idTarifa, SeleccionadosDT, "NUEVO")
                    Dim resultado As DialogResult = FormCalcularMateriales.ShowDialog()
                    ' A form shown with ShowDialog is not disposed when it closes, so it is
                    ' released here, after its result has been read.
                    FormCalcularMateriales.Dispose()

                    ' The count is the number of ticked rows. It is shown, and the selection closes,
                    ' only when the pricing form was accepted; cancelled, the selection stays open.
                    If resultado = Windows.Forms.DialogResult.OK Then
                        MessageBox.Show("Se han añadido " & totMaterialesSeleccionados & " materiales a la tarifa.", "Materiales añadidos correctamente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.Close()
                    End If

                Else
                    ' When nothing is ticked, Yes closes the selection; No leaves it open so the
                    ' user can tick rows.
                    If MessageBox.Show("No se añadirá ningun material a la tarifa. No ha seleccionado ningún material." + vbNewLine + "¿Desea salir de la Selección de materiales sin añadir ninguno?", "Selección Cliente - No seleccionado. ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        Me.Close()
                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - ComprobarSeleccionados", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnMarcar.Click
        Try
            ' GV row indexes run from 0 to RowCount minus one, so every row of GV gets its
            ' "Seleccion" cell set.
            For i As Integer = 0 To GV.RowCount - 1
                GV.SetRowCellValue(i, "Seleccion", True)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - TBtnMarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnDesmarcar.Click
        Try
            For i As Integer = 0 To GV.RowCount - 1
                GV.SetRowCellValue(i, "Seleccion", False)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMateriales - TBtnDesmarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
