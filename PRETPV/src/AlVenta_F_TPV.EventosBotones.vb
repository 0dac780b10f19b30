' Button handlers for the point-of-sale sales form. They choose the numbering counter, delete sale
' lines from the GV grid, show or hide the option panels, pick the seller and open the vouchers,
' returns, cash-diary and stock forms. They share state with the rest of the class: the sale lines
' in GV, the seller in idPersonal/desPersonal, TPVidCfgContador, TPVidCliente and the
' origen/origenc flags that decide what a seller pick triggers. Vouchers and returns need
' comprobacionTurnoIniciado to return True and a seller to be chosen first. Choosing a seller
' needs CompruebaApeCie to return True.
Imports System.Data.SqlClient
Imports PRETPV.NegTPV
Imports NEGGeneral
Imports NEGFichas
Imports PRETPV.PREGeneral

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    'Declaraciones

    Private Sub BtnBuscarCfgContador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCfgContador.Click

        ' Lists active counters linked to the current idCfgCampo, with the id first and the
        ' description second. The two reads after the dialog depend on that column order.
        Dim consulta As String = "SELECT CfgContador.idCfgContador, CfgContador.Descripcion " & _
                         " FROM CfgContador INNER JOIN " & _
                         "      CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador " & _
                         " WHERE (CfgContador.Activo = 1) AND (idCfgCampo=" & idCfgCampo & ")"
        Try
            'BUSCAR CONTADOR PARA EL TIPO DE DOCUMENTO ALBARAN
            Dim Tabla As String = "CfgContador", campo As String = "Contador"
            ' Opens the generic search dialog loaded from the query above. Tabla is passed as the
            ' table name for the search.
            Dim f As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.DesdeConsulta, _
                                consulta, ":: Seleccionar contador para los albaranes ::", Tabla)
            f.ShowDialog(Me)
            ' The id and description are copied only when the dialog hands back something other
            ' than DBNull.Value. The id is kept in TPVidCfgContador for the returns dialog, and
            ' the description goes to txtContador.
            If f.FilaADevolver IsNot DBNull.Value Then
                TPVidCfgContador = f.FilaADevolver(0).ToString
                txtContador.Text = f.FilaADevolver(1).ToString
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            f.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnBorrarLinea_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBorrarLinea.Click

        Try
            'BORRAR LINEA SELECCIONADA
            GV.DeleteRow(GV.FocusedRowHandle)
            ActualizarTotal()
            ' Focus goes to the grid control and then its view, which puts the cursor back into
            ' the grid before the row and column are set.
            GC.Focus()
            GV.Focus()
            ' Moves to the grid's new-item row and its eighth column, so the next line can be
            ' entered without clicking.
            GV.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
            GV.FocusedColumn = GV.Columns(7)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnBorrarLinea_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnSifth_BorrarVenta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSifth_BorrarVenta.Click
        Try
            'BORRAR LINEAS SELECCIONADAS
            GV.SelectRows(0, GV.RowCount - 1)
            GV.DeleteSelectedRows()
            ActualizarTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnSifth_BorrarVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarCliente_AlVenta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarCliente_AlVenta.Click

        BuscarCliente()

    End Sub

    ''' <summary>
    ''' Shared by BtnControl and BtnShift. Each button's Tag holds the name of the group box it
    ''' toggles.
    ''' </summary>
    Private Sub Btn_VisibilidadGB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnControl.Click, BtnShift.Click

        GB_Visibilidad(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString)


    End Sub

    Private Sub GB_Visibilidad(ByVal GBName As String)
        Try
            ' The name is upper-cased, so the Tag matches whatever its case. A name other than the
            ' two panels or an empty string does nothing.
            Select Case GBName.ToUpper.ToString
                Case "GBSIFTH"
                    If GBSifth.Visible = False Then
                        GBSifth.Visible = True
                    ElseIf GBSifth.Visible = True Then
                        GBSifth.Visible = False
                    End If

                Case "GBCONTROL"
                    If GBControl.Visible = False Then
                        GBControl.Visible = True
                    ElseIf GBControl.Visible = True Then
                        GBControl.Visible = False
                    End If

                ' The empty name closes both panels at once, as KryptonButton3 uses it.
                Case ""
                    GBSifth.Visible = False
                    GBControl.Visible = False
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GB_Visibilidad", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton3.Click

        GB_Visibilidad("")

    End Sub

    ''' <summary>
    ''' Opens the vouchers dialog. It requires a started shift, so that a cash opening exists, and a
    ''' chosen seller.
    ''' </summary>
    Private Sub btnVale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVale.Click

        Try
            Dim tipo As Boolean = comprobacionTurnoIniciado()
            If tipo = True Then
                If idPersonal.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un vendedor antes de poder crear vales.", "ERROR AL GENERAR VALES", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                ' The dialog gets this form, the seller id and idAlventa. After it closes, cobrar
                ' is reset to False.
                Dim f As New frmTPVCobrar(Me, idPersonal.Text, idAlventa)
                f.ShowDialog()
                f.Dispose()
                cobrar = False
            Else
                MessageBox.Show("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", "INICIE TURNO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnVale_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TbtnDevolucion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbtnDevolucion.Click

        Try
            'CAMBIAR ESTADO DE UNIDADES
            GV.SetRowCellValue(GV.FocusedRowHandle, "Cantidad", -GV.GetRowCellValue(GV.FocusedRowHandle, "Cantidad"))
            ' The line's own total is recalculated before the sale total, so ActualizarTotal adds
            ' up the updated amount.
            CalcularTotal(GV.FocusedRowHandle)
            ActualizarTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TbtnDevolucion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the seller panel only while CompruebaApeCie reports an open cash box. Otherwise the
    ''' user is told and nothing changes.
    ''' </summary>
    Private Sub BtnVendedorNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnVendedorNuevo.Click
        Try
            Dim carga As Boolean = CompruebaApeCie()
            If carga = True Then
                'VISIBILIDAD DEL GROUPBOX
                GBVendedor.Visible = True
                ' Only the seller label is shown. The opening and closing labels are hidden
                ' because this pick comes from the seller button.
                LblVendedor.Visible = True
                LblApertura.Visible = False
                LblCierre.Visible = False
                ' Every PERSONAL row is listed. If the table is empty, the grid keeps its previous
                ' data.
                Dim dt As DataTable = ngficha.EjecutarSelect("SELECT * FROM PERSONAL")
                If dt.Rows.Count > 0 Then
                    GridControl1.DataSource = dt
                    ' Widths are set by position for the first five columns. A table with fewer
                    ' columns throws here, and the Catch reports it.
                    GridView1.Columns(0).Width = 50
                    GridView1.Columns(1).Width = 150
                    GridView1.Columns(2).Width = 100
                    GridView1.Columns(3).Width = 100
                    GridView1.Columns(4).Width = 100
                End If
            Else
                MessageBox.Show("Para poder seleccionar un vendedor ha de tener una caja abierta.", "CAJA CERRADA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnVendedorNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        Try
            ' Takes the focused row's idPersonal as the seller. The display name is built as
            ' Nombre, Apellido1 and Apellido2 joined by single spaces.
            idPersonal.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "idPersonal")
            desPersonal.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Nombre") & " " & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Apellido1") & " " & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Apellido2")
            GBVendedor.Visible = False
            LblVendedor.Visible = False
            LblApertura.Visible = False
            LblCierre.Visible = False


            ' The same seller pick can also start a shift when origen is True, or close one when
            ' origenc is "CIERRE". Both steps run if both flags are set.
            If origen = True Then
                AperturaTurno()
            End If

            If origenc = "CIERRE" Then
                CierreTurno(idPersonal.Text, desPersonal.Text)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "GridControl1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnControl_DiaroCaja_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnControl_DiaroCaja.Click

        Try
            ' Setting origenc to "DIARIO" also means a later seller pick will not run CierreTurno
            ' until the flag is changed back.
            origenc = "DIARIO"
            If Not idPersonal.Text = "" Then
                ' Opens the cash diary for the chosen seller. With no seller, id 0 and "NO
                ' DEFINIDO" are passed instead.
                Dim Tpv As New DiarioCajaTPV(origenc, idPersonal.Text, desPersonal.Text)
                ' The diary opens only when Focus returns False, which is the case for a form that
                ' has not been shown yet.
                If Tpv.Focus = False Then
                    Tpv.Dock = DockStyle.Fill
                    Tpv.ShowDialog()
                    Tpv.Dispose()
                End If
            Else
                Dim Tpv As New DiarioCajaTPV(origenc, 0, "NO DEFINIDO")
                If Tpv.Focus = False Then
                    Tpv.Dock = DockStyle.Fill
                    Tpv.ShowDialog()
                    Tpv.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnControl_DiaroCaja_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnAcercaDe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAcercaDe.Click

        GBInfo.Visible = True

    End Sub

    Private Sub btnCerrarInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrarInfo.Click

        GBInfo.Visible = False

    End Sub

    Private Sub BtnControl_RecepcionMercancias_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnControl_RecepcionMercancias.Click
        Try
            ' Opens non-modally as a child of this form's MDI parent. It is not disposed here
            ' because it stays open after the handler returns.
            Dim f As New PRERecepcionarEnvioInterno.EA_RecepcionarEnviosInternos_T_General
            f.MdiParent = Me.MdiParent
            f.Dock = DockStyle.Fill
            f.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnControl_RecepcionMercancias_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnControl_TraspasoTiendas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnControl_TraspasoTiendas.Click
        Try
            ' The transfer form is created by reflection from its full type name in the entry
            ' assembly. If that type is not found, CreateInstance returns Nothing, the next line
            ' throws, and the Catch shows the error.
            Dim f As Form = CType(System.Reflection.Assembly.GetEntryAssembly().CreateInstance("EvdeLia.EA_TraspasoAlmacen_T_General"), Form)
            f.MdiParent = Me.MdiParent
            f.Dock = DockStyle.Fill
            f.Show()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnControl_TraspasoTiendas_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a snapshot of the current sale lines and hands it to the returns dialog. It has the
    ''' same shift and seller checks as the vouchers button.
    ''' </summary>
    Private Sub BtnDevolucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDevolucion.Click

        Try
            Dim tipo As Boolean = comprobacionTurnoIniciado()
            If tipo = True Then
                If idPersonal.Text = "" Then
                    MessageBox.Show("Ha de seleccionar un vendedor antes de poder crear vales", "ERROR AL GENERAR VALES", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                Dim dt As New DataTable
                Dim dt2 As New DataTable
                ' TMPDevolucion is looked up in SysObjects. If it exists it is emptied, otherwise
                ' it is created with the columns the inserts below fill.
                dt = ngficha.EjecutarSelect("SELECT * FROM SysObjects WHERE name='TMPDevolucion'")
                If dt.Rows.Count > 0 Then
                    ngficha.EjecutarSQL("DELETE FROM [dbo].[TMPDevolucion] ")
                Else
                    ngficha.EjecutarSQL("CREATE TABLE [dbo].[TMPDevolucion] ( " & _
                                       "[idMaterial] [int] NULL , " & _
                                       "[desLinea] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                       "[PrecioUni] [float] NULL , " & _
                                       "[DescPor] [float] NULL , " & _
                                       "[Cantidad] [float] NULL , " & _
                                       "[Total] [float] NULL , " & _
                                       "[idAlmacen] [int] NULL  " & _
                                       ") ON [PRIMARY] ")
                End If

                'RECOGER LAS LINEAS DEL GRID.
                Dim idMaterial As Integer
                Dim desLinea As String
                Dim PrecioUni As Double
                Dim DescPor As Double
                Dim Cantidad As Double
                Dim Total As Double
                Dim idAlmacen As Integer
                ' Walks grid rows 0 to RowCount - 1. With an empty grid, nothing is inserted and
                ' dt2 ends up with no rows.
                For i As Integer = 0 To GV.RowCount - 1
                    idMaterial = GV.GetRowCellValue(i, "idMaterial")
                    desLinea = GV.GetRowCellValue(i, "DesLinea").ToString
                    PrecioUni = GV.GetRowCellValue(i, "PreUni")
                    DescPor = GV.GetRowCellValue(i, "DescPor")
                    Cantidad = GV.GetRowCellValue(i, "Cantidad")
                    Total = GV.GetRowCellValue(i, "Total")
                    idAlmacen = GV.GetRowCellValue(i, "idAlmacen")
                    ' Single quotes in the description are doubled to keep the SQL literal intact.
                    ' The numbers go through FormatoSql. The grid column PreUni is stored as
                    ' PrecioUni.
                    ngficha.EjecutarSelect("INSERT INTO TMPDevolucion (idMaterial, desLinea, PrecioUni, DescPor, Cantidad, Total, idAlmacen) VALUES ( " & idMaterial & _
                                                                                 ", '" & desLinea.Replace("'", "''") & "', " & _
                                                                                  ngficha.FormatoSql(PrecioUni) & ",  " & _
                                                                                  ngficha.FormatoSql(DescPor) & ", " & _
                                                                                  ngficha.FormatoSql(Cantidad) & ",  " & _
                                                                                  ngficha.FormatoSql(Total) & ", " & _
                                                                                  idAlmacen & ") ")
                Next
                ' The lines are read back into dt2 before the table is dropped. Because of the
                ' drop, the next press always takes the CREATE branch.
                dt2 = ngficha.EjecutarSelect("SELECT * FROM TMPDevolucion")
                ngficha.EjecutarSQL("DROP TABLE TMPDevolucion ")

                ' The dialog gets the total as text, the seller, the copied lines, the client and
                ' the counter picked with BtnBuscarCfgContador. The grid is refreshed after it
                ' closes.
                Dim f As New frmTPVDevolucion(txtTotal.Text, idPersonal.Text, dt2, TPVidCliente, TPVidCfgContador)
                f.ShowDialog()
                f.Dispose()
                refrescarGrid()

            Else
                MessageBox.Show("Has de iniciar turno antes de realizar cualquier operación, para que haya un inicio de caja.", "INICIE TURNO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDevolucion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub BtnControl_DesgloseVenta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnControl_DesgloseVenta.Click
        Try
            ' Opens the sale breakdown modally and disposes it once it closes.
            Dim f As New FrmDesgloseVenta
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnControl_DesgloseVenta_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
