' STAND-IN for the ComponentOne flex grid (C1.Win.C1FlexGrid), which can't be had here.
' A plain table written from the program's callers (F_TE's results table, F_SM's table of
' standards) on a DataGridView: row 0 is the header row (the column captions), rows 1 … are the
' data rows, one current row chosen by a click, each cell painted in its style's colour. Only the
' members the program calls.
Imports System.ComponentModel

Namespace C1.Win.C1FlexGrid

    ''' <summary>A named cell colour. Cells keep a reference, so a change is seen by all of them.</summary>
    Public Class CellStyle
        Private ReadOnly _owner As C1FlexGrid
        Private _backColor As Color = Color.Empty

        Friend Sub New(owner As C1FlexGrid, name As String)
            _owner = owner
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                _owner.RefreshGrid()
            End Set
        End Property
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _owner As C1FlexGrid
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)

        Friend Sub New(owner As C1FlexGrid)
            _owner = owner
        End Sub

        ''' <summary>Creates the style of that name (replacing one of the same name) and returns it.</summary>
        Public Function Add(name As String) As CellStyle
            Dim cs As New CellStyle(_owner, name)
            _styles(name) = cs
            Return cs
        End Function
    End Class

    ''' <summary>The rows; Count includes the header row 0.</summary>
    Public Class RowCollection
        Private ReadOnly _owner As C1FlexGrid

        Friend Sub New(owner As C1FlexGrid)
            _owner = owner
        End Sub

        ''' <summary>Setting it adds empty rows at the end or drops the last ones.</summary>
        Public Property Count As Integer
            Get
                Return _owner.Grid.Rows.Count + 1
            End Get
            Set(value As Integer)
                _owner.Grid.RowCount = Math.Max(0, value - 1)
                _owner.FixRow()
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly _owner As C1FlexGrid

        Friend Sub New(owner As C1FlexGrid)
            _owner = owner
        End Sub

        Public Property Count As Integer
            Get
                Return _owner.Grid.Columns.Count
            End Get
            Set(value As Integer)
                _owner.Grid.ColumnCount = Math.Max(0, value)
                For Each c As DataGridViewColumn In _owner.Grid.Columns
                    c.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End Set
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(_owner.Grid.Columns(index))
            End Get
        End Property
    End Class

    Public Class Column
        Private ReadOnly _col As DataGridViewColumn

        Friend Sub New(col As DataGridViewColumn)
            _col = col
        End Sub

        ''' <summary>The text of the header row 0 in this column.</summary>
        Public Property Caption As String
            Get
                Return _col.HeaderText
            End Get
            Set(value As String)
                _col.HeaderText = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _col.Width
            End Get
            Set(value As Integer)
                _col.Width = value
            End Set
        End Property
    End Class

    Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>Raised when Row changes, by a click or by code.</summary>
        Public Event RowChanged As EventHandler

        Friend ReadOnly Grid As New DataGridView()
        Private _row As Integer = -1
        Private _allowEditing As Boolean = False

        Public Sub New()
            With Grid
                .Dock = DockStyle.Fill
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AllowUserToOrderColumns = False
                .RowHeadersVisible = False
                .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.CellSelect
                .ReadOnly = True
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            End With
            AddHandler Grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler Grid.CellMouseDown, AddressOf Grid_CellMouseDown
            Controls.Add(Grid)
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            Styles = New CellStyleCollection(Me)
        End Sub

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As CellStyleCollection

        ''' <summary>False (the default) makes a read-only grid.</summary>
        Public Property AllowEditing As Boolean
            Get
                Return _allowEditing
            End Get
            Set(value As Boolean)
                _allowEditing = value
                Grid.ReadOnly = Not value
            End Set
        End Property

        ''' <summary>The current data row (1 …), -1 when there is none.</summary>
        <Browsable(False)>
        Public Property Row As Integer
            Get
                Return _row
            End Get
            Set(value As Integer)
                If value < 1 OrElse value >= Rows.Count Then value = -1
                If value = _row Then Return
                _row = value
                RefreshGrid()
                RaiseEvent RowChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Keeps the current row inside the data rows after rows were dropped.</summary>
        Friend Sub FixRow()
            If _row >= Rows.Count Then Row = Rows.Count - 1
        End Sub

        Friend Sub RefreshGrid()
            Grid.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            Grid.BackgroundColor = BackColor
            Grid.DefaultCellStyle.BackColor = BackColor
        End Sub

        ''' <summary>Appends a data row with the given values, one a column.</summary>
        Public Sub AddItem(ParamArray values() As Object)
            Dim r As Integer = Grid.Rows.Add()
            For c As Integer = 0 To Math.Min(values.Length, Grid.Columns.Count) - 1
                Grid.Rows(r).Cells(c).Value = values(c)
            Next
        End Sub

        ''' <summary>Removes the last data row; the header row stays.</summary>
        Public Sub RemoveItem()
            If Grid.Rows.Count > 0 Then RemoveItem(Rows.Count - 1)
        End Sub

        Public Sub RemoveItem(row As Integer)
            Grid.Rows.RemoveAt(row - 1)
            If row < _row Then Row = _row - 1
            FixRow()
        End Sub

        ''' <summary>Row 0 sets the column's caption, other rows the cell's value.</summary>
        Public Sub SetData(row As Integer, col As Integer, value As Object)
            If row = 0 Then
                Cols(col).Caption = If(value Is Nothing, "", value.ToString)
            Else
                Grid.Rows(row - 1).Cells(col).Value = value
            End If
        End Sub

        Public Function GetData(row As Integer, col As Integer) As Object
            If row = 0 Then Return Cols(col).Caption
            Return Grid.Rows(row - 1).Cells(col).Value
        End Function

        Public Sub SetCellStyle(row As Integer, col As Integer, style As CellStyle)
            Grid.Rows(row - 1).Cells(col).Tag = style
            RefreshGrid()
        End Sub

        ''' <summary>Scrolls the grid so that the cell is in view (the current row stays).</summary>
        Public Sub ShowCell(row As Integer, col As Integer)
            If row < 1 OrElse row > Grid.Rows.Count OrElse col < 0 OrElse col >= Grid.Columns.Count Then Return
            Grid.CurrentCell = Grid.Rows(row - 1).Cells(col)
        End Sub

        Public Sub BeginUpdate()
            Grid.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            Grid.ResumeLayout()
            RefreshGrid()
        End Sub

        ' A click on a data row makes it the current row; the header row is not selectable.
        Private Sub Grid_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 Then Row = e.RowIndex + 1
        End Sub

        ' Each cell shows its style's colour; the current row is highlighted (a styled cell darker).
        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim cs As CellStyle = TryCast(Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag, CellStyle)
            Dim back As Color = If(cs IsNot Nothing AndAlso Not cs.BackColor.IsEmpty, cs.BackColor, Grid.DefaultCellStyle.BackColor)
            Dim fore As Color = Grid.DefaultCellStyle.ForeColor
            If e.RowIndex + 1 = _row Then
                If cs Is Nothing Then back = SystemColors.Highlight : fore = SystemColors.HighlightText Else back = ControlPaint.Dark(back, 0.1F)
            End If
            e.CellStyle.BackColor = back
            e.CellStyle.ForeColor = fore
            e.CellStyle.SelectionBackColor = back
            e.CellStyle.SelectionForeColor = fore
        End Sub
    End Class

End Namespace
