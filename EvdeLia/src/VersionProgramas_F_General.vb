' Form for editing a program version entry: the user picks a program in text_1 and a version state
' in text_7, and can then describe a database field, optionally copying a column's name, type and
' length from the program database's system catalog. The program and version choice decides,
' through EstadoCajasLabelsBBDD, whether the database-field labels and boxes are visible. State 1
' shows them; states 2 and 3 hide them. The field lookup chains SysObjectsName, then SysObjectsId,
' then a catalog query, both to fill TBDGridBBDD and, on double-click, to copy the chosen row into
' text_10, text_20 and text_21. On accept or close the form either refreshes its list form or,
' when abiertoDesdeBusqueda is set, flags the calling form instead.
Imports NEGGeneral.General
Imports NEGPrilaLin.GestionDeFinanciero
Imports DevExpress.XtraGrid.Views.Grid
Imports C1.Win.C1TrueDBGrid
Imports System.Data.SqlClient

Public Class VersionProgramas_F_General

    Dim negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Only its Name is read, in the Activated handler, to decide whether abiertoDesdeBusqueda is
    ''' cleared.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Runs every query, insert, grid load and combo load in this form.
    ''' </summary>
    Dim NegFicha As New NEGFichas.General


    ''' <summary>
    ''' Marks the form named NomFormularioLlamador as opened from a search, using its concrete form
    ''' class, which is found by asking a throwaway instance of that form for its tipoFormulario.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim formularioLlamador As PREFormTabla.frmTabla

        ' The class name is the assembly name plus "." plus the DameNombres result; the instance
        ' exists only to read tipoFormulario.
        formularioLlamador = CType(
           Activator.CreateInstance(Nothing,
           My.Application.Info.AssemblyName.ToString &
           "." & negocioGeneral.DameNombres(NomFormularioLlamador, NEGGeneral.General.tipNombre.Formularios)).Unwrap(),
           PREFormTabla.frmTabla)
        ' Each tipoFormulario value maps to one form class for the cast; any other value sets no
        ' flag.
        Select Case formularioLlamador.tipoFormulario
            Case "normal"
                CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
                'Si se añaden mas formularios llamadores con diferente tipoFormulario hay que añadirlos aquí
        End Select
        ' Only the temporary instance is disposed; the open caller form stays as it is.
        formularioLlamador.Dispose()

    End Sub

#Region "Funciones Generales"
    ''' <summary>
    ''' Sets box visibility from the selected program and version: version 1 shows the
    ''' database-field boxes, 2 or 3 hide them, and no program (id 0) hides them.
    ''' </summary>
    Private Sub CargarFicha()
        ' A negative program id matches neither branch and leaves visibility unchanged.
        If text_1.SelectedItem(0) > 0 Then
            If text_7.SelectedItem(0) = 1 Then
                text_7.SelectedItem(0) = 1
                EstadoCajasLabelsBBDD(True)
            ElseIf text_7.SelectedItem(0) = 2 Then
                text_7.SelectedItem(0) = 2 ' ya tiene esta versión cerrada, no se puede modificar, solo hacer copia 
                EstadoCajasLabelsBBDD(False)
            ElseIf text_7.SelectedItem(0) = 3 Then
                text_7.SelectedItem(0) = 3 ' ya tiene esta versión cerrada, no se puede modificar, solo hacer copia 
                EstadoCajasLabelsBBDD(False)
            End If
        ElseIf text_1.SelectedItem(0) = 0 Then
            EstadoCajasLabelsBBDD(False)
        End If

    End Sub

    ''' <summary>
    ''' An existing date is kept; only an empty box gets today's date in the current culture's short
    ''' format.
    ''' </summary>
    Private Sub FechaActual()
        If text_3.Text = "" Then
            text_3.Text = Date.Today.ToShortDateString
        End If
    End Sub

    ''' <summary>
    ''' Reads NombreInterno of the CfgCampo row whose id is typed in text_18, from the database
    ''' named in the fourth column of the selected program item.
    ''' </summary>
    Private Function SysObjectsName() As String
        Dim dt As New DataTable
        Try
            ' Non-numeric text in text_18 makes CInt throw, which is caught and returns Nothing.
            dt = NegFicha.EjecutarSelect(" SELECT NombreInterno " & _
                                       " FROM [" & Me.text_1.SelectedItem(3).ToString & "].[dbo].[CfgCampo]" & _
                                       "WHERE (idCfgCampo = " & CInt(Me.text_18.Text) & ")", tipoAcceso.normal)


            ' A DBNull value leaves the result unset, so Nothing is returned; a missing row throws
            ' and also returns Nothing.
            If Not dt.Rows(0)(0) Is DBNull.Value Then
                SysObjectsName = dt.Rows(0)(0).ToString
            End If
            Return SysObjectsName
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Finds the object id for a table name in the database named in the third column of the
    ''' program item, a different column from the one SysObjectsName uses.
    ''' </summary>
    Private Function SysObjectsId(ByVal Name As String) As Integer
        Dim dt As New DataTable
        Try
            dt = NegFicha.EjecutarSelect(" SELECT id " & _
                                       " FROM [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[SysObjects] " & _
                                       " WHERE (name = '" & Replace(Name.ToString, "'", "''") & "')", tipoAcceso.normal)


            If Not dt.Rows(0)(0) Is DBNull.Value Then
                SysObjectsId = dt.Rows(0)(0)
            End If
            Return SysObjectsId
        Catch ex As Exception
            ' Nothing converts to 0 for an Integer, so any failure or DBNull yields id 0.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Re-runs the grid's catalog query without column aliases and returns the table untyped, so
    ''' callers must cast; returns Nothing on any error.
    ''' </summary>
    Private Function DtFilasTBDGridBBDD()
        Dim dt As New DataTable
        Dim DesTablaDelBBDD As String
        Dim intDesTablaDelBBDD As Integer
        Try
            DesTablaDelBBDD = SysObjectsName()
            intDesTablaDelBBDD = SysObjectsId(DesTablaDelBBDD)

            ' Result columns are 0 object id, 1 column name, 2 type name, 3 length;
            ' EnlazarDatosBBDD reads them by these positions. Columns typed sysname are excluded.
            dt = NegFicha.EjecutarSelect(" SELECT sysobjects.id, syscolumns.name, systypes.name, syscolumns.length " & _
                                          " FROM  [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[systypes] " & _
                                          " INNER JOIN [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns] " & _
                                          " ON [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[systypes].[xtype] =  [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns].[xtype] " & _
                                          " RIGHT OUTER JOIN [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects] ON [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns].[id]  = [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects].[id] " & _
                                          " WHERE  ( [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects].[id] = " & CStr(intDesTablaDelBBDD) & ") AND  NOT ( systypes.name='sysname')", tipoAcceso.normal)

            Return dt
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the TipDatoCampo id row for a type name, creating the type first when it is absent.
    ''' </summary>
    Private Function IdTipDatoCampo(ByVal DesTipDatoCampo As String) As DataTable
        Dim DTIdTipDatoCampo As New DataTable
        Try
            DTIdTipDatoCampo = NegFicha.EjecutarSelect("SELECT IDTIPDATOCAMPO FROM TIPDATOCAMPO WHERE (DESTIPDATOCAMPO = '" & Replace(DesTipDatoCampo, "'", "''") & "')", tipoAcceso.normal)
            ' For example, "nvarchar" with no row is inserted and then selected again, so the
            ' caller normally gets one row.
            If DTIdTipDatoCampo.Rows.Count <= 0 Then
                Me.InsertarTipDatoCampo(DesTipDatoCampo)
                DTIdTipDatoCampo = NegFicha.EjecutarSelect("SELECT IDTIPDATOCAMPO FROM TIPDATOCAMPO WHERE (DESTIPDATOCAMPO = '" & Replace(DesTipDatoCampo, "'", "''") & "')", tipoAcceso.normal)
            End If
            Return DTIdTipDatoCampo

        Catch ex As Exception
            ' After the message the function falls through and returns Nothing.
            MessageBox.Show(ex.Message, "IdTipDatoCampo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Sub TBDGridBBDD_DoubleClick(sender As Object, e As System.EventArgs) Handles TBDGridBBDD.DoubleClick
        EnlazarDatosBBDD()

    End Sub

    ''' <summary>
    ''' Shows the table's columns in TBDGridBBDD. The aliases only name the headers; the query must
    ''' keep the same row order as DtFilasTBDGridBBDD, because EnlazarDatosBBDD indexes that result
    ''' by the grid's row number.
    ''' </summary>
    Private Sub CargarFilasTBDGridBBDD()
        Dim DesTablaDelBBDD As String
        Dim intDesTablaDelBBDD As Integer
        Try
            DesTablaDelBBDD = SysObjectsName()
            intDesTablaDelBBDD = SysObjectsId(DesTablaDelBBDD)

            NegFicha.CargarGrid(TBDGridBBDD, " SELECT sysobjects.id, syscolumns.name AS Nombre, systypes.name AS Tipo, syscolumns.length AS Longitud" & _
                                          " FROM  [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[systypes] " & _
                                          " INNER JOIN [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns] " & _
                                          " ON [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[systypes].[xtype] =  [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns].[xtype] " & _
                                          " RIGHT OUTER JOIN [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects] ON [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[syscolumns].[id]  = [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects].[id] " & _
                                          " WHERE  ( [" & Me.text_1.SelectedItem(2).ToString & "].[dbo].[sysobjects].[id] = " & CStr(intDesTablaDelBBDD) & ") AND  NOT ( systypes.name='sysname')", tipoConsulta.grid, tipoAcceso.normal, 0, "", False)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarFilasTBDGridBBDD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Shows or hides every label and input tied to the database-field description, together with
    ''' RSBBDD and the table search button.
    ''' </summary>
    Private Sub EstadoCajasLabelsBBDD(ByVal estado As Boolean)
        lblbbdd_1.Visible = estado
        lblbbdd_2.Visible = estado
        lblbbdd_3.Visible = estado
        lblbbdd_4.Visible = estado
        lblbbdd_5.Visible = estado
        lblbbdd_6.Visible = estado
        lblbbdd_7.Visible = estado
        lblbbdd_8.Visible = estado

        text_8.Visible = estado
        text_9.Visible = estado
        text_10.Visible = estado
        text_11.Visible = estado
        text_18.Visible = estado
        text_19.Visible = estado
        text_20.Visible = estado
        text_21.Visible = estado
        text_22.Visible = estado


        RSBBDD.Visible = estado
        BtnBuscarBBDD.Visible = estado

        ' The caption is reset on both show and hide.
        text_22.Text = "Permitir Valores Nulos"

    End Sub

    ''' <summary>
    ''' Adds a type description with its id taken from CalcularIdMaximo. Errors are only shown, so
    ''' IdTipDatoCampo's second select can still come back empty.
    ''' </summary>
    Private Sub InsertarTipDatoCampo(ByVal DesTipDatoCampo As String)
        Try


            NegFicha.EjecutarSelect(" INSERT INTO TipDatoCampo (idTipDatoCampo,DesTipDatoCampo) VALUES ( " & NegFicha.CalcularIdMaximo("TipDatoCampo", tipoAcceso.normal) & ",'" & Replace(DesTipDatoCampo, "'", "''") & "')", tipoAcceso.normal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarTipDatoCampo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the name, type and length of the current grid row into text_10, text_20 and text_21.
    ''' </summary>
    Private Sub EnlazarDatosBBDD()
        Dim DesTablaBBDD As New DataTable
        Dim DTBuscarIDTipDatoCampo As New DataTable
        Dim intDesTablaBBDD As Integer

        ' A negative Row means there is no current row, so nothing is copied.
        If Not TBDGridBBDD.Row < 0 Then
            intDesTablaBBDD = CInt(TBDGridBBDD.Columns(0).CellText(TBDGridBBDD.Row))
            DesTablaBBDD = CType(DtFilasTBDGridBBDD(), DataTable)

            ' Checks that the fresh query still refers to the grid's table before using the grid
            ' row number as an index. For example, if grid row 3 shows object id 12345 and the new
            ' table's first id is 12345, row 3 of the new table supplies the values.
            If DesTablaBBDD.Rows(0)(0) = intDesTablaBBDD Then
                text_10.Text = DesTablaBBDD.Rows(TBDGridBBDD.Row)(1).ToString
                DTBuscarIDTipDatoCampo = IdTipDatoCampo(DesTablaBBDD.Rows(TBDGridBBDD.Row)(2).ToString) ' la utilizamos para saber el ID de DesTipDatoCampo
                ' The type name is turned into its TipDatoCampo id so the combo selects that type.
                text_20.SelectedValue = DTBuscarIDTipDatoCampo.Rows(0)(0)
                text_21.Text = DesTablaBBDD.Rows(TBDGridBBDD.Row)(3).ToString
            End If
        End If

    End Sub
#End Region

#Region "Eventos"

    Private Sub text_9_SelectedIndexChanged_1(sender As Object, e As System.EventArgs) Handles text_9.SelectedIndexChanged

        ' Any positive id renames the field-name label with the item's description.
        If Me.text_9.SelectedItem(0) > 0 Then
            lblbbdd_3.Text = "Nombre Campo " & Me.text_9.SelectedItem(1).ToString & ""
        End If

        ' Id 2, the modify option by its message, exposes the column grid and its button; any
        ' other id hides both.
        If Me.text_9.SelectedItem(0) = 2 Then
            MessageBox.Show("Al seleccionar la opción de modificar puede ver los campos que contiene la tabla que has elegido haciendo " & _
                          vbNewLine & "clik en el botón 'Ver Campos Caja' y si hace doble click en el tbdgrid nos cargar el nombre y su tipo en las respectivas cajas", " Nota Informativa ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TBDGridBBDD.Visible = True
            BtnCamposTabla.Visible = True
        Else
            BtnCamposTabla.Visible = False
            TBDGridBBDD.Visible = False

        End If

    End Sub

    Private Sub BtnBuscarBBDD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarBBDD.Click
        Dim frm As PREHerramientaBuscar.FRMBuscar
        Dim strSQL As String
        ' Id 0 means no program is chosen, so the search is refused.
        If Me.text_1.SelectedItem(0) = 0 Then ' Para ver que el combo no este a 0
            MessageBox.Show("Antes de Escoger la tabla de la BBDD debes escoger la BBDD", " Buscar Tabla ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else


            ' Clears the grid's column layout before searching a new table.
            TBDGridBBDD.ClearFields()

            strSQL = "EXEC PBuscar_tablaBBDD 0,'" & Me.text_1.SelectedItem(3).ToString & "'"

            ' The search form gets the button Tag as both title and key, the split container, the
            ' user's security data and id from MenuMdi, and the selected program id.
            frm = New PREHerramientaBuscar.FRMBuscar(Me.BtnBuscarBBDD.Tag.ToString, Me.SplitContainer1, Me.BtnBuscarBBDD.Tag.ToString, My.Forms.MenuMdi.dtSeguridadUsuario, My.Forms.MenuMdi.idUsuario, False, CInt(Me.text_1.SelectedItem(0)), Nothing)

            negocioGeneral.AbrirVentana(frm, Me, NEGGeneral.General.tipoFormulario.fichaNoDock)

        End If

    End Sub

    Private Sub BtnCamposTabla_Click(sender As Object, e As System.EventArgs) Handles BtnCamposTabla.Click
        ' Text_19 must hold the chosen table before its columns can be listed.
        If text_19.Text = "" Then
            MessageBox.Show("Seleccione antes la tabla para poder cargar sus respectivos campos", "Buscar BBDD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TBDGridBBDD.Visible = True
            CargarFilasTBDGridBBDD()

        End If
    End Sub

    ''' <summary>
    ''' The boxes' visibility is set before the date default is filled.
    ''' </summary>
    Private Sub VersionProgramas_F_General_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CargarFicha()
        FechaActual()
    End Sub

    Private Sub VersionProgramas_F_General_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated

        ' The flag is cleared only when ultimoBoton has a name; otherwise it survives later
        ' activations.
        If abiertoDesdeBusqueda = True And Not ultimoBoton.Name = "" Then
            abiertoDesdeBusqueda = False
        End If

    End Sub

    Private Sub TBtnAceptar_Click2(sender As System.Object, e As System.EventArgs) Handles TBtnAceptar.Click
        If abiertoDesdeBusqueda = False Then
            ' The list form's name is derived from this form's Name through DameNombres.
            CType(My.Application.OpenForms(negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Formularios)), PREFormTabla.frmTabla).RefrescarGrid()
        Else
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click2(sender As System.Object, e As System.EventArgs) Handles TBtnCerrar.Click
        ' Closing never refreshes the list form, unlike accepting.
        If abiertoDesdeBusqueda Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub


    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim id As String
        Dim des As String
        Dim combo As New CLPComboBox.ComboBoxEx
        Dim SQL As String

        ' The combo that opened the menu supplies the entity name through CbBuscarEntidad.
        Dim namecombo As String = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        ' The key and description column names are built from the entity name: an entity X gives
        ' idX and desX.
        id = "id" + namecombo
        des = "des" + namecombo
        combo = CType(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        SQL = "SELECT *  FROM " & namecombo & ""
        Select Case e.ClickedItem.Name

            ' Only the "new" item is handled; other menu items do nothing.
            Case "NuevoMenuItem"
                Dim formulario As New PreFormTablaTipo.FormTablaTipo(namecombo, Me.Width, Me.Height, Me.Top)
                formulario.ShowInTaskbar = False
                formulario.Dock = DockStyle.Fill
                formulario.Owner = Me
                ' The dialog is modal, so the combo reload below runs after it closes and picks up
                ' any added entries.
                formulario.ShowDialog()
                formulario.Dispose()
                NegFicha.CargarCombo(namecombo, id, des, 0, combo, tipoConsulta.grid, tipoAcceso.normal)

        End Select
    End Sub


    Private Sub Programa_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles text_1.SelectedIndexChanged
        ' Only program ids 1 and 2 copy the item's second and third columns; other ids leave
        ' text_2 and text_5 unchanged.
        Select Case Me.text_1.SelectedItem(0)
            Case 1
                Me.text_2.Text = Me.text_1.SelectedItem(1).ToString
                Me.text_5.Text = Me.text_1.SelectedItem(2).ToString
            Case 2
                Me.text_2.Text = Me.text_1.SelectedItem(1).ToString
                Me.text_5.Text = Me.text_1.SelectedItem(2).ToString
        End Select
    End Sub

    Private Sub text_8_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        ' An id of 1 or more shows the database-field boxes; 0 leaves them as they are.
        If Me.text_8.SelectedItem(0) >= 1 Then
            EstadoCajasLabelsBBDD(True)
        End If
    End Sub

    Private Sub text_9_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        ' Only warns; the selection made in text_9 is kept.
        If Me.text_8.SelectedItem(0) = 0 Then
            MessageBox.Show("Antes de escoger el estado de BBDD debes escoger el Tipo BBDD ", "Estado BBDD ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same visibility rules as CargarFicha, but also tells the user when the version
    ''' or program is missing.
    ''' </summary>
    Private Sub BtnCargarCajas_Click(sender As Object, e As System.EventArgs) Handles BtnCargarCajas.Click
        If Me.text_1.SelectedItem(0) > 0 Then
            Select Case Me.text_7.SelectedItem(0)
                Case 1
                    EstadoCajasLabelsBBDD(True)
                Case 2
                    EstadoCajasLabelsBBDD(False)
                Case 3
                    EstadoCajasLabelsBBDD(False)
                Case 0
                    MessageBox.Show("Debés escoger la Versión del Programa para poder realizar un acción", "Ver", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        Else
            ' A negative program id gets no message.
            If Me.text_1.SelectedItem(0) = 0 Then
                MessageBox.Show("Antes de Escoger que cambios y sobre que elementos vas a realizar debes, escoger la Versión del Programa ", " Versión Programas ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
    End Sub

    Private Sub CargarProcedimiento()

    End Sub
#End Region

End Class
