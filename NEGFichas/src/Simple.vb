Imports DATConSQLServer
Imports NEGGeneral
Imports CLPComboBox
Imports CLPTextBox
Imports CLPCheckBox
Imports C1.Win.C1TrueDBGrid
Imports System
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Data
Imports System.Data.SqlClient

Public Class Simple

    ''' <summary>
    ''' Every query in this class goes through this one connection, always with the acsSegu access
    ''' level.
    ''' </summary>
    Private Conexion As New ConexionSQLSERVER
    Private negocioGen As New NEGGeneral.General
    Private CadenaSQL As String
    Private _Id As Integer
    ''' <summary>
    ''' negFichas supplies the SET fragments in GrabarDatos and the combo loading in RellenarText,
    ''' while negocioGen is used only for DameNombres.
    ''' </summary>
    Private negFichas As New General

    ''' <summary>
    ''' Builds one UPDATE for record IdDatos of TablaACargar from the controls in splitCabecera's
    ''' second panel, then runs it.
    ''' </summary>
    Sub GrabarDatos(ByVal IdDatos As Long, ByVal NombreControl As String, ByVal TablaACargar As String, _
                    ByVal CampoPadre As String, ByVal splitCabecera As SplitContainer, ByVal nombreForm As String)

        Dim CC As New Object
        Dim tablas As New DataTable
        Dim msqlUpdate As String

        Try

            ' The whole table is loaded so its columns can be handed to RellenarAdodc and its
            ' first column can name the key in the WHERE clause.
            tablas = Conexion.CargarDataTable("Select * From " & TablaACargar & " ", ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu)
            msqlUpdate = "UPDATE " & TablaACargar & " SET "

            For Each CC In splitCabecera.Panel2.Controls

                If TypeOf (CC) Is TextBoxEx Then
                    If CType(CC, TextBoxEx).Tag <> "" Then
                        ' validar runs for every tagged textbox, even one whose name does not
                        ' match NombreControl.
                        CType(CC, TextBoxEx).validar()
                        ' The control name, minus its Tag and one more character, must equal
                        ' NombreControl, ignoring case. For example, "txtNombre_3" with Tag "3"
                        ' has 11 characters, keeps 9 and gives "txtNombre".
                        If (UCase(Left(CC.Name, CC.Name.Length - (CType(CC, TextBoxEx).Tag.length + 1)))) = UCase(NombreControl) Then
                            ' A "Pendiente" answer means the control adds nothing. Otherwise
                            ' RellenarAdodc is called a second time and its text is appended, so
                            ' it runs twice for each included control.
                            If negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                msqlUpdate = msqlUpdate & negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If

                    End If
                ElseIf TypeOf (CC) Is CheckBoxEx Then

                    If CType(CC, CheckBoxEx).Tag <> "" Then
                        If (UCase(Left(CC.Name, CC.Name.Length - (CType(CC, CheckBoxEx).Tag.length + 1)))) = UCase(NombreControl) Then
                            If negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                msqlUpdate = msqlUpdate & negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If
                    End If

                ElseIf TypeOf (CC) Is ComboBoxEx Then

                    ' Combos are not matched by name. Any combo with a CbBuscarEntidad
                    ' contributes.
                    If CType(CC, ComboBoxEx).CbBuscarEntidad <> "" Then
                        Dim R As String = CC.Name
                        If negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            msqlUpdate = msqlUpdate & negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If
                ElseIf TypeOf (CC) Is DateTimePicker Then
                    ' Date pickers skip the empty-Tag test used for the other controls and go
                    ' straight to the name match.
                    If (UCase(Left(CC.Name, CC.Name.Length - (CType(CC, DateTimePicker).Tag.length + 1)))) = UCase(NombreControl) Then
                        If negFichas.RellenarAdodc(tablas, CC, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            msqlUpdate = msqlUpdate & negFichas.RellenarAdodc(tablas, CC, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If


                End If
            Next

            ' Drops the final character before WHERE is added. The appended fragments must
            ' therefore end with a character that can be discarded, such as a separating comma.
            msqlUpdate = Left(msqlUpdate, msqlUpdate.Length - 1)
            ' DataColumn.Caption defaults to the column name, so the key is the table's first
            ' column. For example, id 7 on a table whose first column is idClientes gives "WHERE
            ' idClientes = 7".
            msqlUpdate = msqlUpdate & " WHERE " & tablas.Columns(0).Caption.ToString & " = " & IdDatos

            Conexion.EjecutarSQL(msqlUpdate, ConexionSQLSERVER.tipoAcceso.acsSegu)

        Catch ex As Exception

            ' The error is shown and then rethrown, so the caller still sees the failure.
            MessageBox.Show(ex.Message, "Grabar datos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Fills the controls in each split's second panel from record id of the entity named by the
    ''' form. A control's Tag is the zero-based position of its column in the entity table.
    ''' </summary>
    Public Sub RellenarText(ByVal NomForm As Form, ByVal id As Long)

        Dim Opc As Integer
        Dim tablas As New Object
        Dim myPos As Integer
        Dim nombreEntidad As String
        Dim control As New Object
        Dim con_Pos As New Object
        Dim xSplit As New SplitContainer
        Dim nombreCampo = ""
        Dim NombreBus = ""

        ' Type 0 (tipNombre.T) keeps the text before the form name's first underscore, e.g.
        ' "Clientes_F" gives "Clientes". It gives "Error" when there is no underscore.
        nombreEntidad = negocioGen.DameNombres(NomForm.Name, 0)

        Try

            ' Each top-level control of the form is cast to SplitContainer. Any other control type
            ' raises a cast error, and the handler then ends the fill.
            For Each xSplit In NomForm.Controls
                For Each con_Pos In xSplit.Panel2.Controls
                    If TypeOf (con_Pos) Is TextBoxEx Then
                        ' A textbox with a CbBuscarEntidad and an empty Tag shows a column of a
                        ' related table. Every other textbox takes the Tag branch and reads the
                        ' entity's own column.
                        If ((CType(con_Pos, TextBoxEx).CbBuscarEntidad <> "") And (CType(con_Pos, TextBoxEx).Tag = "")) Then
                            ' CbBuscarPosicion is zero-based like Tag, while syscolumns.colid
                            ' starts at 1, hence the +1. For example, position 1 selects colid 2.
                            myPos = CInt(CType(con_Pos, TextBoxEx).CbBuscarPosicion) + 1
                            NombreBus = CType(con_Pos, TextBoxEx).CbBuscarEntidad.ToString

                            CadenaSQL = " SELECT name " & _
                                        "  FROM SYSCOLUMNS " & _
                                        " WHERE COLID= " & myPos & _
                                        "  AND id = " & _
                                        " ( SELECT ID" & _
                                        "  FROM SYSOBJECTS" & _
                                        "  WHERE NAME='" & NombreBus & "')"

                            ' Rows(0) throws when the table has no column at that position, and
                            ' the handler then stops the whole fill.
                            nombreCampo = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                            ' Follows the entity's foreign key, named id plus the related table.
                            ' For example, Provincia, Clientes and id 5 read Provincia where
                            ' idProvincia equals the idProvincia of the Clientes row whose
                            ' idClientes is 5.
                            CadenaSQL = " SELECT " & nombreCampo & _
                                        "  FROM " & NombreBus & _
                                        " WHERE id" & NombreBus & " = " & _
                                        " (SELECT id" & NombreBus & _
                                        "  FROM " & nombreEntidad & _
                                        "  WHERE id" & nombreEntidad & "=" & id & ") "

                            ' The query runs again to read the value. When it returns no row, the
                            ' textbox keeps its current text.
                            If Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows.Count > 0 Then
                                CType(con_Pos, TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                            End If
                        Else

                            myPos = CInt(CType(con_Pos, TextBoxEx).Tag + 1)

                            CadenaSQL = "SELECT name" & _
                                        "  FROM SYSCOLUMNS" & _
                                        " WHERE COLID= " & myPos & _
                                        " AND id =" & _
                                        " ( SELECT ID" & _
                                        " FROM SYSOBJECTS" & _
                                        " WHERE NAME='" & nombreEntidad & "')"

                            nombreCampo = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                            CadenaSQL = " SELECT " & nombreCampo & _
                                        "  FROM " & nombreEntidad & _
                                        "  WHERE id" & nombreEntidad & "=" & id & " "

                            ' This branch has no row check, unlike the lookup branch, so a missing
                            ' record throws into the handler.
                            CType(con_Pos, TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                        End If

                    ElseIf TypeOf (con_Pos) Is ComboBoxEx Then
                        myPos = CInt(CType(con_Pos, ComboBoxEx).Tag + 1)

                        CadenaSQL = "SELECT name" & _
                                    "  FROM SYSCOLUMNS" & _
                                    " WHERE COLID= " & myPos & _
                                    " AND id =" & _
                                    " ( SELECT ID " & _
                                    "  FROM SYSOBJECTS " & _
                                    " WHERE NAME='" & nombreEntidad & "')"

                        nombreCampo = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                        CadenaSQL = " SELECT " & nombreCampo & _
                                    "   FROM " & nombreEntidad & _
                                    "  WHERE id" & nombreEntidad & "=" & id & " "

                        ' The stored field is an id. Opc takes that id, or 0 when the field is
                        ' empty, and a non-numeric text makes CInt throw.
                        CType(con_Pos, ComboBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString
                        Opc = 0
                        If CType(con_Pos, ComboBoxEx).Text.ToString <> "" Then
                            Opc = CInt(CType(con_Pos, ComboBoxEx).Text)
                        End If
                        ' The table comes from CbBuscarEntidad, and its id and description columns
                        ' are named after it. For example, Pais gives idPais and desPais.
                        negFichas.CargarCombo(CType(con_Pos, ComboBoxEx).CbBuscarEntidad.ToString, "id" & CType(con_Pos, ComboBoxEx).CbBuscarEntidad.ToString, "des" & CType(con_Pos, ComboBoxEx).CbBuscarEntidad.ToString, Opc, CType(con_Pos, ComboBoxEx), NEGGeneral.General.tipoConsulta.Texto, NEGGeneral.General.tipoAcceso.acsSegu)

                    ElseIf TypeOf (con_Pos) Is DateTimePicker Then
                        myPos = CInt(CType(con_Pos, DateTimePicker).Tag + 1)

                        CadenaSQL = "SELECT name" & _
                                    "  FROM SYSCOLUMNS" & _
                                    " WHERE COLID= " & myPos & _
                                    " AND id =" & _
                                    " ( SELECT ID" & _
                                    " FROM SYSOBJECTS" & _
                                    " WHERE NAME='" & nombreEntidad & "')"


                        nombreCampo = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                        CadenaSQL = " SELECT " & nombreCampo & _
                                    "  FROM " & nombreEntidad & _
                                    "  WHERE id" & nombreEntidad & "=" & id & " "

                        ' An empty stored value leaves the picker untouched.
                        If Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString <> "" Then
                            ' Time-only pickers are set through Text. Other pickers get Value and
                            ' are marked Checked, which ticks their check box when one is shown.
                            If CType(con_Pos, DateTimePicker).Format = DateTimePickerFormat.Time Then
                                CType(con_Pos, DateTimePicker).Text = CDate(Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString)
                            Else
                                CType(con_Pos, DateTimePicker).Value = CDate(Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString)
                                CType(con_Pos, DateTimePicker).Checked = True
                            End If

                        End If
                    ElseIf TypeOf (con_Pos) Is CheckBoxEx Then

                        myPos = CInt(CType(con_Pos, CheckBoxEx).Tag + 1)

                        CadenaSQL = "SELECT name " & _
                                    " FROM SYSCOLUMNS" & _
                                    " WHERE COLID= " & myPos & _
                                    " AND id =" & _
                                    " ( SELECT ID" & _
                                    " FROM SYSOBJECTS" & _
                                    " WHERE NAME='" & nombreEntidad & "')"


                        nombreCampo = Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0).ToString

                        CadenaSQL = " SELECT " & nombreCampo & _
                                    "  FROM " & nombreEntidad & _
                                    "  WHERE id" & nombreEntidad & "=" & id & " "

                        If Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows.Count > 0 Then
                            ' CBool turns the stored bit or number into the check state.
                            CType(con_Pos, CheckBoxEx).Checked = CBool(Conexion.CargarDataTable(CadenaSQL, ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.acsSegu).Rows(0).Item(0))
                        End If
                    End If
                Next

            Next

        Catch ex As Exception

            ' Errors are shown as information and not rethrown, so the caller is not told the fill
            ' stopped. Controls filled before the error keep their new values.
            MessageBox.Show(ex.Message, "RellenarText", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub


End Class
