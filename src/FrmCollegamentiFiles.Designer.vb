Option Strict On
Option Explicit On 
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCollegamentiFiles
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelAllegati As System.Windows.Forms.Panel
    Friend WithEvents utcCollegamentiFiles As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents btnVaiA As System.Windows.Forms.Button
    Friend WithEvents lsvFiles As System.Windows.Forms.ListView
    Friend WithEvents btnCompatibilitaFiles As System.Windows.Forms.Button

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCollegamentiFiles))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelAllegati = New System.Windows.Forms.Panel
        Me.lsvFiles = New System.Windows.Forms.ListView
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnCompatibilitaFiles = New System.Windows.Forms.Button
        Me.btnVaiA = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.utcCollegamentiFiles = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelAllegati.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcCollegamentiFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcCollegamentiFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelAllegati)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelAllegati
        '
        Me.PanelAllegati.Controls.Add(Me.lsvFiles)
        Me.PanelAllegati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAllegati.Location = New System.Drawing.Point(0, 0)
        Me.PanelAllegati.Name = "PanelAllegati"
        Me.PanelAllegati.Size = New System.Drawing.Size(588, 292)
        Me.PanelAllegati.TabIndex = 0
        '
        'lsvFiles
        '
        Me.lsvFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvFiles.FullRowSelect = True
        Me.lsvFiles.HideSelection = False
        Me.lsvFiles.Location = New System.Drawing.Point(0, 0)
        Me.lsvFiles.Name = "lsvFiles"
        Me.lsvFiles.Size = New System.Drawing.Size(588, 292)
        Me.lsvFiles.TabIndex = 0
        Me.lsvFiles.UseCompatibleStateImageBehavior = False
        Me.lsvFiles.View = System.Windows.Forms.View.Details
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnCompatibilitaFiles)
        Me.PanelBottom.Controls.Add(Me.btnVaiA)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 15
        '
        'btnCompatibilitaFiles
        '
        Me.btnCompatibilitaFiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCompatibilitaFiles.Location = New System.Drawing.Point(160, 12)
        Me.btnCompatibilitaFiles.Name = "btnCompatibilitaFiles"
        Me.btnCompatibilitaFiles.Size = New System.Drawing.Size(216, 24)
        Me.btnCompatibilitaFiles.TabIndex = 3
        Me.btnCompatibilitaFiles.Text = "Controllo Compatibilità Files Immagini"
        '
        'btnVaiA
        '
        Me.btnVaiA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVaiA.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnVaiA.Location = New System.Drawing.Point(392, 12)
        Me.btnVaiA.Name = "btnVaiA"
        Me.btnVaiA.Size = New System.Drawing.Size(88, 24)
        Me.btnVaiA.TabIndex = 4
        Me.btnVaiA.Text = "Vai a..."
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(496, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 5
        Me.btnAnnulla.Text = "Chiudi"
        '
        'utcCollegamentiFiles
        '
        Me.utcCollegamentiFiles.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcCollegamentiFiles.Controls.Add(Me.UltraTabPageControl1)
        Me.utcCollegamentiFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcCollegamentiFiles.Location = New System.Drawing.Point(0, 0)
        Me.utcCollegamentiFiles.Name = "utcCollegamentiFiles"
        Me.utcCollegamentiFiles.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcCollegamentiFiles.Size = New System.Drawing.Size(592, 318)
        Me.utcCollegamentiFiles.TabIndex = 16
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Collegamenti Files"
        Me.utcCollegamentiFiles.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'FrmCollegamentiFiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcCollegamentiFiles)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmCollegamentiFiles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DsBranotix&Fast 5"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelAllegati.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcCollegamentiFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcCollegamentiFiles.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
