' Stand-in for Pabo.Calendar.MonthCalendar (MonthCalendar.dll): a WinForms control that paints one month, colours the
' days listed in Dates, turns the month with its arrows and picks a date with a click.
Imports System.Globalization

Namespace Pabo.Calendar

    Public Enum mcGradientMode
        None = 0
        Horizontal = 1
    End Enum

    Public Class DateItem
        Public Property [Date] As DateTime
        Public Property BackColor1 As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property DateColor As Color = Color.Empty
        Public Property GradientMode As mcGradientMode = mcGradientMode.None
    End Class

    ''' <summary>The days the calendar colours.</summary>
    Public Class DateItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DateItem)

        Private ReadOnly mOwner As Control

        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DateItem)
            MyBase.InsertItem(index, item)
            mOwner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mOwner.Invalidate()
        End Sub

        ''' <summary>The last item given for this day, or Nothing.</summary>
        Public Function DelDia(ByVal dia As DateTime) As DateItem
            For i As Integer = Count - 1 To 0 Step -1
                If Me(i).Date.Date = dia.Date Then Return Me(i)
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>The month the calendar shows.</summary>
    Public Class ActiveMonth
        Private ReadOnly mOwner As MonthCalendar

        Public Sub New(ByVal owner As MonthCalendar)
            mOwner = owner
        End Sub

        Public Property Month As Integer
            Get
                Return mOwner.Mostrado.Month
            End Get
            Set(ByVal value As Integer)
                mOwner.Mostrado = New DateTime(Year, value, 1)
            End Set
        End Property

        Public Property Year As Integer
            Get
                Return mOwner.Mostrado.Year
            End Get
            Set(ByVal value As Integer)
                mOwner.Mostrado = New DateTime(value, Month, 1)
            End Set
        End Property
    End Class

    Public Class MonthCalendar
        Inherits System.Windows.Forms.Control

        Private Const AltoCabecera As Integer = 24
        Private ReadOnly mDates As DateItemCollection
        Private ReadOnly mActiveMonth As ActiveMonth
        Private mMostrado As DateTime = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1)
        Private mSelectedDate As DateTime = DateTime.Today

        Public Event MonthChanged As EventHandler
        Public Event SelectedDateChanged As EventHandler

        Public Sub New()
            mDates = New DateItemCollection(Me)
            mActiveMonth = New ActiveMonth(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = SystemColors.Window
            Size = New Size(230, 180)
        End Sub

        Public ReadOnly Property Dates As DateItemCollection
            Get
                Return mDates
            End Get
        End Property

        Public ReadOnly Property ActiveMonth As ActiveMonth
            Get
                Return mActiveMonth
            End Get
        End Property

        Public Property SelectedDate As DateTime
            Get
                Return mSelectedDate
            End Get
            Set(ByVal value As DateTime)
                mSelectedDate = value.Date
                Mostrado = New DateTime(value.Year, value.Month, 1)
                Invalidate()
                RaiseEvent SelectedDateChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Property Mostrado As DateTime
            Get
                Return mMostrado
            End Get
            Set(ByVal value As DateTime)
                Dim mes As New DateTime(value.Year, value.Month, 1)
                If mes = mMostrado Then Return
                mMostrado = mes
                Invalidate()
                RaiseEvent MonthChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' First cell of the grid: the Monday (or the culture's first day) on or before the 1st.
        Private ReadOnly Property PrimerDia As DateTime
            Get
                Dim primero As DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
                Dim desfase As Integer = (CInt(mMostrado.DayOfWeek) - CInt(primero) + 7) Mod 7
                Return mMostrado.AddDays(-desfase)
            End Get
        End Property

        Private Function Celda(ByVal fila As Integer, ByVal columna As Integer) As Rectangle
            Dim ancho As Single = ClientSize.Width / 7.0F
            Dim alto As Single = (ClientSize.Height - AltoCabecera * 2) / 6.0F
            Return Rectangle.Round(New RectangleF(columna * ancho, AltoCabecera * 2 + fila * alto, ancho, alto))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim formato As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            Dim cultura As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim cabecera As New Rectangle(0, 0, ClientSize.Width, AltoCabecera)
            g.FillRectangle(SystemBrushes.ActiveCaption, cabecera)
            g.DrawString(mMostrado.ToString("MMMM yyyy"), Font, SystemBrushes.ActiveCaptionText, cabecera, formato)
            g.DrawString("<", Font, SystemBrushes.ActiveCaptionText, New Rectangle(0, 0, AltoCabecera, AltoCabecera), formato)
            g.DrawString(">", Font, SystemBrushes.ActiveCaptionText, New Rectangle(ClientSize.Width - AltoCabecera, 0, AltoCabecera, AltoCabecera), formato)
            Dim ancho As Single = ClientSize.Width / 7.0F
            For c As Integer = 0 To 6
                Dim nombre As String = cultura.AbbreviatedDayNames((CInt(cultura.FirstDayOfWeek) + c) Mod 7)
                g.DrawString(nombre, Font, SystemBrushes.GrayText, New RectangleF(c * ancho, AltoCabecera, ancho, AltoCabecera), formato)
            Next
            Dim dia As DateTime = PrimerDia
            For f As Integer = 0 To 5
                For c As Integer = 0 To 6
                    Dim r As Rectangle = Celda(f, c)
                    Dim item As DateItem = mDates.DelDia(dia)
                    Dim colorTexto As Color = If(dia.Month = mMostrado.Month, ForeColor, SystemColors.GrayText)
                    If item IsNot Nothing AndAlso r.Width > 0 AndAlso r.Height > 0 Then
                        Dim color2 As Color = If(item.GradientMode = mcGradientMode.None OrElse item.BackColor2.IsEmpty, item.BackColor1, item.BackColor2)
                        If Not item.BackColor1.IsEmpty Then
                            Using pincel As New Drawing2D.LinearGradientBrush(r, item.BackColor1, color2, Drawing2D.LinearGradientMode.Horizontal)
                                g.FillRectangle(pincel, r)
                            End Using
                        End If
                        If Not item.DateColor.IsEmpty Then colorTexto = item.DateColor
                    End If
                    If dia = mSelectedDate Then g.DrawRectangle(SystemPens.Highlight, r.X, r.Y, r.Width - 1, r.Height - 1)
                    Using pincelTexto As New SolidBrush(colorTexto)
                        g.DrawString(dia.Day.ToString, Font, pincelTexto, r, formato)
                    End Using
                    dia = dia.AddDays(1)
                Next
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < AltoCabecera Then
                If e.X < AltoCabecera Then Mostrado = mMostrado.AddMonths(-1)
                If e.X > ClientSize.Width - AltoCabecera Then Mostrado = mMostrado.AddMonths(1)
                Return
            End If
            For f As Integer = 0 To 5
                For c As Integer = 0 To 6
                    If Celda(f, c).Contains(e.Location) Then SelectedDate = PrimerDia.AddDays(f * 7 + c)
                Next
            Next
        End Sub
    End Class

End Namespace
