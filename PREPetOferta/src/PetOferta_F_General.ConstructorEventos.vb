' Drives a record form whose lines, stored as PETOFERTALIN rows, compare up to four suppliers.
' Text boxes 11 to 14 hold the supplier ids, 15 to 18 hold their names, and check boxes 23 to 26
' mark one supplier as winner. NegFicha sends SQL text to SQL Server for the current record
' idTabla. Searches open through LanzarVentanaBusqueda, and the clicked button is kept in
' ultimoBoton so the Activated handler can clear abiertoDesdeBusqueda on return. Ganadores and the
' TextChanged handlers decide which winner boxes are enabled, and the CheckedChanged handlers keep
' only one winner checked. Each event handler catches its own exceptions and shows the message in
' a box titled with the handler's name.
Imports NEGFichas
Imports System.Data.SqlClient
Imports NEGGeneral
Imports NEGGeneral.tipoAcceso
Imports PREFormFicha.FormFicha
Imports PREFormFicha
Imports CLPTextBox
Imports CLPComboBox
Imports System.Drawing
Imports PREFormTablaTipo.FormTablaTipo
Imports Janus.Windows.GridEX


Partial Public Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha


    ''' <summary>
    ''' If InitializeComponent throws, the error is only shown in a message box titled CONSTRUCTOR.
    ''' The form is still created, and some of its controls may not exist.
    ''' </summary>
    Sub New()
        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Catch x As Exception
            MessageBox.Show(x.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#Region "Programación de Métodos Privados"

    ''' <summary>
    ''' Used here only to open the search window as a search-type form owned by this form.
    ''' </summary>
    Dim negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds the last button that launched a search. It starts as a fresh button that was never
    ''' given a Name, so the Name test in the Activated handler fails until a real search button is
    ''' stored.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Runs every SELECT, UPDATE and combo load in this form against SQL Server.
    ''' </summary>
    Dim NegFicha As New NEGFichas.General
    Dim NegFicha4 As New NEGFichas.General
    Dim nombreTablaBorrar As String = "petofertaanexo"

    ' Opens the search for nombretabla over the container that holds the button, as the other record forms do.
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim ventana As PREHerramientaBuscar.FRMBuscar = Nothing
        ' Records the searched table in the shared casoBusqueda state before the window opens.
        casoBusqueda = nombretabla
        ' The search window is bound to the container that holds the button: SplitContainer2 for a
        ' splitter panel, JTab for a tab page. The two constructor calls differ in their extra
        ' arguments.
        If TypeOf boton.Parent Is SplitterPanel Then
            ventana = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            ventana = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        End If
        negocioGeneral.AbrirVentana(ventana, Me, Global.NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub


#Region "Ocultos"

#End Region

#Region "Validaciones"

#End Region

#Region "Vaciar Cajas"

    ''' <summary>
    ''' Clears only text boxes 7 to 10; every other field keeps its value.
    ''' </summary>
    Private Sub VaciarCajas()
        Try
            txtpetofertalin_7.Text = ""
            txtpetofertalin_8.Text = ""
            txtpetofertalin_9.Text = ""
            txtpetofertalin_10.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message, "VaciarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Comprobar linea petofertalin"

    ''' <summary>
    ''' For each material on the current record's lines, looks up purchase invoice lines of supplier
    ''' idProveedor for that material. When one exists, its TOTAL is written into the price column
    ''' for supplier slot posicion. Example: posicion 3 writes PRECPROV3, and a TOTAL shown as 12,5
    ''' is sent as 12.5. Materials with no invoice line for that supplier keep their stored price.
    ''' </summary>
    Private Sub ComprobarLineaPetOfertaLin(ByVal posicion As Integer, ByVal idProveedor As Integer)
        Dim dt0 As New DataTable
        Dim dt1 As New DataTable
        Try
            ' Lists the material of every line of record idTabla. A record with no lines skips the
            ' loop entirely.
            dt0 = NegFicha.EjecutarSelect("SELECT     IDMATERIAL " & _
                                             "FROM         PETOFERTALIN " & _
                                             "WHERE     (IDPETOFERTA = " & idTabla & ") ", NEGGeneral.General.tipoAcceso.SqlServer)
            If dt0.Rows.Count > 0 Then


                For i = 0 To dt0.Rows.Count - 1 Step 1
                    If dt0.Rows.Count > 0 Then
                        ' The WHERE clause tests a FACOMPRALIN column, so invoices without a
                        ' matching line return no rows despite the outer join. There is no ORDER
                        ' BY, so which matching line comes first depends on the server.
                        dt1 = NegFicha.EjecutarSelect(" SELECT FACOMPRALIN.TOTAL " & _
                                                           " FROM FACOMPRA " & _
                                                          " LEFT OUTER JOIN FACOMPRALIN ON FACOMPRA.IDFACOMPRA = FACOMPRALIN.IDFACOMPRA " & _
                                                          " WHERE     (FACOMPRA.IDPROVEEDOR = " & idProveedor & ") " & _
                                                          " AND (FACOMPRALIN.IDMATERIAL = " & dt0.Rows(i).Item(0).ToString & ") ", NEGGeneral.General.tipoAcceso.SqlServer)


                        If dt1.Rows.Count > 0 Then
                            ' The comma becomes a dot because TOTAL is turned into text with the
                            ' current culture, and a decimal comma would break the numeric
                            ' literal. posicion is joined into the column name, so posicion 2
                            ' targets PRECPROV2. The UPDATE changes every line of the record that
                            ' carries this material.
                            NegFicha.EjecutarSQL(" UPDATE PETOFERTALIN " & _
                                                  " SET  PRECPROV" & posicion & " =" & Replace(dt1.Rows(0).Item(0).ToString(), ",", ".") & "  " & _
                                                  "WHERE (IDPETOFERTA = " & idTabla & ") AND (IDMATERIAL = " & dt0.Rows(i).Item(0).ToString & ")", NEGGeneral.General.tipoAcceso.SqlServer)
                        End If

                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarLineaPetOfertaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "OpcionBusqueda"

    ''' <summary>
    ''' Material becomes the entity MaterialVenta and CntFacturable stays as it is. Any other name
    ''' leaves both the button Tag and the combo entity unchanged. Text boxes 4 and 5 are cleared
    ''' and CbBuscarPosicion is set to 2 in every case.
    ''' </summary>
    Private Sub OpcionBusqueda(ByVal NombreTabla As String)
        Try
            If NombreTabla = "Material" Then
                BtnBusquedaEspecial.Tag = NombreTabla & "Venta"
                txtpetofertalin_6.CbBuscarEntidad = NombreTabla & "Venta"
            ElseIf NombreTabla = "CntFacturable" Then
                BtnBusquedaEspecial.Tag = NombreTabla
                txtpetofertalin_6.CbBuscarEntidad = NombreTabla
            End If
            txtpetofertalin_4.Text = ""
            txtpetofertalin_5.Text = ""
            txtpetofertalin_6.CbBuscarPosicion = 2
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OpcionBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Ganadores"

    ''' <summary>
    ''' Enables each winner box only when its supplier id holds something other than "0" or empty:
    ''' box 11 drives 23, 12 drives 24, 13 drives 25 and 14 drives 26. Example: ids 7, 0, empty and
    ''' 9 enable 23 and 26 and disable 24 and 25. Boxes are only enabled or disabled here, never
    ''' unchecked.
    ''' </summary>
    Private Sub Ganadores()
        Try


            If Not txtpetofertalin_11.Text = "0" And Not txtpetofertalin_11.Text = "" Then
                chkpetofertalin_23.Enabled = True
            Else
                chkpetofertalin_23.Enabled = False
            End If


            If Not txtpetofertalin_12.Text = "0" And Not txtpetofertalin_12.Text = "" Then
                chkpetofertalin_24.Enabled = True
            Else
                chkpetofertalin_24.Enabled = False
            End If



            If Not txtpetofertalin_13.Text = "0" And Not txtpetofertalin_13.Text = "" Then
                chkpetofertalin_25.Enabled = True
            Else
                chkpetofertalin_25.Enabled = False
            End If


            If Not txtpetofertalin_14.Text = "0" And Not txtpetofertalin_14.Text = "" Then
                chkpetofertalin_26.Enabled = True
            Else
                chkpetofertalin_26.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Ganadores", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


#End Region

#Region "Programación de Métodos Protegidos"

#End Region


#Region "Programación de Métodos Públicos"

#End Region


#Region "Programacion de los eventos del formulario"

    ''' <summary>
    ''' When the form becomes active again after a search, clears abiertoDesdeBusqueda. This happens
    ''' only once a search button has been stored in ultimoBoton.
    ''' </summary>
    Private Sub PetOferta_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try

            If abiertoDesdeBusqueda = True And Not ultimoBoton.Name = "" Then
                abiertoDesdeBusqueda = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PetOferta_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Eventos de campos del formulario"

    ''' <summary>
    ''' Unlike Ganadores, any non-empty text enables the box here, so an id of "0" in box 12 enables
    ''' check box 24.
    ''' </summary>
    Private Sub txtpetofertalin_12_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtpetofertalin_12.TextChanged
        Try
            If txtpetofertalin_12.Text.Length > 0 Then
                Me.chkpetofertalin_24.Enabled = True
            Else
                Me.chkpetofertalin_24.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpetofertalin_12_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the box 12 handler: any non-empty text in box 13, "0" included, enables check
    ''' box 25.
    ''' </summary>
    Private Sub txtpetofertalin_13_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtpetofertalin_13.TextChanged
        Try
            If txtpetofertalin_13.Text.Length > 0 Then
                Me.chkpetofertalin_25.Enabled = True
            Else
                Me.chkpetofertalin_25.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpetofertalin_13_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule again: any non-empty text in box 14 enables check box 26.
    ''' </summary>
    Private Sub txtpetofertalin_14_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtpetofertalin_14.TextChanged
        Try
            If txtpetofertalin_14.Text.Length > 0 Then
                Me.chkpetofertalin_26.Enabled = True
            Else
                Me.chkpetofertalin_26.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpetofertalin_14_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the four winner boxes act as a single choice. Checking 23 clears the others, labels 23
    ''' Ganador in orange and labels the rest --- in black. Clearing the others raises their
    ''' CheckedChanged, but those handlers act only on a check, so the chain stops there. Unchecking
    ''' 23 leaves all labels as they were.
    ''' </summary>
    Private Sub chkpetofertalin_23_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkpetofertalin_23.CheckedChanged
        Try
            If Me.chkpetofertalin_23.Checked = True Then
                Me.chkpetofertalin_24.Checked = False
                Me.chkpetofertalin_25.Checked = False
                Me.chkpetofertalin_26.Checked = False
                Me.chkpetofertalin_23.Text = "Ganador"
                Me.chkpetofertalin_24.Text = "---"
                Me.chkpetofertalin_25.Text = "---"
                Me.chkpetofertalin_26.Text = "---"
                Me.chkpetofertalin_23.ForeColor = Color.Orange
                Me.chkpetofertalin_24.ForeColor = Color.Black
                Me.chkpetofertalin_25.ForeColor = Color.Black
                Me.chkpetofertalin_26.ForeColor = Color.Black
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkpetofertalin_23_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same single-choice rule with 24 as the winner.
    ''' </summary>
    Private Sub chkpetofertalin_24_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkpetofertalin_24.CheckedChanged
        Try
            If Me.chkpetofertalin_24.Checked = True Then
                Me.chkpetofertalin_23.Checked = False
                Me.chkpetofertalin_25.Checked = False
                Me.chkpetofertalin_26.Checked = False
                Me.chkpetofertalin_24.Text = "Ganador"
                Me.chkpetofertalin_25.Text = "---"
                Me.chkpetofertalin_23.Text = "---"
                Me.chkpetofertalin_26.Text = "---"
                Me.chkpetofertalin_24.ForeColor = Color.Orange
                Me.chkpetofertalin_25.ForeColor = Color.Black
                Me.chkpetofertalin_23.ForeColor = Color.Black
                Me.chkpetofertalin_26.ForeColor = Color.Black
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkpetofertalin_24_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same single-choice rule with 25 as the winner.
    ''' </summary>
    Private Sub chkpetofertalin_25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkpetofertalin_25.CheckedChanged
        Try
            If Me.chkpetofertalin_25.Checked = True Then
                Me.chkpetofertalin_24.Checked = False
                Me.chkpetofertalin_23.Checked = False
                Me.chkpetofertalin_26.Checked = False
                Me.chkpetofertalin_25.Text = "Ganador"
                Me.chkpetofertalin_24.Text = "---"
                Me.chkpetofertalin_23.Text = "---"
                Me.chkpetofertalin_26.Text = "---"
                Me.chkpetofertalin_25.ForeColor = Color.Orange
                Me.chkpetofertalin_24.ForeColor = Color.Black
                Me.chkpetofertalin_23.ForeColor = Color.Black
                Me.chkpetofertalin_26.ForeColor = Color.Black
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkpetofertalin_25_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same single-choice rule with 26 as the winner.
    ''' </summary>
    Private Sub chkpetofertalin_26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkpetofertalin_26.CheckedChanged
        Try
            If Me.chkpetofertalin_26.Checked = True Then
                Me.chkpetofertalin_24.Checked = False
                Me.chkpetofertalin_25.Checked = False
                Me.chkpetofertalin_23.Checked = False
                Me.chkpetofertalin_26.Text = "Ganador"
                Me.chkpetofertalin_24.Text = "---"
                Me.chkpetofertalin_23.Text = "---"
                Me.chkpetofertalin_25.Text = "---"
                Me.chkpetofertalin_26.ForeColor = Color.Orange
                Me.chkpetofertalin_24.ForeColor = Color.Black
                Me.chkpetofertalin_23.ForeColor = Color.Black
                Me.chkpetofertalin_25.ForeColor = Color.Black
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkpetofertalin_26_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on a click on the grid and disables all four winner boxes.
    ''' Ganadores or the TextChanged handlers enable them again.
    ''' </summary>
    Private Sub TDBGridBTN_RowColChange(ByVal sender As Object, ByVal e As EventArgs) Handles TDBGridBTN.Click
        Try
            Me.chkpetofertalin_23.Enabled = False
            Me.chkpetofertalin_24.Enabled = False
            Me.chkpetofertalin_25.Enabled = False
            Me.chkpetofertalin_26.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_RowColChange", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Eventos de los botones del formulario"

    ''' <summary>
    ''' Both the Accept and Close buttons run this handler, which only closes the form.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnAceptar.Click, TBtnCerrar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the related table is PETOFERTALIN; it is compared in upper case, so any
    ''' casing matches. If the record already has lines and numz is above zero, the new line takes
    ''' the four supplier ids and names from an existing line, and buttons BtnBuscarPro1 to 4 are
    ''' disabled. Otherwise numz becomes 1 and only Ganadores runs.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnNuevo.Click
        Try
            Dim dtA As DataTable
            Select Case tablaRel.ToUpper
                Case "PETOFERTALIN"


                    estadoMatConf()
                    dtA = Nothing
                    ' GROUP BY with HAVING yields one row holding the count when the record has
                    ' lines, and no row otherwise. Example: three lines return one row with NUM 3.
                    ' The test therefore uses Rows.Count, not NUM.
                    dtA = NegFicha.EjecutarSelect("SELECT COUNT(*) AS NUM FROM PetOfertaLin GROUP BY idPetOferta HAVING (idPetOferta = " & idTabla & ")", NEGGeneral.General.tipoAcceso.SqlServer)
                    If dtA.Rows.Count = 1 And numz > 0 Then
                        BtnBuscarPro1.Enabled = False
                        BtnBuscarPro2.Enabled = False
                        BtnBuscarPro3.Enabled = False
                        BtnBuscarPro4.Enabled = False
                        Dim dt As DataTable
                        dt = Nothing
                        ' Reads the supplier columns of the record's lines and uses only the first
                        ' row returned.
                        dt = NegFicha.EjecutarSelect("SELECT idProveedor1, idProveedor2, idProveedor3, idProveedor4, RazonSocial1, RazonSocial2, RazonSocial3, RazonSocial4 FROM petofertaLin WHERE idPetOferta= " & idTabla, NEGGeneral.General.tipoAcceso.SqlServer)
                        If dt.Rows.Count > 0 Then
                            ' DBNull.ToString gives empty text, so a missing id shows as an empty
                            ' box, which Ganadores treats as no supplier.
                            txtpetofertalin_11.Text = dt.Rows(0).Item(0).ToString
                            txtpetofertalin_12.Text = dt.Rows(0).Item(1).ToString
                            txtpetofertalin_13.Text = dt.Rows(0).Item(2).ToString
                            txtpetofertalin_14.Text = dt.Rows(0).Item(3).ToString
                            If IsDBNull(dt.Rows(0).Item(4)) = True Then
                                txtpetofertalin_15.Text = ""
                            Else
                                txtpetofertalin_15.Text = dt.Rows(0).Item(4).ToString
                            End If
                            If IsDBNull(dt.Rows(0).Item(5)) = True Then
                                txtpetofertalin_16.Text = ""
                            Else
                                txtpetofertalin_16.Text = dt.Rows(0).Item(5).ToString
                            End If
                            If IsDBNull(dt.Rows(0).Item(6)) = True Then
                                txtpetofertalin_17.Text = ""
                            Else
                                txtpetofertalin_17.Text = dt.Rows(0).Item(6).ToString
                            End If
                            If IsDBNull(dt.Rows(0).Item(7)) = True Then
                                txtpetofertalin_18.Text = ""
                            Else
                                txtpetofertalin_18.Text = dt.Rows(0).Item(7).ToString
                            End If


                            ' Enables winner boxes for the copied ids. All four labels are then
                            ' reset to --- in black, so the new line shows no winner.
                            Ganadores()

                            Me.chkpetofertalin_24.Text = "---"
                            Me.chkpetofertalin_25.Text = "---"
                            Me.chkpetofertalin_23.Text = "---"
                            Me.chkpetofertalin_26.Text = "---"
                            Me.chkpetofertalin_24.ForeColor = Color.Black
                            Me.chkpetofertalin_25.ForeColor = Color.Black
                            Me.chkpetofertalin_23.ForeColor = Color.Black
                            Me.chkpetofertalin_26.ForeColor = Color.Black

                        End If
                    Else
                        ' Setting numz to 1 lets a later click take the copying branch once the
                        ' record has a line.
                        numz = 1
                        Ganadores()
                    End If


            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub TBtnEditar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TBtnEditar.Click
        Try
            Select Case tablaRel.ToUpper
                Case "PETOFERTALIN"
                    ' Only PETOFERTALIN calls estadoMatConf. Ganadores runs for every related
                    ' table, so the winner boxes follow the supplier ids currently shown.
                    estadoMatConf()

            End Select
            Ganadores()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnEditar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the four supplier search buttons; each button's Tag names the table to search. A
    ''' button with no Tag throws an error, which the Catch shows.
    ''' </summary>
    Private Sub BtnBuscarProv1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBuscarProv1.Click, BtnBuscarProv2.Click, BtnBuscarProv3.Click, BtnBuscarProv4.Click
        Try
            ' Stored before the search opens so the Activated handler later finds a search button.
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarProv1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Busca el material o el concepto facturable de la línea según el botón de opción marcado.
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Try
            ' OpcionBusqueda must run before the Tag is read below, because it writes that Tag. If
            ' neither option is checked, the Tag keeps whatever value it held before.
            If RadioButMaterial.Checked = True Then
                OpcionBusqueda("Material")
            ElseIf RadioButConceptosFacturables.Checked = True Then
                OpcionBusqueda("CntFacturable")
            End If
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            LanzarVentanaBusqueda(BtnBusquedaEspecial.Tag.ToString, ultimoBoton)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'cuando se cliquea en el menu contextual desde los combobox de la ficha,se carga ventana de mantenimiento de la tabla y se recarga el combo
    Private Sub CMCombo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim combo As ComboBoxEx
        Dim buscador As PREFormTablaTipo.FormTablaTipo
        Try
            ' The combo is the control the context menu was opened on, and its CbBuscarEntidad
            ' names the table to maintain.
            combo = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
            Dim nombretabla As String = combo.CbBuscarEntidad
            ' Only NuevoMenuItem does anything; other menu items are ignored.
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    buscador = New PREFormTablaTipo.FormTablaTipo(nombretabla, Me.Width, Me.Height, Me.Top)
                    buscador.ShowInTaskbar = False
                    buscador.Dock = DockStyle.Fill
                    buscador.Owner = Me
                    ' ShowDialog blocks until the maintenance window closes, so the reload below
                    ' includes rows added there.
                    buscador.ShowDialog()
                    ' Reloads the combo from columns named id and des joined to the table name.
                    ' For an entity named Zona, that means idZona and desZona.
                    NegFicha.CargarCombo(nombretabla, "id" & nombretabla, "des" & nombretabla, 0, combo, NEGGeneral.General.tipoConsulta.Normal)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#End Region


#Region "Métodos Generador"

#End Region

End Class
