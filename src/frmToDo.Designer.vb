Option Explicit On

Partial Class FrmToDo
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents grdToDo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarToDo As System.Windows.Forms.ToolBar
    Friend WithEvents tbbToDoSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbToDoSvuota As System.Windows.Forms.ToolBarButton
    Friend WithEvents utcToDo As Infragistics.Win.UltraWinTabControl.UltraTabControl
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmToDo))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ToDo", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlAssegnatoA")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlDataCompletamento", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlDataInserimento")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlDescrizione")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlId")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlInseritoDa")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlNote")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlOrdine")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlStato")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlSupA")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlSupB")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlSupC")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlSupD")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlSupE")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tdlTipologia")
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.grdToDo = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.tbarToDo = New System.Windows.Forms.ToolBar()
        Me.tbbToDoSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoNuovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoModifica = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoSep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoElimina = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoSep4 = New System.Windows.Forms.ToolBarButton()
        Me.tbbToDoSvuota = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.dsSalvataggio = New CynoRo.XSalvataggio()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.utcToDo = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdToDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcToDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcToDo.SuspendLayout()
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
        Me.PanelImmagini.Controls.Add(Me.grdToDo)
        Me.PanelImmagini.Controls.Add(Me.tbarToDo)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdToDo
        '
        Me.grdToDo.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdToDo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Caption = "Assegnato a"
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 116
        UltraGridColumn2.Header.Caption = "Data completamento"
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Width = 112
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 80
        UltraGridColumn4.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn4.CellMultiLine = Infragistics.Win.DefaultableBoolean.True
        UltraGridColumn4.Header.Caption = "Descrizione"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 98
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 61
        UltraGridColumn6.Header.VisiblePosition = 8
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 99
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 56
        UltraGridColumn8.Header.Caption = "Ordine"
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Width = 15
        UltraGridColumn9.Header.Caption = "Stato"
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Width = 94
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 51
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 47
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 44
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 41
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 39
        UltraGridColumn15.Header.Caption = "Tipologia"
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn15.Width = 132
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.grdToDo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdToDo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdToDo.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdToDo.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdToDo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdToDo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdToDo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdToDo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdToDo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdToDo.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdToDo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdToDo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdToDo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdToDo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdToDo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdToDo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdToDo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdToDo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdToDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdToDo.Location = New System.Drawing.Point(0, 30)
        Me.grdToDo.Name = "grdToDo"
        Me.grdToDo.Size = New System.Drawing.Size(588, 262)
        Me.grdToDo.TabIndex = 13
        '
        'tbarToDo
        '
        Me.tbarToDo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarToDo.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbToDoSep1, Me.tbbToDoNuovo, Me.tbbToDoSep2, Me.tbbToDoModifica, Me.tbbToDoSep3, Me.tbbToDoElimina, Me.tbbToDoSep4, Me.tbbToDoSvuota})
        Me.tbarToDo.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarToDo.DropDownArrows = True
        Me.tbarToDo.ImageList = Me.ImageListFunzioni
        Me.tbarToDo.Location = New System.Drawing.Point(0, 0)
        Me.tbarToDo.Name = "tbarToDo"
        Me.tbarToDo.ShowToolTips = True
        Me.tbarToDo.Size = New System.Drawing.Size(588, 30)
        Me.tbarToDo.TabIndex = 12
        Me.tbarToDo.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbToDoSep1
        '
        Me.tbbToDoSep1.ImageIndex = 0
        Me.tbbToDoSep1.Name = "tbbToDoSep1"
        Me.tbbToDoSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbToDoNuovo
        '
        Me.tbbToDoNuovo.ImageIndex = 0
        Me.tbbToDoNuovo.Name = "tbbToDoNuovo"
        Me.tbbToDoNuovo.Tag = "btnNuovoToDo"
        Me.tbbToDoNuovo.Text = " Nuovo"
        '
        'tbbToDoSep2
        '
        Me.tbbToDoSep2.Name = "tbbToDoSep2"
        Me.tbbToDoSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbToDoModifica
        '
        Me.tbbToDoModifica.ImageIndex = 1
        Me.tbbToDoModifica.Name = "tbbToDoModifica"
        Me.tbbToDoModifica.Tag = "btnModificaToDo"
        Me.tbbToDoModifica.Text = " Modifica"
        '
        'tbbToDoSep3
        '
        Me.tbbToDoSep3.Name = "tbbToDoSep3"
        Me.tbbToDoSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbToDoElimina
        '
        Me.tbbToDoElimina.ImageIndex = 2
        Me.tbbToDoElimina.Name = "tbbToDoElimina"
        Me.tbbToDoElimina.Tag = "btnEliminaToDo"
        Me.tbbToDoElimina.Text = " Elimina"
        '
        'tbbToDoSep4
        '
        Me.tbbToDoSep4.Name = "tbbToDoSep4"
        Me.tbbToDoSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbToDoSvuota
        '
        Me.tbbToDoSvuota.ImageIndex = 7
        Me.tbbToDoSvuota.Name = "tbbToDoSvuota"
        Me.tbbToDoSvuota.Tag = "btnSvuotaToDo"
        Me.tbbToDoSvuota.Text = "Svuota"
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
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 17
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
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'utcToDo
        '
        Me.utcToDo.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcToDo.Controls.Add(Me.UltraTabPageControl1)
        Me.utcToDo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcToDo.Location = New System.Drawing.Point(0, 0)
        Me.utcToDo.Name = "utcToDo"
        Me.utcToDo.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcToDo.Size = New System.Drawing.Size(592, 318)
        Me.utcToDo.TabIndex = 16
        UltraTab1.Key = "tabToDoList"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "ToDo List"
        Me.utcToDo.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'FrmToDo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcToDo)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmToDo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ToDo List"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdToDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcToDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcToDo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
