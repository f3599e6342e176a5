' Reads a sectioned text block from the clipboard and tests what kind of block the clipboard
' holds. GetCD accepts text beginning with "#DSVF", treats its first line as a header that is
' repeated before each section, and gathers up to twenty sections into the cliTesto fields of a
' StrClipboard, with the header kept in cliTipo. CheckTipoCD only compares the start of the
' clipboard text with a given prefix and parses nothing. Both read the text through GetClipboard
' and catch any exception, returning a default result instead.
Partial Public Class ClassMain

    ''' <summary>
    ''' Parses the clipboard into sections split by header lines. For example, "#DSVF x", "A", "B",
    ''' "#DSVF x", "C" (joined by NewLine) yields cliTipo "#DSVF x", cliTesto01 "A" + NewLine + "B",
    ''' and cliTesto02 "C".
    ''' </summary>
    Friend Shared Function GetCD() As StrClipboard
        Dim appunti As StrClipboard
        ' Every field starts as "" so that sections that are unused, empty or not parsed come back
        ' as empty strings, not Nothing.
        appunti.cliTesto01 = ""
        appunti.cliTesto02 = ""
        appunti.cliTesto03 = ""
        appunti.cliTesto04 = ""
        appunti.cliTesto05 = ""
        appunti.cliTesto06 = ""
        appunti.cliTesto07 = ""
        appunti.cliTesto08 = ""
        appunti.cliTesto09 = ""
        appunti.cliTesto10 = ""
        appunti.cliTesto11 = ""
        appunti.cliTesto12 = ""
        appunti.cliTesto13 = ""
        appunti.cliTesto14 = ""
        appunti.cliTesto15 = ""
        appunti.cliTesto16 = ""
        appunti.cliTesto17 = ""
        appunti.cliTesto18 = ""
        appunti.cliTesto19 = ""
        appunti.cliTesto20 = ""
        appunti.cliTipo = ""
        Dim testo As String
        Dim righe() As String
        Dim sezione As Integer
        Dim primaRiga As Boolean
        Dim i As Integer

        Try
            testo = GetClipboard()
            If testo <> "" And testo.StartsWith("#DSVF") Then
                ' NewLine contains no regex metacharacters, so this splits on each exact NewLine
                ' sequence. A trailing NewLine gives an empty last element, which adds a final
                ' NewLine to the last section.
                righe = System.Text.RegularExpressions.Regex.Split(testo, Environment.NewLine)
                sezione = 0
                ' The first line is the section marker. It is compared by exact equality below, so
                ' a content line identical to it would start a new section instead of being kept
                ' as text.
                appunti.cliTipo = righe(0)
                primaRiga = True
                For i = 0 To righe.Length - 1
                    ' Index 0 always matches here, so the first section is numbered 1. Two markers
                    ' in a row leave that section's field as "".
                    If righe(i) = righe(0) Then
                        sezione += 1
                        primaRiga = True
                    Else
                        ' primaRiga separates the first line of a section, added with no leading
                        ' NewLine, from later lines, which are each prefixed with NewLine. This
                        ' avoids a leading line break in every field.
                        If Not primaRiga Then
                            Select Case sezione
                                Case 1
                                    ' Sections past 20 match no Case and are dropped, while
                                    ' sezione keeps counting.
                                    appunti.cliTesto01 = appunti.cliTesto01 & Environment.NewLine & righe(i)
                                Case 2
                                    appunti.cliTesto02 = appunti.cliTesto02 & Environment.NewLine & righe(i)
                                Case 3
                                    appunti.cliTesto03 = appunti.cliTesto03 & Environment.NewLine & righe(i)
                                Case 4
                                    appunti.cliTesto04 = appunti.cliTesto04 & Environment.NewLine & righe(i)
                                Case 5
                                    appunti.cliTesto05 = appunti.cliTesto05 & Environment.NewLine & righe(i)
                                Case 6
                                    appunti.cliTesto06 = appunti.cliTesto06 & Environment.NewLine & righe(i)
                                Case 7
                                    appunti.cliTesto07 = appunti.cliTesto07 & Environment.NewLine & righe(i)
                                Case 8
                                    appunti.cliTesto08 = appunti.cliTesto08 & Environment.NewLine & righe(i)
                                Case 9
                                    appunti.cliTesto09 = appunti.cliTesto09 & Environment.NewLine & righe(i)
                                Case 10
                                    appunti.cliTesto10 = appunti.cliTesto10 & Environment.NewLine & righe(i)
                                Case 11
                                    appunti.cliTesto11 = appunti.cliTesto11 & Environment.NewLine & righe(i)
                                Case 12
                                    appunti.cliTesto12 = appunti.cliTesto12 & Environment.NewLine & righe(i)
                                Case 13
                                    appunti.cliTesto13 = appunti.cliTesto13 & Environment.NewLine & righe(i)
                                Case 14
                                    appunti.cliTesto14 = appunti.cliTesto14 & Environment.NewLine & righe(i)
                                Case 15
                                    appunti.cliTesto15 = appunti.cliTesto15 & Environment.NewLine & righe(i)
                                Case 16
                                    appunti.cliTesto16 = appunti.cliTesto16 & Environment.NewLine & righe(i)
                                Case 17
                                    appunti.cliTesto17 = appunti.cliTesto17 & Environment.NewLine & righe(i)
                                Case 18
                                    appunti.cliTesto18 = appunti.cliTesto18 & Environment.NewLine & righe(i)
                                Case 19
                                    appunti.cliTesto19 = appunti.cliTesto19 & Environment.NewLine & righe(i)
                                Case 20
                                    appunti.cliTesto20 = appunti.cliTesto20 & Environment.NewLine & righe(i)
                            End Select
                        Else
                            ' This is the first content line after a marker, so it is appended
                            ' with no separator. Resetting the flag makes the following lines take
                            ' the NewLine prefix.
                            primaRiga = False
                            Select Case sezione
                                Case 1
                                    appunti.cliTesto01 = appunti.cliTesto01 & righe(i)
                                Case 2
                                    appunti.cliTesto02 = appunti.cliTesto02 & righe(i)
                                Case 3
                                    appunti.cliTesto03 = appunti.cliTesto03 & righe(i)
                                Case 4
                                    appunti.cliTesto04 = appunti.cliTesto04 & righe(i)
                                Case 5
                                    appunti.cliTesto05 = appunti.cliTesto05 & righe(i)
                                Case 6
                                    appunti.cliTesto06 = appunti.cliTesto06 & righe(i)
                                Case 7
                                    appunti.cliTesto07 = appunti.cliTesto07 & righe(i)
                                Case 8
                                    appunti.cliTesto08 = appunti.cliTesto08 & righe(i)
                                Case 9
                                    appunti.cliTesto09 = appunti.cliTesto09 & righe(i)
                                Case 10
                                    appunti.cliTesto10 = appunti.cliTesto10 & righe(i)
                                Case 11
                                    appunti.cliTesto11 = appunti.cliTesto11 & righe(i)
                                Case 12
                                    appunti.cliTesto12 = appunti.cliTesto12 & righe(i)
                                Case 13
                                    appunti.cliTesto13 = appunti.cliTesto13 & righe(i)
                                Case 14
                                    appunti.cliTesto14 = appunti.cliTesto14 & righe(i)
                                Case 15
                                    appunti.cliTesto15 = appunti.cliTesto15 & righe(i)
                                Case 16
                                    appunti.cliTesto16 = appunti.cliTesto16 & righe(i)
                                Case 17
                                    appunti.cliTesto17 = appunti.cliTesto17 & righe(i)
                                Case 18
                                    appunti.cliTesto18 = appunti.cliTesto18 & righe(i)
                                Case 19
                                    appunti.cliTesto19 = appunti.cliTesto19 & righe(i)
                                Case 20
                                    appunti.cliTesto20 = appunti.cliTesto20 & righe(i)
                            End Select
                        End If
                    End If
                Next
            End If

        Catch ex As Exception

        End Try

        ' If an exception is caught partway through, the fields already filled are returned as
        ' they are, and the rest stay "".
        Return appunti
    End Function

    ''' <summary>
    ''' Returns True only when the clipboard text begins with tipo. It is a cheap check on the kind
    ''' of block and does not split it into sections.
    ''' </summary>
    Friend Shared Function CheckTipoCD(ByVal tipo As String) As Boolean
        Dim risultato As Boolean = False

        Try
            Dim testo As String = GetClipboard()
            ' An empty tipo or an empty clipboard gives False, even though any string starts with
            ' "". The one-argument StartsWith compares using the current culture.
            If tipo <> "" And testo <> "" And testo.StartsWith(tipo) Then
                risultato = True
            End If

        Catch ex As Exception

            ' A failure to read the clipboard counts as no match.
            risultato = False

        End Try

        Return risultato
    End Function

End Class
