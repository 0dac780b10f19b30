Option Explicit On

Imports DATConSQLServer.ConexionSQLSERVER
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class Financiero

    ''' <summary>
    ''' Data-access object used for direct loads and executes and for the parameterized lookup in
    ''' PrecioCntFacturable; its parameter collection lives on this instance, so a parameter added
    ''' for one statement stays until it is cleared.
    ''' </summary>
    Dim Conexion As New DATConSQLServer.ConexionSQLSERVER
    ''' <summary>
    ''' Used only by RellenarText, to turn the form's name into the name of the table whose record
    ''' it edits.
    ''' </summary>
    Dim negocioGen As New NEGGeneral.General

#Region "Variables"
    ''' <summary>
    ''' Scratch buffer shared by most methods below; each assigns a complete statement before
    ''' running it, so its value between calls means nothing and no method may rely on another's
    ''' text.
    ''' </summary>
    Dim CadenaSQL As String
    ''' <summary>
    ''' Business helper behind most queries here: selects, statements, id generation, combo filling,
    ''' field-fragment building for GrabarDatos and the counter prefix/suffix formatting used by
    ''' ValidarContador.
    ''' </summary>
    Dim negocioFichas As New NEGFichas.General
    ''' <summary>
    ''' Decimal places for purchase and sale amounts; both start at 2 and are replaced by the
    ''' constructor from CfgEmpresa, then read by CalcularLineaFinanciero to choose the redondeo
    ''' precision.
    ''' </summary>
    Dim decCompra As Integer = 2
    Dim decVenta As Integer = 2
    ''' <summary>
    ''' Set by ComprobarEnlazarFormaCondicionPago and read by EnlazarFormaCondicionPago; True means
    ''' the last check found no payment data, so the later call skips its warning dialog.
    ''' </summary>
    Dim SinFilas As Boolean


#End Region
    ''' <summary>
    ''' Several members share a value (VENTAS, Cliente, FaVenta, Presupuesto and Pedido are all 0;
    ''' COMPRAS and Proveedor are 1), so a Select Case on this type cannot tell them apart: Cliente
    ''' picks the sales branch and Proveedor the purchase branch.
    ''' </summary>
    Enum Entidad
        VENTAS = 0
        COMPRAS = 1
        Cliente = 0
        Proveedor = 1
        FaVenta = 0
        Presupuesto = 0
        Pedido = 0
    End Enum

    ''' <summary>
    ''' Loads the company's sale and purchase decimal counts once per instance; any failure leaves
    ''' the defaults of 2 in place, so the object is always usable.
    ''' </summary>
    Sub New()
        Dim dtblDec As DataTable
        Try
            dtblDec = New DataTable

            ' DecimalesVenta is read first and DecimalesCompra second; the positional
            ' Item(0)/Item(1) reads below depend on this column order.
            Me.CadenaSQL = "SELECT DecimalesVenta,DecimalesCompra FROM CfgEmpresa"
            dtblDec = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
            ' Only a single configuration row is trusted; zero or several rows keep the defaults.
            If dtblDec.Rows.Count = 1 Then
                ' If either value is blank the constructor returns without changing either field,
                ' so both stay at 2 even if the other value was set.
                If dtblDec.Rows(0).Item(0).ToString = "" Or dtblDec.Rows(0).Item(1).ToString = "" Then
                    Exit Sub
                End If
                If dtblDec.Rows(0).Item(0) Is DBNull.Value Or dtblDec.Rows(0).Item(1).ToString Is DBNull.Value Then
                    Exit Sub
                End If

                ' CInt rounds a fractional value to the nearest integer and throws on non-numeric
                ' text, which the handler below catches.
                decVenta = CInt(dtblDec.Rows(0).Item(0))
                decCompra = CInt(dtblDec.Rows(0).Item(1))
            End If
        Catch ex As Exception
            ' The error is only shown; construction completes and the decimal fields keep whatever
            ' they held before the failure.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one UPDATE for TablaACargar from the editable controls of the header split panel and
    ''' the financial panel, then runs it against the row whose key equals IdDatos. Returns True
    ''' only after the statement ran; any exception shows a dialog and the function returns the
    ''' Boolean default, False.
    ''' </summary>
    Function GrabarDatos(ByVal IdDatos As Long, ByVal NombreControl As String, ByVal TablaACargar As String, ByVal CampoPadre As String, ByVal splitCabecera As SplitContainer, ByVal nombreForm As String, ByVal panelCamposFinancieros As Panel) As Boolean
        'anexo
        Dim objeto As New Object
        Dim Tabla, cadena, campo, nombreCampo As String
        Dim Cadenacompleta(4) As String
        Dim DtblCampos As New DataTable

        Try

            ' The whole table is loaded so its schema can be handed to RellenarAdodc for each
            ' control and so the first column's caption can serve as the key in the WHERE clause.
            DtblCampos = Conexion.CargarDataTable("Select * From " & TablaACargar & " ", tipoConsulta.Texto, tipoAcceso.SoloLectura)

            ' Every fragment returned by RellenarAdodc is appended to this text in control order;
            ' the trailing character is trimmed at the end.
            cadena = "UPDATE " & TablaACargar & " SET "


            '*** BUSCAR EN LAS SPLIT

            For Each objeto In splitCabecera.Panel2.Controls

                ' Text boxes take part only when they carry a Tag, and they are validated before
                ' their value is read, so formatting done by validar is what gets saved.
                If TypeOf objeto Is CLPTextBox.TextBoxEx Then
                    If CType(objeto, Control).Tag <> "" Then
                        CType(objeto, CLPTextBox.TextBoxEx).validar()
                        ' The control name minus the Tag and one separator character must equal
                        ' NombreControl, ignoring case. Example: Name "txtCliente_3" with Tag "3"
                        ' gives 12 - (1 + 1) = 10 characters, "txtCliente", which matches
                        ' NombreControl "TXTCLIENTE".
                        If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, CLPTextBox.TextBoxEx)).Tag.length + 1))) = UCase(NombreControl) Then
                            ' RellenarAdodc returning "Pendiente" means the control contributes
                            ' nothing; it is called once for this test and again for the text
                            ' appended, so any work it does happens twice per control.
                            If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If
                    End If
                ElseIf TypeOf objeto Is CLPCheckBox.CheckBoxEx Then
                    If CType(objeto, Control).Tag <> "" Then
                        If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, CLPCheckBox.CheckBoxEx)).Tag.length + 1))) = UCase(NombreControl) Then
                            If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If
                    End If

                ElseIf TypeOf objeto Is CLPComboBox.ComboBoxEx Then
                    ' Combo boxes are chosen by having a lookup entity, not by the name-prefix
                    ' rule applied to the other control types.
                    If CType(objeto, CLPComboBox.ComboBoxEx).CbBuscarEntidad <> "" Then
                        campo = objeto.Name
                        If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If

                ElseIf TypeOf objeto Is DateTimePicker Then
                    ' Date pickers skip the Tag check and go straight to the name-prefix rule, so
                    ' each one here must carry a Tag.
                    If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, DateTimePicker)).Tag.length + 1))) = UCase(NombreControl) Then
                        If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If

                End If

            Next

            '*** BUSCAR EN PANEL DE DATOS FINANCIEROS
            For Each objeto In panelCamposFinancieros.Controls

                ' Same selection rules as the header loop, applied to the financial panel; its
                ' fragments follow the header's in the statement.
                If TypeOf objeto Is CLPTextBox.TextBoxEx Then
                    If CType(objeto, Control).Tag <> "" Then
                        CType(objeto, CLPTextBox.TextBoxEx).validar()
                        If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, CLPTextBox.TextBoxEx)).Tag.length + 1))) = UCase(NombreControl) Then
                            If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If
                        End If
                    End If
                ElseIf TypeOf objeto Is CLPCheckBox.CheckBoxEx Then
                    If CType(objeto, Control).Tag <> "" Then
                        If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, CLPCheckBox.CheckBoxEx)).Tag.length + 1))) = UCase(NombreControl) Then

                            If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                                cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                            End If

                        End If
                    End If
                ElseIf TypeOf objeto Is CLPComboBox.ComboBoxEx Then
                    If CType(objeto, CLPComboBox.ComboBoxEx).CbBuscarEntidad <> "" Then
                        campo = objeto.Name
                        If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If
                ElseIf TypeOf objeto Is DateTimePicker Then
                    If UCase(Left(objeto.Name, objeto.Name.Length - ((CType(objeto, DateTimePicker)).Tag.length + 1))) = UCase(NombreControl) Then
                        If negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm, TablaACargar, CampoPadre, IdDatos) <> "Pendiente" Then
                            cadena &= negocioFichas.RellenarAdodc(DtblCampos, objeto, nombreForm.ToString, TablaACargar, CampoPadre, IdDatos)
                        End If
                    End If

                End If

            Next

            ' Drops the last character of the built SET list so that nothing trails the final
            ' assignment before the WHERE clause.
            cadena = Left(cadena, cadena.Length - 1)
            ' The key column is whatever column is first in TablaACargar, compared with IdDatos as
            ' a plain number.
            cadena &= " WHERE " & DtblCampos.Columns(0).Caption.ToString & " = " & CStr(IdDatos)
            Conexion.EjecutarSQL(cadena, tipoAcceso.SoloLectura)
            Return True

        Catch ex As Exception
            ' On failure the dialog result is not inspected; the function ends and returns False.
            MessageBox.Show(ex.Message, "Grabar datos", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Fills the edit controls of a form from the record with key id in the form's table, then does
    ''' the same for the financial panel. Every value is found by column position: the control's Tag
    ''' (or lookup position) is turned into a column name through SYSCOLUMNS, then that column is
    ''' read. Returns True when all controls were filled, False on the first exception, with no
    ''' message.
    ''' </summary>
    Function RellenarText(ByVal NomForm As Form, ByVal id As Long, ByVal splitPanelFinanciero As SplitContainer) As Boolean

        Dim Nombres(2) As String
        Dim numColm, idCombo As Integer
        Dim fila As Object = New Object
        Dim ob As Object = New Object

        Dim i As Object = New Object
        Dim Tabla, NomSplit As String
        Dim colum As Integer
        Dim sp As New SplitContainer
        Dim sp2 As New SplitContainer
        Dim sp3 As New SplitContainer
        Dim p As Object

        ' Tabla names both the table read and, prefixed with "id", its key column, so a form
        ' resolved to "FaVenta" is read by idFaVenta.
        Tabla = negocioGen.DameNombres(NomForm.Name, NEGGeneral.General.tipNombre.Tabla)

        p = New Object
        Dim objeto As New Panel
        Try

            ' Walks three levels of nested SplitContainers; every control visited at each level
            ' must be a SplitContainer, because the loop variables are typed that way and any
            ' other control raises an exception that ends the method with False.
            For Each sp In NomForm.Controls
                For Each sp2 In sp.Panel2.Controls
                    For Each sp3 In sp2.Panel1.Controls
                        ' Only the panel named "SplitContainer4" holds the header controls filled
                        ' here.
                        If sp3.Name = "SplitContainer4" Then

                            For Each fila In sp3.Panel2.Controls
                                If TypeOf fila Is CLPTextBox.TextBoxEx Then
                                    ' A text box with a lookup entity and no Tag shows a
                                    ' description from another table, reached through the foreign
                                    ' key stored in Tabla.
                                    If (CType(fila, CLPTextBox.TextBoxEx).CbBuscarEntidad <> "") And CType(fila, Control).Tag = "" Then
                                        ' SYSCOLUMNS numbers columns from 1 while CbBuscarPosicion
                                        ' counts from 0, so position 2 becomes COLID 3.
                                        idCombo = CType(fila, CLPTextBox.TextBoxEx).CbBuscarPosicion + 1
                                        Nombres(2) = CType(fila, CLPTextBox.TextBoxEx).CbBuscarEntidad.ToString
                                        Me.CadenaSQL = " SELECT name " & _
                                               "  FROM SYSCOLUMNS " & _
                                               " WHERE COLID= " & idCombo & _
                                               "  AND id = " & _
                                               " ( SELECT ID " & _
                                               " FROM SYSOBJECTS " & _
                                               " WHERE NAME='" & Nombres(2) & "')"

                                        ' Takes the first column of the first row; if no such
                                        ' column exists the indexer throws and the method returns
                                        ' False.
                                        Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString


                                        ' A column starting with "IDTIP" is a type foreign key.
                                        ' Example: "idTipBanco" loses its first two characters to
                                        ' give table "TipBanco" and description column
                                        ' "DesTipBanco".
                                        If Left(Nombres(1), 5).ToUpper = "IDTIP" Then
                                            Nombres(1) = Right(Nombres(1), Nombres(1).Length - 2)
                                            Nombres(2) = Nombres(1)
                                            Nombres(1) = "Des" & Nombres(1)
                                        End If

                                        ' Reads the description through the key held in the main
                                        ' record. Example: SELECT DesTipBanco FROM TipBanco WHERE
                                        ' idTipBanco = (SELECT idTipBanco FROM Tabla WHERE idTabla
                                        ' = id).
                                        Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                        "  FROM " & Nombres(2) & _
                                                        " WHERE id" & Nombres(2) & " = " & _
                                                        " (SELECT id" & Nombres(2) & _
                                                        "  FROM " & Tabla & _
                                                        "  WHERE id" & Tabla & "=" & id & ") "

                                        ' The lookup may find nothing, in which case the text box
                                        ' keeps its current text.
                                        If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura).Rows.Count > 0 Then
                                            CType(fila, CLPTextBox.TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString
                                        End If
                                    ElseIf CType(fila, Control).Tag <> "" Then
                                        ' The Tag holds the zero-based column position as text;
                                        ' late-bound addition turns "3" + 1 into 4, the COLID of
                                        ' the fourth column.
                                        idCombo = CInt(CType(fila, Control).Tag + 1)

                                        ' The column name is found by position inside Tabla
                                        ' itself, so Tag values must follow the table's physical
                                        ' column order.
                                        Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                                        "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                                        Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                        ' Reads that single column of the record; a missing record
                                        ' makes the (0)(0) index throw and ends the method with
                                        ' False.
                                        Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                     "  FROM " & Tabla & _
                                                     "  WHERE id" & Tabla & "=" & id & " "

                                        CType(fila, CLPTextBox.TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString
                                    End If

                                ElseIf TypeOf fila Is CLPComboBox.ComboBoxEx Then
                                    ' Combo boxes store a foreign-key id; its text is converted to
                                    ' the integer passed to CargarCombo as the value to select.
                                    idCombo = CInt(CType(fila, Control).Tag + 1)

                                    Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                                   "( SELECT ID   FROM SYSOBJECTS  WHERE NAME='" & Tabla & "')"

                                    Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                    Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                "   FROM " & Tabla & _
                                                "  WHERE id" & Tabla & "=" & id & " "

                                    ' The stored id is first written as the combo's text only to
                                    ' be parsed below; CargarCombo then fills the list.
                                    CType(fila, ComboBox).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                    ' colum is not reset between controls, so a combo whose stored
                                    ' value is empty passes the id left by the previous combo (0
                                    ' if none came before).
                                    If CType(fila, ComboBox).Text.ToString <> "" Then
                                        colum = CInt(CType(fila, ComboBox).Text)
                                    End If

                                    ' The list source follows a naming rule: entity table E, key
                                    ' column "idE", description column "desE".
                                    negocioFichas.CargarCombo(CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "id" & CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "des" & CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, colum, CType(fila, CLPComboBox.ComboBoxEx), NEGGeneral.General.tipoConsulta.Texto, NEGGeneral.General.tipoAcceso.SoloLectura)

                                ElseIf TypeOf fila Is DateTimePicker Then

                                    ' Date pickers are filled only when the stored value is
                                    ' non-empty, so a null date leaves the control as it was.
                                    idCombo = CInt(CType(fila, Control).Tag + 1)

                                    Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                                    "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                                    Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                    Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                   "  FROM " & Tabla & _
                                                   "  WHERE id" & Tabla & "=" & id & " "

                                    If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString <> "" Then
                                        ' Time-only pickers take the value through Text; date
                                        ' pickers set Value and are marked Checked so the shown
                                        ' date counts as set.
                                        If CType(fila, DateTimePicker).Format = DateTimePickerFormat.Time Then
                                            CType(fila, DateTimePicker).Text = CStr(CDate(Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString))
                                        Else
                                            CType(fila, DateTimePicker).Value = CDate(Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString)
                                            CType(fila, DateTimePicker).Checked = True
                                        End If
                                    End If
                                ElseIf TypeOf fila Is CLPCheckBox.CheckBoxEx Then
                                    ' The value is cast to Boolean through CBool; a null stored
                                    ' value makes CBool throw and ends the method with False.
                                    idCombo = CInt(CType(fila, Control).Tag + 1)

                                    Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                                   "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                                    Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                    Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                 "  FROM " & Tabla & _
                                                 "  WHERE id" & Tabla & "=" & id & " "
                                    If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura).Rows.Count > 0 Then
                                        ' The check box is handled through the Janus UICheckBox
                                        ' type to set Checked.
                                        CType(fila, Janus.Windows.EditControls.UICheckBox).Checked = CBool(Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0))
                                    End If

                                End If
                            Next

                        End If
                        ' Leaves the innermost loop after its first control, so only the first
                        ' child of each second-level panel is ever compared with
                        ' "SplitContainer4".
                        Exit For
                    Next
                Next
            Next

            'Rellenar panel financiero

            For Each p In splitPanelFinanciero.Panel2.Controls
                ' Only the child named "Panel1" of the financial split's second panel holds the
                ' financial controls.
                If p.Name = "Panel1" Then
                    For Each fila In p.Controls
                        If TypeOf fila Is CLPTextBox.TextBoxEx Then
                            ' Same entity lookup as the header section; the rule is repeated for
                            ' the financial controls.
                            If (CType(fila, CLPTextBox.TextBoxEx).CbBuscarEntidad <> "") And CType(fila, Control).Tag = "" Then
                                idCombo = CType(fila, CLPTextBox.TextBoxEx).CbBuscarPosicion + 1
                                Nombres(2) = CType(fila, CLPTextBox.TextBoxEx).CbBuscarEntidad.ToString
                                Me.CadenaSQL = " SELECT name " & _
                                       "  FROM SYSCOLUMNS " & _
                                       " WHERE COLID= " & idCombo & _
                                       "  AND id = " & _
                                       " ( SELECT ID " & _
                                       " FROM SYSOBJECTS " & _
                                       " WHERE NAME='" & Nombres(2) & "')"

                                Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                                "  FROM " & Nombres(2) & _
                                                " WHERE id" & Nombres(2) & " = " & _
                                                " (SELECT id" & Nombres(2) & _
                                                "  FROM " & Tabla & _
                                                "  WHERE id" & Tabla & "=" & id & ") "

                                If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura).Rows.Count > 0 Then
                                    CType(fila, CLPTextBox.TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString
                                End If
                            Else
                                ' Unlike the header section, every remaining text box here goes
                                ' through the Tag path, so each needs a numeric Tag or the
                                ' conversion throws and the method returns False.
                                idCombo = CInt(CType(fila, Control).Tag + 1)

                                Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                                "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                                Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                                Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                             "  FROM " & Tabla & _
                                             "  WHERE id" & Tabla & "=" & id & " "

                                CType(fila, CLPTextBox.TextBoxEx).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString
                            End If

                        ElseIf TypeOf fila Is CLPComboBox.ComboBoxEx Then
                            ' Combo handling matches the header section, including the
                            ' carried-over colum value when the stored text is empty.
                            idCombo = CInt(CType(fila, Control).Tag + 1)

                            Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                                           "( SELECT ID   FROM SYSOBJECTS  WHERE NAME='" & Tabla & "')"

                            Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                            Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                        "   FROM " & Tabla & _
                                        "  WHERE id" & Tabla & "=" & id & " "

                            CType(fila, ComboBox).Text = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                            If CType(fila, ComboBox).Text.ToString <> "" Then
                                colum = CInt(CType(fila, ComboBox).Text)
                            End If

                            negocioFichas.CargarCombo(CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "id" & CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, "des" & CType(fila, CLPComboBox.ComboBoxEx).CbBuscarEntidad.ToString, colum, CType(fila, CLPComboBox.ComboBoxEx), NEGGeneral.General.tipoConsulta.Texto, NEGGeneral.General.tipoAcceso.SoloLectura)

                        ElseIf TypeOf fila Is DateTimePicker Then

                            ' Financial date pickers get their Value set but are not marked
                            ' Checked, unlike header date pickers.
                            idCombo = CInt(CType(fila, Control).Tag + 1)

                            Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                            "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                            Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                            Me.CadenaSQL = " SELECT " & Nombres(1) & _
                           "  FROM " & Tabla & _
                           "  WHERE id" & Tabla & "=" & id & " "

                            If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString <> "" Then
                                CType(fila, DateTimePicker).Value = CDate(Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString)
                            End If

                        ElseIf TypeOf fila Is CLPCheckBox.CheckBoxEx Then
                            ' Check box handling matches the header section, reading the value
                            ' through CBool.
                            idCombo = CInt(CType(fila, Control).Tag + 1)

                            Me.CadenaSQL = "SELECT name  FROM SYSCOLUMNS WHERE COLID= " & idCombo & " AND id = " & _
                            "( SELECT ID FROM SYSOBJECTS WHERE NAME='" & Tabla & "')"

                            Nombres(1) = Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0).ToString

                            Me.CadenaSQL = " SELECT " & Nombres(1) & _
                                         "  FROM " & Tabla & _
                                         "  WHERE id" & Tabla & "=" & id & " "

                            If Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura).Rows.Count > 0 Then
                                CType(fila, Janus.Windows.EditControls.UICheckBox).Checked = CBool(Conexion.CargarDataTable(CadenaSQL, tipoConsulta.Texto, tipoAcceso.SoloLectura)(0)(0))
                            End If

                        End If
                    Next
                End If
            Next
            'fin relleno panel financiero

            RellenarText = True
        Catch ex As Exception

            ' Any exception, from a missing column, an empty result or a bad conversion, ends
            ' filling at that control; controls already filled keep their new values.
            RellenarText = False
        End Try

        Return RellenarText
    End Function

#Region "VENTAS"
#Region "FACTURA DE VENTAS"

    ''' <summary>
    ''' Sums the Total of every line belonging to one document. Example: lines with Total 10.5, NULL
    ''' and 4 give 14.5, since ISNULL turns the NULL into 0.
    ''' </summary>
    Function CalcularSubTotalFactura(ByVal pNombreTablaPrincipal As String, ByVal pNombreTablaRel As String, ByVal pidTablaPrincipal As Integer) As Double
        Dim itblResultado As DataTable

        Try
            ' The line table's foreign key is "id" plus the main table's name, so
            ' pNombreTablaPrincipal "FaVenta" filters on idFaVenta; HAVING keeps only the group
            ' for the requested id.
            itblResultado = negocioFichas.EjecutarSelect(" SELECT SUM(isnull(Total,0)) AS SubTotal  FROM   " & pNombreTablaRel & _
                        "  GROUP BY id" & pNombreTablaPrincipal & _
                        "  HAVING (id" & pNombreTablaPrincipal & " = " & pidTablaPrincipal & ") ", NEGGeneral.General.tipoAcceso.SoloLectura)

            ' With no lines the query returns no group, and the function returns the Double
            ' default 0.
            If itblResultado.Rows.Count > 0 Then
                CalcularSubTotalFactura = CDbl(itblResultado.Rows(0).Item(0))
                Exit Function
            End If

        Catch ex As Exception
            ' After the dialog the function returns 0 whatever button is pressed.
            MessageBox.Show(ex.Message, "CalcularSubTotalFactura", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Same grouping as CalcularSubTotalFactura, summing the IvaEuros of the lines instead; no
    ''' lines or an error gives 0.
    ''' </summary>
    Function CalcularIVAFacturaLinea(ByVal pNombreTablaPrincipal As String, ByVal pNombreTablaRel As String, ByVal pidTablaPrincipal As Integer) As Double
        Dim itblResultado As DataTable
        Try

            itblResultado = negocioFichas.EjecutarSelect(" SELECT SUM(isnull(IvaEuros,0)) AS IvaEuros  FROM   " & pNombreTablaRel & _
                        "  GROUP BY id" & pNombreTablaPrincipal & _
                        "  HAVING (id" & pNombreTablaPrincipal & " = " & pidTablaPrincipal & ") ", NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count > 0 Then
                CalcularIVAFacturaLinea = CDbl(itblResultado.Rows(0).Item(0))
                Exit Function
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularIVAFacturaLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Computes header amounts from a subtotal and percentages and returns them as one row of
    ''' strings formatted "#,##0.00". Discount comes first, prompt-payment discount applies to what
    ''' remains, and VAT, RE and RF are charged on the resulting base; on error the function returns
    ''' Nothing.
    ''' </summary>
    Function CalcularCabeceraFinanciero(ByVal pSubTotal As Double, ByVal pDescPorcen As Double, ByVal pIvaPorcen As Double, ByVal pREPorcen As Double, ByVal pRFPorcen As Double, ByVal pProntoPagoPorcen As Double) As DataTable
        Dim dtb As DataTable
        Dim dtc1, dtc2, dtc3, dtc4, dtc5, dtc6, dtc7, dtc8 As DataColumn
        Dim subTotal, descPorcen, descEuros, baseImponible, ivaporcen, ivaEuros, rePorcen, reEuros, rfPorcen, rfEuros, pPagoPorcen, pPagoEuros, totalCab As Double

        subTotal = pSubTotal
        descPorcen = pDescPorcen
        ivaporcen = pIvaPorcen
        rePorcen = pREPorcen
        rfPorcen = pRFPorcen
        pPagoPorcen = pProntoPagoPorcen

        dtb = New DataTable

        Try
            'calcular valores
            descEuros = subTotal * (descPorcen / 100)
            ' Prompt payment is taken after the commercial discount. Example: subtotal 1000 with
            ' 10% discount gives 100 off, then 2% of 900 gives 18.
            pPagoEuros = (subTotal - descEuros) * (pPagoPorcen / 100)


            ' Continuing the example: base 1000 - 100 - 18 = 882.
            baseImponible = subTotal - descEuros - pPagoEuros
            ivaEuros = baseImponible * (ivaporcen / 100)
            reEuros = baseImponible * (rePorcen / 100)
            rfEuros = baseImponible * (rfPorcen / 100)

            ' RF is added like a surcharge. Example on base 882 with VAT 21%, RE 5.2% and RF 1%:
            ' 882 + 185.22 + 45.864 + 8.82 = 1121.904, shown as 1,121.90.
            totalCab = baseImponible + ivaEuros + reEuros + rfEuros
            ' All columns are strings holding formatted amounts, so callers must parse them back
            ' before any arithmetic; the group and decimal separators follow the current culture.
            dtc1 = New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
            ' The default is never used, because the single row added below supplies every column.
            dtc1.DefaultValue = 1
            dtc1.Caption = "SUBTOTAL"

            dtc2 = New DataColumn("DESCEUROS", System.Type.GetType("System.String"))
            dtc2.DefaultValue = 1
            dtc2.Caption = "DESCEUROS"

            dtc3 = New DataColumn("BASEIMPONIBLE", System.Type.GetType("System.String"))
            dtc3.DefaultValue = 1
            dtc3.Caption = "BASEIMPONIBLE"

            dtc4 = New DataColumn("IVAEUROS", System.Type.GetType("System.String"))
            dtc4.DefaultValue = 1
            dtc4.Caption = "IVAEUROS"

            dtc5 = New DataColumn("REEUROS", System.Type.GetType("System.String"))
            dtc5.DefaultValue = 1
            dtc5.Caption = "REEUROS"

            dtc6 = New DataColumn("RFEUROS", System.Type.GetType("System.String"))
            dtc6.DefaultValue = 1
            dtc6.Caption = "RFEUROS"

            dtc7 = New DataColumn("PROPAGOEUROS", System.Type.GetType("System.String"))
            dtc7.DefaultValue = 1
            dtc7.Caption = "PROPAGOEUROS"

            dtc8 = New DataColumn("TOTALCAB", System.Type.GetType("System.String"))
            dtc8.DefaultValue = 1
            dtc8.Caption = "TOTALCAB"

            dtb.Columns.Add(dtc1)
            dtb.Columns.Add(dtc2)
            dtb.Columns.Add(dtc3)
            dtb.Columns.Add(dtc4)
            dtb.Columns.Add(dtc5)
            dtb.Columns.Add(dtc6)
            dtb.Columns.Add(dtc7)
            dtb.Columns.Add(dtc8)

            ' Values are matched to columns by position, so this argument order must follow the
            ' order the columns were added.
            dtb.Rows.Add(subTotal.ToString("#,##0.00"), descEuros.ToString("#,##0.00"), baseImponible.ToString("#,##0.00"), ivaEuros.ToString("#,##0.00"), reEuros.ToString("#,##0.00"), rfEuros.ToString("#,##0.00"), pPagoEuros.ToString("#,##0.00"), totalCab.ToString("#,##0.00"))

            CalcularCabeceraFinanciero = dtb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularCabeceraFinanciero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    ''' <summary>
    ''' Same calculation with an IRPF withholding: IRPF is taken on the base and subtracted from the
    ''' total, and the pre-withholding total is kept in TOTALSINRETENCION.
    ''' </summary>
    Function CalcularCabeceraFinanciero(ByVal pSubTotal As Double, ByVal pDescPorcen As Double, ByVal pIvaPorcen As Double, ByVal pREPorcen As Double, ByVal pRFPorcen As Double, ByVal pProntoPagoPorcen As Double, ByVal pIRPFPorcen As Double) As DataTable
        Dim dtb As DataTable
        Dim dtc1, dtc2, dtc3, dtc4, dtc5, dtc6, dtc7, dtc8, dtc9, dtc10 As DataColumn
        Dim subTotal, descPorcen, descEuros, baseImponible, ivaporcen, ivaEuros, rePorcen, reEuros, rfPorcen, rfEuros, pPagoPorcen, pPagoEuros, totalCab, irpfPorcen, irpfEuros, totalsinretencion As Double
        subTotal = pSubTotal
        descPorcen = pDescPorcen
        ivaporcen = pIvaPorcen
        rePorcen = pREPorcen
        irpfPorcen = pIRPFPorcen
        irpfEuros = 0
        rfPorcen = pRFPorcen
        totalsinretencion = 0
        pPagoPorcen = pProntoPagoPorcen

        dtb = New DataTable

        Try
            'calcular valores
            descEuros = subTotal * (descPorcen / 100)
            pPagoEuros = (subTotal - descEuros) * (pPagoPorcen / 100)


            baseImponible = subTotal - descEuros - pPagoEuros
            ' Example: base 882 at 15% IRPF gives 132.30.
            irpfEuros = baseImponible * (irpfPorcen / 100)

            ivaEuros = baseImponible * (ivaporcen / 100)
            reEuros = baseImponible * (rePorcen / 100)
            rfEuros = baseImponible * (rfPorcen / 100)

            totalCab = baseImponible + ivaEuros + reEuros + rfEuros
            ' Keeps the total before withholding; with the earlier example TOTALSINRETENCION is
            ' 1121.904 and TOTALCAB becomes 1121.904 - 132.30 = 989.604, shown as 989.60.
            totalsinretencion = totalCab
            totalCab = totalCab - irpfEuros


            'make columns
            dtc1 = New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
            dtc1.DefaultValue = 1
            dtc1.Caption = "SUBTOTAL"

            dtc2 = New DataColumn("DESCEUROS", System.Type.GetType("System.String"))
            dtc2.DefaultValue = 1
            dtc2.Caption = "DESCEUROS"

            dtc3 = New DataColumn("BASEIMPONIBLE", System.Type.GetType("System.String"))
            dtc3.DefaultValue = 1
            dtc3.Caption = "BASEIMPONIBLE"

            dtc4 = New DataColumn("IVAEUROS", System.Type.GetType("System.String"))
            dtc4.DefaultValue = 1
            dtc4.Caption = "IVAEUROS"

            dtc5 = New DataColumn("REEUROS", System.Type.GetType("System.String"))
            dtc5.DefaultValue = 1
            dtc5.Caption = "REEUROS"

            dtc6 = New DataColumn("RFEUROS", System.Type.GetType("System.String"))
            dtc6.DefaultValue = 1
            dtc6.Caption = "RFEUROS"

            dtc7 = New DataColumn("PROPAGOEUROS", System.Type.GetType("System.String"))
            dtc7.DefaultValue = 1
            dtc7.Caption = "PROPAGOEUROS"

            dtc8 = New DataColumn("TOTALCAB", System.Type.GetType("System.String"))
            dtc8.DefaultValue = 1
            dtc8.Caption = "TOTALCAB"

            dtc9 = New DataColumn("IRPFEUROS", System.Type.GetType("System.String"))
            dtc9.DefaultValue = 1
            dtc9.Caption = "IRPFEUROS"

            dtc10 = New DataColumn("TOTALSINRETENCION", System.Type.GetType("System.String"))
            dtc10.DefaultValue = 1
            dtc10.Caption = "TOTALSINRETENCION"

            dtb.Columns.Add(dtc1)
            dtb.Columns.Add(dtc2)
            dtb.Columns.Add(dtc3)
            dtb.Columns.Add(dtc4)
            dtb.Columns.Add(dtc5)
            dtb.Columns.Add(dtc6)
            dtb.Columns.Add(dtc7)
            dtb.Columns.Add(dtc8)
            dtb.Columns.Add(dtc9)
            dtb.Columns.Add(dtc10)

            'add values
            dtb.Rows.Add(subTotal.ToString("#,##0.00"), descEuros.ToString("#,##0.00"), baseImponible.ToString("#,##0.00"), ivaEuros.ToString("#,##0.00"), reEuros.ToString("#,##0.00"), rfEuros.ToString("#,##0.00"), pPagoEuros.ToString("#,##0.00"), totalCab.ToString("#,##0.00"), irpfEuros.ToString("#,##0.00"), totalsinretencion.ToString("#,##0.00"))

            'return value
            CalcularCabeceraFinanciero = dtb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularCabeceraFinanciero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function


#End Region


#Region "FACTURA COMPRA"

    ''' <summary>
    ''' Para el actualizador de líneas: la cabecera se calcula como en CalcularCabeceraFinancieroFacCompra sobre el
    ''' total de las líneas (con su IVA); el subtotal de la cabecera es la suma de los subtotales de las líneas.
    ''' </summary>
    Function CalcularCabeceraFinancieroFacCompraActualizadorLineas(ByVal ptotalIVALineas As Double, ByVal pSubTotal As Double, ByVal pTotalLineas As Double, ByVal pDescPorcen As Double, ByVal pIvaPorcen As Double, ByVal pREPorcen As Double, ByVal pRFPorcen As Double, ByVal pProntoPagoPorcen As Double, ByVal pIRPFPorcen As Double) As DataTable
        ' Runs the purchase calculation on the line total and then replaces only the displayed
        ' SUBTOTAL with pSubTotal; every other amount still comes from pTotalLineas.
        Dim dtb As DataTable = CalcularCabeceraFinancieroFacCompra(ptotalIVALineas, pTotalLineas, pDescPorcen, pIvaPorcen, pREPorcen, pRFPorcen, pProntoPagoPorcen, pIRPFPorcen)
        ' The replacement happens only when the inner calculation produced its row.
        If dtb.Rows.Count > 0 Then dtb.Rows(0)("SUBTOTAL") = pSubTotal.ToString("#,##0.00")
        Return dtb
    End Function

    ''' <summary>
    ''' Purchase header: pSubTotal is the line total including the lines' own VAT. The VAT is
    ''' removed to get the net, discounts apply to the net, and the lines' VAT is added back
    ''' together with any header VAT. Returns one row of formatted strings, or Nothing on error.
    ''' </summary>
    Function CalcularCabeceraFinancieroFacCompra(ByVal ptotalIVALineas As Double, ByVal pSubTotal As Double, ByVal pDescPorcen As Double, ByVal pIvaPorcen As Double, ByVal pREPorcen As Double, ByVal pRFPorcen As Double, ByVal pProntoPagoPorcen As Double, ByVal pIRPFPorcen As Double) As DataTable

        'esta funcion se diferencnia de la de venta en que la base imponible solo es calcula con el neto y no se le suma la suma de lineas.

        Dim dtb As DataTable
        Dim dtc1, dtc2, dtc3, dtc4, dtc5, dtc6, dtc7, dtc8, dtc9, dtc10 As DataColumn
        Dim subTotal, descPorcen, descEuros, baseImponible, ivaporcen, ivaEuros, rePorcen, reEuros, rfPorcen, rfEuros, pPagoPorcen, pPagoEuros, totalCab, irpfPorcen, irpfEuros, totalsinretencion, netoFinanciero, ptotalIVALineasFinanciero As Double

        ptotalIVALineasFinanciero = ptotalIVALineas
        ' Example: lines totalling 1210 with 210 of VAT give a net of 1000, which is also what the
        ' SUBTOTAL column shows.
        netoFinanciero = pSubTotal - ptotalIVALineas
        descPorcen = pDescPorcen
        ivaporcen = pIvaPorcen
        rePorcen = pREPorcen
        irpfPorcen = pIRPFPorcen
        irpfEuros = 0
        rfPorcen = pRFPorcen
        totalsinretencion = 0
        pPagoPorcen = pProntoPagoPorcen

        dtb = New DataTable

        Try
            'calcular valores
            descEuros = netoFinanciero * (descPorcen / 100)
            pPagoEuros = (netoFinanciero - descEuros) * (pPagoPorcen / 100)

            baseImponible = netoFinanciero - descEuros - pPagoEuros
            irpfEuros = baseImponible * (irpfPorcen / 100)

            ' Header VAT comes on top of the lines' VAT. Example: net 1000 without discounts and
            ' header VAT 0 gives 0 + 210 = 210 and a total of 1210; with header VAT 21% as well,
            ' 210 + 210 = 420 and a total of 1420.
            ivaEuros = baseImponible * (ivaporcen / 100) + ptotalIVALineasFinanciero

            reEuros = baseImponible * (rePorcen / 100)
            rfEuros = baseImponible * (rfPorcen / 100)

            totalCab = baseImponible + ivaEuros + reEuros + rfEuros
            totalsinretencion = totalCab
            totalCab = totalCab - irpfEuros


            'make columns
            dtc1 = New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
            dtc1.DefaultValue = 1
            dtc1.Caption = "SUBTOTAL"

            dtc2 = New DataColumn("DESCEUROS", System.Type.GetType("System.String"))
            dtc2.DefaultValue = 1
            dtc2.Caption = "DESCEUROS"

            dtc3 = New DataColumn("BASEIMPONIBLE", System.Type.GetType("System.String"))
            dtc3.DefaultValue = 1
            dtc3.Caption = "BASEIMPONIBLE"

            dtc4 = New DataColumn("IVAEUROS", System.Type.GetType("System.String"))
            dtc4.DefaultValue = 1
            dtc4.Caption = "IVAEUROS"

            dtc5 = New DataColumn("REEUROS", System.Type.GetType("System.String"))
            dtc5.DefaultValue = 1
            dtc5.Caption = "REEUROS"

            dtc6 = New DataColumn("RFEUROS", System.Type.GetType("System.String"))
            dtc6.DefaultValue = 1
            dtc6.Caption = "RFEUROS"

            dtc7 = New DataColumn("PROPAGOEUROS", System.Type.GetType("System.String"))
            dtc7.DefaultValue = 1
            dtc7.Caption = "PROPAGOEUROS"

            dtc8 = New DataColumn("TOTALCAB", System.Type.GetType("System.String"))
            dtc8.DefaultValue = 1
            dtc8.Caption = "TOTALCAB"

            dtc9 = New DataColumn("IRPFEUROS", System.Type.GetType("System.String"))
            dtc9.DefaultValue = 1
            dtc9.Caption = "IRPFEUROS"

            dtc10 = New DataColumn("TOTALSINRETENCION", System.Type.GetType("System.String"))
            dtc10.DefaultValue = 1
            dtc10.Caption = "TOTALSINRETENCION"

            dtb.Columns.Add(dtc1)
            dtb.Columns.Add(dtc2)
            dtb.Columns.Add(dtc3)
            dtb.Columns.Add(dtc4)
            dtb.Columns.Add(dtc5)
            dtb.Columns.Add(dtc6)
            dtb.Columns.Add(dtc7)
            dtb.Columns.Add(dtc8)
            dtb.Columns.Add(dtc9)
            dtb.Columns.Add(dtc10)

            'add values
            dtb.Rows.Add(netoFinanciero.ToString("#,##0.00"), descEuros.ToString("#,##0.00"), baseImponible.ToString("#,##0.00"), ivaEuros.ToString("#,##0.00"), reEuros.ToString("#,##0.00"), rfEuros.ToString("#,##0.00"), pPagoEuros.ToString("#,##0.00"), totalCab.ToString("#,##0.00"), irpfEuros.ToString("#,##0.00"), totalsinretencion.ToString("#,##0.00"))

            'return value
            CalcularCabeceraFinancieroFacCompra = dtb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularCabeceraFinanciero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Function
#End Region

#End Region

#Region "LINEAS"
    ''' <summary>
    ''' Computes one line's subtotal, discount and total. Subtotal and discount use the configured
    ''' decimals for the side named by entidad, while the total is always formatted with two
    ''' decimals.
    ''' </summary>
    Function CalcularLineaFinanciero(ByVal pCantidad As Double, ByVal pPrecioUnitario As Double, ByVal pDescPorcen As Double, ByVal entidad As Entidad) As DataTable
        Dim Totallinea, subtotal, descPorcen, CantidadNegativa, precioUnitario As Double
        Dim decimales As Integer
        Dim dtb As DataTable
        Dim dtc1, dtc2, dtc3 As DataColumn
        Dim cantidad As Double = pCantidad
        ' COMPRAS (1) selects purchase decimals and VENTAS (0) sales decimals; any other value
        ' leaves decimales at 0.
        Select Case entidad
            Case Entidad.COMPRAS
                decimales = Me.decCompra
            Case Entidad.VENTAS
                decimales = Me.decVenta
        End Select
        dtc1 = New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
        dtc1.DefaultValue = 1
        dtc1.Caption = "SUBTOTAL"

        dtc2 = New DataColumn("DESCEUROS", System.Type.GetType("System.String"))
        dtc2.DefaultValue = 1
        dtc2.Caption = "DESCEUROS"

        dtc3 = New DataColumn("TOTALLINEA", System.Type.GetType("System.String"))
        dtc3.DefaultValue = 1
        dtc3.Caption = "TOTALLINEA"

        precioUnitario = pPrecioUnitario
        descPorcen = pDescPorcen
        dtb = New DataTable
        Try
            dtb.Columns.Add(dtc1)
            dtb.Columns.Add(dtc2)
            dtb.Columns.Add(dtc3)
            subtotal = cantidad * precioUnitario
            ' descPorcen is reused here to hold the discount amount instead of the percentage.
            descPorcen = subtotal * (descPorcen / 100)
            Totallinea = subtotal - descPorcen

            ' Example with 3 purchase decimals: 3 × 12.5 = 37.5 gives "37.500", 10% discount
            ' "3.750", and the total 33.75 gives "33.75" since it ignores the decimal setting.
            dtb.Rows.Add(redondeo(subtotal, decimales), redondeo(descPorcen, decimales), Totallinea.ToString("#,##0.00"))

            CalcularLineaFinanciero = dtb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularLineaFinanciero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    ''' <summary>
    ''' Line calculation with VAT: discount first, then VAT on the discounted amount, total = net +
    ''' VAT.
    ''' </summary>
    Function CalcularLineaFinanciero(ByVal pCantidad As Double, ByVal pPrecioUnitario As Double, ByVal pDescPorcen As Double, ByVal pIvaPorcen As Double, ByVal entidad As Entidad) As DataTable
        Dim Totallinea, subtotal, subtotalNeto, descPorcen, ivaPorcen, IvaEuros, precioUnitario As Double
        Dim decimales As Integer
        Dim dtb As DataTable
        Dim dtc1, dtc2, dtc3, dtc4 As DataColumn
        Dim cantidad As Double = pCantidad
        Select Case entidad
            Case Entidad.COMPRAS
                decimales = Me.decCompra
            Case Entidad.VENTAS
                decimales = Me.decVenta
        End Select
        dtc1 = New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
        dtc1.DefaultValue = 1
        dtc1.Caption = "SUBTOTAL"

        dtc2 = New DataColumn("DESCEUROS", System.Type.GetType("System.String"))
        dtc2.DefaultValue = 1
        dtc2.Caption = "DESCEUROS"

        dtc3 = New DataColumn("IVAEUROS", System.Type.GetType("System.String"))
        dtc3.DefaultValue = 1
        dtc3.Caption = "IVAEUROS"

        dtc4 = New DataColumn("TOTALLINEA", System.Type.GetType("System.String"))
        dtc4.DefaultValue = 1
        dtc4.Caption = "TOTALLINEA"

        precioUnitario = pPrecioUnitario
        descPorcen = pDescPorcen
        ivaPorcen = pIvaPorcen
        dtb = New DataTable
        Try
            dtb.Columns.Add(dtc1)
            dtb.Columns.Add(dtc2)
            dtb.Columns.Add(dtc3)
            dtb.Columns.Add(dtc4)


            subtotal = cantidad * precioUnitario
            descPorcen = subtotal * (descPorcen / 100)
            subtotalNeto = subtotal - descPorcen
            ' Example: 2 × 50 = 100, 10% discount 10, net 90, VAT 21% = 18.9, total 108.9.
            IvaEuros = subtotalNeto * (ivaPorcen / 100)
            Totallinea = subtotalNeto + IvaEuros

            ' With 2 decimals the example row is "100.00", "10.00", "18.90", "108.90"; the net
            ' amount is not returned.
            dtb.Rows.Add(redondeo(subtotal, decimales), redondeo(descPorcen, decimales), redondeo(IvaEuros, decimales), Totallinea.ToString("#,##0.00"))

            CalcularLineaFinanciero = dtb
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularLineaFinanciero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

#End Region

#Region "bancos"

    ''' <summary>
    ''' Función que devuelve la consulta del banco predeterminado de un cliente, pasandole el id de la cliente
    ''' </summary>
    ''' <param name="pidCliente">idCliente</param>
    ''' <returns>tabla con la consulta</returns>
    ''' <remarks>En caso de que el cliente no tenga ningun banco predeterminado, siempre mostrara en el primer registro del 
    ''' datatable que se devuelve, el primer banco por abecedario, excepto que exista uno predeterminado.
    ''' Si en la llamada a la función se pasa el idCliente vacio, se devolvera un datatable vacio</remarks>
    Function BuscarBancoPredeterminado(ByVal pidCliente As Integer) As DataTable

        Dim itblResultado As DataTable
        Try

            ' An Integer always has non-empty text, so the query always runs.
            If pidCliente.ToString <> "" Then
                itblResultado = New DataTable
                ' The account is built by joining Entidad, Sucursal, DC and Cuenta with two spaces
                ' between the first three parts and one before Cuenta; only banks flagged
                ' Predeterminado = 1 are selected.
                CadenaSQL = " SELECT  CliBanco.idCliBanco, TipBanco.DesTipBanco ," & _
                            "           CliBanco.Entidad + ' ' + ' ' + Sucursal + ' ' + ' ' + DC + ' ' + Cuenta AS Cuenta " & _
                            " FROM    CliBanco LEFT OUTER JOIN         " & _
                            " TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco " & _
                            " WHERE   (CliBanco.idCliente = " & pidCliente & " ) AND (CliBanco.Predeterminado = 1) "
                itblResultado = negocioFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
                ' A first row with a null id returns nothing from the function.
                If itblResultado.Rows.Count > 0 Then
                    If Not itblResultado.Rows(0).Item(0) Is DBNull.Value Then
                        Return itblResultado
                    End If
                Else
                    ' With no default bank, a row (-1, "", "") is added in the result's column
                    ' order, so callers can test the id for -1 instead of checking for an empty
                    ' table.
                    itblResultado.Rows.Add(-1, "", "")
                    Return itblResultado
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BuscarBancoPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Funcion que nos devuelve la descripcion del banco de un Cliente, pasandole como parametro el idCliBanco
    ''' </summary>
    ''' <param name="pidCliBanco">idCliBanco</param>
    ''' <returns>descripcion del banco en string</returns>
    ''' <remarks>En caso de que no pueda localizar una descripcion, siempre le asignará al valor de retorno de la funcion un 
    ''' string vacio, sin llevar al error.
    ''' En caso de error se le asignará por defecto el valor de retorno -1</remarks>
    Function DescripcionBancoCliente(ByVal pidCliBanco As Integer) As String

        ' The LEFT JOIN keeps a bank with no type, whose description is then null and comes back
        ' as "".
        Dim itblResultado As New DataTable
        Try

            If pidCliBanco.ToString <> "" Then
                CadenaSQL = " SELECT  TipBanco.DesTipBanco " & _
                            " FROM    CliBanco LEFT OUTER JOIN  " & _
                            " TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco " & _
                            " WHERE     (CliBanco.idCliBanco = " & pidCliBanco & ")"

                ' Returns the first matching description; no row and a null description both give
                ' "".
                itblResultado = negocioFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
                If itblResultado.Rows.Count > 0 Then
                    If Not itblResultado.Rows(0).Item(0) Is DBNull.Value Then
                        DescripcionBancoCliente = itblResultado.Rows(0).Item(0).ToString
                        Exit Function
                    Else
                        DescripcionBancoCliente = ""
                        Exit Function
                    End If
                Else
                    DescripcionBancoCliente = ""
                    Exit Function
                End If
            End If

        Catch ex As Exception
            ' Errors yield "-1" rather than a dialog, so callers have to check for that text.
            DescripcionBancoCliente = "-1"
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Funcion que calcula todos los vencimientos que tiene una factura de venta, y los separa por comas.
    ''' </summary>
    ''' <param name="pIdFaVenta"></param>
    ''' <returns>Devuelve un string con una fecha separadas por coma</returns>
    ''' <remarks></remarks>

    Function FechasVencimientoFactura(ByVal pIdFaVenta As Integer) As String

        ' Reads the due dates of an invoice's collections in ascending order and joins them as
        ' short dates separated by " , ".
        Dim consulta As String
        Dim itblResultado As New DataTable
        Dim cadena As String = ""
        Try
            consulta = " SELECT FECHAVENCIMIENTO " & _
                        " FROM GSTCOBRO " & _
                        " WHERE IDFAVENTA= " & pIdFaVenta & "  " & _
                        " ORDER BY FECHAVENCIMIENTO ASC"

            itblResultado = negocioFichas.EjecutarSelect(consulta, NEGGeneral.General.tipoAcceso.SoloLectura)
            If itblResultado.Rows.Count > 0 Then
                For i As Integer = 0 To itblResultado.Rows.Count - 1
                    ' Each date is formatted with the current culture's short date pattern.
                    cadena &= CDate(itblResultado.Rows(i).Item(0)).ToShortDateString & " , "
                Next
                ' Every date is followed by " , "; trimming two characters removes the final comma
                ' and its following space, leaving a single trailing space.
                cadena = Left(cadena, cadena.Length - 2)
            Else
                cadena = ""
            End If

            Return cadena

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FechasVencimiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' "-1" marks an error, "" means no due dates.
            Return "-1"
        End Try

    End Function

    ''' <summary>
    ''' Collects the invoice annex's observation and then the distinct observations of the delivery
    ''' notes whose lines were invoiced, each followed by a line break. Only SQL errors are caught;
    ''' other exceptions reach the caller.
    ''' </summary>
    Function ObservacionesAlbaran(ByVal pidTablaFactura As Integer, ByVal pTblAlbaranAnexo As String, ByVal pTblAlbaranLinea As String, ByVal pTblFacturaAnexo As String, ByVal pTblFacturaLinea As String) As String

        Dim fila As Integer
        Dim consulta As String
        Dim itblResultado As New DataTable
        Dim observaciones As String = ""
        Try
            'buscar en el anexo de la factura de ventas
            consulta = " SELECT Observaciones " & _
                        " FROM " & pTblFacturaAnexo & "  " & _
                        "  WHERE IDFAVENTA=" & pidTablaFactura & " "

            ' The invoice annex is always filtered on IDFAVENTA, whatever table name is passed.
            itblResultado = negocioFichas.EjecutarSelect(consulta, NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count > 0 Then
                If itblResultado.Rows(0).Item(0).ToString <> "" Then
                    ' fila is still 0 here, so this reads the first row; only a non-empty first
                    ' observation is kept.
                    observaciones = itblResultado.Rows(fila).Item(0).ToString & vbCrLf
                End If
            End If

            'buscar en el albaran
            consulta = " SELECT DISTINCT (" & pTblAlbaranAnexo & ".Observaciones ) " & _
                    " FROM " & pTblAlbaranLinea & " INNER JOIN   " & _
                                pTblAlbaranAnexo & " ON " & pTblAlbaranLinea & ".idAlVenta = " & pTblAlbaranAnexo & ".idAlVenta LEFT OUTER JOIN   " & _
                                pTblFacturaLinea & " ON " & pTblAlbaranLinea & ".id" & pTblAlbaranLinea & " = " & pTblFacturaLinea & ".id" & pTblAlbaranLinea & _
                    "  WHERE " & pTblFacturaLinea & ".IDFAVENTA=" & pidTablaFactura & " "
            ' Delivery-note lines are joined to their annex on idAlVenta and to invoice lines on
            ' "id" plus the delivery-line table name. Example: line table "AlVentaLinea" links
            ' through idAlVentaLinea in both line tables; the WHERE on the invoice line keeps only
            ' invoiced lines.
            itblResultado = negocioFichas.EjecutarSelect(consulta, NEGGeneral.General.tipoAcceso.SoloLectura)

            ' Each distinct observation gets its own line, empty ones included.
            For fila = 0 To itblResultado.Rows.Count - 1
                observaciones &= itblResultado.Rows(fila).Item(0).ToString & vbCrLf
            Next

            Return observaciones

        Catch ex As SqlException
            ' On a database error the caller gets "", losing anything already collected.
            MessageBox.Show(ex.Message, "ObservacionesAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try

    End Function

    'contadores

    Function ValidarContador(ByVal pNumOficial As String, ByVal pidCfgContador As Integer) As Boolean

        ' Checks a manually typed official number against counter settings: the total length must
        ' match prefix + number + suffix, and the prefix and suffix must have the expected layout
        ' with a confirmed year and month. Returns False after a dialog when any check fails.
        Dim itblResultado As New DataTable
        Dim inicio, longitud, longPrefijo, longSufijo As Integer
        Dim validacion As Boolean = True
        Dim prefijo As String
        Dim siono As Boolean = False
        Dim validacionYear As Boolean = False
        Dim sufijo As String

        Try
            ' Prefix and suffix have their spaces removed before their length is measured, so the
            ' lengths match the entered number once its own spaces are removed.
            itblResultado = negocioFichas.EjecutarSelect(" SELECT Inicio, Longitud, " & _
                                                    "        LEN(REPLACE(ISNULL(Prefijo,''),' ','')),LEN(REPLACE(ISNULL(Sufijo,''),' ','')), " & _
                                                    "       REPLACE(ISNULL(Prefijo,''),' ',''),REPLACE(ISNULL(Sufijo,''),' ','') FROM  CfgContador  WHERE (idCfgContador = " & pidCfgContador.ToString & ")", NEGGeneral.General.tipoAcceso.SoloLectura)
            If itblResultado.Rows.Count > 0 Then
                inicio = CInt(itblResultado.Rows(0).Item(0))
                longitud = CInt(itblResultado.Rows(0).Item(1))
                longPrefijo = CInt(itblResultado.Rows(0).Item(2))
                longSufijo = CInt(itblResultado.Rows(0).Item(3))
                ' The stored prefix and suffix are passed through the two formatting helpers to
                ' get the text the entered number is compared against; the raw stored text is kept
                ' to locate the year and month markers.
                prefijo = negocioFichas.ContadorFormatoPrefijoSufijo(itblResultado.Rows(0).Item(4).ToString)
                sufijo = negocioFichas.ContadorFormatoPrefijoSufijo(itblResultado.Rows(0).Item(5).ToString)
                prefijo = negocioFichas.ContadorFormatoPrefijoSufijoMes(prefijo)
                sufijo = negocioFichas.ContadorFormatoPrefijoSufijoMes(sufijo)
            End If

            ' Spaces are dropped before any length or position check.
            pNumOficial = pNumOficial.Replace(" ", "")

            If pNumOficial <> "" Then
                ' Example: a 3-character prefix, a 5-digit number and no suffix require exactly 8
                ' characters.
                If (longPrefijo + longitud + longSufijo) <> pNumOficial.Length Then
                    MessageBox.Show("La longitud del contador introducido no es correcto", "Contador Número", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    validacion = False
                Else
                    'validar el prefijo
                    siono = comprobarContadorAños(pNumOficial, itblResultado.Rows(0).Item(4).ToString, 0, longPrefijo, prefijo)
                    If siono = True Then
                        If sufijo <> "" Then
                            ' The suffix sits at the end, so its check starts at the total length
                            ' minus its length; it runs only when the prefix passed and a suffix
                            ' is configured.
                            validacionYear = comprobarContadorAños(pNumOficial, itblResultado.Rows(0).Item(5).ToString, pNumOficial.Length - longSufijo, longSufijo, sufijo)
                            validacion = validacionYear
                        End If
                    ElseIf siono = False Then
                        ' A failed prefix check makes the whole validation fail.
                        validacion = siono
                    End If
                End If
            Else
                MessageBox.Show("El contador introducido no es correcto", "Contador Número", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                validacion = False
            End If

            ValidarContador = validacion
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ValidarContador", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Any error, for example a missing counter row when its values are read, counts as
            ' invalid.
            ValidarContador = False
        End Try


    End Function

    ''' <summary>
    ''' Validates one prefix or suffix section of the entered number. The raw format marks year
    ''' digits with YYYY or YY and month digits with XX; these positions are read from the entered
    ''' text and from the expected text, the other characters must match exactly, and a different
    ''' year or month can still be accepted in a Yes/No dialog.
    ''' </summary>
    Private Function comprobarContadorAños(ByVal pNumOficial As String, ByVal pFormato As String, ByVal inicioFormato As Integer, ByVal plongitudFormato As Integer, ByVal pFormatoconAño As String) As Boolean
        Dim validaFormatoAño As Boolean = True
        Dim year, nyear, mes, nmes, formato, nFormato As String
        Dim validarFormato As Boolean = True
        Dim siono As Boolean = True
        Dim pos4Y, pos2Y, posXX As Integer
        Try
            ' Positions are 1-based from InStr, 0 when absent; since YYYY contains YY, pos2Y is
            ' only used when there is no YYYY.
            pos4Y = InStr(pFormato, "YYYY")
            pos2Y = InStr(pFormato, "YY")
            posXX = InStr(pFormato, "XX")


            ' Takes the section from the entered number: from the start for the prefix, from
            ' inicioFormato for the suffix.
            If inicioFormato = 0 Then
                formato = pNumOficial.Substring(0, plongitudFormato)
            Else
                formato = pNumOficial.Substring(inicioFormato, plongitudFormato)
            End If


            ' Example: with raw format "FYYYYXX", characters 2-5 of the section are the year and
            ' are compared numerically with the same characters of the expected text; non-digits
            ' make CInt throw, which is caught below.
            If pos4Y <> 0 Then
                year = formato.Substring(pos4Y - 1, 4)
                nyear = pFormatoconAño.Substring(pos4Y - 1, 4)
                If CInt(year) <> CInt(nyear) Then validaFormatoAño = False
            Else
                If pos4Y = 0 And pos2Y <> 0 Then
                    year = formato.Substring(pos2Y - 1, 2)
                    nyear = pFormatoconAño.Substring(pos2Y - 1, 2)
                    If CInt(year) <> CInt(nyear) Then validaFormatoAño = False
                Else
                    ' With no year marker, "$" is used so the replacements below leave the texts
                    ' unchanged.
                    validaFormatoAño = True
                    year = "$"
                    nyear = "$"
                End If
            End If

            If pFormato.IndexOf("XX") <> -1 Then
                mes = formato.Substring(posXX - 1, 2)
                nmes = pFormatoconAño.Substring(posXX - 1, 2)
                ' Year and month are replaced by "$" in both texts so only the literal characters
                ' are compared. Replace acts on every occurrence, so literal characters equal to
                ' the year or month digits are masked too.
                If formato.Replace(year, "$").Replace(mes, "$") <> pFormatoconAño.Replace(nyear, "$").Replace(nmes, "$") Then
                    validarFormato = False
                End If
            Else
                If formato.Replace(year, "$") <> pFormatoconAño.Replace(nyear, "$") Then
                    validarFormato = False
                End If
            End If

            ' A layout mismatch is rejected outright, before any year question.
            If validarFormato = False Then
                MessageBox.Show("El formato del contador introducido no es correcto", "Contador Número", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                comprobarContadorAños = False
                Exit Function
            End If

            If validarFormato = True Then
                ' The user may keep a different year; answering No makes the check fail.
                If validaFormatoAño = False Then
                    If MessageBox.Show("El año del contador introducido: " & year & ", es diferente del año del contador actual: " & nyear & " ." & vbCrLf & _
                            "¿ Desea guardar el numero oficial con el año: " & year & " ?", "Formato contador", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        validaFormatoAño = True
                    Else
                        validaFormatoAño = False
                    End If
                ElseIf validaFormatoAño = True Then
                End If
            End If

            ' The month is checked only after layout and year are accepted; the month result
            ' becomes this function's result.
            If validaFormatoAño = True And validarFormato = True Then
                siono = comprobarContadorMes(pNumOficial, pFormato, inicioFormato, plongitudFormato, pFormatoconAño)
                If siono = True Then
                    comprobarContadorAños = True
                    Exit Function
                Else
                    comprobarContadorAños = False
                    Exit Function
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarContadorAños", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Month check for one section: the XX positions of the entered and expected texts must hold
    ''' the same number, or the user must confirm the different month.
    ''' </summary>
    Private Function comprobarContadorMes(ByVal pNumOficial As String, ByVal pFormato As String, ByVal inicioFormato As Integer, ByVal plongitudFormato As Integer, ByVal pFormatoconAño As String) As Boolean
        Dim validaFormatoMes As Boolean = True
        Dim year, nyear, mes, nmes, formato, nFormato As String
        Dim posXX As Integer
        Try
            ' Without XX in the format both month values become "$" and the check passes.
            posXX = InStr(pFormato, "XX")

            If inicioFormato = 0 Then
                formato = pNumOficial.Substring(0, plongitudFormato)
            Else
                formato = pNumOficial.Substring(inicioFormato, plongitudFormato)
            End If

            If posXX <> 0 Then
                mes = formato.Substring(posXX - 1, 2)
                nmes = pFormatoconAño.Substring(posXX - 1, 2)
                ' CInt throws on non-digit month text, making the function return False after the
                ' error dialog.
                If CInt(mes) <> CInt(nmes) Then validaFormatoMes = False
            Else
                validaFormatoMes = True
                mes = "$"
                nmes = "$"
            End If

            ' Also compares the raw texts, so the two characters must be identical.
            If mes <> nmes Then
                validaFormatoMes = False
            End If

            ' Answering Yes keeps the entered month; No makes the section invalid.
            If validaFormatoMes = False Then
                If MessageBox.Show("El mes del contador introducido: " & mes & ", es diferente del mes del contador actual: " & nmes & " ." & vbCrLf & _
                            "¿ Desea guardar el numero oficial con el mes: " & mes & " ?", "Formato contador", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    validaFormatoMes = True
                Else
                    validaFormatoMes = False
                End If
            ElseIf validaFormatoMes = True Then
                validaFormatoMes = True
            End If

            ' Errors leave the Boolean default, False.
            comprobarContadorMes = validaFormatoMes
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarContadorMes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function


    ''' <summary>
    ''' Formats a number with a group separator and exactly pDecimales decimal places. Example: 3
    ''' builds "#,###0.000", so 1234.5 becomes "1,234.500" in a culture using those separators.
    ''' </summary>
    Function redondeo(ByVal pCantidad As Double, ByVal pDecimales As Integer) As String
        Dim cadena, formato As String
        Dim i As Integer = 1
        Try
            ' With 0 or fewer decimals the loop does not run and the pattern ends with no decimal
            ' placeholders, so the value is rounded to a whole number.
            For i = 1 To pDecimales
                If i = 1 Then
                    formato = "#"
                    cadena = "0"
                Else
                    formato &= "#"
                    cadena &= "0"
                End If
            Next
            redondeo = pCantidad.ToString("#," & formato & "0." & cadena & "")
        Catch ex As Exception
            ' If formatting fails the unformatted number is returned.
            redondeo = pCantidad.ToString
        End Try
    End Function
#Region "TARIFAS"

    ''' <summary>
    ''' Finds one tariff price and discount for a client and item through the client's tariffs not
    ''' tied to any project; the lowest TarClientes.Orden wins.
    ''' </summary>
    Function TarifasCliente(ByVal idCliente As Integer, ByVal idTabla As Integer, ByVal NombreTabla As String) As DataTable
        'esta consulta busca una tarifa por el id del producto y el cliente 
        'si el producto no tiene tarifa asignada busca la tarifa general
        Dim itblResultado As New DataTable

        Try
            ' The item column in TarLineas is "id" plus NombreTabla, e.g. "Material" filters
            ' idMaterial; the Seguimiento column records where the price came from.
            itblResultado = negocioFichas.EjecutarSelect(" SELECT         TOP 1          Precio, Descuento,Nombre, 'PRECIO TARIFA' AS Seguimiento " & _
                                                    " FROM   TarLineas         INNER JOIN Tarifa ON TarLineas.idTarifa = Tarifa.idTarifa         " & _
                                                    " RIGHT OUTER JOIN TarClientes ON Tarifa.idTarifa = TarClientes.idTarifa         " & _
                                                    "  LEFT OUTER JOIN TarPryGestion ON Tarifa.idTarifa = TarPryGestion.idTarifa " & _
                                                    " WHERE (TarClientes.idCliente = " & idCliente & " )       " & _
                                                    "  AND (TarLineas.id" & NombreTabla & " = " & idTabla & ")      " & _
                                                    " AND (TarPryGestion.idPryGestion IS NULL)  ORDER BY TarClientes.Orden ASC", NEGGeneral.General.tipoAcceso.SoloLectura)
            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TarifasCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return itblResultado
        End Try
    End Function

    ''' <summary>
    ''' Same lookup restricted to tariffs linked to the given project; an error returns the empty
    ''' table.
    ''' </summary>
    Function TarifasClienteObra(ByVal idCliente As Integer, ByVal idTabla As Integer, ByVal NombreTabla As String, ByVal idPryGestion As Integer) As DataTable
        'esta consulta busca una tarifa por el id del producto y el cliente 
        'si el producto no tiene tarifa asignada busca la tarifa general
        Dim itblResultado As New DataTable

        Try
            itblResultado = negocioFichas.EjecutarSelect(" SELECT         TOP 1          Precio, Descuento,Nombre, 'PRECIO TARIFA' AS Seguimiento " & _
                                                    " FROM   TarLineas         INNER JOIN Tarifa ON TarLineas.idTarifa = Tarifa.idTarifa         " & _
                                                    " RIGHT OUTER JOIN TarClientes ON Tarifa.idTarifa = TarClientes.idTarifa         " & _
                                                    "  LEFT OUTER JOIN TarPryGestion ON Tarifa.idTarifa = TarPryGestion.idTarifa " & _
                                                    " WHERE (TarClientes.idCliente = " & idCliente & " )       " & _
                                                    "  AND (TarLineas.id" & NombreTabla & " = " & idTabla & ")      " & _
                                                    " AND (TarPryGestion.idPryGestion=" & idPryGestion & ")  ORDER BY TarClientes.Orden ASC", NEGGeneral.General.tipoAcceso.SoloLectura)
            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TarifasCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return itblResultado
        End Try
    End Function
#End Region
    ''' <summary>
    ''' Returns price, description, VAT rate and VAT id for a billable concept; if the inner join
    ''' finds nothing (no concept or no VAT type), a placeholder row is added and the user is told.
    ''' </summary>
    Function PrecioCntFacturable(ByVal pidCntFacturable As Integer) As DataTable
        Dim itblResultado As New DataTable

        Try

            CadenaSQL = " SELECT Precio,Descripcion, TipIva.ValorReal,TipIva.idTipIva " & _
                        " FROM CntFacturable INNER JOIN  TipIva ON CntFacturable.idTipIva = TipIva.idTipIva " & _
                        " WHERE  (idCntFacturable = " & pidCntFacturable & ")"

            itblResultado = negocioFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count = 0 Then
                ' Fills only the first two columns (Precio 0, Descripcion 0); the VAT columns stay
                ' null.
                itblResultado.Rows.Add(0, 0)
                Dim desConcepto As String = ""
                ' The description is read again without the VAT join, so a concept without VAT can
                ' still be named in the message.
                Conexion.AgregarParametro("idCntFacturable", pidCntFacturable)
                Dim dtblDes As DataTable = Conexion.CargarDataTable(" SELECT Descripcion FROM CntFacturable WHERE (idCntFacturable = @idCntFacturable)", tipoConsulta.Texto, tipoAcceso.SoloLectura)
                ' Parameters are cleared so the next command on the shared Conexion does not
                ' receive this one.
                Conexion.Parametros.Clear()
                If dtblDes.Rows.Count > 0 Then desConcepto = dtblDes.Rows(0).Item(0).ToString

                MessageBox.Show("El Concepto Facturable : " & desConcepto & vbCrLf & " no tiene ningun precio ni iva asignado ", "Precio concepto Facturable", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
            Return itblResultado

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarCntFacturable", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return itblResultado
        End Try
    End Function

    ''' <summary>
    ''' Sets SinFilas to True when the client has no annex row joined to a payment condition and
    ''' returns that flag; calling it before EnlazarFormaCondicionPago for the same client
    ''' suppresses that method's warning.
    ''' </summary>
    Function ComprobarEnlazarFormaCondicionPago(ByVal pidCliente As Integer) As Boolean
        Dim itblResultado As New DataTable
        ' Reset at the start, so the flag reflects only the latest check.
        SinFilas = False
        Me.CadenaSQL = " SELECT CliAnexo.idTipFormaPago, CnPago.Descripcion, CnPago.DtoProntoPago," & _
            "        CnPago.RecargoFinanciero, CliAnexo.idTipIva,CliAnexo.idCnPago " & _
            " FROM  CliAnexo        INNER JOIN " & _
            "  CnPago ON CliAnexo.idCnPago = CnPago.idCnPago " & _
           " WHERE (idCliente = " & pidCliente & ")"

        itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
        If itblResultado.Rows.Count = 0 Then
            SinFilas = True
        End If

        Return SinFilas
    End Function
    ''' <summary>
    ''' Returns the client's payment form, condition description, prompt-payment discount, financial
    ''' surcharge, VAT type and condition id, with defaults when missing; on error the function
    ''' returns Nothing.
    ''' </summary>
    Function EnlazarFormaCondicionPago(ByVal pidCliente As Integer) As DataTable
        Dim itblResultado As New DataTable

        Try
            Me.CadenaSQL = " SELECT CliAnexo.idTipFormaPago, CnPago.Descripcion, CnPago.DtoProntoPago," & _
                           "        CnPago.RecargoFinanciero, CliAnexo.idTipIva,CliAnexo.idCnPago " & _
                           " FROM  CliAnexo        INNER JOIN " & _
                           "  CnPago ON CliAnexo.idCnPago = CnPago.idCnPago " & _
                           " WHERE (idCliente = " & pidCliente & ")"

            itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
            If itblResultado.Rows.Count = 0 Then
                ' The warning is shown only when ComprobarEnlazarFormaCondicionPago has not
                ' reported missing rows.
                If SinFilas = False Then
                    MessageBox.Show("El Cliente seleccionado no tiene ninguna forma de pago o condición de pago asignada", "Comprobar Datos Cliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' Default row in query column order: no payment form, empty description, 0
                ' discount and surcharge, VAT type 3, no condition.
                itblResultado.Rows.Add(0, "", 0, 0, 3, 0)
            Else
                ' A null VAT type is first set to 0 so the 0 test below covers null too.
                If IsDBNull(itblResultado.Rows(0).Item(4)) Then
                    itblResultado.Rows(0).Item(4) = 0
                End If
                ' A VAT type of 0 is replaced by 3, the same value as the default row.
                If CInt(itblResultado.Rows(0).Item(4)) = 0 Then
                    itblResultado.Rows(0).Item(4) = 3
                End If
            End If

            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarFormaCondicionCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    Function DescripcionCondicionPago(ByVal pidCnPago As Integer) As DataTable
        Dim itblResultado As New DataTable

        Try
            If pidCnPago.ToString <> "" Then
                ' Columns come back as Descripcion, RecargoFinanciero, DtoProntoPago, an order
                ' that differs from EnlazarFormaCondicionPago's, so callers must index by this
                ' order. An unknown id gives an empty table.
                Me.CadenaSQL = " SELECT Descripcion,RecargoFinanciero,DtoProntoPago" & _
                                "  FROM CnPago" & _
                                " WHERE (idCnPago = " & pidCnPago & ")"

                itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)
                Return itblResultado
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescripcionCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    Private Function PrecioMaterialCliente(ByVal pidCliente As Integer, ByVal pidMaterial As Integer, ByVal pTabla As String) As DataTable
        Dim itblResultado As New DataTable
        Try

            ' pTabla chooses the relation table: "MATERIAL" reads RlMatCli and "CNTFACTURABLE"
            ' reads RlCntCli, compared without regard to case.
            If pTabla.ToUpper = "MATERIAL" Then
                Me.CadenaSQL = " SELECT Precio, Descuento, '' AS Nombre, 'PRECIO MATERIAL CLIENTE' AS Seguimiento " & _
                                " FROM RlMatCli " & _
                                " WHERE (idMaterial = " & pidMaterial & " ) AND (idCliente = " & pidCliente & ") "
            Else
                If pTabla.ToUpper = "CNTFACTURABLE" Then
                    Me.CadenaSQL = " SELECT Precio, Descuento, '' AS Nombre, 'PRECIO CNTFACTURABLE CLIENTE' AS Seguimiento " & _
                                    " FROM RlCntCli " & _
                                    " WHERE (idCliente =  " & pidCliente & ") AND (idCntFacturable = " & pidMaterial & ") "

                End If
            End If

            itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count = 0 Then
                ' A price of -1 marks "no client-specific price", which PrecioCliente tests to
                ' move on to tariffs.
                itblResultado.Rows.Add(-1, 0, "", "PRECIO " & pTabla & " CLIENTE")
            End If
            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterialCliente", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Information)
        End Try
    End Function

    Function PrecioMaterialGenerico(ByVal pidMaterial As Integer, ByVal pTabla As String) As DataTable
        Dim itblResultado As New DataTable
        ' Generic sale price with no discount. With no price row a (0) row is added and a message
        ' shown; errors return the table without a message.
        Try
            If pTabla.ToUpper = "MATERIAL" Then
                Me.CadenaSQL = " SELECT PrecioVenta, 0 AS Descuento, '' as Nombre, 'PRECIO MATERIAL GENERICO' AS Seguimiento  " & _
                               "  FROM  MatAnexo " & _
                                " WHERE (idMaterial = " & pidMaterial & ")"
            Else
                If pTabla.ToUpper = "CNTFACTURABLE" Then
                    Me.CadenaSQL = " SELECT Precio, 0 AS Descuento, '' as Nombre, 'PRECIO CONCEPTO GENERICO' AS Seguimiento " & _
                                " FROM CntFacturable " & _
                                " WHERE (idCntFacturable = " & pidMaterial & ") "
                End If
            End If
            itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count = 0 Then
                itblResultado.Rows.Add(0)
                MessageBox.Show("El material seleccionado no tiene precio asignado", "Precio material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return itblResultado
        Catch ex As Exception
            Return itblResultado
        End Try
    End Function

    Function PrecioMaterialGenericoCompra(ByVal pidMaterial As Integer, ByVal pTabla As String) As DataTable
        Dim itblResultado As New DataTable
        Try

            If pTabla.ToUpper = "MATERIAL" Then
                ' Uses the cost price, aliased as Precio so callers read it like the other price
                ' tables.
                Me.CadenaSQL = " SELECT PrecioCoste as Precio, 0 AS Descuento, '' as Nombre, 'PRECIO MATERIAL GENERICO' AS Seguimiento  " & _
                               "  FROM  MatAnexo " & _
                                " WHERE (idMaterial = " & pidMaterial & ")"
            End If
            itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            If itblResultado.Rows.Count = 0 Then
                itblResultado.Rows.Add(0)
                MessageBox.Show("El material seleccionado no tiene precio asignado", "Precio material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return itblResultado
        Catch ex As Exception
            Return itblResultado
        End Try
    End Function
    ''' <summary>
    ''' Busca un precio para un cliente de un material , servicio o cnfacturable
    ''' </summary>
    ''' <param name="pidCliente"></param>
    ''' <param name="pidMaterial"></param>
    ''' <returns>Devuelve un datatable. ****Obligatorio editar el valor de retorno</returns>
    ''' <remarks></remarks>
    Function PrecioCliente(ByVal pidCliente As Integer, ByVal pidMaterial As Integer, ByVal pTabla As String, Optional ByVal pidPryGestion As Integer = -1)
        Dim itblResultado, dtbGenerico As New DataTable
        Dim ittblTarifa, itblTarifa As New DataTable

        Try
            ' Price search order: client-specific price, then the project tariff when
            ' pidPryGestion is given, then the client's general tariff, then the generic price.
            ' Each table returned has Precio, Descuento, Nombre and Seguimiento columns except the
            ' generic fallback row when nothing is found.
            itblResultado = PrecioMaterialCliente(pidCliente, pidMaterial, pTabla)

            ' The client price is rejected when the lookup failed (Nothing), is null, or is the -1
            ' marker.
            If itblResultado Is Nothing OrElse IsDBNull(itblResultado.Rows(0).Item(0)) OrElse itblResultado.Rows(0).Item(0) = -1 Then
                If pidPryGestion <> -1 Then
                    itblTarifa = TarifasClienteObra(pidCliente, pidMaterial, pTabla, pidPryGestion)
                    ' A tariff counts only when exactly one row came back; the TOP 1 queries
                    ' return at most one.
                    If itblTarifa.Rows.Count = 1 Then
                        Return itblTarifa
                    End If

                    ittblTarifa = TarifasCliente(pidCliente, pidMaterial, pTabla)
                    If ittblTarifa.Rows.Count = 1 Then
                        Return ittblTarifa
                    End If
                    dtbGenerico = PrecioMaterialGenerico(pidMaterial, pTabla)
                    Return dtbGenerico
                Else
                    ittblTarifa = TarifasCliente(pidCliente, pidMaterial, pTabla)
                    If ittblTarifa.Rows.Count = 1 Then
                        Return ittblTarifa
                    End If
                    dtbGenerico = PrecioMaterialGenerico(pidMaterial, pTabla)
                    Return dtbGenerico
                End If
            Else
                Return itblResultado
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Function PrecioProveedor(ByVal pidProveedor As Integer, ByVal pidMaterial As Integer) As DataTable
        Dim itblResultado, dtbGenerico As New DataTable

        Try
            itblResultado = PrecioMaterialProveedor(pidProveedor, pidMaterial)
            ' Supplier-specific prices marked -1 or empty fall back to the material's generic cost
            ' price.
            If itblResultado.Rows(0).Item(0).ToString = "-1" Or itblResultado.Rows(0).Item(0).ToString = "" Then
                dtbGenerico = PrecioMaterialGenericoCompra(pidMaterial, "MATERIAL")
                Return dtbGenerico
            End If
            itblResultado.Rows(0).Item("Precio") = itblResultado.Rows(0).Item("Precio")
            ' Seguimiento labels the row as a supplier price; any exception returns Nothing after
            ' a dialog.
            itblResultado.Rows(0).Item("Seguimiento") = "PRECIO MATERIAL PROVEEDOR"
            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Function

    Function PrecioMaterialProveedor(ByVal pidProveedor As Integer, ByVal pidMaterial As Integer) As DataTable
        Dim itblResultado As New DataTable

        Try
            Me.CadenaSQL = " SELECT Precio, Descuento, '' AS Nombre, 'PRECIO MATERIAL PROVEEDOR' AS Seguimiento " & _
                                " FROM RlMatPro " & _
                                " WHERE (idProveedor = " & pidProveedor & " ) AND (idMaterial = " & pidMaterial & ") "

            itblResultado = negocioFichas.EjecutarSelect(Me.CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)


            ' Adds the -1 marker row that PrecioProveedor checks for.
            If itblResultado.Rows.Count = 0 Then
                itblResultado.Rows.Add(-1, 0, "", "PRECIO MATERIAL PROVEEDOR")
            End If
            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PrecioMaterialProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    'Funcion IvaMaterial
    Function ivaMaterial(ByVal pidMaterial As Integer) As DataTable
        Dim itblResultado As New DataTable
        Try
            ' Joins the material's annex to its VAT type to get the rate and the VAT id.
            CadenaSQL = " SELECT TipIva.ValorReal,TipIva.idTipIva " & _
                        " FROM   MatAnexo INNER JOIN         TipIva ON MatAnexo.idTipIva = TipIva.idTipIva " & _
                        " WHERE  (MatAnexo.idMaterial = " & pidMaterial & " )"
            itblResultado = negocioFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            ' When the lookup does not return exactly one row, a (0, 0) row is added, so a
            ' material with no VAT gives rate 0 and id 0.
            If itblResultado.Rows.Count = 1 Then Return itblResultado
            itblResultado.Rows.Add(0, 0)

            Return itblResultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ivaMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
    'Funcion Descuento Proveedor
    Function DescuentoProveedor(ByVal pidProveedor As Integer) As Double
        Dim itblResultado As New DataTable
        Try
            ' ISNULL turns a missing discount into 0.
            CadenaSQL = " SELECT ISNULL(Descuento,0) " & _
                        " FROM ProAnexo " & _
                        " WHERE (idProveedor= " & pidProveedor & " )  "
            itblResultado = negocioFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.SoloLectura)

            ' A supplier without an annex row also yields 0, as does any error.
            If itblResultado.Rows.Count = 0 Then itblResultado.Rows.Add(0)
            DescuentoProveedor = CDbl(itblResultado.Rows(0).Item(0))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DescuentoProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    'comprobar RL que no exitan, comprobar RL si ya existen, RL existentes actualizarlas, RL no existentes actualizarlas
    Sub comprobarRelacionesPry(ByVal pidPryGestion As Integer, ByVal pTablaPrincipal As String, ByVal pTablaLinea As String, ByVal pidTablaPrincipal As Integer)
        Dim i, idMaterial, idRlPryPre, idpryGestionRL, idRlPryPrignr, igntotales, idRLGeneral, idRlPryPreGeneral, idPryGestionGeneral, exitRL, idRl As Integer
        Dim cantidad As Double
        Dim itblAlbaranLineas, itblprypreRL, itblRlGeneral As DataTable

        Try
            ' An Integer always has non-empty text, so only a project id of 0 skips the work.
            If pidPryGestion.ToString <> "" And pidPryGestion.ToString <> "0" Then
                itblAlbaranLineas = New DataTable
                ' Loads every line of the document, using the foreign key "id" plus the main table
                ' name.
                itblAlbaranLineas = negocioFichas.EjecutarSelect("SELECT * FROM " & pTablaLinea & " WHERE id" & pTablaPrincipal & "=" & pidTablaPrincipal, NEGGeneral.General.tipoAcceso.SoloLectura)

                If itblAlbaranLineas.Rows.Count > 0 Then
                    For i = 0 To itblAlbaranLineas.Rows.Count - 1
                        ' Despite the variable name this is the line's own id, read from "id" plus
                        ' the line table name.
                        idMaterial = CInt(itblAlbaranLineas.Rows(i).Item("id" & pTablaLinea))
                        cantidad = CDbl(itblAlbaranLineas.Rows(i).Item("Cantidad"))
                        itblRlGeneral = New DataTable
                        ' Finds every project link row pointing at this line.
                        itblRlGeneral = negocioFichas.EjecutarSelect("SELECT * FROM RLPRYPRE WHERE id" & pTablaLinea & "=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)
                        If itblRlGeneral.Rows.Count > 0 Then
                            If itblRlGeneral.Rows.Count = 1 Then
                                idpryGestionRL = CInt(itblRlGeneral.Rows(0).Item("idPryGestion"))
                                idRlPryPre = CInt(itblRlGeneral.Rows(0).Item("idRlPryPre"))

                                ' A single link for this project just gets the new quantity.
                                If idpryGestionRL = pidPryGestion Then
                                    negocioFichas.EjecutarSQL("UPDATE RLPRYPRE SET Cantidad=" & negocioFichas.FormatoSql(cantidad.ToString) & " WHERE idRlPryPre=" & idRlPryPre, NEGGeneral.General.tipoAcceso.SoloLectura)
                                Else
                                    ' A link belonging to another project is detached by clearing
                                    ' its line column, then a new link for this project is
                                    ' inserted. Example: a line linked to project 3 on a document
                                    ' now under project 5 ends with the old row detached and a new
                                    ' row for project 5.
                                    negocioFichas.EjecutarSQL("UPDATE RLPRYPRE SET id" & pTablaLinea & "=NULL WHERE idRlPryPre=" & idRlPryPre, NEGGeneral.General.tipoAcceso.SoloLectura)
                                    ' The new row id comes from CalcularIdMaximo on RLPRYPRE.
                                    idRlPryPre = negocioFichas.CalcularIdMaximo("RLPRYPRE", NEGGeneral.General.tipoAcceso.SoloLectura)

                                    negocioFichas.EjecutarSQL("INSERT INTO RLPRYPRE (idRlPryPre, idPryGestion, Cantidad, id" & pTablaLinea & ") VALUES (" & idRlPryPre & ", " & pidPryGestion & ", " & negocioFichas.FormatoSql(cantidad.ToString) & ", " & idMaterial & ")", NEGGeneral.General.tipoAcceso.SoloLectura)
                                End If
                            ElseIf itblRlGeneral.Rows.Count > 1 Then

                                ' Counts how many existing links belong to this project while the
                                ' other links are detached.
                                igntotales = 0
                                For idRLGeneral = 0 To itblRlGeneral.Rows.Count - 1
                                    idPryGestionGeneral = CInt(itblRlGeneral.Rows(idRLGeneral).Item("idPryGestion"))
                                    idRlPryPreGeneral = CInt(itblRlGeneral.Rows(idRLGeneral).Item("idRlPryPre"))
                                    If idPryGestionGeneral = pidPryGestion Then
                                        negocioFichas.EjecutarSQL("UPDATE RLPRYPRE SET Cantidad=" & negocioFichas.FormatoSql(cantidad.ToString) & " WHERE idRlPryPre=" & idRlPryPreGeneral, NEGGeneral.General.tipoAcceso.SoloLectura)
                                        igntotales = igntotales + 1
                                    Else
                                        negocioFichas.EjecutarSQL("UPDATE RLPRYPRE SET id" & pTablaLinea & "=NULL WHERE idRlPryPre=" & idRlPryPreGeneral, NEGGeneral.General.tipoAcceso.SoloLectura)
                                    End If
                                Next

                                ' Only when none of several links matched the project is a new
                                ' link inserted.
                                If igntotales = 0 Then
                                    idRl = negocioFichas.CalcularIdMaximo("RLPRYPRE", NEGGeneral.General.tipoAcceso.SoloLectura)
                                    negocioFichas.EjecutarSQL("INSERT INTO RLPRYPRE (idRlPryPre, idPryGestion, Cantidad, id" & pTablaLinea & ") VALUES (" & idRl & ", " & pidPryGestion & ", " & negocioFichas.FormatoSql(cantidad.ToString) & ", " & idMaterial & ")", NEGGeneral.General.tipoAcceso.SoloLectura)
                                End If

                            End If
                        Else
                            ' A line with no link gets a new one carrying its quantity.
                            idRl = negocioFichas.CalcularIdMaximo("RLPRYPRE", NEGGeneral.General.tipoAcceso.SoloLectura)

                            negocioFichas.EjecutarSQL("INSERT INTO RLPRYPRE (idRlPryPre, idPryGestion, Cantidad, id" & pTablaLinea & ") VALUES (" & idRl & ", " & pidPryGestion & ", " & negocioFichas.FormatoSql(cantidad.ToString) & ", " & idMaterial & ")", NEGGeneral.General.tipoAcceso.SoloLectura)
                        End If
                    Next

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarRelacionesPry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Funcion que convierte al unidad de medida de venta
    Function ConversionVentas(ByVal NumOficial As String, ByVal idMaterial As Integer, ByVal Cantidad As Double, ByVal TipoUdCantidad As String) As Double
        'FUNCION PARA CONVERTIR UNIDADES 
        'PASAMOS LA TABLA AL QUE QUEREMOS CONVERTIR LA CANTIDAD , 
        'Y LA DIRECCION DE ORIGEN Y DESTIONO A LA NUEVA FUNCION 
        'SI LA UNIDADA INTERNA Y VENTA NO TIENE LA MISM UNIDAD DE MEDIDA BUSCA SU CONVERSION EN LA TABLAS: 
        ' MatUdMedidaAB  SI LA CONVERSIO ESTA EN A->B  MULTIPLICADOR POR EL FACTOR Y SINO ESTABA DIVIDE POR ESE MISMO NUMERO 
        ' POR ULTIMO SI NO ENCUENTRA LA CONVERSIO DE UNIDADES EN LA TABLA MatUdMedidaAB  lA REALIZACION VICEVERSA LO QUE ENCUENTRE  
        'si no encuentra conversion se le da una unidad 
        Dim descripcionMaterial, ReferenciaMaterial As String
        Dim ldtblMatUdMed, lDtbl, ldtblMatUdMedAB, ldtblMatUdMedBA As DataTable

        Dim idUdVenta, idUdInterna, FactorVenta As Integer
        Dim FactorConversionVenta As Double
        Dim cantVenta, cantComprobar As Double

        ldtblMatUdMed = New DataTable
        lDtbl = New DataTable
        Try
            ' Collects every problem found so they can be shown in one message at the end.
            lDtbl.Columns.Add("INCIDENCIAS")


            'busco del material unidad de medida A/B
            ldtblMatUdMedAB = New DataTable

            ' The material row supplies the description and reference used in messages; without it
            ' the quantity is returned unchanged.
            ldtblMatUdMedAB = negocioFichas.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)

            If ldtblMatUdMedAB.Rows.Count > 0 Then
                descripcionMaterial = ldtblMatUdMedAB.Rows(0).Item("Descripcion").ToString
                ReferenciaMaterial = ldtblMatUdMedAB.Rows(0).Item("Referencia").ToString

                'NUEVA FORMA BASADA EN RLMATUDMEDIDA
                ldtblMatUdMedBA = negocioFichas.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE Interna=1 AND idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)
                ' The internal unit comes from the RlMatUdMedida row flagged Interna; without it
                ' the quantity is returned unchanged.
                If ldtblMatUdMedBA.Rows.Count > 0 Then
                    If ldtblMatUdMedBA.Rows(0).Item("idTipUnidadMedida").ToString = "" Then
                        idUdInterna = 0
                        lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definida la unidad de medida interna correctamente.")
                    Else
                        idUdInterna = CInt(ldtblMatUdMedBA.Rows(0).Item("idTipUnidadMedida"))
                    End If
                    'comprobar la unidad de medida de venta 
                    ldtblMatUdMed = New DataTable

                    ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE Venta=1 AND idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)
                    If ldtblMatUdMed.Rows.Count > 0 Then
                        If ldtblMatUdMed.Rows(0).Item("idTipUnidadMedida").ToString = "" Then
                            idUdVenta = 0
                            lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definida la unidad de medida venta correctamente.")
                        Else
                            idUdVenta = CInt(ldtblMatUdMed.Rows(0).Item("idTipUnidadMedida"))
                        End If
                        ' Same internal and sale unit means no conversion.
                        If idUdVenta = idUdInterna Then
                            cantVenta = Cantidad
                        Else
                            ldtblMatUdMed = New DataTable
                            ' First looks for a factor stored as A = internal, B = sale.
                            ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMaterial & " AND idTipUniMedA=" & idUdInterna & "AND idTipUniMedB=" & idUdVenta, NEGGeneral.General.tipoAcceso.SoloLectura)
                            If ldtblMatUdMed.Rows.Count > 0 Then
                                If ldtblMatUdMed.Rows(0).Item("factor").ToString = "" Then
                                    FactorConversionVenta = 1
                                    lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades correctamente.")
                                Else
                                    FactorConversionVenta = CDbl(ldtblMatUdMed.Rows(0).Item("factor"))
                                End If

                                ' With that direction, "VENTA" divides and "INTERNA" multiplies.
                                ' Example: factor 12 and quantity 24 give 2 for VENTA and 288 for
                                ' INTERNA. Any other TipoUdCantidad leaves the result at 0.
                                Select Case TipoUdCantidad.ToUpper
                                    Case "VENTA"
                                        cantVenta = Cantidad / FactorConversionVenta
                                    Case "INTERNA"
                                        cantVenta = Cantidad * FactorConversionVenta
                                End Select

                            Else
                                ldtblMatUdMed = New DataTable
                                ' Otherwise looks for the reverse pair, A = sale, B = internal;
                                ' when neither exists a factor of 1 is used and an incidence is
                                ' recorded.
                                ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMaterial & " AND idTipUniMedA=" & idUdVenta & "AND idTipUniMedB=" & idUdInterna, NEGGeneral.General.tipoAcceso.SoloLectura)
                                If ldtblMatUdMed.Rows.Count > 0 Then
                                    If ldtblMatUdMed.Rows(0).Item("factor").ToString = "" Then
                                        FactorConversionVenta = 1
                                        lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades correctamente.")
                                    Else
                                        FactorConversionVenta = CDbl(ldtblMatUdMed.Rows(0).Item("factor"))
                                    End If
                                Else
                                    FactorConversionVenta = 1
                                    lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades. ")

                                End If
                                ' The reverse direction swaps the operations: "VENTA" multiplies
                                ' and "INTERNA" divides.
                                Select Case TipoUdCantidad.ToUpper
                                    Case "VENTA"
                                        cantVenta = Cantidad * FactorConversionVenta
                                    Case "INTERNA"
                                        cantVenta = Cantidad / FactorConversionVenta

                                End Select
                            End If
                        End If
                    Else
                        ' With no sale unit defined, the quantity is returned unchanged.
                        cantVenta = Cantidad
                    End If
                Else
                    cantVenta = Cantidad
                End If
            Else
                cantVenta = Cantidad
            End If

            ' All incidences are listed in one dialog that also states the defaults used.
            If lDtbl.Rows.Count > 0 Then
                Dim sMsg As String = "En el calculo de la unidad se encontraron las siguientes incidencias: " & vbCrLf
                Dim cadena As String

                For i As Integer = 0 To lDtbl.Rows.Count - 1
                    cadena = "  · " & lDtbl.Rows(i).Item("INCIDENCIAS").ToString & vbCrLf
                    sMsg &= cadena
                Next

                sMsg &= "Revise la información con incidencias. Se han utilizado valores por defecto: Para la unidades con incidencia UD.; Para el factor 1."

                MessageBox.Show(sMsg, "Incidencias en la cantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' An exception shows a dialog and returns 0.
            ConversionVentas = cantVenta
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConversionVentas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    'Funcion que convierte al unidad de medida de compra
    Function ConversionCompras(ByVal NumOficial As String, ByVal idMaterial As Integer, ByVal Cantidad As Double, ByVal TipoUdCantidad As String) As Double
        'FUNCION PARA CONVERTIR UNIDADES 
        'PASAMOS LA TABLA AL QUE QUEREMOS CONVERTIR LA CANTIDAD , 
        'Y LA DIRECCION DE ORIGEN Y DESTIONO A LA NUEVA FUNCION 
        'SI LA UNIDADA INTERNA Y COMPRA NO TIENE LA MISM UNIDAD DE MEDIDA BUSCA SU CONVERSION EN LA TABLAS: 
        ' MatUdMedidaAB  SI LA CONVERSIO ESTA EN A->B  MULTIPLICADOR POR EL FACTOR Y SINO ESTABA DIVIDE POR ESE MISMO NUMERO 
        ' POR ULTIMO SI NO ENCUENTRA LA CONVERSIO DE UNIDADES EN LA TABLA MatUdMedidaAB  lA REALIZACION VICEVERSA LO QUE ENCUENTRE  
        'si no encuentra conversion se le da una unidad 
        Dim descripcionMaterial, ReferenciaMaterial As String
        Dim ldtblMatUdMed, lDtbl, ldtblMatUdMedAB, ldtblMatUdMedBA As DataTable

        Dim idUdCOmpra, idUdInterna, FactorCompra As Integer
        Dim FactorCOnversionCompra As Double
        Dim cantCompra, cantComprobar As Double

        ldtblMatUdMed = New DataTable
        lDtbl = New DataTable
        Try
            ' Same procedure as ConversionVentas using the purchase unit flagged Compra and the
            ' "COMPRA" keyword.
            lDtbl.Columns.Add("INCIDENCIAS")

            'busco del material unidad de medida A/B
            ldtblMatUdMedAB = New DataTable

            ldtblMatUdMedAB = negocioFichas.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)

            If ldtblMatUdMedAB.Rows.Count > 0 Then
                descripcionMaterial = ldtblMatUdMedAB.Rows(0).Item("Descripcion").ToString
                ReferenciaMaterial = ldtblMatUdMedAB.Rows(0).Item("Referencia").ToString

                'NUEVA FORMA BASADA EN RLMATUDMEDIDA
                ldtblMatUdMedBA = negocioFichas.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE Interna=1 AND idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)
                If ldtblMatUdMedBA.Rows.Count > 0 Then
                    If ldtblMatUdMedBA.Rows(0).Item("idTipUnidadMedida").ToString = "" Then
                        idUdInterna = 0
                        lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definida la unidad de medida interna correctamente.")
                    Else
                        idUdInterna = CInt(ldtblMatUdMedBA.Rows(0).Item("idTipUnidadMedida"))
                    End If
                    'comprobar la unidad de medida de compra 
                    ldtblMatUdMed = New DataTable

                    ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM RlMatUdMedida WHERE Compra=1 AND idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SoloLectura)
                    If ldtblMatUdMed.Rows.Count > 0 Then
                        If ldtblMatUdMed.Rows(0).Item("idTipUnidadMedida").ToString = "" Then
                            idUdCOmpra = 0
                            lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definida la unidad de medida Compra correctamente.")
                        Else
                            idUdCOmpra = CInt(ldtblMatUdMed.Rows(0).Item("idTipUnidadMedida"))
                        End If
                        ' Same internal and purchase unit means no conversion.
                        If idUdCOmpra = idUdInterna Then
                            cantCompra = Cantidad
                        Else
                            ldtblMatUdMed = New DataTable
                            ' First tries the pair A = internal, B = purchase.
                            ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMaterial & " AND idTipUniMedA=" & idUdInterna & "AND idTipUniMedB=" & idUdCOmpra, NEGGeneral.General.tipoAcceso.SoloLectura)
                            If ldtblMatUdMed.Rows.Count > 0 Then
                                If ldtblMatUdMed.Rows(0).Item("factor").ToString = "" Then
                                    FactorCOnversionCompra = 1
                                    lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades correctamente.")
                                Else
                                    FactorCOnversionCompra = CDbl(ldtblMatUdMed.Rows(0).Item("factor"))
                                End If

                                ' With that direction, "COMPRA" divides and "INTERNA" multiplies;
                                ' any other keyword leaves 0.
                                Select Case TipoUdCantidad.ToUpper
                                    Case "COMPRA"
                                        cantCompra = Cantidad / FactorCOnversionCompra
                                    Case "INTERNA"
                                        cantCompra = Cantidad * FactorCOnversionCompra
                                End Select

                            Else
                                ldtblMatUdMed = New DataTable
                                ldtblMatUdMed = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMaterial & " AND idTipUniMedA=" & idUdCOmpra & "AND idTipUniMedB=" & idUdInterna, NEGGeneral.General.tipoAcceso.SoloLectura)
                                If ldtblMatUdMed.Rows.Count > 0 Then
                                    If ldtblMatUdMed.Rows(0).Item("factor").ToString = "" Then
                                        FactorCOnversionCompra = 1
                                        lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades correctamente.")
                                    Else
                                        FactorCOnversionCompra = CDbl(ldtblMatUdMed.Rows(0).Item("factor"))
                                    End If
                                Else
                                    FactorCOnversionCompra = 1
                                    lDtbl.Rows.Add("Albarán: " & NumOficial & ". El material " & descripcionMaterial & " de Ref.:  " & ReferenciaMaterial & " no tiene definido el factor entre sus unidades. ")

                                End If
                                ' For the reverse pair the operations swap: "COMPRA" multiplies
                                ' and "INTERNA" divides.
                                Select Case TipoUdCantidad.ToUpper
                                    Case "COMPRA"
                                        cantCompra = Cantidad * FactorCOnversionCompra
                                    Case "INTERNA"
                                        cantCompra = Cantidad / FactorCOnversionCompra

                                End Select
                            End If
                        End If
                    Else
                        cantCompra = Cantidad
                    End If
                Else
                    cantCompra = Cantidad
                End If
            Else
                cantCompra = Cantidad
            End If

            ' Incidences are reported together, as in ConversionVentas.
            If lDtbl.Rows.Count > 0 Then
                Dim sMsg As String = "En el calculo de la unidad se encontraron las siguientes incidencias: " & vbCrLf
                Dim cadena As String

                For i As Integer = 0 To lDtbl.Rows.Count - 1
                    cadena = "  · " & lDtbl.Rows(i).Item("INCIDENCIAS").ToString & vbCrLf
                    sMsg &= cadena
                Next

                sMsg &= "Revise la información con incidencias. Se han utilizado valores por defecto: Para la unidades con incidencia UD.; Para el factor 1."

                MessageBox.Show(sMsg, "Incidencias en la cantidad", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' An exception shows a dialog and returns 0.
            ConversionCompras = cantCompra
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConversionCompras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

End Class
