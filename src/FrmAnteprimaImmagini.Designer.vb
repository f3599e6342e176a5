Imports Infragistics.Win.UltraWinTabControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnteprimaImmagini
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents utcEditImmaginiFt As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pbxAnteprima As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents PanelAnteprimaBottom As System.Windows.Forms.Panel
    Friend WithEvents txtAnteprimaLink As System.Windows.Forms.TextBox
    Friend WithEvents btnChiudi As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim utcEditImmaginiFt_Tab0 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAnteprimaImmagini))
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pbxAnteprima = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.PanelAnteprimaBottom = New System.Windows.Forms.Panel
        Me.txtAnteprimaLink = New System.Windows.Forms.TextBox
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.utcEditImmaginiFt = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelAnteprimaBottom.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcEditImmaginiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditImmaginiFt.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(388, 292)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pbxAnteprima)
        Me.Panel1.Controls.Add(Me.PanelAnteprimaBottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(388, 292)
        Me.Panel1.TabIndex = 0
        '
        'pbxAnteprima
        '
        Me.pbxAnteprima.BorderShadowColor = System.Drawing.Color.Empty
        Me.pbxAnteprima.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.pbxAnteprima.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbxAnteprima.Location = New System.Drawing.Point(0, 0)
        Me.pbxAnteprima.Name = "pbxAnteprima"
        Me.pbxAnteprima.Size = New System.Drawing.Size(388, 236)
        Me.pbxAnteprima.TabIndex = 1
        '
        'PanelAnteprimaBottom
        '
        Me.PanelAnteprimaBottom.Controls.Add(Me.txtAnteprimaLink)
        Me.PanelAnteprimaBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelAnteprimaBottom.Location = New System.Drawing.Point(0, 236)
        Me.PanelAnteprimaBottom.Name = "PanelAnteprimaBottom"
        Me.PanelAnteprimaBottom.Size = New System.Drawing.Size(388, 56)
        Me.PanelAnteprimaBottom.TabIndex = 0
        '
        'txtAnteprimaLink
        '
        Me.txtAnteprimaLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAnteprimaLink.Location = New System.Drawing.Point(0, 0)
        Me.txtAnteprimaLink.Multiline = True
        Me.txtAnteprimaLink.Name = "txtAnteprimaLink"
        Me.txtAnteprimaLink.ReadOnly = True
        Me.txtAnteprimaLink.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnteprimaLink.Size = New System.Drawing.Size(388, 56)
        Me.txtAnteprimaLink.TabIndex = 1
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(392, 48)
        Me.PanelBottom.TabIndex = 9
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(296, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'utcEditImmaginiFt
        '
        Me.utcEditImmaginiFt.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcEditImmaginiFt.Controls.Add(Me.UltraTabPageControl2)
        Me.utcEditImmaginiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcEditImmaginiFt.Location = New System.Drawing.Point(0, 0)
        Me.utcEditImmaginiFt.Name = "utcEditImmaginiFt"
        Me.utcEditImmaginiFt.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcEditImmaginiFt.Size = New System.Drawing.Size(392, 318)
        Me.utcEditImmaginiFt.TabIndex = 8
        utcEditImmaginiFt_Tab0.TabPage = Me.UltraTabPageControl2
        utcEditImmaginiFt_Tab0.Text = "Immagine"
        Me.utcEditImmaginiFt.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {utcEditImmaginiFt_Tab0})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(388, 292)
        '
        'FrmAnteprimaImmagini
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(392, 366)
        Me.Controls.Add(Me.utcEditImmaginiFt)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 400)
        Me.Name = "FrmAnteprimaImmagini"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anteprima"
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PanelAnteprimaBottom.ResumeLayout(False)
        Me.PanelAnteprimaBottom.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcEditImmaginiFt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditImmaginiFt.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
