' A stand-in for SQL Server Compact 4.0's System.Data.SqlServerCe.SqlCeCommand and its parameter
' collection, handing the work to SQLite through Mono.Data.Sqlite (whose classes are sealed, so
' they are wrapped). SQLite reads the SQL that CETools writes as it is: [bracket] quoting,
' @name parameters and INFORMATION_SCHEMA.TABLES / INDEXES (see SqlCeConnection).
Imports System.Collections
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' One SQL statement on a SqlCeConnection. It keeps the SqlCeConnection it was given, so a data
    ''' adapter opens and closes that connection (and with it the SQLite one underneath).
    ''' </summary>
    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly mInner As SqliteCommand
        Private ReadOnly mParameters As SqlCeParameterCollection
        Private mConnection As SqlCeConnection

        Public Sub New(ByVal commandText As String)
            Me.New(commandText, Nothing)
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.New(New SqliteCommand(commandText), connection)
        End Sub

        ''' <summary>
        ''' Wraps a command SQLite has already made, such as one from SqliteCommandBuilder.
        ''' </summary>
        Friend Sub New(ByVal inner As SqliteCommand, ByVal connection As SqlCeConnection)
            mInner = inner
            mParameters = New SqlCeParameterCollection(inner.Parameters)
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return mInner.CommandText
            End Get
            Set(ByVal value As String)
                mInner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return mInner.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                mInner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return mInner.CommandType
            End Get
            Set(ByVal value As CommandType)
                mInner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return mInner.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                mInner.DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return mInner.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                mInner.UpdatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Setting it points the SQLite command at the connection's SQLite connection too.
        ''' </summary>
        Public Shadows Property Connection As SqlCeConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As SqlCeConnection)
                mConnection = value
                mInner.Connection = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As DbConnection)
                Me.Connection = DirectCast(value, SqlCeConnection)
            End Set
        End Property

        ''' <summary>
        ''' The SQLite command underneath, for the command builder.
        ''' </summary>
        Friend ReadOnly Property Inner As SqliteCommand
            Get
                Return mInner
            End Get
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return mInner.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                mInner.Transaction = DirectCast(value, SqliteTransaction)
            End Set
        End Property

        Public Overrides Sub Cancel()
            mInner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            mInner.Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return mInner.CreateParameter()
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As SqlCeDataReader
            Return New SqlCeDataReader(mInner.ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return mInner.ExecuteNonQuery()
        End Function

        ''' <summary>
        ''' The first column of the first row, or DBNull (for example Max over no rows). SQLite
        ''' gives a computed whole number as Long.
        ''' </summary>
        Public Overrides Function ExecuteScalar() As Object
            Return mInner.ExecuteScalar()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mInner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' The parameters of a SqlCeCommand: a view of the SQLite command's own collection, so values
    ''' a data adapter sets here are the ones SQLite binds.
    ''' </summary>
    Public NotInheritable Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mInner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            mInner = inner
        End Sub

        ''' <summary>
        ''' The name keeps its "@", as the SQL writes it: AddWithValue("@tablename", name).
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As DbParameter
            Return mInner.AddWithValue(parameterName, value)
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mInner.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mInner.SyncRoot
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            Return mInner.Add(value)
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            mInner.AddRange(values)
        End Sub

        Public Overrides Sub Clear()
            mInner.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return mInner.Contains(value)
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return mInner.Contains(value)
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            mInner.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mInner.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mInner.IndexOf(value)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mInner.IndexOf(parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mInner.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mInner.Remove(value)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            mInner.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            mInner.RemoveAt(parameterName)
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mInner(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return mInner(parameterName)
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mInner(index) = DirectCast(value, SqliteParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            mInner(parameterName) = DirectCast(value, SqliteParameter)
        End Sub
    End Class

End Namespace
