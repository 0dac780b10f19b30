' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString: a VB6 "String * n".
' Whatever is assigned is cut to n characters or padded on the right with spaces, as VB6 did; a new
' string holds n Chr(0) characters until its first assignment, like an unassigned VB6 field.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FixedLengthString

        Private ReadOnly m_Longitud As Integer
        Private m_Valor As String

        Public Sub New(ByVal MaxChars As Integer)
            If MaxChars < 0 Then Throw New ArgumentOutOfRangeException("MaxChars")
            m_Longitud = MaxChars
            m_Valor = New String(ChrW(0), MaxChars)
        End Sub

        Public Property Value() As String
            Get
                Return m_Valor
            End Get
            Set(ByVal valor As String)
                If valor Is Nothing Then valor = ""
                If valor.Length >= m_Longitud Then
                    m_Valor = valor.Substring(0, m_Longitud)
                Else
                    m_Valor = valor.PadRight(m_Longitud, " "c)
                End If
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return m_Valor
        End Function

    End Class

End Namespace
