' Stand-in for the C1.Win.C1FlexGrid grid: only what the Complaints screen uses.
' ColumnInfo: "<columns>,<fixed columns>,0,0,0,<default width>,Columns:" then optional tab-separated
' "<index>{Width:<n>;Visible:False;}" entries; other fields are ignored. Column.Caption is the text in row 0.
Imports System.Collections.Generic

Namespace C1.Win.C1FlexGrid

    ''' <summary>
    ''' Imitates the grid as an owner-drawn scrolling control: cell values and styles live in
    ''' hashtables on each row, and changes to size, visibility or content go through Changed, which
    ''' moves the cursor back into range and recomputes the scroll area before repainting.
    ''' </summary>
    Public Enum AllowDraggingEnum
        None
    End Enum

    Public Enum AllowSortingEnum
        None
    End Enum

    Public Enum BorderStyleEnum
        Flat
        None
    End Enum

    Public Enum FocusRectEnum
        Solid
    End Enum

    Public Enum HighLightEnum
        Always
        Never
    End Enum

    Public Enum SelectionModeEnum
        Cell
        Row
    End Enum

    Public Enum ClearFlags
        All
    End Enum

    Namespace Util.BaseControls
        Public Enum BorderStyleEnum
            None
            Flat
        End Enum
    End Namespace

    Public Class CellBorder
        Public Property Style As BorderStyleEnum
    End Class

    Public Class CellStyle
        Private ReadOnly _grid As Control
        Private _backColor As Color

        Friend Sub New(grid As Control)
            _grid = grid
        End Sub

        Public ReadOnly Property Border As New CellBorder

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If _grid IsNot Nothing Then _grid.Invalidate()
            End Set
        End Property
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)

        Default Public ReadOnly Property Item(name As String) As CellStyle
            Get
                If Not _styles.ContainsKey(name) Then _styles(name) = New CellStyle(Nothing)
                Return _styles(name)
            End Get
        End Property
    End Class

    Public Class CellRange
        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _r As Integer
        Private ReadOnly _c As Integer

        Friend Sub New(grid As C1FlexGrid, r As Integer, c As Integer)
            _grid = grid
            _r = r
            _c = c
        End Sub

        Public ReadOnly Property StyleNew As CellStyle
            Get
                Dim styles As Hashtable = _grid.Rows(_r).CellStyles
                If styles(_c) Is Nothing Then styles(_c) = New CellStyle(_grid)
                Return CType(styles(_c), CellStyle)
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly _grid As C1FlexGrid
        Private _height As Integer = -1
        Private _selected As Boolean
        Friend ReadOnly Data As New Hashtable
        Friend ReadOnly CellStyles As New Hashtable

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property Height As Integer
            Get
                If _height < 0 Then Return _grid.Rows.DefaultSize
                Return _height
            End Get
            Set(value As Integer)
                _height = value
                _grid.Changed()
            End Set
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return _grid.Rows.IndexOf(Me)
            End Get
        End Property

        Public Property Selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                _selected = value
                _grid.Invalidate()
            End Set
        End Property

        Public Sub Clear(flags As ClearFlags)
            Data.Clear()
            CellStyles.Clear()
            _grid.Changed()
        End Sub
    End Class

    Public Class Column
        Private ReadOnly _grid As C1FlexGrid
        Private _visible As Boolean = True
        Private _width As Integer = -1

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property UserData As Object

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _grid.Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                If _width < 0 Then Return _grid.DefaultColWidth
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                _grid.Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return Convert.ToString(_grid(0, _grid.Cols.IndexOf(Me)))
            End Get
            Set(value As String)
                _grid(0, _grid.Cols.IndexOf(Me)) = value
            End Set
        End Property
    End Class

    ' The rows or the columns of a grid: Count adds or drops items at the end, Fixed counts the leading header items.
    Public MustInherit Class GridItems(Of T)
        Implements IEnumerable

        Protected ReadOnly _grid As C1FlexGrid
        Private ReadOnly _items As New List(Of T)
        Private _fixed As Integer

        Friend Sub New(grid As C1FlexGrid, fixed As Integer)
            _grid = grid
            _fixed = fixed
        End Sub

        Protected MustOverride Function NewItem() As T

        Public Property Count As Integer
            Get
                Return _items.Count
            End Get
            Set(value As Integer)
                Do While _items.Count < value
                    _items.Add(NewItem())
                Loop
                If _items.Count > value Then _items.RemoveRange(value, _items.Count - value)
                _grid.Changed()
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = value
                _grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(index As Integer) As T
            Get
                Return _items(index)
            End Get
        End Property

        Public Function Add() As T
            Dim item As T = NewItem()
            _items.Add(item)
            _grid.Changed()
            Return item
        End Function

        Friend Function IndexOf(item As T) As Integer
            Return _items.IndexOf(item)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class RowCollection
        Inherits GridItems(Of Row)

        Private _defaultSize As Integer = 20

        Friend Sub New(grid As C1FlexGrid)
            MyBase.New(grid, 1)
        End Sub

        Protected Overrides Function NewItem() As Row
            Return New Row(_grid)
        End Function

        Public Property DefaultSize As Integer
            Get
                Return _defaultSize
            End Get
            Set(value As Integer)
                _defaultSize = value
                _grid.Changed()
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Inherits GridItems(Of Column)

        ''' <summary>
        ''' Columns start here with no fixed column and both collections start empty; the library
        ''' grid starts with one fixed column and, by default, 50 rows by 10 columns.
        ''' </summary>
        Friend Sub New(grid As C1FlexGrid)
            MyBase.New(grid, 0)
        End Sub

        Protected Overrides Function NewItem() As Column
            Return New Column(_grid)
        End Function
    End Class

    Public Class C1FlexGrid
        Inherits ScrollableControl
        Implements System.ComponentModel.ISupportInitialize

        Private _row As Integer = -1
        Private _col As Integer = -1
        Private _mouseCol As Integer = -1
        Private _clickedCell As Boolean
        Private _columnInfo As String = ""
        Friend DefaultColWidth As Integer = 85

        Public Sub New()
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            AutoScroll = True
        End Sub

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As New CellStyleCollection
        ''' <summary>
        ''' AllowDragging, AllowEditing, AllowSorting and FocusRect are only stored in this stub, so
        ''' cells never open an editor and header clicks never sort, unlike the library, where these
        ''' settings take effect.
        ''' </summary>
        Public Property AllowDragging As AllowDraggingEnum
        Public Property AllowEditing As Boolean
        Public Property AllowSorting As AllowSortingEnum
        Public Property BorderStyle As Util.BaseControls.BorderStyleEnum
        Public Property FocusRect As FocusRectEnum
        Public Property SelectionMode As SelectionModeEnum
        Public Property ExtendLastCol As Boolean
        Public Property HighLight As HighLightEnum
        ''' <summary>
        ''' StyleInfo is only stored here; the library parses the string and applies the styles it
        ''' describes.
        ''' </summary>
        Public Property StyleInfo As String

        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                Dim head As String = value
                Dim entries As String = ""
                Dim p As Integer = value.IndexOf("Columns:")
                If p >= 0 Then
                    head = value.Substring(0, p)
                    entries = value.Substring(p + 8)
                End If
                Dim f() As String = head.Split(","c)
                If f.Length > 5 AndAlso f(5) <> "" Then DefaultColWidth = CInt(f(5))
                Cols.Count = CInt(f(0))
                If f.Length > 1 AndAlso f(1) <> "" Then Cols.Fixed = CInt(f(1))
                For Each entry As String In entries.Split(ControlChars.Tab)
                    Dim b As Integer = entry.IndexOf("{")
                    If b > 0 Then
                        Dim c As Column = Cols(CInt(entry.Substring(0, b)))
                        For Each item As String In entry.Substring(b + 1).Split(";"c)
                            If item.StartsWith("Width:") Then c.Width = CInt(item.Substring(6))
                            If item = "Visible:False" Then c.Visible = False
                        Next
                    End If
                Next
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Any column index is accepted because each row keeps its values in a hashtable, so
        ''' reading past the last column gives Nothing; the library throws for a column out of
        ''' range.
        ''' </summary>
        Default Public Property Item(r As Integer, c As Integer) As Object
            Get
                Return Rows(r).Data(c)
            End Get
            Set(value As Object)
                Rows(r).Data(c) = value
                Changed()
            End Set
        End Property

        Public Property Row As Integer
            Get
                Return _row
            End Get
            Set(value As Integer)
                _row = value
                Invalidate()
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return _col
            End Get
            Set(value As Integer)
                _col = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property MouseCol As Integer
            Get
                Return _mouseCol
            End Get
        End Property

        Public Overloads Sub [Select](r As Integer, c As Integer)
            _row = r
            _col = c
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Function GetCellRange(r As Integer, c As Integer) As CellRange
            Return New CellRange(Me, r, c)
        End Function

        ''' <summary>
        ''' The flags argument is ignored in this stub.
        ''' </summary>
        Public Sub AutoSizeCols(row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer, extraSpace As Integer, flags As Integer)
            For c As Integer = col1 To col2
                Dim w As Integer = 0
                For r As Integer = row1 To row2
                    w = Math.Max(w, TextRenderer.MeasureText(Convert.ToString(Rows(r).Data(c)), Font).Width)
                Next
                Cols(c).Width = w + extraSpace
            Next
        End Sub

        Friend Sub Changed()
            If Rows Is Nothing OrElse Cols Is Nothing Then Return
            If _row < Rows.Fixed OrElse _row >= Rows.Count Then _row = If(Rows.Count > Rows.Fixed, Rows.Fixed, -1)
            If _col < Cols.Fixed OrElse _col >= Cols.Count Then _col = If(Cols.Count > Cols.Fixed, Cols.Fixed, -1)
            Dim w As Integer = 0
            Dim h As Integer = 0
            For Each c As Column In Cols
                If c.Visible Then w += c.Width
            Next
            For Each r As Global.C1.Win.C1FlexGrid.Row In Rows
                h += r.Height
            Next
            AutoScrollMinSize = New Size(w, h)
            Invalidate()
        End Sub

        Private Function ColumnWidths() As Integer()
            Dim widths(Cols.Count - 1) As Integer
            Dim last As Integer = -1
            Dim total As Integer = 0
            For c As Integer = 0 To Cols.Count - 1
                If Cols(c).Visible Then
                    widths(c) = Cols(c).Width
                    total += widths(c)
                    last = c
                End If
            Next
            If ExtendLastCol AndAlso last >= 0 AndAlso total < ClientSize.Width Then widths(last) += ClientSize.Width - total
            Return widths
        End Function

        Private Function HitCol(x As Integer) As Integer
            Dim widths() As Integer = ColumnWidths()
            Dim left As Integer = AutoScrollPosition.X
            For c As Integer = 0 To widths.Length - 1
                If widths(c) > 0 AndAlso x >= left AndAlso x < left + widths(c) Then Return c
                left += widths(c)
            Next
            Return -1
        End Function

        Private Function HitRow(y As Integer) As Integer
            Dim top As Integer = AutoScrollPosition.Y
            For r As Integer = 0 To Rows.Count - 1
                If y >= top AndAlso y < top + Rows(r).Height Then Return r
                top += Rows(r).Height
            Next
            Return -1
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim widths() As Integer = ColumnWidths()
            Dim y As Integer = AutoScrollPosition.Y
            For r As Integer = 0 To Rows.Count - 1
                Dim x As Integer = AutoScrollPosition.X
                For c As Integer = 0 To widths.Length - 1
                    If widths(c) > 0 Then
                        PaintCell(e.Graphics, r, c, New Rectangle(x, y, widths(c), Rows(r).Height))
                        x += widths(c)
                    End If
                Next
                y += Rows(r).Height
            Next
            If BorderStyle = Util.BaseControls.BorderStyleEnum.Flat Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintCell(g As Graphics, r As Integer, c As Integer, rc As Rectangle)
            Dim isFixed As Boolean = r < Rows.Fixed OrElse c < Cols.Fixed
            Dim back As Color = If(isFixed, SystemColors.Control, SystemColors.Window)
            Dim fore As Color = ForeColor
            Dim style As CellStyle = CType(Rows(r).CellStyles(c), CellStyle)
            If style IsNot Nothing AndAlso Not style.BackColor.IsEmpty Then back = style.BackColor
            If Not isFixed AndAlso HighLight <> HighLightEnum.Never AndAlso
                (Rows(r).Selected OrElse (r = _row AndAlso (c = _col OrElse SelectionMode = SelectionModeEnum.Row))) Then
                back = SystemColors.Highlight
                fore = SystemColors.HighlightText
            End If
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rc)
            End Using
            Dim text As String = Convert.ToString(Rows(r).Data(c))
            If text <> "" Then
                Dim flags As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
                If Not text.Contains(ControlChars.Lf) Then flags = flags Or TextFormatFlags.VerticalCenter
                TextRenderer.DrawText(g, text, Font, rc, fore, flags)
            End If
            If Styles(If(isFixed, "Fixed", "Normal")).Border.Style <> BorderStyleEnum.None Then
                g.DrawRectangle(SystemPens.ControlDark, rc.X, rc.Y, rc.Width - 1, rc.Height - 1)
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            _mouseCol = HitCol(e.X)
            MyBase.OnMouseMove(e)
        End Sub

        ''' <summary>
        ''' Only mouse clicks move the cursor in this stub, and no row or column change events are
        ''' raised; the library grid also moves the cursor from the keyboard and raises such events.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim r As Integer = HitRow(e.Y)
            Dim c As Integer = HitCol(e.X)
            _clickedCell = r >= 0 AndAlso c >= 0
            If _clickedCell Then
                If r >= Rows.Fixed Then _row = r
                If c >= Cols.Fixed Then _col = c
                Invalidate()
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If _clickedCell Then MyBase.OnClick(e)
        End Sub
    End Class

End Namespace
