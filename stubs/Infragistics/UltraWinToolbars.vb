' Stand-in for the Infragistics WinForms controls: the toolbars manager (UltraWinToolbars). A component that shows
' its toolbars on the form it docks within, the main menu bar as a MenuStrip and the others as ToolStrips, with
' popup menu tools as drop-down menus. Tools are defined once by key in Tools; toolbars and popups hold tools of the
' same key, which share the defined tool's SharedProps (Caption, Enabled, Visible... applied at once to every menu
' item and button showing it). A click on a button tool raises ToolClick with that tool.

Namespace Infragistics.Win.UltraWinToolbars

    Public Enum DockedPosition
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum

    Public Enum ToolDisplayStyle
        DefaultForToolType = 0
        ImageAndText = 3
    End Enum

    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _tools As RootToolsCollection
        Private ReadOnly _toolbars As UltraToolbarsCollection
        Private _container As Control
        Private _initializing As Boolean
        Private _imageListSmall As ImageList
        Friend ReadOnly DockAreas As New List(Of UltraToolbarsDockArea)
        ' What the last BuildUI put on the form, removed by the next one.
        Private ReadOnly _strips As New List(Of ToolStrip)
        Private _mainMenu As MenuStrip
        Private ReadOnly _ownAreas As New List(Of UltraToolbarsDockArea)
        Private ReadOnly _shownItems As New List(Of KeyValuePair(Of ToolPropsBase, ToolStripItem))

        Public Event ToolClick(ByVal sender As Object, ByVal e As ToolClickEventArgs)

        Public Sub New(ByVal container As IContainer)
            _tools = New RootToolsCollection(Me)
            _toolbars = New UltraToolbarsCollection(Me)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ' Form (or other control) whose edges hold the toolbars.
        Public Property DockWithinContainer() As Control
            Get
                Return _container
            End Get
            Set(ByVal value As Control)
                If _container IsNot Nothing Then RemoveHandler _container.ControlAdded, AddressOf Container_ControlAdded
                _container = value
                If value IsNot Nothing Then AddHandler value.ControlAdded, AddressOf Container_ControlAdded
                BuildUI()
            End Set
        End Property

        ' Source of the images given as an index or key in a tool's AppearancesSmall.Appearance.Image.
        Public Property ImageListSmall() As ImageList
            Get
                Return _imageListSmall
            End Get
            Set(ByVal value As ImageList)
                _imageListSmall = value
                BuildUI()
            End Set
        End Property

        Public ReadOnly Property Tools() As RootToolsCollection
            Get
                Return _tools
            End Get
        End Property

        Public ReadOnly Property Toolbars() As UltraToolbarsCollection
            Get
                Return _toolbars
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            BuildUI()
        End Sub

        ' The defined tool of a key, or the tool itself when Tools has none.
        Friend Function Resolve(ByVal tool As ToolBase) As ToolBase
            Dim root As ToolBase = _tools.Find(tool.Key)
            If root Is Nothing Then Return tool
            Return root
        End Function

        Friend Sub RaiseToolClick(ByVal tool As ToolBase)
            RaiseEvent ToolClick(Me, New ToolClickEventArgs(tool))
        End Sub

        ' Puts every toolbar on the container again, in the top dock area (one is made when the form has none),
        ' rows in DockedRow order.
        Friend Sub BuildUI()
            If _initializing OrElse _container Is Nothing Then Exit Sub
            ClearUI()
            ' Each toolbar gets a full-width row of its own here, and DockedRow and DockedColumn
            ' only set the order. Infragistics puts toolbars that share a DockedRow side by side,
            ' in DockedColumn order.
            Dim ordered As List(Of UltraToolbar) = _toolbars.All.OrderBy(Function(t) t.DockedRow).ThenBy(Function(t) t.DockedColumn).ToList()
            For Each tb As UltraToolbar In ordered
                ' Every toolbar goes into the top dock area in this stub. Infragistics docks each
                ' toolbar at the edge given by its own DockedPosition, so bottom, left and right
                ' dock areas stay empty here.
                Dim area As UltraToolbarsDockArea = FindArea()
                Dim strip As ToolStrip
                If tb.IsMainMenuBar Then
                    strip = New MenuStrip()
                Else
                    strip = New ToolStrip()
                    ' The grip is hidden and nothing lets a user drag, float or re-dock a toolbar
                    ' here, unlike Infragistics toolbars.
                    strip.GripStyle = ToolStripGripStyle.Hidden
                End If
                strip.Text = tb.Text
                strip.Name = tb.Key
                strip.Dock = DockStyle.Top
                For Each tool As ToolBase In tb.Tools.All
                    If tool.InstanceProps.IsFirstInGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                    strip.Items.Add(CreateItem(tool, Not tb.IsMainMenuBar))
                Next
                ' The last child docks first: bring each later row in front so row 0 stays at the edge.
                area.Controls.Add(strip)
                strip.BringToFront()
                _strips.Add(strip)
                If tb.IsMainMenuBar AndAlso TypeOf _container Is Form Then
                    Dim form As Form = DirectCast(_container, Form)
                    If form.MainMenuStrip Is Nothing OrElse form.MainMenuStrip Is _mainMenu Then form.MainMenuStrip = DirectCast(strip, MenuStrip)
                    _mainMenu = DirectCast(strip, MenuStrip)
                End If
            Next
            For Each area As UltraToolbarsDockArea In DockAreas.Concat(_ownAreas).Distinct().ToList()
                area.FitToStrips()
            Next
        End Sub

        Private Sub ClearUI()
            For Each pair As KeyValuePair(Of ToolPropsBase, ToolStripItem) In _shownItems
                pair.Key.Detach(pair.Value)
            Next
            _shownItems.Clear()
            For Each strip As ToolStrip In _strips
                If strip.Parent IsNot Nothing Then strip.Parent.Controls.Remove(strip)
                strip.Dispose()
            Next
            _strips.Clear()
        End Sub

        ' Dock areas made here stay last among the container's controls, so they dock first: at the very edge.
        Private Sub Container_ControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
            If TypeOf e.Control Is UltraToolbarsDockArea Then Exit Sub
            For Each area As UltraToolbarsDockArea In _ownAreas
                If area.Parent Is _container Then _container.Controls.SetChildIndex(area, _container.Controls.Count - 1)
            Next
        End Sub

        Private Function FindArea() As UltraToolbarsDockArea
            For Each area As UltraToolbarsDockArea In DockAreas
                If area.DockedPosition = DockedPosition.Top AndAlso area.Parent Is _container Then Return area
            Next
            For Each area As UltraToolbarsDockArea In _ownAreas
                If area.DockedPosition = DockedPosition.Top Then Return area
            Next
            Dim made As New UltraToolbarsDockArea()
            _ownAreas.Add(made)
            _container.Controls.Add(made)
            Return made
        End Function

        ' Menu item or toolbar button for a tool; popup menu tools get their child tools as drop-down items.
        Private Function CreateItem(ByVal instance As ToolBase, ByVal onToolbar As Boolean) As ToolStripItem
            Dim def As ToolBase = Resolve(instance)
            Dim item As ToolStripItem
            If TypeOf def Is PopupMenuTool Then
                Dim drop As ToolStripDropDownItem
                If onToolbar Then
                    drop = New ToolStripDropDownButton()
                Else
                    drop = New ToolStripMenuItem()
                End If
                For Each child As ToolBase In DirectCast(def, PopupMenuTool).Tools.All
                    If child.InstanceProps.IsFirstInGroup AndAlso drop.DropDownItems.Count > 0 Then drop.DropDownItems.Add(New ToolStripSeparator())
                    drop.DropDownItems.Add(CreateItem(child, False))
                Next
                item = drop
            Else
                If onToolbar Then
                    item = New ToolStripButton()
                Else
                    item = New ToolStripMenuItem()
                End If
                AddHandler item.Click, Sub(sender As Object, e As EventArgs) RaiseToolClick(instance)
            End If
            item.Name = instance.Key
            item.Tag = instance
            Dim props As ToolPropsBase = def.SharedProps
            props.Attach(item, onToolbar, Me)
            _shownItems.Add(New KeyValuePair(Of ToolPropsBase, ToolStripItem)(props, item))
            Return item
        End Function

        Friend Function ImageOf(ByVal props As ToolPropsBase) As Image
            Dim img As Object = props.AppearancesSmall.Appearance.Image
            If TypeOf img Is Image Then Return DirectCast(img, Image)
            If _imageListSmall Is Nothing OrElse img Is Nothing Then Return Nothing
            If TypeOf img Is String Then
                If _imageListSmall.Images.ContainsKey(CStr(img)) Then Return _imageListSmall.Images(CStr(img))
                Return Nothing
            End If
            Dim i As Integer = CInt(img)
            If i >= 0 AndAlso i < _imageListSmall.Images.Count Then Return _imageListSmall.Images(i)
            Return Nothing
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then ClearUI()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' Edge of the form that holds the toolbars of one DockedPosition.
    Public Class UltraToolbarsDockArea
        Inherits Control

        Private _position As DockedPosition
        Private _manager As UltraToolbarsManager

        Public Sub New()
            Dock = DockStyle.Top
            Height = 0
        End Sub

        Public Property DockedPosition() As DockedPosition
            Get
                Return _position
            End Get
            Set(ByVal value As DockedPosition)
                _position = value
                Select Case value
                    Case DockedPosition.Bottom : Dock = DockStyle.Bottom
                    Case DockedPosition.Left : Dock = DockStyle.Left
                    Case DockedPosition.Right : Dock = DockStyle.Right
                    Case Else : Dock = DockStyle.Top
                End Select
            End Set
        End Property

        Public Property ToolbarsManager() As UltraToolbarsManager
            Get
                Return _manager
            End Get
            Set(ByVal value As UltraToolbarsManager)
                If _manager IsNot Nothing Then _manager.DockAreas.Remove(Me)
                _manager = value
                If value IsNot Nothing Then
                    value.DockAreas.Add(Me)
                    value.BuildUI()
                End If
            End Set
        End Property

        ' Sizes the area to the toolbars it holds (none: zero).
        Friend Sub FitToStrips()
            Dim total As Integer = 0
            For Each c As Control In Controls
                Dim pref As Size = c.GetPreferredSize(Size.Empty)
                If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                    total += pref.Width
                Else
                    total += Math.Max(pref.Height, c.Height)
                End If
            Next
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                Width = total
            Else
                Height = total
            End If
        End Sub
    End Class

    Public Class UltraToolbar
        Private ReadOnly _key As String
        Private ReadOnly _tools As New ToolsCollection()

        Public Sub New(ByVal key As String)
            _key = key
        End Sub

        Friend ReadOnly Property Key() As String
            Get
                Return _key
            End Get
        End Property

        Public Property Text() As String
        Public Property DockedRow() As Integer
        Public Property DockedColumn() As Integer
        ' Shown as the form's menu bar (a MenuStrip) instead of a toolbar.
        Public Property IsMainMenuBar() As Boolean

        Public ReadOnly Property Tools() As ToolsCollection
            Get
                Return _tools
            End Get
        End Property
    End Class

    Public Class UltraToolbarsCollection
        Private ReadOnly _manager As UltraToolbarsManager
        Private ReadOnly _list As New List(Of UltraToolbar)

        Friend Sub New(ByVal manager As UltraToolbarsManager)
            _manager = manager
        End Sub

        Public Sub AddRange(ByVal toolbars As UltraToolbar())
            _list.AddRange(toolbars)
            _manager.BuildUI()
        End Sub

        Friend ReadOnly Property All() As List(Of UltraToolbar)
            Get
                Return _list
            End Get
        End Property
    End Class

    ' Tools of a toolbar or popup menu, in display order.
    Public Class ToolsCollection
        Private ReadOnly _list As New List(Of ToolBase)

        Default Public ReadOnly Property Item(ByVal key As String) As ToolBase
            Get
                Dim t As ToolBase = Find(key)
                If t Is Nothing Then Throw New ArgumentException("No tool with key '" & key & "'.", "key")
                Return t
            End Get
        End Property

        ''' <summary>
        ''' On a toolbar or popup, adding tools here does not rebuild anything, so new entries show
        ''' only at the manager's next BuildUI. In Infragistics, tools added to a toolbar show at
        ''' once.
        ''' </summary>
        Public Overridable Sub AddRange(ByVal tools As ToolBase())
            _list.AddRange(tools)
        End Sub

        Friend Function Find(ByVal key As String) As ToolBase
            For Each t As ToolBase In _list
                If String.Equals(t.Key, key, StringComparison.Ordinal) Then Return t
            Next
            Return Nothing
        End Function

        Friend ReadOnly Property All() As List(Of ToolBase)
            Get
                Return _list
            End Get
        End Property
    End Class

    ' The manager's tools by key: the definitions whose SharedProps every toolbar and popup entry of the key shows.
    Public Class RootToolsCollection
        Inherits ToolsCollection

        Private ReadOnly _manager As UltraToolbarsManager

        Friend Sub New(ByVal manager As UltraToolbarsManager)
            _manager = manager
        End Sub

        Public Overrides Sub AddRange(ByVal tools As ToolBase())
            MyBase.AddRange(tools)
            _manager.BuildUI()
        End Sub
    End Class

    Public MustInherit Class ToolBase
        Private ReadOnly _key As String
        Private ReadOnly _sharedProps As New SharedProps()
        Private ReadOnly _instanceProps As New ToolInstanceProps()

        Protected Sub New(ByVal key As String)
            _key = key
        End Sub

        Public ReadOnly Property Key() As String
            Get
                Return _key
            End Get
        End Property

        ' Settings shared by every place the tool of this key is shown. Set them on the tool in the manager's Tools.
        Public ReadOnly Property SharedProps() As SharedProps
            Get
                Return _sharedProps
            End Get
        End Property

        ' Settings of this one entry of a toolbar or popup.
        Public ReadOnly Property InstanceProps() As ToolInstanceProps
            Get
                Return _instanceProps
            End Get
        End Property
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Private ReadOnly _tools As New ToolsCollection()

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        ' Entries of the menu (set on the tool in the manager's Tools).
        Public ReadOnly Property Tools() As ToolsCollection
            Get
                Return _tools
            End Get
        End Property
    End Class

    Public Class ToolInstanceProps
        ' A separator goes before this entry.
        Public Property IsFirstInGroup() As Boolean
    End Class

    Public Class ToolAppearances
        Private ReadOnly _appearance As New Infragistics.Win.Appearance

        Public ReadOnly Property Appearance() As Infragistics.Win.Appearance
            Get
                Return _appearance
            End Get
        End Property
    End Class

    ' Settings of a tool; each change shows at once on every menu item and button of the tool.
    Public Class ToolPropsBase
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _displayStyle As ToolDisplayStyle = ToolDisplayStyle.DefaultForToolType
        Private ReadOnly _appearancesSmall As New ToolAppearances()
        Private ReadOnly _items As New List(Of ToolStripItem)
        Private ReadOnly _onToolbar As New Dictionary(Of ToolStripItem, Boolean)
        Private ReadOnly _managers As New Dictionary(Of ToolStripItem, UltraToolbarsManager)

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                Refresh()
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                Refresh()
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Refresh()
            End Set
        End Property

        Public Property DisplayStyle() As ToolDisplayStyle
            Get
                Return _displayStyle
            End Get
            Set(ByVal value As ToolDisplayStyle)
                _displayStyle = value
                Refresh()
            End Set
        End Property

        ' Appearance.Image: an Image, or an index or key into the manager's ImageListSmall.
        Public ReadOnly Property AppearancesSmall() As ToolAppearances
            Get
                Return _appearancesSmall
            End Get
        End Property

        Friend Sub Attach(ByVal item As ToolStripItem, ByVal onToolbar As Boolean, ByVal manager As UltraToolbarsManager)
            _items.Add(item)
            _onToolbar(item) = onToolbar
            _managers(item) = manager
            Apply(item)
        End Sub

        Friend Sub Detach(ByVal item As ToolStripItem)
            _items.Remove(item)
            _onToolbar.Remove(item)
            _managers.Remove(item)
        End Sub

        Private Sub Refresh()
            For Each item As ToolStripItem In _items
                Apply(item)
            Next
        End Sub

        Private Sub Apply(ByVal item As ToolStripItem)
            Dim image As Image = _managers(item).ImageOf(Me)
            item.Text = _caption
            item.Image = image
            item.Enabled = _enabled
            item.Visible = _visible
            item.Available = _visible
            If _onToolbar(item) AndAlso Not TypeOf item Is ToolStripMenuItem Then
                Select Case _displayStyle
                    Case ToolDisplayStyle.ImageAndText
                        item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Case Else
                        item.DisplayStyle = If(image Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.Image)
                End Select
                item.ToolTipText = _caption.Replace("&", "")
            End If
        End Sub
    End Class

    Public Class SharedProps
        Inherits ToolPropsBase
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Private ReadOnly _tool As ToolBase

        Public Sub New(ByVal tool As ToolBase)
            _tool = tool
        End Sub

        Public ReadOnly Property Tool() As ToolBase
            Get
                Return _tool
            End Get
        End Property
    End Class

End Namespace
