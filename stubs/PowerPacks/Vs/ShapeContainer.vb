' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer: a control that paints its shapes (in the order added,
' the first on top) on its parent's surface, behind the parent's controls. It keeps no window of its own: under Mono
' each control is an X window restacked after its siblings, a zero-sized sibling breaks that restacking, and a
' page-sized container window would stay above the controls and hide them.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly m_Shapes As ShapeCollection
        Private m_Padre As Control

        Public Sub New()
            m_Shapes = New ShapeCollection(Me)
            Visible = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return m_Shapes
            End Get
        End Property

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If m_Padre IsNot Nothing Then RemoveHandler m_Padre.Paint, AddressOf PintarFormas
            m_Padre = Parent
            If m_Padre IsNot Nothing Then AddHandler m_Padre.Paint, AddressOf PintarFormas
            Redibujar()
        End Sub

        Friend Sub Redibujar()
            If Parent IsNot Nothing Then Parent.Invalidate(Bounds)
        End Sub

        Private Sub PintarFormas(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim estado = e.Graphics.Save()
            e.Graphics.TranslateTransform(Left, Top)
            For i As Integer = m_Shapes.Count - 1 To 0 Step -1
                If m_Shapes(i).Visible Then m_Shapes(i).Dibujar(e.Graphics)
            Next
            e.Graphics.Restore(estado)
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
            m_Owner.Redibujar()
        End Sub

    End Class

End Namespace
