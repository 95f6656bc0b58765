''' <summary>
''' Collects, saves and prices one fee type based on counts of cadastral lots, parcels, consistency
''' reports (with the parcels and buildings in them) and subdivisions. PPE_DATI either clears the
''' module-level fields for a new fee note or reloads them through LeggeDatiParcella. It then lets
''' the user edit the header and the counts, and writes the header plus one line of six counts to
''' the data file. PPE_ONORARIO reloads that file through LeggeDatiParcella, prints each section and
''' adds its fee amounts into OnorarioParcella. The six counts must therefore be read in the same
''' order PPE_DATI writes them.
''' </summary>
Module PIA_PPE

    ''' <summary>
    ''' Set to "PPE" by PPE_DATI before the header is written, and passed to both the header read
    ''' and the header write.
    ''' </summary>
    Dim TipologiaPrestazione As String

    ''' <summary>
    ''' Header text arrays. A new fee note resets each one to a single empty element before the
    ''' header input dialog.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    'V.I.C.
    Dim nPartiteCatastali As Short
    Dim nParticelle As Short
    ''' <summary>
    ''' The parcel and building counts inside reports are printed and priced only when nVerbali is
    ''' nonzero.
    ''' </summary>
    Dim nVerbali As Short
    Dim nParticelleInVerbali As Short
    Dim nFabbricatiInVerbali As Short
    Dim nFrazionamenti As Short

    ''' <summary>
    ''' Returns True only when the header, the six counts and the complementary data have all been
    ''' read. Every exit path closes the handle that LeggeDatiIntestazione returned in iRetCod.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        On Error GoTo Errore

        Dim iRetCod As Integer

        LeggeDatiParcella = False

        If LeggeDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then

            FileClose(iRetCod)
            Exit Function

        End If

        ' Read order must match the WriteLine in PPE_DATI: lots, parcels, reports, parcels in
        ' reports, buildings in reports, subdivisions.
        Input(iRetCod, nPartiteCatastali)
        Input(iRetCod, nParticelle)
        Input(iRetCod, nVerbali)
        Input(iRetCod, nParticelleInVerbali)
        Input(iRetCod, nFabbricatiInVerbali)
        Input(iRetCod, nFrazionamenti)

        ' Keeps reading from the same handle, so it depends on the six counts having been consumed
        ' first.
        If LeggeDatiComplementari(iRetCod) = False Then

            FileClose(iRetCod)
            Exit Function

        End If

        FileClose(iRetCod)

        LeggeDatiParcella = True

        Exit Function

' Any runtime error ends here with the result still False, after closing the handle and reporting
' I/O error 3 with the data file name.
Errore:
        FileClose(iRetCod)
        ErroreIO(3, gsFileDatiParcella, Err.Description)
        Exit Function

    End Function

    ''' <summary>
    ''' Interrotto is set True on every cancel or failure. FileTemporaneo is assigned only when the
    ''' data has been written successfully.
    ''' </summary>
    Sub PPE_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim iRetCod As Integer

        'Setta la tipologia di prestazione
        TipologiaPrestazione = "PPE"

        ' A new fee note zeroes the counts and also resets the shared reduction, deposit,
        ' difficulty and urgency settings. gctApplicazioneRiduzione starts at 1, not 0.
        If gNuovaParcella = True Then

            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""

            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            'V.I.C.
            nPartiteCatastali = 0
            nParticelle = 0
            nVerbali = 0
            nParticelleInVerbali = 0
            nFabbricatiInVerbali = 0
            nFrazionamenti = 0

            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            ' An existing fee note reloads its saved values. If reading fails, the whole input is
            ' abandoned.
            If LeggeDatiParcella() = False Then

                Interrotto = True
                Exit Sub

            End If

        End If

        If InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then

            Interrotto = True
            Exit Sub

        End If

        ' The dialog is preloaded with the current counts, and after it closes they are read back
        ' as Short through ValoreShort.
        Dim fForm As New PIA_5_P_PPE

        'Input nuovi Dati
        'V.I.C.

        fForm.ciPartite.Valore = nPartiteCatastali
        fForm.ciParticelle.Valore = nParticelle
        fForm.ciVerbali.Valore = nVerbali
        fForm.ciParticelleInVerbali.Valore = nParticelleInVerbali
        fForm.ciFabbricatiInVerbali.Valore = nFabbricatiInVerbali
        fForm.ciFrazionamenti.Valore = nFrazionamenti

        fForm.ShowDialog()

        ' When the dialog is abandoned, nothing is written and the module fields keep their
        ' earlier values.
        If fForm.Abbandona Then

            fForm.Dispose()
            Interrotto = True
            'Uscita anticipata programma
            Exit Sub

        End If

        nPartiteCatastali = fForm.ciPartite.ValoreShort
        nParticelle = fForm.ciParticelle.ValoreShort
        nVerbali = fForm.ciVerbali.ValoreShort
        nParticelleInVerbali = fForm.ciParticelleInVerbali.ValoreShort
        nFabbricatiInVerbali = fForm.ciFabbricatiInVerbali.ValoreShort
        nFrazionamenti = fForm.ciFrazionamenti.ValoreShort

        'V.I.C.



        fForm.Dispose()

        'Scrittura Dati
        Try

            'Apre il file per la scrittura dei dati della parcella
            If ScriveDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then

                ' If the header cannot be written, the handle is closed and the input counts as
                ' interrupted.
                FileClose(iRetCod)
                Interrotto = True
                Exit Sub

            End If

            'V.I.C.
            WriteLine(iRetCod, nPartiteCatastali, nParticelle, nVerbali, nParticelleInVerbali, nFabbricatiInVerbali, nFrazionamenti)

            ' The six counts sit on one line, in the order LeggeDatiParcella reads them back.
            FileClose(iRetCod)

        Catch ex As Exception

            ' Runtime errors during writing close the file, report I/O error 6 and mark the input
            ' as interrupted.
            ChiudiFileDopoErrore(iRetCod)
            ErroreIO(6, "", ex.Message)
            Interrotto = True
            Exit Sub

        End Try

        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

    ''' <summary>
    ''' OnorarioParcella is ByRef and only ever added to, so any value the caller passes in is
    ''' included in the total. CalcoloEseguito becomes False on read failure, header or conclusion
    ''' failure, a zero total, or a runtime error.
    ''' </summary>
    Sub PPE_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)


        On Error GoTo Errore

        Dim iParagrafo As Integer

        Dim Prima As Boolean = False
        Dim Seconda As Boolean = False

        Dim TotaleParticelle As Boolean = False
        Dim OnorarioUrgenza As Double

        Dim OnorarioPartite As Double
        Dim OnorarioVerbali As Double
        Dim OnorarioFrazionamenti As Double

        If LeggeDatiParcella() = False Then

            CalcoloEseguito = False
            Exit Sub

        End If

        'Controllo Esistenza delle varie riconducibilità alla prima sezione
        If (nPartiteCatastali <> 0 Or nParticelle <> 0) Then Prima = True

        'Controllo Esistenza delle varie riconducibilità alla seconda sezione
        If nVerbali <> 0 Then Seconda = True

        ' The header, and later the conclusion, are printed only when this fee type is not part of
        ' a multi-service note.
        If gbMultiPrestazione = False Then

            If StampaIntestazione(Committente, Lavoro, Documentazione, Note) = False Then

                CalcoloEseguito = False
                Exit Sub

            End If

        End If

        'Stampa dei dati di parcella

        Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA")

        'V.I.C.
        If nPartiteCatastali <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "Numero di Partite catastali", nPartiteCatastali)
        ' Only nonzero counts are listed in the data summary.
        If nParticelle <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "Numero di Particelle catastali", nParticelle)
        If nVerbali <> 0 Then
            Scrivi_StringaeNumero(giFileOutput, 5, "Numero di Verbali di Consistenza", nVerbali)
            If nParticelleInVerbali <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "  relativi a Particelle catastali n°", nParticelleInVerbali)
            If nFabbricatiInVerbali <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "  relativi a Fabbricati n°", nFabbricatiInVerbali)
        End If
        If nFrazionamenti <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "Numero di Frazionamenti", nFrazionamenti)

        Stampa_RigheVuote(giFileOutput)

        Stampa_StringaCentrata(giFileOutput, "SPECIFICA ONORARIO secondo D.M. 4-4-2001 tabella B5")

        Stampa_RigheVuote(giFileOutput)

        ' Prima is True when lots or parcels are nonzero.
        If Prima = True Then

            OnorarioPartite = 0

            ' A "Sommano" subtotal is printed only when both lots and parcels contribute. With one
            ' line, a subtotal would just repeat it.
            If nPartiteCatastali <> 0 And nParticelle <> 0 Then
                TotaleParticelle = True
            End If

            iParagrafo = iParagrafo + 1
            Stampa_Paragrafo(giFileOutput, 0, Format(iParagrafo, "# - ") & "ONORARIO PER PIANO PARTICELLARE DI ESPROPRIO", True)

            If nPartiteCatastali <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "Onorario in funzione delle Partite ", False)
                OnorarioPartite = OnorarioPartite + ScriveONORARIO(7, "", nPartiteCatastali, 0, 54.74, -2, 0, 0, 0)
            End If

            If nParticelle <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "Onorario in funzione delle Particelle", False)
                OnorarioPartite = OnorarioPartite + ScriveONORARIO(7, "", nParticelle, 0, 20.66, -2, 0, 0, 0)
            End If

            If TotaleParticelle = True Then
                TracciaLinea(-1, -1)
                ' The return value is discarded; this call only prints the subtotal.
                ScriveONORARIO(-1, "Sommano : ", OnorarioPartite, -2, 0, 0, 0, 0, 0, 0, 0, 0, True)
            End If

            OnorarioParcella = OnorarioParcella + OnorarioPartite

        End If

        If Seconda = True Then

            OnorarioVerbali = 0
            ' The flag is reused for this section and reset so the first section's value does not
            ' carry over.
            TotaleParticelle = False

            iParagrafo = iParagrafo + 1
            Stampa_Paragrafo(giFileOutput, 0, Format(iParagrafo, "# - ") & "ONORARIO PER VERBALI DI CONSISTENZA", True)

            Stampa_Paragrafo(giFileOutput, 5, "Onorario in funzione dei Verbali", False)
            ' The reports line is always present here, so a subtotal follows only if parcels or
            ' buildings in reports add a second line.
            OnorarioVerbali = ScriveONORARIO(7, "", nVerbali, 0, 71.79, -2, 0, 0, 0)

            If nParticelleInVerbali <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "Onorario in funzione delle Particelle nei Verbali", False)
                OnorarioVerbali = OnorarioVerbali + ScriveONORARIO(7, "", nParticelleInVerbali, 0, 14.98, -2, 0, 0, 0)
                TotaleParticelle = True
            End If

            If nFabbricatiInVerbali <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "Onorario in funzione dei Fabbricati nei Verbali", False)
                OnorarioVerbali = OnorarioVerbali + ScriveONORARIO(7, "", nFabbricatiInVerbali, 0, 76.95, -2, 0, 0, 0)
                TotaleParticelle = True
            End If

            If TotaleParticelle = True Then
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Sommano : ", OnorarioVerbali, -2, 0, 0, 0, 0, 0, 0, 0, 0, True)
            End If

            OnorarioParcella = OnorarioParcella + OnorarioVerbali

        End If

        ' Subdivisions are priced independently of both sections and go straight into
        ' OnorarioParcella.
        If nFrazionamenti <> 0 Then

            iParagrafo = iParagrafo + 1
            Stampa_Paragrafo(giFileOutput, 0, Format(iParagrafo, "# - ") & "ONORARIO PER FRAZIONAMENTI", True)

            OnorarioParcella = OnorarioParcella + ScriveONORARIO(5, "", nFrazionamenti, 0, 929.62, -2, 0, 0, 0, 0, 0, 0, True)

        End If

        ' OnorarioUrgenza is a snapshot of all fees so far. The call with gctUrgenza and code 102
        ' computes the surcharge on it, and the result is stored in OnorarioFrazionamenti, which
        ' is otherwise unused.
        If gctUrgenza <> 0 Then

            OnorarioUrgenza = OnorarioParcella

            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario :", OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, 0, 0, True)

            iParagrafo = iParagrafo + 1
            Stampa_Paragrafo(giFileOutput, 0, Format(iParagrafo, "# - ") & "MAGGIORAZIONE PER SPECIALE URGENZA (art.2 Legge 143/49)", True)
            Stampa_Paragrafo(giFileOutput, 5, "sull'Onorario maggiorabile di € " & OnorarioUrgenza.ToString("N"), False)
            OnorarioFrazionamenti = ScriveONORARIO(5, "", gctUrgenza, 102, OnorarioUrgenza, -2, 0, 0, 0, 0, 0, 0, True)
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Totale : ", OnorarioParcella + OnorarioFrazionamenti, -2, 0, 0, 0, 0, 0, 0, 0, 0, True)

        End If

        ' Without urgency, OnorarioFrazionamenti is still 0, so this adds nothing.
        OnorarioParcella = OnorarioParcella + OnorarioFrazionamenti

        ' A zero total finalizes the RTF output and reports the calculation as not done.
        If OnorarioParcella = 0 Then

            Finalizza_FileRTF(giFileOutput)

            CalcoloEseguito = False

            Exit Sub


        End If

        ' Reset to 0 before StampaConclusione. In multi-service mode it stays 0 here.
        CompensiAccessoriParcella = 0

        If gbMultiPrestazione = False Then

            If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella) = False Then

                ErroreCALCOLO(4)
                CalcoloEseguito = False

                Exit Sub

            End If

        End If

        Exit Sub
        'gestione degli errori
Errore:
        ' Runtime errors are reported as calculation error 2.
        ErroreCALCOLO(2)
        CalcoloEseguito = False

    End Sub

End Module
