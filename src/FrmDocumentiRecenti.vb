Public Class FrmDocumentiRecenti
    Inherits System.Windows.Forms.Form

    Private flagannullachiusuraform As Boolean = False
    Dim htFiles As New Hashtable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub FrmDocumentiRecenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'IMPOSTO DIMENSIONI MASSIME DELLA FORM
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)


        'Posiziono la form al centro dello schermo
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)


        'Leggo la lista dei documenti recenti nel file di registro e la carico in ClassMain.ListaDocumentiRecenti
        ClassMain.LeggiDocumentiRecentiRegistro()

        MostraFiles()


    End Sub

    Private Sub btnApriFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApriFile.Click
        Try
            'Se la versione è Demo... lascia stare tanto poi non verrà aperto!
            If ClassMain.IsVersioneDemoConMessaggio() = True Then Exit Sub

            Dim myIndex As Integer
            If Not lsvFiles.SelectedIndices Is Nothing Then
                If lsvFiles.SelectedIndices.Count > 0 Then
                    myIndex = lsvFiles.SelectedIndices(0)
                    ClassMain.AppStato.drDocumentoRecente = htFiles(myIndex).ToString
                    Me.Close()
                Else
                    ' The Apri button has DialogResult Cancel, so the dialog closes after this
                    ' handler; with no row selected, this flag makes the Closing handler cancel
                    ' that close.
                    flagannullachiusuraform = True
                End If
            Else
                flagannullachiusuraform = True
            End If
        Catch ex As Exception
            ClassMain.AppStato.drDocumentoRecente = ""
        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            Me.Close()
        Catch ex As Exception
            'niente
        End Try
    End Sub

    Private Sub FrmDocumentiRecenti_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The flag is reset so the next close from Chiudi or the title bar goes through.
        If flagannullachiusuraform = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If

    End Sub

    Private Sub lsvFiles_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvFiles.DoubleClick
        Try

            'Se la versione è Demo... lascia stare tanto poi non verrà aperto!
            If ClassMain.IsVersioneDemoConMessaggio() = True Then Exit Sub

            Dim myIndex As Integer
            If Not lsvFiles.SelectedIndices Is Nothing Then
                If lsvFiles.SelectedIndices.Count > 0 Then
                    myIndex = lsvFiles.SelectedIndices(0)
                    ClassMain.AppStato.drDocumentoRecente = htFiles(myIndex).ToString
                    Me.Close()
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ClassMain.AppStato.drDocumentoRecente = ""
        End Try
    End Sub

    Private Sub MostraFiles()
        Try

            ' Clear also removes the columns, which is why they are added again below.
            lsvFiles.Clear()

            'adatto le colonne al panel
            Dim nSize As Integer
            ' Widths are 20/40/40 percent of the width less 22: width 588 gives 566, then 113, 226
            ' and 226.
            nSize = lsvFiles.Width - 22
            lsvFiles.Columns.Add("File", CInt(nSize / 100 * 20), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("Percorso", CInt(nSize / 100 * 40), HorizontalAlignment.Left)
            lsvFiles.Columns.Add("Percorso Completo", CInt(nSize / 100 * 40), HorizontalAlignment.Left)

            Dim myFile As ClassMain.StrDocumentiRecenti
            Dim x As Integer
            Dim y As Integer
            'mi preparo un sistema per stabilire l'ordine di inserzione.
            'Le informazioni dell'array di registro sono disposte dalla più vecchia alla più nuova,
            'Quindi assegnerò dal basso verso l'alto (l'array è restituito da 0 ( il + vecchio ) a Ubound ( il + nuovo))
            For x = 0 To ClassMain.ListaDocumentiRecenti.Count - 1

                ' The list runs from oldest to newest, so it is read backwards to show the newest
                ' first: with Count 5, row x=0 takes entry y=4.
                y = (ClassMain.ListaDocumentiRecenti.Count - 1) - x

                myFile = CType(ClassMain.ListaDocumentiRecenti(y), ClassMain.StrDocumentiRecenti)

                Dim lvItem As New System.Windows.Forms.ListViewItem(myFile.drFile)
                lvItem.SubItems.Add(myFile.drPercorso)
                lvItem.SubItems.Add(myFile.drPercorsoCompleto)
                ' The key is the row index on screen, not the list position, so selected row 0
                ' maps to the newest path.
                htFiles.Add(x, myFile.drPercorsoCompleto)
                lsvFiles.Items.Add(lvItem)
            Next

        Catch ex As Exception

        End Try
    End Sub

End Class
