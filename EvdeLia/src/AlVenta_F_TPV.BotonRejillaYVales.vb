' Sale-screen code for the line grid, its per-row search button, returns, vouchers and seller
' choice. refrescarGrid binds GC to sale lines, and crearBoton puts a button editor in colBoton
' whose click adds a new-item row, focuses it and calls Buscar. KryptonButton1 shows GBVendedor
' listing PERSONAL, and a click on that list copies the seller into idPersonal and desPersonal.
' btnVale needs both a started shift and that seller before it opens frmTPVCobrar.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid


Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    ' para la generacion del boton

    Public Sub refrescarGrid()

        Try

            ' Picks lines with idAlventa -1; the RIGHT OUTER JOINs keep each such line even when
            ' its Material or MatAnexo row is absent, leaving those columns null.
            cadenaSQL = " SELECT     AlVentaLin.idMaterial, Material.CodigoBarra, AlVentaLin.DesLinea, MatAnexo.PrecioVentaIva AS PreUni, AlVentaLin.DescPor, AlVentaLin.Cantidad, AlVentaLin.Total " & _
                       " FROM MatAnexo RIGHT OUTER JOIN Material ON MatAnexo.idMaterial = Material.idMaterial RIGHT OUTER JOIN " & _
                       " AlVentaLin ON Material.idMaterial = AlVentaLin.idMaterial " & _
                       " WHERE idAlventa= " & "-1"

            GC.DataSource = ngficha.EjecutarSelect(Me.cadenaSQL)
            ' Column position 5 of the view gets a Sum footer; reordering the view's columns
            ' changes which figure is summed.
            Me.GV.Columns.Item(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum


        Catch ex As Exception
            MessageBox.Show(ex.Message, "refrescarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub crearBoton()  ' crear el boton el DBGrid
        ' Método de creación

        Try

            ' Removing before adding keeps one subscription, so repeated calls don't make one
            ' click run the handler twice.
            RemoveHandler ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
            AddHandler ButtonEdit.ButtonClick, AddressOf ButtonEdit_ButtonClick
            ButtonEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor ' para que no muestre el imput text
            ButtonEdit.Buttons.Item(0).ToolTip = "Seleccionar el artículo"
            ButtonEdit.Buttons.Item(0).Kind = ButtonPredefines.Glyph
            ' The icon is read from RECURSOS\IMG under the application folder; if the file is
            ' missing this throws, and the catch skips the remaining column setup.
            ButtonEdit.Buttons.Item(0).Image = System.Drawing.Image.FromFile((My.Application.Info.DirectoryPath & "\RECURSOS\IMG\findBoton.ico"))
            ButtonEdit.Buttons.Item(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
            ButtonEdit.Buttons.Item(0).Appearance.BackColor = System.Drawing.Color.Transparent
            ButtonEdit.Buttons.Item(0).Appearance.BorderColor = System.Drawing.Color.Transparent
            ButtonEdit.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat


            Me.GV.Columns("colBoton").ColumnEdit = ButtonEdit
            Me.GV.Columns("colBoton").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            Me.GV.Columns("colBoton").Width = 65
            Me.GV.Columns("colBoton").OptionsColumn.AllowSize = False

            ' Moves the view's column at position 6 to visible position 1.
            GV.Columns(6).VisibleIndex = 1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Public Sub Pulsar_Tecla(ByVal Tecla As Long)

        ' Win32 flag 0 sends key-down and &H2 key-up, so the pair types one full keystroke.
        keybd_event(Tecla, 0, &H0, 0)
        keybd_event(Tecla, 0, &H2, 0)

    End Sub

    Private Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try

            GV.FocusedColumn = GV.Columns(2) ' el nombre Articulo

            GV.AddNewRow()
            GC.Focus()
            GV.Focus()

            ' -2147483647 is the XtraGrid new-item row handle, so focus lands on the row AddNewRow
            ' just opened.
            GV.FocusedRowHandle = -2147483647  ' esta linea de codigo va a mover la selección de celdas a la fila de nuevo registro
            GV.FocusedColumn = GV.Columns(0)

            GV.SelectCell(-2147483647, GV.Columns(0))


            Buscar()


        Catch ex As Exception
            ' Cancels the pending new row so no half-filled line is left after a failure.
            GV.CancelUpdateCurrentRow()
            MessageBox.Show(ex.Message, "ButtonEdit_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub btnVale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVale.Click

        ' Vouchers need an open shift, checked before the seller.
        Dim inicioCaja As Boolean = comprobacionTurnoIniciado()

        If inicioCaja = True Then

            If Me.idPersonal.Text = "" Then

                MsgBox("Ha de seleccionar un vendedor antes de poder crear vales", MsgBoxStyle.Information, "ERROR AL GENERAR VALES")

            Else

                Dim cob As New frmTPVCobrar(Me, idPersonal.Text)
                cob.ShowDialog()
                ' Runs after the modal dialog closes, resetting cobrar whatever happened in it.
                Me.cobrar = False

            End If

        Else
            MsgBox("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", MsgBoxStyle.Information, "INICIE TURNO")

        End If

    End Sub

    Private Sub TbtnDevolucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnDevolucion.Click

        ' Flips the sign of the focused line's quantity: 3 becomes -3, and a second press gives 3
        ' again.
        GV.SetRowCellValue(GV.FocusedRowHandle, "Cantidad", -GV.GetRowCellValue(Me.GV.FocusedRowHandle, "Cantidad"))
        ' The line total is recalculated before the sale total, since ActualizarTotal follows the
        ' new line value.
        CalcularTotal(GV.FocusedRowHandle)
        ActualizarTotal()
    End Sub


    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click

        Try

            Me.GBVendedor.Visible = True

            Dim dt As DataTable
            dt = ngficha.EjecutarSelect("SELECT * FROM PERSONAL")

            ' With no PERSONAL rows the list keeps its earlier data source, though the panel stays
            ' visible.
            If dt.Rows.Count > 0 Then

                Me.GridControl1.DataSource = dt

            End If

        Catch ex As Exception
            Me.GBVendedor.Visible = False
            MessageBox.Show(ex.Message, "KryptonButton1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click

        ' Takes the focused row of GridView1; the full name joins three fields with single spaces,
        ' so an empty second surname leaves a trailing space.
        Me.idPersonal.Text = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "idPersonal")
        Me.desPersonal.Text = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Nombre") & " " & Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Apellido1") & " " & Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Apellido2")
        Me.GBVendedor.Visible = False
    End Sub

    Public Sub cargarValeDescuento(ByVal importeVale As Double)
        ' Assigning a Double to Text converts it with the current culture's format.
        txt_ImpVale.Text = importeVale
    End Sub

    Private Sub SplitContainer3_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer3.Paint

    End Sub

    Private Sub BtnControl_DiaroCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnControl_DiaroCaja.Click
        ' Opens the cash diary as a child of this form's MDI parent, filling its area.
        Dim PREDiarioCaja As DiarioCajaTPV
        Dim Titulo As String = "DIARIO"
        PREDiarioCaja = New DiarioCajaTPV(Titulo)
        PREDiarioCaja.MdiParent = Me.MdiParent
        PREDiarioCaja.Dock = DockStyle.Fill
        PREDiarioCaja.Show()
    End Sub

End Class
