Partial Class FrmConvertiDocumento
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnFine As System.Windows.Forms.Button
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelUno As System.Windows.Forms.Panel
    Friend WithEvents btnSfogliaFileOrigine As System.Windows.Forms.Button
    Friend WithEvents txtFileOrigine As System.Windows.Forms.TextBox
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelDue As System.Windows.Forms.Panel
    Friend WithEvents btnSfogliaFileDestinazione As System.Windows.Forms.Button
    Friend WithEvents txtFileDestinazione As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelQuattro As System.Windows.Forms.Panel
    Friend WithEvents btnAnnullaOperazione As System.Windows.Forms.Button
    Friend WithEvents btnAvviaOperazione As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarOperazione As System.Windows.Forms.ProgressBar
    Friend WithEvents lblRiepilogo As System.Windows.Forms.Label
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents utcConversioneDocumento As Infragistics.Win.UltraWinTabControl.UltraTabControl
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConvertiDocumento))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelUno = New System.Windows.Forms.Panel
        Me.btnSfogliaFileOrigine = New System.Windows.Forms.Button
        Me.txtFileOrigine = New System.Windows.Forms.TextBox
        Me.lblFile = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelDue = New System.Windows.Forms.Panel
        Me.btnSfogliaFileDestinazione = New System.Windows.Forms.Button
        Me.txtFileDestinazione = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelQuattro = New System.Windows.Forms.Panel
        Me.btnAnnullaOperazione = New System.Windows.Forms.Button
        Me.btnAvviaOperazione = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ProgressBarOperazione = New System.Windows.Forms.ProgressBar
        Me.lblRiepilogo = New System.Windows.Forms.Label
        Me.txtLog = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnFine = New System.Windows.Forms.Button
        Me.btnIndietro = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.utcConversioneDocumento = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelUno.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelDue.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.PanelQuattro.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcConversioneDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcConversioneDocumento.SuspendLayout()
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
        Me.PanelUno.Controls.Add(Me.btnSfogliaFileOrigine)
        Me.PanelUno.Controls.Add(Me.txtFileOrigine)
        Me.PanelUno.Controls.Add(Me.lblFile)
        Me.PanelUno.Controls.Add(Me.TextBox1)
        Me.PanelUno.Controls.Add(Me.Label1)
        Me.PanelUno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelUno.Location = New System.Drawing.Point(0, 0)
        Me.PanelUno.Name = "PanelUno"
        Me.PanelUno.Size = New System.Drawing.Size(588, 292)
        Me.PanelUno.TabIndex = 0
        '
        'btnSfogliaFileOrigine
        '
        Me.btnSfogliaFileOrigine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfogliaFileOrigine.Location = New System.Drawing.Point(496, 88)
        Me.btnSfogliaFileOrigine.Name = "btnSfogliaFileOrigine"
        Me.btnSfogliaFileOrigine.Size = New System.Drawing.Size(75, 24)
        Me.btnSfogliaFileOrigine.TabIndex = 2
        Me.btnSfogliaFileOrigine.Text = "Sfoglia..."
        '
        'txtFileOrigine
        '
        Me.txtFileOrigine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFileOrigine.Location = New System.Drawing.Point(8, 88)
        Me.txtFileOrigine.Name = "txtFileOrigine"
        Me.txtFileOrigine.Size = New System.Drawing.Size(472, 20)
        Me.txtFileOrigine.TabIndex = 1
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(8, 72)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(144, 16)
        Me.lblFile.TabIndex = 14
        Me.lblFile.Text = "File da convertire:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(8, 144)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(568, 128)
        Me.TextBox1.TabIndex = 3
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
        Me.Label1.Text = "Selezionare il file da convertire"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.PanelDue.Controls.Add(Me.btnSfogliaFileDestinazione)
        Me.PanelDue.Controls.Add(Me.txtFileDestinazione)
        Me.PanelDue.Controls.Add(Me.Label6)
        Me.PanelDue.Controls.Add(Me.TextBox2)
        Me.PanelDue.Controls.Add(Me.Label2)
        Me.PanelDue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDue.Location = New System.Drawing.Point(0, 0)
        Me.PanelDue.Name = "PanelDue"
        Me.PanelDue.Size = New System.Drawing.Size(588, 292)
        Me.PanelDue.TabIndex = 0
        '
        'btnSfogliaFileDestinazione
        '
        Me.btnSfogliaFileDestinazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSfogliaFileDestinazione.Location = New System.Drawing.Point(496, 88)
        Me.btnSfogliaFileDestinazione.Name = "btnSfogliaFileDestinazione"
        Me.btnSfogliaFileDestinazione.Size = New System.Drawing.Size(75, 24)
        Me.btnSfogliaFileDestinazione.TabIndex = 2
        Me.btnSfogliaFileDestinazione.Text = "Sfoglia..."
        '
        'txtFileDestinazione
        '
        Me.txtFileDestinazione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFileDestinazione.Location = New System.Drawing.Point(8, 88)
        Me.txtFileDestinazione.Name = "txtFileDestinazione"
        Me.txtFileDestinazione.Size = New System.Drawing.Size(472, 20)
        Me.txtFileDestinazione.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "File Convertito:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(8, 144)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(568, 128)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "Selezionare il nuovo documento DSBranotix&Fast 5 che conterrà il documento convertito" & _
            " all'ultima versione del motore di valutazione."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(568, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Selezionare il file convertito da salvare"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.PanelQuattro)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(588, 292)
        '
        'PanelQuattro
        '
        Me.PanelQuattro.Controls.Add(Me.btnAnnullaOperazione)
        Me.PanelQuattro.Controls.Add(Me.btnAvviaOperazione)
        Me.PanelQuattro.Controls.Add(Me.Label5)
        Me.PanelQuattro.Controls.Add(Me.ProgressBarOperazione)
        Me.PanelQuattro.Controls.Add(Me.lblRiepilogo)
        Me.PanelQuattro.Controls.Add(Me.txtLog)
        Me.PanelQuattro.Controls.Add(Me.Label4)
        Me.PanelQuattro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelQuattro.Location = New System.Drawing.Point(0, 0)
        Me.PanelQuattro.Name = "PanelQuattro"
        Me.PanelQuattro.Size = New System.Drawing.Size(588, 292)
        Me.PanelQuattro.TabIndex = 2
        '
        'btnAnnullaOperazione
        '
        Me.btnAnnullaOperazione.Location = New System.Drawing.Point(496, 160)
        Me.btnAnnullaOperazione.Name = "btnAnnullaOperazione"
        Me.btnAnnullaOperazione.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnullaOperazione.TabIndex = 2
        Me.btnAnnullaOperazione.Text = "Annulla"
        '
        'btnAvviaOperazione
        '
        Me.btnAvviaOperazione.Location = New System.Drawing.Point(400, 160)
        Me.btnAvviaOperazione.Name = "btnAvviaOperazione"
        Me.btnAvviaOperazione.Size = New System.Drawing.Size(75, 23)
        Me.btnAvviaOperazione.TabIndex = 1
        Me.btnAvviaOperazione.Text = "Avvia"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Conversione Documento:"
        '
        'ProgressBarOperazione
        '
        Me.ProgressBarOperazione.Location = New System.Drawing.Point(8, 160)
        Me.ProgressBarOperazione.Name = "ProgressBarOperazione"
        Me.ProgressBarOperazione.Size = New System.Drawing.Size(376, 23)
        Me.ProgressBarOperazione.TabIndex = 12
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
        Me.Label4.Text = "Riepilogo / Conversione Documento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.PanelBottom.TabIndex = 7
        '
        'btnFine
        '
        Me.btnFine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFine.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFine.Location = New System.Drawing.Point(488, 16)
        Me.btnFine.Name = "btnFine"
        Me.btnFine.Size = New System.Drawing.Size(88, 24)
        Me.btnFine.TabIndex = 4
        Me.btnFine.Text = "Fine"
        '
        'btnIndietro
        '
        Me.btnIndietro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIndietro.Location = New System.Drawing.Point(280, 16)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(88, 24)
        Me.btnIndietro.TabIndex = 2
        Me.btnIndietro.Text = "Indietro"
        '
        'btnAvanti
        '
        Me.btnAvanti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvanti.Location = New System.Drawing.Point(384, 16)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(88, 24)
        Me.btnAvanti.TabIndex = 3
        Me.btnAvanti.Text = "Avanti"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(176, 16)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 1
        Me.btnAnnulla.Text = "Annulla"
        '
        'utcConversioneDocumento
        '
        Me.utcConversioneDocumento.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcConversioneDocumento.Controls.Add(Me.UltraTabPageControl1)
        Me.utcConversioneDocumento.Controls.Add(Me.UltraTabPageControl2)
        Me.utcConversioneDocumento.Controls.Add(Me.UltraTabPageControl4)
        Me.utcConversioneDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcConversioneDocumento.Location = New System.Drawing.Point(0, 0)
        Me.utcConversioneDocumento.Name = "utcConversioneDocumento"
        Me.utcConversioneDocumento.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcConversioneDocumento.Size = New System.Drawing.Size(592, 318)
        Me.utcConversioneDocumento.TabIndex = 6
        UltraTab1.Key = "uno"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Conversione Documento"
        UltraTab2.Key = "due"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Conversione Documento"
        UltraTab3.Key = "tre"
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "Conversione Documento"
        Me.utcConversioneDocumento.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.utcConversioneDocumento.TabStop = False
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'FrmConvertiDocumento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcConversioneDocumento)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmConvertiDocumento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Converti Documento"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelUno.ResumeLayout(False)
        Me.PanelUno.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelDue.ResumeLayout(False)
        Me.PanelDue.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.PanelQuattro.ResumeLayout(False)
        Me.PanelQuattro.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcConversioneDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcConversioneDocumento.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
