' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer: a transparent WinForms control that
' paints its shapes (in the order added, the first on top) behind the controls placed over it.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly m_Shapes As ShapeCollection

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            m_Shapes = New ShapeCollection(Me)
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return m_Shapes
            End Get
        End Property

        ''' <summary>Stays behind the controls of its parent, also those that the designer adds after it.</summary>
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.ControlAdded, Sub() SendToBack()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = m_Shapes.Count - 1 To 0 Step -1
                If m_Shapes(i).Visible Then m_Shapes(i).Dibujar(e.Graphics)
            Next
        End Sub

    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly m_Owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            m_Owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = m_Owner
            m_Owner.Invalidate()
        End Sub

    End Class

End Namespace
