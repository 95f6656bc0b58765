' Lets the user pick one of three accounting layouts for the economic summary and one of three
' static-test options, saving each as the string "1", "2" or "3" under a per-user registry key. On
' load each saved value checks its matching radio button, and the exit button writes the current
' choices back and hides the dialog.
Partial Public NotInheritable Class PIA_6_5_QE_1  'DIALOG SCELTA CONFIGURAZIONE QUADRO ECONOMICO
'_____________________________________________________________________________________________________________________________    
    Private Sub PIA_6_QE_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)


        Dim LetturaRGE As String


        LetturaRGE = ""

        '-------------------------------------------------------==================================----------------
        ' PARTE RADIOBUTTON QUADRO ECONOMICO
        '--------------------------------------------------------=================================----------------
        LetturaRGE = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità", "QE_Contabilità", Nothing)
        ' A missing value selects Opzione1, and so does an empty one, since VB treats a Nothing
        ' string as equal to "". Any value other than "1" to "3" leaves the buttons as designed.
        If LetturaRGE = Nothing Then
            Opzione1.Checked = True
        Else
            Select Case LetturaRGE
                Case "1"
                    Opzione1.Checked = True

                Case "2"
                    Opzione2.Checked = True
                Case "3"
                    Opzione3.Checked = True
            End Select
        End If

        ' PARTE RADIOBUTTON COLLAUDO STATICO
        '--------------------------------------------------------=================================----------------
        LetturaRGE = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità", "QE_CollaudoStatico", Nothing)
        If LetturaRGE = Nothing Then
            Opzione6.Checked = True
        Else
            ' The mapping runs backwards here: stored "1" checks Opzione6 and "3" checks Opzione4,
            ' matching the order used when saving.
            Select Case LetturaRGE
                Case "1"
                    Opzione6.Checked = True

                Case "2"
                    Opzione5.Checked = True
                Case "3"
                    Opzione4.Checked = True
            End Select
        End If


    End Sub

    'QUESTA ROUTINE E UN ESEMPIO DI SCRITTURA NEL REGISTRO PER GLI UTENTE; 
    'SE VOLESSI SCRIVERE NELLE CHIAVI DEL COMPUTER SAREBBE PIU LUNGO IL PROCESSO XCHENON E CONSENTITO 
    ' ED E POTENZALMENTE PERICOLOSO ----------------------------------------------------------------------
    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click

        Dim SceltaRGE As String
        SceltaRGE = ""
        ' If none of the three is checked, an empty string is stored, which the next load handles
        ' like a missing value.
        If Opzione1.Checked = True Then SceltaRGE = "1"
        If Opzione2.Checked = True Then SceltaRGE = "2"
        If Opzione3.Checked = True Then SceltaRGE = "3"

        ' Creates the subkey under HKEY_CURRENT_USER, or opens it if present, and closes the
        ' returned handle at once.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\Valvirex\Pia\QE_Contabilità").Close()

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità", "QE_Contabilità", SceltaRGE)

        ' COLLAUDO STATICO---------------------

        If Opzione6.Checked = True Then SceltaRGE = "1"
        If Opzione5.Checked = True Then SceltaRGE = "2"
        If Opzione4.Checked = True Then SceltaRGE = "3"

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità", "QE_CollaudoStatico", SceltaRGE)

        ' Hides rather than closes the dialog.
        Visible = False

    End Sub
End Class
