' Stand-in for the OLE DB provider with Microsoft Jet 4.0 (System.Data.OleDb), which Mono does not
' implement. It hands the work on to the SQLite file that the connection string's Data Source names,
' through Mono.Data.Sqlite, and takes the Jet dialect that Calendar writes: DELETE * FROM, Month(date)
' and @ placeholders bound by position, in the order in which the parameters were added.
Namespace Global.System.Data.OleDb

    ''' <summary>Each member holds the DbType that SQLite binds it as.</summary>
    Public Enum OleDbType
        VarChar = DbType.AnsiString
        [Date] = DbType.DateTime
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As New Global.Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String
            Get
                Return connectionStringValue
            End Get
            Set(ByVal value As String)
                connectionStringValue = value
                Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Sqlite.ConnectionString = "Data Source=" & builder("Data Source").ToString
            End Set
        End Property
        Private connectionStringValue As String

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection
        Private ReadOnly sql As String

        Public Sub New(ByVal sql As String)
            Me.sql = sql
        End Sub

        ''' <summary>The same command in SQLite's dialect, its placeholders made positional.</summary>
        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim dialect As String = Text.RegularExpressions.Regex.Replace(sql, "^DELETE \* FROM", "DELETE FROM")
            dialect = Text.RegularExpressions.Regex.Replace(dialect, "\bMonth\(([^)]*)\)", "CAST(strftime('%m', $1) AS INTEGER)")
            dialect = Text.RegularExpressions.Regex.Replace(dialect, "@\w+", "?")
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(dialect, Connection.Sqlite)
            For Each parameter As Global.Mono.Data.Sqlite.SqliteParameter In Parameters
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of Global.Mono.Data.Sqlite.SqliteParameter)

        ''' <summary>The name is not bound: the parameter takes the placeholder at its position.</summary>
        Public Overloads Sub Add(ByVal name As String, ByVal type As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Add(New Global.Mono.Data.Sqlite.SqliteParameter(CType(type, DbType), sourceColumn))
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = SelectCommand.ToSqlite(),
                  adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(command)
                Return adapter.Fill(dataSet)
            End Using
        End Function

        Public Function Update(ByVal dataSet As DataSet) As Integer
            Using insert As Global.Mono.Data.Sqlite.SqliteCommand = InsertCommand.ToSqlite(),
                  change As Global.Mono.Data.Sqlite.SqliteCommand = UpdateCommand.ToSqlite(),
                  delete As Global.Mono.Data.Sqlite.SqliteCommand = DeleteCommand.ToSqlite(),
                  adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter With {.InsertCommand = insert, .UpdateCommand = change, .DeleteCommand = delete}
                Return adapter.Update(dataSet)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
