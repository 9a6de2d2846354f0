' Wraps OleDb access to a Jet database file through one shared connection. Conn_CreaApri creates
' that connection, points it at a file path and opens it, and Conn_ChiudiDistruggi closes it and
' clears the reference. The RS_ functions instead open the connection they are given, run one SQL
' statement and close it again. They therefore need a connection whose path is set but which is
' not already open.
Imports System.Data.OleDb


Module Database

#Region "Dichiarazioni"

#Region "Database"

    Public CONN As OleDbConnection 'Connessione al database
    Public RS As OleDbCommand 'Recordset risultante dalla richiesta al database

#End Region

#End Region

#Region "Funzioni e procedure"

#Region "Connessione"
    ''' <summary>
    ''' ByRef lets the new connection replace the caller's variable, which Conn_CreaApri relies on
    ''' to fill CONN.
    ''' </summary>
    Public Sub Conn_Crea(ByRef Connessione As OleDbConnection)

        Connessione = New OleDbConnection
    End Sub

    Public Sub Conn_Percorso(ByRef Connessione As OleDbConnection, Percorso As String)

        ' The path is wrapped in single quotes inside the connection string.
        Connessione.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Percorso & "';"
    End Sub

    Public Sub Conn_Apri(Connessione As OleDbConnection)

        Connessione.Open()
    End Sub

    Public Sub Conn_Chiudi(Connessione As OleDbConnection)

        Connessione.Close()
    End Sub

    Public Sub Conn_Distruggi(ByRef Connessione As OleDbConnection)

        Connessione = Nothing
    End Sub
    Public Sub Conn_CreaApri(Percorso As String)

        Conn_Crea(CONN)
        Conn_Percorso(CONN, Percorso)
        Conn_Apri(CONN)
    End Sub
    Public Sub Conn_ChiudiDistruggi()

        Conn_Chiudi(CONN)
        Conn_Distruggi(CONN)
    End Sub
#End Region

#Region "Recordset"
    Public Sub RS_Crea(ByRef Recordset As OleDbCommand)

        Recordset = New OleDbCommand()
    End Sub

    ''' <summary>
    ''' Returns the number of rows read and leaves Nome_Letto holding the second column of the last
    ''' row. For three rows it returns 3 with the third row's value; for no rows it returns 0 and
    ''' leaves Nome_Letto unchanged.
    ''' </summary>
    Public Function RS_Cerca(Recordset As OleDbCommand, Connessione As OleDbConnection, STSQL As String, ByRef Nome_Letto As String) As Integer

        Dim contatore As Integer = 0

        Dim Comando As New OleDbCommand(STSQL, Connessione)
        Connessione.Open()
        Dim leggi As OleDbDataReader = Comando.ExecuteReader()
        While leggi.Read()
            Nome_Letto = leggi.GetString(1)
            contatore = contatore + 1
        End While
        leggi.Close()
        Connessione.Close()
        Return contatore

    End Function

    ''' <summary>
    ''' Returns False when the statement runs and True when any error is raised; RS_Aggiorna and
    ''' RS_Cancella follow the same pattern.
    ''' </summary>
    Public Function RS_Inserisci(Recordset As OleDbCommand, Connessione As OleDbConnection, STSQL As String) As Boolean

        On Error GoTo L0

        Dim Comando As New OleDbCommand(STSQL, Connessione)
        Connessione.Open()
        Comando.ExecuteNonQuery()
        Connessione.Close()

        Return False
L0:     Return True

    End Function
    Public Function RS_Aggiorna(Recordset As OleDbCommand, Connessione As OleDbConnection, STSQL As String) As Boolean

        On Error GoTo L0

        Dim Comando As New OleDbCommand(STSQL, Connessione)
        Connessione.Open()
        Comando.ExecuteNonQuery()
        Connessione.Close()

        Return False
L0:     Return True

    End Function

    Public Function RS_Cancella(Recordset As OleDbCommand, Connessione As OleDbConnection, STSQL As String) As Boolean

        On Error GoTo L0

        Dim Comando As New OleDbCommand(STSQL, Connessione)
        Connessione.Open()
        Comando.ExecuteNonQuery()
        Connessione.Close()

        Return False
L0:     Return True
    End Function
#End Region
#End Region
End Module
