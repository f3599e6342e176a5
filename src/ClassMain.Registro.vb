' Stores settings as string values under SOFTWARE\<company node>\<software node>, for the current
' user and for the machine. It also reads hardware serial numbers through WMI, loads the
' documentation list behind twenty toolbar buttons, and puts tagged text on the clipboard. The
' registry writers build each path one level at a time before writing the value. The deleters only
' open an existing path. CaricaDocumentazione fills the shared Documentazioni list, which
' Visualizzadocumentazione later reads by index, so it must run first.
Imports System.IO
Partial Public Class ClassMain
    ''' <summary>
    ''' Closes a key only when one was returned, so callers can pass the result of CreateSubKey
    ''' straight in and release its handle at once.
    ''' </summary>
    Private Shared Sub ChiudiChiave(ByVal chiave As Microsoft.Win32.RegistryKey)
        If Not chiave Is Nothing Then
            chiave.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes valore as a string value named key under HKCU\SOFTWARE\&lt;company
    ''' node&gt;\&lt;software node&gt;, creating each missing level in turn. Every path returns an
    ''' empty string. Any registry exception is swallowed by the Catch, so the caller cannot see a
    ''' failed write.
    ''' </summary>
    Friend Shared Function SetHKCUKey(ByVal key As String, ByVal valore As String) As String
        Dim ret As String = ""
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            ' Opened writable because CreateSubKey needs write access to the parent. If SOFTWARE
            ' cannot be opened, regkey is Nothing and each later step is skipped in turn.
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
            If Not regkey Is Nothing Then
                ' CreateSubKey opens the node if it already exists, so repeated calls are
                ' harmless. The returned handle is needed only to make the node exist, and it is
                ' closed at once.
                ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoAzienda))
                regkey.Close()
            End If
            ' Reopened by full path because the handle returned by CreateSubKey has already been
            ' closed.
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda, True)
            If Not regkey Is Nothing Then
                ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoSoftware))
                regkey.Close()
            End If
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
            If Not regkey Is Nothing Then
                ' Setting a String stores a string value, and it overwrites any existing value
                ' with the same name.
                regkey.SetValue(key, valore)
                regkey.Close()
            End If
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Performs the same build-and-write as SetHKCUKey, first under HKEY_CURRENT_USER and then
    ''' under HKEY_LOCAL_MACHINE. modo is fixed at 0, so both blocks run on every call.
    ''' </summary>
    Friend Shared Function SetHKCULMKey(ByVal key As String, ByVal valore As String) As String
        Dim ret As String = ""
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            Dim modo As Integer = 0
            'comunque scrivo sulla corrente
            If modo = 0 Then
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
                If Not regkey Is Nothing Then
                    ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoAzienda))
                    regkey.Close()
                End If
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda, True)
                If Not regkey Is Nothing Then
                    ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoSoftware))
                    regkey.Close()
                End If
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
                If Not regkey Is Nothing Then
                    regkey.SetValue(key, valore)
                    regkey.Close()
                End If
            End If

            'scrivo sulla macchina
            If modo = 0 Then
                ' Writing to the machine hive normally needs elevated rights. If this step throws,
                ' the Catch ends the method, but the current-user value written above stays in
                ' place, so the order of the two blocks matters.
                regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                If Not regkey Is Nothing Then
                    ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoAzienda))
                    regkey.Close()
                End If
                regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda, True)
                If Not regkey Is Nothing Then
                    ChiudiChiave(regkey.CreateSubKey(AppPreImpostazioni.registroNodoSoftware))
                    regkey.Close()
                End If
                regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
                If Not regkey Is Nothing Then
                    regkey.SetValue(key, valore)
                    regkey.Close()
                End If
            End If

        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Removes the named value from the machine-wide path only and leaves the keys themselves in
    ''' place.
    ''' </summary>
    Friend Shared Function DelHKLMKey(ByVal key As String) As String
        Dim ret As String = ""
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            'cancello dalla macchina
            regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
            If Not regkey Is Nothing Then
                ' Passing False to DeleteValue means a missing value raises no error, so deleting
                ' twice is harmless. If the path does not exist, OpenSubKey returns Nothing and
                ' nothing happens.
                regkey.DeleteValue(key, False)
                regkey.Close()
            End If
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Works like DelHKLMKey for the current-user hive. No level is created, so a path that was
    ''' never written is left untouched.
    ''' </summary>
    Friend Shared Function DelHKCUKey(ByVal key As String) As String
        Dim ret As String = ""
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            'comunque cancello sulla corrente
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
            If Not regkey Is Nothing Then
                regkey.DeleteValue(key, False)
                regkey.Close()
            End If
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Deletes from the current user first, then from the machine. If the machine step throws, the
    ''' current-user deletion has already happened, and the Catch simply returns the empty string.
    ''' </summary>
    Friend Shared Function DelHKCULMKey(ByVal key As String) As String
        Dim ret As String = ""
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            Dim modo As Integer = 0
            'comunque cancello sulla corrente
            If modo = 0 Then
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
                If Not regkey Is Nothing Then
                    regkey.DeleteValue(key, False)
                    regkey.Close()
                End If
            End If

            'cancello dalla macchina
            If modo = 0 Then
                regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" & AppPreImpostazioni.registroNodoAzienda & "\" & AppPreImpostazioni.registroNodoSoftware, True)
                If Not regkey Is Nothing Then
                    regkey.DeleteValue(key, False)
                    regkey.Close()
                End If
            End If

        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Queries WMI for every instance of the class "Win32_" &amp; device and joins their
    ''' SerialNumber values, each followed by CrLf, then strips all spaces. For example, device
    ''' "BIOS" queries Win32_BIOS and yields one line per instance. Everything is late-bound through
    ''' Object, so property names are resolved only at run time.
    ''' </summary>
    Friend Shared Function GetSerialInfo(ByVal device As String) As String
        Dim result As String
        Dim serials As String
        Dim objdevice As Object
        Dim serialCollection As Object

        ' The "WinMgmts:" moniker returns the local WMI service. The same variable is then reused
        ' as the loop variable.
        objdevice = GetObject("WinMgmts:")
        serialCollection = objdevice.InstancesOf("Win32_" & device)

        Dim boolfirst As Boolean = False
        ' boolfirst can turn True only in the PhysicalMedia branch. For any other device, every
        ' instance with a non-null serial is collected.
        For Each objdevice In serialCollection
            If Not boolfirst Then
                ' A missing serial comes back as DBNull, and such instances are skipped in every
                ' branch.
                If Not IsDBNull(objdevice.SerialNumber) Then
                    ' For physical media, only the first instance with a non-empty serial whose
                    ' Tag contains "PHYSICALDRIVE0" is kept. boolfirst then blocks all later
                    ' instances, so the result has at most one line.
                    If device = "PhysicalMedia" Then
                        If objdevice.SerialNumber <> "" Then
                            ' InStr returns the 1-based position or 0, and a nonzero position
                            ' converts to True.
                            If InStr(objdevice.tag, "PHYSICALDRIVE0") Then
                                boolfirst = True
                                serials = serials & objdevice.SerialNumber & vbCrLf
                            End If
                        End If
                    Else
                        serials = serials & objdevice.SerialNumber & vbCrLf
                    End If
                End If
            End If
        Next
        ' Removes every space, including padding around the serial, so "  ABC 123" becomes
        ' "ABC123".
        result = Replace(serials, " ", "")
        Return result
    End Function
    ''' <summary>
    ''' Opens the documentation entry at position indice, but only when its docTipo is "PDF". The
    ''' empty Catch swallows an out-of-range index or a failed start, such as an entry whose docFile
    ''' was emptied by CaricaDocumentazione.
    ''' </summary>
    Friend Shared Sub Visualizzadocumentazione(ByVal indice As Integer)
        Dim ret As StrDocumentazioni
        Try
            ret = Documentazioni(indice)
            If ret.docTipo = "PDF" Then
                ' The stored path goes through RacchiudiDoppiApici before being handed to
                ' Process.Start.
                Diagnostics.Process.Start(RacchiudiDoppiApici(ret.docFile))
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the shared Documentazioni list from the documentation file, then hides or relabels
    ''' the twenty toolbar buttons to match. Entries 1 to 20 map to btndoc01 to btndoc20. Entry 0 is
    ''' created but is never filled or shown.
    ''' </summary>
    Friend Shared Sub CaricaDocumentazione()
        Dim i As Integer
        Dim ret As StrDocumentazioni
        Dim curITEM As StrDocumentazioni
        Dim curTITOLO As StrDocumentazioni
        Documentazioni = New ArrayList
        ' Seeds 21 default entries, indices 0 to 20, so that later code can index 1 to 20
        ' directly. StrDocumentazioni is a value type, so each Add stores a separate copy of ret.
        For i = 0 To 20
            ret.docNumero = i
            ret.docTipo = "PDF"
            ret.docTitolo = ""
            ret.docFile = ""
            Documentazioni.Add(ret)
        Next
        ' The file name is the configured prefix followed by the documentation file name, inside
        ' pathDocumentazione.
        Dim vFile As String = AppDefault.pathDocumentazione & "\" & AppPersonalizzazioni.perPrefDocs & AppPreImpostazioni.fileDocumentazione
        If File.Exists(vFile) Then
            Dim filelines() As String = FileToArraySpeed(vFile)
            Dim stringa As String
            Dim intindice As Integer
            Dim intIMG As Integer
            For intIMG = 0 To filelines.Length - 1
                stringa = filelines(intIMG)
                ' A useful line has a four-character keyword, a two-digit index in positions 4 and
                ' 5, one skipped character at position 6, and the value from position 7 onward.
                ' For example, "File03 guida.pdf" sets entry 3's docFile to "guida.pdf". A line of
                ' seven characters or fewer has no value and is ignored.
                If stringa.Length > 7 Then
                    intindice = 0
                    ' A non-numeric index leaves intindice at 0. The range check below rejects
                    ' that, and it also rejects any index above 20.
                    If isNumeric(stringa.Substring(4, 2)) Then
                        intindice = Integer.Parse(stringa.Substring(4, 2))
                    End If
                    If intindice > 0 And intindice < 21 Then
                        Select Case stringa.Substring(0, 4)
                            Case "File"
                                ' The entry is copied out, changed and stored back because the
                                ' list holds boxed copies of the structure. Changing curITEM alone
                                ' would not update the list.
                                curITEM = Documentazioni(intindice)
                                curITEM.docFile = stringa.Substring(7, stringa.Length - 7)
                                Documentazioni(intindice) = curITEM
                            Case "Tito"
                                curTITOLO = Documentazioni(intindice)
                                curTITOLO.docTitolo = stringa.Substring(7, stringa.Length - 7)
                                Documentazioni(intindice) = curTITOLO
                            ' "Tipo" lines are recognised but ignored, so every entry keeps the
                            ' "PDF" type seeded above.
                            Case "Tipo"
                        End Select
                    End If
                End If
            Next
        End If
        Dim item As StrDocumentazioni
        ' An entry survives only if it has both a file and a title and the file exists in
        ' pathDocumentazione. It is then stored with its full path. Otherwise both fields are
        ' emptied, and the button is hidden below.
        For i = 1 To 20
            item = Documentazioni(i)
            If item.docFile <> "" And item.docTitolo <> "" Then
                If File.Exists(AppDefault.pathDocumentazione & "\" & item.docFile) Then
                    item.docFile = AppDefault.pathDocumentazione & "\" & item.docFile
                Else
                    item.docFile = ""
                    item.docTitolo = ""
                End If
            Else
                item.docFile = ""
                item.docTitolo = ""
            End If
            Documentazioni(i) = item
        Next
        'abilitazione bottoni
        Dim curDoc As StrDocumentazioni
        For i = 1 To 20
            curDoc = Documentazioni(i)
            ' An entry missing either field hides its button. An entry with both fields gets its
            ' title as the caption, and its visibility is left as it was.
            If curDoc.docFile = "" Or curDoc.docTitolo = "" Then
                Select Case i
                    Case 1
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc01").SharedProps.Visible = False
                    Case 2
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc02").SharedProps.Visible = False
                    Case 3
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc03").SharedProps.Visible = False
                    Case 4
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc04").SharedProps.Visible = False
                    Case 5
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc05").SharedProps.Visible = False
                    Case 6
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc06").SharedProps.Visible = False
                    Case 7
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc07").SharedProps.Visible = False
                    Case 8
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc08").SharedProps.Visible = False
                    Case 9
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc09").SharedProps.Visible = False
                    Case 10
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc10").SharedProps.Visible = False
                    Case 11
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc11").SharedProps.Visible = False
                    Case 12
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc12").SharedProps.Visible = False
                    Case 13
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc13").SharedProps.Visible = False
                    Case 14
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc14").SharedProps.Visible = False
                    Case 15
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc15").SharedProps.Visible = False
                    Case 16
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc16").SharedProps.Visible = False
                    Case 17
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc17").SharedProps.Visible = False
                    Case 18
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc18").SharedProps.Visible = False
                    Case 19
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc19").SharedProps.Visible = False
                    Case 20
                        refMainForm.UltraToolbarsManagerMain.Tools("btndoc20").SharedProps.Visible = False
                End Select
            Else
                Select Case i
                    Case 1
                        ' The cast to ToolPropsBase exposes Caption, which is set to the entry's
                        ' title.
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc01").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 2
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc02").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 3
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc03").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 4
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc04").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 5
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc05").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 6
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc06").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 7
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc07").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 8
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc08").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 9
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc09").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 10
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc10").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 11
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc11").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 12
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc12").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 13
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc13").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 14
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc14").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 15
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc15").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 16
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc16").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 17
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc17").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 18
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc18").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 19
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc19").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                    Case 20
                        DirectCast(refMainForm.UltraToolbarsManagerMain.Tools("btndoc20").SharedProps, Infragistics.Win.UltraWinToolbars.ToolPropsBase).Caption = curDoc.docTitolo
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' The True argument keeps the text on the clipboard after the application exits. Clipboard
    ''' access can throw while another process holds it, so a failure is reported as False instead
    ''' of being raised.
    ''' </summary>
    Private Shared Function SetClipboard(ByVal testo As String) As Boolean
        Dim ret As Boolean = False
        Try
            Clipboard.SetDataObject(testo, True)
            ret = True
        Catch ex As Exception
            ret = False
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Returns the clipboard text, or an empty string when no text is present or reading fails.
    ''' Callers therefore cannot tell an empty clipboard from an error.
    ''' </summary>
    Private Shared Function GetClipboard() As String
        Dim ret As String = ""
        Try
            If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
                ret = Clipboard.GetDataObject.GetData(DataFormats.Text).ToString
            Else
                ret = ""
            End If
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Serialises a StrClipboard record as lines: the type tag comes first, then the texts, with
    ''' the tag repeated on its own line before each text after the first. For "#DSVF2" the result
    ''' is "#DSVF2", cliTesto01, "#DSVF2", cliTesto02, joined by new lines. The tag decides whether
    ''' three, two or one text is written.
    ''' </summary>
    Friend Shared Function SetCD(ByVal objclipboard As StrClipboard) As Boolean
        Dim ret As Boolean
        Dim testo As String
        Try
            testo = ""
            testo = testo & objclipboard.cliTipo & Environment.NewLine
            ' An unrecognised tag matches no Case, so ret keeps its default of False and the
            ' clipboard is left untouched.
            Select Case objclipboard.cliTipo
                Case "#DSVF3A"
                    testo = testo & objclipboard.cliTesto01 & Environment.NewLine
                    testo = testo & "#DSVF3A" & Environment.NewLine & objclipboard.cliTesto02 & Environment.NewLine
                    ' No new line follows the last text, so the block ends with the final text
                    ' itself.
                    testo = testo & "#DSVF3A" & Environment.NewLine & objclipboard.cliTesto03
                    ret = True
                Case "#DSVF3F"
                    testo = testo & objclipboard.cliTesto01 & Environment.NewLine
                    testo = testo & "#DSVF3F" & Environment.NewLine & objclipboard.cliTesto02 & Environment.NewLine
                    testo = testo & "#DSVF3F" & Environment.NewLine & objclipboard.cliTesto03
                    ret = True
                Case "#DSVF2"
                    testo = testo & objclipboard.cliTesto01 & Environment.NewLine
                    testo = testo & "#DSVF2" & Environment.NewLine & objclipboard.cliTesto02
                    ret = True
                Case "#DSVF1"
                    testo = testo & objclipboard.cliTesto01
                    ret = True
            End Select

            ' ret is True only when the type was recognised and SetClipboard succeeded.
            If ret Then
                ret = SetClipboard(testo)
            End If
        Catch ex As Exception
            ret = False
        End Try
        Return ret
    End Function
End Class
