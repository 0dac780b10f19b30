' A one-day sales screen. On load it fills the branch combo from the CfgEmpSede table, and the
' load button shows the chosen date's sales lines in grid GC. The branch named CENTRAL is read
' through a stored procedure. Any other branch is read from its own TPV-prefixed table, which is
' first looked for in SYSOBJECTS. Every query goes through the one NGSQL instance, and each path
' ends either in the grid or in a message box.
Imports NEGGeneralAdvGrid
Imports NEGGeneralAdvGrid.Grid
Public Class VentasAyer
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    ''' <summary>
    ''' Shared by every query on the form. Its initializer runs in the constructor, so it exists
    ''' before the Load handler uses it.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    Public Sub New()
        MyBase.New()
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub VentasAyer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CargarCombo("idCfgEmpSede", "Nombre", "CfgEmpSede", cmbDestinos)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' The combo lists the pDisplayMember column and returns pValueMenber as SelectedValue. Its
    ''' list is the whole table named by pTablaCargar, upper-cased. ValueMember and DisplayMember
    ''' are set before DataSource, so the binding uses them as it loads.
    ''' </summary>
    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMember As String, ByVal pTablaCargar As String, ByVal pcmbCombobox As CLPComboBox.ComboBoxEx)


        Try
            pcmbCombobox.Text = ""
            pcmbCombobox.ValueMember = pValueMenber
            pcmbCombobox.DisplayMember = pDisplayMember
            pcmbCombobox.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pTablaCargar.ToUpper, Grid.tipoAcceso.Consulta)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    Private Sub cargargrid()
        Dim ldtlista As DataTable
        Dim lCadena As String
        Dim lFecha As String
        Try
            ' lFecha is the day as the user reads it, for the message; the procedure gets the date
            ' alone as yyyyMMdd, which no culture or server date order misreads.
            lFecha = Strings.Left(Txt_Fecha_Venta.Value, 10)
            lCadena = "PEA_EA_VentasAyer_T_General '" & Txt_Fecha_Venta.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' "
            ldtlista = NGSQL.EjecutarSelect(lCadena, Grid.tipoAcceso.Consulta)

            ' An empty result leaves the grid showing whatever it last held and only reports the
            ' day.
            If ldtlista.Rows.Count > 0 Then
                GC.DataSource = ldtlista
                ' The column name must match the alias the procedure returns. The TPV query
                ' aliases DesLinea to the same name, so both paths size that column the same way.
                GV.Columns("Descripción Linea").BestFit()
            Else
                MessageBox.Show("No hubo ventas el día " & lFecha, "VENTAS AYER", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub cmbDestinos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDestinos.SelectedIndexChanged, Txt_Fecha_Venta.ValueChanged
        Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbDestinos_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnCargarDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCargarDatos.Click
        Dim SedeTodos As DataTable
        Dim SedeTPV As DataTable
        Dim Sede As DataTable
        Dim lFecha As String
        ' The branch is looked up by the id chosen in the combo, and the click shows nothing at all
        ' when no row matches.
        SedeTodos = NGSQL.EjecutarSelect("SELECT Nombre FROM CfgEmpSede WHERE idCfgEmpSede=" & cmbDestinos.SelectedValue, Grid.tipoAcceso.Consulta)

        If SedeTodos.Rows.Count > 0 Then
            ' Only the exact name CENTRAL takes the stored-procedure path. A branch named Norte,
            ' for example, looks for a table called TPVNorte.
            If SedeTodos.Rows(0)("Nombre") = "CENTRAL" Then
                cargargrid()
            Else
                ' Single quotes in the branch name are doubled so the name stays inside the string
                ' literal.
                SedeTPV = NGSQL.EjecutarSelect("SELECT * FROM SYSOBJECTS WHERE NAME='TPV" & SedeTodos.Rows(0)("Nombre").ToString().Replace("'", "''") & "'", Grid.tipoAcceso.Consulta)

                If SedeTPV.Rows.Count > 0 Then
                    lFecha = Strings.Left(Txt_Fecha_Venta.Value, 10)
                    ' Closing brackets in the name are doubled inside the [ ] delimiters. The date
                    ' is compared as yyyyMMdd text, in the same form as the procedure's argument.
                    Sede = NGSQL.EjecutarSelect("SELECT  DesLinea as 'Descripción Linea', " & _
                                                " Cantidad, " & _
                                                " PreUni AS 'Precio Unitario', " & _
                                                " Total FROM [TPV" & SedeTodos.Rows(0)("Nombre").ToString().Replace("]", "]]") & "]" & _
                                                      " WHERE Fecha='" & Txt_Fecha_Venta.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'", Grid.tipoAcceso.Consulta)
                    ' As in cargargrid, no rows leaves the previous grid contents in place.
                    If Sede.Rows.Count < 1 Then
                        MessageBox.Show("No hubo ventas en " & SedeTodos.Rows(0)("Nombre") & " el día " & lFecha, "VENTAS " & SedeTodos.Rows(0)("Nombre"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        GC.DataSource = Sede
                        GV.Columns("Descripción Linea").BestFit()
                    End If
                Else
                    ' Chr(13) & Chr(10) break the message so each of the two possible reasons
                    ' starts on its own line.
                    MessageBox.Show("No se ha recuperado informacion de " & SedeTodos.Rows(0)("Nombre") & ". Esto se puede deber a que: " & Chr(13) & Chr(10) & "1.- Ayer no hubo ventas en " & SedeTodos.Rows(0)("Nombre") & "." & Chr(13) & Chr(10) & "2.- No se realizo el cierre en " & SedeTodos.Rows(0)("Nombre") & ".", "VENTAS " & SedeTodos.Rows(0)("Nombre"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        End If
    End Sub

    Private Sub VentasAyer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'Esta opcion sirve para que el formulario, que hace la llamada al archivo de ayuda, se abra en el "TOPIC" que le corresponde.
        If e.KeyCode = Keys.F1 Then
            Dim lblHelp As String = "RECURSOS\AYU\Ayuda.chm"
            ' The help file path is relative, so it is resolved against the current working
            ' directory. The file opens at topic id 1931.
            Help.ShowHelp(Me, lblHelp, HelpNavigator.TopicId, "1931")
        End If
    End Sub

End Class
