''' <summary>
''' Edits the summary status and result stored for the currently selected element, keyed by
''' ClassMain.ElementoSelezionato.eleComma in the shared FtRiepilogo table. On load it fills two
''' in-form lookup tables, binds them to cboStato and cboRisultato, then preselects each combo from
''' the existing summary row, or code 0 when there is none. OK writes the combo values back,
''' updating the existing row or adding a new one, pushes the table to the database through
''' daFtRiepilogo and closes. Cancel closes without touching the data.
''' </summary>
Public Class FrmEditFtRiepilogo

    ''' <summary>
    ''' Cleared on the first GotFocus of utcEditFtRiepilogo, so focus is redirected to cboStato only
    ''' once per form instance.
    ''' </summary>
    Dim flagprimofocus As Boolean = True

#Region " Windows Form Designer generated code "

    Private Sub FrmEditFtRiepilogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup rows must exist and be bound before SelezionaComboStatoRisultato sets the
        ' combo values, so these two calls stay in this order.
        PopolaComboStatoRisultato()
        SelezionaComboStatoRisultato()
    End Sub

#End Region

    Private Sub utcEditFtRiepilogo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditFtRiepilogo.GotFocus
        Try
            ' The flag is cleared before Focus is called, so a repeated GotFocus does not redirect
            ' again; any exception here is swallowed.
            If flagprimofocus Then
                flagprimofocus = False
                cboStato.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Call SalvaDati()
    End Sub

    Private Sub SelezionaComboStatoRisultato()
        Dim row As XSalvataggio.FtRiepilogoRow
        ' FindBycomCodice returns Nothing when this element has no summary row yet, which sends
        ' both combos to code 0.
        row = ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
        If Not row Is Nothing Then
            ' Unknown codes fall back to 0: a stored ftrStato of 5 shows as Da Valutare, while 1
            ' and 2 are shown unchanged.
            Select Case row.ftrStato
                Case 1
                    cboStato.Value = 1
                Case 2
                    cboStato.Value = 2
                Case Else
                    cboStato.Value = 0
            End Select
            ' The result uses the same fallback: a stored 4 selects Applicabile, and a stored 7
            ' selects code 0, the blank entry.
            Select Case row.ftrRisultato
                Case 1
                    cboRisultato.Value = 1
                Case 2
                    cboRisultato.Value = 2
                Case 3
                    cboRisultato.Value = 3
                Case 4
                    cboRisultato.Value = 4
                Case Else
                    cboRisultato.Value = 0
            End Select
        Else
            cboStato.Value = 0
            cboRisultato.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Appends fixed lookup rows to dsStatoRisultato without clearing it first: three states with
    ''' codes 0 to 2 and three results with codes 0, 1 and 4. Each combo is then bound with the code
    ''' as value and the description as display text.
    ''' </summary>
    Private Sub PopolaComboStatoRisultato()
        Dim ok As Integer = 0
        If ok = 0 Then
            Dim rowS As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow
            rowS.staCodice = 0
            rowS.staDescrizione = "Da Valutare"
            Me.dsStatoRisultato.Stato.AddStatoRow(rowS)
        End If
        If ok = 0 Then
            Dim rowS As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow
            rowS.staCodice = 1
            rowS.staDescrizione = "Valutato"
            Me.dsStatoRisultato.Stato.AddStatoRow(rowS)
        End If
        If ok = 0 Then
            Dim rowS As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow
            rowS.staCodice = 2
            rowS.staDescrizione = "Da Completare"
            Me.dsStatoRisultato.Stato.AddStatoRow(rowS)
        End If

        If ok = 0 Then
            Dim rowS As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow
            rowS.risCodice = 0
            rowS.risDescrizione = " "
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(rowS)
        End If
        If ok = 0 Then
            Dim rowS As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow
            rowS.risCodice = 1
            rowS.risDescrizione = "Non Applicabile"
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(rowS)
        End If
        If ok = 0 Then
            Dim rowS As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow
            rowS.risCodice = 4
            rowS.risDescrizione = "Applicabile"
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(rowS)
        End If

        ' ValueMember makes cboStato.Value the staCodice of the chosen row, which SalvaDati reads
        ' with CInt.
        cboStato.DataSource = Me.dsStatoRisultato
        cboStato.DataMember = "Stato"
        cboStato.ValueMember = "staCodice"
        cboStato.DisplayMember = "staDescrizione"

        cboRisultato.DataSource = Me.dsStatoRisultato
        cboRisultato.DataMember = "Risultato"
        cboRisultato.ValueMember = "risCodice"
        cboRisultato.DisplayMember = "risDescrizione"

    End Sub

    Private Sub cboStato_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles cboStato.InitializeRow
        ' The code cell is compared as text; each state code gets the image index equal to itself.
        If CStr(e.Row.Cells("staCodice").Value) = "0" Then
            e.Row.Appearance.Image = 0
        End If
        If CStr(e.Row.Cells("staCodice").Value) = "1" Then
            e.Row.Appearance.Image = 1
        End If
        If CStr(e.Row.Cells("staCodice").Value) = "2" Then
            e.Row.Appearance.Image = 2
        End If
    End Sub

    Private Sub cboRisultato_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles cboRisultato.InitializeRow
        ' Result images are offset from the state images: code 1 uses index 3 and code 4 uses
        ' index 4, while code 0 gets no image.
        If CStr(e.Row.Cells("risCodice").Value) = "1" Then
            e.Row.Appearance.Image = 3
        End If
        If CStr(e.Row.Cells("risCodice").Value) = "2" Then
            e.Row.Appearance.Image = 4
        End If
        If CStr(e.Row.Cells("risCodice").Value) = "3" Then
            e.Row.Appearance.Image = 5
        End If
        If CStr(e.Row.Cells("risCodice").Value) = "4" Then
            e.Row.Appearance.Image = 4
        End If
    End Sub

    ''' <summary>
    ''' On any failure the form stays open and shows the exception instead of closing.
    ''' </summary>
    Private Sub SalvaDati()
        Try
            Dim rowRiepilogo As XSalvataggio.FtRiepilogoRow
            rowRiepilogo = ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
            ' For an existing row, each field is assigned only when the combo value differs from
            ' the stored one.
            If Not rowRiepilogo Is Nothing Then
                'aggiorno?
                If CInt(cboStato.Value) <> rowRiepilogo.ftrStato Then
                    rowRiepilogo.ftrStato = CInt(cboStato.Value)
                End If
                If CInt(cboRisultato.Value) <> rowRiepilogo.ftrRisultato Then
                    rowRiepilogo.ftrRisultato = CInt(cboRisultato.Value)
                End If
            End If

            If rowRiepilogo Is Nothing Then
                'inserisco
                Dim rowFt As XSalvataggio.FtRiepilogoRow
                ' The new row is keyed by the same eleComma used for the lookup, so a later
                ' FindBycomCodice finds it.
                rowFt = ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.NewFtRiepilogoRow
                rowFt.comCodice = ClassMain.ElementoSelezionato.eleComma
                rowFt.ftrStato = CInt(cboStato.Value)
                rowFt.ftrRisultato = CInt(cboRisultato.Value)
                ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.AddFtRiepilogoRow(rowFt)
            End If
            ' AcceptChanges runs only after Update succeeds, so a failed update leaves the insert
            ' or modification pending in the dataset.
            ClassMain.dlSalvataggio.daFtRiepilogo.Update(ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo)
            ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.AcceptChanges()
            Me.Close()
        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, titled with the
            ' application display name.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
