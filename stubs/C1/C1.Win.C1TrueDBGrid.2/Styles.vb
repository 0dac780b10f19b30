' Stand-in for C1.Win.C1TrueDBGrid styles and print settings: colours, fonts and alignment the grid paints with.
Imports System.Drawing.Printing

Namespace C1.Win.C1TrueDBGrid

    ''' <summary>Colours, font and alignment of a part of the grid.</summary>
    Public Class Style
        Private _backColor As Color = Color.Empty
        Private _backColor2 As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Private _align As AlignHorzEnum = AlignHorzEnum.General
        Private _gradient As GradientModeEnum = GradientModeEnum.None

        Public Event Changed As EventHandler

        Public Property Name As String = ""

        Public Property BackColor() As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor2() As Color
            Get
                Return _backColor2
            End Get
            Set(ByVal value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return _foreColor
            End Get
            Set(ByVal value As Color)
                _foreColor = value
                OnChanged()
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                OnChanged()
            End Set
        End Property

        Public Property HorizontalAlignment() As AlignHorzEnum
            Get
                Return _align
            End Get
            Set(ByVal value As AlignHorzEnum)
                _align = value
                OnChanged()
            End Set
        End Property

        Public Property GradientMode() As GradientModeEnum
            Get
                Return _gradient
            End Get
            Set(ByVal value As GradientModeEnum)
                _gradient = value
                OnChanged()
            End Set
        End Property

        Public Property WrapText As Boolean

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The DataGridView alignment of HorizontalAlignment (General keeps the given default).</summary>
        Friend Function Alignment(ByVal fallback As DataGridViewContentAlignment) As DataGridViewContentAlignment
            Select Case _align
                Case AlignHorzEnum.Near : Return DataGridViewContentAlignment.MiddleLeft
                Case AlignHorzEnum.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case AlignHorzEnum.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return fallback
            End Select
        End Function

        ''' <summary>Copies the set values onto a DataGridView cell style.</summary>
        Friend Sub ApplyTo(ByVal s As DataGridViewCellStyle, Optional ByVal selection As Boolean = False)
            If selection Then
                If Not _backColor.IsEmpty Then s.SelectionBackColor = _backColor
                If Not _foreColor.IsEmpty Then
                    s.SelectionForeColor = _foreColor
                ElseIf Not _backColor.IsEmpty Then
                    s.SelectionForeColor = SystemColors.ControlText
                End If
            Else
                If Not _backColor.IsEmpty Then s.BackColor = _backColor
                If Not _foreColor.IsEmpty Then s.ForeColor = _foreColor
            End If
            If _font IsNot Nothing Then s.Font = _font
            If _align <> AlignHorzEnum.General Then s.Alignment = Alignment(s.Alignment)
        End Sub
    End Class

    ''' <summary>The named styles of a grid ("Normal", "Group", ...), created on first use.</summary>
    Public Class GridStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, Style)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As Style
            Get
                Dim s As Style = Nothing
                If Not _styles.TryGetValue(name, s) Then
                    s = New Style With {.Name = name}
                    _styles(name) = s
                End If
                Return s
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _styles.Count
            End Get
        End Property
    End Class

    ''' <summary>Row divider lines.</summary>
    Public Class GridLines
        Public Property Color As Color = SystemColors.ControlDark
        Public Property Style As LineStyleEnum = LineStyleEnum.Single
    End Class

    ''' <summary>Images the grid's PropBag refers to.</summary>
    Public Class GridImages
        Inherits System.Collections.ObjectModel.Collection(Of Image)
    End Class

    Public Class GridScrollBar
        Public Property Style As ScrollBarStyleEnum = ScrollBarStyleEnum.Automatic
        Public Property Width As Integer = 16
    End Class

    ''' <summary>Print preview window placement.</summary>
    Public Class PreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double = 75
        Public Property Caption As String = ""
    End Class

    ''' <summary>Print settings; PrintPreview shows the grid's rows as a printed table.</summary>
    Public Class PrintInfo
        Private ReadOnly _grid As C1TrueDBGrid
        Private ReadOnly _pageFooterStyle As New Style
        Private _pageSettings As New PageSettings

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            _grid = grid
        End Sub

        Public Property PageFooter As String = ""
        Public Property PageHeader As String = ""
        ''' <summary>
        ''' The real grid applies these print options, and PageFooterStyle, to what it prints; in
        ''' this stub they are only stored, and CreateDocument reads none of them, so column
        ''' captions are drawn on every page whatever RepeatColumnHeaders holds.
        ''' </summary>
        Public Property RepeatColumnHeaders As Boolean
        Public Property RepeatSplitHeaders As Boolean
        Public Property ShowOptionsDialog As Boolean
        Public Property ShowProgressForm As Boolean
        Public Property ShowSelection As Boolean
        Public Property UseGridColors As Boolean

        Public ReadOnly Property PageFooterStyle() As Style
            Get
                Return _pageFooterStyle
            End Get
        End Property

        Public Property PageSettings() As PageSettings
            Get
                Return _pageSettings
            End Get
            Set(ByVal value As PageSettings)
                _pageSettings = If(value, New PageSettings)
            End Set
        End Property

        ''' <summary>The document that prints the grid's visible columns and rows.</summary>
        Public Function CreateDocument() As PrintDocument
            Dim doc As New PrintDocument
            doc.DefaultPageSettings = _pageSettings
            Dim rowIndex As Integer = 0
            AddHandler doc.BeginPrint, Sub(s, e) rowIndex = 0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    ' Unlike the real grid, which prints with its own styles and column widths,
                    ' this stub draws a plain black table in 8-point Tahoma where each visible
                    ' column gets an equal share of the margin width: four columns across a
                    ' 600-unit margin get 150 each.
                    Dim cols As List(Of C1DataColumn) = _grid.VisibleDataColumns()
                    Dim font As New Font("Tahoma", 8)
                    Dim bold As New Font(font, FontStyle.Bold)
                    Dim bounds As Rectangle = e.MarginBounds
                    Dim y As Single = bounds.Top
                    Dim lineH As Single = font.GetHeight(e.Graphics) + 4
                    If PageHeader <> "" Then
                        e.Graphics.DrawString(PageHeader, bold, Brushes.Black, bounds.Left, y)
                        y += lineH * 1.5F
                    End If
                    Dim colW As Single = If(cols.Count = 0, bounds.Width, CSng(bounds.Width) / cols.Count)
                    For i As Integer = 0 To cols.Count - 1
                        e.Graphics.DrawString(cols(i).Caption, bold, Brushes.Black, New RectangleF(bounds.Left + i * colW, y, colW, lineH))
                    Next
                    y += lineH
                    e.Graphics.DrawLine(Pens.Black, bounds.Left, y, bounds.Right, y)
                    While rowIndex < _grid.RowCount AndAlso y + lineH < bounds.Bottom
                        For i As Integer = 0 To cols.Count - 1
                            e.Graphics.DrawString(cols(i).CellText(rowIndex), font, Brushes.Black, New RectangleF(bounds.Left + i * colW, y, colW, lineH))
                        Next
                        y += lineH
                        rowIndex += 1
                    End While
                    If PageFooter <> "" Then e.Graphics.DrawString(PageFooter, font, Brushes.Black, bounds.Left, bounds.Bottom)
                    e.HasMorePages = rowIndex < _grid.RowCount
                End Sub
            Return doc
        End Function

        Public Sub PrintPreview()
            ' This stub shows the standard PrintPreviewDialog at a fixed 900 by 700 size instead
            ' of the grid's own preview window, and applies none of the PreviewInfo settings.
            Using dlg As New PrintPreviewDialog
                dlg.Document = CreateDocument()
                dlg.Width = 900
                dlg.Height = 700
                dlg.ShowDialog()
            End Using
        End Sub

        Public Sub PrintData()
            CreateDocument().Print()
        End Sub
    End Class

End Namespace
