''' <summary>
''' Holds program-wide state shared across forms, such as serial port settings, paths, the password
''' and the pending command, plus helpers for paths and settings. File paths are built by appending
''' a file name to the startup directory, which Percorso_Software always ends with a separator.
''' Leggi_Config creates or loads Impostazioni.ini through INI.FileINI, fills the port, menu and
''' language fields, and derives the language array and count from the comma-separated list.
''' </summary>
Module Variabili

    Public CMD_Login As Integer
    Public ora_avvio_comando As DateTime
    Public Linguaggi_Array As String()
    Public Const MEX_PC_NUM As Integer = 3
    Public MEX_PC As Integer = 0

    Public VERSIONE As String = ""
    Public rx_seriale As String = ""
    ''' <summary>
    ''' The default already fits the five-digit format that LoginForm requires, and LoginForm both
    ''' displays and overwrites this value.
    ''' </summary>
    Public password As String = "12345"
    Public PWD_TEMP As String = ""
    Public id_comando As Integer = 0
    Public richiesto_nome As Boolean = False
    Public memorizza_master_chiamata As Boolean = False
    Public comando As String = ""
    Public TIMEOUT As Integer = 40
    Public VELVATEC As String = ""
    Public Path_Database As String = ""
    Public Path_Software As String = ""
    Public Path_INI As String = ""
    Public MONITOR_STATO As Boolean = False
    Public num_inib As Integer = 0
    Public MONITOR_SERIALE As Boolean = False
    Public Disp_Rilevato As Boolean = False
    Public T_IN As Integer = 0
    Public T_IN1 As String = ""
    Public T_IN2 As String = ""
    Public T_IN3 As String = ""
    Public T_IN4 As String = ""
    Public T_IN5 As String = ""
    Public T_OS1 As String = ""
    Public T_OS2 As String = ""
    Public T_OS3 As String = ""
    Public T_OS4 As String = ""
    Public T_OS5 As String = ""
    Public T_OSPWR As String = ""

    Public T_LIV1 As String = ""
    Public T_LIV2 As String = ""
    Public T_LIV3 As String = ""
    Public T_LIV4 As String = ""
    Public T_LIV5 As String = ""

    Public T_RIP1 As String = ""
    Public T_RIP2 As String = ""
    Public T_RIP3 As String = ""
    Public T_RIP4 As String = ""
    Public T_RIP5 As String = ""

    Public T_Richiesta As Boolean = False
    Public LOG_Esteso As Boolean = False

    Public COM_PORTA As String = "COM1"
    Public COM_BAUD As String = "9600"

    Public MENU_TECNICO As Boolean = False

    Public Linguaggi As String = "Italian,English"
    ''' <summary>
    ''' Meant to equal the number of entries in Linguaggi; Leggi_Config recomputes it from
    ''' Linguaggi_Array on every call.
    ''' </summary>
    Public Num_Linguaggi As Integer = 2

    Function Percorso_Software() As String

        Dim path As String = Application.StartupPath
        ' Mid starting at the last index returns the final character; the directory separator is
        ' added so file names can be appended, e.g. .../App becomes .../App/.
        If Mid(path, path.Length) <> IO.Path.DirectorySeparatorChar Then path = path + IO.Path.DirectorySeparatorChar
        Return path

    End Function

    ''' <summary>
    ''' Returns the literal ERRORE instead of a path when the file is missing, so callers must test
    ''' for that marker. Path_Software must already end with a separator, for example as returned by
    ''' Percorso_Software, or the file name is glued onto the folder name.
    ''' </summary>
    Function Percorso_Database() As String

        Dim path As String = Variabili.Path_Software & "Utenti.mdb"
        If IO.File.Exists(path) = False Then path = "ERRORE"
        Return path

    End Function

    Function Percorso_INI() As String

        ' No separator is added here because Percorso_Software already supplies one.
        Dim path As String = Percorso_Software()
        path = path + "Impostazioni.ini"
        Return path

    End Function

    Sub Scrivi_INI(ByVal percorso As String, ByVal categoria As String, ByVal sotto_categoria As String, ByVal dato As String)

        INI.FileINI.Write(percorso, categoria, sotto_categoria, dato)

    End Sub

    ''' <summary>
    ''' The default value is returned when the key is absent, which Leggi_Config relies on for older
    ''' files.
    ''' </summary>
    Function Leggi_INI(ByVal percorso As String, ByVal categoria As String, ByVal sotto_categoria As String, ByVal default_valore As String) As String

        Leggi_INI = INI.FileINI.Read(percorso, categoria, sotto_categoria, default_valore)

    End Function

    Sub Leggi_Config()

        ' A missing file is recreated with defaults so that later reads find every key.
        If IO.File.Exists(Percorso_INI) = False Then
            COM_PORTA = "COM1"
            INI.FileINI.Write(Percorso_INI, "COM", "Porta", COM_PORTA)
            COM_BAUD = "9600"
            INI.FileINI.Write(Percorso_INI, "COM", "Baud", COM_BAUD)
            MENU_TECNICO = False
            ' CStr(False) writes the text False, which CBool in the other branch reads back.
            INI.FileINI.Write(Percorso_INI, "MENU", "Tecnico", CStr(MENU_TECNICO))

            ' Persists the current language without changing it, so whatever Lingua_Sistema.Lingua
            ' holds at this point becomes the stored choice.
            INI.FileINI.Write(Percorso_INI, "LINGUA", "Linguaggio", Lingua_Sistema.Lingua)
            INI.FileINI.Write(Percorso_INI, "LINGUA", "Linguaggi", Linguaggi)
        Else
            COM_PORTA = INI.FileINI.Read(Percorso_INI, "COM", "Porta", "COM1")
            COM_BAUD = INI.FileINI.Read(Percorso_INI, "COM", "Baud", "9600")
            ' CBool throws InvalidCastException if the stored text is not a boolean, for example
            ' abc.
            MENU_TECNICO = CBool(INI.FileINI.Read(Percorso_INI, "MENU", "Tecnico", CStr(False)))

            Lingua_Sistema.Lingua = INI.FileINI.Read(Percorso_INI, "LINGUA", "Linguaggio", "Italian")
            Linguaggi = INI.FileINI.Read(Percorso_INI, "LINGUA", "Linguaggi", "Italian,English")
        End If

        ' Example: Italian,English splits into two entries, giving Num_Linguaggi 2.
        Linguaggi_Array = Split(Linguaggi, ",")
        Num_Linguaggi = Linguaggi_Array.Length
        If Num_Linguaggi = 0 Then
            Linguaggi = "Italian,English"
            Lingua_Sistema.Lingua = "Italian"
            Num_Linguaggi = 2
            Linguaggi_Array = Split(Linguaggi, ",")
            INI.FileINI.Write(Percorso_INI, "LINGUA", "Linguaggi", Linguaggi)
        End If

    End Sub


End Module
