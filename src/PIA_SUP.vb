''' <summary>
''' Keeps one SUP fee sheet in module-level fields that every routine here shares: the client/work
''' header, the base works amount, the executed amount, the design-and-works-direction fee, two
''' six-flag service strings and the RUP quota. SUP_DATI fills those fields from defaults or from
''' the saved data via LeggeDatiParcella. It lets the user edit them through the header input and
''' the PIA_5_P_SUP dialog, then writes them back in the same order LeggeDatiParcella reads them.
''' SUP_ONORARIO reloads the saved data and prints the fee computation: services done outside the
''' administration are priced as a share of the given fee, and services done inside it as incentives
''' on the works amount.
''' </summary>
Module PIA_SUP

    ''' <summary>
    ''' Assigned "SUP" in SUP_DATI and passed to both the header read and the header write calls.
    ''' </summary>
    Dim TipologiaPrestazione As String

    'Parcella completa
	Dim Committente() As String
	''' <summary>
	''' Like the other header arrays, reset to a single empty element for a new fee sheet; otherwise
	''' filled from the saved header.
	''' </summary>
	Dim Lavoro() As String
	Dim Documentazione() As String
    Dim Note() As String
    Dim ImportoLavori As Double
    ''' <summary>
    ''' Amount of works actually executed; when it is below ImportoLavori, only the works-direction
    ''' part of the outside fee is scaled by its share.
    ''' </summary>
    Dim dImportoLavoriEseguiti As Double
    ''' <summary>
    ''' Fee for design and works direction entered by the user; outside services are priced as
    ''' percentages of this amount, not of the works amount.
    ''' </summary>
    Dim dOnorarioPROeDL As Double

    ''' <summary>
    ''' Only indices 1 and 2 are used: 1 holds the services done inside the administration, 2 those
    ''' done outside. Each is six "0"/"1" characters, one per entry of Descrizione(1..6) in
    ''' SUP_ONORARIO, and "000000" means no service is selected.
    ''' </summary>
    Dim sAliquote(2) As String
    Dim dQuota As Double 'quota riconosciuta all'amministrazione per le prestazioni svolte dai propri dipendenti

    ''' <summary>
    ''' Returns False on any failure, after closing the file; exceptions are also reported as I/O
    ''' error 3. The six Input calls must stay in exactly the order of the WriteLine in SUP_DATI,
    ''' because the file is read sequentially.
    ''' </summary>
    Function LeggeDatiParcella() As Boolean

    'Legge i dati della parcella

        Dim iFileInput As Integer
        Try
            'Preapre il file Input
            If PiaModuloRutine.LeggeDatiIntestazione(iFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                ' The file is closed on this early return as well as on the exception path, so a
                ' failed header read does not leave it open.
                FileClose(iFileInput)
                Return (False)
            End If

            Input(iFileInput, ImportoLavori)
            Input(iFileInput, dImportoLavoriEseguiti)
            Input(iFileInput, dOnorarioPROeDL)
            Input(iFileInput, sAliquote(1))
            Input(iFileInput, sAliquote(2))
            Input(iFileInput, dQuota)

            ' Read after the six SUP values, so it consumes whatever follows them in the file.
            If PiaModuloRutine.LeggeDatiComplementari(iFileInput) = False Then
                FileClose(iFileInput)
                Return (False)
            End If

            FileClose(iFileInput)
        Catch Errore As Exception
            FileClose(iFileInput)
            PiaRutine_Segnalazioni.ErroreIO(3, gsFileDatiParcella, Errore.Message)
            Return False
        End Try
        Return (True)

    End Function



    ''' <summary>
    ''' Either starts a blank fee sheet (gNuovaParcella) or loads the saved one, then runs the
    ''' header input and the SUP dialog and rewrites the data file. Interrotto is set True on any
    ''' cancel or failure, and FileTemporaneo is assigned only when every step succeeds.
    ''' </summary>
    Public Sub SUP_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        TipologiaPrestazione = "SUP"

        If gNuovaParcella = True Then
            'Azzera le variabili
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""
            ImportoLavori = 0
            dImportoLavoriEseguiti = 0
            dOnorarioPROeDL = 0
            ' Six zero flags mean no service is selected, inside or outside; SUP_ONORARIO treats
            ' this pair as nothing to compute.
            sAliquote(1) = "000000"
            sAliquote(2) = "000000"
            ' Default RUP quota of 7 percent, shown in the dialog as QuotaRUP.
            dQuota = 7

            'SCONTRO/MAGGIORAZIONE
            gctPercentualeRiduzione = 0
            ' The global discount, advance, difficulty and urgency settings are reset as well, so
            ' a new fee sheet does not inherit them from an earlier one.
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else
            'Carica i dati in memoria
            If LeggeDatiParcella() = False Then
                Interrotto = True
                Exit Sub
            End If
        End If

        ' The header dialog works on the arrays just loaded or reset; cancelling it leaves the
        ' data file untouched.
        If PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then
            Interrotto = True
            Exit Sub
        End If

        Dim iFileInput As Integer

        'Dichiarazioni
        Dim Form_Pia_5_P_SUP As New PIA_5_P_SUP
        ' The form is seeded from module state, and values are copied back only when the user does
        ' not abandon it; on abandon, nothing is written.
        Form_Pia_5_P_SUP.cdImportoLavori.Valore = ImportoLavori
        Form_Pia_5_P_SUP.cdImportoLavoriEseguiti.Valore = dImportoLavoriEseguiti
        Form_Pia_5_P_SUP.cdOnorario.Valore = dOnorarioPROeDL
        Form_Pia_5_P_SUP.AliquoteInterno = sAliquote(1)
        Form_Pia_5_P_SUP.AliquoteEsterno = sAliquote(2)
        Form_Pia_5_P_SUP.QuotaRUP = dQuota

        Form_Pia_5_P_SUP.ShowDialog()
        If Form_Pia_5_P_SUP.Abbandona = True Then
            Form_Pia_5_P_SUP.Dispose()
            Interrotto = True
            Exit Sub
        End If
        ImportoLavori = Form_Pia_5_P_SUP.cdImportoLavori.Valore
        dImportoLavoriEseguiti = Form_Pia_5_P_SUP.cdImportoLavoriEseguiti.Valore
        dOnorarioPROeDL = Form_Pia_5_P_SUP.cdOnorario.Valore
        sAliquote(1) = Form_Pia_5_P_SUP.AliquoteInterno
        sAliquote(2) = Form_Pia_5_P_SUP.AliquoteEsterno
        dQuota = Form_Pia_5_P_SUP.QuotaRUP
        ' Disposed only after every value has been read back from the form controls.
        Form_Pia_5_P_SUP.Dispose()

        Try

            'Scrive i dati
            If PiaModuloRutine.ScriveDatiIntestazione(iFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(iFileInput)
                Interrotto = True
                Exit Sub
            End If
            ' One record of six values, in the same order LeggeDatiParcella reads them; changing
            ' either side alone breaks reloading.
            WriteLine(iFileInput, ImportoLavori, dImportoLavoriEseguiti, dOnorarioPROeDL, sAliquote(1), sAliquote(2), dQuota)
            FileClose(iFileInput)


        Catch Errore As Exception
            ' Exceptions while writing close the file through ChiudiFileDopoErrore and are
            ' reported as I/O error 6.
            ChiudiFileDopoErrore(iFileInput)
            PiaRutine_Segnalazioni.ErroreIO(6, "", Errore.Message)
            Interrotto = True
            Exit Sub
        End Try

        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub


    ''' <summary>
    ''' Prints the SUP fee computation to giFileOutput. OnorarioParcella receives the
    ''' outside-services fee total and CompensiAccessoriParcella the accessory fees. CalcoloEseguito
    ''' becomes False if the data can't be read, no service is selected, the total is zero, the
    ''' conclusion fails, or an exception occurs. In multi-service mode (gbMultiPrestazione), the
    ''' header, the conclusion and the whole inside-services section are skipped, and the RTF is not
    ''' finalized here.
    ''' </summary>
    Public Sub SUP_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)

        Dim iIndice As Integer
        Dim Onorario As Double
        Dim OnorarioPro As Double
        Dim OnorarioDL As Double
        Dim bIntestazioneVariabileStampata As Boolean = False
        Dim IndiceVoci As Integer
        ' Entry 0 is blank so that character position i of a flag string maps to Descrizione(i),
        ' the same positions the Percentuale functions weigh.
        Dim Descrizione() As String = New String(6) {"", _
        "Preprogetto e fattibilità intervento", _
        "Supervisione, coordinamento e verifica alla progettazione", _
        "Supervisione alla Direzione Lavori", _
        "Supervisione alla Sicurezza", _
        "Funzioni amministrative", _
        "Validazione progetto"}

        Try

            If LeggeDatiParcella() = False Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' Both flag strings are all zeros: nothing is printed or computed.
            If sAliquote(1) = "000000" AndAlso sAliquote(2) = "000000" Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' Outside-services section, priced as percentages of dOnorarioPROeDL.
            If sAliquote(2) <> "000000" Then

                If gbMultiPrestazione = False Then
                    If PiaModuloRutine.StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) = False Then
                        CalcoloEseguito = False
                        Exit Sub
                    End If
                End If

                ' Records that a header has been printed, so the inside-services section later
                ' starts with a page break instead of a new file header.
                bIntestazioneVariabileStampata = True

                'stampa la specifica degli importi di parcella

                PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "SPECIFICA degli IMPORTI di PARCELLA", 0, True, True, 20, 20)

                PiaModuloRutine.ScriveIMPORTO(1, "Importo Lavori a base di gara ", ImportoLavori, 51, False, True)
                ' The executed share is shown only when it differs from 100%; for example, 800,000
                ' executed on a 1,000,000 base prints "80% sul totale".
                If dImportoLavoriEseguiti / ImportoLavori <> 1 Then
                    PiaModuloRutine.ScriveIMPORTO(1, "Importo Lavori eseguiti ( " & PiaModuloRutine.sTronca(dImportoLavoriEseguiti * 100 / ImportoLavori, 2) & "% sul totale )", dImportoLavoriEseguiti, 51, False, True)
                Else
                    PiaModuloRutine.ScriveIMPORTO(1, "Importo Lavori eseguiti ", dImportoLavoriEseguiti, 51, False, True)
                End If
                PiaModuloRutine.ScriveIMPORTO(1, "Onorario per Progettazione e Direzione Lavori ", dOnorarioPROeDL, 51, False, True)

                Stampa_RigheVuote(giFileOutput, 1)
                PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "SPECIFICA ONORARIO secondo D.M. 4-4-2001 tabella B6", 0, True, True, 20, 20)
                PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "Attività di Supporto al Responsabile del Procedimento", 0, False, False, 20, 20)

                Stampa_RigheVuote(giFileOutput, 1)
                IndiceVoci += 1
                Stampa_Paragrafo(giFileOutput, 1, Format(IndiceVoci, "# - ") & "ONORARIO BASE:", True)

                ' With all works executed, the selected services are priced together at their
                ' summed percentage. Otherwise, design and works direction are priced separately
                ' so that only the works-direction part is scaled by the executed share.
                If dImportoLavoriEseguiti >= ImportoLavori Then
                    Stampa_Paragrafo(giFileOutput, 5, " - Prestazioni parziali svolte:", True)
                    For iIndice = 1 To 6
                        If Mid(sAliquote(2), iIndice, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 4, " - " & Descrizione(iIndice) & ";", False)
                        End If
                    Next iIndice
                    Stampa_Paragrafo(giFileOutput, 7, "Aliquota totale : " & Percentuale(sAliquote(2)).ToString("N") & "%", False)
                    ' For example, flags "110001" give 30+15+30 = 75% of dOnorarioPROeDL.
                    Onorario = PiaModuloRutine.ScriveONORARIO(8, "", 25, 102, dOnorarioPROeDL, -2, Percentuale(sAliquote(2)), 102, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    ' 96 is the character code just before "a", so each subsection printed takes
                    ' the next letter; if the design part is absent, the works-direction part is
                    ' labelled "a".
                    iIndice = 96
                    'verifica presenza voci da stampare
                    If Mid(sAliquote(2), 1, 1) = "1" OrElse Mid(sAliquote(2), 2, 1) = "1" OrElse Mid(sAliquote(2), 6, 1) = "1" Then
                        iIndice += 1
                        Stampa_Paragrafo(giFileOutput, 5, Chr(iIndice) & " - Prestazioni parziali di progettazione svolte:", True)
                        If Mid(sAliquote(2), 1, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(1), False)
                        End If
                        If Mid(sAliquote(2), 2, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(2), False)
                        End If
                        If Mid(sAliquote(2), 6, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(6), False)
                        End If
                        Stampa_Paragrafo(giFileOutput, 9, "Aliquota totale : " & PercentualePro(sAliquote(2)).ToString("N") & "%", False)
                        OnorarioPro = PiaModuloRutine.ScriveONORARIO(10, "", 25, 102, dOnorarioPROeDL, -2, PercentualePro(sAliquote(2)), 102, 0, 0, 0, 0, False, False, Nothing, True)
                    End If


                    ' Works-direction flags are positions 3, 4 and 5; Val of each character equals
                    ' 1 only for "1".
                    If Val(Mid(sAliquote(2), 3, 1)) = 1 OrElse Val(Mid(sAliquote(2), 4, 1)) = 1 OrElse Val(Mid(sAliquote(2), 5, 1)) = 1 Then
                        iIndice += 1
                        Stampa_Paragrafo(giFileOutput, 5, Chr(iIndice) & " - Prestazioni parziali di direzione lavori svolte:", True)

                        If Mid(sAliquote(2), 3, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(3), False)
                        End If
                        If Mid(sAliquote(2), 4, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(4), False)
                        End If
                        If Mid(sAliquote(2), 5, 1) = "1" Then
                            Stampa_Paragrafo(giFileOutput, 8, " - " & Descrizione(5), False)
                        End If
                        Stampa_Paragrafo(giFileOutput, 9, "Aliquota totale : " & PercentualeDL(sAliquote(2)).ToString("N") & "%", False)
                        ' Uses the same fee and percentage scheme as the design part, plus the
                        ' executed share as a percentage: 800,000 of 1,000,000 gives 80.
                        OnorarioDL = PiaModuloRutine.ScriveONORARIO(10, "", 25, 102, dOnorarioPROeDL, -2, PercentualeDL(sAliquote(2)), 102, dImportoLavoriEseguiti / ImportoLavori * 100, 102, 0, 0, False, False, Nothing, True)
                    End If

                    ' A part whose flags are all "0" is skipped, and its fee stays 0.
                    Onorario = OnorarioPro + OnorarioDL
                End If

                OnorarioParcella = Onorario

                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale : ", OnorarioParcella, 0, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

                ' A zero total closes the RTF output and reports the calculation as not done, so
                ' no accessory fees or conclusion are printed.
                If OnorarioParcella = 0 Then
                    PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
                    CalcoloEseguito = False
                    Exit Sub
                End If

                ' Accessory fees are computed from the works amount and the fee total, and
                ' returned to the caller through CompensiAccessoriParcella.
                CompensiAccessoriParcella = PiaModuloRutine.StampaCompensiAccessori(IndiceVoci, 0, ImportoLavori, OnorarioParcella, 0, 0, True, False, 0)

                'STAMPA CONCLUSIVA
                If gbMultiPrestazione = False Then
                    If PiaModuloRutine.StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) = False Then
                        PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                        CalcoloEseguito = False
                        Exit Sub
                    End If
                End If
            End If

            ' The inside-services incentives and the closing of the RTF happen only outside
            ' multi-service mode.
            If gbMultiPrestazione = False Then
                If sAliquote(1) <> "000000" Then
                    'Scrive su nuova pagina
                    If bIntestazioneVariabileStampata = False Then
                        ' If the outside section was not printed, no header exists yet, so the
                        ' file header is written here; otherwise "\page " inserts an RTF page
                        ' break.
                        PiaRutine_Riutilizzabili.Scrivi_HEADERFileStampa(giFileOutput, "P")
                    Else
                        PrintLine(giFileOutput, "\page ")
                    End If

                    PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "CORRISPETTIVI e INCENTIVI per la Progettazione", 0, True, True, 20, 20)
                    PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "(art. 17 e 18 L. 109/94) ", 0, True, True, 16, 20)
                    Stampa_RigheVuote(giFileOutput, 1)
                    ' dQuota is a percentage (7 by default), printed with two decimals.
                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 1, "Quota percentuale riconosciuta dall'Amministrazione al RUP : " & dQuota.ToString("N") & "%", False)
                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 1, "Prestazioni svolte all'interno dell'Amministrazione:", False)
                    For iIndice = 1 To 6
                        If Mid(sAliquote(1), iIndice, 1) = "1" Then Stampa_Paragrafo(giFileOutput, 2, " - " & Descrizione(iIndice), False)
                    Next iIndice
                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 3, "Aliquota totale delle prestazioni : " & Percentuale(sAliquote(1)).ToString("N") & "%", False)
                    ' The incentive base is the works amount, scaled by the RUP quota and by the
                    ' summed percentage of the inside services.
                    PiaModuloRutine.ScriveONORARIO(4, "", dQuota, 102, ImportoLavori, -2, Percentuale(sAliquote(1)), 102, 0, 0, 0, 0, False, False, Nothing, True)
                    ' The product is nonzero only when the quota, the works amount and the outside
                    ' percentage are all nonzero, so savings are listed only if some service was
                    ' done outside; for example, 7 * 1,000,000 * 75 / 100^3 = 525.
                    If dQuota * ImportoLavori * Percentuale(sAliquote(2)) / 100 ^ 3 <> 0 Then
                        Stampa_RigheVuote(giFileOutput, 2)
                        PiaRutine_Riutilizzabili.Stampa_StringaCentrata(giFileOutput, "ECONOMIE per l'Amministrazione ai sensi art. 18 L. 109/94 comma 1", 0, True, True, 20, 20)
                        Stampa_RigheVuote(giFileOutput, 1)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 1, "Prestazioni svolte all'esterno dell'Amministrazione:", False)
                        For iIndice = 1 To 6
                            If Mid(sAliquote(2), iIndice, 1) = "1" Then Stampa_Paragrafo(giFileOutput, 2, " - " & Descrizione(iIndice), False)
                        Next iIndice
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 3, "Aliquota totale : " & Percentuale(sAliquote(2)).ToString("N") & "%", False)
                        ' Same quota and works amount as above, now with the outside services'
                        ' percentage.
                        PiaModuloRutine.ScriveONORARIO(4, "", dQuota, 102, ImportoLavori, -2, Percentuale(sAliquote(2)), 102, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
                    Exit Sub
                End If

                ' Reached when no inside service is selected: the output is closed after the
                ' outside section alone.
                PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
                Exit Sub

            End If


            'FINE GESTIONE INCENTIVAZIONE

        Catch Errore As Exception

            ' Any exception during reading or printing is reported as calculation error 2; the RTF
            ' output is not finalized on this path.
            PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub

    ''' <summary>
    ''' VB converts True to -1, so -30 * (flag = "1") yields 30 for a selected flag and 0 otherwise.
    ''' The weights 30, 15, 10, 5, 10 and 30 add up to 100; for example, "110001" gives 75.
    ''' Positions beyond the string's length contribute 0, since Mid returns an empty string there.
    ''' </summary>
    Private Function Percentuale(ByVal Stringa As String) As Double
        Return _
        -30 * (Mid(Stringa, 1, 1) = "1") - _
        15 * (Mid(Stringa, 2, 1) = "1") - _
        10 * (Mid(Stringa, 3, 1) = "1") - _
         5 * (Mid(Stringa, 4, 1) = "1") - _
        10 * (Mid(Stringa, 5, 1) = "1") - _
        30 * (Mid(Stringa, 6, 1) = "1")
    End Function


    ''' <summary>
    ''' Design subset (positions 1, 2 and 6), at most 75; added to PercentualeDL on the same string,
    ''' it equals Percentuale.
    ''' </summary>
    Private Function PercentualePro(ByVal Stringa As String) As Double
        Return _
        -30 * (Mid(Stringa, 1, 1) = "1") - _
        15 * (Mid(Stringa, 2, 1) = "1") - _
        30 * (Mid(Stringa, 6, 1) = "1")
    End Function

    ''' <summary>
    ''' Works-direction subset (positions 3, 4 and 5), at most 25.
    ''' </summary>
    Private Function PercentualeDL(ByVal Stringa As String) As Double
        Return _
        -10 * (Mid(Stringa, 3, 1) = "1") - _
         5 * (Mid(Stringa, 4, 1) = "1") - _
        10 * (Mid(Stringa, 5, 1) = "1")
    End Function

End Module
