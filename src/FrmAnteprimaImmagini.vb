''' <summary>
''' Shows a preview of the image described by ClassMain.eleAnteprimaImmagine. On load the form sizes
''' and places itself, then fills the link text box and loads the picture box. Both steps build the
''' real path the same way, from aiFile, aiPercorso and the save directory, so eleAnteprimaImmagine
''' must be set before the form loads. When aiFile is empty the link box stays blank and aiPercorso
''' is used directly as the image path.
''' </summary>
Public Class FrmAnteprimaImmagini

#Region "Form Load"
    Private Sub FrmAnteprimaImmagini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'altezza e larghezza da preferenze
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        ' Width and height are set first because the position calls below take the new size as
        ' input.
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        'posizione
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        'mostra il link dell'immagine
        MostraLinkImmagineReale()

        'visualizza l'immagine
        AnteprimaImmagine()
    End Sub
#End Region

#Region "Visualizza Immagine"
    'Visualizza l'immagine
    Private Sub AnteprimaImmagine()
        'visualizza l'immagine
        Try
            ' Any exception, such as a missing or unreadable file, is caught below and leaves the
            ' picture box without an image.
            Dim mPercorsoRealeImmagine As String

            'compone il percorso reale della foto
            If ClassMain.eleAnteprimaImmagine.aiFile <> "" Then
                'con nomefile
                mPercorsoRealeImmagine = ClassMain.ComponiLinkReale(ClassMain.eleAnteprimaImmagine.aiFile, _
                                                                   ClassMain.eleAnteprimaImmagine.aiPercorso, _
                                                                   ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            Else
                'senza nomefile
                mPercorsoRealeImmagine = ClassMain.eleAnteprimaImmagine.aiPercorso
            End If

            'visualizza l'immagine
            If mPercorsoRealeImmagine <> "" Then
                ' The loaded image is copied into a new Bitmap and disposed at once, so the
                ' picture box keeps its own copy and the file is not held open.
                Using imgFile As Image = Image.FromFile(mPercorsoRealeImmagine)
                    pbxAnteprima.Image = New Bitmap(imgFile)
                End Using
            End If
        Catch ex As Exception
            'non visualizza alcuna immagine
        End Try
    End Sub
#End Region

#Region "Mostra Link Immagine Reale"
    'mostra il link dell'immagine
    Private Sub MostraLinkImmagineReale()
        If ClassMain.eleAnteprimaImmagine.aiFile = "" Then
            'È senza nomefile
            txtAnteprimaLink.Text = ""
        Else
            'È un'immagine con file
            Dim mLink As String
            mLink = ClassMain.ComponiLinkReale(ClassMain.eleAnteprimaImmagine.aiFile, ClassMain.eleAnteprimaImmagine.aiPercorso, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)

            ' An empty result from ComponiLinkReale is shown as a not-found message instead of a
            ' path.
            If mLink = "" Then
                'file non trovato
                txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & "File Immagine non trovato"
            Else
                txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & mLink
            End If
        End If
    End Sub
#End Region

End Class
