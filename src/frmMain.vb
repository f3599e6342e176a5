' Declares the controls and components of the application's main window, along with two native
' desktop-composition functions. The window combines an Infragistics dock manager, a toolbars
' manager and a status bar with three Infragistics tab controls. Most tab pages pair a legacy
' Windows Forms ToolBar with an UltraGrid or a ListView. Every control field is declared
' WithEvents, so any method of the class can subscribe to its events with a Handles clause. The
' two Declare functions bind to dwmapi, which lets the class query and switch desktop composition
' at run time.
#Region " Imports "

Imports System
Imports System.Resources
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.Misc
Imports System.Windows.Forms

#End Region

Partial Public Class frmMain
#Region " Codice generato da Progettazione schermate "
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-visual components such as the image lists; when the container is disposed,
    ''' every component added to it is disposed as well.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ObjTree As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Manages the dockable panes of the form; the four unpinned tab areas and the auto-hide
    ''' control below are the surfaces it uses to show panes that the user has unpinned from an
    ''' edge.
    ''' </summary>
    Friend WithEvents UltraDockManagerMain As Infragistics.Win.UltraWinDock.UltraDockManager
    ''' <summary>
    ''' One unpinned tab area per form edge (left, right, top, bottom) holds the tabs of panes
    ''' auto-hidden on that edge, so each edge needs its own area.
    ''' </summary>
    Friend WithEvents _frmMainUnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    ''' <summary>
    ''' Shows the flyout of an auto-hidden pane when its tab is hovered or clicked, sliding it over
    ''' the form content instead of taking layout space.
    ''' </summary>
    Friend WithEvents _frmMainAutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl
    ''' <summary>
    ''' A docking area groups docked panes on one side of the form, and the dockable window is the
    ''' host that wraps a single control so the dock manager can pin, float or hide it.
    ''' </summary>
    Friend WithEvents WindowDockingArea1 As Infragistics.Win.UltraWinDock.WindowDockingArea
    Friend WithEvents DockableWindow1 As Infragistics.Win.UltraWinDock.DockableWindow
    ''' <summary>
    ''' In an UltraTabControl, controls placed on the shared controls page appear on every tab,
    ''' while each UltraTabPageControl holds controls belonging to one tab only.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Owns the toolbars and menus of the form and places them in the four dock areas declared
    ''' next, one per edge, so a toolbar can be dragged to any side.
    ''' </summary>
    Friend WithEvents UltraToolbarsManagerMain As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Together with dsSalvataggio, this is one of only two fields whose type is neither a Windows
    ''' Forms nor an Infragistics class; being WithEvents, its events can be handled directly by the
    ''' form.
    ''' </summary>
    Friend WithEvents dsModulo As XModulo
    ''' <summary>
    ''' Top-level tab control of the main window; the pages numbered 1 to 9 are its candidate tab
    ''' contents, and the other two tab controls declared later have their own shared pages and page
    ''' sets.
    ''' </summary>
    Friend WithEvents utcMain As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents lsvCapitoli As System.Windows.Forms.ListView
    ''' <summary>
    ''' An ImageList supplies images by index or key to ListView, TreeView and ToolBar items, so the
    ''' image positions in it must stay in step with the indexes those items use.
    ''' </summary>
    Friend WithEvents ImageListElementi As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lsvRequisiti As System.Windows.Forms.ListView
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lsvParagrafi As System.Windows.Forms.ListView
    Friend WithEvents lsvCommi As System.Windows.Forms.ListView
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lsvNormeRiepilogo As System.Windows.Forms.ListView
    ''' <summary>
    ''' Rich text box that, by its name, shows the detail of a standard alongside the summary list;
    ''' unlike a plain TextBox, it can keep formatted text.
    ''' </summary>
    Friend WithEvents rtbNormeDettaglio As System.Windows.Forms.RichTextBox
    Friend WithEvents lsvNorme As System.Windows.Forms.ListView
    ''' <summary>
    ''' A Windows Forms Splitter resizes the control docked on the same edge just before it in
    ''' z-order, so the docking order of the standards controls decides which one the user resizes.
    ''' </summary>
    Friend WithEvents SplitNorme As System.Windows.Forms.Splitter
    Friend WithEvents lsvCapitoliRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents lsvRequisitiRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents lsvCommiRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents lsvParagrafiRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents lsvParagrafoRiepilogo As System.Windows.Forms.ListView
    ''' <summary>
    ''' A legacy ToolBar raises a single ButtonClick event for all of its buttons and passes the
    ''' clicked ToolBarButton in the event arguments, which is why each button is kept as its own
    ''' field to compare against.
    ''' </summary>
    Friend WithEvents tbParagrafo As System.Windows.Forms.ToolBar
    Friend WithEvents tbbParagrafoModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbParagrafoSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbParagrafoSep2 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Infragistics grid named for compiling elements; an UltraGrid builds its bands and columns
    ''' from whatever data source it is bound to.
    ''' </summary>
    Friend WithEvents grdElementiCompilativi As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lsvCommaRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents rtbComma As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Second tab control, whose six page controls (10 to 15) each pair a ToolBar with a list or
    ''' grid: summary, evaluation, attachments, images, help and examples.
    ''' </summary>
    Friend WithEvents utcFascicoloTecnico As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl13 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl14 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl15 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbarFascicoloTecnicoRiepilogo As System.Windows.Forms.ToolBar
    Friend WithEvents tbarFascicoloTecnicoValutazione As System.Windows.Forms.ToolBar
    Friend WithEvents tbarFascicoloTecnicoAllegati As System.Windows.Forms.ToolBar
    Friend WithEvents tbarFascicoloTecnicoImmagini As System.Windows.Forms.ToolBar
    Friend WithEvents tbarFascicoloTecnicoAiuti As System.Windows.Forms.ToolBar
    Friend WithEvents tbarFascicoloTecnicoEsempi As System.Windows.Forms.ToolBar
    Friend WithEvents lsvFascicoloTecnicoRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents lsvRiepilogoFt As System.Windows.Forms.ListView
    Friend WithEvents lsvAnalisiRischiRiepilogo As System.Windows.Forms.ListView
    ''' <summary>
    ''' Second image list, used by its name for functions; image lists declared separately can hold
    ''' images of different sizes, since all images within one ImageList share a single size.
    ''' </summary>
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Second field of a type outside Windows Forms and Infragistics; its name points to saving,
    ''' but only its type and WithEvents binding are shown here.
    ''' </summary>
    Friend WithEvents dsSalvataggio As XSalvataggio
    ''' <summary>
    ''' The evaluation toolbar of the technical file follows a New, Modify, Delete pattern, with a
    ''' separator button between each pair of action buttons.
    ''' </summary>
    Friend WithEvents tbbFascicoloTecnicoValutazioneSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoValutazioneNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoValutazioneSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoValutazioneModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoValutazioneSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoValutazioneElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAllegatiSep4 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Only the attachments toolbar has an archive button, placed after a fourth separator.
    ''' </summary>
    Friend WithEvents tbbFascicoloTecnicoAllegatiArchivio As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoEsempiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoAiutiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoRiepilogoSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoRiepilogoModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoRiepilogoSep2 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Image list whose name ties its images to result states, so an item can show a state icon by
    ''' choosing an index.
    ''' </summary>
    Friend WithEvents ImageListStatoRisultato As System.Windows.Forms.ImageList
    ''' <summary>
    ''' One grid per technical-file tab, each sitting beside the toolbar of the same name; a button
    ''' click therefore acts on the grid that shares its page.
    ''' </summary>
    Friend WithEvents grdValutazioneFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdAllegatiFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdImmaginiFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdAiutiFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdEsempiFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep4 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Preview button of the technical-file images toolbar, the counterpart of the risk-analysis
    ''' preview button declared below.
    ''' </summary>
    Friend WithEvents tbbFascicoloTecnicoImmaginiAnteprima As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiRiepilogoSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiRiepilogoModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiRiepilogoSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiValutazioneElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiAnteprima As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiAiutiSep1 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Third tab control, for risk analysis; its pages 16 to 21 mirror the technical-file layout
    ''' with summary, evaluation, images, help, comments and criticality toolbars.
    ''' </summary>
    Friend WithEvents utcAnalisiRischi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl16 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lsvRiepilogoAr As System.Windows.Forms.ListView
    Friend WithEvents tbarAnalisiRischiRiepilogo As System.Windows.Forms.ToolBar
    Friend WithEvents UltraTabPageControl17 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents grdValutazioneAr As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarAnalisiRischiValutazione As System.Windows.Forms.ToolBar
    Friend WithEvents UltraTabPageControl18 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl19 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents grdImmaginiAr As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarAnalisiRischiImmagini As System.Windows.Forms.ToolBar
    Friend WithEvents UltraTabPageControl20 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents grdAiutiAr As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarAnalisiRischiAiuti As System.Windows.Forms.ToolBar
    Friend WithEvents UltraTabPageControl21 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbbAnalisiRischiCriticitaSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents grdCommentiAr As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarAnalisiRischiCommenti As System.Windows.Forms.ToolBar
    Friend WithEvents tbarAnalisiRischiCriticita As System.Windows.Forms.ToolBar
    Friend WithEvents tbbAnalisiRischiCommentiSep1 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Button on the risk-analysis summary toolbar named for assisted evaluation; it has no
    ''' counterpart in the technical-file summary toolbar.
    ''' </summary>
    Friend WithEvents tbbAnalisiRischiRiepilogoValutazioneAssistita As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Image list named for toolbars; a ToolBar shows button images through its ImageList property
    ''' together with each button's ImageIndex.
    ''' </summary>
    Friend WithEvents ImageListToolBars As System.Windows.Forms.ImageList
    Friend WithEvents tbbAnalisiRischiCriticitaNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiCriticitaTipologia As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' The criticality page holds both a ListView and a grid, the only risk-analysis page declared
    ''' with two data views.
    ''' </summary>
    Friend WithEvents lsvCriticitaAr As System.Windows.Forms.ListView
    Friend WithEvents grdCriticitaAr As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' Infragistics status bar at the bottom of the main window; panels in its collection can show
    ''' text, progress or key states.
    ''' </summary>
    Friend WithEvents UltraStatusBarMain As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents tbbAnalisiRischiCommentiVisualizza As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Toolbar of the standards page, offering buttons to link standards and to add one to the
    ''' regulatory framework.
    ''' </summary>
    Friend WithEvents tbarNorme As System.Windows.Forms.ToolBar
    Friend WithEvents tbbNormeSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNormeCollegamentoNorme As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNormeSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNormeAggiungiaQuadroNormativo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep5 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' The open-file and open-folder buttons come after the fifth and sixth separators, on both the
    ''' risk-analysis and technical-file image toolbars.
    ''' </summary>
    Friend WithEvents tbbAnalisiRischiImmaginiApriFile As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiSep6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbAnalisiRischiImmaginiApriCartella As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiApriFile As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiSep6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFascicoloTecnicoImmaginiApriCartella As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbParagrafoSequenza As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbParagrafoSep3 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Copy-row button of the examples toolbar; it follows that toolbar's only separator.
    ''' </summary>
    Friend WithEvents tbbFascicoloTecnicoEsempiCopiaRiga As System.Windows.Forms.ToolBarButton

#End Region

#Region " Composizione Vista "

    ''' <summary>
    ''' Calls the native DwmEnableComposition export of dwmapi.dll, which switches desktop
    ''' composition on or off by its integer action code; the integer result is an HRESULT where
    ''' zero means success, and since a Declare binds only on first call, a system without that DLL
    ''' fails at that call rather than at load.
    ''' </summary>
    Private Declare Function DwmEnableComposition Lib "dwmapi" ( _
        ByVal uCompositionAction As Integer) As Integer

    ''' <summary>
    ''' Calls DwmIsCompositionEnabled, which writes the composition state into the ByRef argument
    ''' and returns an HRESULT; the written value is only meaningful when the returned value is
    ''' zero.
    ''' </summary>
    Private Declare Function DwmIsCompositionEnabled Lib "dwmapi" ( _
        ByRef pfEnabled As Long) As Integer

#End Region

End Class
