' Stand-in for the Infragistics WinForms controls: namespaces the program imports but uses nothing from
' (Infragistics.Win.Misc, Infragistics.Win.UltraWinMaskedEdit); each holds one internal marker type so it exists.

Namespace Infragistics.Win.Misc
    Friend Class MiscNamespaceMarker
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit
    Friend Class MaskedEditNamespaceMarker
    End Class
End Namespace
