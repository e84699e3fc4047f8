' Lets a DevExpress grid view show two adjacent cells of one row as a single cell.
' MyCellMergeHelper keeps a list of MyMergedCell entries (a row handle and two columns),
' suppresses the normal drawing of those cells in CustomDrawCell, and on each Paint of the grid
' control has MyGridPainter draw every pair over the union of both cell rectangles. The painter
' raises IsCustomPainting while it draws, so the suppressing handler lets its own drawing through.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace PA
''' <summary>
''' Holds one merged pair; whether the columns are adjacent is checked only when painting.
''' </summary>
Public Class MyMergedCell
    Private _RowHandle As Integer
    Private _Column1 As GridColumn
    Private _Column2 As GridColumn

    Public Sub New(ByVal rowHandle As Integer, ByVal col1 As GridColumn, ByVal col2 As GridColumn)
        _RowHandle = rowHandle
        _Column1 = col1
        _Column2 = col2
    End Sub

    Public Property RowHandle() As Integer
        Get
            Return _RowHandle
        End Get
        Set(ByVal value As Integer)
            _RowHandle = value
        End Set
    End Property
    Public Property Column1() As GridColumn
        Get
            Return _Column1
        End Get
        Set(ByVal value As GridColumn)
            _Column1 = value
        End Set
    End Property
    Public Property Column2() As GridColumn
        Get
            Return _Column2
        End Get
        Set(ByVal value As GridColumn)
            _Column2 = value
        End Set
    End Property
End Class

Public Class MyGridPainter
    Inherits GridPainter

    ''' <summary>
    ''' True only while DrawMergedCell calls DrawRowCell; view_CustomDrawCell reads it so the merged
    ''' drawing itself is not suppressed.
    ''' </summary>
    Private _IsCustomPainting As Boolean

    Public Sub New(ByVal view As GridView)
        MyBase.New(view)
    End Sub

    Public Property IsCustomPainting() As Boolean
        Get
            Return _IsCustomPainting
        End Get
        Set(ByVal value As Boolean)
            _IsCustomPainting = value
        End Set
    End Property

    'Paint two neighbouring cells as one merged cell
    Public Sub DrawMergedCell(ByVal cell As MyMergedCell, ByVal e As PaintEventArgs)
        ' Pairs more than one visible position apart are not drawn, e.g. visible indexes 2 and 4
        ' give -2.
        Dim Index As Integer = cell.Column1.VisibleIndex - cell.Column2.VisibleIndex
        If Math.Abs(Index) > 1 Then Exit Sub
        Dim Vi As GridViewInfo = TryCast(View.GetViewInfo(), GridViewInfo)
        Dim ci1 As GridCellInfo = Vi.GetGridCellInfo(cell.RowHandle, cell.Column1)
        Dim ci2 As GridCellInfo = Vi.GetGridCellInfo(cell.RowHandle, cell.Column2)
        ' A cell with no view info, such as one outside the visible area, yields Nothing and the
        ' pair is skipped.
        If ci1 Is Nothing OrElse ci2 Is Nothing Then Exit Sub
        Dim bFocused As Boolean = False
        Dim i As Integer
        ' The merged cell counts as focused when its row is focused and the focused column's
        ' visible position lies between the two columns.
        If View.FocusedRowHandle = cell.RowHandle Then
            For i = Math.Min(cell.Column1.VisibleIndex, cell.Column2.VisibleIndex) To Math.Max(cell.Column1.VisibleIndex, cell.Column2.VisibleIndex)
				If View.FocusedColumn.Name = View.VisibleColumns.Item(i).Name Then bFocused = True
            Next
        End If

        Dim r As Rectangle = Rectangle.Union(ci1.Bounds, ci2.Bounds)

        ci1.Bounds = r
        ci1.CellValueRect = r
        ci2.Bounds = r
        ci2.CellValueRect = r
        ' A WhiteSmoke back colour also counts as focused, the same colour used to mark focus when
        ' filling.
        If ci1.Appearance.BackColor = Color.WhiteSmoke Then bFocused = True
        If ci2.Appearance.BackColor = Color.WhiteSmoke Then bFocused = True
        ' The cell of the right-hand column is drawn: ci2 when Column1 is on the left, otherwise
        ' ci1.
        If Index < 0 Then ci1 = ci2

        ' Resizes the editor view info to the merged rectangle and recalculates it, so the value
        ' is laid out across both cells.
        Dim r1 As Rectangle = ci1.ViewInfo.Bounds
        r1.Width = r.Width
        r1.Height = r.Height
        ci1.ViewInfo.Bounds = r1
        ci1.ViewInfo.CalcViewInfo(e.Graphics)

        'stop drawgraphics getting stuck in a loop
        IsCustomPainting = True
        Using Canvas As New GraphicsCache(e.Graphics)
            If bFocused Then ci1.Appearance.BackColor = Color.WhiteSmoke
            ' Fills the merged background first, so nothing of the two separate cells shows behind
            ' the value.
            ci1.Appearance.FillRectangle(Canvas, ci1.Bounds)
            DrawRowCell(New GridViewDrawArgs(Canvas, Vi, Vi.ViewRects.Bounds), ci1)
        End Using
        IsCustomPainting = False

    End Sub
End Class
''' <summary>
''' Keeps the merged cells of one grid view and paints each pair as one cell through MyGridPainter.
''' </summary>
Public Class MyCellMergeHelper
    Private _View As GridView
    Private _Painter As MyGridPainter
    Private _MergedCells As New List(Of MyMergedCell)

    ''' <summary>
    ''' Hooks both events at construction; the helper then works on every repaint of the view.
    ''' </summary>
    Public Sub New(ByVal view As GridView)
        _View = view
        _Painter = New MyGridPainter(view)
        AddHandler _View.CustomDrawCell, AddressOf view_CustomDrawCell
        AddHandler _View.GridControl.Paint, AddressOf grid_Paint
    End Sub

    Public ReadOnly Property MergedCells() As List(Of MyMergedCell)
        Get
            Return _MergedCells
        End Get
    End Property

    'merge the cells of two neighbouring columns (by column index) of a row, showing value in both
    Public Function AddMergedCell(ByVal rowHandle As Integer, ByVal col1 As Integer, ByVal col2 As Integer, ByVal value As Object) As MyMergedCell
        Return AddMergedCell(rowHandle, _View.Columns(col1), _View.Columns(col2), value)
    End Function

    ''' <summary>
    ''' Records the pair and writes value into each cell only when it differs; adding the same pair
    ''' again adds a second entry.
    ''' </summary>
    Public Function AddMergedCell(ByVal rowHandle As Integer, ByVal col1 As GridColumn, ByVal col2 As GridColumn, ByVal value As Object) As MyMergedCell
        Dim cell As New MyMergedCell(rowHandle, col1, col2)
        _MergedCells.Add(cell)
        If Not Object.Equals(_View.GetRowCellValue(rowHandle, col1), value) Then _View.SetRowCellValue(rowHandle, col1, value)
        If Not Object.Equals(_View.GetRowCellValue(rowHandle, col2), value) Then _View.SetRowCellValue(rowHandle, col2, value)
        Return cell
    End Function

    Private Function fn_is_merged(ByVal rowHandle As Integer, ByVal col As GridColumn) As Boolean
        For Each cell As MyMergedCell In _MergedCells
            ' A cell is merged when its row handle matches and its column is either column of any
            ' entry.
            If cell.RowHandle = rowHandle And (cell.Column1 Is col Or cell.Column2 Is col) Then Return True
        Next
        Return False
    End Function

    'the cells of a merged pair are left to grid_Paint, which draws them as one
    Private Sub view_CustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)
        If _Painter.IsCustomPainting Then Exit Sub
        If fn_is_merged(e.RowHandle, e.Column) Then e.Handled = True
    End Sub

    Private Sub grid_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        ' Runs after the grid has drawn, painting each merged pair over the cells left blank by
        ' view_CustomDrawCell.
        For Each cell As MyMergedCell In _MergedCells
            _Painter.DrawMergedCell(cell, e)
        Next
    End Sub
End Class
End Namespace
