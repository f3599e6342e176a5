' Stand-in for the Infragistics WinForms controls: the docking manager (UltraWinDock). The docked side panes are
' plain docked panels: a WindowDockingArea (docked at a form edge) holding DockableWindows that hold the pane's
' control. Every area, window and tab area names its manager in Owner; the manager's Visible hides and shows them.

Namespace Infragistics.Win.UltraWinDock

    Public Class UltraDockManager
        Inherits Component

        Private _visible As Boolean = True
        Private ReadOnly _parts As New List(Of Control)

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ' Form whose edges hold the panes.
        Public Property HostControl() As Control

        ' False hides every docked pane, True shows them again.
        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                For Each c As Control In _parts
                    c.Visible = value
                Next
            End Set
        End Property

        Friend Sub Register(ByVal part As Control)
            If Not _parts.Contains(part) Then _parts.Add(part)
            part.Visible = _visible
        End Sub

        Friend Sub Unregister(ByVal part As Control)
            _parts.Remove(part)
        End Sub
    End Class

    ' Base of the parts a dock manager shows and hides.
    Public MustInherit Class DockPartControl
        Inherits Panel

        Private _owner As UltraDockManager

        Public Property Owner() As UltraDockManager
            Get
                Return _owner
            End Get
            Set(ByVal value As UltraDockManager)
                If _owner IsNot Nothing Then _owner.Unregister(Me)
                _owner = value
                If value IsNot Nothing Then value.Register(Me)
            End Set
        End Property
    End Class

    ' Panel docked at an edge of the form, holding the pane windows.
    Public Class WindowDockingArea
        Inherits DockPartControl
    End Class

    ' One pane: its Text is drawn as a caption above the control it holds.
    Public Class DockableWindow
        Inherits DockPartControl

        Private Const CaptionHeight As Integer = 20

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Overrides ReadOnly Property DisplayRectangle() As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                Return New Rectangle(r.X, r.Y + CaptionHeight, r.Width, Math.Max(0, r.Height - CaptionHeight))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, r)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 0, Width - 4, CaptionHeight), SystemColors.ActiveCaptionText,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ' Edge strip for unpinned panes (none are unpinned here: it stays empty).
    Public Class UnpinnedTabArea
        Inherits DockPartControl
    End Class

    ' Holder for a sliding unpinned pane (none here: it stays empty).
    Public Class AutoHideControl
        Inherits DockPartControl
    End Class

End Namespace
