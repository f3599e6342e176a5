' Plain data records describing a file type, including its extension, names, content type, icon
' and a CommandList.
Namespace Org.Mentalis.Utilities
    
    Friend Structure FileType
        Dim Commands As CommandList
        Dim Extension As String
        Dim ProperName As String
        Dim FullName As String
        Dim ContentType As String
        Dim IconPath As String
        Dim IconIndex As Short
        
    End Structure
    
    Friend Structure CommandList
        ''' <summary>
        ''' As structure fields, both ArrayLists start as Nothing until assigned.
        ''' </summary>
        Dim Captions As System.Collections.ArrayList
        Dim Commands As System.Collections.ArrayList
        
    End Structure
End Namespace
