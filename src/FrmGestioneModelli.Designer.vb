<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGestioneModelli
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents utcModelli As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents grdModelli As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarModelli As System.Windows.Forms.ToolBar
    Friend WithEvents tbbModelliSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbModelliNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbModelliSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbModelliModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbModelliSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbModelliElimina As System.Windows.Forms.ToolBarButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Modelli", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("moCodice")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("moDescrizione")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("moId")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("moNoteUtente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("moOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        resources = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneModelli))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelImmagini = New System.Windows.Forms.Panel
        Me.grdModelli = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.dsSalvataggio = New CynoRo.XSalvataggio
        Me.tbarModelli = New System.Windows.Forms.ToolBar
        Me.tbbModelliSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbModelliNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbModelliSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbModelliModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbModelliSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbModelliElimina = New System.Windows.Forms.ToolBarButton
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcModelli = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcModelli.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.grdModelli)
        Me.PanelImmagini.Controls.Add(Me.tbarModelli)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdModelli
        '
        Me.grdModelli.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdModelli.DataSource = Me.dsSalvataggio.Modelli
        Me.grdModelli.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Caption = "Codice"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 236
        UltraGridColumn2.Header.Caption = "Descrizione"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 220
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 80
        UltraGridColumn4.Header.Caption = "Note Utente"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 156
        UltraGridColumn5.Header.Caption = "Ordine"
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 111
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Header.Caption = "Zone"
        Me.grdModelli.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdModelli.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdModelli.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdModelli.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdModelli.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdModelli.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdModelli.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdModelli.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdModelli.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdModelli.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdModelli.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdModelli.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdModelli.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdModelli.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdModelli.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdModelli.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdModelli.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdModelli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdModelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdModelli.Location = New System.Drawing.Point(0, 30)
        Me.grdModelli.Name = "grdModelli"
        Me.grdModelli.Size = New System.Drawing.Size(588, 262)
        Me.grdModelli.TabIndex = 13
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbarModelli
        '
        Me.tbarModelli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarModelli.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbModelliSep1, Me.tbbModelliNuovo, Me.tbbModelliSep2, Me.tbbModelliModifica, Me.tbbModelliSep3, Me.tbbModelliElimina})
        Me.tbarModelli.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarModelli.DropDownArrows = True
        Me.tbarModelli.ImageList = Me.ImageListFunzioni
        Me.tbarModelli.Location = New System.Drawing.Point(0, 0)
        Me.tbarModelli.Name = "tbarModelli"
        Me.tbarModelli.ShowToolTips = True
        Me.tbarModelli.Size = New System.Drawing.Size(588, 30)
        Me.tbarModelli.TabIndex = 12
        Me.tbarModelli.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbModelliSep1
        '
        Me.tbbModelliSep1.ImageIndex = 0
        Me.tbbModelliSep1.Name = "tbbModelliSep1"
        Me.tbbModelliSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbModelliNuovo
        '
        Me.tbbModelliNuovo.ImageIndex = 0
        Me.tbbModelliNuovo.Name = "tbbModelliNuovo"
        Me.tbbModelliNuovo.Tag = "btnNuovoModelli"
        Me.tbbModelliNuovo.Text = " Nuovo"
        '
        'tbbModelliSep2
        '
        Me.tbbModelliSep2.Name = "tbbModelliSep2"
        Me.tbbModelliSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbModelliModifica
        '
        Me.tbbModelliModifica.ImageIndex = 1
        Me.tbbModelliModifica.Name = "tbbModelliModifica"
        Me.tbbModelliModifica.Tag = "btnModificaModelli"
        Me.tbbModelliModifica.Text = " Modifica"
        '
        'tbbModelliSep3
        '
        Me.tbbModelliSep3.Name = "tbbModelliSep3"
        Me.tbbModelliSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbModelliElimina
        '
        Me.tbbModelliElimina.ImageIndex = 2
        Me.tbbModelliElimina.Name = "tbbModelliElimina"
        Me.tbbModelliElimina.Tag = "btnEliminaModelli"
        Me.tbbModelliElimina.Text = " Elimina"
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
        'utcModelli
        '
        Me.utcModelli.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcModelli.Controls.Add(Me.UltraTabPageControl1)
        Me.utcModelli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcModelli.Location = New System.Drawing.Point(0, 0)
        Me.utcModelli.Name = "utcModelli"
        Me.utcModelli.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcModelli.Size = New System.Drawing.Size(592, 318)
        Me.utcModelli.TabIndex = 20
        UltraTab1.Key = "tabModelli"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Modelli"
        Me.utcModelli.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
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
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 21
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
        'FrmGestioneModelli
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcModelli)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGestioneModelli"
        Me.Text = "Gestione Modelli"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcModelli.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
