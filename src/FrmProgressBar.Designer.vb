Option Strict Off
Option Explicit On
Partial Class FrmProgressBar
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProgressBar))
        Me.pbarOperazione = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'pbarOperazione
        '
        Me.pbarOperazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbarOperazione.Location = New System.Drawing.Point(0, 0)
        Me.pbarOperazione.Name = "pbarOperazione"
        Me.pbarOperazione.Size = New System.Drawing.Size(338, 48)
        Me.pbarOperazione.TabIndex = 0
        '
        'FrmProgressBar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(338, 48)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbarOperazione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmProgressBar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VF"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    'Dichiarazione necessaria per Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pbarOperazione As System.Windows.Forms.ProgressBar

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
