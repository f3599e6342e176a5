' A dialog lists the entries of ClassMain.ListaFiles with their status, type, description, file
' name and real path, and tints the missing ones. On load it sizes and places itself from the
' preference helpers, runs ClassMain.ControlloFiles(False) and then fills the list. The
' compatibility button runs ControlloFiles(True) and rebuilds the list. Picking a row stores its
' element code and type in ClassMain.AppStato and closes. The flag field lets the Closing handler
' cancel one close when no row was picked.
Option Strict On
Option Explicit On 

Imports System.ComponentModel

Public Class FrmCollegamentiFiles

    ''' <summary>
    ''' Set only by btnVaiA_Click when no row is selected. Read and reset by the Closing handler, so
    ''' it cancels exactly one close.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False

    Private Sub FrmCollegamentiFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, MyBase.MinimumSize.Width, MyBase.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, MyBase.MinimumSize.Height, MyBase.MaximumSize.Height, 600)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' The file check runs before MostraFiles so that the list is built after it.
        ClassMain.ControlloFiles(False)
        MostraFiles()

    End Sub

    Private Sub MostraFiles()
        Try

            ' ListView.Clear removes columns as well as items, so a repeated call from the
            ' compatibility button rebuilds the columns without duplicating them.
            lsvFiles.Clear()

            ' Columns take 10/20/20/20/30 percent of the width less 22. For example, a width of
            ' 522 gives 500, so the columns are 50, 100, 100, 100 and 150 wide.
            Dim spazioTotale As Integer = lsvFiles.Width - 22
            lsvFiles.Columns.Add("Stato", CInt(spazioTotale / 100 * 10), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("Tipo", CInt(spazioTotale / 100 * 20), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("Descrizione", CInt(spazioTotale / 100 * 20), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("File", CInt(spazioTotale / 100 * 20), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("Percorso", CInt(spazioTotale / 100 * 30), HorizontalAlignment.Left)

            Dim controllofiles As ClassMain.StrControlloFiles

            Dim i As Integer
            ' Rows are added in list order, so a row index equals its ListaFiles index;
            ' btnVaiA_Click depends on this.
            For i = 0 To ClassMain.ListaFiles.Count - 1
                controllofiles = CType(ClassMain.ListaFiles.Item(i), ClassMain.StrControlloFiles)
                With controllofiles
                    Dim item As System.Windows.Forms.ListViewItem = New ListViewItem(.cfCompatibilita, 0)
                    item.SubItems.Add(.cfTidoDescrizione)
                    item.SubItems.Add(.cfDescrizioneElemento)
                    item.SubItems.Add(.cfFile)
                    item.SubItems.Add(.cfPercorsoReale)
                    ' Entries whose file does not exist are shown on a light pink background.
                    If .cfEsiste = False Then item.BackColor = Color.LightPink
                    lsvFiles.Items.Add(item)
                End With
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnVaiA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVaiA.Click

        Try

            ' In the demo version the helper shows its message and nothing is selected or closed.
            If ClassMain.IsVersioneDemoConMessaggio() = True Then Exit Sub

            Dim controllofiles As ClassMain.StrControlloFiles
            Dim index As Integer

            If Not lsvFiles.SelectedIndices Is Nothing AndAlso lsvFiles.SelectedIndices.Count > 0 Then
                ' Only the first selected row is used, and its index is applied directly to
                ' ClassMain.ListaFiles.
                index = CInt(lsvFiles.SelectedIndices(0))
                controllofiles = CType(ClassMain.ListaFiles.Item(index), ClassMain.StrControlloFiles)
                With controllofiles
                    ClassMain.AppStato.elementoSelezionatoCollegamentiFiles = .cfCodificaElemento
                    ClassMain.AppStato.tipoSelezionatoCollegamentiFiles = .cfTipo
                End With
                MyBase.Close()
            Else
                ' With nothing selected, the flag makes the Closing handler cancel the next close,
                ' so the dialog stays open.
                Me.flagannullachiusuraform = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        MyBase.Close()
    End Sub

    Private Sub btnCompatibilitaFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompatibilitaFiles.Click

        Dim mio As MessageBoxButtons
        mio = MessageBoxButtons.YesNo
        ' Button2 makes No the default, so pressing Enter does not start the long check.
        Dim f As DialogResult = MessageBox.Show(Me, "Questa operazione potrebbe richiedere qualche minuto per essere completata, procedere con l'operazione?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, mio, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If f <> DialogResult.Yes Then Exit Sub

        Dim cursorPrecedente As Cursor = Me.Cursor

        Try

            Me.Cursor = Cursors.WaitCursor
            ClassMain.ControlloFiles(True)
            MostraFiles()
            ' The cursor is restored before the result message is shown; the Catch block restores
            ' it as well.
            Me.Cursor = cursorPrecedente

            If ClassMain.esitoControlloFiles = True Then
                MessageBox.Show(Me, "Operazione completata con successo", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione)
            Else
                MessageBox.Show(Me, "Sono stati rilevati degli errori durante l'operazione", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione)
            End If

        Catch ex As Exception
            Me.Cursor = cursorPrecedente
            MessageBox.Show(Me, "Si è verificato un errore durante l'operazione", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione)
        End Try

    End Sub

    Private Sub FrmCollegamentiFiles_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancel only once, then clear the flag so the next close goes through.
        If Me.flagannullachiusuraform = True Then
            e.Cancel = True
            Me.flagannullachiusuraform = False
        End If
    End Sub

End Class
