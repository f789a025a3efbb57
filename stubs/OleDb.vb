' STAND-IN: a replacement for the Jet 4.0 OLE DB provider (System.Data.OleDb), which Mono does not
' implement. Compiled into the program off Windows only. It holds just the members that
' Inizializza.ColonneVincenti, formSpoglioColonne and DataSet1's table adapter use, and does the
' work with Mono.Data.Sqlite on the file named by "Data Source" (the archive keeps its .mdb name;
' its content is a SQLite database). |DataDirectory| is expanded from the AppDomain data as Jet
' does, and Access's "SELECT TOP n ..." becomes SQLite's "SELECT ... LIMIT n".
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return sqlite.ConnectionString
            End Get
            Set(ByVal value As String)
                Dim file As String = Regex.Match(value, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
                file = file.Replace("|DataDirectory|", CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))).Replace("\", "/")
                sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            End Set
        End Property

        Public Sub Open()
            sqlite.Open()
        End Sub

        Public Sub Close()
            sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If sqlite IsNot Nothing Then sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Friend sqlite As SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Dim top As Match = Regex.Match(cmdText, "^\s*SELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then cmdText = "SELECT " & cmdText.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
            sqlite = New SqliteCommand(cmdText, connection.sqlite)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(sqlite.ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If sqlite IsNot Nothing Then sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand.sqlite
        End Sub
    End Class

End Namespace
