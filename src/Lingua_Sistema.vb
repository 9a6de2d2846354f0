''' <summary>
''' Holds every user-facing text of the program as a public string field and fills them all from one
''' INI language file chosen by Lingua. Percorso_Lingua_INI turns the current Lingua into a file
''' path. Leggi_File_Lingua checks that the file exists and switches Lingua to Italian when it does
''' not. It then stores the chosen path in PERCORSO_LINGUA and assigns each field from a named
''' section and key, passing an Italian text as the last argument. The text fields are shared state
''' that stay Nothing until Leggi_File_Lingua has run, so it must run before any text is read and
''' again after Lingua changes.
''' </summary>
Module Lingua_Sistema

    ''' <summary>
    ''' "Italian" is both the startup language and the fallback. It is also the base name of the
    ''' file read on every fallback: Italian.ini under the path returned by
    ''' Variabili.Percorso_Software().
    ''' </summary>
    Public Lingua As String = "Italian"     ' Lingua predefinita del sistema
    ''' <summary>
    ''' Set by Leggi_File_Lingua to the path of the file all texts were last read from.
    ''' </summary>
    Public PERCORSO_LINGUA As String        ' Percorso file linguaggio
    Public Cambio_Lingua As Boolean = False ' Flag di controllo cambio lingua

    ' File di Linguaggio
    Public FORM_LINGUA As String        ' Traduzione testo form Lingua
    ''' <summary>
    ''' Read from section FORM, key Lista. Like every text field here declared without an
    ''' initializer, it holds Nothing until Leggi_File_Lingua has run at least once, so a read made
    ''' earlier gets Nothing rather than any Italian text.
    ''' </summary>
    Public FORM_LISTA As String        ' Traduzione testo form Lista dei numeri inseriti

    ' Testo Tabelle...
    Public TAB_INFO_INI As String
    ''' <summary>
    ''' TAB_INFO_INI through TAB_PWR_INI are all filled from section TAB, in the same order as they
    ''' are declared here. No assignment depends on another, so adding a tab caption takes one field
    ''' here and one matching Read call in Leggi_File_Lingua.
    ''' </summary>
    Public TAB_MASTERSLAVE_INI As String
    Public TAB_NUMERI_INI As String
    Public TAB_INGRESSI_INI As String
    Public TAB_USCITE_INI As String
    Public TAB_INOUT_INI As String
    Public TAB_DTMF_INI As String
    Public TAB_AVVISI_INI As String
    Public TAB_LIMITEAVVISI_INI As String
    Public TAB_TESTOSMS_INI As String
    Public TAB_FUNZIONI_INI As String
    Public TAB_MASTER_INI As String
    Public TAB_APRICANCELLO_INI As String
    Public TAB_SISTEMA_INI As String
    Public TAB_PWR_INI As String

    ' Testo Form Lista dei numeri inseriti
    Public LISTA_POSIZIONE As String
    ''' <summary>
    ''' LISTA_POSIZIONE, LISTA_NOME and LISTA_NUMERO are read from section LIST, not from section
    ''' FORM, where FORM_LISTA is read.
    ''' </summary>
    Public LISTA_NOME As String
    Public LISTA_NUMERO As String

    ' Testo LBL (Label)...
    Public LBL_COM_INI As String
    ''' <summary>
    ''' Fields from here to LBL72 are read from section LABEL. They are declared in a different
    ''' order from the one Leggi_File_Lingua assigns them in. Since no assignment depends on
    ''' another, the order has no effect, but a new label needs both a declaration here and its own
    ''' Read call there.
    ''' </summary>
    Public LBL_BAUD_INI As String
    ''' <summary>
    ''' Read from key Label_Master in section LABEL. Unlike the numbered LBL fields below, its key
    ''' is not the field name.
    ''' </summary>
    Public LBL_MASTER As String
    Public LBL_APRICANCELLO As String
    ''' <summary>
    ''' Each numbered LBL field is read under a key equal to its own name, so LBL19 is looked up as
    ''' key LBL19. The key is a string literal in the Read call, so renaming the field alone leaves
    ''' the key unchanged.
    ''' </summary>
    Public LBL19 As String
    Public LBL21 As String
    Public LBL22 As String
    Public LBL11 As String
    Public LBL13 As String
    Public LBL51 As String
    Public LBL20 As String
    Public LBL55 As String
    Public LBL56 As String
    Public LBL57 As String
    Public LBL59 As String
    Public LBL58 As String
    Public LBL24 As String
    Public LBL29 As String
    Public LBL23 As String
    Public LBL25 As String
    Public LBL28 As String
    Public LBL60 As String
    Public LBL16 As String
    Public LBL14 As String
    Public LBL12 As String
    Public LBL64 As String
    Public LBL17 As String
    Public LBL15 As String
    Public LBL18 As String
    Public LBL67 As String
    Public LBL70 As String
    Public LBL68 As String
    Public LBL69 As String
    Public LBL52 As String
    Public LBL50 As String
    Public LBL54 As String
    Public LBL53 As String
    Public LBL71 As String
    Public LBL61 As String
    Public LBL65 As String
    Public LBL63 As String
    Public LBL66 As String
    Public LBL62 As String
    Public LBL08 As String
    Public LBL39 As String
    Public LBL40 As String
    Public LBL09 As String
    Public LBL10 As String
    Public LBL07 As String
    Public LBL32 As String
    Public LBL33 As String
    Public LBL37 As String
    Public LBL36 As String
    Public LBL30 As String
    Public LBL31 As String
    Public LBL35 As String
    Public LBL48 As String
    Public LBL34 As String
    Public LBL49 As String
    Public LBL26 As String
    Public LBL02 As String
    Public LBL01 As String
    Public LBL27 As String
    Public LBL06 As String
    Public LBL03 As String
    Public LBL38 As String
    Public LBL41 As String
    Public LBL42 As String
    Public LBL43 As String
    Public LBL44 As String
    Public LBL45 As String
    Public LBL46 As String
    Public LBL47 As String
    Public LBL72 As String

    ' Testo BT (Button)...
    Public BT_ESEGUI_INI As String
    ''' <summary>
    ''' From here to BT_APPLICA_INI every field is read from section BUTTON, whether or not its name
    ''' ends in _INI.
    ''' </summary>
    Public BT_CONFERMA_INI As String

    Public BT_COM_CONNETTI_INI As String
    Public BT_COM_DISCONNETTI_INI As String
    Public BT_COM_AGGIORNA_INI As String
    Public BT_LOG_EVENTI_INI As String
    Public BT_LOG_ESTESO_INI As String

    Public BT_INFO_FORZAPC_INI As String
    Public BT_INFO_FORZADISCONNETTI_INI As String

    ''' <summary>
    ''' The BT_SCHEDA_ group uses plain keys (Annulla, Salva, Pulisci_Lista, Monitor_ON, Esci) with
    ''' no prefix. Their section, not their key, keeps them apart from same-named keys in other
    ''' sections.
    ''' </summary>
    Public BT_SCHEDA_ANNULLA As String
    Public BT_SCHEDA_SALVA As String
    Public BT_SCHEDA_PULISCILISTA As String
    Public BT_SCHEDA_MONITORON As String
    Public BT_SCHEDA_ESCI As String

    ''' <summary>
    ''' BT_LISTA_PULISCI is read from key Lista_Pulisci and BT_SCHEDA_PULISCILISTA from key
    ''' Pulisci_Lista. Both pass the same Italian caption, but they are separate entries in the
    ''' file.
    ''' </summary>
    Public BT_LISTA_AGGIORNA As String
    Public BT_LISTA_PULISCI As String

    Public BT_LOG_PULISCI As String

    Public BT_APPLICA_INI As String

    ' Testo MENU' a tendina...
    Public MENU_ESCI_INI As String
    ''' <summary>
    ''' MENU_ fields are read from section MENU. Key Config_Lingua there is a different entry from
    ''' key Lingua in section FORM, which is read for FORM_LINGUA, even though both pass the word
    ''' Lingua as their Italian text.
    ''' </summary>
    Public MENU_CONFIGURAZIONE_INI As String
    Public MENU_DATABASE_INI As String
    Public MENU_CONFIGTECNICO_INI As String
    Public MENU_CONFIGLINGUA_INI As String


    ' Testo CHK (Check Box)...
    Public CHK_MONITORSERIALE_INI As String
    ''' <summary>
    ''' Check box texts come from section CHK. CHK_INOUT_INGRESSI, CHK_AVVISIRETERICHIESTA,
    ''' CHK_AVVISILIMITECHIAMATE and CHK_MANCANZAALIM share one Italian text, but each is read under
    ''' its own key.
    ''' </summary>
    Public CHK_MASTERSLAVE_RIC As String
    Public CHK_MASTERSLAVE_TEMPORICHIESTA As String
    Public CHK_INGRESSI_LOGICARIC As String
    Public CHK_INGRESSI_TEMPORIC As String
    Public CHK_USCITERIPRISTINOATTIVA As String
    Public CHK_USCITERIPRISTINODISATTIVA As String
    Public CHK_INOUT_INGRESSI As String
    Public CHK_DTMF_PASSWORDON As String
    Public CHK_DTMF_PASSWORDOFF As String
    Public CHK_DTMF_FILTROON As String
    Public CHK_DTMF_FILTROOFF As String
    ''' <summary>
    ''' CHK_AVVISISMS1 to CHK_AVVISISMS8 and CHK_AVVISICHIAMATA1 to CHK_AVVISICHIAMATA8 are sixteen
    ''' separate fields, not arrays. Each position is reached by its own field name, with no index
    ''' to loop over.
    ''' </summary>
    Public CHK_AVVISISMS1 As String
    Public CHK_AVVISISMS2 As String
    Public CHK_AVVISISMS3 As String
    Public CHK_AVVISISMS4 As String
    Public CHK_AVVISISMS5 As String
    Public CHK_AVVISISMS6 As String
    Public CHK_AVVISISMS7 As String
    Public CHK_AVVISISMS8 As String
    Public CHK_AVVISICHIAMATA1 As String
    Public CHK_AVVISICHIAMATA2 As String
    Public CHK_AVVISICHIAMATA3 As String
    Public CHK_AVVISICHIAMATA4 As String
    Public CHK_AVVISICHIAMATA5 As String
    Public CHK_AVVISICHIAMATA6 As String
    Public CHK_AVVISICHIAMATA7 As String
    Public CHK_AVVISICHIAMATA8 As String
    Public CHK_AVVISIRETERICHIESTA As String
    Public CHK_AVVISILIMITECHIAMATE As String
    Public CHK_PRIMOP As String
    Public CHK_MANCANZAALIM As String

    ' Testo RD (radio Button)...
    Public RD_NUMERI_MORIZZA As String
    ''' <summary>
    ''' Radio button texts come from section RD. RD_NUMERI_MORIZZA, declared just above, is read
    ''' from key Numeri_Mem, so code and language file each use a different name for the same text.
    ''' </summary>
    Public RD_NUMERI_CANCELLA As String
    Public RD_NUMERI_RICHIEDI As String
    Public RD_ECHO_ON As String
    Public RD_ECHO_OFF As String
    ''' <summary>
    ''' RD_INALTO, RD_INBASSO and RD_INVARIAZIONE pass the same Italian words as MSG004, MSG005 and
    ''' MSG022. Because they are read from section RD, the radio buttons and the messages can be
    ''' worded differently.
    ''' </summary>
    Public RD_INALTO As String
    Public RD_INBASSO As String
    Public RD_INVARIAZIONE As String
    Public RD_ININIBIZIONE As String
    Public RD_INOSSERVAZIONE As String
    Public RD_RIPRISTINOON As String
    Public RD_RIPRISTINOOFF As String
    ''' <summary>
    ''' RD_USCITE_BISTABILEON, RD_USCITE_BISTABILEOFF and RD_USCITE_MONOSTABILE are three texts, one
    ''' per option, each under its own key in section RD.
    ''' </summary>
    Public RD_USCITE_BISTABILEON As String
    Public RD_USCITE_BISTABILEOFF As String
    Public RD_USCITE_MONOSTABILE As String
    Public RD_DTMF_IMPOSTA As String
    Public RD_DTMF_RICHIEDI As String
    Public RD_AVVISI_SMSON As String
    Public RD_AVVISI_SMSOFF As String
    Public RD_AVVISI_CHIAMATEON As String
    Public RD_AVVISI_CHIAMATEOFF As String
    Public RD_AVVISI_RETEON As String
    Public RD_AVVISI_RETEOFF As String
    Public RD_TESTO_STARTUPON As String
    Public RD_TESTO_STARTUPOFF As String
    Public RD_FUN_MODOIMPOSTA As String
    Public RD_FUN_MODORICHIEDI As String
    Public RD_MANCANZAALIM_ATTIVA As String
    Public RD_MANCANZAALIM_DISATTIVA As String

    ' Testo GROUP (GroupBox)...
    Public GROUP_SCHEDATECNICA_INI As String
    ''' <summary>
    ''' GroupBox captions are read from a section written GroupBox in mixed case, while every other
    ''' section name in Leggi_File_Lingua is upper case. A language file must spell the section as
    ''' it appears in the Read calls.
    ''' </summary>
    Public GROUP_PASSWORD_INI As String
    Public GROUP_RETEGSM_INI As String
    Public GROUP_ALIMENTAZIONE_INI As String
    Public GROUP_PASSWORDCONFIG_INI As String
    Public GROUP_RIPRISTINO_INI As String
    Public GROUP_TIPODISP_INI As String
    Public GROUP_TEMPISTICHECHIAMATA_INI As String
    Public GROUP_TEMPOUSCITAMASTER_INI As String
    Public GROUP_MASTER_INI As String
    Public GROUP_APRICANCELLO_INI As String
    Public GROUP_ECHO_INI As String
    Public GROUP_LOGICAALLARMI_INI As String
    Public GROUP_TEMPISTICHE_INI As String
    Public GROUP_RIPRISTINOINIBIZIONE_INI As String
    Public GROUP_RIPRISTINOAVVIO_INI As String
    Public GROUP_CONTROLLOMANUALE_INI As String
    Public GROUP_TEMPOAPRICANCELLO_INI As String
    Public GROUP_INOUTSTATO_INI As String
    Public GROUP_INOUTASSOCIAZIONE_INI As String
    Public GROUP_DTMFPASSWORD_INI As String
    Public GROUP_DTMFCHIAMATA_INI As String
    ''' <summary>
    ''' GROUP_DTMFRELE lacks the _INI suffix, as do the GROUP_SCHEDA fields below, but all of them
    ''' are read from the same GroupBox section.
    ''' </summary>
    Public GROUP_DTMFRELE As String
    Public GROUP_AVVISISMS_INI As String
    Public GROUP_AVVISICHIAMATE_INI As String
    Public GROUP_AVVISIRETE_INI As String
    Public GROUP_LIMITECHIAMATA_INI As String
    Public GROUP_LIMITESMS_INI As String
    Public GROUP_TESTOSTARTUP_INI As String
    Public GROUP_TESTOTDG139_INI As String
    Public GROUP_TESTOALLARMIIN_INI As String
    Public GROUP_MODALITA_INI As String
    Public GROUP_TEMPERATURA_INI As String
    Public GROUP_ALLARMITEMPERATURA_INI As String
    Public GROUP_TEMPOINIBIZIONE_INI As String
    Public GROUP_SCHEDAINFO As String
    Public GROUP_SCHEDATEMP As String
    Public GROUP_SCHEDAALLARME As String
    Public GROUP_SCHEDAMANCANZAALIM As String

    ' Testo messaggi finestre di dialogo...
    Public MSG001 As String
    ''' <summary>
    ''' MSG001 to MSG180 are read from section MSG, each under a key equal to its field name. No key
    ''' in this section past MSG180 is read, so a new message can take the next number without
    ''' colliding with an existing entry.
    ''' </summary>
    Public MSG002 As String
    Public MSG003 As String
    Public MSG004 As String
    Public MSG005 As String
    Public MSG006 As String
    Public MSG007 As String
    Public MSG008 As String
    Public MSG009 As String
    Public MSG010 As String
    Public MSG011 As String
    Public MSG012 As String
    Public MSG013 As String
    Public MSG014 As String
    Public MSG015 As String
    Public MSG016 As String
    Public MSG017 As String
    Public MSG018 As String
    Public MSG019 As String
    Public MSG020 As String
    Public MSG021 As String
    Public MSG022 As String
    Public MSG023 As String
    Public MSG024 As String
    Public MSG025 As String
    Public MSG026 As String
    Public MSG027 As String
    Public MSG028 As String
    Public MSG029 As String
    Public MSG030 As String
    Public MSG031 As String
    Public MSG032 As String
    Public MSG033 As String
    Public MSG034 As String
    Public MSG035 As String
    Public MSG036 As String
    Public MSG037 As String
    Public MSG038 As String
    Public MSG039 As String
    Public MSG040 As String
    Public MSG041 As String
    Public MSG042 As String
    Public MSG043 As String
    Public MSG044 As String
    Public MSG045 As String
    Public MSG046 As String
    Public MSG047 As String
    Public MSG048 As String
    Public MSG049 As String
    Public MSG050 As String
    Public MSG051 As String
    Public MSG052 As String
    Public MSG053 As String
    Public MSG054 As String
    Public MSG055 As String
    Public MSG056 As String
    Public MSG057 As String
    Public MSG058 As String
    Public MSG059 As String
    Public MSG060 As String
    Public MSG061 As String
    Public MSG062 As String
    Public MSG063 As String
    Public MSG064 As String
    Public MSG065 As String
    Public MSG066 As String
    Public MSG067 As String
    Public MSG068 As String
    Public MSG069 As String
    Public MSG070 As String
    Public MSG071 As String
    Public MSG072 As String
    Public MSG073 As String
    Public MSG074 As String
    Public MSG075 As String
    Public MSG076 As String
    Public MSG077 As String
    Public MSG078 As String
    Public MSG079 As String
    Public MSG080 As String
    Public MSG081 As String
    Public MSG082 As String
    Public MSG083 As String
    Public MSG084 As String
    Public MSG085 As String
    Public MSG086 As String
    Public MSG087 As String
    Public MSG088 As String
    Public MSG089 As String
    Public MSG090 As String
    Public MSG091 As String
    Public MSG092 As String
    Public MSG093 As String
    Public MSG094 As String
    Public MSG095 As String
    Public MSG096 As String
    Public MSG097 As String
    Public MSG098 As String
    Public MSG099 As String
    Public MSG100 As String
    Public MSG101 As String
    Public MSG102 As String
    Public MSG103 As String
    Public MSG104 As String
    Public MSG105 As String
    Public MSG106 As String
    Public MSG107 As String
    Public MSG108 As String
    Public MSG109 As String
    Public MSG110 As String
    Public MSG111 As String
    Public MSG112 As String
    Public MSG113 As String
    Public MSG114 As String
    Public MSG115 As String
    Public MSG116 As String
    Public MSG117 As String
    Public MSG118 As String
    Public MSG119 As String
    Public MSG120 As String
    Public MSG121 As String
    Public MSG122 As String
    Public MSG123 As String
    Public MSG124 As String
    Public MSG125 As String
    Public MSG126 As String
    Public MSG127 As String
    Public MSG128 As String
    Public MSG129 As String
    Public MSG130 As String
    Public MSG131 As String
    Public MSG132 As String
    Public MSG133 As String
    Public MSG134 As String
    Public MSG135 As String
    Public MSG136 As String
    Public MSG137 As String
    Public MSG138 As String
    Public MSG139 As String
    Public MSG140 As String
    Public MSG141 As String
    Public MSG142 As String
    Public MSG143 As String
    Public MSG144 As String
    Public MSG145 As String
    Public MSG146 As String
    Public MSG147 As String
    Public MSG148 As String
    Public MSG149 As String
    Public MSG150 As String
    Public MSG151 As String
    Public MSG152 As String
    Public MSG153 As String
    Public MSG154 As String
    Public MSG155 As String
    Public MSG156 As String
    Public MSG157 As String
    Public MSG158 As String
    Public MSG159 As String
    Public MSG160 As String
    Public MSG161 As String
    Public MSG162 As String
    Public MSG163 As String
    Public MSG164 As String
    Public MSG165 As String
    Public MSG166 As String
    Public MSG167 As String
    Public MSG168 As String
    Public MSG169 As String
    Public MSG170 As String
    Public MSG171 As String
    Public MSG172 As String
    Public MSG173 As String
    Public MSG174 As String
    Public MSG175 As String
    Public MSG176 As String
    Public MSG177 As String
    Public MSG178 As String
    Public MSG179 As String
    Public MSG180 As String

    ' Varie...
    Public CMB_FUN_AUTOMATICA As String
    ''' <summary>
    ''' The CMB_FUN_ fields come from section CMB. Their Italian texts repeat those of MSG014,
    ''' MSG016 and MSG015, but they are separate entries, so a combo box and a message may show
    ''' different words.
    ''' </summary>
    Public CMB_FUN_TERMOSTATO As String
    Public CMB_FUN_MANUALE As String

    ''' <summary>
    ''' Builds the language file path by appending Lingua and ".ini" to
    ''' Variabili.Percorso_Software(), with no separator added in between. With Lingua = "English",
    ''' the path ends in "English.ini". Lingua is used as given, so whatever text it holds becomes
    ''' part of the file name.
    ''' </summary>
    Public Function Percorso_Lingua_INI() As String
        ' Scrivere su stringa il percorso completo del file di linguaggio '.ini'
        Dim Percorso_ As String = Variabili.Percorso_Software()
        ' The extension is added here, so Lingua must hold the bare name. With Lingua =
        ' "English.ini", the path would end in "English.ini.ini", no file would be found, and
        ' Leggi_File_Lingua would fall back to Italian.
        Percorso_ += Lingua + ".ini"
        ' Nothing is cached. Each call rebuilds the string from the current Lingua, which is why
        ' Leggi_File_Lingua gets a different path from its second call after resetting Lingua.
        Return (Percorso_)
    End Function

    ''' <summary>
    ''' Fills every text field of this module from the language file named by Lingua. Returns True
    ''' when that file exists. Returns False when it does not; in that case Lingua is reset to
    ''' "Italian" and the Italian file is read instead. Every field is assigned on every call, so
    ''' calling it again after changing Lingua refreshes all texts at once.
    ''' </summary>
    Public Function Leggi_File_Lingua() As Boolean

        ' *************************************
        ' *   Lettura file ini linguaggio
        ' *************************************
        Dim ret As Boolean = True   ' Ritorno della funzione
        ' Assigned from File.Exists before its only test, so it needs no initial value.
        Dim trovato As Boolean      ' Variabile di controllo

        ' Only an empty string is replaced here. If Lingua were Nothing, .Length would raise a
        ' NullReferenceException before any text is loaded.
        If (Lingua.Length = 0) Then Lingua = "Italian"    ' Lingua italiana

        ' PERCORSO_LINGUA is set before the existence check, so on a miss it first holds the path
        ' that was not found. It is overwritten on fallback below. By the time the reads start, it
        ' always names the file they all use.
        PERCORSO_LINGUA = Percorso_Lingua_INI()
        ' File.Exists returns False for a missing file, and also for a malformed path or one the
        ' process cannot access. Any of these leads to the Italian fallback.
        trovato = System.IO.File.Exists(PERCORSO_LINGUA)                    ' Cerco il file linguaggio

        ' *******************************************
        ' *   Se non lo trova riparto dall'italiano
        ' *******************************************
        If (trovato <> True) Then
            ' The fallback changes the module-wide Lingua, so any later reader of Lingua sees
            ' "Italian" rather than the language that was requested. Example: Lingua = "German"
            ' with no German.ini present gives Lingua = "Italian", PERCORSO_LINGUA ending in
            ' "Italian.ini", and a False result.
            Lingua = "Italian"
            ' The path must be rebuilt after Lingua changes. Without this step every read below
            ' would use the missing file. No second File.Exists check follows, so the Italian file
            ' is used as the path whether it is present or not.
            PERCORSO_LINGUA = Percorso_Lingua_INI()
            ' ret stays False even though the texts are still read below. A False result therefore
            ' means the request fell back to Italian, not that nothing was loaded.
            ret = False
        End If

        ' *******************************************
        ' *   Lettura parametri 
        ' *******************************************
        FORM_LINGUA = INI.FileINI.Read(PERCORSO_LINGUA, "FORM", "Lingua", "Lingua")
        ' Every assignment from here on has the same shape: PERCORSO_LINGUA, a section name, a
        ' key, and an Italian text. Each field gets the result of exactly one Read call and none
        ' depends on another, so these calls can be reordered or extended freely.
        FORM_LISTA = INI.FileINI.Read(PERCORSO_LINGUA, "FORM", "Lista", "Lista Numeri")

        ' Column headings of the number-list form: position, name and number.
        LISTA_POSIZIONE = INI.FileINI.Read(PERCORSO_LINGUA, "LIST", "Posizione", "Pos.")
        ' The key is Nome while the Italian text is Nominativo. A language file must use the key,
        ' not the displayed wording, on the left of its entry.
        LISTA_NOME = INI.FileINI.Read(PERCORSO_LINGUA, "LIST", "Nome", "Nominativo")
        LISTA_NUMERO = INI.FileINI.Read(PERCORSO_LINGUA, "LIST", "Numero", "Numero")

        ' *******************************************
        '  Testo nome TAB Schede 
        ' *******************************************
        TAB_INFO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Informazioni", "Informazioni")
        ' The key contains a slash, so a language file must use the same key text with the slash
        ' included.
        TAB_MASTERSLAVE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Master/Slave", "Master/Slave")
        ' From here keys are short names and the Italian texts are full captions. For example, key
        ' Numeri pairs with Numeri di Telefono and key InOut with Ingresso - Uscita, and the
        ' language file must list the short key.
        TAB_NUMERI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Numeri", "Numeri di Telefono")
        TAB_INGRESSI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Ingressi", "Ingressi")
        TAB_USCITE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Uscite", "Uscite")
        TAB_INOUT_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "InOut", "Ingresso - Uscita")
        TAB_DTMF_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "DTMF", "DTMF")
        TAB_AVVISI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Avvisi", "Avvisi")
        TAB_LIMITEAVVISI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "LimiteAvvisi", "Limite Avvisi")
        TAB_TESTOSMS_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "TestoSMS", "Testo SMS")
        TAB_FUNZIONI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Funzioni", "Funzionamento")
        ' Key Master is also read from section GroupBox for GROUP_MASTER_INI, and key Apricancello
        ' on the next line likewise appears there for GROUP_APRICANCELLO_INI. Each pair stays
        ' apart only through its section argument.
        TAB_MASTER_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Master", "Numeri Master")
        TAB_APRICANCELLO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Apricancello", "Numeri Apricancello")
        TAB_SISTEMA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Sistema", "Stato Sistema")
        ' Section TAB has a key "Mancanza_Alim", and section GroupBox has one with the same name.
        ' Sections keep the two entries apart, so each is translated separately.
        TAB_PWR_INI = INI.FileINI.Read(PERCORSO_LINGUA, "TAB", "Mancanza_Alim", "Mancanza Alim.")

        ' *******************************************
        '  Testo LBL (Lable) 
        ' *******************************************
        LBL_COM_INI = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "COM_Porta", "Porta COM")
        LBL_BAUD_INI = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "COM_Baud", "BaudRate (bps)")
        ' LBL_MASTER and LBL26 carry the same default text under separate keys, as do
        ' LBL_APRICANCELLO and LBL27. Each of them can be translated on its own.
        LBL_MASTER = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "Label_Master", "Lista dei numeri Master attivi all'interno del sistema di telecontrollo. Su questi numeri è consentita l'accesso completo al sistema inclusa la funzione Apricancello sulla prima uscita.")
        LBL_APRICANCELLO = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "Label_Apricancello", "Lista dei numeri Apricancello attivi all'interno del sistema di telecontrollo. Su questi numeri è consentita solo l'attivazione della prima uscita mediante chiamata.")
        ' The numbered LBL reads do not follow numeric order. To find a label here or in a
        ' language file, search for its key text rather than relying on its position.
        LBL19 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL19", "Modello:")
        LBL21 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL21", "IMEI:")
        LBL22 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL22", "Firmware:")
        LBL11 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL11", "Nuova:")
        LBL13 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL13", "Vecchia:")
        LBL51 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL51", "Password di accesso per configurazione:")
        LBL20 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL20", "Ripristino del dispositivo alle condizioni di fabbrica")
        LBL55 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL55", "Tipo:")
        LBL56 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL56", "Tempo tra le chiamate:")
        ' LBL57 and LBL58 hold a single unit word, minutes and seconds, meant to sit beside a
        ' value. A translation that stays one word keeps that layout.
        LBL57 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL57", "minuti")
        LBL59 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL59", "Tempo attivazione Uscita 1:")
        LBL58 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL58", "secondi")
        ' Several labels share default text such as "Numero:", "Nome:", "Ingresso:" or "sec.".
        ' Each still has its own key, so a language file can give each control different wording.
        LBL24 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL24", "Numero:")
        LBL29 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL29", "Nome:")
        LBL23 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL23", "Posizione:")
        LBL25 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL25", "Numero:")
        LBL28 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL28", "Nome:")
        LBL60 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL60", "Posizione:")
        LBL16 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL16", "Ingresso:")
        LBL14 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL14", "Ingresso:")
        LBL12 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL12", "Tempo:")
        LBL64 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL64", "Ingresso:")
        LBL17 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL17", "Relè numero:")
        LBL15 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL15", "Tempo:")
        LBL18 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL18", "Tempo Attivazione Relè:")
        ' Long sentences such as this one are a single value under one key, so in a language file
        ' the whole translation goes on the one line of that entry.
        LBL67 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL67", "Richiesta stato attuale degli ingressi e uscite presenti sull'unità di telecontrollo.")
        LBL70 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL70", "In questa sezione è possibile associare ad un ingresso un'uscita, in questo modo, se l'ingresso va in allarme anche l'uscita viene attivata.")
        LBL68 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL68", "Uscita:")
        LBL69 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL69", "Ingresso:")
        ' Relay captions and their unit texts alternate. LBL52 is followed by LBL50, and LBL54 by
        ' LBL53, each unit text being sec.
        LBL52 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL52", "Relè 1:")
        LBL50 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL50", "sec.")
        LBL54 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL54", "Relè 2:")
        LBL53 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL53", "sec.")
        LBL71 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL71", "sec.")
        LBL61 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL61", "Richiedi Attuale configurazione Avvisi SMS e Chiamata")
        LBL65 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL65", "Imposta il numero di tentativi da effettuare nel caso il destinatario non risponda. (Il destinatario deve avere la segreteria disattivata)")
        LBL63 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL63", "Numero tentativi di chiamata:")
        LBL66 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL66", "Imposta il numero di SMS che devono essere inviati in caso di allarme.")
        LBL62 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL62", "Numero SMS:")
        LBL08 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL08", "Testo SMS:")
        LBL39 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL39", "Tipo SMS:")
        LBL40 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL40", "Testo SMS:")
        LBL09 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL09", "Ingresso:")
        LBL10 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL10", "Livello:")
        LBL07 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL07", "Testo SMS:")
        LBL32 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL32", "Modalità di Funzionamento:")
        LBL33 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL33", "Temperatura da Mantenere:")
        LBL37 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL37", "Richiedi Temperaura attualmente rilevata")
        LBL36 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL36", "Azzeramento Temperature Massime e Minime rilevate")
        LBL30 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL30", "Temperatura Minima:")
        LBL31 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL31", "Temperatura Massima:")
        LBL35 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL35", "Allarme Temperatura:")
        LBL48 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL48", "min.")
        ' LBL34 passes the same Italian text as MSG012 and MSG062. Each of the three is read from
        ' its own key and section, so changing one does not change the others.
        LBL34 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL34", "Ingresso Caldaia:")
        LBL49 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL49", "min.")
        LBL26 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL26", "Lista dei numeri Master attivi all'interno del sistema di telecontrollo. Su questi numeri è consentita l'accesso completo al sistema inclusa la funzione Apricancello sulla prima uscita.")
        LBL02 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL02", "Numero:")
        LBL01 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL01", "Nome:")
        LBL27 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL27", "Lista dei numeri Apricancello attivi all'interno del sistema di telecontrollo. Su questi numeri è consentita solo l'attivazione della prima uscita mediante chiamata.")
        LBL06 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL06", "Numero:")
        LBL03 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL03", "Nome:")
        LBL38 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL38", "Modalità:")
        LBL41 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL41", "Allarme:")
        LBL42 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL42", "Soglia Temp.")
        LBL43 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL43", "Temp Attuale:")
        LBL44 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL44", "Temp Minima:")
        LBL45 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL45", "Temp. Massima:")
        LBL46 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL46", "Allarme Temp. Minima:")
        LBL47 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL47", "Allarme Temp. Massima:")
        LBL72 = INI.FileINI.Read(PERCORSO_LINGUA, "LABEL", "LBL72", "Selezionare dal menu a tendina la Lingua desiderata per il software. Attenzione, tutto il software verrà aggiornato con la lingua desiderata.")


        ' *******************************************
        '  Testo Button 
        ' *******************************************
        BT_ESEGUI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Esegui", "Esegui")
        ' BT_ESEGUI_INI and BT_CONFERMA_INI use keys equal to their Italian captions, Esegui and
        ' Conferma. This differs from the COM_, LOG_ and Info_ keys that follow.
        BT_CONFERMA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Conferma", "Conferma")
        BT_COM_CONNETTI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "COM_Connetti", "Connetti")
        BT_COM_DISCONNETTI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "COM_Disconnetti", "Disconnetti")
        BT_COM_AGGIORNA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "COM_Aggiorna", "Aggiorna")
        BT_LOG_EVENTI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "LOG_Eventi", "Attiva LOG Eventi")
        BT_LOG_ESTESO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "LOG_Esteso", "Attiva LOG Esteso")
        BT_INFO_FORZAPC_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Info_Forza_PC", "Forza Connessione a PC")
        BT_INFO_FORZADISCONNETTI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Info_Forza_Disconnetti", "Disconnetti Telecontrollo")
        BT_SCHEDA_ANNULLA = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Annulla", "Annulla")
        BT_SCHEDA_SALVA = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Salva", "Salva")
        BT_SCHEDA_PULISCILISTA = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Pulisci_Lista", "Pulisci Lista")
        BT_SCHEDA_MONITORON = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Monitor_ON", "Attiva Monitor di Stato")
        ' Key Esci is read here in section BUTTON and again in section MENU for MENU_ESCI_INI. A
        ' language file needs an entry in both sections to translate both.
        BT_SCHEDA_ESCI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Esci", "Esci")
        BT_LISTA_AGGIORNA = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Lista_Aggiorna", "Aggiorna Lista")
        BT_LISTA_PULISCI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Lista_Pulisci", "Pulisci Lista")
        BT_LOG_PULISCI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "LOG_Pulisci", "Pulisci LOG")
        BT_APPLICA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "BUTTON", "Applica", "Applica")

        ' *******************************************
        '  Testo MENU' 
        ' *******************************************
        MENU_ESCI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "MENU", "Esci", "Esci")
        MENU_CONFIGURAZIONE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "MENU", "Configurazione", "Configurazione")
        MENU_DATABASE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "MENU", "Database", "Database")
        MENU_CONFIGTECNICO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "MENU", "Config_Tecnico", "Funzioni Tecnico")
        ' This menu entry and FORM_LINGUA both pass the word Lingua, but they are read from
        ' different sections and keys.
        MENU_CONFIGLINGUA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "MENU", "Config_Lingua", "Lingua")

        ' *******************************************
        '  Testo CHK (Check Box)
        ' *******************************************
        CHK_MONITORSERIALE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Monitor_Seriale", "Attiva monitor seriale nella finestra qui sotto")
        ' These keys contain a slash, which a language file must reproduce exactly for the entries
        ' to match.
        CHK_MASTERSLAVE_RIC = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Master/Slave_Richiesta", "Richiedi tipologia dispositivo")
        CHK_MASTERSLAVE_TEMPORICHIESTA = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Master/Slave_Tempo_Richiesta", "Richiedi tempo attesa tra le chiamate")
        CHK_INGRESSI_LOGICARIC = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Ingressi_Logica_Richiedi", "Richiedi livelli logici ingressi")
        ' The key is spelled Ingressi_Tempo_Richiedia. A language file must copy that spelling
        ' exactly for this entry to be found.
        CHK_INGRESSI_TEMPORIC = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Ingressi_Tempo_Richiedia", "Richiedi tempi impostati")
        ' CHK_USCITERIPRISTINOATTIVA and CHK_USCITERIPRISTINODISATTIVA are a pair whose keys
        ' differ only in the Attiva and Disattiva ending.
        CHK_USCITERIPRISTINOATTIVA = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Uscite_Ripristino_Attiva", "Attiva ripristino stato uscite su mancanza alimentazione")
        CHK_USCITERIPRISTINODISATTIVA = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Uscite_Ripristino_Disattiva", "Disattiva ripristino stato uscite su mancanza alimentazione")
        ' This Italian text is shared with CHK_AVVISIRETERICHIESTA, CHK_AVVISILIMITECHIAMATE and
        ' CHK_MANCANZAALIM, but each reads its own key: InOut_Ingressi, Avvisi_Rete_Richiesta,
        ' Avvisi_Limite_Chiamate and Mancanza_Rete.
        CHK_INOUT_INGRESSI = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "InOut_Ingressi", "Richiesta attuale stato funzione")
        CHK_DTMF_PASSWORDON = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "DTMF_Password_ON", "Attiva richiesta password su risposta")
        CHK_DTMF_PASSWORDOFF = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "DTMF_Password_OFF", "Disattiva richiesta password su risposta")
        CHK_DTMF_FILTROON = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "DTMF_Filtro_ON", "Attiva il filtro di chiamate per gestione DTMF")
        CHK_DTMF_FILTROOFF = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "DTMF_Filtro_OFF", "Disttiva il filtro di chiamate per gestione DTMF")
        ' One text per alarm-SMS position, numbered 1 to 8. The call positions below use the same
        ' numbering, with defaults "Pos. 1" to "Pos. 8".
        CHK_AVVISISMS1 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS1", "Pos. 1")
        CHK_AVVISISMS2 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS2", "Pos. 2")
        CHK_AVVISISMS3 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS3", "Pos. 3")
        CHK_AVVISISMS4 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS4", "Pos. 4")
        CHK_AVVISISMS5 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS5", "Pos. 5")
        CHK_AVVISISMS6 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS6", "Pos. 6")
        CHK_AVVISISMS7 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS7", "Pos. 7")
        CHK_AVVISISMS8 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_SMS8", "Pos. 8")
        CHK_AVVISICHIAMATA1 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata1", "Pos. 1")
        CHK_AVVISICHIAMATA2 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata2", "Pos. 2")
        CHK_AVVISICHIAMATA3 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata3", "Pos. 3")
        CHK_AVVISICHIAMATA4 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata4", "Pos. 4")
        CHK_AVVISICHIAMATA5 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata5", "Pos. 5")
        CHK_AVVISICHIAMATA6 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata6", "Pos. 6")
        CHK_AVVISICHIAMATA7 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata7", "Pos. 7")
        CHK_AVVISICHIAMATA8 = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Chiamata8", "Pos. 8")
        CHK_AVVISIRETERICHIESTA = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Rete_Richiesta", "Richiesta attuale stato funzione")
        CHK_AVVISILIMITECHIAMATE = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Avvisi_Limite_Chiamate", "Richiesta attuale stato funzione")
        ' Key Primo_Piano is read for field CHK_PRIMOP, so the field name cannot be used to find
        ' this entry in a language file.
        CHK_PRIMOP = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Primo_Piano", "Mostra sempre in primo piano")
        ' The key is Mancanza_Rete, while the TAB and GroupBox entries for the same field-name
        ' stem use key Mancanza_Alim. A language file needs each spelling in its own section.
        CHK_MANCANZAALIM = INI.FileINI.Read(PERCORSO_LINGUA, "CHK", "Mancanza_Rete", "Richiesta attuale stato funzione")

        ' *******************************************
        '  Testo RD (radio Button)
        ' *******************************************
        RD_NUMERI_MORIZZA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Numeri_Mem", "Memorizza")
        RD_NUMERI_CANCELLA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Numeri_Canc", "Cancella")
        RD_NUMERI_RICHIEDI = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Numeri_Richiedi", "Richiedi Lista Completa")
        ' The words Attiva and Disattiva recur across RD_ECHO, RD_RIPRISTINO, RD_AVVISI_RETEOFF
        ' and RD_MANCANZAALIM. Every one of them is a separate key, so each pair can be worded for
        ' its own control.
        RD_ECHO_ON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Echo_ON", "Attiva")
        RD_ECHO_OFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Echo_OFF", "Disattiva")
        RD_INALTO = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Alto", "Alto")
        RD_INBASSO = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Basso", "Basso")
        ' The key is written IN_variazione with a lowercase v, unlike the other IN_ keys. Copy it
        ' exactly as written here.
        RD_INVARIAZIONE = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_variazione", "Variazione")
        RD_ININIBIZIONE = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Inibizione", "Tempo di Inibizione")
        RD_INOSSERVAZIONE = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Osservazione", "Tempo di Osservazione")
        ' Keys IN_Ripristino_ON and IN_Ripristino_OFF carry an IN_ prefix that the field names
        ' RD_RIPRISTINOON and RD_RIPRISTINOOFF do not.
        RD_RIPRISTINOON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Ripristino_ON", "Attiva")
        RD_RIPRISTINOOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "IN_Ripristino_OFF", "Disattiva")
        RD_USCITE_BISTABILEON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Uscite_Bistabile_ON", "Attiva uscita in modalità Bistabile")
        RD_USCITE_BISTABILEOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Uscite_Bistabile_OFF", "Disattiva uscita in modalità Bistabile")
        RD_USCITE_MONOSTABILE = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Uscite_Monostabile", "Attiva uscita in modalità Monostabile")
        RD_DTMF_IMPOSTA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "DTMF_Imposta", "Impostazione Tempo")
        RD_DTMF_RICHIEDI = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "DTMF_Richiedi", "Richiesta Tempo")
        ' RD_AVVISI_SMSON and RD_AVVISI_CHIAMATEON pass the same text Attiva Numeri, as do their
        ' OFF counterparts with Disattiva Numeri. The SMS and call options are told apart only by
        ' key.
        RD_AVVISI_SMSON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_SMS_ON", "Attiva Numeri")
        RD_AVVISI_SMSOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_SMS_OFF", "Disattiva Numeri")
        RD_AVVISI_CHIAMATEON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_Chiamate_ON", "Attiva Numeri")
        RD_AVVISI_CHIAMATEOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_Chiamate_OFF", "Disattiva Numeri")
        ' The default ends with a space, so text placed right after it stays separated from it.
        RD_AVVISI_RETEON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_Rete_ON", "Attiva quando la tensione manca per almeno ")
        RD_AVVISI_RETEOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Avvisi_Rete_OFF", "Disattiva")
        RD_TESTO_STARTUPON = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Testo_Startup_ON", "Attiva avviso all'avvio")
        RD_TESTO_STARTUPOFF = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Testo_Startup_OFF", "Disattiva avviso all'avvio")
        ' Keys Funzionamento_Modo_Imposta and Funzionamento_Modo_Richiedi are read for fields
        ' named RD_FUN_MODO; the key spells out the word the field abbreviates.
        RD_FUN_MODOIMPOSTA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Funzionamento_Modo_Imposta", "Imposta")
        RD_FUN_MODORICHIEDI = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Funzionamento_Modo_Richiedi", "Richiedi")
        RD_MANCANZAALIM_ATTIVA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Mancanza_Alim_Attiva", "Attiva")
        RD_MANCANZAALIM_DISATTIVA = INI.FileINI.Read(PERCORSO_LINGUA, "RD", "Mancanza_Alim_Disattiva", "Disattiva")

        ' *******************************************
        '  Testo GROUP (GroupBox) 
        ' *******************************************
        GROUP_SCHEDATECNICA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Scheda_Tecnica", "Scheda Tecnica Dispositivo:")
        ' Every Italian text in this GroupBox block ends with a colon. A translation that keeps
        ' the colon matches the other captions.
        GROUP_PASSWORD_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Password", "Variazione Password:")
        GROUP_RETEGSM_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Rete_GSM", "Rete GSM:")
        GROUP_ALIMENTAZIONE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Alimentazione", "Alimentazione (V):")
        GROUP_PASSWORDCONFIG_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Password_Config", "Password di Sistema:")
        GROUP_RIPRISTINO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Ripristino", "Ripristino Default:")
        GROUP_TIPODISP_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tipo_Disp", "Tipo di Dispositivo:")
        GROUP_TEMPISTICHECHIAMATA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tempistiche_Chiamata", "Tempistiche Chiamata:")
        GROUP_TEMPOUSCITAMASTER_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tempo_Uscita_Master", "Tempo attivazione uscita su allarme Master:")
        GROUP_MASTER_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Master", "Numeri Master:")
        GROUP_APRICANCELLO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Apricancello", "Numeri per Apricancello:")
        GROUP_ECHO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Echo", "Echo SMS Ricevuti:")
        GROUP_LOGICAALLARMI_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Logica_Allarmi", "Logica di Allarme:")
        GROUP_TEMPISTICHE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tempistiche", "Tempistiche:")
        GROUP_RIPRISTINOINIBIZIONE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Ripristino_Inibizione", "Ripristino tempo Inibizione su cambio stato Ingresso:")
        GROUP_RIPRISTINOAVVIO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Ripristino_Avvio", "Ripristino all'Avvio:")
        GROUP_CONTROLLOMANUALE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Controllo_Manuale", "Controllo Manuale:")
        GROUP_TEMPOAPRICANCELLO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tempo_Apricancello", "Tempo Apricancello:")
        GROUP_INOUTSTATO_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "InOut_Stato", "Richiesta Stato:")
        GROUP_INOUTASSOCIAZIONE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "InOut_Associazione", "Associazione Ingresso - Uscita:")
        GROUP_DTMFPASSWORD_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "DTMF_Password", "Password DTMF:")
        GROUP_DTMFCHIAMATA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "DTMF_Chiamata", "Filtro Chiamate DTMF:")
        ' The key DTMF_Rele has no accent, while the Italian text uses relè. Only the key has to
        ' match the language file exactly.
        GROUP_DTMFRELE = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "DTMF_Rele", "Tempo Attivazione relè via DTMF:")
        GROUP_AVVISISMS_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Avvisi_SMS", "Numeri Abilitati Ricezione SMS di Allarme:")
        GROUP_AVVISICHIAMATE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Avvisi_Chiamata", "Numeri Abilitati Ricezione Chiamate di Allarme:")
        ' GROUP_AVVISIRETE_INI and GROUP_SCHEDAMANCANZAALIM pass the same Italian text under keys
        ' Avvisi_Rete and Mancanza_Alim. They are separate captions that can be translated
        ' differently.
        GROUP_AVVISIRETE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Avvisi_Rete", "Avviso mancanza rete elettrica:")
        GROUP_LIMITECHIAMATA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Limite_Chiamata", "Chiamate voce:")
        GROUP_LIMITESMS_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Limite_SMS", "Numero SMS di avviso:")
        GROUP_TESTOSTARTUP_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Testo_Startup", "SMS Startup Modulo:")
        ' The key in this call is not derived from the field name, so a language file needs the
        ' key exactly as written here. Its Italian text is also the same as that of MSG059, which
        ' is read under its own key.
        GROUP_TESTOTDG139_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Testo_VELVATEC139", "Personalizzazione SMS di Allarme:")
        GROUP_TESTOALLARMIIN_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Testo_Allarmi_IN", "Personalizzazione SMS ingressi:")
        ' The key contains an accented letter. A language file must spell it the same way for the
        ' entry to match.
        GROUP_MODALITA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Modalità", "Modalità:")
        GROUP_TEMPERATURA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Temperatura", "Temperature:")
        GROUP_ALLARMITEMPERATURA_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Allarmi_Temperatura", "Allarme Temperature:")
        GROUP_TEMPOINIBIZIONE_INI = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Tempo_Inibizione", "Tempi di Inibizione:")
        ' The GROUP_SCHEDA fields use keys starting with Schede_, which keeps them apart from the
        ' other GroupBox keys with similar meanings.
        GROUP_SCHEDAINFO = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Schede_Informazioni", "Infomazioni:")
        GROUP_SCHEDATEMP = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Schede_Temperature", "Temperature Registrate:")
        ' GROUP_SCHEDAALLARME is read from key Schede_Tempo_Inibizione, while
        ' GROUP_TEMPOINIBIZIONE_INI above uses Tempo_Inibizione. The two are distinct entries
        ' despite similar keys.
        GROUP_SCHEDAALLARME = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Schede_Tempo_Inibizione", "Soglie Allarme Temperatura:")
        GROUP_SCHEDAMANCANZAALIM = INI.FileINI.Read(PERCORSO_LINGUA, "GroupBox", "Mancanza_Alim", "Avviso mancanza rete elettrica:")

        ' *******************************************
        '  Testo messaggi finestre di dialogo
        ' *******************************************
        MSG001 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG001", "Porta COM Chiusa")
        ' MSG001 and MSG069 pass the same Italian text, as do MSG002 and MSG067. Each is still
        ' read under its own key, so a language file must translate both of each pair.
        MSG002 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG002", "Nessun dispositivo rilevato")
        MSG003 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG003", "Bistabile")
        ' MSG004 and MSG005 pass Alto and Basso, and MSG021 and MSG020 pass the same two words in
        ' the reverse order of their numbers.
        MSG004 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG004", "Alto")
        MSG005 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG005", "Basso")
        MSG006 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG006", "Nessuna")
        MSG007 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG007", "Informazione non presente")
        MSG008 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG008", "Dispositivo rilevato e connesso")
        MSG009 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG009", "Rete GSM assente")
        MSG010 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG010", "Livello segnale")
        MSG011 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG011", "Soglia Temperatura")
        MSG012 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG012", "Ingresso Caldaia")
        MSG013 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG013", "Nessun Allarme")
        ' MSG014 to MSG016 repeat the words read later for the CMB_FUN_ fields. The messages and
        ' the combo box entries are separate keys.
        MSG014 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG014", "Automatica")
        MSG015 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG015", "Manuale")
        MSG016 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG016", "Termostato")
        ' MSG017 and MSG018 are the two halves of one sentence around the new password. The first
        ' ends with a quote mark and the second starts with one, so text placed between them
        ' appears in quotes. A translation keeps reading correctly only if it keeps the split and
        ' both quote marks.
        MSG017 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG017", "Da ora in poi verrà utilizzata la password '")
        MSG018 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG018", "' per configurare il sitema.")
        ' MSG171 passes the same text, Password..., under its own key.
        MSG019 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG019", "Password...")
        MSG020 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG020", "Basso")
        MSG021 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG021", "Alto")
        MSG022 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG022", "Variazione")
        MSG023 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG023", "Disattivata")
        MSG024 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG024", "Attivata")
        ' MSG033 passes the same Italian text as MSG025, under a separate key.
        MSG025 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG025", "Livelli di allarme impostati su Ingresso")
        MSG026 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG026", "Livello logico:")
        MSG027 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG027", "Tempo Inibizione:")
        ' MSG027 to MSG030 alternate a label ending in a colon with a unit ending in a semicolon,
        ' so a value placed between each pair reads as one item of a list.
        MSG028 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG028", "minuti;")
        MSG029 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG029", "Tempo Osservazione:")
        MSG030 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG030", "secondi;")
        MSG031 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG031", "Ripristino Inibizione su cambio stato ingresso:")
        MSG032 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG032", "Info...")
        MSG033 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG033", "Livelli di allarme impostati su Ingresso")
        MSG034 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG034", "Temperatura attuale:")
        MSG035 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG035", "Temperatura")
        MSG036 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG036", "Attualmente i tempi di attivazione dei Relè tramite DTMF sono impostati come segue:")
        MSG037 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG037", "Uscita")
        ' Unlike MSG046, this text ends without a trailing space. Any value placed right after it
        ' needs its own separator.
        MSG038 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG038", "L'unità collegata è attualmente configurata come")
        ' MSG039 ends before its value and MSG040 supplies the unit with a closing full stop, so
        ' the two frame a number of minutes.
        MSG039 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG039", "Tempo attualmente impostato tra le chiamate pari a")
        MSG040 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG040", "minuti.")
        MSG041 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG041", "Funzione di monitor mancaza rete elettrica Disattivata")
        MSG042 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG042", "Funzione di monitor mancaza rete elettrica Attivata.")
        MSG043 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG043", "Tempo di osservazione:")
        MSG044 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG044", "secondi")
        MSG045 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG045", "Numero di tentativi di chiamata:")
        ' The default ends with a space, so a number placed right after it stays separated from
        ' the word.
        MSG046 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG046", "Uscita ")
        MSG047 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG047", "Nessuna")
        MSG048 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG048", "Associazione Ingresso-Uscita:")
        MSG049 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG049", "Ingresso")
        MSG050 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG050", "Stato degli ingressi e uscite:")
        ' MSG051 to MSG056 begin with a colon and end with a semicolon, so each reads as a suffix
        ' after a name rather than as a sentence of its own.
        MSG051 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG051", ": a riposo;")
        MSG052 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG052", ": attivata;")
        MSG053 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG053", ": tensione assente;")
        MSG054 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG054", ": tensione presente;")
        MSG055 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG055", ": chiuso;")
        MSG056 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG056", ": aperto;")
        MSG057 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG057", "Personalizzazione SMS su possibile presenza Jammer:")
        MSG058 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG058", "Mancata ricezione squillo Master")
        MSG059 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG059", "Personalizzazione SMS di Allarme:")
        MSG060 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG060", "Temperatura superiore a soglia Massima")
        MSG061 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG061", "Temperatura inferiore a soglia Minima")
        MSG062 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG062", "Ingresso Caldaia")
        MSG063 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG063", "Allarme mancanza tensione di rete")
        MSG064 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG064", "Confermi di volere chiudere il programma?")
        MSG065 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG065", "Chiudi...")
        MSG066 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG066", "Porta")
        MSG067 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG067", "Nessun dispositivo rilevato")
        MSG068 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG068", "Aperta")
        MSG069 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG069", "Porta COM Chiusa")
        MSG070 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG070", "Connessione dispositivo in corso...")
        ' MSG071 and MSG072 begin in lower case and end with a semicolon. They read as the tail of
        ' a line that starts with other text.
        MSG071 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG071", "aperta con successo;")
        MSG072 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG072", "chiusa con successo;")
        MSG073 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG073", "Commutazione manuale uscita")
        MSG074 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG074", "Impostazione tempo attivazione relè modalità Apricancello")
        MSG075 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG075", "Impostazione ripristino relè su mancanza alimentazione")
        ' Messages ending in a semicolon, such as this one, read as complete entries. Those ending
        ' without punctuation, such as MSG073 and MSG074, read as a lead-in to a value.
        MSG076 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG076", "Reset unità di telecontrollo;")
        MSG077 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG077", "Variazione Password di sicurezza;")
        MSG078 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG078", "Impostazione livello logico di allarme ingresso")
        MSG079 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG079", "Richiesta livelli logici e tempistiche per gli ingressi di allarme;")
        MSG080 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG080", "Variazione testo SMS di avviso ingresso")
        MSG081 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG081", "Variazione numeri da avvisare via SMS in caso di allarme;")
        MSG082 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG082", "Variazione numeri da avvisare via Chiamata in caso di allarme;")
        MSG083 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG083", "Impostazione avviso allo startup")
        MSG084 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG084", "Variazione testo di avviso allo startup;")
        MSG085 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG085", "Memorizzazione numero nella lista Master;")
        MSG086 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG086", "Cancellazione numero dalla lista Master;")
        MSG087 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG087", "Memorizzazione numero nella lista Apricancello;")
        MSG088 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG088", "Cancellazione numero dalla lista Apricancello;")
        MSG089 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG089", "Richiesta numeri lista Master;")
        MSG090 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG090", "Richiesta numeri lista Apricancello;")
        MSG091 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG091", "Attesa Chiamata per memorizzazione numero Master;")
        ' MSG092 and MSG093 frame a value between them. MSG093 begins in lower case and continues
        ' the sentence MSG092 starts.
        MSG092 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG092", "Memorizzato primo numero")
        MSG093 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG093", "nella lista Master mediante chiamata;")
        MSG094 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG094", "Richiesta Credenziali;")
        ' MSG095 and MSG096 both end with the preposition a, so each reads as a lead-in to a
        ' threshold value placed right after it.
        MSG095 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG095", "Impostazione soglia allarme temperatura minima a")
        MSG096 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG096", "Impostazine soglia allarme temperatura massima a")
        MSG097 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG097", "Impostazione modalità di funzionamento")
        MSG098 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG098", "Richiesta modalità di funzionamento;")
        MSG099 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG099", "Impostazione tempo inibizione allarme Temperatura")
        MSG100 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG100", "Impostazione tempo inibizione ingresso Caldaia")
        MSG101 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG101", "Azzeramento valori Massimi/Minimi rilevati;")
        MSG102 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG102", "Impostazione temperatura da mantenere nella modalità Automatica")
        MSG103 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG103", "Richiesta Temperatura rilevata;")
        MSG104 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG104", "Impostazione testo di allarme")
        MSG105 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG105", "Attivazione Monitor di Stato;")
        MSG106 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG106", "Monitor di Stato Attivato;")
        ' MSG107 and MSG108 frame a relay value, with MSG108 continuing the sentence in lower
        ' case.
        MSG107 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG107", "Impostazione tempo attivazione relè")
        MSG108 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG108", "tramite DTMF")
        MSG109 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG109", "Richiesta tempo attivazione Relè via DTMF;")
        MSG110 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG110", "Impostazione richiesta password via DTMF")
        MSG111 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG111", "Impostazione filtro chiamate per gestione DTMF")
        MSG112 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG112", "Impostazione tipologia unità")
        MSG113 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG113", "Richiesta tipologia unità (Master oppure Slave);")
        MSG114 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG114", "Richiesta tempo di attesa tra le chiamate;")
        MSG115 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG115", "Impostazione tempo tra le chiamate")
        MSG116 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG116", "minuti")
        MSG117 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG117", "Impostazione tempo attivazione uscita su allarme")
        MSG118 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG118", "secondi")
        ' MSG119 leads into a position value and MSG120 closes the sentence with a semicolon.
        MSG119 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG119", "Abilitazione numero in posizione")
        MSG120 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG120", "per funzione ECHO;")
        MSG121 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG121", "Disattivazione funzione ECHO;")
        MSG122 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG122", "Richiesta impostazione avvisi SMS & Chiamata;")
        MSG123 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG123", "Imposta funzione ripristino tempo di inibizione ingresso")
        MSG124 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG124", "Richiesta monitor mancanza tenzione di rete;")
        MSG125 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG125", "Impostazione monitor mancanza tenzione di rete")
        MSG126 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG126", "Richiesta limite tentativi di chiamata da effettuare;")
        MSG127 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG127", "Impostazione limite chiamate da effettaure in caso di allarme")
        MSG128 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG128", "Impostazione numero SMS da inviare in caso di allarme dell'ingresso")
        MSG129 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG129", "Impostazione abbinamento Ingresso/Uscita (Ingresso")
        ' MSG130 is a complete text with Nessuna already included, while MSG131 stops at the colon
        ' and leaves room for an output value.
        MSG130 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG130", "Uscita: Nessuna")
        MSG131 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG131", "Uscita:")
        MSG132 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG132", "Richiesta abbinamento per Ingresso/Uscita;")
        MSG133 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG133", "Richiesta stato ingressi e uscite;")
        MSG134 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG134", "Forzata uscita dalla modalità PC;")
        MSG135 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG135", "Connessione forzata modalità PC;")
        MSG136 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG136", "Dispositivo rilevato, attendere la connessione;")
        MSG137 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG137", "secondi")
        MSG138 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG138", "Attivato")
        MSG139 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG139", "Disattivato")
        MSG140 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG140", "Procedere con il reset a default del dispositivo? Tutti i dati verranno persi.")
        MSG141 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG141", "Ad operazione conclusa, sarà necessario riavviare l'unità per rendere effettivo il reset.")
        MSG142 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG142", "Reset...")
        MSG143 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG143", "Una o entrambe le password inserite non contengono valori validi.")
        ' The text states the password rule as five numeric characters. A translation should keep
        ' that number unchanged.
        MSG144 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG144", "Le password devono essere composte da 5 caratteri numerici.")
        MSG145 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG145", "Errore...")
        MSG146 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG146", "Secondi")
        MSG147 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG147", "Minuti")
        MSG148 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG148", "Verificare i dati immessi in quanto non corretti.")
        ' MSG149 and MSG150 frame a number and a location. Neither ends with a space, so
        ' separators between the parts come from elsewhere.
        MSG149 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG149", "Confermare la memroizzazione del numero")
        MSG150 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG150", "nella locazione")
        MSG151 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG151", "Attenzione, se già presente un numero nella posizione indicata, questo verrà sovrascritto con il nuovo numero.")
        MSG152 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG152", "Memorizzazione...")
        MSG153 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG153", "Confermare la cancellazione del numero presenete nella locazione")
        MSG154 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG154", "Cancellazione...")
        MSG155 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG155", "Verificare che il numero immesso contenga caratteri validi!")
        ' The text describes the expected phone-number format with an international prefix. The
        ' sample number inside it should stay unchanged in translations.
        MSG156 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG156", "Il numero di telefono deve essere espresso nel formato '+39021234567', dove '+39' rappresenta il prefisso internazionale.")
        MSG157 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG157", "Errore Formato...")
        ' MSG158 leads into a number, and MSG159 ends the question with a question mark.
        MSG158 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG158", "Confermi la memorizzazione del numero")
        MSG159 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG159", "nella lista apricancello?")
        MSG160 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG160", "Memorizzazione...")
        MSG161 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG161", "Confermi la cancellazione del numero")
        ' MSG163 and MSG164 are labels ending in a colon, each leading into a name value.
        MSG162 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG162", "Si desidera aggiornare il contatto del database?")
        MSG163 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG163", "Nome nel Database:")
        MSG164 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG164", "Nome Nuovo:")
        MSG165 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG165", "Aggiornamento...")
        ' MSG166 and MSG167 pass the same Italian texts as MSG148 and MSG145 under separate keys.
        MSG166 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG166", "Verificare i dati immessi in quanto non corretti.")
        MSG167 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG167", "Errore...")
        ' MSG168 and MSG169 are a second split of the same sentence as MSG017 and MSG018, but
        ' without quote marks. Each pair is read under its own keys and must be translated
        ' separately.
        MSG168 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG168", "Da ora in poi verrà utilizzata la password")
        MSG169 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG169", "per configurare il sistema.")
        MSG170 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG170", "Si desidera continuare?")
        ' This repeats the text of MSG019 under key MSG171.
        MSG171 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG171", "Password...")
        ' The words of MSG172 and MSG173 also appear inside the Italian text of MSG113.
        ' Translating one does not change the other.
        MSG172 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG172", "Master")
        MSG173 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG173", "Slave")
        MSG174 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG174", "Operazione eseguita con successo.")
        MSG175 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG175", "Operazione non completata a causa di un errore.")
        ' MSG176 leads into a number and MSG177 closes the question, with MSG178 as a separate
        ' warning sentence.
        MSG176 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG176", "Sicuro di voelere eliminare il numero")
        MSG177 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG177", "dal database?")
        MSG178 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG178", "N.B.: Il nominativo non potrà più essere recuperato!")
        MSG179 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG179", "Elimina...")
        ' MSG180 is the last key read from section MSG.
        MSG180 = INI.FileINI.Read(PERCORSO_LINGUA, "MSG", "MSG180", "Dispositivo Connesso;")

        ' *************************************
        ' Altro
        ' *************************************
        CMB_FUN_AUTOMATICA = INI.FileINI.Read(PERCORSO_LINGUA, "CMB", "Fun_Automatico", "Automatica")
        ' Key Fun_Automatico differs from the Italian text Automatica in its last letter. The
        ' language file must use the key as written here.
        CMB_FUN_TERMOSTATO = INI.FileINI.Read(PERCORSO_LINGUA, "CMB", "Fun_Termostato", "Termostato")
        ' This is the last Read call. Every field has been assigned by this point, whichever file
        ' was chosen.
        CMB_FUN_MANUALE = INI.FileINI.Read(PERCORSO_LINGUA, "CMB", "Fun_Manuale", "Manuale")

        ' ret reports only whether the requested file was found. The fields above are assigned
        ' whether it was found or not.
        Return (ret)
    End Function

End Module
