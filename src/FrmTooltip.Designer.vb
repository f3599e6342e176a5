<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTooltip
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents txtTips As System.Windows.Forms.TextBox
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents btnGuida As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnVF As System.Windows.Forms.Button
    Friend WithEvents PanelCenter As System.Windows.Forms.Panel
    Friend WithEvents chkNonMostrareSuggerimenti As System.Windows.Forms.CheckBox
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTooltip))
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.chkNonMostrareSuggerimenti = New System.Windows.Forms.CheckBox
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.btnGuida = New System.Windows.Forms.Button
        Me.btnTutorial = New System.Windows.Forms.Button
        Me.btnVF = New System.Windows.Forms.Button
        Me.PanelCenter = New System.Windows.Forms.Panel
        Me.txtTips = New System.Windows.Forms.TextBox
        Me.PanelBottom.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelCenter.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.chkNonMostrareSuggerimenti)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 263)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(406, 40)
        Me.PanelBottom.TabIndex = 0
        '
        'chkNonMostrareSuggerimenti
        '
        Me.chkNonMostrareSuggerimenti.Location = New System.Drawing.Point(8, 8)
        Me.chkNonMostrareSuggerimenti.Name = "chkNonMostrareSuggerimenti"
        Me.chkNonMostrareSuggerimenti.Size = New System.Drawing.Size(456, 24)
        Me.chkNonMostrareSuggerimenti.TabIndex = 0
        Me.chkNonMostrareSuggerimenti.Text = "Non visualizzare la finestra dei suggerimenti ad ogni avvio dell'applicazione"
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.btnGuida)
        Me.PanelTop.Controls.Add(Me.btnTutorial)
        Me.PanelTop.Controls.Add(Me.btnVF)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(406, 136)
        Me.PanelTop.TabIndex = 1
        '
        'btnGuida
        '
        Me.btnGuida.Image = CType(resources.GetObject("btnGuida.Image"), System.Drawing.Image)
        Me.btnGuida.Location = New System.Drawing.Point(236, 24)
        Me.btnGuida.Name = "btnGuida"
        Me.btnGuida.Size = New System.Drawing.Size(104, 88)
        Me.btnGuida.TabIndex = 2
        Me.btnGuida.Text = "Guida all'Uso"
        Me.btnGuida.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnTutorial
        '
        Me.btnTutorial.Image = CType(resources.GetObject("btnTutorial.Image"), System.Drawing.Image)
        Me.btnTutorial.Location = New System.Drawing.Point(192, 24)
        Me.btnTutorial.Name = "btnTutorial"
        Me.btnTutorial.Size = New System.Drawing.Size(104, 88)
        Me.btnTutorial.TabIndex = 1
        Me.btnTutorial.Text = "Tutorial"
        Me.btnTutorial.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTutorial.Visible = False
        '
        'btnVF
        '
        Me.btnVF.Image = CType(resources.GetObject("btnVF.Image"), System.Drawing.Image)
        Me.btnVF.Location = New System.Drawing.Point(62, 24)
        Me.btnVF.Name = "btnVF"
        Me.btnVF.Size = New System.Drawing.Size(104, 88)
        Me.btnVF.TabIndex = 0
        Me.btnVF.Text = "DSBranotixFast 5"
        Me.btnVF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PanelCenter
        '
        Me.PanelCenter.Controls.Add(Me.txtTips)
        Me.PanelCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCenter.Location = New System.Drawing.Point(0, 136)
        Me.PanelCenter.Name = "PanelCenter"
        Me.PanelCenter.Size = New System.Drawing.Size(406, 127)
        Me.PanelCenter.TabIndex = 2
        '
        'txtTips
        '
        Me.txtTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTips.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTips.Location = New System.Drawing.Point(0, 0)
        Me.txtTips.Multiline = True
        Me.txtTips.Name = "txtTips"
        Me.txtTips.Size = New System.Drawing.Size(406, 127)
        Me.txtTips.TabIndex = 0
        Me.txtTips.Text = "Attenzione:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rispetto alla versioni precedenti dei soft" & _
            "ware Va.R.E.S. e Fa.S.T. il salvataggio, in DSBranotix&Fa" & _
            "st 5, viene effettuato automaticamente ad ogni operazione."
        '
        'FrmTooltip
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(406, 303)
        Me.Controls.Add(Me.PanelCenter)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTooltip"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Suggerimenti"
        Me.TopMost = True
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelCenter.ResumeLayout(False)
        Me.PanelCenter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
