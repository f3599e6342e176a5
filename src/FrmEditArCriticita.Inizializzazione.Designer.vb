Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditArCriticita))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pericoli", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perCodice")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("perDescrizione")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Evitabilita", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("eviCodice")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("eviDescrizione")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Gravita", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("graCodice")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("graDescrizione")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Probabilita", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("proCodice")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("proDescrizione")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Frequenza", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("freCodice")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("freDescrizione")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Evitabilita", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("eviCodice")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("eviDescrizione")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Gravita", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("graCodice")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("graDescrizione")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Probabilita", -1)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("proCodice")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("proDescrizione")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Frequenza", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("freCodice")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("freDescrizione")
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelCicloDiVita = New System.Windows.Forms.Panel
        Me.Label68 = New System.Windows.Forms.Label
        Me.cboOperazioni = New System.Windows.Forms.ComboBox
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.lblFasiDiVita = New System.Windows.Forms.Label
        Me.cboFasiDiVita = New System.Windows.Forms.ComboBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelPericolo = New System.Windows.Forms.Panel
        Me.btnMoPiu = New System.Windows.Forms.Button
        Me.btnMoMeno = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.lsvModelli = New System.Windows.Forms.ListView
        Me.cboLocazionePericolo = New System.Windows.Forms.ComboBox
        Me.cboPericolo = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.btnPEPiu = New System.Windows.Forms.Button
        Me.btnPEMeno = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.lsvPersoneEsposte = New System.Windows.Forms.ListView
        Me.txtLocazionePericolo = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cboPerNo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPericolo = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelRischioIn = New System.Windows.Forms.Panel
        Me.grbFrequenza = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.btnSILPL = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtClasseIn = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PanelClasseIn = New System.Windows.Forms.Panel
        Me.in_lbl1_1415 = New System.Windows.Forms.Label
        Me.in_lbl1_1113 = New System.Windows.Forms.Label
        Me.in_lbl1_810 = New System.Windows.Forms.Label
        Me.in_lbl1_57 = New System.Windows.Forms.Label
        Me.in_lbl1_34 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.in_lbl2_1415 = New System.Windows.Forms.Label
        Me.in_lbl2_1113 = New System.Windows.Forms.Label
        Me.in_lbl2_810 = New System.Windows.Forms.Label
        Me.in_lbl2_57 = New System.Windows.Forms.Label
        Me.in_lbl2_34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.in_lbl3_1415 = New System.Windows.Forms.Label
        Me.in_lbl3_1113 = New System.Windows.Forms.Label
        Me.in_lbl3_810 = New System.Windows.Forms.Label
        Me.in_lbl3_57 = New System.Windows.Forms.Label
        Me.in_lbl3_34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.in_lbl4_1415 = New System.Windows.Forms.Label
        Me.in_lbl4_1113 = New System.Windows.Forms.Label
        Me.in_lbl4_810 = New System.Windows.Forms.Label
        Me.in_lbl4_57 = New System.Windows.Forms.Label
        Me.in_lbl4_34 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboEvitabilitaIn = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboGravitaIn = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboProbabilitaIn = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblGravita = New System.Windows.Forms.Label
        Me.cboFrequenzaIn = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtMisureDiSicurezza = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtImmagine_3 = New System.Windows.Forms.TextBox
        Me.txtImmagine_2 = New System.Windows.Forms.TextBox
        Me.txtImmagine_1 = New System.Windows.Forms.TextBox
        Me.txtImmagine3 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.btnSfoglia3 = New System.Windows.Forms.Button
        Me.cboRid3 = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtImmagine2 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.btnSfoglia2 = New System.Windows.Forms.Button
        Me.cboRid2 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtImmagine1 = New System.Windows.Forms.TextBox
        Me.lblFile = New System.Windows.Forms.Label
        Me.btnSfoglia1 = New System.Windows.Forms.Button
        Me.cboRid1 = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtIstrPitt = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.btnPTPiu = New System.Windows.Forms.Button
        Me.btnPTMeno = New System.Windows.Forms.Button
        Me.Label66 = New System.Windows.Forms.Label
        Me.lsvPittogrammi = New System.Windows.Forms.ListView
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelRischioOut = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.chkMisuraInsufficiente = New System.Windows.Forms.CheckBox
        Me.chkMisuraSufficiente = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtClasseOut = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.PanelClasseOut = New System.Windows.Forms.Panel
        Me.out_lbl1_1415 = New System.Windows.Forms.Label
        Me.out_lbl1_1113 = New System.Windows.Forms.Label
        Me.out_lbl1_810 = New System.Windows.Forms.Label
        Me.out_lbl1_57 = New System.Windows.Forms.Label
        Me.out_lbl1_34 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.out_lbl2_1415 = New System.Windows.Forms.Label
        Me.out_lbl2_1113 = New System.Windows.Forms.Label
        Me.out_lbl2_810 = New System.Windows.Forms.Label
        Me.out_lbl2_57 = New System.Windows.Forms.Label
        Me.out_lbl2_34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.out_lbl3_1415 = New System.Windows.Forms.Label
        Me.out_lbl3_1113 = New System.Windows.Forms.Label
        Me.out_lbl3_810 = New System.Windows.Forms.Label
        Me.out_lbl3_57 = New System.Windows.Forms.Label
        Me.out_lbl3_34 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.out_lbl4_1415 = New System.Windows.Forms.Label
        Me.out_lbl4_1113 = New System.Windows.Forms.Label
        Me.out_lbl4_810 = New System.Windows.Forms.Label
        Me.out_lbl4_57 = New System.Windows.Forms.Label
        Me.out_lbl4_34 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.cboEvitabilitaOut = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label59 = New System.Windows.Forms.Label
        Me.cboGravitaOut = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label60 = New System.Windows.Forms.Label
        Me.cboProbabilitaOut = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label62 = New System.Windows.Forms.Label
        Me.cboFrequenzaOut = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtCommenti = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtRischiResiduiCommento = New System.Windows.Forms.TextBox
        Me.utcEditCriticitaeAr = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.txtOrdine = New System.Windows.Forms.TextBox
        Me.lblOrdine = New System.Windows.Forms.Label
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.dsSalvataggio = New CynoRo.XSalvataggio
        Me.dsCriticita = New CynoRo.XLookUp
        Me.UltraTabPageControl6.SuspendLayout()
        Me.PanelCicloDiVita.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelPericolo.SuspendLayout()
        CType(Me.cboPerNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelRischioIn.SuspendLayout()
        Me.grbFrequenza.SuspendLayout()
        Me.PanelClasseIn.SuspendLayout()
        CType(Me.cboEvitabilitaIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGravitaIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProbabilitaIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFrequenzaIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.UltraTabPageControl10.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.PanelRischioOut.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelClasseOut.SuspendLayout()
        CType(Me.cboEvitabilitaOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGravitaOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProbabilitaOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFrequenzaOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.utcEditCriticitaeAr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditCriticitaeAr.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCriticita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.PanelCicloDiVita)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(740, 287)
        '
        'PanelCicloDiVita
        '
        Me.PanelCicloDiVita.Controls.Add(Me.Label68)
        Me.PanelCicloDiVita.Controls.Add(Me.cboOperazioni)
        Me.PanelCicloDiVita.Controls.Add(Me.txtHelp)
        Me.PanelCicloDiVita.Controls.Add(Me.lblFasiDiVita)
        Me.PanelCicloDiVita.Controls.Add(Me.cboFasiDiVita)
        Me.PanelCicloDiVita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCicloDiVita.Location = New System.Drawing.Point(0, 0)
        Me.PanelCicloDiVita.Name = "PanelCicloDiVita"
        Me.PanelCicloDiVita.Size = New System.Drawing.Size(740, 287)
        Me.PanelCicloDiVita.TabIndex = 0
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(16, 56)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(160, 16)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Operazioni della macchina:"
        '
        'cboOperazioni
        '
        Me.cboOperazioni.Location = New System.Drawing.Point(16, 72)
        Me.cboOperazioni.MaxDropDownItems = 9
        Me.cboOperazioni.Name = "cboOperazioni"
        Me.cboOperazioni.Size = New System.Drawing.Size(712, 21)
        Me.cboOperazioni.Sorted = True
        Me.cboOperazioni.TabIndex = 11
        '
        'txtHelp
        '
        Me.txtHelp.BackColor = System.Drawing.Color.White
        Me.txtHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHelp.Location = New System.Drawing.Point(16, 104)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(712, 176)
        Me.txtHelp.TabIndex = 10
        Me.txtHelp.TabStop = False
        Me.txtHelp.Text = resources.GetString("txtHelp.Text")
        '
        'lblFasiDiVita
        '
        Me.lblFasiDiVita.Location = New System.Drawing.Point(16, 8)
        Me.lblFasiDiVita.Name = "lblFasiDiVita"
        Me.lblFasiDiVita.Size = New System.Drawing.Size(160, 16)
        Me.lblFasiDiVita.TabIndex = 9
        Me.lblFasiDiVita.Text = "Fasi di vita della macchina:"
        '
        'cboFasiDiVita
        '
        Me.cboFasiDiVita.Location = New System.Drawing.Point(16, 24)
        Me.cboFasiDiVita.MaxDropDownItems = 9
        Me.cboFasiDiVita.Name = "cboFasiDiVita"
        Me.cboFasiDiVita.Size = New System.Drawing.Size(712, 21)
        Me.cboFasiDiVita.Sorted = True
        Me.cboFasiDiVita.TabIndex = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.PanelPericolo)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(740, 287)
        '
        'PanelPericolo
        '
        Me.PanelPericolo.Controls.Add(Me.btnMoPiu)
        Me.PanelPericolo.Controls.Add(Me.btnMoMeno)
        Me.PanelPericolo.Controls.Add(Me.Label48)
        Me.PanelPericolo.Controls.Add(Me.lsvModelli)
        Me.PanelPericolo.Controls.Add(Me.cboLocazionePericolo)
        Me.PanelPericolo.Controls.Add(Me.cboPericolo)
        Me.PanelPericolo.Controls.Add(Me.Label47)
        Me.PanelPericolo.Controls.Add(Me.Label31)
        Me.PanelPericolo.Controls.Add(Me.Label29)
        Me.PanelPericolo.Controls.Add(Me.Label27)
        Me.PanelPericolo.Controls.Add(Me.Label26)
        Me.PanelPericolo.Controls.Add(Me.Label25)
        Me.PanelPericolo.Controls.Add(Me.btnPEPiu)
        Me.PanelPericolo.Controls.Add(Me.btnPEMeno)
        Me.PanelPericolo.Controls.Add(Me.Label23)
        Me.PanelPericolo.Controls.Add(Me.lsvPersoneEsposte)
        Me.PanelPericolo.Controls.Add(Me.txtLocazionePericolo)
        Me.PanelPericolo.Controls.Add(Me.Label22)
        Me.PanelPericolo.Controls.Add(Me.Label21)
        Me.PanelPericolo.Controls.Add(Me.cboPerNo)
        Me.PanelPericolo.Controls.Add(Me.Label8)
        Me.PanelPericolo.Controls.Add(Me.txtPericolo)
        Me.PanelPericolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPericolo.Location = New System.Drawing.Point(0, 0)
        Me.PanelPericolo.Name = "PanelPericolo"
        Me.PanelPericolo.Size = New System.Drawing.Size(740, 287)
        Me.PanelPericolo.TabIndex = 4
        '
        'btnMoPiu
        '
        Me.btnMoPiu.Location = New System.Drawing.Point(600, 160)
        Me.btnMoPiu.Name = "btnMoPiu"
        Me.btnMoPiu.Size = New System.Drawing.Size(64, 23)
        Me.btnMoPiu.TabIndex = 52
        Me.btnMoPiu.Text = "+"
        '
        'btnMoMeno
        '
        Me.btnMoMeno.Location = New System.Drawing.Point(672, 160)
        Me.btnMoMeno.Name = "btnMoMeno"
        Me.btnMoMeno.Size = New System.Drawing.Size(64, 24)
        Me.btnMoMeno.TabIndex = 53
        Me.btnMoMeno.Text = "-"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(592, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 16)
        Me.Label48.TabIndex = 51
        Me.Label48.Text = "Modelli:"
        '
        'lsvModelli
        '
        Me.lsvModelli.FullRowSelect = True
        Me.lsvModelli.GridLines = True
        Me.lsvModelli.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvModelli.HideSelection = False
        Me.lsvModelli.Location = New System.Drawing.Point(592, 32)
        Me.lsvModelli.MultiSelect = False
        Me.lsvModelli.Name = "lsvModelli"
        Me.lsvModelli.Size = New System.Drawing.Size(144, 120)
        Me.lsvModelli.TabIndex = 50
        Me.lsvModelli.UseCompatibleStateImageBehavior = False
        Me.lsvModelli.View = System.Windows.Forms.View.Details
        '
        'cboLocazionePericolo
        '
        Me.cboLocazionePericolo.Location = New System.Drawing.Point(16, 184)
        Me.cboLocazionePericolo.MaxDropDownItems = 11
        Me.cboLocazionePericolo.Name = "cboLocazionePericolo"
        Me.cboLocazionePericolo.Size = New System.Drawing.Size(400, 21)
        Me.cboLocazionePericolo.Sorted = True
        Me.cboLocazionePericolo.TabIndex = 49
        '
        'cboPericolo
        '
        Me.cboPericolo.Location = New System.Drawing.Point(16, 32)
        Me.cboPericolo.MaxDropDownItems = 11
        Me.cboPericolo.Name = "cboPericolo"
        Me.cboPericolo.Size = New System.Drawing.Size(400, 21)
        Me.cboPericolo.Sorted = True
        Me.cboPericolo.TabIndex = 3
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(16, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 16)
        Me.Label47.TabIndex = 48
        Me.Label47.Text = "Pericolo:"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(432, 256)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 16)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "TS=Tecnico Specializzato"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(432, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 16)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "OM=Operatore Meccanico"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(432, 224)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(144, 16)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "OE=Operatore Elettrico"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(432, 208)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(144, 16)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "OC=Operatore Conduttore"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(432, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(144, 16)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "OG=Operatore Generico"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPEPiu
        '
        Me.btnPEPiu.Location = New System.Drawing.Point(432, 160)
        Me.btnPEPiu.Name = "btnPEPiu"
        Me.btnPEPiu.Size = New System.Drawing.Size(64, 23)
        Me.btnPEPiu.TabIndex = 7
        Me.btnPEPiu.Text = "+"
        '
        'btnPEMeno
        '
        Me.btnPEMeno.Location = New System.Drawing.Point(504, 160)
        Me.btnPEMeno.Name = "btnPEMeno"
        Me.btnPEMeno.Size = New System.Drawing.Size(64, 24)
        Me.btnPEMeno.TabIndex = 8
        Me.btnPEMeno.Text = "-"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(432, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Persone Esposte:"
        '
        'lsvPersoneEsposte
        '
        Me.lsvPersoneEsposte.FullRowSelect = True
        Me.lsvPersoneEsposte.GridLines = True
        Me.lsvPersoneEsposte.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvPersoneEsposte.HideSelection = False
        Me.lsvPersoneEsposte.Location = New System.Drawing.Point(432, 32)
        Me.lsvPersoneEsposte.MultiSelect = False
        Me.lsvPersoneEsposte.Name = "lsvPersoneEsposte"
        Me.lsvPersoneEsposte.Size = New System.Drawing.Size(144, 120)
        Me.lsvPersoneEsposte.TabIndex = 6
        Me.lsvPersoneEsposte.UseCompatibleStateImageBehavior = False
        Me.lsvPersoneEsposte.View = System.Windows.Forms.View.Details
        '
        'txtLocazionePericolo
        '
        Me.txtLocazionePericolo.AcceptsReturn = True
        Me.txtLocazionePericolo.Location = New System.Drawing.Point(16, 216)
        Me.txtLocazionePericolo.Multiline = True
        Me.txtLocazionePericolo.Name = "txtLocazionePericolo"
        Me.txtLocazionePericolo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLocazionePericolo.Size = New System.Drawing.Size(400, 64)
        Me.txtLocazionePericolo.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(224, 16)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Locazione pericolo:"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(224, 16)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Descrizione condizione pericolosa:"
        '
        'cboPerNo
        '
        Me.cboPerNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboPerNo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 60
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 45
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn10})
        Me.cboPerNo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboPerNo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboPerNo.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboPerNo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPerNo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPerNo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPerNo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboPerNo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboPerNo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboPerNo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPerNo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPerNo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboPerNo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPerNo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPerNo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPerNo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPerNo.DisplayMember = "perDescrizione"
        Me.cboPerNo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboPerNo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboPerNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPerNo.Location = New System.Drawing.Point(352, 8)
        Me.cboPerNo.Name = "cboPerNo"
        Me.cboPerNo.Size = New System.Drawing.Size(64, 22)
        Me.cboPerNo.TabIndex = 3
        Me.cboPerNo.ValueMember = "perCodice"
        Me.cboPerNo.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(248, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Per. No.:"
        Me.Label8.Visible = False
        '
        'txtPericolo
        '
        Me.txtPericolo.AcceptsReturn = True
        Me.txtPericolo.Location = New System.Drawing.Point(16, 80)
        Me.txtPericolo.Multiline = True
        Me.txtPericolo.Name = "txtPericolo"
        Me.txtPericolo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPericolo.Size = New System.Drawing.Size(400, 72)
        Me.txtPericolo.TabIndex = 4
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelRischioIn)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(740, 287)
        '
        'PanelRischioIn
        '
        Me.PanelRischioIn.Controls.Add(Me.grbFrequenza)
        Me.PanelRischioIn.Controls.Add(Me.btnSILPL)
        Me.PanelRischioIn.Controls.Add(Me.Label43)
        Me.PanelRischioIn.Controls.Add(Me.Label18)
        Me.PanelRischioIn.Controls.Add(Me.Label11)
        Me.PanelRischioIn.Controls.Add(Me.Label10)
        Me.PanelRischioIn.Controls.Add(Me.txtClasseIn)
        Me.PanelRischioIn.Controls.Add(Me.Label9)
        Me.PanelRischioIn.Controls.Add(Me.PanelClasseIn)
        Me.PanelRischioIn.Controls.Add(Me.Label4)
        Me.PanelRischioIn.Controls.Add(Me.cboEvitabilitaIn)
        Me.PanelRischioIn.Controls.Add(Me.Label2)
        Me.PanelRischioIn.Controls.Add(Me.cboGravitaIn)
        Me.PanelRischioIn.Controls.Add(Me.Label1)
        Me.PanelRischioIn.Controls.Add(Me.cboProbabilitaIn)
        Me.PanelRischioIn.Controls.Add(Me.lblGravita)
        Me.PanelRischioIn.Controls.Add(Me.cboFrequenzaIn)
        Me.PanelRischioIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRischioIn.Location = New System.Drawing.Point(0, 0)
        Me.PanelRischioIn.Name = "PanelRischioIn"
        Me.PanelRischioIn.Size = New System.Drawing.Size(740, 287)
        Me.PanelRischioIn.TabIndex = 0
        '
        'grbFrequenza
        '
        Me.grbFrequenza.Controls.Add(Me.Label38)
        Me.grbFrequenza.Controls.Add(Me.Label37)
        Me.grbFrequenza.Controls.Add(Me.Label34)
        Me.grbFrequenza.Controls.Add(Me.Label33)
        Me.grbFrequenza.Controls.Add(Me.Label32)
        Me.grbFrequenza.Location = New System.Drawing.Point(448, 8)
        Me.grbFrequenza.Name = "grbFrequenza"
        Me.grbFrequenza.Size = New System.Drawing.Size(128, 104)
        Me.grbFrequenza.TabIndex = 57
        Me.grbFrequenza.TabStop = False
        Me.grbFrequenza.Text = "Frequenza (Fr)"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 16)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "(2) > anno"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 16)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "(3) > 2 set <= 1 anno"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "(4) > 24h <= 2 set"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "(5) > 1h <= 24h"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "(5) <= 1h"
        '
        'btnSILPL
        '
        Me.btnSILPL.Location = New System.Drawing.Point(304, 128)
        Me.btnSILPL.Name = "btnSILPL"
        Me.btnSILPL.Size = New System.Drawing.Size(272, 23)
        Me.btnSILPL.TabIndex = 7
        Me.btnSILPL.Text = "SIL/PL"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Yellow
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(344, 256)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 55
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(344, 232)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 54
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(376, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Misure di sicurezza richieste"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(376, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 16)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Misure di sicurezza raccomandate"
        '
        'txtClasseIn
        '
        Me.txtClasseIn.Location = New System.Drawing.Point(16, 128)
        Me.txtClasseIn.Name = "txtClasseIn"
        Me.txtClasseIn.ReadOnly = True
        Me.txtClasseIn.Size = New System.Drawing.Size(272, 20)
        Me.txtClasseIn.TabIndex = 34
        Me.txtClasseIn.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Classe (Cl):"
        '
        'PanelClasseIn
        '
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_34)
        Me.PanelClasseIn.Controls.Add(Me.Label42)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_34)
        Me.PanelClasseIn.Controls.Add(Me.Label36)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_34)
        Me.PanelClasseIn.Controls.Add(Me.Label30)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_34)
        Me.PanelClasseIn.Controls.Add(Me.Label24)
        Me.PanelClasseIn.Controls.Add(Me.Label12)
        Me.PanelClasseIn.Controls.Add(Me.Label13)
        Me.PanelClasseIn.Controls.Add(Me.Label14)
        Me.PanelClasseIn.Controls.Add(Me.Label16)
        Me.PanelClasseIn.Controls.Add(Me.Label17)
        Me.PanelClasseIn.Controls.Add(Me.Label7)
        Me.PanelClasseIn.Controls.Add(Me.Label15)
        Me.PanelClasseIn.Location = New System.Drawing.Point(16, 168)
        Me.PanelClasseIn.Name = "PanelClasseIn"
        Me.PanelClasseIn.Size = New System.Drawing.Size(304, 112)
        Me.PanelClasseIn.TabIndex = 29
        '
        'in_lbl1_1415
        '
        Me.in_lbl1_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl1_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_1415.Location = New System.Drawing.Point(248, 88)
        Me.in_lbl1_1415.Name = "in_lbl1_1415"
        Me.in_lbl1_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_1415.TabIndex = 72
        Me.in_lbl1_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_1113
        '
        Me.in_lbl1_1113.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl1_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_1113.Location = New System.Drawing.Point(200, 88)
        Me.in_lbl1_1113.Name = "in_lbl1_1113"
        Me.in_lbl1_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_1113.TabIndex = 71
        Me.in_lbl1_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_810
        '
        Me.in_lbl1_810.BackColor = System.Drawing.Color.White
        Me.in_lbl1_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_810.Location = New System.Drawing.Point(152, 88)
        Me.in_lbl1_810.Name = "in_lbl1_810"
        Me.in_lbl1_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_810.TabIndex = 70
        Me.in_lbl1_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_57
        '
        Me.in_lbl1_57.BackColor = System.Drawing.Color.White
        Me.in_lbl1_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_57.Location = New System.Drawing.Point(104, 88)
        Me.in_lbl1_57.Name = "in_lbl1_57"
        Me.in_lbl1_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_57.TabIndex = 69
        Me.in_lbl1_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_34
        '
        Me.in_lbl1_34.BackColor = System.Drawing.Color.White
        Me.in_lbl1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_34.Location = New System.Drawing.Point(56, 88)
        Me.in_lbl1_34.Name = "in_lbl1_34"
        Me.in_lbl1_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_34.TabIndex = 68
        Me.in_lbl1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(8, 88)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 16)
        Me.Label42.TabIndex = 67
        Me.Label42.Text = "1"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_1415
        '
        Me.in_lbl2_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl2_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_1415.Location = New System.Drawing.Point(248, 72)
        Me.in_lbl2_1415.Name = "in_lbl2_1415"
        Me.in_lbl2_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_1415.TabIndex = 66
        Me.in_lbl2_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_1113
        '
        Me.in_lbl2_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl2_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_1113.Location = New System.Drawing.Point(200, 72)
        Me.in_lbl2_1113.Name = "in_lbl2_1113"
        Me.in_lbl2_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_1113.TabIndex = 65
        Me.in_lbl2_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_810
        '
        Me.in_lbl2_810.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl2_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_810.Location = New System.Drawing.Point(152, 72)
        Me.in_lbl2_810.Name = "in_lbl2_810"
        Me.in_lbl2_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_810.TabIndex = 64
        Me.in_lbl2_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_57
        '
        Me.in_lbl2_57.BackColor = System.Drawing.Color.White
        Me.in_lbl2_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_57.Location = New System.Drawing.Point(104, 72)
        Me.in_lbl2_57.Name = "in_lbl2_57"
        Me.in_lbl2_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_57.TabIndex = 63
        Me.in_lbl2_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_34
        '
        Me.in_lbl2_34.BackColor = System.Drawing.Color.White
        Me.in_lbl2_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_34.Location = New System.Drawing.Point(56, 72)
        Me.in_lbl2_34.Name = "in_lbl2_34"
        Me.in_lbl2_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_34.TabIndex = 62
        Me.in_lbl2_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(8, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 16)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_1415
        '
        Me.in_lbl3_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_1415.Location = New System.Drawing.Point(248, 56)
        Me.in_lbl3_1415.Name = "in_lbl3_1415"
        Me.in_lbl3_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_1415.TabIndex = 60
        Me.in_lbl3_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_1113
        '
        Me.in_lbl3_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_1113.Location = New System.Drawing.Point(200, 56)
        Me.in_lbl3_1113.Name = "in_lbl3_1113"
        Me.in_lbl3_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_1113.TabIndex = 59
        Me.in_lbl3_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_810
        '
        Me.in_lbl3_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_810.Location = New System.Drawing.Point(152, 56)
        Me.in_lbl3_810.Name = "in_lbl3_810"
        Me.in_lbl3_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_810.TabIndex = 58
        Me.in_lbl3_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_57
        '
        Me.in_lbl3_57.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl3_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_57.Location = New System.Drawing.Point(104, 56)
        Me.in_lbl3_57.Name = "in_lbl3_57"
        Me.in_lbl3_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_57.TabIndex = 57
        Me.in_lbl3_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_34
        '
        Me.in_lbl3_34.BackColor = System.Drawing.Color.White
        Me.in_lbl3_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_34.Location = New System.Drawing.Point(56, 56)
        Me.in_lbl3_34.Name = "in_lbl3_34"
        Me.in_lbl3_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_34.TabIndex = 56
        Me.in_lbl3_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(8, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 16)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "3"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_1415
        '
        Me.in_lbl4_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_1415.Location = New System.Drawing.Point(248, 40)
        Me.in_lbl4_1415.Name = "in_lbl4_1415"
        Me.in_lbl4_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_1415.TabIndex = 54
        Me.in_lbl4_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_1113
        '
        Me.in_lbl4_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_1113.Location = New System.Drawing.Point(200, 40)
        Me.in_lbl4_1113.Name = "in_lbl4_1113"
        Me.in_lbl4_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_1113.TabIndex = 53
        Me.in_lbl4_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_810
        '
        Me.in_lbl4_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_810.Location = New System.Drawing.Point(152, 40)
        Me.in_lbl4_810.Name = "in_lbl4_810"
        Me.in_lbl4_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_810.TabIndex = 52
        Me.in_lbl4_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_57
        '
        Me.in_lbl4_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_57.Location = New System.Drawing.Point(104, 40)
        Me.in_lbl4_57.Name = "in_lbl4_57"
        Me.in_lbl4_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_57.TabIndex = 51
        Me.in_lbl4_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_34
        '
        Me.in_lbl4_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_34.Location = New System.Drawing.Point(56, 40)
        Me.in_lbl4_34.Name = "in_lbl4_34"
        Me.in_lbl4_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_34.TabIndex = 50
        Me.in_lbl4_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(8, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(248, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "14-15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(200, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "11-13"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(152, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "8-10"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(104, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "5-7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(56, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "3-4"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(56, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Classe Cl"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 32)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Gravità Se"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(304, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Evitabilità (Av):"
        '
        'cboEvitabilitaIn
        '
        Me.cboEvitabilitaIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboEvitabilitaIn.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 59
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 117
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3})
        Me.cboEvitabilitaIn.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboEvitabilitaIn.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboEvitabilitaIn.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboEvitabilitaIn.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaIn.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaIn.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaIn.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboEvitabilitaIn.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboEvitabilitaIn.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboEvitabilitaIn.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEvitabilitaIn.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEvitabilitaIn.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboEvitabilitaIn.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboEvitabilitaIn.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboEvitabilitaIn.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboEvitabilitaIn.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboEvitabilitaIn.DisplayMember = "eviDescrizione"
        Me.cboEvitabilitaIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboEvitabilitaIn.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboEvitabilitaIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEvitabilitaIn.Location = New System.Drawing.Point(304, 80)
        Me.cboEvitabilitaIn.Name = "cboEvitabilitaIn"
        Me.cboEvitabilitaIn.Size = New System.Drawing.Size(136, 22)
        Me.cboEvitabilitaIn.TabIndex = 6
        Me.cboEvitabilitaIn.ValueMember = "eviCodice"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Gravità (Se):"
        '
        'cboGravitaIn
        '
        Me.cboGravitaIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 60
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Width = 250
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5})
        Me.cboGravitaIn.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cboGravitaIn.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboGravitaIn.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboGravitaIn.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaIn.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaIn.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaIn.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboGravitaIn.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboGravitaIn.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboGravitaIn.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboGravitaIn.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboGravitaIn.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboGravitaIn.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboGravitaIn.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboGravitaIn.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboGravitaIn.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboGravitaIn.DisplayMember = "graDescrizione"
        Me.cboGravitaIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboGravitaIn.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboGravitaIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGravitaIn.Location = New System.Drawing.Point(16, 32)
        Me.cboGravitaIn.Name = "cboGravitaIn"
        Me.cboGravitaIn.Size = New System.Drawing.Size(272, 22)
        Me.cboGravitaIn.TabIndex = 3
        Me.cboGravitaIn.ValueMember = "graCodice"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Probabilità (Pr):"
        '
        'cboProbabilitaIn
        '
        Me.cboProbabilitaIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboProbabilitaIn.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 60
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Width = 253
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7})
        Me.cboProbabilitaIn.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cboProbabilitaIn.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboProbabilitaIn.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboProbabilitaIn.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaIn.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaIn.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaIn.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboProbabilitaIn.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboProbabilitaIn.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboProbabilitaIn.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboProbabilitaIn.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboProbabilitaIn.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboProbabilitaIn.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboProbabilitaIn.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboProbabilitaIn.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboProbabilitaIn.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboProbabilitaIn.DisplayMember = "proDescrizione"
        Me.cboProbabilitaIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboProbabilitaIn.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboProbabilitaIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProbabilitaIn.Location = New System.Drawing.Point(16, 80)
        Me.cboProbabilitaIn.Name = "cboProbabilitaIn"
        Me.cboProbabilitaIn.Size = New System.Drawing.Size(272, 22)
        Me.cboProbabilitaIn.TabIndex = 5
        Me.cboProbabilitaIn.ValueMember = "proCodice"
        '
        'lblGravita
        '
        Me.lblGravita.Location = New System.Drawing.Point(304, 16)
        Me.lblGravita.Name = "lblGravita"
        Me.lblGravita.Size = New System.Drawing.Size(100, 16)
        Me.lblGravita.TabIndex = 7
        Me.lblGravita.Text = "Frequenza (Fr):"
        '
        'cboFrequenzaIn
        '
        Me.cboFrequenzaIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboFrequenzaIn.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand5.ColHeadersVisible = False
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 59
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn9.Width = 117
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9})
        Me.cboFrequenzaIn.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cboFrequenzaIn.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboFrequenzaIn.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboFrequenzaIn.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaIn.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaIn.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaIn.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboFrequenzaIn.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboFrequenzaIn.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboFrequenzaIn.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFrequenzaIn.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFrequenzaIn.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboFrequenzaIn.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboFrequenzaIn.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboFrequenzaIn.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboFrequenzaIn.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboFrequenzaIn.DisplayMember = "freDescrizione"
        Me.cboFrequenzaIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboFrequenzaIn.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboFrequenzaIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFrequenzaIn.Location = New System.Drawing.Point(304, 32)
        Me.cboFrequenzaIn.Name = "cboFrequenzaIn"
        Me.cboFrequenzaIn.Size = New System.Drawing.Size(136, 22)
        Me.cboFrequenzaIn.TabIndex = 4
        Me.cboFrequenzaIn.ValueMember = "freCodice"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.txtMisureDiSicurezza)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(740, 287)
        '
        'txtMisureDiSicurezza
        '
        Me.txtMisureDiSicurezza.AcceptsReturn = True
        Me.txtMisureDiSicurezza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMisureDiSicurezza.Location = New System.Drawing.Point(0, 0)
        Me.txtMisureDiSicurezza.Multiline = True
        Me.txtMisureDiSicurezza.Name = "txtMisureDiSicurezza"
        Me.txtMisureDiSicurezza.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMisureDiSicurezza.Size = New System.Drawing.Size(740, 287)
        Me.txtMisureDiSicurezza.TabIndex = 8
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine_3)
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine_2)
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine_1)
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine3)
        Me.UltraTabPageControl9.Controls.Add(Me.Label64)
        Me.UltraTabPageControl9.Controls.Add(Me.btnSfoglia3)
        Me.UltraTabPageControl9.Controls.Add(Me.cboRid3)
        Me.UltraTabPageControl9.Controls.Add(Me.Label65)
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine2)
        Me.UltraTabPageControl9.Controls.Add(Me.Label61)
        Me.UltraTabPageControl9.Controls.Add(Me.btnSfoglia2)
        Me.UltraTabPageControl9.Controls.Add(Me.cboRid2)
        Me.UltraTabPageControl9.Controls.Add(Me.Label63)
        Me.UltraTabPageControl9.Controls.Add(Me.txtImmagine1)
        Me.UltraTabPageControl9.Controls.Add(Me.lblFile)
        Me.UltraTabPageControl9.Controls.Add(Me.btnSfoglia1)
        Me.UltraTabPageControl9.Controls.Add(Me.cboRid1)
        Me.UltraTabPageControl9.Controls.Add(Me.Label49)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(740, 287)
        '
        'txtImmagine_3
        '
        Me.txtImmagine_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine_3.Location = New System.Drawing.Point(16, 256)
        Me.txtImmagine_3.Name = "txtImmagine_3"
        Me.txtImmagine_3.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine_3.TabIndex = 66
        '
        'txtImmagine_2
        '
        Me.txtImmagine_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine_2.Location = New System.Drawing.Point(16, 168)
        Me.txtImmagine_2.Name = "txtImmagine_2"
        Me.txtImmagine_2.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine_2.TabIndex = 65
        '
        'txtImmagine_1
        '
        Me.txtImmagine_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine_1.Location = New System.Drawing.Point(16, 72)
        Me.txtImmagine_1.Name = "txtImmagine_1"
        Me.txtImmagine_1.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine_1.TabIndex = 64
        '
        'txtImmagine3
        '
        Me.txtImmagine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine3.Location = New System.Drawing.Point(16, 248)
        Me.txtImmagine3.Name = "txtImmagine3"
        Me.txtImmagine3.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine3.TabIndex = 62
        Me.txtImmagine3.Visible = False
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Window
        Me.Label64.Location = New System.Drawing.Point(16, 232)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(100, 16)
        Me.Label64.TabIndex = 61
        Me.Label64.Text = "Allegato 3:"
        '
        'btnSfoglia3
        '
        Me.btnSfoglia3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfoglia3.Location = New System.Drawing.Point(560, 224)
        Me.btnSfoglia3.Name = "btnSfoglia3"
        Me.btnSfoglia3.Size = New System.Drawing.Size(75, 24)
        Me.btnSfoglia3.TabIndex = 63
        Me.btnSfoglia3.Text = "Sfoglia..."
        '
        'cboRid3
        '
        Me.cboRid3.Location = New System.Drawing.Point(16, 208)
        Me.cboRid3.MaxDropDownItems = 11
        Me.cboRid3.Name = "cboRid3"
        Me.cboRid3.Size = New System.Drawing.Size(120, 21)
        Me.cboRid3.Sorted = True
        Me.cboRid3.TabIndex = 59
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Window
        Me.Label65.Location = New System.Drawing.Point(16, 192)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(120, 16)
        Me.Label65.TabIndex = 60
        Me.Label65.Text = "Misura Riduzione 3:"
        '
        'txtImmagine2
        '
        Me.txtImmagine2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine2.Location = New System.Drawing.Point(16, 160)
        Me.txtImmagine2.Name = "txtImmagine2"
        Me.txtImmagine2.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine2.TabIndex = 57
        Me.txtImmagine2.Visible = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Window
        Me.Label61.Location = New System.Drawing.Point(16, 144)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 16)
        Me.Label61.TabIndex = 56
        Me.Label61.Text = "Allegato 2:"
        '
        'btnSfoglia2
        '
        Me.btnSfoglia2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfoglia2.Location = New System.Drawing.Point(560, 128)
        Me.btnSfoglia2.Name = "btnSfoglia2"
        Me.btnSfoglia2.Size = New System.Drawing.Size(75, 24)
        Me.btnSfoglia2.TabIndex = 58
        Me.btnSfoglia2.Text = "Sfoglia..."
        '
        'cboRid2
        '
        Me.cboRid2.Location = New System.Drawing.Point(16, 112)
        Me.cboRid2.MaxDropDownItems = 11
        Me.cboRid2.Name = "cboRid2"
        Me.cboRid2.Size = New System.Drawing.Size(120, 21)
        Me.cboRid2.Sorted = True
        Me.cboRid2.TabIndex = 54
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Window
        Me.Label63.Location = New System.Drawing.Point(16, 96)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(120, 16)
        Me.Label63.TabIndex = 55
        Me.Label63.Text = "Misura Riduzione 2:"
        '
        'txtImmagine1
        '
        Me.txtImmagine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImmagine1.Location = New System.Drawing.Point(16, 64)
        Me.txtImmagine1.Name = "txtImmagine1"
        Me.txtImmagine1.Size = New System.Drawing.Size(624, 20)
        Me.txtImmagine1.TabIndex = 52
        Me.txtImmagine1.Visible = False
        '
        'lblFile
        '
        Me.lblFile.BackColor = System.Drawing.SystemColors.Window
        Me.lblFile.Location = New System.Drawing.Point(16, 48)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(100, 16)
        Me.lblFile.TabIndex = 51
        Me.lblFile.Text = "Allegato 1:"
        '
        'btnSfoglia1
        '
        Me.btnSfoglia1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfoglia1.Location = New System.Drawing.Point(560, 32)
        Me.btnSfoglia1.Name = "btnSfoglia1"
        Me.btnSfoglia1.Size = New System.Drawing.Size(75, 24)
        Me.btnSfoglia1.TabIndex = 53
        Me.btnSfoglia1.Text = "Sfoglia..."
        '
        'cboRid1
        '
        Me.cboRid1.Location = New System.Drawing.Point(16, 24)
        Me.cboRid1.MaxDropDownItems = 11
        Me.cboRid1.Name = "cboRid1"
        Me.cboRid1.Size = New System.Drawing.Size(120, 21)
        Me.cboRid1.Sorted = True
        Me.cboRid1.TabIndex = 49
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.Location = New System.Drawing.Point(16, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 16)
        Me.Label49.TabIndex = 50
        Me.Label49.Text = "Misura Riduzione 1:"
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.txtIstrPitt)
        Me.UltraTabPageControl10.Controls.Add(Me.Label67)
        Me.UltraTabPageControl10.Controls.Add(Me.btnPTPiu)
        Me.UltraTabPageControl10.Controls.Add(Me.btnPTMeno)
        Me.UltraTabPageControl10.Controls.Add(Me.Label66)
        Me.UltraTabPageControl10.Controls.Add(Me.lsvPittogrammi)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(740, 287)
        '
        'txtIstrPitt
        '
        Me.txtIstrPitt.AcceptsReturn = True
        Me.txtIstrPitt.Location = New System.Drawing.Point(8, 24)
        Me.txtIstrPitt.Multiline = True
        Me.txtIstrPitt.Name = "txtIstrPitt"
        Me.txtIstrPitt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIstrPitt.Size = New System.Drawing.Size(344, 240)
        Me.txtIstrPitt.TabIndex = 47
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.Window
        Me.Label67.Location = New System.Drawing.Point(16, 8)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(100, 16)
        Me.Label67.TabIndex = 46
        Me.Label67.Text = "Istruzioni:"
        '
        'btnPTPiu
        '
        Me.btnPTPiu.Location = New System.Drawing.Point(416, 240)
        Me.btnPTPiu.Name = "btnPTPiu"
        Me.btnPTPiu.Size = New System.Drawing.Size(64, 23)
        Me.btnPTPiu.TabIndex = 42
        Me.btnPTPiu.Text = "+"
        '
        'btnPTMeno
        '
        Me.btnPTMeno.Location = New System.Drawing.Point(488, 240)
        Me.btnPTMeno.Name = "btnPTMeno"
        Me.btnPTMeno.Size = New System.Drawing.Size(64, 24)
        Me.btnPTMeno.TabIndex = 43
        Me.btnPTMeno.Text = "-"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Window
        Me.Label66.Location = New System.Drawing.Point(416, 8)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(100, 16)
        Me.Label66.TabIndex = 44
        Me.Label66.Text = "Pittogrammi:"
        '
        'lsvPittogrammi
        '
        Me.lsvPittogrammi.FullRowSelect = True
        Me.lsvPittogrammi.GridLines = True
        Me.lsvPittogrammi.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvPittogrammi.HideSelection = False
        Me.lsvPittogrammi.Location = New System.Drawing.Point(360, 32)
        Me.lsvPittogrammi.MultiSelect = False
        Me.lsvPittogrammi.Name = "lsvPittogrammi"
        Me.lsvPittogrammi.Size = New System.Drawing.Size(368, 192)
        Me.lsvPittogrammi.TabIndex = 41
        Me.lsvPittogrammi.UseCompatibleStateImageBehavior = False
        Me.lsvPittogrammi.View = System.Windows.Forms.View.Details
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.PanelRischioOut)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(740, 287)
        '
        'PanelRischioOut
        '
        Me.PanelRischioOut.Controls.Add(Me.GroupBox1)
        Me.PanelRischioOut.Controls.Add(Me.chkMisuraInsufficiente)
        Me.PanelRischioOut.Controls.Add(Me.chkMisuraSufficiente)
        Me.PanelRischioOut.Controls.Add(Me.Label3)
        Me.PanelRischioOut.Controls.Add(Me.Label5)
        Me.PanelRischioOut.Controls.Add(Me.Label6)
        Me.PanelRischioOut.Controls.Add(Me.Label19)
        Me.PanelRischioOut.Controls.Add(Me.txtClasseOut)
        Me.PanelRischioOut.Controls.Add(Me.Label20)
        Me.PanelRischioOut.Controls.Add(Me.PanelClasseOut)
        Me.PanelRischioOut.Controls.Add(Me.Label58)
        Me.PanelRischioOut.Controls.Add(Me.cboEvitabilitaOut)
        Me.PanelRischioOut.Controls.Add(Me.Label59)
        Me.PanelRischioOut.Controls.Add(Me.cboGravitaOut)
        Me.PanelRischioOut.Controls.Add(Me.Label60)
        Me.PanelRischioOut.Controls.Add(Me.cboProbabilitaOut)
        Me.PanelRischioOut.Controls.Add(Me.Label62)
        Me.PanelRischioOut.Controls.Add(Me.cboFrequenzaOut)
        Me.PanelRischioOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRischioOut.Location = New System.Drawing.Point(0, 0)
        Me.PanelRischioOut.Name = "PanelRischioOut"
        Me.PanelRischioOut.Size = New System.Drawing.Size(740, 287)
        Me.PanelRischioOut.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Location = New System.Drawing.Point(448, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 104)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Frequenza (Fr)"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(8, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 16)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "(2) > anno"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 16)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "(3) > 2 set <= 1 anno"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 16)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "(4) > 24h <= 2 set"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 32)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 16)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "(5) > 1h <= 24h"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(8, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 16)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "(5) <= 1h"
        '
        'chkMisuraInsufficiente
        '
        Me.chkMisuraInsufficiente.Location = New System.Drawing.Point(344, 192)
        Me.chkMisuraInsufficiente.Name = "chkMisuraInsufficiente"
        Me.chkMisuraInsufficiente.Size = New System.Drawing.Size(136, 24)
        Me.chkMisuraInsufficiente.TabIndex = 8
        Me.chkMisuraInsufficiente.Text = "Misura Insufficiente"
        '
        'chkMisuraSufficiente
        '
        Me.chkMisuraSufficiente.Location = New System.Drawing.Point(344, 168)
        Me.chkMisuraSufficiente.Name = "chkMisuraSufficiente"
        Me.chkMisuraSufficiente.Size = New System.Drawing.Size(136, 24)
        Me.chkMisuraSufficiente.TabIndex = 7
        Me.chkMisuraSufficiente.Text = "Misura Sufficiente"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(344, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 55
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(344, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 54
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(376, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 16)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Misure di sicurezza richieste"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(376, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(192, 16)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Misure di sicurezza raccomandate"
        '
        'txtClasseOut
        '
        Me.txtClasseOut.Location = New System.Drawing.Point(16, 128)
        Me.txtClasseOut.Name = "txtClasseOut"
        Me.txtClasseOut.ReadOnly = True
        Me.txtClasseOut.Size = New System.Drawing.Size(272, 20)
        Me.txtClasseOut.TabIndex = 34
        Me.txtClasseOut.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Classe (Cl):"
        '
        'PanelClasseOut
        '
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_34)
        Me.PanelClasseOut.Controls.Add(Me.Label28)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_34)
        Me.PanelClasseOut.Controls.Add(Me.Label35)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_34)
        Me.PanelClasseOut.Controls.Add(Me.Label44)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_34)
        Me.PanelClasseOut.Controls.Add(Me.Label50)
        Me.PanelClasseOut.Controls.Add(Me.Label51)
        Me.PanelClasseOut.Controls.Add(Me.Label52)
        Me.PanelClasseOut.Controls.Add(Me.Label53)
        Me.PanelClasseOut.Controls.Add(Me.Label54)
        Me.PanelClasseOut.Controls.Add(Me.Label55)
        Me.PanelClasseOut.Controls.Add(Me.Label56)
        Me.PanelClasseOut.Controls.Add(Me.Label57)
        Me.PanelClasseOut.Location = New System.Drawing.Point(16, 168)
        Me.PanelClasseOut.Name = "PanelClasseOut"
        Me.PanelClasseOut.Size = New System.Drawing.Size(304, 112)
        Me.PanelClasseOut.TabIndex = 29
        '
        'out_lbl1_1415
        '
        Me.out_lbl1_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl1_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_1415.Location = New System.Drawing.Point(248, 88)
        Me.out_lbl1_1415.Name = "out_lbl1_1415"
        Me.out_lbl1_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_1415.TabIndex = 72
        Me.out_lbl1_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_1113
        '
        Me.out_lbl1_1113.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl1_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_1113.Location = New System.Drawing.Point(200, 88)
        Me.out_lbl1_1113.Name = "out_lbl1_1113"
        Me.out_lbl1_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_1113.TabIndex = 71
        Me.out_lbl1_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_810
        '
        Me.out_lbl1_810.BackColor = System.Drawing.Color.White
        Me.out_lbl1_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_810.Location = New System.Drawing.Point(152, 88)
        Me.out_lbl1_810.Name = "out_lbl1_810"
        Me.out_lbl1_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_810.TabIndex = 70
        Me.out_lbl1_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_57
        '
        Me.out_lbl1_57.BackColor = System.Drawing.Color.White
        Me.out_lbl1_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_57.Location = New System.Drawing.Point(104, 88)
        Me.out_lbl1_57.Name = "out_lbl1_57"
        Me.out_lbl1_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_57.TabIndex = 69
        Me.out_lbl1_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_34
        '
        Me.out_lbl1_34.BackColor = System.Drawing.Color.White
        Me.out_lbl1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_34.Location = New System.Drawing.Point(56, 88)
        Me.out_lbl1_34.Name = "out_lbl1_34"
        Me.out_lbl1_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_34.TabIndex = 68
        Me.out_lbl1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(8, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 16)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_1415
        '
        Me.out_lbl2_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl2_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_1415.Location = New System.Drawing.Point(248, 72)
        Me.out_lbl2_1415.Name = "out_lbl2_1415"
        Me.out_lbl2_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_1415.TabIndex = 66
        Me.out_lbl2_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_1113
        '
        Me.out_lbl2_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl2_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_1113.Location = New System.Drawing.Point(200, 72)
        Me.out_lbl2_1113.Name = "out_lbl2_1113"
        Me.out_lbl2_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_1113.TabIndex = 65
        Me.out_lbl2_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_810
        '
        Me.out_lbl2_810.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl2_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_810.Location = New System.Drawing.Point(152, 72)
        Me.out_lbl2_810.Name = "out_lbl2_810"
        Me.out_lbl2_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_810.TabIndex = 64
        Me.out_lbl2_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_57
        '
        Me.out_lbl2_57.BackColor = System.Drawing.Color.White
        Me.out_lbl2_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_57.Location = New System.Drawing.Point(104, 72)
        Me.out_lbl2_57.Name = "out_lbl2_57"
        Me.out_lbl2_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_57.TabIndex = 63
        Me.out_lbl2_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_34
        '
        Me.out_lbl2_34.BackColor = System.Drawing.Color.White
        Me.out_lbl2_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_34.Location = New System.Drawing.Point(56, 72)
        Me.out_lbl2_34.Name = "out_lbl2_34"
        Me.out_lbl2_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_34.TabIndex = 62
        Me.out_lbl2_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(8, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_1415
        '
        Me.out_lbl3_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_1415.Location = New System.Drawing.Point(248, 56)
        Me.out_lbl3_1415.Name = "out_lbl3_1415"
        Me.out_lbl3_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_1415.TabIndex = 60
        Me.out_lbl3_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_1113
        '
        Me.out_lbl3_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_1113.Location = New System.Drawing.Point(200, 56)
        Me.out_lbl3_1113.Name = "out_lbl3_1113"
        Me.out_lbl3_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_1113.TabIndex = 59
        Me.out_lbl3_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_810
        '
        Me.out_lbl3_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_810.Location = New System.Drawing.Point(152, 56)
        Me.out_lbl3_810.Name = "out_lbl3_810"
        Me.out_lbl3_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_810.TabIndex = 58
        Me.out_lbl3_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_57
        '
        Me.out_lbl3_57.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl3_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_57.Location = New System.Drawing.Point(104, 56)
        Me.out_lbl3_57.Name = "out_lbl3_57"
        Me.out_lbl3_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_57.TabIndex = 57
        Me.out_lbl3_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_34
        '
        Me.out_lbl3_34.BackColor = System.Drawing.Color.White
        Me.out_lbl3_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_34.Location = New System.Drawing.Point(56, 56)
        Me.out_lbl3_34.Name = "out_lbl3_34"
        Me.out_lbl3_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_34.TabIndex = 56
        Me.out_lbl3_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(8, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 16)
        Me.Label44.TabIndex = 55
        Me.Label44.Text = "3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_1415
        '
        Me.out_lbl4_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_1415.Location = New System.Drawing.Point(248, 40)
        Me.out_lbl4_1415.Name = "out_lbl4_1415"
        Me.out_lbl4_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_1415.TabIndex = 54
        Me.out_lbl4_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_1113
        '
        Me.out_lbl4_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_1113.Location = New System.Drawing.Point(200, 40)
        Me.out_lbl4_1113.Name = "out_lbl4_1113"
        Me.out_lbl4_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_1113.TabIndex = 53
        Me.out_lbl4_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_810
        '
        Me.out_lbl4_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_810.Location = New System.Drawing.Point(152, 40)
        Me.out_lbl4_810.Name = "out_lbl4_810"
        Me.out_lbl4_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_810.TabIndex = 52
        Me.out_lbl4_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_57
        '
        Me.out_lbl4_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_57.Location = New System.Drawing.Point(104, 40)
        Me.out_lbl4_57.Name = "out_lbl4_57"
        Me.out_lbl4_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_57.TabIndex = 51
        Me.out_lbl4_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_34
        '
        Me.out_lbl4_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_34.Location = New System.Drawing.Point(56, 40)
        Me.out_lbl4_34.Name = "out_lbl4_34"
        Me.out_lbl4_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_34.TabIndex = 50
        Me.out_lbl4_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(8, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 16)
        Me.Label50.TabIndex = 49
        Me.Label50.Text = "4"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(248, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 16)
        Me.Label51.TabIndex = 48
        Me.Label51.Text = "14-15"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(200, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 16)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "11-13"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(152, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 16)
        Me.Label53.TabIndex = 46
        Me.Label53.Text = "8-10"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(104, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 16)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "5-7"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(56, 24)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 16)
        Me.Label55.TabIndex = 44
        Me.Label55.Text = "3-4"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(56, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(240, 16)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "Classe Cl"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(8, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 32)
        Me.Label57.TabIndex = 37
        Me.Label57.Text = "Gravità Se"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(304, 64)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 16)
        Me.Label58.TabIndex = 17
        Me.Label58.Text = "Evitabilità (Av):"
        '
        'cboEvitabilitaOut
        '
        Me.cboEvitabilitaOut.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboEvitabilitaOut.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand6.ColHeadersVisible = False
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 59
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Width = 117
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12})
        Me.cboEvitabilitaOut.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.cboEvitabilitaOut.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboEvitabilitaOut.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboEvitabilitaOut.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaOut.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaOut.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEvitabilitaOut.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboEvitabilitaOut.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboEvitabilitaOut.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboEvitabilitaOut.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEvitabilitaOut.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEvitabilitaOut.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboEvitabilitaOut.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboEvitabilitaOut.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboEvitabilitaOut.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboEvitabilitaOut.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboEvitabilitaOut.DisplayMember = "eviDescrizione"
        Me.cboEvitabilitaOut.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboEvitabilitaOut.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboEvitabilitaOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEvitabilitaOut.Location = New System.Drawing.Point(304, 80)
        Me.cboEvitabilitaOut.Name = "cboEvitabilitaOut"
        Me.cboEvitabilitaOut.Size = New System.Drawing.Size(136, 22)
        Me.cboEvitabilitaOut.TabIndex = 6
        Me.cboEvitabilitaOut.ValueMember = "eviCodice"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(16, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(100, 16)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "Gravità (Se):"
        '
        'cboGravitaOut
        '
        Me.cboGravitaOut.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand7.ColHeadersVisible = False
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 60
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Width = 250
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14})
        Me.cboGravitaOut.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.cboGravitaOut.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboGravitaOut.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboGravitaOut.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaOut.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaOut.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboGravitaOut.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboGravitaOut.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboGravitaOut.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboGravitaOut.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboGravitaOut.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboGravitaOut.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboGravitaOut.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboGravitaOut.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboGravitaOut.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboGravitaOut.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboGravitaOut.DisplayMember = "graDescrizione"
        Me.cboGravitaOut.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboGravitaOut.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboGravitaOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGravitaOut.Location = New System.Drawing.Point(16, 32)
        Me.cboGravitaOut.Name = "cboGravitaOut"
        Me.cboGravitaOut.Size = New System.Drawing.Size(272, 22)
        Me.cboGravitaOut.TabIndex = 3
        Me.cboGravitaOut.ValueMember = "graCodice"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(16, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(100, 16)
        Me.Label60.TabIndex = 11
        Me.Label60.Text = "Probabilità (Pr):"
        '
        'cboProbabilitaOut
        '
        Me.cboProbabilitaOut.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboProbabilitaOut.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand8.ColHeadersVisible = False
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Width = 60
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Width = 253
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16})
        Me.cboProbabilitaOut.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.cboProbabilitaOut.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboProbabilitaOut.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboProbabilitaOut.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaOut.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaOut.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboProbabilitaOut.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboProbabilitaOut.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboProbabilitaOut.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboProbabilitaOut.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboProbabilitaOut.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboProbabilitaOut.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboProbabilitaOut.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboProbabilitaOut.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboProbabilitaOut.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboProbabilitaOut.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboProbabilitaOut.DisplayMember = "proDescrizione"
        Me.cboProbabilitaOut.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboProbabilitaOut.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboProbabilitaOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProbabilitaOut.Location = New System.Drawing.Point(16, 80)
        Me.cboProbabilitaOut.Name = "cboProbabilitaOut"
        Me.cboProbabilitaOut.Size = New System.Drawing.Size(272, 22)
        Me.cboProbabilitaOut.TabIndex = 5
        Me.cboProbabilitaOut.ValueMember = "proCodice"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(304, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(100, 16)
        Me.Label62.TabIndex = 7
        Me.Label62.Text = "Frequenza (Fr):"
        '
        'cboFrequenzaOut
        '
        Me.cboFrequenzaOut.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboFrequenzaOut.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand9.ColHeadersVisible = False
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.Width = 59
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Width = 117
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18})
        Me.cboFrequenzaOut.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.cboFrequenzaOut.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboFrequenzaOut.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboFrequenzaOut.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaOut.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaOut.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFrequenzaOut.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboFrequenzaOut.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboFrequenzaOut.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboFrequenzaOut.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFrequenzaOut.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFrequenzaOut.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboFrequenzaOut.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboFrequenzaOut.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboFrequenzaOut.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboFrequenzaOut.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboFrequenzaOut.DisplayMember = "freDescrizione"
        Me.cboFrequenzaOut.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboFrequenzaOut.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboFrequenzaOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFrequenzaOut.Location = New System.Drawing.Point(304, 32)
        Me.cboFrequenzaOut.Name = "cboFrequenzaOut"
        Me.cboFrequenzaOut.Size = New System.Drawing.Size(136, 22)
        Me.cboFrequenzaOut.TabIndex = 4
        Me.cboFrequenzaOut.ValueMember = "freCodice"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.txtCommenti)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(740, 287)
        '
        'txtCommenti
        '
        Me.txtCommenti.AcceptsReturn = True
        Me.txtCommenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCommenti.Location = New System.Drawing.Point(0, 0)
        Me.txtCommenti.Multiline = True
        Me.txtCommenti.Name = "txtCommenti"
        Me.txtCommenti.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCommenti.Size = New System.Drawing.Size(740, 287)
        Me.txtCommenti.TabIndex = 10
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.txtRischiResiduiCommento)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(740, 287)
        '
        'txtRischiResiduiCommento
        '
        Me.txtRischiResiduiCommento.AcceptsReturn = True
        Me.txtRischiResiduiCommento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRischiResiduiCommento.Location = New System.Drawing.Point(0, 0)
        Me.txtRischiResiduiCommento.Multiline = True
        Me.txtRischiResiduiCommento.Name = "txtRischiResiduiCommento"
        Me.txtRischiResiduiCommento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRischiResiduiCommento.Size = New System.Drawing.Size(740, 287)
        Me.txtRischiResiduiCommento.TabIndex = 11
        '
        'utcEditCriticitaeAr
        '
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl1)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl2)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl3)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl4)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl5)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl6)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl7)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl9)
        Me.utcEditCriticitaeAr.Controls.Add(Me.UltraTabPageControl10)
        Me.utcEditCriticitaeAr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcEditCriticitaeAr.Location = New System.Drawing.Point(0, 0)
        Me.utcEditCriticitaeAr.Name = "utcEditCriticitaeAr"
        Me.utcEditCriticitaeAr.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcEditCriticitaeAr.Size = New System.Drawing.Size(744, 313)
        Me.utcEditCriticitaeAr.TabIndex = 6
        UltraTab1.TabPage = Me.UltraTabPageControl6
        UltraTab1.Text = "Ciclo di Vita"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Pericolo"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Rischio IN"
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Misure progettuali"
        UltraTab5.TabPage = Me.UltraTabPageControl9
        UltraTab5.Text = "Misure di riduzione"
        UltraTab6.TabPage = Me.UltraTabPageControl10
        UltraTab6.Text = "Misure informative"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "Rischio OUT"
        UltraTab8.TabPage = Me.UltraTabPageControl4
        UltraTab8.Text = "Commenti"
        UltraTab9.TabPage = Me.UltraTabPageControl5
        UltraTab9.Text = "Rischi Residui"
        Me.utcEditCriticitaeAr.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(740, 287)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.txtOrdine)
        Me.PanelBottom.Controls.Add(Me.lblOrdine)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 313)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(744, 48)
        Me.PanelBottom.TabIndex = 7
        '
        'txtOrdine
        '
        Me.txtOrdine.Location = New System.Drawing.Point(56, 16)
        Me.txtOrdine.Name = "txtOrdine"
        Me.txtOrdine.Size = New System.Drawing.Size(80, 20)
        Me.txtOrdine.TabIndex = 0
        '
        'lblOrdine
        '
        Me.lblOrdine.Location = New System.Drawing.Point(8, 16)
        Me.lblOrdine.Name = "lblOrdine"
        Me.lblOrdine.Size = New System.Drawing.Size(48, 16)
        Me.lblOrdine.TabIndex = 2
        Me.lblOrdine.Text = "Ordine:"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(648, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 1
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(544, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsCriticita
        '
        Me.dsCriticita.DataSetName = "XLookUp"
        Me.dsCriticita.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsCriticita.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmEditArCriticita
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(744, 361)
        Me.Controls.Add(Me.utcEditCriticitaeAr)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(760, 400)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(760, 400)
        Me.Name = "FrmEditArCriticita"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modifica"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.PanelCicloDiVita.ResumeLayout(False)
        Me.PanelCicloDiVita.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelPericolo.ResumeLayout(False)
        Me.PanelPericolo.PerformLayout()
        CType(Me.cboPerNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelRischioIn.ResumeLayout(False)
        Me.PanelRischioIn.PerformLayout()
        Me.grbFrequenza.ResumeLayout(False)
        Me.PanelClasseIn.ResumeLayout(False)
        CType(Me.cboEvitabilitaIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGravitaIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProbabilitaIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrequenzaIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.UltraTabPageControl9.PerformLayout()
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.UltraTabPageControl10.PerformLayout()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.PanelRischioOut.ResumeLayout(False)
        Me.PanelRischioOut.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelClasseOut.ResumeLayout(False)
        CType(Me.cboEvitabilitaOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGravitaOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProbabilitaOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrequenzaOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.utcEditCriticitaeAr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditCriticitaeAr.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCriticita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
