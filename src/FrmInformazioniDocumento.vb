''' <summary>
''' Lets the user pick a saved document file and lists its properties in a ListView, along with
''' whether the current application can open it. The browse button gets a path from ApriFileVf4 and
''' passes it to MostraInformazioni. That method has CaricaDatiModuloSalvataggio read the module
''' record through a Jet OLE DB connection. It then checks the record against AppPreImpostazioni,
''' ModuloValido and the Moduli collection, where
''' VerificaDisponibilitaModuloValutativoCorrispondente looks for a matching engine version. Read
''' failures come back as a blank record, and a blank record is shown as an unknown file type.
''' </summary>
Public Class FrmInformazioniDocumento

#Region "New"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Costruttore
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

#End Region

#Region "Finestre"

#Region "Controlli"

#Region "Bottom Form"

    ''' <summary>
    ''' Closes the form without further checks. Nothing on this form is saved, so nothing is lost.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

#End Region

#Region "Sfoglia File VF4"

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Dim sFile As String = ""

        ' An empty string means the dialog was cancelled or failed. In that case the text box and
        ' the list keep showing the previous file.
        sFile = ApriFileVf4()

        If sFile <> "" Then
            txtFile.Text = sFile
            MostraInformazioni(sFile)
        End If
    End Sub

#End Region

#End Region

#End Region

#Region "Procedure & Funzioni"

    ''' <summary>
    ''' Rebuilds the whole list for one file. The rows are file type, software, language, schema,
    ''' version, compatibility, a divider, and upgradability when the file is compatible. A file
    ''' whose record type is not the save-module marker gets only the "Sconosciuto" type row.
    ''' </summary>
    Private Sub MostraInformazioni(ByVal filevf4 As String)
        Try
            Dim DatiModulo As New StrModuliSalvataggio
            Dim ltvItem As ListViewItem

            'legge i dati del record trovato
            DatiModulo = CaricaDatiModuloSalvataggio(filevf4)

            ' ListView.Clear removes columns as well as items, so each branch below must add its
            ' two columns again.
            lsvInformazioniDocumento.Clear()

            If DatiModulo.tipo <> "MODULOSALVATAGGIO" Then
                ' The two unnamed columns hold the label (150 px) and the value (420 px).
                lsvInformazioniDocumento.Columns.Add("", 150, HorizontalAlignment.Left)
                lsvInformazioniDocumento.Columns.Add("", 420, HorizontalAlignment.Left)

                ltvItem = New ListViewItem("Tipo File", 0)
                ltvItem.SubItems.Add("Sconosciuto")

                lsvInformazioniDocumento.Items.Add(ltvItem)

            Else
                lsvInformazioniDocumento.Columns.Add("", 150, HorizontalAlignment.Left)
                lsvInformazioniDocumento.Columns.Add("", 420, HorizontalAlignment.Left)

                ltvItem = New ListViewItem("Tipo File", 0)
                ltvItem.SubItems.Add("Documento DsBranotix&Fast 5")

                lsvInformazioniDocumento.Items.Add(ltvItem)

                ' The upper-cased software code only chooses the display text. The compatibility
                ' check further down compares the stored value with the configured name.
                If DatiModulo.software.ToUpper = "VF" Then
                    ltvItem = New ListViewItem("Software", 0)
                    ltvItem.SubItems.Add("DsBranotix&Fast 5 Edizione Standard")

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                Else
                    ltvItem = New ListViewItem("Software", 0)
                    ltvItem.SubItems.Add("DsBranotix&Fast 5 (" & DatiModulo.software.ToUpper & ")")

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                End If

                ' Only "IT" gets a readable name. Any other language code is shown exactly as
                ' stored.
                If DatiModulo.lingua.ToUpper = "IT" Then
                    ltvItem = New ListViewItem("Lingua", 0)
                    ltvItem.SubItems.Add("Italiano")

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                Else
                    ltvItem = New ListViewItem("Lingua", 0)
                    ltvItem.SubItems.Add(DatiModulo.lingua.ToString)

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                End If

                'mostra la versione di schema
                ltvItem = New ListViewItem("Schema", 0)
                ltvItem.SubItems.Add(DatiModulo.schema.ToString)

                lsvInformazioniDocumento.Items.Add(ltvItem)

                'mostra la versione
                ltvItem = New ListViewItem("Versione", 0)
                ltvItem.SubItems.Add(DatiModulo.versione.ToString)

                lsvInformazioniDocumento.Items.Add(ltvItem)

                'mostra le esigenze applicative
                Dim stresigenze As String = ""

                'esigenze applicative
                'schema modulo
                If stresigenze = "" Then
                    ' The checks run in a chain: each one runs only while no message is set, so
                    ' the first failing check decides the text shown. For example, a file whose
                    ' software matches but whose language differs is reported by the language
                    ' check, and the later checks are skipped.
                    If DatiModulo.software <> AppPreImpostazioni.nomeSoftware Or DatiModulo.tipo <> AppPreImpostazioni.nomeModuloSalvataggio Then
                        stresigenze = "Il file non può essere aperto con questa versione di DsBranotix&Fast 5"
                    End If
                End If

                'lingua
                If stresigenze = "" Then
                    If DatiModulo.lingua <> AppPreImpostazioni.linguaApplicazione Then
                        stresigenze = "Il file non può essere aperto con questa versione di DsBranotix&Fast 5"
                    End If
                End If

                'versione modulo
                If stresigenze = "" Then
                    ' A schema newer than the one the application supports blocks opening. For
                    ' example, file schema 3 against a supported schema of 2 fails, while an older
                    ' schema passes here and is reported later as needing an upgrade.
                    If DatiModulo.schema > AppPreImpostazioni.versioneSchemaModuliSalvataggio Then
                        stresigenze = "Il file non può essere aperto con questa versione di DsBranotix&Fast 5"
                    End If
                End If

                If stresigenze = "" Then
                    ' A file written by a newer engine version than ModuloValido is rejected
                    ' before the installed modules are searched.
                    If DatiModulo.versione > ModuloValido.versione Then
                        stresigenze = "Richiede una versione aggiornata del motore di valutazione"
                    End If
                End If

                'se non ci sono altre segnalazioni verifica la
                'disponibilità di moduli valutativi corrispondenti
                If stresigenze = "" Then
                    Dim li As Integer = 0

                    ' Even when the version is not newer, an installed evaluation module must have
                    ' exactly that version. If none has, the file is reported as needing a newer
                    ' engine.
                    li = VerificaDisponibilitaModuloValutativoCorrispondente(DatiModulo.versione)

                    If li = 0 Then
                        stresigenze = "Richiede una versione aggiornata del motore di valutazione"
                    End If
                End If

                'mostra se l'apertura è possibile o meno
                If stresigenze = "" Then
                    ltvItem = New ListViewItem("Compatibilità Software", 0)
                    ltvItem.SubItems.Add("Si")

                    lsvInformazioniDocumento.Items.Add(ltvItem)

                    ltvItem = New ListViewItem("", 0)
                    ltvItem.SubItems.Add("Il file è compatibile con la versione corrente di DsBranotix&Fast 5")

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                Else
                    ltvItem = New ListViewItem("Compatibilità Software", 0)
                    ltvItem.SubItems.Add("No")

                    lsvInformazioniDocumento.Items.Add(ltvItem)

                    ltvItem = New ListViewItem("", 0)
                    ltvItem.SubItems.Add(stresigenze)

                    lsvInformazioniDocumento.Items.Add(ltvItem)
                End If

                'emette una linea divisoria
                ltvItem = New ListViewItem("", 0)
                ltvItem.SubItems.Add("")

                lsvInformazioniDocumento.Items.Add(ltvItem)

                'fornisce informazioni circa l'aggiornabilità
                If stresigenze = "" Then
                    ' The upgradability row appears only for compatible files. For example, with
                    ' ModuloValido at schema 2 and version 5: a file at schema 1 needs a schema
                    ' upgrade, a file at schema 2 and version 5 is up to date, and a file at
                    ' schema 2 and version 4 falls to the last branch.
                    If ModuloValido.schema > DatiModulo.schema Then
                        ltvItem = New ListViewItem("Aggiornabilità", 0)
                        ltvItem.SubItems.Add("La versione dello schema del documento deve essere aggiornata")

                        lsvInformazioniDocumento.Items.Add(ltvItem)

                    ElseIf ModuloValido.schema = DatiModulo.schema And ModuloValido.versione = DatiModulo.versione Then
                        ltvItem = New ListViewItem("Aggiornabilità", 0)
                        ltvItem.SubItems.Add("Il documento è stato creato con l'ultima versione del motore di valutazione")

                        lsvInformazioniDocumento.Items.Add(ltvItem)

                    Else
                        ltvItem = New ListViewItem("Aggiornabilità", 0)
                        ltvItem.SubItems.Add("Il documento non è stato creato con l'ultima versione del motore di valutazione")

                        lsvInformazioniDocumento.Items.Add(ltvItem)
                    End If
                End If
            End If

        Catch oerr As Exception
            'blocca ma non fa nulla

        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Carica i dati del modulo di salvataggio del documento
    ''' </summary>
    ''' <returns></returns>
    ''' -----------------------------------------------------------------------------
    Private Function CaricaDatiModuloSalvataggio(ByVal filesalvataggio As String) As StrModuliSalvataggio
        ' Starts from a fully blank record. A missing file, an empty path, no matching row or any
        ' failure therefore returns the same blank values, which the caller shows as an unknown
        ' type.
        Dim DatiModulo As New StrModuliSalvataggio

        DatiModulo.lingua = ""
        DatiModulo.percorsomodulosalvataggio = ""
        DatiModulo.percorsodirectorydsmodulosalvataggio = ""
        DatiModulo.schema = 0
        DatiModulo.software = ""
        DatiModulo.tipo = ""
        DatiModulo.versione = 0

        Try
            If filesalvataggio <> "" And System.IO.File.Exists(filesalvataggio) = True Then
                ' The file is opened as a Jet database with an empty password. "Share Deny Write"
                ' lets other readers open the file but blocks writers while the connection is
                ' open.
                Dim condoc As New System.Data.OleDb.OleDbConnection(ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filesalvataggio & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"))
                Dim comdoc As New System.Data.OleDb.OleDbCommand
                Dim datdoc As System.Data.OleDb.OleDbDataReader = Nothing

                'collega l'oggetto command al connection
                comdoc.Connection = condoc
                comdoc.CommandType = CommandType.Text
                'verifica se il modulo di salvataggio è già presente
                comdoc.CommandText = "select * from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"

                Try
                    comdoc.Connection.Open()
                    datdoc = comdoc.ExecuteReader

                    ' Only rows with the save-module type are selected. If several exist, each
                    ' overwrites the fields, so the last row read wins.
                    Do While datdoc.Read()
                        'legge i dati del record trovato
                        DatiModulo.lingua = datdoc.Item("dmLingua").ToString
                        DatiModulo.percorsomodulosalvataggio = filesalvataggio
                        ' CInt accepts any numeric column width. A DBNull throws, and the catch
                        ' below blanks the whole result.
                        DatiModulo.schema = CInt(datdoc.Item("dmSchema"))
                        DatiModulo.software = datdoc.Item("dmSoftware").ToString
                        DatiModulo.tipo = datdoc.Item("dmTipo").ToString
                        DatiModulo.versione = CInt(datdoc.Item("dmVersione"))
                        ' The companion directory path is built from two parts returned by
                        ' ScorporaFilePercorso, joined as part 2, a backslash, part 1 and "_ds".
                        ' It is set only when both parts are non-empty; otherwise it stays blank.
                        If ScorporaFilePercorso(filesalvataggio, 1) <> "" And ScorporaFilePercorso(filesalvataggio, 2) <> "" Then
                            DatiModulo.percorsodirectorydsmodulosalvataggio = ScorporaFilePercorso(filesalvataggio, 2) & "\" & ScorporaFilePercorso(filesalvataggio, 1) & "_ds"
                        End If
                    Loop

                Catch err As Exception
                    ' Every field is reset here so a partly read record is never returned. The
                    ' read failure is shown to the user before the empty record is returned.
                    MessageBox.Show("Impossibile leggere il file: " & err.Message, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    DatiModulo.lingua = ""
                    DatiModulo.percorsomodulosalvataggio = ""
                    DatiModulo.percorsodirectorydsmodulosalvataggio = ""
                    DatiModulo.schema = 0
                    DatiModulo.software = ""
                    DatiModulo.tipo = ""
                    DatiModulo.versione = 0
                Finally
                    ' The reader is closed before the connection. The reader may still be Nothing
                    ' if opening the connection failed.
                    If Not IsNothing(datdoc) Then
                        datdoc.Close()
                    End If

                    If comdoc.Connection.State = ConnectionState.Open Then
                        comdoc.Connection.Close()
                    End If
                End Try
            End If

        Catch ex As Exception
            ' This outer handler covers failures outside the read itself, such as building the
            ' connection. It blanks the record like the inner handler but shows no message.
            DatiModulo.lingua = ""
            DatiModulo.percorsomodulosalvataggio = ""
            DatiModulo.percorsodirectorydsmodulosalvataggio = ""
            DatiModulo.schema = 0
            DatiModulo.software = ""
            DatiModulo.tipo = ""
            DatiModulo.versione = 0
        End Try

        Return DatiModulo
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Verifica la disponibilità di un'applicazione valutativa corrispondente alla
    ''' versione cercata
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Function VerificaDisponibilitaModuloValutativoCorrispondente(ByVal versione As Integer) As Integer
        ' Returns 1 if any entry in Moduli has the requested version, otherwise 0. An empty
        ' collection or any exception also gives 0. The loop does not stop at the first match, so
        ' the result depends only on whether a match exists.
        Dim trovato As Integer = 0

        Try
            If Moduli.Count <> 0 Then
                Dim i As Integer
                Dim str As StrModuliValutativi

                For i = 0 To Moduli.Count - 1
                    ' Each entry is read as StrModuliValutativi, and only its versione field is
                    ' compared.
                    str = Moduli(i)

                    If str.versione = versione Then
                        trovato = 1
                    End If
                Next
            End If

        Catch oerr As Exception
            trovato = 0

        End Try

        Return trovato
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Apre un file vf5
    ''' </summary>
    ''' <returns>restituisce il percorso e il nome del file, stringa vuota in caso
    ''' di errore od uscita dalla finestra di dialogo</returns>
    ''' -----------------------------------------------------------------------------
    Private Function ApriFileVf4() As String
        ' Returns the chosen full path. It returns an empty string when the user cancels or the
        ' dialog throws, and the browse handler relies on that.
        Dim sfile As String = ""

        Try
            Dim apridlg As New OpenFileDialog

            apridlg.Title = "Seleziona file vf5..."
            ' The first filter shows only .vf5 files; the second lets any file be chosen. A
            ' non-matching file is then shown as an unknown type.
            apridlg.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            apridlg.FilterIndex = 0
            ' RestoreDirectory puts the process's current directory back after the dialog closes,
            ' so browsing does not change relative paths used elsewhere.
            apridlg.RestoreDirectory = True
            ' The dialog itself refuses names of files or folders that do not exist. The existence
            ' check in the loader is a second guard for paths that arrive in other ways.
            apridlg.CheckFileExists = True
            apridlg.CheckPathExists = True

            If apridlg.ShowDialog = DialogResult.OK Then
                sfile = apridlg.FileName
            End If

        Catch oerr As Exception
            sfile = ""

        End Try

        Return sfile

    End Function

#End Region

End Class
