''' <summary>
''' Message box of the program. With four arguments it asks for a text (ValorTextBox, "" when
''' cancelled); with seven it offers two options and the user accepts one (ValorCheck1 or
''' ValorCheck2, both False when cancelled).
''' </summary>
Public Class FrmMessagePersonal

    Private mValorTextBox As String = ""
    Private mValorCheck1 As Boolean
    Private mValorCheck2 As Boolean
    Private ReadOnly mConOpciones As Boolean

    ''' <summary>True: the dialog shows its icon beside the message.</summary>
    Public ReadOnly ConIcono As Boolean

    ''' <summary>Asks for a text, proposing valorInicial.</summary>
    Public Sub New(ByVal titulo As String, ByVal pConIcono As Boolean, ByVal mensaje As String, ByVal valorInicial As String)
        InitializeComponent()
        Me.Text = titulo
        ConIcono = pConIcono
        LbMensaje.Text = mensaje
        txtValor.Text = valorInicial
        rbOpcion1.Visible = False
        rbOpcion2.Visible = False
        PicIcono.Visible = pConIcono
    End Sub

    ''' <summary>Offers opcion1 and opcion2; the buttons read textoAceptar and textoCancelar.</summary>
    Public Sub New(ByVal titulo As String, ByVal pConIcono As Boolean, ByVal mensaje As String, ByVal opcion1 As String, ByVal opcion2 As String, ByVal textoAceptar As String, ByVal textoCancelar As String)
        InitializeComponent()
        mConOpciones = True
        Me.Text = titulo
        ConIcono = pConIcono
        LbMensaje.Text = mensaje
        txtValor.Visible = False
        rbOpcion1.Text = opcion1
        rbOpcion2.Text = opcion2
        btnAceptar.Text = textoAceptar
        btnCancelar.Text = textoCancelar
        PicIcono.Visible = pConIcono
    End Sub

    Public ReadOnly Property ValorTextBox() As String
        Get
            Return mValorTextBox
        End Get
    End Property

    Public ReadOnly Property ValorCheck1() As Boolean
        Get
            Return mValorCheck1
        End Get
    End Property

    Public ReadOnly Property ValorCheck2() As Boolean
        Get
            Return mValorCheck2
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        If mConOpciones Then
            If Not rbOpcion1.Checked AndAlso Not rbOpcion2.Checked Then Exit Sub
            mValorCheck1 = rbOpcion1.Checked
            mValorCheck2 = rbOpcion2.Checked
        Else
            mValorTextBox = txtValor.Text.Trim
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
        mValorTextBox = ""
        mValorCheck1 = False
        mValorCheck2 = False
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
