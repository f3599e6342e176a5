' Edits the zone image file path stored on the covers row keyed "copertina" in a shared dataset.
' On load, the form fills the covers table through a shared adapter and shows that row's path.
' Browse replaces the text box with a file picked in a dialog. OK writes the text back, inserting
' a row when none exists, pushes it through the adapter and closes the form. The save looks the
' row up in the table that Load filled, so Load must run first.
Option Strict On
Option Explicit On

Public Class FrmEditImmZona

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    Private Sub FrmEditImmZona_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The key is fixed, so any cover code already held in AppStato is overwritten before
            ' the lookup.
            AppStato.copertina = "copertina"

            ' Fill loads the shared table so that FindBycopCodice can locate the row by its key
            ' column; with no match the text box is simply cleared.
            dlSalvataggio.daCopertine.Fill(dlSalvataggio.dsSalvataggio.Copertine)
            Dim row As XSalvataggio.CopertineRow = dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(AppStato.copertina)
            If Not row Is Nothing Then
                txtImmagineZona.Text = row.immZoneFile
            Else
                txtImmagineZona.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        'funzione di ricerca file immagine
        Dim percorso As String = ""
        percorso = ApriFileImmagine()
        ' A cancelled or failed dialog returns "", which leaves any path already typed.
        If percorso <> "" Then txtImmagineZona.Text = percorso
    End Sub

    Private Function ApriFileImmagine() As String
        Dim sReturn As String = ""

        Try

            ' Using disposes the dialog even if ShowDialog throws, and any exception leaves the
            ' result as "".
            Using openFD As OpenFileDialog = New OpenFileDialog
            openFD.Title = "Seleziona immagine..."
            openFD.Filter = "Files jpg (*.jpg)|*.jpg|Tutti i files (*.*)|*.*"
            openFD.FilterIndex = 0
            openFD.RestoreDirectory = True
            openFD.CheckFileExists = True
            openFD.CheckPathExists = True

            If openFD.ShowDialog = DialogResult.OK Then
                sReturn = openFD.FileName
            End If
            End Using

        Catch ex As Exception
            sReturn = ""
        End Try

        Return sReturn
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        SalvaDati()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub SalvaDati()

        Try

            AppStato.copertina = "copertina"
            Dim rowCopertine As XSalvataggio.CopertineRow = dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(AppStato.copertina)

            If Not rowCopertine Is Nothing Then
                ' Assigning only on a difference leaves an unchanged row unmodified, so the Update
                ' below has nothing to write for it.
                If txtImmagineZona.Text <> rowCopertine.immZoneFile Then
                    rowCopertine.immZoneFile = txtImmagineZona.Text
                End If
                dlSalvataggio.daCopertine.Update(dlSalvataggio.dsSalvataggio.Copertine)
                ' Marking rows unchanged after the write keeps a later save from resending them.
                dlSalvataggio.dsSalvataggio.Copertine.AcceptChanges()
            Else
                ' With no row for the key yet, a new one is built with every other listed text
                ' column set to "" before being added and written.
                Dim row As XSalvataggio.CopertineRow = dlSalvataggio.dsSalvataggio.Copertine.NewCopertineRow
                row.copCodice = "copertina"
                row.immZoneFile = txtImmagineZona.Text

                row.copTitolo = ""                              'titolo presentazione
                row.copAzienda = ""                             'azienda
                row.copFile = ""                                'file copertina
                row.copPercorso = ""                            'percorso file copertina
                row.testoStMisRi = ""                           'stemma
                row.testoStPittIstr = ""                        'stemma pittura industriale

                dlSalvataggio.dsSalvataggio.Copertine.AddCopertineRow(row)
                dlSalvataggio.daCopertine.Update(dlSalvataggio.dsSalvataggio.Copertine)
                dlSalvataggio.dsSalvataggio.Copertine.AcceptChanges()
                AppStato.copertina = "copertina"
            End If

            ' Close is reached only after a successful save; on an exception the message appears
            ' and the form stays open for another try.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
