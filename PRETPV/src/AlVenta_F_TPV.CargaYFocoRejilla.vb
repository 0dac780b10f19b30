' Sets up a point-of-sale sales form: the constructor keeps a staff id and name, and Load copies
' them to the form, fills the lookup combos and binds the sale-line grid to an empty query so that
' only its columns exist. Load then adds one blank line, formats the columns by position, loads
' the TPV configuration and, when a shift is open, shows that shift's vendor as the staff member.
' The grid events then keep line totals current: new lines get default values, and changes of
' focused column or row recompute the affected lines and the overall total.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports NEGFichas
Imports NEGGeneral
Imports DevExpress.XtraEditors.Repository
Imports NEGTPV

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The staff id and name are kept in fields because the text boxes are only filled during Load.
    ''' Any exception here is shown in a message box instead of being raised, so the caller still
    ''' gets the form.
    ''' </summary>
    Public Sub New(ByVal idPer As Integer, ByVal perso As String)
        Try
            ' Se requiere la llamada InitializeComponent
            InitializeComponent()


            If idPer.ToString <> "" Then

                idperb = idPer
                persob = perso

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Every step runs inside one Try, so the first failure shows a message and skips all later
    ''' setup.
    ''' </summary>
    Private Sub AlVenta_F_TPV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' These values may be replaced further down by the vendor of an open shift.
            If idperb.ToString <> "" And idperb <> Nothing Then
                Me.idPersonal.Text = idperb
                Me.desPersonal.Text = persob
            End If

            ' Each combo is filled from a lookup table, given as table, key column and description
            ' column. The fourth argument is 3 only for the VAT type combo and 0 for the other
            ' three.
            ngficha.CargarCombo("TipIva", "idTipIva", "DesTipIva", 3, cmbTipIva, Global.NEGGeneral.General.tipoConsulta.normal, Global.NEGGeneral.General.tipoAcceso.consulta)
            ngficha.CargarCombo("TipConceptoPago", "idTipConceptoPago", "DesTipConceptoPago", 0, cmbTipConceptoPago, Global.NEGGeneral.General.tipoConsulta.normal, Global.NEGGeneral.General.tipoAcceso.consulta)
            ngficha.CargarCombo("TipConceptoCobro", "idTipConceptoCobro", "DesTipConceptoCobro", 0, cmbTipConceptoCobro, Global.NEGGeneral.General.tipoConsulta.normal, Global.NEGGeneral.General.tipoAcceso.consulta)
            ngficha.CargarCombo("TipFormaPagoTPV", "idTipFormaPagoTPV", "DesTipFormaPagoTPV", 0, cmbTipFormaPago, Global.NEGGeneral.General.tipoConsulta.normal, Global.NEGGeneral.General.tipoAcceso.consulta)


            ' Rows(0) assumes CFGCAMPO holds a row for this form. If it does not, the outer Catch
            ' shows the error and the rest of Load is skipped.
            idCfgCampo = ngficha.EjecutarSelect("SELECT IDCFGCAMPO " & _
                                                " FROM CFGCAMPO " & _
                                                " WHERE NOMBREINTERNO='PRETPV.AlVenta_F_TPV'", _
                                                Global.NEGGeneral.General.tipoAcceso.S).Rows(0).Item(0)

            Me.JTab.TabPages.Item("CONFIGURACION").TabVisible = False
            ' The condition idAlventa = -1 returns no rows, so the query only fixes the grid's
            ' columns. Their order sets the indexes used below: 0 bar code, 1 Material, 2
            ' DesLinea, 3 PreUni, 4 Cantidad, 5 DescPor, 6 Total, 7 idMaterial.
            cadenaSQL = " SELECT " & _
                        "   Material.CodigoBarra, " & _
                        "   '' AS Material, " & _
                        "   AlVentaLin.DesLinea, " & _
                        "   MatAnexo.PrecioVentaIva AS PreUni, " & _
                        "   AlVentaLin.Cantidad, " & _
                        "   AlVentaLin.DescPor, " & _
                        "   AlVentaLin.Total, " & _
                        "   AlVentaLin.idMaterial " & _
                        " FROM " & _
                        "   MatAnexo RIGHT OUTER JOIN" & _
                        "   Material ON MatAnexo.idMaterial = Material.idMaterial RIGHT OUTER JOIN " & _
                        "   AlVentaLin ON Material.idMaterial = AlVentaLin.idMaterial " & _
                        " WHERE idAlventa= -1"


            Me.GC.DataSource = ngficha.EjecutarSelect(cadenaSQL, Global.NEGGeneral.General.tipoAcceso.consulta)

            ' Index 6 is Total, so the column summary adds up all the line totals.
            GV.Columns.Item(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum

            colBoton.Caption = "Material"
            colBoton.Name = "colBoton"
            GV.Columns.Add(colBoton)
            ' Adding a column appends it at the end, so index 1 still points to the query's
            ' Material column, which is being made visible and rebound here.
            GV.Columns.Item(1).Visible = True
            GV.Columns.Item(1).FieldName = "colBoton"
            GV.Columns.Item(1).SortIndex = 4
            crearBoton()

            ' The blank line is added before the formatting so that the user can start entering an
            ' item as soon as the form opens.
            GV.AddNewRow()
            Me.GC.Focus()
            Me.GV.Focus()

            ' The column changes up to EndInit are grouped into one update of the view.
            Me.GV.BeginInit()

            ' Total is only ever computed, so the user can neither edit it nor move focus into it.
            GV.Columns("Total").OptionsColumn.AllowEdit = False
            GV.Columns("Total").OptionsColumn.AllowFocus = False

            GV.Columns("Total").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            GV.Columns("Total").DisplayFormat.FormatString = "0.00,#.##"

            GV.Columns.Item(7).Caption = "Cod"
            GV.Columns.Item(7).Width = 50

            GV.Columns.Item(0).Caption = "Cod. Barras"
            GV.Columns.Item(0).Width = 100

            GV.Columns.Item(2).Caption = "Artículo"
            GV.Columns.Item(2).Width = 450

            GV.Columns.Item(3).Caption = "Precio"
            GV.Columns.Item(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            GV.Columns.Item(3).DisplayFormat.FormatString = "0.00,#.##"

            GV.Columns.Item(4).Caption = "Cantidad"

            GV.Columns.Item(5).Caption = "Descuento"
            GV.Columns.Item(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            GV.Columns.Item(5).DisplayFormat.FormatString = "0.00,#.##"

            GV.Columns.Item(5).Width = 80

            GV.RowHeight = 25

            Me.GV.EndInit()

            Me.JTab.TabPages.Item("MOVIMIENTO").TabVisible = False

            CargarConfiguracionTPV()

            ' When a shift is open, the staff shown comes from the newest TPVDIARIO row, the one
            ' with the highest IDTPVDIARIO. It overrides the values passed to the constructor.
            Dim existeTurno As Boolean = comprobacionTurnoIniciado()

            If existeTurno = True Then

                Dim dtTPVDiarioActual As DataTable = ngficha.EjecutarSelect("SELECT IDVENDEDOR " & _
                                                                            "FROM TPVDIARIO " & _
                                                                            "ORDER BY IDTPVDIARIO DESC", _
                                                                            Global.NEGGeneral.General.tipoAcceso.consulta)

                If dtTPVDiarioActual.Rows.Count > 0 Then
                    ' If the vendor id has no matching PERSONAL row, the text boxes keep their
                    ' earlier values.
                    Dim dtPersonal As DataTable = ngficha.EjecutarSelect("SELECT * FROM PERSONAL WHERE IDPERSONAL=" & dtTPVDiarioActual.Rows(0).Item("IDVENDEDOR"), Global.NEGGeneral.General.tipoAcceso.consulta)

                    If dtPersonal.Rows.Count > 0 Then
                        Me.idPersonal.Text = dtPersonal.Rows(0).Item("IdPersonal")
                        ' The name is built as Nombre, Apellido1 and Apellido2, separated by
                        ' spaces.
                        Me.desPersonal.Text = dtPersonal.Rows(0).Item("Nombre") & " " & dtPersonal.Rows(0).Item("Apellido1") & " " & dtPersonal.Rows(0).Item("Apellido2")
                    End If

                End If
            End If

            ' This inner Try lets a failure to place focus on column 0 pass silently, without a
            ' message.
            Try
                GV.FocusedRowHandle = GV.FocusedRowHandle
                GV.FocusedColumn = GV.Columns(0)
            Catch ex As Exception

            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AlVenta_F_TPV_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Every new line starts with a 0 discount, a quantity of 1 and a total of 0. For example, a
    ''' scanned item with price 2.50 begins as one unit with no discount.
    ''' </summary>
    Private Sub GV_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GV.InitNewRow
        Try
            sender.SetRowCellValue(sender.FocusedRowHandle, "DescPor", 0)
            sender.SetRowCellValue(sender.FocusedRowHandle, "Cantidad", 1)
            sender.SetRowCellValue(sender.FocusedRowHandle, "ToTal", 0)

            Dim idMaterial As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")

            If IsDBNull(idMaterial) Then Exit Sub

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_InitNewRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Moving between columns recomputes the focused line's total, but only when all five values
    ''' are present. The first two are tested for Nothing and the last three for DBNull, so an
    ''' incomplete line is left as it is.
    ''' </summary>
    Private Sub GV_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GV.FocusedColumnChanged
        Try
            Select Case e.FocusedColumn.Name.ToUpper
                Case "colDescPor"

            End Select

            Dim idMaterial As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")
            If IsNothing(idMaterial) Then Exit Sub
            Dim codBarras As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "CodigoBarra")
            If IsNothing(codBarras) Then Exit Sub
            Dim precio As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "PreUni")
            If IsDBNull(precio) Then Exit Sub
            Dim cantidad As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "Cantidad")
            If IsDBNull(cantidad) Then Exit Sub
            Dim descPor As Object = sender.GetRowCellValue(sender.FocusedRowHandle, "DescPor")
            If IsDBNull(descPor) Then Exit Sub

            Me.CalcularTotal(sender.FocusedRowHandle)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_FocusedColumnChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Negative row handles are special grid rows, such as the new-item row. Only when both the
    ''' previous and the new handle are real rows is the previous line recomputed and focus reset to
    ''' column 0. In every case the overall total is refreshed and the newly focused line is
    ''' recomputed.
    ''' </summary>
    Private Sub GV_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GV.FocusedRowChanged
        Try
            If filaAnterior >= 0 And sender.FocusedRowHandle >= 0 Then
                Me.CalcularTotal(filaAnterior)
                GV.FocusedRowHandle = sender.FocusedRowHandle
                GV.FocusedColumn = GV.Columns(0)
            End If
            Me.ActualizarTotal()
            Me.CalcularTotal(sender.FocusedRowHandle)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_FocusedRowChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
