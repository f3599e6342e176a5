' Stand-in for the Jet OLE DB provider handing work to SQLite: what Jet takes and SQLite does not. The connection
' string's Data Source, the Jet SQL the program sends, and the values SQLite hands back (see OleDbConnection.vb).

Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetToSqlite

        Private Sub New()
        End Sub

        ' The value of the "Data Source" key; a value may be quoted with " or ' (a doubled quote stands for one).
        ' Keys after it are not looked at.
        Friend Shared Function DataSourceOf(ByVal connectionString As String) As String
            Dim s As String = If(connectionString, "")
            Dim i As Integer = 0
            While i < s.Length
                Dim eq As Integer = s.IndexOf("="c, i)
                If eq < 0 Then Exit While
                Dim key As String = s.Substring(i, eq - i).Trim()
                Dim j As Integer = eq + 1
                While j < s.Length AndAlso s(j) = " "c
                    j += 1
                End While
                Dim value As New Text.StringBuilder()
                If j < s.Length AndAlso (s(j) = """"c OrElse s(j) = "'"c) Then
                    Dim quote As Char = s(j)
                    j += 1
                    While j < s.Length
                        If s(j) = quote Then
                            If j + 1 < s.Length AndAlso s(j + 1) = quote Then
                                value.Append(quote)
                                j += 2
                                Continue While
                            End If
                            j += 1
                            Exit While
                        End If
                        value.Append(s(j))
                        j += 1
                    End While
                    Dim semi As Integer = s.IndexOf(";"c, j)
                    i = If(semi < 0, s.Length, semi + 1)
                Else
                    Dim semi As Integer = s.IndexOf(";"c, j)
                    If semi < 0 Then semi = s.Length
                    value.Append(s, j, semi - j)
                    i = semi + 1
                End If
                If String.Equals(key, "Data Source", StringComparison.OrdinalIgnoreCase) Then Return value.ToString().Trim()
            End While
            Return ""
        End Function

        ' The file a Data Source names, with the program's "\" separators made usable off Windows.
        Friend Shared Function FilePath(ByVal dataSource As String) As String
            If IO.Path.DirectorySeparatorChar = "/"c Then Return dataSource.Replace("\"c, "/"c)
            Return dataSource
        End Function

        Private Shared ReadOnly Identity As New Regex("@@IDENTITY\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly CreateTable As New Regex("^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly CounterColumn As New Regex("(?<=[(,]\s*\w+\s+)COUNTER\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AddNotNullColumn As New Regex(
            "^(?<head>\s*ALTER\s+TABLE\s+\S+\s+ADD\s+(COLUMN\s+)?\S+\s+(?<type>\w+)(\s*\(\s*\d+\s*\))?\s+NOT\s+NULL)(?<tail>\s*;?\s*)$",
            RegexOptions.IgnoreCase)
        Private Shared ReadOnly NumericType As New Regex(
            "^(INT|INTEGER|LONG|SHORT|SMALLINT|BYTE|TINYINT|BIT|YESNO|LOGICAL|BOOLEAN|SINGLE|DOUBLE|FLOAT|REAL|CURRENCY|MONEY|DECIMAL|NUMERIC)$",
            RegexOptions.IgnoreCase)

        ' Jet SQL into SQLite SQL, for the constructs the program uses that SQLite does not take:
        ' - @@IDENTITY (last counter value on the connection) is last_insert_rowid();
        ' - a COUNTER column in CREATE TABLE is an auto-numbered INTEGER PRIMARY KEY;
        ' - ALTER TABLE ... ADD COLUMN ... NOT NULL needs a default in SQLite for the rows already there
        '   ('' for text, 0 for numbers; the program then fills those columns itself).
        Friend Shared Function Rewrite(ByVal sql As String) As String
            If sql Is Nothing Then Return ""
            Dim result As String = Identity.Replace(sql, "last_insert_rowid()")
            If CreateTable.IsMatch(result) Then
                result = CounterColumn.Replace(result, "INTEGER PRIMARY KEY AUTOINCREMENT")
            End If
            Dim m As Match = AddNotNullColumn.Match(result)
            If m.Success Then
                Dim defaultValue As String = If(NumericType.IsMatch(m.Groups("type").Value), "0", "''")
                result = m.Groups("head").Value & " DEFAULT " & defaultValue & m.Groups("tail").Value
            End If
            Return result
        End Function

        ' Jet's whole numbers are 32-bit: an Int64 from SQLite that fits comes back as Int32.
        Friend Shared Function ToJetValue(ByVal value As Object) As Object
            If TypeOf value Is Long Then
                Dim n As Long = DirectCast(value, Long)
                If n >= Integer.MinValue AndAlso n <= Integer.MaxValue Then Return CInt(n)
            End If
            Return value
        End Function

        Friend Shared Function ToJetType(ByVal type As Type) As Type
            If type Is GetType(Long) Then Return GetType(Integer)
            Return type
        End Function

    End Class

End Namespace
