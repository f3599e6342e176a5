Partial Public Class FrmEditFtValutazione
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents utcEditValutazioneFt As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents txtConformita As System.Windows.Forms.TextBox
    Friend WithEvents txtSicurezza As System.Windows.Forms.TextBox
    Friend WithEvents txtCommento As System.Windows.Forms.TextBox
    Friend WithEvents lblOrdine As System.Windows.Forms.Label
    Friend WithEvents txtOrdine As System.Windows.Forms.TextBox
    Friend WithEvents btnIncollaTutto As System.Windows.Forms.Button
    Friend WithEvents btnCopiaTutto As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab() ' Zone ed eventi validi per la conformità
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditFtValutazione))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtConformita = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtSicurezza = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtCommento = New System.Windows.Forms.TextBox()
        Me.utcEditValutazioneFt = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnCopiaTutto = New System.Windows.Forms.Button()
        Me.btnIncollaTutto = New System.Windows.Forms.Button()
        Me.txtOrdine = New System.Windows.Forms.TextBox()
        Me.lblOrdine = New System.Windows.Forms.Label()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.utcEditValutazioneFt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditValutazioneFt.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.txtConformita)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'txtConformita
        '
        Me.txtConformita.AcceptsReturn = True
        Me.txtConformita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtConformita.Location = New System.Drawing.Point(0, 0)
        Me.txtConformita.Multiline = True
        Me.txtConformita.Name = "txtConformita"
        Me.txtConformita.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConformita.Size = New System.Drawing.Size(588, 292)
        Me.txtConformita.TabIndex = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtSicurezza)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'txtSicurezza
        '
        Me.txtSicurezza.AcceptsReturn = True
        Me.txtSicurezza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSicurezza.Location = New System.Drawing.Point(0, 0)
        Me.txtSicurezza.Multiline = True
        Me.txtSicurezza.Name = "txtSicurezza"
        Me.txtSicurezza.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSicurezza.Size = New System.Drawing.Size(588, 292)
        Me.txtSicurezza.TabIndex = 0
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.txtCommento)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(588, 292)
        '
        'txtCommento
        '
        Me.txtCommento.AcceptsReturn = True
        Me.txtCommento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCommento.Location = New System.Drawing.Point(0, 0)
        Me.txtCommento.Multiline = True
        Me.txtCommento.Name = "txtCommento"
        Me.txtCommento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCommento.Size = New System.Drawing.Size(588, 292)
        Me.txtCommento.TabIndex = 0
        '
        'utcEditValutazioneFt
        '
        Me.utcEditValutazioneFt.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcEditValutazioneFt.Controls.Add(Me.UltraTabPageControl1)
        Me.utcEditValutazioneFt.Controls.Add(Me.UltraTabPageControl2)
        Me.utcEditValutazioneFt.Controls.Add(Me.UltraTabPageControl3)
        Me.utcEditValutazioneFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcEditValutazioneFt.Location = New System.Drawing.Point(0, 0)
        Me.utcEditValutazioneFt.Name = "utcEditValutazioneFt"
        Me.utcEditValutazioneFt.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcEditValutazioneFt.Size = New System.Drawing.Size(592, 318)
        Me.utcEditValutazioneFt.TabIndex = 2
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Zone ed eventi validi per la conformità"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Misure di sicurezza adottate"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Commento"
        Me.utcEditValutazioneFt.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnCopiaTutto)
        Me.PanelBottom.Controls.Add(Me.btnIncollaTutto)
        Me.PanelBottom.Controls.Add(Me.txtOrdine)
        Me.PanelBottom.Controls.Add(Me.lblOrdine)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 3
        '
        'btnCopiaTutto
        '
        Me.btnCopiaTutto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopiaTutto.Location = New System.Drawing.Point(184, 12)
        Me.btnCopiaTutto.Name = "btnCopiaTutto"
        Me.btnCopiaTutto.Size = New System.Drawing.Size(88, 24)
        Me.btnCopiaTutto.TabIndex = 1
        Me.btnCopiaTutto.Text = "Copia Tutto"
        '
        'btnIncollaTutto
        '
        Me.btnIncollaTutto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncollaTutto.Location = New System.Drawing.Point(288, 12)
        Me.btnIncollaTutto.Name = "btnIncollaTutto"
        Me.btnIncollaTutto.Size = New System.Drawing.Size(88, 24)
        Me.btnIncollaTutto.TabIndex = 2
        Me.btnIncollaTutto.Text = "Incolla Tutto"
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
        Me.btnAnnulla.Location = New System.Drawing.Point(496, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 4
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(392, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "Ok"
        '
        'FrmEditFtValutazione
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcEditValutazioneFt)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmEditFtValutazione"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modifica"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.utcEditValutazioneFt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditValutazioneFt.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
