<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmValutazioneAssistita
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents utcValutazioneAssistita As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelSingola As System.Windows.Forms.Panel
    Friend WithEvents PanelMultipla As System.Windows.Forms.Panel
    Friend WithEvents chkSi As System.Windows.Forms.CheckBox
    Friend WithEvents chkNo As System.Windows.Forms.CheckBox
    Friend WithEvents txtTitoloSingola As System.Windows.Forms.TextBox
    Friend WithEvents txtTitoloMultipla As System.Windows.Forms.TextBox
    Friend WithEvents grdRisposteMultiple As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents dsSequenza As XLookUp
    Friend WithEvents txtTestoSingola As System.Windows.Forms.TextBox
    Friend WithEvents btnAzzera As System.Windows.Forms.Button
    Friend WithEvents grdElementiMultipli As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ImageListElementiMultipli As System.Windows.Forms.ImageList

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VAElementiMultipli", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emId")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("evId")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emTitolo")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emOrdine")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emRisultati")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VARisposteMultiple", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rmId")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("emId")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("evId")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("varStato")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rmTitolo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rmOrdine")
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmValutazioneAssistita))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelSingola = New System.Windows.Forms.Panel
        Me.chkNo = New System.Windows.Forms.CheckBox
        Me.chkSi = New System.Windows.Forms.CheckBox
        Me.txtTestoSingola = New System.Windows.Forms.TextBox
        Me.txtTitoloSingola = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelMultipla = New System.Windows.Forms.Panel
        Me.grdElementiMultipli = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.dsSequenza = New XLookUp
        Me.grdRisposteMultiple = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.txtTitoloMultipla = New System.Windows.Forms.TextBox
        Me.utcValutazioneAssistita = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnIndietro = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        Me.btnAzzera = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.ImageListElementiMultipli = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelSingola.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PanelMultipla.SuspendLayout()
        CType(Me.grdElementiMultipli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSequenza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRisposteMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcValutazioneAssistita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcValutazioneAssistita.SuspendLayout()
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
        Me.PanelSingola.Controls.Add(Me.chkNo)
        Me.PanelSingola.Controls.Add(Me.chkSi)
        Me.PanelSingola.Controls.Add(Me.txtTestoSingola)
        Me.PanelSingola.Controls.Add(Me.txtTitoloSingola)
        Me.PanelSingola.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSingola.Location = New System.Drawing.Point(0, 0)
        Me.PanelSingola.Name = "PanelSingola"
        Me.PanelSingola.Size = New System.Drawing.Size(588, 292)
        Me.PanelSingola.TabIndex = 0
        '
        'chkNo
        '
        Me.chkNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNo.Location = New System.Drawing.Point(528, 56)
        Me.chkNo.Name = "chkNo"
        Me.chkNo.Size = New System.Drawing.Size(48, 24)
        Me.chkNo.TabIndex = 1
        Me.chkNo.Text = "&No"
        '
        'chkSi
        '
        Me.chkSi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSi.Location = New System.Drawing.Point(464, 56)
        Me.chkSi.Name = "chkSi"
        Me.chkSi.Size = New System.Drawing.Size(48, 24)
        Me.chkSi.TabIndex = 0
        Me.chkSi.Text = "&Si"
        '
        'txtTestoSingola
        '
        Me.txtTestoSingola.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTestoSingola.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTestoSingola.Location = New System.Drawing.Point(8, 56)
        Me.txtTestoSingola.Multiline = True
        Me.txtTestoSingola.Name = "txtTestoSingola"
        Me.txtTestoSingola.ReadOnly = True
        Me.txtTestoSingola.Size = New System.Drawing.Size(432, 232)
        Me.txtTestoSingola.TabIndex = 1
        Me.txtTestoSingola.TabStop = False
        '
        'txtTitoloSingola
        '
        Me.txtTitoloSingola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitoloSingola.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTitoloSingola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitoloSingola.Location = New System.Drawing.Point(8, 8)
        Me.txtTitoloSingola.Multiline = True
        Me.txtTitoloSingola.Name = "txtTitoloSingola"
        Me.txtTitoloSingola.ReadOnly = True
        Me.txtTitoloSingola.Size = New System.Drawing.Size(568, 40)
        Me.txtTitoloSingola.TabIndex = 0
        Me.txtTitoloSingola.TabStop = False
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.PanelMultipla)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'PanelMultipla
        '
        Me.PanelMultipla.Controls.Add(Me.grdElementiMultipli)
        Me.PanelMultipla.Controls.Add(Me.grdRisposteMultiple)
        Me.PanelMultipla.Controls.Add(Me.txtTitoloMultipla)
        Me.PanelMultipla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMultipla.Location = New System.Drawing.Point(0, 0)
        Me.PanelMultipla.Name = "PanelMultipla"
        Me.PanelMultipla.Size = New System.Drawing.Size(588, 292)
        Me.PanelMultipla.TabIndex = 0
        '
        'grdElementiMultipli
        '
        Me.grdElementiMultipli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdElementiMultipli.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdElementiMultipli.DataSource = Me.dsSequenza.VAElementiMultipli
        Me.grdElementiMultipli.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 84
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 101
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 48
        UltraGridColumn4.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridColumn4.CellAppearance = Appearance1
        UltraGridColumn4.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn4.Header.Caption = "Questiti"
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 547
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 136
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 275
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.grdElementiMultipli.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdElementiMultipli.DisplayLayout.MaxRowScrollRegions = 1
        Me.grdElementiMultipli.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdElementiMultipli.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdElementiMultipli.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.grdElementiMultipli.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdElementiMultipli.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdElementiMultipli.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdElementiMultipli.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdElementiMultipli.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdElementiMultipli.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdElementiMultipli.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdElementiMultipli.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdElementiMultipli.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdElementiMultipli.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdElementiMultipli.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdElementiMultipli.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdElementiMultipli.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdElementiMultipli.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdElementiMultipli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdElementiMultipli.Location = New System.Drawing.Point(8, 56)
        Me.grdElementiMultipli.Name = "grdElementiMultipli"
        Me.grdElementiMultipli.Size = New System.Drawing.Size(568, 96)
        Me.grdElementiMultipli.TabIndex = 0
        '
        'dsSequenza
        '
        Me.dsSequenza.DataSetName = "XLookUp"
        Me.dsSequenza.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSequenza.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdRisposteMultiple
        '
        Me.grdRisposteMultiple.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRisposteMultiple.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdRisposteMultiple.DataSource = Me.dsSequenza.VARisposteMultiple
        Me.grdRisposteMultiple.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 96
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 116
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 151
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 48
        UltraGridColumn11.Header.Caption = ""
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Width = 30
        UltraGridColumn12.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn12.Header.Caption = "Risposte"
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.Width = 536
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 86
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.grdRisposteMultiple.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdRisposteMultiple.DisplayLayout.MaxRowScrollRegions = 1
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdRisposteMultiple.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdRisposteMultiple.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdRisposteMultiple.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdRisposteMultiple.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdRisposteMultiple.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdRisposteMultiple.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdRisposteMultiple.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdRisposteMultiple.Location = New System.Drawing.Point(8, 168)
        Me.grdRisposteMultiple.Name = "grdRisposteMultiple"
        Me.grdRisposteMultiple.Size = New System.Drawing.Size(568, 120)
        Me.grdRisposteMultiple.TabIndex = 1
        '
        'txtTitoloMultipla
        '
        Me.txtTitoloMultipla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitoloMultipla.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTitoloMultipla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitoloMultipla.Location = New System.Drawing.Point(8, 8)
        Me.txtTitoloMultipla.Multiline = True
        Me.txtTitoloMultipla.Name = "txtTitoloMultipla"
        Me.txtTitoloMultipla.ReadOnly = True
        Me.txtTitoloMultipla.Size = New System.Drawing.Size(568, 40)
        Me.txtTitoloMultipla.TabIndex = 1
        Me.txtTitoloMultipla.TabStop = False
        '
        'utcValutazioneAssistita
        '
        Me.utcValutazioneAssistita.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcValutazioneAssistita.Controls.Add(Me.UltraTabPageControl1)
        Me.utcValutazioneAssistita.Controls.Add(Me.UltraTabPageControl2)
        Me.utcValutazioneAssistita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcValutazioneAssistita.Location = New System.Drawing.Point(0, 0)
        Me.utcValutazioneAssistita.Name = "utcValutazioneAssistita"
        Me.utcValutazioneAssistita.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcValutazioneAssistita.Size = New System.Drawing.Size(592, 318)
        Me.utcValutazioneAssistita.TabIndex = 0
        UltraTab1.Key = "singola"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Singola"
        UltraTab2.Key = "multipla"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Multipla"
        Me.utcValutazioneAssistita.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.utcValutazioneAssistita.TabStop = False
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnIndietro)
        Me.PanelBottom.Controls.Add(Me.btnSalva)
        Me.PanelBottom.Controls.Add(Me.btnAzzera)
        Me.PanelBottom.Controls.Add(Me.btnAvanti)
        Me.PanelBottom.Controls.Add(Me.btnAnnulla)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 1
        '
        'btnIndietro
        '
        Me.btnIndietro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIndietro.Location = New System.Drawing.Point(400, 12)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(88, 24)
        Me.btnIndietro.TabIndex = 4
        Me.btnIndietro.Text = "Indietro"
        '
        'btnSalva
        '
        Me.btnSalva.Location = New System.Drawing.Point(128, 12)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(112, 24)
        Me.btnSalva.TabIndex = 2
        Me.btnSalva.Text = "Salva Valutazione"
        '
        'btnAzzera
        '
        Me.btnAzzera.Location = New System.Drawing.Point(8, 12)
        Me.btnAzzera.Name = "btnAzzera"
        Me.btnAzzera.Size = New System.Drawing.Size(112, 24)
        Me.btnAzzera.TabIndex = 1
        Me.btnAzzera.Text = "Azzera Valutazione"
        '
        'btnAvanti
        '
        Me.btnAvanti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvanti.Location = New System.Drawing.Point(496, 12)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(88, 24)
        Me.btnAvanti.TabIndex = 0
        Me.btnAvanti.Text = "Avanti"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(304, 12)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(88, 24)
        Me.btnAnnulla.TabIndex = 3
        Me.btnAnnulla.Text = "Annulla"
        '
        'ImageListElementiMultipli
        '
        Me.ImageListElementiMultipli.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageListElementiMultipli.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageListElementiMultipli.TransparentColor = System.Drawing.Color.Transparent
        '
        'FrmValutazioneAssistita
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcValutazioneAssistita)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmValutazioneAssistita"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Valutazione Assistita"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelSingola.ResumeLayout(False)
        Me.PanelSingola.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PanelMultipla.ResumeLayout(False)
        Me.PanelMultipla.PerformLayout()
        CType(Me.grdElementiMultipli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSequenza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRisposteMultiple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcValutazioneAssistita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcValutazioneAssistita.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
