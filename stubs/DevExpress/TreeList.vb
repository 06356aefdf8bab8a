' Stand-in for DevExpress (DevExpress.XtraTreeList with its Columns and Nodes parts): the tree list
' NCov fills row by row, shown as a Windows Forms ListView in details view with each row indented by
' its level, and exported to .xlsx through ClosedXML.
Imports ClosedXML.Excel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Enum TreeListViewStyle
        [Default]
        TreeView
    End Enum

    Public Enum ShowButtonModeEnum
        [Default]
        ShowForFocusedRow
    End Enum

    Public Enum DrawFocusRectStyle
        None
    End Enum

    Public Enum TreeListAnimationType
        [Default]
        AnimateAllContent
        NeverAnimate
        AllAnimations
    End Enum

    Public Enum LineStyle
        None
        Percent50
        LargeDot
        Solid
    End Enum

    ''' <summary>
    ''' Rows of values under columns, each row with its child rows. AppendNode puts a row's values in
    ''' column order (the order of Columns, shown or not); the visible columns are shown by
    ''' VisibleIndex. All rows are shown, children under their parent.
    ''' </summary>
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly rowsView As New ListView With {.View = System.Windows.Forms.View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False, .Dock = DockStyle.Fill}
        Private loadDepth As Integer
        Private focusedRow As TreeListNode

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler

        Public Sub New()
            Nodes = New TreeListNodes(Me)
            Controls.Add(rowsView)
            AddHandler rowsView.SelectedIndexChanged, Sub() If rowsView.SelectedItems.Count > 0 Then SetFocusedNode(CType(rowsView.SelectedItems(0).Tag, TreeListNode))
            AddHandler rowsView.DoubleClick, Sub() OnDoubleClick(EventArgs.Empty)
        End Sub

        Public ReadOnly Property Columns As New TreeListColumnCollection
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property RepositoryItems As New RangeCollection(Of RepositoryItem)
        Public ReadOnly Property Appearance As New TreeListAppearanceCollection
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsClipboard As New TreeListOptionsClipboard
        Public ReadOnly Property OptionsFind As New TreeListOptionsFind
        Public ReadOnly Property OptionsPrint As New TreeListOptionsPrint
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public Property CaptionHeight As Integer
        Public Property ColumnPanelRowHeight As Integer
        Public Property HorzScrollStep As Integer
        Public Property RootValue As Object
        Public Property RowHeight As Integer
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property TreeLevelWidth As Integer
        Public Property ViewStyle As TreeListViewStyle

        Public Property FocusedNode As TreeListNode
            Get
                Return focusedRow
            End Get
            Set(value As TreeListNode)
                If value IsNot Nothing AndAlso value.Item IsNot Nothing Then
                    value.Item.Selected = True
                    value.Item.EnsureVisible()
                End If
                SetFocusedNode(value)
            End Set
        End Property

        Private Sub SetFocusedNode(node As TreeListNode)
            If node Is focusedRow Then Return
            focusedRow = node
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(node))
        End Sub

        ''' <summary>
        ''' Adds a row with these values under parentNode, or at the top when it is Nothing.
        ''' </summary>
        Public Function AppendNode(nodeData As Object(), parentNode As TreeListNode) As TreeListNode
            Dim owner As TreeListNodes = If(parentNode Is Nothing, Nodes, parentNode.Nodes)
            Dim node As New TreeListNode(Me, parentNode, nodeData)
            owner.Add(node)
            Return node
        End Function

        ''' <summary>
        ''' Rows added or changed between BeginUnboundLoad and EndUnboundLoad are shown once, at the end.
        ''' </summary>
        Public Sub BeginUnboundLoad()
            loadDepth += 1
        End Sub

        Public Sub EndUnboundLoad()
            loadDepth -= 1
            RefreshRows()
        End Sub

        ''' <summary>
        ''' Every row is shown already.
        ''' </summary>
        Public Sub ExpandToLevel(level As Integer)
        End Sub

        ''' <summary>
        ''' The shown columns in their order.
        ''' </summary>
        Private Function VisibleColumns() As List(Of TreeListColumn)
            Return Columns.Where(Function(column) column.Visible).OrderBy(Function(column) column.VisibleIndex).ToList()
        End Function

        ''' <summary>
        ''' Every row, each followed by its children.
        ''' </summary>
        Private Function AllNodes() As List(Of TreeListNode)
            Dim result As New List(Of TreeListNode)
            Dim add As Action(Of TreeListNodes) = Nothing
            add = Sub(level)
                      For Each node As TreeListNode In level
                          result.Add(node)
                          add(node.Nodes)
                      Next
                  End Sub
            add(Nodes)
            Return result
        End Function

        ''' <summary>
        ''' Shows the rows again. The focused row stays focused while it is there; else the first row
        ''' takes the focus.
        ''' </summary>
        Friend Sub RefreshRows()
            If loadDepth > 0 Then Return
            Dim shown As List(Of TreeListColumn) = VisibleColumns()
            Dim rows As List(Of TreeListNode) = AllNodes()
            rowsView.BeginUpdate()
            If rowsView.Columns.Count <> shown.Count Then
                rowsView.Columns.Clear()
                For Each column As TreeListColumn In shown
                    rowsView.Columns.Add(column.Caption, column.Width)
                Next
            End If
            rowsView.Items.Clear()
            For Each node As TreeListNode In rows
                ' Each cell shows Convert.ToString of its value, so Nothing gives an empty cell,
                ' and no editor from RepositoryItems and no column formatting is used as in
                ' DevExpress.
                Dim cells As String() = shown.Select(Function(column) Convert.ToString(node.GetValue(column.AbsoluteIndex))).ToArray()
                If cells.Length > 0 Then cells(0) = New String(" "c, node.Level * 4) & cells(0)
                node.Item = New ListViewItem(cells) With {.Tag = node}
                rowsView.Items.Add(node.Item)
            Next
            rowsView.EndUpdate()
            FocusedNode = If(rows.Contains(focusedRow), focusedRow, rows.FirstOrDefault())
        End Sub

        ''' <summary>
        ''' Writes the shown columns' captions, then every row's shown values, to a new workbook at
        ''' filePath, making its folder when it is missing.
        ''' </summary>
        Public Sub ExportToXlsx(filePath As String)
            Dim target As String = filePath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(target)))
            Dim shown As List(Of TreeListColumn) = VisibleColumns()
            Using book As New XLWorkbook()
                Dim sheet As IXLWorksheet = book.Worksheets.Add("Sheet1")
                For c As Integer = 0 To shown.Count - 1
                    sheet.Cell(1, c + 1).Value = shown(c).Caption
                Next
                Dim r As Integer = 2
                ' Rows are written flat, with neither indent nor outline for their level, and
                ' cells hold raw values with no column formatting; the DevExpress export keeps the
                ' tree's hierarchy.
                For Each node As TreeListNode In AllNodes()
                    For c As Integer = 0 To shown.Count - 1
                        sheet.Cell(r, c + 1).Value = XLCellValue.FromObject(node.GetValue(shown(c).AbsoluteIndex))
                    Next
                    r += 1
                Next
                book.SaveAs(target)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshRows()
        End Sub
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Only the new node is given here; the DevExpress event args also carry OldNode.
        ''' </summary>
        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As TreeListNode
    End Class

    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class NodeEventArgs
        Inherits EventArgs

        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As TreeListNode
    End Class

    Public Class TreeListAppearanceCollection
        Public ReadOnly Property FocusedRow As New AppearanceObject
    End Class

    Public Class TreeListOptionsBehavior
        Public Property AutoNodeHeight As Boolean
        Public Property Editable As Boolean
    End Class

    Public Class TreeListOptionsClipboard
        Public Property AllowCopy As DefaultBoolean
    End Class

    Public Class TreeListOptionsFind
        Public Property ExpandNodesOnIncrementalSearch As Boolean
    End Class

    Public Class TreeListOptionsPrint
        Public Property AutoRowHeight As Boolean
        Public Property AutoWidth As Boolean
        Public Property PrintAllNodes As Boolean
        Public Property PrintReportFooter As Boolean
        Public Property PrintTree As Boolean
        Public Property ShowPrintExportProgress As Boolean
        Public Property UsePrintStyles As Boolean
    End Class

    Public Class TreeListOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean
        Public Property EnableAppearanceFocusedRow As Boolean
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
        Public Property UseIndicatorForSelection As Boolean
    End Class

    Public Class TreeListOptionsView
        Public Property AnimationType As TreeListAnimationType
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property ShowIndentAsRowStyle As Boolean
        Public Property ShowTreeLines As DefaultBoolean
        Public Property TreeLineStyle As LineStyle
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Public Property Caption As String = ""
        Public Property FieldName As String
        Public Property Name As String
        ''' <summary>
        ''' Visible and VisibleIndex are independent here. Only Visible decides whether a column
        ''' shows, and VisibleIndex only orders the shown columns, so VisibleIndex 0 with Visible
        ''' False stays hidden; in DevExpress, setting either one updates the other.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property AbsoluteIndex As Integer
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn
        Public ReadOnly Property OptionsFilter As New TreeListOptionsColumnFilter
    End Class

    Public Class TreeListOptionsColumn
        Public Property AllowEdit As Boolean
        Public Property AllowFocus As Boolean
        Public Property AllowMove As Boolean
        Public Property AllowMoveToCustomizationForm As Boolean
        Public Property AllowSize As Boolean
        Public Property AllowSort As Boolean
        Public Property ShowInCustomizationForm As Boolean
    End Class

    Public Class TreeListOptionsColumnFilter
        Public Property AllowAutoFilter As Boolean
        Public Property AllowFilter As Boolean
    End Class

    ''' <summary>
    ''' The columns; each column's AbsoluteIndex is its place here.
    ''' </summary>
    Public Class TreeListColumnCollection
        Inherits RangeCollection(Of TreeListColumn)

        Protected Overrides Sub InsertItem(index As Integer, item As TreeListColumn)
            MyBase.InsertItem(index, item)
            For i As Integer = 0 To Count - 1
                Me(i).AbsoluteIndex = i
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>
    ''' One row: its values by column index, and its child rows.
    ''' </summary>
    Public Class TreeListNode
        Private ReadOnly values As New List(Of Object)

        Friend Sub New(tree As TreeList, parent As TreeListNode, data As Object())
            TreeList = tree
            ParentNode = parent
            Nodes = New TreeListNodes(tree)
            ' Here Nothing as data throws ArgumentNullException from List.AddRange, whereas the
            ' DevExpress AppendNode accepts Nothing and gives an empty row.
            values.AddRange(data)
        End Sub

        Public ReadOnly Property TreeList As TreeList
        Public ReadOnly Property ParentNode As TreeListNode
        Public ReadOnly Property Nodes As TreeListNodes
        Public Property Checked As Boolean
        Friend Property Item As ListViewItem

        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property

        Public Function GetValue(columnIndex As Integer) As Object
            Return If(columnIndex < values.Count, values(columnIndex), Nothing)
        End Function

        Public Sub SetValue(columnIndex As Integer, value As Object)
            While values.Count <= columnIndex
                values.Add(Nothing)
            End While
            values(columnIndex) = value
            TreeList.RefreshRows()
        End Sub
    End Class

    ''' <summary>
    ''' The rows at one level; a change is shown at once unless a load is under way.
    ''' </summary>
    Public Class TreeListNodes
        Inherits Collection(Of TreeListNode)

        Private ReadOnly tree As TreeList

        Friend Sub New(tree As TreeList)
            Me.tree = tree
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TreeListNode)
            MyBase.InsertItem(index, item)
            tree.RefreshRows()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            tree.RefreshRows()
        End Sub
    End Class

End Namespace
