' Defines a grid screen, built on the shared grid-action form, for picking materials to print
' labels for. On load it sets general screen mode, turns off warehouse control, adds one "Imprimir
' Etiquetas" action, derives the procedure name from the form name, fills the grid and hides the
' ID and flag columns. The batch button lets the user look up a batch number and reloads the grid
' with the active materials of that batch. Running the action calls the base logic first, then
' refreshes data only if some rows are selected.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports System.Windows.Forms.DataGridViewColumn
Imports NEGGeneral.General
Public Class EA_ImprimirEtiquetas_T_General

    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFichas As New NEGFichas.General
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            ' A designer failure is shown in a message box instead of being thrown, so the form is
            ' still created.
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    Private Sub EA_PedVenta_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.tipoPantalla = enumTipoPantalla.General
        Me.ControlAlmacen = False
        Me.CmBtnEjecutarProceso.Items.Add("Imprimir Etiquetas")
        ' Index 0 holds only because this is the first item added here.
        Me.CmBtnEjecutarProceso.Items(0).Name = "ImprimirEtiquetas"
        ' The procedure text comes from the form's Name, so this form gives "EXEC
        ' PEA_EA_ImprimirEtiquetas_T_General".
        Me.NombreProc = "EXEC PEA_" + Me.Name
        Me.RefrescarGrid()

        ' This must run after RefrescarGrid, so that the named columns already exist in the grid.
        Me.OcultarColumansGrid()

    End Sub

    Private Sub EA_PedVenta_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    Private Sub EA_PedVenta_T_General_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub


    Private Sub OcultarColumansGrid()

        Me.GV.Columns("idMaterial").Visible = False
        Me.GV.Columns("idTipEstadoMaterial").Visible = False
        Me.GV.Columns("Venta").Visible = False
        Me.GV.Columns("Compra").Visible = False
        Me.GV.Columns("KitVenta").Visible = False
        Me.GV.Columns("GestionStock").Visible = False
        Me.GV.Columns("idMatPartida").Visible = False
        Me.GV.Columns("idProveedor").Visible = False
        Me.GV.Columns("idMtrTipo").Visible = False
        Me.GV.BestFitColumns()

    End Sub
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        Try
            ' An empty selection only shows a notice and leaves the data as it was.
            If dtFilasSeleccionadas.Rows.Count > 0 Then

                Me.RefrescarDatos() 'Para se ejecute el proceso

            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub NumPartida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNumPartida.Click
        Try
            Using formBuscar As New PREHerramientaBuscar.FRMBuscar("IDMATPARTIDA", "NUMPARTIDA", "SELECT IDMATPARTIDA,NUMPARTIDA FROM MATPARTIDA", "", "", Nothing)
            formBuscar.ShowDialog(Me)
            ' An empty ID means no batch was chosen, so the grid keeps its current rows.
            If formBuscar.DevolverColID <> "" Then
                NumPartida.Text = formBuscar.DevolverColDesc
                    ' Each row gets an unticked Seleccion bit and a blank Cantidad. Only materials
                    ' with state 1 joined to the chosen batch are returned. Doubling single quotes
                    ' keeps a number like O'B as one literal: 'O''B'.
                    GC.DataSource = NGFichas.EjecutarSelect("SELECT " & _
                            vbTab & "cast (0 as bit) as Seleccion, " & _
                            vbTab & "'' AS Cantidad,    " & _
                            vbTab & "Material.*,  " & _
                            vbTab & "MatPartida.* FROM          " & _
                            vbTab & "Material  " & _
                            vbTab & "INNER JOIN MatPartida ON Material.idMaterial = MatPartida.idMaterial " & _
                            "WHERE      " & _
                            vbTab & "(Material.idTipEstadoMaterial = 1) AND (MatPartida.NumPartida = '" & NumPartida.Text.Replace("'", "''") & "')", NEGGeneral.General.tipoAcceso.Usuario)

            End If
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "NumPartida_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


End Class
