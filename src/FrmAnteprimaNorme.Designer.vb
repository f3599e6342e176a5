<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnteprimaNorme
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents utcAnteprimaNorme As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents rtbNormeDettaglio As System.Windows.Forms.RichTextBox

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAnteprimaNorme))
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.rtbNormeDettaglio = New System.Windows.Forms.RichTextBox
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.utcAnteprimaNorme = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcAnteprimaNorme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcAnteprimaNorme.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.rtbNormeDettaglio)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'rtbNormeDettaglio
        '
        Me.rtbNormeDettaglio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbNormeDettaglio.Location = New System.Drawing.Point(0, 0)
        Me.rtbNormeDettaglio.Name = "rtbNormeDettaglio"
        Me.rtbNormeDettaglio.ReadOnly = True
        Me.rtbNormeDettaglio.Size = New System.Drawing.Size(588, 292)
        Me.rtbNormeDettaglio.TabIndex = 5
        Me.rtbNormeDettaglio.Text = ""
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 11
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(496, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'utcAnteprimaNorme
        '
        Me.utcAnteprimaNorme.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcAnteprimaNorme.Controls.Add(Me.UltraTabPageControl2)
        Me.utcAnteprimaNorme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcAnteprimaNorme.Location = New System.Drawing.Point(0, 0)
        Me.utcAnteprimaNorme.Name = "utcAnteprimaNorme"
        Me.utcAnteprimaNorme.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcAnteprimaNorme.Size = New System.Drawing.Size(592, 318)
        Me.utcAnteprimaNorme.TabIndex = 10
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Anteprima"
        Me.utcAnteprimaNorme.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'FrmAnteprimaNorme
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcAnteprimaNorme)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmAnteprimaNorme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DsBranotix&Fast 5"
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcAnteprimaNorme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcAnteprimaNorme.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
