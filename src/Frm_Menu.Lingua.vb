' Puts the active language's text on the main form's controls and handles three menu and button
' clicks, two of which send the power-status command over the serial link. Aggiorna_Lingua copies
' every caption from Lingua_Sistema into the Text property of the tabs, labels, buttons, menus,
' check boxes, group boxes and radio buttons. The two PWR handlers take the same path: they build
' a frame in the shared Variabili.comando from Variabili.password, set Variabili.T_Richiesta,
' write a log entry, send the frame with Invio_Comando_Seriale and then call
' Operazione_In_Corso(True). That order means the shared flag and the log entry are both in place
' before the frame leaves the port.
Imports System.String
Imports System.IO.Ports

Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares a delegate type for a Sub that takes one String; any method bound to it must have
    ''' exactly that signature.
    ''' </summary>
    Private Delegate Sub CambiaTesto(ByVal dato As String)

    ''' <summary>
    ''' Copies the current strings from Lingua_Sistema into the controls by plain assignment, so the
    ''' captions can only be as up to date as Lingua_Sistema is when this runs. The method can be
    ''' called again after the language changes, because each line overwrites the previous text.
    ''' When a control is assigned more than once, the last assignment in the method decides what
    ''' the user sees.
    ''' </summary>
    Private Sub Aggiorna_Lingua()

        '*******************************************************************
        '
        '   GRUPPO: Lista IN/OUT 
        ' 
        '*******************************************************************
        List_MasterPos.Text = Lingua_Sistema.LISTA_POSIZIONE
        ' The name columns of both lists read the same LISTA_NOME string, so editing that one
        ' entry relabels both lists together.
        List_MasterNome.Text = Lingua_Sistema.LISTA_NOME
        List_MasterNumero.Text = Lingua_Sistema.LISTA_NUMERO
        ' This list gets only a name and a number caption; unlike the master list above, it has no
        ' position column caption.
        List_CancelloNome.Text = Lingua_Sistema.LISTA_NOME
        List_CancelloNumero.Text = Lingua_Sistema.LISTA_NUMERO


        '*******************************************************************
        '
        '   GRUPPO: Tab 
        '*******************************************************************
        Tab_Info.Text = Lingua_Sistema.TAB_INFO_INI
        ' Each tab page caption comes from its own TAB_*_INI entry, so every tab can be translated
        ' on its own.
        Tab_MasterSlave.Text = Lingua_Sistema.TAB_MASTERSLAVE_INI
        Tab_Numeri.Text = Lingua_Sistema.TAB_NUMERI_INI
        Tab_Ingressi.Text = Lingua_Sistema.TAB_INGRESSI_INI
        Tab_Uscite.Text = Lingua_Sistema.TAB_USCITE_INI
        Tab_InOut.Text = Lingua_Sistema.TAB_INOUT_INI
        Tab_DTMF.Text = Lingua_Sistema.TAB_DTMF_INI
        Tab_Avvisi.Text = Lingua_Sistema.TAB_AVVISI_INI
        Tab_LimiteAvvisi.Text = Lingua_Sistema.TAB_LIMITEAVVISI_INI
        Tab_TestoSMS.Text = Lingua_Sistema.TAB_TESTOSMS_INI
        Tab_Funz.Text = Lingua_Sistema.TAB_FUNZIONI_INI
        Tab_Master.Text = Lingua_Sistema.TAB_MASTER_INI
        Tab_Apricancello.Text = Lingua_Sistema.TAB_APRICANCELLO_INI
        Tab_Stato.Text = Lingua_Sistema.TAB_SISTEMA_INI
        Tab_PWR.Text = Lingua_Sistema.TAB_PWR_INI

        '*******************************************************************
        '
        '   GRUPPO: LABEL 
        ' 
        '*******************************************************************
        LBL_Baud.Text = Lingua_Sistema.LBL_BAUD_INI
        ' The serial-port labels are set before the numbered labels so the connection controls get
        ' their text first.
        LBL_COM.Text = Lingua_Sistema.LBL_COM_INI

        ' The numbered labels are matched to keys that mostly repeat the label's number (Label19
        ' gets LBL19). Single-digit labels use a zero-padded key, such as Label8 getting LBL08, so
        ' the key for a new label must follow the same pattern.
        Label19.Text = Lingua_Sistema.LBL19
        Label21.Text = Lingua_Sistema.LBL21
        Label22.Text = Lingua_Sistema.LBL22
        Label11.Text = Lingua_Sistema.LBL11
        Label13.Text = Lingua_Sistema.LBL13
        Label51.Text = Lingua_Sistema.LBL51
        Label20.Text = Lingua_Sistema.LBL20
        Label55.Text = Lingua_Sistema.LBL55
        Label56.Text = Lingua_Sistema.LBL56
        Label57.Text = Lingua_Sistema.LBL57
        Label59.Text = Lingua_Sistema.LBL59
        Label58.Text = Lingua_Sistema.LBL58
        Label24.Text = Lingua_Sistema.LBL24
        Label29.Text = Lingua_Sistema.LBL29
        Label23.Text = Lingua_Sistema.LBL23
        Label25.Text = Lingua_Sistema.LBL25
        Label28.Text = Lingua_Sistema.LBL28
        Label60.Text = Lingua_Sistema.LBL60

        ' The block order follows visual groups on the form, not numeric order, so look up a label
        ' by its exact name and not by position in the list.
        Label16.Text = Lingua_Sistema.LBL16
        Label14.Text = Lingua_Sistema.LBL14
        Label12.Text = Lingua_Sistema.LBL12
        Label64.Text = Lingua_Sistema.LBL64
        Label17.Text = Lingua_Sistema.LBL17
        Label15.Text = Lingua_Sistema.LBL15
        Label18.Text = Lingua_Sistema.LBL18
        Label67.Text = Lingua_Sistema.LBL67
        Label70.Text = Lingua_Sistema.LBL70
        Label68.Text = Lingua_Sistema.LBL68
        Label69.Text = Lingua_Sistema.LBL69
        Label52.Text = Lingua_Sistema.LBL52
        Label50.Text = Lingua_Sistema.LBL50
        Label54.Text = Lingua_Sistema.LBL54
        Label53.Text = Lingua_Sistema.LBL53
        Label71.Text = Lingua_Sistema.LBL71
        Label61.Text = Lingua_Sistema.LBL61
        Label65.Text = Lingua_Sistema.LBL65
        Label63.Text = Lingua_Sistema.LBL63
        Label66.Text = Lingua_Sistema.LBL66
        Label62.Text = Lingua_Sistema.LBL62

        ' Single-digit labels in this block read zero-padded keys: Label8 reads LBL08, Label9
        ' reads LBL09 and Label7 reads LBL07.
        Label8.Text = Lingua_Sistema.LBL08
        Label39.Text = Lingua_Sistema.LBL39
        Label40.Text = Lingua_Sistema.LBL40
        Label9.Text = Lingua_Sistema.LBL09
        Label10.Text = Lingua_Sistema.LBL10
        Label7.Text = Lingua_Sistema.LBL07

        Label32.Text = Lingua_Sistema.LBL32
        Label33.Text = Lingua_Sistema.LBL33
        Label37.Text = Lingua_Sistema.LBL37
        Label36.Text = Lingua_Sistema.LBL36
        Label30.Text = Lingua_Sistema.LBL30
        Label31.Text = Lingua_Sistema.LBL31
        Label35.Text = Lingua_Sistema.LBL35
        Label48.Text = Lingua_Sistema.LBL48
        Label34.Text = Lingua_Sistema.LBL34

        Label49.Text = Lingua_Sistema.LBL49
        ' Label_Master and Label_Apricancello get their named keys here, but Label_Apricancello is
        ' assigned again a few lines below.
        Label_Master.Text = Lingua_Sistema.LBL_MASTER
        Label_Apricancello.Text = Lingua_Sistema.LBL_APRICANCELLO

        ' Label49 was given LBL49 just above and is now given LBL26; Label_Apricancello is
        ' likewise set again to LBL27. Because the later assignment wins, the screen shows LBL26
        ' and LBL27 for these two labels once the method returns.
        Label49.Text = Lingua_Sistema.LBL26
        Label2.Text = Lingua_Sistema.LBL02
        Label1.Text = Lingua_Sistema.LBL01
        Label_Apricancello.Text = Lingua_Sistema.LBL27

        Label6.Text = Lingua_Sistema.LBL06

        Label3.Text = Lingua_Sistema.LBL03

        Label38.Text = Lingua_Sistema.LBL38
        Label41.Text = Lingua_Sistema.LBL41
        Label42.Text = Lingua_Sistema.LBL42
        Label43.Text = Lingua_Sistema.LBL43
        Label44.Text = Lingua_Sistema.LBL44
        Label45.Text = Lingua_Sistema.LBL45
        Label46.Text = Lingua_Sistema.LBL46
        Label47.Text = Lingua_Sistema.LBL47

        '*******************************************************************
        '
        '   GRUPPO: BOTTONI 
        ' 
        '*******************************************************************
        BT_ApriCOM.Text = Lingua_Sistema.BT_COM_CONNETTI_INI
        ' The COM connect and refresh buttons come first, matching the serial-port labels set
        ' earlier.
        BT_Refresh.Text = Lingua_Sistema.BT_COM_AGGIORNA_INI
        BT_Pulisci.Text = Lingua_Sistema.BT_LOG_EVENTI_INI
        BT_LOG_esteso.Text = Lingua_Sistema.BT_LOG_ESTESO_INI

        BT_Info_ForzaPC.Text = Lingua_Sistema.BT_INFO_FORZAPC_INI
        BT_Info_ForzaPCExit.Text = Lingua_Sistema.BT_INFO_FORZADISCONNETTI_INI
        ' Most execute buttons on every tab share the single BT_ESEGUI_INI string, so changing
        ' that one entry relabels all of them at once.
        BT_Info_Reset.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_PasswordEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        ' The password-confirm button is one of the few that use BT_CONFERMA_INI instead of the
        ' shared execute caption.
        BT_PasswordConfig_Conferma.Text = Lingua_Sistema.BT_CONFERMA_INI

        BT_MasterSlave_Tempo_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_MasterSlave_TempoUscita_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_MasterSlave_Tipo_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_NumeriTelefono_ApricancelloEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_NumeriTelefono_MasterEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Avvisi_Echo_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Ingressi_AllarmeEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Ingressi_RipristinoInibizione.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Ingressi_TempoEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Uscite_ApricancelloEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Uscite_ManualeEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Uscite_RipristinoEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_InOut_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_InOut_Stato_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_DTMF_Attivazione_Esegui1.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_DTMF_Attivazione_Esegui2.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_DTMF_Attivazione_Richiesta.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_DTMF_Filtro_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_DTMF_Password_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Avvisi_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_SMSEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_ChiamataEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_ReteEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_LimiteChiamateEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_LimiteSMSEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_StartupON_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Avvisi_StartupTesto_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_SMSAllarmi_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Ingressi_SMSEsegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Funzionamento_Inibizione_Caldaia_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Funzionamento_Inibizione_Temp_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Funzionamento_Modalita_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Funzionamento_Temperature_Azzera_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Funzionamento_Temperature_Mantenere_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Funzionamento_Temperature_TempRilevata_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI

        BT_Allarmi_TemperaturaMAX_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_Allarmi_TemperaturaMIN_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_MancanzaAlim_ReteRichiedi_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        BT_MancanzaAlim_ReteOnOff_Esegui.Text = Lingua_Sistema.BT_ESEGUI_INI
        ' The save, cancel and clear-list buttons of the master and gate-opener pages share the
        ' BT_SCHEDA_* strings in pairs, so a translation applies to both pages.
        BT_Annulla.Text = Lingua_Sistema.BT_SCHEDA_ANNULLA
        BT_Salva.Text = Lingua_Sistema.BT_SCHEDA_SALVA
        BT_PulisciMaster.Text = Lingua_Sistema.BT_SCHEDA_PULISCILISTA
        BT_AnnullaApricancello.Text = Lingua_Sistema.BT_SCHEDA_ANNULLA
        BT_SalvaApricancello.Text = Lingua_Sistema.BT_SCHEDA_SALVA
        BT_PulisciApricancello.Text = Lingua_Sistema.BT_SCHEDA_PULISCILISTA
        ' The monitor button's caption is set here once; a later change of monitor state would
        ' need its own assignment to show any other text.
        BT_AttivaMonitor.Text = Lingua_Sistema.BT_SCHEDA_MONITORON
        '*******************************************************************
        '
        '   GRUPPO: MENU 
        ' 
        '*******************************************************************
        Tool_Esci.Text = Lingua_Sistema.MENU_ESCI_INI
        ' The menu captions come from MENU_*_INI entries, including Menu_Config_Lingua, whose
        ' click handler is below.
        Tool_Configura.Text = Lingua_Sistema.MENU_CONFIGURAZIONE_INI
        Menu_Config_Tecnico.Text = Lingua_Sistema.MENU_CONFIGTECNICO_INI
        Database.Text = Lingua_Sistema.MENU_DATABASE_INI
        Menu_Config_Lingua.Text = Lingua_Sistema.MENU_CONFIGLINGUA_INI

        '*******************************************************************
        '
        '   GRUPPO: CHECKBOX 
        ' 
        '*******************************************************************
        CHK_Info_MonitorSeriale.Text = Lingua_Sistema.CHK_MONITORSERIALE_INI
        ' Check-box captions come from CHK_* keys; the eight SMS and eight call check boxes each
        ' read their own numbered key.
        CHK_MasterSlave_Richiesta.Text = Lingua_Sistema.CHK_MASTERSLAVE_RIC
        CHK_MasterSlave_Tempo_Richiesta.Text = Lingua_Sistema.CHK_MASTERSLAVE_TEMPORICHIESTA
        CHK_Ingressi_LogicaRichiedi.Text = Lingua_Sistema.CHK_INGRESSI_LOGICARIC
        CHK_Ingressi_TempoRichiedi.Text = Lingua_Sistema.CHK_INGRESSI_TEMPORIC
        CHK_Uscite_RipristinoAttiva.Text = Lingua_Sistema.CHK_USCITERIPRISTINOATTIVA
        CHK_Uscite_RipristinoDisattiva.Text = Lingua_Sistema.CHK_USCITERIPRISTINODISATTIVA
        CHK_InOut_Ingresso.Text = Lingua_Sistema.CHK_INOUT_INGRESSI
        CHK_DTMF_Password_ON.Text = Lingua_Sistema.CHK_DTMF_PASSWORDON
        CHK_DTMF_Password_OFF.Text = Lingua_Sistema.CHK_DTMF_PASSWORDOFF
        CHK_DTMF_Filtro_ON.Text = Lingua_Sistema.CHK_DTMF_FILTROON
        CHK_DTMF_Filtro_OFF.Text = Lingua_Sistema.CHK_DTMF_FILTROOFF
        CHK_Avvisi_SMS1.Text = Lingua_Sistema.CHK_AVVISISMS1
        CHK_Avvisi_SMS2.Text = Lingua_Sistema.CHK_AVVISISMS2
        CHK_Avvisi_SMS3.Text = Lingua_Sistema.CHK_AVVISISMS3
        CHK_Avvisi_SMS4.Text = Lingua_Sistema.CHK_AVVISISMS4
        CHK_Avvisi_SMS5.Text = Lingua_Sistema.CHK_AVVISISMS5
        CHK_Avvisi_SMS6.Text = Lingua_Sistema.CHK_AVVISISMS6
        CHK_Avvisi_SMS7.Text = Lingua_Sistema.CHK_AVVISISMS7
        CHK_Avvisi_SMS8.Text = Lingua_Sistema.CHK_AVVISISMS8
        CHK_Avvisi_Chiamata1.Text = Lingua_Sistema.CHK_AVVISICHIAMATA1
        CHK_Avvisi_Chiamata2.Text = Lingua_Sistema.CHK_AVVISICHIAMATA2
        CHK_Avvisi_Chiamata3.Text = Lingua_Sistema.CHK_AVVISICHIAMATA3
        CHK_Avvisi_Chiamata4.Text = Lingua_Sistema.CHK_AVVISICHIAMATA4
        CHK_Avvisi_Chiamata5.Text = Lingua_Sistema.CHK_AVVISICHIAMATA5
        CHK_Avvisi_Chiamata6.Text = Lingua_Sistema.CHK_AVVISICHIAMATA6
        CHK_Avvisi_Chiamata7.Text = Lingua_Sistema.CHK_AVVISICHIAMATA7
        CHK_Avvisi_Chiamata8.Text = Lingua_Sistema.CHK_AVVISICHIAMATA8
        CHK_Avvisi_ReteRichiesta.Text = Lingua_Sistema.CHK_AVVISIRETERICHIESTA

        ' Both check boxes here get captions, and CHK_MancanzaAlim_ReteStato also decides whether
        ' the power-status query handler below does anything.
        CHK_Avvisi_LimiteChimate.Text = Lingua_Sistema.CHK_AVVISILIMITECHIAMATE
        CHK_MancanzaAlim_ReteStato.Text = Lingua_Sistema.CHK_MANCANZAALIM

        '*******************************************************************
        '
        '   GRUPPO: GROUPBOX 
        ' 
        '*******************************************************************
        GroupBox_SchedaTecnica.Text = Lingua_Sistema.GROUP_SCHEDATECNICA_INI
        GroupBox_Password.Text = Lingua_Sistema.GROUP_PASSWORD_INI
        GroupBox_ReteGSM.Text = Lingua_Sistema.GROUP_RETEGSM_INI
        GroupBox_Alimentazione.Text = Lingua_Sistema.GROUP_ALIMENTAZIONE_INI
        GroupBox_PasswordConfig.Text = Lingua_Sistema.GROUP_PASSWORDCONFIG_INI
        GroupBox_Ripristino.Text = Lingua_Sistema.GROUP_RIPRISTINO_INI
        GroupBox_TipoDisp.Text = Lingua_Sistema.GROUP_TIPODISP_INI
        ' GroupBox_Tempistiche gets GROUP_TEMPISTICHECHIAMATA_INI here, but a later line
        ' overwrites it, while GroupBox_TempisticheChiamata gets GROUP_TEMPOUSCITAMASTER_INI.
        GroupBox_Tempistiche.Text = Lingua_Sistema.GROUP_TEMPISTICHECHIAMATA_INI
        GroupBox_TempisticheChiamata.Text = Lingua_Sistema.GROUP_TEMPOUSCITAMASTER_INI
        GroupBox_Master.Text = Lingua_Sistema.GROUP_MASTER_INI
        GroupBox_Apricancello.Text = Lingua_Sistema.GROUP_APRICANCELLO_INI
        GroupBox_Echo.Text = Lingua_Sistema.GROUP_ECHO_INI
        GroupBox_LogicaAllarmi.Text = Lingua_Sistema.GROUP_LOGICAALLARMI_INI
        ' This second assignment to GroupBox_Tempistiche replaces the text set a few lines above,
        ' so GROUP_TEMPISTICHE_INI is the caption the user sees.
        GroupBox_Tempistiche.Text = Lingua_Sistema.GROUP_TEMPISTICHE_INI
        GroupBox_RipristinoInibizione.Text = Lingua_Sistema.GROUP_RIPRISTINOINIBIZIONE_INI
        GroupBox_RipristinoAvvio.Text = Lingua_Sistema.GROUP_RIPRISTINOAVVIO_INI
        GroupBox_ControlloManuale.Text = Lingua_Sistema.GROUP_CONTROLLOMANUALE_INI
        GroupBox_TempoApricancello.Text = Lingua_Sistema.GROUP_TEMPOAPRICANCELLO_INI
        GroupBox_InOut_Associazione.Text = Lingua_Sistema.GROUP_INOUTASSOCIAZIONE_INI
        GroupBox_InOut_Stato.Text = Lingua_Sistema.GROUP_INOUTSTATO_INI
        GroupBox_DTMFFiltro.Text = Lingua_Sistema.GROUP_DTMFCHIAMATA_INI
        GroupBox_DTMFPassword.Text = Lingua_Sistema.GROUP_DTMFPASSWORD_INI
        GroupBox_DTMFRele.Text = Lingua_Sistema.GROUP_DTMFRELE
        GroupBox_AvvisiChiamata.Text = Lingua_Sistema.GROUP_AVVISICHIAMATE_INI
        GroupBox_AvvisiSMS.Text = Lingua_Sistema.GROUP_AVVISISMS_INI
        GroupBox_AvvisiRete.Text = Lingua_Sistema.GROUP_AVVISIRETE_INI
        GroupBox_Avvisi_LimiteChiamata.Text = Lingua_Sistema.GROUP_LIMITECHIAMATA_INI
        GroupBox_Avvisi_LimiteSMS.Text = Lingua_Sistema.GROUP_LIMITESMS_INI
        GroupBox_Testo_Startup.Text = Lingua_Sistema.GROUP_TESTOSTARTUP_INI
        GroupBox_Testo_VELVATEC139.Text = Lingua_Sistema.GROUP_TESTOTDG139_INI
        GroupBox_TestoSMS_AllarmeIN12.Text = Lingua_Sistema.GROUP_TESTOALLARMIIN_INI
        GroupBox_Modalita.Text = Lingua_Sistema.GROUP_MODALITA_INI
        GroupBox_Temperatura.Text = Lingua_Sistema.GROUP_TEMPERATURA_INI
        GroupBox_AllarmeTemperatura.Text = Lingua_Sistema.GROUP_ALLARMITEMPERATURA_INI
        GroupBox_TempoInibizione.Text = Lingua_Sistema.GROUP_TEMPOINIBIZIONE_INI
        GroupBox_MancanzaAlim.Text = Lingua_Sistema.GROUP_SCHEDAMANCANZAALIM
        GroupBox_Scheda_Info.Text = Lingua_Sistema.GROUP_SCHEDAINFO
        GroupBox_Scheda_Temp.Text = Lingua_Sistema.GROUP_SCHEDATEMP
        ' The last group boxes use keys with no _INI suffix, so their entries sit under different
        ' names in Lingua_Sistema.
        GroupBox_Scheda_Allarme.Text = Lingua_Sistema.GROUP_SCHEDAALLARME

        '*******************************************************************
        '
        '   GRUPPO: RADIOBOTTON 
        ' 
        '*******************************************************************
        RD_NumeriTelefono_MasterMem.Text = Lingua_Sistema.RD_NUMERI_MORIZZA
        RD_NumeriTelefono_MasterCanc.Text = Lingua_Sistema.RD_NUMERI_CANCELLA
        RD_NumeriTelefono_MasterRichiedi.Text = Lingua_Sistema.RD_NUMERI_RICHIEDI
        RD_NumeriTelefono_ApricancelloMem.Text = Lingua_Sistema.RD_NUMERI_MORIZZA
        RD_NumeriTelefono_ApricancelloCanc.Text = Lingua_Sistema.RD_NUMERI_CANCELLA
        RD_NumeriTelefono_ApricancelloRichiedi.Text = Lingua_Sistema.RD_NUMERI_RICHIEDI
        RD_Avvisi_Echo_Attiva.Text = Lingua_Sistema.RD_ECHO_ON
        RD_Avvisi_Echo_Disattiva.Text = Lingua_Sistema.RD_ECHO_OFF
        RD_Ingressi_AllarmeAlto.Text = Lingua_Sistema.RD_INALTO
        RD_Ingressi_AllarmeBasso.Text = Lingua_Sistema.RD_INBASSO
        RD_Ingressi_AllarmeVariazione.Text = Lingua_Sistema.RD_INVARIAZIONE
        RD_Ingressi_TempoInibizione.Text = Lingua_Sistema.RD_ININIBIZIONE
        RD_Ingressi_TempoOsservazione.Text = Lingua_Sistema.RD_INOSSERVAZIONE
        RD_Ingressi_RipristinoAttiva.Text = Lingua_Sistema.RD_RIPRISTINOON
        RD_Ingressi_RipristinoDisattiva.Text = Lingua_Sistema.RD_RIPRISTINOOFF
        RD_Uscite_ManualeBistabileON.Text = Lingua_Sistema.RD_USCITE_BISTABILEON
        RD_Uscite_ManualeBistabileOFF.Text = Lingua_Sistema.RD_USCITE_BISTABILEOFF
        RD_Uscite_ManualeMonostabile.Text = Lingua_Sistema.RD_USCITE_MONOSTABILE
        RD_DTMF_Attivazione_Imposta.Text = Lingua_Sistema.RD_DTMF_IMPOSTA
        RD_DTMF_Attivazione_Richiedi.Text = Lingua_Sistema.RD_DTMF_RICHIEDI
        RD_Avvisi_SMSAttiva.Text = Lingua_Sistema.RD_AVVISI_SMSON
        RD_Avvisi_SMSDisattiva.Text = Lingua_Sistema.RD_AVVISI_SMSOFF
        RD_Avvisi_ChiamataAttiva.Text = Lingua_Sistema.RD_AVVISI_CHIAMATEON
        RD_Avvisi_ChiamataDisattiva.Text = Lingua_Sistema.RD_AVVISI_CHIAMATEOFF
        RD_Avvisi_ReteAttiva.Text = Lingua_Sistema.RD_AVVISI_RETEON
        RD_Avvisi_ReteDisattiva.Text = Lingua_Sistema.RD_AVVISI_RETEOFF
        RD_Avvisi_StartupAttiva.Text = Lingua_Sistema.RD_TESTO_STARTUPON
        RD_Avvisi_StartupDisattiva.Text = Lingua_Sistema.RD_TESTO_STARTUPOFF
        RD_Funzionamento_Modalita_Imposta.Text = Lingua_Sistema.RD_FUN_MODOIMPOSTA
        RD_Funzionamento_Modalita_Richiedi.Text = Lingua_Sistema.RD_FUN_MODORICHIEDI
        RD_MancanzaAlim_ReteAttiva.Text = Lingua_Sistema.RD_MANCANZAALIM_ATTIVA
        RD_MancanzaAlim_ReteDisattiva.Text = Lingua_Sistema.RD_MANCANZAALIM_DISATTIVA

    End Sub

    ''' <summary>
    ''' ShowDialog opens the language form as a modal dialog, so this handler waits until that form
    ''' closes before it returns.
    ''' </summary>
    Private Sub Menu_Config_Lingua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Config_Lingua.Click
        'Carica form Lingua
        Frm_Lingua.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the command that turns power-failure reporting on or off and logs a message chosen by
    ''' the same radio-button choice.
    ''' </summary>
    Private Sub BT_MancanzaAlim_ReteOnOff_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MancanzaAlim_ReteOnOff_Esegui.Click
        ' Both values start empty, and each branch below assigns both of them, so neither is still
        ' empty when the command is built.
        Dim Testo As String = ""
        Dim Dato As String = ""

        ' Only the Attiva radio button leads to "1". Any other state, including neither radio
        ' button being checked, falls to the else branch and sends "0" with the off message
        ' MSG139.
        If RD_MancanzaAlim_ReteAttiva.Checked = True Then
            Testo = Lingua_Sistema.MSG138
            Dato = "1"
        Else
            Dato = "0"
            Testo = Lingua_Sistema.MSG139
        End If

        Variabili.comando = "*/" & Variabili.password & "-PWR" & Dato & "/*"

        ' The flag is set before the log entry and the send, so it is already true when
        ' Invio_Comando_Seriale runs. The log call that follows passes the code as 60 + 2, which
        ' is 62, with the chosen message, while the query handler passes 61 with empty text.
        Variabili.T_Richiesta = True

        'Visualizza messaggio
        Aggiorna_LOG(60 + 2, Testo)

        ' Sends the frame that was just stored in Variabili.comando, so that shared variable holds
        ' the last command sent.
        Invio_Comando_Seriale(Variabili.comando)

        ' Operazione_In_Corso(True) is called after the send, so the busy state begins only once
        ' the command has been handed to the serial routine.
        Operazione_In_Corso(True)

    End Sub

    ''' <summary>
    ''' Asks the device for the current power-failure setting, and only when
    ''' CHK_MancanzaAlim_ReteStato is checked. If it is unchecked, the click does nothing: no
    ''' command, no log entry and no busy state.
    ''' </summary>
    Private Sub BT_MancanzaAlim_ReteRichiedi_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MancanzaAlim_ReteRichiedi_Esegui.Click
        ' This check is the only condition for the query; the password and port state are not
        ' tested here.
        If CHK_MancanzaAlim_ReteStato.Checked Then
            Variabili.comando = "*/" & Variabili.password & "-PWR?/*"
            ' The flag is set in the same order as in the on/off handler, so both PWR paths leave
            ' the shared state alike before the send.
            Variabili.T_Richiesta = True

            'Visualizza messaggio
            Aggiorna_LOG(60 + 1, "")

            ' Sends the query frame stored just above in the shared Variabili.comando.
            Invio_Comando_Seriale(Variabili.comando)

            ' The busy state starts after the send, the same as after the on/off command.
            Operazione_In_Corso(True)
        End If

    End Sub

End Class
