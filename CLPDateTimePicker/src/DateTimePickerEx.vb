Imports System.ComponentModel

''' <summary>
''' Campo de fecha de las fichas: un DateTimePicker que pinta con BackColorDisabled y ForeColorDisabled
''' cuando está deshabilitado. Con ShowCheckBox, Checked = False es una fecha vacía (Null al grabar,
''' NEGFichas.TipoCampo); dar Text = "" (o algo que no es una fecha) vacía el campo y vuelve a hoy, como hacen los formularios al limpiar.
''' </summary>
Public Class DateTimePickerEx
    Inherits System.Windows.Forms.DateTimePicker

    Private mBackColor As Color = SystemColors.Window
    Private mForeColor As Color = SystemColors.WindowText
    Private mBackColorDisabled As Color = Color.Empty
    Private mForeColorDisabled As Color = Color.Empty

    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            mBackColor = value
            AplicarColores()
        End Set
    End Property

    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            mForeColor = value
            AplicarColores()
        End Set
    End Property

    Public Property BackColorDisabled() As Color
        Get
            Return mBackColorDisabled
        End Get
        Set(ByVal value As Color)
            mBackColorDisabled = value
            AplicarColores()
        End Set
    End Property

    Public Property ForeColorDisabled() As Color
        Get
            Return mForeColorDisabled
        End Get
        Set(ByVal value As Color)
            mForeColorDisabled = value
            AplicarColores()
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' Mono lee el Text solo con el formato del control (sin la hora que trae un enlace) y un enlace a una fila
            ' sin fecha le pasa el texto de la fila: lo que no es una fecha vacía el campo.
            Dim fecha As Date
            If value Is Nothing OrElse Not Date.TryParse(value, fecha) Then
                Me.Value = Date.Today
                If Me.ShowCheckBox Then Me.Checked = False
            Else
                Me.Value = fecha
                If Me.ShowCheckBox Then Me.Checked = True
            End If
        End Set
    End Property

    Private Sub AplicarColores()
        If Me.Enabled OrElse mBackColorDisabled.IsEmpty Then
            MyBase.BackColor = mBackColor
        Else
            MyBase.BackColor = mBackColorDisabled
        End If
        If Me.Enabled OrElse mForeColorDisabled.IsEmpty Then
            MyBase.ForeColor = mForeColor
        Else
            MyBase.ForeColor = mForeColorDisabled
        End If
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        AplicarColores()
        MyBase.OnEnabledChanged(e)
    End Sub

End Class
