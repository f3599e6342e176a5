Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports VFWinLib
Imports VFWinLib.CriticitaWinLib
Imports VFWinLib.GeneralWinLib
Imports VFRegSw.RegSw
Imports VFRegSw.Internazionalizzazione

Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

#Region " Controlli che gestiscono il salvataggio "
#Region " Multilingua "
#End Region
#End Region

End Class
