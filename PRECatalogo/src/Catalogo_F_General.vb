' Windows form whose lookup buttons open modal dialogs and copy the chosen values back into its
' own text boxes. The client and shelving buttons each open a search dialog that runs a
' stored-procedure call, then put the selected row's first two columns into a code box and a
' description box. The shelving-type button opens a type-table editor for the table named in its
' Tag. Each handler catches its own exceptions and shows the message instead of letting them
' escape.
Imports NEGFichas
Public Class Catalogo_F_General
    ''' <summary>
    ''' Created once for each form instance, when the form is constructed.
    ''' </summary>
    Dim negocioFichas As NEGFichas.General = New NEGFichas.General()

#Region " Codigo generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' InitializeComponent must run before any control is touched, so handlers rely on it having
    ''' completed here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

#End Region
#Region "Eventos privados de Controladores"

    Private Sub BtnBuscarCliente_PerCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente_PerCliente.Click
        Dim LobjTabla As New DataTable

        Try


            ' The dialog runs this procedure call text with two arguments and lists the returned
            ' rows. The last argument is tabla converted to text.
            Dim LFrmBuskatCli As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.frmBuscarExec, "PBuscar_cliente 0, 'cliente'", "Buscar Cliente", tabla.ToString)

            LFrmBuskatCli.ShowDialog(Me)

            ' FilaADevolver is Nothing when the user closes without choosing, so both text boxes
            ' keep their current values.
            If Not IsNothing(LFrmBuskatCli.FilaADevolver) Then
                TxtRlCatCli_2.Text = LFrmBuskatCli.FilaADevolver(0).ToString
                Cliente_1.Text = LFrmBuskatCli.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCliente_PerCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

    Private Sub BtnBuscarEstanteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarEstanteria.Click
        Dim LobjTabla As New DataTable

        Try


            ' Same pattern as the client search, but the procedure text carries no arguments.
            Dim LFrmBuskatEstanteria As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.frmBuscarExec, "PBuscar_Estanteria", "Buscar Estanteria", tabla.ToString)

            LFrmBuskatEstanteria.ShowDialog(Me)

            If Not IsNothing(LFrmBuskatEstanteria.FilaADevolver) Then
                txtcatanexo_2.Text = LFrmBuskatEstanteria.FilaADevolver(0).ToString
                estanteria_1.Text = LFrmBuskatEstanteria.FilaADevolver(1).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCliente_PerCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnTipEstanteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipEstanteria.Click
        Dim sel, cosa, idBtn, NOMENTIDADPASAR As String
        Dim anchPadre, altPadre As Short
        Dim Lcbx As New CLPComboBox.ComboBoxEx
        Dim FORMACTUALTABLATIPODIALOG As PREFormTablaTipo.FormTablaTipo
        Dim nombre As String


        Try

            ' The Tag supplies the table name. The dialog also gets this form's width, height and
            ' top so it can size and place itself.
            nombre = BtnTipEstanteria.Tag
            idBtn = "id" & nombre
            cosa = "des" & nombre
            sel = "SELECT *  FROM " & nombre & " "

            FORMACTUALTABLATIPODIALOG = New PREFormTablaTipo.FormTablaTipo(nombre, Me.Width, Me.Height, Me.Top)
            FORMACTUALTABLATIPODIALOG.ShowInTaskbar = False
            FORMACTUALTABLATIPODIALOG.Dock = DockStyle.Fill
            FORMACTUALTABLATIPODIALOG.Owner = Me
            FORMACTUALTABLATIPODIALOG.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released
            ' explicitly.
            FORMACTUALTABLATIPODIALOG.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "estanteria_1_MouseClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Accept only closes the form and saves nothing itself, just like the close button.
    ''' </summary>
    Private Sub TBtnAceptar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub
End Class
