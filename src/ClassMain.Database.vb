' Shared database and file helpers for the ClassMain partial class. A set of RowUpdated handlers
' copies the key generated on each insert back into the row's id column, AggiornaORipristina sends
' a table's changes and undoes one row's change if the update fails, and ImpostaCnnDB fills a
' password into a connection string using text built by CnSec and a registry flag named by DbSec.
' New save files are made by copying an empty template to a path chosen either in a SaveFileDialog
' or from three command-line arguments that VerificaParametriDaFileManager checks and stores in
' parFileManager; NuovoModuloSalvataggioDaFileManager acts only after that check has set pfmAzione
' to 1. Both creation paths then call CreaCartellaDS and InserisciDatiModuloSalvataggio, in that
' order. The helpers that handle files, arguments or registry values catch their errors and report
' them as an empty string, False or cleared fields, while AggiornaORipristina rethrows after its
' rollback.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class ClassMain

#Region "Dichiarazioni Variabili"

    'variabili

    'variabile comando Get_Identity per DB access

    'parametri da file manager

#End Region

#Region "Gestione OnRowUpdated (autoincremento Access)"

    ''' <summary>
    ''' Handler with the OleDbRowUpdatedEventArgs signature that an OleDbDataAdapter raises after
    ''' sending each row; every handler in this region follows the same pattern and differs only in
    ''' the id column it fills.
    ''' </summary>
    Private Shared Sub daFtValutazione_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        ' Only rows that were just inserted without error get a key; updates and deletes already
        ' carry their id, and a failed row (Status other than Continue) is left alone.
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            ' The key comes from the shared cmdGetIdentity command and is written into the
            ' in-memory row, so child rows and later updates can refer to the database-assigned
            ' value instead of a temporary one.
            e.Row("ftvId") = cmdGetIdentity.ExecuteScalar()
            ' Writing the id marks the row as modified; AcceptChanges returns it to Unchanged so
            ' the next Update does not send this assignment back as an edit.
            e.Row.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Same insert-only pattern, filling ftaId.
    ''' </summary>
    Private Shared Sub daFtAllegati_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("ftaId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daFtImmagini_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("ftiId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daArValutazione_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("arvId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daArImmagini_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("ariId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daDatiModulo_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("dmId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daNorme_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("norId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Same insert-only pattern, filling revId.
    ''' </summary>
    Private Shared Sub daRevisioni_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("revId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daDirettive_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("dirId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daDisposizioni_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("disId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daArCriticita_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("arcId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daDocumentiAllegati_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("dalId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daToDo_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("tdlId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daGestioneZone_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("gzId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daModelli_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("moId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daFasiVita_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("fvId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daMisRischio_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("mrId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Shared Sub daOperazioni_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("opId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Same insert-only pattern, filling ptId.
    ''' </summary>
    Private Shared Sub daPittogrammi_OnRowUpdate(ByVal sender As Object, ByVal e As Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            e.Row("ptId") = cmdGetIdentity.ExecuteScalar()
            e.Row.AcceptChanges()
        End If
    End Sub

#End Region

#Region "Aggiornamento con ripristino"
    ''' <summary>
    ''' Sends the pending changes of tabella through adattatore. If the update throws, the change
    ''' of riga is undone first (an added row leaves the table, a deleted row comes back), so a
    ''' retry does not send it again; the error is then passed on to the caller.
    ''' </summary>
    Friend Shared Sub AggiornaORipristina(ByVal adattatore As System.Data.Common.DbDataAdapter, ByVal tabella As DataTable, ByVal riga As DataRow)
        ' Update sends every pending row of tabella, not only riga, so rows before riga may
        ' already be stored when an exception occurs.
        Try
            adattatore.Update(tabella)
        Catch
            ' Only riga is rolled back; other rows of tabella that were not sent keep their
            ' pending state.
            riga.RejectChanges()
            ' Throw without an argument rethrows the original exception with its stack trace, so
            ' the caller sees the real database error.
            Throw
        End Try
    End Sub
#End Region

#Region "ProgressBar"

    ''' <summary>
    ''' Advances the shared progress bar by incrementoPB and lets the UI repaint during long work on
    ''' the UI thread.
    ''' </summary>
    Friend Shared Sub IncrementoProgressBar()
        Try
            ' Once the value has reached 100, it is held there instead of growing further.
            If pbarOperazioneShared.Value < 100 Then
                ' If the sum falls outside the bar's Minimum..Maximum range, the Value setter
                ' throws and the empty Catch leaves the bar at its previous value.
                pbarOperazioneShared.Value = pbarOperazioneShared.Value + incrementoPB
                ' DoEvents processes pending window messages, so the bar is redrawn even though
                ' the caller has not yet returned to the message loop.
                Application.DoEvents()
            Else
                pbarOperazioneShared.Value = 100
                Application.DoEvents()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Forces the shared bar to 100 at the end of an operation, whatever increments came before;
    ''' any error setting the value is ignored.
    ''' </summary>
    Friend Shared Sub CompletaProgressBar()
        Try
            pbarOperazioneShared.Value = 100
            Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Database: funzioni varie"

    ''' <summary>
    ''' Builds a short string from Chr of fixed integer values minus fixed offsets; on any exception
    ''' it returns an empty string.
    ''' </summary>
    Friend Shared Function DdSec(ByVal stepper As Integer) As String
        Dim Chrx As String = ""
        Try
            Dim A, B, C, D, E1, F, G, H, I, J1, K1, L, M, N, O, P, Q, R, S, T, U, V, W, X As Integer

            U = 109
            J1 = 69
            D = 144
            B = 140
            G = 99
            R = 170
            C = 171
            S = 196
            A = 201
            N = 197
            K1 = 221
            Q = 220
            I = 184
            T = 251
            P = 266
            F = 269
            L = 275

            E1 = 98 + stepper
            V = 104 + stepper
            H = 120 + stepper
            M = 101 + stepper
            W = 105 + stepper
            O = 111 + stepper
            X = 117 + stepper

            ' Four characters, each from one constant minus its own offset.
            Chrx = Chrx & Chr(R - 60) & Chr(C - 70) & Chr(Q - 120) & Chr(B - 40)
        Catch ex As Exception
            Chrx = ""
        End Try
        Return Chrx
    End Function

    ''' <summary>
    ''' Same construction as DdSec with different constants; ImpostaCnnDB passes the result to
    ''' GetHKLMKey as the name of the registry value to read.
    ''' </summary>
    Friend Shared Function DbSec(ByVal stepper As Integer) As String
        Dim Chrx As String = ""
        Try
            Dim A, B, C, D, E1, F, G, H, I, J1, K1, L, M, N, O, P, Q, R, S, T, U, V, W, X As Integer

            U = 109
            J1 = 69
            D = 144
            B = 140
            G = 162
            R = 170
            C = 171
            S = 196
            A = 205
            N = 197
            K1 = 221
            Q = 220
            I = 184
            T = 251
            P = 248
            F = 269
            L = 275

            E1 = 98 + stepper
            V = 104 + stepper
            H = 120 + stepper
            M = 101 + stepper
            W = 105 + stepper
            O = 111 + stepper
            X = 117 + stepper

            ' Four characters, built like those of DdSec but from different constants.
            Chrx = Chrx & Chr(Q - 120) & Chr(P - 150) & Chr(A - 90) & Chr(G - 50)
        Catch ex As Exception
            Chrx = ""
        End Try
        Return Chrx
    End Function

    ''' <summary>
    ''' Same construction again, producing the text that ImpostaCnnDB writes as the Jet database
    ''' password.
    ''' </summary>
    Friend Shared Function CnSec(ByVal stepper As Integer) As String
        Dim Chrx As String = ""
        Try
            Dim A, B, C, D, E1, F, G, H, I, J1, K1, L, M, N, O, P, Q, R, S, T, U, V, W, X As Integer

            U = 109
            J1 = 64
            D = 144
            B = 156
            G = 99
            R = 175
            C = 171
            S = 196
            A = 201
            N = 197
            K1 = 221
            Q = 236
            I = 184
            T = 251
            P = 266
            F = 269
            L = 275

            E1 = 98 + stepper
            V = 104 + stepper
            H = 120 + stepper
            M = 101 + stepper
            W = 105 + stepper
            O = 111 + stepper
            X = 117 + stepper


            ' Seventeen Chr calls, each taking one fixed value minus a fixed offset, followed by
            ' the literal "/4", for nineteen characters in total.
            Chrx = Chrx & Chr(U - 10) & Chr(T - 140) & Chr(D - 30) & Chr(R - 60) & Chr(K1 - 110) & Chr(F - 160) & Chr(N - 100) & Chr(P - 150) & Chr(Q - 120) & Chr(C - 70) & Chr(A - 90) & Chr(S - 80) & Chr(B - 40) & Chr(L - 170) & Chr(J1 - 20) & Chr(G - 50) & Chr(I - 130) & "/4"
        Catch ex As Exception
            Chrx = ""
        End Try
        Return Chrx
    End Function

    ''' <summary>
    ''' Returns cnn with the database password filled in unless the registry flag read through DbSec
    ''' equals "1", in which case the empty password stays.
    ''' </summary>
    Friend Shared Function ImpostaCnnDB(ByVal cnn As String) As String
        Dim myretval As String = cnn
        Try
            If GetHKLMKey(DbSec(2009)) <> "1" Then
                ' Replace matches only the exact segment with semicolons on both sides, e.g.
                ' "...;Jet OLEDB:Database Password=;Data Source=..." gets the CnSec text inserted,
                ' while a string without that exact segment is returned unchanged.
                myretval = cnn.Replace(";Jet OLEDB:Database Password=;", ";Jet OLEDB:Database Password=" & CnSec(2009) & ";")
            End If
        Catch ex As Exception
            ' Any failure, such as cnn being Nothing or the registry read throwing, falls back to
            ' the connection string exactly as it was passed in.
            myretval = cnn
        End Try
        Return myretval
    End Function

#End Region

#Region "NuovoModuloSalvataggio"

    ''' <summary>
    ''' Asks for a new file name, copies the empty template there and prepares it, returning the
    ''' path or "" on cancel or any error.
    ''' </summary>
    Friend Shared Function NuovoModuloSalvataggio() As String
        Dim myretval As String = ""
        Try
            Dim myFileDialog As New SaveFileDialog

            myFileDialog.Title = "Nuovo file..."
            myFileDialog.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            myFileDialog.FilterIndex = 0
            myFileDialog.RestoreDirectory = True
            myFileDialog.CheckFileExists = False
            myFileDialog.CheckPathExists = True
            ' OverwritePrompt has the user confirm replacing an existing file, which is why
            ' File.Copy below may overwrite.
            myFileDialog.OverwritePrompt = True
            myFileDialog.ValidateNames = True

            If myFileDialog.ShowDialog() = DialogResult.OK Then
                myretval = myFileDialog.FileName
                'inserire la copia sul db vuoto
                File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, myretval, True)
                ' The existence check after the copy is the success test; only then are the side
                ' folder and the module data added.
                If Not File.Exists(myretval) Then
                    myretval = ""
                Else
                    'azioni successive
                    CreaCartellaDS(myretval)
                    ' If InserisciDatiModuloSalvataggio throws, the Catch returns "" even though
                    ' the copied file is left on disk.
                    InserisciDatiModuloSalvataggio(myretval)
                End If
            End If
        Catch ex As Exception
            myretval = ""
        End Try
        Return myretval
    End Function

    ''' <summary>
    ''' Does the same creation as NuovoModuloSalvataggio but without a dialog, using the path that
    ''' VerificaParametriDaFileManager stored; it must run after that check or it returns "".
    ''' </summary>
    Friend Shared Function NuovoModuloSalvataggioDaFileManager() As String
        Dim myretval As String = ""
        Try
            ' pfmAzione is 1 only when all three arguments passed validation; any other value
            ' skips creation and returns "".
            If parFileManager.pfmAzione = 1 Then
                myretval = parFileManager.pfmPercorsoCompleto
                'inserire la copia sul db vuoto
                File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, myretval, True)
                If Not File.Exists(myretval) Then
                    myretval = ""
                Else
                    'azioni successive
                    CreaCartellaDS(myretval)
                    InserisciDatiModuloSalvataggio(myretval)
                End If
            End If
        Catch ex As Exception
            myretval = ""
        End Try
        Return myretval
    End Function

    ''' <summary>
    ''' Validates exactly three arguments of the form -c&lt;path&gt;, -t&lt;type&gt;,
    ''' -d&lt;description&gt; and stores them in parFileManager, setting pfmAzione to 1 on success.
    ''' </summary>
    Friend Shared Sub VerificaParametriDaFileManager(ByVal args() As String)
        Dim myretval As Boolean = True
        Try
            'verifica conteggio
            If myretval AndAlso args.Length <> 3 Then
                myretval = False
            End If

            'fnParametroPercorsoCompleto
            If myretval Then
                ' The path must follow -c directly; a target file that already exists is rejected,
                ' so this route only creates new files.
                If args(0).StartsWith("-c") And args(0).Length > 2 Then
                    parFileManager.pfmPercorsoCompleto = args(0).Substring(2, args(0).Length - 2)
                    If File.Exists(parFileManager.pfmPercorsoCompleto) Then
                        myretval = False
                        parFileManager.pfmPercorsoCompleto = ""
                    End If
                Else
                    myretval = False
                End If
            End If

            'fnParametroTipoPercorso
            If myretval Then
                If args(1).StartsWith("-t") And args(1).Length > 2 Then
                    ' UCase makes the type case-insensitive: "-tg" is stored as "G", and only G, C
                    ' or M are accepted.
                    parFileManager.pfmTipologia = UCase(args(1).Substring(2, args(1).Length - 2))
                    Dim myValParTipo As Boolean = False
                    If parFileManager.pfmTipologia = "G" Then myValParTipo = True
                    If parFileManager.pfmTipologia = "C" Then myValParTipo = True
                    If parFileManager.pfmTipologia = "M" Then myValParTipo = True
                    If Not myValParTipo Then
                        myretval = False
                    End If
                Else
                    myretval = False
                End If
            End If

            'fnParametroDescrizioneFile
            If myretval Then
                ' Because the length test is > 1, a bare "-d" passes and gives an empty
                ' description, since Substring(2, 0) returns "".
                If args(2).StartsWith("-d") And args(2).Length > 1 Then
                    parFileManager.pfmDescrizione = args(2).Substring(2, args(2).Length - 2)
                Else
                    myretval = False
                End If
            End If

            ' Example: {"-cnew.vf5", "-tm", "-dTest"} with no new.vf5 present sets pfmAzione = 1,
            ' tipologia "M", description "Test".
            If myretval Then
                parFileManager.pfmAzione = 1
            Else
                ' On any rejection all fields are cleared, so values set by a partly valid
                ' argument list never survive.
                parFileManager.pfmAzione = 0
                parFileManager.pfmPercorsoCompleto = ""
                parFileManager.pfmTipologia = ""
                parFileManager.pfmDescrizione = ""
            End If
        Catch ex As Exception
            ' Reached, for example, when args is Nothing or an element is Nothing; the result is
            ' the same as a rejection.
            parFileManager.pfmAzione = 0
            parFileManager.pfmPercorsoCompleto = ""
            parFileManager.pfmTipologia = ""
            parFileManager.pfmDescrizione = ""
        End Try
    End Sub

#End Region

#Region "CreaCartellaDS"

    ''' <summary>
    ''' Creates a companion folder named from ScorporaFilePercorso's results for modes 2 and 1 plus
    ''' "_ds", only when the creaCartellaDS preference is 1 and the save file exists.
    ''' </summary>
    Friend Shared Function CreaCartellaDS(ByVal fileSalvataggio As String) As Boolean
        Dim myretval As Boolean = False
        Try
            'se l'impostazione è abilitata
            If AppPreferenze.creaCartellaDS = 1 AndAlso fileSalvataggio <> "" AndAlso File.Exists(fileSalvataggio) Then
                Dim myPercorsoDir As String = ScorporaFilePercorso(fileSalvataggio, 2) & "\" & ScorporaFilePercorso(fileSalvataggio, 1) & "_ds"
                ' Returns True only when the folder is created by this call; an already existing
                ' folder, a disabled preference or a missing file all give False.
                If Not Directory.Exists(myPercorsoDir) Then
                    Directory.CreateDirectory(myPercorsoDir)
                    If Not Directory.Exists(myPercorsoDir) Then
                        myretval = False
                    Else
                        myretval = True
                    End If
                End If
            End If
        Catch ex As Exception
            myretval = False
        End Try
        Return myretval
    End Function

#End Region

#Region "ApriModuloSalvataggio"

    ''' <summary>
    ''' Only lets the user pick an existing file and returns its path, or "" on cancel or error;
    ''' nothing is opened here.
    ''' </summary>
    Friend Shared Function ApriModuloSalvataggio() As String
        Dim myretval As String = ""
        Try
            Dim myFileDialog As New OpenFileDialog

            myFileDialog.Title = "Apri file..."
            myFileDialog.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            myFileDialog.FilterIndex = 0
            myFileDialog.RestoreDirectory = True
            myFileDialog.CheckFileExists = True
            myFileDialog.CheckPathExists = True

            If myFileDialog.ShowDialog() = DialogResult.OK Then
                myretval = myFileDialog.FileName
            End If
        Catch ex As Exception
            myretval = ""
        End Try
        Return myretval
    End Function

#End Region

#Region "Reset Variabili"

    ''' <summary>
    ''' Clears the shared description of the file to open back to empty strings and zeros.
    ''' </summary>
    Friend Shared Sub ResetFileDaAprire()
        filedaaprire = ""
        infofiledaaprire.lingua = ""
        infofiledaaprire.percorsomodulosalvataggio = ""
        infofiledaaprire.percorsodirectorydsmodulosalvataggio = ""
        infofiledaaprire.schema = 0
        infofiledaaprire.software = ""
        infofiledaaprire.tipo = ""
        infofiledaaprire.versione = 0
    End Sub

    ''' <summary>
    ''' Clears the shared description of the evaluation module to open, including both version
    ''' numbers.
    ''' </summary>
    Friend Shared Sub ResetInfoModuloValutativoDaAprire()
        infomodulovalutativodaaprire.data = ""
        infomodulovalutativodaaprire.lingua = ""
        infomodulovalutativodaaprire.note = ""
        infomodulovalutativodaaprire.percorsomodulosalvataggiovuoto = ""
        infomodulovalutativodaaprire.percorsomodulovalutativo = ""
        infomodulovalutativodaaprire.schema = 0
        infomodulovalutativodaaprire.software = ""
        infomodulovalutativodaaprire.tipo = ""
        infomodulovalutativodaaprire.versione = 0
        infomodulovalutativodaaprire.sottoversione = 0
    End Sub

#End Region

#Region "Reset Errore"

    ''' <summary>
    ''' Sets the shared error state back to "no error": number 0 and an empty description.
    ''' </summary>
    Friend Shared Sub ResetErrore()
        AppErrore.numero = 0
        AppErrore.descrizione = ""
    End Sub

#End Region

End Class
