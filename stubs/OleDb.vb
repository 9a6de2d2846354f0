' Stand-in for System.Data.OleDb with the Jet provider, which is Windows only (Mono's OleDb needs
' libgda), compiled into the program only off Windows. The SQL goes to SQLite through
' Mono.Data.Sqlite, on the file named by "Data Source" of the connection string (Utenti.mdb,
' made by the build from Utenti.sql). Only the members the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Public Property ConnectionString As String = ""
        Friend Sqlite As SqliteConnection

        ''' <summary>Opens the database named by Data Source; a missing file is an error, as for Jet.</summary>
        Public Sub Open()
            Dim percorso As String = ""
            For Each parte In ConnectionString.Split(";"c)
                Dim uguale = parte.IndexOf("="c)
                If uguale > 0 AndAlso parte.Substring(0, uguale).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    percorso = parte.Substring(uguale + 1).Trim().Trim("'"c, """"c)
                End If
            Next
            Sqlite = New SqliteConnection("Data Source=" & percorso & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

    End Class

    Public Class OleDbCommand

        Private ReadOnly testo As String
        Private ReadOnly connessione As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            testo = cmdText
            connessione = connection
        End Sub

        ''' <summary>The command for SQLite: Jet's "DELETE * FROM" is SQLite's "DELETE FROM".</summary>
        Private Function Comando() As SqliteCommand
            Dim sql = Text.RegularExpressions.Regex.Replace(testo, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return New SqliteCommand(sql, connessione.Sqlite)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Comando().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Comando().ExecuteNonQuery()
        End Function

    End Class

    Public Class OleDbDataReader

        Private ReadOnly lettore As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            lettore = reader
        End Sub

        Public Function Read() As Boolean
            Return lettore.Read()
        End Function

        Public Function GetString(ByVal ordinal As Integer) As String
            Return lettore.GetString(ordinal)
        End Function

        Public Function GetInt32(ByVal ordinal As Integer) As Integer
            Return lettore.GetInt32(ordinal)
        End Function

        Public Sub Close()
            lettore.Close()
        End Sub

    End Class

End Namespace
