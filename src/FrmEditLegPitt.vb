''' <summary>
''' Lets the user choose a pictogram from a combo of "description # path" entries, preview its image
''' on a second tab, and confirm the choice. Load fills the combo from the Pittogrammi table.
''' Switching tabs loads or releases the preview image, and closing the form releases it too. OK
''' validates the selection, stores the combo text in ClassMain.AppStato.legPitt and closes the
''' form.
''' </summary>
Public Class FrmEditLegPitt

#Region "Dichiarazione Variabili"
    Dim flagprimofocus As Boolean = True
#End Region

#Region "Codice ex CompletaProprieta"

    Private Sub FrmEditLegPitt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            PopolaComboPitt()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

#Region "Click Bottoni"
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Dim valoreRitorno As Integer

            valoreRitorno = ControllaDati()

            If valoreRitorno = 1 Then

                SalvaDati()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub
#End Region

#Region "GotFocus Controlli"


    Private Sub utcEditPitt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditPitt.GotFocus
        Try

            If flagprimofocus = True Then
                flagprimofocus = False
            End If

        Catch ex As Exception

        End Try
    End Sub


#End Region

#Region "Funzioni"
    Private Sub PopolaComboPitt()
        Dim strItem As String
        Dim quanteRighe As Integer
        Dim n As Integer

        Try

            cboPitt.Items.Clear()

            ClassMain.dlSalvataggio.daPittogrammi.Fill(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi)

            quanteRighe = ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.Rows.Count - 1

            For n = 0 To quanteRighe

                ' Each item joins the description and the file path with " # ". AnteprimaImmagine
                ' depends on this separator to recover the path.
                strItem = CStr(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.Item(n)("ptDescrizione")) & " # " & CStr(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.Item(n)("ptLink"))

                cboPitt.Items.Add(strItem)
            Next

        Catch ex As Exception
            ' Rethrowing lets the Load handler report the error in a message box.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 only when the combo text is non-empty. Otherwise it warns the user and returns 0.
    ''' btnOk_Click saves only when the result is 1.
    ''' </summary>
    Private Function ControllaDati() As Integer
        Dim ritorno As Integer = 0
        Dim flag As Integer = 0

        Try

            If cboPitt.Text = "" Then
                MessageBox.Show("Valore non valido per il campo Tipologia", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            Else
                flag = flag + 1
            End If

            If flag = 1 Then
                ritorno = 1
            End If

        Catch ex As Exception
            ritorno = 0
        End Try

        Return ritorno
    End Function

    Private Sub SalvaDati()
        Try

            ' Stores the whole combo text, so the description, the separator and the path are all
            ' kept.
            ClassMain.AppStato.legPitt = cboPitt.Text

            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

#End Region

    Private Sub utcEditPitt_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcEditPitt.SelectedTabChanged
        If e.Tab Is Nothing = False Then

            ' Returning to the selection tab releases the preview, so a changed choice is reloaded
            ' the next time the preview tab opens.
            If e.Tab.Key = "tabPitt" Then
                ResetAnteprimaImmagine()
            End If

            If e.Tab.Key = "tabAnte" Then

                AnteprimaImmagine()

            End If

        End If
    End Sub

    Private Sub ResetAnteprimaImmagine()
        Try

            If Me.pbxAnteprima.Image Is Nothing = False Then

                ' The PictureBox reference is cleared before Dispose, so the control never holds a
                ' disposed image. Image.FromFile keeps the file open until the image is disposed.
                Dim vecchia As Image = Me.pbxAnteprima.Image
                Me.pbxAnteprima.Image = Nothing
                vecchia.Dispose()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub AnteprimaImmagine()

        Dim partePath As String
        Dim pos As Integer

        Try

            partePath = cboPitt.Text

            ' InStr is 1-based. For "Stop # C:\a.png", pos is 6, and Mid from 8 skips "# " to give
            ' "C:\a.png". With no '#', pos is 0, and the text from its second character is used.
            pos = InStr(partePath, "#")

            partePath = Mid(partePath, pos + 2, Len(partePath))

            ' The old image is released first, so a file that fails to load leaves the preview
            ' empty, because the error is swallowed.
            If partePath <> "" Then
                ResetAnteprimaImmagine()
                Me.pbxAnteprima.Image = Image.FromFile(partePath)
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub FrmEditLegPitt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the preview image and its file when the form closes.
        ResetAnteprimaImmagine()
    End Sub

End Class
