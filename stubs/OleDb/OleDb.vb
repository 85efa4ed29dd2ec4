' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which no machine off Windows has.
' It keeps the System.Data.OleDb names and members that the program calls and hands the SQL on to
' SQLite (Mono.Data.Sqlite): a list here is an SQLite file, still named .mdb. Built only off Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Connection As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Opens the file named by Data Source. "c:\a\b.mdb" becomes "c:/a/b.mdb", relative to the working
        ''' folder, whose "c:" links to the drive's root as for the program's other files.
        ''' </summary>
        Public Sub Open()
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim path As String = CStr(builder("Data Source")).Replace("\", "/")
            If path.Length > 1 AndAlso path(1) = ":" Then path = Char.ToLower(path(0)) & path.Substring(1)
            Connection = New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            Connection.Open()
        End Sub

        Public Sub Close()
            If Connection IsNot Nothing Then Connection.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>Jet binds ? placeholders by position, and so does SQLite: the name is not used.</summary>
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>The SQLite command for this SQL; Jet's "Delete * from" is SQLite's "Delete from".</summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim sql As String = Text.RegularExpressions.Regex.Replace(CommandText, "^\s*delete\s+\*\s+from", "Delete from", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim command As New SqliteCommand(sql, Connection.Connection)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader(ordinal)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using reader As SqliteDataReader = SelectCommand.ToSqlite().ExecuteReader()
                dataTable.Load(reader)
            End Using
            Return dataTable.Rows.Count
        End Function
    End Class

End Namespace
