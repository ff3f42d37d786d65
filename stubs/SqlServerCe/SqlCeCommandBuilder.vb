' A stand-in for SQL Server Compact 4.0's System.Data.SqlServerCe.SqlCeCommandBuilder, handing the
' work to SQLite through Mono.Data.Sqlite: Mono's SqliteCommandBuilder writes the commands from
' the select's key information, and they are handed back wrapped as SqlCeCommands.
Imports System.ComponentModel
Imports System.Data
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Makes the insert, update and delete commands for an adapter whose select reads one table
    ''' and returns its primary key. The update and delete commands find the row by its key alone
    ''' (ConflictOption.OverwriteChanges): comparing every original value would make a save fail
    ''' whenever SQLite hands back a value in another form than it was stored in.
    ''' </summary>
    Public NotInheritable Class SqlCeCommandBuilder
        Inherits Component

        Private ReadOnly mAdapter As SqlCeDataAdapter
        Private ReadOnly mInnerAdapter As New SqliteDataAdapter()
        Private ReadOnly mInner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As SqlCeDataAdapter)
            If adapter Is Nothing Then Throw New ArgumentNullException(NameOf(adapter))
            mAdapter = adapter
            mInner = New SqliteCommandBuilder(mInnerAdapter)
            mInner.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Function GetInsertCommand() As SqlCeCommand
            Return Build(Function() mInner.GetInsertCommand())
        End Function

        Public Function GetUpdateCommand() As SqlCeCommand
            Return Build(Function() mInner.GetUpdateCommand())
        End Function

        Public Function GetDeleteCommand() As SqlCeCommand
            Return Build(Function() mInner.GetDeleteCommand())
        End Function

        ''' <summary>
        ''' The select is run for its schema on the adapter's own connection, opened (with its checks)
        ''' and closed again here when it was closed, as SQL Server Compact's builder does.
        ''' </summary>
        Private Function Build(ByVal make As Func(Of SqliteCommand)) As SqlCeCommand
            Dim selectCommand As SqlCeCommand = mAdapter.SelectCommand
            If selectCommand Is Nothing OrElse selectCommand.Connection Is Nothing Then
                Throw New InvalidOperationException("The data adapter needs a select command with a connection.")
            End If
            Dim conn As SqlCeConnection = selectCommand.Connection
            Dim wasClosed As Boolean = (conn.State = ConnectionState.Closed)
            If wasClosed Then conn.Open()
            Try
                mInnerAdapter.SelectCommand = selectCommand.Inner
                Return New SqlCeCommand(make(), conn)
            Finally
                If wasClosed Then conn.Close()
            End Try
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                mInner.Dispose()
                mInnerAdapter.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
