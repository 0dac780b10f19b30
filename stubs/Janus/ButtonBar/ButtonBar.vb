' Stand-in for Janus.Windows.ButtonBar.ButtonBar: a WinForms Panel showing each group as a header button (click folds it)
' over its items as flat buttons; clicking an item raises SelectingItem and, unless cancelled, selects it.
Namespace Janus.Windows.ButtonBar

    Public Class ButtonBar
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Private ReadOnly mGroups As ButtonBarGroupCollection
        Private ReadOnly mToolTip As New ToolTip()
        Private mSelectedItem As ButtonBarItem
        Private mPendiente As Boolean
        Private mIniciando As Boolean

        Public Event SelectingItem(ByVal sender As Object, ByVal e As ItemCancelEventArgs)

        Public Sub New()
            mGroups = New ButtonBarGroupCollection(Me)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As ButtonBarGroupCollection
            Get
                Return mGroups
            End Get
        End Property

        Public Property SelectedItem As ButtonBarItem
            Get
                Return mSelectedItem
            End Get
            Set(ByVal value As ButtonBarItem)
                ' Selecting an item, by a click or by code, raises SelectingItem first, which may cancel it.
                If value IsNot Nothing AndAlso value IsNot mSelectedItem Then
                    Dim e As New ItemCancelEventArgs(value)
                    RaiseEvent SelectingItem(Me, e)
                    If e.Cancel Then Return
                End If
                mSelectedItem = value
                Cambiado()
            End Set
        End Property

        ''' <summary>
        ''' These look-and-feel values are only kept: this bar builds its buttons from the group and
        ''' item styles without reading any of them, whereas Janus renders the bar with its visual
        ''' style, blending and alpha settings.
        ''' </summary>
        Public Property BackColorAlphaMode As AlphaMode = AlphaMode.Opaque
        Public Property BlendColor As Color = Color.Empty
        Public Property DragStyle As DragStyle = DragStyle.None
        Public Property ScrollLocation As ScrollLocation = ScrollLocation.Default
        Public Property SelectionArea As SelectionArea = SelectionArea.Item
        Public ReadOnly Property GroupsBackgroundFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property GroupsFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property HoverGroupFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property HoverItemFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property ItemsFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property SelectedItemFormatStyle As New ButtonBarFormatStyle()
        Public ReadOnly Property VisualStyleAreas As New ButtonBarVisualStyleAreas()

        ''' <summary>Groups or items changed: the buttons are rebuilt once the current work is done.</summary>
        Friend Sub Cambiado()
            If mPendiente OrElse mIniciando Then Return
            If IsHandleCreated Then
                mPendiente = True
                BeginInvoke(New MethodInvoker(AddressOf Reconstruir))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Reconstruir()
        End Sub

        Private Sub Reconstruir()
            mPendiente = False
            SuspendLayout()
            Dim viejos As New List(Of Control)(Controls.Cast(Of Control)())
            Controls.Clear()
            For Each viejo As Control In viejos
                viejo.Dispose()
            Next
            ' Docked to the top in reverse order, so the first group ends up first.
            Dim botones As New List(Of Control)
            For Each grupo As ButtonBarGroup In mGroups
                If Not grupo.Visible Then Continue For
                botones.Add(CrearCabecera(grupo))
                If Not grupo.Expandido Then Continue For
                For Each item As ButtonBarItem In grupo.Items
                    If item.Visible Then botones.Add(CrearBoton(grupo, item))
                Next
            Next
            For i As Integer = botones.Count - 1 To 0 Step -1
                Controls.Add(botones(i))
            Next
            ResumeLayout(True)
        End Sub

        Private Function CrearCabecera(ByVal grupo As ButtonBarGroup) As Control
            Dim cabecera As New Button()
            cabecera.Text = grupo.Text
            cabecera.Dock = DockStyle.Top
            cabecera.Height = 26
            cabecera.FlatStyle = FlatStyle.Flat
            cabecera.TextAlign = ContentAlignment.MiddleLeft
            cabecera.Font = If(grupo.FormatStyle.Font, If(GroupsFormatStyle.Font, New Font(Font, FontStyle.Bold)))
            cabecera.BackColor = Primero(grupo.FormatStyle.BackColor, GroupsFormatStyle.BackColor, SystemColors.ControlDark)
            cabecera.ForeColor = Primero(grupo.FormatStyle.ForeColor, GroupsFormatStyle.ForeColor, ForeColor)
            AddHandler cabecera.Click, Sub()
                                           grupo.Expandido = Not grupo.Expandido
                                           Reconstruir()
                                       End Sub
            Return cabecera
        End Function

        Private Function CrearBoton(ByVal grupo As ButtonBarGroup, ByVal item As ButtonBarItem) As Control
            Dim boton As New Button()
            boton.Text = item.Text
            boton.Dock = DockStyle.Top
            boton.FlatStyle = FlatStyle.Flat
            boton.FlatAppearance.BorderSize = 0
            If grupo.View <> ButtonBarView.Text Then
                boton.Image = If(item.Image, If(item.Icon IsNot Nothing, item.Icon.ToBitmap(), Nothing))
            End If
            If grupo.View = ButtonBarView.LargeIcons Then
                boton.Height = 56
                boton.TextImageRelation = TextImageRelation.ImageAboveText
            Else
                boton.Height = 24
                boton.TextAlign = ContentAlignment.MiddleLeft
                boton.ImageAlign = ContentAlignment.MiddleLeft
                boton.TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            Dim seleccionado As Boolean = item Is mSelectedItem
            Dim estilo As ButtonBarFormatStyle = If(seleccionado, SelectedItemFormatStyle, ItemsFormatStyle)
            boton.Font = If(If(seleccionado, SelectedItemFormatStyle.Font, item.FormatStyle.Font), If(ItemsFormatStyle.Font, Font))
            Dim fondo As Color = Primero(If(seleccionado, Color.Empty, item.FormatStyle.BackColor), estilo.BackColor, BackColor)
            boton.BackColor = fondo
            boton.ForeColor = Primero(item.FormatStyle.ForeColor, estilo.ForeColor, ForeColor)
            If item.ToolTipText <> "" Then mToolTip.SetToolTip(boton, item.ToolTipText)
            AddHandler boton.MouseEnter, Sub() boton.BackColor = Primero(HoverItemFormatStyle.BackColor, fondo, fondo)
            AddHandler boton.MouseLeave, Sub() boton.BackColor = fondo
            AddHandler boton.Click, Sub() Seleccionar(item)
            Return boton
        End Function

        Private Sub Seleccionar(ByVal item As ButtonBarItem)
            SelectedItem = item
        End Sub

        Private Shared Function Primero(ByVal a As Color, ByVal b As Color, ByVal c As Color) As Color
            If Not a.IsEmpty AndAlso a.A = 255 Then Return a
            If Not b.IsEmpty AndAlso b.A = 255 Then Return b
            Return c
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mIniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mIniciando = False
            Cambiado()
        End Sub
    End Class

End Namespace
