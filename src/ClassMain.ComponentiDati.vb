Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb

Imports System.Drawing
Imports System.Resources

Imports System.Windows.Forms

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinStatusBar


Partial Public Class ClassMain

    'COMPONENTI PER APERTURA E GESTIONE MODULO VALUTATIVO

    'COMPONENTI REGISTRO E PREFERENZE APPLICAZIONE

    'COMPONENTI PER GESTIONE ERRORI E STATO APPLICAZIONE

    'COMPONENTE GUI OGGETTO UTILE A TEMPO DI CALCOLO


    'Riferimento frmMain

    'COMPONENTI PER GESTIONE DATI APPLICAZIONE

#Region "Gestione Preferenze Font e Colore"

    ''' <summary>
    ''' Applies the preferred font to the listed grids and rich text boxes and the preferred label
    ''' colours to the tabs. Any exception is swallowed, so a failure part way through (for example
    ''' a missing "analisi" or "fascicolo" tab key) leaves the remaining controls unchanged.
    ''' </summary>
    Friend Shared Sub ImpostaPreferenzaFormMain()
        Dim fontMain As Font
        Dim cEtichetteAR As Color
        Dim cEtichetteFT As Color
        Dim i As Int32
        Dim j As Int32

        Try

            'Setto il font per tutte le Griglie e Rich Text Box 
            fontMain = CreaFontdaPreferenze()

            refMainForm.grdAiutiAr.Font = fontMain

            refMainForm.grdAiutiFt.Font = fontMain

            refMainForm.grdAllegatiFt.Font = fontMain

            refMainForm.grdCommentiAr.Font = fontMain

            refMainForm.grdCriticitaAr.Font = fontMain

            refMainForm.grdElementiCompilativi.Font = fontMain

            refMainForm.grdEsempiFt.Font = fontMain

            refMainForm.grdImmaginiAr.Font = fontMain

            refMainForm.grdImmaginiFt.Font = fontMain

            refMainForm.grdValutazioneAr.Font = fontMain

            refMainForm.grdValutazioneFt.Font = fontMain

            refMainForm.rtbComma.Font = fontMain

            refMainForm.rtbNormeDettaglio.Font = fontMain

            'Settando i font personalizzati non è possibile che i tabcontrol mantengano lo stile del tema attivo per cui se il tema è attivo lo disattivo
            'se il tema è disattivo allora lascio inalterato lo stile

            If (AppPreferenze.arColoreEtichette <> "") Or (AppPreferenze.ftColoreEtichette <> "") Then
                'se sei entrato nell'if significa che candy o sandy non ha nessun colore loro assegnato per cui l'utente lo ha settato secondo i propri gusti
                'e visto che è la prima che desideri fare ciò parantisci che qualunque modifica si andrà a fare lo stile candy o sandy non venga proposto
                'e sarà compito dell'utente variare i colori parchè senza stile lo sfondo rimarrà sempre quello grigio Office2003
                refMainForm.utcMain.UseOsThemes = DefaultableBoolean.False
                ' Either colour string being non-empty is enough to switch the themes off on all
                ' three tab controls.
                refMainForm.utcAnalisiRischi.UseOsThemes = DefaultableBoolean.False
                refMainForm.utcFascicoloTecnico.UseOsThemes = DefaultableBoolean.False
            Else
                'qua vuol dire che uno dei due stili (sandy o candy) è stato attivato per cui si procede a settare tutti i tabcontrol al tema attivo
                refMainForm.utcMain.UseOsThemes = DefaultableBoolean.Default
                refMainForm.utcAnalisiRischi.UseOsThemes = DefaultableBoolean.Default
                refMainForm.utcFascicoloTecnico.UseOsThemes = DefaultableBoolean.Default
            End If

            'Setto il colore per tutti gli ultraTabPageControl : tranne quelli in cui la griglia di ricerca non è una UltraGrid -> i colori delle tabelle
            'di ricerca della Toolbar sono modificati per non confondere con gli altri
            cEtichetteAR = CreaColoredaPreferenzeAR()

            ' Colours are applied in both branches above. With themes left on, the theme may
            ' override these back colours.
            refMainForm.utcMain.Tabs("analisi").Appearance.BackColor = cEtichetteAR

            For i = 0 To refMainForm.utcAnalisiRischi.Tabs.Count - 1 Step 1

                refMainForm.utcAnalisiRischi.Tabs(i).Appearance.BackColor = cEtichetteAR

            Next i

            cEtichetteFT = CreaColoredaPreferenzeFT()

            refMainForm.utcMain.Tabs("fascicolo").Appearance.BackColor = cEtichetteFT

            For j = 0 To refMainForm.utcFascicoloTecnico.Tabs.Count - 1 Step 1

                refMainForm.utcFascicoloTecnico.Tabs(j).Appearance.BackColor = cEtichetteFT

            Next j

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes a snapshot of the main form's current font and back colour. The Confronta functions
    ''' compare against whatever was captured at the time of this call.
    ''' </summary>
    Friend Shared Sub AssegnaDefaultFontColore()

        Try

            AppDefault.fontName = refMainForm.Font.Name

            AppDefault.fontSize = refMainForm.Font.Size

            AppDefault.AColore = refMainForm.BackColor.A

            AppDefault.RColore = refMainForm.BackColor.R

            AppDefault.GColore = refMainForm.BackColor.G

            AppDefault.BColore = refMainForm.BackColor.B

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Compares only font name and size; style, bold or italic do not affect the result. A Nothing
    ''' font throws on .Name and returns False.
    ''' </summary>
    Friend Shared Function ConfrontaFontConDefault(ByVal lFont As Font) As Boolean
        Dim result As Boolean = True

        Try

            If lFont.Name <> AppDefault.fontName Then
                result = False
            End If
            If lFont.Size <> AppDefault.fontSize Then
                result = False
            End If

        Catch ex As Exception

            result = False

        End Try

        Return result

    End Function

    ''' <summary>
    ''' Compares the four ARGB channels one by one, so a named colour and a FromArgb colour with the
    ''' same channel values count as equal. For example, Color.Red matches FromArgb(255, 255, 0, 0).
    ''' </summary>
    Friend Shared Function ConfrontaColoreConDefault(ByVal lColor As Color) As Boolean
        Dim result As Boolean = True

        Try

            If lColor.A <> AppDefault.AColore Then
                result = False
            End If
            If lColor.R <> AppDefault.RColore Then
                result = False
            End If
            If lColor.G <> AppDefault.GColore Then
                result = False
            End If
            If lColor.B <> AppDefault.BColore Then
                result = False
            End If

        Catch ex As Exception

            result = False

        End Try

        Return result

    End Function

#End Region

#Region "Gestione Componente Dati Modulo Valutativo"

    'Classe per il caricamento dei moduli valutativi

    '1) pulizia delle variabili relative sia alla pulizia della matrice che al modulo valido
    '2) cerco tutti i file *.dsm nella directory pathModuliValutativi e ne ritorno la matrice
    '3) leggo il database dei dati dei moduli valutativi per vedere se il modulo è valido nella versione
    '4) se è valido leggo tutti gli attributi del database e per mezzo di una funzione riesco a dare valori ad una struttura
    '5) carico i moduli valutativi validi e inserisco la struttura dei moduli validi nella matrice moduli
    '6) inserisco nella struttura il modulo corretto 
    Private Shared Sub CaricaModuliValutativi()

        ' This call is outside the Try, so an exception here (for example Moduli not created)
        ' reaches the caller instead of setting AppErrore.
        resetVarModuliValutativi()

        Dim files() As String
        Dim nomefile As String

        Dim datimodulo As StrModuliValutativi

        Try

            ' A missing or unreadable directory throws here and ends in error 1 with no modules
            ' loaded. If the exception happens later in the loop, Moduli keeps the entries already
            ' added.
            files = Directory.GetFiles(AppDefault.pathModuliValutativi)

            For Each nomefile In files

                ' EndsWith is case-sensitive here, so a file named with ".DSM" is skipped.
                If nomefile.EndsWith(".dsm") = True Then

                    ' Each .dsm needs a .dss file with the same base name in the same folder. For
                    ' example, C:\m\abc.dsm needs C:\m\abc.dss.
                    If File.Exists(nomefile.Substring(0, nomefile.LastIndexOf(".dsm")) & ".dss") = True Then

                        datimodulo = GetDatiModulo(nomefile, nomefile.Substring(0, nomefile.LastIndexOf(".dsm")) & ".dss")

                        ' GetDatiModulo returns an empty path for any read failure, or when no
                        ' 'MODULO' row exists, so that empty path is the rejection signal.
                        If datimodulo.percorsomodulovalutativo <> "" Then

                            If AppPreImpostazioni.nomeSoftware = datimodulo.software Then

                                If AppPreImpostazioni.versioneSchemaModuliValutativi = datimodulo.schema And AppPreImpostazioni.linguaApplicazione = datimodulo.lingua Then

                                    Moduli.Add(datimodulo)

                                    ' ModuloValido was reset to versione 0, so the first module
                                    ' with a higher versione wins. Among 2.1, 3.0 and 3.2 the
                                    ' result is 3.2. A module at 0.0 is added to Moduli but can
                                    ' never be chosen.
                                    If ModuloValido.versione < datimodulo.versione Then

                                        ' Every field is copied one by one, in both branches. A
                                        ' field added to StrModuliValutativi must also be added
                                        ' here, in GetDatiModulo and in resetVarModuliValutativi.
                                        ModuloValido.data = datimodulo.data

                                        ModuloValido.lingua = datimodulo.lingua

                                        ModuloValido.percorsomodulovalutativo = datimodulo.percorsomodulovalutativo

                                        ModuloValido.percorsomodulosalvataggiovuoto = datimodulo.percorsomodulosalvataggiovuoto

                                        ModuloValido.schema = datimodulo.schema

                                        ModuloValido.software = datimodulo.software

                                        ModuloValido.tipo = datimodulo.tipo

                                        ModuloValido.versione = datimodulo.versione

                                        ModuloValido.sottoversione = datimodulo.sottoversione

                                        ModuloValido.note = datimodulo.note

                                    Else

                                        ' When versione and sottoversione are both equal, the
                                        ' module found first keeps its place. The winner then
                                        ' depends on the order GetFiles returns.
                                        If ModuloValido.versione = datimodulo.versione And ModuloValido.sottoversione < datimodulo.sottoversione Then

                                            ModuloValido.data = datimodulo.data

                                            ModuloValido.lingua = datimodulo.lingua

                                            ModuloValido.percorsomodulovalutativo = datimodulo.percorsomodulovalutativo

                                            ModuloValido.percorsomodulosalvataggiovuoto = datimodulo.percorsomodulosalvataggiovuoto

                                            ModuloValido.schema = datimodulo.schema

                                            ModuloValido.software = datimodulo.software

                                            ModuloValido.tipo = datimodulo.tipo

                                            ModuloValido.versione = datimodulo.versione

                                            ModuloValido.sottoversione = datimodulo.sottoversione

                                            ModuloValido.note = datimodulo.note

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            Next nomefile

        Catch ex As Exception

            AppErrore.numero = 1

            AppErrore.descrizione = "Si è verificato un errore durante il caricamento dei moduli dell'applicazione"

        End Try

    End Sub

    ''' <summary>
    ''' Returns a fully blank structure on any failure, with every string empty and every number 0.
    ''' Callers rely on percorsomodulovalutativo being empty to detect that failure.
    ''' </summary>
    Private Shared Function GetDatiModulo(ByVal filemodulovalutativo As String, ByVal filesalvataggio As String) As StrModuliValutativi
        Dim dati As StrModuliValutativi

        dati.data = ""
        dati.lingua = ""
        dati.percorsomodulovalutativo = ""
        dati.percorsomodulosalvataggiovuoto = ""
        dati.schema = 0
        dati.software = ""
        dati.tipo = ""
        dati.versione = 0
        dati.sottoversione = 0
        dati.note = ""

        Try

            If filemodulovalutativo <> "" And File.Exists(filemodulovalutativo) = True Then

                Dim cnnModulo As OleDbConnection = New OleDbConnection(ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filemodulovalutativo & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"))
                Dim cmdModulo As OleDbCommand

                'Imposto il reader del modulo e il comando della connessione
                'NB: nella stringa di connessione al database modulo è impostato il flag Mode=Share Deny Write; per permettere l'accesso a database già aperti da parte dell'applicazione e di poter scrivere un database accesso da parte della classe e dell'utente
                cmdModulo = New OleDbCommand
                cmdModulo.Connection = cnnModulo
                cmdModulo.CommandType = CommandType.Text
                ' The dmtipo filter means dati.tipo can only ever be read as 'MODULO'.
                cmdModulo.CommandText = "select * from DatiModulo where dmtipo = 'MODULO'"
                Dim readerModulo As OleDbDataReader = Nothing

                Try

                    cmdModulo.Connection.Open()

                    readerModulo = cmdModulo.ExecuteReader()

                    ' If several 'MODULO' rows exist, the values from the last row read win.
                    While readerModulo.Read

                        dati.data = readerModulo("dmData").ToString

                        dati.lingua = readerModulo("dmLingua").ToString

                        dati.percorsomodulovalutativo = filemodulovalutativo

                        dati.percorsomodulosalvataggiovuoto = filesalvataggio

                        ' CInt accepts any numeric column width. A DBNull throws, the catch blanks
                        ' the result, and the module is skipped.
                        dati.schema = CInt(readerModulo("dmSchema"))

                        dati.software = readerModulo("dmSoftware").ToString

                        dati.tipo = readerModulo("dmTipo").ToString

                        dati.versione = CInt(readerModulo("dmVersione"))

                        dati.sottoversione = CInt(readerModulo("dmSottoversione"))

                        dati.note = readerModulo("dmNote").ToString

                    End While

                Catch ex As Exception

                    dati.data = ""
                    dati.lingua = ""
                    dati.percorsomodulovalutativo = ""
                    dati.percorsomodulosalvataggiovuoto = ""
                    dati.schema = 0
                    dati.software = ""
                    dati.tipo = ""
                    dati.versione = 0
                    dati.sottoversione = 0
                    dati.note = ""

                Finally

                    ' The reader is closed before the connection, on both the success and the
                    ' failure path.
                    If Not IsNothing(readerModulo) Then

                        readerModulo.Close()

                    End If

                    If cmdModulo.Connection.State = ConnectionState.Open Then

                        cmdModulo.Connection.Close()

                    End If

                End Try

            End If

        Catch ex As Exception

            dati.data = ""
            dati.lingua = ""
            dati.percorsomodulovalutativo = ""
            dati.percorsomodulosalvataggiovuoto = ""
            dati.schema = 0
            dati.software = ""
            dati.tipo = ""
            dati.versione = 0
            dati.sottoversione = 0
            dati.note = ""

        End Try

        Return dati

    End Function

    Private Shared Sub resetVarModuliValutativi()

        Moduli.Clear()

        ModuloValido.data = ""
        ModuloValido.lingua = ""
        ModuloValido.percorsomodulovalutativo = ""
        ModuloValido.percorsomodulosalvataggiovuoto = ""
        ModuloValido.schema = 0
        ModuloValido.software = ""
        ModuloValido.tipo = ""
        ModuloValido.versione = 0
        ModuloValido.sottoversione = 0
        ModuloValido.note = ""

    End Sub

    Friend Shared Sub caricaModuloValutativo()
        Try

            'Pulisco il DataSet eventualmente caricato
            dlModulo.dsModulo.Clear()

            'Controllo che ci sia un Modulo valutativo aperto, altrimenti niente
            If AppStato.filemodulovalutativo = "" Then
                ' The DataSet was already cleared above, so with codes 2 and 3 the previously
                ' loaded module data is gone while AppStato.filemodulovalutativo still holds the
                ' path.
                AppErrore.numero = 2
                AppErrore.descrizione = "Si è verificato un errore durante il caricamento del modulo, modulo non impostato"
                Exit Sub
            Else
                If File.Exists(AppStato.filemodulovalutativo) = False Then
                    AppErrore.numero = 3
                    AppErrore.descrizione = "Si è verificato un errore durante il caricamento del modulo, modulo non trovato"
                    Exit Sub
                End If
            End If

            'Imposto la stringa di connessione del DataLayer Modulo
            'NB: nella stringa di connessione al database modulo è impostato il flag Mode=Share Deny Write; per permettere l'accesso a database già aperti da parte dell'applicazione e di poter scrivere un database accesso da parte della classe e dell'utente
            dlModulo.cnnModulo.ConnectionString = ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppStato.filemodulovalutativo & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;")
            ' incrementoPB is raised to 3 only for this load and set back to 1 at the end. If a
            ' Fill throws, it stays at 3.
            incrementoPB = 3
            IncrementoProgressBar()

            'Carico i dati nel DataSet del DataLayer Modulo
            dlModulo.daSezioni.Fill(dlModulo.dsModulo, "Sezioni")
            ' Each Fill writes into the DataSet table with the given name. These names must match
            ' the table names used by SetModuloDefaultViewOrder and the rest of the code.
            IncrementoProgressBar()
            dlModulo.daCapitoliCompilativi.Fill(dlModulo.dsModulo, "CapitoliCompilativi")
            IncrementoProgressBar()
            dlModulo.daCapitoliValutativi.Fill(dlModulo.dsModulo, "CapitoliValutativi")
            IncrementoProgressBar()
            dlModulo.daRequisitiCompilativi.Fill(dlModulo.dsModulo, "RequisitiCompilativi")
            IncrementoProgressBar()
            dlModulo.daRequisitiValutativi.Fill(dlModulo.dsModulo, "RequisitiValutativi")
            IncrementoProgressBar()
            dlModulo.daParagrafi.Fill(dlModulo.dsModulo, "Paragrafi")
            IncrementoProgressBar()
            dlModulo.daElementiCompilativi.Fill(dlModulo.dsModulo, "ElementiCompilativi")
            IncrementoProgressBar()
            dlModulo.daCommi.Fill(dlModulo.dsModulo, "Commi")
            IncrementoProgressBar()
            dlModulo.daElementiValutativi.Fill(dlModulo.dsModulo, "ElementiValutativi")
            IncrementoProgressBar()
            dlModulo.daElementiMultipli.Fill(dlModulo.dsModulo, "ElementiMultipli")
            IncrementoProgressBar()
            dlModulo.daRisposteMultiple.Fill(dlModulo.dsModulo, "RisposteMultiple")
            IncrementoProgressBar()
            dlModulo.daAiutiCompilativi.Fill(dlModulo.dsModulo, "AiutiCompilativi")
            IncrementoProgressBar()
            dlModulo.daAiutiValutativi.Fill(dlModulo.dsModulo, "AiutiValutativi")
            IncrementoProgressBar()
            dlModulo.daAllegati.Fill(dlModulo.dsModulo, "Allegati")
            IncrementoProgressBar()
            dlModulo.daEsempi.Fill(dlModulo.dsModulo, "Esempi")
            IncrementoProgressBar()
            dlModulo.daNorme.Fill(dlModulo.dsModulo, "Norme")
            IncrementoProgressBar()
            dlModulo.daNormeParagrafi.Fill(dlModulo.dsModulo, "NormeParagrafi")
            IncrementoProgressBar()
            dlModulo.daNormeParagrafi_RequisitiCompilativi.Fill(dlModulo.dsModulo, "NormeParagrafi_RequisitiCompilativi")
            IncrementoProgressBar()
            dlModulo.daNormeParagrafi_RequisitiValutativi.Fill(dlModulo.dsModulo, "NormeParagrafi_RequisitiValutativi")
            IncrementoProgressBar()
            dlModulo.daVariabili.Fill(dlModulo.dsModulo, "Variabili")
            IncrementoProgressBar()
            dlModulo.daDatiModulo.Fill(dlModulo.dsModulo, "DatiModulo")
            IncrementoProgressBar()
            ' Only reached when every Fill succeeded. Error 4 covers a failure in any of them,
            ' without saying which one.
            incrementoPB = 1

        Catch ex As Exception

            AppErrore.numero = 4
            AppErrore.descrizione = "Si è verificato un errore durante il caricamento del modulo"

        End Try
    End Sub

    ''' <summary>
    ''' Each column without a direction sorts ascending, so the ASC at the end of the multi-column
    ''' sorts leaves every column ascending.
    ''' </summary>
    Private Shared Sub SetModuloDefaultViewOrder()

        'ATTENZIONE : IL COMANDO SET DELLA DEFAULTVIEW DEV'ESSERE LO STESSO CHE QUELLO DEI COMANDI DI SELEZIONE DEI DATI
        Try

            dlModulo.dsModulo.Sezioni.DefaultView.Sort = "sezOrdine ASC"
            dlModulo.dsModulo.CapitoliCompilativi.DefaultView.Sort = "ccOrdine ASC"
            dlModulo.dsModulo.CapitoliValutativi.DefaultView.Sort = "cvOrdine ASC"
            dlModulo.dsModulo.RequisitiCompilativi.DefaultView.Sort = "rcOrdine ASC"
            dlModulo.dsModulo.RequisitiValutativi.DefaultView.Sort = "rvOrdine ASC"
            dlModulo.dsModulo.Commi.DefaultView.Sort = "comOrdine ASC"
            dlModulo.dsModulo.Paragrafi.DefaultView.Sort = "parOrdine ASC"
            dlModulo.dsModulo.ElementiCompilativi.DefaultView.Sort = "ecOrdine ASC"
            dlModulo.dsModulo.ElementiValutativi.DefaultView.Sort = "evOrdine ASC"
            dlModulo.dsModulo.Norme.DefaultView.Sort = "norUnicei, norEn, norIso, norNumero, norRevisione ASC"
            dlModulo.dsModulo.NormeParagrafi.DefaultView.Sort = "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo ASC"

        Catch ex As Exception

            AppErrore.numero = 5
            AppErrore.descrizione = "Si è verificato un errore durante il caricamento del modulo"

        End Try

    End Sub

    Private Shared Sub ResetModuloValutativo()

        dlModulo.dsModulo.Clear()
        ' Clearing the path makes caricaModuloValutativo stop with error 2 until a new module path
        ' is set.
        AppStato.filemodulovalutativo = ""

    End Sub

#End Region

#Region "Gestione Componente Dati Salvataggio"

    ''' <summary>
    ''' This method only sets the connection string; no data is read here. Unlike the metadata
    ''' reads, this connection string has no Mode=Share Deny Write, so the save file opens in Jet's
    ''' default share mode.
    ''' </summary>
    Private Shared Sub CaricaModuloSalvataggio()

        'Per prima cosa va sempre connesso il DataLayer
        'Lo stato del componente viene sempre aggiornato con il nuovo file in apertura
        Try

            'Pulisco il DataSet eventualmente caricato
            dlSalvataggio.dsSalvataggio.Clear()

            'Controllo che ci sia un file di salvataggio aperto, altrimenti niente
            If AppStato.filesalvataggio = "" Then
                ' The save DataSet was cleared above, so codes 12 and 13 leave it empty.
                AppErrore.numero = 12
                AppErrore.descrizione = "Si è verificato un errore durante il caricamento del file, file non impostato"
                Exit Sub
            Else
                If File.Exists(AppStato.filesalvataggio) = False Then
                    AppErrore.numero = 13
                    AppErrore.descrizione = "Si è verificato un errore durante il caricamento del file, file non trovato"
                    Exit Sub
                End If
            End If

            'Se sono qui il database di salvataggio può essere aperto
            dlSalvataggio.cnnSalvataggio.ConnectionString = ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppStato.filesalvataggio & ";Jet OLEDB:Database Password=;")

        Catch ex As Exception

            AppErrore.numero = 10
            AppErrore.descrizione = "Si è verificato un errore durante il caricamento del file"

        End Try

    End Sub

    ''' <summary>
    ''' Reads the 'MODULOSALVATAGGIO' row of a save file. Any failure returns every string empty and
    ''' every number 0. If several such rows exist, the last one read wins.
    ''' </summary>
    Private Shared Function CaricaDatiModuloSalvataggio(ByVal filesalvataggio As String) As StrModuliSalvataggio
        Dim datifilesalvataggio As StrModuliSalvataggio

        datifilesalvataggio.lingua = ""
        datifilesalvataggio.percorsomodulosalvataggio = ""
        datifilesalvataggio.percorsodirectorydsmodulosalvataggio = ""
        datifilesalvataggio.schema = 0
        datifilesalvataggio.software = ""
        datifilesalvataggio.tipo = ""
        datifilesalvataggio.versione = 0

        Try

            If filesalvataggio <> "" And File.Exists(filesalvataggio) = True Then

                Dim cnnSalvataggio As OleDbConnection = New OleDbConnection(ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filesalvataggio & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"))
                Dim cmdSalvataggio As OleDbCommand

                'Imposto il reader del modulo e il comando della connessione
                'NB: nella stringa di connessione al database modulo è impostato il flag Mode=Share Deny Write; per permettere l'accesso a database già aperti da parte dell'applicazione e di poter scrivere un database accesso da parte della classe e dell'utente
                cmdSalvataggio = New OleDbCommand
                cmdSalvataggio.Connection = cnnSalvataggio
                cmdSalvataggio.CommandType = CommandType.Text
                cmdSalvataggio.CommandText = "select * from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"
                Dim readerSalvataggio As OleDbDataReader = Nothing

                Try

                    cmdSalvataggio.Connection.Open()

                    readerSalvataggio = cmdSalvataggio.ExecuteReader()

                    While readerSalvataggio.Read

                        datifilesalvataggio.lingua = readerSalvataggio("dmLingua").ToString

                        datifilesalvataggio.percorsomodulosalvataggio = filesalvataggio

                        datifilesalvataggio.schema = CInt(readerSalvataggio("dmSchema"))

                        datifilesalvataggio.software = readerSalvataggio("dmSoftware").ToString

                        datifilesalvataggio.tipo = readerSalvataggio("dmTipo").ToString

                        datifilesalvataggio.versione = CInt(readerSalvataggio("dmVersione"))

                        ' The folder path is left empty unless both parts returned by
                        ' ScorporaFilePercorso are non-empty. If part 2 is "C:\Prj" and part 1 is
                        ' "M1", the result is "C:\Prj\M1_ds".
                        If ScorporaFilePercorso(filesalvataggio, 1) <> "" And ScorporaFilePercorso(filesalvataggio, 2) <> "" Then

                            datifilesalvataggio.percorsodirectorydsmodulosalvataggio = ScorporaFilePercorso(filesalvataggio, 2) & "\" & ScorporaFilePercorso(filesalvataggio, 1) & "_ds"

                        End If

                    End While

                Catch ex As Exception

                    datifilesalvataggio.lingua = ""
                    datifilesalvataggio.percorsomodulosalvataggio = ""
                    datifilesalvataggio.percorsodirectorydsmodulosalvataggio = ""
                    datifilesalvataggio.schema = 0
                    datifilesalvataggio.software = ""
                    datifilesalvataggio.tipo = ""
                    datifilesalvataggio.versione = 0

                Finally

                    If Not IsNothing(readerSalvataggio) Then

                        readerSalvataggio.Close()

                    End If

                    If cmdSalvataggio.Connection.State = ConnectionState.Open Then

                        cmdSalvataggio.Connection.Close()

                    End If

                End Try

            End If

        Catch ex As Exception

            datifilesalvataggio.lingua = ""
            datifilesalvataggio.percorsomodulosalvataggio = ""
            datifilesalvataggio.percorsodirectorydsmodulosalvataggio = ""
            datifilesalvataggio.schema = 0
            datifilesalvataggio.software = ""
            datifilesalvataggio.tipo = ""
            datifilesalvataggio.versione = 0

        End Try

        Return datifilesalvataggio

    End Function

    Private Shared Sub ResetModuloSalvataggio()

        'Per prima cosa va sempre aggiornato lo stato relativo al file di salvataggio
        'Per poi passare alla pulizia della Struttura Dati
        AppStato.filesalvataggio = ""
        ' These fields must match the fields blanked in CaricaDatiModuloSalvataggio, so that a
        ' reset state looks the same as a failed read.
        DatiFileSalvataggioVF.lingua = ""
        DatiFileSalvataggioVF.percorsomodulosalvataggio = ""
        DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio = ""
        DatiFileSalvataggioVF.schema = 0
        DatiFileSalvataggioVF.software = ""
        DatiFileSalvataggioVF.tipo = ""
        DatiFileSalvataggioVF.versione = 0

    End Sub

    Private Shared Sub ChiudiModuloSalvataggio()

        'Controllo se ci sia un file di salvataggio aperto, altrimenti niente
        If AppStato.filesalvataggio <> "" Then

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Writes the current ModuloValido into the save file as its 'MODULOSALVATAGGIO' row, but only
    ''' when no such row exists yet. This keeps the row count at most one across repeated calls.
    ''' A failed count or insert sets AppErrore 11.
    ''' </summary>
    Friend Shared Sub InserisciDatiModuloSalvataggio(ByVal filesalvataggio As String)

        Dim cnnSalvataggio As OleDbConnection
        Dim cmdSalvataggio As OleDbCommand
        Dim cmdSelDmSalv As OleDbCommand

        Try

            'istanzio una connessione per il modulo e una connessione al database dati per interrogare i dati
            cnnSalvataggio = New OleDbConnection(ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filesalvataggio & ";Jet OLEDB:Database Password=;"))

            'Istanzio il creatore del comando
            cmdSelDmSalv = New OleDbCommand

            'Imposto le caratteristiche del comando
            cmdSelDmSalv.Connection = cnnSalvataggio
            cmdSelDmSalv.CommandType = CommandType.Text
            cmdSelDmSalv.CommandText = "select count(*) from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"

            'Istanzio il creatore del comando
            cmdSalvataggio = New OleDbCommand

            'Imposto le caratteristiche del comando
            cmdSalvataggio.Connection = cnnSalvataggio
            cmdSalvataggio.CommandType = CommandType.Text
            ' Single quotes are doubled in the text values; schema and versione go in as integer
            ' text. dmNote is always written empty, and sottoversione is not stored.
            cmdSalvataggio.CommandText = "INSERT INTO DatiModulo (dmData, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dmVersione) VALUES ('" & Replace(ModuloValido.data, "'", "''") & "', '" & Replace(ModuloValido.lingua, "'", "''") & "', '', " & ModuloValido.schema.ToString & ", '" & Replace(ModuloValido.software, "'", "''") & "', 'MODULOSALVATAGGIO', " & ModuloValido.versione.ToString & ")"

            Try

                cmdSelDmSalv.Connection.Open()

                ' Both commands share cnnSalvataggio, so after this Open the check below skips the
                ' second Open.
                If CType(cmdSelDmSalv.ExecuteScalar, Int32) = 0 Then

                    'se la tabella estratta dalla select count(*) è vuota allora la inserisco

                    If cmdSalvataggio.Connection.State <> ConnectionState.Open Then

                        cmdSalvataggio.Connection.Open()

                    End If

                    cmdSalvataggio.ExecuteNonQuery()

                End If

            Catch ex As Exception

                AppErrore.numero = 11
                AppErrore.descrizione = "Si è verificato un errore durante la scrittura dei dati del modulo nel file " + filesalvataggio

            Finally

                ' Because the connection is shared, the first Close handles both commands and the
                ' second check finds it already closed.
                If cmdSelDmSalv.Connection.State = ConnectionState.Open Then

                    cmdSelDmSalv.Connection.Close()

                End If

                If cmdSalvataggio.Connection.State = ConnectionState.Open Then

                    cmdSalvataggio.Connection.Close()

                End If

            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' After the comCodice and order columns, each sort ends with the Id column. This gives rows
    ''' with the same order value a fixed sequence.
    ''' </summary>
    Friend Shared Sub SetDsSalvataggioDefaultViewOrder()

        'ATTENZIONE : IL COMANDO SET DELLA DEFAULTVIEW DEV'ESSERE LO STESSO CHE QUELLO DEI COMANDI DI SELEZIONE DEI DATI

        dlSalvataggio.dsSalvataggio.FtAllegati.DefaultView.Sort = "comCodice, ftaOrdine, ftaId ASC"
        dlSalvataggio.dsSalvataggio.FtValutazione.DefaultView.Sort = "comCodice, ftvOrdine, ftvId ASC"
        dlSalvataggio.dsSalvataggio.FtImmagini.DefaultView.Sort = "comCodice, ftiOrdine, ftiId ASC"
        dlSalvataggio.dsSalvataggio.ArValutazione.DefaultView.Sort = "comCodice, arvOrdine, arvId ASC"
        dlSalvataggio.dsSalvataggio.ArImmagini.DefaultView.Sort = "comCodice, ariOrdine, ariId ASC"

    End Sub

    ''' <summary>
    ''' Each call adds another set of handlers without removing the old ones. A second call on the
    ''' same data layer would run every handler twice per updated row, so call it once per
    ''' dlSalvataggio.
    ''' </summary>
    Friend Shared Sub SetDsSalvataggioUpdateDataTableId()
        'Imposto la connessione e il comando per la lettura della Identity per alcune tabelle (Autoincrement)
        cmdGetIdentity = New OleDbCommand
        ' @@IDENTITY depends on the connection, so this command and the adapters' insert commands
        ' must use the same dlSalvataggio.cnnSalvataggio, and it must run inside RowUpdated,
        ' before any other insert on that connection.
        cmdGetIdentity.CommandText = "SELECT @@IDENTITY"
        cmdGetIdentity.Connection = dlSalvataggio.cnnSalvataggio

        'Imposto gli eventi di update della Identity per le tabelle con autoincrement. Il codice sarà comune a tutte
        AddHandler dlSalvataggio.daFtValutazione.RowUpdated, AddressOf daFtValutazione_OnRowUpdate
        ' Each autoincrement table has its own handler here. A new autoincrement table in the save
        ' DataSet needs its own RowUpdated handler added to this list.
        AddHandler dlSalvataggio.daFtAllegati.RowUpdated, AddressOf daFtAllegati_OnRowUpdate
        AddHandler dlSalvataggio.daFtImmagini.RowUpdated, AddressOf daFtImmagini_OnRowUpdate
        AddHandler dlSalvataggio.daArValutazione.RowUpdated, AddressOf daArValutazione_OnRowUpdate
        AddHandler dlSalvataggio.daArImmagini.RowUpdated, AddressOf daArImmagini_OnRowUpdate
        AddHandler dlSalvataggio.daDatiModulo.RowUpdated, AddressOf daDatiModulo_OnRowUpdate
        AddHandler dlSalvataggio.daNorme.RowUpdated, AddressOf daNorme_OnRowUpdate
        AddHandler dlSalvataggio.daRevisioni.RowUpdated, AddressOf daRevisioni_OnRowUpdate
        AddHandler dlSalvataggio.daDirettive.RowUpdated, AddressOf daDirettive_OnRowUpdate
        AddHandler dlSalvataggio.daDisposizioni.RowUpdated, AddressOf daDisposizioni_OnRowUpdate
        AddHandler dlSalvataggio.daArCriticita.RowUpdated, AddressOf daArCriticita_OnRowUpdate
        AddHandler dlSalvataggio.daDocumentiAllegati.RowUpdated, AddressOf daDocumentiAllegati_OnRowUpdate
        AddHandler dlSalvataggio.daToDo.RowUpdated, AddressOf daToDo_OnRowUpdate
        AddHandler dlSalvataggio.daGestioneZone.RowUpdated, AddressOf daGestioneZone_OnRowUpdate
        AddHandler dlSalvataggio.daModelli.RowUpdated, AddressOf daModelli_OnRowUpdate
        AddHandler dlSalvataggio.daOperazioni.RowUpdated, AddressOf daOperazioni_OnRowUpdate
        AddHandler dlSalvataggio.daPittogrammi.RowUpdated, AddressOf daPittogrammi_OnRowUpdate
        AddHandler dlSalvataggio.daMisRischio.RowUpdated, AddressOf daMisRischio_OnRowUpdate
        AddHandler dlSalvataggio.daFasiVita.RowUpdated, AddressOf daFasiVita_OnRowUpdate
    End Sub

End Class
