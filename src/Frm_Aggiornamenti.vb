''' <summary>
''' Fills TXT_Info with a fixed release history when the form loads, after taking the button caption
''' from the current language strings in Lingua_Sistema. The history is hardcoded Italian text, so
''' only the button caption follows the chosen language.
''' </summary>
Public Class Frm_Aggiornamenti
    Private Sub Frm_Aggiornamenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption is set before the text box is filled, so the button shows the localized text
        ' as soon as the form appears.
        Aggiorna_Lingua() ' ***** LINGUA ***** '

        ' Each release is written as a header line ending in a colon, then "- " items ending in a
        ' semicolon, then a blank line. Releases run newest first, so a new release goes above
        ' this line.
        TXT_Info.AppendText("Versione 4.0.0.0 (Febbraio 2014):" & vbNewLine)
        TXT_Info.AppendText("- Risolto Bug comando ECHO;" & vbNewLine)
        TXT_Info.AppendText("- Risolto Bug connessione;" & vbNewLine)
        TXT_Info.AppendText("- Introdotta funzione STA? e OUT?;" & vbNewLine)
        TXT_Info.AppendText("- Introdotta funzione ALN;" & vbNewLine)
        TXT_Info.AppendText("- Introdotta funzione di richiesta numeri abilitati ad allarme SMS e Chiamata;" & vbNewLine)
        TXT_Info.AppendText("- Introdotta funzione RIP;" & vbNewLine)
        TXT_Info.AppendText("- Introdotta qualità segnale;" & vbNewLine)
        TXT_Info.AppendText("- Inserita gestione completa VELVATEC145;" & vbNewLine)
        TXT_Info.AppendText("- Inserita funzione tecnico (monitor seriale);" & vbNewLine)
        TXT_Info.AppendText("- Salvataggio parametri seriali utilizzati per la configurazione;" & vbNewLine)
        TXT_Info.AppendText("- Possibilità di variazione Logo;" & vbNewLine)
        ' This empty line separates one release block from the next.
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 3.0.0.0 (Maggio 2012):" & vbNewLine)
        TXT_Info.AppendText("- Implementata gestione VELVATEC135;" & vbNewLine)
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 2.5.0.0 (Ottobre 2011):" & vbNewLine)
        TXT_Info.AppendText("- Risolto Bug su attivazione Monitor di Stato del VELVATEC139;" & vbNewLine)
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 2.4.0.0 (Marzo 2011):" & vbNewLine)
        TXT_Info.AppendText("- Implementata gestione COM fino alla numero 255;" & vbNewLine)
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 2.3.0.0 (Marzo 2011):" & vbNewLine)
        TXT_Info.AppendText("- Implementata gestione VELVATEC138;" & vbNewLine)
        TXT_Info.AppendText("- Inserita gestione comando ECHO per i dispositivi avente versione 2.0 o superiore;" & vbNewLine)
        TXT_Info.AppendText("- Inserita la possibilità di richiedere tutti i dettagli sugli ingressi di allarme;" & vbNewLine)
        TXT_Info.AppendText("- Variazione automtica della password di sistema in caso di cambiamento password al telecontrollo;" & vbNewLine)
        TXT_Info.AppendText("- Possibilità di visualizzare gli aggiornamenti effettuati per ogni Release;" & vbNewLine)
        TXT_Info.AppendText("- Aggiornata lista log comandi;" & vbNewLine)
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 1.11.0.0 (Novembre 2010):" & vbNewLine)
        TXT_Info.AppendText("- Risolti Bug di minor importanza;" & vbNewLine)
        TXT_Info.AppendText("- Visualizzazione numero chiamante master nel Log in caso di EasySetup;" & vbNewLine)
        TXT_Info.AppendText("- Implementata gestione password differente da '12345';" & vbNewLine)
        TXT_Info.AppendText(vbNewLine)
        TXT_Info.AppendText("Versione 1.0.0.0 (Gennaio 2010):" & vbNewLine)
        ' The oldest release has no trailing blank line, so the text ends with a newline after
        ' this item.
        TXT_Info.AppendText("- Versione di base al primo rilascio;" & vbNewLine)
    End Sub
    ''' <summary>
    ''' The leading ampersand makes the caption's first character the button's access key, so Alt
    ''' plus that letter presses it. The text comes from the BT_SCHEDA_ANNULLA entry of
    ''' Lingua_Sistema.
    ''' </summary>
    Private Sub Aggiorna_Lingua()
        ' ************* Aggiorna linguaggio ************* '
        BT_Ok.Text = "&" & Lingua_Sistema.BT_SCHEDA_ANNULLA
    End Sub

End Class
