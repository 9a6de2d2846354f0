' Lets the user choose the interface language. On load it lists the comma-separated names in
' Linguaggi and selects the current Lingua_Sistema.Lingua. Applying sets the language in memory
' and writes it to the Linguaggio key of the LINGUA section of the INI file at Percorso_INI.
Imports System.IO

Public Class Frm_Lingua

    Private Sub Frm_Lingua_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Split replaces this array, so its declared size does not limit how many languages are
        ' listed.
        Dim Temp_Lingue(50) As String

        ' ***** LINGUA ***** '
        Aggiorna_Lingua()

        ' ***** Estraggo lingue disponibili ***** '
        Temp_Lingue = Split(Linguaggi, ",")

        ' ***** Mi costruisco la lista linguaggi ***** '
        CMB_Lingua.Items.Clear()
        ' The loop runs from 1 to Length and reads index i-1, so it covers every element. For
        ' example, "A,B" adds A, then B.
        For i = 1 To Temp_Lingue.Length
            CMB_Lingua.Items.Add(Temp_Lingue(i - 1))
        Next i

        CMB_Lingua.Text = Lingua_Sistema.Lingua

    End Sub

    Private Sub Aggiorna_Lingua()
        ' ************* Aggiorna linguaggio ************* '
        Me.Text = Lingua_Sistema.FORM_LINGUA
        BT_Esci.Text = Lingua_Sistema.BT_SCHEDA_ESCI
        BT_Applica.Text = Lingua_Sistema.BT_APPLICA_INI
        Label72.Text = Lingua_Sistema.LBL72
    End Sub

    ''' <summary>
    ''' This form's own captions are not refreshed here, because Aggiorna_Lingua runs only at load.
    ''' </summary>
    Private Sub BT_Applica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Applica.Click
        ' ***** Aggiorno la lingua ***** '
        Lingua_Sistema.Lingua = CMB_Lingua.Text

        ' ***** Aggiorno linea linguaggio file INI ***** '
        INI.FileINI.Write(Percorso_INI(), "LINGUA", "Linguaggio", Lingua_Sistema.Lingua)
    End Sub
End Class
