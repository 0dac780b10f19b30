Imports System.Data

Partial Public Class FRMAccesos
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Campos extraidos del Diseñador
#End Region

    ''' <summary>
    ''' The person whose visible agendas are loaded and saved. It is -1 for a new user until a
    ''' person is picked.
    ''' </summary>
    Private idPersonal As Integer
    ''' <summary>
    ''' The CfgUsuario id that modify and delete act on. It is set by row focus, rellenarText and
    ''' crearUsuario.
    ''' </summary>
    Private IDUsuarioActual As Integer
    ''' <summary>
    ''' Makes KRAceptarUsuario_Click choose between insert and update.
    ''' </summary>
    Private NuevoUsuario As Boolean
    ''' <summary>
    ''' A statement buffer shared by several methods; each one assigns it before use.
    ''' </summary>
    Private SQL As String

    ''' <summary>
    ''' Returns the first column of the first matching Personal row. It returns an empty string when
    ''' no row matches, and also after showing the error when the query throws.
    ''' </summary>
    Private Function devolverPersonal(ByVal pidPersonal As Integer) As String

        Dim dtDatos As New DataTable

        Try

            SQL = " SELECT Nombre + ' ' + Apellido1 + ' ' + Apellido2 AS Personal FROM " _
                & "Personal WHERE idPersonal = " & pidPersonal & " "
            dtDatos = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasIntranet)

            If dtDatos.Rows.Count > 0 Then
                Return dtDatos.Rows(0).Item(0).ToString
            Else
                Return ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Deletes the user only when the user answers Yes, then reloads the grid. PerAgeSeg rows for
    ''' that user's person are left untouched.
    ''' </summary>
    Private Sub eliminarUsuario(ByVal pidUsuario As Integer)

        Try

            Dim msgResultado As String = MessageBox.Show("¿ Esta seguro que desea eliminar el Usuario Actual ?", _
                        "Eliminar Usuario", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Information)

            If msgResultado = vbYes Then

                NegFichas.EjecutarSQL("DELETE FROM CfgUsuario WHERE idCfgUsuario=" & pidUsuario, _
                        NEGGeneral.General.tipoAcceso.FichasExtranet)

                cargarGridUsuarios()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "KREliminarUsuario_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the focused row into the edit fields by column name. txtRepetirPass gets the stored
    ''' password, so validar's match check passes unless one of the two boxes is edited.
    ''' </summary>
    Private Sub rellenarText()

        Try

            Text_0.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idCfgUsuario").ToString
            Text_1.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "Usuario").ToString
            Text_2.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "Password").ToString
            Text_3.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idPersonal").ToString
            Text_4.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "Nick").ToString

            IDUsuarioActual = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idCfgUsuario")
            idPersonal = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idPersonal")
            txtPersonal.Text = devolverPersonal(Text_3.Text)
            txtRepetirPass.Text = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "Password").ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "rellenarText", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

''' <summary>
''' Same steps as the modify button, triggered by double-clicking a user.
''' </summary>
Private Sub GVUsuarios_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GVUsuarios.DoubleClick

        rellenarText()

        NuevoUsuario = False

        SplitContainer9.Panel2Collapsed = False


        gbUsuarios.Enabled = False

        cargarGridAgendasVisibles()
        gvAgenda.OptionsBehavior.Editable = True

        gbAgendas.Enabled = True


    End Sub

    ''' <summary>
    ''' Keeps both ids on the focused user and reloads that person's agenda grid, so the agenda box
    ''' always follows the focused row.
    ''' </summary>
    Private Sub GVUsuarios_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVUsuarios.FocusedRowChanged
        IDUsuarioActual = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idCfgUsuario")
        idPersonal = GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "idPersonal")
        gbAgendas.Text = "Agendas visibles para el usuario : " & Convert.ToString(GVUsuarios.GetRowCellValue(GVUsuarios.FocusedRowHandle, "Usuario"))
        cargarGridAgendasVisibles()
    End Sub

    ''' <summary>
    ''' Collects every missing item into one message instead of stopping at the first. Example: an
    ''' empty name plus mismatched passwords give two lines and a False result. If an exception
    ''' occurs, Resultado keeps its default of False.
    ''' </summary>
    Private Function validar() As Boolean

        Dim Mensaje As String = "Para poder continuar complete la siguiente información : " & vbNewLine
        Dim Resultado As Boolean
        Dim Estado As Boolean = True

        Try

            If Text_1.Text = "" Then
                Estado = False
                Mensaje = Mensaje & "     - Nombre de usuario." & vbNewLine
            End If
            If Text_2.Text = "" Then
                Estado = False
                Mensaje = Mensaje & "     - Contraseña de usuario." & vbNewLine
            End If
            If Text_4.Text = "" Then
                Estado = False
                Mensaje = Mensaje & "     - Nombre corto." & vbNewLine
            End If
            If Text_3.Text = "" Then
                Estado = False
                Mensaje = Mensaje & "     - Personal asociado al usuario." & vbNewLine
            End If
            If Text_2.Text <> txtRepetirPass.Text Then
                Estado = False
                Mensaje = Mensaje & "     - Las contraseñas no coinciden." & vbNewLine
            End If
            If Estado = False Then
                MessageBox.Show(Mensaje, "Completar información", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Resultado = Estado

        Catch ex As Exception
        End Try

        Return Resultado

    End Function

    ''' <summary>
    ''' Remembers the focused row handle, rebinds the grid, then restores the same handle by
    ''' position; after an add or delete, focus can land on a different user. Columns 0 and 3 are
    ''' hidden by position, and the edit panel collapses.
    ''' </summary>
    Private Sub cargarGridUsuarios()

        Dim FilaActual As Integer = GVUsuarios.FocusedRowHandle
        Dim dtUsuarios As New DataTable


        Try

            dtUsuarios = NGSql.EjecutarSelect("Select * from CFGUsuario", NEGGeneralAdvGrid.Grid.tipoAcceso.FichasExtranet)
            GCUsuarios.DataSource = dtUsuarios
            GVUsuarios.Columns(0).Visible = False
            GVUsuarios.Columns(3).Visible = False
            SplitContainer9.Panel2Collapsed = True
            GVUsuarios.FocusedRowHandle = FilaActual
            GVUsuarios.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridUsuarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Builds a comma list of the idPersonal of every CfgUsuario row except the current person's.
    ''' The grid then shows people already visible to idPersonal in PerAgeSeg as checked, and other
    ''' people tied to some user as unchecked. Example: users with persons 3, 5 and 7 and current
    ''' person 5 give 3,7.
    ''' </summary>
    Private Sub cargarGridAgendasVisibles()

        Dim dtAgendas As New DataTable
        Dim dtDatosGrid As New DataTable
        Dim Agendas As String = ""

        Try

            SQL = "SELECT idPersonal FROM CfgUsuario"

            dtAgendas = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasExtranet)
            For Each drLista As DataRow In dtAgendas.Rows
                If drLista.Item(0).ToString = idPersonal Then

                Else
                    Agendas = Agendas & drLista.Item(0).ToString & ","
                End If
            Next

            If Agendas <> "" Then
                ' Strips the trailing comma, so 3,7, becomes 3,7. An empty list becomes -1 so that
                ' the IN clause still has a value.
                Agendas = Agendas.Substring(0, Agendas.Length - 1)
            Else
                Agendas = "-1"
            End If

            SQL = "SELECT CAST (1 AS BIT) AS Seleccion, Personal.idPersonal, " & _
                  "Nombre + ' ' + Apellido1 + ' ' + Apellido2 AS Personal " & _
                  " FROM   PerAgeSeg INNER JOIN        Personal ON PerAgeSeg.idPersonalSeguridad = Personal.idPersonal" & _
                  " WHERE PerAgeSeg.idPersonal =  " & idPersonal & _
                  " UNION  " & _
                  " SELECT CAST (0 AS BIT) AS Seleccion, Personal.idPersonal, " & _
                  "Nombre + ' ' + Apellido1 + ' ' + Apellido2 AS Personal " & _
                  "FROM Personal  " & _
                  " WHERE  " & _
                  " Personal.idPersonal IN ( " & Agendas & ") AND Personal.idPersonal NOT IN (" & _
                  " SELECT Personal.idPersonal" & _
                  " FROM   PerAgeSeg INNER JOIN        Personal ON PerAgeSeg.idPersonalSeguridad = Personal.idPersonal" & _
                  " WHERE PerAgeSeg.idPersonal =  " & idPersonal & "   )"

            dtDatosGrid = NGSql.EjecutarSelect(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasIntranet)

            gcAgenda.DataSource = dtDatosGrid
            gvAgenda.Columns(1).Visible = False
            gvAgenda.BestFitColumns()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

''' <summary>
''' Replaces every PerAgeSeg row for idPersonal: first a delete, then one insert per checked grid
''' row, each with its own key from CalcularIdMaximo. The statements run one by one, so an exception
''' partway leaves the delete done and only the inserts before it written.
''' </summary>
Private Sub guardarAgendasVisibles()

    Dim i As Integer
    Dim idPeragesSeg As Integer
    Dim idPersonalVisible As Integer
    Dim Visula As Boolean = False

    Try


        SQL = "DELETE FROM PERAGESEG WHERE IDPERSONAL=" & idPersonal

        NGSql.EjecutarSQL(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasIntranet)


        For i = 0 To gvAgenda.RowCount - 1

            If CBool(gvAgenda.GetRowCellValue(i, "Seleccion")) Then

                If CInt(gvAgenda.GetRowCellValue(i, "idPersonal")) = idPersonal Then
                    Visula = True
                End If

                idPersonalVisible = gvAgenda.GetRowCellValue(i, "idPersonal")
                idPeragesSeg = NegFichas.CalcularIdMaximo("PerAgeSeg", NEGGeneral.General.tipoAcceso.FichasIntranet)
                SQL = "INSERT INTO PERAGESEG VALUES(" & idPeragesSeg & "," & idPersonal & "," & idPersonalVisible & ")"
                NGSql.EjecutarSQL(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasIntranet)

            End If
        Next

        ' The person is always kept visible to themselves; if their own row was not checked, an
        ' extra row pointing idPersonal at itself is added.
        If Visula = False Then
            idPeragesSeg = NegFichas.CalcularIdMaximo("PerAgeSeg", NEGGeneral.General.tipoAcceso.FichasIntranet)
            SQL = "INSERT INTO PERAGESEG VALUES(" & idPeragesSeg & "," & idPersonal & "," & idPersonal & ")"
            NGSql.EjecutarSQL(SQL, NEGGeneralAdvGrid.Grid.tipoAcceso.FichasIntranet)
        End If

    Catch ex As Exception
        MessageBox.Show(ex.Message, "guardarAgendasVisibles", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try

End Sub

End Class
