' A stand-in for SQL Server Compact 4.0's System.Data.SqlServerCe.SqlCeConnection, handing the
' work to SQLite through Mono.Data.Sqlite (SQL Server Compact is served by no registry here and
' runs only on Windows). The .sdf files it opens are SQLite database files.
'
' Only what CETools uses is here: the connection string "Data Source='path';Max Database Size=n",
' Open, Close and State. Open refuses, as SQL Server Compact does, an empty path, a missing file
' and a file that is not a database, and never creates a file. The INFORMATION_SCHEMA.TABLES and
' INFORMATION_SCHEMA.INDEXES views that SQL Server Compact offers are made on each Open in an
' in-memory database attached as INFORMATION_SCHEMA, reading the file's own schema.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' An open connection to one database file. Each Open starts a fresh SQLite connection, so the
    ''' INFORMATION_SCHEMA views always show the file as it is at that moment.
    ''' </summary>
    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        ''' <summary>
        ''' The first 16 bytes of every SQLite database file. Checking them before SQLite opens the
        ''' file keeps a text file or an empty file from being taken (or turned) into a database.
        ''' </summary>
        Private Shared ReadOnly SqliteHeader As Byte() = Text.Encoding.ASCII.GetBytes("SQLite format 3" & ChrW(0))

        ''' <summary>
        ''' The views answer the queries shaped for SQL Server Compact's INFORMATION_SCHEMA. A view in
        ''' an attached database may not name the main database's tables, but it may read the
        ''' pragma table functions, which are asked about schema 'main' explicitly. Names compare
        ''' without case, as in SQL Server Compact. PRIMARY_KEY rows come from each table's key
        ''' columns (pragma_table_info), the other indexes from pragma_index_list.
        ''' </summary>
        Private Const InformationSchemaSql As String =
            "ATTACH DATABASE ':memory:' AS INFORMATION_SCHEMA;" &
            "CREATE VIEW INFORMATION_SCHEMA.TABLES AS " &
            " SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, t.name COLLATE NOCASE AS TABLE_NAME," &
            "  CASE WHEN t.name LIKE 'sqlite\_%' ESCAPE '\' OR t.type = 'shadow' THEN 'SYSTEM TABLE'" &
            "   WHEN t.type = 'view' THEN 'VIEW' ELSE 'TABLE' END AS TABLE_TYPE," &
            "  NULL AS DESCRIPTION" &
            " FROM pragma_table_list AS t WHERE t.schema = 'main';" &
            "CREATE VIEW INFORMATION_SCHEMA.INDEXES AS " &
            " SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, t.name COLLATE NOCASE AS TABLE_NAME," &
            "  'PK_' || t.name AS INDEX_NAME, 1 AS PRIMARY_KEY, 1 AS [UNIQUE], c.pk AS ORDINAL_POSITION," &
            "  c.name COLLATE NOCASE AS COLUMN_NAME" &
            " FROM pragma_table_list AS t, pragma_table_info(t.name, 'main') AS c" &
            " WHERE t.schema = 'main' AND t.type = 'table' AND c.pk > 0" &
            " UNION ALL" &
            " SELECT NULL, NULL, t.name, i.name, 0, i.[unique], k.seqno + 1, k.name" &
            " FROM pragma_table_list AS t, pragma_index_list(t.name, 'main') AS i," &
            "  pragma_index_info(i.name, 'main') AS k" &
            " WHERE t.schema = 'main' AND t.type = 'table' AND i.origin <> 'pk';"

        Private ReadOnly mInner As New SqliteConnection()
        Private mConnectionString As String = String.Empty
        Private mDataSource As String = String.Empty

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Read with the framework's connection string rules, so a quoted value may hold ";" and
        ''' doubled quotes: "Data Source='C:\it''s.sdf'" names C:\it's.sdf. Keys other than Data
        ''' Source (Max Database Size and the like) are accepted and have no effect.
        ''' </summary>
        Public Overrides Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
                Dim parser As New DbConnectionStringBuilder()
                parser.ConnectionString = If(value, String.Empty)
                Dim source As Object = Nothing
                If parser.TryGetValue("Data Source", source) Then
                    mDataSource = Convert.ToString(source, Globalization.CultureInfo.InvariantCulture)
                Else
                    mDataSource = String.Empty
                End If
                mConnectionString = If(value, String.Empty)
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' The path as the connection string gives it.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return mDataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "4.0 (SQLite " & SqliteConnection.SQLiteVersion & ")"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return mInner.State
            End Get
        End Property

        ''' <summary>
        ''' The SQLite connection the commands of this connection run on.
        ''' </summary>
        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return mInner
            End Get
        End Property

        ''' <summary>
        ''' Throws SqlCeException for an empty path, a missing file or a file that is not a SQLite
        ''' database, leaving the connection closed. Nothing is written to the file.
        ''' </summary>
        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = ResolvePath(mDataSource)
            If path.Length = 0 Then Throw New SqlCeException("The path is not valid: no Data Source is given.")
            If Not File.Exists(path) Then Throw New SqlCeException("The database file cannot be found. [ Data Source = " & mDataSource & " ]")
            If Not HasSqliteHeader(path) Then Throw New SqlCeException("The file is not a valid database file. [ Data Source = " & mDataSource & " ]")

            Dim builder As New DbConnectionStringBuilder()
            builder("Data Source") = path
            builder("FailIfMissing") = "True"
            mInner.ConnectionString = builder.ConnectionString
            Try
                mInner.Open()
                Using check As New SqliteCommand("SELECT count(*) FROM sqlite_master;" & InformationSchemaSql, mInner)
                    check.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                mInner.Close()
                Throw New SqlCeException("The database file cannot be opened. [ Data Source = " & mDataSource & " ] " & ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            mInner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("A database file holds one database.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return mInner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand(String.Empty, Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mInner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' The program builds paths with backslashes. Mono's MONO_IOMAP maps them for managed file
        ''' calls but not for SQLite's own file access, so a backslash path is turned into the
        ''' platform's form when that file exists; otherwise the path is used as given.
        ''' </summary>
        Private Shared Function ResolvePath(ByVal path As String) As String
            If String.IsNullOrWhiteSpace(path) Then Return String.Empty
            If IO.Path.DirectorySeparatorChar <> "\"c AndAlso path.Contains("\") Then
                Dim platformPath As String = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
                If File.Exists(platformPath) Then Return platformPath
            End If
            Return path
        End Function

        Private Shared Function HasSqliteHeader(ByVal path As String) As Boolean
            Try
                Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    Dim head(SqliteHeader.Length - 1) As Byte
                    If fs.Read(head, 0, head.Length) <> head.Length Then Return False
                    For i As Integer = 0 To head.Length - 1
                        If head(i) <> SqliteHeader(i) Then Return False
                    Next
                    Return True
                End Using
            Catch ex As IOException
                Return False
            Catch ex As UnauthorizedAccessException
                Return False
            End Try
        End Function
    End Class

    ''' <summary>
    ''' What the stand-in throws when a database file cannot be used.
    ''' </summary>
    <Serializable>
    Public Class SqlCeException
        Inherits DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
