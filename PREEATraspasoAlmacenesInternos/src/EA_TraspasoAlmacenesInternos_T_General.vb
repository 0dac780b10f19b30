' Lets the user move material stock from one origin warehouse to destination warehouses picked per
' row in a grid. The origin is chosen in txtAlmacen_0 through a search dialog, and its materials
' are loaded by a stored procedure named after this form. Each row gets an extra button column
' whose search dialog writes the destination name into NomAlmacen. When the process runs,
' comprobacionDatos checks every selected row first. Only if all rows pass does
' TraspasarMateriales adjust the MatAlmacen stock of the destination and the origin, and the grid
' is then reloaded.
Imports System
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Design
Imports DevExpress.XtraGrid.Views.Base

Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid.BandedLayoutInfo
Imports DevExpress.XtraGrid.Views.BandedGrid.ColumnView
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Base.LayoutViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.EditForm
Imports DevExpress.XtraGrid.Views.Layout

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Imports NEGGeneral
Imports NEGGeneral.General
Imports NEGFichas

Public Class EA_TraspasoAlmacenesInternos_T_General

    ''' <summary>
    ''' Field values are shared across grid reloads, so colBoton and ButtonEdit are the same objects
    ''' every time cargarGrid and crearBoton run.
    ''' </summary>
    Dim objNegFichas As New NEGFichas.General
    Dim colBoton As New DevExpress.XtraGrid.Columns.GridColumn
    Dim ButtonEdit As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit

    ''' <summary>
    ''' Holds one message per failed check in its single Error column; comprobacionDatos clears and
    ''' refills it on each call.
    ''' </summary>
    Dim dterror As New DataTable

    Private Sub EA_TraspasoAlmacenesInternos_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            tipoPantalla = enumTipoPantalla.Gestion
            ControlAlmacen = True

            ' This is the only process item added, and EjecutarProceso does not branch on the case
            ' name it receives.
            Me.CmBtnEjecutarProceso.Items.Add("Traspasar materiales")
            Me.CmBtnEjecutarProceso.Items(0).Name = "ActualizarDatos"

            dterror.Columns.Add("Error", GetType(String))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_TraspasoAlmacenesInternos_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarAlmacen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles BtnBuscarAlmacen.Click
        Dim Formbuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TCGrid, "PBuscar_almacen 0, 0 ", "Buscar Almacén", "almacen")
        Formbuscar.ShowDialog(Me)

        If Not IsNothing(Formbuscar.FilaADevolver) Then

            ' Column 0 of the returned row is kept as the warehouse id, which later code converts
            ' to Integer; column 1 is only shown to the user.
            txtAlmacen_0.Text = Formbuscar.FilaADevolver.Item(0).ToString
            txtAlmacen_1.Text = Formbuscar.FilaADevolver.Item(1).ToString

        End If
    End Sub

    ''' <summary>The button of a row's colBoton cell: the destination warehouse picked is written in its NomAlmacen.</summary>
    Public Overrides Sub ButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' Uses the same search query as the origin picker, but only column 1, the warehouse name,
        ' is stored; later code turns that name back into an id with a query.
        Dim Formbuscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TCGrid, "PBuscar_almacen 0, 0 ", "Buscar Almacén", "almacen")
        Formbuscar.ShowDialog(Me)
        If Not IsNothing(Formbuscar.FilaADevolver) Then GV.SetRowCellValue(GV.FocusedRowHandle, "NomAlmacen", Formbuscar.FilaADevolver.Item(1).ToString)
    End Sub

    Private Sub BtnCargarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCargarAlmacen.Click
        If txtAlmacen_0.Text = "" Then
            MessageBox.Show("Seleccione un almacén de origen para poder cargar sus materiales.", "Almacén origen no seleccionado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim idAlmacen As Integer = txtAlmacen_0.Text
            cargarGrid(idAlmacen)
        End If

    End Sub

    Private Sub cargarGrid(ByVal idAlmacen As Integer)
        Dim dt As New DataTable
        ' The procedure name is built from the form's Name, so renaming the form changes which
        ' procedure runs; the origin id is appended as its only argument.
        dt = objNegFichas.EjecutarSelect("EXEC PEA_" & Me.Name & " " & idAlmacen, tipoAcceso.db_consulta)

        ' A Nothing result is reported as a missing procedure, while an empty table is treated as
        ' an empty warehouse.
        If dt Is Nothing Then
            MessageBox.Show("No existe un procedimiento PEA_" & Me.Name, "No existe en la BBDD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf dt.Rows.Count > 0 Then
            GC.DataSource = dt

            colBoton.Caption = "Almacen"
            colBoton.Name = "colBoton"
            Me.GV.Columns.Add(colBoton)

            ' crearBoton later looks the column up by the string colBoton, so this FieldName must
            ' be set before crearBoton is called.
            Me.GV.Columns(1).Visible = True
            Me.GV.Columns(1).FieldName = "colBoton"
            Me.GV.Columns(1).SortIndex = 4

            crearBoton()

            ' These columns must come from the procedure's result, because EjecutarProceso and
            ' TraspasarMateriales read idMaterial from the selected rows.
            Me.GV.Columns.Item("idMaterial").Visible = False
            Me.GV.Columns.Item("idAlmacen").Visible = False

            GV.BestFitColumns()
        Else
            MessageBox.Show("No hay materiales en este almacén.", "Almacén vacio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub crearBoton()
        Try

            ' Removing the handler before adding it means repeated reloads leave exactly one
            ' ButtonClick subscription, so the search dialog opens once per click.
            RemoveHandler ButtonEdit.ButtonClick, New DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(AddressOf Me.ButtonEdit_ButtonClick)
            AddHandler ButtonEdit.ButtonClick, New DevExpress.XtraEditors.Controls.ButtonPressedEventHandler(AddressOf Me.ButtonEdit_ButtonClick)
            ButtonEdit.TextEditStyle = TextEditStyles.DisableTextEditor
            ButtonEdit.Buttons.Item(0).ToolTip = "Seleccionar almacén"
            ButtonEdit.Buttons.Item(0).Kind = ButtonPredefines.Glyph
            ' The icon is read from the RECURSOS\IMG folder under the application directory; if
            ' that file is absent the exception is caught below and shown in a message.
            ButtonEdit.Buttons.Item(0).Image = Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath + "\RECURSOS\IMG\findBoton.ico"))
            ButtonEdit.Buttons.Item(0).ImageLocation = ImageLocation.MiddleCenter

            ButtonEdit.Buttons.Item(0).Appearance.BackColor = Color.Transparent
            ButtonEdit.Buttons.Item(0).Appearance.BorderColor = Color.Transparent


            ButtonEdit.ButtonsStyle = BorderStyles.UltraFlat

            Me.GV.Columns.Item("colBoton").ColumnEdit = ButtonEdit
            Me.GV.Columns.Item("colBoton").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
            ' A fixed 65-pixel width with resizing disabled keeps the button column unchanged by
            ' the BestFitColumns call in cargarGrid.
            Me.GV.Columns.Item("colBoton").Width = 65
            Me.GV.Columns.Item("colBoton").OptionsColumn.AllowSize = False

            Me.GV.Columns(1).VisibleIndex = 1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base implementation runs first; this method then reads dtFilasSeleccionadas and does
        ' nothing when it has no rows.
        MyBase.EjecutarProceso(Caso)

        Try
            If dtFilasSeleccionadas.Rows.Count > 0 Then
                ' Validation covers all selected rows before any stock is changed, so one bad row
                ' blocks the whole batch.
                If comprobacionDatos() = True Then
                    Dim idAlmacen As Integer
                    Dim Cantidad As Double
                    Dim idMaterial As Integer
                    Dim Stock As Double
                    For X As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                        Dim dt As New DataTable
                        ' The destination is stored in the row only as a name, so its id is looked
                        ' up again here; quotes are doubled to keep the name inside the SQL
                        ' literal.
                        dt = objNegFichas.EjecutarSelect("SELECT * FROM Almacen WHERE NomAlmacen='" & dtFilasSeleccionadas.Rows(X).Item("NomAlmacen").ToString.Replace("'", "''") & "'", tipoAcceso.db_consulta)
                        If dt.Rows.Count > 0 Then
                            idAlmacen = dt.Rows(0).Item("idAlmacen")
                            Cantidad = dtFilasSeleccionadas.Rows(X).Item("CantidadValida")
                            idMaterial = dtFilasSeleccionadas.Rows(X).Item("idMaterial")
                            Stock = dtFilasSeleccionadas.Rows(X).Item("Stock")
                            TraspasarMateriales(idAlmacen, Cantidad, idMaterial, Stock)

                            ' The grid is reloaded from the origin warehouse after each
                            ' transferred row, which refreshes the stock figures shown.
                            cargarGrid(txtAlmacen_0.Text)
                        Else
                            MessageBox.Show("No se encuentra el almacén " & dtFilasSeleccionadas.Rows(X).Item("NomAlmacen"), "Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when no row produced a message. An exception leaves the result at the
    ''' Boolean default of False, so EjecutarProceso then transfers nothing.
    ''' </summary>
    Private Function comprobacionDatos() As Boolean
        Try
            dterror.Rows.Clear()

            For X As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                Dim dt As New DataTable
                dt = objNegFichas.EjecutarSelect("SELECT * FROM Almacen WHERE NomAlmacen='" & dtFilasSeleccionadas.Rows(X).Item("NomAlmacen").ToString.Replace("'", "''") & "'", tipoAcceso.db_consulta)

                If dt.Rows.Count > 0 Then
                    Dim idAlmacen As Integer
                    idAlmacen = dt.Rows(0).Item("idAlmacen")
                    If IsDBNull(idAlmacen) Then
                        dterror.Rows.Add("No ha seleccionado almacén de destino para el material " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & ".")
                    ElseIf idAlmacen = CInt(txtAlmacen_0.Text) Then
                        dterror.Rows.Add("El material " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & " tiene el mismo almacén de origen y destino.")
                    End If
                    ' The quantity checks stop at the first failing condition per row. For
                    ' example, Stock 5 with CantidadValida 8 gives only the message about
                    ' exceeding stock, while Stock 0.5 is reported as having no stock whatever the
                    ' quantity.
                    If IsDBNull(dtFilasSeleccionadas.Rows(X).Item("CantidadValida")) Then
                        dterror.Rows.Add("No ha determinado la cantidad a pasar del material " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & ".")
                    ElseIf dtFilasSeleccionadas.Rows(X).Item("CantidadValida") = "" Then
                        dterror.Rows.Add("No ha determinado la cantidad a pasar del material " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & ".")
                    ElseIf CDbl(dtFilasSeleccionadas.Rows(X).Item("Stock")) < 1 Then
                        dterror.Rows.Add("El material " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & " no tiene stock.")
                    ElseIf CDbl(dtFilasSeleccionadas.Rows(X).Item("CantidadValida")) <= 0 Then
                        dterror.Rows.Add("La cantidad de " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & " a traspasar ha de ser mayor que cero.")
                    ElseIf CDbl(dtFilasSeleccionadas.Rows(X).Item("CantidadValida")) > CDbl(dtFilasSeleccionadas.Rows(X).Item("Stock")) Then
                        dterror.Rows.Add("La cantidad de " & dtFilasSeleccionadas.Rows(X).Item("Descripcion").ToString & " a traspasar no puede ser superior al stock del almacén de origen.")
                    End If
                Else
                    dterror.Rows.Add("No se encuentra el almacén " & dtFilasSeleccionadas.Rows(X).Item("NomAlmacen").ToString & ".")
                End If

            Next

            ' All messages are shown together in one FrmCamposVacios window, which is opened
            ' without waiting for it to close.
            If dterror.Rows.Count > 0 Then
                comprobacionDatos = False

                Dim FrmError As New FrmCamposVacios(dterror)
                FrmError.Show(Me)
            Else
                comprobacionDatos = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Function

    ''' <summary>
    ''' StockOri is the origin stock as read from the grid row, not re-read from the database. For
    ''' example, origin 10, destination 4 and Cant 3 write 7 to the destination and 7 to the origin.
    ''' </summary>
    Private Sub TraspasarMateriales(ByVal idAlmDest As Integer, ByVal Cant As Double, ByVal idMat As Integer, ByVal StockOri As Double)
        Dim dt As New DataTable
        dt = objNegFichas.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmDest, tipoAcceso.db_consulta)

        If dt.Rows.Count > 0 Then
            Dim NewStockDest As Double
            NewStockDest = CDbl(dt.Rows(0).Item("Stock")) + Cant
            ' Replace turns the number's text form into one with a dot decimal separator, so 2,5
            ' under a comma culture is written as 2.5 in the SQL.
            objNegFichas.EjecutarSQL("UPDATE MatAlmacen SET Stock=" & Replace(NewStockDest, ",", ".") & " WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlmDest, tipoAcceso.db_consulta)

            Dim NewStockOri As Double
            NewStockOri = StockOri - Cant
            objNegFichas.EjecutarSQL("UPDATE MatAlmacen SET Stock=" & Replace(NewStockOri, ",", ".") & " WHERE idMaterial=" & idMat & " AND idAlmacen=" & CInt(txtAlmacen_0.Text), tipoAcceso.db_consulta)
        Else

            ' When the material has no row in the destination warehouse, a new one is inserted
            ' with the value from CalcularIdMaximo as idMatAlmacen, all flags and safety fields
            ' set to zero, and Stock equal to the transferred quantity.
            Dim max As Integer = objNegFichas.CalcularIdMaximo("MatAlmacen", tipoAcceso.db_consulta)
            objNegFichas.EjecutarSQL("INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (" & max & ", " & idMat & ", " & idAlmDest & ", 0,0,0,0,0,0,0, " & Replace(Cant, ",", ".") & ")", tipoAcceso.db_consulta)

            Dim NewStockOri As Double
            NewStockOri = StockOri - Cant
            ' The origin update is the same in both branches: it subtracts Cant from StockOri for
            ' the warehouse id in txtAlmacen_0.
            objNegFichas.EjecutarSQL("UPDATE MatAlmacen SET Stock=" & Replace(NewStockOri, ",", ".") & " WHERE idMaterial=" & idMat & " AND idAlmacen=" & CInt(txtAlmacen_0.Text), tipoAcceso.db_consulta)

        End If


    End Sub

End Class
