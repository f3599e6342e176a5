Option Strict Off
Option Explicit On
Partial Class FrmProprietaDocumento
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProprietaDocumento))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelAllegati = New System.Windows.Forms.Panel()
        Me.lsvProprietaDocumento = New System.Windows.Forms.ListView()
        Me.utcProprietaDocumento = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnModificaTipologia = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelAllegati.SuspendLayout()
        CType(Me.utcProprietaDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcProprietaDocumento.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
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
        Me.PanelAllegati.Controls.Add(Me.lsvProprietaDocumento)
        Me.PanelAllegati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAllegati.Location = New System.Drawing.Point(0, 0)
        Me.PanelAllegati.Name = "PanelAllegati"
        Me.PanelAllegati.Size = New System.Drawing.Size(588, 292)
        Me.PanelAllegati.TabIndex = 0
        '
        'lsvProprietaDocumento
        '
        Me.lsvProprietaDocumento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lsvProprietaDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvProprietaDocumento.FullRowSelect = True
        Me.lsvProprietaDocumento.GridLines = True
        Me.lsvProprietaDocumento.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvProprietaDocumento.Location = New System.Drawing.Point(0, 0)
        Me.lsvProprietaDocumento.MultiSelect = False
        Me.lsvProprietaDocumento.Name = "lsvProprietaDocumento"
        Me.lsvProprietaDocumento.Size = New System.Drawing.Size(588, 292)
        Me.lsvProprietaDocumento.TabIndex = 0
        Me.lsvProprietaDocumento.UseCompatibleStateImageBehavior = False
        Me.lsvProprietaDocumento.View = System.Windows.Forms.View.Details
        '
        'utcProprietaDocumento
        '
        Me.utcProprietaDocumento.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcProprietaDocumento.Controls.Add(Me.UltraTabPageControl1)
        Me.utcProprietaDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcProprietaDocumento.Location = New System.Drawing.Point(0, 0)
        Me.utcProprietaDocumento.Name = "utcProprietaDocumento"
        Me.utcProprietaDocumento.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcProprietaDocumento.Size = New System.Drawing.Size(592, 318)
        Me.utcProprietaDocumento.TabIndex = 16
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Proprietà Documento"
        Me.utcProprietaDocumento.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnModificaTipologia)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 15
        '
        'btnModificaTipologia
        '
        Me.btnModificaTipologia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnModificaTipologia.Location = New System.Drawing.Point(8, 12)
        Me.btnModificaTipologia.Name = "btnModificaTipologia"
        Me.btnModificaTipologia.Size = New System.Drawing.Size(128, 24)
        Me.btnModificaTipologia.TabIndex = 1
        Me.btnModificaTipologia.Text = "Modifica Tipologia..."
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(496, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 2
        Me.btnAnnulla.Text = "Chiudi"
        '
        'FrmProprietaDocumento
        '
        Me.AcceptButton = Me.btnAnnulla
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcProprietaDocumento)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmProprietaDocumento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JalreNor&Fast 5"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelAllegati.ResumeLayout(False)
        CType(Me.utcProprietaDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcProprietaDocumento.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    'Dichiarazione necessaria per Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelAllegati As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents utcProprietaDocumento As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents lsvProprietaDocumento As System.Windows.Forms.ListView
    Friend WithEvents btnModificaTipologia As System.Windows.Forms.Button

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
