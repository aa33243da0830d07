' Stand-in for System.Data.OleDb and the Jet 4.0 provider, which Mono does not have: only the
' members that FrmMain calls, handing the work on to SQLite (Mono.Data.Sqlite) on the file that
' Data Source names, resolved against the working directory. Compiled in on non-Windows builds only.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub Open()
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().ToLowerInvariant() = "data source" Then file = pair(1).Trim()
            Next
            Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Values As New List(Of Object)

        ' The ? markers bind by position, so the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly Command As SqliteCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            ' Jet accepts "DELETE * FROM"; SQLite only "DELETE FROM".
            cmdText = Text.RegularExpressions.Regex.Replace(cmdText, "^\s*DELETE\s+\*\s+FROM", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Command = New SqliteCommand(cmdText, connection.Sqlite)
        End Sub

        Private Sub Bind()
            Command.Parameters.Clear()
            For Each value As Object In Parameters.Values
                Command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Bind()
            Return Command.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Bind()
            Return New OleDbDataReader(Command.ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Command.Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.Reader = reader
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Close()
            Reader.Close()
        End Sub
    End Class

End Namespace
