' Edits one row of the Disposizioni table in the shared dataset held by ClassMain, in a mode
' picked by ClassMain.AppStato.disId: -1 opens a blank new entry, -2 opens a new entry prefilled
' from ClassMain.eleArchivioDisposizioni, and a positive value edits the row with that id. On load
' the form restores its saved size and position and then fills the fields through CaricaDati. OK
' runs ControllaDati, then the duplicate check, and then SalvaDati, which writes through the data
' adapter and closes the form only when nothing throws.
Option Explicit On 

Imports Infragistics.Win


Public Class FrmEditQuadroDisposizioni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to False the first time the tab control gets focus, so the caret is moved to the
    ''' Riferimento box only once per form instance.
    ''' </summary>
    Private flagprimofocus As Boolean = True

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

#End Region

    Private Sub FrmEditQuadroDisposizioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'imposta la larghezza della finestra secondo le preferenze salvate
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)

        'imposta la altezza  della finestra secondo le preferenze salvate
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)

        'carica la posizione salvata
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        'carica dati
        CaricaDati()

    End Sub

    'accesso al "Pannello Disposizioni di legge"
    Private Sub utcEditQuadroDisposizioni_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditQuadroDisposizioni.GotFocus
        Try
            ' Later focus events leave the caret where the user put it.
            If flagprimofocus Then
                'imposta il puntatore alla prima casella
                flagprimofocus = False
                'focus
                txtRiferimento.Focus()
                'cursore all'inizio del testo
                txtRiferimento.SelectionStart = 0
                txtRiferimento.SelectionLength = 0

            End If
        Catch ex As Exception

        End Try



    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Nothing is saved unless the order value passes validation. A repeated riferimento only
        ' asks for confirmation, with No as the default button, and does not block the save.
        If ControllaDati() = 1 Then
            If getIsDisposizioneDuplicata(txtRiferimento.Text, ClassMain.AppStato.disId) = True Then
                'messaggio di avviso disposizione già presente nel quadro giuridico 
                'vedere se è giusto proseguire nel salvataggio dei dati.
                Dim messaggio As MessageBoxButtons = MessageBoxButtons.YesNo
                Dim risultato As DialogResult
                risultato = MessageBox.Show(Me, "La disposizione è già presente nel quadro normativo, procedere con l'operazione?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                    messaggio, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If risultato = DialogResult.Yes Then
                    SalvaDati()
                End If
            Else
                SalvaDati()
            End If

        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        'nuovo
        If ClassMain.AppStato.disId = -1 Then
            'imposta il valore dell'ordine massimo +1
            txtOrdine.Text = getMaxOrdine.ToString
            txtRiferimento.Text = ""
            txtTitolo.Text = ""
            Me.Text = "Nuovo"
        End If

        'nuovo
        If ClassMain.AppStato.disId = -2 Then
            'imposta il valore dell'ordine massimo +1
            txtOrdine.Text = getMaxOrdine.ToString
            txtRiferimento.Text = ClassMain.eleArchivioDisposizioni.adRiferimento
            txtTitolo.Text = ClassMain.eleArchivioDisposizioni.adTitolo
            Me.Text = "Nuovo"
        End If

        ' If no row with this id is found, the fields keep their designer values but the title
        ' still reads Modifica.
        If ClassMain.AppStato.disId > 0 Then
            Dim deliberaRow As XSalvataggio.DisposizioniRow
            deliberaRow = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.FindBydisId(ClassMain.AppStato.disId)

            If Not deliberaRow Is Nothing Then
                txtOrdine.Text = deliberaRow.disOrdine.ToString
                txtRiferimento.Text = deliberaRow.disRiferimento
                txtTitolo.Text = deliberaRow.disTitolo
            End If
            Me.Text = "Modifica"
        End If

    End Sub

    ''' <summary>
    ''' Scans every row for the largest disOrdine and adds ClassMain.AppPreferenze.incrOrdine to it.
    ''' For example, orders 10, 20 and 30 with a step of 10 give 40. An empty table gives the step
    ''' alone. Any failure, such as a null disOrdine that cannot be cast, returns 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim maxId As Integer
        Dim i As Integer
        maxId = 0

        Try
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows.Count - 1
                If CType(ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows(i).Item("disOrdine"), Integer) > maxId Then
                    maxId = CType(ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows(i).Item("disOrdine"), Integer)
                End If
            Next
            'incrementa max id
            maxId = maxId + ClassMain.AppPreferenze.incrOrdine

        Catch ex As Exception
            maxId = 0
        End Try

        Return maxId

    End Function

    ''' <summary>
    ''' Returns 1 when the order text is numeric and 0 otherwise, so callers test for 1. A valid
    ''' value is rewritten in the box with its fraction dropped toward zero: 12.9 becomes 12 and
    ''' -3.7 becomes -3. This lets SalvaDati parse the box as an Integer.
    ''' </summary>
    Private Function ControllaDati() As Integer
        Dim flagdatiok As Integer = 0

        Try
            'ControllaFormati ordine (valori numerici)
            'se non è un numero avvisa
            If Not ClassMain.isNumeric(txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", _
                            ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Leaves the Try with flagdatiok still 0.
                Exit Try
            Else
                'togli parte frazionaria
                txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString

            End If
            'controlla il semaforo
            flagdatiok = 1
        Catch ex As Exception
            flagdatiok = 0
        End Try

        Return flagdatiok

    End Function

    Private Sub SalvaDati()
        'salva i dati inseriti

        Try
            '------------------------------------------------------------
            'crea record  
            '------------------------------------------------------------
            If ClassMain.AppStato.disId = -1 Or ClassMain.AppStato.disId = -2 Then
                Dim deliberaRow As XSalvataggio.DisposizioniRow
                deliberaRow = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.NewDisposizioniRow

                deliberaRow.disOrdine = Integer.Parse(txtOrdine.Text)
                deliberaRow.disRiferimento = txtRiferimento.Text
                deliberaRow.disTitolo = txtTitolo.Text
                deliberaRow.disTipo = ""

                ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.AddDisposizioniRow(deliberaRow)
                ' Runs before AcceptChanges so that the pending insert is still marked as added
                ' when it is handed over.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daDisposizioni, ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni, deliberaRow)
                ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.AcceptChanges()

                'salva id in appstato
                ClassMain.AppStato.disId = CType(deliberaRow.disId, Integer)

            End If

            '---------------------------------------------------------------
            'carica dati nuovi
            '---------------------------------------------------------------
            If ClassMain.AppStato.disId > 0 Then
                Dim deliberaRow As XSalvataggio.DisposizioniRow
                deliberaRow = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.FindBydisId(ClassMain.AppStato.disId)
                If Not deliberaRow Is Nothing Then
                    ' Each field is copied only when it differs from the stored value. A number
                    ' outside the Integer range throws here, and the Catch reports it.
                    If Not Integer.Parse(txtOrdine.Text) = deliberaRow.disOrdine Then
                        deliberaRow.disOrdine = Integer.Parse(txtOrdine.Text)
                    End If
                    If Not txtRiferimento.Text = deliberaRow.disRiferimento Then
                        deliberaRow.disRiferimento = txtRiferimento.Text
                    End If
                    If Not txtTitolo.Text = deliberaRow.disTitolo Then
                        deliberaRow.disTitolo = txtTitolo.Text
                    End If

                    ' A null disTipo is replaced with an empty string, the same value new rows
                    ' get.
                    If deliberaRow.IsdisTipoNull Then
                        deliberaRow.disTipo = ""
                    End If
                End If
                'end update dati 
                ClassMain.dlSalvataggio.daDisposizioni.Update(ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni)
                ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.AcceptChanges()

            End If

            ' Reached only when no step threw. On an error the message is shown and the form stays
            ' open with its inputs.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try



    End Sub

    ''' <summary>
    ''' Returns True when any row other than the one with the given id has exactly the same
    ''' riferimento text. For a new entry the id is -1 or -2, so every row is compared. An exception
    ''' during the scan, such as a null riferimento failing the cast, makes the method report no
    ''' duplicate.
    ''' </summary>
    Private Function getIsDisposizioneDuplicata(ByVal riferimento As String, ByVal id As Integer) As Boolean
        Dim isDuplicata As Boolean = False
        Dim numDisposizioniMax, iDisposizioni As Integer

        Try

            numDisposizioniMax = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows.Count - 1

            ' The loop has no early exit, so it always visits every row even after a match is
            ' found.
            For iDisposizioni = 0 To numDisposizioniMax
                If CType(ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows(iDisposizioni).Item("disId"), Integer) <> id Then
                    If CType(ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.Rows(iDisposizioni).Item("disRiferimento"), String) = riferimento Then
                        isDuplicata = True
                    End If
                End If
            Next

        Catch ex As Exception
            isDuplicata = False
        End Try

        Return isDuplicata
    End Function
End Class
