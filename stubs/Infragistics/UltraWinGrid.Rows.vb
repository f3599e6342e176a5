' Stand-in for the Infragistics WinForms grid (UltraWinGrid): rows, cells, selection, column filters, sorted
' columns and the event arguments of UltraGrid and UltraCombo. A row stands for one DataRow of the bound list;
' cells of bound columns read and write that DataRow, cells of unbound columns keep their own value.

Namespace Infragistics.Win.UltraWinGrid

    ' Top-level rows of the grid in displayed (sorted) order, including the rows the filter hides.
    Public Class RowsCollection
        Implements IEnumerable
        Private ReadOnly _grid As UltraGrid

        Friend Sub New(ByVal grid As UltraGrid)
            _grid = grid
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _grid.ModelRows().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridRow
            Get
                Return _grid.ModelRows()(index)
            End Get
        End Property

        ' All the rows, in displayed order, as Item gives them.
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _grid.ModelRows().ToArray().GetEnumerator()
        End Function

        ' Rows that pass the column filters.
        Public ReadOnly Property VisibleRowCount() As Integer
            Get
                Dim n As Integer = 0
                For Each r As UltraGridRow In _grid.ModelRows()
                    If Not r.FilteredOut Then n += 1
                Next
                Return n
            End Get
        End Property

        ' Same filters as DisplayLayout.Bands(0).ColumnFilters.
        Public ReadOnly Property ColumnFilters() As ColumnFiltersCollection
            Get
                Return _grid.DisplayLayout.Bands(0).ColumnFilters
            End Get
        End Property
    End Class

    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ReadOnly DataRow As DataRow
        Friend OwnerBand As UltraGridBand
        Friend FilteredOut As Boolean
        Friend ViewIndex As Integer = -1
        Friend IsSelected As Boolean
        Friend ReadOnly UnboundValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private _cells As CellsCollection
        Private _appearance As Infragistics.Win.Appearance

        Friend Sub New(ByVal grid As UltraGrid, ByVal band As UltraGridBand, ByVal dataRow As DataRow)
            Me.Grid = grid
            Me.OwnerBand = band
            Me.DataRow = dataRow
        End Sub

        Public ReadOnly Property Cells() As CellsCollection
            Get
                If _cells Is Nothing Then _cells = New CellsCollection(Me)
                Return _cells
            End Get
        End Property

        Public Property Selected() As Boolean
            Get
                Return IsSelected
            End Get
            Set(ByVal value As Boolean)
                If Grid IsNot Nothing Then
                    Grid.SetRowSelected(Me, value)
                Else
                    IsSelected = value
                End If
            End Set
        End Property

        ' True when the row does not pass the column filters (so the grid does not show it).
        Public ReadOnly Property HiddenResolved() As Boolean
            Get
                If Grid IsNot Nothing Then Grid.ModelRows()
                Return FilteredOut
            End Get
        End Property

        ' Fits the row height to its multi-line cells.
        Public Sub PerformAutoSize()
            If Grid IsNot Nothing Then Grid.AutoSizeRow(Me)
        End Sub

        Public ReadOnly Property Band() As UltraGridBand
            Get
                Return OwnerBand
            End Get
        End Property

        Public ReadOnly Property Appearance() As Infragistics.Win.Appearance
            Get
                If _appearance Is Nothing Then _appearance = New Infragistics.Win.Appearance()
                Return _appearance
            End Get
        End Property

        Friend ReadOnly Property HasAppearance() As Boolean
            Get
                Return _appearance IsNot Nothing
            End Get
        End Property

        Friend ReadOnly Property CellsCreated() As CellsCollection
            Get
                Return _cells
            End Get
        End Property
    End Class

    Public Class CellsCollection
        Private ReadOnly _row As UltraGridRow
        Private ReadOnly _cells As New Dictionary(Of String, UltraGridCell)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal row As UltraGridRow)
            _row = row
        End Sub

        ' key: a column of the bound data or an unbound column of the band (any letter case).
        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridCell
            Get
                Dim cell As UltraGridCell = Nothing
                If _cells.TryGetValue(key, cell) Then Return cell
                Dim col As UltraGridColumn = Nothing
                If _row.OwnerBand IsNot Nothing Then col = _row.OwnerBand.Columns.Find(key)
                If col IsNot Nothing AndAlso col.IsUnbound Then
                    cell = New UltraGridCell(_row, col.Key, True)
                ElseIf _row.DataRow IsNot Nothing AndAlso _row.DataRow.Table.Columns.Contains(key) Then
                    cell = New UltraGridCell(_row, _row.DataRow.Table.Columns(key).ColumnName, False)
                Else
                    Throw New ArgumentException("Key not found: '" & key & "'", "key")
                End If
                _cells(key) = cell
                Return cell
            End Get
        End Property

        Friend Function Existing(ByVal key As String) As UltraGridCell
            Dim cell As UltraGridCell = Nothing
            _cells.TryGetValue(key, cell)
            Return cell
        End Function
    End Class

    Public Class UltraGridCell
        Private ReadOnly _row As UltraGridRow
        Private ReadOnly _key As String
        Private ReadOnly _unbound As Boolean
        Private _appearance As Infragistics.Win.Appearance

        Friend Sub New(ByVal row As UltraGridRow, ByVal key As String, ByVal unbound As Boolean)
            _row = row
            _key = key
            _unbound = unbound
        End Sub

        ' The DataRow field (DBNull when empty), or the value set for an unbound column.
        Public Property Value() As Object
            Get
                If _unbound Then
                    Dim v As Object = Nothing
                    _row.UnboundValues.TryGetValue(_key, v)
                    Return v
                End If
                Dim dr As DataRow = _row.DataRow
                If dr.RowState = DataRowState.Deleted Then Return dr(_key, DataRowVersion.Original)
                If dr.RowState = DataRowState.Detached AndAlso Not dr.HasVersion(DataRowVersion.Default) Then Return DBNull.Value
                Return dr(_key)
            End Get
            Set(ByVal value As Object)
                If _unbound Then
                    _row.UnboundValues(_key) = value
                    If _row.Grid IsNot Nothing Then _row.Grid.OnCellSetByCode()
                Else
                    _row.DataRow(_key) = If(value Is Nothing, DBNull.Value, value)
                End If
            End Set
        End Property

        ' The value as the grid shows it ("" when empty).
        Public ReadOnly Property Text() As String
            Get
                Return UltraGrid.FormatValue(Value)
            End Get
        End Property

        Public ReadOnly Property Appearance() As Infragistics.Win.Appearance
            Get
                If _appearance Is Nothing Then _appearance = New Infragistics.Win.Appearance()
                Return _appearance
            End Get
        End Property

        Friend ReadOnly Property HasAppearance() As Boolean
            Get
                Return _appearance IsNot Nothing
            End Get
        End Property
    End Class

    Public Class Selected
        Private ReadOnly _rows As SelectedRowsCollection

        Friend Sub New(ByVal grid As UltraGrid)
            _rows = New SelectedRowsCollection(grid)
        End Sub

        Public ReadOnly Property Rows() As SelectedRowsCollection
            Get
                Return _rows
            End Get
        End Property
    End Class

    ' Selected rows in displayed order.
    Public Class SelectedRowsCollection
        Private ReadOnly _grid As UltraGrid

        Friend Sub New(ByVal grid As UltraGrid)
            _grid = grid
        End Sub

        Private Function List() As List(Of UltraGridRow)
            Dim l As New List(Of UltraGridRow)
            For Each r As UltraGridRow In _grid.ModelRows()
                If r.IsSelected Then l.Add(r)
            Next
            Return l
        End Function

        Public ReadOnly Property Count() As Integer
            Get
                Return List().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridRow
            Get
                Return List()(index)
            End Get
        End Property
    End Class

    ' Filters of a band by column key; a row is shown when it passes every condition.
    Public Class ColumnFiltersCollection
        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _filters As New Dictionary(Of String, ColumnFilter)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Sub ClearAllFilters()
            For Each f As ColumnFilter In _filters.Values
                f.FilterConditions.List.Clear()
            Next
            _band.OrderChanged()
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As ColumnFilter
            Get
                Dim f As ColumnFilter = Nothing
                If Not _filters.TryGetValue(key, f) Then
                    f = New ColumnFilter(_band, key)
                    _filters(key) = f
                End If
                Return f
            End Get
        End Property

        Friend Function Passes(ByVal row As UltraGridRow) As Boolean
            For Each f As ColumnFilter In _filters.Values
                If Not f.Passes(row) Then Return False
            Next
            Return True
        End Function
    End Class

    Public Class ColumnFilter
        Private ReadOnly _key As String
        Private ReadOnly _conditions As FilterConditionsCollection

        Friend Sub New(ByVal band As UltraGridBand, ByVal key As String)
            _key = key
            _conditions = New FilterConditionsCollection(band)
        End Sub

        Public ReadOnly Property FilterConditions() As FilterConditionsCollection
            Get
                Return _conditions
            End Get
        End Property

        Friend Function Passes(ByVal row As UltraGridRow) As Boolean
            If _conditions.List.Count = 0 Then Return True
            Dim text As String
            Try
                text = row.Cells(_key).Text
            Catch ex As ArgumentException
                text = ""
            End Try
            For Each c As FilterCondition In _conditions.List
                If Not c.Matches(text) Then Return False
            Next
            Return True
        End Function
    End Class

    Public Class FilterConditionsCollection
        Private ReadOnly _band As UltraGridBand
        Friend ReadOnly List As New List(Of FilterCondition)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Function Add(ByVal condition As FilterCondition) As Integer
            List.Add(condition)
            _band.OrderChanged()
            Return List.Count - 1
        End Function
    End Class

    Public Class FilterCondition
        Private _compareValue As Object
        Private _operator As FilterComparisionOperator

        Public Sub New()
        End Sub

        Public Property CompareValue() As Object
            Get
                Return _compareValue
            End Get
            Set(ByVal value As Object)
                _compareValue = value
            End Set
        End Property

        Public Property ComparisionOperator() As FilterComparisionOperator
            Get
                Return _operator
            End Get
            Set(ByVal value As FilterComparisionOperator)
                _operator = value
            End Set
        End Property

        ' Contains: the cell text holds the compare text, in any letter case.
        Friend Function Matches(ByVal text As String) As Boolean
            ' The ComparisionOperator is stored but never read here, so every condition matches as
            ' "contains". In Infragistics, the chosen operator (such as Equals or StartsWith)
            ' decides how the cell is compared.
            Dim what As String = UltraGrid.FormatValue(_compareValue)
            Return text.IndexOf(what, StringComparison.CurrentCultureIgnoreCase) >= 0
        End Function
    End Class

    ' Sort keys of a band; they set the order of the grid's rows over the order of the bound list.
    Public Class SortedColumnsCollection
        Private ReadOnly _band As UltraGridBand
        Friend ReadOnly Keys As New List(Of KeyValuePair(Of String, Boolean))

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Sub Clear()
            Keys.Clear()
            _band.OrderChanged()
        End Sub

        ' descending: False sorts ascending.
        Public Function Add(ByVal key As String, ByVal descending As Boolean) As Integer
            AddKey(key, descending)
            _band.OrderChanged()
            Return Keys.Count - 1
        End Function

        Friend Sub AddKey(ByVal key As String, ByVal descending As Boolean)
            Dim i As Integer = IndexOf(key)
            If i >= 0 Then Keys.RemoveAt(i)
            Keys.Add(New KeyValuePair(Of String, Boolean)(key, descending))
        End Sub

        Friend Function IndexOf(ByVal key As String) As Integer
            For i As Integer = 0 To Keys.Count - 1
                If String.Equals(Keys(i).Key, key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

    ''' <summary>
    ''' These arguments carry no Row. In Infragistics, DoubleClickRowEventArgs gives the row that
    ''' was double-clicked.
    ''' </summary>
    Public Class DoubleClickRowEventArgs
        Inherits EventArgs

        Friend Sub New()
        End Sub
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Private ReadOnly _row As UltraGridRow

        Friend Sub New(ByVal row As UltraGridRow)
            _row = row
        End Sub

        Public ReadOnly Property Row() As UltraGridRow
            Get
                Return _row
            End Get
        End Property
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs

        Friend Sub New()
        End Sub
    End Class

End Namespace
