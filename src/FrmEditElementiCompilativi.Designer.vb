Partial Class FrmEditElementiCompilativi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents utcEditElementiCompilativi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtElementoCompilativo As System.Windows.Forms.TextBox
    Friend WithEvents txtEsempio As System.Windows.Forms.TextBox
    Friend WithEvents txtAiuto As System.Windows.Forms.TextBox
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditElementiCompilativi))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtElementoCompilativo = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtAiuto = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtEsempio = New System.Windows.Forms.TextBox
        Me.utcEditElementiCompilativi = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.utcEditElementiCompilativi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditElementiCompilativi.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.txtElementoCompilativo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'txtElementoCompilativo
        '
        Me.txtElementoCompilativo.AcceptsReturn = True
        Me.txtElementoCompilativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtElementoCompilativo.Location = New System.Drawing.Point(0, 0)
        Me.txtElementoCompilativo.Multiline = True
        Me.txtElementoCompilativo.Name = "txtElementoCompilativo"
        Me.txtElementoCompilativo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtElementoCompilativo.Size = New System.Drawing.Size(588, 292)
        Me.txtElementoCompilativo.TabIndex = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtAiuto)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'txtAiuto
        '
        Me.txtAiuto.BackColor = System.Drawing.Color.White
        Me.txtAiuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAiuto.Location = New System.Drawing.Point(0, 0)
        Me.txtAiuto.Multiline = True
        Me.txtAiuto.Name = "txtAiuto"
        Me.txtAiuto.ReadOnly = True
        Me.txtAiuto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAiuto.Size = New System.Drawing.Size(588, 292)
        Me.txtAiuto.TabIndex = 0
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.txtEsempio)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(588, 292)
        '
        'txtEsempio
        '
        Me.txtEsempio.BackColor = System.Drawing.Color.White
        Me.txtEsempio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEsempio.Location = New System.Drawing.Point(0, 0)
        Me.txtEsempio.Multiline = True
        Me.txtEsempio.Name = "txtEsempio"
        Me.txtEsempio.ReadOnly = True
        Me.txtEsempio.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEsempio.Size = New System.Drawing.Size(588, 292)
        Me.txtEsempio.TabIndex = 0
        '
        'utcEditElementiCompilativi
        '
        Me.utcEditElementiCompilativi.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcEditElementiCompilativi.Controls.Add(Me.UltraTabPageControl1)
        Me.utcEditElementiCompilativi.Controls.Add(Me.UltraTabPageControl2)
        Me.utcEditElementiCompilativi.Controls.Add(Me.UltraTabPageControl3)
        Me.utcEditElementiCompilativi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcEditElementiCompilativi.Location = New System.Drawing.Point(0, 0)
        Me.utcEditElementiCompilativi.Name = "utcEditElementiCompilativi"
        Me.utcEditElementiCompilativi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcEditElementiCompilativi.Size = New System.Drawing.Size(592, 318)
        Me.utcEditElementiCompilativi.TabIndex = 0
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "ElementoCompilativo"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Aiuto"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Esempio"
        Me.utcEditElementiCompilativi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 1
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(496, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 1
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(392, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'FrmEditElementiCompilativi
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcEditElementiCompilativi)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmEditElementiCompilativi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modifica"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.utcEditElementiCompilativi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditElementiCompilativi.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
