' Designer part of the main window: it creates every control that frmMain.vb declares and that the
' handlers in frmMain.*.vb address (tabs by position and key, tool keys, button tags).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ElementiCompilativi", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ccNumero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecAiuto")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecCodice")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecDescrizione")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecDimensione")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecEsempio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecEtichetta")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecNoteUtente")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecOrdine")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ecTipo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("parNumero")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rcNumero")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sezNumero")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FtValutazione", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftvCO")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftvEC")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftvId")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftvMA")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftvOrdine")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FtAllegati", -1)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaCollocazione")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaContenuto")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaDenominazione")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaId")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaIdentificativo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaNumero")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftaOrdine")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FtImmagini", -1)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftiDidascalia")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftiFile")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftiId")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftiOrdine")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ftiPercorso")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AiutiCompilativi", -1)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acDescrizioneA")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acDescrizioneB")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acDescrizioneC")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acId")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acTipo")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("acTitolo")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Esempi", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esDescrizioneA")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esDescrizioneB")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esDescrizioneC")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esId")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esOrdine")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esTipo")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("esTitolo")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArValutazione", -1)
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arvCO")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arvId")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arvNA")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arvNC")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arvOrdine")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArValutazioneAssistita", -1)
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("araCO")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("araNA")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("araNC")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("araRisultato")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("araStato")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArImmagini", -1)
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ariDidascalia")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ariFile")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ariId")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ariOrdine")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ariPercorso")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AiutiValutativi", -1)
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avDescrizioneA")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avDescrizioneB")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avDescrizioneC")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avId")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avTipo")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("avTitolo")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArCriticita", -1)
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseCl")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClColoreIn")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClColoreOut")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClColorePl")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClColoreSil")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClDescrizioneIn")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClDescrizioneOut")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClDescrizionePl")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClDescrizioneSil")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClIn")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClOut")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClPl")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcClasseClSil")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcCommenti")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcEvitabilitaAv")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcEvitabilitaAvIn")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcEvitabilitaAvOut")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcEvitabilitaAvPl")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcEvitabilitaAvSil")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFasiDiVita")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFrequenzaFr")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFrequenzaFrIn")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFrequenzaFrOut")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFrequenzaFrPl")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcFrequenzaFrSil")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcGravitaSe")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcGravitaSeIn")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcGravitaSeOut")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcGravitaSePl")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcGravitaSeSil")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcId")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcIstrPitt")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcLocazionePericolo")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcMisureSicurezza")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcModelli")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcNote")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcNoteNum")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcOperazioni")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcOrdine")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcPerNo")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcPericolo")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcPersoneEsposte")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcPitt")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcProbabilitaPr")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcProbabilitaPrIn")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcProbabilitaPrOut")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcProbabilitaPrPl")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcProbabilitaPrSil")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid1")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid1Imm")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid2")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid2Imm")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid3")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRid3Imm")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRischiResiduiCommento")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcRischiResidui")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcSerNo")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcSicurezzaAdeguata")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempIntA")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempIntB")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempIntC")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempIntD")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempIntE")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempStrA")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempStrB")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempStrC")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempStrD")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("arcTempStrE")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MenuPrincipale")
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("Standard")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popFile")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popDocumento")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popStrumenti")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popPittogrammi")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popDocumentazione")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popInformazioni")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnNuovo")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnApri")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnStampa")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIndietro")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAvanti")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIndiceValutazione")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCopertina")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIntestazione")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnTabellaRevisioni")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnQuadroNormativo")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCollegamentiFiles")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnProgrammaEsterno")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popFile")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNuovo")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuApri")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuChiudi")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDocumentiRecenti")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuStampa")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDistribuzioneDocumento")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuConvertiDocumento")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImportaVersionePrecedente")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImportaDati")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPreferenze")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEsci")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popDocumento")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuIndicediValutazione")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCopertina")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuIntestazione")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuTabellaRevisioni")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuQuadroNormativo")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popStrumenti")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDocumentiAllegati")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuToDoList")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNoteDocumento")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuInformazioniDocumento")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuProprietaDocumento")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCollegamentiFiles")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuGestioneZone")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuModelli")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMisRischi")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuFasiVita")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuOperazioni")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popPittogrammi")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPittogrammi")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popDocumentazione")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc01")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc02")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc03")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc04")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc05")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc06")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc07")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc08")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc09")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc10")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc11")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc12")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc13")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc14")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc15")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc16")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc17")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc18")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc19")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc20")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popInformazioni")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAiuto")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRegistrazione")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSitoWebCalsafen")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuControllaAggiornamenti")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuInformazioniDsBranotixFast")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNuovo")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuApri")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuChiudi")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDocumentiRecenti")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuStampa")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDistribuzioneDocumento")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuConvertiDocumento")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImportaVersionePrecedente")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImportaDati")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPreferenze")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEsci")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuIndicediValutazione")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCopertina")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuIntestazione")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuTabellaRevisioni")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuQuadroNormativo")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDocumentiAllegati")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuToDoList")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNoteDocumento")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuInformazioniDocumento")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuProprietaDocumento")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCollegamentiFiles")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuGestioneZone")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuModelli")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMisRischi")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuFasiVita")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuOperazioni")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPittogrammi")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc01")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc02")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc03")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc04")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc05")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc06")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc07")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc08")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc09")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc10")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc11")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc12")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc13")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc14")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc15")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc16")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc17")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc18")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc19")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btndoc20")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAiuto")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRegistrazione")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSitoWebCalsafen")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuControllaAggiornamenti")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuInformazioniDsBranotixFast")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnNuovo")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnApri")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnStampa")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIndietro")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAvanti")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIndiceValutazione")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCopertina")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnIntestazione")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnTabellaRevisioni")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnQuadroNormativo")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCollegamentiFiles")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnProgrammaEsterno")
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvCapitoli = New System.Windows.Forms.ListView
        Me.lsvCapitoliRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvRequisiti = New System.Windows.Forms.ListView
        Me.lsvRequisitiRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvCommi = New System.Windows.Forms.ListView
        Me.lsvCommiRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvParagrafi = New System.Windows.Forms.ListView
        Me.lsvParagrafiRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdElementiCompilativi = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbParagrafo = New System.Windows.Forms.ToolBar
        Me.tbbParagrafoSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbParagrafoModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbParagrafoSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbParagrafoSequenza = New System.Windows.Forms.ToolBarButton
        Me.tbbParagrafoSep3 = New System.Windows.Forms.ToolBarButton
        Me.lsvParagrafoRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.rtbComma = New System.Windows.Forms.RichTextBox
        Me.lsvCommaRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvFascicoloTecnicoRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvAnalisiRischiRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.rtbNormeDettaglio = New System.Windows.Forms.RichTextBox
        Me.SplitNorme = New System.Windows.Forms.Splitter
        Me.lsvNorme = New System.Windows.Forms.ListView
        Me.tbarNorme = New System.Windows.Forms.ToolBar
        Me.tbbNormeSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbNormeCollegamentoNorme = New System.Windows.Forms.ToolBarButton
        Me.tbbNormeSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbNormeAggiungiaQuadroNormativo = New System.Windows.Forms.ToolBarButton
        Me.lsvNormeRiepilogo = New System.Windows.Forms.ListView
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvRiepilogoFt = New System.Windows.Forms.ListView
        Me.tbarFascicoloTecnicoRiepilogo = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoRiepilogoSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoRiepilogoModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoRiepilogoSep2 = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdValutazioneFt = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarFascicoloTecnicoValutazione = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoValutazioneSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoValutazioneNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoValutazioneSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoValutazioneModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoValutazioneSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoValutazioneElimina = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdAllegatiFt = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarFascicoloTecnicoAllegati = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoAllegatiSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoAllegatiArchivio = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdImmaginiFt = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarFascicoloTecnicoImmagini = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoImmaginiSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiAnteprima = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiSep5 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiApriFile = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiSep6 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoImmaginiApriCartella = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl14 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdAiutiFt = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarFascicoloTecnicoAiuti = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoAiutiSep1 = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl15 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdEsempiFt = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarFascicoloTecnicoEsempi = New System.Windows.Forms.ToolBar
        Me.tbbFascicoloTecnicoEsempiSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFascicoloTecnicoEsempiCopiaRiga = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl16 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lsvRiepilogoAr = New System.Windows.Forms.ListView
        Me.tbarAnalisiRischiRiepilogo = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiRiepilogoSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiRiepilogoModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiRiepilogoSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiRiepilogoValutazioneAssistita = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl17 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdValutazioneAr = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarAnalisiRischiValutazione = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiValutazioneSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiValutazioneNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiValutazioneSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiValutazioneModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiValutazioneSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiValutazioneElimina = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl18 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdCommentiAr = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarAnalisiRischiCommenti = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiCommentiSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCommentiVisualizza = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl19 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdImmaginiAr = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarAnalisiRischiImmagini = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiImmaginiSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiAnteprima = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiSep5 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiApriFile = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiSep6 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiImmaginiApriCartella = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl20 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdAiutiAr = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarAnalisiRischiAiuti = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiAiutiSep1 = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl21 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdCriticitaAr = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lsvCriticitaAr = New System.Windows.Forms.ListView
        Me.tbarAnalisiRischiCriticita = New System.Windows.Forms.ToolBar
        Me.tbbAnalisiRischiCriticitaSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbAnalisiRischiCriticitaTipologia = New System.Windows.Forms.ToolBarButton
        Me.utcMain = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.utcFascicoloTecnico = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.utcAnalisiRischi = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ImageListElementi = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListStatoRisultato = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListToolBars = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraDockManagerMain = New Infragistics.Win.UltraWinDock.UltraDockManager(Me.components)
        Me._frmMainUnpinnedTabAreaLeft = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._frmMainUnpinnedTabAreaRight = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._frmMainUnpinnedTabAreaTop = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._frmMainUnpinnedTabAreaBottom = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._frmMainAutoHideControl = New Infragistics.Win.UltraWinDock.AutoHideControl
        Me.WindowDockingArea1 = New Infragistics.Win.UltraWinDock.WindowDockingArea
        Me.DockableWindow1 = New Infragistics.Win.UltraWinDock.DockableWindow
        Me.ObjTree = New System.Windows.Forms.TreeView
        Me.UltraToolbarsManagerMain = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._frmMain_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._frmMain_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._frmMain_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._frmMain_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraStatusBarMain = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.dsModulo = New CynoRo.XModulo
        Me.dsSalvataggio = New CynoRo.XSalvataggio
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.UltraTabPageControl10.SuspendLayout()
        Me.UltraTabPageControl11.SuspendLayout()
        Me.UltraTabPageControl12.SuspendLayout()
        Me.UltraTabPageControl13.SuspendLayout()
        Me.UltraTabPageControl14.SuspendLayout()
        Me.UltraTabPageControl15.SuspendLayout()
        Me.UltraTabPageControl16.SuspendLayout()
        Me.UltraTabPageControl17.SuspendLayout()
        Me.UltraTabPageControl18.SuspendLayout()
        Me.UltraTabPageControl19.SuspendLayout()
        Me.UltraTabPageControl20.SuspendLayout()
        Me.UltraTabPageControl21.SuspendLayout()
        CType(Me.grdElementiCompilativi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdValutazioneFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAllegatiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdImmaginiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAiutiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEsempiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdValutazioneAr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCommentiAr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdImmaginiAr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAiutiAr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCriticitaAr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcMain.SuspendLayout()
        CType(Me.utcFascicoloTecnico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcFascicoloTecnico.SuspendLayout()
        CType(Me.utcAnalisiRischi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcAnalisiRischi.SuspendLayout()
        Me.WindowDockingArea1.SuspendLayout()
        Me.DockableWindow1.SuspendLayout()
        CType(Me.UltraToolbarsManagerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.lsvCapitoli)
        Me.UltraTabPageControl1.Controls.Add(Me.lsvCapitoliRiepilogo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(756, 564)
        '
        'lsvCapitoli
        '
        Me.lsvCapitoli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvCapitoli.FullRowSelect = True
        Me.lsvCapitoli.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCapitoli.HideSelection = False
        Me.lsvCapitoli.Location = New System.Drawing.Point(0, 0)
        Me.lsvCapitoli.MultiSelect = False
        Me.lsvCapitoli.Name = "lsvCapitoli"
        Me.lsvCapitoli.Size = New System.Drawing.Size(756, 474)
        Me.lsvCapitoli.SmallImageList = Me.ImageListElementi
        Me.lsvCapitoli.TabIndex = 0
        Me.lsvCapitoli.UseCompatibleStateImageBehavior = False
        Me.lsvCapitoli.View = System.Windows.Forms.View.Details
        '
        'lsvCapitoliRiepilogo
        '
        Me.lsvCapitoliRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvCapitoliRiepilogo.FullRowSelect = True
        Me.lsvCapitoliRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCapitoliRiepilogo.HideSelection = False
        Me.lsvCapitoliRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvCapitoliRiepilogo.MultiSelect = False
        Me.lsvCapitoliRiepilogo.Name = "lsvCapitoliRiepilogo"
        Me.lsvCapitoliRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvCapitoliRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvCapitoliRiepilogo.TabIndex = 1
        Me.lsvCapitoliRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvCapitoliRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.lsvRequisiti)
        Me.UltraTabPageControl2.Controls.Add(Me.lsvRequisitiRiepilogo)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(756, 564)
        '
        'lsvRequisiti
        '
        Me.lsvRequisiti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvRequisiti.FullRowSelect = True
        Me.lsvRequisiti.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvRequisiti.HideSelection = False
        Me.lsvRequisiti.Location = New System.Drawing.Point(0, 0)
        Me.lsvRequisiti.MultiSelect = False
        Me.lsvRequisiti.Name = "lsvRequisiti"
        Me.lsvRequisiti.Size = New System.Drawing.Size(756, 474)
        Me.lsvRequisiti.SmallImageList = Me.ImageListElementi
        Me.lsvRequisiti.TabIndex = 0
        Me.lsvRequisiti.UseCompatibleStateImageBehavior = False
        Me.lsvRequisiti.View = System.Windows.Forms.View.Details
        '
        'lsvRequisitiRiepilogo
        '
        Me.lsvRequisitiRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvRequisitiRiepilogo.FullRowSelect = True
        Me.lsvRequisitiRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvRequisitiRiepilogo.HideSelection = False
        Me.lsvRequisitiRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvRequisitiRiepilogo.MultiSelect = False
        Me.lsvRequisitiRiepilogo.Name = "lsvRequisitiRiepilogo"
        Me.lsvRequisitiRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvRequisitiRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvRequisitiRiepilogo.TabIndex = 1
        Me.lsvRequisitiRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvRequisitiRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.lsvCommi)
        Me.UltraTabPageControl3.Controls.Add(Me.lsvCommiRiepilogo)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(756, 564)
        '
        'lsvCommi
        '
        Me.lsvCommi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvCommi.FullRowSelect = True
        Me.lsvCommi.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCommi.HideSelection = False
        Me.lsvCommi.Location = New System.Drawing.Point(0, 0)
        Me.lsvCommi.MultiSelect = False
        Me.lsvCommi.Name = "lsvCommi"
        Me.lsvCommi.Size = New System.Drawing.Size(756, 474)
        Me.lsvCommi.SmallImageList = Me.ImageListElementi
        Me.lsvCommi.TabIndex = 0
        Me.lsvCommi.UseCompatibleStateImageBehavior = False
        Me.lsvCommi.View = System.Windows.Forms.View.Details
        '
        'lsvCommiRiepilogo
        '
        Me.lsvCommiRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvCommiRiepilogo.FullRowSelect = True
        Me.lsvCommiRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCommiRiepilogo.HideSelection = False
        Me.lsvCommiRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvCommiRiepilogo.MultiSelect = False
        Me.lsvCommiRiepilogo.Name = "lsvCommiRiepilogo"
        Me.lsvCommiRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvCommiRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvCommiRiepilogo.TabIndex = 1
        Me.lsvCommiRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvCommiRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.lsvParagrafi)
        Me.UltraTabPageControl4.Controls.Add(Me.lsvParagrafiRiepilogo)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(756, 564)
        '
        'lsvParagrafi
        '
        Me.lsvParagrafi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvParagrafi.FullRowSelect = True
        Me.lsvParagrafi.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvParagrafi.HideSelection = False
        Me.lsvParagrafi.Location = New System.Drawing.Point(0, 0)
        Me.lsvParagrafi.MultiSelect = False
        Me.lsvParagrafi.Name = "lsvParagrafi"
        Me.lsvParagrafi.Size = New System.Drawing.Size(756, 474)
        Me.lsvParagrafi.SmallImageList = Me.ImageListElementi
        Me.lsvParagrafi.TabIndex = 0
        Me.lsvParagrafi.UseCompatibleStateImageBehavior = False
        Me.lsvParagrafi.View = System.Windows.Forms.View.Details
        '
        'lsvParagrafiRiepilogo
        '
        Me.lsvParagrafiRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvParagrafiRiepilogo.FullRowSelect = True
        Me.lsvParagrafiRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvParagrafiRiepilogo.HideSelection = False
        Me.lsvParagrafiRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvParagrafiRiepilogo.MultiSelect = False
        Me.lsvParagrafiRiepilogo.Name = "lsvParagrafiRiepilogo"
        Me.lsvParagrafiRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvParagrafiRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvParagrafiRiepilogo.TabIndex = 1
        Me.lsvParagrafiRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvParagrafiRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.grdElementiCompilativi)
        Me.UltraTabPageControl5.Controls.Add(Me.tbParagrafo)
        Me.UltraTabPageControl5.Controls.Add(Me.lsvParagrafoRiepilogo)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(756, 564)
        '
        'grdElementiCompilativi
        '
        Me.grdElementiCompilativi.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdElementiCompilativi.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn7.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn7.Header.Caption = "Elemento"
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 150
        UltraGridColumn8.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn8.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn8.Header.Caption = "Valore"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Width = 150
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.grdElementiCompilativi.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdElementiCompilativi.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdElementiCompilativi.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdElementiCompilativi.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdElementiCompilativi.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdElementiCompilativi.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdElementiCompilativi.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdElementiCompilativi.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdElementiCompilativi.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdElementiCompilativi.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdElementiCompilativi.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdElementiCompilativi.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdElementiCompilativi.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdElementiCompilativi.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdElementiCompilativi.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdElementiCompilativi.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdElementiCompilativi.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdElementiCompilativi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdElementiCompilativi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdElementiCompilativi.Location = New System.Drawing.Point(0, 30)
        Me.grdElementiCompilativi.Name = "grdElementiCompilativi"
        Me.grdElementiCompilativi.Size = New System.Drawing.Size(756, 534)
        Me.grdElementiCompilativi.TabIndex = 0
        '
        'tbParagrafo
        '
        Me.tbParagrafo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbParagrafo.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbParagrafoSep1, Me.tbbParagrafoModifica, Me.tbbParagrafoSep2, Me.tbbParagrafoSequenza, Me.tbbParagrafoSep3})
        Me.tbParagrafo.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbParagrafo.DropDownArrows = True
        Me.tbParagrafo.ImageList = Me.ImageListFunzioni
        Me.tbParagrafo.Location = New System.Drawing.Point(0, 0)
        Me.tbParagrafo.Name = "tbParagrafo"
        Me.tbParagrafo.ShowToolTips = True
        Me.tbParagrafo.Size = New System.Drawing.Size(756, 30)
        Me.tbParagrafo.TabIndex = 1
        Me.tbParagrafo.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbParagrafoSep1
        '
        Me.tbbParagrafoSep1.Name = "tbbParagrafoSep1"
        Me.tbbParagrafoSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbParagrafoModifica
        '
        Me.tbbParagrafoModifica.ImageIndex = 1
        Me.tbbParagrafoModifica.Name = "tbbParagrafoModifica"
        Me.tbbParagrafoModifica.Tag = "btnModificaElementoCompilativo"
        Me.tbbParagrafoModifica.Text = " Modifica"
        '
        'tbbParagrafoSep2
        '
        Me.tbbParagrafoSep2.Name = "tbbParagrafoSep2"
        Me.tbbParagrafoSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbParagrafoSequenza
        '
        Me.tbbParagrafoSequenza.ImageIndex = 3
        Me.tbbParagrafoSequenza.Name = "tbbParagrafoSequenza"
        Me.tbbParagrafoSequenza.Tag = "btnSequenzaElementoCompilativo"
        Me.tbbParagrafoSequenza.Text = " Sequenza"
        '
        'tbbParagrafoSep3
        '
        Me.tbbParagrafoSep3.Name = "tbbParagrafoSep3"
        Me.tbbParagrafoSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'lsvParagrafoRiepilogo
        '
        Me.lsvParagrafoRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvParagrafoRiepilogo.FullRowSelect = True
        Me.lsvParagrafoRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvParagrafoRiepilogo.HideSelection = False
        Me.lsvParagrafoRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvParagrafoRiepilogo.MultiSelect = False
        Me.lsvParagrafoRiepilogo.Name = "lsvParagrafoRiepilogo"
        Me.lsvParagrafoRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvParagrafoRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvParagrafoRiepilogo.TabIndex = 2
        Me.lsvParagrafoRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvParagrafoRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.rtbComma)
        Me.UltraTabPageControl6.Controls.Add(Me.lsvCommaRiepilogo)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(756, 564)
        '
        'rtbComma
        '
        Me.rtbComma.BackColor = System.Drawing.SystemColors.Window
        Me.rtbComma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbComma.Location = New System.Drawing.Point(0, 0)
        Me.rtbComma.Name = "rtbComma"
        Me.rtbComma.ReadOnly = True
        Me.rtbComma.Size = New System.Drawing.Size(756, 474)
        Me.rtbComma.TabIndex = 0
        Me.rtbComma.Text = ""
        '
        'lsvCommaRiepilogo
        '
        Me.lsvCommaRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvCommaRiepilogo.FullRowSelect = True
        Me.lsvCommaRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCommaRiepilogo.HideSelection = False
        Me.lsvCommaRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvCommaRiepilogo.MultiSelect = False
        Me.lsvCommaRiepilogo.Name = "lsvCommaRiepilogo"
        Me.lsvCommaRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvCommaRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvCommaRiepilogo.TabIndex = 1
        Me.lsvCommaRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvCommaRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.utcFascicoloTecnico)
        Me.UltraTabPageControl7.Controls.Add(Me.lsvFascicoloTecnicoRiepilogo)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(756, 564)
        '
        'lsvFascicoloTecnicoRiepilogo
        '
        Me.lsvFascicoloTecnicoRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvFascicoloTecnicoRiepilogo.FullRowSelect = True
        Me.lsvFascicoloTecnicoRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvFascicoloTecnicoRiepilogo.HideSelection = False
        Me.lsvFascicoloTecnicoRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvFascicoloTecnicoRiepilogo.MultiSelect = False
        Me.lsvFascicoloTecnicoRiepilogo.Name = "lsvFascicoloTecnicoRiepilogo"
        Me.lsvFascicoloTecnicoRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvFascicoloTecnicoRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvFascicoloTecnicoRiepilogo.TabIndex = 0
        Me.lsvFascicoloTecnicoRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvFascicoloTecnicoRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.utcAnalisiRischi)
        Me.UltraTabPageControl8.Controls.Add(Me.lsvAnalisiRischiRiepilogo)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(756, 564)
        '
        'lsvAnalisiRischiRiepilogo
        '
        Me.lsvAnalisiRischiRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvAnalisiRischiRiepilogo.FullRowSelect = True
        Me.lsvAnalisiRischiRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvAnalisiRischiRiepilogo.HideSelection = False
        Me.lsvAnalisiRischiRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvAnalisiRischiRiepilogo.MultiSelect = False
        Me.lsvAnalisiRischiRiepilogo.Name = "lsvAnalisiRischiRiepilogo"
        Me.lsvAnalisiRischiRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvAnalisiRischiRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvAnalisiRischiRiepilogo.TabIndex = 0
        Me.lsvAnalisiRischiRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvAnalisiRischiRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.rtbNormeDettaglio)
        Me.UltraTabPageControl9.Controls.Add(Me.SplitNorme)
        Me.UltraTabPageControl9.Controls.Add(Me.lsvNorme)
        Me.UltraTabPageControl9.Controls.Add(Me.tbarNorme)
        Me.UltraTabPageControl9.Controls.Add(Me.lsvNormeRiepilogo)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(756, 564)
        '
        'rtbNormeDettaglio
        '
        Me.rtbNormeDettaglio.BackColor = System.Drawing.SystemColors.Window
        Me.rtbNormeDettaglio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbNormeDettaglio.Location = New System.Drawing.Point(0, 0)
        Me.rtbNormeDettaglio.Name = "rtbNormeDettaglio"
        Me.rtbNormeDettaglio.ReadOnly = True
        Me.rtbNormeDettaglio.Size = New System.Drawing.Size(756, 474)
        Me.rtbNormeDettaglio.TabIndex = 0
        Me.rtbNormeDettaglio.Text = ""
        '
        'SplitNorme
        '
        Me.SplitNorme.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitNorme.Location = New System.Drawing.Point(0, 0)
        Me.SplitNorme.Name = "SplitNorme"
        Me.SplitNorme.Size = New System.Drawing.Size(756, 4)
        Me.SplitNorme.TabIndex = 1
        Me.SplitNorme.TabStop = False
        '
        'lsvNorme
        '
        Me.lsvNorme.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvNorme.FullRowSelect = True
        Me.lsvNorme.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvNorme.HideSelection = False
        Me.lsvNorme.Location = New System.Drawing.Point(0, 0)
        Me.lsvNorme.MultiSelect = False
        Me.lsvNorme.Name = "lsvNorme"
        Me.lsvNorme.Size = New System.Drawing.Size(756, 160)
        Me.lsvNorme.SmallImageList = Me.ImageListElementi
        Me.lsvNorme.TabIndex = 2
        Me.lsvNorme.UseCompatibleStateImageBehavior = False
        Me.lsvNorme.View = System.Windows.Forms.View.Details
        '
        'tbarNorme
        '
        Me.tbarNorme.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarNorme.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbNormeSep1, Me.tbbNormeCollegamentoNorme, Me.tbbNormeSep2, Me.tbbNormeAggiungiaQuadroNormativo})
        Me.tbarNorme.DropDownArrows = True
        Me.tbarNorme.ImageList = Me.ImageListFunzioni
        Me.tbarNorme.Location = New System.Drawing.Point(0, 0)
        Me.tbarNorme.Name = "tbarNorme"
        Me.tbarNorme.ShowToolTips = True
        Me.tbarNorme.Size = New System.Drawing.Size(756, 30)
        Me.tbarNorme.TabIndex = 3
        Me.tbarNorme.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbNormeSep1
        '
        Me.tbbNormeSep1.Name = "tbbNormeSep1"
        Me.tbbNormeSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbNormeCollegamentoNorme
        '
        Me.tbbNormeCollegamentoNorme.ImageIndex = 4
        Me.tbbNormeCollegamentoNorme.Name = "tbbNormeCollegamentoNorme"
        Me.tbbNormeCollegamentoNorme.Tag = "btnCollegamentoNormeNorme"
        Me.tbbNormeCollegamentoNorme.Text = " Collegamento Norme"
        '
        'tbbNormeSep2
        '
        Me.tbbNormeSep2.Name = "tbbNormeSep2"
        Me.tbbNormeSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbNormeAggiungiaQuadroNormativo
        '
        Me.tbbNormeAggiungiaQuadroNormativo.ImageIndex = 0
        Me.tbbNormeAggiungiaQuadroNormativo.Name = "tbbNormeAggiungiaQuadroNormativo"
        Me.tbbNormeAggiungiaQuadroNormativo.Tag = "btnAggiungiaQuadroNormativoNorme"
        Me.tbbNormeAggiungiaQuadroNormativo.Text = " Aggiungi a Quadro Normativo"
        '
        'lsvNormeRiepilogo
        '
        Me.lsvNormeRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvNormeRiepilogo.FullRowSelect = True
        Me.lsvNormeRiepilogo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvNormeRiepilogo.HideSelection = False
        Me.lsvNormeRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvNormeRiepilogo.MultiSelect = False
        Me.lsvNormeRiepilogo.Name = "lsvNormeRiepilogo"
        Me.lsvNormeRiepilogo.Size = New System.Drawing.Size(756, 90)
        Me.lsvNormeRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvNormeRiepilogo.TabIndex = 4
        Me.lsvNormeRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvNormeRiepilogo.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.lsvRiepilogoFt)
        Me.UltraTabPageControl10.Controls.Add(Me.tbarFascicoloTecnicoRiepilogo)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(748, 444)
        '
        'lsvRiepilogoFt
        '
        Me.lsvRiepilogoFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvRiepilogoFt.FullRowSelect = True
        Me.lsvRiepilogoFt.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvRiepilogoFt.HideSelection = False
        Me.lsvRiepilogoFt.Location = New System.Drawing.Point(0, 0)
        Me.lsvRiepilogoFt.MultiSelect = False
        Me.lsvRiepilogoFt.Name = "lsvRiepilogoFt"
        Me.lsvRiepilogoFt.Size = New System.Drawing.Size(748, 354)
        Me.lsvRiepilogoFt.SmallImageList = Me.ImageListStatoRisultato
        Me.lsvRiepilogoFt.TabIndex = 0
        Me.lsvRiepilogoFt.UseCompatibleStateImageBehavior = False
        Me.lsvRiepilogoFt.View = System.Windows.Forms.View.Details
        '
        'tbarFascicoloTecnicoRiepilogo
        '
        Me.tbarFascicoloTecnicoRiepilogo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoRiepilogo.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoRiepilogoSep1, Me.tbbFascicoloTecnicoRiepilogoModifica, Me.tbbFascicoloTecnicoRiepilogoSep2})
        Me.tbarFascicoloTecnicoRiepilogo.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarFascicoloTecnicoRiepilogo.DropDownArrows = True
        Me.tbarFascicoloTecnicoRiepilogo.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoRiepilogo.Name = "tbarFascicoloTecnicoRiepilogo"
        Me.tbarFascicoloTecnicoRiepilogo.ShowToolTips = True
        Me.tbarFascicoloTecnicoRiepilogo.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoRiepilogo.TabIndex = 1
        Me.tbarFascicoloTecnicoRiepilogo.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoRiepilogoSep1
        '
        Me.tbbFascicoloTecnicoRiepilogoSep1.Name = "tbbFascicoloTecnicoRiepilogoSep1"
        Me.tbbFascicoloTecnicoRiepilogoSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoRiepilogoModifica
        '
        Me.tbbFascicoloTecnicoRiepilogoModifica.ImageIndex = 1
        Me.tbbFascicoloTecnicoRiepilogoModifica.Name = "tbbFascicoloTecnicoRiepilogoModifica"
        Me.tbbFascicoloTecnicoRiepilogoModifica.Tag = "btnModificaFtRiepilogo"
        Me.tbbFascicoloTecnicoRiepilogoModifica.Text = " Modifica"
        '
        'tbbFascicoloTecnicoRiepilogoSep2
        '
        Me.tbbFascicoloTecnicoRiepilogoSep2.Name = "tbbFascicoloTecnicoRiepilogoSep2"
        Me.tbbFascicoloTecnicoRiepilogoSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Controls.Add(Me.grdValutazioneFt)
        Me.UltraTabPageControl11.Controls.Add(Me.tbarFascicoloTecnicoValutazione)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(748, 444)
        '
        'grdValutazioneFt
        '
        Me.grdValutazioneFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdValutazioneFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn15.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn15.Header.Caption = "Commento"
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn15.Width = 150
        UltraGridColumn16.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn16.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn16.Header.Caption = "Zone ed eventi validi per la conformità"
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Width = 150
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn18.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn18.Header.Caption = "Misure di sicurezza adottate"
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Width = 150
        UltraGridColumn19.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn19.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn19.Header.Caption = "Ordine"
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn19.Width = 50
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.grdValutazioneFt.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdValutazioneFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdValutazioneFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdValutazioneFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdValutazioneFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdValutazioneFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdValutazioneFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdValutazioneFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdValutazioneFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdValutazioneFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdValutazioneFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdValutazioneFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdValutazioneFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdValutazioneFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdValutazioneFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdValutazioneFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdValutazioneFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdValutazioneFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdValutazioneFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdValutazioneFt.Location = New System.Drawing.Point(0, 30)
        Me.grdValutazioneFt.Name = "grdValutazioneFt"
        Me.grdValutazioneFt.Size = New System.Drawing.Size(748, 414)
        Me.grdValutazioneFt.TabIndex = 0
        '
        'tbarFascicoloTecnicoValutazione
        '
        Me.tbarFascicoloTecnicoValutazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoValutazione.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoValutazioneSep1, Me.tbbFascicoloTecnicoValutazioneNuovo, Me.tbbFascicoloTecnicoValutazioneSep2, Me.tbbFascicoloTecnicoValutazioneModifica, Me.tbbFascicoloTecnicoValutazioneSep3, Me.tbbFascicoloTecnicoValutazioneElimina})
        Me.tbarFascicoloTecnicoValutazione.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarFascicoloTecnicoValutazione.DropDownArrows = True
        Me.tbarFascicoloTecnicoValutazione.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoValutazione.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoValutazione.Name = "tbarFascicoloTecnicoValutazione"
        Me.tbarFascicoloTecnicoValutazione.ShowToolTips = True
        Me.tbarFascicoloTecnicoValutazione.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoValutazione.TabIndex = 1
        Me.tbarFascicoloTecnicoValutazione.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoValutazioneSep1
        '
        Me.tbbFascicoloTecnicoValutazioneSep1.Name = "tbbFascicoloTecnicoValutazioneSep1"
        Me.tbbFascicoloTecnicoValutazioneSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoValutazioneNuovo
        '
        Me.tbbFascicoloTecnicoValutazioneNuovo.ImageIndex = 0
        Me.tbbFascicoloTecnicoValutazioneNuovo.Name = "tbbFascicoloTecnicoValutazioneNuovo"
        Me.tbbFascicoloTecnicoValutazioneNuovo.Tag = "btnNuovoFtValutazione"
        Me.tbbFascicoloTecnicoValutazioneNuovo.Text = " Nuovo"
        '
        'tbbFascicoloTecnicoValutazioneSep2
        '
        Me.tbbFascicoloTecnicoValutazioneSep2.Name = "tbbFascicoloTecnicoValutazioneSep2"
        Me.tbbFascicoloTecnicoValutazioneSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoValutazioneModifica
        '
        Me.tbbFascicoloTecnicoValutazioneModifica.ImageIndex = 1
        Me.tbbFascicoloTecnicoValutazioneModifica.Name = "tbbFascicoloTecnicoValutazioneModifica"
        Me.tbbFascicoloTecnicoValutazioneModifica.Tag = "btnModificaFtValutazione"
        Me.tbbFascicoloTecnicoValutazioneModifica.Text = " Modifica"
        '
        'tbbFascicoloTecnicoValutazioneSep3
        '
        Me.tbbFascicoloTecnicoValutazioneSep3.Name = "tbbFascicoloTecnicoValutazioneSep3"
        Me.tbbFascicoloTecnicoValutazioneSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoValutazioneElimina
        '
        Me.tbbFascicoloTecnicoValutazioneElimina.ImageIndex = 2
        Me.tbbFascicoloTecnicoValutazioneElimina.Name = "tbbFascicoloTecnicoValutazioneElimina"
        Me.tbbFascicoloTecnicoValutazioneElimina.Tag = "btnEliminaFtValutazione"
        Me.tbbFascicoloTecnicoValutazioneElimina.Text = " Elimina"
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.grdAllegatiFt)
        Me.UltraTabPageControl12.Controls.Add(Me.tbarFascicoloTecnicoAllegati)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(748, 444)
        '
        'grdAllegatiFt
        '
        Me.grdAllegatiFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdAllegatiFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn21.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn21.Header.Caption = "Collocazione"
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn21.Width = 150
        UltraGridColumn22.Header.VisiblePosition = 6
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn23.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn23.Header.Caption = "Denominazione"
        UltraGridColumn23.Header.VisiblePosition = 3
        UltraGridColumn23.Width = 150
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn25.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn25.Header.Caption = "Identificativo"
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn25.Width = 150
        UltraGridColumn26.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn26.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn26.Header.Caption = "Numero"
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn26.Width = 150
        UltraGridColumn27.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn27.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn27.Header.Caption = "Ordine"
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn27.Width = 50
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        Me.grdAllegatiFt.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.grdAllegatiFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdAllegatiFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdAllegatiFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdAllegatiFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAllegatiFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAllegatiFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdAllegatiFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdAllegatiFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdAllegatiFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdAllegatiFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAllegatiFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAllegatiFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdAllegatiFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdAllegatiFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdAllegatiFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdAllegatiFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdAllegatiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAllegatiFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAllegatiFt.Location = New System.Drawing.Point(0, 30)
        Me.grdAllegatiFt.Name = "grdAllegatiFt"
        Me.grdAllegatiFt.Size = New System.Drawing.Size(748, 414)
        Me.grdAllegatiFt.TabIndex = 0
        '
        'tbarFascicoloTecnicoAllegati
        '
        Me.tbarFascicoloTecnicoAllegati.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoAllegati.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoAllegatiSep1, Me.tbbFascicoloTecnicoAllegatiNuovo, Me.tbbFascicoloTecnicoAllegatiSep2, Me.tbbFascicoloTecnicoAllegatiModifica, Me.tbbFascicoloTecnicoAllegatiSep3, Me.tbbFascicoloTecnicoAllegatiElimina, Me.tbbFascicoloTecnicoAllegatiSep4, Me.tbbFascicoloTecnicoAllegatiArchivio})
        Me.tbarFascicoloTecnicoAllegati.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarFascicoloTecnicoAllegati.DropDownArrows = True
        Me.tbarFascicoloTecnicoAllegati.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoAllegati.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoAllegati.Name = "tbarFascicoloTecnicoAllegati"
        Me.tbarFascicoloTecnicoAllegati.ShowToolTips = True
        Me.tbarFascicoloTecnicoAllegati.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoAllegati.TabIndex = 1
        Me.tbarFascicoloTecnicoAllegati.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoAllegatiSep1
        '
        Me.tbbFascicoloTecnicoAllegatiSep1.Name = "tbbFascicoloTecnicoAllegatiSep1"
        Me.tbbFascicoloTecnicoAllegatiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoAllegatiNuovo
        '
        Me.tbbFascicoloTecnicoAllegatiNuovo.ImageIndex = 0
        Me.tbbFascicoloTecnicoAllegatiNuovo.Name = "tbbFascicoloTecnicoAllegatiNuovo"
        Me.tbbFascicoloTecnicoAllegatiNuovo.Tag = "btnNuovoFtAllegati"
        Me.tbbFascicoloTecnicoAllegatiNuovo.Text = " Nuovo"
        '
        'tbbFascicoloTecnicoAllegatiSep2
        '
        Me.tbbFascicoloTecnicoAllegatiSep2.Name = "tbbFascicoloTecnicoAllegatiSep2"
        Me.tbbFascicoloTecnicoAllegatiSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoAllegatiModifica
        '
        Me.tbbFascicoloTecnicoAllegatiModifica.ImageIndex = 1
        Me.tbbFascicoloTecnicoAllegatiModifica.Name = "tbbFascicoloTecnicoAllegatiModifica"
        Me.tbbFascicoloTecnicoAllegatiModifica.Tag = "btnModificaFtAllegati"
        Me.tbbFascicoloTecnicoAllegatiModifica.Text = " Modifica"
        '
        'tbbFascicoloTecnicoAllegatiSep3
        '
        Me.tbbFascicoloTecnicoAllegatiSep3.Name = "tbbFascicoloTecnicoAllegatiSep3"
        Me.tbbFascicoloTecnicoAllegatiSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoAllegatiElimina
        '
        Me.tbbFascicoloTecnicoAllegatiElimina.ImageIndex = 2
        Me.tbbFascicoloTecnicoAllegatiElimina.Name = "tbbFascicoloTecnicoAllegatiElimina"
        Me.tbbFascicoloTecnicoAllegatiElimina.Tag = "btnEliminaFtAllegati"
        Me.tbbFascicoloTecnicoAllegatiElimina.Text = " Elimina"
        '
        'tbbFascicoloTecnicoAllegatiSep4
        '
        Me.tbbFascicoloTecnicoAllegatiSep4.Name = "tbbFascicoloTecnicoAllegatiSep4"
        Me.tbbFascicoloTecnicoAllegatiSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoAllegatiArchivio
        '
        Me.tbbFascicoloTecnicoAllegatiArchivio.ImageIndex = 5
        Me.tbbFascicoloTecnicoAllegatiArchivio.Name = "tbbFascicoloTecnicoAllegatiArchivio"
        Me.tbbFascicoloTecnicoAllegatiArchivio.Tag = "btnArchivioFtAllegati"
        Me.tbbFascicoloTecnicoAllegatiArchivio.Text = " Archivio"
        '
        'UltraTabPageControl13
        '
        Me.UltraTabPageControl13.Controls.Add(Me.grdImmaginiFt)
        Me.UltraTabPageControl13.Controls.Add(Me.tbarFascicoloTecnicoImmagini)
        Me.UltraTabPageControl13.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Size = New System.Drawing.Size(748, 444)
        '
        'grdImmaginiFt
        '
        Me.grdImmaginiFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdImmaginiFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn28.Header.VisiblePosition = 4
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn29.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn29.Header.Caption = "Didascalia"
        UltraGridColumn29.Header.VisiblePosition = 1
        UltraGridColumn29.Width = 150
        UltraGridColumn30.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn30.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn30.Header.Caption = "File"
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridColumn30.Width = 150
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn32.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn32.Header.Caption = "Ordine"
        UltraGridColumn32.Header.VisiblePosition = 0
        UltraGridColumn32.Width = 50
        UltraGridColumn33.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn33.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn33.Header.Caption = "Percorso"
        UltraGridColumn33.Header.VisiblePosition = 3
        UltraGridColumn33.Width = 150
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33})
        Me.grdImmaginiFt.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.grdImmaginiFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdImmaginiFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdImmaginiFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdImmaginiFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdImmaginiFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdImmaginiFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdImmaginiFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdImmaginiFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdImmaginiFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdImmaginiFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdImmaginiFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdImmaginiFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdImmaginiFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdImmaginiFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdImmaginiFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdImmaginiFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdImmaginiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdImmaginiFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdImmaginiFt.Location = New System.Drawing.Point(0, 30)
        Me.grdImmaginiFt.Name = "grdImmaginiFt"
        Me.grdImmaginiFt.Size = New System.Drawing.Size(748, 414)
        Me.grdImmaginiFt.TabIndex = 0
        '
        'tbarFascicoloTecnicoImmagini
        '
        Me.tbarFascicoloTecnicoImmagini.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoImmagini.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoImmaginiSep1, Me.tbbFascicoloTecnicoImmaginiNuovo, Me.tbbFascicoloTecnicoImmaginiSep2, Me.tbbFascicoloTecnicoImmaginiModifica, Me.tbbFascicoloTecnicoImmaginiSep3, Me.tbbFascicoloTecnicoImmaginiElimina, Me.tbbFascicoloTecnicoImmaginiSep4, Me.tbbFascicoloTecnicoImmaginiAnteprima, Me.tbbFascicoloTecnicoImmaginiSep5, Me.tbbFascicoloTecnicoImmaginiApriFile, Me.tbbFascicoloTecnicoImmaginiSep6, Me.tbbFascicoloTecnicoImmaginiApriCartella})
        Me.tbarFascicoloTecnicoImmagini.DropDownArrows = True
        Me.tbarFascicoloTecnicoImmagini.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoImmagini.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoImmagini.Name = "tbarFascicoloTecnicoImmagini"
        Me.tbarFascicoloTecnicoImmagini.ShowToolTips = True
        Me.tbarFascicoloTecnicoImmagini.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoImmagini.TabIndex = 1
        Me.tbarFascicoloTecnicoImmagini.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoImmaginiSep1
        '
        Me.tbbFascicoloTecnicoImmaginiSep1.Name = "tbbFascicoloTecnicoImmaginiSep1"
        Me.tbbFascicoloTecnicoImmaginiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiNuovo
        '
        Me.tbbFascicoloTecnicoImmaginiNuovo.ImageIndex = 0
        Me.tbbFascicoloTecnicoImmaginiNuovo.Name = "tbbFascicoloTecnicoImmaginiNuovo"
        Me.tbbFascicoloTecnicoImmaginiNuovo.Tag = "btnNuovoFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiNuovo.Text = " Nuovo"
        '
        'tbbFascicoloTecnicoImmaginiSep2
        '
        Me.tbbFascicoloTecnicoImmaginiSep2.Name = "tbbFascicoloTecnicoImmaginiSep2"
        Me.tbbFascicoloTecnicoImmaginiSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiModifica
        '
        Me.tbbFascicoloTecnicoImmaginiModifica.ImageIndex = 1
        Me.tbbFascicoloTecnicoImmaginiModifica.Name = "tbbFascicoloTecnicoImmaginiModifica"
        Me.tbbFascicoloTecnicoImmaginiModifica.Tag = "btnModificaFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiModifica.Text = " Modifica"
        '
        'tbbFascicoloTecnicoImmaginiSep3
        '
        Me.tbbFascicoloTecnicoImmaginiSep3.Name = "tbbFascicoloTecnicoImmaginiSep3"
        Me.tbbFascicoloTecnicoImmaginiSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiElimina
        '
        Me.tbbFascicoloTecnicoImmaginiElimina.ImageIndex = 2
        Me.tbbFascicoloTecnicoImmaginiElimina.Name = "tbbFascicoloTecnicoImmaginiElimina"
        Me.tbbFascicoloTecnicoImmaginiElimina.Tag = "btnEliminaFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiElimina.Text = " Elimina"
        '
        'tbbFascicoloTecnicoImmaginiSep4
        '
        Me.tbbFascicoloTecnicoImmaginiSep4.Name = "tbbFascicoloTecnicoImmaginiSep4"
        Me.tbbFascicoloTecnicoImmaginiSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiAnteprima
        '
        Me.tbbFascicoloTecnicoImmaginiAnteprima.ImageIndex = 6
        Me.tbbFascicoloTecnicoImmaginiAnteprima.Name = "tbbFascicoloTecnicoImmaginiAnteprima"
        Me.tbbFascicoloTecnicoImmaginiAnteprima.Tag = "btnAnteprimaFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiAnteprima.Text = " Anteprima"
        '
        'tbbFascicoloTecnicoImmaginiSep5
        '
        Me.tbbFascicoloTecnicoImmaginiSep5.Name = "tbbFascicoloTecnicoImmaginiSep5"
        Me.tbbFascicoloTecnicoImmaginiSep5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiApriFile
        '
        Me.tbbFascicoloTecnicoImmaginiApriFile.ImageIndex = 5
        Me.tbbFascicoloTecnicoImmaginiApriFile.Name = "tbbFascicoloTecnicoImmaginiApriFile"
        Me.tbbFascicoloTecnicoImmaginiApriFile.Tag = "btnApriFileFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiApriFile.Text = " Apri File"
        '
        'tbbFascicoloTecnicoImmaginiSep6
        '
        Me.tbbFascicoloTecnicoImmaginiSep6.Name = "tbbFascicoloTecnicoImmaginiSep6"
        Me.tbbFascicoloTecnicoImmaginiSep6.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoImmaginiApriCartella
        '
        Me.tbbFascicoloTecnicoImmaginiApriCartella.ImageIndex = 5
        Me.tbbFascicoloTecnicoImmaginiApriCartella.Name = "tbbFascicoloTecnicoImmaginiApriCartella"
        Me.tbbFascicoloTecnicoImmaginiApriCartella.Tag = "btnApriCartellaFtImmagini"
        Me.tbbFascicoloTecnicoImmaginiApriCartella.Text = " Apri Cartella"
        '
        'UltraTabPageControl14
        '
        Me.UltraTabPageControl14.Controls.Add(Me.grdAiutiFt)
        Me.UltraTabPageControl14.Controls.Add(Me.tbarFascicoloTecnicoAiuti)
        Me.UltraTabPageControl14.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Size = New System.Drawing.Size(748, 444)
        '
        'grdAiutiFt
        '
        Me.grdAiutiFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdAiutiFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn34.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn34.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn34.Header.Caption = "Zone ed eventi validi per la conformità"
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Width = 150
        UltraGridColumn35.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn35.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn35.Header.Caption = "Misure di sicurezza adottate"
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn35.Width = 150
        UltraGridColumn36.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn36.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn36.Header.Caption = "Commento"
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn36.Width = 150
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn39.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn39.Header.Caption = "Titolo"
        UltraGridColumn39.Header.VisiblePosition = 0
        UltraGridColumn39.Width = 150
        UltraGridColumn40.Header.VisiblePosition = 6
        UltraGridColumn40.Hidden = True
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Me.grdAiutiFt.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.grdAiutiFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdAiutiFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdAiutiFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdAiutiFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAiutiFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAiutiFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdAiutiFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdAiutiFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdAiutiFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdAiutiFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAiutiFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAiutiFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdAiutiFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdAiutiFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdAiutiFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdAiutiFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdAiutiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAiutiFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAiutiFt.Location = New System.Drawing.Point(0, 30)
        Me.grdAiutiFt.Name = "grdAiutiFt"
        Me.grdAiutiFt.Size = New System.Drawing.Size(748, 414)
        Me.grdAiutiFt.TabIndex = 0
        '
        'tbarFascicoloTecnicoAiuti
        '
        Me.tbarFascicoloTecnicoAiuti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoAiuti.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoAiutiSep1})
        Me.tbarFascicoloTecnicoAiuti.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarFascicoloTecnicoAiuti.DropDownArrows = True
        Me.tbarFascicoloTecnicoAiuti.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoAiuti.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoAiuti.Name = "tbarFascicoloTecnicoAiuti"
        Me.tbarFascicoloTecnicoAiuti.ShowToolTips = True
        Me.tbarFascicoloTecnicoAiuti.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoAiuti.TabIndex = 1
        Me.tbarFascicoloTecnicoAiuti.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoAiutiSep1
        '
        Me.tbbFascicoloTecnicoAiutiSep1.Name = "tbbFascicoloTecnicoAiutiSep1"
        Me.tbbFascicoloTecnicoAiutiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.grdEsempiFt)
        Me.UltraTabPageControl15.Controls.Add(Me.tbarFascicoloTecnicoEsempi)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(748, 444)
        '
        'grdEsempiFt
        '
        Me.grdEsempiFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdEsempiFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn42.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn42.Header.Caption = "Zone ed eventi validi per la conformità"
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Width = 150
        UltraGridColumn43.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn43.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn43.Header.Caption = "Misure di sicurezza adottate"
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Width = 150
        UltraGridColumn44.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn44.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn44.Header.Caption = "Commento"
        UltraGridColumn44.Header.VisiblePosition = 3
        UltraGridColumn44.Width = 150
        UltraGridColumn45.Header.VisiblePosition = 5
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 6
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 7
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn48.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn48.Header.Caption = "Titolo"
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn48.Width = 150
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48})
        Me.grdEsempiFt.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.grdEsempiFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdEsempiFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdEsempiFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdEsempiFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdEsempiFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdEsempiFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdEsempiFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdEsempiFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdEsempiFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdEsempiFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdEsempiFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdEsempiFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdEsempiFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdEsempiFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdEsempiFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdEsempiFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdEsempiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEsempiFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEsempiFt.Location = New System.Drawing.Point(0, 30)
        Me.grdEsempiFt.Name = "grdEsempiFt"
        Me.grdEsempiFt.Size = New System.Drawing.Size(748, 414)
        Me.grdEsempiFt.TabIndex = 0
        '
        'tbarFascicoloTecnicoEsempi
        '
        Me.tbarFascicoloTecnicoEsempi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFascicoloTecnicoEsempi.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFascicoloTecnicoEsempiSep1, Me.tbbFascicoloTecnicoEsempiCopiaRiga})
        Me.tbarFascicoloTecnicoEsempi.DropDownArrows = True
        Me.tbarFascicoloTecnicoEsempi.ImageList = Me.ImageListFunzioni
        Me.tbarFascicoloTecnicoEsempi.Location = New System.Drawing.Point(0, 0)
        Me.tbarFascicoloTecnicoEsempi.Name = "tbarFascicoloTecnicoEsempi"
        Me.tbarFascicoloTecnicoEsempi.ShowToolTips = True
        Me.tbarFascicoloTecnicoEsempi.Size = New System.Drawing.Size(748, 30)
        Me.tbarFascicoloTecnicoEsempi.TabIndex = 1
        Me.tbarFascicoloTecnicoEsempi.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFascicoloTecnicoEsempiSep1
        '
        Me.tbbFascicoloTecnicoEsempiSep1.Name = "tbbFascicoloTecnicoEsempiSep1"
        Me.tbbFascicoloTecnicoEsempiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFascicoloTecnicoEsempiCopiaRiga
        '
        Me.tbbFascicoloTecnicoEsempiCopiaRiga.ImageIndex = 3
        Me.tbbFascicoloTecnicoEsempiCopiaRiga.Name = "tbbFascicoloTecnicoEsempiCopiaRiga"
        Me.tbbFascicoloTecnicoEsempiCopiaRiga.Tag = "btnCopiaFtEsempi"
        Me.tbbFascicoloTecnicoEsempiCopiaRiga.Text = " Copia Riga"
        '
        'UltraTabPageControl16
        '
        Me.UltraTabPageControl16.Controls.Add(Me.lsvRiepilogoAr)
        Me.UltraTabPageControl16.Controls.Add(Me.tbarAnalisiRischiRiepilogo)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(748, 444)
        '
        'lsvRiepilogoAr
        '
        Me.lsvRiepilogoAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvRiepilogoAr.FullRowSelect = True
        Me.lsvRiepilogoAr.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvRiepilogoAr.HideSelection = False
        Me.lsvRiepilogoAr.Location = New System.Drawing.Point(0, 0)
        Me.lsvRiepilogoAr.MultiSelect = False
        Me.lsvRiepilogoAr.Name = "lsvRiepilogoAr"
        Me.lsvRiepilogoAr.Size = New System.Drawing.Size(748, 354)
        Me.lsvRiepilogoAr.SmallImageList = Me.ImageListStatoRisultato
        Me.lsvRiepilogoAr.TabIndex = 0
        Me.lsvRiepilogoAr.UseCompatibleStateImageBehavior = False
        Me.lsvRiepilogoAr.View = System.Windows.Forms.View.Details
        '
        'tbarAnalisiRischiRiepilogo
        '
        Me.tbarAnalisiRischiRiepilogo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiRiepilogo.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiRiepilogoSep1, Me.tbbAnalisiRischiRiepilogoModifica, Me.tbbAnalisiRischiRiepilogoSep2, Me.tbbAnalisiRischiRiepilogoValutazioneAssistita})
        Me.tbarAnalisiRischiRiepilogo.DropDownArrows = True
        Me.tbarAnalisiRischiRiepilogo.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiRiepilogo.Name = "tbarAnalisiRischiRiepilogo"
        Me.tbarAnalisiRischiRiepilogo.ShowToolTips = True
        Me.tbarAnalisiRischiRiepilogo.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiRiepilogo.TabIndex = 1
        Me.tbarAnalisiRischiRiepilogo.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiRiepilogoSep1
        '
        Me.tbbAnalisiRischiRiepilogoSep1.Name = "tbbAnalisiRischiRiepilogoSep1"
        Me.tbbAnalisiRischiRiepilogoSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiRiepilogoModifica
        '
        Me.tbbAnalisiRischiRiepilogoModifica.ImageIndex = 1
        Me.tbbAnalisiRischiRiepilogoModifica.Name = "tbbAnalisiRischiRiepilogoModifica"
        Me.tbbAnalisiRischiRiepilogoModifica.Tag = "btnModificaArRiepilogo"
        Me.tbbAnalisiRischiRiepilogoModifica.Text = " Modifica"
        '
        'tbbAnalisiRischiRiepilogoSep2
        '
        Me.tbbAnalisiRischiRiepilogoSep2.Name = "tbbAnalisiRischiRiepilogoSep2"
        Me.tbbAnalisiRischiRiepilogoSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiRiepilogoValutazioneAssistita
        '
        Me.tbbAnalisiRischiRiepilogoValutazioneAssistita.ImageIndex = 3
        Me.tbbAnalisiRischiRiepilogoValutazioneAssistita.Name = "tbbAnalisiRischiRiepilogoValutazioneAssistita"
        Me.tbbAnalisiRischiRiepilogoValutazioneAssistita.Tag = "btnValutazioneAssistitaArRiepilogo"
        Me.tbbAnalisiRischiRiepilogoValutazioneAssistita.Text = " Valutazione Assistita"
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.grdValutazioneAr)
        Me.UltraTabPageControl17.Controls.Add(Me.tbarAnalisiRischiValutazione)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(748, 444)
        '
        'grdValutazioneAr
        '
        Me.grdValutazioneAr.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdValutazioneAr.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn49.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn49.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn49.Header.Caption = "Elementi validi per la conformità"
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn49.Width = 150
        UltraGridColumn50.Header.VisiblePosition = 4
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn51.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn51.Header.Caption = "Motivi di non applicabilità"
        UltraGridColumn51.Header.VisiblePosition = 3
        UltraGridColumn51.Width = 150
        UltraGridColumn52.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn52.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn52.Header.Caption = "Natura delle non conformità"
        UltraGridColumn52.Header.VisiblePosition = 1
        UltraGridColumn52.Width = 150
        UltraGridColumn53.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn53.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn53.Header.Caption = "Ordine"
        UltraGridColumn53.Header.VisiblePosition = 0
        UltraGridColumn53.Width = 50
        UltraGridColumn54.Header.VisiblePosition = 5
        UltraGridColumn54.Hidden = True
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        Me.grdValutazioneAr.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.grdValutazioneAr.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdValutazioneAr.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdValutazioneAr.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdValutazioneAr.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdValutazioneAr.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdValutazioneAr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdValutazioneAr.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdValutazioneAr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdValutazioneAr.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdValutazioneAr.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdValutazioneAr.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdValutazioneAr.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdValutazioneAr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdValutazioneAr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdValutazioneAr.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdValutazioneAr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdValutazioneAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdValutazioneAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdValutazioneAr.Location = New System.Drawing.Point(0, 30)
        Me.grdValutazioneAr.Name = "grdValutazioneAr"
        Me.grdValutazioneAr.Size = New System.Drawing.Size(748, 414)
        Me.grdValutazioneAr.TabIndex = 0
        '
        'tbarAnalisiRischiValutazione
        '
        Me.tbarAnalisiRischiValutazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiValutazione.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiValutazioneSep1, Me.tbbAnalisiRischiValutazioneNuovo, Me.tbbAnalisiRischiValutazioneSep2, Me.tbbAnalisiRischiValutazioneModifica, Me.tbbAnalisiRischiValutazioneSep3, Me.tbbAnalisiRischiValutazioneElimina})
        Me.tbarAnalisiRischiValutazione.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarAnalisiRischiValutazione.DropDownArrows = True
        Me.tbarAnalisiRischiValutazione.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiValutazione.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiValutazione.Name = "tbarAnalisiRischiValutazione"
        Me.tbarAnalisiRischiValutazione.ShowToolTips = True
        Me.tbarAnalisiRischiValutazione.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiValutazione.TabIndex = 1
        Me.tbarAnalisiRischiValutazione.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiValutazioneSep1
        '
        Me.tbbAnalisiRischiValutazioneSep1.Name = "tbbAnalisiRischiValutazioneSep1"
        Me.tbbAnalisiRischiValutazioneSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiValutazioneNuovo
        '
        Me.tbbAnalisiRischiValutazioneNuovo.ImageIndex = 0
        Me.tbbAnalisiRischiValutazioneNuovo.Name = "tbbAnalisiRischiValutazioneNuovo"
        Me.tbbAnalisiRischiValutazioneNuovo.Tag = "btnNuovoArValutazione"
        Me.tbbAnalisiRischiValutazioneNuovo.Text = " Nuovo"
        '
        'tbbAnalisiRischiValutazioneSep2
        '
        Me.tbbAnalisiRischiValutazioneSep2.Name = "tbbAnalisiRischiValutazioneSep2"
        Me.tbbAnalisiRischiValutazioneSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiValutazioneModifica
        '
        Me.tbbAnalisiRischiValutazioneModifica.ImageIndex = 1
        Me.tbbAnalisiRischiValutazioneModifica.Name = "tbbAnalisiRischiValutazioneModifica"
        Me.tbbAnalisiRischiValutazioneModifica.Tag = "btnModificaArValutazione"
        Me.tbbAnalisiRischiValutazioneModifica.Text = " Modifica"
        '
        'tbbAnalisiRischiValutazioneSep3
        '
        Me.tbbAnalisiRischiValutazioneSep3.Name = "tbbAnalisiRischiValutazioneSep3"
        Me.tbbAnalisiRischiValutazioneSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiValutazioneElimina
        '
        Me.tbbAnalisiRischiValutazioneElimina.ImageIndex = 2
        Me.tbbAnalisiRischiValutazioneElimina.Name = "tbbAnalisiRischiValutazioneElimina"
        Me.tbbAnalisiRischiValutazioneElimina.Tag = "btnEliminaArValutazione"
        Me.tbbAnalisiRischiValutazioneElimina.Text = " Elimina"
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Controls.Add(Me.grdCommentiAr)
        Me.UltraTabPageControl18.Controls.Add(Me.tbarAnalisiRischiCommenti)
        Me.UltraTabPageControl18.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Size = New System.Drawing.Size(748, 444)
        '
        'grdCommentiAr
        '
        Me.grdCommentiAr.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdCommentiAr.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn55.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn55.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn55.Header.Caption = "Elementi validi per la conformità"
        UltraGridColumn55.Header.VisiblePosition = 1
        UltraGridColumn55.Width = 150
        UltraGridColumn56.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn56.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn56.Header.Caption = "Motivi di non applicabilità"
        UltraGridColumn56.Header.VisiblePosition = 2
        UltraGridColumn56.Width = 150
        UltraGridColumn57.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn57.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn57.Header.Caption = "Natura delle non conformità"
        UltraGridColumn57.Header.VisiblePosition = 0
        UltraGridColumn57.Width = 150
        UltraGridColumn58.Header.VisiblePosition = 3
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 4
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 5
        UltraGridColumn60.Hidden = True
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60})
        Me.grdCommentiAr.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.grdCommentiAr.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdCommentiAr.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdCommentiAr.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdCommentiAr.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCommentiAr.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCommentiAr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdCommentiAr.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdCommentiAr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdCommentiAr.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdCommentiAr.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdCommentiAr.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdCommentiAr.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdCommentiAr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdCommentiAr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdCommentiAr.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdCommentiAr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdCommentiAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCommentiAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCommentiAr.Location = New System.Drawing.Point(0, 30)
        Me.grdCommentiAr.Name = "grdCommentiAr"
        Me.grdCommentiAr.Size = New System.Drawing.Size(748, 414)
        Me.grdCommentiAr.TabIndex = 0
        '
        'tbarAnalisiRischiCommenti
        '
        Me.tbarAnalisiRischiCommenti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiCommenti.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiCommentiSep1, Me.tbbAnalisiRischiCommentiVisualizza})
        Me.tbarAnalisiRischiCommenti.DropDownArrows = True
        Me.tbarAnalisiRischiCommenti.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiCommenti.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiCommenti.Name = "tbarAnalisiRischiCommenti"
        Me.tbarAnalisiRischiCommenti.ShowToolTips = True
        Me.tbarAnalisiRischiCommenti.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiCommenti.TabIndex = 1
        Me.tbarAnalisiRischiCommenti.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiCommentiSep1
        '
        Me.tbbAnalisiRischiCommentiSep1.Name = "tbbAnalisiRischiCommentiSep1"
        Me.tbbAnalisiRischiCommentiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiCommentiVisualizza
        '
        Me.tbbAnalisiRischiCommentiVisualizza.ImageIndex = 6
        Me.tbbAnalisiRischiCommentiVisualizza.Name = "tbbAnalisiRischiCommentiVisualizza"
        Me.tbbAnalisiRischiCommentiVisualizza.Tag = "btnVisualizzaArCommenti"
        Me.tbbAnalisiRischiCommentiVisualizza.Text = " Visualizza"
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Controls.Add(Me.grdImmaginiAr)
        Me.UltraTabPageControl19.Controls.Add(Me.tbarAnalisiRischiImmagini)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(748, 444)
        '
        'grdImmaginiAr
        '
        Me.grdImmaginiAr.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdImmaginiAr.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn61.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn61.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn61.Header.Caption = "Didascalia"
        UltraGridColumn61.Header.VisiblePosition = 1
        UltraGridColumn61.Width = 150
        UltraGridColumn62.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn62.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn62.Header.Caption = "File"
        UltraGridColumn62.Header.VisiblePosition = 2
        UltraGridColumn62.Width = 150
        UltraGridColumn63.Header.VisiblePosition = 4
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn64.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn64.Header.Caption = "Ordine"
        UltraGridColumn64.Header.VisiblePosition = 0
        UltraGridColumn64.Width = 50
        UltraGridColumn65.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn65.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn65.Header.Caption = "Percorso"
        UltraGridColumn65.Header.VisiblePosition = 3
        UltraGridColumn65.Width = 150
        UltraGridColumn66.Header.VisiblePosition = 5
        UltraGridColumn66.Hidden = True
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66})
        Me.grdImmaginiAr.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.grdImmaginiAr.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdImmaginiAr.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdImmaginiAr.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdImmaginiAr.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdImmaginiAr.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdImmaginiAr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdImmaginiAr.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdImmaginiAr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdImmaginiAr.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdImmaginiAr.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdImmaginiAr.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdImmaginiAr.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdImmaginiAr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdImmaginiAr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdImmaginiAr.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdImmaginiAr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdImmaginiAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdImmaginiAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdImmaginiAr.Location = New System.Drawing.Point(0, 30)
        Me.grdImmaginiAr.Name = "grdImmaginiAr"
        Me.grdImmaginiAr.Size = New System.Drawing.Size(748, 414)
        Me.grdImmaginiAr.TabIndex = 0
        '
        'tbarAnalisiRischiImmagini
        '
        Me.tbarAnalisiRischiImmagini.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiImmagini.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiImmaginiSep1, Me.tbbAnalisiRischiImmaginiNuovo, Me.tbbAnalisiRischiImmaginiSep2, Me.tbbAnalisiRischiImmaginiModifica, Me.tbbAnalisiRischiImmaginiSep3, Me.tbbAnalisiRischiImmaginiElimina, Me.tbbAnalisiRischiImmaginiSep4, Me.tbbAnalisiRischiImmaginiAnteprima, Me.tbbAnalisiRischiImmaginiSep5, Me.tbbAnalisiRischiImmaginiApriFile, Me.tbbAnalisiRischiImmaginiSep6, Me.tbbAnalisiRischiImmaginiApriCartella})
        Me.tbarAnalisiRischiImmagini.DropDownArrows = True
        Me.tbarAnalisiRischiImmagini.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiImmagini.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiImmagini.Name = "tbarAnalisiRischiImmagini"
        Me.tbarAnalisiRischiImmagini.ShowToolTips = True
        Me.tbarAnalisiRischiImmagini.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiImmagini.TabIndex = 1
        Me.tbarAnalisiRischiImmagini.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiImmaginiSep1
        '
        Me.tbbAnalisiRischiImmaginiSep1.Name = "tbbAnalisiRischiImmaginiSep1"
        Me.tbbAnalisiRischiImmaginiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiNuovo
        '
        Me.tbbAnalisiRischiImmaginiNuovo.ImageIndex = 0
        Me.tbbAnalisiRischiImmaginiNuovo.Name = "tbbAnalisiRischiImmaginiNuovo"
        Me.tbbAnalisiRischiImmaginiNuovo.Tag = "btnNuovoArImmagini"
        Me.tbbAnalisiRischiImmaginiNuovo.Text = " Nuovo"
        '
        'tbbAnalisiRischiImmaginiSep2
        '
        Me.tbbAnalisiRischiImmaginiSep2.Name = "tbbAnalisiRischiImmaginiSep2"
        Me.tbbAnalisiRischiImmaginiSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiModifica
        '
        Me.tbbAnalisiRischiImmaginiModifica.ImageIndex = 1
        Me.tbbAnalisiRischiImmaginiModifica.Name = "tbbAnalisiRischiImmaginiModifica"
        Me.tbbAnalisiRischiImmaginiModifica.Tag = "btnModificaArImmagini"
        Me.tbbAnalisiRischiImmaginiModifica.Text = " Modifica"
        '
        'tbbAnalisiRischiImmaginiSep3
        '
        Me.tbbAnalisiRischiImmaginiSep3.Name = "tbbAnalisiRischiImmaginiSep3"
        Me.tbbAnalisiRischiImmaginiSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiElimina
        '
        Me.tbbAnalisiRischiImmaginiElimina.ImageIndex = 2
        Me.tbbAnalisiRischiImmaginiElimina.Name = "tbbAnalisiRischiImmaginiElimina"
        Me.tbbAnalisiRischiImmaginiElimina.Tag = "btnEliminaArImmagini"
        Me.tbbAnalisiRischiImmaginiElimina.Text = " Elimina"
        '
        'tbbAnalisiRischiImmaginiSep4
        '
        Me.tbbAnalisiRischiImmaginiSep4.Name = "tbbAnalisiRischiImmaginiSep4"
        Me.tbbAnalisiRischiImmaginiSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiAnteprima
        '
        Me.tbbAnalisiRischiImmaginiAnteprima.ImageIndex = 6
        Me.tbbAnalisiRischiImmaginiAnteprima.Name = "tbbAnalisiRischiImmaginiAnteprima"
        Me.tbbAnalisiRischiImmaginiAnteprima.Tag = "btnAnteprimaArImmagini"
        Me.tbbAnalisiRischiImmaginiAnteprima.Text = " Anteprima"
        '
        'tbbAnalisiRischiImmaginiSep5
        '
        Me.tbbAnalisiRischiImmaginiSep5.Name = "tbbAnalisiRischiImmaginiSep5"
        Me.tbbAnalisiRischiImmaginiSep5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiApriFile
        '
        Me.tbbAnalisiRischiImmaginiApriFile.ImageIndex = 5
        Me.tbbAnalisiRischiImmaginiApriFile.Name = "tbbAnalisiRischiImmaginiApriFile"
        Me.tbbAnalisiRischiImmaginiApriFile.Tag = "btnApriFileArImmagini"
        Me.tbbAnalisiRischiImmaginiApriFile.Text = " Apri File"
        '
        'tbbAnalisiRischiImmaginiSep6
        '
        Me.tbbAnalisiRischiImmaginiSep6.Name = "tbbAnalisiRischiImmaginiSep6"
        Me.tbbAnalisiRischiImmaginiSep6.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiImmaginiApriCartella
        '
        Me.tbbAnalisiRischiImmaginiApriCartella.ImageIndex = 5
        Me.tbbAnalisiRischiImmaginiApriCartella.Name = "tbbAnalisiRischiImmaginiApriCartella"
        Me.tbbAnalisiRischiImmaginiApriCartella.Tag = "btnApriCartellaArImmagini"
        Me.tbbAnalisiRischiImmaginiApriCartella.Text = " Apri Cartella"
        '
        'UltraTabPageControl20
        '
        Me.UltraTabPageControl20.Controls.Add(Me.grdAiutiAr)
        Me.UltraTabPageControl20.Controls.Add(Me.tbarAnalisiRischiAiuti)
        Me.UltraTabPageControl20.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl20.Name = "UltraTabPageControl20"
        Me.UltraTabPageControl20.Size = New System.Drawing.Size(748, 444)
        '
        'grdAiutiAr
        '
        Me.grdAiutiAr.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdAiutiAr.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn67.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn67.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn67.Header.Caption = "Natura delle non conformità"
        UltraGridColumn67.Header.VisiblePosition = 1
        UltraGridColumn67.Width = 150
        UltraGridColumn68.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn68.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn68.Header.Caption = "Elementi validi per la conformità"
        UltraGridColumn68.Header.VisiblePosition = 2
        UltraGridColumn68.Width = 150
        UltraGridColumn69.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn69.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn69.Header.Caption = "Motivi di non applicabilità"
        UltraGridColumn69.Header.VisiblePosition = 3
        UltraGridColumn69.Width = 150
        UltraGridColumn70.Header.VisiblePosition = 4
        UltraGridColumn70.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 5
        UltraGridColumn71.Hidden = True
        UltraGridColumn72.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn72.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn72.Header.Caption = "Titolo"
        UltraGridColumn72.Header.VisiblePosition = 0
        UltraGridColumn72.Width = 150
        UltraGridColumn73.Header.VisiblePosition = 6
        UltraGridColumn73.Hidden = True
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73})
        Me.grdAiutiAr.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.grdAiutiAr.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdAiutiAr.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdAiutiAr.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdAiutiAr.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAiutiAr.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAiutiAr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdAiutiAr.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdAiutiAr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdAiutiAr.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdAiutiAr.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAiutiAr.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdAiutiAr.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdAiutiAr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdAiutiAr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdAiutiAr.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdAiutiAr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdAiutiAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAiutiAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAiutiAr.Location = New System.Drawing.Point(0, 30)
        Me.grdAiutiAr.Name = "grdAiutiAr"
        Me.grdAiutiAr.Size = New System.Drawing.Size(748, 414)
        Me.grdAiutiAr.TabIndex = 0
        '
        'tbarAnalisiRischiAiuti
        '
        Me.tbarAnalisiRischiAiuti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiAiuti.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiAiutiSep1})
        Me.tbarAnalisiRischiAiuti.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarAnalisiRischiAiuti.DropDownArrows = True
        Me.tbarAnalisiRischiAiuti.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiAiuti.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiAiuti.Name = "tbarAnalisiRischiAiuti"
        Me.tbarAnalisiRischiAiuti.ShowToolTips = True
        Me.tbarAnalisiRischiAiuti.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiAiuti.TabIndex = 1
        Me.tbarAnalisiRischiAiuti.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiAiutiSep1
        '
        Me.tbbAnalisiRischiAiutiSep1.Name = "tbbAnalisiRischiAiutiSep1"
        Me.tbbAnalisiRischiAiutiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Controls.Add(Me.grdCriticitaAr)
        Me.UltraTabPageControl21.Controls.Add(Me.lsvCriticitaAr)
        Me.UltraTabPageControl21.Controls.Add(Me.tbarAnalisiRischiCriticita)
        Me.UltraTabPageControl21.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.Size = New System.Drawing.Size(748, 444)
        '
        'grdCriticitaAr
        '
        Me.grdCriticitaAr.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdCriticitaAr.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn74.Header.VisiblePosition = 7
        UltraGridColumn74.Hidden = True
        UltraGridColumn75.Header.VisiblePosition = 8
        UltraGridColumn75.Hidden = True
        UltraGridColumn76.Header.VisiblePosition = 9
        UltraGridColumn76.Hidden = True
        UltraGridColumn77.Header.VisiblePosition = 10
        UltraGridColumn77.Hidden = True
        UltraGridColumn78.Header.VisiblePosition = 11
        UltraGridColumn78.Hidden = True
        UltraGridColumn79.Header.VisiblePosition = 12
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 13
        UltraGridColumn80.Hidden = True
        UltraGridColumn81.Header.VisiblePosition = 14
        UltraGridColumn81.Hidden = True
        UltraGridColumn82.Header.VisiblePosition = 15
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn83.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn83.Header.Caption = "Classe iniziale"
        UltraGridColumn83.Header.VisiblePosition = 3
        UltraGridColumn83.Width = 150
        UltraGridColumn84.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn84.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn84.Header.Caption = "Classe finale"
        UltraGridColumn84.Header.VisiblePosition = 5
        UltraGridColumn84.Width = 150
        UltraGridColumn85.Header.VisiblePosition = 16
        UltraGridColumn85.Hidden = True
        UltraGridColumn86.Header.VisiblePosition = 17
        UltraGridColumn86.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 18
        UltraGridColumn87.Hidden = True
        UltraGridColumn88.Header.VisiblePosition = 19
        UltraGridColumn88.Hidden = True
        UltraGridColumn89.Header.VisiblePosition = 20
        UltraGridColumn89.Hidden = True
        UltraGridColumn90.Header.VisiblePosition = 21
        UltraGridColumn90.Hidden = True
        UltraGridColumn91.Header.VisiblePosition = 22
        UltraGridColumn91.Hidden = True
        UltraGridColumn92.Header.VisiblePosition = 23
        UltraGridColumn92.Hidden = True
        UltraGridColumn93.Header.VisiblePosition = 24
        UltraGridColumn93.Hidden = True
        UltraGridColumn94.Header.VisiblePosition = 25
        UltraGridColumn94.Hidden = True
        UltraGridColumn95.Header.VisiblePosition = 26
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.Header.VisiblePosition = 27
        UltraGridColumn96.Hidden = True
        UltraGridColumn97.Header.VisiblePosition = 28
        UltraGridColumn97.Hidden = True
        UltraGridColumn98.Header.VisiblePosition = 29
        UltraGridColumn98.Hidden = True
        UltraGridColumn99.Header.VisiblePosition = 30
        UltraGridColumn99.Hidden = True
        UltraGridColumn100.Header.VisiblePosition = 31
        UltraGridColumn100.Hidden = True
        UltraGridColumn101.Header.VisiblePosition = 32
        UltraGridColumn101.Hidden = True
        UltraGridColumn102.Header.VisiblePosition = 33
        UltraGridColumn102.Hidden = True
        UltraGridColumn103.Header.VisiblePosition = 34
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 35
        UltraGridColumn104.Hidden = True
        UltraGridColumn105.Header.VisiblePosition = 36
        UltraGridColumn105.Hidden = True
        UltraGridColumn106.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn106.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn106.Header.Caption = "Locazione del pericolo"
        UltraGridColumn106.Header.VisiblePosition = 2
        UltraGridColumn106.Width = 150
        UltraGridColumn107.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn107.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn107.Header.Caption = "Misure di sicurezza"
        UltraGridColumn107.Header.VisiblePosition = 4
        UltraGridColumn107.Width = 150
        UltraGridColumn108.Header.VisiblePosition = 37
        UltraGridColumn108.Hidden = True
        UltraGridColumn109.Header.VisiblePosition = 38
        UltraGridColumn109.Hidden = True
        UltraGridColumn110.Header.VisiblePosition = 39
        UltraGridColumn110.Hidden = True
        UltraGridColumn111.Header.VisiblePosition = 40
        UltraGridColumn111.Hidden = True
        UltraGridColumn112.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn112.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn112.Header.Caption = "Ordine"
        UltraGridColumn112.Header.VisiblePosition = 0
        UltraGridColumn112.Width = 50
        UltraGridColumn113.Header.VisiblePosition = 41
        UltraGridColumn113.Hidden = True
        UltraGridColumn114.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn114.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn114.Header.Caption = "Pericolo"
        UltraGridColumn114.Header.VisiblePosition = 1
        UltraGridColumn114.Width = 150
        UltraGridColumn115.Header.VisiblePosition = 42
        UltraGridColumn115.Hidden = True
        UltraGridColumn116.Header.VisiblePosition = 43
        UltraGridColumn116.Hidden = True
        UltraGridColumn117.Header.VisiblePosition = 44
        UltraGridColumn117.Hidden = True
        UltraGridColumn118.Header.VisiblePosition = 45
        UltraGridColumn118.Hidden = True
        UltraGridColumn119.Header.VisiblePosition = 46
        UltraGridColumn119.Hidden = True
        UltraGridColumn120.Header.VisiblePosition = 47
        UltraGridColumn120.Hidden = True
        UltraGridColumn121.Header.VisiblePosition = 48
        UltraGridColumn121.Hidden = True
        UltraGridColumn122.Header.VisiblePosition = 49
        UltraGridColumn122.Hidden = True
        UltraGridColumn123.Header.VisiblePosition = 50
        UltraGridColumn123.Hidden = True
        UltraGridColumn124.Header.VisiblePosition = 51
        UltraGridColumn124.Hidden = True
        UltraGridColumn125.Header.VisiblePosition = 52
        UltraGridColumn125.Hidden = True
        UltraGridColumn126.Header.VisiblePosition = 53
        UltraGridColumn126.Hidden = True
        UltraGridColumn127.Header.VisiblePosition = 54
        UltraGridColumn127.Hidden = True
        UltraGridColumn128.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn128.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn128.Header.Caption = "Rischi residui"
        UltraGridColumn128.Header.VisiblePosition = 6
        UltraGridColumn128.Width = 150
        UltraGridColumn129.Header.VisiblePosition = 55
        UltraGridColumn129.Hidden = True
        UltraGridColumn130.Header.VisiblePosition = 56
        UltraGridColumn130.Hidden = True
        UltraGridColumn131.Header.VisiblePosition = 57
        UltraGridColumn131.Hidden = True
        UltraGridColumn132.Header.VisiblePosition = 58
        UltraGridColumn132.Hidden = True
        UltraGridColumn133.Header.VisiblePosition = 59
        UltraGridColumn133.Hidden = True
        UltraGridColumn134.Header.VisiblePosition = 60
        UltraGridColumn134.Hidden = True
        UltraGridColumn135.Header.VisiblePosition = 61
        UltraGridColumn135.Hidden = True
        UltraGridColumn136.Header.VisiblePosition = 62
        UltraGridColumn136.Hidden = True
        UltraGridColumn137.Header.VisiblePosition = 63
        UltraGridColumn137.Hidden = True
        UltraGridColumn138.Header.VisiblePosition = 64
        UltraGridColumn138.Hidden = True
        UltraGridColumn139.Header.VisiblePosition = 65
        UltraGridColumn139.Hidden = True
        UltraGridColumn140.Header.VisiblePosition = 66
        UltraGridColumn140.Hidden = True
        UltraGridColumn141.Header.VisiblePosition = 67
        UltraGridColumn141.Hidden = True
        UltraGridColumn142.Header.VisiblePosition = 68
        UltraGridColumn142.Hidden = True
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142})
        Me.grdCriticitaAr.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.grdCriticitaAr.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdCriticitaAr.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdCriticitaAr.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdCriticitaAr.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCriticitaAr.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCriticitaAr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdCriticitaAr.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdCriticitaAr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdCriticitaAr.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdCriticitaAr.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdCriticitaAr.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdCriticitaAr.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdCriticitaAr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdCriticitaAr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdCriticitaAr.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdCriticitaAr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdCriticitaAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCriticitaAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCriticitaAr.Location = New System.Drawing.Point(0, 30)
        Me.grdCriticitaAr.Name = "grdCriticitaAr"
        Me.grdCriticitaAr.Size = New System.Drawing.Size(748, 414)
        Me.grdCriticitaAr.TabIndex = 0
        '
        'lsvCriticitaAr
        '
        Me.lsvCriticitaAr.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvCriticitaAr.FullRowSelect = True
        Me.lsvCriticitaAr.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvCriticitaAr.HideSelection = False
        Me.lsvCriticitaAr.Location = New System.Drawing.Point(0, 0)
        Me.lsvCriticitaAr.MultiSelect = False
        Me.lsvCriticitaAr.Name = "lsvCriticitaAr"
        Me.lsvCriticitaAr.Size = New System.Drawing.Size(748, 26)
        Me.lsvCriticitaAr.TabIndex = 1
        Me.lsvCriticitaAr.UseCompatibleStateImageBehavior = False
        Me.lsvCriticitaAr.View = System.Windows.Forms.View.Details
        '
        'tbarAnalisiRischiCriticita
        '
        Me.tbarAnalisiRischiCriticita.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarAnalisiRischiCriticita.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbAnalisiRischiCriticitaSep1, Me.tbbAnalisiRischiCriticitaNuovo, Me.tbbAnalisiRischiCriticitaSep2, Me.tbbAnalisiRischiCriticitaModifica, Me.tbbAnalisiRischiCriticitaSep3, Me.tbbAnalisiRischiCriticitaElimina, Me.tbbAnalisiRischiCriticitaSep4, Me.tbbAnalisiRischiCriticitaTipologia})
        Me.tbarAnalisiRischiCriticita.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarAnalisiRischiCriticita.DropDownArrows = True
        Me.tbarAnalisiRischiCriticita.ImageList = Me.ImageListFunzioni
        Me.tbarAnalisiRischiCriticita.Location = New System.Drawing.Point(0, 0)
        Me.tbarAnalisiRischiCriticita.Name = "tbarAnalisiRischiCriticita"
        Me.tbarAnalisiRischiCriticita.ShowToolTips = True
        Me.tbarAnalisiRischiCriticita.Size = New System.Drawing.Size(748, 30)
        Me.tbarAnalisiRischiCriticita.TabIndex = 2
        Me.tbarAnalisiRischiCriticita.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbAnalisiRischiCriticitaSep1
        '
        Me.tbbAnalisiRischiCriticitaSep1.Name = "tbbAnalisiRischiCriticitaSep1"
        Me.tbbAnalisiRischiCriticitaSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiCriticitaNuovo
        '
        Me.tbbAnalisiRischiCriticitaNuovo.ImageIndex = 0
        Me.tbbAnalisiRischiCriticitaNuovo.Name = "tbbAnalisiRischiCriticitaNuovo"
        Me.tbbAnalisiRischiCriticitaNuovo.Tag = "btnNuovoArCriticita"
        Me.tbbAnalisiRischiCriticitaNuovo.Text = " Nuovo"
        '
        'tbbAnalisiRischiCriticitaSep2
        '
        Me.tbbAnalisiRischiCriticitaSep2.Name = "tbbAnalisiRischiCriticitaSep2"
        Me.tbbAnalisiRischiCriticitaSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiCriticitaModifica
        '
        Me.tbbAnalisiRischiCriticitaModifica.ImageIndex = 1
        Me.tbbAnalisiRischiCriticitaModifica.Name = "tbbAnalisiRischiCriticitaModifica"
        Me.tbbAnalisiRischiCriticitaModifica.Tag = "btnModificaArCriticita"
        Me.tbbAnalisiRischiCriticitaModifica.Text = " Modifica"
        '
        'tbbAnalisiRischiCriticitaSep3
        '
        Me.tbbAnalisiRischiCriticitaSep3.Name = "tbbAnalisiRischiCriticitaSep3"
        Me.tbbAnalisiRischiCriticitaSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiCriticitaElimina
        '
        Me.tbbAnalisiRischiCriticitaElimina.ImageIndex = 2
        Me.tbbAnalisiRischiCriticitaElimina.Name = "tbbAnalisiRischiCriticitaElimina"
        Me.tbbAnalisiRischiCriticitaElimina.Tag = "btnEliminaArCriticita"
        Me.tbbAnalisiRischiCriticitaElimina.Text = " Elimina"
        '
        'tbbAnalisiRischiCriticitaSep4
        '
        Me.tbbAnalisiRischiCriticitaSep4.Name = "tbbAnalisiRischiCriticitaSep4"
        Me.tbbAnalisiRischiCriticitaSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbAnalisiRischiCriticitaTipologia
        '
        Me.tbbAnalisiRischiCriticitaTipologia.ImageIndex = 3
        Me.tbbAnalisiRischiCriticitaTipologia.Name = "tbbAnalisiRischiCriticitaTipologia"
        Me.tbbAnalisiRischiCriticitaTipologia.Tag = "btnTipologiaArCriticita"
        Me.tbbAnalisiRischiCriticitaTipologia.Text = " Tipologia"
        '
        'utcMain
        '
        Me.utcMain.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl1)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl2)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl3)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl4)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl5)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl6)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl7)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl8)
        Me.utcMain.Controls.Add(Me.UltraTabPageControl9)
        Me.utcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcMain.Location = New System.Drawing.Point(0, 0)
        Me.utcMain.Name = "utcMain"
        Me.utcMain.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcMain.Size = New System.Drawing.Size(760, 590)
        Me.utcMain.TabIndex = 1
        UltraTab1.Key = "capitoli"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Capitoli"
        UltraTab2.Key = "requisiti"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Requisiti"
        UltraTab3.Key = "commi"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Commi"
        UltraTab4.Key = "paragrafi"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Paragrafi"
        UltraTab5.Key = "paragrafo"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Paragrafo"
        UltraTab6.Key = "comma"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Comma"
        UltraTab7.Key = "fascicolo"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "Fascicolo Tecnico"
        UltraTab8.Key = "analisi"
        UltraTab8.TabPage = Me.UltraTabPageControl8
        UltraTab8.Text = "Analisi dei Rischi"
        UltraTab9.Key = "norme"
        UltraTab9.TabPage = Me.UltraTabPageControl9
        UltraTab9.Text = "Norme"
        Me.utcMain.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(756, 564)
        '
        'utcFascicoloTecnico
        '
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl10)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl11)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl12)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl13)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl14)
        Me.utcFascicoloTecnico.Controls.Add(Me.UltraTabPageControl15)
        Me.utcFascicoloTecnico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcFascicoloTecnico.Location = New System.Drawing.Point(0, 0)
        Me.utcFascicoloTecnico.Name = "utcFascicoloTecnico"
        Me.utcFascicoloTecnico.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.utcFascicoloTecnico.Size = New System.Drawing.Size(752, 470)
        Me.utcFascicoloTecnico.TabIndex = 0
        UltraTab10.Key = "riepilogo"
        UltraTab10.TabPage = Me.UltraTabPageControl10
        UltraTab10.Text = "Riepilogo"
        UltraTab11.Key = "valutazione"
        UltraTab11.TabPage = Me.UltraTabPageControl11
        UltraTab11.Text = "Valutazione"
        UltraTab12.Key = "allegati"
        UltraTab12.TabPage = Me.UltraTabPageControl12
        UltraTab12.Text = "Allegati"
        UltraTab13.Key = "immagini"
        UltraTab13.TabPage = Me.UltraTabPageControl13
        UltraTab13.Text = "Immagini"
        UltraTab14.Key = "aiuti"
        UltraTab14.TabPage = Me.UltraTabPageControl14
        UltraTab14.Text = "Aiuti"
        UltraTab15.Key = "esempi"
        UltraTab15.TabPage = Me.UltraTabPageControl15
        UltraTab15.Text = "Esempi"
        Me.utcFascicoloTecnico.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab10, UltraTab11, UltraTab12, UltraTab13, UltraTab14, UltraTab15})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(748, 444)
        '
        'utcAnalisiRischi
        '
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl16)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl17)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl18)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl19)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl20)
        Me.utcAnalisiRischi.Controls.Add(Me.UltraTabPageControl21)
        Me.utcAnalisiRischi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcAnalisiRischi.Location = New System.Drawing.Point(0, 0)
        Me.utcAnalisiRischi.Name = "utcAnalisiRischi"
        Me.utcAnalisiRischi.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.utcAnalisiRischi.Size = New System.Drawing.Size(752, 470)
        Me.utcAnalisiRischi.TabIndex = 0
        UltraTab16.Key = "riepilogo"
        UltraTab16.TabPage = Me.UltraTabPageControl16
        UltraTab16.Text = "Riepilogo"
        UltraTab17.Key = "valutazione"
        UltraTab17.TabPage = Me.UltraTabPageControl17
        UltraTab17.Text = "Valutazione"
        UltraTab18.Key = "commenti"
        UltraTab18.TabPage = Me.UltraTabPageControl18
        UltraTab18.Text = "Commenti"
        UltraTab19.Key = "immagini"
        UltraTab19.TabPage = Me.UltraTabPageControl19
        UltraTab19.Text = "Immagini"
        UltraTab20.Key = "aiuti"
        UltraTab20.TabPage = Me.UltraTabPageControl20
        UltraTab20.Text = "Aiuti"
        UltraTab21.Key = "criticita"
        UltraTab21.TabPage = Me.UltraTabPageControl21
        UltraTab21.Text = "Criticità"
        Me.utcAnalisiRischi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab16, UltraTab17, UltraTab18, UltraTab19, UltraTab20, UltraTab21})
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(748, 444)
        '
        'ImageListElementi
        '
        Me.ImageListElementi.ImageStream = CType(resources.GetObject("ImageListElementi.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListElementi.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListElementi.Images.SetKeyName(0, "")
        Me.ImageListElementi.Images.SetKeyName(1, "")
        Me.ImageListElementi.Images.SetKeyName(2, "")
        Me.ImageListElementi.Images.SetKeyName(3, "")
        Me.ImageListElementi.Images.SetKeyName(4, "")
        Me.ImageListElementi.Images.SetKeyName(5, "")
        '
        'ImageListStatoRisultato
        '
        Me.ImageListStatoRisultato.ImageStream = CType(resources.GetObject("ImageListStatoRisultato.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatoRisultato.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListStatoRisultato.Images.SetKeyName(0, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(1, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(2, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(3, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(4, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(5, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(6, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(7, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(8, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(9, "")
        '
        'ImageListFunzioni
        '
        Me.ImageListFunzioni.ImageStream = CType(resources.GetObject("ImageListFunzioni.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFunzioni.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFunzioni.Images.SetKeyName(0, "")
        Me.ImageListFunzioni.Images.SetKeyName(1, "")
        Me.ImageListFunzioni.Images.SetKeyName(2, "")
        Me.ImageListFunzioni.Images.SetKeyName(3, "")
        Me.ImageListFunzioni.Images.SetKeyName(4, "")
        Me.ImageListFunzioni.Images.SetKeyName(5, "")
        Me.ImageListFunzioni.Images.SetKeyName(6, "")
        Me.ImageListFunzioni.Images.SetKeyName(7, "")
        Me.ImageListFunzioni.Images.SetKeyName(8, "")
        Me.ImageListFunzioni.Images.SetKeyName(9, "")
        Me.ImageListFunzioni.Images.SetKeyName(10, "")
        Me.ImageListFunzioni.Images.SetKeyName(11, "")
        Me.ImageListFunzioni.Images.SetKeyName(12, "")
        Me.ImageListFunzioni.Images.SetKeyName(13, "")
        Me.ImageListFunzioni.Images.SetKeyName(14, "")
        Me.ImageListFunzioni.Images.SetKeyName(15, "")
        Me.ImageListFunzioni.Images.SetKeyName(16, "")
        Me.ImageListFunzioni.Images.SetKeyName(17, "")
        Me.ImageListFunzioni.Images.SetKeyName(18, "")
        Me.ImageListFunzioni.Images.SetKeyName(19, "")
        '
        'ImageListToolBars
        '
        Me.ImageListToolBars.ImageStream = CType(resources.GetObject("ImageListToolBars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBars.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBars.Images.SetKeyName(0, "")
        Me.ImageListToolBars.Images.SetKeyName(1, "")
        Me.ImageListToolBars.Images.SetKeyName(2, "")
        Me.ImageListToolBars.Images.SetKeyName(3, "")
        Me.ImageListToolBars.Images.SetKeyName(4, "")
        Me.ImageListToolBars.Images.SetKeyName(5, "")
        Me.ImageListToolBars.Images.SetKeyName(6, "")
        Me.ImageListToolBars.Images.SetKeyName(7, "")
        Me.ImageListToolBars.Images.SetKeyName(8, "")
        Me.ImageListToolBars.Images.SetKeyName(9, "")
        Me.ImageListToolBars.Images.SetKeyName(10, "")
        Me.ImageListToolBars.Images.SetKeyName(11, "")
        Me.ImageListToolBars.Images.SetKeyName(12, "")
        Me.ImageListToolBars.Images.SetKeyName(13, "")
        Me.ImageListToolBars.Images.SetKeyName(14, "")
        Me.ImageListToolBars.Images.SetKeyName(15, "")
        Me.ImageListToolBars.Images.SetKeyName(16, "")
        Me.ImageListToolBars.Images.SetKeyName(17, "")
        Me.ImageListToolBars.Images.SetKeyName(18, "")
        Me.ImageListToolBars.Images.SetKeyName(19, "")
        '
        'UltraDockManagerMain
        '
        Me.UltraDockManagerMain.HostControl = Me
        '
        '_frmMainUnpinnedTabAreaLeft
        '
        Me._frmMainUnpinnedTabAreaLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me._frmMainUnpinnedTabAreaLeft.Location = New System.Drawing.Point(0, 0)
        Me._frmMainUnpinnedTabAreaLeft.Name = "_frmMainUnpinnedTabAreaLeft"
        Me._frmMainUnpinnedTabAreaLeft.Owner = Me.UltraDockManagerMain
        Me._frmMainUnpinnedTabAreaLeft.Size = New System.Drawing.Size(0, 0)
        Me._frmMainUnpinnedTabAreaLeft.TabIndex = 4
        '
        '_frmMainUnpinnedTabAreaRight
        '
        Me._frmMainUnpinnedTabAreaRight.Dock = System.Windows.Forms.DockStyle.Right
        Me._frmMainUnpinnedTabAreaRight.Location = New System.Drawing.Point(0, 0)
        Me._frmMainUnpinnedTabAreaRight.Name = "_frmMainUnpinnedTabAreaRight"
        Me._frmMainUnpinnedTabAreaRight.Owner = Me.UltraDockManagerMain
        Me._frmMainUnpinnedTabAreaRight.Size = New System.Drawing.Size(0, 0)
        Me._frmMainUnpinnedTabAreaRight.TabIndex = 5
        '
        '_frmMainUnpinnedTabAreaTop
        '
        Me._frmMainUnpinnedTabAreaTop.Dock = System.Windows.Forms.DockStyle.Top
        Me._frmMainUnpinnedTabAreaTop.Location = New System.Drawing.Point(0, 0)
        Me._frmMainUnpinnedTabAreaTop.Name = "_frmMainUnpinnedTabAreaTop"
        Me._frmMainUnpinnedTabAreaTop.Owner = Me.UltraDockManagerMain
        Me._frmMainUnpinnedTabAreaTop.Size = New System.Drawing.Size(0, 0)
        Me._frmMainUnpinnedTabAreaTop.TabIndex = 6
        '
        '_frmMainUnpinnedTabAreaBottom
        '
        Me._frmMainUnpinnedTabAreaBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._frmMainUnpinnedTabAreaBottom.Location = New System.Drawing.Point(0, 0)
        Me._frmMainUnpinnedTabAreaBottom.Name = "_frmMainUnpinnedTabAreaBottom"
        Me._frmMainUnpinnedTabAreaBottom.Owner = Me.UltraDockManagerMain
        Me._frmMainUnpinnedTabAreaBottom.Size = New System.Drawing.Size(0, 0)
        Me._frmMainUnpinnedTabAreaBottom.TabIndex = 7
        '
        '_frmMainAutoHideControl
        '
        Me._frmMainAutoHideControl.Location = New System.Drawing.Point(0, 0)
        Me._frmMainAutoHideControl.Name = "_frmMainAutoHideControl"
        Me._frmMainAutoHideControl.Owner = Me.UltraDockManagerMain
        Me._frmMainAutoHideControl.Size = New System.Drawing.Size(0, 0)
        Me._frmMainAutoHideControl.TabIndex = 8
        '
        'WindowDockingArea1
        '
        Me.WindowDockingArea1.Controls.Add(Me.DockableWindow1)
        Me.WindowDockingArea1.Dock = System.Windows.Forms.DockStyle.Left
        Me.WindowDockingArea1.Location = New System.Drawing.Point(0, 50)
        Me.WindowDockingArea1.Name = "WindowDockingArea1"
        Me.WindowDockingArea1.Owner = Me.UltraDockManagerMain
        Me.WindowDockingArea1.Size = New System.Drawing.Size(240, 627)
        Me.WindowDockingArea1.TabIndex = 2
        '
        'DockableWindow1
        '
        Me.DockableWindow1.Controls.Add(Me.ObjTree)
        Me.DockableWindow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockableWindow1.Location = New System.Drawing.Point(0, 0)
        Me.DockableWindow1.Name = "DockableWindow1"
        Me.DockableWindow1.Owner = Me.UltraDockManagerMain
        Me.DockableWindow1.Size = New System.Drawing.Size(240, 627)
        Me.DockableWindow1.TabIndex = 0
        Me.DockableWindow1.Text = "Modulo di valutazione"
        '
        'ObjTree
        '
        Me.ObjTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObjTree.HideSelection = False
        Me.ObjTree.ImageIndex = 0
        Me.ObjTree.ImageList = Me.ImageListElementi
        Me.ObjTree.Location = New System.Drawing.Point(0, 0)
        Me.ObjTree.Name = "ObjTree"
        Me.ObjTree.SelectedImageIndex = 0
        Me.ObjTree.Size = New System.Drawing.Size(240, 627)
        Me.ObjTree.TabIndex = 0
        '
        'UltraToolbarsManagerMain
        '
        Me.UltraToolbarsManagerMain.DockWithinContainer = Me
        Me.UltraToolbarsManagerMain.ImageListSmall = Me.ImageListToolBars
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.Text = "Menu principale"
        UltraToolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4, PopupMenuTool5, PopupMenuTool6})
        ButtonTool3.InstanceProps.IsFirstInGroup = True
        ButtonTool4.InstanceProps.IsFirstInGroup = True
        ButtonTool6.InstanceProps.IsFirstInGroup = True
        ButtonTool11.InstanceProps.IsFirstInGroup = True
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 1
        UltraToolbar2.Text = "Standard"
        UltraToolbar2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12})
        Me.UltraToolbarsManagerMain.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1, UltraToolbar2})
        PopupMenuTool7.SharedProps.Caption = "&File"
        ButtonTool17.InstanceProps.IsFirstInGroup = True
        ButtonTool22.InstanceProps.IsFirstInGroup = True
        ButtonTool23.InstanceProps.IsFirstInGroup = True
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23})
        PopupMenuTool8.SharedProps.Caption = "&Documento"
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28})
        PopupMenuTool9.SharedProps.Caption = "&Strumenti"
        ButtonTool34.InstanceProps.IsFirstInGroup = True
        ButtonTool35.InstanceProps.IsFirstInGroup = True
        PopupMenuTool9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39})
        PopupMenuTool10.SharedProps.Caption = "&Pittogrammi"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool40})
        PopupMenuTool11.SharedProps.Caption = "Do&cumentazione"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool59, ButtonTool60})
        PopupMenuTool12.SharedProps.Caption = "&?"
        ButtonTool62.InstanceProps.IsFirstInGroup = True
        ButtonTool65.InstanceProps.IsFirstInGroup = True
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65})
        ButtonTool66.SharedProps.Caption = "Nuovo..."
        ButtonTool67.SharedProps.Caption = "Apri..."
        ButtonTool68.SharedProps.Caption = "Chiudi"
        ButtonTool69.SharedProps.Caption = "Documenti recenti..."
        ButtonTool70.SharedProps.Caption = "Stampa..."
        ButtonTool71.SharedProps.Caption = "Distribuzione documento..."
        ButtonTool72.SharedProps.Caption = "Converti documento..."
        ButtonTool73.SharedProps.Caption = "Importa versione precedente..."
        ButtonTool74.SharedProps.Caption = "Importa dati..."
        ButtonTool75.SharedProps.Caption = "Preferenze..."
        ButtonTool76.SharedProps.Caption = "Esci"
        ButtonTool77.SharedProps.Caption = "Indice di valutazione..."
        ButtonTool78.SharedProps.Caption = "Copertina..."
        ButtonTool79.SharedProps.Caption = "Intestazione..."
        ButtonTool80.SharedProps.Caption = "Tabella revisioni..."
        ButtonTool81.SharedProps.Caption = "Quadro normativo..."
        ButtonTool82.SharedProps.Caption = "Documenti allegati..."
        ButtonTool83.SharedProps.Caption = "To do list..."
        ButtonTool84.SharedProps.Caption = "Note documento..."
        ButtonTool85.SharedProps.Caption = "Informazioni documento..."
        ButtonTool86.SharedProps.Caption = "Proprietà documento..."
        ButtonTool87.SharedProps.Caption = "Collegamenti files..."
        ButtonTool88.SharedProps.Caption = "Gestione zone..."
        ButtonTool89.SharedProps.Caption = "Gestione modelli..."
        ButtonTool90.SharedProps.Caption = "Gestione misure riduzione dei rischi..."
        ButtonTool91.SharedProps.Caption = "Gestione fasi di vita..."
        ButtonTool92.SharedProps.Caption = "Gestione operazioni..."
        ButtonTool93.SharedProps.Caption = "Gestione pittogrammi..."
        ButtonTool94.SharedProps.Caption = "Documento 01"
        ButtonTool95.SharedProps.Caption = "Documento 02"
        ButtonTool96.SharedProps.Caption = "Documento 03"
        ButtonTool97.SharedProps.Caption = "Documento 04"
        ButtonTool98.SharedProps.Caption = "Documento 05"
        ButtonTool99.SharedProps.Caption = "Documento 06"
        ButtonTool100.SharedProps.Caption = "Documento 07"
        ButtonTool101.SharedProps.Caption = "Documento 08"
        ButtonTool102.SharedProps.Caption = "Documento 09"
        ButtonTool103.SharedProps.Caption = "Documento 10"
        ButtonTool104.SharedProps.Caption = "Documento 11"
        ButtonTool105.SharedProps.Caption = "Documento 12"
        ButtonTool106.SharedProps.Caption = "Documento 13"
        ButtonTool107.SharedProps.Caption = "Documento 14"
        ButtonTool108.SharedProps.Caption = "Documento 15"
        ButtonTool109.SharedProps.Caption = "Documento 16"
        ButtonTool110.SharedProps.Caption = "Documento 17"
        ButtonTool111.SharedProps.Caption = "Documento 18"
        ButtonTool112.SharedProps.Caption = "Documento 19"
        ButtonTool113.SharedProps.Caption = "Documento 20"
        ButtonTool114.SharedProps.Caption = "Aiuto"
        ButtonTool115.SharedProps.Caption = "Registrazione..."
        ButtonTool116.SharedProps.Caption = "Sito web"
        ButtonTool117.SharedProps.Caption = "Controlla aggiornamenti"
        ButtonTool118.SharedProps.Caption = "Informazioni su DSBranotix&&Fast 5..."
        ButtonTool119.SharedProps.Caption = "Nuovo"
        ButtonTool119.SharedProps.AppearancesSmall.Appearance.Image = 0
        ButtonTool119.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool120.SharedProps.Caption = "Apri"
        ButtonTool120.SharedProps.AppearancesSmall.Appearance.Image = 1
        ButtonTool120.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool121.SharedProps.Caption = "Stampa"
        ButtonTool121.SharedProps.AppearancesSmall.Appearance.Image = 2
        ButtonTool121.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool122.SharedProps.Caption = "Indietro"
        ButtonTool122.SharedProps.AppearancesSmall.Appearance.Image = 3
        ButtonTool122.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool123.SharedProps.Caption = "Avanti"
        ButtonTool123.SharedProps.AppearancesSmall.Appearance.Image = 4
        ButtonTool123.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool124.SharedProps.Caption = "Indice di valutazione"
        ButtonTool124.SharedProps.AppearancesSmall.Appearance.Image = 5
        ButtonTool124.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool125.SharedProps.Caption = "Copertina"
        ButtonTool125.SharedProps.AppearancesSmall.Appearance.Image = 6
        ButtonTool125.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool126.SharedProps.Caption = "Intestazione"
        ButtonTool126.SharedProps.AppearancesSmall.Appearance.Image = 7
        ButtonTool126.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool127.SharedProps.Caption = "Tabella revisioni"
        ButtonTool127.SharedProps.AppearancesSmall.Appearance.Image = 8
        ButtonTool127.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool128.SharedProps.Caption = "Quadro normativo"
        ButtonTool128.SharedProps.AppearancesSmall.Appearance.Image = 9
        ButtonTool128.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool129.SharedProps.Caption = "Collegamenti files"
        ButtonTool129.SharedProps.AppearancesSmall.Appearance.Image = 10
        ButtonTool129.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool130.SharedProps.Caption = "Guida manuale istruzioni"
        ButtonTool130.SharedProps.AppearancesSmall.Appearance.Image = 11
        ButtonTool130.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.UltraToolbarsManagerMain.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool7, PopupMenuTool8, PopupMenuTool9, PopupMenuTool10, PopupMenuTool11, PopupMenuTool12, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127, ButtonTool128, ButtonTool129, ButtonTool130})
        '
        '_frmMain_Toolbars_Dock_Area_Left
        '
        Me._frmMain_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._frmMain_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 50)
        Me._frmMain_Toolbars_Dock_Area_Left.Name = "_frmMain_Toolbars_Dock_Area_Left"
        Me._frmMain_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 627)
        Me._frmMain_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManagerMain
        '
        '_frmMain_Toolbars_Dock_Area_Right
        '
        Me._frmMain_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._frmMain_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1000, 50)
        Me._frmMain_Toolbars_Dock_Area_Right.Name = "_frmMain_Toolbars_Dock_Area_Right"
        Me._frmMain_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 627)
        Me._frmMain_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManagerMain
        '
        '_frmMain_Toolbars_Dock_Area_Top
        '
        Me._frmMain_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._frmMain_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmMain_Toolbars_Dock_Area_Top.Name = "_frmMain_Toolbars_Dock_Area_Top"
        Me._frmMain_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1000, 50)
        Me._frmMain_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManagerMain
        '
        '_frmMain_Toolbars_Dock_Area_Bottom
        '
        Me._frmMain_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._frmMain_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 700)
        Me._frmMain_Toolbars_Dock_Area_Bottom.Name = "_frmMain_Toolbars_Dock_Area_Bottom"
        Me._frmMain_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1000, 0)
        Me._frmMain_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManagerMain
        '
        'UltraStatusBarMain
        '
        Me.UltraStatusBarMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraStatusBarMain.Location = New System.Drawing.Point(0, 677)
        Me.UltraStatusBarMain.Name = "UltraStatusBarMain"
        Me.UltraStatusBarMain.Size = New System.Drawing.Size(1000, 23)
        Me.UltraStatusBarMain.TabIndex = 3
        '
        'dsModulo
        '
        Me.dsModulo.DataSetName = "XModulo"
        Me.dsModulo.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsModulo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.utcMain)
        Me.Controls.Add(Me.WindowDockingArea1)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaTop)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaBottom)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaLeft)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaRight)
        Me.Controls.Add(Me._frmMainAutoHideControl)
        Me.Controls.Add(Me.UltraStatusBarMain)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Bottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DSBranotix&Fast 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.UltraTabPageControl11.ResumeLayout(False)
        Me.UltraTabPageControl12.ResumeLayout(False)
        Me.UltraTabPageControl13.ResumeLayout(False)
        Me.UltraTabPageControl14.ResumeLayout(False)
        Me.UltraTabPageControl15.ResumeLayout(False)
        Me.UltraTabPageControl16.ResumeLayout(False)
        Me.UltraTabPageControl17.ResumeLayout(False)
        Me.UltraTabPageControl18.ResumeLayout(False)
        Me.UltraTabPageControl19.ResumeLayout(False)
        Me.UltraTabPageControl20.ResumeLayout(False)
        Me.UltraTabPageControl21.ResumeLayout(False)
        CType(Me.grdElementiCompilativi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdValutazioneFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAllegatiFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdImmaginiFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAiutiFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEsempiFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdValutazioneAr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCommentiAr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdImmaginiAr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAiutiAr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCriticitaAr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcMain.ResumeLayout(False)
        CType(Me.utcFascicoloTecnico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcFascicoloTecnico.ResumeLayout(False)
        CType(Me.utcAnalisiRischi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcAnalisiRischi.ResumeLayout(False)
        Me.WindowDockingArea1.ResumeLayout(False)
        Me.DockableWindow1.ResumeLayout(False)
        CType(Me.UltraToolbarsManagerMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
