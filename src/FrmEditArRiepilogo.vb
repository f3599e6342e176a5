' Edits the summary record in the shared save dataset for the currently selected element, keyed by
' ClassMain.ElementoSelezionato.eleComma. On load it fills two lookup tables in dsStatoRisultato
' with fixed codes and binds them to cboStato and cboRisultato. It then copies the saved row, or
' defaults when there is none, into the combos and checkboxes, and fills a read-only list from the
' assisted-evaluation row with the same key. OK copies the controls back into the row, inserting
' one if needed, sends it through daArRiepilogo and closes the form. Cancel closes without writing
' anything.
Option Strict Off
Option Explicit On 
Imports System.Windows.Forms
Public Class FrmEditArRiepilogo
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' True until the tab control first gets focus, so focus is pushed to cboStato only that first
    ''' time.
    ''' </summary>
    Private flagprimofocus As Boolean = True
#Region " Loading "
    ''' <summary>
    ''' The lists are filled before values are read from the row, so the codes assigned to cboStato
    ''' and cboRisultato have bound rows to match.
    ''' </summary>
    Private Sub FrmEditArRiepilogo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PopolaComboStatoRisultato()
        Me.SelezionaComboStatoRisultato()
    End Sub
#End Region

#Region " Width SigleValueTab "
    ''' <summary>
    ''' Later focus events leave focus where it lands, and any exception is swallowed so focus
    ''' handling never interrupts the form.
    ''' </summary>
    Private Sub utcEditArRiepilogo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditArRiepilogo.GotFocus
        Try
            If Me.flagprimofocus = True Then
                Me.flagprimofocus = False
                Me.cboStato.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Bottouni "
    ''' <summary>
    ''' Only SalvaDati writes to the dataset, so closing here discards every change made in the
    ''' controls.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.SalvaDati()
    End Sub
#End Region

#Region " Forzatura "
    ''' <summary>
    ''' The result can be edited only while forcing is checked; SelezionaComboStatoRisultato also
    ''' sets Enabled itself when it sets Checked.
    ''' </summary>
    Private Sub chkForzaRisultato_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkForzaRisultato.CheckedChanged
        If Me.chkForzaRisultato.Checked Then
            Me.cboRisultato.Enabled = True
        Else
            Me.cboRisultato.Enabled = False
        End If
    End Sub
#End Region

#Region " Seleziona Risultato "
    ''' <summary>
    ''' Copies the ArRiepilogo row for the selected key into the controls, or applies defaults when
    ''' no row exists, and then shows the assisted-evaluation status and result as text lines.
    ''' </summary>
    Private Sub SelezionaComboStatoRisultato()

        Dim StatoRisultato As XSalvataggio.ArRiepilogoRow = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)

        If Not StatoRisultato Is Nothing Then

            ' Stored status codes other than 1 and 2 fall back to 0, shown as "Da Valutare"; for
            ' example, a stored 5 becomes 0.
            Select Case StatoRisultato.arrStato
                Case 1
                    Me.cboStato.Value = 1
                Case 2
                    Me.cboStato.Value = 2
                Case Else
                    Me.cboStato.Value = 0
            End Select

            ' Result codes 1 to 4 are kept as they are; any other stored value falls back to 0,
            ' which shows as a blank description.
            Select Case StatoRisultato.arrRisultato
                Case 1
                    Me.cboRisultato.Value = 1
                Case 2
                    Me.cboRisultato.Value = 2
                Case 3
                    Me.cboRisultato.Value = 3
                Case 4
                    Me.cboRisultato.Value = 4
                Case Else
                    Me.cboRisultato.Value = 0
            End Select

            ' Flags are stored as integers, and only 1 counts as checked; 0 or any other value
            ' unchecks the box.
            If StatoRisultato.arrForzatura = 1 Then
                Me.chkForzaRisultato.Checked = True
                Me.cboRisultato.Enabled = True
            Else
                Me.chkForzaRisultato.Checked = False
                Me.cboRisultato.Enabled = False
            End If

            If StatoRisultato.arrEsclusioneVA = 1 Then
                Me.chkEscludiCommentiValutazioneAssistita.Checked = True
            Else
                Me.chkEscludiCommentiValutazioneAssistita.Checked = False
            End If

            Me.lsvStatoRisultatoValutazioneAssistita.Clear()
            Me.lsvStatoRisultatoValutazioneAssistita.Columns.Add("", Me.lsvStatoRisultatoValutazioneAssistita.Width - 22, HorizontalAlignment.Left)

            Dim VAStatoItem As New System.Windows.Forms.ListViewItem("Stato: Non Eseguita")
            Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VAStatoItem)

        Else
            ' No saved row: status and result start at 0, forcing is off with the result combo
            ' locked, and comments are not excluded.
            Me.cboStato.Value = 0
            Me.cboRisultato.Value = 0

            Me.chkForzaRisultato.Checked = False
            Me.cboRisultato.Enabled = False

            Me.chkEscludiCommentiValutazioneAssistita.Checked = False

            Me.lsvStatoRisultatoValutazioneAssistita.Clear()
            Me.lsvStatoRisultatoValutazioneAssistita.Columns.Add("", Me.lsvStatoRisultatoValutazioneAssistita.Width - 22, HorizontalAlignment.Left)

            Dim VAStatoItem As New System.Windows.Forms.ListViewItem("Stato: Non Eseguita")
            Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VAStatoItem)

        End If


        ' Looks up the assisted-evaluation row by the same key; if there is none, both codes stay
        ' 0.
        Dim VAStatoRisultato As XSalvataggio.ArValutazioneAssistitaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)

        Dim intVAStato As Integer = 0
        Dim intVARisultato As Integer = 0

        If VAStatoRisultato IsNot Nothing Then
            intVAStato = VAStatoRisultato.araStato
            intVARisultato = VAStatoRisultato.araRisultato
        End If

        ' Clears the list and rebuilds it, replacing whatever either branch above added, so the
        ' lines shown come only from the assisted-evaluation codes.
        Me.lsvStatoRisultatoValutazioneAssistita.Clear()
        Me.lsvStatoRisultatoValutazioneAssistita.Columns.Add("", Me.lsvStatoRisultatoValutazioneAssistita.Width - 22, HorizontalAlignment.Left)

        ' intNonEsiste is always 0 here, so this block always runs.
        Dim intNonEsiste = 0
        If intNonEsiste = 0 Then

            Dim VAStato As String = "Stato: "
            ' Exactly one status line is always added: 1 gives "Eseguita", 2 gives "Da
            ' Completare", and anything else, including a missing row, gives "Non Eseguita".
            Select Case intVAStato
                Case 1
                    VAStato += "Eseguita"
                    Dim VAStatoItem As New System.Windows.Forms.ListViewItem(VAStato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VAStatoItem)
                Case 2
                    VAStato += "Da Completare"
                    Dim VAStatoItem As New System.Windows.Forms.ListViewItem(VAStato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VAStatoItem)
                Case Else
                    VAStato += "Non Eseguita"
                    Dim VAStatoItem As New System.Windows.Forms.ListViewItem(VAStato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VAStatoItem)
            End Select

            Dim VARisultato As String = "Risultato: "
            ' A result line is added only for codes 1 to 4; with code 0 or no row, the list holds
            ' just the status line.
            Select Case intVARisultato
                Case 1
                    VARisultato += "Non Applicabile"
                    Dim VARisultatoItem As New System.Windows.Forms.ListViewItem(VARisultato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VARisultatoItem)
                Case 2
                    VARisultato += "Conforme"
                    Dim VARisultatoItem As New System.Windows.Forms.ListViewItem(VARisultato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VARisultatoItem)
                Case 3
                    VARisultato += "Non Conforme"
                    Dim VARisultatoItem As New System.Windows.Forms.ListViewItem(VARisultato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VARisultatoItem)
                Case 4
                    VARisultato += "Applicabile"
                    Dim VARisultatoItem As New System.Windows.Forms.ListViewItem(VARisultato)
                    Me.lsvStatoRisultatoValutazioneAssistita.Items.Add(VARisultatoItem)
            End Select

        End If

    End Sub
#End Region

#Region " Populate "
    ''' <summary>
    ''' Adds fixed lookup rows, status codes 0 to 2 and result codes 0 to 3, then binds each combo
    ''' so that it displays the description and its Value holds the code. The rows are appended on
    ''' every call, and only Load calls this method.
    ''' </summary>
    Private Sub PopolaComboStatoRisultato()
        Dim intNonEsiste = 0

        If intNonEsiste = 0 Then
            ' intNonEsiste is never changed from 0, so every block below adds its row.
            Dim StatoDatiRow As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow()
            StatoDatiRow.staCodice = 0
            StatoDatiRow.staDescrizione = "Da Valutare"
            Me.dsStatoRisultato.Stato.AddStatoRow(StatoDatiRow)
        End If
        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow()
            StatoDatiRow.staCodice = 1
            StatoDatiRow.staDescrizione = "Valutato"
            Me.dsStatoRisultato.Stato.AddStatoRow(StatoDatiRow)
        End If
        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.StatoRow = Me.dsStatoRisultato.Stato.NewStatoRow()
            StatoDatiRow.staCodice = 2
            StatoDatiRow.staDescrizione = "Da Completare"
            Me.dsStatoRisultato.Stato.AddStatoRow(StatoDatiRow)
        End If

        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow()
            StatoDatiRow.risCodice = 0
            StatoDatiRow.risDescrizione = " "
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(StatoDatiRow)
        End If
        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow()
            StatoDatiRow.risCodice = 1
            StatoDatiRow.risDescrizione = "Non Applicabile"
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(StatoDatiRow)
        End If
        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow()
            StatoDatiRow.risCodice = 2
            StatoDatiRow.risDescrizione = "Conforme"
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(StatoDatiRow)
        End If
        If intNonEsiste = 0 Then
            Dim StatoDatiRow As XLookUp.RisultatoRow = Me.dsStatoRisultato.Risultato.NewRisultatoRow()
            StatoDatiRow.risCodice = 3
            StatoDatiRow.risDescrizione = "Non Conforme"
            Me.dsStatoRisultato.Risultato.AddRisultatoRow(StatoDatiRow)
        End If

        ' Because the value member is the code column, cboStato.Value is the integer code that
        ' SalvaDati later reads back with CType.
        Me.cboStato.DataSource = Me.dsStatoRisultato
        Me.cboStato.DataMember = "Stato"
        Me.cboStato.ValueMember = "staCodice"
        Me.cboStato.DisplayMember = "staDescrizione"

        Me.cboRisultato.DataSource = Me.dsStatoRisultato
        Me.cboRisultato.DataMember = "Risultato"
        Me.cboRisultato.ValueMember = "risCodice"
        Me.cboRisultato.DisplayMember = "risDescrizione"

    End Sub
    ''' <summary>
    ''' Gives each status row an image index equal to its code (0 to 2); the cell is compared with a
    ''' string, which works through late-bound conversion under Option Strict Off.
    ''' </summary>
    Private Sub cboStato_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles cboStato.InitializeRow
        If e.Row.Cells("staCodice").Value = "0" Then
            e.Row.Appearance.Image = 0
        End If
        If e.Row.Cells("staCodice").Value = "1" Then
            e.Row.Appearance.Image = 1
        End If
        If e.Row.Cells("staCodice").Value = "2" Then
            e.Row.Appearance.Image = 2
        End If
    End Sub
    ''' <summary>
    ''' Result codes 1 to 3 get image indexes 3 to 5, and code 4 reuses index 4; code 0, the blank
    ''' row, gets no image.
    ''' </summary>
    Private Sub cboRisultato_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles cboRisultato.InitializeRow
        If e.Row.Cells("risCodice").Value = "1" Then
            e.Row.Appearance.Image = 3
        End If
        If e.Row.Cells("risCodice").Value = "2" Then
            e.Row.Appearance.Image = 4
        End If
        If e.Row.Cells("risCodice").Value = "3" Then
            e.Row.Appearance.Image = 5
        End If
        If e.Row.Cells("risCodice").Value = "4" Then
            e.Row.Appearance.Image = 4
        End If
    End Sub

#End Region

#Region " SalvaDati "
    ''' <summary>
    ''' Writes the control values into the ArRiepilogo row for the selected key, inserting a new row
    ''' when none exists, then saves the table through daArRiepilogo and closes the form.
    ''' </summary>
    Private Sub SalvaDati()
        Try

            Dim forzaturaIntValue As Integer = 0
            Dim EsclusioneVAIntValue As Integer = 0

            ' The checkboxes are turned into 1 or 0 to match the integer columns read in
            ' SelezionaComboStatoRisultato.
            If Me.chkForzaRisultato.Checked Then
                forzaturaIntValue = 1
            Else
                forzaturaIntValue = 0
            End If
            If Me.chkEscludiCommentiValutazioneAssistita.Checked Then
                EsclusioneVAIntValue = 1
            Else
                EsclusioneVAIntValue = 0
            End If

            Dim myArRiepilogo As XSalvataggio.ArRiepilogoRow = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)

            If Not myArRiepilogo Is Nothing Then

                ' Each column is compared before it is assigned, so a value is written only when
                ' the control differs from what is stored.
                If CType(Me.cboStato.Value, Integer) <> myArRiepilogo.arrStato Then
                    myArRiepilogo.arrStato = CType(Me.cboStato.Value, Integer)
                End If

                If CType(Me.cboRisultato.Value, Integer) <> myArRiepilogo.arrRisultato Then
                    myArRiepilogo.arrRisultato = CType(Me.cboRisultato.Value, Integer)
                End If

                If forzaturaIntValue <> myArRiepilogo.arrForzatura Then
                    myArRiepilogo.arrForzatura = forzaturaIntValue
                End If

                If EsclusioneVAIntValue <> myArRiepilogo.arrEsclusioneVA Then
                    myArRiepilogo.arrEsclusioneVA = EsclusioneVAIntValue
                End If

            End If

            ' No row for this key yet: a new one is created carrying the key and all four control
            ' values, then added to the table.
            If myArRiepilogo Is Nothing Then
                Dim myArRiepilogoNewRow As XSalvataggio.ArRiepilogoRow = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.NewArRiepilogoRow()
                myArRiepilogoNewRow.comCodice = ClassMain.ElementoSelezionato.eleComma
                myArRiepilogoNewRow.arrStato = CType(Me.cboStato.Value, Integer)
                myArRiepilogoNewRow.arrRisultato = CType(Me.cboRisultato.Value, Integer)
                myArRiepilogoNewRow.arrForzatura = forzaturaIntValue
                myArRiepilogoNewRow.arrEsclusioneVA = EsclusioneVAIntValue

                ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.AddArRiepilogoRow(myArRiepilogoNewRow)
            End If

            ' Update sends the pending inserts and changes to the database; AcceptChanges must
            ' come after it, because calling it first would clear the pending state and leave
            ' nothing to send.
            ClassMain.dlSalvataggio.daArRiepilogo.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo)
            ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.AcceptChanges()

            ' The form is closed only when the save succeeds.
            Me.Close()

        Catch exc As Exception
            ' On failure the full exception text is shown and the form stays open; changes already
            ' made to the in-memory row stay there.
            MessageBox.Show(exc.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

End Class
