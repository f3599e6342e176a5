' Edit form for a single attached-document record: it loads the row chosen by AppStato.dalId, or
' prepares a blank entry when that id is -1, and writes the result back through dlSalvataggio's
' table and adapter. While the file and path boxes change, a read-only box shows the resolved
' document location. OK runs ControllaDati first and SalvaDati only when it returns 1. SalvaDati
' closes the form only on success, so a failed save leaves the user's input in place.
Option Explicit On
Option Strict On

Partial Public Class FrmEditDocumentiAllegati
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

#Region " Variabili locali "

  ''' <summary>
  ''' Ensures the first GotFocus of utcEditDocumentiAllegati moves the caret to txtFile, while later
  ''' focus events leave the user's position alone.
  ''' </summary>
  Private flagprimofocus As Boolean = True

#End Region

  Private Sub FrmEditDocumentiAllegati_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Size is set before position because PosizioneFormOriz and PosizioneFormVert are given the
    ' final Width and Height.
    Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
    Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)

        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        ' Filling txtFile here already fires TextChanged, but the explicit call below also covers
        ' a new entry, where the text stays empty and no event fires.
        CaricaDati()
        MostraLinkDocumentoReale()

  End Sub

  Private Sub utcEditDocumentiAllegati_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditDocumentiAllegati.GotFocus
        'gestione focus iniziale
        Try
            ' The flag is cleared before moving focus, so the move happens only once per form
            ' instance.
            If flagprimofocus = True Then
                flagprimofocus = False
                txtFile.Focus()
                txtFile.SelectionStart = 0
                txtFile.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged
        ' Both file and path feed the displayed link, so each edit to either box rebuilds it.
        MostraLinkDocumentoReale()
    End Sub

    Private Sub txtPercorso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPercorso.TextChanged
        MostraLinkDocumentoReale()
    End Sub

  Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If ControllaDati() = 1 Then

            SalvaDati()

        End If

    End Sub

  Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
    Me.Close()
  End Sub

    Private Sub btnSfoglia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Dim nomefiledocumento As String = ""

        nomefiledocumento = ApriFileDocumento()
        ' An empty name means the dialog was cancelled or failed, and the current boxes are kept.
        If nomefiledocumento <> "" Then
            ' The full selected name is split, with one piece going to the file box and the other
            ' to the path box.
            txtFile.Text = ScorporaFilePercorso(nomefiledocumento, 0)
            txtPercorso.Text = ScorporaFilePercorso(nomefiledocumento, 2)
        End If
    End Sub

    Private Sub MostraLinkDocumentoReale()
        Dim linkdocumentoreale As String = ""


        ' An empty file name clears the link box without calling ComponiLinkReale.
        If txtFile.Text = "" Then
            txtDocumentoLink.Text = ""
        Else

            linkdocumentoreale = ComponiLinkReale(txtFile.Text, txtPercorso.Text, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)

            ' ComponiLinkReale returning an empty string is shown as "not found" rather than as a
            ' blank path.
            If linkdocumentoreale = "" Then
                txtDocumentoLink.Text = "Percorso Documento:" & System.Environment.NewLine & "File Documento non trovato"
            Else
                txtDocumentoLink.Text = "Percorso Documento:" & System.Environment.NewLine & linkdocumentoreale
            End If

        End If

    End Sub

    Private Function ApriFileDocumento() As String

        Dim nomefiledocumento As String = ""

        Try

            Using opFileDialog As New OpenFileDialog()
            opFileDialog.Title = "Seleziona documento..."
            opFileDialog.Filter = "Tutti i files (*.*)|*.*"
            opFileDialog.FilterIndex = 0
            opFileDialog.RestoreDirectory = True
            ' Only existing files can be confirmed, so a returned name always refers to a file
            ' that was present when it was picked.
            opFileDialog.CheckFileExists = True
            opFileDialog.CheckPathExists = True

            If opFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                nomefiledocumento = opFileDialog.FileName()
            End If
            End Using

        Catch ex As Exception
            ' Any dialog error is reported to callers as an empty name, the same as a cancel.
            nomefiledocumento = ""
        End Try

        Return nomefiledocumento


    End Function

    Private Sub CaricaDati()

        ' -1 marks a new entry; the order proposed comes from getMaxOrdine.
        If AppStato.dalId = -1 Then
            txtOrdine.Text = getMaxOrdine.ToString
            txtFile.Text = ""
            txtPercorso.Text = ""
            txtDescrizione.Text = ""
            txtNote.Text = ""
            Me.Text = "Nuovo"
        End If

        ' If no row matches the id, the boxes keep their current values but the title still
        ' becomes "Modifica". An id of 0 or below -1 matches neither branch.
        If AppStato.dalId > 0 Then
            Dim DRDocumentiAllegati As XSalvataggio.DocumentiAllegatiRow

            DRDocumentiAllegati = dlSalvataggio.dsSalvataggio.DocumentiAllegati.FindBydalId(AppStato.dalId)

            If DRDocumentiAllegati IsNot Nothing Then
                txtOrdine.Text = DRDocumentiAllegati.dalOrdine.ToString()
                txtFile.Text = DRDocumentiAllegati.dalFile
                txtPercorso.Text = DRDocumentiAllegati.dalPercorso
                txtDescrizione.Text = DRDocumentiAllegati.dalDescrizione
                txtNote.Text = DRDocumentiAllegati.dalNote
            End If

            Me.Text = "Modifica"

        End If

  End Sub

    Private Function getMaxOrdine() As Integer
        Dim max As Integer = 0

        Try
            ' Scanning starts from 0, so negative orders never raise the result. For example,
            ' orders 10, 20 and 30 with incrOrdine 10 give 40, and an empty table gives incrOrdine
            ' alone.
            For riga As Integer = 0 To dlSalvataggio.dsSalvataggio.DocumentiAllegati.Rows.Count - 1
                If CInt(dlSalvataggio.dsSalvataggio.DocumentiAllegati.Rows(riga).Item("dalOrdine")) > max Then
                    max = CInt(dlSalvataggio.dsSalvataggio.DocumentiAllegati.Rows(riga).Item("dalOrdine"))
                End If
            Next

            max += AppPreferenze.incrOrdine

        Catch ex As Exception
            ' Any conversion error in the scan, such as a null order, yields 0 instead of a
            ' partial maximum.
            max = 0
        End Try

        Return max

    End Function

    ''' <summary>
    ''' Returns 1 when the order box holds a valid number and 0 otherwise. On success the box is
    ''' rewritten as a whole number, which SalvaDati's Integer.Parse relies on.
    ''' </summary>
    Private Function ControllaDati() As Integer

        Dim resoconto As Integer = 0

        Try

            'Ordine
            If isNumeric(txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Exit Function returns the function's default of 0, so OK does nothing further.
                Exit Function
            Else
                ' Fix truncates toward zero, so "12.7" becomes "12" and "-3.9" becomes "-3". A
                ' value that IsNumeric accepts but Decimal.Parse rejects ends up in the Catch.
                txtOrdine.Text = (Fix(Decimal.Parse(txtOrdine.Text))).ToString
            End If

            resoconto = 1

        Catch ex As Exception
            resoconto = 0
            MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Return resoconto


    End Function

    Private Sub SalvaDati()

    Try


    ' Supplementary columns are set to empty strings rather than left null on new rows.
    If AppStato.dalId = -1 Then
      Dim DRDocumentiAllegati As XSalvataggio.DocumentiAllegatiRow

      DRDocumentiAllegati = dlSalvataggio.dsSalvataggio.DocumentiAllegati.NewDocumentiAllegatiRow()

            DRDocumentiAllegati.dalOrdine = Integer.Parse(txtOrdine.Text)
            DRDocumentiAllegati.dalFile = txtFile.Text
            DRDocumentiAllegati.dalPercorso = txtPercorso.Text
            DRDocumentiAllegati.dalDescrizione = txtDescrizione.Text
            DRDocumentiAllegati.dalNote = txtNote.Text
            DRDocumentiAllegati.dalSupA = ""
            DRDocumentiAllegati.dalSupB = ""
            DRDocumentiAllegati.dalSupC = ""
            DRDocumentiAllegati.dalSupD = ""
            DRDocumentiAllegati.dalSupE = ""

            dlSalvataggio.dsSalvataggio.DocumentiAllegati.AddDocumentiAllegatiRow(DRDocumentiAllegati)

            ClassMain.AggiornaORipristina(dlSalvataggio.daDocumentiAllegati, dlSalvataggio.dsSalvataggio.DocumentiAllegati, DRDocumentiAllegati)
            ' AcceptChanges marks the added row as unchanged, so the later Update in the edit
            ' branch does not insert it again.
            dlSalvataggio.dsSalvataggio.DocumentiAllegati.AcceptChanges()

            ' The new row's id is stored so the block below also runs for it during this same
            ' call.
            AppStato.dalId = DRDocumentiAllegati.dalId

        End If

        If AppStato.dalId > 0 Then
            Dim DRDocumentiAllegati As XSalvataggio.DocumentiAllegatiRow

            DRDocumentiAllegati = dlSalvataggio.dsSalvataggio.DocumentiAllegati.FindBydalId(AppStato.dalId)

            If DRDocumentiAllegati IsNot Nothing Then

                ' Each field is assigned only when it differs from the stored value.
                If Integer.Parse(txtOrdine.Text) <> DRDocumentiAllegati.dalOrdine Then
                    DRDocumentiAllegati.dalOrdine = Integer.Parse(txtOrdine.Text)
                End If
                If txtFile.Text <> DRDocumentiAllegati.dalFile Then
                    DRDocumentiAllegati.dalFile = txtFile.Text
                End If
                If txtPercorso.Text <> DRDocumentiAllegati.dalPercorso Then
                    DRDocumentiAllegati.dalPercorso = txtPercorso.Text
                End If
                If txtDescrizione.Text <> DRDocumentiAllegati.dalDescrizione Then
                    DRDocumentiAllegati.dalDescrizione = txtDescrizione.Text
                End If
                If txtNote.Text <> DRDocumentiAllegati.dalNote Then
                    DRDocumentiAllegati.dalNote = txtNote.Text
                End If
                ' Null supplementary columns on existing rows are normalised to empty strings,
                ' matching what new rows get.
                If DRDocumentiAllegati.IsdalSupANull Then
                    DRDocumentiAllegati.dalSupA = ""
                End If
                If DRDocumentiAllegati.IsdalSupBNull Then
                    DRDocumentiAllegati.dalSupB = ""
                End If
                If DRDocumentiAllegati.IsdalSupCNull Then
                    DRDocumentiAllegati.dalSupC = ""
                End If
                If DRDocumentiAllegati.IsdalSupDNull Then
                    DRDocumentiAllegati.dalSupD = ""
                End If
                If DRDocumentiAllegati.IsdalSupENull Then
                    DRDocumentiAllegati.dalSupE = ""
                End If

            End If

            ' Update and AcceptChanges run even when no row was found for the id.
            dlSalvataggio.daDocumentiAllegati.Update(dlSalvataggio.dsSalvataggio.DocumentiAllegati)
            dlSalvataggio.dsSalvataggio.DocumentiAllegati.AcceptChanges()

        End If

        ' The form closes only after both branches finish without an exception.
        Me.Close()


        Catch ex As Exception
            ' Any save error, including an order too large for Integer.Parse, is shown in full and
            ' leaves the form open.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
