' Stand-in for the Infragistics WinForms controls: the tab control (UltraWinTabControl). A focusable control that
' draws its own tab strip and shows only the page of the selected tab in the area under it. Tabs are found by
' index or key; hidden tabs leave the strip and cannot be selected; SelectedTabChanged tells the new tab.

Namespace Infragistics.Win.UltraWinTabControl

    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabs As UltraTabsCollection
        Private _sharedPage As UltraTabSharedControlsPage
        Private _selected As UltraTab
        Private _initializing As Boolean
        Private _useOsThemes As DefaultableBoolean = DefaultableBoolean.Default
        Private _tabLayoutStyle As Infragistics.Win.UltraWinTabs.TabLayoutStyle
        ' Header rectangles of the visible tabs, worked out by LayoutStrip.
        Private ReadOnly _tabRects As New Dictionary(Of UltraTab, Rectangle)
        Private _stripHeight As Integer

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

        Public Sub New()
            _tabs = New UltraTabsCollection(Me)
            SetStyle(ControlStyles.Selectable Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            TabStop = True
        End Sub

        Public ReadOnly Property Tabs() As UltraTabsCollection
            Get
                Return _tabs
            End Get
        End Property

        ' Page whose controls belong to every tab.
        Public Property SharedControlsPage() As UltraTabSharedControlsPage
            Get
                Return _sharedPage
            End Get
            Set(ByVal value As UltraTabSharedControlsPage)
                _sharedPage = value
                ArrangePages()
            End Set
        End Property

        ''' <summary>
        ''' SelectedTab is read-only in this stub, so a tab is selected by a click or by setting
        ''' UltraTab.Selected to True. The Infragistics control also lets SelectedTab be set
        ''' directly.
        ''' </summary>
        Public ReadOnly Property SelectedTab() As UltraTab
            Get
                Return _selected
            End Get
        End Property

        ''' <summary>
        ''' The value is stored and the control repainted, but OnPaint never reads it, so tabs
        ''' always look the same. In Infragistics this setting decides whether tabs are drawn with
        ''' operating-system themes.
        ''' </summary>
        Public Property UseOsThemes() As DefaultableBoolean
            Get
                Return _useOsThemes
            End Get
            Set(ByVal value As DefaultableBoolean)
                _useOsThemes = value
                Invalidate()
            End Set
        End Property

        Public Property TabLayoutStyle() As Infragistics.Win.UltraWinTabs.TabLayoutStyle
            Get
                Return _tabLayoutStyle
            End Get
            Set(ByVal value As Infragistics.Win.UltraWinTabs.TabLayoutStyle)
                _tabLayoutStyle = value
                PerformLayout()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _selected Is Nothing Then
                SelectTab(FirstVisibleTab(0, True))
            End If
            PerformLayout()
        End Sub

        ' Area under the tab strip where the pages are shown.
        Public Overrides ReadOnly Property DisplayRectangle() As Rectangle
            Get
                LayoutStrip()
                Return New Rectangle(2, _stripHeight + 1, Math.Max(0, Width - 4), Math.Max(0, Height - _stripHeight - 3))
            End Get
        End Property

        ' Makes tab the selected one (Nothing when no tab can be shown) and raises SelectedTabChanged when it changes.
        Friend Sub SelectTab(ByVal tab As UltraTab)
            If tab IsNot Nothing AndAlso (tab.Owner IsNot Me OrElse Not tab.Visible) Then Exit Sub
            If tab Is _selected Then Exit Sub
            _selected = tab
            ArrangePages()
            Invalidate()
            If Not _initializing Then
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(tab))
            End If
        End Sub

        ' Called by the collection and the tabs when a tab is added or its Visible, Text, page or colour changes.
        Friend Sub OnTabChanged(ByVal tab As UltraTab)
            If _selected Is tab AndAlso Not tab.Visible Then
                Dim index As Integer = _tabs.IndexOf(tab)
                Dim other As UltraTab = FirstVisibleTab(index + 1, True)
                If other Is Nothing Then other = FirstVisibleTab(index - 1, False)
                If other Is Nothing Then
                    _selected = Nothing
                    ArrangePages()
                    If Not _initializing Then RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(Nothing))
                Else
                    SelectTab(other)
                End If
            ElseIf _selected Is Nothing AndAlso tab.Visible Then
                SelectTab(tab)
            Else
                ArrangePages()
            End If
            PerformLayout()
            Invalidate()
        End Sub

        Private Function FirstVisibleTab(ByVal start As Integer, ByVal forward As Boolean) As UltraTab
            Dim i As Integer = start
            While i >= 0 AndAlso i < _tabs.Count
                If _tabs(i).Visible Then Return _tabs(i)
                i += If(forward, 1, -1)
            End While
            Return Nothing
        End Function

        ' Shows the selected tab's page over the page area and hides every other page.
        Private Sub ArrangePages()
            Dim area As Rectangle = DisplayRectangle
            Dim shown As UltraTabPageControl = Nothing
            If _selected IsNot Nothing Then shown = _selected.TabPage
            For Each c As Control In Controls.Cast(Of Control)().ToArray()
                If TypeOf c Is UltraTabPageControl Then
                    If c Is shown Then
                        c.Bounds = area
                        c.Visible = True
                    Else
                        c.Visible = False
                    End If
                ElseIf c Is _sharedPage Then
                    c.Bounds = area
                    c.Visible = c.Controls.Count > 0
                    If c.Visible Then c.SendToBack()
                End If
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ArrangePages()
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            _tabRects.Clear()
            ArrangePages()
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            _tabRects.Clear()
            MyBase.OnFontChanged(e)
            PerformLayout()
        End Sub

        ' Places the headers of the visible tabs left to right, wrapping onto more rows when they do not fit.
        Private Sub LayoutStrip()
            _tabRects.Clear()
            Dim rowHeight As Integer = Font.Height + 8
            Dim x As Integer = 2
            Dim y As Integer = 2
            For i As Integer = 0 To _tabs.Count - 1
                Dim t As UltraTab = _tabs(i)
                If Not t.Visible Then Continue For
                Dim w As Integer = TextRenderer.MeasureText(If(t.Text, ""), Font).Width + 16
                If x > 2 AndAlso x + w > Width - 2 Then
                    x = 2
                    y += rowHeight
                End If
                _tabRects(t) = New Rectangle(x, y, w, rowHeight)
                x += w
            Next
            _stripHeight = y + rowHeight
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            LayoutStrip()
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim area As Rectangle = DisplayRectangle
            Dim frame As New Rectangle(area.X - 1, area.Y - 1, area.Width + 1, area.Height + 1)
            g.DrawRectangle(SystemPens.ControlDark, frame)
            For Each pair As KeyValuePair(Of UltraTab, Rectangle) In _tabRects
                Dim t As UltraTab = pair.Key
                Dim r As Rectangle = pair.Value
                Dim isSel As Boolean = t Is _selected
                If Not isSel Then r = New Rectangle(r.X, r.Y + 2, r.Width, r.Height - 2)
                Dim back As Color = t.Appearance.BackColor
                If back.IsEmpty Then back = If(isSel, SystemColors.ControlLightLight, SystemColors.Control)
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                If isSel Then
                    Using p As New Pen(back)
                        g.DrawLine(p, r.X + 1, r.Bottom - 1, r.Right - 2, r.Bottom - 1)
                    End Using
                End If
                Dim fg As Color = If(Enabled, ForeColor, SystemColors.GrayText)
                TextRenderer.DrawText(g, If(t.Text, ""), Font, r, fg,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                If isSel AndAlso Focused AndAlso ShowFocusCues Then
                    Dim fr As Rectangle = r
                    fr.Inflate(-3, -3)
                    ControlPaint.DrawFocusRectangle(g, fr)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Only a left click on a header changes the tab here, because the stub handles no keys.
        ''' The Infragistics tab control also moves between tabs from the keyboard.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Exit Sub
            LayoutStrip()
            For Each pair As KeyValuePair(Of UltraTab, Rectangle) In _tabRects
                If pair.Value.Contains(e.Location) Then
                    If Not Focused Then Focus()
                    SelectTab(pair.Key)
                    Exit For
                End If
            Next
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
    End Class

    ' Container of the controls shown under one tab.
    Public Class UltraTabPageControl
        Inherits Panel

        Public Sub New()
            Visible = False
        End Sub
    End Class

    ' Container of the controls shown under every tab.
    Public Class UltraTabSharedControlsPage
        Inherits Panel

        Public Sub New()
            Visible = False
        End Sub
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _owner As UltraTabControl
        Private ReadOnly _list As New List(Of UltraTab)

        Friend Sub New(ByVal owner As UltraTabControl)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraTab
            Get
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraTab
            Get
                For Each t As UltraTab In _list
                    If String.Equals(t.Key, key, StringComparison.Ordinal) Then Return t
                Next
                Throw New ArgumentException("No tab with key '" & key & "'.", "key")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Sub AddRange(ByVal tabs As UltraTab())
            For Each t As UltraTab In tabs
                Add(t)
            Next
        End Sub

        Private Sub Add(ByVal tab As UltraTab)
            _list.Add(tab)
            tab.Owner = _owner
            _owner.OnTabChanged(tab)
        End Sub

        Friend Function IndexOf(ByVal tab As UltraTab) As Integer
            Return _list.IndexOf(tab)
        End Function
    End Class

    Public Class UltraTab
        Private _key As String
        Private _text As String
        Private _page As UltraTabPageControl
        Private _visible As Boolean = True
        Private WithEvents _appearance As New Infragistics.Win.Appearance

        Friend Owner As UltraTabControl

        Public Property Key() As String
            Get
                Return _key
            End Get
            Set(ByVal value As String)
                _key = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property TabPage() As UltraTabPageControl
            Get
                Return _page
            End Get
            Set(ByVal value As UltraTabPageControl)
                _page = value
                Changed()
            End Set
        End Property

        ' A hidden tab leaves the strip; when it was the selected one another visible tab is selected.
        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If _visible = value Then Exit Property
                _visible = value
                Changed()
            End Set
        End Property

        ' True selects this tab.
        Public Property Selected() As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectTab(Me)
            End Set
        End Property

        Public ReadOnly Property Appearance() As Infragistics.Win.Appearance
            Get
                Return _appearance
            End Get
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.OnTabChanged(Me)
        End Sub

        Private Sub _appearance_PropertyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _appearance.PropertyChanged
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs

        Private ReadOnly _tab As UltraTab

        Public Sub New(ByVal tab As UltraTab)
            _tab = tab
        End Sub

        Public ReadOnly Property Tab() As UltraTab
            Get
                Return _tab
            End Get
        End Property
    End Class

End Namespace
