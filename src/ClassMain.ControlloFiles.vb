Option Strict Off
Option Explicit On 

Partial Public Class ClassMain

    'array lista files con percorso immagini

    'tabella codifica xml

    'opzioni salvataggio ds modulo


#Region "Controllo Files"

    'Strutture per il controllo dei files
    Public Shared Sub ControlloFiles(ByVal controllaFormatoImmagini As Boolean)

        ' elemFiles describes one listed file: type code and label, element coding and
        ' description, stored name and folder, document folder, the folder where it was found, a
        ' found flag and a status text. Each branch below fills it and then adds it to ListaFiles.
        Dim elemFiles As StrControlloFiles
        ' strFileControllato is the full path handed to FileEsiste. Each lookup builds it by
        ' joining a folder and a file name with "\", overwriting the previous value.
        Dim strFileControllato As String
        ' DsTotaleSaveVF is a local typed dataset. It is created and filled inside the Try on
        ' every call, so each check works on rows read afresh through the adapters of
        ' dlSalvataggio, not on a dataset kept between calls.
        Dim DsTotaleSaveVF As XSalvataggio = Nothing
        ' rowCopertine and rowIntestazioni come from key lookups that can return Nothing.
        ' rowpittogrammi and rowddall come from reading rows by position.
        Dim rowCopertine As XSalvataggio.CopertineRow
        Dim rowIntestazioni As XSalvataggio.IntestazioniRow
        Dim rowpittogrammi As XSalvataggio.PittogrammiRow
        Dim rowddall As XSalvataggio.DocumentiAllegatiRow
        ' i is the one counter shared by every For loop here. Inside each component, the
        ' analysis-image loop ends before the risk-measure loop starts, so no loop overwrites the
        ' counter of another while it runs.
        Dim i As Integer
        ' strFilter holds a DataView row filter of the form comcodice = '<code>'. It is rebuilt
        ' before each view is created.
        Dim strFilter As String
        ' These hold the context for the walks over IndiceElementi. "REV" entries set the revision
        ' pair and "COM" entries set the three component values. Together they give every
        ' component-bound entry its coding and description.
        Dim strCodificaRevisione As String = ""
        Dim strDescrizioneRevisione As String = ""

        Dim strCodificaComponente As String = ""
        Dim strDescrizioneComponente As String = ""
        Dim strCodiceComponente As String = ""

        ' indiceElem is the current item in both For Each walks. Only tipoElemento,
        ' codificaElemento, descrizioneElemento and codiceComma are read from it.
        Dim indiceElem As StrIndiceElementi

        ' The two lists are also created inside the Try. So a failed Fill still leaves new, empty
        ' lists rather than the entries of the previous call.
        Try

            ' Both lists are rebuilt on each call, so no entries from an earlier check remain.
            ' Entries are added in this order: cover, zone, header, pictograms, attachments, then
            ' each component's analysis and measure images, and last the technical-file images.
            ListaFilesHT = New Hashtable
            ' ListaFiles keeps insertion order, and that order is the one in which its entries are
            ' later read.
            ListaFiles = New ArrayList

            ' This starts True and is only ever set to False. One missing or unsupported file, or
            ' any exception, makes the whole check fail.
            esitoControlloFiles = True

            ' Nothing in this method writes the dataset back. It is only read to learn which files
            ' are expected.
            DsTotaleSaveVF = New XSalvataggio

            ' The two image tables are not walked row by row. They are filtered later through
            ' DataViews on comcodice, once for each "COM" entry.
            dlSalvataggio.daArImmagini.Fill(DsTotaleSaveVF.ArImmagini)
            dlSalvataggio.daFtImmagini.Fill(DsTotaleSaveVF.FtImmagini)

            ' Intestazioni and Copertine are read only through their FindBy lookups, while
            ' DocumentiAllegati and Pittogrammi are walked whole. All fills run before any entry
            ' is built, so an exception from one of them leaves ListaFiles empty.
            dlSalvataggio.daIntestazioni.Fill(DsTotaleSaveVF.Intestazioni)
            dlSalvataggio.daCopertine.Fill(DsTotaleSaveVF.Copertine)
            dlSalvataggio.daDocumentiAllegati.Fill(DsTotaleSaveVF.DocumentiAllegati)
            dlSalvataggio.daPittogrammi.Fill(DsTotaleSaveVF.Pittogrammi)
            ' ArCriticita supplies, for each component, the three measure-image paths and the
            ' arcPitt pictogram text read during the first walk.
            dlSalvataggio.daArCriticita.Fill(DsTotaleSaveVF.ArCriticita)

            'Inserimento file della copertina
            rowCopertine = DsTotaleSaveVF.Copertine.FindBycopCodice("copertina")

            ' The cover and zone entries both depend on the row keyed "copertina". Without that
            ' row, neither is listed.
            If Not (rowCopertine Is Nothing) Then

                ' A new instance starts the cover entry, so no field of an earlier entry carries
                ' into it.
                elemFiles = New StrControlloFiles
                ' The type codes set in this method are "COP", "ZONE", "INT", "PITT", "DOA", "AR",
                ' "ARC" and "FT". cfTidoDescrizione carries the matching readable label.
                elemFiles.cfTipo = "COP"
                elemFiles.cfTidoDescrizione = "Copertina"
                ' Only component-bound entries (analysis, measures, pictograms of measures,
                ' technical file) get a coding and description. Cover, zone, header, pictogram and
                ' attachment entries leave both empty.
                elemFiles.cfCodificaElemento = ""
                elemFiles.cfDescrizioneElemento = ""

                ' The cover row stores the file name and its folder in separate columns, so no
                ' splitting is needed. The two are joined only when a path is checked.
                elemFiles.cfFile = rowCopertine.copFile
                elemFiles.cfPercorso = rowCopertine.copPercorso
                ' The document folder is the second place tried by every lookup in this method,
                ' except the zone lookup.
                elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                ' Defaults to the saved folder, so an entry that is not found still shows where it
                ' was expected.
                elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                ' For each entry that is added, cfCompatibilita ends as "Ok", "Non trovato" or
                ' "Non supportato". The empty value lasts only until the status checks below.
                elemFiles.cfCompatibilita = ""

                ' An empty copFile lists no cover entry, but the zone entry below is still
                ' checked.
                If elemFiles.cfFile <> "" Then

                    ' cfEsiste is cleared before the two lookups, so only a hit in this pass can
                    ' set it.
                    elemFiles.cfEsiste = False
                    ' Example: copPercorso "D:\Doc" and copFile "cover.jpg" give
                    ' "D:\Doc\cover.jpg" for the first lookup.
                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                    ' The first lookup uses the folder saved in the row.
                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                    End If


                    ' The document folder is checked after the saved folder. When the file is in
                    ' both, cfPercorsoReale ends up as the document folder. A hit in either folder
                    ' alone marks the file as found.
                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                    End If

                    ' "Non trovato" marks a missing file and fails the overall result. The format
                    ' check runs only on files that were found.
                    If elemFiles.cfEsiste = False Then
                        esitoControlloFiles = False
                        elemFiles.cfCompatibilita = "Non trovato"
                    Else

                        ' With controllaFormatoImmagini False, every found file becomes "Ok" and
                        ' only missing files fail the check.
                        If controllaFormatoImmagini = True Then

                            ' mySizeFile is a fresh 0 by 0 Size handed to IsImageCompatible with
                            ' the two fixed values. Here only the Boolean result decides the
                            ' status.
                            Dim mySizeFile As Size = New Size(0, 0)

                            ' The format check uses cfPercorsoReale, the folder of the last
                            ' successful lookup. So it examines the copy in the document folder
                            ' when both folders hold the file.
                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non supportato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                        Else

                            elemFiles.cfCompatibilita = "Ok"

                        End If

                    End If

                    ' Every checked entry is added whatever its status, so missing and unsupported
                    ' files appear in ListaFiles next to the good ones.
                    ListaFiles.Add(elemFiles)

                End If

                ' elemFiles is not renewed for the zone entry. So cfPercorso and
                ' cfPercorsoCartellaDocs keep the cover's values, and so does cfPercorsoReale when
                ' the zone file is missing.
                elemFiles.cfTipo = "ZONE"
                ' Only the type, label, coding, description, file name and status are reset for
                ' the zone entry.
                elemFiles.cfTidoDescrizione = "Zone"
                elemFiles.cfCodificaElemento = ""
                elemFiles.cfDescrizioneElemento = ""

                ' immZoneFile is a column of the same cover row. The zone check therefore needs
                ' that row, but not a cover file name.
                elemFiles.cfFile = rowCopertine.immZoneFile
                elemFiles.cfCompatibilita = ""

                ' An empty immZoneFile adds no zone entry and does not fail the check.
                If elemFiles.cfFile <> "" Then

                    elemFiles.cfEsiste = False

                    ' immZoneFile holds a full path and is checked only as stored; the document
                    ' folder is not tried. Parts 0 and 2 of ScorporaFilePercorso are stored as
                    ' file name and folder only after the file is found.
                    strFileControllato = elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True

                        elemFiles.cfFile = ScorporaFilePercorso(rowCopertine.immZoneFile, 0)
                        elemFiles.cfPercorsoReale = ScorporaFilePercorso(rowCopertine.immZoneFile, 2)

                    End If

                    ' The status rules match the cover: a missing file is "Non trovato" and fails
                    ' the check, and a found file is format-checked only when asked.
                    If elemFiles.cfEsiste = False Then
                        esitoControlloFiles = False
                        elemFiles.cfCompatibilita = "Non trovato"
                    Else

                        If controllaFormatoImmagini = True Then

                            Dim mySizeFile As Size = New Size(0, 0)

                            ' Here cfPercorsoReale and cfFile both come from splitting
                            ' immZoneFile, and they are joined again with "\" for the format
                            ' check.
                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non supportato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                        Else

                            elemFiles.cfCompatibilita = "Ok"

                        End If

                    End If

                    ' This Add comes after the cover Add, so the zone entry follows the cover
                    ' entry whenever both are listed.
                    ListaFiles.Add(elemFiles)

                End If

            End If

            'Inserimento file della intestazione
            rowIntestazioni = DsTotaleSaveVF.Intestazioni.FindByintCodice("intestazione")

            ' A missing "intestazione" row adds no header entry and, unlike a missing file, does
            ' not make the check fail.
            If Not (rowIntestazioni Is Nothing) Then

                ' The header gets its own new instance, so no zone or cover value carries over.
                elemFiles = New StrControlloFiles
                elemFiles.cfTipo = "INT"
                elemFiles.cfTidoDescrizione = "Intestazione"
                elemFiles.cfCodificaElemento = ""
                elemFiles.cfDescrizioneElemento = ""

                ' intFile and intPercorso are stored apart, like the cover's name and folder.
                elemFiles.cfFile = rowIntestazioni.intFile
                elemFiles.cfPercorso = rowIntestazioni.intPercorso
                elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                ' Until a lookup succeeds, cfPercorsoReale shows the saved folder.
                elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                elemFiles.cfCompatibilita = ""

                ' An empty intFile lists no header entry.
                If elemFiles.cfFile <> "" Then

                    ' This is the same two-folder lookup as for the cover: the saved folder first,
                    ' then the document folder, with the later hit deciding cfPercorsoReale.
                    elemFiles.cfEsiste = False
                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                    End If

                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                    End If

                    ' A header that is in neither folder fails the whole check.
                    If elemFiles.cfEsiste = False Then
                        esitoControlloFiles = False
                        elemFiles.cfCompatibilita = "Non trovato"
                    Else

                        If controllaFormatoImmagini = True Then

                            Dim mySizeFile As Size = New Size(0, 0)

                            ' The format check opens the copy found last, joined from
                            ' cfPercorsoReale and cfFile.
                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non supportato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                        Else

                            elemFiles.cfCompatibilita = "Ok"

                        End If

                    End If

                    ' The header entry is added after any cover and zone entries.
                    ListaFiles.Add(elemFiles)

                End If

            End If

            'Inserimento pittogrammi
            For i = 0 To DsTotaleSaveVF.Pittogrammi.Count - 1

                ' Rows are read by position from 0 to Count - 1. With no pictogram rows the body
                ' never runs and nothing is added.
                rowpittogrammi = DsTotaleSaveVF.Pittogrammi(i)

                ' The Nothing test guards the typed row read before its fields are used.
                If Not (rowpittogrammi Is Nothing) Then

                    ' Each pictogram row gets its own new entry.
                    elemFiles = New StrControlloFiles
                    elemFiles.cfTipo = "PITT"
                    elemFiles.cfTidoDescrizione = "Pittogrammi"
                    elemFiles.cfCodificaElemento = ""
                    elemFiles.cfDescrizioneElemento = ""

                    ' ptlink holds one full path. ScorporaFilePercorso splits it into the name and
                    ' folder that the two lookups need.
                    elemFiles.cfFile = ScorporaFilePercorso(rowpittogrammi.ptlink, 0)
                    elemFiles.cfPercorso = ScorporaFilePercorso(rowpittogrammi.ptlink, 2)
                    ' The same document folder is used for every pictogram row.
                    elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                    elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                    elemFiles.cfCompatibilita = ""

                    ' Unlike cover and header, pictogram rows have no empty-name guard, so every
                    ' row is listed. The name and folder come from parts 0 and 2 of ptlink.
                    elemFiles.cfEsiste = False
                    ' Example: if the split gives folder "D:\Pitt" and name "p1.png", the first
                    ' lookup is "D:\Pitt\p1.png". The second uses "p1.png" under the document
                    ' folder.
                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                    End If

                    ' A hit here overrides the saved-folder hit for cfPercorsoReale.
                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then

                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                    End If

                    ' A pictogram missing from both folders fails the check, but later rows are
                    ' still examined and listed.
                    If elemFiles.cfEsiste = False Then
                        esitoControlloFiles = False
                        elemFiles.cfCompatibilita = "Non trovato"
                    Else

                        If controllaFormatoImmagini = True Then

                            Dim mySizeFile As Size = New Size(0, 0)

                            ' Pictograms are format-checked like the cover and header when
                            ' controllaFormatoImmagini is True.
                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non supportato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                        Else

                            elemFiles.cfCompatibilita = "Ok"

                        End If

                    End If

                    ' One entry is added per pictogram row, in table order.
                    ListaFiles.Add(elemFiles)

                End If

            Next

            'Inserimento file documenti allegati
            For i = 0 To DsTotaleSaveVF.DocumentiAllegati.Count - 1

                ' Attachments are walked by position just like the pictograms.
                rowddall = DsTotaleSaveVF.DocumentiAllegati(i)

                If Not (rowddall Is Nothing) Then

                    elemFiles = New StrControlloFiles
                    elemFiles.cfTipo = "DOA"
                    elemFiles.cfTidoDescrizione = "Documenti Allegati"
                    elemFiles.cfCodificaElemento = ""
                    elemFiles.cfDescrizioneElemento = ""

                    ' dalFile and dalPercorso are separate columns, so no split is needed.
                    elemFiles.cfFile = rowddall.dalFile
                    elemFiles.cfPercorso = rowddall.dalPercorso
                    elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                    ' Until a lookup succeeds, cfPercorsoReale shows the saved folder.
                    elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                    elemFiles.cfCompatibilita = ""

                    ' Attachment rows have no empty-name guard either, so every row is listed. A
                    ' found attachment is "Ok" whatever controllaFormatoImmagini says.
                    elemFiles.cfEsiste = False
                    ' This is the same two-folder lookup used for the other entries.
                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                    If FileEsiste(strFileControllato) Then
                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso
                    End If

                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile
                    If FileEsiste(strFileControllato) Then
                        elemFiles.cfEsiste = True
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs
                    End If

                    ' A missing attachment fails the overall check just as a missing image does.
                    If elemFiles.cfEsiste = False Then
                        esitoControlloFiles = False
                        elemFiles.cfCompatibilita = "Non trovato"
                    Else
                        elemFiles.cfCompatibilita = "Ok"
                    End If

                    ' Attachment entries are all added before any component-bound entry.
                    ListaFiles.Add(elemFiles)

                End If
            Next

            ' The five context values are cleared before the first walk over IndiceElementi.
            strCodificaRevisione = ""
            strDescrizioneRevisione = ""
            strCodificaComponente = ""
            strDescrizioneComponente = ""
            strCodiceComponente = ""

            strCodificaRevisione = ""
            strDescrizioneRevisione = ""
            strCodificaComponente = ""
            strDescrizioneComponente = ""
            strCodiceComponente = ""

            ' IndiceElementi is walked in order. The latest "REV" entry seen supplies the revision
            ' description for every "COM" entry after it. Before any "REV" entry, the description
            ' starts with " - ".
            For Each indiceElem In IndiceElementi

                'cerco l'elem rev
                If indiceElem.tipoElemento = "REV" Then
                    ' A "REV" entry changes only the revision values. The component values of the
                    ' previous "COM" stay set but are used only when the next "COM" arrives.
                    strCodificaRevisione = indiceElem.codificaElemento
                    strDescrizioneRevisione = indiceElem.descrizioneElemento
                End If

                'cerco il componente corrente
                If indiceElem.tipoElemento = "COM" Then

                    ' codiceComma becomes the comcodice value that the filters below match.
                    ' codificaElemento and descrizioneElemento only label the entries.
                    strCodificaComponente = indiceElem.codificaElemento
                    strDescrizioneComponente = indiceElem.descrizioneElemento
                    strCodiceComponente = indiceElem.codiceComma

                    'analisi rischi
                    strFilter = "comcodice = '" & strCodiceComponente & "'"
                    ' Takes only the current analysis images whose comcodice equals the
                    ' component's codiceComma. Deleted rows are left out by CurrentRows.
                    Dim ReadArFigurativoImmagini As New DataView(DsTotaleSaveVF.Tables("ArImmagini"), strFilter, "", DataViewRowState.CurrentRows)

                    ' One entry is added per matching analysis image. A component with no matching
                    ' row adds nothing here.
                    For i = 0 To ReadArFigurativoImmagini.Count - 1

                        ' Each analysis image gets a new instance.
                        elemFiles = New StrControlloFiles
                        elemFiles.cfTipo = "AR"
                        elemFiles.cfTidoDescrizione = "Analisi dei Rischi"
                        ' Example: under a "REV" described "Rev A" and a "COM" described "Motor",
                        ' the description becomes "Rev A - Motor".
                        elemFiles.cfCodificaElemento = strCodificaComponente
                        ' The revision description comes first, so entries read as revision then
                        ' component.
                        elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                        ' ariFile and ariPercorso are read late-bound from the view row and
                        ' converted to String because Option Strict is Off. Name and folder are
                        ' stored apart, so no split is needed.
                        elemFiles.cfFile = ReadArFigurativoImmagini(i)("ariFile")
                        elemFiles.cfPercorso = ReadArFigurativoImmagini(i)("ariPercorso")
                        elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                        ' Until a lookup succeeds, cfPercorsoReale shows the saved folder.
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                        ' cfEsiste is cleared before the lookups, so only this pass can set it.
                        elemFiles.cfEsiste = False
                        strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                        ' The first lookup uses the folder saved in the analysis row.
                        If FileEsiste(strFileControllato) Then

                            elemFiles.cfEsiste = True
                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                        End If

                        strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                        If FileEsiste(strFileControllato) Then

                            elemFiles.cfEsiste = True
                            elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                        End If

                        ' A missing analysis image fails the check, but the walk goes on to the
                        ' next image.
                        If elemFiles.cfEsiste = False Then
                            esitoControlloFiles = False
                            elemFiles.cfCompatibilita = "Non trovato"
                        Else

                            If controllaFormatoImmagini = True Then

                                Dim mySizeFile As Size = New Size(0, 0)

                                ' The format check uses the folder of the last hit.
                                If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                    esitoControlloFiles = False
                                    elemFiles.cfCompatibilita = "Non supportato"
                                Else
                                    elemFiles.cfCompatibilita = "Ok"
                                End If

                            Else

                                elemFiles.cfCompatibilita = "Ok"

                            End If

                        End If

                        ' The entry is added whatever its status.
                        ListaFiles.Add(elemFiles)

                    Next


                    ' The same comcodice filter is rebuilt and applied to ArCriticita, giving the
                    ' measure images and pictograms of this component.
                    strFilter = "comcodice = '" & strCodiceComponente & "'"
                    ' CurrentRows again leaves deleted rows out.
                    Dim readMisureRischio As New DataView(DsTotaleSaveVF.Tables("ArCriticita"), strFilter, "", DataViewRowState.CurrentRows)

                    ' Each measure row can add up to three image entries, in the order Rid1, Rid2,
                    ' Rid3, followed by one entry per pictogram line in arcPitt.
                    For i = 0 To readMisureRischio.Count - 1

                        ' A risk-measure image that is found is always marked "Ok". Its format is
                        ' not checked, even when controllaFormatoImmagini is True. An empty column
                        ' adds no entry.
                        If readMisureRischio(i)("arcRid1Imm") <> "" Then

                            ' These entries reuse elemFiles without New. Each one sets again every
                            ' field this method uses, including cfCompatibilita in both branches,
                            ' so nothing from the previous entry is reported.
                            elemFiles.cfTipo = "ARC"
                            ' The number in the label tells the three measure-image columns apart,
                            ' since all three share the type code "ARC".
                            elemFiles.cfTidoDescrizione = "An. crit. - Mis. Rischi 1"
                            elemFiles.cfCodificaElemento = strCodificaComponente
                            elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                            ' arcRid1Imm holds one full path, so it is split into name and folder
                            ' before the two-folder lookup. The analysis and technical-file images
                            ' instead keep name and folder in separate columns.
                            elemFiles.cfFile = ScorporaFilePercorso(readMisureRischio(i)("arcRid1Imm"), 0)
                            elemFiles.cfPercorso = ScorporaFilePercorso(readMisureRischio(i)("arcRid1Imm"), 2)
                            elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                            ' Until a lookup succeeds, cfPercorsoReale shows the folder taken from
                            ' the split path.
                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            elemFiles.cfEsiste = False
                            strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                            ' The first lookup uses the folder from the stored path, and the
                            ' second uses the document folder.
                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            End If

                            strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                            End If

                            ' A missing measure image fails the check. A found one is "Ok" without
                            ' any format check.
                            If elemFiles.cfEsiste = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non trovato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                            ' The entry is added whatever its status.
                            ListaFiles.Add(elemFiles)

                        End If

                        If readMisureRischio(i)("arcRid2Imm") <> "" Then

                            ' These are the same steps as for the first measure image, but they
                            ' read arcRid2Imm.
                            elemFiles.cfTipo = "ARC"
                            elemFiles.cfTidoDescrizione = "An. crit. - Mis. Rischi 2"
                            elemFiles.cfCodificaElemento = strCodificaComponente
                            elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                            ' The second path is split the same way into name and folder.
                            elemFiles.cfFile = ScorporaFilePercorso(readMisureRischio(i)("arcRid2Imm"), 0)
                            elemFiles.cfPercorso = ScorporaFilePercorso(readMisureRischio(i)("arcRid2Imm"), 2)
                            elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            elemFiles.cfEsiste = False
                            strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            End If

                            strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                            End If

                            ' The status rule is the same as for the first image: found means "Ok"
                            ' and missing means failure.
                            If elemFiles.cfEsiste = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non trovato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                            ' The second measure image is added after the first.
                            ListaFiles.Add(elemFiles)

                        End If

                        If readMisureRischio(i)("arcRid3Imm") <> "" Then

                            ' These are the same steps again for arcRid3Imm, the last of the three
                            ' image columns.
                            elemFiles.cfTipo = "ARC"
                            elemFiles.cfTidoDescrizione = "An. crit. - Mis. Rischi 3"
                            elemFiles.cfCodificaElemento = strCodificaComponente
                            elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                            ' The third path is split into name and folder before the lookups.
                            elemFiles.cfFile = ScorporaFilePercorso(readMisureRischio(i)("arcRid3Imm"), 0)
                            elemFiles.cfPercorso = ScorporaFilePercorso(readMisureRischio(i)("arcRid3Imm"), 2)
                            elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            elemFiles.cfEsiste = False
                            strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                            End If

                            strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                            If FileEsiste(strFileControllato) Then

                                elemFiles.cfEsiste = True
                                elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                            End If

                            ' The third image follows the same status rule.
                            If elemFiles.cfEsiste = False Then
                                esitoControlloFiles = False
                                elemFiles.cfCompatibilita = "Non trovato"
                            Else
                                elemFiles.cfCompatibilita = "Ok"
                            End If

                            ' This Add is the last image entry of the measure row before its
                            ' pictograms.
                            ListaFiles.Add(elemFiles)

                        End If

                        ' arcPitt holds one entry per line, each a code and a path around '#'.
                        ' Only the path part, tpstr3, is looked up and, when asked,
                        ' format-checked.
                        If readMisureRischio(i)("arcPitt") <> "" Then

                            '_____________________________________________
                            'controllo pittogrammi
                            Dim elemniArcPit As String
                            ' i1 is the position of '#' in the current line. tpstr2 holds the
                            ' line, tpstr1 the code part and tpstr3 the path part.
                            Dim i1 As Integer
                            Dim tpstr1 As String
                            Dim tpstr2 As String
                            Dim tpstr3 As String

                            ' This is the whole arcPitt text of the current measure row. It is not
                            ' changed, because tpstr4 below is assigned from it and shortened
                            ' instead.
                            elemniArcPit = readMisureRischio(i)("arcPitt")

                            ' iRetVal is the 1-based position of the next vbCr, or 0 when none is
                            ' left. It decides between the single-line block and the loop.
                            Dim iRetVal As Integer

                            ' Example: in "A" & vbCrLf & "B", InStr gives 2.
                            iRetVal = InStr(elemniArcPit, vbCr)

                            ' Text with no vbCr is a single entry and is handled here. iRetVal
                            ' stays 0, so the Do While below does not run. Text that has line
                            ' breaks skips this block and is split by the loop instead.
                            If iRetVal = 0 And elemniArcPit <> "" Then

                                ' With no line break, the whole text is the one line.
                                tpstr2 = elemniArcPit

                                If tpstr2 <> "" Then
                                    i1 = InStr(tpstr2, "#")
                                    ' The code ends two characters before '#' and the path starts
                                    ' two after it, so '#' is expected with one separator
                                    ' character on each side. Example: "P1 # C:\img\a.png" gives
                                    ' i1 = 4, a code of "P1" and a path of "C:\img\a.png". A line
                                    ' with no '#' gives i1 = 0, so Mid gets a negative length and
                                    ' throws. The Catch then ends the whole check with the list
                                    ' only partly built.
                                    tpstr1 = Mid(tpstr2, 1, i1 - 2)
                                    ' Passing Len(tpstr2) as the length takes everything from i1 +
                                    ' 2 to the end, because Mid stops at the end of the string.
                                    tpstr3 = Mid(tpstr2, i1 + 2, Len(tpstr2))

                                    ' Pictogram entries share the "ARC" code with the measure
                                    ' images and differ from them only by label.
                                    elemFiles.cfTipo = "ARC"
                                    elemFiles.cfTidoDescrizione = "An. crit. - Pitt."
                                    elemFiles.cfCodificaElemento = strCodificaComponente
                                    elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                                    ' The path part is split into name and folder, as the
                                    ' measure-image paths are.
                                    elemFiles.cfFile = ScorporaFilePercorso(tpstr3, 0)
                                    elemFiles.cfPercorso = ScorporaFilePercorso(tpstr3, 2)
                                    elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                                    elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                    ' cfEsiste is cleared so that only the two lookups below can
                                    ' set it.
                                    elemFiles.cfEsiste = False
                                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                                    If FileEsiste(strFileControllato) Then

                                        elemFiles.cfEsiste = True
                                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                    End If

                                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                                    If FileEsiste(strFileControllato) Then

                                        elemFiles.cfEsiste = True
                                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                                    End If

                                    If elemFiles.cfEsiste = False Then
                                        esitoControlloFiles = False
                                        elemFiles.cfCompatibilita = "Non trovato"
                                    Else

                                        ' Unlike the measure images, pictograms found in either
                                        ' folder are format-checked when controllaFormatoImmagini
                                        ' is True.
                                        If controllaFormatoImmagini = True Then

                                            Dim mySizeFile As Size = New Size(0, 0)

                                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                                esitoControlloFiles = False
                                                elemFiles.cfCompatibilita = "Non supportato"
                                            Else
                                                elemFiles.cfCompatibilita = "Ok"
                                            End If

                                        Else

                                            elemFiles.cfCompatibilita = "Ok"

                                        End If

                                    End If

                                    ' One entry is added for the single pictogram line.
                                    ListaFiles.Add(elemFiles)

                                End If

                            End If


                            ' tpstr4 holds the part of arcPitt that is not yet split into lines.
                            Dim tpstr4 As String
                            Dim tpstr5 As String

                            tpstr5 = ""

                            ' The loop starts from the full text, using the iRetVal already found
                            ' above.
                            tpstr4 = elemniArcPit

                            ' iRetVal is converted to Boolean, so any nonzero position keeps the
                            ' loop running and 0 ends it.
                            Do While iRetVal

                                ' A line is characters 1 to iRetVal - 2, and the rest restarts at
                                ' iRetVal + 2. This drops the character just before vbCr and the
                                ' one just after it, which is the vbLf of a CrLf break. Example: a
                                ' vbCr at position 12 gives a 10-character line and a rest
                                ' starting at position 14. A vbCr at position 1 gives a length of
                                ' -1, which makes Mid throw.
                                tpstr2 = Mid(tpstr4, 1, iRetVal - 2)
                                tpstr4 = Mid(tpstr4, iRetVal + 2, Len(tpstr4))

                                ' A line that comes out empty, such as one between two breaks in a
                                ' row, adds no entry.
                                If tpstr2 <> "" Then

                                    ' Each line is parsed with the same '#' rule as the
                                    ' single-line case.
                                    i1 = InStr(tpstr2, "#")
                                    tpstr1 = Mid(tpstr2, 1, i1 - 2)
                                    tpstr3 = Mid(tpstr2, i1 + 2, Len(tpstr2))

                                    elemFiles.cfTipo = "ARC"
                                    elemFiles.cfTidoDescrizione = "An. crit. - Pitt."
                                    elemFiles.cfCodificaElemento = strCodificaComponente
                                    elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                                    ' The path part of the line is split into name and folder for
                                    ' the lookups.
                                    elemFiles.cfFile = ScorporaFilePercorso(tpstr3, 0)
                                    elemFiles.cfPercorso = ScorporaFilePercorso(tpstr3, 2)
                                    elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                                    elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                    elemFiles.cfEsiste = False
                                    strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                                    If FileEsiste(strFileControllato) Then

                                        elemFiles.cfEsiste = True
                                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                    End If

                                    strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                                    If FileEsiste(strFileControllato) Then

                                        elemFiles.cfEsiste = True
                                        elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                                    End If

                                    ' A missing pictogram fails the check while the remaining
                                    ' lines are still processed.
                                    If elemFiles.cfEsiste = False Then
                                        esitoControlloFiles = False
                                        elemFiles.cfCompatibilita = "Non trovato"
                                    Else

                                        If controllaFormatoImmagini = True Then

                                            Dim mySizeFile As Size = New Size(0, 0)

                                            ' The format check runs on the copy found last.
                                            If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                                esitoControlloFiles = False
                                                elemFiles.cfCompatibilita = "Non supportato"
                                            Else
                                                elemFiles.cfCompatibilita = "Ok"
                                            End If

                                        Else

                                            elemFiles.cfCompatibilita = "Ok"

                                        End If

                                    End If

                                    ' One entry is added per non-empty line, in text order.
                                    ListaFiles.Add(elemFiles)

                                End If

                                ' The next vbCr is searched in the shortened tail, so positions
                                ' count from 1 again on each pass.
                                iRetVal = InStr(tpstr4, vbCr)

                                ' When no vbCr remains, the tail is the last line and is handled
                                ' here. iRetVal is then 0 and the loop ends. Text that ends in a
                                ' line break leaves an empty tail, which adds nothing.
                                If iRetVal = 0 And tpstr4 <> "" Then

                                    ' The tail left after the last break becomes the final line.
                                    tpstr2 = tpstr4

                                    If tpstr2 <> "" Then
                                        ' The final line is parsed like the others.
                                        i1 = InStr(tpstr2, "#")
                                        tpstr1 = Mid(tpstr2, 1, i1 - 2)
                                        tpstr3 = Mid(tpstr2, i1 + 2, Len(tpstr2))

                                        elemFiles.cfTipo = "ARC"
                                        elemFiles.cfTidoDescrizione = "An. crit. - Pitt."
                                        elemFiles.cfCodificaElemento = strCodificaComponente
                                        elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                                        elemFiles.cfFile = ScorporaFilePercorso(tpstr3, 0)
                                        elemFiles.cfPercorso = ScorporaFilePercorso(tpstr3, 2)
                                        elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                        elemFiles.cfEsiste = False
                                        strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                                        ' The first lookup uses the folder taken from the line's
                                        ' path.
                                        If FileEsiste(strFileControllato) Then

                                            elemFiles.cfEsiste = True
                                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                                        End If

                                        strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                                        If FileEsiste(strFileControllato) Then

                                            elemFiles.cfEsiste = True
                                            elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                                        End If

                                        If elemFiles.cfEsiste = False Then
                                            esitoControlloFiles = False
                                            elemFiles.cfCompatibilita = "Non trovato"
                                        Else

                                            If controllaFormatoImmagini = True Then

                                                Dim mySizeFile As Size = New Size(0, 0)

                                                ' The format check is applied to the last line too,
                                                ' when asked.
                                                If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                                    esitoControlloFiles = False
                                                    elemFiles.cfCompatibilita = "Non supportato"
                                                Else
                                                    elemFiles.cfCompatibilita = "Ok"
                                                End If

                                            Else

                                                elemFiles.cfCompatibilita = "Ok"

                                            End If

                                        End If

                                        ' The final line's entry is added before the loop ends.
                                        ListaFiles.Add(elemFiles)

                                    End If

                                End If
                            Loop
                        End If
                    Next

                End If

            Next

            '_________________
            strCodificaRevisione = ""
            strDescrizioneRevisione = ""
            strCodificaComponente = ""
            strDescrizioneComponente = ""
            strCodiceComponente = ""

            ' This is a second walk over the same index, so all technical-file entries follow all
            ' risk-analysis entries in ListaFiles. The revision and component values are reset
            ' first so nothing carries over from the first walk.
            For Each indiceElem In IndiceElementi

                'cerco l'elem rev
                If indiceElem.tipoElemento = "REV" Then
                    ' As in the first walk, a "REV" entry sets the revision description that
                    ' prefixes the later technical-file entries.
                    strCodificaRevisione = indiceElem.codificaElemento
                    strDescrizioneRevisione = indiceElem.descrizioneElemento
                End If

                'cerco il componente corrente
                If indiceElem.tipoElemento = "COM" Then

                    ' A "COM" entry replaces the component context for the technical-file images
                    ' that follow.
                    strCodificaComponente = indiceElem.codificaElemento
                    strDescrizioneComponente = indiceElem.descrizioneElemento
                    ' codiceComma is again the key matched against comcodice.
                    strCodiceComponente = indiceElem.codiceComma

                    'fascicolo tecnico comp
                    strFilter = "comcodice = '" & strCodiceComponente & "'"
                    ' Same filter as for the analysis images, applied to FtImmagini. A component
                    ' with no rows adds nothing.
                    Dim readFTImmagini As New DataView(DsTotaleSaveVF.Tables("FtImmagini"), strFilter, "", DataViewRowState.CurrentRows)

                    ' One entry is added per matching FtImmagini row.
                    For i = 0 To readFTImmagini.Count - 1

                        ' Each technical-file image gets a new instance.
                        elemFiles = New StrControlloFiles
                        elemFiles.cfTipo = "FT"
                        elemFiles.cfTidoDescrizione = "Facicolo Tecnico"
                        elemFiles.cfCodificaElemento = strCodificaComponente
                        elemFiles.cfDescrizioneElemento = strDescrizioneRevisione & " - " & strDescrizioneComponente

                        ' ftiFile and ftiPercorso are separate columns, read late-bound and
                        ' converted to String.
                        elemFiles.cfFile = readFTImmagini(i)("ftiFile")
                        elemFiles.cfPercorso = readFTImmagini(i)("ftiPercorso")
                        elemFiles.cfPercorsoCartellaDocs = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                        ' Until a lookup succeeds, cfPercorsoReale shows the saved folder.
                        elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                        ' cfEsiste is cleared so that only the lookups below can set it.
                        elemFiles.cfEsiste = False
                        strFileControllato = elemFiles.cfPercorso & "\" & elemFiles.cfFile

                        If FileEsiste(strFileControllato) Then

                            elemFiles.cfEsiste = True
                            elemFiles.cfPercorsoReale = elemFiles.cfPercorso

                        End If

                        strFileControllato = elemFiles.cfPercorsoCartellaDocs & "\" & elemFiles.cfFile

                        If FileEsiste(strFileControllato) Then

                            elemFiles.cfEsiste = True
                            elemFiles.cfPercorsoReale = elemFiles.cfPercorsoCartellaDocs

                        End If

                        ' A missing technical-file image fails the check.
                        If elemFiles.cfEsiste = False Then
                            esitoControlloFiles = False
                            elemFiles.cfCompatibilita = "Non trovato"
                        Else

                            If controllaFormatoImmagini = True Then

                                Dim mySizeFile As Size = New Size(0, 0)

                                ' When asked, the found copy is format-checked.
                                If IsImageCompatible(100, 100, elemFiles.cfPercorsoReale & "\" & elemFiles.cfFile, mySizeFile) = False Then
                                    esitoControlloFiles = False
                                    elemFiles.cfCompatibilita = "Non supportato"
                                Else
                                    elemFiles.cfCompatibilita = "Ok"
                                End If

                            Else

                                elemFiles.cfCompatibilita = "Ok"

                            End If

                        End If

                        ' Technical-file entries are the last ones added to ListaFiles.
                        ListaFiles.Add(elemFiles)

                    Next

                End If
            Next

        Catch ex As Exception

            ' Any exception stops the check here, whether it comes from a Fill, an unset shared
            ' object or a malformed pictogram line. ListaFiles keeps whatever was added before the
            ' failure.
            esitoControlloFiles = False

        End Try

    End Sub

    ''' <summary>
    ''' Returns False instead of throwing. File.Exists already gives False for empty, invalid or
    ''' unreadable paths, and the Try turns any other exception into False as well.
    ''' </summary>
    Private Shared Function FileEsiste(ByVal file1 As String) As Boolean

        ' retVal starts False, so only a successful File.Exists sets it True.
        Dim retVal As Boolean = False

        Try

            ' File.Exists returns False for a path that names a directory, so such a path counts
            ' as missing.
            If System.IO.File.Exists(file1) Then
                retVal = True
            End If

        Catch ex As Exception
            retVal = False
        End Try

        ' Callers use the result only as a found or not-found flag.
        Return retVal

    End Function

#End Region

#Region "Funzioni generiche"

    ''' <summary>
    ''' Rebuilds TabellaCodificaXML from scratch on each call with the five predefined XML entities.
    ''' They are added in the order "&amp;", "&lt;", "&gt;", quote, apostrophe ("&amp;" first, so the
    ''' entities written for the others are not coded again), and strTemp is left
    ''' empty in every entry.
    ''' </summary>
    Public Shared Sub CreaTabellaCodificaXML()

        ' itemTb is filled again for each of the five entries before it is added.
        Dim itemTb As StrCodificaXML

        Try

            'preparazione tabella codifica xml
            TabellaCodificaXML = New ArrayList()

            ' Each entry pairs strInput, the character to replace, with strOutput, the entity that
            ' replaces it.
            itemTb = New StrCodificaXML
            itemTb.strInput = "&"
            itemTb.strTemp = ""
            itemTb.strOutput = "&amp;"
            TabellaCodificaXML.Add(itemTb)

            itemTb = New StrCodificaXML
            itemTb.strInput = "<"
            itemTb.strTemp = ""
            itemTb.strOutput = "&lt;"
            TabellaCodificaXML.Add(itemTb)

            itemTb = New StrCodificaXML
            itemTb.strInput = ">"
            itemTb.strTemp = ""
            itemTb.strOutput = "&gt;"
            TabellaCodificaXML.Add(itemTb)

            itemTb = New StrCodificaXML
            ' In VB, """" is a one-character string holding a double quote.
            itemTb.strInput = """"
            itemTb.strTemp = ""
            itemTb.strOutput = "&quot;"
            TabellaCodificaXML.Add(itemTb)

            itemTb = New StrCodificaXML
            ' The apostrophe entry is added last.
            itemTb.strInput = "'"
            itemTb.strTemp = ""
            itemTb.strOutput = "&apos;"
            ' The empty Catch below reports no failure. TabellaCodificaXML keeps whatever entries
            ' were added before an exception.
            TabellaCodificaXML.Add(itemTb)

        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
