' Lets the user view and change the fee calculation and printing criteria, which are held in
' shared global variables. On load, each global is copied into its control: "SI"/"NO" strings and
' Booleans become check boxes or pairs of option buttons, and the percentage type becomes one of
' four option buttons. The parcel code in gsParcella then disables, hides or removes tabs and
' groups and picks the starting tab. The CheckedChanged handlers show the percentage, amount and
' residence groups only while their option is checked. Pressing Procedi copies the controls back
' into the globals, may ask a question for some combinations of parcel and percentage type, then
' writes every criterion to CRITERI.PER in a fixed order and closes the form.
Option Strict On
Option Explicit On

Public NotInheritable Class PIA_3_5_CriteriCalcolo

    ''' <summary>
    ''' Fills the controls from the globals, then adapts the tabs and title to gsParcella. A string
    ''' global whose value is not exactly "SI" shows as unchecked, so an empty or unexpected value
    ''' reads the same as "NO".
    ''' </summary>
    Private Sub Pia3PersonalizzazioneCriteri_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim PosFine As Integer
        Dim Prestazione As String

        ' ******************************** CRITERI GENERALI *********************************************

        CasellaInteri1.Valore = gccNDecimaliPercentuali
        CasellaInteri2.Valore = gcaNDecimali

        If gcsParereOrdine = "SI" Then
            Parere.CheckState = CheckState.Checked
        Else
            Parere.CheckState = CheckState.Unchecked
        End If

        ' The fee, the percentages and the president name go straight into the controls, and
        ' Procedi reads the same controls back into the same globals.
        cdQuotaFissa.Valore = gcsTassaParerePF
        cdQuotaPercentuale.Valore = gcsTassaParerePP
        tboxPresidente.Text = gcsPresidenteOrdine

        If gcsAggiunte = "SI" Then
            chkAggiuntive.CheckState = CheckState.Checked
        Else
            chkAggiuntive.CheckState = CheckState.Unchecked
        End If

        If gcsINARCASSA = "SI" Then
            chkSpese1.CheckState = CheckState.Checked
        Else
            chkSpese1.CheckState = CheckState.Unchecked
        End If

        If gcsINPS = "SI" Then
            chkSpese2.CheckState = CheckState.Checked
        Else
            chkSpese2.CheckState = CheckState.Unchecked
        End If

        If gcsIVA = "SI" Then
            chkSpese3.CheckState = CheckState.Checked
        Else
            chkSpese3.CheckState = CheckState.Unchecked
        End If

        If gcsTassaOrdine = "SI" Then
            chkSpese4.CheckState = CheckState.Checked
        Else
            chkSpese4.CheckState = CheckState.Unchecked
        End If

        cdPercentualeAggiuntive1.Valore = gcsPercentualeINARCASSA
        cdPercentualeAggiuntive2.Valore = gcsPercentualeINPS
        cdPercentualeAggiuntive3.Valore = gcsPercentualeIVA

        PercentualeCompensi.Valore = gcaPercentualeAssegnata
        ImportoDiCalcoloCA.Valore = gcaImportoCalcoloCA
        ' Setting Checked on an option button also runs its CheckedChanged handler below, which
        ' toggles the same groups. For "CALABRIA", or a value that matches none of the four
        ' strings, this method does not touch GruppoImportoDiCalcoloCA.
        If gcaTipoDiPercentuale = "ASSEGNATA" Then
            optPercentuale1.Checked = True
            PercentualeCompensi.Visible = True
            lblPercentualeMax.Visible = True
            GruppoImportoDiCalcoloCA.Visible = False
        Else
            PercentualeCompensi.Visible = False
            lblPercentualeMax.Visible = False
        End If

        If gcaTipoDiPercentuale = "CALCOLATA" Then
            optPercentuale2.Checked = True
            GruppoImportoDiCalcoloCA.Visible = True
        End If

        If gcaTipoDiPercentuale = "NUOVA TARIFFA" Then
            optPercentuale3.Checked = True
            GruppoImportoDiCalcoloCA.Visible = True
        End If

        If gcaTipoDiPercentuale = "CALABRIA" Then
            optPercentuale4.Checked = True
        End If

        ' Reads the button rather than the string, so the residence group follows whichever option
        ' is actually checked, including one left checked when the string matched nothing.
        If optPercentuale4.Checked Then
            gbResidenzaCA.Visible = True
        Else
            gbResidenzaCA.Visible = False
        End If

        ' A residence string that matches none of the three codes leaves the residence buttons as
        ' they were.
        If gcaResidenzaCollaudatore = "FUORIREGIONE" Then optResidenza1.Checked = True
        If gcaResidenzaCollaudatore = "OLTRE100KM" Then optResidenza2.Checked = True
        If gcaResidenzaCollaudatore = "ENTRO100KM" Then optResidenza3.Checked = True

        '******************************** COMPENSI ACCESSORI *******************************************

        If gccIncaricoParzialeConCA = "SI" Then
            chkCA0.CheckState = CheckState.Checked
        Else
            chkCA0.CheckState = CheckState.Unchecked
        End If

        If gccSorveglianzaConCA = "SI" Then
            chkCA1.CheckState = CheckState.Checked
        Else
            chkCA1.CheckState = CheckState.Unchecked
        End If

        ' Unlike the two strings above, this global is a Boolean and is tested directly.
        If gccProveGEOConCA Then
            chkCA2.CheckState = CheckState.Checked
        Else
            chkCA2.CheckState = CheckState.Unchecked
        End If

        ' Everything is enabled and shown first, so the Select below only has to switch off what a
        ' given parcel type does not use; running this after the Select would undo those changes.
        TabPageGenerale.Enabled = True
        TabPageSTAMPA.Enabled = True
        TabPageCA.Enabled = True
        gbApplicazioneCA.Visible = True

        '******************************** PER LA STAMPA
        If gcsPrestazioniParziali Then
            AltreStampe1.Checked = True
        Else
            AltreStampe1.Checked = False
        End If

        '********************************************** PER IL CALCOLO ******************************
        'ADEGUAMENTO PER SUPERFICIE  adeguamento per superficie solo su oneri incarico o su tutto l'incarico

        RiduzioneTabC.Valore = gacRidTabC
        ' Each Boolean option is shown as a pair of option buttons, one set and the other
        ' explicitly cleared, so exactly one of each pair is checked after load.
        If gacAdeguamentoSuOnorarioTotale Then
            Opzione1.Checked = True
            Opzione2.Checked = False
        Else
            Opzione1.Checked = False
            Opzione2.Checked = True
        End If


        If g_cont_ImportoCongiunto Then
            Opzione_Congiunto.Checked = True
            Opzione_Separato.Checked = False
        Else
            Opzione_Congiunto.Checked = False
            Opzione_Separato.Checked = True
        End If

        If gcc143_Rilievo_su_esistente Then
            Opzione3.Checked = True
            Opzione4.Checked = False
        Else
            Opzione3.Checked = False
            Opzione4.Checked = True
        End If

        If gcc143_Piano_manutenzione Then
            Opzione5.Checked = True
            Opzione6.Checked = False
        Else
            Opzione5.Checked = False
            Opzione6.Checked = True
        End If


        ' Each parcel code sets the window title and decides which tabs apply. Some codes disable
        ' the general and CA tabs and open on the print tab, others hide gbApplicazioneCA and open
        ' on the CA tab, and GEO and PDL keep that group visible.
        Select Case gsParcella
            Case "373"
                Prestazione = "PARCELLA PRESTAZIONI Legge 373/76           :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "412"
                Prestazione = "PARCELLA PRESTAZIONI Legge 10/91            :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "AGP"
                Prestazione = "PARCELLA AGGIORNAMENTO PREZZI               :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "COA"
                Prestazione = "PARCELLA COLLAUDO AMMINISTRATIVO            :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "COS"
                Prestazione = "PARCELLA COLLAUDO STATICO"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "ESL"
                Prestazione = "PARCELLA LAVORI PUBBLICI DM 4-4-2001        :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "GEO"
                Prestazione = "PARCELLA PRESTAZIONI GEOTECNICHE            :"
                TabControl1.SelectedTab = TabPageCA
            Case "INC"
                Prestazione = "PARCELLA PRESTAZIONI INGEGNERE CAPO         :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "INF"
                Prestazione = "PARCELLA PRESTAZIONI INFORMATICHE           :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "PDL"
                Prestazione = "PARCELLA LAVORI PRIVATI                     :"
                TabControl1.SelectedTab = TabPageCA
            Case "PES"
                Prestazione = "PARCELLA PERIZIE ESTIMATIVE                 :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "PPE"
                Prestazione = "PARCELLA PIANI PARCELLARI DI ESPROPRIO      :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "RIM"
                Prestazione = "PARCELLA RILIEVO MANUFATTI                  :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "RPA"
                Prestazione = "PARCELLA RILIEVI PLANO ALTIMETRICI          :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "SIC"
                Prestazione = "PARCELLA SICUREZZA CANTIERI DM 4-4-2001     :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "STC"
                Prestazione = "PARCELLA STATI DI CONSISTENZA               :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "SUP"
                Prestazione = "PARCELLA SUPPORTO RESPONSABILE PROCEDIMENTO :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "VIA"
                Prestazione = "PARCELLA VALUTAZIONE IMPATTO AMBIENTALE     :"
                gbApplicazioneCA.Visible = False
                TabControl1.SelectedTab = TabPageCA
            Case "PLU"
                Prestazione = "PARCELLA MULTIPRESTAZIONE                   :"
                TabPageGenerale.Enabled = False
                TabPageCA.Enabled = False
                TabControl1.SelectedTab = TabPageSTAMPA
            Case "143"
                Prestazione = "PARCELLA CORRISPETTIVI LL.PP. D.M. 143/2013     :"
                ' Removes the pages at positions 2 and then 1. The higher index goes first because
                ' removing position 1 first would shift page 2 down to 1.
                TabControl1.TabPages.RemoveAt(2)
                TabControl1.TabPages.RemoveAt(1)
                GroupBox6.Enabled = False
                GroupBox7.Enabled = False
                GroupBox8.Enabled = False
            ' Any other code, including an empty one, gets the generic title, which is the only
            ' title here that starts with "C".
            Case Else
                Prestazione = "CRITERI DI CALCOLO DEGLI ONORARI E DI STAMPA DELLE PARCELLE"
                TabControl1.SelectedTab = TabPageGenerale
        End Select

        ' Only titles starting with "PARCELLA" get the data file name appended; the generic title
        ' is recognised by its leading "C". Prestazione is assigned in every branch, Case Else
        ' included, so it is never empty here.
        If Prestazione.Substring(0, 1) <> "C" Then
            ' InStrRev gives the 1-based position of the last backslash, or 0 when there is none,
            ' in which case the whole name is used. For "dir\file.ext", PosFine is 4 and Mid(…, 5,
            ' 12 - 4) returns "file.ext".
            PosFine = InStrRev(gsFileDatiParcella, "\")
            If PosFine = 0 Then
                Prestazione = Prestazione & "   " & gsFileDatiParcella
            Else
                Prestazione = Prestazione & "   " & Mid(gsFileDatiParcella, PosFine + 1, gsFileDatiParcella.Length - PosFine)
            End If
        End If

        Me.Text = Prestazione

    End Sub
    ''' <summary>
    ''' Shows the assigned-percentage field and its label only while this option is checked.
    ''' </summary>
    Private Sub optPercentuale1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPercentuale1.CheckedChanged
        If optPercentuale1.Checked Then
            PercentualeCompensi.Visible = True
            lblPercentualeMax.Visible = True
        Else
            PercentualeCompensi.Visible = False
            lblPercentualeMax.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the amount group while CALCOLATA is checked and hides it when the option is cleared;
    ''' optPercentuale3's handler does the same for NUOVA TARIFFA.
    ''' </summary>
    Private Sub optPercentuale2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPercentuale2.CheckedChanged
        If optPercentuale2.Checked Then
            GruppoImportoDiCalcoloCA.Visible = True
        Else
            GruppoImportoDiCalcoloCA.Visible = False
        End If
    End Sub
    Private Sub optPercentuale3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPercentuale3.CheckedChanged
        If optPercentuale3.Checked Then
            GruppoImportoDiCalcoloCA.Visible = True
        Else
            GruppoImportoDiCalcoloCA.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The residence choice is used only with the CALABRIA type, so its group is shown only while
    ''' this option is checked.
    ''' </summary>
    Private Sub optPercentuale4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPercentuale4.CheckedChanged
        If optPercentuale4.Checked Then
            gbResidenzaCA.Visible = True
        Else
            gbResidenzaCA.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Copies every control back into its global, checks the parcel/percentage combination, then
    ''' saves the criteria file. The globals are overwritten before the check and before the write,
    ''' so stopping at the question or failing the write still leaves the new values in memory.
    ''' </summary>
    Private Sub Procedi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Procedi.Click


        'calcolata
        If optPercentuale2.Checked Then
            gcaTipoDiPercentuale = "CALCOLATA"
            gcaPercentualeAssegnata = 0
        End If

        'Assegnata
        If optPercentuale1.Checked Then
            gcaTipoDiPercentuale = "ASSEGNATA"
            gcaPercentualeAssegnata = PercentualeCompensi.Valore
            ' The control is zeroed rather than the global because gcaImportoCalcoloCA is copied
            ' from this control further down, so the stored amount ends up 0 for ASSEGNATA and for
            ' CALABRIA.
            ImportoDiCalcoloCA.Valore = 0
        End If

        'Nuova Tariffa
        If optPercentuale3.Checked Then
            gcaTipoDiPercentuale = "NUOVA TARIFFA"
            gcaPercentualeAssegnata = 0
        End If

        'Regione Calabria
        If optPercentuale4.Checked Then
            gcaTipoDiPercentuale = "CALABRIA"
            ImportoDiCalcoloCA.Valore = 0
            gcaPercentualeAssegnata = 0
            ' CInt(True) is -1 in Visual Basic, so each checked button contributes its own index.
            ' With only optResidenza2 checked, -1*0 - 2*(-1) - 3*0 = 2, which gives "OLTRE100KM".
            ' With none checked the sum is 0, no Case matches, and the previous residence is kept.
            Select Case -1 * CInt(optResidenza1.Checked) - 2 * CInt(optResidenza2.Checked) - 3 * CInt(optResidenza3.Checked)
                Case 1
                    gcaResidenzaCollaudatore = "FUORIREGIONE"
                Case 2
                    gcaResidenzaCollaudatore = "OLTRE100KM"
                Case 3
                    gcaResidenzaCollaudatore = "ENTRO100KM"
            End Select
        End If

        'Compenso aggiuntivo maggiorazione
        If chkCA0.CheckState = CheckState.Checked Then
            gccIncaricoParzialeConCA = "SI"
        Else
            gccIncaricoParzialeConCA = "NO"
        End If

        'Compenso aggiuntivo sorveglianza
        If chkCA1.CheckState = CheckState.Checked Then
            gccSorveglianzaConCA = "SI"
        Else
            gccSorveglianzaConCA = "NO"
        End If

        ' CBool of a CheckState is True for any non-zero state, so both Checked and Indeterminate
        ' store True and only Unchecked stores False.
        gccProveGEOConCA = CBool(chkCA2.CheckState)

        ' The two decimal counts are read through ValoreShort, while the other numeric boxes are
        ' read through Valore.
        gccNDecimaliPercentuali = CasellaInteri1.ValoreShort
        gcaNDecimali = CasellaInteri2.ValoreShort

        If Parere.CheckState = CheckState.Checked Then
            gcsParereOrdine = "SI"
        Else
            gcsParereOrdine = "NO"
        End If

        gcsTassaParerePF = cdQuotaFissa.Valore
        gcsTassaParerePP = cdQuotaPercentuale.Valore
        gcsPresidenteOrdine = tboxPresidente.Text

        If chkAggiuntive.CheckState = CheckState.Checked Then
            gcsAggiunte = "SI"
        Else
            gcsAggiunte = "NO"
        End If

        If chkSpese1.CheckState = CheckState.Checked Then
            gcsINARCASSA = "SI"
        Else
            gcsINARCASSA = "NO"
        End If

        If chkSpese2.CheckState = CheckState.Checked Then
            gcsINPS = "SI"
        Else
            gcsINPS = "NO"
        End If

        If chkSpese3.CheckState = CheckState.Checked Then
            gcsIVA = "SI"
        Else
            gcsIVA = "NO"
        End If

        If chkSpese4.CheckState = CheckState.Checked Then
            gcsTassaOrdine = "SI"
        Else
            gcsTassaOrdine = "NO"
        End If

        gcsPercentualeINARCASSA = cdPercentualeAggiuntive1.Valore
        gcsPercentualeINPS = cdPercentualeAggiuntive2.Valore
        gcsPercentualeIVA = cdPercentualeAggiuntive3.Valore

        ' Must run after the percentage blocks above, which may have zeroed this control.
        gcaImportoCalcoloCA = ImportoDiCalcoloCA.Valore

        gacRidTabC = RiduzioneTabC.Valore


        If AltreStampe1.Checked Then
            gcsPrestazioniParziali = True
        Else
            gcsPrestazioniParziali = False
        End If

        If Opzione1.Checked Then
            gacAdeguamentoSuOnorarioTotale = True
        Else
            gacAdeguamentoSuOnorarioTotale = False
        End If

        If Opzione3.Checked Then
            gcc143_Rilievo_su_esistente = True
        Else
            gcc143_Rilievo_su_esistente = False
        End If

        If Opzione5.Checked Then
            gcc143_Piano_manutenzione = True
        Else
            gcc143_Piano_manutenzione = False
        End If


        If Opzione_Congiunto.Checked Then
            g_cont_ImportoCongiunto = True
        Else
            g_cont_ImportoCongiunto = False
        End If

        Dim NumeroFile As Integer
        Dim risposta As DialogResult = DialogResult.No

        ' For the listed parcel codes, certain percentage types trigger Domanda(10). Answering Yes
        ' abandons the save and leaves the form open. Any other code never asks, because risposta
        ' stays No.
        Select Case gsParcella
            Case "GEO", "INC", "COS" 'Prestazioni in cui il CALABRIA è sintetico
                If gcaTipoDiPercentuale = "CALABRIA" Then
                    risposta = Domanda(10)
                End If

            Case "COA"
                If gcaTipoDiPercentuale <> "CALABRIA" Then
                    risposta = Domanda(10)
                End If
            Case "PDL", "AGP", "PES", "INF"
                If gcaTipoDiPercentuale = "CALABRIA" OrElse gcaTipoDiPercentuale = "NUOVA TARIFFA" Then
                    risposta = Domanda(10)
                End If

            Case "ESL", "SIC", "SUP", "VIA"
                If gcaTipoDiPercentuale = "CALABRIA" OrElse gcaTipoDiPercentuale = "CALCOLATA" Then
                    risposta = Domanda(10)
                End If
            Case Else
                risposta = DialogResult.No
        End Select


        If risposta = DialogResult.Yes Then Exit Sub

        ' FreeFile supplies an unused file number for the Visual Basic file functions, and
        ' OpenMode.Output replaces any existing CRITERI.PER in gsCartellaPia.
        NumeroFile = FreeFile()
        Try
            FileOpen(NumeroFile, gsCartellaPia & "CRITERI.PER", OpenMode.Output)
            ' WriteLine writes comma-separated values with strings quoted and ends each call with
            ' a new line. The order of the values and how they are grouped per call therefore form
            ' the layout that any reader of CRITERI.PER must follow.
            WriteLine(NumeroFile, gcaTipoDiPercentuale, gcaResidenzaCollaudatore, gcaPercentualeAssegnata)
            WriteLine(NumeroFile, gccNDecimaliPercentuali, gcaNDecimali, gccIncaricoParzialeConCA, gccSorveglianzaConCA, gccProveGEOConCA)
            WriteLine(NumeroFile, gcsParereOrdine, gcsTassaParerePF, gcsTassaParerePP, gcsPresidenteOrdine)
            WriteLine(NumeroFile, gcsAggiunte, gcsINARCASSA, gcsINPS, gcsIVA, gcsTassaOrdine, gcsPercentualeINARCASSA, gcsPercentualeINPS, gcsPercentualeIVA)
            ' gcpPerizie, and g_cont_MaggsuTutto below, are not edited on this form, so their
            ' current global values are written as they are.
            WriteLine(NumeroFile, gcpPerizie, gcaImportoCalcoloCA)
            WriteLine(NumeroFile, gacRidTabC)
            WriteLine(NumeroFile, gcsPrestazioniParziali)
            WriteLine(NumeroFile, gacAdeguamentoSuOnorarioTotale)
            WriteLine(NumeroFile, g_cont_MaggsuTutto)
            WriteLine(NumeroFile, g_cont_ImportoCongiunto)
            WriteLine(NumeroFile, gcc143_Rilievo_su_esistente)
            WriteLine(NumeroFile, gcc143_Piano_manutenzione)
            FileClose(NumeroFile)

        Catch ex As Exception
            ' On any error the file is closed through ChiudiFileDopoErrore and the error is
            ' reported for CRITERI.PER. The method then exits before Me.Close, so the form stays
            ' open.
            ChiudiFileDopoErrore(NumeroFile)
            ErroreIO(5, "CRITERI.PER", ex.Message)
            Exit Sub
        End Try

        ' Reached only after a successful write, so the form closes only once the file has been
        ' saved.
        Me.Close()
    End Sub

End Class
