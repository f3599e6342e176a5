''' <summary>
''' Edits one MisRischio row, which is either new or an existing one chosen through
''' ClassMain.AppStato.mrId: -1 means new, and a positive value is the row's id. Loading fills the
''' text boxes from that row. For a new row, it proposes an order number one increment above the
''' current highest. OK validates the order field, writes the row into the shared dsSalvataggio
''' table, sends it through the data layer's adapter and closes the form. Browsing stores only the
''' folder of a chosen file in the link field, using ScorporaFilePercorso.
''' </summary>
Public Class FrmMisRischio

    Private flagprimofocus As Boolean = True

    Private Sub FrmMisRischio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)

        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        CaricaDati()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' SalvaDati runs only when validation returns 1; otherwise the form stays open so the
        ' order field can be corrected.
        If ControllaDati() = 1 Then SalvaDati()

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        Me.Close()

    End Sub

    Private Sub CaricaDati()

        Dim riga As XSalvataggio.MisRischioRow

        ' -1 marks a new row; any other non-positive id matches neither branch, so the fields and
        ' title keep their designer values.
        If ClassMain.AppStato.mrId = -1 Then ' Nuovo

            txtOrdine.Text = getMaxOrdine.ToString
            txtTipologia.Text = ""
            txtNote.Text = ""

            Me.Text = "Nuovo"

        End If

        If ClassMain.AppStato.mrId > 0 Then

            ' When no row has this id, FindBymrId returns Nothing; the fields are then left as
            ' they are, but the title still becomes Modifica.
            riga = ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.FindBymrId(ClassMain.AppStato.mrId)

            If riga IsNot Nothing Then
                txtOrdine.Text = riga.mrOrdine.ToString
                txtTipologia.Text = riga.mrTipologia
                txtCartella.Text = riga.mrLink
                txtNote.Text = riga.mrNoteUtente
            End If

            Me.Text = "Modifica"

        End If

    End Sub

    ''' <summary>
    ''' Scans every row for the largest mrOrdine and adds the preference increment. Orders 10, 30
    ''' and 20 with incrOrdine 10 give 40, and an empty table gives just incrOrdine. Any error, such
    ''' as an mrOrdine value CInt cannot convert, makes the result 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer

        Dim valRitorno As Integer = 0
        Dim i As Integer

        Try

            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.Rows.Count - 1

                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.Item(i)("mrOrdine")) > valRitorno Then
                    valRitorno = CInt(ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.Item(i)("mrOrdine"))
                End If

            Next

            valRitorno = valRitorno + ClassMain.AppPreferenze.incrOrdine

        Catch ex As Exception
            valRitorno = 0
        End Try

        getMaxOrdine = valRitorno

    End Function

    ''' <summary>
    ''' Returns 1 when the order field holds a number and 0 otherwise. If parsing fails after
    ''' isNumeric has passed, the Catch returns 0 without showing a message.
    ''' </summary>
    Private Function ControllaDati() As Integer

        Dim valRitorno As Integer = 0

        Try
            If ClassMain.isNumeric(txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Try
            Else
                ' Truncation toward zero rewrites the box as a whole number, so 12.9 becomes 12
                ' and -3.5 becomes -3, which Integer.Parse in SalvaDati then accepts;
                ' Decimal.Parse uses the current culture's separators.
                txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            End If

            valRitorno = 1

        Catch ex As Exception
            valRitorno = 0
        End Try

        ControllaDati = valRitorno

    End Function

    Private Sub SalvaDati()

        Dim riga As XSalvataggio.MisRischioRow

        Try

            If ClassMain.AppStato.mrId = -1 Then

                riga = ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.NewMisRischioRow

                riga.mrOrdine = Integer.Parse(txtOrdine.Text)
                riga.mrTipologia = txtTipologia.Text
                riga.mrLink = txtCartella.Text
                riga.mrNoteUtente = txtNote.Text

                ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.AddMisRischioRow(riga)

                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daMisRischio, ClassMain.dlSalvataggio.dsSalvataggio.MisRischio, riga)

                ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.AcceptChanges()

                ' The id of the newly persisted row becomes the edit id. When it is positive, the
                ' block below then runs for the same row, finds every field already equal to the
                ' form, reassigns nothing, and calls Update with no pending changes.
                ClassMain.AppStato.mrId = riga.mrId

            End If

            If ClassMain.AppStato.mrId > 0 Then

                riga = ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.FindBymrId(ClassMain.AppStato.mrId)

                If riga IsNot Nothing Then
                    If Integer.Parse(txtOrdine.Text) <> riga.mrOrdine Then riga.mrOrdine = Integer.Parse(txtOrdine.Text)
                    If txtTipologia.Text <> riga.mrTipologia Then riga.mrTipologia = txtTipologia.Text
                    If txtCartella.Text <> riga.mrLink Then riga.mrLink = txtCartella.Text
                    If txtNote.Text <> riga.mrNoteUtente Then riga.mrNoteUtente = txtNote.Text
                End If

                ' Update must come before AcceptChanges, because AcceptChanges marks rows
                ' unchanged and would leave the adapter nothing to send.
                ClassMain.dlSalvataggio.daMisRischio.Update(ClassMain.dlSalvataggio.dsSalvataggio.MisRischio)

                ClassMain.dlSalvataggio.dsSalvataggio.MisRischio.AcceptChanges()

            End If

            ' Reached only when nothing threw, so a failed save keeps the user's input on screen.
            Me.Close()

        Catch ex As Exception
            ' Any exception lands here with its full text, including an order value outside the
            ' Integer range.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click

        Dim nomefile As String = ""

        nomefile = ApriFileImmagine()

        ' Only the folder of the chosen file is kept, so C:\Docs\a.pdf gives C:\Docs. A cancelled
        ' or failed dialog returns an empty string and leaves the field as it was.
        If nomefile <> "" Then txtCartella.Text = ScorporaFilePercorso(nomefile, 2)

    End Sub

    Private Function ApriFileImmagine() As String

        Dim valRitorno As String = ""

        Try

            Using ofdFileUpload As New OpenFileDialog
            ofdFileUpload.Title = "Seleziona immagine..."
            ofdFileUpload.Filter = "Tutti i files (*.*)|*.*"
            ofdFileUpload.FilterIndex = 0
            ofdFileUpload.RestoreDirectory = True
            ofdFileUpload.CheckFileExists = True
            ofdFileUpload.CheckPathExists = True

            If ofdFileUpload.ShowDialog() = DialogResult.OK Then
                valRitorno = ofdFileUpload.FileName
            End If
            End Using

        Catch ex As Exception
            ' An error is reported the same way as a cancel, as an empty string.
            valRitorno = ""
        End Try

        ApriFileImmagine = valRitorno

    End Function

    ''' <summary>
    ''' Splits a full path. tipoRitorno 0 gives the name with extension, 1 the name without it, 2
    ''' the folder and 3 the extension including its dot. Any other value is treated as 0. Nothing,
    ''' an empty path or a path with no backslash (for 2, no backslash or slash) gives "".
    ''' </summary>
    Friend Shared Function ScorporaFilePercorso(ByVal fileSelezionato As String, ByVal tipoRitorno As Integer) As String

        Dim valRitorno As String = ""
        Dim flagErrore As Integer = 0

        Try

            '
            '   Controllo parametri ricevuti
            '
            If flagErrore = 0 Then
                If Not fileSelezionato Is Nothing Then
                    If fileSelezionato = "" Then flagErrore = 1
                Else
                    fileSelezionato = ""
                    flagErrore = 1
                End If
            End If

            ' An unknown tipoRitorno is reset to 0 only when there is no error; on error the
            ' routine below is skipped as well.
            If Not flagErrore = 1 _
                And tipoRitorno <> 0 _
                And tipoRitorno <> 1 _
                And tipoRitorno <> 2 _
                And tipoRitorno <> 3 Then
                tipoRitorno = 0
            End If

            '
            '   Routine
            '
            If Not flagErrore = 1 Then

                If tipoRitorno = 0 Then    ' Mi torno il nome del file compreso di estensione

                    flagErrore = 1

                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        valRitorno = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If

                End If

                If tipoRitorno = 1 Then    ' Mi torno il nome del file senza l'estensione

                    flagErrore = 1

                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        valRitorno = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If

                    ' Only the last dot is cut, so C:\doc\rel.v2.pdf gives rel.v2. A name with no
                    ' dot comes back whole, and a name such as .profile gives an empty string.
                    If valRitorno <> "" Then
                        If valRitorno.LastIndexOf(".") > -1 Then
                            valRitorno = valRitorno.Substring(0, valRitorno.LastIndexOf("."))
                        End If
                    End If

                End If

                If tipoRitorno = 2 Then    ' Mi torno solo il percorso

                    flagErrore = 1

                    If fileSelezionato.LastIndexOfAny("\/".ToCharArray()) > -1 Then
                        ' A file in a drive root such as C:\a.pdf gives C: without a trailing
                        ' separator; backslash and slash are both separators.
                        valRitorno = fileSelezionato.Substring(0, fileSelezionato.LastIndexOfAny("\/".ToCharArray()))
                    End If

                End If

                If tipoRitorno = 3 Then    ' Mi torno solo l'estensione

                    flagErrore = 1

                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        valRitorno = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If

                    If valRitorno <> "" Then
                        If valRitorno.LastIndexOf(".") > -1 Then
                            ' The substring runs from the last dot to the end, so
                            ' C:\doc\rel.v2.pdf gives .pdf. A name with no dot is returned whole
                            ' rather than as an empty string.
                            valRitorno = valRitorno.Substring(valRitorno.LastIndexOf("."), valRitorno.Length - valRitorno.LastIndexOf("."))
                        End If
                    End If

                End If

            End If

        Catch ex As Exception
            valRitorno = ""
        End Try

        ScorporaFilePercorso = valRitorno

    End Function

End Class
