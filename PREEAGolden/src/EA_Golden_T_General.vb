Imports NEGFichas

Public Class EA_Golden_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    Dim objNegFichas As New NEGFichas.General

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Load and the reload button run the same setup, and Load also sets the split layout after the
    ''' grid has been filled; any exception is shown under the form's name instead of stopping the
    ''' form from opening.
    ''' </summary>
    Private Sub EA_Golden_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoPantalla = enumTipoPantalla.todos
            ControlAlmacen = False
            CargarContextMenu()
            CargarFacturas()
            CbAjustarSplitTabPage = TipoEspacio.AjustarPestana
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarContextMenu()
        Try
            ' The check on Name "Golden" stops the item from being added a second time when the
            ' reload button calls this again.
            If Not CmBtnEjecutarProceso.Items.ContainsKey("Golden") Then
                CmBtnEjecutarProceso.Items.Add("Exportar a Golden")

                ' Asignando la propiedad Name, es posible identificar
                ' posteriormente el nombre item seleccionado.
                ' Un detalle importante es usar siempre un texto
                ' descriptivo en Name en lugar de Text ya que identifica
                ' la elección independientemente del idioma.
                CmBtnEjecutarProceso.Items(0).Name = "Golden"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarContextMenu", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarFacturas()
        Try
            ' The procedure name comes from the form's Name: for a form named EA_Golden_T_General,
            ' the text would be "EXEC PEA_EA_Golden_T_General".
            NombreProc = "EXEC PEA_" & Me.Name
            ' The grid must be refreshed first so that its columns exist before DiseñoAdvancedGrid
            ' hides and sizes them.
            Me.RefrescarGrid()
            DiseñoAdvancedGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarFacturas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub DiseñoAdvancedGrid()
        Try
            ' If the result has no idFaVenta column, the exception is caught below and the column
            ' sizing on the next line is skipped.
            GV.Columns("idFaVenta").Visible = False
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiseñoAdvancedGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base call runs for every Caso, even when no row is selected.
        MyBase.EjecutarProceso(Caso)
        Try
            If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
                ' Caso is compared in upper case, so the item Name "Golden" reaches this branch.
                Select Case Caso.ToUpper
                    Case "GOLDEN"
                        ' Ejecuta la pantalla que permita seleccionar la empresa con la cual se va a generar el asiento contable
                        Using frmEmpresaGolden As New frmNombreEmpresa(Me.dtFilasSeleccionadas)
                            frmEmpresaGolden.ShowDialog()
                        End Using
                        ' The grid is reloaded once the dialog closes, whatever the user chose in
                        ' it.
                        CargarFacturas()
                End Select
            Else
                MessageBox.Show("Debe seleccionar alguna línea", "Ejecutar Proceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnRecargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecargar.Click
        ' These steps repeat the setup from Load, except for the split layout.
        tipoPantalla = enumTipoPantalla.todos
        ControlAlmacen = False
        CargarContextMenu()
        CargarFacturas()
    End Sub
End Class
