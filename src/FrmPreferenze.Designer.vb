<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPreferenze
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents utcPreferenze As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelVisualizzazione As System.Windows.Forms.Panel
    Friend WithEvents PanelBackup As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelGenerale As System.Windows.Forms.Panel
    Friend WithEvents PanelStampa As System.Windows.Forms.Panel
    Friend WithEvents PanelAnalisiRischi As System.Windows.Forms.Panel
    Friend WithEvents PanelFascicoloTecnico As System.Windows.Forms.Panel
    Friend WithEvents chkShowTooltip As System.Windows.Forms.CheckBox
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelNorme As System.Windows.Forms.Panel
    Friend WithEvents FontDialog As System.Windows.Forms.FontDialog
    Friend WithEvents txtFont As System.Windows.Forms.TextBox
    Friend WithEvents lblFont As System.Windows.Forms.Label
    Friend WithEvents btnSfogliaFont As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelPercorsi As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnSfogliaColoreAr As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaColoreFt As System.Windows.Forms.Button
    Friend WithEvents btnArColoreEDefault As System.Windows.Forms.Button
    Friend WithEvents btnFtColoreEDefault As System.Windows.Forms.Button
    Friend WithEvents btnColoreAr As System.Windows.Forms.Button
    Friend WithEvents btnColoreFt As System.Windows.Forms.Button
    Friend WithEvents txtIncremento As System.Windows.Forms.TextBox
    Friend WithEvents chkRidimensionaFinestre As System.Windows.Forms.CheckBox
    Friend WithEvents chkEseguiBackupUnaVoltaAlGiorno As System.Windows.Forms.CheckBox
    Friend WithEvents txtPercorsoBackup As System.Windows.Forms.TextBox
    Friend WithEvents chkEseguiBackup As System.Windows.Forms.CheckBox
    Friend WithEvents btnDefaultPercorsoBackup As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaPercorsoBackup As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkVisualizzaFileStampa As System.Windows.Forms.CheckBox
    Friend WithEvents rbtProgrammaPredefinito As System.Windows.Forms.RadioButton
    Friend WithEvents rbtProgrammaSelezionato As System.Windows.Forms.RadioButton
    Friend WithEvents txtProgrammaSelezionato As System.Windows.Forms.TextBox
    Friend WithEvents btnSfogliaProgrammaSelezionato As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaApplicazioneNorme As System.Windows.Forms.Button
    Friend WithEvents chkCollegamentoNorme As System.Windows.Forms.CheckBox
    Friend WithEvents txtParametriNorme As System.Windows.Forms.TextBox
    Friend WithEvents txtApplicazioneNorme As System.Windows.Forms.TextBox
    Friend WithEvents rbtARStatoValutato As System.Windows.Forms.RadioButton
    Friend WithEvents rbtARRichiediUtente As System.Windows.Forms.RadioButton
    Friend WithEvents rbtARNessunaAzione As System.Windows.Forms.RadioButton
    Friend WithEvents btnDefaultPercorsoDocumentazione As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaPercorsoDocumentazione As System.Windows.Forms.Button
    Friend WithEvents txtPercorsoDocumentazione As System.Windows.Forms.TextBox
    Friend WithEvents btnDefaultPercorsoModuliValutativi As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaPercorsoModuliValutativi As System.Windows.Forms.Button
    Friend WithEvents txtPercorsoModuliValutativi As System.Windows.Forms.TextBox
    Friend WithEvents lblPercorsoBackup As System.Windows.Forms.Label
    Friend WithEvents lblParametri As System.Windows.Forms.Label
    Friend WithEvents lblApplicazione As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnFontDefault As System.Windows.Forms.Button
    Friend WithEvents btnCreaAssociazioneVF4 As System.Windows.Forms.Button
    Friend WithEvents btnRimuoviAssociazioneVF4 As System.Windows.Forms.Button
    Friend WithEvents chkMostraAvvertimentoVersione As System.Windows.Forms.CheckBox
    Friend WithEvents chkCreaCartellaDS As System.Windows.Forms.CheckBox
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents rbtProgrammaSelezionatoImmagini As System.Windows.Forms.RadioButton
    Friend WithEvents rbtProgrammaPredefinitoImmagini As System.Windows.Forms.RadioButton
    Friend WithEvents btnSfogliaProgrammaSelezionatoImmagini As System.Windows.Forms.Button
    Friend WithEvents txtProgrammaSelezionatoImmagini As System.Windows.Forms.TextBox
    Friend WithEvents btnEliminaElencoDocumentiRecenti As System.Windows.Forms.Button
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblParametriProgrammaEsterno As Label
    Friend WithEvents txtParametriProgrammaEsterno As TextBox
    Friend WithEvents btnSfogliaApplicazioneProgrammaEsterno As Button
    Friend WithEvents lblApplicazioneProgrammaEsterno As Label
    Friend WithEvents txtApplicazioneProgrammaEsterno As TextBox
    Friend WithEvents chkProgrammaEsterno As CheckBox
    Friend WithEvents chkDisabilitaAeroGlass As CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPreferenze))
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelGenerale = New System.Windows.Forms.Panel()
        Me.btnEliminaElencoDocumentiRecenti = New System.Windows.Forms.Button()
        Me.chkCreaCartellaDS = New System.Windows.Forms.CheckBox()
        Me.btnRimuoviAssociazioneVF4 = New System.Windows.Forms.Button()
        Me.btnCreaAssociazioneVF4 = New System.Windows.Forms.Button()
        Me.txtIncremento = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkShowTooltip = New System.Windows.Forms.CheckBox()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelVisualizzazione = New System.Windows.Forms.Panel()
        Me.chkDisabilitaAeroGlass = New System.Windows.Forms.CheckBox()
        Me.chkMostraAvvertimentoVersione = New System.Windows.Forms.CheckBox()
        Me.btnFontDefault = New System.Windows.Forms.Button()
        Me.chkRidimensionaFinestre = New System.Windows.Forms.CheckBox()
        Me.btnSfogliaFont = New System.Windows.Forms.Button()
        Me.lblFont = New System.Windows.Forms.Label()
        Me.txtFont = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelBackup = New System.Windows.Forms.Panel()
        Me.chkEseguiBackupUnaVoltaAlGiorno = New System.Windows.Forms.CheckBox()
        Me.btnDefaultPercorsoBackup = New System.Windows.Forms.Button()
        Me.btnSfogliaPercorsoBackup = New System.Windows.Forms.Button()
        Me.lblPercorsoBackup = New System.Windows.Forms.Label()
        Me.txtPercorsoBackup = New System.Windows.Forms.TextBox()
        Me.chkEseguiBackup = New System.Windows.Forms.CheckBox()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelStampa = New System.Windows.Forms.Panel()
        Me.rbtProgrammaSelezionato = New System.Windows.Forms.RadioButton()
        Me.rbtProgrammaPredefinito = New System.Windows.Forms.RadioButton()
        Me.btnSfogliaProgrammaSelezionato = New System.Windows.Forms.Button()
        Me.txtProgrammaSelezionato = New System.Windows.Forms.TextBox()
        Me.chkVisualizzaFileStampa = New System.Windows.Forms.CheckBox()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelNorme = New System.Windows.Forms.Panel()
        Me.lblParametri = New System.Windows.Forms.Label()
        Me.txtParametriNorme = New System.Windows.Forms.TextBox()
        Me.btnSfogliaApplicazioneNorme = New System.Windows.Forms.Button()
        Me.lblApplicazione = New System.Windows.Forms.Label()
        Me.txtApplicazioneNorme = New System.Windows.Forms.TextBox()
        Me.chkCollegamentoNorme = New System.Windows.Forms.CheckBox()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelAnalisiRischi = New System.Windows.Forms.Panel()
        Me.btnColoreAr = New System.Windows.Forms.Button()
        Me.btnArColoreEDefault = New System.Windows.Forms.Button()
        Me.btnSfogliaColoreAr = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbtARStatoValutato = New System.Windows.Forms.RadioButton()
        Me.rbtARRichiediUtente = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbtARNessunaAzione = New System.Windows.Forms.RadioButton()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelFascicoloTecnico = New System.Windows.Forms.Panel()
        Me.btnColoreFt = New System.Windows.Forms.Button()
        Me.btnFtColoreEDefault = New System.Windows.Forms.Button()
        Me.btnSfogliaColoreFt = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.rbtProgrammaSelezionatoImmagini = New System.Windows.Forms.RadioButton()
        Me.rbtProgrammaPredefinitoImmagini = New System.Windows.Forms.RadioButton()
        Me.btnSfogliaProgrammaSelezionatoImmagini = New System.Windows.Forms.Button()
        Me.txtProgrammaSelezionatoImmagini = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelPercorsi = New System.Windows.Forms.Panel()
        Me.btnDefaultPercorsoDocumentazione = New System.Windows.Forms.Button()
        Me.btnSfogliaPercorsoDocumentazione = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPercorsoDocumentazione = New System.Windows.Forms.TextBox()
        Me.btnDefaultPercorsoModuliValutativi = New System.Windows.Forms.Button()
        Me.btnSfogliaPercorsoModuliValutativi = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPercorsoModuliValutativi = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblParametriProgrammaEsterno = New System.Windows.Forms.Label()
        Me.txtParametriProgrammaEsterno = New System.Windows.Forms.TextBox()
        Me.btnSfogliaApplicazioneProgrammaEsterno = New System.Windows.Forms.Button()
        Me.lblApplicazioneProgrammaEsterno = New System.Windows.Forms.Label()
        Me.txtApplicazioneProgrammaEsterno = New System.Windows.Forms.TextBox()
        Me.chkProgrammaEsterno = New System.Windows.Forms.CheckBox()
        Me.utcPreferenze = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.FontDialog = New System.Windows.Forms.FontDialog()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.PanelGenerale.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelVisualizzazione.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelBackup.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.PanelStampa.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.PanelNorme.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.PanelAnalisiRischi.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.PanelFascicoloTecnico.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.PanelPercorsi.SuspendLayout()
        Me.UltraTabPageControl10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.utcPreferenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcPreferenze.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.PanelGenerale)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 43)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(382, 178)
        '
        'PanelGenerale
        '
        Me.PanelGenerale.Controls.Add(Me.btnEliminaElencoDocumentiRecenti)
        Me.PanelGenerale.Controls.Add(Me.chkCreaCartellaDS)
        Me.PanelGenerale.Controls.Add(Me.btnRimuoviAssociazioneVF4)
        Me.PanelGenerale.Controls.Add(Me.btnCreaAssociazioneVF4)
        Me.PanelGenerale.Controls.Add(Me.txtIncremento)
        Me.PanelGenerale.Controls.Add(Me.Label6)
        Me.PanelGenerale.Controls.Add(Me.chkShowTooltip)
        Me.PanelGenerale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelGenerale.Location = New System.Drawing.Point(0, 0)
        Me.PanelGenerale.Name = "PanelGenerale"
        Me.PanelGenerale.Size = New System.Drawing.Size(382, 178)
        Me.PanelGenerale.TabIndex = 2
        '
        'btnEliminaElencoDocumentiRecenti
        '
        Me.btnEliminaElencoDocumentiRecenti.Location = New System.Drawing.Point(16, 144)
        Me.btnEliminaElencoDocumentiRecenti.Name = "btnEliminaElencoDocumentiRecenti"
        Me.btnEliminaElencoDocumentiRecenti.Size = New System.Drawing.Size(352, 24)
        Me.btnEliminaElencoDocumentiRecenti.TabIndex = 10
        Me.btnEliminaElencoDocumentiRecenti.Text = "Elimina elenco Documenti Recenti"
        '
        'chkCreaCartellaDS
        '
        Me.chkCreaCartellaDS.Location = New System.Drawing.Point(16, 40)
        Me.chkCreaCartellaDS.Name = "chkCreaCartellaDS"
        Me.chkCreaCartellaDS.Size = New System.Drawing.Size(352, 32)
        Me.chkCreaCartellaDS.TabIndex = 5
        Me.chkCreaCartellaDS.Text = "Crea automaticamente la cartella documenti (nomefile_ds) per ogni nuovo documento vf5"
        '
        'btnRimuoviAssociazioneVF4
        '
        Me.btnRimuoviAssociazioneVF4.Location = New System.Drawing.Point(200, 112)
        Me.btnRimuoviAssociazioneVF4.Name = "btnRimuoviAssociazioneVF4"
        Me.btnRimuoviAssociazioneVF4.Size = New System.Drawing.Size(168, 24)
        Me.btnRimuoviAssociazioneVF4.TabIndex = 9
        Me.btnRimuoviAssociazioneVF4.Text = "Rimuovi associazione file vf5"
        Me.btnRimuoviAssociazioneVF4.Visible = False
        '
        'btnCreaAssociazioneVF4
        '
        Me.btnCreaAssociazioneVF4.Location = New System.Drawing.Point(16, 112)
        Me.btnCreaAssociazioneVF4.Name = "btnCreaAssociazioneVF4"
        Me.btnCreaAssociazioneVF4.Size = New System.Drawing.Size(168, 24)
        Me.btnCreaAssociazioneVF4.TabIndex = 8
        Me.btnCreaAssociazioneVF4.Text = "Crea associazione file vf5"
        Me.btnCreaAssociazioneVF4.Visible = False
        '
        'txtIncremento
        '
        Me.txtIncremento.Location = New System.Drawing.Point(168, 80)
        Me.txtIncremento.Name = "txtIncremento"
        Me.txtIncremento.Size = New System.Drawing.Size(48, 20)
        Me.txtIncremento.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Incremento di default ordine"
        '
        'chkShowTooltip
        '
        Me.chkShowTooltip.Location = New System.Drawing.Point(16, 16)
        Me.chkShowTooltip.Name = "chkShowTooltip"
        Me.chkShowTooltip.Size = New System.Drawing.Size(352, 24)
        Me.chkShowTooltip.TabIndex = 4
        Me.chkShowTooltip.Text = "Mostra la finestra suggerimenti all'avvio"
        Me.chkShowTooltip.Visible = False
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelVisualizzazione)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(382, 178)
        '
        'PanelVisualizzazione
        '
        Me.PanelVisualizzazione.Controls.Add(Me.chkDisabilitaAeroGlass)
        Me.PanelVisualizzazione.Controls.Add(Me.chkMostraAvvertimentoVersione)
        Me.PanelVisualizzazione.Controls.Add(Me.btnFontDefault)
        Me.PanelVisualizzazione.Controls.Add(Me.chkRidimensionaFinestre)
        Me.PanelVisualizzazione.Controls.Add(Me.btnSfogliaFont)
        Me.PanelVisualizzazione.Controls.Add(Me.lblFont)
        Me.PanelVisualizzazione.Controls.Add(Me.txtFont)
        Me.PanelVisualizzazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVisualizzazione.Location = New System.Drawing.Point(0, 0)
        Me.PanelVisualizzazione.Name = "PanelVisualizzazione"
        Me.PanelVisualizzazione.Size = New System.Drawing.Size(382, 178)
        Me.PanelVisualizzazione.TabIndex = 0
        '
        'chkDisabilitaAeroGlass
        '
        Me.chkDisabilitaAeroGlass.Location = New System.Drawing.Point(16, 144)
        Me.chkDisabilitaAeroGlass.Name = "chkDisabilitaAeroGlass"
        Me.chkDisabilitaAeroGlass.Size = New System.Drawing.Size(352, 24)
        Me.chkDisabilitaAeroGlass.TabIndex = 7
        Me.chkDisabilitaAeroGlass.Text = "Disabilita interfaccia Aero Glass all'avvio"
        '
        'chkMostraAvvertimentoVersione
        '
        Me.chkMostraAvvertimentoVersione.Location = New System.Drawing.Point(16, 104)
        Me.chkMostraAvvertimentoVersione.Name = "chkMostraAvvertimentoVersione"
        Me.chkMostraAvvertimentoVersione.Size = New System.Drawing.Size(352, 32)
        Me.chkMostraAvvertimentoVersione.TabIndex = 6
        Me.chkMostraAvvertimentoVersione.Text = "Mostra avvertimento all'apertura se il file vf5 non è stato creato con l'ultima versione del motore di valutazione"
        '
        'btnFontDefault
        '
        Me.btnFontDefault.Location = New System.Drawing.Point(304, 32)
        Me.btnFontDefault.Name = "btnFontDefault"
        Me.btnFontDefault.Size = New System.Drawing.Size(64, 23)
        Me.btnFontDefault.TabIndex = 20
        Me.btnFontDefault.Text = "Default"
        '
        'chkRidimensionaFinestre
        '
        Me.chkRidimensionaFinestre.Location = New System.Drawing.Point(16, 72)
        Me.chkRidimensionaFinestre.Name = "chkRidimensionaFinestre"
        Me.chkRidimensionaFinestre.Size = New System.Drawing.Size(352, 24)
        Me.chkRidimensionaFinestre.TabIndex = 5
        Me.chkRidimensionaFinestre.Text = "Ridimensiona le finestre automaticamente"
        '
        'btnSfogliaFont
        '
        Me.btnSfogliaFont.Location = New System.Drawing.Point(248, 32)
        Me.btnSfogliaFont.Name = "btnSfogliaFont"
        Me.btnSfogliaFont.Size = New System.Drawing.Size(48, 23)
        Me.btnSfogliaFont.TabIndex = 2
        Me.btnSfogliaFont.Text = "..."
        '
        'lblFont
        '
        Me.lblFont.Location = New System.Drawing.Point(16, 16)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(352, 16)
        Me.lblFont.TabIndex = 1
        Me.lblFont.Text = "Carattere e Dimensione"
        '
        'txtFont
        '
        Me.txtFont.BackColor = System.Drawing.Color.White
        Me.txtFont.Location = New System.Drawing.Point(16, 32)
        Me.txtFont.Name = "txtFont"
        Me.txtFont.ReadOnly = True
        Me.txtFont.Size = New System.Drawing.Size(224, 20)
        Me.txtFont.TabIndex = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.PanelBackup)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(382, 178)
        '
        'PanelBackup
        '
        Me.PanelBackup.Controls.Add(Me.chkEseguiBackupUnaVoltaAlGiorno)
        Me.PanelBackup.Controls.Add(Me.btnDefaultPercorsoBackup)
        Me.PanelBackup.Controls.Add(Me.btnSfogliaPercorsoBackup)
        Me.PanelBackup.Controls.Add(Me.lblPercorsoBackup)
        Me.PanelBackup.Controls.Add(Me.txtPercorsoBackup)
        Me.PanelBackup.Controls.Add(Me.chkEseguiBackup)
        Me.PanelBackup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBackup.Location = New System.Drawing.Point(0, 0)
        Me.PanelBackup.Name = "PanelBackup"
        Me.PanelBackup.Size = New System.Drawing.Size(382, 178)
        Me.PanelBackup.TabIndex = 1
        '
        'chkEseguiBackupUnaVoltaAlGiorno
        '
        Me.chkEseguiBackupUnaVoltaAlGiorno.Location = New System.Drawing.Point(40, 144)
        Me.chkEseguiBackupUnaVoltaAlGiorno.Name = "chkEseguiBackupUnaVoltaAlGiorno"
        Me.chkEseguiBackupUnaVoltaAlGiorno.Size = New System.Drawing.Size(328, 24)
        Me.chkEseguiBackupUnaVoltaAlGiorno.TabIndex = 17
        Me.chkEseguiBackupUnaVoltaAlGiorno.Text = "Esegui il backup di ogni singolo file vf5 una volta al giorno"
        '
        'btnDefaultPercorsoBackup
        '
        Me.btnDefaultPercorsoBackup.Location = New System.Drawing.Point(208, 104)
        Me.btnDefaultPercorsoBackup.Name = "btnDefaultPercorsoBackup"
        Me.btnDefaultPercorsoBackup.Size = New System.Drawing.Size(72, 23)
        Me.btnDefaultPercorsoBackup.TabIndex = 16
        Me.btnDefaultPercorsoBackup.Text = "Default"
        '
        'btnSfogliaPercorsoBackup
        '
        Me.btnSfogliaPercorsoBackup.Location = New System.Drawing.Point(296, 104)
        Me.btnSfogliaPercorsoBackup.Name = "btnSfogliaPercorsoBackup"
        Me.btnSfogliaPercorsoBackup.Size = New System.Drawing.Size(72, 23)
        Me.btnSfogliaPercorsoBackup.TabIndex = 15
        Me.btnSfogliaPercorsoBackup.Text = "Sfoglia..."
        '
        'lblPercorsoBackup
        '
        Me.lblPercorsoBackup.Location = New System.Drawing.Point(40, 56)
        Me.lblPercorsoBackup.Name = "lblPercorsoBackup"
        Me.lblPercorsoBackup.Size = New System.Drawing.Size(328, 16)
        Me.lblPercorsoBackup.TabIndex = 14
        Me.lblPercorsoBackup.Text = "Percorso Backup"
        '
        'txtPercorsoBackup
        '
        Me.txtPercorsoBackup.Location = New System.Drawing.Point(40, 72)
        Me.txtPercorsoBackup.Name = "txtPercorsoBackup"
        Me.txtPercorsoBackup.Size = New System.Drawing.Size(328, 20)
        Me.txtPercorsoBackup.TabIndex = 13
        '
        'chkEseguiBackup
        '
        Me.chkEseguiBackup.Location = New System.Drawing.Point(16, 16)
        Me.chkEseguiBackup.Name = "chkEseguiBackup"
        Me.chkEseguiBackup.Size = New System.Drawing.Size(352, 24)
        Me.chkEseguiBackup.TabIndex = 12
        Me.chkEseguiBackup.Text = "Esegui backup del file vf5 all'apertura"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.PanelStampa)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(382, 178)
        '
        'PanelStampa
        '
        Me.PanelStampa.Controls.Add(Me.rbtProgrammaSelezionato)
        Me.PanelStampa.Controls.Add(Me.rbtProgrammaPredefinito)
        Me.PanelStampa.Controls.Add(Me.btnSfogliaProgrammaSelezionato)
        Me.PanelStampa.Controls.Add(Me.txtProgrammaSelezionato)
        Me.PanelStampa.Controls.Add(Me.chkVisualizzaFileStampa)
        Me.PanelStampa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelStampa.Location = New System.Drawing.Point(0, 0)
        Me.PanelStampa.Name = "PanelStampa"
        Me.PanelStampa.Size = New System.Drawing.Size(382, 178)
        Me.PanelStampa.TabIndex = 2
        '
        'rbtProgrammaSelezionato
        '
        Me.rbtProgrammaSelezionato.Location = New System.Drawing.Point(40, 77)
        Me.rbtProgrammaSelezionato.Name = "rbtProgrammaSelezionato"
        Me.rbtProgrammaSelezionato.Size = New System.Drawing.Size(328, 24)
        Me.rbtProgrammaSelezionato.TabIndex = 23
        Me.rbtProgrammaSelezionato.Text = "Utilizza il programma selezionato"
        '
        'rbtProgrammaPredefinito
        '
        Me.rbtProgrammaPredefinito.Location = New System.Drawing.Point(40, 48)
        Me.rbtProgrammaPredefinito.Name = "rbtProgrammaPredefinito"
        Me.rbtProgrammaPredefinito.Size = New System.Drawing.Size(328, 24)
        Me.rbtProgrammaPredefinito.TabIndex = 22
        Me.rbtProgrammaPredefinito.Text = "Utilizza il programma predefinito"
        '
        'btnSfogliaProgrammaSelezionato
        '
        Me.btnSfogliaProgrammaSelezionato.Location = New System.Drawing.Point(296, 136)
        Me.btnSfogliaProgrammaSelezionato.Name = "btnSfogliaProgrammaSelezionato"
        Me.btnSfogliaProgrammaSelezionato.Size = New System.Drawing.Size(72, 23)
        Me.btnSfogliaProgrammaSelezionato.TabIndex = 20
        Me.btnSfogliaProgrammaSelezionato.Text = "Sfoglia..."
        '
        'txtProgrammaSelezionato
        '
        Me.txtProgrammaSelezionato.Location = New System.Drawing.Point(40, 104)
        Me.txtProgrammaSelezionato.Name = "txtProgrammaSelezionato"
        Me.txtProgrammaSelezionato.Size = New System.Drawing.Size(328, 20)
        Me.txtProgrammaSelezionato.TabIndex = 18
        '
        'chkVisualizzaFileStampa
        '
        Me.chkVisualizzaFileStampa.Location = New System.Drawing.Point(16, 16)
        Me.chkVisualizzaFileStampa.Name = "chkVisualizzaFileStampa"
        Me.chkVisualizzaFileStampa.Size = New System.Drawing.Size(352, 24)
        Me.chkVisualizzaFileStampa.TabIndex = 17
        Me.chkVisualizzaFileStampa.Text = "Visualizza il file generato al termine della stampa"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.PanelNorme)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(382, 178)
        '
        'PanelNorme
        '
        Me.PanelNorme.Controls.Add(Me.lblParametri)
        Me.PanelNorme.Controls.Add(Me.txtParametriNorme)
        Me.PanelNorme.Controls.Add(Me.btnSfogliaApplicazioneNorme)
        Me.PanelNorme.Controls.Add(Me.lblApplicazione)
        Me.PanelNorme.Controls.Add(Me.txtApplicazioneNorme)
        Me.PanelNorme.Controls.Add(Me.chkCollegamentoNorme)
        Me.PanelNorme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNorme.Location = New System.Drawing.Point(0, 0)
        Me.PanelNorme.Name = "PanelNorme"
        Me.PanelNorme.Size = New System.Drawing.Size(382, 178)
        Me.PanelNorme.TabIndex = 3
        '
        'lblParametri
        '
        Me.lblParametri.Location = New System.Drawing.Point(40, 104)
        Me.lblParametri.Name = "lblParametri"
        Me.lblParametri.Size = New System.Drawing.Size(328, 16)
        Me.lblParametri.TabIndex = 11
        Me.lblParametri.Text = "Parametri"
        '
        'txtParametriNorme
        '
        Me.txtParametriNorme.Location = New System.Drawing.Point(40, 120)
        Me.txtParametriNorme.Name = "txtParametriNorme"
        Me.txtParametriNorme.Size = New System.Drawing.Size(328, 20)
        Me.txtParametriNorme.TabIndex = 10
        '
        'btnSfogliaApplicazioneNorme
        '
        Me.btnSfogliaApplicazioneNorme.Location = New System.Drawing.Point(304, 72)
        Me.btnSfogliaApplicazioneNorme.Name = "btnSfogliaApplicazioneNorme"
        Me.btnSfogliaApplicazioneNorme.Size = New System.Drawing.Size(64, 23)
        Me.btnSfogliaApplicazioneNorme.TabIndex = 9
        Me.btnSfogliaApplicazioneNorme.Text = "Sfoglia..."
        '
        'lblApplicazione
        '
        Me.lblApplicazione.Location = New System.Drawing.Point(40, 56)
        Me.lblApplicazione.Name = "lblApplicazione"
        Me.lblApplicazione.Size = New System.Drawing.Size(328, 16)
        Me.lblApplicazione.TabIndex = 8
        Me.lblApplicazione.Text = "Applicazione"
        '
        'txtApplicazioneNorme
        '
        Me.txtApplicazioneNorme.Location = New System.Drawing.Point(40, 72)
        Me.txtApplicazioneNorme.Name = "txtApplicazioneNorme"
        Me.txtApplicazioneNorme.Size = New System.Drawing.Size(256, 20)
        Me.txtApplicazioneNorme.TabIndex = 7
        '
        'chkCollegamentoNorme
        '
        Me.chkCollegamentoNorme.Location = New System.Drawing.Point(16, 16)
        Me.chkCollegamentoNorme.Name = "chkCollegamentoNorme"
        Me.chkCollegamentoNorme.Size = New System.Drawing.Size(352, 24)
        Me.chkCollegamentoNorme.TabIndex = 6
        Me.chkCollegamentoNorme.Text = "Collegamento Norme"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.PanelAnalisiRischi)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(382, 178)
        '
        'PanelAnalisiRischi
        '
        Me.PanelAnalisiRischi.Controls.Add(Me.btnColoreAr)
        Me.PanelAnalisiRischi.Controls.Add(Me.btnArColoreEDefault)
        Me.PanelAnalisiRischi.Controls.Add(Me.btnSfogliaColoreAr)
        Me.PanelAnalisiRischi.Controls.Add(Me.Label2)
        Me.PanelAnalisiRischi.Controls.Add(Me.rbtARStatoValutato)
        Me.PanelAnalisiRischi.Controls.Add(Me.rbtARRichiediUtente)
        Me.PanelAnalisiRischi.Controls.Add(Me.Label1)
        Me.PanelAnalisiRischi.Controls.Add(Me.rbtARNessunaAzione)
        Me.PanelAnalisiRischi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAnalisiRischi.Location = New System.Drawing.Point(0, 0)
        Me.PanelAnalisiRischi.Name = "PanelAnalisiRischi"
        Me.PanelAnalisiRischi.Size = New System.Drawing.Size(382, 178)
        Me.PanelAnalisiRischi.TabIndex = 2
        '
        'btnColoreAr
        '
        Me.btnColoreAr.Enabled = False
        Me.btnColoreAr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnColoreAr.Location = New System.Drawing.Point(16, 32)
        Me.btnColoreAr.Name = "btnColoreAr"
        Me.btnColoreAr.Size = New System.Drawing.Size(216, 24)
        Me.btnColoreAr.TabIndex = 19
        '
        'btnArColoreEDefault
        '
        Me.btnArColoreEDefault.Location = New System.Drawing.Point(304, 32)
        Me.btnArColoreEDefault.Name = "btnArColoreEDefault"
        Me.btnArColoreEDefault.Size = New System.Drawing.Size(64, 23)
        Me.btnArColoreEDefault.TabIndex = 18
        Me.btnArColoreEDefault.Text = "Default"
        '
        'btnSfogliaColoreAr
        '
        Me.btnSfogliaColoreAr.Location = New System.Drawing.Point(248, 32)
        Me.btnSfogliaColoreAr.Name = "btnSfogliaColoreAr"
        Me.btnSfogliaColoreAr.Size = New System.Drawing.Size(48, 23)
        Me.btnSfogliaColoreAr.TabIndex = 17
        Me.btnSfogliaColoreAr.Text = "..."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Colore Etichette Analisi dei Rischi"
        '
        'rbtARStatoValutato
        '
        Me.rbtARStatoValutato.Location = New System.Drawing.Point(24, 144)
        Me.rbtARStatoValutato.Name = "rbtARStatoValutato"
        Me.rbtARStatoValutato.Size = New System.Drawing.Size(352, 24)
        Me.rbtARStatoValutato.TabIndex = 11
        Me.rbtARStatoValutato.Text = "Imposta lo stato del comma Valutato"
        '
        'rbtARRichiediUtente
        '
        Me.rbtARRichiediUtente.Location = New System.Drawing.Point(24, 120)
        Me.rbtARRichiediUtente.Name = "rbtARRichiediUtente"
        Me.rbtARRichiediUtente.Size = New System.Drawing.Size(352, 24)
        Me.rbtARRichiediUtente.TabIndex = 9
        Me.rbtARRichiediUtente.Text = "Imposta lo stato del comma Da Completare se non già Valutato"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 23)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Al termine della Valutazione Assistita imposta lo stato del comma:"
        '
        'rbtARNessunaAzione
        '
        Me.rbtARNessunaAzione.Location = New System.Drawing.Point(24, 96)
        Me.rbtARNessunaAzione.Name = "rbtARNessunaAzione"
        Me.rbtARNessunaAzione.Size = New System.Drawing.Size(352, 24)
        Me.rbtARNessunaAzione.TabIndex = 7
        Me.rbtARNessunaAzione.Text = "Nessuna Azione"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.PanelFascicoloTecnico)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(382, 178)
        '
        'PanelFascicoloTecnico
        '
        Me.PanelFascicoloTecnico.Controls.Add(Me.btnColoreFt)
        Me.PanelFascicoloTecnico.Controls.Add(Me.btnFtColoreEDefault)
        Me.PanelFascicoloTecnico.Controls.Add(Me.btnSfogliaColoreFt)
        Me.PanelFascicoloTecnico.Controls.Add(Me.Label3)
        Me.PanelFascicoloTecnico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFascicoloTecnico.Location = New System.Drawing.Point(0, 0)
        Me.PanelFascicoloTecnico.Name = "PanelFascicoloTecnico"
        Me.PanelFascicoloTecnico.Size = New System.Drawing.Size(382, 178)
        Me.PanelFascicoloTecnico.TabIndex = 2
        '
        'btnColoreFt
        '
        Me.btnColoreFt.Enabled = False
        Me.btnColoreFt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnColoreFt.Location = New System.Drawing.Point(16, 32)
        Me.btnColoreFt.Name = "btnColoreFt"
        Me.btnColoreFt.Size = New System.Drawing.Size(216, 24)
        Me.btnColoreFt.TabIndex = 20
        '
        'btnFtColoreEDefault
        '
        Me.btnFtColoreEDefault.Location = New System.Drawing.Point(304, 32)
        Me.btnFtColoreEDefault.Name = "btnFtColoreEDefault"
        Me.btnFtColoreEDefault.Size = New System.Drawing.Size(64, 23)
        Me.btnFtColoreEDefault.TabIndex = 19
        Me.btnFtColoreEDefault.Text = "Default"
        '
        'btnSfogliaColoreFt
        '
        Me.btnSfogliaColoreFt.Location = New System.Drawing.Point(248, 32)
        Me.btnSfogliaColoreFt.Name = "btnSfogliaColoreFt"
        Me.btnSfogliaColoreFt.Size = New System.Drawing.Size(48, 23)
        Me.btnSfogliaColoreFt.TabIndex = 17
        Me.btnSfogliaColoreFt.Text = "..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Colore Etichette Fascicolo Tecnico"
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(382, 178)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.rbtProgrammaSelezionatoImmagini)
        Me.PanelImmagini.Controls.Add(Me.rbtProgrammaPredefinitoImmagini)
        Me.PanelImmagini.Controls.Add(Me.btnSfogliaProgrammaSelezionatoImmagini)
        Me.PanelImmagini.Controls.Add(Me.txtProgrammaSelezionatoImmagini)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(382, 178)
        Me.PanelImmagini.TabIndex = 3
        '
        'rbtProgrammaSelezionatoImmagini
        '
        Me.rbtProgrammaSelezionatoImmagini.Location = New System.Drawing.Point(32, 64)
        Me.rbtProgrammaSelezionatoImmagini.Name = "rbtProgrammaSelezionatoImmagini"
        Me.rbtProgrammaSelezionatoImmagini.Size = New System.Drawing.Size(328, 24)
        Me.rbtProgrammaSelezionatoImmagini.TabIndex = 23
        Me.rbtProgrammaSelezionatoImmagini.Text = "Apri le immagini utilizzando il programma selezionato"
        '
        'rbtProgrammaPredefinitoImmagini
        '
        Me.rbtProgrammaPredefinitoImmagini.Location = New System.Drawing.Point(32, 32)
        Me.rbtProgrammaPredefinitoImmagini.Name = "rbtProgrammaPredefinitoImmagini"
        Me.rbtProgrammaPredefinitoImmagini.Size = New System.Drawing.Size(328, 24)
        Me.rbtProgrammaPredefinitoImmagini.TabIndex = 22
        Me.rbtProgrammaPredefinitoImmagini.Text = "Apri le immagini utilizzando il programma predefinito"
        '
        'btnSfogliaProgrammaSelezionatoImmagini
        '
        Me.btnSfogliaProgrammaSelezionatoImmagini.Location = New System.Drawing.Point(288, 120)
        Me.btnSfogliaProgrammaSelezionatoImmagini.Name = "btnSfogliaProgrammaSelezionatoImmagini"
        Me.btnSfogliaProgrammaSelezionatoImmagini.Size = New System.Drawing.Size(72, 23)
        Me.btnSfogliaProgrammaSelezionatoImmagini.TabIndex = 20
        Me.btnSfogliaProgrammaSelezionatoImmagini.Text = "Sfoglia..."
        '
        'txtProgrammaSelezionatoImmagini
        '
        Me.txtProgrammaSelezionatoImmagini.Location = New System.Drawing.Point(32, 88)
        Me.txtProgrammaSelezionatoImmagini.Name = "txtProgrammaSelezionatoImmagini"
        Me.txtProgrammaSelezionatoImmagini.Size = New System.Drawing.Size(328, 20)
        Me.txtProgrammaSelezionatoImmagini.TabIndex = 18
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.PanelPercorsi)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(382, 178)
        '
        'PanelPercorsi
        '
        Me.PanelPercorsi.Controls.Add(Me.btnDefaultPercorsoDocumentazione)
        Me.PanelPercorsi.Controls.Add(Me.btnSfogliaPercorsoDocumentazione)
        Me.PanelPercorsi.Controls.Add(Me.Label9)
        Me.PanelPercorsi.Controls.Add(Me.txtPercorsoDocumentazione)
        Me.PanelPercorsi.Controls.Add(Me.btnDefaultPercorsoModuliValutativi)
        Me.PanelPercorsi.Controls.Add(Me.btnSfogliaPercorsoModuliValutativi)
        Me.PanelPercorsi.Controls.Add(Me.Label8)
        Me.PanelPercorsi.Controls.Add(Me.txtPercorsoModuliValutativi)
        Me.PanelPercorsi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPercorsi.Location = New System.Drawing.Point(0, 0)
        Me.PanelPercorsi.Name = "PanelPercorsi"
        Me.PanelPercorsi.Size = New System.Drawing.Size(382, 178)
        Me.PanelPercorsi.TabIndex = 3
        '
        'btnDefaultPercorsoDocumentazione
        '
        Me.btnDefaultPercorsoDocumentazione.Location = New System.Drawing.Point(304, 144)
        Me.btnDefaultPercorsoDocumentazione.Name = "btnDefaultPercorsoDocumentazione"
        Me.btnDefaultPercorsoDocumentazione.Size = New System.Drawing.Size(64, 23)
        Me.btnDefaultPercorsoDocumentazione.TabIndex = 27
        Me.btnDefaultPercorsoDocumentazione.Text = "Default"
        '
        'btnSfogliaPercorsoDocumentazione
        '
        Me.btnSfogliaPercorsoDocumentazione.Location = New System.Drawing.Point(232, 144)
        Me.btnSfogliaPercorsoDocumentazione.Name = "btnSfogliaPercorsoDocumentazione"
        Me.btnSfogliaPercorsoDocumentazione.Size = New System.Drawing.Size(64, 23)
        Me.btnSfogliaPercorsoDocumentazione.TabIndex = 26
        Me.btnSfogliaPercorsoDocumentazione.Text = "Sfoglia..."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(352, 16)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Percorso documentazione"
        '
        'txtPercorsoDocumentazione
        '
        Me.txtPercorsoDocumentazione.Location = New System.Drawing.Point(16, 120)
        Me.txtPercorsoDocumentazione.Name = "txtPercorsoDocumentazione"
        Me.txtPercorsoDocumentazione.Size = New System.Drawing.Size(352, 20)
        Me.txtPercorsoDocumentazione.TabIndex = 24
        '
        'btnDefaultPercorsoModuliValutativi
        '
        Me.btnDefaultPercorsoModuliValutativi.Location = New System.Drawing.Point(304, 56)
        Me.btnDefaultPercorsoModuliValutativi.Name = "btnDefaultPercorsoModuliValutativi"
        Me.btnDefaultPercorsoModuliValutativi.Size = New System.Drawing.Size(64, 23)
        Me.btnDefaultPercorsoModuliValutativi.TabIndex = 23
        Me.btnDefaultPercorsoModuliValutativi.Text = "Default"
        '
        'btnSfogliaPercorsoModuliValutativi
        '
        Me.btnSfogliaPercorsoModuliValutativi.Location = New System.Drawing.Point(232, 56)
        Me.btnSfogliaPercorsoModuliValutativi.Name = "btnSfogliaPercorsoModuliValutativi"
        Me.btnSfogliaPercorsoModuliValutativi.Size = New System.Drawing.Size(64, 23)
        Me.btnSfogliaPercorsoModuliValutativi.TabIndex = 22
        Me.btnSfogliaPercorsoModuliValutativi.Text = "Sfoglia..."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(352, 16)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Percorso moduli di valutazione"
        '
        'txtPercorsoModuliValutativi
        '
        Me.txtPercorsoModuliValutativi.Location = New System.Drawing.Point(16, 32)
        Me.txtPercorsoModuliValutativi.Name = "txtPercorsoModuliValutativi"
        Me.txtPercorsoModuliValutativi.Size = New System.Drawing.Size(352, 20)
        Me.txtPercorsoModuliValutativi.TabIndex = 20
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(382, 178)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblParametriProgrammaEsterno)
        Me.Panel1.Controls.Add(Me.txtParametriProgrammaEsterno)
        Me.Panel1.Controls.Add(Me.btnSfogliaApplicazioneProgrammaEsterno)
        Me.Panel1.Controls.Add(Me.lblApplicazioneProgrammaEsterno)
        Me.Panel1.Controls.Add(Me.txtApplicazioneProgrammaEsterno)
        Me.Panel1.Controls.Add(Me.chkProgrammaEsterno)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 178)
        Me.Panel1.TabIndex = 4
        '
        'lblParametriProgrammaEsterno
        '
        Me.lblParametriProgrammaEsterno.Location = New System.Drawing.Point(40, 104)
        Me.lblParametriProgrammaEsterno.Name = "lblParametriProgrammaEsterno"
        Me.lblParametriProgrammaEsterno.Size = New System.Drawing.Size(328, 16)
        Me.lblParametriProgrammaEsterno.TabIndex = 11
        Me.lblParametriProgrammaEsterno.Text = "Parametri"
        Me.lblParametriProgrammaEsterno.Visible = False
        '
        'txtParametriProgrammaEsterno
        '
        Me.txtParametriProgrammaEsterno.Location = New System.Drawing.Point(40, 120)
        Me.txtParametriProgrammaEsterno.Name = "txtParametriProgrammaEsterno"
        Me.txtParametriProgrammaEsterno.Size = New System.Drawing.Size(328, 20)
        Me.txtParametriProgrammaEsterno.TabIndex = 10
        Me.txtParametriProgrammaEsterno.Visible = False
        '
        'btnSfogliaApplicazioneProgrammaEsterno
        '
        Me.btnSfogliaApplicazioneProgrammaEsterno.Location = New System.Drawing.Point(304, 72)
        Me.btnSfogliaApplicazioneProgrammaEsterno.Name = "btnSfogliaApplicazioneProgrammaEsterno"
        Me.btnSfogliaApplicazioneProgrammaEsterno.Size = New System.Drawing.Size(64, 23)
        Me.btnSfogliaApplicazioneProgrammaEsterno.TabIndex = 9
        Me.btnSfogliaApplicazioneProgrammaEsterno.Text = "Sfoglia..."
        '
        'lblApplicazioneProgrammaEsterno
        '
        Me.lblApplicazioneProgrammaEsterno.Location = New System.Drawing.Point(40, 56)
        Me.lblApplicazioneProgrammaEsterno.Name = "lblApplicazioneProgrammaEsterno"
        Me.lblApplicazioneProgrammaEsterno.Size = New System.Drawing.Size(328, 16)
        Me.lblApplicazioneProgrammaEsterno.TabIndex = 8
        Me.lblApplicazioneProgrammaEsterno.Text = "Percorso"
        '
        'txtApplicazioneProgrammaEsterno
        '
        Me.txtApplicazioneProgrammaEsterno.Location = New System.Drawing.Point(40, 72)
        Me.txtApplicazioneProgrammaEsterno.Name = "txtApplicazioneProgrammaEsterno"
        Me.txtApplicazioneProgrammaEsterno.Size = New System.Drawing.Size(256, 20)
        Me.txtApplicazioneProgrammaEsterno.TabIndex = 7
        '
        'chkProgrammaEsterno
        '
        Me.chkProgrammaEsterno.Location = New System.Drawing.Point(16, 16)
        Me.chkProgrammaEsterno.Name = "chkProgrammaEsterno"
        Me.chkProgrammaEsterno.Size = New System.Drawing.Size(352, 24)
        Me.chkProgrammaEsterno.TabIndex = 6
        Me.chkProgrammaEsterno.Text = "Guida Manuale Istruzioni"
        '
        'utcPreferenze
        '
        Me.utcPreferenze.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl1)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl2)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl3)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl4)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl5)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl6)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl7)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl8)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl9)
        Me.utcPreferenze.Controls.Add(Me.UltraTabPageControl10)
        Me.utcPreferenze.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcPreferenze.Location = New System.Drawing.Point(0, 0)
        Me.utcPreferenze.Name = "utcPreferenze"
        Me.utcPreferenze.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcPreferenze.Size = New System.Drawing.Size(386, 224)
        Me.utcPreferenze.TabIndex = 4
        Me.utcPreferenze.TabLayoutStyle = CType(8, Infragistics.Win.UltraWinTabs.TabLayoutStyle)
        UltraTab1.TabPage = Me.UltraTabPageControl6
        UltraTab1.Text = "Generale"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Visualizzazione"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "BackUp"
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Stampa"
        UltraTab5.TabPage = Me.UltraTabPageControl7
        UltraTab5.Text = "Norme"
        UltraTab6.TabPage = Me.UltraTabPageControl4
        UltraTab6.Text = "Analisi dei Rischi"
        UltraTab7.TabPage = Me.UltraTabPageControl5
        UltraTab7.Text = "Fascicolo Tecnico"
        UltraTab8.TabPage = Me.UltraTabPageControl9
        UltraTab8.Text = "Immagini"
        UltraTab9.TabPage = Me.UltraTabPageControl8
        UltraTab9.Text = "Percorsi"
        UltraTab10.TabPage = Me.UltraTabPageControl10
        UltraTab10.Text = "Guida M.I."
        Me.utcPreferenze.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9, UltraTab10})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(382, 178)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnReset)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 224)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(386, 48)
        Me.PanelBottom.TabIndex = 5
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset.Location = New System.Drawing.Point(128, 12)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(72, 24)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "Default..."
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(304, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(72, 24)
        Me.btnAnnulla.TabIndex = 1
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(216, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(72, 24)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'FrmPreferenze
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(386, 272)
        Me.Controls.Add(Me.utcPreferenze)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPreferenze"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferenze"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.PanelGenerale.ResumeLayout(False)
        Me.PanelGenerale.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelVisualizzazione.ResumeLayout(False)
        Me.PanelVisualizzazione.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelBackup.ResumeLayout(False)
        Me.PanelBackup.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.PanelStampa.ResumeLayout(False)
        Me.PanelStampa.PerformLayout()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.PanelNorme.ResumeLayout(False)
        Me.PanelNorme.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.PanelAnalisiRischi.ResumeLayout(False)
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.PanelFascicoloTecnico.ResumeLayout(False)
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.PanelPercorsi.ResumeLayout(False)
        Me.PanelPercorsi.PerformLayout()
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.utcPreferenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcPreferenze.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
