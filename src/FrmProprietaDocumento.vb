' A dialog that lists the properties of the current save file in a two-column list view and lets
' the user change its type. Loading the form, and closing the type-editing dialog, both call
' MostraProprieta. It rebuilds the list from ClassMain.DatiFileSalvataggioVF and compares that
' file's schema and version with ClassMain.ModuloValido. A flag shared by the cancel button and
' the Closing handler decides whether a close is allowed.
Imports System.ComponentModel
Public Class FrmProprietaDocumento
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "
    ''' <summary>
    ''' When True, the Closing handler cancels a single close attempt and then resets the flag.
    ''' </summary>
    Dim flagannullachiusuraform As Boolean = False

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form
        InitializeComponent()

    End Sub
#End Region

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            ' Cleared so Chiudi always closes.
            flagannullachiusuraform = False
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' ListView.Clear removes columns as well as items, so the two unlabeled columns are added
    ''' again on each call and repeated rebuilds never duplicate them.
    ''' </summary>
    Private Sub MostraProprieta()
        Try
            ' Runs on every rebuild, including after the edit dialog closes, before the Tipologia
            ' row reads RecuperaTipologiaFileDescrizione.
            Call ClassMain.CaricaDatiTipologiaFile()
            lsvProprietaDocumento.Clear()
            lsvProprietaDocumento.Columns.Add("", 150, HorizontalAlignment.Left)
            lsvProprietaDocumento.Columns.Add("", 420, HorizontalAlignment.Left)
            Dim ItemX As New ListViewItem("File", 0)
            ItemX.SubItems.Add(ClassMain.DatiFileSalvataggioVF.percorsomodulosalvataggio)
            lsvProprietaDocumento.Items.Add(ItemX)
            Dim Itemx1 As New ListViewItem("Cartella Documenti", 0)
            Itemx1.SubItems.Add(ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            lsvProprietaDocumento.Items.Add(Itemx1)

            ' The match ignores case, so "it" or "It" also shows "Italiano"; any other code is
            ' shown as stored.
            If ClassMain.DatiFileSalvataggioVF.lingua.ToUpper = "IT" Then
                Dim Itemx5 As New ListViewItem("Lingua", 0)
                Itemx5.SubItems.Add("Italiano")
                lsvProprietaDocumento.Items.Add(Itemx5)
            Else
                Dim Itemx5 As New ListViewItem("Lingua", 0)
                Itemx5.SubItems.Add(ClassMain.DatiFileSalvataggioVF.lingua.ToString)
                lsvProprietaDocumento.Items.Add(Itemx5)
            End If
            Dim Itemx2 As New ListViewItem("Schema", 0)
            Itemx2.SubItems.Add(ClassMain.DatiFileSalvataggioVF.schema.ToString)
            lsvProprietaDocumento.Items.Add(Itemx2)
            Dim Itemx3 As New ListViewItem("Versione", 0)
            Itemx3.SubItems.Add(ClassMain.DatiFileSalvataggioVF.versione.ToString)
            lsvProprietaDocumento.Items.Add(Itemx3)
            ' These rows have empty text in both columns and act only as visual separators.
            Dim Itemx4 As New ListViewItem("", 0)
            Itemx4.SubItems.Add("")
            lsvProprietaDocumento.Items.Add(Itemx4)
            Dim Itemx0 As New ListViewItem("Tipologia", 0)
            Itemx0.SubItems.Add(ClassMain.RecuperaTipologiaFileDescrizione().ToString)
            lsvProprietaDocumento.Items.Add(Itemx0)
            Dim Itemx5c As New ListViewItem("", 0)
            Itemx5c.SubItems.Add("")
            lsvProprietaDocumento.Items.Add(Itemx5c)
            ' Schema and version must both match. A matching schema with a different version still
            ' gives the "non è stato creato" text. And evaluates both comparisons.
            If ClassMain.ModuloValido.schema = ClassMain.DatiFileSalvataggioVF.schema And _
                ClassMain.ModuloValido.versione = ClassMain.DatiFileSalvataggioVF.versione Then
                Dim Itemx5B As New ListViewItem("Aggiornabilità", 0)
                Itemx5B.SubItems.Add("Il documento è stato creato con l'ultima versione del motore di valutazione")
                lsvProprietaDocumento.Items.Add(Itemx5B)
            Else
                Dim Itemx5B As New ListViewItem("Aggiornabilità", 0)
                Itemx5B.SubItems.Add("Il documento non è stato creato con l'ultima versione del motore di valutazione")
                lsvProprietaDocumento.Items.Add(Itemx5B)
            End If

        Catch ex As Exception
            ' Rows added before the error stay in the list, so it may be left partly built.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub FrmProprietaDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call MostraProprieta()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnModificaTipologia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificaTipologia.Click
        Try
            ' ShowDialog blocks until the edit form closes, and Using then disposes it. The list
            ' is rebuilt whatever the dialog's result.
            Using x As New FrmEditTipologiaFile
                x.ShowDialog()
            End Using
            Call MostraProprieta()

        Catch ex As Exception
            ' The list is rebuilt even if opening the edit dialog throws.
            Call MostraProprieta()
        End Try
    End Sub

    ''' <summary>
    ''' Nothing sets the flag, so this check cancels no close.
    ''' </summary>
    Private Sub FrmProprietaDocumento_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If flagannullachiusuraform = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
    End Sub
End Class
