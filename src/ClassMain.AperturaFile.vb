' Opens a saved evaluation file, checks it against the installed evaluation modules, and provides
' general helpers for paths, process launching, fonts, colours, number parsing, text files and the
' registry. ControllerApertura gets a path from AppStato.fileavvioparametronuovo or a dialog and
' reads the file's header into infofiledaaprire. It then checks software and type, language,
' schema, version and whether a matching module is installed. On success it may back the file up,
' copies the module and save info into DatiFileModuloValutativoVF and DatiFileSalvataggioVF, and
' loads both modules. Errors go to AppErrore, version notices go to messaggiofiledaaprire, and
' most helpers catch their own exceptions and return an empty, False or default value.
Imports System.IO
Imports System.Data.OleDb
Imports System.Text
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class ClassMain

#Region "Variabili Globali"

#Region "Globali per apertura file"



#End Region

#End Region

#Region "Procedure per apertura file"

    ''' <summary>
    ''' Runs the whole open sequence on shared fields. Each validation step is guarded by
    ''' filedaaprire &lt;&gt; "", and every failing check calls the reset routines before the next
    ''' guard, so the remaining steps are skipped. IncrementoProgressBar is called between steps, so
    ''' the progress bar advances even when a check has already failed.
    ''' </summary>
    Friend Shared Sub ControllerApertura()

        ' Clears the current save path and any earlier notice so a failed open does not leave the
        ' previous document or message in place.
        AppStato.filesalvataggio = ""
        messaggiofiledaaprire = ""
        ResetFileDaAprire()
        ResetInfoModuloValutativoDaAprire()

        Try
            ' A path passed at startup bypasses the open dialog; it is cleared in both branches so
            ' the next call shows the dialog again.
            If AppStato.fileavvioparametronuovo <> "" Then
                'eseguo l'apertura del file senza aprire la finestra di dialogo
                If Not File.Exists(AppStato.fileavvioparametronuovo) Then
                    ' Codes 6 to 9 and 1000 go with a description in AppErrore, while the
                    ' newer-version and missing-module cases only set messaggiofiledaaprire and
                    ' leave AppErrore untouched.
                    AppErrore.numero = 6
                    AppErrore.descrizione = "Si è verificato un errore, il file " + AppStato.fileavvioparametronuovo + " non è stato trovato"
                    AppStato.fileavvioparametronuovo = ""
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                Else
                    filedaaprire = AppStato.fileavvioparametronuovo
                    AppStato.fileavvioparametronuovo = ""
                End If
            Else
                'apre la finestra di dialogo
                filedaaprire = ApriModuloSalvataggio()
            End If
            'esegue il popolamento dei dati relativi al file
            If filedaaprire <> "" Then infofiledaaprire = CaricaDatiModuloSalvataggio(filedaaprire)
            IncrementoProgressBar()


            'verifica che il file aperto sia un file VF4 valido
            If filedaaprire <> "" Then
                ' Or is used rather than OrElse, so both comparisons are always evaluated; a
                ' mismatch in either the software name or the file type rejects the file.
                If infofiledaaprire.software <> AppPreImpostazioni.nomeSoftware Or Not infofiledaaprire.tipo = AppPreImpostazioni.nomeModuloSalvataggio Then
                    AppErrore.numero = 7
                    AppErrore.descrizione = "Si è verificato un errore, il file " + filedaaprire + " non è un file valido"
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                End If
            End If
            IncrementoProgressBar()

            'verifica che il file aperto abbia le stesse impostazioni internazionali del modulo di valutazione
            If filedaaprire <> "" Then
                ' The file's language must equal the application language exactly; for example, a
                ' file whose lingua differs from linguaApplicazione is rejected with code 8.
                If infofiledaaprire.lingua <> AppPreImpostazioni.linguaApplicazione Then
                    AppErrore.numero = 8
                    AppErrore.descrizione = "Si è verificato un errore, il file " + filedaaprire + " non è un file valido, le impostazioni internazionali non corrispondono"
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                End If
            End If
            IncrementoProgressBar()

            'verifica che il modulo valutativo e il modulo di salvataggio abbiano lo stesso schema
            If filedaaprire <> "" Then
                ' The schema is compared for strict equality with versioneSchemaModuliSalvataggio,
                ' so any schema change makes older and newer files unreadable here.
                If infofiledaaprire.schema <> AppPreImpostazioni.versioneSchemaModuliSalvataggio Then
                    AppErrore.numero = 9
                    AppErrore.descrizione = "Si è verificato un errore, il file " + filedaaprire + " non è un file valido, la versione dello schema non è compatibile"
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                End If
            End If
            IncrementoProgressBar()

            'verifica che il file aperto non sia stato creato con versione più recente
            If filedaaprire <> "" Then
                ' A file whose versione is higher than ModuloValido.versione cannot be opened; the
                ' user is told to update instead of getting an error code.
                If infofiledaaprire.versione > ModuloValido.versione Then
                    messaggiofiledaaprire = "Il file " + filedaaprire + " è stato creato con una versione più recente del motore di valutazione, per poter aprire questo file è necessario effettuare l'aggiornamento del motore di valutazione"
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                End If
            End If
            IncrementoProgressBar()


            'verifica che il file aperto non sia stato creato con versione del motore di valutazione sconosciuto
            If filedaaprire <> "" Then

                ' VerificaDisponibilitaModuloValutativoCorrispondente also fills
                ' infomodulovalutativodaaprire, which the copy into DatiFileModuloValutativoVF
                ' further down depends on, so this call must stay before that copy.
                Dim ris As Integer = 0
                ris = VerificaDisponibilitaModuloValutativoCorrispondente()
                If ris = 0 Then
                    messaggiofiledaaprire = "Il file " + filedaaprire + " è stato creato con una versione del motore di valutazione non installata, per poter aprire questo file è necessario effettuare l'aggiornamento del motore di valutazione"
                    ResetFileDaAprire()
                    ResetInfoModuloValutativoDaAprire()
                End If
            End If
            IncrementoProgressBar()

            ' Files older than version 8 get code 2000 and a conversion notice, and the whole Else
            ' branch is skipped: no backup, no loading and no change to AppStato.filesalvataggio.
            ' And is not short-circuited, so versione is read even when no file is selected.
            If filedaaprire <> "" And infofiledaaprire.versione < 8 Then
                'è stato aperto un file creato con una versione precedente del modulo di salvataggio
                AppErrore.numero = 2000
                messaggiofiledaaprire = "Il file " + filedaaprire + " non è stato creato con l'ultima versione del motore di valutazione. Necessaria conversione. Per convertire il file all'ultima versione del modulo di valutazione, utilizzare la voce da menù. A seguito conversione, i dati inseriti dovranno essere ricontrollati"
            Else

                ' The not-latest-version notice appears only when the user preference
                ' msgNonLastVerModValutativo is 1; the file is still opened.
                If filedaaprire <> "" AndAlso infofiledaaprire.versione <> ModuloValido.versione AndAlso AppPreferenze.msgNonLastVerModValutativo = 1 Then
                    messaggiofiledaaprire = "Il file " + filedaaprire + " non è stato creato con l'ultima versione del motore di valutazione, per convertire il file all'ultima versione del modulo di valutazione utilizzare la voce da menù. A seguito della conversione i dati inseriti dovranno essere ricontrollati"
                End If

                IncrementoProgressBar()

                'esecuzione controllo impostazione esecuzione backup
                If filedaaprire <> "" Then
                    ' A backup is taken only when execBackup is 1 and the file still exists on
                    ' disk; its Boolean result is not checked, so a failed backup does not stop
                    ' the open.
                    If AppPreferenze.execBackup = 1 Then
                        If File.Exists(filedaaprire) Then
                            'esegue il backup del file
                            Dim eseguitobackup As Boolean = EseguiBackup(filedaaprire)
                        End If
                    End If
                End If
                IncrementoProgressBar()


                'carica i dati dal modulo di valutazione
                If filedaaprire <> "" Then


                    ' The module path comes from the installed module found by the availability
                    ' check, not from the save file.
                    AppStato.filemodulovalutativo = infomodulovalutativodaaprire.percorsomodulovalutativo

                    AppStato.filesalvataggio = filedaaprire

                    'assegna le info al modulo valutativo corrente caricato
                    IncrementoProgressBar()


                    ' Copies each field of the matched module info into the module descriptor that
                    ' the rest of the program reads for the currently loaded module.
                    DatiFileModuloValutativoVF.data = infomodulovalutativodaaprire.data
                    DatiFileModuloValutativoVF.lingua = infomodulovalutativodaaprire.lingua
                    DatiFileModuloValutativoVF.note = infomodulovalutativodaaprire.note
                    DatiFileModuloValutativoVF.percorsomodulosalvataggiovuoto = infomodulovalutativodaaprire.percorsomodulosalvataggiovuoto
                    DatiFileModuloValutativoVF.percorsomodulovalutativo = infomodulovalutativodaaprire.percorsomodulovalutativo
                    DatiFileModuloValutativoVF.schema = infomodulovalutativodaaprire.schema
                    DatiFileModuloValutativoVF.software = infomodulovalutativodaaprire.software
                    DatiFileModuloValutativoVF.tipo = infomodulovalutativodaaprire.tipo
                    DatiFileModuloValutativoVF.versione = infomodulovalutativodaaprire.versione
                    DatiFileModuloValutativoVF.sottoversione = infomodulovalutativodaaprire.sottoversione

                    IncrementoProgressBar()

                    'assegna gli info al modulo di salvataggio corrente caricato

                    DatiFileSalvataggioVF.lingua = infofiledaaprire.lingua
                    ' Copies the save file's header into the descriptor for the currently loaded
                    ' save file; these assignments must precede CaricaModuloSalvataggio below.
                    DatiFileSalvataggioVF.percorsomodulosalvataggio = infofiledaaprire.percorsomodulosalvataggio
                    DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio = infofiledaaprire.percorsodirectorydsmodulosalvataggio
                    DatiFileSalvataggioVF.schema = infofiledaaprire.schema
                    DatiFileSalvataggioVF.software = infofiledaaprire.software
                    DatiFileSalvataggioVF.tipo = infofiledaaprire.tipo
                    DatiFileSalvataggioVF.versione = infofiledaaprire.versione

                    IncrementoProgressBar()

                    'apre e carica i dati del modulo valutativo corrispondente al file di salvataggio
                    caricaModuloValutativo()

                    'impostazione default view order della tabella
                    SetModuloDefaultViewOrder()

                    ' DecryptaModuloValutativo is applied to dlModulo unless the HKLM value named
                    ' by DdSec(2008) equals "1"; a missing key yields "" from GetHKLMKey and so
                    ' takes the call.
                    If GetHKLMKey(DdSec(2008)) <> "1" Then
                        DecryptaModuloValutativo(dlModulo)
                    End If


                    IncrementoProgressBar()

                    'carica i dati dal modulo di salvataggio
                    CaricaModuloSalvataggio()

                    'set default view order dei record nel modulo di salvataggio
                    SetDsSalvataggioDefaultViewOrder()
                    ' The view order and table ids are set right after loading the save data, so
                    ' anything that reads the dataset afterwards sees them already set.
                    SetDsSalvataggioUpdateDataTableId()

                    'aggiunge il file del modulo salvataggio alla lista dei file recenti
                    AggiungiDocumentoRecente(AppStato.filesalvataggio)
                    IncrementoProgressBar()

                End If
            End If


            ' Reached on every path that does not throw, so a startup parameter is used only once.
            AppStato.fileavvioparametronuovo = ""

        Catch ex As Exception
            ' Any exception in the sequence, including one from the loaders, clears the startup
            ' path, the current save path and any notice, and reports code 1000.
            AppStato.fileavvioparametronuovo = ""
            AppStato.filesalvataggio = ""
            messaggiofiledaaprire = ""
            AppErrore.numero = 1000
            AppErrore.descrizione = "Si è verificato un errore durante l'apertura del file " + filedaaprire
            ResetFileDaAprire()
            ResetInfoModuloValutativoDaAprire()
        End Try
    End Sub


    ''' <summary>
    ''' Scans Moduli for an installed module with the same versione as the save file and a
    ''' sottoversione at least equal to the one in infomodulovalutativodaaprire. Every match
    ''' overwrites the copied info, so the last matching entry in list order wins. For example, with
    ''' the file at version 9, sottoversione 2, and modules 9.3 then 9.5, the result is 1 with 9.5's
    ''' data.
    ''' </summary>
    Public Shared Function VerificaDisponibilitaModuloValutativoCorrispondente() As Integer
        'ritorna 0 se modulo valutativo non esiste più nella directory
        'ritorna 1 se i moduli valutativi sn presenti nella directory

        Dim ris As Integer = 0

        Try
            ' An empty Moduli list, or one with no match, returns 0; an exception during the scan
            ' also returns 0.
            If Moduli.Count <> 0 Then
                Dim i As Integer = 0
                Dim item As StrModuliValutativi
                For i = 0 To Moduli.Count - 1

                    item = Moduli.Item(i)

                    If item.versione = infofiledaaprire.versione And infomodulovalutativodaaprire.sottoversione <= item.sottoversione Then
                        ris = 1
                        infomodulovalutativodaaprire.data = item.data
                        infomodulovalutativodaaprire.lingua = item.lingua
                        infomodulovalutativodaaprire.note = item.note
                        infomodulovalutativodaaprire.percorsomodulosalvataggiovuoto = item.percorsomodulosalvataggiovuoto
                        infomodulovalutativodaaprire.percorsomodulovalutativo = item.percorsomodulovalutativo
                        infomodulovalutativodaaprire.schema = item.schema
                        infomodulovalutativodaaprire.software = item.software
                        infomodulovalutativodaaprire.tipo = item.tipo
                        infomodulovalutativodaaprire.versione = item.versione
                        infomodulovalutativodaaprire.sottoversione = item.sottoversione
                    End If
                Next
            End If

        Catch ex As Exception
            ris = 0
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Copies the save file into AppPreferenze.percorsoBackUp, creating the folder if needed.
    ''' GetNomeFile keeps the extension, so cliente.vf4 becomes cliente.vf4_yyyyMMdd.vf4, or
    ''' cliente.vf4_yyyyMMdd_HHmmss.vf4 in multiple mode.
    ''' </summary>
    Friend Shared Function EseguiBackup(ByVal filevf4 As String) As Boolean

        Dim ris As Boolean = False

        Try
            'verifica l'esistenza del percorso backup, se non esistente la crea
            If Not Directory.Exists(AppPreferenze.percorsoBackUp) Then
                Directory.CreateDirectory(AppPreferenze.percorsoBackUp)
            End If


            If Directory.Exists(AppPreferenze.percorsoBackUp) Then
                'effettua il backup

                Dim filebackup As String = ""

                ' In mode 1 the first open of the day creates the copy and later opens that day
                ' return True without copying. In every other mode each open makes a timestamped
                ' copy, and a second open within the same second finds the file present and
                ' returns False.
                If AppPreferenze.backupTipo = 1 Then
                    'singolo giornaliero
                    filebackup = AppPreferenze.percorsoBackUp + "\" + GetNomeFile(filevf4) + "_" + DateTime.Now.ToString("yyyyMMdd") + ".vf4"

                    If Not File.Exists(filebackup) Then
                        ' Overwrite is False, but the existence check before it keeps Copy from
                        ' throwing in the usual case; any IO failure is caught and returns False.
                        File.Copy(filevf4, filebackup, False)
                        ris = True
                    Else
                        'il file di backup esiste
                        ris = True

                    End If
                Else
                    'multiplo giornaliero
                    filebackup = AppPreferenze.percorsoBackUp + "\" + GetNomeFile(filevf4) + "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss") + ".vf4"

                    If Not File.Exists(filebackup) Then
                        File.Copy(filevf4, filebackup, False)
                        ris = True

                    End If

                End If
            End If

        Catch ex As Exception
            ris = False
        End Try

        Return ris

    End Function


    ''' <summary>
    ''' FileInfo.Name returns the last path segment including its extension, for example
    ''' C:\dati\cliente.vf4 gives cliente.vf4; an invalid path or Nothing makes the constructor
    ''' throw and the function returns "".
    ''' </summary>
    Friend Shared Function GetNomeFile(ByVal percorsoFile As String) As String

        'ritorna il nome del file di salvataggio (proprietario valutazione) troncando il percorso

        Dim ris As String

        Try
            Dim info As New FileInfo(percorsoFile)
            ris = info.Name
        Catch ex As Exception
            ris = ""
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Starts from the default font, replaces it with the preferred name and size only when
    ''' testoFont is not empty, and falls back to the default if building the preferred font throws.
    ''' </summary>
    Friend Shared Function CreaFontdaPreferenze() As Font

        Dim ris As Font = New Font(AppDefault.fontName, AppDefault.fontSize)

        Try
            If AppPreferenze.testoFont <> "" Then
                ris = New Font(AppPreferenze.testoFontName, AppPreferenze.testoFontSize)
            End If

        Catch ex As Exception
            ris = New Font(AppDefault.fontName, AppDefault.fontSize)
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Same fallback order as CreaFontdaPreferenze, with the bold style applied to both the
    ''' preferred and the default font.
    ''' </summary>
    Friend Shared Function CreaFontdaPreferenzeBold() As Font

        Dim ris As Font = New Font(AppDefault.fontName, AppDefault.fontSize, FontStyle.Bold)

        Try
            If AppPreferenze.testoFont <> "" Then
                ris = New Font(AppPreferenze.testoFontName, AppPreferenze.testoFontSize, FontStyle.Bold)
            End If

        Catch ex As Exception
            ris = New Font(AppDefault.fontName, AppDefault.fontSize, FontStyle.Bold)
        End Try

        Return ris

    End Function


    ''' <summary>
    ''' Color.FromArgb throws when a component is outside 0 to 255, so a bad stored value such as
    ''' 300 yields the default colour instead of an error.
    ''' </summary>
    Friend Shared Function CreaColoredaPreferenzeAR() As Color

        Dim ris As Color = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)

        Try
            If AppPreferenze.arColoreEtichette <> "" Then
                ris = Color.FromArgb(AppPreferenze.arColoreEtichetteA, AppPreferenze.arColoreEtichetteR, AppPreferenze.arColoreEtichetteG, AppPreferenze.arColoreEtichetteB)
            End If

        Catch ex As Exception
            ris = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Same rule as CreaColoredaPreferenzeAR, driven by ftColoreEtichette and its four components.
    ''' </summary>
    Friend Shared Function CreaColoredaPreferenzeFT() As Color

        Dim ris As Color = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)

        Try
            If AppPreferenze.ftColoreEtichette <> "" Then
                ris = Color.FromArgb(AppPreferenze.ftColoreEtichetteA, AppPreferenze.ftColoreEtichetteR, AppPreferenze.ftColoreEtichetteG, AppPreferenze.ftColoreEtichetteB)
            End If

        Catch ex As Exception
            ris = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Int32.Parse with the current culture: "42" and " 42 " give True, while "12.5", "" and
    ''' "3000000000" (overflow) give False; Nothing also gives False because the exception is
    ''' caught.
    ''' </summary>
    Friend Shared Function isNumeric(ByVal s As String) As Boolean
        Try
            Int32.Parse(s)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Single.Parse follows the current culture's decimal and thousands separators, so the same
    ''' text can be accepted or rejected depending on regional settings.
    ''' </summary>
    Friend Shared Function isNumericSingle(ByVal s As String) As Boolean
        Try
            Single.Parse(s)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the folder of the running assembly without a trailing separator.
    ''' </summary>
    Friend Shared Function GetAppPath() As String

        'restituisce il path dell'eseguibile

        Dim eseguibili As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        eseguibili = System.IO.Path.GetDirectoryName(eseguibili)

        Return eseguibili

    End Function

    ''' <summary>
    ''' With an existing exe and an existing file, the exe is started with the quoted file as its
    ''' argument. Otherwise, if the file exists, it is started through the shell so its associated
    ''' program opens it. The st flag keeps the second block from launching the file again after the
    ''' exe path ran. Returns True only when Process.Start did not throw.
    ''' </summary>
    Friend Shared Function LanciaFile(ByVal filedalanciare As String, ByVal cartelladilavoro As String, ByVal exedaeseguire As String) As Boolean

        'esegue un file mediante eseguibile

        Dim st As Boolean = False

        Dim esegui As Boolean = False

        Dim info As New System.Diagnostics.ProcessStartInfo()

        Try
            'verifica se esiste un exe da eseguire
            If exedaeseguire <> "" And File.Exists(exedaeseguire) And filedalanciare <> "" And File.Exists(filedalanciare) Then
                'lancio del file con parametro mediante exe

                st = True

                'verifica se esiste la cartella di lavoro
                If cartelladilavoro <> "" And Directory.Exists(cartelladilavoro) Then
                    ' Paths are quoted so that names containing spaces reach the exe as a single
                    ' argument.
                    info.FileName = RacchiudiDoppiApici(exedaeseguire)
                    info.Arguments = RacchiudiDoppiApici(filedalanciare)
                    info.UseShellExecute = True
                    info.WorkingDirectory = RacchiudiDoppiApici(cartelladilavoro)
                    System.Diagnostics.Process.Start(info)
                    esegui = True
                Else
                    info.FileName = exedaeseguire
                    info.Arguments = RacchiudiDoppiApici(filedalanciare)
                    info.UseShellExecute = True
                    System.Diagnostics.Process.Start(info)
                    esegui = True
                End If
            End If

            'lancia il file non per mezzo di exe
            If st = False And filedalanciare <> "" And File.Exists(filedalanciare) Then
                st = True
                'verifica se esiste la cartella di lavoro
                If cartelladilavoro <> "" And Directory.Exists(cartelladilavoro) Then
                    info.FileName = RacchiudiDoppiApici(filedalanciare)
                    info.UseShellExecute = True
                    info.WorkingDirectory = RacchiudiDoppiApici(cartelladilavoro)
                    System.Diagnostics.Process.Start(info)
                    esegui = True
                Else
                    info.FileName = RacchiudiDoppiApici(filedalanciare)
                    info.UseShellExecute = True
                    System.Diagnostics.Process.Start(info)
                    esegui = True
                End If
            End If

        Catch ex As Exception
            esegui = False
        End Try


        Return esegui

    End Function

    ''' <summary>
    ''' Returns False for an empty or missing folder or when the start fails, and True once the
    ''' shell has been asked to open it.
    ''' </summary>
    Friend Shared Function LanciaCartella(ByVal cartelladalanciare As String) As Boolean

        'apre una cartella

        Dim st As Boolean = False

        Dim esegui As Boolean = False

        Dim info As New System.Diagnostics.ProcessStartInfo()

        Try
            'verifica se esiste la cartella, in tal caso la lancia
            If cartelladalanciare <> "" And Directory.Exists(cartelladalanciare) Then

                info.FileName = RacchiudiDoppiApici(cartelladalanciare)
                info.UseShellExecute = True
                System.Diagnostics.Process.Start(info)
                esegui = True
            End If

        Catch ex As Exception
            esegui = False
        End Try


        Return esegui

    End Function


    ''' <summary>
    ''' Wraps text in double quotes, adding each quote only if it is missing: C:\My Files\a.txt
    ''' becomes "C:\My Files\a.txt", and an already quoted value is returned unchanged. Nothing
    ''' makes StartsWith throw, and the original value is returned.
    ''' </summary>
    Friend Shared Function RacchiudiDoppiApici(ByVal testo As String) As String

        'funzione che provvede ad incapsulare tra doppi apici un eventuale percorso di tipo testo che ha spazi e che non viene incluso nelle stringhe di comando, come ad esempio nell'esecuzione di un file esterno
        Dim tmptesto As String

        Try
            tmptesto = testo

            If Not tmptesto.StartsWith("""") Then
                tmptesto = """" + tmptesto
            End If

            If Not tmptesto.EndsWith("""") Then
                tmptesto = tmptesto + """"
            End If

        Catch ex As Exception
            tmptesto = testo
        End Try

        Return tmptesto

    End Function

    ''' <summary>
    ''' Each branch sets errore to 1 once it runs, so only the branch for the requested type
    ''' executes. Nothing or "" returns "" at once, and any tipoRitorno outside 0 to 3 is treated as
    ''' 0.
    ''' </summary>
    Friend Shared Function ScorporaFilePercorso(ByVal fileSelezionato As String, ByVal tipoRitorno As Integer) As String

        'ritorna la porzione interessata del path filesystem di un file (nome, nome senza estensione, percorso, estensione)
        'tipi di ritorno:
        '0 nome file con estensione (prototipo NomeFile.txt)
        '1 nome file senza estensione (prototipo NomeFile)
        '2 percorso (prototipo c:\filetipo\filetipo)
        '3 estensione (prototipo .txt)

        Dim ris As String = ""
        Dim errore As Integer = 0

        Try
            If errore = 0 Then
                If Not fileSelezionato Is Nothing Then
                    If fileSelezionato = "" Then
                        errore = 1
                    End If
                Else
                    fileSelezionato = ""
                    errore = 1
                End If
            End If

            If errore = 0 Then
                If tipoRitorno <> 0 And tipoRitorno <> 1 And tipoRitorno <> 2 And tipoRitorno <> 3 Then
                    tipoRitorno = 0
                End If
            End If

            If errore = 0 Then
                ' Example for C:\dati\foto.tar.gz: type 0 gives foto.tar.gz, type 1 gives
                ' foto.tar, type 2 gives C:\dati, and type 3 gives .gz, because the dot search
                ' uses the last dot.
                If tipoRitorno = 0 Then
                    'chiede ritorno nome file con estensione
                    errore = 1

                    ' Backslash and slash are both separators. A value without either
                    ' returns "" for every tipoRitorno.
                    If fileSelezionato.LastIndexOfAny("\/".ToCharArray()) > -1 Then
                        ris = fileSelezionato.Substring(fileSelezionato.LastIndexOfAny("\/".ToCharArray()) + 1)
                    End If
                End If
            End If

            If errore = 0 Then
                If tipoRitorno = 1 Then
                    'chiede ritorno nome file senza estensione
                    errore = 1

                    If fileSelezionato.LastIndexOfAny("\/".ToCharArray()) > -1 Then
                        ris = fileSelezionato.Substring(fileSelezionato.LastIndexOfAny("\/".ToCharArray()) + 1)
                    End If

                    If ris <> "" Then
                        If ris.LastIndexOf(".") > -1 Then
                            ris = ris.Substring(0, ris.LastIndexOf("."))
                        End If
                    End If
                End If
            End If

            If errore = 0 Then
                If tipoRitorno = 2 Then
                    'chiede ritorno percorso
                    errore = 1

                    If fileSelezionato.LastIndexOfAny("\/".ToCharArray()) > -1 Then
                        ' The path is cut before the last separator, so the result has no trailing
                        ' separator and a root file such as C:\a.txt gives C:.
                        ris = fileSelezionato.Substring(0, fileSelezionato.LastIndexOfAny("\/".ToCharArray()))
                    End If
                End If
            End If

            If errore = 0 Then
                If tipoRitorno = 3 Then
                    'chiede ritorno estensione
                    errore = 1

                    If fileSelezionato.LastIndexOfAny("\/".ToCharArray()) > -1 Then
                        ris = fileSelezionato.Substring(fileSelezionato.LastIndexOfAny("\/".ToCharArray()) + 1)
                    End If

                    If ris <> "" Then
                        If ris.LastIndexOf(".") > -1 Then
                            ris = ris.Substring(ris.LastIndexOf("."), ris.Length - ris.LastIndexOf("."))
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            ris = ""
        End Try


        Return ris

    End Function

    ''' <summary>
    ''' For file a.pdf, percorso C:\doc and percorsods D:\ds, it returns C:\doc\a.pdf if that file
    ''' exists, otherwise D:\ds\a.pdf if that exists, otherwise "".
    ''' </summary>
    Friend Shared Function ComponiLinkReale(ByVal file As String, ByVal percorso As String, ByVal percorsods As String) As String

        'cerca il file in percorso o in percorsods; se non lo trova in uno dei due allora ritorna vuoto altrimenti ritorna il link reale

        Dim ris As String = ""

        Try

            ' percorso takes precedence over percorsods. Both are joined with the path separator,
            ' so they should not end with one; see RimuoviBarraFinalePercorsi.
            If System.IO.File.Exists(percorso + System.IO.Path.DirectorySeparatorChar + file) Then
                ris = percorso + System.IO.Path.DirectorySeparatorChar + file
            End If

            If ris = "" Then
                If System.IO.File.Exists(percorsods + System.IO.Path.DirectorySeparatorChar + file) Then
                    ris = percorsods + System.IO.Path.DirectorySeparatorChar + file
                End If
            End If

        Catch ex As Exception
            ris = ""
        End Try


        Return ris

    End Function

    ''' <summary>
    ''' Reads every line with the system default encoding; ReadLine accepts CR, LF or CRLF endings.
    ''' The Finally closes the reader, but exceptions such as a missing file are not caught and
    ''' reach the caller.
    ''' </summary>
    Friend Shared Function FileToArrayLine(ByVal filePath As String) As String()

        Dim list As ArrayList = New ArrayList()
        Dim sr As StreamReader = Nothing
        Try
            sr = New StreamReader(filePath, Encoding.Default)
            Do While sr.Peek() >= 0
                list.Add(sr.ReadLine())
            Loop
        Finally
            If Not sr Is Nothing Then
                sr.Close()
            End If
        End Try

        Return list.ToArray(GetType(String))


    End Function

    ''' <summary>
    ''' Splits only on CRLF, so lines ending in a bare LF stay joined, and text ending in CRLF
    ''' produces a final empty element. Read errors are not caught and propagate after the reader is
    ''' closed.
    ''' </summary>
    Friend Shared Function FileToArraySpeed(ByVal filePath As String) As String()

        Dim reData As String
        Dim oData() As String
        Dim FileSR As StreamReader = Nothing
        Try
            FileSR = New StreamReader(filePath, System.Text.Encoding.Default)
            reData = FileSR.ReadToEnd()
            ' Split the string on the carriage return and newline characters. 
            oData = System.Text.RegularExpressions.Regex.Split(reData, "\r\n")
        Finally
            If Not FileSR Is Nothing Then
                FileSR.Close()
            End If
        End Try
        Return oData

    End Function

    ''' <summary>
    ''' Removes a single trailing backslash: C:\dati\ becomes C:\dati, while C:\dati\\ keeps one. A
    ''' forward slash is left in place, and Nothing makes EndsWith throw, so Nothing is returned.
    ''' </summary>
    Friend Shared Function RimuoviBarraFinalePercorsi(ByVal percorso As String) As String

        'rimuove la barra finale se presente in un percorso (usata in creaoggettimodulovalutativo per la creazione del percorsods)
        Dim ris As String = percorso
        Try
            If percorso.EndsWith("\") And percorso <> "" Then
                ris = percorso.Substring(0, percorso.LastIndexOf("\"))
            End If

        Catch ex As Exception
            ris = percorso
        End Try

        Return ris

    End Function


#End Region


#Region "File Functions"

    ''' <summary>
    ''' Opening for write fails with an IOException while another program holds the file, which
    ''' gives True. File.OpenWrite creates the file when it does not exist, and exceptions other
    ''' than IOException, such as denied access, are not caught here.
    ''' </summary>
    Friend Shared Function FileIsAlreadyOpen(ByVal file As String) As Boolean

        'verifica la disponibilità del file alla scrittura, cioè verifica che non sia aperto in Excel od altra applicazione, ritorna True se il file è già aperto, false se libero

        Dim ris As Boolean = False

        Try
            Dim fs As FileStream = System.IO.File.OpenWrite(file)
            fs.Close()

        Catch ex As System.IO.IOException
            ris = True

        End Try

        Return ris

    End Function

    ''' <summary>
    ''' File.Exists returns False instead of throwing for Nothing, an empty string or a malformed
    ''' path, so the Catch is a second guard.
    ''' </summary>
    Friend Shared Function FileExist(ByVal file As String) As Boolean

        'verifica se il file esiste altrimenti ritorna false
        Dim ris As Boolean = False

        Try
            If System.IO.File.Exists(file) Then
                ris = True
            End If

        Catch ex As Exception
            ris = False

        End Try

        Return ris

    End Function

#End Region

#Region "Registry Functions"

    ''' <summary>
    ''' Opens the company and software key under HKEY_LOCAL_MACHINE\SOFTWARE read-only; a missing
    ''' key or value gives "", and GetValue's default keeps the ToString call from failing on a
    ''' missing value.
    ''' </summary>
    Friend Shared Function GetHKLMKey(ByVal key As String) As String


        Dim ris As String = ""

        Try
            Dim regKey As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda + "\" + AppPreImpostazioni.registroNodoSoftware, False)

            If Not regKey Is Nothing Then
                ris = regKey.GetValue(key, "").ToString()
                regKey.Close()
            End If

        Catch ex As Exception
            ris = ""
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Same lookup as GetHKLMKey but under HKEY_CURRENT_USER.
    ''' </summary>
    Friend Shared Function GetHKCUKey(ByVal key As String) As String


        Dim ris As String = ""

        Try
            Dim regKey As RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda + "\" + AppPreImpostazioni.registroNodoSoftware, False)

            If Not regKey Is Nothing Then
                ris = regKey.GetValue(key, "").ToString()
                regKey.Close()
            End If

        Catch ex As Exception
            ris = ""
        End Try

        Return ris

    End Function

    ''' <summary>
    ''' Reads the current user's value first and falls back to the machine-wide value only when the
    ''' user value is missing or empty.
    ''' </summary>
    Friend Shared Function GetHKCULMKey(ByVal key As String) As String


        Dim ris As String = ""

        Try
            Dim regKey As RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda + "\" + AppPreImpostazioni.registroNodoSoftware, False)

            If Not regKey Is Nothing Then
                ris = regKey.GetValue(key, "").ToString()
                regKey.Close()
            End If

            If ris = "" Then
                Dim regKey2 As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda + "\" + AppPreImpostazioni.registroNodoSoftware, False)

                If Not regKey2 Is Nothing Then
                    ris = regKey2.GetValue(key, "").ToString()
                    regKey2.Close()
                End If


            End If


        Catch ex As Exception
            ris = ""
        End Try

        Return ris

    End Function


    ''' <summary>
    ''' Creates the company key and then the software key one level at a time before writing the
    ''' value, so the final OpenSubKey finds the path. Writing under HKEY_LOCAL_MACHINE needs
    ''' administrative rights; without them an exception is caught and nothing is written.
    ''' </summary>
    Friend Shared Function SetHKLMKey(ByVal key As String, ByVal valore As String) As String


        Dim ris As String = ""

        Try
            Dim regKey0 As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)

            If Not regKey0 Is Nothing Then
                ' The key returned by CreateSubKey is handed straight to ChiudiChiave; only the
                ' subkey's existence is needed here.
                ChiudiChiave(regKey0.CreateSubKey(AppPreImpostazioni.registroNodoAzienda))
                regKey0.Close()
            End If


            Dim regKey As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda, True)

            If Not regKey Is Nothing Then
                ChiudiChiave(regKey.CreateSubKey(AppPreImpostazioni.registroNodoSoftware))
                regKey.Close()
            End If


            Dim regKey2 As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" + AppPreImpostazioni.registroNodoAzienda + "\" + AppPreImpostazioni.registroNodoSoftware, True)

            If Not regKey2 Is Nothing Then
                regKey2.SetValue(key, valore)
                regKey2.Close()
            End If

        Catch ex As Exception
            ris = ""
        End Try

        Return ris

    End Function

#End Region

End Class
