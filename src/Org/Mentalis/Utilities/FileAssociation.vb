Namespace Org.Mentalis.Utilities

    ''' <summary>
    ''' Associates a file extension with a program in the registry under HKEY_CLASSES_ROOT:
    ''' the ".ext" key names the file type (ProperName) and its content type, the file type key
    ''' holds the description (FullName), the icon (DefaultIcon) and one shell\caption\command
    ''' key for each command added. Create writes these keys, Remove deletes them.
    ''' </summary>
    Friend Class FileAssociation

        ''' <summary>
        ''' Keeps all settings of one association in a single FileType value that every property
        ''' reads and writes, along with two parallel lists of command captions and command lines.
        ''' Callers set the properties and call AddCommand for each verb, then call Create to write
        ''' the keys. Remove needs only Extension and ProperName. Create reads the lists by index,
        ''' so caption i pairs with command i, and AddCommand keeps them in step by always adding to
        ''' both.
        ''' </summary>
        Private mFileType As FileType

        ''' <summary>
        ''' Both lists are created here, so Create works even when no command was added. IconIndex
        ''' starts at 0.
        ''' </summary>
        Public Sub New()
            mFileType.Commands.Captions = New System.Collections.ArrayList
            mFileType.Commands.Commands = New System.Collections.ArrayList
            mFileType.IconIndex = 0
        End Sub

        ' Extension without the leading dot, e.g. "vf5".
        Public Property Extension() As String
            Get
                Return mFileType.Extension
            End Get
            Set(ByVal value As String)
                mFileType.Extension = value
            End Set
        End Property

        Public Property ContentType() As String
            Get
                Return mFileType.ContentType
            End Get
            Set(ByVal value As String)
                mFileType.ContentType = value
            End Set
        End Property

        Public Property FullName() As String
            Get
                Return mFileType.FullName
            End Get
            Set(ByVal value As String)
                mFileType.FullName = value
            End Set
        End Property

        Public Property ProperName() As String
            Get
                Return mFileType.ProperName
            End Get
            Set(ByVal value As String)
                mFileType.ProperName = value
            End Set
        End Property

        Public Property IconPath() As String
            Get
                Return mFileType.IconPath
            End Get
            Set(ByVal value As String)
                mFileType.IconPath = value
            End Set
        End Property

        Public Property IconIndex() As Short
            Get
                Return mFileType.IconIndex
            End Get
            Set(ByVal value As Short)
                mFileType.IconIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Call before Create. Commands added afterwards are not written until Create runs again.
        ''' </summary>
        Public Sub AddCommand(ByVal caption As String, ByVal command As String)
            mFileType.Commands.Captions.Add(caption)
            mFileType.Commands.Commands.Add(command)
        End Sub

        Public Sub Create()
            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot

            ' CreateSubKey opens the key when it already exists, so a second Create overwrites
            ' values but leaves in place shell keys whose captions are no longer listed.
            Using extKey As Microsoft.Win32.RegistryKey = root.CreateSubKey("." & mFileType.Extension)
                extKey.SetValue("", mFileType.ProperName)
                ' In VB, Nothing compares equal to "", so an unset content type writes no value.
                ' IconPath below follows the same rule.
                If mFileType.ContentType <> "" Then extKey.SetValue("Content Type", mFileType.ContentType)
            End Using

            Using typeKey As Microsoft.Win32.RegistryKey = root.CreateSubKey(mFileType.ProperName)
                typeKey.SetValue("", mFileType.FullName)
                If mFileType.IconPath <> "" Then
                    Using iconKey As Microsoft.Win32.RegistryKey = typeKey.CreateSubKey("DefaultIcon")
                        ' For example, IconPath "app.exe" with IconIndex 2 is stored as
                        ' "app.exe,2".
                        iconKey.SetValue("", mFileType.IconPath & "," & mFileType.IconIndex.ToString())
                    End Using
                End If
                For i As Integer = 0 To mFileType.Commands.Captions.Count - 1
                    ' Each caption becomes a verb key under shell, and the default value of its
                    ' command subkey holds the command line.
                    Using cmdKey As Microsoft.Win32.RegistryKey = typeKey.CreateSubKey("shell\" & CStr(mFileType.Commands.Captions(i)) & "\command")
                        cmdKey.SetValue("", CStr(mFileType.Commands.Commands(i)))
                    End Using
                Next
            End Using
        End Sub

        Public Sub Remove()
            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot
            ' With False, a missing key is skipped instead of throwing, so Remove can run even if
            ' Create never did.
            root.DeleteSubKeyTree("." & mFileType.Extension, False)
            root.DeleteSubKeyTree(mFileType.ProperName, False)
        End Sub

    End Class

End Namespace
