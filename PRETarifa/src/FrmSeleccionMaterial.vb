''' <summary>
''' Lists the materials returned for one tariff, lets the user tick them, and passes the ticked
''' codes on to FrmAllMaterials. The tariff id given to the constructor is used both for the load
''' query and for that later form. On load, the query result is bound to GC and GV. The toolbar
''' buttons check or clear the "Seleccion" cell row by row. On accept, ComprobarSeleccionados reads
''' the bound table back and acts only on rows whose "Seleccion" is true.
''' </summary>
Public Class FrmSeleccionMaterial

#Region "Declaración de Variables"
    Dim negFicha As New NEGFichas.General
    ''' <summary>
    ''' Set once in the constructor and never changed afterwards.
    ''' </summary>
    Private idTarifa As Integer
#End Region

#Region "Inicialización del formulario"
    Public Sub New(ByVal Tarifa As Integer)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        idTarifa = Tarifa
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
#End Region

#Region "Inicialización del formulario"
    Private Sub FrmSeleccionMaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim dt As New DataTable

        dt = negFicha.EjecutarSelect("EXEC TarifaSeleccionMaterial " & idTarifa, NEGGeneral.General.tipoAcceso.LecturaSola)

        ' With no rows, nothing is bound, so GC.DataSource stays Nothing and accepting later does
        ' nothing.
        If dt.Rows.Count > 0 Then
            GC.DataSource = dt
            ' The column is only hidden, not removed, because ComprobarSeleccionados still reads
            ' "Cod. Material" from the table.
            GV.Columns("Cod. Material").Visible = False
            GV.BestFitColumns()
        End If
    End Sub
#End Region

#Region "Botones del formulario"
    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        ComprobarSeleccionados()
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub
#End Region

#Region "Métodos del formulario"
    Private Sub ComprobarSeleccionados()

        Dim dtMateriales As New DataTable
        dtMateriales = GC.DataSource

        If dtMateriales IsNot Nothing AndAlso dtMateriales.Rows.Count > 0 Then

            Dim Selec As Boolean = False
            Dim FilaPincipal As Integer

            ' This first pass only decides whether any row is ticked, which chooses between adding
            ' materials and asking to leave.
            For FilaPincipal = 0 To dtMateriales.Rows.Count - 1
                If CBool(dtMateriales.Rows(FilaPincipal).Item("Seleccion")) Then
                    Selec = True
                End If
            Next

            If Selec = True Then

                Dim dtAux As New DataTable
                Dim i As Integer
                Dim IdSeleccionado As Integer
                Dim ContadorSeleccionados As Integer
                ' A one-column table of codes stored as text is the form in which the selection is
                ' handed to FrmAllMaterials.
                dtAux.Columns.Add("idMaterial", GetType(String))
                For i = 0 To dtMateriales.Rows.Count - 1

                    If CBool(dtMateriales.Rows(i).Item("Seleccion")) Then

                        ' The cell is converted to Integer and then stored as text, so a code of
                        ' 42 becomes "42".
                        IdSeleccionado = dtMateriales.Rows(i).Item("Cod. Material")
                        dtAux.Rows.Add(IdSeleccionado.ToString())
                        ContadorSeleccionados = ContadorSeleccionados + 1
                    End If
                Next

                Dim Formseleccion As New FrmAllMaterials(idTarifa, "SELECCION", dtAux)
                Formseleccion.ShowDialog()
                ' Shown after the modal dialog closes, whatever it returned; the count is the
                ' number of ticked rows.
                MessageBox.Show("Se han añadido " & ContadorSeleccionados & " materiales a la tarifa.", "Materiales añadidos correctamente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()

            Else
                ' Answering No keeps this form open so the user can still tick materials.
                If MessageBox.Show("No se añadirá ningun material a la tarifa. No ha seleccionado ningún material." & vbCrLf & _
                    "¿Desea salir de la Selección de materiales sin añadir ninguno?", "Selección Cliente - No seleccionado. ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                    Me.Close()

                End If

            End If

        End If

    End Sub
#End Region

#Region "Toolbar"

    Private Sub TBtnMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnMarcar.Click
        Try
            Dim i As Integer

            For i = 0 To Me.GV.RowCount - 1
                ' Visits each index from 0 to GV.RowCount - 1.
                GV.SetRowCellValue(i, "Seleccion", True)
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnMarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnDesmarcar.Click
        Try
            Dim i As Integer

            For i = 0 To Me.GV.RowCount - 1
                GV.SetRowCellValue(i, "Seleccion", False)
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnDesmarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


End Class
