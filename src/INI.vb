Module INI

#Region "Membri"
    Public _object As FileINI
#End Region

#Region "Oggetti"
    Public Class FileINI
#Region "API"
        Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

        Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
#End Region

#Region "Metodi"
        'legge il valore della chiave selezionata della sezione selezionata contenuta nel file INI selezionato
        Public Shared Function Read(ByVal Filename As String, ByVal Section As String, ByVal Key As String, Default_Value As String) As String
            ' The buffer holds 255 characters including the terminating null, so values longer
            ' than 254 characters come back cut short.
            Dim Value As String = New String(" "c, 255)
            Dim Length As Integer
            Dim _Ini_Error As String = ""
            Length = GetPrivateProfileString(Section, Key, "", Value, Value.Length, Filename)
            ' Zero means the key is missing or empty, so the default is written and read back; an
            ' empty default is returned empty.
            If Length = 0 Then
                ' Write throws its own IniException if the file cannot be written.
                Write(Filename, Section, Key, Default_Value)
                Length = GetPrivateProfileString(Section, Key, "", Value, Value.Length, Filename)
                _Ini_Error = "Impossibile eseguire l'operazione: la sezione o la chiave sono errate oppure l'accesso al file non è consentito"
            End If
            If Length = 0 And Default_Value <> "" Then
                Throw New IniException(_Ini_Error)
            End If
            ' Length counts only the copied characters, so this drops the padding spaces.
            Return Value.Substring(0, Length)
        End Function

        'scrive nel file ini selezionato, nella sezione selezionata, la chiave selezionata e un suo valore specifico
        Public Shared Sub Write(ByVal Filename As String, ByVal Section As String, ByVal Key As String, ByVal Value As String)
            Dim Length As Integer
            Dim _Ini_Error As String = ""
            Length = WritePrivateProfileString(Section, Key, Value, Filename)
            ' A zero return means the write failed; any other value means success.
            If Length = 0 Then
                _Ini_Error = "Impossibile eseguire l'operazione: accesso al file non consentito"
                Throw New IniException(_Ini_Error)
            End If
        End Sub
#End Region
    End Class

    Public Class IniException
        Inherits Exception

#Region "Costruttori"
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
#End Region

    End Class
#End Region
End Module
