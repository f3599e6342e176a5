' Stand-in for the Infragistics WinForms controls: the tab-strip settings (UltraWinTabs). The tab control lays its
' tabs out in rows the same way whatever the style; the value is kept.

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabLayoutStyle
        [Default] = 0
    End Enum

End Namespace
