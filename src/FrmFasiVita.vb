' Creates or edits one row of the FasiVita table in the shared dataset held by ClassMain. The mode
' comes from ClassMain.AppStato.fvId: -1 means a new row and a positive value means the existing
' row with that id. On load the form is sized and placed, and CaricaDati fills the text boxes. OK
' runs ControllaDati, then SalvaDati, which writes the row to the dataset and the database and
' then closes the form. Any other fvId value skips both branches in loading and in saving.
Option Explicit On 
Option Strict On

#Region "Namespace Importati"
Imports System.Windows.Forms
Imports System.Data
#End Region

#Region "Namespace CynoRo"
#End Region

Public Class FrmFasiVita

#Region "Variabili Locali"

    Dim flagprimofocus As Boolean = True

#End Region

#Region "Funzioni e Procedure"

    Private Sub FrmFasiVita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Width = ClassMain.ResizeFormOrizDaPreferenze(Width, MinimumSize.Width, MaximumSize.Width, 300)
        Height = ClassMain.ResizeFormVertDaPreferenze(Height, MinimumSize.Height, MaximumSize.Height, 600)
        ' Position is computed after Width and Height are set, because it depends on the final
        ' size.
        Left = ClassMain.PosizioneFormOriz(Left, Width)
        Top = ClassMain.PosizioneFormVert(Top, Height)

        '---------------------------------
        ' carico i dati negli appositi
        ' controlli
        '---------------------------------
        CaricaDati()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' formalmente corretti tento il salvataggio
        If ControllaDati() = 1 Then
            ' Saving happens only when validation returns exactly 1; otherwise the form stays open
            ' for correction.
            SalvaDati()
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        ' chiusura del form
        Close()

    End Sub

    '============================================================================
    ' CaricaDati()
    ' Routine di caricamento dati nel form 
    '============================================================================
    Private Sub CaricaDati()

        '----------------------------------------------------------------
        ' colloco i dati salvati nei tracciati fisici all'interno
        ' degli specifici controlli grafici
        '----------------------------------------------------------------
        ' se devo caricare dati nuovi visualizzo proposte
        If ClassMain.AppStato.fvId = -1 Then
            ' For a new row, the order field proposes the value after the current highest order.
            txtOrdine.Text = getMaxOrdine.ToString
            txtDescrizione.Text = ""
            txtNote.Text = ""
            Me.Text = "Nuovo"
        End If

        ' se devo modificare dati esistenti li visualizzo
        If ClassMain.AppStato.fvId > 0 Then

            ' FindByfvId returns Nothing when no row has this id. In that case the text boxes keep
            ' their designer contents, but the title still becomes "Modifica".
            Dim drFasiVita As XSalvataggio.FasiVitaRow = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.FindByfvId(ClassMain.AppStato.fvId)
            If Not drFasiVita Is Nothing Then

                txtOrdine.Text = drFasiVita.fvOrdine.ToString
                txtDescrizione.Text = drFasiVita.fvDescrizione
                txtNote.Text = drFasiVita.fvNoteUtente

            End If

            Me.Text = "Modifica"

        End If

    End Sub

    '============================================================================
    ' getMaxOrdine()
    '============================================================================
    Private Function getMaxOrdine() As Integer

        ' definisco variabile locale
        Dim NewOrdine As Integer

        ' imposto come default =0
        NewOrdine = 0

        Try

            Dim i As Integer

            ' Scans every row for the highest fvOrdine, then adds the preference step. For
            ' example, orders 10, 20 and 30 with incrOrdine 5 give 35. An empty table gives 0 plus
            ' the step.
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.Item(i).Item("fvOrdine")) > NewOrdine Then
                    NewOrdine = CInt(ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.Item(i).Item("fvOrdine"))
                End If
            Next
            NewOrdine = NewOrdine + ClassMain.AppPreferenze.incrOrdine

        Catch ex As Exception
            ' Any failure during the scan falls back to 0, for instance a row whose fvOrdine
            ' cannot be converted by CInt.
            NewOrdine = 0
        End Try

        Return NewOrdine

    End Function

    '----------------------------------------------
    ' ControllaDati()
    '----------------------------------------------
    Private Function ControllaDati() As Integer

        ' definisco variabile locale
        Dim isOkData As Integer

        ' imposto a no 
        isOkData = 0

        Try
            '--------------------------------------
            ' Controlli formali di correttezza
            '--------------------------------------
            If ClassMain.isNumeric(txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Exit Try leaves isOkData at 0, so the caller does not save.
                Exit Try
            End If

            ' se raggiunto il punto finale setto a si
            txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            ' The value 1 is reached only when every check has passed.
            isOkData = 1

        Catch ex As Exception
            isOkData = 0
        End Try

        Return isOkData

    End Function

    '----------------------------------------------
    ' SalvaDati()
    '----------------------------------------------
    Private Sub SalvaDati()

        Try

            Dim drFasiVita As XSalvataggio.FasiVitaRow

            '----------------------------------------------------
            ' se sto inserendo un nuovo movimento procedo 
            '----------------------------------------------------
            If ClassMain.AppStato.fvId = -1 Then

                ' The new row is filled from the text boxes and added to the table before it is
                ' sent to the database.
                drFasiVita = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.NewFasiVitaRow
                ' caricamento del tracciato record di salvataggio coinvolto
                drFasiVita.fvOrdine = Integer.Parse(txtOrdine.Text)
                drFasiVita.fvDescrizione = txtDescrizione.Text
                drFasiVita.fvNoteUtente = txtNote.Text
                ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.AddFasiVitaRow(drFasiVita)
                ' aggiornamento del DB e del dataset
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daFasiVita, ClassMain.dlSalvataggio.dsSalvataggio.FasiVita, drFasiVita)
                ' Marks the table's changes as accepted after the database step, so later updates
                ' do not resend them.
                ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.AcceptChanges()
                ' Stores the id of the newly added row. Because fvId is now positive, the edit
                ' branch below also runs in the same call. It finds this row, whose values already
                ' match the boxes, and calls Update again.
                ClassMain.AppStato.fvId = drFasiVita.fvId

            End If

            '----------------------------------------------------
            ' se sto modificando un movimento esistente procedo 
            '----------------------------------------------------
            If ClassMain.AppStato.fvId > 0 Then

                drFasiVita = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.FindByfvId(ClassMain.AppStato.fvId)
                If Not drFasiVita Is Nothing Then

                    ' Each field is assigned only when the text differs from the stored value.
                    If Integer.Parse(txtOrdine.Text) <> drFasiVita.fvOrdine Then
                        drFasiVita.fvOrdine = Integer.Parse(txtOrdine.Text)
                    End If

                    If txtDescrizione.Text <> drFasiVita.fvDescrizione Then
                        drFasiVita.fvDescrizione = txtDescrizione.Text
                    End If

                    If txtNote.Text <> drFasiVita.fvNoteUtente Then
                        drFasiVita.fvNoteUtente = txtNote.Text
                    End If

                End If
                ' aggiornamento del DB e del dataset
                ClassMain.dlSalvataggio.daFasiVita.Update(ClassMain.dlSalvataggio.dsSalvataggio.FasiVita)
                ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.AcceptChanges()

            End If

            ' chiudo
            Close()

        Catch ex As Exception
            ' Any error shows the full exception text. Close is skipped, so the form stays open
            ' with the user's input.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

#End Region

End Class
