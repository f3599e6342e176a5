' Stand-in for the Jet OLE DB provider handing work to SQLite: a command runs its Jet SQL (rewritten where SQLite
' needs it, see JetToSqlite) on the SQLite connection of its OleDbConnection, with the "?" placeholders bound by
' position to its input parameters.

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As DbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _commandTimeout As Integer = 30
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The CommandType is kept but never read here, so the text always runs as plain SQL,
        ''' whereas the framework's OleDbCommand treats StoredProcedure and TableDirect text
        ''' differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                _commandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = value
            End Set
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = CreateSqliteCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = CreateSqliteCommand()
                Return JetToSqlite.ToJetValue(command.ExecuteScalar())
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return DirectCast(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim command As SqliteCommand = CreateSqliteCommand()
            Try
                ' The reader closes this OleDbConnection itself when asked to (CommandBehavior.CloseConnection).
                Dim reader As SqliteDataReader = command.ExecuteReader(behavior And Not CommandBehavior.CloseConnection)
                Return New OleDbDataReader(reader, command, If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing))
            Catch
                command.Dispose()
                Throw
            End Try
        End Function

        Public Overrides Sub Prepare()
            ' SQLite prepares the statement when it runs.
        End Sub

        Public Overrides Sub Cancel()
            ' Commands run synchronously: nothing is left running to cancel.
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Private Function CreateSqliteCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open and available Connection.")
            End If
            Dim command As New SqliteCommand(JetToSqlite.Rewrite(_commandText), _connection.SqliteConnection)
            command.CommandTimeout = _commandTimeout
            For Each p As OleDbParameter In _parameters
                ' Output and ReturnValue parameters are not bound, and no parameter gets a value
                ' back after the run, including InputOutput ones; the framework's OleDbCommand
                ' writes those values back into the parameters.
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then
                    Dim bound As New SqliteParameter()
                    bound.Value = p.BoundValue()
                    command.Parameters.Add(bound)
                End If
            Next
            Return command
        End Function

    End Class

End Namespace
