' Stand-in for the Infragistics WinForms grid (UltraWinGrid): the layout objects that the form designers fill
' (bands, columns, headers, override flags) and the enums they use. The grid applies them to the columns of the
' bound data; appearance-only settings keep their value.

Namespace Infragistics.Win.UltraWinGrid

    Public Enum SelectType
        [Default] = 0
        None = 1
        [Single] = 2
    End Enum

    Public Enum ColumnAutoSizeMode
        [Default] = 0
        AllRowsInBand = 1
    End Enum

    Public Enum ViewStyle
        MultiBand = 0
        SingleBand = 1
    End Enum

    Public Enum TabNavigation
        NextCell = 0
        NextControl = 1
    End Enum

    Public Enum ScrollStyle
        [Default] = 0
        Immediate = 1
    End Enum

    Public Enum HeaderClickAction
        [Default] = 0
        SortMulti = 1
    End Enum

    Public Enum CellClickAction
        [Default] = 0
        RowSelect = 1
        EditAndSelectText = 2
    End Enum

    Public Enum AutoFitStyle
        None = 0
        ResizeAllColumns = 1
    End Enum

    Public Enum ScrollBounds
        ScrollToLastItem = 0
        ScrollToFill = 1
    End Enum

    Public Enum AllowAddNew
        [Default] = 0
        No = 1
        Yes = 2
    End Enum

    Public Enum RowSizing
        [Default] = 0
        AutoFree = 1
    End Enum

    Public Enum AllowColSwapping
        [Default] = 0
        NotAllowed = 1
    End Enum

    Public Enum AllowColMoving
        [Default] = 0
        NotAllowed = 1
    End Enum

    Public Enum AllowColSizing
        [Default] = 0
        None = 1
    End Enum

    Public Enum UltraComboStyle
        DropDownList = 1
    End Enum

    ''' <summary>
    ''' Has no Descending member, which the Infragistics enum has, so no column here can be given a
    ''' descending sort indicator.
    ''' </summary>
    Public Enum SortIndicator
        None = 0
        Ascending = 1
        Disabled = 3
    End Enum

    Public Enum FilterComparisionOperator
        Contains = 0
    End Enum

    Public Enum Activation
        AllowEdit = 0
        NoEdit = 1
    End Enum

    ' Layout of a grid or combo: its bands (as the designer registered them) and the behaviour flags.
    Public Class UltraGridLayout
        Friend ReadOnly Grid As UltraGrid
        Private ReadOnly _override As UltraGridOverride
        Private ReadOnly _serializer As BandsSerializer
        Private ReadOnly _bands As BandsCollection
        Private _root As UltraGridBand
        Private _scrollBounds As ScrollBounds
        Private _scrollStyle As ScrollStyle
        Private _tabNavigation As TabNavigation
        Private _viewStyle As ViewStyle
        Private _autoFitStyle As AutoFitStyle
        Private _maxRowScrollRegions As Integer

        Friend Sub New(ByVal grid As UltraGrid)
            Me.Grid = grid
            _override = New UltraGridOverride(Me)
            _serializer = New BandsSerializer(Me)
            _bands = New BandsCollection(Me)
        End Sub

        Public ReadOnly Property Override() As UltraGridOverride
            Get
                Return _override
            End Get
        End Property

        Public ReadOnly Property BandsSerializer() As BandsSerializer
            Get
                Return _serializer
            End Get
        End Property

        Public ReadOnly Property Bands() As BandsCollection
            Get
                Return _bands
            End Get
        End Property

        Public Property ScrollBounds() As ScrollBounds
            Get
                Return _scrollBounds
            End Get
            Set(ByVal value As ScrollBounds)
                _scrollBounds = value
            End Set
        End Property

        Public Property ScrollStyle() As ScrollStyle
            Get
                Return _scrollStyle
            End Get
            Set(ByVal value As ScrollStyle)
                _scrollStyle = value
            End Set
        End Property

        Public Property TabNavigation() As TabNavigation
            Get
                Return _tabNavigation
            End Get
            Set(ByVal value As TabNavigation)
                _tabNavigation = value
                Changed(False)
            End Set
        End Property

        Public Property ViewStyle() As ViewStyle
            Get
                Return _viewStyle
            End Get
            Set(ByVal value As ViewStyle)
                _viewStyle = value
            End Set
        End Property

        Public Property AutoFitStyle() As AutoFitStyle
            Get
                Return _autoFitStyle
            End Get
            Set(ByVal value As AutoFitStyle)
                _autoFitStyle = value
                Changed(False)
            End Set
        End Property

        Public Property MaxRowScrollRegions() As Integer
            Get
                Return _maxRowScrollRegions
            End Get
            Set(ByVal value As Integer)
                _maxRowScrollRegions = value
            End Set
        End Property

        ' structural: columns or their order changed, so the shown columns are rebuilt.
        Friend Sub Changed(ByVal structural As Boolean)
            If Grid IsNot Nothing Then Grid.OnLayoutChanged(structural)
        End Sub

        Friend Sub OrderChanged()
            If Grid IsNot Nothing Then Grid.OnOrderChanged()
        End Sub

        ' Bands in index order: the band bound to the data first, then the other designer bands.
        Friend Function BandList() As List(Of UltraGridBand)
            Dim list As New List(Of UltraGridBand)
            Dim root As UltraGridBand = _root
            If root Is Nothing Then
                For Each b As UltraGridBand In _serializer.Items
                    If b.ParentIndex < 0 Then root = b : Exit For
                Next
                If root Is Nothing AndAlso _serializer.Items.Count > 0 Then root = _serializer.Items(0)
                If root Is Nothing Then
                    root = New UltraGridBand("", -1)
                    root.Layout = Me
                    _root = root
                End If
            End If
            list.Add(root)
            For Each b As UltraGridBand In _serializer.Items
                If b IsNot root Then list.Add(b)
            Next
            Return list
        End Function

        ' Picks the band for the bound table (same key, else the first root band) and merges its columns.
        Friend Function BindRoot(ByVal table As DataTable) As UltraGridBand
            Dim key As String = If(table Is Nothing, "", table.TableName)
            Dim found As UltraGridBand = Nothing
            For Each b As UltraGridBand In _serializer.Items
                If b.ParentIndex < 0 AndAlso String.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase) Then found = b : Exit For
            Next
            If found Is Nothing AndAlso _root IsNot Nothing AndAlso (_root.Key = "" OrElse String.Equals(_root.Key, key, StringComparison.OrdinalIgnoreCase)) Then found = _root
            If found Is Nothing Then
                For Each b As UltraGridBand In _serializer.Items
                    If b.ParentIndex < 0 Then found = b : Exit For
                Next
            End If
            If found Is Nothing Then
                found = New UltraGridBand(key, -1)
                found.Layout = Me
            End If
            _root = found
            found.MergeColumns(table)
            Return found
        End Function
    End Class

    ' Behaviour flags shared by all bands.
    Public Class UltraGridOverride
        Private ReadOnly _layout As UltraGridLayout
        Private _allowAddNew As AllowAddNew
        Private _allowDelete As DefaultableBoolean
        Private _allowUpdate As DefaultableBoolean
        Private _selectTypeCell As SelectType
        Private _selectTypeCol As SelectType
        Private _selectTypeRow As SelectType
        Private _cellClickAction As CellClickAction
        Private _columnAutoSizeMode As ColumnAutoSizeMode
        Private _headerClickAction As HeaderClickAction
        Private _allowColMoving As AllowColMoving
        Private _allowColSwapping As AllowColSwapping
        Private _rowSizing As RowSizing
        Private _allowColSizing As AllowColSizing
        Private _allowRowFiltering As DefaultableBoolean
        Private _rowSelectors As DefaultableBoolean

        Friend Sub New(ByVal layout As UltraGridLayout)
            _layout = layout
        End Sub

        Public Property AllowAddNew() As AllowAddNew
            Get
                Return _allowAddNew
            End Get
            Set(ByVal value As AllowAddNew)
                _allowAddNew = value
            End Set
        End Property

        Public Property AllowDelete() As DefaultableBoolean
            Get
                Return _allowDelete
            End Get
            Set(ByVal value As DefaultableBoolean)
                _allowDelete = value
            End Set
        End Property

        Public Property AllowUpdate() As DefaultableBoolean
            Get
                Return _allowUpdate
            End Get
            Set(ByVal value As DefaultableBoolean)
                _allowUpdate = value
                _layout.Changed(False)
            End Set
        End Property

        Public Property SelectTypeCell() As SelectType
            Get
                Return _selectTypeCell
            End Get
            Set(ByVal value As SelectType)
                _selectTypeCell = value
            End Set
        End Property

        Public Property SelectTypeCol() As SelectType
            Get
                Return _selectTypeCol
            End Get
            Set(ByVal value As SelectType)
                _selectTypeCol = value
            End Set
        End Property

        Public Property SelectTypeRow() As SelectType
            Get
                Return _selectTypeRow
            End Get
            Set(ByVal value As SelectType)
                _selectTypeRow = value
                _layout.Changed(False)
            End Set
        End Property

        Public Property CellClickAction() As CellClickAction
            Get
                Return _cellClickAction
            End Get
            Set(ByVal value As CellClickAction)
                _cellClickAction = value
                _layout.Changed(False)
            End Set
        End Property

        Public Property ColumnAutoSizeMode() As ColumnAutoSizeMode
            Get
                Return _columnAutoSizeMode
            End Get
            Set(ByVal value As ColumnAutoSizeMode)
                _columnAutoSizeMode = value
            End Set
        End Property

        Public Property HeaderClickAction() As HeaderClickAction
            Get
                Return _headerClickAction
            End Get
            Set(ByVal value As HeaderClickAction)
                _headerClickAction = value
            End Set
        End Property

        Public Property AllowColMoving() As AllowColMoving
            Get
                Return _allowColMoving
            End Get
            Set(ByVal value As AllowColMoving)
                _allowColMoving = value
            End Set
        End Property

        Public Property AllowColSwapping() As AllowColSwapping
            Get
                Return _allowColSwapping
            End Get
            Set(ByVal value As AllowColSwapping)
                _allowColSwapping = value
            End Set
        End Property

        Public Property RowSizing() As RowSizing
            Get
                Return _rowSizing
            End Get
            Set(ByVal value As RowSizing)
                _rowSizing = value
                _layout.Changed(False)
            End Set
        End Property

        Public Property AllowColSizing() As AllowColSizing
            Get
                Return _allowColSizing
            End Get
            Set(ByVal value As AllowColSizing)
                _allowColSizing = value
                _layout.Changed(False)
            End Set
        End Property

        Public Property AllowRowFiltering() As DefaultableBoolean
            Get
                Return _allowRowFiltering
            End Get
            Set(ByVal value As DefaultableBoolean)
                _allowRowFiltering = value
            End Set
        End Property

        Public Property RowSelectors() As DefaultableBoolean
            Get
                Return _rowSelectors
            End Get
            Set(ByVal value As DefaultableBoolean)
                _rowSelectors = value
                _layout.Changed(False)
            End Set
        End Property
    End Class

    ' The designer registers its pre-built bands here.
    Public Class BandsSerializer
        Private ReadOnly _layout As UltraGridLayout
        Friend ReadOnly Items As New List(Of UltraGridBand)

        Friend Sub New(ByVal layout As UltraGridLayout)
            _layout = layout
        End Sub

        Public Sub Add(ByVal band As UltraGridBand)
            band.Layout = _layout
            Items.Add(band)
            _layout.Changed(True)
        End Sub
    End Class

    Public Class BandsCollection
        Private ReadOnly _layout As UltraGridLayout

        Friend Sub New(ByVal layout As UltraGridLayout)
            _layout = layout
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridBand
            Get
                Return _layout.BandList()(index)
            End Get
        End Property
    End Class

    Public Class UltraGridBand
        Private ReadOnly _key As String
        Private ReadOnly _parentIndex As Integer
        Private ReadOnly _columns As ColumnsCollection
        Private ReadOnly _sortedColumns As SortedColumnsCollection
        Private ReadOnly _columnFilters As ColumnFiltersCollection
        Private ReadOnly _header As New BandHeader()
        Private _colHeadersVisible As Boolean = True
        Private _addButtonCaption As String
        Friend Layout As UltraGridLayout

        ' key: table (or relation) name; parentBandIndex: -1 for the root band.
        Public Sub New(ByVal key As String, ByVal parentBandIndex As Integer)
            _key = key
            _parentIndex = parentBandIndex
            _columns = New ColumnsCollection(Me)
            _sortedColumns = New SortedColumnsCollection(Me)
            _columnFilters = New ColumnFiltersCollection(Me)
        End Sub

        Friend ReadOnly Property Key() As String
            Get
                Return _key
            End Get
        End Property

        Friend ReadOnly Property ParentIndex() As Integer
            Get
                Return _parentIndex
            End Get
        End Property

        Public ReadOnly Property Columns() As ColumnsCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Index() As Integer
            Get
                If Layout Is Nothing Then Return 0
                Return Math.Max(0, Layout.BandList().IndexOf(Me))
            End Get
        End Property

        Public Property ColHeadersVisible() As Boolean
            Get
                Return _colHeadersVisible
            End Get
            Set(ByVal value As Boolean)
                _colHeadersVisible = value
                Changed(False)
            End Set
        End Property

        Public ReadOnly Property SortedColumns() As SortedColumnsCollection
            Get
                Return _sortedColumns
            End Get
        End Property

        Public ReadOnly Property Header() As BandHeader
            Get
                Return _header
            End Get
        End Property

        Public ReadOnly Property ColumnFilters() As ColumnFiltersCollection
            Get
                Return _columnFilters
            End Get
        End Property

        Public Property AddButtonCaption() As String
            Get
                Return _addButtonCaption
            End Get
            Set(ByVal value As String)
                _addButtonCaption = value
            End Set
        End Property

        Friend Sub Changed(ByVal structural As Boolean)
            If Layout IsNot Nothing Then Layout.Changed(structural)
        End Sub

        Friend Sub OrderChanged()
            If Layout IsNot Nothing Then Layout.OrderChanged()
        End Sub

        ' Ties the designer columns to the table's columns and adds the table columns the designer did not list.
        Friend Sub MergeColumns(ByVal table As DataTable)
            For Each col As UltraGridColumn In _columns.List.ToArray()
                If col.AutoAdded AndAlso (table Is Nothing OrElse Not table.Columns.Contains(col.Key)) Then _columns.List.Remove(col)
            Next
            Dim nextPos As Integer = 0
            For Each col As UltraGridColumn In _columns.List
                If col.IsUnbound OrElse table Is Nothing OrElse Not table.Columns.Contains(col.Key) Then
                    col.DataColumn = Nothing
                Else
                    col.DataColumn = table.Columns(col.Key)
                End If
                nextPos = Math.Max(nextPos, col.Header.VisiblePosition + 1)
            Next
            If table IsNot Nothing Then
                For Each dc As DataColumn In table.Columns
                    If _columns.Find(dc.ColumnName) Is Nothing Then
                        Dim col As New UltraGridColumn(dc.ColumnName)
                        col.AutoAdded = True
                        col.DataColumn = dc
                        col.Header.VisiblePosition = nextPos
                        nextPos += 1
                        col.Band = Me
                        _columns.List.Add(col)
                    End If
                Next
            End If
        End Sub

        ' Columns the grid shows (bound to the data, or unbound), in visible order.
        Friend Function DisplayColumns() As List(Of UltraGridColumn)
            Dim list As New List(Of UltraGridColumn)
            For Each col As UltraGridColumn In _columns.List
                If col.IsUnbound OrElse col.DataColumn IsNot Nothing Then list.Add(col)
            Next
            Dim order As New List(Of UltraGridColumn)(list)
            list.Sort(Function(a As UltraGridColumn, b As UltraGridColumn)
                          Dim c As Integer = a.Header.VisiblePosition.CompareTo(b.Header.VisiblePosition)
                          If c <> 0 Then Return c
                          Return order.IndexOf(a).CompareTo(order.IndexOf(b))
                      End Function)
            Return list
        End Function
    End Class

    Public Class BandHeader
        Private _caption As String

        Friend Sub New()
        End Sub

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
            End Set
        End Property
    End Class

    Public Class ColumnsCollection
        Private ReadOnly _band As UltraGridBand
        Friend ReadOnly List As New List(Of UltraGridColumn)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Sub AddRange(ByVal columns As Object())
            Dim sorted As New List(Of UltraGridColumn)
            For Each o As Object In columns
                Dim col As UltraGridColumn = DirectCast(o, UltraGridColumn)
                col.Band = _band
                List.Add(col)
                If col.InitialSort = SortIndicator.Ascending Then sorted.Add(col)
            Next
            sorted.Sort(Function(a As UltraGridColumn, b As UltraGridColumn) a.InitialSortIndex.CompareTo(b.InitialSortIndex))
            For Each col As UltraGridColumn In sorted
                _band.SortedColumns.AddKey(col.Key, False)
            Next
            _band.Changed(True)
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridColumn
            Get
                Dim col As UltraGridColumn = Find(key)
                If col Is Nothing Then Throw New ArgumentException("Key not found: '" & key & "'", "key")
                Return col
            End Get
        End Property

        Friend Function Find(ByVal key As String) As UltraGridColumn
            For Each col As UltraGridColumn In List
                If String.Equals(col.Key, key, StringComparison.OrdinalIgnoreCase) Then Return col
            Next
            Return Nothing
        End Function
    End Class

    Public Class UltraGridColumn
        Private ReadOnly _key As String
        Private ReadOnly _unbound As Boolean
        Private ReadOnly _header As ColumnHeader
        Private _width As Integer
        Private _hidden As Boolean
        Private _autoSizeMode As ColumnAutoSizeMode
        Private _cellMultiLine As DefaultableBoolean
        Private _cellAppearance As Infragistics.Win.Appearance
        Private _sortIndicator As SortIndicator
        Private _cellActivation As Activation
        Friend Band As UltraGridBand
        Friend DataColumn As DataColumn
        Friend AutoAdded As Boolean
        Friend InitialSort As SortIndicator
        Friend InitialSortIndex As Integer

        Public Sub New(ByVal key As String)
            Me.New(key, -1)
        End Sub

        ' unboundIndex: -1 for a column of the data, 0 or more for a column whose values the program sets.
        Public Sub New(ByVal key As String, ByVal unboundIndex As Integer)
            _key = key
            _unbound = unboundIndex >= 0
            _header = New ColumnHeader(Me)
        End Sub

        ''' <summary>
        ''' valueList is ignored here, unlike the Infragistics column, which uses it as the list of
        ''' values its cells drop down.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal unboundIndex As Integer, ByVal valueList As Object, ByVal sortIndex As Integer, ByVal sortIndicator As SortIndicator, ByVal hidden As Boolean)
            Me.New(key, unboundIndex)
            InitialSort = sortIndicator
            InitialSortIndex = sortIndex
            _sortIndicator = sortIndicator
            _hidden = hidden
        End Sub

        Friend ReadOnly Property Key() As String
            Get
                Return _key
            End Get
        End Property

        Friend ReadOnly Property IsUnbound() As Boolean
            Get
                Return _unbound
            End Get
        End Property

        Public ReadOnly Property Header() As ColumnHeader
            Get
                Return _header
            End Get
        End Property

        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Changed(False)
            End Set
        End Property

        Public Property Hidden() As Boolean
            Get
                Return _hidden
            End Get
            Set(ByVal value As Boolean)
                _hidden = value
                Changed(False)
            End Set
        End Property

        Public Property AutoSizeMode() As ColumnAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As ColumnAutoSizeMode)
                _autoSizeMode = value
            End Set
        End Property

        Public Property CellMultiLine() As DefaultableBoolean
            Get
                Return _cellMultiLine
            End Get
            Set(ByVal value As DefaultableBoolean)
                _cellMultiLine = value
                Changed(False)
            End Set
        End Property

        Public Property CellAppearance() As Infragistics.Win.Appearance
            Get
                If _cellAppearance Is Nothing Then _cellAppearance = New Infragistics.Win.Appearance()
                Return _cellAppearance
            End Get
            Set(ByVal value As Infragistics.Win.Appearance)
                _cellAppearance = value
                Changed(False)
            End Set
        End Property

        ' Disabled: a header click does not sort by this column.
        Public Property SortIndicator() As SortIndicator
            Get
                Return _sortIndicator
            End Get
            Set(ByVal value As SortIndicator)
                ' Only stores the value: a column set to Ascending after AddRange is not added to
                ' SortedColumns, and no layout change is raised. The Infragistics grid sorts the
                ' band by the column when this is set.
                _sortIndicator = value
            End Set
        End Property

        Public Property CellActivation() As Activation
            Get
                Return _cellActivation
            End Get
            Set(ByVal value As Activation)
                _cellActivation = value
                Changed(False)
            End Set
        End Property

        Friend ReadOnly Property HasCellAppearance() As Boolean
            Get
                Return _cellAppearance IsNot Nothing
            End Get
        End Property

        Friend Sub Changed(ByVal structural As Boolean)
            If Band IsNot Nothing Then Band.Changed(structural)
        End Sub
    End Class

    Public Class ColumnHeader
        Private ReadOnly _column As UltraGridColumn
        Private _caption As String
        Private _visiblePosition As Integer

        Friend Sub New(ByVal column As UltraGridColumn)
            _column = column
        End Sub

        ' Nothing shows the column key.
        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                _column.Changed(False)
            End Set
        End Property

        Public Property VisiblePosition() As Integer
            Get
                Return _visiblePosition
            End Get
            Set(ByVal value As Integer)
                _visiblePosition = value
                _column.Changed(True)
            End Set
        End Property
    End Class

End Namespace
