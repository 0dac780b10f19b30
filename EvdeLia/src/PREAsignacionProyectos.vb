''' <summary>
''' Form that splits a total quantity (field c) across projects. It loads the RlPryPre rows tied to
''' one row of nombreTablaRel (id ilp) into GC and shows three text boxes: the total, the amount
''' assigned and the amount remaining. Each handler keeps those boxes in step. The estado flag is
''' set to "NEW" by GV_InitNewRow or cargarGrid and is read by GV_CellValueChanged and
''' GV_ValidateRow, so a row's first validation runs an INSERT and later ones run an UPDATE. Deletes
''' go to the database at once. The caller's table names are spliced into every SQL string.
''' </summary>
Public Class PREAsignacionProyectos
    ''' <summary>
    ''' ngsql runs every query of the form, and each call passes 0 as its second argument.
    ''' </summary>
    Dim ngsql As New NEGFichas.General
    ''' <summary>
    ''' ip, ilp and c hold the constructor's idPres, idLinPres and cantidad. ilp filters the grid
    ''' and becomes the foreign key of inserted rows, ip is written into new rows, and c is the
    ''' total shown in Txt_Cant.
    ''' </summary>
    Dim ip As Integer
    Dim ilp As Integer
    Dim c As Integer
    ''' <summary>
    ''' Every query builds key columns as "id" plus a table name, so each table must have a key
    ''' column named id&lt;Table&gt;, and nombreTablaRel rows must carry an id&lt;nombreTabla&gt;
    ''' column.
    ''' </summary>
    Dim nombreTabla As String
    Dim nombreTablaRel As String

    'Para busqueda frmBuscar----------------- 

    Dim ButtonEdit_Pry As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit

    ''' <summary>
    ''' A new FRMBuscar is created on each button click and its results are read after ShowDialog
    ''' returns.
    ''' </summary>
    Private frmBuscar As PREHerramientaBuscar.FRMBuscar

    ''' <summary>
    ''' Holds "NEW" from row initialisation until the row's first ValidateRow, then holds an empty
    ''' string. Before any row is started it is Nothing, which takes the existing-row branches.
    ''' </summary>
    Dim estado As String

    ''' <summary>
    ''' True only while GV_CellValueChanged writes a capped quantity back. The nested
    ''' CellValueChanged raised by that write then skips the uncapped branch, so the totals are not
    ''' added twice.
    ''' </summary>
    Dim ajustando As Boolean

    'FIN------------------------------------>


    Public Sub New(ByVal idPres As Integer, ByVal idLinPres As Integer, ByVal cantidad As Integer, ByVal nombreTabla As String, ByVal nombreTablaRel As String)
        MyBase.New()
        InitializeComponent()
        Dim idlp As Integer
        Dim idp As Integer
        Dim cant As Double
        idlp = idLinPres
        idp = idPres
        cant = cantidad
        Dim NT As String = nombreTabla
        Dim NTRL As String = nombreTablaRel
        ' The fields must be filled here because the Load handler builds its query from them.
        variab(idp, idlp, cant, NT, NTRL)
    End Sub

    Private Sub variab(ByVal idpres As Integer, ByVal idLinPre As Integer, ByVal cantidad As Double, ByVal nomTabla As String, ByVal nomTablaRel As String)
        ip = idpres
        ilp = idLinPre
        c = cantidad
        nombreTabla = nomTabla
        nombreTablaRel = nomTablaRel
    End Sub

    Private Sub PREAsignacionProyectos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sql As String

        ' Left joins keep an RlPryPre row even when it has no project (Nombre is null). The WHERE
        ' on nombreTablaRel restricts the rows to those of relation row ilp.
        sql = "SELECT RlPryPre.idRlPryPre,  " & _
                          nombreTablaRel & ".id" & nombreTabla & ",  " & _
                          nombreTabla & ".NumOficial, RlPryPre.Cantidad, RlPryPre.idPryGestion, PryGestion.Nombre " & _
                                "FROM PryGestion RIGHT OUTER JOIN RlPryPre LEFT OUTER JOIN  " & _
                          nombreTablaRel & " ON RlPryPre.id" & nombreTablaRel & " = " & _
                          nombreTablaRel & ".id" & nombreTablaRel & " ON PryGestion.idPryGestion = RlPryPre.idPryGestion LEFT OUTER JOIN  " & _
                          nombreTabla & " ON " & nombreTablaRel & ".id" & nombreTabla & " = " & _
                          nombreTabla & ".id" & nombreTabla & " WHERE " & _
                          " " & nombreTablaRel & ".ID" & nombreTablaRel & "=" & ilp


        Dim DatosGrid As DataTable = ngsql.EjecutarSelect(sql, 0)

        GC.DataSource = DatosGrid

        ' crearBoton runs after binding and sets up the idPryGestion column's editor.
        crearBoton()
        Dim cA As Double
        Txt_Cant.Text = c

        ' Sums the stored quantities. Example: with c = 100 and rows of 30 and 20, the assigned
        ' box shows 50 and the remaining box shows 50.
        For x As Integer = 0 To DatosGrid.Rows.Count - 1
            cA = cA + DatosGrid.Rows(x)("Cantidad")
        Next

        Txt_CantAda.Text = cA
        Txt_CantPor.Text = (c - cA)

    End Sub

    ''' <summary>
    ''' Prefills the new row's key, its id&lt;nombreTabla&gt; (ip) and NumOficial, then marks it NEW
    ''' so GV_ValidateRow inserts instead of updates.
    ''' </summary>
    Private Sub GV_InitNewRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GV.InitNewRow
        Dim idrl As Integer = siguienteRl()
        Dim nOfi As String = numofi()

        sender.SetRowCellValue(sender.FocusedRowHandle, "idRlPryPre", idrl)
        sender.SetRowCellValue(sender.FocusedRowHandle, "id" & nombreTabla, ip)
        sender.SetRowCellValue(sender.FocusedRowHandle, "NumOficial", nOfi)

        estado = "NEW"

    End Sub

    ''' <summary>
    ''' Returns the highest stored idRlPryPre plus one, or 0 when the table is empty. Example: a
    ''' maximum of 41 gives 42.
    ''' </summary>
    Private Function siguienteRl()
        Dim sqlid As String
        Dim idrl As Integer
        sqlid = "SELECT idRlPryPre" & " FROM RlPryPre ORDER BY idRlPryPre DESC"

        Dim DatosGrid As DataTable = ngsql.EjecutarSelect(sqlid, 0)
        If DatosGrid.Rows.Count < 1 Then
            idrl = 0
        Else
            idrl = DatosGrid.Rows(0)(0) + 1
        End If
        Return idrl
    End Function

    ''' <summary>
    ''' Reads NumOficial of row ip in nombreTabla, so that row must exist or Rows(0) fails.
    ''' </summary>
    Private Function numofi()
        Dim dt As DataTable
        dt = ngsql.EjecutarSelect("SELECT NumOficial FROM " & nombreTabla & " WHERE id" & nombreTabla & "=" & ip, 0)
        Dim numOficial As String

        numOficial = dt.Rows(0)(0)
        Return numOficial

    End Function

    Private Sub GV_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged
        ' Only Cantidad edits change the totals; other columns are handled by validation alone.
        If e.Column.Name = "colCantidad" Then

            If estado = "NEW" Then

                ' New row: if the assigned amount plus the entered value exceeds the total, the
                ' value is capped at the remaining amount. Example: total 100, assigned 50, entry
                ' 70 gives 120 > 100, so the cell becomes 50, remaining becomes 0 and assigned
                ' becomes 100.
                If (Txt_CantAda.Text + GV.GetFocusedRowCellValue("Cantidad")) > (Txt_Cant.Text) Then
                    MsgBox("La cantidad máxima posible por adjudicar es de " & Txt_CantPor.Text & ". Se asignara por defecto.")
                    ajustando = True
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Cantidad", Txt_CantPor.Text)
                    ajustando = False
                    Txt_CantPor.Text = (CDbl(Txt_Cant.Text)) - ((CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad"))
                    Txt_CantAda.Text = (CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad")
                ElseIf Not ajustando Then
                    ' Uncapped new entry. Example: total 100, assigned 50, entry 30 leaves
                    ' remaining 20 and assigned 80.
                    Txt_CantPor.Text = (CDbl(Txt_Cant.Text)) - ((CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad"))
                    Txt_CantAda.Text = (CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad")
                End If
            Else
                Dim dataTr As DataTable
                Dim CantExist As Double
                ' Existing row: the stored quantity is read from the database so the old value can
                ' be swapped for the new one in the totals.
                dataTr = ngsql.EjecutarSelect("SELECT CANTIDAD FROM RLPRYPRE WHERE idRlPryPre=" & GV.GetFocusedRowCellValue("idRlPryPre"), 0)
                CantExist = CDbl(dataTr.Rows(0)(0))

                Dim sumCantCoste As Double
                sumCantCoste = CDbl(Txt_CantAda.Text) - CantExist + GV.GetFocusedRowCellValue("Cantidad")

                ' Example: total 100, assigned 80, stored 30, new value 60 gives 110 > 100, so the
                ' cell is capped at 20 + 30 = 50. The nested event from that write also reaches
                ' remaining 0 and assigned 100.
                If sumCantCoste > CDbl(Txt_Cant.Text) Then
                    MsgBox("La cantidad máxima posible por adjudicar es de " & CDbl(Txt_CantPor.Text) + CantExist & ". Se asignara por defecto.")
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Cantidad", (CDbl(Txt_CantPor.Text) + CantExist))
                    Txt_CantPor.Text = 0
                    Txt_CantAda.Text = Txt_Cant.Text
                Else
                    ' Example: with stored 30 and a new value of 40, the sum is 90, leaving
                    ' remaining 10 and assigned 90.
                    Txt_CantPor.Text = CDbl(Txt_Cant.Text) - sumCantCoste
                    Txt_CantAda.Text = CDbl(Txt_CantAda.Text) - CantExist + GV.GetFocusedRowCellValue("Cantidad")
                End If
            End If

        End If
    End Sub

    Private Sub GV_ValidateRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow

        ' The quantity is stored as Integer here, so a fractional cell value is rounded before it
        ' is written.
        Dim cant As Integer = GV.GetFocusedRowCellValue("Cantidad")
        ' When no project is chosen, the literal NULL is placed in the SQL text.
        Dim idPryGestion As String = "NULL"
        If Not IsDBNull(GV.GetFocusedRowCellValue("idPryGestion")) Then idPryGestion = CStr(CInt(GV.GetFocusedRowCellValue("idPryGestion")))

        If estado = "NEW" Then
            Dim idRlPryPre As Integer = GV.GetFocusedRowCellValue("idRlPryPre")

            ' The INSERT uses the key prefilled by siguienteRl and links the row to ilp. Clearing
            ' estado makes later validations of this row take the UPDATE branch.
            ngsql.EjecutarSQL("INSERT INTO rlPryPre (idRlPryPre, id" & nombreTablaRel & ", idPryGestion, Cantidad) VALUES ( " & _
                              idRlPryPre & ", " & ilp & ", " & idPryGestion & ", " & cant & ")", 0)
            estado = ""
        Else
            Dim idRlPryPre As Integer = GV.GetFocusedRowCellValue("idRlPryPre")
            ' Existing rows are matched by idRlPryPre and get the current quantity and project.
            ngsql.EjecutarSelect("UPDATE RlPryPre SET cantidad=" & cant & ", idPryGestion=" & idPryGestion & " WHERE idRlPryPre=" & idRlPryPre, 0)

        End If

    End Sub

    ''' <summary>
    ''' Reloads the grid and totals, then prefills the focused row like GV_InitNewRow, writing ip
    ''' into an idPresupuesto column, and marks it NEW.
    ''' </summary>
    Private Sub cargarGrid()
        Dim sql As String
        Dim idrl As Integer
        Dim nOfi As String
        Dim cantAsi As Double
        sql = "SELECT RlPryPre.idRlPryPre,  " & _
                          nombreTablaRel & ".id" & nombreTabla & ",  " & _
                          nombreTabla & ".NumOficial, RlPryPre.Cantidad, RlPryPre.idPryGestion, PryGestion.Nombre " & _
                                "FROM PryGestion RIGHT OUTER JOIN RlPryPre LEFT OUTER JOIN  " & _
                          nombreTabla & " ON RlPryPre.id" & nombreTablaRel & " = " & _
                          nombreTablaRel & ".id" & nombreTablaRel & " ON PryGestion.idPryGestion = RlPryPre.idPryGestion LEFT OUTER JOIN  " & _
                          nombreTabla & " ON " & nombreTablaRel & ".id" & nombreTabla & " = " & _
                          nombreTabla & ".id" & nombreTabla & " WHERE " & _
                          " " & nombreTablaRel & ".ID" & nombreTablaRel & "=" & ilp

        Dim dt As DataTable = ngsql.EjecutarSelect(sql, 0)

        GC.DataSource = dt


        For x As Integer = 0 To dt.Rows.Count - 1
            cantAsi = cantAsi + dt.Rows(x)("Cantidad")
        Next
        Txt_CantAda.Text = cantAsi
        Txt_CantPor.Text = CDbl(Txt_Cant.Text) - CDbl(Txt_CantAda.Text)

        idrl = siguienteRl()
        nOfi = numofi()
        GV.SetRowCellValue(GV.FocusedRowHandle, "idRlPryPre", idrl)
        GV.SetRowCellValue(GV.FocusedRowHandle, "idPresupuesto", ip)
        GV.SetRowCellValue(GV.FocusedRowHandle, "NumOficial", nOfi)
        estado = "NEW"

    End Sub


    Public Sub crearBoton()

        ' Removing the handler first ensures repeated calls leave exactly one handler attached.
        RemoveHandler Me.ButtonEdit_Pry.ButtonClick, AddressOf ButtonEdit_Pry_ButtonClick
        AddHandler Me.ButtonEdit_Pry.ButtonClick, AddressOf ButtonEdit_Pry_ButtonClick
        ' With text editing disabled, idPryGestion can only be filled through the search dialog.
        Me.ButtonEdit_Pry.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor


        With Me.ButtonEdit_Pry.Buttons
            .Item(0).ToolTip = "Buscar Proyecto"
            .Item(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis
            .Item(0).Caption = "idPryGestion"
            .Item(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
            .Item(0).Appearance.BackColor = Color.Transparent
            .Item(0).Appearance.BorderColor = Color.Transparent
            Me.ButtonEdit_Pry.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        End With

        ' The column lookups need an idPryGestion column to exist in GV.
        Me.GV.Columns("idPryGestion").ColumnEdit = Me.ButtonEdit_Pry
        Me.GV.Columns("idPryGestion").ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GV.Columns("idPryGestion").Width = 50
        Me.GV.Columns("idPryGestion").OptionsColumn.AllowSize = False

    End Sub

    Public Sub ButtonEdit_Pry_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        ' The search lists every PryGestion row. An empty DevolverColID means nothing was chosen
        ' and the row is left untouched.
        Me.frmBuscar = New PREHerramientaBuscar.FRMBuscar("IDPryGestion", "Nombre", " SELECT IDPryGestion, Nombre FROM PryGestion ", "", "", Nothing)
        Me.frmBuscar.ShowDialog(Me)

        If Me.frmBuscar.DevolverColID = "" Then Exit Sub

        With Me
            ' Writes both the id and the display name into the focused row, which is later saved
            ' by GV_ValidateRow.
            GV.SetRowCellValue(GV.FocusedRowHandle, "idPryGestion", frmBuscar.DevolverColID)
            GV.SetRowCellValue(GV.FocusedRowHandle, "Nombre", Me.frmBuscar.DevolverColDesc)
        End With

    End Sub

    ''' <summary>
    ''' Applies the same total arithmetic as GV_CellValueChanged but without capping. It returns
    ''' False with a message when the remaining amount goes negative, and the boxes keep the updated
    ''' values even then.
    ''' </summary>
    Private Function comprobarCantidad(ByVal cantLinNuev As Double)

        If estado = "NEW" Then
            Txt_CantPor.Text = (CDbl(Txt_Cant.Text)) - ((CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad"))
            Txt_CantAda.Text = (CDbl(Txt_CantAda.Text)) + GV.GetFocusedRowCellValue("Cantidad")
        Else
            Dim dataTr As DataTable
            Dim CantExist As Double

            dataTr = ngsql.EjecutarSelect("SELECT CANTIDAD FROM RLPRYPRE WHERE idRlPryPre=" & GV.GetFocusedRowCellValue("idRlPryPre"), 0)
            CantExist = CDbl(dataTr.Rows(0)(0))

            Txt_CantPor.Text = (CDbl(Txt_Cant.Text) - ((CDbl(Txt_CantAda.Text) - CantExist) + GV.GetFocusedRowCellValue("Cantidad")))
            Txt_CantAda.Text = (CDbl(Txt_CantAda.Text) - CantExist + GV.GetFocusedRowCellValue("Cantidad"))
        End If

        If CDbl(Txt_CantPor.Text) < 0 Then
            MsgBox("La cantidad Propuesta en la linea es superior a la cantidad por asignar", MsgBoxStyle.Information, "Error al añadir linea")
            Return False
        End If

        Return True

    End Function


    Private Sub GC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GC.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' The id and quantity are captured before DeleteRow, since the focused row changes
            ' afterwards.
            Dim idrl As Integer = CInt(GV.GetFocusedRowCellValue("idRlPryPre"))
            Dim cant As Double
            cant = CDbl(GV.GetFocusedRowCellValue("Cantidad"))

            GV.DeleteRow(GV.FocusedRowHandle)

            GC.Focus()
            GV.Focus()
            GV.FocusedRowHandle = -2147483647
            GV.FocusedColumn = GV.Columns(0)
            ' The row is removed from the database and its quantity is moved back. Example: a row
            ' of 30 with assigned 80 and remaining 20 leaves assigned 50 and remaining 50.
            ngsql.EjecutarSQL("DELETE FROM RlPryPre WHERE idRlPryPre=" & idrl, 0)
            Txt_CantAda.Text = (CDbl(Txt_CantAda.Text)) - cant
            Txt_CantPor.Text = (CDbl(Txt_CantPor.Text)) + cant

        End If
    End Sub

    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Pry.Click
        ' The form closes only when the remaining amount is zero or positive, so an
        ' over-assignment blocks closing.
        If CDbl(Txt_CantPor.Text) < 0 Then
            MsgBox("La cantidad por asignar tiene un valor incorrecto para poder continuar")
        Else
            Me.Close()
        End If

    End Sub

   
End Class
