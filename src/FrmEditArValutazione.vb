''' <summary>
''' A form that edits one ArValutazione row of the shared dataset: a new row when AppStato.arvId is
''' -1, the existing row when it is positive. Load sizes and places the form from the preferences,
''' applies the preference font, fills the text boxes through CaricaDati and sets the paste button
''' state. OK runs ControllaDati and, only on a result of 1, SalvaDati, which writes through the
''' data adapter, accepts the changes and closes the form. The copy-all and paste-all buttons move
''' the three texts through the clipboard as one StrClipboard record tagged with tipoCopiaIncolla.
''' AppStato.arvId is shared state, and SalvaDati sets it to the new row's id after an insert.
''' </summary>
Public Class FrmEditArValutazione

#Region " Variabili private "
    Dim flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' Makes the focus redirect in utcEditValutazioneAr_GotFocus happen on the first focus event
    ''' only.
    ''' </summary>
    Dim flagprimofocus As Boolean = True
    ''' <summary>
    ''' Serves both as the type tag written into and checked on the clipboard record and as the
    ''' sequence escaped inside the copied texts.
    ''' </summary>
    Dim tipoCopiaIncolla As String = "#DSVF3A"
#End Region

#Region " Eventi "
    Private Sub FrmEditArValutazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fontapplicazione As Font

        '*** Ridimensionamento generale ***
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        ' Position is computed after Width and Height are set, because the placement helpers take
        ' the new size.
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        '*** Settaggio Font ***
        fontapplicazione = CreaFontdaPreferenze()
        ' The three texts share one font object, and txtOrdine keeps its designer font.
        Me.txtConformita.Font = fontapplicazione
        Me.txtNonApplicabilita.Font = fontapplicazione
        Me.txtNonConformita.Font = fontapplicazione

        '*** Caricamento Dati ***
        Me.CaricaDati()

        '*** Gestione copia-incolla ***
        Me.GestoreCopiaIncollaTutto()

    End Sub
    ''' <summary>
    ''' Nothing sets the flag, so this check cancels no close.
    ''' </summary>
    Private Sub FrmEditArValutazione_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If flagannullachiusuraform = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If

    End Sub

    ''' <summary>
    ''' On the first focus it puts the caret at the start of txtNonConformita with nothing selected,
    ''' and later focus events do nothing; any error is swallowed.
    ''' </summary>
    Private Sub utcEditValutazioneAr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditValutazioneAr.GotFocus

        Try
            If flagprimofocus = True Then
                flagprimofocus = False
                Me.txtNonConformita.Focus()
                Me.txtNonConformita.SelectionStart = 0
                Me.txtNonConformita.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' On a failed check ControllaDati has already shown a message, and the form stays open
        ' with its data.
        If ControllaDati() = 1 Then
            '*** Salvataggio dati ***
            SalvaDati()
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        ' Closes without touching the dataset, so unsaved edits are discarded.
        Me.Close()

    End Sub
#End Region

#Region " Caricamento dati "
    Private Sub CaricaDati()

        ' -1 marks a new record, and any other value that is not positive matches neither branch,
        ' which leaves the designer values and title in place.
        If AppStato.arvId = -1 Then
            Me.txtOrdine.Text = getMaxOrdine.ToString
            Me.txtConformita.Text = ""
            Me.txtNonConformita.Text = ""
            Me.txtNonApplicabilita.Text = ""
            Me.Text = "Nuovo"
        End If

        If AppStato.arvId > 0 Then
            Dim rwTemp As XSalvataggio.ArValutazioneRow
            rwTemp = dlSalvataggio.dsSalvataggio.ArValutazione.FindByarvId(AppStato.arvId)
            ' If no row has this id, the boxes keep their current values but the title still reads
            ' "Modifica".
            If Not rwTemp Is Nothing Then
                Me.txtOrdine.Text = rwTemp.arvOrdine.ToString
                Me.txtConformita.Text = rwTemp.arvCO
                Me.txtNonConformita.Text = rwTemp.arvNC
                Me.txtNonApplicabilita.Text = rwTemp.arvNA
            End If
            Me.Text = "Modifica"
        End If

    End Sub

    ''' <summary>
    ''' Returns the highest ArvOrdine in the table plus AppPreferenze.incrOrdine. For example,
    ''' orders 10, 30 and 20 with an increment of 10 give 40, and an empty table gives just the
    ''' increment. Any value that cannot convert to Integer makes the whole result 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer

        Dim outValue As Integer = 0

        Try
            For i As Integer = 0 To dlSalvataggio.dsSalvataggio.ArValutazione.Rows.Count - 1
                If CType(dlSalvataggio.dsSalvataggio.ArValutazione.Rows(i).Item("ArvOrdine"), Integer) > outValue Then
                    outValue = CType(dlSalvataggio.dsSalvataggio.ArValutazione.Rows(i).Item("ArvOrdine"), Integer)
                End If
            Next
            outValue += AppPreferenze.incrOrdine
        Catch ex As Exception
            outValue = 0
        End Try

        Return outValue

    End Function

#End Region

#Region " Controllo dati "
    Private Function ControllaDati() As Integer
        '0=ko ; 1=ok
        Dim outValue As Integer = 0

        Try
            '*** Controllo Ordine ***
            If Not isNumeric(Me.txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Exit Function returns the implicit function result, which is still 0 here, so
                ' the caller sees a failure.
                Exit Function
            Else
                '...tronco..
                Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString
            End If

            ' Truncation toward zero turns "12.7" into "12" and "-3.9" into "-3", so SalvaDati's
            ' Integer.Parse sees a whole number. A value beyond the Integer range still passes
            ' here and then fails in SalvaDati, whose catch shows it.
            outValue = 1

        Catch ex As Exception
            MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            outValue = 0
        End Try

        Return outValue

    End Function
#End Region

#Region " Salvataggio dati "
    Private Sub SalvaDati()
        Dim rwArValutazione As XSalvataggio.ArValutazioneRow

        Try
            '*** Insert ***
            If AppStato.arvId = -1 Then
                rwArValutazione = dlSalvataggio.dsSalvataggio.ArValutazione.NewArValutazioneRow
                rwArValutazione.arvOrdine = Integer.Parse(Me.txtOrdine.Text)
                rwArValutazione.arvCO = Me.txtConformita.Text
                rwArValutazione.arvNC = Me.txtNonConformita.Text
                rwArValutazione.arvNA = Me.txtNonApplicabilita.Text
                rwArValutazione.comCodice = ElementoSelezionato.eleComma
                dlSalvataggio.dsSalvataggio.ArValutazione.AddArValutazioneRow(rwArValutazione)
                'Update DataAdapters
                ClassMain.AggiornaORipristina(dlSalvataggio.daArValutazione, dlSalvataggio.dsSalvataggio.ArValutazione, rwArValutazione)
                dlSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()
                ' The id is read after the adapter call has run. When it is positive, the Update
                ' block below then runs for this same row right after the insert.
                AppStato.arvId = rwArValutazione.arvId
            End If
            '*** **************************************************************************************************************** ***

            '*** Update ***
            If AppStato.arvId > 0 Then
                rwArValutazione = dlSalvataggio.dsSalvataggio.ArValutazione.FindByarvId(AppStato.arvId)
                If Not rwArValutazione Is Nothing Then
                    ' Each field is assigned only when the text differs from the stored value.
                    If Integer.Parse(Me.txtOrdine.Text) <> rwArValutazione.arvOrdine Then
                        rwArValutazione.arvOrdine = Integer.Parse(Me.txtOrdine.Text)
                    End If
                    If Me.txtConformita.Text <> rwArValutazione.arvCO Then
                        rwArValutazione.arvCO = Me.txtConformita.Text
                    End If
                    If Me.txtNonConformita.Text <> rwArValutazione.arvNC Then
                        rwArValutazione.arvNC = Me.txtNonConformita.Text
                    End If
                    If Me.txtNonApplicabilita.Text <> rwArValutazione.arvNA Then
                        rwArValutazione.arvNA = Me.txtNonApplicabilita.Text
                    End If
                End If
                'Update DataAdapters
                dlSalvataggio.daArValutazione.Update(dlSalvataggio.dsSalvataggio.ArValutazione)
                dlSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()
            End If
            '*** ************************************************************************************************************ ***

            '*** Chiusura della form ***
            Me.Close()

        Catch ex As Exception
            ' Any parse or adapter failure shows the full exception text, and the form stays open
            ' because Close is skipped.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub
#End Region

#Region " Copia-incolla-tutto codice "
    Private Sub btnCopiaTutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopiaTutto.Click
        CopiaTutto()
    End Sub

    Private Sub btnIncollaTutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncollaTutto.Click
        IncollaTutto()
    End Sub

    Private Sub CopiaTutto()
        Dim strTemp As StrClipboard
        Try
            strTemp.cliTipo = tipoCopiaIncolla
            ' A space is put before every occurrence of the tag in each text, and IncollaTutto
            ' removes it. For example, "x" followed by the tag is stored as "x", a space, then the
            ' tag.
            strTemp.cliTesto01 = Replace(Me.txtNonConformita.Text, tipoCopiaIncolla, " " & tipoCopiaIncolla)
            strTemp.cliTesto02 = Replace(Me.txtConformita.Text, tipoCopiaIncolla, " " & tipoCopiaIncolla)
            strTemp.cliTesto03 = Replace(Me.txtNonApplicabilita.Text, tipoCopiaIncolla, " " & tipoCopiaIncolla)
            SetCD(strTemp)
            ' Refreshes the paste button now that the clipboard may hold a tagged record.
            Me.GestoreCopiaIncollaTutto()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub IncollaTutto()
        Dim strTemp As StrClipboard
        Dim result As DialogResult
        Dim pulsanti As MessageBoxButtons
        Dim tipomsgbox As MessageBoxIcon
        Try
            ' The call both refreshes the button and gates the paste. When it returns False, a
            ' warning is shown and no text changes.
            If Me.GestoreCopiaIncollaTutto() = True Then
                strTemp = GetCD()
                ' A record whose own tag differs is silently ignored.
                If strTemp.cliTipo = tipoCopiaIncolla Then
                    pulsanti = MessageBoxButtons.YesNo
                    tipomsgbox = MessageBoxIcon.Question
                    ' No is the default button, so pressing Enter keeps the current texts.
                    result = MessageBox.Show(Me, "Attenzione, questa operazione sostituirà tutti i dati inseriti in precedenza, procedere con l'operazione?", _
                        AppPreImpostazioni.nomeApplicazioneVisualizzazione, pulsanti, tipomsgbox, MessageBoxDefaultButton.Button2)
                    If result = DialogResult.Yes Then
                        ' Undoes the escaping from CopiaTutto by turning every space-plus-tag back
                        ' into the bare tag.
                        Me.txtNonConformita.Text = Replace(strTemp.cliTesto01, " " & tipoCopiaIncolla, tipoCopiaIncolla)
                        Me.txtConformita.Text = Replace(strTemp.cliTesto02, " " & tipoCopiaIncolla, tipoCopiaIncolla)
                        Me.txtNonApplicabilita.Text = Replace(strTemp.cliTesto03, " " & tipoCopiaIncolla, tipoCopiaIncolla)
                    End If
                End If
            Else
                MessageBox.Show("Non è possibile completare l'operazione", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, _
                    MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Enables the paste button and returns True only when CheckTipoCD accepts the tag. An
    ''' exception returns False and leaves the button as it was. It is called on load, after each
    ''' copy and before each paste.
    ''' </summary>
    Private Function GestoreCopiaIncollaTutto() As Boolean
        Try
            If CheckTipoCD(tipoCopiaIncolla) = True Then
                Me.btnIncollaTutto.Enabled = True
                Return True
            Else
                Me.btnIncollaTutto.Enabled = False
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

End Class
