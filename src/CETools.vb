' Locates, loads and saves a SQL Server Compact content database and results database, filling two
' typed datasets through adapters kept in public fields so that callers can write changes back.
' The constructor runs Init, which tries the connection strings saved in settings first. It then
' scans the current user's application data folder for .sdf files whose table sets match, and
' creates blank files from embedded resources when none match. Setting ContentFilePath or
' ResultsFilePath rebuilds the connection string and connection and refills that dataset, so a
' path must be set before any Fill or GetNext...ID call uses it.
Imports System.Data.SqlServerCe
Public Class CETools

#Region "Public Elements"
    ''' <summary>
    ''' Content adapters. FillContent replaces each one with a new adapter, so saving must go
    ''' through the field as it stands after the latest fill.
    ''' </summary>
    Public OutlinesDA As SqlCeDataAdapter = Nothing
    Public OutlinesAndQuestionsDA As SqlCeDataAdapter = Nothing
    Public SubjectsDA As SqlCeDataAdapter = Nothing
    Public TestsDA As SqlCeDataAdapter = Nothing
    Public TestsAndQuestionsDA As SqlCeDataAdapter = Nothing
    Public CardTypesDA As SqlCeDataAdapter = Nothing
    Public QuizzesDA As SqlCeDataAdapter = Nothing
    Public ResourceTypesDA As SqlCeDataAdapter = Nothing
    Public QuestionsDA As SqlCeDataAdapter = Nothing
    Public TestSetsDA As SqlCeDataAdapter = Nothing
    Public CardsDA As SqlCeDataAdapter = Nothing
    Public QuizQuestionsDA As SqlCeDataAdapter = Nothing
    Public FocusedDA As SqlCeDataAdapter = Nothing
    Public TestSetListDA As SqlCeDataAdapter = Nothing
    Public NonFlashDA As SqlCeDataAdapter = Nothing
    Public ExcerptsDA As SqlCeDataAdapter = Nothing

    ''' <summary>
    ''' TestResultsDA, TestScoresDA, CardTrackerDA and StudentsDA are replaced on each FillResults
    ''' call.
    ''' </summary>
    Public TestResultsDA As SqlCeDataAdapter = Nothing
    Public TestScoresDA As SqlCeDataAdapter = Nothing
    Public CardTrackerDA As SqlCeDataAdapter = Nothing
    Public StudentsDA As SqlCeDataAdapter = Nothing
    Public ResultSumsDA As SqlCeDataAdapter = Nothing

    ''' <summary>
    ''' A file counts as content only if it opens and all nine named tables exist; extra tables are
    ''' allowed. GetTableNames keys its collection by name, so each required name adds at most one
    ''' to the count. With 8 of the 9 tables present, 8 &lt;&gt; 9 and the result is False.
    ''' </summary>
    Public Function IsContentFile(ByVal Path As String) As Boolean
        Dim needs() As String = {"CardTypes", "Outlines", "OutlinesAndQuestions", "Questions", _
            "ResourceTypes", "Subjects", "Tests", "TestsAndQuestions", "TestSets"}
        Dim connStr As String = MakeConnStr(Path)
        Dim tmpCon As SqlCeConnection = New SqlCeConnection(connStr)

        ' An unopenable path makes TestDB return False, so no table lookup is attempted.
        If TestDB(tmpCon) Then
            Dim tblNames As Collection = GetTableNames(tmpCon)
            Dim foundNeeds As Integer = 0

            For Each reqTbl As String In needs
                If tblNames.Contains(reqTbl) Then foundNeeds = foundNeeds + 1
            Next

            Return (foundNeeds = needs.Count)
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Same test as IsContentFile, with the five results tables. Init runs both tests on every
    ''' scanned file, so a file holding both sets matches both.
    ''' </summary>
    Public Function IsResultsFile(ByVal Path As String) As Boolean
        Dim needs() As String = {"CardTracker", "SecurityQuestions", "Students", "TestResults", "TestScores"}
        Dim connStr As String = MakeConnStr(Path)
        Dim tmpCon As SqlCeConnection = New SqlCeConnection(connStr)

        If TestDB(tmpCon) Then
            Dim tblNames As Collection = GetTableNames(tmpCon)
            Dim foundNeeds As Integer = 0

            For Each reqTbl As String In needs
                If tblNames.Contains(reqTbl) Then foundNeeds = foundNeeds + 1
            Next

            Return (foundNeeds = needs.Count)
        Else
            Return False
        End If
    End Function

#End Region 'Public Elements

#Region "Declarations"
    ''' <summary>
    ''' Each connection is rebuilt together with its string by the path setters. Only
    ''' GetNextIdentity uses these connections; the adapters open their own connections from the
    ''' strings.
    ''' </summary>
    Dim mContentConn As SqlCeConnection = Nothing
    Dim mContentConnStr As String = String.Empty
    Dim mResultsConn As SqlCeConnection = Nothing
    Dim mResultsConnStr As String = String.Empty
    Private conDS As ConDataSet
    Private resDS As ResDataSet
    ''' <summary>
    ''' Set only by Init, after it resolves or creates the file.
    ''' </summary>
    Private mContentValid As Boolean = False
    Private mResultsValid As Boolean = False
#End Region

    ''' <summary>
    ''' Init may already fill both datasets through the path setters. FillResults then reloads the
    ''' results tables from whatever results string Init left.
    ''' </summary>
    Public Sub New(ByVal cDS As ConDataSet, ByVal rDS As ResDataSet)
        conDS = cDS
        resDS = rDS
        Init()
        FillResults()
    End Sub

#Region "Public Properties"
    Public ReadOnly Property ContentValid() As Boolean
        Get
            Return mContentValid
        End Get
    End Property
    Public ReadOnly Property ResultsValid() As Boolean
        Get
            Return mResultsValid
        End Get
    End Property
    Public ReadOnly Property ContentConnStr() As String
        Get
            Return mContentConnStr
        End Get
    End Property
    Public ReadOnly Property ResultsConnStr() As String
        Get
            Return mResultsConnStr
        End Get
    End Property
    ''' <summary>
    ''' The path is not stored; it is read back out of the connection string. The setter clears and
    ''' refills every content table, so unsaved changes in those tables are discarded.
    ''' </summary>
    Public Property ContentFilePath As String

        Get
            Return PathFromString(mContentConnStr)
        End Get
        Set(ByVal value As String)
            mContentConnStr = MakeConnStr(value)
            mContentConn = New SqlCeConnection(mContentConnStr)
            FillContent()
        End Set
    End Property
    Public Property ResultsFilePath As String
        Get
            Return PathFromString(mResultsConnStr)
        End Get
        Set(ByVal value As String)
            mResultsConnStr = MakeConnStr(value)
            mResultsConn = New SqlCeConnection(mResultsConnStr)
            FillResults()
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Returns the text after the last "=" of the first "Data Source=" segment, trimmed of spaces
    ''' and single quotes, with the quotes MakeConnStr doubled made single again. For example,
    ''' "Data Source='C:\q.sdf';Max Database Size=2048" gives "C:\q.sdf". With no such segment it
    ''' returns an empty string.
    ''' </summary>
    Public Function PathFromString(ByVal connStr As String)
        Dim kvpList() As String = Split(connStr, ";")

        For pCnt As Integer = 0 To kvpList.Count - 1
            ' The match ignores case, so "data source=" is found as well.
            If kvpList(pCnt).IndexOf("Data Source=", StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                Dim src() As String = Split(kvpList(pCnt), "=")
                Return Replace(src(src.Count - 1).Trim(" "c, "'"c), "''", "'")
            End If
        Next

        Return String.Empty
    End Function
    ''' <summary>
    ''' Clearing before each Fill makes the call replace, rather than add to, the rows from the
    ''' previous load. Each adapter carries generated update, insert and delete commands for its
    ''' SELECT.
    ''' </summary>
    Public Sub FillResults()
        resDS.TestResults.Clear()
        TestResultsDA = GetResDataAdap("SELECT TestResultID, TestID, StudentID, QuestionID, LastModified, AnswerString, AnswerID, Correct, Answered, ReviewHistory FROM TestResults")
        TestResultsDA.Fill(resDS.TestResults)

        resDS.TestScores.Clear()
        TestScoresDA = GetResDataAdap("SELECT TestScoreID, StudentID, TestID, CompletedDate, Correct, Questions, Attempted FROM TestScores")
        TestScoresDA.Fill(resDS.TestScores)

        resDS.CardTracker.Clear()
        CardTrackerDA = GetResDataAdap("SELECT CardTrackerID, StudentID, CardID, Viewed, Mastered, LastViewedDate, MasteredDate FROM CardTracker")
        CardTrackerDA.Fill(resDS.CardTracker)

        resDS.Students.Clear()
        ' GROUP is an SQL keyword, so [Group] must stay bracketed.
        StudentsDA = GetResDataAdap("SELECT [StudentID], [Login], [Password], [Lastname], [Firstname], [Group], [AuxID] FROM [Students]")
        StudentsDA.Fill(resDS.Students)
    End Sub
    ''' <summary>
    ''' The ORDER BY clauses set the row order in the dataset, and views without their own sort show
    ''' rows in that order.
    ''' </summary>
    Public Sub FillContent()
        conDS.Outlines.Clear()
        OutlinesDA = GetConDataAdap("SELECT OutlineID, Year, SubjectID, TreeKey, Topic FROM Outlines ORDER BY Year, SubjectID, TreeKey")
        OutlinesDA.Fill(conDS.Outlines)

        conDS.OutlinesAndQuestions.Clear()
        OutlinesAndQuestionsDA = GetConDataAdap("SELECT [OutlinesAndQuestionsID], [OutlineID], [QuestionID] FROM [OutlinesAndQuestions]")
        OutlinesAndQuestionsDA.Fill(conDS.OutlinesAndQuestions)

        conDS.Subjects.Clear()
        SubjectsDA = GetConDataAdap("SELECT [SubjectID], [Subject], [SubjectLong] FROM [Subjects]")
        SubjectsDA.Fill(conDS.Subjects)

        conDS.Tests.Clear()
        TestsDA = GetConDataAdap("SELECT [TestID], [TestSetID], [TestName], [Subtitle] FROM [Tests]")
        TestsDA.Fill(conDS.Tests)

        conDS.TestsAndQuestions.Clear()
        TestsAndQuestionsDA = GetConDataAdap("SELECT [TestsAndQuestionsID], [TestID], [QuestionID], [QuesNumber], [AuxNum], [RandList] FROM [TestsAndQuestions]")
        TestsAndQuestionsDA.Fill(conDS.TestsAndQuestions)

        conDS.CardTypes.Clear()
        CardTypesDA = GetConDataAdap("SELECT [CardTypeID], [CardType] FROM [CardTypes]")
        CardTypesDA.Fill(conDS.CardTypes)

        conDS.ResourceTypes.Clear()
        ResourceTypesDA = GetConDataAdap("SELECT ResourceTypeID, ResourceType, Year FROM ResourceTypes")
        ResourceTypesDA.Fill(conDS.ResourceTypes)

        conDS.Questions.Clear()
        QuestionsDA = GetConDataAdap("Select * from Questions")

        QuestionsDA.Fill(conDS.Questions)

        conDS.TestSets.Clear()
        TestSetsDA = GetConDataAdap("SELECT [TestSetID], [SetName], [Year], [SubjectID], [ResourceTypeID], [ResourceType] FROM [TestSets] Order by [Year],[ResourceTypeID],[SubjectID]")
        TestSetsDA.Fill(conDS.TestSets)

        ' Once this step runs, QuestionsDA holds the adapter whose generated commands cover
        ' exactly this column list. CardCleanup saves its Questions changes through this adapter.
        conDS.Questions.Clear()
        QuestionsDA = GetConDataAdap("SELECT QuestionID, Question, Answer1, Answer2, Answer3, Answer4, Answer5, AnswerGuide, TypeID, AnswerID, FigureID, Source, Footnote, CardTypeID, Year, SubjectID, QuesNumber, AuxNum, RandList, ResourceTypeID, TreeKey, TestID, DiffShort, CardType FROM Questions")
        QuestionsDA.Fill(conDS.Questions)

        ' The excerpt passages that Tester and Reviewer show beside critical reading questions,
        ' read only, so through the adapter without a command builder.
        conDS.Excerpts.Clear()
        ExcerptsDA = GetReadCEDataAdap(mContentConnStr, "SELECT QuestionID, Question, Answer1, Answer2, Answer3, Answer4, Answer5, AnswerGuide, TestID, TypeID FROM Questions WHERE TypeID = @TypeID")
        ' The value is the LitExcerpt member of QuestionForm.QuestionType, so only rows of that
        ' type reach Excerpts.
        ExcerptsDA.SelectCommand.Parameters.AddWithValue("@TypeID", QuestionForm.QuestionType.LitExcerpt)
        ExcerptsDA.Fill(conDS.Excerpts)
    End Sub
#Region "Next ID functions"
    ''' <summary>
    ''' The table name must exist both in the content file and in conDS, because GetNextIdentity
    ''' looks it up in both.
    ''' </summary>
    Public Function GetNextConID(ByVal tablename As String) As Integer

        Return GetNextIdentity(mContentConn, conDS, tablename)
    End Function

    Public Function GetNextResID(ByVal tablename As String) As Integer
        Return GetNextIdentity(mResultsConn, resDS, tablename)
    End Function

    ''' <summary>
    ''' Returns one more than the larger of the database's highest key and the highest key among the
    ''' dataset's current rows. Rows added locally but not yet saved therefore don't get their keys
    ''' reused. Example: a database maximum of 40 and an unsaved row with key 42 give 43. MAX over
    ''' an empty table returns NULL, and its conversion fails inside the Try, leaving 0. An empty
    ''' table with no local rows therefore gives 1.
    ''' </summary>
    Public Function GetNextIdentity(ByVal Conn As SqlCeConnection, ByVal DS As DataSet, ByVal tablename As String) As Integer
        Dim nextID As Integer = 0
        Dim PKname As String = GetCEPK(Conn, tablename)
        ' Doubling "]" inside bracket quoting keeps names containing spaces or brackets valid as
        ' identifiers.
        Dim cmd As SqlCeCommand = New System.Data.SqlServerCe.SqlCeCommand("Select Max([" & Replace(PKname, "]", "]]") & "]) as MaxID from [" & Replace(tablename, "]", "]]") & "]", Conn)
        ' Open throws if the connection is already open, so Conn must be closed on entry. GetCEPK
        ' has just opened and closed the same connection.
        Conn.Open()
        Try
            nextID = cmd.ExecuteScalar
        Catch ex As Exception

        End Try
        Conn.Close()

        ' The view is sorted descending by key and holds only current rows, so deleted rows are
        ' skipped and the first row has the largest key.
        Dim dv As DataView = New DataView(DS.Tables(tablename), "", PKname & " DESC", DataViewRowState.CurrentRows)

        If dv.Count > 0 Then
            Dim dr As DataRow = dv(0).Row
            If dr(PKname) > nextID Then nextID = dr(PKname)
        End If
        Return nextID + 1
    End Function
#End Region

    ''' <summary>
    ''' Reads the primary key columns of the table from INFORMATION_SCHEMA.INDEXES. The loop keeps
    ''' the column read last, and a table without a primary key gives an empty string. Like
    ''' GetNextIdentity, it opens the connection itself, so the connection must be closed on entry.
    ''' </summary>
    Public Function GetCEPK(ByVal conn As SqlCeConnection, ByVal tablename As String) As String
        Dim sqlString As String = " SELECT INDEX_NAME, COLUMN_NAME FROM INFORMATION_SCHEMA.INDEXES WHERE PRIMARY_KEY = 1 AND TABLE_NAME = @tablename"
        conn.Open()
        Dim PKname As String = String.Empty
        Dim PKcmd As New SqlCeCommand(sqlString, conn)
        ' Nothing becomes an empty string so the parameter always has a value; an empty name
        ' matches no table.
        PKcmd.Parameters.AddWithValue("@tablename", If(tablename, String.Empty))
        Dim RDR As SqlCeDataReader = PKcmd.ExecuteReader
        Do While RDR.Read
            PKname = RDR(1)
        Loop
        RDR.Close()
        PKcmd.Dispose()
        conn.Close()
        Return PKname
    End Function
#Region "Private Helper functions"
    Private Function DataFile(ByVal connStr As String) As String
        Dim strArr() As String = Split(connStr, ";")

        For Each kvp As String In strArr
            Dim chunks() As String = Split(kvp, "=")

            If chunks(0).IndexOf("data source", StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                Return chunks(1)
            End If
        Next

        Return String.Empty
    End Function
    ''' <summary>
    ''' Opening is the whole test: any exception from Open means the file is treated as unusable.
    ''' </summary>
    Private Function TestDB(ByVal con As SqlCeConnection) As Boolean
        Try
            con.Open()
            con.Close()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    Private Function DefaultFolder() As String
        Return My.Application.Info.DirectoryPath

    End Function
#End Region 'Private Helper functions

#Region "Data Adapter functions"

    ''' <summary>
    ''' The path is wrapped in single quotes, with embedded quotes doubled, and PathFromString
    ''' undoes this. For example, C:\it's.sdf becomes Data Source='C:\it''s.sdf';Max Database
    ''' Size=2048, where the size is in megabytes.
    ''' </summary>
    Public Function MakeConnStr(ByVal dbFile As String) As String
        Return "Data Source='" & Replace(dbFile, "'", "''") & "';Max Database Size=2048"
    End Function
    Public Function GetConDataAdap(ByVal CmdText As String) As SqlCeDataAdapter

        Return GetCEDataAdap(mContentConnStr, CmdText)
    End Function
    Public Function GetResDataAdap(ByVal CmdText As String) As SqlCeDataAdapter

        Return GetCEDataAdap(mResultsConnStr, CmdText)
    End Function

    ''' <summary>
    ''' Each adapter gets its own new connection built from the string. The builder's commands are
    ''' generated here rather than at Update time, so a SELECT the builder cannot derive commands
    ''' from fails as soon as the adapter is made.
    ''' </summary>
    Public Function GetCEDataAdap(ByVal ConnStr As String, ByVal CmdText As String) As SqlCeDataAdapter

        Dim sqlCmd As New SqlCeCommand(CmdText)
        sqlCmd.Connection = New SqlCeConnection(ConnStr)

        Dim adapter As New SqlCeDataAdapter(sqlCmd)
        Dim cmdBuilder As New SqlCeCommandBuilder(adapter)
        adapter.UpdateCommand = cmdBuilder.GetUpdateCommand()
        adapter.InsertCommand = cmdBuilder.GetInsertCommand()
        adapter.DeleteCommand = cmdBuilder.GetDeleteCommand()

        Return adapter
    End Function
    Public Function GetReadResDataAdap(ByVal CmdText As String) As SqlCeDataAdapter

        Return GetReadCEDataAdap(mResultsConnStr, CmdText)
    End Function

    ''' <summary>
    ''' No insert, update or delete commands are set, so this adapter is only for filling.
    ''' </summary>
    Public Function GetReadCEDataAdap(ByVal ConnStr As String, ByVal CmdText As String) As SqlCeDataAdapter

        Dim sqlCmd As New SqlCeCommand(CmdText)
        sqlCmd.Connection = New SqlCeConnection(ConnStr)

        Dim adapter As New SqlCeDataAdapter(sqlCmd)

        Return adapter
    End Function

#End Region

#Region "Miscellaneous"
    ''' <summary>
    ''' Defaults the target folder to the current user's application data folder.
    ''' </summary>
    Public Sub TransferStarter(ByVal File As Object, ByVal dbFile As String)
        TransferStarter(File, My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, dbFile)
    End Sub
    ''' <summary>
    ''' Writes the byte array as a new file only when no file exists at that path, so an existing
    ''' database is never overwritten. File must hold a Byte array, or CType throws.
    ''' </summary>
    Public Sub TransferStarter(ByVal File As Object, ByVal Folder As String, ByVal dbFile As String)

        Dim b() As Byte = CType(File, Byte())
        Dim fullyQualifiedPath As String = Folder & "\" & dbFile
        If Not My.Computer.FileSystem.FileExists(fullyQualifiedPath) Then

            Dim fs As System.IO.FileStream = System.IO.File.Create(fullyQualifiedPath)

            fs.Write(b, 0, b.Length)
            fs.Close()
        End If
    End Sub
    ''' <summary>
    ''' Names are added as both item and key, so callers can test membership with Contains. The
    ''' connection is opened here, so it must be closed on entry.
    ''' </summary>
    Private Function GetTableNames(ByVal conn As SqlCeConnection) As Collection
        Dim retVal As Collection = New Collection

        conn.Open()
        Dim cmd As SqlCeCommand = New SqlCeCommand("SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_TYPE = 'TABLE'", conn)
        Dim rdr As SqlCeDataReader

        rdr = cmd.ExecuteReader
        Do While rdr.Read
            Dim tableName As String = (rdr("TABLE_NAME")).ToString
            retVal.Add(tableName, tableName)
        Loop

        conn.Close()

        Return retVal
    End Function
    ''' <summary>
    ''' Checks the files named by the saved connection strings first, and returns at once if both
    ''' pass, leaving settings untouched. Otherwise it scans the top level of the private folder.
    ''' For each kind, the last matching file enumerated wins, which can replace a saved path that
    ''' was already valid. Settings are rewritten only on this fallback path.
    ''' </summary>
    Public Sub Init()
        Dim PrivateFolder As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        Dim trialFile As String = PathFromString(My.Settings.ContentConnStr)

        If IsContentFile(trialFile) Then
            Me.ContentFilePath = trialFile
            mContentValid = True
        Else
            mContentValid = False
        End If
        trialFile = PathFromString(My.Settings.ResultsConnStr)
        If IsResultsFile(trialFile) Then
            Me.ResultsFilePath = trialFile
            mResultsValid = True
        Else
            mResultsValid = False
        End If

        If mContentValid And mResultsValid Then
            Return
        End If

        If My.Computer.FileSystem.DirectoryExists(PrivateFolder) Then
            Dim cPath As String = String.Empty
            Dim rPath As String = String.Empty

            For Each sdfFile As String In My.Computer.FileSystem.GetFiles(PrivateFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.sdf")
                If Me.IsContentFile(sdfFile) Then cPath = sdfFile
                If Me.IsResultsFile(sdfFile) Then rPath = sdfFile
            Next

            ' CreateContentSDF returns the path even when a file already exists there, because
            ' TransferStarter then writes nothing.
            If cPath = String.Empty Then cPath = Me.CreateContentSDF(PrivateFolder, "Contents.sdf")
            If rPath = String.Empty Then rPath = Me.CreateResultsSDF(PrivateFolder, "Results.sdf")

            ' A kind becomes valid here only if its file exists at this point.
            If My.Computer.FileSystem.FileExists(cPath) Then
                Me.ContentFilePath = cPath
                My.Settings.ContentConnStr = Me.ContentConnStr
                mContentValid = True
            End If
            If My.Computer.FileSystem.FileExists(rPath) Then
                Me.ResultsFilePath = rPath
                My.Settings.ResultsConnStr = Me.ResultsConnStr
                mResultsValid = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' ".sdf" is appended only when it appears nowhere in the name, ignoring case, so "Results"
    ''' becomes "Results.sdf". The combined path is returned whether the blank copy was written or
    ''' an existing file was kept.
    ''' </summary>
    Public Function CreateResultsSDF(ByVal Folder As String, ByVal NewName As String) As String
        If (NewName.IndexOf(".sdf", StringComparison.CurrentCultureIgnoreCase)) < 0 Then NewName = NewName & ".sdf"
        Dim retVal As String = My.Computer.FileSystem.CombinePath(Folder, NewName)
        TransferStarter(My.Resources.ResultsBlank, Folder, NewName)
        Return retVal
    End Function
    Public Function CreateContentSDF(ByVal Folder As String, ByVal NewName As String) As String
        If (NewName.IndexOf(".sdf", StringComparison.CurrentCultureIgnoreCase)) < 0 Then NewName = NewName & ".sdf"

        Dim retVal As String = My.Computer.FileSystem.CombinePath(Folder, NewName)
        TransferStarter(My.Resources.ContentBlank, Folder, NewName)

        Return retVal
    End Function

#End Region
End Class
