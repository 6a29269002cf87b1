' Stand-in for the maker's VBCommon library (VBCommon.Util.Database), written from this program's calls.
' The database is one SQLite file, opened through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace VBCommon.Util

    ''' <summary>The connection to the database file, and its current transaction.</summary>
    Public Class Database

        Private _connection As SqliteConnection
        Private _transaction As SqliteTransaction

        Public ReadOnly Property Path As String

        Public Sub New(ByVal path As String)
            Me.Path = path
        End Sub

        ''' <summary>Opens the file; False when it is missing or is not a database.</summary>
        Public Function Connect() As Boolean
            Try
                _connection = New SqliteConnection("Data Source=" & Path & ";FailIfMissing=True")
                _connection.Open()
                Using cmd As SqliteCommand = CreateCommand("select count(*) from sqlite_master")
                    cmd.ExecuteScalar()
                End Using
                Return True
            Catch ex As Exception
                If _connection IsNot Nothing Then _connection.Dispose()
                _connection = Nothing
                Return False
            End Try
        End Function

        Public Sub BeginTransaction()
            _transaction = _connection.BeginTransaction()
        End Sub

        ''' <summary>Commits the open transaction; does nothing when none is open.</summary>
        Public Sub Commit()
            If _transaction Is Nothing Then Return
            _transaction.Commit()
            _transaction = Nothing
        End Sub

        ''' <summary>Rolls back the open transaction; does nothing when none is open.</summary>
        Public Sub RollBack()
            If _transaction Is Nothing Then Return
            _transaction.Rollback()
            _transaction = Nothing
        End Sub

        ''' <summary>A command on this connection, joined to the open transaction.</summary>
        Public Function CreateCommand(ByVal sql As String) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, _connection)
            cmd.Transaction = _transaction
            Return cmd
        End Function
    End Class
End Namespace
