''' <summary>
''' Shows one folder: its subfolders and the files that match Filters, were last written between
''' FirstDate and LastDate and whose name contains Filter. Double-clicking a subfolder opens it;
''' selecting a file raises FileSelected.
''' </summary>
Public Class FolderView

    Private mPath As String = String.Empty
    Private mFilters As String = "*.*"
    Private mFilter As String = String.Empty
    Private mFavFilter As String
    Private mFirstDate As Date = Date.MinValue
    Private mLastDate As Date = Date.MaxValue
    Private mAutoFilterOn As Boolean
    Private mShowMyDocuments As Boolean = True
    Private mShowCurrentUserData As Boolean = True
    Private mShowDownloads As Boolean = True
    Private mShowDropbox As Boolean
    Private mDropboxFolder As String
    Private mFile As String = String.Empty
    Private mSortColumn As Integer = -1
    Private mSortOrder As SortOrder = SortOrder.Ascending

    ''' <summary>
    ''' Raised when a file is selected; Str is its full path.
    ''' </summary>
    Public Event FileSelected(ByVal sender As Object, ByVal e As StringEventArgs)

    ''' <summary>
    ''' The folder shown. A folder that does not exist gives an empty list.
    ''' </summary>
    Public Property Path() As String
        Get
            Return mPath
        End Get
        Set(ByVal value As String)
            If value Is Nothing Then value = String.Empty
            mPath = value
            RefreshFolder()
        End Set
    End Property

    ''' <summary>
    ''' The folder shown, or Nothing when no path is set. Setting Nothing changes nothing.
    ''' </summary>
    Public Property Folder() As IO.DirectoryInfo
        Get
            If mPath.Length = 0 Then Return Nothing
            Return New IO.DirectoryInfo(mPath)
        End Get
        Set(ByVal value As IO.DirectoryInfo)
            If value IsNot Nothing Then Path = value.FullName
        End Set
    End Property

    ''' <summary>
    ''' One or more file patterns separated by ";", e.g. "*.sdf" or "*.bin;*.xml". Empty means "*.*".
    ''' </summary>
    Public Property Filters() As String
        Get
            Return mFilters
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then value = "*.*"
            mFilters = value
            RefreshFolder()
        End Set
    End Property

    ''' <summary>
    ''' The text of the filter box. Only files whose name contains it are listed.
    ''' </summary>
    Public Property Filter() As String
        Get
            Return ToolStripComboBoxFilter.Text
        End Get
        Set(ByVal value As String)
            If value Is Nothing Then value = String.Empty
            mFilter = value
            ToolStripComboBoxFilter.Text = value
            RefreshFolder()
        End Set
    End Property

    ''' <summary>
    ''' A remembered filter text, offered in the filter box's drop-down list.
    ''' </summary>
    Public Property FavFilter() As String
        Get
            Return mFavFilter
        End Get
        Set(ByVal value As String)
            mFavFilter = value
            ' Clearing the list may clear the box, so its text is put back.
            Dim BoxText As String = ToolStripComboBoxFilter.Text
            ToolStripComboBoxFilter.Items.Clear()
            If Not String.IsNullOrEmpty(value) Then ToolStripComboBoxFilter.Items.Add(value)
            ToolStripComboBoxFilter.Text = BoxText
        End Set
    End Property

    ''' <summary>
    ''' When True the filter applies as the user types; otherwise when Enter is pressed.
    ''' </summary>
    Public Property AutoFilterOn() As Boolean
        Get
            Return mAutoFilterOn
        End Get
        Set(ByVal value As Boolean)
            mAutoFilterOn = value
        End Set
    End Property

    ''' <summary>
    ''' Files last written before this time are not listed.
    ''' </summary>
    Public Property FirstDate() As Date
        Get
            Return mFirstDate
        End Get
        Set(ByVal value As Date)
            mFirstDate = value
            RefreshFolder()
        End Set
    End Property

    ''' <summary>
    ''' Files last written after this time are not listed.
    ''' </summary>
    Public Property LastDate() As Date
        Get
            Return mLastDate
        End Get
        Set(ByVal value As Date)
            mLastDate = value
            RefreshFolder()
        End Set
    End Property

    Public Property View() As System.Windows.Forms.View
        Get
            Return ListViewFiles.View
        End Get
        Set(ByVal value As System.Windows.Forms.View)
            ListViewFiles.View = value
        End Set
    End Property

    Public Property ShowMyDocuments() As Boolean
        Get
            Return mShowMyDocuments
        End Get
        Set(ByVal value As Boolean)
            mShowMyDocuments = value
            ToolStripButtonMyDocuments.Visible = value
        End Set
    End Property

    Public Property ShowCurrentUserData() As Boolean
        Get
            Return mShowCurrentUserData
        End Get
        Set(ByVal value As Boolean)
            mShowCurrentUserData = value
            ToolStripButtonUserData.Visible = value
        End Set
    End Property

    Public Property ShowDownloads() As Boolean
        Get
            Return mShowDownloads
        End Get
        Set(ByVal value As Boolean)
            mShowDownloads = value
            ToolStripButtonDownloads.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The Dropbox button appears only when this is True and a Dropbox folder is found.
    ''' </summary>
    Public Property ShowDropbox() As Boolean
        Get
            Return mShowDropbox
        End Get
        Set(ByVal value As Boolean)
            mShowDropbox = value
            ToolStripButtonDropbox.Visible = value AndAlso DropboxFolder().Length > 0
        End Set
    End Property

    ''' <summary>
    ''' The selected items, folders included; a file's Tag is its FileInfo.
    ''' </summary>
    Public ReadOnly Property SelectedFiles() As ListView.SelectedListViewItemCollection
        Get
            Return ListViewFiles.SelectedItems
        End Get
    End Property

    ''' <summary>
    ''' The full path of the selected file, or an empty string.
    ''' </summary>
    Public ReadOnly Property File() As String
        Get
            Return mFile
        End Get
    End Property

    ''' <summary>
    ''' Shows the folder with the given pattern; a file's path shows its folder.
    ''' </summary>
    ''' <exception cref="PathNotFoundException">The path is neither a folder nor a file.</exception>
    Public Sub SetPath(ByVal NewPath As String, ByVal Pattern As String)
        Dim FolderPath As String
        If IO.Directory.Exists(NewPath) Then
            FolderPath = NewPath
        ElseIf IO.File.Exists(NewPath) Then
            FolderPath = IO.Path.GetDirectoryName(NewPath)
        Else
            Throw New PathNotFoundException("Path not found: " & NewPath)
        End If
        If String.IsNullOrEmpty(Pattern) Then Pattern = "*.*"
        mFilters = Pattern
        Path = FolderPath
    End Sub

    ''' <summary>
    ''' Lists the folder again: subfolders first, then the files that pass the pattern, date and
    ''' name filters.
    ''' </summary>
    Public Sub RefreshFolder()
        mFile = String.Empty
        ListViewFiles.BeginUpdate()
        ListViewFiles.Items.Clear()
        Try
            If mPath.Length > 0 AndAlso IO.Directory.Exists(mPath) Then
                Dim di As New IO.DirectoryInfo(mPath)
                For Each SubFolder As IO.DirectoryInfo In di.GetDirectories()
                    Dim Item As ListViewItem = ListViewFiles.Items.Add(SubFolder.Name & IO.Path.DirectorySeparatorChar)
                    Item.SubItems.Add(SubFolder.LastWriteTime.ToString("g"))
                    Item.SubItems.Add(String.Empty)
                    Item.Tag = SubFolder
                Next

                ' A file matched by two patterns is listed once.
                Dim Listed As New HashSet(Of String)
                For Each Pattern As String In mFilters.Split(";"c)
                    Pattern = Pattern.Trim
                    If Pattern.Length = 0 Then Continue For
                    For Each fi As IO.FileInfo In di.GetFiles(Pattern)
                        If fi.LastWriteTime < mFirstDate OrElse fi.LastWriteTime > mLastDate Then Continue For
                        If fi.Name.IndexOf(mFilter, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                        If Not Listed.Add(fi.FullName) Then Continue For
                        Dim Item As ListViewItem = ListViewFiles.Items.Add(fi.Name)
                        Item.SubItems.Add(fi.LastWriteTime.ToString("g"))
                        ' Plain bytes, so clsListviewSorter sorts the column as numbers.
                        Item.SubItems.Add(fi.Length.ToString)
                        Item.Tag = fi
                    Next
                Next
            End If
        Catch ex As UnauthorizedAccessException
            ' A folder we may not read shows what was listed so far.
        Catch ex As IO.IOException
        Finally
            ListViewFiles.EndUpdate()
        End Try
        If ListViewFiles.ListViewItemSorter IsNot Nothing Then ListViewFiles.Sort()
    End Sub

    ''' <summary>
    ''' Empty when GetDropbox finds no folder; looked up once.
    ''' </summary>
    Private Function DropboxFolder() As String
        If mDropboxFolder Is Nothing Then
            Dim Dbx As New GetDropbox
            mDropboxFolder = Dbx.GetFolder()
        End If
        Return mDropboxFolder
    End Function

    ''' <summary>
    ''' Takes the filter box's text as the filter when it has changed.
    ''' </summary>
    Private Sub ApplyFilter()
        If ToolStripComboBoxFilter.Text <> mFilter Then
            mFilter = ToolStripComboBoxFilter.Text
            RefreshFolder()
        End If
    End Sub

    Private Sub ToolStripComboBoxFilter_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripComboBoxFilter.TextChanged
        If mAutoFilterOn Then ApplyFilter()
    End Sub

    Private Sub ToolStripComboBoxFilter_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ToolStripComboBoxFilter.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ApplyFilter()
        End If
    End Sub

    ''' <summary>
    ''' Picking the remembered filter from the list applies it at once.
    ''' </summary>
    Private Sub ToolStripComboBoxFilter_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripComboBoxFilter.SelectedIndexChanged
        ApplyFilter()
    End Sub

    Private Sub ToolStripButtonUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonUp.Click
        If mPath.Length = 0 Then Return
        Dim Parent As IO.DirectoryInfo = New IO.DirectoryInfo(mPath).Parent
        If Parent IsNot Nothing Then Path = Parent.FullName
    End Sub

    Private Sub ToolStripButtonMyDocuments_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonMyDocuments.Click
        Path = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    End Sub

    Private Sub ToolStripButtonUserData_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonUserData.Click
        Path = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    End Sub

    Private Sub ToolStripButtonDownloads_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonDownloads.Click
        Path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
    End Sub

    Private Sub ToolStripButtonDropbox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonDropbox.Click
        Path = DropboxFolder()
    End Sub

    ''' <summary>
    ''' Double-clicking (or Enter on) a subfolder opens it.
    ''' </summary>
    Private Sub ListViewFiles_ItemActivate(ByVal sender As Object, ByVal e As EventArgs) Handles ListViewFiles.ItemActivate
        If ListViewFiles.SelectedItems.Count = 0 Then Return
        Dim SubFolder As IO.DirectoryInfo = TryCast(ListViewFiles.SelectedItems(0).Tag, IO.DirectoryInfo)
        If SubFolder IsNot Nothing Then Path = SubFolder.FullName
    End Sub

    ''' <summary>
    ''' File follows the latest file selected, and is cleared when that file is deselected.
    ''' </summary>
    Private Sub ListViewFiles_ItemSelectionChanged(ByVal sender As Object, ByVal e As ListViewItemSelectionChangedEventArgs) Handles ListViewFiles.ItemSelectionChanged
        Dim fi As IO.FileInfo = TryCast(e.Item.Tag, IO.FileInfo)
        If fi Is Nothing Then Return
        If e.IsSelected Then
            mFile = fi.FullName
            RaiseEvent FileSelected(Me, New StringEventArgs(mFile))
        ElseIf fi.FullName = mFile Then
            mFile = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' A click on a column header sorts by it; a second click on the same column reverses the order.
    ''' </summary>
    Private Sub ListViewFiles_ColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs) Handles ListViewFiles.ColumnClick
        If e.Column = mSortColumn AndAlso mSortOrder = SortOrder.Ascending Then
            mSortOrder = SortOrder.Descending
        Else
            mSortOrder = SortOrder.Ascending
        End If
        mSortColumn = e.Column
        ListViewFiles.ListViewItemSorter = New clsListviewSorter(e.Column, mSortOrder)
        ListViewFiles.Sort()
    End Sub

End Class
