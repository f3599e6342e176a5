Imports System.Reflection

' The program keeps its state in ClassMain's shared fields: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as ClassMain.main does (defaults, registry preferences, licence check, modules,
''' main window), without the splash and the message loop, and answers the dialogs it opens.
''' </summary>
Friend Module Programma

    Private inizializzato As Boolean
    Private finestra As frmMain
    ' How many ConDialoghi calls run, one inside another's answer: only the innermost answers windows.
    Private livello As Integer

    ''' <summary>Calls a member of ClassMain by name, private ones included.</summary>
    Friend Function Chiama(ByVal nome As String, ByVal ParamArray argomenti() As Object) As Object
        Dim metodo As MethodInfo = GetType(ClassMain).GetMethod(nome, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
        Try
            Return metodo.Invoke(Nothing, argomenti)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Calls a member of an object by name, private ones included (a form's handlers).</summary>
    Friend Function ChiamaSu(ByVal oggetto As Object, ByVal nome As String, ByVal ParamArray argomenti() As Object) As Object
        Dim metodo As MethodInfo = oggetto.GetType().GetMethod(nome, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
        Try
            Return metodo.Invoke(oggetto, argomenti)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>The start of ClassMain.main up to Application.Run: a new main window, shown.</summary>
    Friend Function Avvia() As frmMain
        ' A start begins with no error left by an earlier test's job.
        ClassMain.ResetErrore()
        If finestra IsNot Nothing Then
            finestra.Dispose()
            finestra = Nothing
        End If
        If Not inizializzato Then
            Chiama("Inizializzazione")
            Chiama("SetDefault")
            ClassMain.CaricaPersonalizzazioni()
            ClassMain.ImpostazioniRegistrazioneSoftware()
            If ClassMain.AppRegistrazione.regModalita = "Demo" Then ClassMain.ResetPersonalizzazioni()
            ClassMain.AppErrore.numero = 0
            ClassMain.AppErrore.descrizione = ""
            Chiama("CaricaModuliValutativi")
            inizializzato = True
        End If
        finestra = New frmMain()
        ClassMain.refMainForm = finestra
        ClassMain.CreaTabellaCodificaXML()
        ClassMain.CaricaDocumentazione()
        ClassMain.AssegnaDefaultFontColore()
        ClassMain.ImpostaPreferenzaFormMain()
        finestra.Show()
        Application.DoEvents()
        Return finestra
    End Function

    ''' <summary>A new empty document made as ClassMain.NuovoModuloSalvataggio makes it once its dialog has
    ''' given the name, opened as the program opens a file named at its start.</summary>
    Friend Function NuovoDocumento(ByVal frm As frmMain) As String
        Dim documento As String = Path.Combine(CartellaTemporanea(), "prova.vf5")
        File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, documento, True)
        ClassMain.CreaCartellaDS(documento)
        ClassMain.InserisciDatiModuloSalvataggio(documento)
        Apri(frm, documento)
        Return documento
    End Function

    ''' <summary>Opens a document by the path the start hands on (AppStato.fileavvioparametronuovo), as
    ''' frmMain's Open does after its dialog.</summary>
    Friend Sub Apri(ByVal frm As frmMain, ByVal documento As String)
        ClassMain.AppStato.fileavvioparametronuovo = documento
        ChiamaSu(frm, "ApriFileDocumentoRecente", documento)
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a tool of the main window's menus and tool bar: its ToolClick handler runs with the tool.</summary>
    Friend Sub Clicca(ByVal frm As frmMain, ByVal chiave As String)
        Dim strumento = frm.UltraToolbarsManagerMain.Tools(chiave)
        ChiamaSu(frm, "UltraToolbarsManagerMain_ToolClick", frm.UltraToolbarsManagerMain, New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(strumento))
        Application.DoEvents()
    End Sub

    ''' <summary>The tree node whose Tag begins with the given code (e.g. "COM,1.1.2_1,").</summary>
    Friend Function Nodo(ByVal nodi As TreeNodeCollection, ByVal inizio As String) As TreeNode
        For Each n As TreeNode In nodi
            If n.Tag IsNot Nothing AndAlso n.Tag.ToString().StartsWith(inizio) Then Return n
            Dim trovato As TreeNode = Nodo(n.Nodes, inizio)
            If trovato IsNot Nothing Then Return trovato
        Next
        Return Nothing
    End Function

    ''' <summary>Selects a comma in the tree as a click does, then a main tab ("analisi", "fascicolo") and one of its inner tabs.</summary>
    Friend Sub SelezionaComma(ByVal frm As frmMain, ByVal comma As String, Optional ByVal scheda As String = Nothing, Optional ByVal interna As String = Nothing)
        frm.ObjTree.SelectedNode = Nodo(frm.ObjTree.Nodes, "COM," & comma & ",")
        Application.DoEvents()
        If scheda Is Nothing Then Return
        frm.utcMain.Tabs(scheda).Selected = True
        Dim interne = If(scheda = "analisi", frm.utcAnalisiRischi, frm.utcFascicoloTecnico)
        If interna IsNot Nothing Then interne.Tabs(interna).Selected = True
        Application.DoEvents()
    End Sub

    ''' <summary>A click on the button of a tab tool bar that carries the tag: the tool bar raises ButtonClick.</summary>
    Friend Sub Premi(ByVal barra As ToolBar, ByVal tag As String)
        Dim bottone As ToolBarButton = barra.Buttons.Cast(Of ToolBarButton)().First(Function(b) CStr(b.Tag) = tag)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, New Object() {New ToolBarButtonClickEventArgs(bottone)})
        Application.DoEvents()
    End Sub

    ''' <summary>Fills Mono's file dialog: the file name box, then its Save/Open button; Close keeps its OK.</summary>
    Friend Sub ScegliFile(ByVal f As Form, ByVal percorso As String)
        Dim nome As ComboBox = Controlli(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        If nome Is Nothing OrElse f.AcceptButton Is Nothing Then Return
        nome.Text = percorso
        CType(f.AcceptButton, Button).PerformClick()
        f.Close()
    End Sub

    Private Function Controlli(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Controlli(x)))
    End Function

    ''' <summary>A command on a document file, with the values as its parameters @p0, @p1, ...</summary>
    Private Function Comando(ByVal cn As Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal valori() As Object) As Mono.Data.Sqlite.SqliteCommand
        Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
        For i As Integer = 0 To valori.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valori(i))
        Next
        Return cmd
    End Function

    ''' <summary>Rows of a document file, read straight from it.</summary>
    Friend Function Righe(ByVal documento As String, ByVal sql As String, ByVal ParamArray valori() As Object) As DataTable
        Dim tabella As New DataTable()
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & documento)
            Using da As New Mono.Data.Sqlite.SqliteDataAdapter(Comando(conn, sql, valori))
                da.Fill(tabella)
            End Using
        End Using
        Return tabella
    End Function

    ''' <summary>One value read straight from a document file.</summary>
    Friend Function Valore(ByVal documento As String, ByVal sql As String, ByVal ParamArray valori() As Object) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & documento)
            cn.Open()
            Using cmd = Comando(cn, sql, valori)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The first column of a query on a document file as text, one line a row.</summary>
    Friend Function Leggi(ByVal documento As String, ByVal sql As String, ByVal ParamArray valori() As Object) As String
        Return String.Join(Environment.NewLine, Righe(documento, sql, valori).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(0))))
    End Function

    ''' <summary>Runs one SQL text on a document file.</summary>
    Friend Sub Esegui(ByVal documento As String, ByVal sql As String, ByVal ParamArray valori() As Object)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & documento)
            cn.Open()
            Using cmd = Comando(cn, sql, valori)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A control of a form by its name, at any depth.</summary>
    Friend Function Controllo(Of T As Control)(ByVal f As Control, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>A private field of an object.</summary>
    Friend Function Campo(ByVal oggetto As Object, ByVal nome As String) As Object
        Return oggetto.GetType().GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oggetto)
    End Function

    ''' <summary>The texts of a list's items.</summary>
    Friend Function Testi(ByVal lista As ListView) As String()
        Return lista.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text.Trim()).ToArray()
    End Function

    ''' <summary>The answer to a question box: Yes (the program's confirmations default to No).</summary>
    Friend Sub Si(ByVal f As Form)
        If f.GetType().Name = "MessageBoxForm" Then f.DialogResult = DialogResult.Yes
    End Sub

    ''' <summary>A blank image file of the given size, JPEG or PNG by its extension, as a user's picture.</summary>
    Friend Function Immagine(ByVal percorso As String, ByVal larghezza As Integer, ByVal altezza As Integer) As String
        Using bmp As New Drawing.Bitmap(larghezza, altezza)
            bmp.Save(percorso, If(percorso.EndsWith(".png"), Drawing.Imaging.ImageFormat.Png, Drawing.Imaging.ImageFormat.Jpeg))
        End Using
        Return percorso
    End Function

    ''' <summary>An executable script, as an external program of the preferences: each run adds a line with
    ''' the parameters it was given to the file uscita.</summary>
    Friend Function Script(ByVal percorso As String, ByVal uscita As String) As String
        File.WriteAllText(percorso, "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & uscita & "'" & vbLf)
        Process.Start("chmod", "+x """ & percorso & """").WaitForExit()
        Return percorso
    End Function

    ''' <summary>The lines that started scripts wrote to uscita, once there are as many as expected (ten seconds at most).</summary>
    Friend Function Attendi(ByVal uscita As String, ByVal righe As Integer) As String()
        Dim limite As Date = Date.Now.AddSeconds(10)
        While (Not File.Exists(uscita) OrElse File.ReadAllLines(uscita).Length < righe) AndAlso Date.Now < limite
            Threading.Thread.Sleep(100)
        End While
        Return File.ReadAllLines(uscita)
    End Function

    ''' <summary>Runs an action that changes the preferences in memory, then puts them back as they were.</summary>
    Friend Sub ConPreferenze(ByVal azione As Action)
        Dim preferenze As ClassMain.StrAppPreferenze = ClassMain.AppPreferenze
        Try
            azione()
        Finally
            ClassMain.AppPreferenze = preferenze
        End Try
    End Sub

    Friend Function CartellaTemporanea() As String
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "cynoro-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Return cartella
    End Function

    ''' <summary>
    ''' Runs an action that opens modal windows (message boxes, the program's dialogs). Each window
    ''' that appears is handed to the answer, which fills it and closes it; without an answer it is
    ''' closed as Cancel. Returns the titles and texts seen, message box texts included. A call made inside
    ''' an answer answers the windows that open while it runs. What an answer throws (a failed Assert) is
    ''' thrown again when the call returns.
    ''' </summary>
    Friend Function ConDialoghi(ByVal azione As Action, Optional ByVal risposta As Action(Of Form) = Nothing) As List(Of String)
        Dim visti As New List(Of String)
        Dim giaAperte As New List(Of Form)
        For Each f As Form In Application.OpenForms
            giaAperte.Add(f)
        Next
        Dim gestite As New List(Of Form)
        Dim errore As Exception = Nothing
        livello += 1
        Dim mio As Integer = livello
        Dim timer As New Timer()
        timer.Interval = 150
        ' Each answer is posted to its window, so that a window opened from inside an answer is answered too.
        AddHandler timer.Tick, Sub()
                                   If livello <> mio Then Return
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If giaAperte.Contains(f) OrElse gestite.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                       gestite.Add(f)
                                       visti.Add(TestoFinestra(f))
                                       Dim finestra As Form = f
                                       finestra.BeginInvoke(New MethodInvoker(Sub()
                                                                                  Try
                                                                                      If risposta IsNot Nothing Then risposta(finestra)
                                                                                  Catch ex As Exception
                                                                                      If errore Is Nothing Then errore = ex
                                                                                  End Try
                                                                                  If finestra.Visible AndAlso Not finestra.IsDisposed AndAlso finestra.DialogResult = DialogResult.None Then
                                                                                      finestra.DialogResult = If(finestra.GetType().Name = "MessageBoxForm", DialogResult.OK, DialogResult.Cancel)
                                                                                  End If
                                                                              End Sub))
                                   Next
                               End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Stop()
            timer.Dispose()
            livello -= 1
        End Try
        Application.DoEvents()
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
        Return visti
    End Function

    ''' <summary>A window's title and text: a message box's message, or a form's name.</summary>
    Friend Function TestoFinestra(ByVal f As Form) As String
        Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If campo IsNot Nothing Then
            Return f.Text & ": " & CStr(campo.GetValue(f))
        End If
        Return f.Name & ": " & f.Text
    End Function

End Module
