<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditSilPl
    Inherits System.Windows.Forms.Form
    
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Friend WithEvents grbSIL As System.Windows.Forms.GroupBox
    Friend WithEvents PanelClasseIn As System.Windows.Forms.Panel
    Friend WithEvents in_lbl1_1415 As System.Windows.Forms.Label
    Friend WithEvents in_lbl1_1113 As System.Windows.Forms.Label
    Friend WithEvents in_lbl1_810 As System.Windows.Forms.Label
    Friend WithEvents in_lbl1_57 As System.Windows.Forms.Label
    Friend WithEvents in_lbl1_34 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents in_lbl2_1415 As System.Windows.Forms.Label
    Friend WithEvents in_lbl2_1113 As System.Windows.Forms.Label
    Friend WithEvents in_lbl2_810 As System.Windows.Forms.Label
    Friend WithEvents in_lbl2_57 As System.Windows.Forms.Label
    Friend WithEvents in_lbl2_34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents in_lbl3_1415 As System.Windows.Forms.Label
    Friend WithEvents in_lbl3_1113 As System.Windows.Forms.Label
    Friend WithEvents in_lbl3_810 As System.Windows.Forms.Label
    Friend WithEvents in_lbl3_57 As System.Windows.Forms.Label
    Friend WithEvents in_lbl3_34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents in_lbl4_1415 As System.Windows.Forms.Label
    Friend WithEvents in_lbl4_1113 As System.Windows.Forms.Label
    Friend WithEvents in_lbl4_810 As System.Windows.Forms.Label
    Friend WithEvents in_lbl4_57 As System.Windows.Forms.Label
    Friend WithEvents in_lbl4_34 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents grpPL As System.Windows.Forms.GroupBox
    Friend WithEvents PanelClasseOut As System.Windows.Forms.Panel
    Friend WithEvents out_lbl1_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl1_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl1_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl1_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl1_34 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents out_lbl2_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl2_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl2_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl2_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl2_34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_34 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_34 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditSilPl))
        Me.grbSIL = New System.Windows.Forms.GroupBox
        Me.PanelClasseIn = New System.Windows.Forms.Panel
        Me.in_lbl1_1415 = New System.Windows.Forms.Label
        Me.in_lbl1_1113 = New System.Windows.Forms.Label
        Me.in_lbl1_810 = New System.Windows.Forms.Label
        Me.in_lbl1_57 = New System.Windows.Forms.Label
        Me.in_lbl1_34 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.in_lbl2_1415 = New System.Windows.Forms.Label
        Me.in_lbl2_1113 = New System.Windows.Forms.Label
        Me.in_lbl2_810 = New System.Windows.Forms.Label
        Me.in_lbl2_57 = New System.Windows.Forms.Label
        Me.in_lbl2_34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.in_lbl3_1415 = New System.Windows.Forms.Label
        Me.in_lbl3_1113 = New System.Windows.Forms.Label
        Me.in_lbl3_810 = New System.Windows.Forms.Label
        Me.in_lbl3_57 = New System.Windows.Forms.Label
        Me.in_lbl3_34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.in_lbl4_1415 = New System.Windows.Forms.Label
        Me.in_lbl4_1113 = New System.Windows.Forms.Label
        Me.in_lbl4_810 = New System.Windows.Forms.Label
        Me.in_lbl4_57 = New System.Windows.Forms.Label
        Me.in_lbl4_34 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.grpPL = New System.Windows.Forms.GroupBox
        Me.PanelClasseOut = New System.Windows.Forms.Panel
        Me.out_lbl1_1415 = New System.Windows.Forms.Label
        Me.out_lbl1_1113 = New System.Windows.Forms.Label
        Me.out_lbl1_810 = New System.Windows.Forms.Label
        Me.out_lbl1_57 = New System.Windows.Forms.Label
        Me.out_lbl1_34 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.out_lbl2_1415 = New System.Windows.Forms.Label
        Me.out_lbl2_1113 = New System.Windows.Forms.Label
        Me.out_lbl2_810 = New System.Windows.Forms.Label
        Me.out_lbl2_57 = New System.Windows.Forms.Label
        Me.out_lbl2_34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.out_lbl3_1415 = New System.Windows.Forms.Label
        Me.out_lbl3_1113 = New System.Windows.Forms.Label
        Me.out_lbl3_810 = New System.Windows.Forms.Label
        Me.out_lbl3_57 = New System.Windows.Forms.Label
        Me.out_lbl3_34 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.out_lbl4_1415 = New System.Windows.Forms.Label
        Me.out_lbl4_1113 = New System.Windows.Forms.Label
        Me.out_lbl4_810 = New System.Windows.Forms.Label
        Me.out_lbl4_57 = New System.Windows.Forms.Label
        Me.out_lbl4_34 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.grbSIL.SuspendLayout()
        Me.PanelClasseIn.SuspendLayout()
        Me.grpPL.SuspendLayout()
        Me.PanelClasseOut.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbSIL
        '
        Me.grbSIL.Controls.Add(Me.PanelClasseIn)
        Me.grbSIL.Location = New System.Drawing.Point(8, 8)
        Me.grbSIL.Name = "grbSIL"
        Me.grbSIL.Size = New System.Drawing.Size(336, 152)
        Me.grbSIL.TabIndex = 0
        Me.grbSIL.TabStop = False
        Me.grbSIL.Text = "SIL"
        '
        'PanelClasseIn
        '
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl1_34)
        Me.PanelClasseIn.Controls.Add(Me.Label42)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl2_34)
        Me.PanelClasseIn.Controls.Add(Me.Label36)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl3_34)
        Me.PanelClasseIn.Controls.Add(Me.Label30)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_1415)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_1113)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_810)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_57)
        Me.PanelClasseIn.Controls.Add(Me.in_lbl4_34)
        Me.PanelClasseIn.Controls.Add(Me.Label24)
        Me.PanelClasseIn.Controls.Add(Me.Label12)
        Me.PanelClasseIn.Controls.Add(Me.Label13)
        Me.PanelClasseIn.Controls.Add(Me.Label14)
        Me.PanelClasseIn.Controls.Add(Me.Label16)
        Me.PanelClasseIn.Controls.Add(Me.Label17)
        Me.PanelClasseIn.Controls.Add(Me.Label7)
        Me.PanelClasseIn.Controls.Add(Me.Label15)
        Me.PanelClasseIn.Location = New System.Drawing.Point(16, 24)
        Me.PanelClasseIn.Name = "PanelClasseIn"
        Me.PanelClasseIn.Size = New System.Drawing.Size(304, 112)
        Me.PanelClasseIn.TabIndex = 30
        '
        'in_lbl1_1415
        '
        Me.in_lbl1_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl1_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_1415.Location = New System.Drawing.Point(248, 88)
        Me.in_lbl1_1415.Name = "in_lbl1_1415"
        Me.in_lbl1_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_1415.TabIndex = 72
        Me.in_lbl1_1415.Text = "SIL 1"
        Me.in_lbl1_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_1113
        '
        Me.in_lbl1_1113.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl1_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_1113.Location = New System.Drawing.Point(200, 88)
        Me.in_lbl1_1113.Name = "in_lbl1_1113"
        Me.in_lbl1_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_1113.TabIndex = 71
        Me.in_lbl1_1113.Text = "+ MIS"
        Me.in_lbl1_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_810
        '
        Me.in_lbl1_810.BackColor = System.Drawing.Color.White
        Me.in_lbl1_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_810.Location = New System.Drawing.Point(152, 88)
        Me.in_lbl1_810.Name = "in_lbl1_810"
        Me.in_lbl1_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_810.TabIndex = 70
        Me.in_lbl1_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_57
        '
        Me.in_lbl1_57.BackColor = System.Drawing.Color.White
        Me.in_lbl1_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_57.Location = New System.Drawing.Point(104, 88)
        Me.in_lbl1_57.Name = "in_lbl1_57"
        Me.in_lbl1_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_57.TabIndex = 69
        Me.in_lbl1_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl1_34
        '
        Me.in_lbl1_34.BackColor = System.Drawing.Color.White
        Me.in_lbl1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl1_34.Location = New System.Drawing.Point(56, 88)
        Me.in_lbl1_34.Name = "in_lbl1_34"
        Me.in_lbl1_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl1_34.TabIndex = 68
        Me.in_lbl1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(8, 88)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 16)
        Me.Label42.TabIndex = 67
        Me.Label42.Text = "1"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_1415
        '
        Me.in_lbl2_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl2_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_1415.Location = New System.Drawing.Point(248, 72)
        Me.in_lbl2_1415.Name = "in_lbl2_1415"
        Me.in_lbl2_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_1415.TabIndex = 66
        Me.in_lbl2_1415.Text = "SIL 2"
        Me.in_lbl2_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_1113
        '
        Me.in_lbl2_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl2_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_1113.Location = New System.Drawing.Point(200, 72)
        Me.in_lbl2_1113.Name = "in_lbl2_1113"
        Me.in_lbl2_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_1113.TabIndex = 65
        Me.in_lbl2_1113.Text = "SIL 1"
        Me.in_lbl2_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_810
        '
        Me.in_lbl2_810.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl2_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_810.Location = New System.Drawing.Point(152, 72)
        Me.in_lbl2_810.Name = "in_lbl2_810"
        Me.in_lbl2_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_810.TabIndex = 64
        Me.in_lbl2_810.Text = "+ MIS"
        Me.in_lbl2_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_57
        '
        Me.in_lbl2_57.BackColor = System.Drawing.Color.White
        Me.in_lbl2_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_57.Location = New System.Drawing.Point(104, 72)
        Me.in_lbl2_57.Name = "in_lbl2_57"
        Me.in_lbl2_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_57.TabIndex = 63
        Me.in_lbl2_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl2_34
        '
        Me.in_lbl2_34.BackColor = System.Drawing.Color.White
        Me.in_lbl2_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl2_34.Location = New System.Drawing.Point(56, 72)
        Me.in_lbl2_34.Name = "in_lbl2_34"
        Me.in_lbl2_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl2_34.TabIndex = 62
        Me.in_lbl2_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(8, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 16)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_1415
        '
        Me.in_lbl3_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_1415.Location = New System.Drawing.Point(248, 56)
        Me.in_lbl3_1415.Name = "in_lbl3_1415"
        Me.in_lbl3_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_1415.TabIndex = 60
        Me.in_lbl3_1415.Text = "SIL 3"
        Me.in_lbl3_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_1113
        '
        Me.in_lbl3_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_1113.Location = New System.Drawing.Point(200, 56)
        Me.in_lbl3_1113.Name = "in_lbl3_1113"
        Me.in_lbl3_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_1113.TabIndex = 59
        Me.in_lbl3_1113.Text = "SIL 2"
        Me.in_lbl3_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_810
        '
        Me.in_lbl3_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl3_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_810.Location = New System.Drawing.Point(152, 56)
        Me.in_lbl3_810.Name = "in_lbl3_810"
        Me.in_lbl3_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_810.TabIndex = 58
        Me.in_lbl3_810.Text = "SIL 1"
        Me.in_lbl3_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_57
        '
        Me.in_lbl3_57.BackColor = System.Drawing.Color.Yellow
        Me.in_lbl3_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_57.Location = New System.Drawing.Point(104, 56)
        Me.in_lbl3_57.Name = "in_lbl3_57"
        Me.in_lbl3_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_57.TabIndex = 57
        Me.in_lbl3_57.Text = "+ MIS"
        Me.in_lbl3_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl3_34
        '
        Me.in_lbl3_34.BackColor = System.Drawing.Color.White
        Me.in_lbl3_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl3_34.Location = New System.Drawing.Point(56, 56)
        Me.in_lbl3_34.Name = "in_lbl3_34"
        Me.in_lbl3_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl3_34.TabIndex = 56
        Me.in_lbl3_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(8, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 16)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "3"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_1415
        '
        Me.in_lbl4_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_1415.Location = New System.Drawing.Point(248, 40)
        Me.in_lbl4_1415.Name = "in_lbl4_1415"
        Me.in_lbl4_1415.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_1415.TabIndex = 54
        Me.in_lbl4_1415.Text = "SIL 3"
        Me.in_lbl4_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_1113
        '
        Me.in_lbl4_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_1113.Location = New System.Drawing.Point(200, 40)
        Me.in_lbl4_1113.Name = "in_lbl4_1113"
        Me.in_lbl4_1113.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_1113.TabIndex = 53
        Me.in_lbl4_1113.Text = "SIL 3"
        Me.in_lbl4_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_810
        '
        Me.in_lbl4_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_810.Location = New System.Drawing.Point(152, 40)
        Me.in_lbl4_810.Name = "in_lbl4_810"
        Me.in_lbl4_810.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_810.TabIndex = 52
        Me.in_lbl4_810.Text = "SIL 2"
        Me.in_lbl4_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_57
        '
        Me.in_lbl4_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_57.Location = New System.Drawing.Point(104, 40)
        Me.in_lbl4_57.Name = "in_lbl4_57"
        Me.in_lbl4_57.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_57.TabIndex = 51
        Me.in_lbl4_57.Text = "SIL 2"
        Me.in_lbl4_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in_lbl4_34
        '
        Me.in_lbl4_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in_lbl4_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.in_lbl4_34.Location = New System.Drawing.Point(56, 40)
        Me.in_lbl4_34.Name = "in_lbl4_34"
        Me.in_lbl4_34.Size = New System.Drawing.Size(48, 16)
        Me.in_lbl4_34.TabIndex = 50
        Me.in_lbl4_34.Text = "SIL 2"
        Me.in_lbl4_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(8, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(248, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "14-15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(200, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "11-13"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(152, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "8-10"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(104, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "5-7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(56, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "3-4"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(56, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Classe Cl"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 32)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Gravità Se"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpPL
        '
        Me.grpPL.Controls.Add(Me.PanelClasseOut)
        Me.grpPL.Location = New System.Drawing.Point(8, 168)
        Me.grpPL.Name = "grpPL"
        Me.grpPL.Size = New System.Drawing.Size(336, 152)
        Me.grpPL.TabIndex = 1
        Me.grpPL.TabStop = False
        Me.grpPL.Text = "PL"
        '
        'PanelClasseOut
        '
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl1_34)
        Me.PanelClasseOut.Controls.Add(Me.Label28)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl2_34)
        Me.PanelClasseOut.Controls.Add(Me.Label35)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl3_34)
        Me.PanelClasseOut.Controls.Add(Me.Label44)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_1415)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_1113)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_810)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_57)
        Me.PanelClasseOut.Controls.Add(Me.out_lbl4_34)
        Me.PanelClasseOut.Controls.Add(Me.Label50)
        Me.PanelClasseOut.Controls.Add(Me.Label51)
        Me.PanelClasseOut.Controls.Add(Me.Label52)
        Me.PanelClasseOut.Controls.Add(Me.Label53)
        Me.PanelClasseOut.Controls.Add(Me.Label54)
        Me.PanelClasseOut.Controls.Add(Me.Label55)
        Me.PanelClasseOut.Controls.Add(Me.Label56)
        Me.PanelClasseOut.Controls.Add(Me.Label57)
        Me.PanelClasseOut.Location = New System.Drawing.Point(16, 24)
        Me.PanelClasseOut.Name = "PanelClasseOut"
        Me.PanelClasseOut.Size = New System.Drawing.Size(304, 112)
        Me.PanelClasseOut.TabIndex = 30
        '
        'out_lbl1_1415
        '
        Me.out_lbl1_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl1_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_1415.Location = New System.Drawing.Point(248, 88)
        Me.out_lbl1_1415.Name = "out_lbl1_1415"
        Me.out_lbl1_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_1415.TabIndex = 72
        Me.out_lbl1_1415.Text = "b/c"
        Me.out_lbl1_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_1113
        '
        Me.out_lbl1_1113.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl1_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_1113.Location = New System.Drawing.Point(200, 88)
        Me.out_lbl1_1113.Name = "out_lbl1_1113"
        Me.out_lbl1_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_1113.TabIndex = 71
        Me.out_lbl1_1113.Text = "a"
        Me.out_lbl1_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_810
        '
        Me.out_lbl1_810.BackColor = System.Drawing.Color.White
        Me.out_lbl1_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_810.Location = New System.Drawing.Point(152, 88)
        Me.out_lbl1_810.Name = "out_lbl1_810"
        Me.out_lbl1_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_810.TabIndex = 70
        Me.out_lbl1_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_57
        '
        Me.out_lbl1_57.BackColor = System.Drawing.Color.White
        Me.out_lbl1_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_57.Location = New System.Drawing.Point(104, 88)
        Me.out_lbl1_57.Name = "out_lbl1_57"
        Me.out_lbl1_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_57.TabIndex = 69
        Me.out_lbl1_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl1_34
        '
        Me.out_lbl1_34.BackColor = System.Drawing.Color.White
        Me.out_lbl1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl1_34.Location = New System.Drawing.Point(56, 88)
        Me.out_lbl1_34.Name = "out_lbl1_34"
        Me.out_lbl1_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl1_34.TabIndex = 68
        Me.out_lbl1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(8, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 16)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_1415
        '
        Me.out_lbl2_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl2_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_1415.Location = New System.Drawing.Point(248, 72)
        Me.out_lbl2_1415.Name = "out_lbl2_1415"
        Me.out_lbl2_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_1415.TabIndex = 66
        Me.out_lbl2_1415.Text = "d"
        Me.out_lbl2_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_1113
        '
        Me.out_lbl2_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl2_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_1113.Location = New System.Drawing.Point(200, 72)
        Me.out_lbl2_1113.Name = "out_lbl2_1113"
        Me.out_lbl2_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_1113.TabIndex = 65
        Me.out_lbl2_1113.Text = "b/c"
        Me.out_lbl2_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_810
        '
        Me.out_lbl2_810.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl2_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_810.Location = New System.Drawing.Point(152, 72)
        Me.out_lbl2_810.Name = "out_lbl2_810"
        Me.out_lbl2_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_810.TabIndex = 64
        Me.out_lbl2_810.Text = "a"
        Me.out_lbl2_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_57
        '
        Me.out_lbl2_57.BackColor = System.Drawing.Color.White
        Me.out_lbl2_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_57.Location = New System.Drawing.Point(104, 72)
        Me.out_lbl2_57.Name = "out_lbl2_57"
        Me.out_lbl2_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_57.TabIndex = 63
        Me.out_lbl2_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl2_34
        '
        Me.out_lbl2_34.BackColor = System.Drawing.Color.White
        Me.out_lbl2_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl2_34.Location = New System.Drawing.Point(56, 72)
        Me.out_lbl2_34.Name = "out_lbl2_34"
        Me.out_lbl2_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl2_34.TabIndex = 62
        Me.out_lbl2_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(8, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_1415
        '
        Me.out_lbl3_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_1415.Location = New System.Drawing.Point(248, 56)
        Me.out_lbl3_1415.Name = "out_lbl3_1415"
        Me.out_lbl3_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_1415.TabIndex = 60
        Me.out_lbl3_1415.Text = "e"
        Me.out_lbl3_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_1113
        '
        Me.out_lbl3_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_1113.Location = New System.Drawing.Point(200, 56)
        Me.out_lbl3_1113.Name = "out_lbl3_1113"
        Me.out_lbl3_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_1113.TabIndex = 59
        Me.out_lbl3_1113.Text = "d"
        Me.out_lbl3_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_810
        '
        Me.out_lbl3_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl3_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_810.Location = New System.Drawing.Point(152, 56)
        Me.out_lbl3_810.Name = "out_lbl3_810"
        Me.out_lbl3_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_810.TabIndex = 58
        Me.out_lbl3_810.Text = "b/c"
        Me.out_lbl3_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_57
        '
        Me.out_lbl3_57.BackColor = System.Drawing.Color.Yellow
        Me.out_lbl3_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_57.Location = New System.Drawing.Point(104, 56)
        Me.out_lbl3_57.Name = "out_lbl3_57"
        Me.out_lbl3_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_57.TabIndex = 57
        Me.out_lbl3_57.Text = "a"
        Me.out_lbl3_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl3_34
        '
        Me.out_lbl3_34.BackColor = System.Drawing.Color.White
        Me.out_lbl3_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl3_34.Location = New System.Drawing.Point(56, 56)
        Me.out_lbl3_34.Name = "out_lbl3_34"
        Me.out_lbl3_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl3_34.TabIndex = 56
        Me.out_lbl3_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(8, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 16)
        Me.Label44.TabIndex = 55
        Me.Label44.Text = "3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_1415
        '
        Me.out_lbl4_1415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_1415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_1415.Location = New System.Drawing.Point(248, 40)
        Me.out_lbl4_1415.Name = "out_lbl4_1415"
        Me.out_lbl4_1415.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_1415.TabIndex = 54
        Me.out_lbl4_1415.Text = "e"
        Me.out_lbl4_1415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_1113
        '
        Me.out_lbl4_1113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_1113.Location = New System.Drawing.Point(200, 40)
        Me.out_lbl4_1113.Name = "out_lbl4_1113"
        Me.out_lbl4_1113.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_1113.TabIndex = 53
        Me.out_lbl4_1113.Text = "e"
        Me.out_lbl4_1113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_810
        '
        Me.out_lbl4_810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_810.Location = New System.Drawing.Point(152, 40)
        Me.out_lbl4_810.Name = "out_lbl4_810"
        Me.out_lbl4_810.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_810.TabIndex = 52
        Me.out_lbl4_810.Text = "d"
        Me.out_lbl4_810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_57
        '
        Me.out_lbl4_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_57.Location = New System.Drawing.Point(104, 40)
        Me.out_lbl4_57.Name = "out_lbl4_57"
        Me.out_lbl4_57.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_57.TabIndex = 51
        Me.out_lbl4_57.Text = "d"
        Me.out_lbl4_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'out_lbl4_34
        '
        Me.out_lbl4_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.out_lbl4_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.out_lbl4_34.Location = New System.Drawing.Point(56, 40)
        Me.out_lbl4_34.Name = "out_lbl4_34"
        Me.out_lbl4_34.Size = New System.Drawing.Size(48, 16)
        Me.out_lbl4_34.TabIndex = 50
        Me.out_lbl4_34.Text = "d"
        Me.out_lbl4_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(8, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 16)
        Me.Label50.TabIndex = 49
        Me.Label50.Text = "4"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(248, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 16)
        Me.Label51.TabIndex = 48
        Me.Label51.Text = "14-15"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(200, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 16)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "11-13"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(152, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 16)
        Me.Label53.TabIndex = 46
        Me.Label53.Text = "8-10"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(104, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 16)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "5-7"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(56, 24)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 16)
        Me.Label55.TabIndex = 44
        Me.Label55.Text = "3-4"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(56, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(240, 16)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "Classe Cl"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(8, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 32)
        Me.Label57.TabIndex = 37
        Me.Label57.Text = "Gravità Se"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(256, 336)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 3
        Me.btnAnnulla.Text = "Chiudi"
        '
        'FrmEditSilPl
        '
        Me.AcceptButton = Me.btnAnnulla
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(354, 368)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.grpPL)
        Me.Controls.Add(Me.grbSIL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEditSilPl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SIL / PL"
        Me.grbSIL.ResumeLayout(False)
        Me.PanelClasseIn.ResumeLayout(False)
        Me.grpPL.ResumeLayout(False)
        Me.PanelClasseOut.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
