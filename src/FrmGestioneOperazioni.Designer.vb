<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGestioneOperazioni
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

    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents utcOperazioni As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents tbbOperazioniSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbOperazioniNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbOperazioniSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbOperazioniModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbOperazioniSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbOperazioniElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbarOperazioni As System.Windows.Forms.ToolBar
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents grdOperazioni As Infragistics.Win.UltraWinGrid.UltraGrid

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneOperazioni))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Operazioni", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opDescrizione")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opId")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opNoteUtente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("opOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.grdOperazioni = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsSalvataggio = New CynoRo.XSalvataggio()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.tbarOperazioni = New System.Windows.Forms.ToolBar()
        Me.tbbOperazioniSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbOperazioniNuovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbOperazioniSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbOperazioniModifica = New System.Windows.Forms.ToolBarButton()
        Me.tbbOperazioniSep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbOperazioniElimina = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcOperazioni = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdOperazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcOperazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcOperazioni.SuspendLayout()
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
        Me.PanelImmagini.Controls.Add(Me.grdOperazioni)
        Me.PanelImmagini.Controls.Add(Me.PanelBottom)
        Me.PanelImmagini.Controls.Add(Me.tbarOperazioni)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 340)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdOperazioni
        '
        Me.grdOperazioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdOperazioni.DataSource = Me.dsSalvataggio.Operazioni
        Me.grdOperazioni.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Caption = "Descrizione"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 384
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 103
        UltraGridColumn3.Header.Caption = "Note Utente"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 215
        UltraGridColumn4.Header.Caption = "Ordine"
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Width = 183
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.grdOperazioni.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdOperazioni.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdOperazioni.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdOperazioni.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdOperazioni.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdOperazioni.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdOperazioni.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdOperazioni.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdOperazioni.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdOperazioni.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdOperazioni.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdOperazioni.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdOperazioni.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdOperazioni.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdOperazioni.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdOperazioni.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdOperazioni.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdOperazioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdOperazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdOperazioni.Location = New System.Drawing.Point(0, 30)
        Me.grdOperazioni.Name = "grdOperazioni"
        Me.grdOperazioni.Size = New System.Drawing.Size(588, 262)
        Me.grdOperazioni.TabIndex = 18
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
        'tbarOperazioni
        '
        Me.tbarOperazioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarOperazioni.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbOperazioniSep1, Me.tbbOperazioniNuovo, Me.tbbOperazioniSep2, Me.tbbOperazioniModifica, Me.tbbOperazioniSep3, Me.tbbOperazioniElimina})
        Me.tbarOperazioni.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarOperazioni.DropDownArrows = True
        Me.tbarOperazioni.ImageList = Me.ImageListFunzioni
        Me.tbarOperazioni.Location = New System.Drawing.Point(0, 0)
        Me.tbarOperazioni.Name = "tbarOperazioni"
        Me.tbarOperazioni.ShowToolTips = True
        Me.tbarOperazioni.Size = New System.Drawing.Size(588, 30)
        Me.tbarOperazioni.TabIndex = 12
        Me.tbarOperazioni.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbOperazioniSep1
        '
        Me.tbbOperazioniSep1.ImageIndex = 0
        Me.tbbOperazioniSep1.Name = "tbbOperazioniSep1"
        Me.tbbOperazioniSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbOperazioniNuovo
        '
        Me.tbbOperazioniNuovo.ImageIndex = 0
        Me.tbbOperazioniNuovo.Name = "tbbOperazioniNuovo"
        Me.tbbOperazioniNuovo.Tag = "btnNuovoOperazioni"
        Me.tbbOperazioniNuovo.Text = " Nuovo"
        '
        'tbbOperazioniSep2
        '
        Me.tbbOperazioniSep2.Name = "tbbOperazioniSep2"
        Me.tbbOperazioniSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbOperazioniModifica
        '
        Me.tbbOperazioniModifica.ImageIndex = 1
        Me.tbbOperazioniModifica.Name = "tbbOperazioniModifica"
        Me.tbbOperazioniModifica.Tag = "btnModificaOperazioni"
        Me.tbbOperazioniModifica.Text = " Modifica"
        '
        'tbbOperazioniSep3
        '
        Me.tbbOperazioniSep3.Name = "tbbOperazioniSep3"
        Me.tbbOperazioniSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbOperazioniElimina
        '
        Me.tbbOperazioniElimina.ImageIndex = 2
        Me.tbbOperazioniElimina.Name = "tbbOperazioniElimina"
        Me.tbbOperazioniElimina.Tag = "btnEliminaOperazioni"
        Me.tbbOperazioniElimina.Text = " Elimina"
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
        'utcOperazioni
        '
        Me.utcOperazioni.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcOperazioni.Controls.Add(Me.UltraTabPageControl1)
        Me.utcOperazioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcOperazioni.Location = New System.Drawing.Point(0, 0)
        Me.utcOperazioni.Name = "utcOperazioni"
        Me.utcOperazioni.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcOperazioni.Size = New System.Drawing.Size(592, 366)
        Me.utcOperazioni.TabIndex = 22
        UltraTab1.Key = "tabOperazioni"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Operazioni"
        Me.utcOperazioni.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 340)
        '
        'FrmGestioneOperazioni
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcOperazioni)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGestioneOperazioni"
        Me.Text = "Gestione Operazioni"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdOperazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcOperazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcOperazioni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
