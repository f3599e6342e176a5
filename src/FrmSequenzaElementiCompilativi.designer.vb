Partial Class FrmSequenzaElementiCompilativi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelSingola As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents txtElementoCompilativo As System.Windows.Forms.TextBox
    Friend WithEvents ImageListElementi As System.Windows.Forms.ImageList
    Friend WithEvents lsvParagrafoRiepilogo As System.Windows.Forms.ListView
    Friend WithEvents utcEditElementiCompilativi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtAiuto As System.Windows.Forms.TextBox
    Friend WithEvents lblElementoCompilativo As System.Windows.Forms.Label
    Friend WithEvents txtEsempio As System.Windows.Forms.TextBox
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents lblAvvertimento As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSequenzaElementiCompilativi))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelSingola = New System.Windows.Forms.Panel
        Me.lblElementoCompilativo = New System.Windows.Forms.Label
        Me.txtElementoCompilativo = New System.Windows.Forms.TextBox
        Me.lsvParagrafoRiepilogo = New System.Windows.Forms.ListView
        Me.ImageListElementi = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtAiuto = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtEsempio = New System.Windows.Forms.TextBox
        Me.utcEditElementiCompilativi = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.lblAvvertimento = New System.Windows.Forms.Label
        Me.btnIndietro = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelSingola.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.utcEditElementiCompilativi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditElementiCompilativi.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelSingola)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelSingola
        '
        Me.PanelSingola.Controls.Add(Me.lblElementoCompilativo)
        Me.PanelSingola.Controls.Add(Me.txtElementoCompilativo)
        Me.PanelSingola.Controls.Add(Me.lsvParagrafoRiepilogo)
        Me.PanelSingola.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSingola.Location = New System.Drawing.Point(0, 0)
        Me.PanelSingola.Name = "PanelSingola"
        Me.PanelSingola.Size = New System.Drawing.Size(588, 292)
        Me.PanelSingola.TabIndex = 0
        '
        'lblElementoCompilativo
        '
        Me.lblElementoCompilativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblElementoCompilativo.Location = New System.Drawing.Point(0, 112)
        Me.lblElementoCompilativo.Name = "lblElementoCompilativo"
        Me.lblElementoCompilativo.Size = New System.Drawing.Size(584, 16)
        Me.lblElementoCompilativo.TabIndex = 10
        Me.lblElementoCompilativo.Text = "ElementoCompilativo"
        '
        'txtElementoCompilativo
        '
        Me.txtElementoCompilativo.AcceptsReturn = True
        Me.txtElementoCompilativo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtElementoCompilativo.Location = New System.Drawing.Point(0, 128)
        Me.txtElementoCompilativo.Multiline = True
        Me.txtElementoCompilativo.Name = "txtElementoCompilativo"
        Me.txtElementoCompilativo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtElementoCompilativo.Size = New System.Drawing.Size(588, 160)
        Me.txtElementoCompilativo.TabIndex = 1
        '
        'lsvParagrafoRiepilogo
        '
        Me.lsvParagrafoRiepilogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lsvParagrafoRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.lsvParagrafoRiepilogo.MultiSelect = False
        Me.lsvParagrafoRiepilogo.Name = "lsvParagrafoRiepilogo"
        Me.lsvParagrafoRiepilogo.Size = New System.Drawing.Size(588, 100)
        Me.lsvParagrafoRiepilogo.SmallImageList = Me.ImageListElementi
        Me.lsvParagrafoRiepilogo.TabIndex = 9
        Me.lsvParagrafoRiepilogo.TabStop = False
        Me.lsvParagrafoRiepilogo.UseCompatibleStateImageBehavior = False
        Me.lsvParagrafoRiepilogo.View = System.Windows.Forms.View.Details
        '
        'ImageListElementi
        '
        Me.ImageListElementi.ImageStream = CType(resources.GetObject("ImageListElementi.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListElementi.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListElementi.Images.SetKeyName(0, "")
        Me.ImageListElementi.Images.SetKeyName(1, "")
        Me.ImageListElementi.Images.SetKeyName(2, "")
        Me.ImageListElementi.Images.SetKeyName(3, "")
        Me.ImageListElementi.Images.SetKeyName(4, "")
        Me.ImageListElementi.Images.SetKeyName(5, "")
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
        Me.txtAiuto.TabIndex = 1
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
        Me.txtEsempio.TabIndex = 1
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
        Me.utcEditElementiCompilativi.TabIndex = 2
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "ElementoCompilativo"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Aiuto"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Esempio"
        Me.utcEditElementiCompilativi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.utcEditElementiCompilativi.TabStop = False
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.lblAvvertimento)
        Me.PanelBottom.Controls.Add(Me.btnIndietro)
        Me.PanelBottom.Controls.Add(Me.btnAvanti)
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 3
        '
        'lblAvvertimento
        '
        Me.lblAvvertimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAvvertimento.Location = New System.Drawing.Point(112, 8)
        Me.lblAvvertimento.Name = "lblAvvertimento"
        Me.lblAvvertimento.Size = New System.Drawing.Size(272, 32)
        Me.lblAvvertimento.TabIndex = 5
        Me.lblAvvertimento.Text = "Attenzione! Il savataggio avviene in automatico, non sarà possibile annullare le " & _
            "modifiche apportate."
        Me.lblAvvertimento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnIndietro
        '
        Me.btnIndietro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIndietro.Location = New System.Drawing.Point(400, 12)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(88, 24)
        Me.btnIndietro.TabIndex = 3
        Me.btnIndietro.Text = "Indietro"
        '
        'btnAvanti
        '
        Me.btnAvanti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvanti.Location = New System.Drawing.Point(496, 12)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(88, 24)
        Me.btnAvanti.TabIndex = 4
        Me.btnAvanti.Text = "Avanti"
        '
        'btnChiudi
        '
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(8, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 2
        Me.btnChiudi.Text = "Chiudi"
        '
        'FrmSequenzaElementiCompilativi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcEditElementiCompilativi)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmSequenzaElementiCompilativi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sequenza"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelSingola.ResumeLayout(False)
        Me.PanelSingola.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.utcEditElementiCompilativi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditElementiCompilativi.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
