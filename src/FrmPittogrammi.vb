''' <summary>
''' Creates or edits one row of the Pittogrammi table in ClassMain.dlSalvataggio.dsSalvataggio, with
''' the mode chosen by ClassMain.AppStato.ptId: -1 means a new row, and any value above zero means
''' the existing row with that id. Load sizes and places the form, then CaricaDati fills the text
''' boxes. OK runs ControllaDati and calls SalvaDati only when it returns 1; SalvaDati writes the
''' row through daPittogrammi and closes the form. The browse button puts a chosen image path into
''' txtImmagine, which is stored as ptlink. ScorporaFilePercorso is a shared helper that splits a
''' Windows path into its parts.
''' </summary>
Public Class FrmPittogrammi

    Private flagprimofocus As Boolean = True

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub


    Private Sub FrmPittogrammi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' imposta le dimensioni del form
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)

        ' Width and Height are set first because PosizioneFormOriz and PosizioneFormVert receive
        ' the size that was just adjusted.
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        CaricaDati()
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' When ControllaDati returns 0, the form stays open with the user's input unchanged.
        If ControllaDati() = 1 Then
            SalvaDati()
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub


#Region "procedure di gestione"
    ''' <summary>
    ''' Only ptId = -1 and ptId &gt; 0 are handled. With 0 or any other negative value, the boxes
    ''' and the title keep their designer values. If no row matches a positive id, the title still
    ''' becomes "Modifica" but the fields stay as they were.
    ''' </summary>
    Private Sub CaricaDati()
        Dim rowTemp As XSalvataggio.PittogrammiRow

        If ClassMain.AppStato.ptId = -1 Then
            txtCodice.Text = ""
            ' Proposes the next free order value for a new row.
            txtOrdine.Text = getMaxOrdine.ToString
            txtDescrizione.Text = ""
            txtNote.Text = ""
            Me.Text = "Nuovo"
        End If

        If ClassMain.AppStato.ptId > 0 Then
            rowTemp = ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.FindByptId(ClassMain.AppStato.ptId)
            If Not rowTemp Is Nothing Then
                txtCodice.Text = rowTemp.ptCodice
                txtOrdine.Text = rowTemp.ptOrdine.ToString
                txtDescrizione.Text = rowTemp.ptDescrizione
                txtImmagine.Text = rowTemp.ptlink
                txtNote.Text = rowTemp.ptNoteUtente
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    ''' <summary>
    ''' Scans every row for the largest ptOrdine, starting from 0 so negative orders are ignored,
    ''' then adds the preference step. For example, orders 10, 20 and 30 with incrOrdine 10 give 40,
    ''' and an empty table gives incrOrdine itself. Any exception during the scan or the addition
    ''' returns 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim i As Integer
        Dim maxOrd As Integer

        getMaxOrdine = 0

        maxOrd = 0
        Try
            For i = 0 To (ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.Rows.Count - 1) Step 1
                If CType(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi(i).Item("ptOrdine"), Integer) > maxOrd Then
                    maxOrd = CType(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi(i).Item("ptOrdine"), Integer)
                End If
            Next


            maxOrd = maxOrd + ClassMain.AppPreferenze.incrOrdine
        Catch exc As Exception
            maxOrd = 0
        End Try

        getMaxOrdine = maxOrd


    End Function

    ''' <summary>
    ''' Returns 1 when the Ordine text is usable and 0 otherwise. A non-numeric value shows an
    ''' error, while a parse exception returns 0 silently.
    ''' </summary>
    Private Function ControllaDati() As Integer
        ControllaDati = 0

        Try
            If ClassMain.isNumeric(txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
                Exit Function
            End If
            ' Truncation drops any fraction toward zero, so 12.7 becomes 12 and -3.9 becomes -3.
            ' This leaves integer text in the box, which SalvaDati later reads with Int32.Parse.
            txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString()

            ControllaDati = 1

        Catch exc As Exception
            ControllaDati = 0
        End Try

    End Function

    ''' <summary>
    ''' The two Ifs run in sequence. Creating a row sets AppStato.ptId to its id, so a new row also
    ''' passes through the edit block and a second adapter Update. Any exception shows the full
    ''' exception text and leaves the form open.
    ''' </summary>
    Private Sub SalvaDati()
        Dim rowTemp As XSalvataggio.PittogrammiRow
        Try
            ' <crea nuovo> dataset e salva il nuovo dato
            If ClassMain.AppStato.ptId = -1 Then
                rowTemp = ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.NewPittogrammiRow

                rowTemp.ptOrdine = Int32.Parse(txtOrdine.Text)
                rowTemp.ptCodice = txtCodice.Text
                rowTemp.ptDescrizione = txtDescrizione.Text
                rowTemp.ptlink = txtImmagine.Text
                rowTemp.ptNoteUtente = txtNote.Text

                ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.AddPittogrammiRow(rowTemp)

                ' The new row is handed to ClassMain.AggiornaORipristina together with the adapter
                ' and the table. AcceptChanges then marks the table's pending changes as
                ' committed.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daPittogrammi, ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi, rowTemp)
                ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.AcceptChanges()

                ' ptId is read after that call, so it holds whatever id the row carries once
                ' saved. From then on, the form is in edit mode for that row.
                ClassMain.AppStato.ptId = rowTemp.ptId
            End If

            ' <modifica> dataset e applica le modifiche
            If ClassMain.AppStato.ptId > 0 Then
                rowTemp = ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.FindByptId(ClassMain.AppStato.ptId)

                If Not rowTemp Is Nothing Then
                    ' Each column is assigned only when its value differs, so columns that did not
                    ' change are not written to the row.
                    If Int32.Parse(txtOrdine.Text) <> rowTemp.ptOrdine Then
                        rowTemp.ptOrdine = Int32.Parse(txtOrdine.Text)
                    End If

                    If txtCodice.Text <> rowTemp.ptCodice Then
                        rowTemp.ptCodice = txtCodice.Text
                    End If

                    If txtDescrizione.Text <> rowTemp.ptDescrizione Then
                        rowTemp.ptDescrizione = txtDescrizione.Text
                    End If

                    If txtImmagine.Text <> rowTemp.ptlink Then
                        rowTemp.ptlink = txtImmagine.Text
                    End If

                    If txtNote.Text <> rowTemp.ptNoteUtente Then
                        rowTemp.ptNoteUtente = txtNote.Text
                    End If

                    ' An empty Notes box always stores an empty string in ptNoteUtente.
                    If txtNote.Text = "" Then
                        rowTemp.ptNoteUtente = ""
                    End If
                End If

                ' Update sends every pending change in the whole Pittogrammi table, not just this
                ' row. It also runs when no row was found for the id.
                ClassMain.dlSalvataggio.daPittogrammi.Update(ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi)
                ClassMain.dlSalvataggio.dsSalvataggio.Pittogrammi.AcceptChanges()
            End If

            ' Reached only when no exception occurred, so a failed save keeps the form open.
            Me.Close()
            ' </modifica>

        Catch exc As Exception
            MessageBox.Show(exc.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region


#Region "Funzioni ed eventi della form"
    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Dim fileSel As String = ""

        ' An empty result means the dialog was cancelled or failed, and the existing path is kept.
        fileSel = ApriFileImmagine()

        If fileSel <> "" Then
            txtImmagine.Text = fileSel
        End If

    End Sub

    ''' <summary>
    ''' Returns the full path of the chosen file, or "" on cancel or on any exception. The Using
    ''' block disposes the dialog in both cases.
    ''' </summary>
    Private Function ApriFileImmagine() As String

        Dim nomeFile As String = ""
        Try
            Using ofd As New OpenFileDialog()
            ofd.Title = "Seleziona immagine..."
            ofd.Filter = "Files jpg (*.jpg)|*.jpg|Tutti i files (*.*)|*.*"
            ofd.FilterIndex = 0
            ofd.RestoreDirectory = True
            ' Both checks make the dialog accept only a file and folder that exist at the moment
            ' of selection.
            ofd.CheckFileExists = True
            ofd.CheckPathExists = True


            If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                nomeFile = ofd.FileName
            End If
            End Using


        Catch exc As Exception
            nomeFile = ""
        End Try

        Return nomeFile
    End Function

    ' Funzione di scorporo del nome e percorso di un file
    ' in ingresso:
    ' - fileSelezionato: percorso e nome completo del file da scorporare
    ' - tipoRitorno:     specifica cosa ritornare
    '                       = 0: solo il nome file con estensione
    '                       = 1: solo il nome file senza estensione
    '                       = 2: solo il percorso senza '\'
    '                       = 3: solo l'estensione comprensiva del '.'
    Friend Shared Function ScorporaFilePercorso(ByVal fileSelezionato As String, ByVal tipoRitorno As Integer) As String
        Dim nomeFile As String = ""
        ' iStep stays 0 while work remains, and each branch that runs sets it to 1, so at most one
        ' return mode executes. A null or empty input skips every branch and returns "". Only "\"
        ' counts as a separator, so a name with no "\" such as "foto.jpg" returns "" in every
        ' mode.
        Dim iStep As Integer = 0

        Try
            ' controlla se il fileSelezionato è ""
            If iStep = 0 Then
                If Not fileSelezionato Is Nothing Then
                    If fileSelezionato = "" Then
                        iStep = 1
                    End If
                Else
                    fileSelezionato = ""
                    iStep = 1
                End If
            End If

            If iStep = 0 Then
                ' controllo valore tipoRitorno: se non è corretto uso il valore di default
                If Not (tipoRitorno = 0) And Not (tipoRitorno = 1) And Not (tipoRitorno = 2) And Not (tipoRitorno = 3) Then
                    tipoRitorno = 0 ' valore default
                End If
            End If

            If iStep = 0 Then
                If tipoRitorno = 0 Then
                    iStep = 1
                    'nome file da selezionato = substring(fileSelezionato,lastIndexOf("\")+1 , lunghezza totale)
                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        ' For "C:\img\foto.jpg", mode 0 returns "foto.jpg".
                        nomeFile = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If
                End If
            End If

            If iStep = 0 Then
                If tipoRitorno = 1 Then
                    iStep = 1
                    'nome file andando a togliere eventuale estensione
                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        nomeFile = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If
                    If Not nomeFile = "" Then
                        If nomeFile.LastIndexOf(".") > -1 Then
                            ' Cuts at the last dot, so "foto.jpg" gives "foto" and "a.b.png" gives
                            ' "a.b". A name without a dot is returned whole.
                            nomeFile = nomeFile.Substring(0, nomeFile.LastIndexOf("."))
                        End If
                    End If
                End If
            End If

            If iStep = 0 Then
                If tipoRitorno = 2 Then
                    iStep = 1
                    'nome file da selezionato = substring(fileSelezionato,0 , lastIndexOf("\"))
                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        ' For "C:\img\foto.jpg", mode 2 returns "C:\img" with no trailing
                        ' separator.
                        nomeFile = fileSelezionato.Substring(0, fileSelezionato.LastIndexOf("\"))
                    End If
                End If
            End If

            If iStep = 0 Then
                If tipoRitorno = 3 Then
                    iStep = 1
                    'nome file = substring(lastindexof(".") , lunghezza totale)
                    If fileSelezionato.LastIndexOf("\") > -1 Then
                        nomeFile = fileSelezionato.Substring(fileSelezionato.LastIndexOf("\") + 1)
                    End If
                    If Not nomeFile = "" Then
                        If nomeFile.LastIndexOf(".") > -1 Then
                            ' Takes the text from the last dot to the end, so "foto.jpg" gives
                            ' ".jpg". A name without a dot keeps the whole file name.
                            nomeFile = nomeFile.Substring(nomeFile.LastIndexOf("."), nomeFile.Length - nomeFile.LastIndexOf("."))
                        End If
                    End If
                End If


            End If

        Catch exc As Exception
            ' Any exception returns "", the same value as an empty input.
            nomeFile = ""
        End Try


        Return nomeFile
    End Function

#End Region


End Class
