' Lets the user pick a budget, client or staff member through search dialogs and copies the chosen
' values into the record's text boxes, and shows an economic summary for the current project
' record. GBEconomico sums the sale-line totals, purchase-line totals and work-part hours filtered
' by idTabla, then adds the hours cost at the hourly price. FV, FC and NH sum the same figures
' over all rows without that filter, and those sums form the percentage denominator.
' txtPrecioHora_LostFocus recomputes from text that GBEconomico has already written into the
' boxes. Most search buttons store themselves in ultimoBoton and go through LanzarVentanaBusqueda.
Imports System.Data.SqlClient
Imports PREConstantes
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGFichas
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop
Imports C1.Win.C1TrueDBGrid
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha
    ''' <summary>
    ''' Every query in this file goes through this object, and its EjecutarSelect returns the rows
    ''' as a DataTable.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Set by both search click handlers before the search window opens, so it refers to the button
    ''' whose search is under way.
    ''' </summary>
    Dim ultimoBoton As ComponentFactory.Krypton.Toolkit.KryptonButton

    Friend WithEvents personal_10 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_9 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtDesPre As CLPTextBox.TextBoxEx
    Friend WithEvents txtClientePre As CLPTextBox.TextBoxEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents GBEstEco As System.Windows.Forms.GroupBox
    Friend WithEvents txtFCL As CLPTextBox.TextBoxEx
    Friend WithEvents txtFVL As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotFL As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotHoras As CLPTextBox.TextBoxEx
    Friend WithEvents txtHorasImputadas As CLPTextBox.TextBoxEx
    Friend WithEvents txtPrecioHora As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalPorcentaje As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotalEuros As CLPTextBox.TextBoxEx
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnCliente As ComponentFactory.Krypton.Toolkit.KryptonButton

    Private Sub BtnBuscarPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click
        Try
            ultimoBoton = sender
            ' The button's Tag holds the table name that is passed to the search window.
            LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)
            ' Joins the three name parts with single spaces, so "A", "B", "C" becomes "A B C". An
            ' empty part leaves a double space.
            Me.personal_7.Text = Me.personal_8.Text & " " & Me.personal_9.Text & " " & Me.personal_10.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnPresupuesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPresupuesto.Click
        Try
            Dim TablaTipo As String = "PRESUPUESTO"
            Dim claveBusqueda As String = "NUMOFICIAL"
            ' The right outer join with the IS NULL test keeps only budgets that have no
            ' PryGestion row yet, so a budget already linked to a project is not offered.
            Dim primerResultado As String = "SELECT Presupuesto.IDPRESUPUESTO, Presupuesto.NUMOFICIAL, RAZONSOCIAL FROM PryGestion RIGHT OUTER JOIN Presupuesto ON PryGestion.idPresupuesto = Presupuesto.idPresupuesto WHERE (PryGestion.idPryGestion IS NULL)"
            Using ventanabusqueda As New PREHerramientaBuscar.FRMBuscar("id" & TablaTipo, claveBusqueda, primerResultado, "RazonSocial", "", Nothing)


            ventanabusqueda.ShowDialog(Me)
            
            ' An empty ID means the dialog closed without a selection, and all fields stay
            ' unchanged.
            If ventanabusqueda.DevolverColID <> "" Then
                Me.text_17.Text = ventanabusqueda.DevolverColID
                Me.txtDesPre.Text = ventanabusqueda.DevolverColDesc
                Me.txtClientePre.Text = ventanabusqueda.DevolverColOpcional1

                Dim dt As DataTable
                ' Looks up the client by company name. Single quotes are doubled so that a name
                ' containing an apostrophe stays inside the SQL literal.
                dt = NGSQL.EjecutarSelect("SELECT * FROM CLIENTE WHERE RAZONSOCIAL='" & Replace(ventanabusqueda.DevolverColOpcional1, "'", "''") & "'")

                ' Takes the first matching client's ID and disables the client button so text_18
                ' cannot be changed through it. If no client matches, text_18 and the button are
                ' left as they were.
                If dt.Rows.Count > 0 Then
                Me.text_18.Text = dt.Rows(0).Item("IDCLIENTE").ToString
                Me.BtnCliente.Enabled = False
                End If
            End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnPresupuesto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the statistics group box for the record idTabla. It writes sale and purchase totals,
    ''' their difference, imputed hours, hours cost, total euros and that total as a percentage of
    ''' the all-records total.
    ''' </summary>
    Private Sub GBEconomico()
        Try
            Dim dt1 As DataTable
            dt1 = NGSQL.EjecutarSelect("SELECT RlPryPre.idFaVentaLin, FaVentaLin.Total AS Total_Linea FROM RlPryPre INNER JOIN FaVentaLin ON RlPryPre.idFaVentaLin = FaVentaLin.idFaVentaLin WHERE(RlPryPre.idPryGestion =" & idTabla & ")")
            Dim SumVL As Double

            ' With no rows the box shows "0", and SumVL keeps its default of 0 for the later
            ' arithmetic.
            If dt1.Rows.Count < 1 Then
                Me.txtFVL.Text = "0"
            Else
                For i As Integer = 0 To dt1.Rows.Count - 1
                    SumVL = SumVL + CDbl(dt1.Rows(i).Item("Total_Linea"))
                Next
                Me.txtFVL.Text = SumVL.ToString
            End If

            Dim dt2 As DataTable
            dt2 = NGSQL.EjecutarSelect("SELECT RlPryPre.idFaCompraLin, FaCompraLin.Total AS Total_Linea FROM RlPryPre INNER JOIN FaCompraLin ON RlPryPre.idFaCompraLin = FaCompraLin.idFaCompraLin WHERE(RlPryPre.idPryGestion =" & idTabla & ")")
            Dim SumCL As Double

            If dt2.Rows.Count < 1 Then
                Me.txtFCL.Text = "0"
            Else
                For i As Integer = 0 To dt2.Rows.Count - 1
                    SumCL = SumCL + CDbl(dt2.Rows(i).Item("Total_Linea"))
                Next
                Me.txtFCL.Text = SumCL.ToString
            End If

            ' The Double difference is converted implicitly to text.
            Me.txtTotFL.Text = SumVL - SumCL

            ' Total Euros
            Dim ToEuros As Double
            ToEuros = SumVL - SumCL

            Dim PrecioHora As Double
            ' An empty price is treated as 0 and written back, so txtPrecioHora_LostFocus later
            ' finds a number. Non-numeric text throws a conversion error, which the Catch below
            ' reports.
            If txtPrecioHora.Text.Length < 1 Then
                PrecioHora = 0
                Me.txtPrecioHora.Text = "0"
            Else
                PrecioHora = Me.txtPrecioHora.Text
            End If

            Dim dt5 As DataTable
            dt5 = NGSQL.EjecutarSelect("SELECT * FROM ParteTrabajo WHERE idPryGestion=" & idTabla)
            Dim SumHoras As Double

            If dt5.Rows.Count < 1 Then
                Me.txtHorasImputadas.Text = "0"
            Else
                For i As Integer = 0 To dt5.Rows.Count - 1
                    SumHoras = SumHoras + CDbl(dt5.Rows(i).Item("Horas"))
                Next
                Me.txtHorasImputadas.Text = SumHoras
            End If
            ' Hours cost is price times hours, for example 30 × 12.5 = 375.
            Me.txtTotHoras.Text = PrecioHora * SumHoras

            Dim HorasEuros As Double
            HorasEuros = PrecioHora * SumHoras
            Dim ToEurosTotales As Double
            ' Example: sales 1000 minus purchases 400 plus hours 375 gives 975.
            ToEurosTotales = ToEuros + HorasEuros

            Me.txtTotalEuros.Text = ToEurosTotales

            ' Porcentaje 
            Dim FV As Double
            FV = Me.FV
            Dim FC As Double
            FC = Me.FC
            Dim Precio As Double
            Precio = Me.txtPrecioHora.Text
            Dim H As Double
            H = Me.NH

            Dim Total As Double
            ' The denominator covers every project, for example 10000 − 4000 + 30 × 200 = 12000,
            ' which makes the percentage 975 × 100 / 12000 = 8.125. If Total is 0, Double division
            ' yields Infinity or NaN rather than an exception.
            Total = FV - FC + (Precio * H)

            Me.txtTotalPorcentaje.Text = (ToEurosTotales * 100) / Total

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GBEconomico", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the totals of every sale line linked through RlPryPre, across all projects. If an error
    ''' occurs before the assignment, the function returns its default of 0.
    ''' </summary>
    Private Function FV() As Double
        Try
            Dim dt1 As DataTable
            Dim SumVL As Double
            dt1 = NGSQL.EjecutarSelect("SELECT RlPryPre.idFaVentaLin, FaVentaLin.Total AS Total_Linea FROM RlPryPre INNER JOIN FaVentaLin ON RlPryPre.idFaVentaLin = FaVentaLin.idFaVentaLin ")
            Dim Sum As Double

            If dt1.Rows.Count < 1 Then
                Sum = 0
            Else
                For i As Integer = 0 To dt1.Rows.Count - 1
                    SumVL = SumVL + CDbl(dt1.Rows(i).Item("Total_Linea"))
                Next
                Sum = SumVL
            End If
            FV = Sum
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Sums the totals of every purchase line linked through RlPryPre, across all projects. On
    ''' error it returns 0.
    ''' </summary>
    Private Function FC() As Double
        Try
            Dim dt2 As DataTable
            Dim Sum As Double
            Dim SumLF As Double
            dt2 = NGSQL.EjecutarSelect("SELECT RlPryPre.idFaCompraLin, FaCompraLin.Total AS Total_Linea FROM RlPryPre INNER JOIN FaCompraLin ON RlPryPre.idFaCompraLin = FaCompraLin.idFaCompraLin ")

            If dt2.Rows.Count < 1 Then
                Sum = 0
            Else
                For i As Integer = 0 To dt2.Rows.Count - 1
                    SumLF = SumLF + CDbl(dt2.Rows(i).Item("Total_Linea"))
                Next
                Sum = SumLF
            End If
            FC = Sum
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Sums the Horas column over every ParteTrabajo row, across all projects. On error it returns
    ''' 0.
    ''' </summary>
    Private Function NH() As Double
        Try
            Dim Sum As Double
            Dim SumHoras As Double
            Dim dt5 As DataTable
            dt5 = NGSQL.EjecutarSelect("SELECT * FROM ParteTrabajo")
            If dt5.Rows.Count < 1 Then
                Sum = 0
            Else
                For i As Integer = 0 To dt5.Rows.Count - 1
                    SumHoras = SumHoras + CDbl(dt5.Rows(i).Item("Horas"))
                Next
                Sum = SumHoras
            End If
            NH = Sum
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NH", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMostarEstadistica.Click
        ' The panel is made visible first, and GBEconomico then fills its boxes.
        GBEstEco.Visible = True
        GBEconomico()
    End Sub

    Private Sub BtnCerrarEstadistica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCerrarEstadistica.Click
        GBEstEco.Visible = False
    End Sub

    Private Sub txtPrecioHora_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrecioHora.LostFocus
        Try
            ' Uses the imputed hours and sale-minus-purchase figures already in the boxes, so it
            ' depends on GBEconomico having filled them. Empty or non-numeric text fails
            ' conversion and is reported by the Catch.
            Me.txtTotHoras.Text = Me.txtPrecioHora.Text() * Me.txtHorasImputadas.Text
            Me.txtTotalEuros.Text = CDbl(Me.txtTotFL.Text) + CDbl(Me.txtTotHoras.Text)

            Dim FV As Double
            FV = Me.FV()
            Dim FC As Double
            FC = Me.FC()
            Dim Precio As Double
            Precio = Me.txtPrecioHora.Text
            Dim H As Double
            H = Me.NH

            Dim Total As Double
            Total = FV - FC + (Precio * H)

            ' The same percentage formula as GBEconomico, but it uses the current txtTotalEuros
            ' text as the numerator.
            Me.txtTotalPorcentaje.Text = (Me.txtTotalEuros.Text * 100) / Total

        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtPrecioHora_LostFocus", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCliente.Click
        Try
            Dim TablaTipo As String = "CLIENTE"
            Dim claveBusqueda As String = "RAZONSOCIAL"
            Dim primerResultado As String = "SELECT CLIENTE.IDCLIENTE, CLIENTE.RAZONSOCIAL FROM CLIENTE "
            ' Lists all clients. A selection sets the client ID and name but leaves the budget
            ' fields untouched.
            Using ventanabusqueda As New PREHerramientaBuscar.FRMBuscar("id" & TablaTipo, claveBusqueda, primerResultado, "", "", Nothing)

            ventanabusqueda.ShowDialog(Me)
            If ventanabusqueda.DevolverColID <> "" Then
                Me.text_18.Text = ventanabusqueda.DevolverColID
                Me.txtClientePre.Text = ventanabusqueda.DevolverColDesc
            End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    Private preformFichaFin As New PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' One handler serves five buttons. Each button's Tag supplies the table name for the search.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPryGestion.Click, BtnBuscarPersonal1.Click, BtnBuscarProveedor.Click, BtnBuscarCliente.Click, BtnBuscarCliente_Mantenimiento.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    ''' <summary>
    ''' Focus leaving either of the two contract boxes reruns CalculoHoras.
    ''' </summary>
    Private Sub txtprycontratomantenimiento_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprycontratomantenimiento_4.LostFocus, txtprycontratomantenimiento_3.LostFocus
        CalculoHoras()
    End Sub

    ''' <summary>
    ''' Stores the table name in casoBusqueda and chooses the FRMBuscar constructor from the
    ''' button's container. A splitter panel passes SplitContainer2 with True, and a Janus tab page
    ''' passes JTab. Any other parent leaves frm as Nothing, which is still handed to AbrirVentana.
    ''' </summary>
    Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla
        Dim frm As PREHerramientaBuscar.FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frm = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            frm = Nothing
        End If
        NGGeneral.AbrirVentana(frm, Me, NEGGeneral.General.tipoFormulario.Ficha)
    End Sub
End Class
