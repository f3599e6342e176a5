Partial Public Class FrmArchivioFtAllegati
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents utcArchivioAllegatiFt As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
    Friend WithEvents grdArchivioAllegatiFt As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents dsModulo As XModulo

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Allegati", -1)
        Dim alCollocazione As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alCollocazione")
        Dim alContenuto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alContenuto")
        Dim alDenominazione As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alDenominazione")
        Dim alId As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alId")
        Dim alIdentificativo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alIdentificativo")
        Dim alNumero As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alNumero")
        Dim alOrdine As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("alOrdine")
        Dim comCodice As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comCodice")
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(FrmArchivioFtAllegati))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.grdArchivioAllegatiFt = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsModulo = New XModulo()
        Me.utcArchivioAllegatiFt = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.grdArchivioAllegatiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcArchivioAllegatiFt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcArchivioAllegatiFt.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.grdArchivioAllegatiFt)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'grdArchivioAllegatiFt
        '
        Me.grdArchivioAllegatiFt.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdArchivioAllegatiFt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        alCollocazione.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        alCollocazione.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        alCollocazione.Header.Caption = "Collocazione"
        alCollocazione.Header.VisiblePosition = 4
        alCollocazione.Width = 107
        alContenuto.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        alContenuto.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        alContenuto.Header.Caption = "Contenuto"
        alContenuto.Header.VisiblePosition = 3
        alContenuto.Width = 116
        alDenominazione.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        alDenominazione.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        alDenominazione.Header.Caption = "Denominazione"
        alDenominazione.Header.VisiblePosition = 1
        alDenominazione.Width = 134
        alId.Header.VisiblePosition = 6
        alId.Hidden = True
        alId.Width = 46
        alIdentificativo.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        alIdentificativo.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        alIdentificativo.Header.Caption = "Identificativo"
        alIdentificativo.Header.VisiblePosition = 2
        alIdentificativo.Width = 114
        alNumero.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        alNumero.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        alNumero.Header.Caption = "Numero"
        alNumero.Header.VisiblePosition = 0
        alNumero.Width = 96
        alOrdine.Header.VisiblePosition = 7
        alOrdine.Hidden = True
        alOrdine.Width = 42
        comCodice.Header.VisiblePosition = 5
        comCodice.Hidden = True
        comCodice.Width = 48
        UltraGridBand1.Columns.AddRange(New Object() {alCollocazione, alContenuto, alDenominazione, alId, alIdentificativo, alNumero, alOrdine, comCodice})
        Me.grdArchivioAllegatiFt.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdArchivioAllegatiFt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdArchivioAllegatiFt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdArchivioAllegatiFt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdArchivioAllegatiFt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdArchivioAllegatiFt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdArchivioAllegatiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdArchivioAllegatiFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdArchivioAllegatiFt.Location = New System.Drawing.Point(0, 0)
        Me.grdArchivioAllegatiFt.Name = "grdArchivioAllegatiFt"
        Me.grdArchivioAllegatiFt.Size = New System.Drawing.Size(588, 292)
        Me.grdArchivioAllegatiFt.TabIndex = 13
        '
        'dsModulo
        '
        Me.dsModulo.DataSetName = "XModulo"
        Me.dsModulo.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsModulo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'utcArchivioAllegatiFt
        '
        Me.utcArchivioAllegatiFt.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcArchivioAllegatiFt.Controls.Add(Me.UltraTabPageControl1)
        Me.utcArchivioAllegatiFt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcArchivioAllegatiFt.Location = New System.Drawing.Point(0, 0)
        Me.utcArchivioAllegatiFt.Name = "utcArchivioAllegatiFt"
        Me.utcArchivioAllegatiFt.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcArchivioAllegatiFt.Size = New System.Drawing.Size(592, 318)
        Me.utcArchivioAllegatiFt.TabIndex = 6
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Allegati"
        Me.utcArchivioAllegatiFt.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Controls.Add(Me.btnAggiungi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 7
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(496, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAggiungi.Location = New System.Drawing.Point(392, 12)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(88, 24)
        Me.btnAggiungi.TabIndex = 0
        Me.btnAggiungi.Text = "Aggiungi..."
        '
        'FrmArchivioFtAllegati
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcArchivioAllegatiFt)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmArchivioFtAllegati"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Archivio"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.grdArchivioAllegatiFt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcArchivioAllegatiFt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcArchivioAllegatiFt.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
