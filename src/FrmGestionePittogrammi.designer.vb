<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGestionePittogrammi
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
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents UltraDataSource2 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents tbbPittogrammiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents utcPittogrammi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents tbarPittogrammi As System.Windows.Forms.ToolBar
    Friend WithEvents grdPittogrammi As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbbPittogrammiSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittogrammiAnteprima As System.Windows.Forms.ToolBarButton

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata solo in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pittogrammi", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptDescrizione")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptlink")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptCodice")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptId")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptNoteUtente")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestionePittogrammi))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlAssegnatoA")
        Dim UltraDataColumn10 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlDataCompletamento")
        Dim UltraDataColumn11 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlDataInserimento")
        Dim UltraDataColumn12 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlDescrizione")
        Dim UltraDataColumn13 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlId")
        Dim UltraDataColumn14 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlInseritoDa")
        Dim UltraDataColumn15 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlNote")
        Dim UltraDataColumn16 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlOrdine")
        Dim UltraDataColumn17 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlStato")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlSupA")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlSupB")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlSupC")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlSupD")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlSupE")
        Dim UltraDataColumn7 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("tdlTipologia")
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.grdPittogrammi = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsSalvataggio = New CynoRo.XSalvataggio()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.tbarPittogrammi = New System.Windows.Forms.ToolBar()
        Me.tbbPittogrammiSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiNuovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiModifica = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiSep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiElimina = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiSep4 = New System.Windows.Forms.ToolBarButton()
        Me.tbbPittogrammiAnteprima = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcPittogrammi = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraDataSource2 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdPittogrammi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcPittogrammi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcPittogrammi.SuspendLayout()
        CType(Me.UltraDataSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 340)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.grdPittogrammi)
        Me.PanelImmagini.Controls.Add(Me.PanelBottom)
        Me.PanelImmagini.Controls.Add(Me.tbarPittogrammi)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 340)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdPittogrammi
        '
        Me.grdPittogrammi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdPittogrammi.DataSource = Me.dsSalvataggio.Pittogrammi
        Me.grdPittogrammi.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Caption = "Descrizione"
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 156
        UltraGridColumn2.Header.Caption = "Link"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Width = 156
        UltraGridColumn3.Header.Caption = "Codice"
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 204
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 64
        UltraGridColumn5.Header.Caption = "Note Utente"
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 125
        UltraGridColumn6.Header.Caption = "Ordine"
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Width = 51
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.grdPittogrammi.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdPittogrammi.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdPittogrammi.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdPittogrammi.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdPittogrammi.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdPittogrammi.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdPittogrammi.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdPittogrammi.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdPittogrammi.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdPittogrammi.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdPittogrammi.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdPittogrammi.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdPittogrammi.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdPittogrammi.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdPittogrammi.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdPittogrammi.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdPittogrammi.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdPittogrammi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPittogrammi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPittogrammi.Location = New System.Drawing.Point(0, 30)
        Me.grdPittogrammi.Name = "grdPittogrammi"
        Me.grdPittogrammi.Size = New System.Drawing.Size(588, 262)
        Me.grdPittogrammi.TabIndex = 18
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 292)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(588, 48)
        Me.PanelBottom.TabIndex = 19
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(492, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'tbarPittogrammi
        '
        Me.tbarPittogrammi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarPittogrammi.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbPittogrammiSep1, Me.tbbPittogrammiNuovo, Me.tbbPittogrammiSep2, Me.tbbPittogrammiModifica, Me.tbbPittogrammiSep3, Me.tbbPittogrammiElimina, Me.tbbPittogrammiSep4, Me.tbbPittogrammiAnteprima})
        Me.tbarPittogrammi.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarPittogrammi.DropDownArrows = True
        Me.tbarPittogrammi.ImageList = Me.ImageListFunzioni
        Me.tbarPittogrammi.Location = New System.Drawing.Point(0, 0)
        Me.tbarPittogrammi.Name = "tbarPittogrammi"
        Me.tbarPittogrammi.ShowToolTips = True
        Me.tbarPittogrammi.Size = New System.Drawing.Size(588, 30)
        Me.tbarPittogrammi.TabIndex = 12
        Me.tbarPittogrammi.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbPittogrammiSep1
        '
        Me.tbbPittogrammiSep1.ImageIndex = 0
        Me.tbbPittogrammiSep1.Name = "tbbPittogrammiSep1"
        Me.tbbPittogrammiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbPittogrammiNuovo
        '
        Me.tbbPittogrammiNuovo.ImageIndex = 0
        Me.tbbPittogrammiNuovo.Name = "tbbPittogrammiNuovo"
        Me.tbbPittogrammiNuovo.Tag = "btnNuovoPittogrammi"
        Me.tbbPittogrammiNuovo.Text = " Nuovo"
        '
        'tbbPittogrammiSep2
        '
        Me.tbbPittogrammiSep2.Name = "tbbPittogrammiSep2"
        Me.tbbPittogrammiSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbPittogrammiModifica
        '
        Me.tbbPittogrammiModifica.ImageIndex = 1
        Me.tbbPittogrammiModifica.Name = "tbbPittogrammiModifica"
        Me.tbbPittogrammiModifica.Tag = "btnModificaPittogrammi"
        Me.tbbPittogrammiModifica.Text = " Modifica"
        '
        'tbbPittogrammiSep3
        '
        Me.tbbPittogrammiSep3.Name = "tbbPittogrammiSep3"
        Me.tbbPittogrammiSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbPittogrammiElimina
        '
        Me.tbbPittogrammiElimina.ImageIndex = 2
        Me.tbbPittogrammiElimina.Name = "tbbPittogrammiElimina"
        Me.tbbPittogrammiElimina.Tag = "btnEliminaPittogrammi"
        Me.tbbPittogrammiElimina.Text = " Elimina"
        '
        'tbbPittogrammiSep4
        '
        Me.tbbPittogrammiSep4.Name = "tbbPittogrammiSep4"
        Me.tbbPittogrammiSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbPittogrammiAnteprima
        '
        Me.tbbPittogrammiAnteprima.ImageIndex = 4
        Me.tbbPittogrammiAnteprima.Name = "tbbPittogrammiAnteprima"
        Me.tbbPittogrammiAnteprima.Tag = "btnAnteprimaPittogrammi"
        Me.tbbPittogrammiAnteprima.Text = "Anteprima"
        '
        'ImageListFunzioni
        '
        Me.ImageListFunzioni.ImageStream = CType(resources.GetObject("ImageListFunzioni.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFunzioni.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFunzioni.Images.SetKeyName(0, "")
        Me.ImageListFunzioni.Images.SetKeyName(1, "")
        Me.ImageListFunzioni.Images.SetKeyName(2, "")
        Me.ImageListFunzioni.Images.SetKeyName(3, "")
        Me.ImageListFunzioni.Images.SetKeyName(4, "")
        Me.ImageListFunzioni.Images.SetKeyName(5, "")
        Me.ImageListFunzioni.Images.SetKeyName(6, "")
        Me.ImageListFunzioni.Images.SetKeyName(7, "")
        '
        'utcPittogrammi
        '
        Me.utcPittogrammi.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcPittogrammi.Controls.Add(Me.UltraTabPageControl1)
        Me.utcPittogrammi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcPittogrammi.Location = New System.Drawing.Point(0, 0)
        Me.utcPittogrammi.Name = "utcPittogrammi"
        Me.utcPittogrammi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcPittogrammi.Size = New System.Drawing.Size(592, 366)
        Me.utcPittogrammi.TabIndex = 23
        UltraTab1.Key = "tabPittogrammi"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Pittogrammi"
        Me.utcPittogrammi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 340)
        '
        'UltraDataSource2
        '
        Me.UltraDataSource2.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn10, UltraDataColumn11, UltraDataColumn12, UltraDataColumn13, UltraDataColumn14, UltraDataColumn15, UltraDataColumn16, UltraDataColumn17, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6, UltraDataColumn7})
        Me.UltraDataSource2.Band.Key = "ToDo"
        '
        'FrmGestionePittogrammi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcPittogrammi)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGestionePittogrammi"
        Me.Text = "Gestione Pittogrammi"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdPittogrammi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcPittogrammi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcPittogrammi.ResumeLayout(False)
        CType(Me.UltraDataSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
