' Stand-in for the Infragistics WinForms grid (UltraWinGrid.UltraGrid), built on a Windows Forms DataGridView.
' It binds a DataView, DataTable or DataSet (its first table), shows the columns of the data as the designer bands lay
' them out (hidden, caption, order, width), keeps its rows live over the bound list in sorted order, filters them
' by the band's column filters, fills unbound columns through InitializeRow, and raises AfterRowActivate,
' AfterSelectChange and DoubleClickRow. Edits (only allowed where AllowUpdate is not False) go into the DataRow.

Namespace Infragistics.Win.UltraWinGrid

    Public Class UltraGrid
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _dgv As DataGridView
        Private ReadOnly _layout As UltraGridLayout
        Private ReadOnly _rows As RowsCollection
        Private ReadOnly _selected As Selected
        Private _dataSource As Object
        Private _view As DataView
        Private _band As UltraGridBand
        Private _initializing As Boolean
        Private _list As New List(Of UltraGridRow)
        Private _map As New Dictionary(Of DataRow, UltraGridRow)
        Private ReadOnly _reinit As New HashSet(Of DataRow)
        Private _reinitAll As Boolean
        Private _modelDirty As Boolean
        Private _orderDirty As Boolean
        Private _columnsDirty As Boolean
        Private _rowsDirty As Boolean
        Private _building As Boolean
        Private _syncing As Integer
        Private _writing As Boolean
        Private _syncPosted As Boolean
        Private _activeRow As UltraGridRow
        Private _fitRows As Boolean
        Private ReadOnly _shown As New List(Of UltraGridRow)

        Public Event AfterRowActivate As EventHandler
        Public Event DoubleClickRow(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs)
        Public Event InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs)
        Public Event AfterSelectChange(ByVal sender As Object, ByVal e As AfterSelectChangeEventArgs)

        Public Sub New()
            _layout = New UltraGridLayout(Me)
            _rows = New RowsCollection(Me)
            _selected = New Selected(Me)
            _dgv = New DataGridView()
            _dgv.Dock = DockStyle.Fill
            _dgv.AllowUserToAddRows = False
            _dgv.AllowUserToDeleteRows = False
            _dgv.AllowUserToOrderColumns = False
            _dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _dgv.MultiSelect = False
            _dgv.ReadOnly = True
            _dgv.StandardTab = True
            _dgv.BackgroundColor = SystemColors.Window
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.SelectionChanged, AddressOf Dgv_SelectionChanged
            AddHandler _dgv.MouseDoubleClick, AddressOf Dgv_MouseDoubleClick
            AddHandler _dgv.ColumnHeaderMouseClick, AddressOf Dgv_ColumnHeaderMouseClick
            AddHandler _dgv.CellClick, AddressOf Dgv_CellClick
            AddHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            AddHandler _dgv.DataError, AddressOf Dgv_DataError
            Controls.Add(_dgv)
            ' Focus and the Tab key go to the inner control, never to this frame.
            SetStyle(ControlStyles.Selectable, False)
        End Sub

#Region " Program surface "

        Public ReadOnly Property DisplayLayout() As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property

        ' DataView, DataTable, or DataSet (its first table). Setting it again re-reads the data.
        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public ReadOnly Property Rows() As RowsCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property Selected() As Selected
            Get
                Return _selected
            End Get
        End Property

        ' Setting a row scrolls it into view and raises AfterRowActivate.
        Public Property ActiveRow() As UltraGridRow
            Get
                EnsureModel()
                Return _activeRow
            End Get
            Set(ByVal value As UltraGridRow)
                EnsureModel()
                If value Is _activeRow Then
                    SyncView()
                    Return
                End If
                _activeRow = value
                SyncView()
                ' Only AfterRowActivate is raised here; Infragistics raises BeforeRowActivate
                ' first, which this stub does not have.
                If value IsNot Nothing Then RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebind()
        End Sub

#End Region

#Region " Binding and rows "

        Friend Shared Function ResolveView(ByVal source As Object, ByVal member As String) As DataView
            If TypeOf source Is DataView Then Return DirectCast(source, DataView)
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = DirectCast(source, DataSet)
                If member <> "" Then
                    If ds.Tables.Contains(member) Then Return ds.Tables(member).DefaultView
                ElseIf ds.Tables.Count > 0 Then
                    Return ds.Tables(0).DefaultView
                End If
                Return Nothing
            End If
            If TypeOf source Is IListSource Then
                Dim list As Object = DirectCast(source, IListSource).GetList()
                If TypeOf list Is DataView Then Return DirectCast(list, DataView)
            End If
            Return Nothing
        End Function

        ' Display text of a value: "" for Nothing/DBNull, dates without a time as short dates.
        Friend Shared Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is DateTime Then
                Dim d As DateTime = DirectCast(value, DateTime)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToShortDateString()
            End If
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Sub Rebind()
            If _initializing Then Return
            ' The member passed is always empty, so a DataSet shows only its first table and its
            ' relations give no child bands, unlike Infragistics, where related tables of a
            ' DataSet appear as child bands under the root band.
            Dim view As DataView = ResolveView(_dataSource, "")
            If view IsNot _view Then
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _view = view
                If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf View_ListChanged
            End If
            _band = _layout.BindRoot(If(_view Is Nothing, Nothing, _view.Table))
            _reinitAll = True
            _modelDirty = True
            _columnsDirty = True
            SyncView()
        End Sub

        Private Sub View_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _writing Then Return
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If e.NewIndex >= 0 AndAlso e.NewIndex < _view.Count Then _reinit.Add(_view(e.NewIndex).Row)
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    If _band IsNot Nothing Then _band.MergeColumns(_view.Table)
                    _columnsDirty = True
            End Select
            _modelDirty = True
            ScheduleSync()
        End Sub

        ' The rows in displayed order, brought up to date with the bound list first.
        Friend Function ModelRows() As List(Of UltraGridRow)
            EnsureModel()
            Return _list
        End Function

        Private Sub EnsureModel()
            If _building Then Return
            If _modelDirty Then
                _modelDirty = False
                _building = True
                Try
                    Dim fresh As New List(Of UltraGridRow)
                    Dim map As New Dictionary(Of DataRow, UltraGridRow)
                    Dim toInit As New List(Of UltraGridRow)
                    If _view IsNot Nothing Then
                        For i As Integer = 0 To _view.Count - 1
                            Dim dr As DataRow = _view(i).Row
                            If map.ContainsKey(dr) Then Continue For
                            Dim row As UltraGridRow = Nothing
                            If Not _map.TryGetValue(dr, row) Then
                                row = New UltraGridRow(Me, _band, dr)
                                toInit.Add(row)
                            Else
                                row.OwnerBand = _band
                                If _reinitAll OrElse _reinit.Contains(dr) Then toInit.Add(row)
                            End If
                            fresh.Add(row)
                            map(dr) = row
                        Next
                    End If
                    _list = fresh
                    _map = map
                    _reinit.Clear()
                    _reinitAll = False
                    If _activeRow IsNot Nothing AndAlso Not map.ContainsKey(_activeRow.DataRow) Then _activeRow = Nothing
                    For Each row As UltraGridRow In toInit
                        RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(row))
                    Next
                    SortAndFilter()
                Finally
                    _building = False
                End Try
                _orderDirty = False
                _rowsDirty = True
                ScheduleSync()
            ElseIf _orderDirty Then
                _orderDirty = False
                SortAndFilter()
                _rowsDirty = True
                ScheduleSync()
            End If
        End Sub

        Private Sub SortAndFilter()
            If _band Is Nothing Then Return
            Dim keys As List(Of KeyValuePair(Of String, Boolean)) = _band.SortedColumns.Keys
            If keys.Count > 0 Then
                Dim order As New Dictionary(Of UltraGridRow, Integer)
                For i As Integer = 0 To _list.Count - 1
                    order(_list(i)) = i
                Next
                _list.Sort(Function(a As UltraGridRow, b As UltraGridRow)
                               For Each k As KeyValuePair(Of String, Boolean) In keys
                                   Dim c As Integer
                                   Try
                                       c = CompareValues(a.Cells(k.Key).Value, b.Cells(k.Key).Value)
                                   Catch ex As ArgumentException
                                       c = 0
                                   End Try
                                   If c <> 0 Then Return If(k.Value, -c, c)
                               Next
                               Return order(a).CompareTo(order(b))
                           End Function)
            End If
            For Each row As UltraGridRow In _list
                row.FilteredOut = Not _band.ColumnFilters.Passes(row)
            Next
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim aNull As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bNull As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If aNull OrElse bNull Then Return If(aNull, 0, 1) - If(bNull, 0, 1)
            If TypeOf a Is String OrElse TypeOf b Is String Then
                Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
            End If
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            Try
                Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            Catch ex As Exception
                Return String.Compare(FormatValue(a), FormatValue(b), StringComparison.CurrentCultureIgnoreCase)
            End Try
        End Function

        Friend Sub OnLayoutChanged(ByVal structural As Boolean)
            If _band Is Nothing Then Return
            If structural Then
                _columnsDirty = True
                ScheduleSync()
            ElseIf Not _columnsDirty AndAlso _syncing = 0 Then
                _syncing += 1
                Try
                    ApplyColumnProps()
                Finally
                    _syncing -= 1
                End Try
            End If
        End Sub

        Friend Sub OnOrderChanged()
            _orderDirty = True
            ScheduleSync()
        End Sub

        Friend Sub OnCellSetByCode()
            If _building Then Return
            _orderDirty = True
            ScheduleSync()
        End Sub

        Friend Sub SetRowSelected(ByVal row As UltraGridRow, ByVal value As Boolean)
            EnsureModel()
            If row.IsSelected = value Then Return
            ' Selecting a row always unselects every other row, so at most one row is ever
            ' selected, unlike Infragistics, where SelectTypeRow set to Extended lets
            ' Selected.Rows hold several rows at once.
            If value Then
                For Each r As UltraGridRow In _list
                    r.IsSelected = False
                Next
            End If
            row.IsSelected = value
            If Not _columnsDirty AndAlso Not _rowsDirty Then
                _syncing += 1
                Try
                    ApplySelection()
                Finally
                    _syncing -= 1
                End Try
            Else
                ScheduleSync()
            End If
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs())
        End Sub

        Friend Sub AutoSizeRow(ByVal row As UltraGridRow)
            SyncView()
            If row.ViewIndex >= 0 AndAlso row.ViewIndex < _dgv.Rows.Count Then
                _dgv.AutoResizeRow(row.ViewIndex, DataGridViewAutoSizeRowMode.AllCells)
            End If
        End Sub

#End Region

#Region " Showing it in the DataGridView "

        Private Sub ScheduleSync()
            If _initializing OrElse _syncPosted OrElse Not IsHandleCreated OrElse IsDisposed Then Return
            _syncPosted = True
            BeginInvoke(New MethodInvoker(AddressOf PostedSync))
        End Sub

        Private Sub PostedSync()
            _syncPosted = False
            If Visible Then SyncView()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            SyncView()
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then SyncView()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            _dgv.Focus()
        End Sub

        Private Sub SyncView()
            If _initializing OrElse _building OrElse _syncing > 0 Then Return
            EnsureModel()
            _syncing += 1
            Try
                If _columnsDirty Then BuildColumns()
                If _rowsDirty Then BuildRows()
                ApplyState()
            Finally
                _syncing -= 1
            End Try
        End Sub

        Private Sub BuildColumns()
            _columnsDirty = False
            _rowsDirty = True
            _dgv.Rows.Clear()
            _dgv.Columns.Clear()
            If _band Is Nothing Then Return
            For Each col As UltraGridColumn In _band.DisplayColumns()
                Dim c As DataGridViewColumn
                If col.DataColumn IsNot Nothing AndAlso col.DataColumn.DataType Is GetType(Boolean) Then
                    c = New DataGridViewCheckBoxColumn()
                Else
                    c = New DataGridViewTextBoxColumn()
                End If
                c.Name = col.Key
                c.Tag = col
                c.SortMode = DataGridViewColumnSortMode.Programmatic
                _dgv.Columns.Add(c)
            Next
            ApplyColumnProps()
        End Sub

        Private Sub ApplyColumnProps()
            Dim ov As UltraGridOverride = _layout.Override
            Dim fill As Boolean = _layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
            Dim updatable As Boolean = ov.AllowUpdate <> DefaultableBoolean.False
            Dim multiLine As Boolean = False
            _dgv.ReadOnly = Not updatable
            _dgv.StandardTab = _layout.TabNavigation = TabNavigation.NextControl
            _dgv.RowHeadersVisible = ov.RowSelectors <> DefaultableBoolean.False
            _dgv.AllowUserToResizeColumns = ov.AllowColSizing <> AllowColSizing.None
            ' MultiSelect stays off whatever SelectTypeRow says, so the user can never select more
            ' than one row, unlike Infragistics with SelectType.Extended.
            _dgv.MultiSelect = False
            If ov.SelectTypeRow = SelectType.None Then
                _dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
                _dgv.DefaultCellStyle.SelectionBackColor = _dgv.DefaultCellStyle.BackColor
                _dgv.DefaultCellStyle.SelectionForeColor = _dgv.DefaultCellStyle.ForeColor
            Else
                _dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            End If
            If _band IsNot Nothing Then _dgv.ColumnHeadersVisible = _band.ColHeadersVisible
            For Each c As DataGridViewColumn In _dgv.Columns
                Dim col As UltraGridColumn = DirectCast(c.Tag, UltraGridColumn)
                c.HeaderText = If(col.Header.Caption Is Nothing, col.Key, col.Header.Caption)
                c.Visible = Not col.Hidden
                Dim w As Integer = If(col.Width > 0, col.Width, 100)
                If fill Then
                    c.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    c.FillWeight = Math.Min(w, 10000)
                Else
                    c.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                    c.Width = w
                End If
                ' Check boxes are toggled by the grid itself (CellClick), so the DataGridView never edits them.
                c.ReadOnly = Not CanEdit(col) OrElse TypeOf c Is DataGridViewCheckBoxColumn
                Dim wrap As Boolean = col.CellMultiLine = DefaultableBoolean.True
                c.DefaultCellStyle.WrapMode = If(wrap, DataGridViewTriState.True, DataGridViewTriState.False)
                If wrap AndAlso Not col.Hidden Then multiLine = True
                If col.HasCellAppearance AndAlso Not col.CellAppearance.BackColor.IsEmpty Then c.DefaultCellStyle.BackColor = col.CellAppearance.BackColor
                Dim k As Integer = If(_band Is Nothing, -1, _band.SortedColumns.IndexOf(col.Key))
                If k < 0 Then
                    c.HeaderCell.SortGlyphDirection = SortOrder.None
                ElseIf _band.SortedColumns.Keys(k).Value Then
                    c.HeaderCell.SortGlyphDirection = SortOrder.Descending
                Else
                    c.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                End If
            Next
            _fitRows = ov.RowSizing = RowSizing.AutoFree AndAlso multiLine
        End Sub

        Private Sub BuildRows()
            _rowsDirty = False
            _dgv.Rows.Clear()
            _shown.Clear()
            For Each row As UltraGridRow In _list
                If row.FilteredOut Then
                    row.ViewIndex = -1
                Else
                    row.ViewIndex = _shown.Count
                    _shown.Add(row)
                End If
            Next
            ApplyColumnProps()
            If _shown.Count = 0 OrElse _dgv.Columns.Count = 0 Then Return
            _dgv.Rows.Add(_shown.Count)
            For i As Integer = 0 To _shown.Count - 1
                Dim row As UltraGridRow = _shown(i)
                Dim gr As DataGridViewRow = _dgv.Rows(i)
                gr.Tag = row
                For Each c As DataGridViewColumn In _dgv.Columns
                    Dim col As UltraGridColumn = DirectCast(c.Tag, UltraGridColumn)
                    Dim cell As DataGridViewCell = gr.Cells(c.Index)
                    Dim v As Object
                    Try
                        v = row.Cells(col.Key).Value
                    Catch ex As Exception
                        v = Nothing
                    End Try
                    If TypeOf c Is DataGridViewCheckBoxColumn Then
                        cell.Value = TypeOf v Is Boolean AndAlso CBool(v)
                    Else
                        cell.Value = FormatValue(v)
                    End If
                    Dim own As UltraGridCell = If(row.CellsCreated Is Nothing, Nothing, row.CellsCreated.Existing(col.Key))
                    If own IsNot Nothing AndAlso own.HasAppearance AndAlso Not own.Appearance.BackColor.IsEmpty Then
                        cell.Style.BackColor = own.Appearance.BackColor
                    ElseIf row.HasAppearance AndAlso Not row.Appearance.BackColor.IsEmpty Then
                        cell.Style.BackColor = row.Appearance.BackColor
                    End If
                Next
            Next
            ' Rows of free height grow to show their multi-line cells.
            If _fitRows Then _dgv.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
        End Sub

        ' Puts the active row and the selected rows of the model into the DataGridView.
        Private Sub ApplyState()
            Dim idx As Integer = If(_activeRow Is Nothing, -1, _activeRow.ViewIndex)
            If idx >= 0 AndAlso idx < _dgv.Rows.Count Then
                Dim colIndex As Integer = -1
                For Each c As DataGridViewColumn In _dgv.Columns
                    If c.Visible AndAlso (colIndex < 0 OrElse c.DisplayIndex < _dgv.Columns(colIndex).DisplayIndex) Then colIndex = c.Index
                Next
                If colIndex >= 0 AndAlso (_dgv.CurrentCell Is Nothing OrElse _dgv.CurrentCell.RowIndex <> idx) Then
                    Try
                        _dgv.CurrentCell = _dgv.Rows(idx).Cells(colIndex)
                    Catch ex As InvalidOperationException
                    End Try
                End If
                Try
                    If Not _dgv.Rows(idx).Displayed AndAlso _dgv.Rows(idx).Visible Then _dgv.FirstDisplayedScrollingRowIndex = idx
                Catch ex As Exception
                End Try
            ElseIf _dgv.CurrentCell IsNot Nothing Then
                Try
                    _dgv.CurrentCell = Nothing
                Catch ex As InvalidOperationException
                End Try
            End If
            ApplySelection()
        End Sub

        Private Sub ApplySelection()
            _dgv.ClearSelection()
            If _layout.Override.SelectTypeRow = SelectType.None Then Return
            For Each row As UltraGridRow In _shown
                If row.IsSelected AndAlso row.ViewIndex < _dgv.Rows.Count Then _dgv.Rows(row.ViewIndex).Selected = True
            Next
        End Sub

        Private Function RowAt(ByVal index As Integer) As UltraGridRow
            If index < 0 OrElse index >= _dgv.Rows.Count Then Return Nothing
            Return TryCast(_dgv.Rows(index).Tag, UltraGridRow)
        End Function

#End Region

#Region " What the user does in the DataGridView "

        Private Sub Dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _syncing > 0 Then Return
            Dim cc As DataGridViewCell = _dgv.CurrentCell
            Dim row As UltraGridRow = If(cc Is Nothing, Nothing, RowAt(cc.RowIndex))
            If row Is Nothing OrElse row Is _activeRow Then Return
            _activeRow = row
            RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
        End Sub

        Private Sub Dgv_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _syncing > 0 OrElse _layout.Override.SelectTypeRow = SelectType.None Then Return
            Dim changed As Boolean = False
            For Each row As UltraGridRow In _list
                Dim sel As Boolean = row.ViewIndex >= 0 AndAlso row.ViewIndex < _dgv.Rows.Count AndAlso _dgv.Rows(row.ViewIndex).Selected
                If row.IsSelected <> sel Then
                    row.IsSelected = sel
                    changed = True
                End If
            Next
            If changed Then RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs())
        End Sub

        ' A double click on a data row makes it the active row, then raises DoubleClickRow.
        Private Sub Dgv_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim hit As DataGridView.HitTestInfo = _dgv.HitTest(e.X, e.Y)
            If hit.Type <> DataGridViewHitTestType.Cell AndAlso hit.Type <> DataGridViewHitTestType.RowHeader Then Return
            Dim row As UltraGridRow = RowAt(hit.RowIndex)
            If row Is Nothing Then Return
            If row IsNot _activeRow Then ActiveRow = row
            RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs())
        End Sub

        ' Header click sorts by that column (again: reverses it; with Ctrl: adds it to the sort keys).
        Private Sub Dgv_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            If _band Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            ' Only SortMulti sorts on a header click here; in Infragistics, SortSingle also sorts,
            ' by the clicked column alone.
            If _layout.Override.HeaderClickAction <> HeaderClickAction.SortMulti Then Return
            Dim col As UltraGridColumn = TryCast(_dgv.Columns(e.ColumnIndex).Tag, UltraGridColumn)
            If col Is Nothing OrElse col.SortIndicator = SortIndicator.Disabled Then Return
            Dim sc As SortedColumnsCollection = _band.SortedColumns
            Dim k As Integer = sc.IndexOf(col.Key)
            Dim descending As Boolean = k >= 0 AndAlso Not sc.Keys(k).Value
            If (ModifierKeys And Keys.Control) = Keys.Control Then
                If k >= 0 Then
                    sc.Keys(k) = New KeyValuePair(Of String, Boolean)(sc.Keys(k).Key, descending)
                Else
                    sc.Keys.Add(New KeyValuePair(Of String, Boolean)(col.Key, False))
                End If
            Else
                sc.Keys.Clear()
                sc.Keys.Add(New KeyValuePair(Of String, Boolean)(col.Key, descending))
            End If
            _orderDirty = True
            SyncView()
        End Sub

        Private Function CanEdit(ByVal col As UltraGridColumn) As Boolean
            Return _layout.Override.AllowUpdate <> DefaultableBoolean.False AndAlso col.CellActivation <> Activation.NoEdit AndAlso col.DataColumn IsNot Nothing AndAlso Not col.DataColumn.ReadOnly
        End Function

        ' Mono's DataGridView raises CellClick for a mouse click and for the space key.
        Private Sub Dgv_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then ToggleCheckBox(e.RowIndex, e.ColumnIndex)
        End Sub

        ' A click (or space) on an editable Boolean cell flips the value in the bound DataRow.
        Private Function ToggleCheckBox(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As Boolean
            If Not TypeOf _dgv.Columns(columnIndex) Is DataGridViewCheckBoxColumn Then Return False
            Dim row As UltraGridRow = RowAt(rowIndex)
            Dim col As UltraGridColumn = TryCast(_dgv.Columns(columnIndex).Tag, UltraGridColumn)
            If row Is Nothing OrElse col Is Nothing OrElse Not CanEdit(col) Then Return False
            Dim v As Object = row.Cells(col.Key).Value
            Dim newValue As Boolean = Not (TypeOf v Is Boolean AndAlso CBool(v))
            _writing = True
            Try
                row.Cells(col.Key).Value = newValue
            Finally
                _writing = False
            End Try
            _syncing += 1
            Try
                _dgv.Rows(rowIndex).Cells(columnIndex).Value = newValue
            Finally
                _syncing -= 1
            End Try
            Return True
        End Function

        ' A value edited in the grid goes into the bound DataRow.
        Private Sub Dgv_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _syncing > 0 OrElse e.ColumnIndex < 0 Then Return
            Dim row As UltraGridRow = RowAt(e.RowIndex)
            Dim col As UltraGridColumn = TryCast(_dgv.Columns(e.ColumnIndex).Tag, UltraGridColumn)
            If row Is Nothing OrElse col Is Nothing OrElse col.DataColumn Is Nothing Then Return
            Dim v As Object = _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            If TypeOf v Is String AndAlso col.DataColumn.DataType IsNot GetType(String) Then
                If CStr(v) = "" Then
                    v = DBNull.Value
                Else
                    v = Convert.ChangeType(v, col.DataColumn.DataType, Globalization.CultureInfo.CurrentCulture)
                End If
            End If
            _writing = True
            Try
                row.Cells(col.Key).Value = v
            Finally
                _writing = False
            End Try
        End Sub

        Private Sub Dgv_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

#End Region

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _view IsNot Nothing Then
                RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _view = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
