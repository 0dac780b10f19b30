' Stand-in for DevExpress.XtraGrid.Views.Grid (v9.1): the GridView with its options, appearances and new-row event.
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None = 0
        CellFocus = 1
        RowFocus = 2
        RowFullFocus = 3
    End Enum

    Public Enum GroupDrawMode
        [Default] = 0
        Standard = 1
        Standart = 1
        Office = 2
        Office2003 = 3
    End Enum

    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum

    Public Enum NewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Private ReadOnly _rowHandle As Integer

        Public Sub New(ByVal rowHandle As Integer)
            _rowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return _rowHandle
            End Get
        End Property
    End Class

    Public Delegate Sub InitNewRowEventHandler(ByVal sender As Object, ByVal e As InitNewRowEventArgs)

    ''' <summary>Base of the option groups: tells the view to re-apply them.</summary>
    Public MustInherit Class ViewOptionsBase
        Friend Changed As Action

        Protected Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class GridOptionsView
        Inherits ViewOptionsBase
        Private _showAutoFilterRow As Boolean
        Private _showFooter As Boolean
        Private _newItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Private _columnAutoWidth As Boolean = True
        Private _enableEvenRow As Boolean
        Private _showGroupPanel As Boolean = True

        Public Property ShowAutoFilterRow() As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(ByVal value As Boolean)
                _showAutoFilterRow = value
                OnChanged()
            End Set
        End Property

        Public Property ShowFooter() As Boolean
            Get
                Return _showFooter
            End Get
            Set(ByVal value As Boolean)
                _showFooter = value
                OnChanged()
            End Set
        End Property

        Public Property NewItemRowPosition() As NewItemRowPosition
            Get
                Return _newItemRowPosition
            End Get
            Set(ByVal value As NewItemRowPosition)
                _newItemRowPosition = value
                OnChanged()
            End Set
        End Property

        Public Property ColumnAutoWidth() As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(ByVal value As Boolean)
                _columnAutoWidth = value
                OnChanged()
            End Set
        End Property

        Public Property EnableAppearanceEvenRow() As Boolean
            Get
                Return _enableEvenRow
            End Get
            Set(ByVal value As Boolean)
                _enableEvenRow = value
                OnChanged()
            End Set
        End Property

        Public Property ShowGroupPanel() As Boolean
            Get
                Return _showGroupPanel
            End Get
            Set(ByVal value As Boolean)
                _showGroupPanel = value
                OnChanged()
            End Set
        End Property

        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupDrawMode As GroupDrawMode = GroupDrawMode.Default
        Public Property RowAutoHeight As Boolean
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode = ShowFilterPanelMode.Default
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Inherits ViewOptionsBase
        Private _editable As Boolean = True

        Public Property Editable() As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                OnChanged()
            End Set
        End Property

        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsSelection
        Inherits ViewOptionsBase
        Private _multiSelect As Boolean

        Public Property MultiSelect() As Boolean
            Get
                Return _multiSelect
            End Get
            Set(ByVal value As Boolean)
                _multiSelect = value
                OnChanged()
            End Set
        End Property

        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Inherits ViewOptionsBase
        Public Property AllowFilter As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowSort As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Inherits ViewOptionsBase
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsPrint
        Inherits ViewOptionsBase
        Public Property AutoWidth As Boolean = True
        Public Property ExpandAllGroups As Boolean = True
        Public Property PrintDetails As Boolean
        Public Property PrintFilterInfo As Boolean
        Public Property UsePrintStyles As Boolean
    End Class

    ''' <summary>The appearances of a grid view's parts; rows, focus, header and background are painted.</summary>
    Public Class GridViewAppearances
        Friend Changed As Action
        Private ReadOnly _all As New Dictionary(Of String, AppearanceObject)

        Private Function Part(ByVal name As String) As AppearanceObject
            Dim a As AppearanceObject = Nothing
            If Not _all.TryGetValue(name, a) Then
                a = New AppearanceObject
                AddHandler a.Changed, Sub(s, e) If Changed IsNot Nothing Then Changed()
                _all(name) = a
            End If
            Return a
        End Function

        Public ReadOnly Property ColumnFilterButton() As AppearanceObject
            Get
                Return Part("ColumnFilterButton")
            End Get
        End Property
        Public ReadOnly Property ColumnFilterButtonActive() As AppearanceObject
            Get
                Return Part("ColumnFilterButtonActive")
            End Get
        End Property
        Public ReadOnly Property Empty() As AppearanceObject
            Get
                Return Part("Empty")
            End Get
        End Property
        Public ReadOnly Property EvenRow() As AppearanceObject
            Get
                Return Part("EvenRow")
            End Get
        End Property
        Public ReadOnly Property FilterCloseButton() As AppearanceObject
            Get
                Return Part("FilterCloseButton")
            End Get
        End Property
        Public ReadOnly Property FilterPanel() As AppearanceObject
            Get
                Return Part("FilterPanel")
            End Get
        End Property
        Public ReadOnly Property FixedLine() As AppearanceObject
            Get
                Return Part("FixedLine")
            End Get
        End Property
        Public ReadOnly Property FocusedCell() As AppearanceObject
            Get
                Return Part("FocusedCell")
            End Get
        End Property
        Public ReadOnly Property FocusedRow() As AppearanceObject
            Get
                Return Part("FocusedRow")
            End Get
        End Property
        Public ReadOnly Property FooterPanel() As AppearanceObject
            Get
                Return Part("FooterPanel")
            End Get
        End Property
        Public ReadOnly Property GroupButton() As AppearanceObject
            Get
                Return Part("GroupButton")
            End Get
        End Property
        Public ReadOnly Property GroupFooter() As AppearanceObject
            Get
                Return Part("GroupFooter")
            End Get
        End Property
        Public ReadOnly Property GroupPanel() As AppearanceObject
            Get
                Return Part("GroupPanel")
            End Get
        End Property
        Public ReadOnly Property GroupRow() As AppearanceObject
            Get
                Return Part("GroupRow")
            End Get
        End Property
        Public ReadOnly Property HeaderPanel() As AppearanceObject
            Get
                Return Part("HeaderPanel")
            End Get
        End Property
        Public ReadOnly Property HideSelectionRow() As AppearanceObject
            Get
                Return Part("HideSelectionRow")
            End Get
        End Property
        Public ReadOnly Property HorzLine() As AppearanceObject
            Get
                Return Part("HorzLine")
            End Get
        End Property
        Public ReadOnly Property OddRow() As AppearanceObject
            Get
                Return Part("OddRow")
            End Get
        End Property
        Public ReadOnly Property Preview() As AppearanceObject
            Get
                Return Part("Preview")
            End Get
        End Property
        Public ReadOnly Property Row() As AppearanceObject
            Get
                Return Part("Row")
            End Get
        End Property
        Public ReadOnly Property RowSeparator() As AppearanceObject
            Get
                Return Part("RowSeparator")
            End Get
        End Property
        Public ReadOnly Property SelectedRow() As AppearanceObject
            Get
                Return Part("SelectedRow")
            End Get
        End Property
        Public ReadOnly Property VertLine() As AppearanceObject
            Get
                Return Part("VertLine")
            End Get
        End Property
    End Class

    ''' <summary>A table view of the grid's data: one row per record, one column per field.</summary>
    Public Class GridView
        Inherits ColumnView

        Private ReadOnly _appearance As New GridViewAppearances
        Private ReadOnly _optionsView As New GridOptionsView
        Private ReadOnly _optionsBehavior As New GridOptionsBehavior
        Private ReadOnly _optionsSelection As New GridOptionsSelection
        Private ReadOnly _optionsCustomization As New GridOptionsCustomization
        Private ReadOnly _optionsNavigation As New GridOptionsNavigation
        Private ReadOnly _optionsPrint As New GridOptionsPrint
        Private ReadOnly _formatConditions As New StyleFormatConditionCollection
        Private _rowHeight As Integer = -1

        Public Event InitNewRow As InitNewRowEventHandler

        Public Sub New()
            Dim apply As Action = Sub() ApplyOptions()
            _appearance.Changed = apply
            _optionsView.Changed = apply
            _optionsBehavior.Changed = apply
            _optionsSelection.Changed = apply
            _formatConditions.Changed = Sub() If Grid IsNot Nothing Then Grid.Invalidate()
        End Sub

        Public Sub New(ByVal grid As GridControl)
            Me.New()
            Me.GridControl = grid
        End Sub

        Public ReadOnly Property Appearance() As GridViewAppearances
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property OptionsView() As GridOptionsView
            Get
                Return _optionsView
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior() As GridOptionsBehavior
            Get
                Return _optionsBehavior
            End Get
        End Property

        Public ReadOnly Property OptionsSelection() As GridOptionsSelection
            Get
                Return _optionsSelection
            End Get
        End Property

        Public ReadOnly Property OptionsCustomization() As GridOptionsCustomization
            Get
                Return _optionsCustomization
            End Get
        End Property

        Public ReadOnly Property OptionsNavigation() As GridOptionsNavigation
            Get
                Return _optionsNavigation
            End Get
        End Property

        Public ReadOnly Property OptionsPrint() As GridOptionsPrint
            Get
                Return _optionsPrint
            End Get
        End Property

        Public ReadOnly Property FormatConditions() As StyleFormatConditionCollection
            Get
                Return _formatConditions
            End Get
        End Property

        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property GroupPanelText As String = ""
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property NewItemRowText As String = ""
        Public Property PaintStyleName As String = ""

        ''' <summary>Height of the data rows in pixels (-1 leaves the default).</summary>
        Public Property RowHeight() As Integer
            Get
                Return _rowHeight
            End Get
            Set(ByVal value As Integer)
                _rowHeight = value
                ApplyOptions()
            End Set
        End Property

        Protected Overrides Sub OnInitNewRow(ByVal rowHandle As Integer)
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(rowHandle))
        End Sub

        Protected Overrides Function AllowInlineNewRow() As Boolean
            Return _optionsView.NewItemRowPosition <> NewItemRowPosition.None
        End Function

        Protected Overrides Function NewItemRowCaption() As String
            Return NewItemRowText
        End Function

        Friend Overrides Sub Attach(ByVal grid As GridControl)
            MyBase.Attach(grid)
            ApplyOptions()
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            ApplyOptions()
        End Sub

        ''' <summary>Copies the options and appearances onto the DataGridView and the grid control's footer and filter row.</summary>
        Private Sub ApplyOptions()
            Editable = _optionsBehavior.Editable AndAlso Not _optionsBehavior.ReadOnly
            MultiSelectRows = _optionsSelection.MultiSelect
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing OrElse GridControl Is Nothing Then Return
            Try
                dgv.AutoSizeColumnsMode = If(_optionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                For Each c As GridColumn In Columns
                    UpdateGridColumn(c)
                Next
                If _rowHeight > 0 Then
                    dgv.RowTemplate.Height = _rowHeight
                    For Each r As DataGridViewRow In dgv.Rows
                        r.Height = _rowHeight
                    Next
                End If
                Dim rowBack As Color = _appearance.Row.UsedBackColor()
                If Not rowBack.IsEmpty Then dgv.DefaultCellStyle.BackColor = rowBack
                Dim rowFore As Color = _appearance.Row.UsedForeColor()
                If Not rowFore.IsEmpty Then dgv.DefaultCellStyle.ForeColor = rowFore
                If _appearance.Row.UsedFont() IsNot Nothing Then dgv.DefaultCellStyle.Font = _appearance.Row.UsedFont()
                Dim focusBack As Color = _appearance.FocusedRow.UsedBackColor()
                If focusBack.IsEmpty Then focusBack = _appearance.SelectedRow.UsedBackColor()
                If Not focusBack.IsEmpty Then dgv.DefaultCellStyle.SelectionBackColor = focusBack
                Dim focusFore As Color = _appearance.FocusedRow.UsedForeColor()
                If focusFore.IsEmpty Then focusFore = _appearance.SelectedRow.UsedForeColor()
                If Not focusFore.IsEmpty Then dgv.DefaultCellStyle.SelectionForeColor = focusFore
                If _optionsView.EnableAppearanceEvenRow AndAlso Not _appearance.EvenRow.UsedBackColor().IsEmpty Then
                    dgv.AlternatingRowsDefaultCellStyle.BackColor = _appearance.EvenRow.UsedBackColor()
                End If
                Dim headBack As Color = _appearance.HeaderPanel.UsedBackColor()
                If Not headBack.IsEmpty Then
                    dgv.EnableHeadersVisualStyles = False
                    dgv.ColumnHeadersDefaultCellStyle.BackColor = headBack
                End If
                If Not _appearance.HeaderPanel.UsedForeColor().IsEmpty Then dgv.ColumnHeadersDefaultCellStyle.ForeColor = _appearance.HeaderPanel.UsedForeColor()
                If _appearance.HeaderPanel.UsedFont() IsNot Nothing Then dgv.ColumnHeadersDefaultCellStyle.Font = _appearance.HeaderPanel.UsedFont()
                If Not _appearance.Empty.UsedBackColor().IsEmpty Then dgv.BackgroundColor = _appearance.Empty.UsedBackColor()
                dgv.ScrollBars = ScrollBarsOf(HorzScrollVisibility, VertScrollVisibility)
                dgv.RowHeadersVisible = _optionsView.ShowIndicator
                dgv.ColumnHeadersVisible = _optionsView.ShowColumnHeaders
                GridControl.ShowFooter(_optionsView.ShowFooter, _appearance.FooterPanel)
                GridControl.ShowFilterRow(_optionsView.ShowAutoFilterRow)
                UpdateFooter()
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
            ApplyBehavior()
        End Sub

        Private Shared Function ScrollBarsOf(ByVal h As ScrollVisibility, ByVal v As ScrollVisibility) As ScrollBars
            Dim hasH As Boolean = h <> ScrollVisibility.Never
            Dim hasV As Boolean = v <> ScrollVisibility.Never
            If hasH AndAlso hasV Then Return ScrollBars.Both
            If hasH Then Return ScrollBars.Horizontal
            If hasV Then Return ScrollBars.Vertical
            Return ScrollBars.None
        End Function

        Protected Overrides Sub OnSummariesUpdated()
            UpdateFooter()
        End Sub

        Protected Overrides Sub OnGridLayoutChanged()
            UpdateFooter()
            If GridControl IsNot Nothing Then GridControl.LayoutFilterRow()
        End Sub

        Private Sub UpdateFooter()
            If GridControl Is Nothing OrElse Not _optionsView.ShowFooter Then Return
            Dim texts As New List(Of KeyValuePair(Of GridColumn, String))
            For Each c As GridColumn In Columns
                If c.SummaryItem.SummaryType <> DevExpress.Data.SummaryItemType.None AndAlso c.Visible Then
                    texts.Add(New KeyValuePair(Of GridColumn, String)(c, c.DisplayFormat.GetDisplayText(GetSummaryValue(c))))
                End If
            Next
            GridControl.UpdateFooter(texts)
        End Sub

        ''' <summary>Colours a cell by the format conditions whose column holds their value.</summary>
        Protected Overrides Sub FormatCell(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal e As DataGridViewCellFormattingEventArgs)
            For Each cond As StyleFormatCondition In _formatConditions
                If cond.Column Is Nothing Then Continue For
                If Not cond.ApplyToRow AndAlso cond.Column IsNot column Then Continue For
                If Not cond.Matches(GetRowCellValue(rowHandle, cond.Column)) Then Continue For
                Dim back As Color = cond.Appearance.UsedBackColor()
                If Not back.IsEmpty Then e.CellStyle.BackColor = back
                Dim fore As Color = cond.Appearance.UsedForeColor()
                If Not fore.IsEmpty Then e.CellStyle.ForeColor = fore
                If cond.Appearance.UsedFont() IsNot Nothing Then e.CellStyle.Font = cond.Appearance.UsedFont()
            Next
        End Sub

        ''' <summary>
        ''' Restores column captions, widths, order and visibility from a layout file written as
        ''' XML: each column element (or property group) giving Name/FieldName with Caption,
        ''' Width, VisibleIndex and Visible.
        ''' </summary>
        Public Sub RestoreLayoutFromXml(ByVal xmlFile As String, ByVal options As OptionsLayoutBase)
            ' The options argument is never read, so what gets restored is always the same here:
            ' only each matched column's caption, width, visible index and visibility.
            ' DevExpress's RestoreLayoutFromXml reads its own layout format, uses the options to
            ' choose what to restore, and also restores sorting, grouping and filtering.
            If Not IO.File.Exists(xmlFile) Then Throw New IO.FileNotFoundException("No se encuentra el diseño.", xmlFile)
            Dim doc As New XmlDocument
            doc.Load(xmlFile)
            For Each node As XmlNode In doc.SelectNodes("//*")
                Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each child As XmlNode In node.ChildNodes
                    If child.NodeType <> XmlNodeType.Element Then Continue For
                    Dim key As String = If(child.Attributes IsNot Nothing AndAlso child.Attributes("name") IsNot Nothing, child.Attributes("name").Value, child.Name)
                    If Not child.HasChildNodes OrElse (child.ChildNodes.Count = 1 AndAlso child.FirstChild.NodeType = XmlNodeType.Text) Then values(key) = child.InnerText
                Next
                If node.Attributes IsNot Nothing Then
                    For Each a As XmlAttribute In node.Attributes
                        If Not values.ContainsKey(a.Name) Then values(a.Name) = a.Value
                    Next
                End If
                Dim col As GridColumn = Nothing
                If values.ContainsKey("FieldName") Then col = Columns.ColumnByFieldName(values("FieldName"))
                If col Is Nothing AndAlso values.ContainsKey("Name") AndAlso (values.ContainsKey("Width") OrElse values.ContainsKey("VisibleIndex")) Then col = Columns.ColumnByName(values("Name"))
                If col Is Nothing Then Continue For
                Dim n As Integer
                If values.ContainsKey("Caption") Then col.Caption = values("Caption")
                If values.ContainsKey("Width") AndAlso Integer.TryParse(values("Width"), n) Then col.Width = n
                If values.ContainsKey("VisibleIndex") AndAlso Integer.TryParse(values("VisibleIndex"), n) Then col.VisibleIndex = n
                If values.ContainsKey("Visible") Then col.Visible = values("Visible").Equals("true", StringComparison.OrdinalIgnoreCase)
            Next
        End Sub

        ''' <summary>Writes the columns' layout (the form RestoreLayoutFromXml reads).</summary>
        Public Sub SaveLayoutToXml(ByVal xmlFile As String)
            ' Writes only each column's name, field name, caption, width, visible index and
            ' visibility, as plain elements that RestoreLayoutFromXml reads back. This is not the
            ' layout format DevExpress writes, which also covers sorting, grouping and filtering,
            ' so the two kinds of file cannot be swapped.
            Dim root As New XElement("GridLayout",
                Columns.Select(Function(c) New XElement("Column",
                    New XElement("Name", c.Name), New XElement("FieldName", c.FieldName),
                    New XElement("Caption", c.Caption), New XElement("Width", c.Width),
                    New XElement("VisibleIndex", c.VisibleIndex), New XElement("Visible", c.Visible.ToString().ToLower()))))
            root.Save(xmlFile)
        End Sub

        ''' <summary>
        ''' The body is empty, so the call changes nothing in this stub. DevExpress's GridView
        ''' expands every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' The body is empty, so the call changes nothing in this stub. DevExpress's GridView
        ''' collapses every group row.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>Banded view: shown as a plain grid view.</summary>
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Card

    ''' <summary>Card view: shown as a plain grid view.</summary>
    Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Layout

    ''' <summary>The card template of a layout view.</summary>
    Public Class LayoutViewCard
        Public Property Name As String = ""
    End Class

    ''' <summary>Layout (card) view; registered beside the grid view, shown as a grid when made the main view.</summary>
    Public Class LayoutView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView

        Public Property TemplateCard As LayoutViewCard
    End Class

End Namespace
