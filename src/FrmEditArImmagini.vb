' Edits one image record in the ArImmagini table of the shared save dataset, working on a new
' record when ClassMain.AppStato.ariId is -1 and on an existing one when it is positive. On load
' the form sizes and places itself from the user's preferences, fills its boxes through
' CaricaDati, and shows the resolved image path. Every edit of the file or folder box recomputes
' that path. Switching tabs loads or disposes a preview image. OK validates with ControllaDati,
' then SalvaDati writes the row and closes the form.
Imports System.IO

Public Class FrmEditArImmagini
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Starts True and is cleared on the tab control's first GotFocus, so the caret is put into
    ''' txtFile only once per form instance.
    ''' </summary>
    Private flagprimofocus As Boolean = True

#End Region

    Private Sub FrmEditArImmagini_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        Dim fontFrmRicerca As Font = ClassMain.CreaFontdaPreferenze()
        txtDidascalia.Font = fontFrmRicerca

        ' The explicit call fills the link boxes even when loading leaves txtFile and txtPercorso
        ' unchanged, because then no TextChanged event fires.
        CaricaDati()
        MostraLinkImmagineReale()

    End Sub

    Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged
        MostraLinkImmagineReale()
    End Sub

    Private Sub txtPercorso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPercorso.TextChanged
        MostraLinkImmagineReale()
    End Sub

    Private Sub utcEditImmaginiAr_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcEditImmaginiAr.SelectedTabChanged
        ' Leaving for the image tab disposes the preview so Image.FromFile no longer holds the
        ' file open. Entering the preview tab reloads it from the current boxes.
        If Not e.Tab Is Nothing Then
            If e.Tab.Key = "tabImmagine" Then
                ResetAnteprimaImmagine()
            End If
            If e.Tab.Key = "tabAnteprima" Then
                AnteprimaImmagine()
            End If
        End If
    End Sub

    Private Sub utcEditImmaginiAr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditImmaginiAr.GotFocus
        Try
            ' Guarded by the flag so later focus changes keep whatever selection the user made.
            If flagprimofocus Then
                flagprimofocus = False
                txtFile.Focus()
                txtFile.SelectionStart = 0
                txtFile.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' ControllaDati returns 1 only for a numeric order. Otherwise the form stays open with the
        ' data unsaved.
        If ControllaDati() = 1 Then SalvaDati()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Dim fileName As String = ""
        fileName = ApriFileImmagine()
        ' An empty name means the dialog was cancelled or failed, so the boxes are left as they
        ' are. Each assignment fires TextChanged, so the link is recomputed twice.
        If fileName <> "" Then
            txtFile.Text = ClassMain.ScorporaFilePercorso(fileName, 0)
            txtPercorso.Text = ClassMain.ScorporaFilePercorso(fileName, 2)
        End If
    End Sub

    Private Sub AnteprimaImmagine()
        Try
            Dim Link As String = ClassMain.ComponiLinkReale(Me.txtFile.Text, Me.txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            ' An empty link skips loading. Any load error is swallowed and the current preview
            ' stays.
            If Link <> "" Then
                ' The new image is loaded before the old one is disposed, so a failed load never
                ' blanks an existing preview.
                Dim nuova As Image = Image.FromFile(Link)
                ResetAnteprimaImmagine()
                Me.pbxAnteprima.Image = nuova
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ResetAnteprimaImmagine()
        Try
            If Not Me.pbxAnteprima.Image Is Nothing Then
                Dim vecchia As Image = Me.pbxAnteprima.Image
                ' The image is detached before it is disposed, so the PictureBox never holds a
                ' disposed image.
                Me.pbxAnteprima.Image = Nothing
                vecchia.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MostraLinkImmagineReale()
        ' An empty file box clears both labels instead of reporting a missing file.
        If Me.txtFile.Text = "" Then
            Me.txtImmagineLink.Text = ""
            Me.txtAnteprimaLink.Text = ""
        Else
            Dim Link As String = ClassMain.ComponiLinkReale(Me.txtFile.Text, Me.txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            ' ComponiLinkReale returning an empty string is shown as "file not found" on both
            ' tabs.
            If Link = "" Then
                Me.txtImmagineLink.Text = "Percorso Immagine:" + System.Environment.NewLine + "File Immagine non trovato"
                Me.txtAnteprimaLink.Text = "Percorso Immagine:" + System.Environment.NewLine + "File Immagine non trovato"
            Else
                Me.txtImmagineLink.Text = "Percorso Immagine:" + System.Environment.NewLine + Link
                Me.txtAnteprimaLink.Text = "Percorso Immagine:" + System.Environment.NewLine + Link
            End If
        End If
    End Sub

    Private Function ApriFileImmagine() As String
        Dim fn As String = ""
        Try
            Using myDialog As New OpenFileDialog

            myDialog.Title = "Seleziona immagine..."
            myDialog.Filter = "Files jpg (*.jpg)|*.jpg|" & "Tutti i files (*.*)|*.*"
            myDialog.FilterIndex = 0
            myDialog.RestoreDirectory = True
            myDialog.CheckFileExists = True
            myDialog.CheckPathExists = True

            ' On Cancel, fn stays empty, which btnSfoglia_Click treats as no selection.
            If myDialog.ShowDialog() = DialogResult.OK Then
                fn = myDialog.FileName
            End If
            End Using

        Catch ex As Exception
            fn = ""
        End Try
        Return fn
    End Function

    Private Sub CaricaDati()
        ' -1 means a new record and a positive id means edit. Zero or other negatives leave the
        ' boxes and the caption untouched.
        If ClassMain.AppStato.ariId = -1 Then
            Me.txtOrdine.Text = getMaxOrdine.ToString
            Me.txtFile.Text = ""
            Me.txtPercorso.Text = ""
            Me.txtDidascalia.Text = ""
            Me.Text = "Nuovo"
        End If
        If ClassMain.AppStato.ariId > 0 Then
            Dim myRow As XSalvataggio.ArImmaginiRow
            myRow = ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.FindByariId(ClassMain.AppStato.ariId)
            ' If no row has this id, the boxes keep their current values but the caption still
            ' reads "Modifica".
            If Not myRow Is Nothing Then
                Me.txtOrdine.Text = myRow.ariOrdine.ToString
                Me.txtFile.Text = myRow.ariFile
                Me.txtPercorso.Text = myRow.ariPercorso
                Me.txtDidascalia.Text = myRow.ariDidascalia
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    Private Function getMaxOrdine() As Integer
        Dim max As Integer = 0
        Try
            ' The result is the largest order plus incrOrdine. For example, orders 10, 20 and 30
            ' with incrOrdine 10 give 40, and an empty table gives incrOrdine itself. Any failure,
            ' such as a DBNull order, yields 0.
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini(i).Item("AriOrdine")) > max Then
                    max = CInt(ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini(i).Item("AriOrdine"))
                End If
            Next
            max = max + ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            max = 0
        End Try
        Return max
    End Function

    Private Function ControllaDati() As Integer
        Dim ok As Integer = 0
        Try
            If Not ClassMain.isNumeric(Me.txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                ' Truncation toward zero, for example "12.7" becoming "12" and "-3.9" becoming
                ' "-3", leaves an integer string for Integer.Parse in SalvaDati.
                Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString
                ok = 1
            End If
        Catch ex As Exception
            ok = 0
        End Try
        Return ok
    End Function

    Private Sub SalvaDati()
        Try
            ' CREA NUOVO ITEM
            If ClassMain.AppStato.ariId = -1 Then
                Dim myRow As XSalvataggio.ArImmaginiRow
                myRow = ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.NewArImmaginiRow

                myRow.ariOrdine = Integer.Parse(Me.txtOrdine.Text)
                myRow.ariFile = Me.txtFile.Text
                myRow.ariPercorso = Me.txtPercorso.Text
                myRow.ariDidascalia = Me.txtDidascalia.Text

                ' The new image is tied to the currently selected element through comCodice.
                myRow.comCodice = ClassMain.ElementoSelezionato.eleComma

                ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.AddArImmaginiRow(myRow)
                ' AcceptChanges comes after the save, so the row is Unchanged before its id is
                ' read.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daArImmagini, ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini, myRow)
                ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.AcceptChanges()
                ' Storing the id makes the edit branch below run on the same row. With every field
                ' equal, its Update finds nothing to write.
                ClassMain.AppStato.ariId = myRow.ariId
            End If

            ' MODIFICA ITEM ESISTENTE
            If ClassMain.AppStato.ariId > 0 Then
                Dim myRow As XSalvataggio.ArImmaginiRow
                myRow = ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.FindByariId(ClassMain.AppStato.ariId)
                If Not myRow Is Nothing Then
                    ' Each field is assigned only when it differs, so an untouched form does not
                    ' mark the row modified.
                    If Integer.Parse(Me.txtOrdine.Text) <> myRow.ariOrdine Then myRow.ariOrdine = Integer.Parse(Me.txtOrdine.Text)
                    If Me.txtFile.Text <> myRow.ariFile Then myRow.ariFile = Me.txtFile.Text
                    If Me.txtPercorso.Text <> myRow.ariPercorso Then myRow.ariPercorso = Me.txtPercorso.Text
                    If Me.txtDidascalia.Text <> myRow.ariDidascalia Then myRow.ariDidascalia = Me.txtDidascalia.Text
                End If
                ClassMain.dlSalvataggio.daArImmagini.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini)
                ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.AcceptChanges()
            End If

            ' The form closes only when every step succeeded. Any exception shows its full text
            ' and keeps the form open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
