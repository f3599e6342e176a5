Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "
	
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmStampa))
        Dim ultraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ultraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ultraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ultraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ultraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelUno = New System.Windows.Forms.Panel()
        Me.rdbVR = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdbTD = New System.Windows.Forms.RadioButton()
        Me.rdbFT = New System.Windows.Forms.RadioButton()
        Me.rdbAC = New System.Windows.Forms.RadioButton()
        Me.rdbAR = New System.Windows.Forms.RadioButton()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelDue = New System.Windows.Forms.Panel()
        Me.lblControlloFiles = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelTre = New System.Windows.Forms.Panel()
        Me.btnSfogliaFileStampa = New System.Windows.Forms.Button()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelQuattro = New System.Windows.Forms.Panel()
        Me.chkApriCartella = New System.Windows.Forms.CheckBox()
        Me.chkApriFile = New System.Windows.Forms.CheckBox()
        Me.rdbFontArial = New System.Windows.Forms.RadioButton()
        Me.rdbFontTimes = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelCinque = New System.Windows.Forms.Panel()
        Me.btnAnnullaStampa = New System.Windows.Forms.Button()
        Me.btnAvviaStampa = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProgressBarStampa = New System.Windows.Forms.ProgressBar()
        Me.lblRiepilogo = New System.Windows.Forms.Label()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.utcStampa = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnFine = New System.Windows.Forms.Button()
        Me.btnIndietro = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelUno.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelDue.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.PanelTre.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.PanelQuattro.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.PanelCinque.SuspendLayout()
        CType(Me.utcStampa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcStampa.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelUno)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelUno
        '
        Me.PanelUno.Controls.Add(Me.rdbVR)
        Me.PanelUno.Controls.Add(Me.TextBox1)
        Me.PanelUno.Controls.Add(Me.Label1)
        Me.PanelUno.Controls.Add(Me.rdbTD)
        Me.PanelUno.Controls.Add(Me.rdbFT)
        Me.PanelUno.Controls.Add(Me.rdbAC)
        Me.PanelUno.Controls.Add(Me.rdbAR)
        Me.PanelUno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelUno.Location = New System.Drawing.Point(0, 0)
        Me.PanelUno.Name = "PanelUno"
        Me.PanelUno.Size = New System.Drawing.Size(588, 292)
        Me.PanelUno.TabIndex = 0
        '
        'rdbVR
        '
        Me.rdbVR.Location = New System.Drawing.Point(256, 96)
        Me.rdbVR.Name = "rdbVR"
        Me.rdbVR.Size = New System.Drawing.Size(312, 24)
        Me.rdbVR.TabIndex = 5
        Me.rdbVR.Text = "Valutazione Stima Riduzione dei Rischi Completa"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 144)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(568, 128)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(568, 32)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Selezionare il tipo di stampa da generare"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbTD
        '
        Me.rdbTD.Location = New System.Drawing.Point(456, 56)
        Me.rdbTD.Name = "rdbTD"
        Me.rdbTD.Size = New System.Drawing.Size(112, 24)
        Me.rdbTD.TabIndex = 3
        Me.rdbTD.Text = "Todo List"
        '
        'rdbFT
        '
        Me.rdbFT.Location = New System.Drawing.Point(256, 56)
        Me.rdbFT.Name = "rdbFT"
        Me.rdbFT.Size = New System.Drawing.Size(160, 24)
        Me.rdbFT.TabIndex = 2
        Me.rdbFT.Text = "Fascicolo Tecnico"
        '
        'rdbAC
        '
        Me.rdbAC.Location = New System.Drawing.Point(16, 96)
        Me.rdbAC.Name = "rdbAC"
        Me.rdbAC.Size = New System.Drawing.Size(224, 24)
        Me.rdbAC.TabIndex = 4
        Me.rdbAC.Text = "Valutazione Stima Riduzione dei Rischi"
        '
        'rdbAR
        '
        Me.rdbAR.Location = New System.Drawing.Point(16, 56)
        Me.rdbAR.Name = "rdbAR"
        Me.rdbAR.Size = New System.Drawing.Size(160, 24)
        Me.rdbAR.TabIndex = 1
        Me.rdbAR.Text = "Analisi dei Rischi"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.PanelDue)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'PanelDue
        '
        Me.PanelDue.Controls.Add(Me.lblControlloFiles)
        Me.PanelDue.Controls.Add(Me.TextBox2)
        Me.PanelDue.Controls.Add(Me.Label2)
        Me.PanelDue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDue.Location = New System.Drawing.Point(0, 0)
        Me.PanelDue.Name = "PanelDue"
        Me.PanelDue.Size = New System.Drawing.Size(588, 292)
        Me.PanelDue.TabIndex = 0
        '
        'lblControlloFiles
        '
        Me.lblControlloFiles.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlloFiles.Location = New System.Drawing.Point(8, 64)
        Me.lblControlloFiles.Name = "lblControlloFiles"
        Me.lblControlloFiles.Size = New System.Drawing.Size(568, 56)
        Me.lblControlloFiles.TabIndex = 9
        Me.lblControlloFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(8, 144)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(568, 128)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(568, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Controllo Files"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.PanelTre)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(588, 292)
        '
        'PanelTre
        '
        Me.PanelTre.Controls.Add(Me.btnSfogliaFileStampa)
        Me.PanelTre.Controls.Add(Me.txtFile)
        Me.PanelTre.Controls.Add(Me.lblFile)
        Me.PanelTre.Controls.Add(Me.TextBox3)
        Me.PanelTre.Controls.Add(Me.Label3)
        Me.PanelTre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTre.Location = New System.Drawing.Point(0, 0)
        Me.PanelTre.Name = "PanelTre"
        Me.PanelTre.Size = New System.Drawing.Size(588, 292)
        Me.PanelTre.TabIndex = 1
        '
        'btnSfogliaFileStampa
        '
        Me.btnSfogliaFileStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfogliaFileStampa.Location = New System.Drawing.Point(496, 88)
        Me.btnSfogliaFileStampa.Name = "btnSfogliaFileStampa"
        Me.btnSfogliaFileStampa.Size = New System.Drawing.Size(75, 24)
        Me.btnSfogliaFileStampa.TabIndex = 13
        Me.btnSfogliaFileStampa.Text = "Sfoglia..."
        '
        'txtFile
        '
        Me.txtFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFile.Location = New System.Drawing.Point(8, 88)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(472, 20)
        Me.txtFile.TabIndex = 12
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(8, 72)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(144, 16)
        Me.lblFile.TabIndex = 11
        Me.lblFile.Text = "File di stampa da creare:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(8, 144)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(568, 128)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(568, 32)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "File di stampa"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.PanelQuattro)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(588, 292)
        '
        'PanelQuattro
        '
        Me.PanelQuattro.Controls.Add(Me.chkApriCartella)
        Me.PanelQuattro.Controls.Add(Me.chkApriFile)
        Me.PanelQuattro.Controls.Add(Me.rdbFontArial)
        Me.PanelQuattro.Controls.Add(Me.rdbFontTimes)
        Me.PanelQuattro.Controls.Add(Me.Label6)
        Me.PanelQuattro.Controls.Add(Me.TextBox5)
        Me.PanelQuattro.Controls.Add(Me.Label7)
        Me.PanelQuattro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelQuattro.Location = New System.Drawing.Point(0, 0)
        Me.PanelQuattro.Name = "PanelQuattro"
        Me.PanelQuattro.Size = New System.Drawing.Size(588, 292)
        Me.PanelQuattro.TabIndex = 2
        '
        'chkApriCartella
        '
        Me.chkApriCartella.Location = New System.Drawing.Point(16, 112)
        Me.chkApriCartella.Name = "chkApriCartella"
        Me.chkApriCartella.Size = New System.Drawing.Size(360, 16)
        Me.chkApriCartella.TabIndex = 16
        Me.chkApriCartella.Text = "Apri la cartella contente il file di stampa al termine del processo"
        '
        'chkApriFile
        '
        Me.chkApriFile.Location = New System.Drawing.Point(16, 88)
        Me.chkApriFile.Name = "chkApriFile"
        Me.chkApriFile.Size = New System.Drawing.Size(360, 16)
        Me.chkApriFile.TabIndex = 15
        Me.chkApriFile.Text = "Visualizza il file di stampa al termine del processo di stampa"
        '
        'rdbFontArial
        '
        Me.rdbFontArial.Location = New System.Drawing.Point(224, 56)
        Me.rdbFontArial.Name = "rdbFontArial"
        Me.rdbFontArial.Size = New System.Drawing.Size(48, 16)
        Me.rdbFontArial.TabIndex = 14
        Me.rdbFontArial.Text = "Arial"
        '
        'rdbFontTimes
        '
        Me.rdbFontTimes.Location = New System.Drawing.Point(96, 56)
        Me.rdbFontTimes.Name = "rdbFontTimes"
        Me.rdbFontTimes.Size = New System.Drawing.Size(120, 16)
        Me.rdbFontTimes.TabIndex = 13
        Me.rdbFontTimes.Text = "Times New Roman"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Font di stampa:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(8, 144)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(568, 128)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.Text = resources.GetString("TextBox5.Text")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(568, 32)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Opzioni di stampa"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.PanelCinque)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(588, 292)
        '
        'PanelCinque
        '
        Me.PanelCinque.Controls.Add(Me.btnAnnullaStampa)
        Me.PanelCinque.Controls.Add(Me.btnAvviaStampa)
        Me.PanelCinque.Controls.Add(Me.Label5)
        Me.PanelCinque.Controls.Add(Me.ProgressBarStampa)
        Me.PanelCinque.Controls.Add(Me.lblRiepilogo)
        Me.PanelCinque.Controls.Add(Me.txtLog)
        Me.PanelCinque.Controls.Add(Me.Label4)
        Me.PanelCinque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCinque.Location = New System.Drawing.Point(0, 0)
        Me.PanelCinque.Name = "PanelCinque"
        Me.PanelCinque.Size = New System.Drawing.Size(588, 292)
        Me.PanelCinque.TabIndex = 2
        '
        'btnAnnullaStampa
        '
        Me.btnAnnullaStampa.Location = New System.Drawing.Point(496, 160)
        Me.btnAnnullaStampa.Name = "btnAnnullaStampa"
        Me.btnAnnullaStampa.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnullaStampa.TabIndex = 15
        Me.btnAnnullaStampa.Text = "Annulla"
        '
        'btnAvviaStampa
        '
        Me.btnAvviaStampa.Location = New System.Drawing.Point(400, 160)
        Me.btnAvviaStampa.Name = "btnAvviaStampa"
        Me.btnAvviaStampa.Size = New System.Drawing.Size(75, 23)
        Me.btnAvviaStampa.TabIndex = 14
        Me.btnAvviaStampa.Text = "Avvia"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Generazione stampa:"
        '
        'ProgressBarStampa
        '
        Me.ProgressBarStampa.Location = New System.Drawing.Point(8, 160)
        Me.ProgressBarStampa.Name = "ProgressBarStampa"
        Me.ProgressBarStampa.Size = New System.Drawing.Size(376, 23)
        Me.ProgressBarStampa.TabIndex = 12
        '
        'lblRiepilogo
        '
        Me.lblRiepilogo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiepilogo.Location = New System.Drawing.Point(8, 48)
        Me.lblRiepilogo.Name = "lblRiepilogo"
        Me.lblRiepilogo.Size = New System.Drawing.Size(568, 80)
        Me.lblRiepilogo.TabIndex = 11
        Me.lblRiepilogo.Text = "Riepilogo"
        '
        'txtLog
        '
        Me.txtLog.BackColor = System.Drawing.Color.White
        Me.txtLog.Location = New System.Drawing.Point(8, 192)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(568, 80)
        Me.txtLog.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(568, 32)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Riepilogo / Generazione Stampa"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'utcStampa
        '
        Me.utcStampa.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcStampa.Controls.Add(Me.UltraTabPageControl1)
        Me.utcStampa.Controls.Add(Me.UltraTabPageControl2)
        Me.utcStampa.Controls.Add(Me.UltraTabPageControl3)
        Me.utcStampa.Controls.Add(Me.UltraTabPageControl4)
        Me.utcStampa.Controls.Add(Me.UltraTabPageControl5)
        Me.utcStampa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcStampa.Location = New System.Drawing.Point(0, 0)
        Me.utcStampa.Name = "utcStampa"
        Me.utcStampa.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcStampa.Size = New System.Drawing.Size(592, 318)
        Me.utcStampa.TabIndex = 2
        ultraTab1.Key = "uno"
        ultraTab1.TabPage = Me.UltraTabPageControl1
        ultraTab1.Text = "Stampa"
        ultraTab2.Key = "due"
        ultraTab2.TabPage = Me.UltraTabPageControl2
        ultraTab2.Text = "Stampa"
        ultraTab3.Key = "tre"
        ultraTab3.TabPage = Me.UltraTabPageControl3
        ultraTab3.Text = "Stampa"
        ultraTab4.Key = "quattro"
        ultraTab4.TabPage = Me.UltraTabPageControl5
        ultraTab4.Text = "Stampa"
        ultraTab5.Key = "cinque"
        ultraTab5.TabPage = Me.UltraTabPageControl4
        ultraTab5.Text = "Stampa"
        Me.utcStampa.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {ultraTab1, ultraTab2, ultraTab3, ultraTab4, ultraTab5})
        Me.utcStampa.TabStop = False
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnFine)
        Me.PanelBottom.Controls.Add(Me.btnIndietro)
        Me.PanelBottom.Controls.Add(Me.btnAvanti)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 3
        '
        'btnFine
        '
        Me.btnFine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFine.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFine.Location = New System.Drawing.Point(488, 16)
        Me.btnFine.Name = "btnFine"
        Me.btnFine.Size = New System.Drawing.Size(88, 24)
        Me.btnFine.TabIndex = 5
        Me.btnFine.Text = "Fine"
        '
        'btnIndietro
        '
        Me.btnIndietro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIndietro.Location = New System.Drawing.Point(280, 16)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(88, 24)
        Me.btnIndietro.TabIndex = 4
        Me.btnIndietro.Text = "Indietro"
        '
        'btnAvanti
        '
        Me.btnAvanti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvanti.Location = New System.Drawing.Point(384, 16)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(88, 24)
        Me.btnAvanti.TabIndex = 0
        Me.btnAvanti.Text = "Avanti"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(176, 16)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 3
        Me.btnAnnulla.Text = "Annulla"
        '
        'FrmStampa
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcStampa)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmStampa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stampa"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelUno.ResumeLayout(False)
        Me.PanelUno.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelDue.ResumeLayout(False)
        Me.PanelDue.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.PanelTre.ResumeLayout(False)
        Me.PanelTre.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.PanelQuattro.ResumeLayout(False)
        Me.PanelQuattro.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.PanelCinque.ResumeLayout(False)
        Me.PanelCinque.PerformLayout()
        CType(Me.utcStampa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcStampa.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
