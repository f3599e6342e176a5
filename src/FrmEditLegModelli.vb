' Lets the user choose one model from a combo box filled from the Modelli table, then stores the
' chosen text in shared application state. On load, PopolaLegModelli fills the shared dataset's
' Modelli table through its adapter and adds one entry per row. OK runs ControllaDati, and only a
' result of 1 lets SalvaDati write the text to ClassMain.AppStato.legModelli and close the form.
' Cancel closes without writing anything.
Option Strict Off
Option Explicit On 
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

Public Class FrmEditLegModelli
    Inherits System.Windows.Forms.Form

    Dim flagprimofocus As Boolean = True

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

    Private Sub FrmEditLegModelli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Load errors are reported by a message inside PopolaLegModelli; anything else is
            ' swallowed here.
            PopolaLegModelli()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            If ControllaDati() = 1 Then
                SalvaDati()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Close()
    End Sub

    Private Sub utcEditModelli_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditModelli.GotFocus
        Try
            If flagprimofocus Then
                flagprimofocus = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PopolaLegModelli()
        Dim item As String
        Dim i As Integer

        Try
            cboModelli.Items.Clear()
            ClassMain.dlSalvataggio.daModelli.Fill(ClassMain.dlSalvataggio.dsSalvataggio.Modelli)
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Rows.Count - 1
                ' Each entry joins code and description, so code A1 with description Base gives
                ' "A1 - Base".
                item = ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Item(i)("moCodice") & " - " & ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Item(i)("moDescrizione")
                cboModelli.Items.Add(item)
            Next
        Catch ex As Exception
            MessageBox.Show("Impossibile caricare l'elenco dei modelli: " & ex.Message, _
            ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub
    Private Function ControllaDati() As Integer
        Dim blnReturn As Integer = 0
        Dim ch As Integer = 0
        Try

            ' The check reads Text, not a selected index, so any non-empty text passes.
            If cboModelli.Text = "" Then
                MessageBox.Show("Valore non valido per il campo Modello", _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                ch += 1
            End If

            ' 1 means the single check passed; empty text or an exception gives 0.
            If ch = 1 Then
                blnReturn = 1
            End If

        Catch ex As Exception
            blnReturn = 0
        End Try
        Return blnReturn
    End Function

    Private Sub SalvaDati()
        Try
            Dim item As String
            item = cboModelli.Text

            ' The full "code - description" string is stored, not just the code.
            ClassMain.AppStato.legModelli = item

            ' The form closes only after the state is written.
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

End Class
