' Build-time tool: stores the text of a module database in the form the program reads.
' DirMod\<name>.dsm is first written in plain text from modulo.sql (and the module's SQL of
' differences). This tool opens it through the
' program's own ComponentModuloDataLayer, runs the program's own ClassMain.DecryptaModuloValutativo
' over it (on text the routine is its own inverse), writes the changed text back with the module
' adapters, then opens the file again and checks that the program reads back the plain text.
' The numbers that DecryptNumerico shifts are already stored shifted by modulo.sql.

Module Codifica

    ' The module tables in the order ClassMain.caricaModuloValutativo fills them (parents first).
    Private ReadOnly Tabelle() As String = {"Sezioni", "CapitoliCompilativi", "CapitoliValutativi",
        "RequisitiCompilativi", "RequisitiValutativi", "Paragrafi", "ElementiCompilativi", "Commi",
        "ElementiValutativi", "ElementiMultipli", "RisposteMultiple", "AiutiCompilativi",
        "AiutiValutativi", "Allegati", "Esempi", "Norme", "NormeParagrafi",
        "NormeParagrafi_RequisitiCompilativi", "NormeParagrafi_RequisitiValutativi", "Variabili",
        "DatiModulo"}

    Function Main(ByVal args() As String) As Integer
        Try
            Dim percorso As String = IO.Path.GetFullPath(args(0))

            Dim dl As ComponentModuloDataLayer = Carica(percorso)
            Dim ds As DataSet = CType(Membro(dl, "dsModulo"), DataSet)
            Dim chiaro As DataSet = ds.Copy()
            Dim scritto As DataSet = ds.Copy()

            ClassMain.DecryptaModuloValutativo(dl)

            Dim errori As New List(Of String)
            Dim testi As Integer = 0
            For Each nome As String In Tabelle
                Dim tabella As DataTable = scritto.Tables(nome)
                For i As Integer = 0 To tabella.Rows.Count - 1
                    For Each colonna As DataColumn In tabella.Columns
                        If colonna.DataType Is GetType(String) AndAlso Not ds.Tables(nome).Rows(i).IsNull(colonna.ColumnName) Then
                            Dim valore As String = CStr(ds.Tables(nome).Rows(i)(colonna.ColumnName))
                            If Not valore.Equals(tabella.Rows(i)(colonna)) Then
                                ' SQLite gives text back only up to a NUL character.
                                Dim posizioni As String = ""
                                For p As Integer = 0 To valore.Length - 1
                                    If valore(p) = ChrW(0) Then posizioni &= " " & (p + 1).ToString
                                Next
                                If posizioni <> "" Then
                                    errori.Add(nome & "." & colonna.ColumnName & " riga " & (i + 1).ToString & ", caratteri" & posizioni & ": " & CStr(tabella.Rows(i)(colonna)))
                                End If
                                tabella.Rows(i)(colonna) = valore
                                testi += 1
                            End If
                        End If
                    Next
                Next
            Next
            If errori.Count > 0 Then
                Console.Error.WriteLine("Codifica: testi che il modulo non puo' contenere (cambiare il testo in modulo.sql):")
                For Each errore As String In errori
                    Console.Error.WriteLine("  " & errore)
                Next
                Return 2
            End If

            For Each nome As String In Tabelle
                If scritto.Tables(nome).GetChanges() IsNot Nothing Then
                    Membro(dl, "da" & nome).Update(scritto.Tables(nome))
                End If
            Next

            ' Read back as the program does and compare with the plain rows.
            Dim verifica As ComponentModuloDataLayer = Carica(percorso)
            ClassMain.DecryptaModuloValutativo(verifica)
            Dim letto As DataSet = CType(Membro(verifica, "dsModulo"), DataSet)
            For Each nome As String In Tabelle
                If letto.Tables(nome).Rows.Count <> chiaro.Tables(nome).Rows.Count Then
                    errori.Add(nome & ": righe " & letto.Tables(nome).Rows.Count.ToString & " invece di " & chiaro.Tables(nome).Rows.Count.ToString)
                    Continue For
                End If
                For i As Integer = 0 To chiaro.Tables(nome).Rows.Count - 1
                    For Each colonna As DataColumn In chiaro.Tables(nome).Columns
                        If colonna.DataType Is GetType(String) AndAlso Not letto.Tables(nome).Rows(i)(colonna.ColumnName).Equals(chiaro.Tables(nome).Rows(i)(colonna)) Then
                            errori.Add(nome & "." & colonna.ColumnName & " riga " & (i + 1).ToString & ": letto """ & letto.Tables(nome).Rows(i)(colonna.ColumnName).ToString & """")
                        End If
                    Next
                Next
            Next
            If errori.Count > 0 Then
                Console.Error.WriteLine("Codifica: il programma non rilegge il modulo scritto:")
                For Each errore As String In errori
                    Console.Error.WriteLine("  " & errore)
                Next
                Return 3
            End If

            Console.WriteLine("Codifica: " & IO.Path.GetFileName(percorso) & ", " & testi.ToString & " testi")
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("Codifica: " & ex.ToString)
            Return 1
        End Try
    End Function

    ' Opens the module through the program's data layer, with the connection string the program uses
    ' (ClassMain.caricaModuloValutativo), and fills every table.
    Private Function Carica(ByVal percorso As String) As ComponentModuloDataLayer
        Dim dl As New ComponentModuloDataLayer()
        Dim imposta As MethodInfo = GetType(ClassMain).GetMethod("ImpostaCnnDB", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Membro(dl, "cnnModulo").ConnectionString = imposta.Invoke(Nothing, New Object() {"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & percorso & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"})
        Dim ds As Object = Membro(dl, "dsModulo")
        For Each nome As String In Tabelle
            Membro(dl, "da" & nome).Fill(ds, nome)
        Next
        Return dl
    End Function

    ' The data layer's members are Friend in the program: they are reached by name.
    Private Function Membro(ByVal oggetto As Object, ByVal nome As String) As Object
        Return oggetto.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(oggetto, Nothing)
    End Function

End Module
