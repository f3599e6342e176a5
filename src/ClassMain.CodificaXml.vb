Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Xml.Serialization
Imports System.Security.Cryptography


Partial Public Class ClassMain

#Region "Dichiarazioni Variabili Globali e Strutture Variabili Globali"

    'Impostazione delle preimpostazioni e/o parametri della applicazione

    'Impostazioni della registrazione della versione applicazione

    'Variabile struttura dichiarata ad uso globale per inserimento dati temporanei

    'Definizione array per la codifica xml

#End Region

#Region "Pubbliche"

#Region "Codifica e Trasformazione Rtf in Xml"

    ''' <summary>
    ''' Runs the text through TabellaCodificaXML in two passes so that output written for one entry
    ''' cannot be matched again by a later entry. In the first pass, entries with an empty strTemp
    ''' go straight to strOutput, and the others are parked under their strTemp placeholder. The
    ''' second pass turns each placeholder into its strOutput. Entries apply in table order, so
    ''' moving an entry changes the result. Any exception returns an empty string, so callers cannot
    ''' tell a failure from empty input.
    ''' </summary>
    Public Shared Function CodificaXML(ByVal inputString As String) As String
        Dim strRitorno As String = inputString
        Dim C As StrCodificaXML
        Dim C2 As StrCodificaXML
        Dim cont As Integer = 0

        Try

            ' An entry with no placeholder is replaced at once. Any later entry whose strInput
            ' occurs inside that strOutput will rewrite part of it, which is why such entries need
            ' a strTemp.
            For cont = 0 To TabellaCodificaXML.Count - 1

                C = CType(TabellaCodificaXML(cont), StrCodificaXML)

                If C.strTemp = "" Then
                    strRitorno = strRitorno.Replace(C.strInput, C.strOutput)
                Else
                    strRitorno = strRitorno.Replace(C.strInput, C.strTemp)
                End If

            Next

            ' This pass only resolves placeholders. It relies on each strTemp not occurring in the
            ' original text, or that text would be rewritten too.
            For cont = 0 To TabellaCodificaXML.Count - 1

                C2 = CType(TabellaCodificaXML(cont), StrCodificaXML)
                If C2.strTemp <> "" Then
                    strRitorno = strRitorno.Replace(C2.strTemp, C2.strOutput)
                End If

            Next

        Catch ex As Exception
            ' A Nothing input reaches here through the Replace call on a null string, provided the
            ' table has at least one entry. With an empty table, the input comes back unchanged.
            strRitorno = ""
        End Try

        Return strRitorno
    End Function

    ''' <summary>
    ''' Encodes the text with CodificaXML, then turns each Environment.NewLine into a close of the
    ''' current WordprocessingML text, run and paragraph followed by the opening of a new paragraph.
    ''' Only the breaks are emitted, so the caller must wrap the result in the first opening and the
    ''' last closing tags. Empty or Nothing input gives "", because VB treats Nothing as equal to
    ''' "".
    ''' </summary>
    Public Shared Function ParagrafoXML(ByVal inputString As String) As String
        Dim tempString As String = ""
        Dim encodeString As String

        Try

            If inputString <> "" Then

                Dim appoggio As String

                encodeString = CodificaXML(inputString)

                appoggio = Environment.NewLine
                ' Example: "A" & NewLine & "B" becomes "A</w:t></w:r></w:p><w:p><w:r><w:t>B". A
                ' bare line feed that is not the full NewLine sequence stays inside the text.
                tempString = Replace(encodeString, appoggio, "</w:t></w:r></w:p><w:p><w:r><w:t>")

            End If

        Catch ex As Exception
            tempString = ""
        End Try

        Return tempString

    End Function


    ''' <summary>
    ''' Same split as ParagrafoXML, but each new paragraph carries justification "both" in its
    ''' paragraph properties. The first paragraph gets whatever properties the caller's opening tags
    ''' give it.
    ''' </summary>
    Public Shared Function ParagrafoXMLGiustificato(ByVal inputString As String) As String
        Dim tempString As String = ""
        Dim encodeString As String

        Try

            If inputString <> "" Then

                Dim appoggio As String

                encodeString = CodificaXML(inputString)

                appoggio = Environment.NewLine

                ' The w:pPr block must come before w:r inside w:p, which is the order the schema
                ' expects for paragraph properties.
                tempString = Replace(encodeString, appoggio, "</w:t></w:r></w:p><w:p><w:pPr><w:jc w:val=""both""/></w:pPr><w:r><w:t>")

            End If

        Catch ex As Exception
            tempString = ""
        End Try

        Return tempString

    End Function


    ''' <summary>
    ''' Same split as ParagrafoXML, but each new run carries a font size of 16 half-points, i.e. 8
    ''' pt, for both normal and complex-script text. The first segment's size is set by the caller's
    ''' opening tags.
    ''' </summary>
    Public Shared Function ParagrafoXMLOtto(ByVal inputString As String) As String
        Dim tempString As String = ""
        Dim encodeString As String

        Try

            If inputString <> "" Then

                Dim appoggio As String

                encodeString = CodificaXML(inputString)

                appoggio = Environment.NewLine
                tempString = Replace(encodeString, appoggio, "</w:t></w:r></w:p><w:p><w:r><w:rPr><w:sz w:val=""16""/><w:sz-cs w:val=""16""/></w:rPr><w:t>")

            End If

        Catch ex As Exception
            tempString = ""
        End Try

        Return tempString

    End Function


    ''' <summary>
    ''' Combines the justified paragraph of ParagrafoXMLGiustificato with the 8 pt run properties of
    ''' ParagrafoXMLOtto for every paragraph after a line break.
    ''' </summary>
    Public Shared Function ParagrafoXMLGiustificatoOtto(ByVal inputString As String) As String
        Dim tempString As String = ""
        Dim encodeString As String

        Try

            If inputString <> "" Then

                Dim appoggio As String

                encodeString = CodificaXML(inputString)

                appoggio = Environment.NewLine

                ' Paragraph properties (w:pPr) sit before the run, and run properties (w:rPr) sit
                ' before w:t, matching the nesting used by the two simpler variants.
                tempString = Replace(encodeString, appoggio, "</w:t></w:r></w:p><w:p><w:pPr><w:jc w:val=""both""/></w:pPr><w:r><w:rPr><w:sz w:val=""16""/><w:sz-cs w:val=""16""/></w:rPr><w:t>")

            End If

        Catch ex As Exception
            tempString = ""
        End Try

        Return tempString

    End Function


    ''' <summary>
    ''' Builds the paragraph text as ParagrafoXML does and then appends an inline VML picture of
    ''' fileImmagine sized by GetFitImageDimension. Text and image are independent: either argument
    ''' may be empty. risultatoElabImmagine is written only when the image is missing or rejected
    ''' and is never cleared on success, so the caller should reset it before the call. An exception
    ''' discards both text and image and returns "".
    ''' </summary>
    Public Shared Function ImmagineXML(ByVal inputString As String, ByVal fileImmagine As String, ByVal AltezzaMax As Integer, ByVal LarghezzaMax As Integer, ByVal allineamento As String, ByRef risultatoElabImmagine As String) As String
        Dim strRitorno As String = ""
        Dim appoggio As String
        Dim imgDim As System.Drawing.Size

        Try

            If inputString <> "" Then

                strRitorno = CodificaXML(inputString)

                appoggio = Environment.NewLine
                strRitorno = Replace(strRitorno, appoggio, "</w:t></w:r></w:p><w:p><w:r><w:t>")

            End If

            If fileImmagine <> "" Then
                If FileEsiste(fileImmagine) Then

                    ' When text precedes the image, 15 units of the allowed height are kept for
                    ' the text line. This happens only if the reduced height would still exceed
                    ' 15.
                    If strRitorno <> "" Then
                        ' Example: AltezzaMax 100 becomes 85. AltezzaMax 30 stays 30, because 30 -
                        ' 15 = 15 is not greater than 15.
                        If AltezzaMax - 15 > 15 Then
                            AltezzaMax = AltezzaMax - 15
                        End If
                    End If

                    imgDim = New System.Drawing.Size(0, 0)
                    ' The width and height written into the shape style come from imgDim after
                    ' this call. imgDim starts at 0x0 so it has a defined value before the call.
                    If GetFitImageDimension(LarghezzaMax, AltezzaMax, fileImmagine, imgDim) = True Then

                        If strRitorno <> "" Then
                            ' A break run separates the image from the text above it. It is only
                            ' added when there is text, so a lone image starts the output
                            ' directly.
                            strRitorno &= "<w:r><w:br/></w:r>"
                        End If
                        strRitorno &= "<w:r><w:pict>"
                        strRitorno &= "<v:shape style=""width:" & imgDim.Width.ToString & ";height:" & imgDim.Height.ToString & """>"
                        ' The file path is placed inside an XML attribute, so it goes through the
                        ' same table encoding as the text.
                        strRitorno &= "<v:imagedata src=""" & CodificaXML(fileImmagine) & """/>"
                        strRitorno &= "</v:shape>"
                        strRitorno &= "</w:pict></w:r>"

                    Else
                        ' The text part is still returned when the image is rejected, so callers
                        ' must check risultatoElabImmagine to notice the missing picture.
                        risultatoElabImmagine = fileImmagine & " Immagine non supportata"
                    End If

                Else
                    risultatoElabImmagine = fileImmagine & " non trovato"
                End If
            End If

        Catch ex As Exception
            strRitorno = ""
        End Try

        Return strRitorno

    End Function

#End Region

#Region "Pulizia Stringa Rtf in Xml"

    ''' <summary>
    ''' Strips line breaks from an already built XML string and then, for the exact lowercase keys
    ''' "arial" or "times", switches the quoted font names to that family. Any other fontStampa
    ''' leaves the fonts untouched. Empty input is returned as is, and an exception returns "".
    ''' </summary>
    Public Shared Function PuliziaImpostazioneXML(ByVal inputString As String, ByVal fontStampa As String) As String
        Dim strRitorno As String = inputString
        Dim appoggio As String
        Dim cont As Integer

        Try
            If inputString <> "" Then

                appoggio = Environment.NewLine

                ' Repeated passes are needed because removing one NewLine can join the pieces of
                ' another. For example, CR CR LF LF loses its middle CR LF on the first pass,
                ' leaving CR LF for the second. Twenty passes cover that much nesting.
                For cont = 1 To 20
                    strRitorno = Replace(strRitorno, appoggio, "")
                Next

                Select Case fontStampa
                    Case "arial"
                        strRitorno = SostituzioneFontFamily(strRitorno, "Arial")
                    Case "times"
                        strRitorno = SostituzioneFontFamily(strRitorno, "Times New Roman")
                End Select

            End If

        Catch ex As Exception
            strRitorno = ""
        End Try

        Return strRitorno
    End Function

    ''' <summary>
    ''' Replaces only the quoted forms "Times New Roman" and "Arial", so unquoted occurrences in
    ''' running text stay untouched. Because both names map to tipofont, the order of the two
    ''' replacements does not affect the result. An empty tipofont returns the input unchanged.
    ''' </summary>
    Public Shared Function SostituzioneFontFamily(ByVal inputString As String, ByVal tipofont As String) As String
        Dim strRitorno As String = inputString

        Try
            If tipofont <> "" Then
                strRitorno = strRitorno.Replace("""Times New Roman""", """" & tipofont & """")
                strRitorno = strRitorno.Replace("""Arial""", """" & tipofont & """")
            End If

        Catch ex As Exception
            strRitorno = ""
        End Try
        Return strRitorno
    End Function

#End Region

#Region "Funzioni Abbinate alla Chiave Hardware"

    ''' <summary>
    ''' Fills AppRegistrazione from the stored user name and serial and from a hardware string
    ''' derived from the physical media and BIOS serials, then validates the three with ReadSw. On
    ''' success, the mode becomes "Registrato" and the type "F". On failure, only the licence text
    ''' changes, and regModalita keeps its previous value. Any exception, including GetSerialInfo
    ''' values shorter than two characters (Mid with a negative length throws), resets the serial
    ''' fields to the demo state.
    ''' </summary>
    Public Shared Sub ImpostazioniRegistrazioneSoftware()
        Dim Ver As String
        Dim vers As String
        Dim UserName, UserSn As String

        Try

            UserName = GetHKCULMKey("RegUser")
            UserSn = GetHKCULMKey("RegSerial")
            ' Each serial loses its last two characters, and the two results are joined with "-".
            ' GetSerialInfo is called twice per source, so both calls must return the same value
            ' for the length to match.
            vers = Mid(GetSerialInfo("PhysicalMedia"), 1, Len(GetSerialInfo("PhysicalMedia")) - 2) & "-" & Mid(GetSerialInfo("BIOS"), 1, Len(GetSerialInfo("BIOS")) - 2)
            Ver = ""
            For Index As Integer = 1 To Len(vers)
                Dim tmp As String = Mid(vers, Index, 1)
                ' The range test follows the file's Option Compare setting. Under binary ordering
                ' it keeps digits, uppercase letters and the symbols between them and drops
                ' lowercase letters and spaces. The hyphen lies outside that range, so it needs
                ' its own test.
                If tmp >= "0" And tmp <= "Z" Then Ver &= tmp 'if valid char:
                If tmp = "-" Then Ver &= tmp
            Next Index
            vers = Ver
            AppRegistrazione.regUtenteCodiceSeriale = UserName
            AppRegistrazione.regCodiceSeriale = UserSn
            AppRegistrazione.regSerialeHW = vers

            Dim RS As ReadSw
            Dim re As Boolean
            ' The hardware string gets a fixed prefix before validation. The serial the user holds
            ' must have been produced for exactly this combined value, so changing the prefix or
            ' the filtering above invalidates existing serials.
            RS = New ReadSw(UserName, "DSVF505F" + vers, UserSn)
            re = RS.VerifySN

            If re = True Then
                AppRegistrazione.regUtenteLicenza = UserName
                AppRegistrazione.regModalita = "Registrato"
                AppRegistrazione.regTipologia = "F" 'Società di Ingegneria
            Else
                AppRegistrazione.regUtenteLicenza = "Versione Demo PER NO HW KEY"
            End If

        Catch ex As Exception
            AppRegistrazione.regUtenteLicenza = "Versione Demo"
            AppRegistrazione.regUtenteCodiceSeriale = ""
            AppRegistrazione.regCodiceSeriale = ""
            AppRegistrazione.regTipologia = "F" 'Società di Ingegneria
        End Try

    End Sub

    ''' <summary>
    ''' Checks the user serial and serial stored by ImpostazioniRegistrazioneSoftware against RegSw,
    ''' so that method must run first. The major and minor version numbers are passed as two-digit
    ''' strings from AssegnaDueCifre. Any exception yields False.
    ''' </summary>
    Public Shared Function VerificaRegistrazioneSoftware() As Boolean
        Dim boolRitorno As Boolean = False
        Dim serialeutente As String
        Dim serialeSw As String

        Try

            serialeutente = AppRegistrazione.regUtenteCodiceSeriale
            serialeSw = AppRegistrazione.regCodiceSeriale

            Dim metodi As New RegSw.RegSw

            boolRitorno = metodi.IsSoftwareRegistered(serialeutente, serialeSw, _
                    AppPreImpostazioni.nomeSoftwareChiaveHardware, _
                    AssegnaDueCifre(AppPreImpostazioni.versioneMaggioreChiaveHardware), _
                    AssegnaDueCifre(AppPreImpostazioni.versioneMinoreChiaveHardware), True)

        Catch ex As Exception
            boolRitorno = False
        End Try

        Return boolRitorno
    End Function

    ''' <summary>
    ''' Validates an arbitrary user, serial and hardware-derived value with ReadSw without touching
    ''' AppRegistrazione. The constructor takes them in the same order as in
    ''' ImpostazioniRegistrazioneSoftware: user, hardware value, user serial. An exception counts as
    ''' not valid.
    ''' </summary>
    Public Shared Function VerificaSerialeCorretto(ByVal utente As String, ByVal seriale As String, ByVal serialehash As String) As Boolean
        Dim RS As ReadSw
        Dim bol_SerialeCorretto As Boolean = False

        Try
            RS = New ReadSw(utente, serialehash, seriale) 'Nome, serial number, user sn
            bol_SerialeCorretto = RS.VerifySN

        Catch ex As Exception
            bol_SerialeCorretto = False
        End Try

        Return bol_SerialeCorretto
    End Function

    ''' <summary>
    ''' The result is True on every path that completes. It stays False only if reading regModalita
    ''' throws before the assignments.
    ''' </summary>
    Public Shared Function VerificaControlliRegistrazioneDuranteUsoConMessaggio() As Boolean
        Dim boolRitorno As Boolean = False

        Try
            'Controlli di validita durante l'uso del programma
            If Not boolRitorno And AppRegistrazione.regModalita = "Demo" Then
                boolRitorno = True
            End If
            boolRitorno = True

        Catch ex As Exception
        End Try

        Return boolRitorno
    End Function

    ''' <summary>
    ''' Left-pads with zeros and keeps the last two characters. For example, 5 becomes "05" and 12
    ''' stays "12". 123 becomes "23" because higher digits are cut, and -1 becomes "-1" because the
    ''' sign is kept.
    ''' </summary>
    Public Shared Function AssegnaDueCifre(ByVal numero As Integer) As String
        Dim strRitorno As String = "00"

        Try
            Dim strNumero As String = ""
            strNumero = numero.ToString
            strNumero = "0000000" & strNumero
            strRitorno = Right(strNumero, 2)

        Catch ex As Exception
            strRitorno = "00"
        End Try

        Return strRitorno
    End Function

#End Region

#Region "Decodifica Modulo"

    ''' <summary>
    ''' XORs each character of strInput with the key character at the same position, cycling through
    ''' the key. Because XOR is its own inverse, the same call both encodes and decodes: 65 XOR 66
    ''' gives 3, and 3 XOR 66 gives 65 again. Empty input gives an empty string. A Nothing input or
    ''' an empty key throws, since there is no Try block.
    ''' </summary>
    Public Shared Function EncryptDecrypt(ByVal strInput As String, ByVal strKey As String) As String
        Dim arrOutput(strInput.Length - 1) As Char
        Dim contInput As Integer
        Dim contChiave As Integer

        For contInput = 1 To Len(strInput)
            ' contChiave starts at 0 by default and always stays below Len(strKey), so Mid always
            ' reads one existing key character.
            arrOutput(contInput - 1) = ChrW(AscW(Mid(strInput, contInput, 1)) Xor AscW(Mid(strKey, contChiave + 1, 1)))
            contChiave = (contChiave + 1) Mod Len(strKey)
        Next

        Return New String(arrOutput)
    End Function

    ''' <summary>
    ''' Reverses an offset by subtracting the row id. For example, a stored value of 105 with an id
    ''' of 5 gives 100. The id itself is not changed, so the four fields of a row can be decoded in
    ''' any order.
    ''' </summary>
    Public Shared Function DecryptNumerico(ByVal intInput As Integer, ByVal intId As Integer) As Integer
        intInput = intInput - intId
        Return intInput
    End Function

    ''' <summary>
    ''' Decodes a loaded module in place by running EncryptDecrypt over the listed text columns of
    ''' every table and DecryptNumerico over four integer columns of ElementiValutativi. Because XOR
    ''' and subtraction change the data on every run, the method must be called exactly once per
    ''' load. A second call would re-encode the text and subtract the ids again.
    ''' </summary>
    Public Shared Sub DecryptaModuloValutativo(ByRef dl As ComponentModuloDataLayer)
        ' The key is assembled one character at a time. Data encoded elsewhere must use the same
        ' sequence, because decoding only works with the identical key.
        Dim chiave As String = "d"
        chiave &= "s"
        chiave &= "v"
        chiave &= "f"
        chiave &= "2"
        chiave &= "0"
        chiave &= "0"
        chiave &= "9"

        Dim contSezioni As Integer
        Dim rigaSezione As XModulo.SezioniRow
        Dim rigaCapitoloCompilativo As XModulo.CapitoliCompilativiRow
        Dim contCapitoliCompilativi, contRequisitiCompilativi As Integer
        Dim rigaRequisitoCompilativo As XModulo.RequisitiCompilativiRow
        Dim contParagrafi As Integer
        Dim rigaParagrafo As XModulo.ParagrafiRow
        Dim rigaElementoCompilativo As XModulo.ElementiCompilativiRow
        Dim contElementiCompilativi As Integer
        Dim rigaCapitoloValutativo As XModulo.CapitoliValutativiRow
        Dim contCapitoliValutativi, contRequisitiValutativi As Integer
        Dim rigaRequisitoValutativo As XModulo.RequisitiValutativiRow
        Dim rigaComma As XModulo.CommiRow
        Dim contCommi As Integer
        Dim rigaElementoValutativo As XModulo.ElementiValutativiRow
        Dim contElementiValutativi As Integer
        Dim rigaElementoMultiplo As XModulo.ElementiMultipliRow
        Dim contElementiMultipli, contRisposteMultiple As Integer
        Dim rigaRispostaMultipla As XModulo.RisposteMultipleRow
        Dim rigaAiutoCompilativo As XModulo.AiutiCompilativiRow
        Dim contAiutiCompilativi As Integer
        Dim rigaAiutoValutativo As XModulo.AiutiValutativiRow
        Dim contAiutiValutativi As Integer
        Dim rigaAllegato As XModulo.AllegatiRow
        Dim contAllegati As Integer
        Dim rigaEsempio As XModulo.EsempiRow
        Dim contEsempi, contNorme As Integer
        Dim rigaNorma As XModulo.NormeRow
        Dim contNormeParagrafi As Integer
        Dim rigaNormaParagrafo As XModulo.NormeParagrafiRow

        ' Each table is handled independently, so the loop order only matters if an exception
        ' stops the method. In that case, tables already processed stay decoded, and AcceptChanges
        ' at the end is not reached.
        For contSezioni = 0 To dl.dsModulo.Sezioni.Count - 1
            rigaSezione = dl.dsModulo.Sezioni(contSezioni)
            rigaSezione.sezTitolo = EncryptDecrypt(rigaSezione.sezTitolo, chiave)
            rigaSezione.sezDescrizione = EncryptDecrypt(rigaSezione.sezDescrizione, chiave)
            rigaSezione.sezTipo = EncryptDecrypt(rigaSezione.sezTipo, chiave)
            rigaSezione.sezNoteUtente = EncryptDecrypt(rigaSezione.sezNoteUtente, chiave)
        Next

        For contCapitoliCompilativi = 0 To dl.dsModulo.CapitoliCompilativi.Count - 1
            rigaCapitoloCompilativo = dl.dsModulo.CapitoliCompilativi(contCapitoliCompilativi)
            rigaCapitoloCompilativo.ccTitolo = EncryptDecrypt(rigaCapitoloCompilativo.ccTitolo, chiave)
            rigaCapitoloCompilativo.ccDescrizione = EncryptDecrypt(rigaCapitoloCompilativo.ccDescrizione, chiave)
            rigaCapitoloCompilativo.ccNoteUtente = EncryptDecrypt(rigaCapitoloCompilativo.ccNoteUtente, chiave)
        Next

        For contRequisitiCompilativi = 0 To dl.dsModulo.RequisitiCompilativi.Count - 1
            rigaRequisitoCompilativo = dl.dsModulo.RequisitiCompilativi(contRequisitiCompilativi)
            rigaRequisitoCompilativo.rcTitolo = EncryptDecrypt(rigaRequisitoCompilativo.rcTitolo, chiave)
            rigaRequisitoCompilativo.rcDescrizione = EncryptDecrypt(rigaRequisitoCompilativo.rcDescrizione, chiave)
            rigaRequisitoCompilativo.rcTesto = EncryptDecrypt(rigaRequisitoCompilativo.rcTesto, chiave)
            rigaRequisitoCompilativo.rcNoteUtente = EncryptDecrypt(rigaRequisitoCompilativo.rcNoteUtente, chiave)
        Next

        For contParagrafi = 0 To dl.dsModulo.Paragrafi.Count - 1
            rigaParagrafo = dl.dsModulo.Paragrafi(contParagrafi)
            rigaParagrafo.parTitolo = EncryptDecrypt(rigaParagrafo.parTitolo, chiave)
            rigaParagrafo.parDescrizione = EncryptDecrypt(rigaParagrafo.parDescrizione, chiave)
            rigaParagrafo.parTesto = EncryptDecrypt(rigaParagrafo.parTesto, chiave)
            rigaParagrafo.parAiuto = EncryptDecrypt(rigaParagrafo.parAiuto, chiave)
            rigaParagrafo.parEsempio = EncryptDecrypt(rigaParagrafo.parEsempio, chiave)
            rigaParagrafo.parNoteUtente = EncryptDecrypt(rigaParagrafo.parNoteUtente, chiave)
        Next

        For contElementiCompilativi = 0 To dl.dsModulo.ElementiCompilativi.Count - 1
            rigaElementoCompilativo = dl.dsModulo.ElementiCompilativi(contElementiCompilativi)
            rigaElementoCompilativo.ecEtichetta = EncryptDecrypt(rigaElementoCompilativo.ecEtichetta, chiave)
            rigaElementoCompilativo.ecDescrizione = EncryptDecrypt(rigaElementoCompilativo.ecDescrizione, chiave)
            rigaElementoCompilativo.ecTipo = EncryptDecrypt(rigaElementoCompilativo.ecTipo, chiave)
            rigaElementoCompilativo.ecAiuto = EncryptDecrypt(rigaElementoCompilativo.ecAiuto, chiave)
            rigaElementoCompilativo.ecEsempio = EncryptDecrypt(rigaElementoCompilativo.ecEsempio, chiave)
            rigaElementoCompilativo.ecNoteUtente = EncryptDecrypt(rigaElementoCompilativo.ecNoteUtente, chiave)
        Next

        For contCapitoliValutativi = 0 To dl.dsModulo.CapitoliValutativi.Count - 1
            rigaCapitoloValutativo = dl.dsModulo.CapitoliValutativi(contCapitoliValutativi)
            rigaCapitoloValutativo.cvTitolo = EncryptDecrypt(rigaCapitoloValutativo.cvTitolo, chiave)
            rigaCapitoloValutativo.cvDescrizione = EncryptDecrypt(rigaCapitoloValutativo.cvDescrizione, chiave)
            rigaCapitoloValutativo.cvNoteUtente = EncryptDecrypt(rigaCapitoloValutativo.cvNoteUtente, chiave)
        Next

        For contRequisitiValutativi = 0 To dl.dsModulo.RequisitiValutativi.Count - 1
            rigaRequisitoValutativo = dl.dsModulo.RequisitiValutativi(contRequisitiValutativi)
            rigaRequisitoValutativo.rvTitolo = EncryptDecrypt(rigaRequisitoValutativo.rvTitolo, chiave)
            rigaRequisitoValutativo.rvDescrizione = EncryptDecrypt(rigaRequisitoValutativo.rvDescrizione, chiave)
            rigaRequisitoValutativo.rvTesto = EncryptDecrypt(rigaRequisitoValutativo.rvTesto, chiave)
            rigaRequisitoValutativo.rvNoteUtente = EncryptDecrypt(rigaRequisitoValutativo.rvNoteUtente, chiave)
        Next

        For contCommi = 0 To dl.dsModulo.Commi.Count - 1
            rigaComma = dl.dsModulo.Commi(contCommi)
            rigaComma.comTitolo = EncryptDecrypt(rigaComma.comTitolo, chiave)
            rigaComma.comDescrizione = EncryptDecrypt(rigaComma.comDescrizione, chiave)
            rigaComma.comTesto = EncryptDecrypt(rigaComma.comTesto, chiave)
            rigaComma.comTipo = EncryptDecrypt(rigaComma.comTipo, chiave)
            rigaComma.comCheckSum = EncryptDecrypt(rigaComma.comCheckSum, chiave)
            rigaComma.comNoteUtente = EncryptDecrypt(rigaComma.comNoteUtente, chiave)
        Next

        For contElementiValutativi = 0 To dl.dsModulo.ElementiValutativi.Count - 1
            rigaElementoValutativo = dl.dsModulo.ElementiValutativi(contElementiValutativi)
            rigaElementoValutativo.evTipo = EncryptDecrypt(rigaElementoValutativo.evTipo, chiave)
            rigaElementoValutativo.evTitolo = EncryptDecrypt(rigaElementoValutativo.evTitolo, chiave)
            rigaElementoValutativo.evDescrizione = EncryptDecrypt(rigaElementoValutativo.evDescrizione, chiave)
            rigaElementoValutativo.evTesto = EncryptDecrypt(rigaElementoValutativo.evTesto, chiave)
            rigaElementoValutativo.evCommentoSi = EncryptDecrypt(rigaElementoValutativo.evCommentoSi, chiave)
            rigaElementoValutativo.evCommentoNo = EncryptDecrypt(rigaElementoValutativo.evCommentoNo, chiave)
            rigaElementoValutativo.evNoteUtente = EncryptDecrypt(rigaElementoValutativo.evNoteUtente, chiave)
            ' evId is read but not rewritten, so it serves as the offset for all four numeric
            ' fields of the row.
            rigaElementoValutativo.evRisultatoSi = DecryptNumerico(rigaElementoValutativo.evRisultatoSi, rigaElementoValutativo.evId)
            rigaElementoValutativo.evRisultatoNo = DecryptNumerico(rigaElementoValutativo.evRisultatoNo, rigaElementoValutativo.evId)
            rigaElementoValutativo.evDestinazioneSi = DecryptNumerico(rigaElementoValutativo.evDestinazioneSi, rigaElementoValutativo.evId)
            rigaElementoValutativo.evDestinazioneNo = DecryptNumerico(rigaElementoValutativo.evDestinazioneNo, rigaElementoValutativo.evId)
        Next

        For contElementiMultipli = 0 To dl.dsModulo.ElementiMultipli.Count - 1
            rigaElementoMultiplo = dl.dsModulo.ElementiMultipli(contElementiMultipli)
            rigaElementoMultiplo.emTitolo = EncryptDecrypt(rigaElementoMultiplo.emTitolo, chiave)
            rigaElementoMultiplo.emDescrizione = EncryptDecrypt(rigaElementoMultiplo.emDescrizione, chiave)
            rigaElementoMultiplo.emRisultati = EncryptDecrypt(rigaElementoMultiplo.emRisultati, chiave)
            rigaElementoMultiplo.emNoteUtente = EncryptDecrypt(rigaElementoMultiplo.emNoteUtente, chiave)
        Next

        For contRisposteMultiple = 0 To dl.dsModulo.RisposteMultiple.Count - 1
            rigaRispostaMultipla = dl.dsModulo.RisposteMultiple(contRisposteMultiple)
            rigaRispostaMultipla.rmTitolo = EncryptDecrypt(rigaRispostaMultipla.rmTitolo, chiave)
            rigaRispostaMultipla.rmDescrizione = EncryptDecrypt(rigaRispostaMultipla.rmDescrizione, chiave)
            rigaRispostaMultipla.rmNoteUtente = EncryptDecrypt(rigaRispostaMultipla.rmNoteUtente, chiave)
        Next

        For contAiutiCompilativi = 0 To dl.dsModulo.AiutiCompilativi.Count - 1
            rigaAiutoCompilativo = dl.dsModulo.AiutiCompilativi(contAiutiCompilativi)
            rigaAiutoCompilativo.acTitolo = EncryptDecrypt(rigaAiutoCompilativo.acTitolo, chiave)
            rigaAiutoCompilativo.acTipo = EncryptDecrypt(rigaAiutoCompilativo.acTipo, chiave)
            rigaAiutoCompilativo.acDescrizioneA = EncryptDecrypt(rigaAiutoCompilativo.acDescrizioneA, chiave)
            rigaAiutoCompilativo.acDescrizioneB = EncryptDecrypt(rigaAiutoCompilativo.acDescrizioneB, chiave)
            rigaAiutoCompilativo.acDescrizioneC = EncryptDecrypt(rigaAiutoCompilativo.acDescrizioneC, chiave)
        Next

        For contAiutiValutativi = 0 To dl.dsModulo.AiutiValutativi.Count - 1
            rigaAiutoValutativo = dl.dsModulo.AiutiValutativi(contAiutiValutativi)
            rigaAiutoValutativo.avTitolo = EncryptDecrypt(rigaAiutoValutativo.avTitolo, chiave)
            rigaAiutoValutativo.avTipo = EncryptDecrypt(rigaAiutoValutativo.avTipo, chiave)
            rigaAiutoValutativo.avDescrizioneA = EncryptDecrypt(rigaAiutoValutativo.avDescrizioneA, chiave)
            rigaAiutoValutativo.avDescrizioneB = EncryptDecrypt(rigaAiutoValutativo.avDescrizioneB, chiave)
            rigaAiutoValutativo.avDescrizioneC = EncryptDecrypt(rigaAiutoValutativo.avDescrizioneC, chiave)
        Next

        For contAllegati = 0 To dl.dsModulo.Allegati.Count - 1
            rigaAllegato = dl.dsModulo.Allegati(contAllegati)
            rigaAllegato.alNumero = EncryptDecrypt(rigaAllegato.alNumero, chiave)
            rigaAllegato.alDenominazione = EncryptDecrypt(rigaAllegato.alDenominazione, chiave)
            rigaAllegato.alIdentificativo = EncryptDecrypt(rigaAllegato.alIdentificativo, chiave)
            rigaAllegato.alCollocazione = EncryptDecrypt(rigaAllegato.alCollocazione, chiave)
            rigaAllegato.alContenuto = EncryptDecrypt(rigaAllegato.alContenuto, chiave)
        Next

        For contEsempi = 0 To dl.dsModulo.Esempi.Count - 1
            rigaEsempio = dl.dsModulo.Esempi(contEsempi)
            rigaEsempio.esTitolo = EncryptDecrypt(rigaEsempio.esTitolo, chiave)
            rigaEsempio.esTipo = EncryptDecrypt(rigaEsempio.esTipo, chiave)
            rigaEsempio.esDescrizioneA = EncryptDecrypt(rigaEsempio.esDescrizioneA, chiave)
            rigaEsempio.esDescrizioneB = EncryptDecrypt(rigaEsempio.esDescrizioneB, chiave)
            rigaEsempio.esDescrizioneC = EncryptDecrypt(rigaEsempio.esDescrizioneC, chiave)
        Next

        For contNorme = 0 To dl.dsModulo.Norme.Count - 1
            rigaNorma = dl.dsModulo.Norme(contNorme)
            rigaNorma.norTitolo = EncryptDecrypt(rigaNorma.norTitolo, chiave)
            rigaNorma.norDescrizione = EncryptDecrypt(rigaNorma.norDescrizione, chiave)
            rigaNorma.norCorrispondenza = EncryptDecrypt(rigaNorma.norCorrispondenza, chiave)
            rigaNorma.norTipoNorma = EncryptDecrypt(rigaNorma.norTipoNorma, chiave)
            rigaNorma.norAnno = EncryptDecrypt(rigaNorma.norAnno, chiave)
        Next

        For contNormeParagrafi = 0 To dl.dsModulo.NormeParagrafi.Count - 1
            rigaNormaParagrafo = dl.dsModulo.NormeParagrafi(contNormeParagrafi)
            rigaNormaParagrafo.npScopo = EncryptDecrypt(rigaNormaParagrafo.npScopo, chiave)
        Next

        ' Marks every decoded row as unchanged, so the decoding does not show up as pending edits.
        ' An adapter-style update would then not write plain values back.
        dl.dsModulo.AcceptChanges()
    End Sub

#End Region

#Region "Versione Demo"

    ''' <summary>
    ''' True only when regModalita is exactly "Demo". Any other value, including empty, counts as a
    ''' full version. An exception falls back to demo.
    ''' </summary>
    Public Shared Function IsVersioneDemo() As Boolean
        Dim boolRitorno As Boolean = True

        Try
            If AppRegistrazione.regModalita = "Demo" Then
                boolRitorno = True
            Else
                boolRitorno = False
            End If

        Catch ex As Exception
            boolRitorno = True
        End Try

        Return boolRitorno
    End Function

    ''' <summary>
    ''' Same test as IsVersioneDemo, but it also shows a blocking message box when demo mode is
    ''' detected. It must therefore only be called from code running on the UI thread.
    ''' </summary>
    Public Shared Function IsVersioneDemoConMessaggio() As Boolean
        Dim boolRitorno As Boolean = True

        Try
            If AppRegistrazione.regModalita = "Demo" Then
                boolRitorno = True
            Else
                boolRitorno = False
            End If

        Catch ex As Exception
            boolRitorno = True
        End Try

        If boolRitorno Then
            MessageBox.Show("Funzione non disponibile in Versione Demo", _
            AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End If

        Return boolRitorno
    End Function

    ''' <summary>
    ''' Decides from ElementoSelezionato whether the demo may show an element. Anything in a "SEC"
    ''' section, and any type other than REQUISITO or COMMA, is allowed. REQUISITO and COMMA are
    ''' allowed only in chapter "1.1" of chapter type "CAV". For example, a COMMA in CAV chapter
    ''' "1.2" gives False. An exception also denies access.
    ''' </summary>
    Public Shared Function IsElementoValidoinVersioneDemo() As Boolean
        Dim boolRitorno As Boolean = False

        Try
            If Not boolRitorno And ElementoSelezionato.eleTipoSezione = "SEC" Then
                boolRitorno = True
            End If

            If Not boolRitorno And Not (ElementoSelezionato.eleTipo = "REQUISITO") And Not (ElementoSelezionato.eleTipo = "COMMA") Then
                boolRitorno = True
            End If

            ' This test only runs when the first two checks left the result False, so it only
            ' decides requirements and clauses outside "SEC" sections.
            If Not boolRitorno And (ElementoSelezionato.eleTipo = "REQUISITO" Or ElementoSelezionato.eleTipo = "COMMA") Then
                If ElementoSelezionato.eleTipoCapitolo = "CAV" And ElementoSelezionato.eleCapitolo = "1.1" Then
                    boolRitorno = True
                End If
            End If

        Catch ex As Exception
            boolRitorno = False
        End Try

        Return boolRitorno
    End Function

#End Region

#Region "Immagini"

    ''' <summary>
    ''' Fits the bitmap inside MaxWidth by MaxHeight while keeping its aspect ratio, and never
    ''' enlarges a bitmap that already fits. It first tries width-bound scaling and, if the height
    ''' still overflows, uses height-bound scaling instead. Bmp is only read.
    ''' </summary>
    Public Shared Function GetDimensions(ByVal MaxWidth As Integer, ByVal MaxHeight As Integer, ByRef Bmp As System.Drawing.Bitmap) As System.Drawing.Size
        Dim altezza As Integer = Bmp.Height
        Dim moltiplicatore As Single
        Dim larghezza As Integer = Bmp.Width
        Dim dimensione As System.Drawing.Size

        If altezza <= MaxHeight AndAlso larghezza <= MaxWidth Then
            dimensione = New System.Drawing.Size(larghezza, altezza)
            Return dimensione
        End If

        ' Example: 800x600 in a 400x400 box gives a factor of 0.5, and 600 * 0.5 = 300 fits, so
        ' the result is 400x300.
        moltiplicatore = CSng(MaxWidth) / CSng(larghezza)
        If altezza * moltiplicatore <= MaxHeight Then
            altezza = CInt(altezza * moltiplicatore)
            dimensione = New System.Drawing.Size(MaxWidth, altezza)
            Return dimensione
        End If

        ' Example: 300x900 in a 400x400 box fails the width step (900 * 1.333 = 1200). The factor
        ' 400/900 then gives 300 * 0.444 ≈ 133, so the result is 133x400. CInt rounds to the
        ' nearest integer, with halves going to the even value.
        moltiplicatore = CSng(MaxHeight) / CSng(altezza)
        larghezza = CInt(larghezza * moltiplicatore)
        dimensione = New System.Drawing.Size(larghezza, MaxHeight)
        Return dimensione
    End Function

    ''' <summary>
    ''' Loads FileName, scales a copy with GetDimensions and always writes JPEG to NewFileName,
    ''' whatever its extension. The source file stays open until the outer Using ends, so
    ''' NewFileName must be a different path. The cast of the clone assumes the file loads as a
    ''' bitmap image. Errors are not caught and reach the caller.
    ''' </summary>
    Public Shared Sub ResizeImage(ByVal MaxWidth As Integer, ByVal MaxHeight As Integer, ByVal FileName As String, ByVal NewFileName As String)
        Using immagineFile As System.Drawing.Image = System.Drawing.Image.FromFile(FileName)
            Using immagineOriginale As System.Drawing.Bitmap = CType(immagineFile.Clone(), System.Drawing.Bitmap)
                Dim dimensione As System.Drawing.Size = GetDimensions(MaxWidth, MaxHeight, immagineOriginale)
                Using nuovaImmagine As New System.Drawing.Bitmap(immagineOriginale, dimensione)
                    nuovaImmagine.Save(NewFileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Using
            End Using
        End Using
    End Sub

#End Region

#End Region

End Class
