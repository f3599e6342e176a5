' Stand-in for the Infragistics WinForms drop-down grid (UltraWinGrid.UltraCombo), built on a Windows Forms
' ComboBox in drop-down-list style. It lists the rows of the bound DataTable (or DataSet + DataMember) by their
' DisplayMember text; Value is the ValueMember value of the chosen row, and setting Value chooses the row with
' that value. ValueChanged is raised for user and code changes; InitializeRow lets the program give a row an
' image from ImageList (Appearance.Image = index).

Namespace Infragistics.Win.UltraWinGrid

    Public Class UltraCombo
        Inherits Control
        Implements ISupportInitialize

        ' One entry of the list.
        Private Class ComboEntry
            Public ReadOnly Row As UltraGridRow
            Public ReadOnly Text As String

            Public Sub New(ByVal row As UltraGridRow, ByVal text As String)
                Me.Row = row
                Me.Text = text
            End Sub

            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Private ReadOnly _combo As ComboBox
        Private ReadOnly _layout As New UltraGridLayout(Nothing)
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _valueMember As String = ""
        Private _displayMember As String = ""
        Private _value As Object
        Private _view As DataView
        Private _band As UltraGridBand
        Private _initializing As Boolean
        Private _filling As Boolean
        Private _characterCasing As CharacterCasing
        Private _displayStyle As EmbeddableElementDisplayStyle
        Private _dropDownStyle As UltraComboStyle = UltraComboStyle.DropDownList
        Private _imageList As ImageList

        Public Event ValueChanged As EventHandler
        Public Event InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs)

        Public Sub New()
            _combo = New ComboBox()
            _combo.Dock = DockStyle.Fill
            _combo.DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler _combo.SelectedIndexChanged, AddressOf Combo_SelectedIndexChanged
            AddHandler _combo.DrawItem, AddressOf Combo_DrawItem
            Controls.Add(_combo)
            ' Focus and the Tab key go to the inner control, never to this frame.
            SetStyle(ControlStyles.Selectable, False)
        End Sub

        Public ReadOnly Property DisplayLayout() As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property

        ' DataTable or DataView, or DataSet with DataMember.
        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Reload()
            End Set
        End Property

        Public Property DataMember() As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Reload()
            End Set
        End Property

        ' Column whose value is Value.
        Public Property ValueMember() As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = If(value, "")
                Reload()
            End Set
        End Property

        ' Column shown as the text of a row.
        Public Property DisplayMember() As String
            Get
                Return _displayMember
            End Get
            Set(ByVal value As String)
                _displayMember = If(value, "")
                Reload()
            End Set
        End Property

        ' ValueMember value of the chosen row; a value no row has leaves no row chosen and is kept as it is.
        Public Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                If SameValue(_value, value) Then Return
                _value = value
                SelectByValue()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property CharacterCasing() As CharacterCasing
            Get
                Return _characterCasing
            End Get
            Set(ByVal value As CharacterCasing)
                ' Kept only: nothing here passes it to the inner list, unlike the Infragistics
                ' combo, which applies this casing to its edit text.
                _characterCasing = value
            End Set
        End Property

        Public Property DisplayStyle() As EmbeddableElementDisplayStyle
            Get
                Return _displayStyle
            End Get
            Set(ByVal value As EmbeddableElementDisplayStyle)
                ' Kept only and never passed to the inner list, unlike the Infragistics control,
                ' which draws itself in the chosen display style.
                _displayStyle = value
            End Set
        End Property

        Public Property DropDownStyle() As UltraComboStyle
            Get
                Return _dropDownStyle
            End Get
            Set(ByVal value As UltraComboStyle)
                ' Kept only: the inner list stays in the drop-down-list style the constructor
                ' gives it, whatever is set here, unlike the Infragistics combo, whose style this
                ' property sets.
                _dropDownStyle = value
            End Set
        End Property

        ' Images for the rows (InitializeRow sets e.Row.Appearance.Image to an index).
        Public Property ImageList() As ImageList
            Get
                Return _imageList
            End Get
            Set(ByVal value As ImageList)
                _imageList = value
                If value Is Nothing Then
                    _combo.DrawMode = DrawMode.Normal
                Else
                    _combo.DrawMode = DrawMode.OwnerDrawFixed
                    _combo.ItemHeight = Math.Max(_combo.Font.Height, value.ImageSize.Height) + 2
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Reload()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            _combo.Focus()
        End Sub

        Private Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            Dim aNull As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bNull As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If aNull OrElse bNull Then Return aNull AndAlso bNull
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Convert.ToString(b, Globalization.CultureInfo.InvariantCulture))
        End Function

        Private Function RowValue(ByVal row As UltraGridRow) As Object
            If _valueMember <> "" AndAlso row.DataRow.Table.Columns.Contains(_valueMember) Then Return row.Cells(_valueMember).Value
            Return RowText(row)
        End Function

        Private Function RowText(ByVal row As UltraGridRow) As String
            Dim member As String = _displayMember
            If member = "" Then member = _valueMember
            If member <> "" AndAlso row.DataRow.Table.Columns.Contains(member) Then Return row.Cells(member).Text
            If row.DataRow.Table.Columns.Count > 0 Then Return UltraGrid.FormatValue(row.DataRow(0))
            Return ""
        End Function

        ' Refills the list from the bound data and chooses the row of the current Value again.
        Private Sub Reload()
            If _initializing Then Return
            Dim view As DataView = UltraGrid.ResolveView(_dataSource, _dataMember)
            If view IsNot _view Then
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _view = view
                If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf View_ListChanged
            End If
            _band = _layout.BindRoot(If(_view Is Nothing, Nothing, _view.Table))
            _filling = True
            Try
                Dim map As New Dictionary(Of DataRow, UltraGridRow)
                Dim entries As New List(Of ComboEntry)
                If _view IsNot Nothing Then
                    For i As Integer = 0 To _view.Count - 1
                        Dim dr As DataRow = _view(i).Row
                        If map.ContainsKey(dr) Then Continue For
                        Dim row As New UltraGridRow(Nothing, _band, dr)
                        map(dr) = row
                        RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(row))
                        entries.Add(New ComboEntry(row, RowText(row)))
                    Next
                End If
                _combo.BeginUpdate()
                _combo.Items.Clear()
                _combo.Items.AddRange(entries.ToArray())
                _combo.EndUpdate()
            Finally
                _filling = False
            End Try
            SelectByValue()
        End Sub

        Private Sub View_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Reload()
        End Sub

        Private Sub SelectByValue()
            Dim index As Integer = -1
            If _value IsNot Nothing AndAlso Not TypeOf _value Is DBNull Then
                For i As Integer = 0 To _combo.Items.Count - 1
                    If SameValue(RowValue(DirectCast(_combo.Items(i), ComboEntry).Row), _value) Then index = i : Exit For
                Next
            End If
            If _combo.SelectedIndex <> index Then
                _filling = True
                Try
                    _combo.SelectedIndex = index
                Finally
                    _filling = False
                End Try
            End If
        End Sub

        Private Sub Combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _filling OrElse _combo.SelectedIndex < 0 Then Return
            Dim v As Object = RowValue(DirectCast(_combo.SelectedItem, ComboEntry).Row)
            If SameValue(_value, v) Then Return
            _value = v
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Combo_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < _combo.Items.Count Then
                Dim entry As ComboEntry = DirectCast(_combo.Items(e.Index), ComboEntry)
                Dim x As Integer = e.Bounds.X + 2
                ' An Image object put directly in Appearance.Image is drawn only while ImageList
                ' is set, because owner drawing is switched on only then. The Infragistics combo
                ' shows such an image without any ImageList.
                If _imageList IsNot Nothing AndAlso entry.Row.HasAppearance Then
                    Dim img As Image = Nothing
                    Dim key As Object = entry.Row.Appearance.Image
                    If TypeOf key Is Image Then
                        img = DirectCast(key, Image)
                    ElseIf TypeOf key Is Integer AndAlso CInt(key) >= 0 AndAlso CInt(key) < _imageList.Images.Count Then
                        img = _imageList.Images(CInt(key))
                    End If
                    If img IsNot Nothing Then
                        e.Graphics.DrawImage(img, x, e.Bounds.Y + (e.Bounds.Height - img.Height) \ 2, img.Width, img.Height)
                        x += img.Width + 2
                    End If
                End If
                TextRenderer.DrawText(e.Graphics, entry.Text, e.Font, New Rectangle(x, e.Bounds.Y, e.Bounds.Right - x, e.Bounds.Height), e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _view IsNot Nothing Then
                RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _view = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
