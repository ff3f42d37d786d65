''' <summary>
''' Finds the Dropbox business folder by reading the client's info.json from the local or roaming
''' application-data folder and handing its text to Parse. Parse flattens the JSON with string
''' replacement rather than a JSON parser, giving account records of type, host and path that
''' GetFolder then scans. The nested account class only holds those three strings.
''' CheckDropboxFolder, given a base folder and a subfolder name, returns that subfolder or lets the
''' user browse for one.
''' </summary>
Public Class GetDropbox

    Public Function GetFolder() As String
        Dim Folder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim AppDataFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim FileName As String = "dropbox/info.json"
        Dim ReturnValue As String = String.Empty
        Dim JsonString As String = String.Empty
        Dim DropBoxFile As String = My.Computer.FileSystem.CombinePath(Folder, FileName)

        If My.Computer.FileSystem.FileExists(DropBoxFile) Then
            JsonString = My.Computer.FileSystem.ReadAllText(DropBoxFile)
        End If

        ' ReturnValue is still empty here, so the roaming folder is checked as well; if its file
        ' exists, that text replaces whatever was read from the local folder.
        If ReturnValue.Length = 0 Then
            DropBoxFile = My.Computer.FileSystem.CombinePath(AppDataFolder, FileName)

            If My.Computer.FileSystem.FileExists(DropBoxFile) Then
                JsonString = My.Computer.FileSystem.ReadAllText(DropBoxFile)
            End If
        End If

        ' If neither file was found, the result stays an empty string.
        If JsonString.Length > 0 Then
            Dim DAcct As Collection = Me.Parse(JsonString)
            ' Each business account overwrites the result, so the last one listed wins, and
            ' personal accounts are ignored.
            For Each Dbx As DropboxAcct In DAcct
                If Dbx.Type.ToLower.Contains("business") Then
                    ReturnValue = Dbx.Path
                End If
            Next
        End If

        Return ReturnValue
    End Function
    Private Function CheckDropboxFolder(ByVal dbFolder As String, ByVal XMLNAme As String) As String
        If My.Computer.FileSystem.DirectoryExists(dbFolder) Then
            Dim Path As String = My.Computer.FileSystem.CombinePath(dbFolder, XMLNAme)
            If My.Computer.FileSystem.DirectoryExists(Path) Then
                Return Path
            Else

                Dim FolderB As New System.Windows.Forms.FolderBrowserDialog
                FolderB.SelectedPath = dbFolder
                FolderB.Description = "Please browse to the folder containing the XML Results."
                Dim Result As System.Windows.Forms.DialogResult = FolderB.ShowDialog
                If Result = System.Windows.Forms.DialogResult.OK Then
                    My.Settings.Save()
                    Return FolderB.SelectedPath
                Else
                    ' Cancelling the dialog, like a missing base folder below, gives an empty
                    ' string rather than an exception.
                    Return String.Empty
                End If
            End If
        Else
            Return String.Empty
        End If

    End Function
    Private Class DropboxAcct
        Private mType As String
        Private mHost As String
        Private mPath As String
        Public Sub New(ByVal Type As String, ByVal Host As String, ByVal Path As String)
            mType = Type
            mHost = Host
            mPath = Path
        End Sub
        Public Property Type() As String
            Get
                Return mType
            End Get
            Set(ByVal value As String)
                mType = value
            End Set
        End Property
        Public Property Host() As String
            Get
                Return mHost
            End Get
            Set(ByVal value As String)
                mHost = value
            End Set
        End Property
        Public Property Path() As String
            Get
                Return mPath
            End Get
            Set(ByVal value As String)
                mPath = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Braces and commas become line breaks and quotes are dropped, so each key-value pair lands on
    ''' its own line. For example, {"business": {"path": "C:\\Box", "host": 5}} gives the lines
    ''' business:, path: C:\\Box and host: 5, which become Type business, Path C:\Box and Host 5.
    ''' </summary>
    Public Function Parse(ByVal S As String) As Collection
        S = Replace(S, "{", vbNewLine)
        S = Replace(S, "}", vbNewLine)
        S = Replace(S, ",", vbNewLine)
        S = Replace(S, """", "")
        Dim CC As New Collection

        Dim myWords() As String = Split(S, vbNewLine)

        Dim Type As String = String.Empty
        Dim Host As String = String.Empty
        Dim Path As String = String.Empty
        For Each V As String In myWords
            ' An account is emitted only after all three fields are filled, checked before the
            ' next line is handled; the fields are then cleared for the next account.
            If Type.Length > 0 And Host.Length > 0 And Path.Length > 0 Then
                CC.Add(New DropboxAcct(Type, Host, Path))
                Type = String.Empty
                Host = String.Empty
                Path = String.Empty
            End If
            ' Lines of two characters or fewer, such as the blanks left between adjacent braces,
            ' are skipped.
            If V.Length > 2 Then
                If V.ToLower.Contains("business") Or V.ToLower.Contains("personal") Then
                    Type = V
                    ' Removing the colon and spaces turns business: into business.
                    Type = Replace(Type, ":", "")
                    Type = Replace(Type, " ", "")
                ElseIf V.ToLower.Contains("host") Then
                    ' The value is everything after the first colon, so a drive letter's colon
                    ' later in a path is kept.
                    Host = V.Substring(V.IndexOf(":") + 1).Trim
                ElseIf V.ToLower.Contains("path") Then
                    Path = V.Substring(V.IndexOf(":") + 1).Trim
                    ' JSON stores backslashes doubled; this restores single ones.
                    Path = Replace(Path, "\\", "\")

                End If
            End If

        Next

        ' The last account has no following line to trigger the check in the loop, so it is added
        ' here.
        If Type.Length > 0 And Host.Length > 0 And Path.Length > 0 Then
            CC.Add(New DropboxAcct(Type, Host, Path))
            Type = String.Empty
            Host = String.Empty
            Path = String.Empty
        End If
        Return CC
    End Function
End Class
