' Edits access permissions on configuration fields. A group is picked in a combo and a node in the
' tree TRProgramas, and the grid TDBGPermisos then shows one row for each child field of that
' node, with six 0/1 permission columns. Form-level state links the pieces: TablaGrupoUsuario and
' TablaPrin name the tables the grid query reads, and IDGrupoActualAccesos, taken from the group
' combo, filters that query. A double-click toggles one cell, saves it, applies the link between
' Ver and the other permissions, and reloads the tree children and the grid while keeping the
' current row. A change of group, or the switch back to group mode, reloads the same two views.
Imports C1.Win.C1TrueDBGrid

Partial Public Class FRMAccesos
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents Text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents Text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents Text_3 As CLPTextBox.TextBoxEx
    Public WithEvents GCUsuarios As DevExpress.XtraGrid.GridControl
    Public WithEvents GVUsuarios As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LV As DevExpress.XtraGrid.Views.Layout.LayoutView
    Public WithEvents gcAgenda As DevExpress.XtraGrid.GridControl
    Public WithEvents gvAgenda As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents gbUsuarios As System.Windows.Forms.GroupBox
    Friend WithEvents gbAgendas As System.Windows.Forms.GroupBox

#Region "Rutinas Visual Basic"
    ''' <summary>
    ''' Sets up the form in a fixed order: both group combos are filled, the tree is built, the
    ''' table names used by the grid query are set, and only then is the root level of the grid
    ''' loaded. Any error is shown in a message box and the rest of the setup is skipped.
    ''' </summary>
    Private Sub FRMAccesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Both combos get the same list of all groups from CfgGrupo, so one can be changed
            ' without affecting the other.
            CargarGrupos(cmbGruposAccesos)
            CargarGrupos(cmbGruposGestion)
            CargarTree()

            TDBGPermisos.Splits(0).Caption = "Permisos para el Grupo : " & cmbGruposAccesos.Text
            ' The query derives column names from these two values: "id" & TablaGrupoUsuario gives
            ' idCfgRGruCam as the row id, and "id" & TablaPrin gives idCfgGrupo as the filter
            ' column.
            TablaGrupoUsuario = "CfgRGruCam"
            TablaPrin = "CfgGrupo"
            Me.krNavAccesos.SelectedPage = Me.krNavAccesos.Pages(0)


            ' Selects the node by its key, so later reloads use that node's Tag as the parent id.
            TRProgramas.SelectedNode = TRProgramas.Nodes("menuhorizontal")
            ' Loads the fields whose idCfgCampoPadre is 0, the top level.
            CargarDatosPermisos(0)
            TRProgramas.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FRMAccesos_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the clicked permission cell, saves it, propagates it with
    ''' Actualizar_Permisos_En_Cascada, and then keeps Ver consistent with the other five
    ''' permissions. After each round of saving, the tree children and the grid are reloaded from
    ''' the database.
    ''' </summary>
    Private Sub TDBGPermisos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGPermisos.DoubleClick
        Try
            Dim ColActual As Integer
            Dim ValorActual As Integer
            Dim CopyBookMark As Integer
            ColActual = TDBGPermisos.Col
            ' Only "0" maps to 1; any other cell value, including 1, becomes 0.
            If TDBGPermisos.Columns(TDBGPermisos.Col).CellValue(TDBGPermisos.Row).ToString = "0" Then
                ValorActual = 1
            Else
                ValorActual = 0
            End If
            ' Column 0 holds the saved row id, or -1 for fields the grid query added with no saved
            ' row. The text is compared with 0 through implicit conversion: -1 leads to
            ' InsertarSeguridad keyed by idCfgCampo, and anything else updates the existing row by
            ' its id.
            If TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row) >= 0 Then
                ActualizarSeguridad(TDBGPermisos.Columns(TDBGPermisos.Col).DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
            Else
                InsertarSeguridad(TDBGPermisos.Columns(TDBGPermisos.Col).DataField, ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString)
            End If

            ' The cascade gets the new value, the field id and the DataField of the clicked
            ' column, the same column that was just saved.
            Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item(TDBGPermisos.Col).DataField)
            ' Actualiza todo el grid y hace Refresh del Tree para que cargue bien los colores de permisos totales
            If Not IsNothing(TRProgramas.SelectedNode) Then
                ' Reloading here, before the Select Case, matters: once a saved row exists for the
                ' field, the reloaded grid shows its real id in column 0 instead of -1, and the
                ' updates below read column 0.
                CargarHijosTree(TRProgramas.SelectedNode.Tag)
                ' Saves the row position so the same field stays current after the grid is
                ' rebound. This relies on the stable ORDER BY in the grid query.
                CopyBookMark = TDBGPermisos.Bookmark
                CargarDatosPermisos(TRProgramas.SelectedNode.Tag)
                TDBGPermisos.Bookmark = CopyBookMark
            End If


            ' ColActual is the column index in query order: 3 Crear, 4 Modificar, 5 Eliminar, 6
            ' Ver, 7 Imprimir, 8 Exportar. Comparing it with the string cases works through
            ' implicit conversion.
            Select Case ColActual
                ' Column 6 is Ver. Removing Ver also removes the other five permissions, each
                ' saved and cascaded in turn.
                Case "6" 'Si elije seguridad para un campo/tab/bsc:
                    If ValorActual = "0" Then 'Si se selecciono sin permiso para Seguridad, sacan todos los demas
                        ActualizarSeguridad(TDBGPermisos.Columns("Crear").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Crear").DataField)

                        ActualizarSeguridad(TDBGPermisos.Columns("Modificar").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Modificar").DataField)

                        ActualizarSeguridad(TDBGPermisos.Columns("Eliminar").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Eliminar").DataField)

                        ActualizarSeguridad(TDBGPermisos.Columns("Imprimir").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Imprimir").DataField)

                        ActualizarSeguridad(TDBGPermisos.Columns("Exportar").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Exportar").DataField)

                    End If

                ' Granting any other permission also grants Ver. For example, a double-click on an
                ' Imprimir cell showing 0 gives ValorActual 1: Imprimir is saved and cascaded,
                ' then this case sets Ver to 1 and cascades it too. Removing one of these
                ' permissions leaves Ver as it is.
                Case "3", "4", "5", "7", "8"
                    If ValorActual = "1" Then
                        ActualizarSeguridad(TDBGPermisos.Columns("Ver").DataField, ValorActual, TDBGPermisos.Columns(0).CellText(TDBGPermisos.Row).ToString)
                        Actualizar_Permisos_En_Cascada(ValorActual, TDBGPermisos.Columns("idCfgCampo").CellText(TDBGPermisos.Row).ToString, TDBGPermisos.Columns.Item("Ver").DataField)
                    End If
            End Select

            '**** colateral a la funcion de Permisos En Cascada, estamos haciendo un refresh de todos
            '**** los permisos del tabID para actualizar el arbol. O sea la propagacion segundaria
            If Not IsNothing(TRProgramas.SelectedNode) Then
                CargarHijosTree(TRProgramas.SelectedNode.Tag)
                ' The cases above may have changed more cells, so the row position is kept again
                ' across the second reload.
                CopyBookMark = TDBGPermisos.Bookmark
                CargarDatosPermisos(TRProgramas.SelectedNode.Tag)
                TDBGPermisos.Bookmark = CopyBookMark
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGPermisos_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Binds TDBGPermisos to one row for each child field of idPadre for the current group (or
    ''' whichever table TablaGrupoUsuario names), then formats the permission columns as icons. Any
    ''' failure, including a missing icon file, is shown in a message box.
    ''' </summary>
    Private Sub CargarDatosPermisos(ByVal idPadre As Integer)
        Try
            Dim ds As New DataSet
            Dim dt As New DataTable
            Dim SqlString As String
            ' The first half of the UNION ALL returns the saved rows for this group. The second
            ' half returns every other child field with id -1 and all permissions 0, so each child
            ' appears exactly once. Rows sort by idCfgTipoCampo, then ORDEN.
            SqlString = "SELECT      " & vbTab & TablaGrupoUsuario & ".id" & TablaGrupoUsuario & "," & _
                        "  " & vbTab & "CfgCampo.idCfgCampo," & _
                        "  " & vbTab & "CfgCampo.NombreExterno," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Crear  ," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Modificar ," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Eliminar," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Ver," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Imprimir," & _
                        "  " & vbTab & TablaGrupoUsuario & ".Exportar," & _
                        " " & vbTab & "CfgCampo.ORDEN," & _
                        "     idCfgTipoCampo FROM    " & TablaGrupoUsuario & " INNER JOIN         CfgCampo ON " & _
                        TablaGrupoUsuario & ".idCfgCampo = CfgCampo.idCfgCampo" & _
                        " WHERE   (CfgCampo.idCfgCampoPadre = " & idPadre & ") " & _
                        " AND (" & TablaGrupoUsuario & ".id" & TablaPrin & " = " & IDGrupoActualAccesos & " )" & _
                        " UNION ALL SELECT      " & vbTab & "-1 ," & _
                        "  " & vbTab & "CfgCampo.idCfgCampo," & _
                        "  " & vbTab & "CfgCampo.NombreExterno," & _
                        "  " & vbTab & "0 Crear," & _
                        "  " & vbTab & "0 Modificar," & _
                        " " & vbTab & " " & vbTab & "0 AS Eliminar," & _
                        "  " & vbTab & "0 AS Ver," & _
                        "  " & vbTab & "0 AS Imprimir," & _
                        "  " & vbTab & "0 AS Exportar," & _
                        " " & vbTab & "CfgCampo.ORDEN ," & _
                        "     idCfgTipoCampo" & _
                        " FROM    CfgCampo" & _
                        " WHERE   (CfgCampo.idCfgCampoPadre = " & idPadre & ") " & _
                        " AND " & vbTab & "(CfgCampo.idCfgCampo not in (" & _
                        " " & vbTab & vbTab & vbTab & "SELECT      " & vbTab & vbTab & vbTab & vbTab & TablaGrupoUsuario & ".idCfgCampo" & _
                        " " & vbTab & vbTab & vbTab & "FROM    " & TablaGrupoUsuario & " INNER JOIN" & _
                        " " & vbTab & vbTab & vbTab & "        CfgCampo ON " & TablaGrupoUsuario & ".idCfgCampo = CfgCampo.idCfgCampo" & _
                        " " & vbTab & vbTab & vbTab & "WHERE   (CfgCampo.idCfgCampoPadre = " & idPadre & ") " & _
                        " " & vbTab & vbTab & vbTab & "AND (" & TablaGrupoUsuario & ".id" & TablaPrin & " = " & IDGrupoActualAccesos & " ) ))" & _
                        " ORDER BY idCfgTipoCampo ASC , ORDEN ASC"

            ' Rebinding replaces every row, which is why callers save and restore Bookmark around
            ' this method.
            dt = NegFichas.EjecutarSelect(SqlString, CType(1, NEGGeneral.General.tipoAcceso))
            TDBGPermisos.DataSource = dt

            ' The six permission columns get the same width and, below, the same style, so a new
            ' permission column needs its own block in each place.
            TDBGPermisos.Splits(0).DisplayColumns("Crear").Width = 60
            TDBGPermisos.Splits(0).DisplayColumns("Modificar").Width = 60
            TDBGPermisos.Splits(0).DisplayColumns("Eliminar").Width = 60
            TDBGPermisos.Splits(0).DisplayColumns("Ver").Width = 60
            TDBGPermisos.Splits(0).DisplayColumns("Imprimir").Width = 60
            TDBGPermisos.Splits(0).DisplayColumns("Exportar").Width = 60

            With TDBGPermisos
                .Columns("Crear").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Crear").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Crear").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Crear").ValueItems.AnnotatePicture = False
                .Columns("Crear").ValueItems.Translate = True
                ' Translate shows 0 and 1 as icons read from RECURSOS\IMG under the application
                ' folder. If a file is missing, reading it throws (read as a stream: libgdiplus opens a
                ' file name itself and takes no backslashes), the catch below shows the
                ' message, and the rest of the formatting is skipped.
                .Columns("Crear").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Crear").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))
                ' Only Crear cycles its value on a click; the other columns change only through
                ' the double-click handler.
                .Columns("Crear").ValueItems.CycleOnClick = True

                .Columns("Modificar").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Modificar").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Modificar").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Modificar").ValueItems.AnnotatePicture = False
                .Columns("Modificar").ValueItems.Translate = True
                .Columns("Modificar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Modificar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))

                .Columns("Eliminar").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Eliminar").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Eliminar").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Eliminar").ValueItems.AnnotatePicture = False
                .Columns("Eliminar").ValueItems.Translate = True
                .Columns("Eliminar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Eliminar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))

                .Columns("Ver").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Ver").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Ver").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Ver").ValueItems.AnnotatePicture = False
                .Columns("Ver").ValueItems.Translate = True
                .Columns("Ver").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Ver").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))

                .Columns("Imprimir").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Imprimir").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Imprimir").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Imprimir").ValueItems.AnnotatePicture = False
                .Columns("Imprimir").ValueItems.Translate = True
                .Columns("Imprimir").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Imprimir").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))

                .Columns("Exportar").ValueItems.Presentation = PresentationEnum.Normal
                .Splits(0).DisplayColumns("Exportar").Style.HorizontalAlignment = AlignHorzEnum.Center
                .Splits(0).DisplayColumns("Exportar").HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center
                .Columns("Exportar").ValueItems.AnnotatePicture = False
                .Columns("Exportar").ValueItems.Translate = True
                .Columns("Exportar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("0", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\SinPermiso.ico"))))
                .Columns("Exportar").ValueItems.Values.Add(New C1.Win.C1TrueDBGrid.ValueItem("1", Image.FromStream(IO.File.OpenRead(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\IMG\ConPermiso.ico"))))

                .Splits(0).DisplayColumns("NombreExterno").Width = 205
                ' Orden, idCfgTipoCampo, idCfgCampo and the row id in column 0 stay in the data,
                ' because the double-click handler reads them, but are hidden from view.
                .Splits(0).DisplayColumns("Orden").Visible = False
                .Splits(0).DisplayColumns("idCfgTipoCampo").Visible = False
                .Splits(0).DisplayColumns("idCfgCampo").Visible = False
                .Splits(0).DisplayColumns(0).Visible = False

                ' Highlights the single current cell, which is the one a double-click toggles.
                .MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightCell
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarDatosPermisos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a combo with every group, showing Nombre and keeping idCfgGrupo as the value. Unlike
    ''' the other loaders, errors are not caught here and reach the caller's handler.
    ''' </summary>
    Private Sub CargarGrupos(ByVal Combo As ComboBox)
        Dim dt As New DataTable
        Dim SqlSelect As String

        SqlSelect = "SELECT         idCfgGrupo,        Nombre" & _
                    " FROM CfgGrupo"

        dt = NegFichas.EjecutarSelect(SqlSelect, CType(1, NEGGeneral.General.tipoAcceso))
        ' The display and value members are set before DataSource, so the combo binds straight to
        ' the right columns.
        Combo.DisplayMember = "Nombre"
        Combo.ValueMember = "idCfgGrupo"
        Combo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Makes the chosen group current: stores its id, reloads its users, retitles the grid, and
    ''' reloads the tree children and the grid for the selected node. Nothing is reloaded when no
    ''' node is selected.
    ''' </summary>
    Private Sub cmbGruposAccesos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGruposAccesos.SelectedIndexChanged
        Try
            ' Item 0 of the row is idCfgGrupo, the first column selected in CargarGrupos.
            Dim dr As DataRowView = CType(cmbGruposAccesos.SelectedItem, DataRowView)
            IDGrupoActualAccesos = dr(0).ToString()
            ' The user list depends on IDGrupoActualAccesos, so it must be set first.
            cargarComboUsuarios(cmbUsuariosGrupoAccesos)
            TDBGPermisos.Splits(0).Caption = "Permisos para el Grupo : " & cmbGruposAccesos.Text
            If Not IsNothing(TRProgramas.SelectedNode) Then
                CargarHijosTree(TRProgramas.SelectedNode.Tag)
                CargarDatosPermisos(TRProgramas.SelectedNode.Tag)
                TRProgramas.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbGruposAccesos_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the grid to group mode: the user selector is hidden, the labels are recoloured, and
    ''' the permissions are reloaded from the group table.
    ''' </summary>
    Private Sub rbTodoElGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTodoElGrupo.CheckedChanged
        Try
            If rbTodoElGrupo.Checked Then
                cmbUsuariosGrupoAccesos.Visible = False
                lblUsuariosGrupoAccesos.Visible = False
                rbTodoElGrupo.ForeColor = Color.Black
                rbUsuario.ForeColor = Color.Gray
                TDBGPermisos.Splits(0).Caption = "Permisos para el Grupo : " & cmbGruposAccesos.Text
                ' Group mode again: the grid is reloaded from CfgRGruCam for the selected group.
                TablaGrupoUsuario = "CfgRGruCam"
                TablaPrin = "CfgGrupo"
                ' Calls the group handler directly to reload with the table names just reset. It
                ' is skipped when no group is selected, because the handler reads the selected
                ' item.
                If cmbGruposAccesos.SelectedIndex >= 0 Then cmbGruposAccesos_SelectedIndexChanged(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "rbTodoElGrupo_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a combo with the users linked to the current group through CfgRUsuGru. It shows the
    ''' Usuario column and keeps idCfgUsuario as the value.
    ''' </summary>
    Private Sub cargarComboUsuarios(ByVal Combo As ComboBox)
        Try
            Dim dt As New DataTable
            Dim SqlSelect As String

            ' The filter uses IDGrupoActualAccesos as it stands, so a group must be selected
            ' before this runs.
            SqlSelect = "SELECT * FROM   CfgRUsuGru INNER JOIN        CfgUsuario ON CfgRUsuGru.idCfgUsuario = CfgUsuario.idCfgUsuario" & _
                        " WHERE  (CfgRUsuGru.idCfgGrupo = " & IDGrupoActualAccesos & ") "

            dt = NegFichas.EjecutarSelect(SqlSelect, CType(1, NEGGeneral.General.tipoAcceso))
            Combo.DisplayMember = "Usuario"
            Combo.ValueMember = "idCfgUsuario"
            Combo.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarUsuarios", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
