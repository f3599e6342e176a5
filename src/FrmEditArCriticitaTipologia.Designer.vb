<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditArCriticitaTipologia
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TipologiaCriticita", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipCodice")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipDescrizione")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditArCriticitaTipologia))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelRiepilogo = New System.Windows.Forms.Panel
        Me.lblTipologia = New System.Windows.Forms.Label
        Me.cboTipologia = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ImageListStatoRisultato = New System.Windows.Forms.ImageList(Me.components)
        Me.dsCriticita = New CynoRo.XLookUp
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.utcEditArTipologia = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelRiepilogo.SuspendLayout()
        CType(Me.cboTipologia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCriticita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcEditArTipologia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEditArTipologia.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelRiepilogo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(298, 74)
        '
        'PanelRiepilogo
        '
        Me.PanelRiepilogo.Controls.Add(Me.lblTipologia)
        Me.PanelRiepilogo.Controls.Add(Me.cboTipologia)
        Me.PanelRiepilogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.PanelRiepilogo.Name = "PanelRiepilogo"
        Me.PanelRiepilogo.Size = New System.Drawing.Size(298, 74)
        Me.PanelRiepilogo.TabIndex = 0
        '
        'lblTipologia
        '
        Me.lblTipologia.Location = New System.Drawing.Point(16, 16)
        Me.lblTipologia.Name = "lblTipologia"
        Me.lblTipologia.Size = New System.Drawing.Size(100, 16)
        Me.lblTipologia.TabIndex = 1
        Me.lblTipologia.Text = "Tipologia:"
        '
        'cboTipologia
        '
        Me.cboTipologia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboTipologia.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 99
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 253
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.cboTipologia.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboTipologia.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboTipologia.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cboTipologia.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboTipologia.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboTipologia.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboTipologia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboTipologia.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboTipologia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboTipologia.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboTipologia.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboTipologia.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboTipologia.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboTipologia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboTipologia.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboTipologia.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboTipologia.DisplayMember = "tipDescrizione"
        Me.cboTipologia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboTipologia.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboTipologia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipologia.ImageList = Me.ImageListStatoRisultato
        Me.cboTipologia.Location = New System.Drawing.Point(16, 32)
        Me.cboTipologia.Name = "cboTipologia"
        Me.cboTipologia.Size = New System.Drawing.Size(272, 22)
        Me.cboTipologia.TabIndex = 0
        Me.cboTipologia.ValueMember = "tipCodice"
        '
        'ImageListStatoRisultato
        '
        Me.ImageListStatoRisultato.ImageStream = CType(resources.GetObject("ImageListStatoRisultato.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatoRisultato.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListStatoRisultato.Images.SetKeyName(0, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(1, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(2, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(3, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(4, "")
        Me.ImageListStatoRisultato.Images.SetKeyName(5, "")
        '
        'dsCriticita
        '
        Me.dsCriticita.DataSetName = "XLookUp"
        Me.dsCriticita.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsCriticita.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 100)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(302, 48)
        Me.PanelBottom.TabIndex = 5
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(206, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 1
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(102, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'utcEditArTipologia
        '
        Me.utcEditArTipologia.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcEditArTipologia.Controls.Add(Me.UltraTabPageControl1)
        Me.utcEditArTipologia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcEditArTipologia.Location = New System.Drawing.Point(0, 0)
        Me.utcEditArTipologia.Name = "utcEditArTipologia"
        Me.utcEditArTipologia.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcEditArTipologia.Size = New System.Drawing.Size(302, 100)
        Me.utcEditArTipologia.TabIndex = 4
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Valutazione Stima Riduzione dei Rischi"
        Me.utcEditArTipologia.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(298, 74)
        '
        'FrmEditArCriticitaTipologia
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(302, 148)
        Me.Controls.Add(Me.utcEditArTipologia)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(310, 182)
        Me.Name = "FrmEditArCriticitaTipologia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipologia"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelRiepilogo.ResumeLayout(False)
        CType(Me.cboTipologia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCriticita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcEditArTipologia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEditArTipologia.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageListStatoRisultato As System.Windows.Forms.ImageList
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelRiepilogo As System.Windows.Forms.Panel
    Friend WithEvents utcEditArTipologia As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents lblTipologia As System.Windows.Forms.Label
    Friend WithEvents cboTipologia As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents dsCriticita As CynoRo.XLookUp
End Class
