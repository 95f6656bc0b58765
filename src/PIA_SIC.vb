''' <summary>
''' Computes and prints the fee for the SIC service type from lot data kept in a data file. SIC_DATI
''' gathers the header, the fee type and up to 20 lots through dialogs and writes them.
''' LeggeDatiParcella reads them back in the same order into the module fields. SIC_ONORARIO calls
''' it, merges consecutive lots of one class into groups and prints one section for each phase
''' flagged by any lot. Phases 1, 2 and 4 are priced by OnorarioFasiProgettuali on designed amounts,
''' and phases 3 and 5 by OnorarioFasiEsecutive on executed amounts, with OnorarioStimato helping
''' the minimum check. The pricing functions share the fields Maggiorazioni, Incrementi,
''' tLavoriPercP and tLavoriPercD, so they depend on SIC_ONORARIO having filled the group totals
''' first.
''' </summary>
Module PIA_SIC

    ' ==============================================================================
    ' MODULO di Calcolo degli Onorari
    ' ==============================================================================

    Dim Dati As PiaModuloRutine.DatiLotto() = New PiaModuloRutine.DatiLotto(20) {}
    ''' <summary>
    ''' SIC_DATI sets this to "SIC" and it is written first in the header, so LeggeDatiParcella
    ''' hands it to LeggeDatiIntestazione when reading back.
    ''' </summary>
    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' The header text arrays are passed unchanged to the header input, write and print helpers; a
    ''' new fee starts each as one empty element.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    ''' <summary>
    ''' Fee type as chosen through ScegliTipologia. NORMALE changes how group amounts are built in
    ''' SIC_ONORARIO; NORMALE, CONSUNTIVA and INTERROTTA each pick a different minimum rule in
    ''' OnorarioFasiEsecutive.
    ''' </summary>
    Dim Tipologia As String
    ''' <summary>
    ''' Lots in use are Dati(1) to Dati(nLotti). Dati spans 0 to 20, so at most 20 lots fit, and
    ''' slot 0 only serves as the predecessor when class groups are counted.
    ''' </summary>
    Dim nLotti As Integer
    ''' <summary>
    ''' Per-lot factor, 1 plus the flagged percent over 100. The three pricing functions overwrite
    ''' it for every lot, so a value only holds until the next lot is processed.
    ''' </summary>
    Dim Maggiorazioni As Double
    ''' <summary>
    ''' Like Maggiorazioni but built from S5. It is set to 1 for every phase except the one that
    ''' uses incrementi in each pricing function.
    ''' </summary>
    Dim Incrementi As Double
    ''' <summary>
    ''' Designed amount per class group, filled by SIC_ONORARIO and read through GruppoLotto by
    ''' OnorarioFasiProgettuali; entries above the group count are never reached by GruppoLotto.
    ''' </summary>
    Dim tLavoriPercP() As Double = New Double(20) {}
    ''' <summary>
    ''' Group amount for executive phases: for NORMALE the larger of the designed and executed group
    ''' totals, otherwise the executed total. OnorarioFasiEsecutive and OnorarioStimato read it.
    ''' </summary>
    Dim tLavoriPercD() As Double = New Double(20) {}

    Public objForm As Object = PIA_0_MAIN    'serve per le istruzioni nel modulo generale CONDIVISO

    '===========================================================
    Private Function LeggeDatiParcella() As Boolean
    ' Returns True only after the header, fee type, lots and complementary data were all read.
    ' Every early exit leaves the Boolean result at its default False, and an exception is
    ' reported through ErroreIO before returning.
    Dim i As Integer
    Dim FileHandle As Integer

        Try
            ' The Input calls below keep reading from FileHandle after this call, so the header
            ' has to be read first and the file has to stay open.
            If Not PiaModuloRutine.LeggeDatiIntestazione(FileHandle, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(FileHandle)
                Exit Function
            End If

            ' The read order must match the write order in SIC_DATI: fee type, lot count, then
            ' seven fields for each lot.
            Input(FileHandle, Tipologia)
            Input(FileHandle, nLotti)

            ' Only slots 1 to nLotti are refreshed; higher slots keep what they held, and SIC_DATI
            ' passes them to the lots form. A count above 20 goes past the end of Dati and ends in
            ' the Catch.
            For i = 1 To nLotti
                Input(FileHandle, Dati(i).Classe)
                Input(FileHandle, Dati(i).Tariffa)
                Input(FileHandle, Dati(i).N1)
                Input(FileHandle, Dati(i).N4)
                ' Position k of S1 set to "1" selects phase k for this lot; SIC_ONORARIO and all
                ' pricing functions test it with Mid$.
                Input(FileHandle, Dati(i).S1)           'Fasi
                ' This field is read in blocks of ten characters, one block per phase, by
                ' PercentualePerMaggiorazioni.
                Input(FileHandle, Dati(i).S3)           'MAGGIORAZIONI
                ' This field supplies three-character blocks to PercentualePerIncrementi:
                ' characters 1 to 3 for phase 4 and 4 to 6 for phase 5.
                Input(FileHandle, Dati(i).S5)           'INCREMENTI
            Next i

            ' The complementary data follows the lots in the file, so it can only be read after
            ' the loop has consumed all the lot fields.
            If Not PiaModuloRutine.LeggeDatiComplementari(FileHandle) Then
                FileClose(FileHandle)
                Exit Function
            End If

            FileClose(FileHandle)

        Catch exc As Exception
            ' The handle is closed here whichever Input failed. Code 3 and the data file name go
            ' to the shared IO error report.
            FileClose(FileHandle)
            Call PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, exc.Message)
            Exit Function
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Collects header, type and lots through the dialogs and writes them to $tempPIA, in the
    ''' order LeggeDatiParcella reads them. Interrotto is set True on cancel or write failure.
    ''' </summary>
    Public Sub SIC_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
    Dim FileHandle As Integer
    Dim i As Integer

        ' The service type is fixed before either branch, so the header written later carries SIC
        ' both for a new fee and for a reloaded one.
        TipologiaPrestazione = "SIC"

        ' A new fee starts from defaults for all 20 slots; otherwise the saved data is loaded
        ' first so the dialogs show it.
        If PiaModuloRutine.gNuovaParcella Then
            ' Each header array gets one empty element, so the header dialog never receives an
            ' unset array for a new fee.
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            ' A new fee starts as NORMALE with no lots. The loop below still prepares all 20 slots
            ' for the lots form.
            Tipologia = "NORMALE"
            nLotti = 0
            For i = 1 To 20
                ' Class 1/a, the newest period of the form (6) and no services yet (the defaults
                ' of PIA_5_P_SIC_1.btnFASI_Click).
                Dati(i) = New PiaModuloRutine.DatiLotto("1/a", "6", _S1:="00000", _S3:=New String("0"c, 50), _S5:="022000")
            Next i

            ' These shared PiaModuloRutine settings are reset so that values from a previously
            ' loaded fee do not carry into a new one; gctApplicazioneRiduzione starts at 1, the
            ' others at zero or empty.
            PiaModuloRutine.gctPercentualeRiduzione = 0
            PiaModuloRutine.gctAccontiRicevuti = 0
            PiaModuloRutine.gctTipoDiRiduzione = ""
            PiaModuloRutine.gctApplicazioneRiduzione = 1
            PiaModuloRutine.gctDifficoltà = 0
            PiaModuloRutine.gctUrgenza = 0
        Else
            ' Loading the saved data fills the module fields so that the dialogs below open on the
            ' saved values; a read failure cancels the whole input.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If
        End If

        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        ' SIC_ONORARIO knows NORMALE, CONSUNTIVA and INTERROTTA, not SCISSA.
        If PiaModuloRutine.ScegliTipologia(Tipologia, True, True, True, False) Then
            ' Unlike the other helpers, a True result here is treated as a cancel. Only the SCISSA
            ' option is switched off.
            Interrotto = True : Exit Sub
        End If

        ' The form receives all 20 slots, including unused ones, so a lot added in the dialog
        ' starts from the defaults or from earlier values. Only the first NumeroLotti slots are
        ' copied back.
        Dim frmLotti As New PIA_5_P_SIC_1
        frmLotti.NumeroLotti = nLotti
        For i = 1 To 20
            frmLotti(i) = Dati(i)
        Next i
        frmLotti.ShowDialog()
        ' On abandon nothing from the form is copied back and no file is written, so the fee on
        ' disk stays as it was.
        If frmLotti.Abbandona Then
            frmLotti.Dispose() : Interrotto = True : Exit Sub
        End If
        nLotti = frmLotti.NumeroLotti
        For i = 1 To nLotti
            Dati(i) = frmLotti(i)
        Next i
        frmLotti.Dispose()

        Try
            ' Writing starts with the header helper, and the WriteLine calls below follow on the
            ' same FileHandle in the order LeggeDatiParcella expects.
            If Not PiaModuloRutine.ScriveDatiIntestazione(FileHandle, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(FileHandle)
                Interrotto = True : Exit Sub
            End If

            WriteLine(FileHandle, Tipologia)
            WriteLine(FileHandle, nLotti)
            For i = 1 To nLotti
                ' WriteLine puts the seven fields of one lot on one comma-separated line, and
                ' Input reads them back one field at a time.
                WriteLine(FileHandle, Dati(i).Classe, Dati(i).Tariffa, Dati(i).N1, Dati(i).N4, _
                                      Dati(i).S1, Dati(i).S3, Dati(i).S5)
            Next i

            FileClose(FileHandle)

        Catch exc As Exception
            FileClose(FileHandle)
            ' Error code 6 goes to the shared IO report, and FileTemporaneo is left unchanged.
            Call PiaRutine_Segnalazioni.ErroreIO(6, "", exc.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Reached only after a successful write. The file name is set to the temporary file in the
        ' program folder.
        FileTemporaneo = PiaModuloRutine.gsCartellaPia & "$tempPIA"

    End Sub

    ' ===================================================================================================
    ' Calcolo degli Onorari della PIA
    ' Stampa del Calcolo + Premessa
    '
    ' ===================================================================================================
    Sub SIC_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)
    ' Results go out through the ByRef parameters: OnorarioParcella is the sum of the phase fees
    ' plus the urgency amounts, and CompensiAccessoriParcella is the sum of the accessory amounts.
    ' CalcoloEseguito is only ever set to False here, so the caller must start it at True.
    Dim TipologiaDocumenti() As String
    Dim nClasseCategoria As Integer
    Dim TuttiLavoriPercP As Double = 0
    Dim TuttiLavoriPercD As Double = 0
    Dim OnorarioClasse() As Double
    Dim ImportoOpereClasse() As Double
    Dim i As Integer
    Dim OnorarioFase(5) As String
    Dim Cnt As Integer
    Dim nParagrafo As Integer
    Dim nCapitolo As Integer
    Dim OnorarioPIA As Double

    Dim OnorarioFaseProgetto As Double
    Dim OnorarioFaseProgettoStudi As Double
    Dim OnorarioFaseProgettoResp As Double
    Dim OnorarioFaseProgettoCompensi As Double
    Dim OnorarioFaseProgettoStudiCompensi As Double
    Dim OnorarioFaseProgettoRespCompensi As Double
    Dim UrgenzaFaseProgetto As Double
    Dim UrgenzaFaseProgettoStudi As Double
    Dim UrgenzaFaseProgettoResp As Double

    Dim OnorarioFaseEsecutiva As Double
    Dim OnorarioFaseEsecutivaCompensi As Double

    Dim OnorarioFaseEsecutivaCoord As Double
    Dim OnorarioFaseEsecutivaCoordCompensi As Double

    Try
            ' The fee is computed from the data file each time, not from what SIC_DATI left in
            ' memory.
            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' The arrays are sized by the lot count because there can be no more class groups than
            ' lots. The unused tail entries stay at zero.
            nClasseCategoria = nLotti
            ReDim TipologiaDocumenti(nClasseCategoria)
            ReDim ImportoOpereClasse(nClasseCategoria)
            ReDim OnorarioClasse(nClasseCategoria)

            '---- ripeto i dati di tabella A ----------------
            '# - INTRODUZIONE : CLASSI E CATEGORIE DEI LAVORI
            Cnt = 0
            ' Consecutive lots with the same Classe are merged into one group, summing N1 into
            ' ImportoOpereClasse and N4 into OnorarioClasse. Example: classes A, A, B, A give
            ' groups 1, 1, 2, 3, so A appears twice. GruppoLotto repeats this count for a single
            ' lot.
            For i = 1 To nLotti
                If Dati(i).Classe <> Dati(i - 1).Classe Then Cnt = Cnt + 1
                ImportoOpereClasse(Cnt) += Dati(i).N1
                OnorarioClasse(Cnt) += Dati(i).N4
                TipologiaDocumenti(Cnt) = Dati(i).Classe
            Next i

            For Cnt = 1 To nClasseCategoria
                tLavoriPercP(Cnt) = ImportoOpereClasse(Cnt)
                ' Example: a group with a designed total of 100000 and an executed total of 80000
                ' gets tLavoriPercD 100000 for NORMALE and 80000 for any other type.
                Select Case Tipologia
                    Case "NORMALE"
                        tLavoriPercD(Cnt) = Math.Max(tLavoriPercP(Cnt), OnorarioClasse(Cnt))
                    Case Else
                        tLavoriPercD(Cnt) = OnorarioClasse(Cnt)
                End Select
            Next Cnt

            ' The loops run to nClasseCategoria, which can be above the group count; the extra
            ' entries were just set from zero sums and add nothing.
            For Cnt = 1 To nClasseCategoria
                TuttiLavoriPercP += tLavoriPercP(Cnt)
            Next Cnt

            For Cnt = 1 To nClasseCategoria
                TuttiLavoriPercD += tLavoriPercD(Cnt)
            Next Cnt

            '  Uniformo Valori per Tipologia prestazione
            If Tipologia = "NORMALE" Then
                TuttiLavoriPercD = Math.Max(TuttiLavoriPercD, TuttiLavoriPercP)
            End If

            '--- se stampa unica ----------
            If Not PiaModuloRutine.gbMultiPrestazione Then
                ' The header here, and the conclusion further down, are printed only when
                ' gbMultiPrestazione is off; otherwise only the class data and the phase sections
                ' are written.
                If Not PiaModuloRutine.StampaIntestazione(Committente, Lavoro, Documentazione, Note, Tipologia, False, False, 0) Then
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

            Call PiaModuloRutine.StampaDatiClassi(TipologiaDocumenti, ImportoOpereClasse, Nothing, Nothing, OnorarioClasse, Nothing, "C"c, Nothing, Tipologia, Nothing, Nothing, False, Nothing)

            '--- Stampo PREMESSA
            '***********STAMPA_PREMESSA_PRIMARIA***********
            PiaModuloRutine.StampaIntestazioneOnorari("", Dati(1).Tariffa)

            '--------------------------------
            '# - INTRODUZIONE : PREMESSA
            '--------------------------------
            OnorarioFase(1) = ""
            OnorarioFase(2) = ""
            OnorarioFase(3) = ""
            OnorarioFase(4) = ""
            OnorarioFase(5) = ""

            ' The phase totals start at zero, so a phase that is not printed adds nothing to
            ' OnorarioParcella or to the accessory sum.
            OnorarioFaseProgetto = 0
            OnorarioFaseProgettoStudi = 0
            OnorarioFaseEsecutiva = 0
            OnorarioFaseProgettoResp = 0
            OnorarioFaseEsecutivaCoord = 0

            ' A phase gets a section if any lot flags it in S1. Position k of S1 maps to
            ' OnorarioFase(k), whose text becomes the section title.
            For i = 1 To nLotti
                If Mid$(Dati(i).S1, 1, 1) = "1" Then OnorarioFase(1) = "FASE : PRIME INDICAZIONI E PRESCRIZIONI"
                If Mid$(Dati(i).S1, 2, 1) = "1" Then OnorarioFase(2) = "FASE : RESPONSABILE DEI LAVORI IN FASE DI PROGETTO (artt. 3-6)"
                If Mid$(Dati(i).S1, 3, 1) = "1" Then OnorarioFase(3) = "FASE : RESPONSABILE DEI LAVORI IN FASE DI ESECUZIONE (artt. 3-6)"
                If Mid$(Dati(i).S1, 4, 1) = "1" Then OnorarioFase(4) = "FASE : COORDINATORE PER LA PROGETTAZIONE (art. 4 - comma 1)"
                If Mid$(Dati(i).S1, 5, 1) = "1" Then OnorarioFase(5) = "FASE : COORDINATORE PER L'ESECUZIONE (art. 5 - comma 1)"
            Next i

            ' Phases 1, 2 and 4 are priced on designed amounts and need a nonzero designed total;
            ' phases 3 and 5 test TuttiLavoriPercD instead.
            If OnorarioFase(1) <> "" AndAlso TuttiLavoriPercP <> 0 Then
                nParagrafo += 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(nParagrafo, "# - ") & OnorarioFase(1), True)
                nCapitolo = 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Format(nCapitolo, "# - ") & "ONORARIO", True)
                OnorarioFaseProgetto = OnorarioFasiProgettuali(1)
                ' nClasseCategoria equals nLotti, so the extra subtotal line is printed whenever
                ' there is more than one lot, even if all lots share one class.
                If nClasseCategoria > 1 Then
                    Call PiaModuloRutine.TracciaLinea(-1, -1)
                    Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale", OnorarioFaseProgetto, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                ' Accessory amounts are computed on the phase fee with the designed total, and the
                ' urgency amount is computed on the fee plus accessories. Only the urgency amount
                ' goes into OnorarioPIA; the fee and accessories are summed at the end from their
                ' own variables.
                OnorarioFaseProgettoCompensi = PiaModuloRutine.StampaCompensiAccessori(nCapitolo, 5, TuttiLavoriPercP, OnorarioFaseProgetto, 0, 0, False, False, 0)
                UrgenzaFaseProgetto = PiaModuloRutine.OnorarioPerSpecialeUrgenza(nCapitolo, OnorarioFaseProgetto + OnorarioFaseProgettoCompensi, True, False, False, 0)
                OnorarioPIA += UrgenzaFaseProgetto
                Call PiaModuloRutine.TracciaLinea(-1, -1)
                Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale della Fase", OnorarioFaseProgetto + OnorarioFaseProgettoCompensi + UrgenzaFaseProgetto, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            If OnorarioFase(2) <> "" AndAlso TuttiLavoriPercP <> 0 Then
                nParagrafo += 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(nParagrafo, "# - ") & OnorarioFase(2), True)
                nCapitolo = 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Format(nCapitolo, "# - ") & "ONORARIO", True)
                OnorarioFaseProgettoStudi = OnorarioFasiProgettuali(2)
                If nClasseCategoria > 1 Then
                    Call PiaModuloRutine.TracciaLinea(-1, -1)
                    Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale", OnorarioFaseProgettoStudi, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                OnorarioFaseProgettoStudiCompensi = PiaModuloRutine.StampaCompensiAccessori(nCapitolo, 5, TuttiLavoriPercP, OnorarioFaseProgettoStudi, 0, 0, False, False, 0)
                UrgenzaFaseProgettoStudi = PiaModuloRutine.OnorarioPerSpecialeUrgenza(nCapitolo, OnorarioFaseProgettoStudi + OnorarioFaseProgettoStudiCompensi, True, False, False, 0)
                OnorarioPIA += UrgenzaFaseProgettoStudi
                Call PiaModuloRutine.TracciaLinea(-1, -1)
                Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale della Fase", OnorarioFaseProgettoStudi + OnorarioFaseProgettoStudiCompensi + UrgenzaFaseProgettoStudi, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Executive phases get no urgency amount, and their accessory amounts are computed on
            ' TuttiLavoriPercD.
            If OnorarioFase(3) <> "" AndAlso TuttiLavoriPercD <> 0 Then
                nParagrafo += 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(nParagrafo, "# - ") & OnorarioFase(3), True)

                'azione prevista "Esecutora"
                nCapitolo = 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Format(nCapitolo, "# - ") & "ONORARIO", True)
                OnorarioFaseEsecutiva = OnorarioFasiEsecutive(3)
                If nClasseCategoria > 1 Then
                    Call PiaModuloRutine.TracciaLinea(-1, -1)
                    Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale", OnorarioFaseEsecutiva, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                OnorarioFaseEsecutivaCompensi = PiaModuloRutine.StampaCompensiAccessori(nCapitolo, 5, TuttiLavoriPercD, OnorarioFaseEsecutiva, 0, 0, False, False, 0)
                Call PiaModuloRutine.TracciaLinea(-1, -1)
                Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale della Fase", OnorarioFaseEsecutiva + OnorarioFaseEsecutivaCompensi, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Phase 4 is the only design phase where OnorarioFasiProgettuali applies incrementi,
            ' taken from the first three characters of S5.
            If OnorarioFase(4) <> "" AndAlso TuttiLavoriPercP <> 0 Then
                nParagrafo += 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(nParagrafo, "# - ") & OnorarioFase(4), True)
                nCapitolo = 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Format(nCapitolo, "# - ") & "ONORARIO", True)
                OnorarioFaseProgettoResp = OnorarioFasiProgettuali(4)
                If nClasseCategoria > 1 Then
                    Call PiaModuloRutine.TracciaLinea(-1, -1)
                    Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale", OnorarioFaseProgettoResp, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                OnorarioFaseProgettoRespCompensi = PiaModuloRutine.StampaCompensiAccessori(nCapitolo, 5, TuttiLavoriPercP, OnorarioFaseProgettoResp, 0, 0, False, False, 0)
                UrgenzaFaseProgettoResp = PiaModuloRutine.OnorarioPerSpecialeUrgenza(nCapitolo, OnorarioFaseProgettoResp + OnorarioFaseProgettoRespCompensi, True, False, False, 0)
                OnorarioPIA += UrgenzaFaseProgettoResp
                Call PiaModuloRutine.TracciaLinea(-1, -1)
                Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale della Fase", OnorarioFaseProgettoResp + OnorarioFaseProgettoRespCompensi + UrgenzaFaseProgettoResp, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Phase 5 is the only executive phase with incrementi, read from characters 4 to 6 of
            ' S5.
            If OnorarioFase(5) <> "" AndAlso TuttiLavoriPercD <> 0 Then
                nParagrafo += 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(nParagrafo, "# - ") & OnorarioFase(5), True)

                'azione prevista "Esecutora"
                nCapitolo = 1
                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Format(nCapitolo, "# - ") & "ONORARIO", True)
                OnorarioFaseEsecutivaCoord = OnorarioFasiEsecutive(5)
                If nClasseCategoria > 1 Then
                    Call PiaModuloRutine.TracciaLinea(-1, -1)
                    Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale", OnorarioFaseEsecutivaCoord, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                OnorarioFaseEsecutivaCoordCompensi = PiaModuloRutine.StampaCompensiAccessori(nCapitolo, 5, TuttiLavoriPercD, OnorarioFaseEsecutivaCoord, 0, 0, False, False, 0)
                Call PiaModuloRutine.TracciaLinea(-1, -1)
                Call PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale della Fase", OnorarioFaseEsecutivaCoord + OnorarioFaseEsecutivaCoordCompensi, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Example: a phase 1 fee of 1000 with an urgency amount of 100, plus a phase 3 fee of
            ' 500, gives OnorarioParcella 1600. Accessory amounts are kept apart in
            ' CompensiAccessoriParcella.
            OnorarioParcella = OnorarioFaseProgetto + OnorarioFaseProgettoStudi + OnorarioFaseEsecutiva + OnorarioFaseProgettoResp + OnorarioFaseEsecutivaCoord + OnorarioPIA
            CompensiAccessoriParcella = OnorarioFaseProgettoCompensi + OnorarioFaseProgettoStudiCompensi + OnorarioFaseEsecutivaCompensi + OnorarioFaseProgettoRespCompensi + OnorarioFaseEsecutivaCoordCompensi

            ' A zero total means no phase produced a fee. The output file is finalized without a
            ' conclusion, and the calculation is reported as not done.
            If OnorarioParcella = 0 Then
                PIAModuloRutineRTF.Finalizza_FileRTF(PiaModuloRutine.giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If

            '--- se stampa unica ----------
            If Not PiaModuloRutine.gbMultiPrestazione Then
                If Not PiaModuloRutine.StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                    Call PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

        Catch exc As Exception
            ' Any exception during calculation or printing is reported with code 2. The ByRef
            ' results are not reset, so they keep whatever they held when the failure happened.
            Call PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Adds 5 for each "1" in the block; other characters add nothing, and an empty block gives 0.
    ''' Example: "1010000001" gives 15, so the caller's Maggiorazioni becomes 1.15.
    ''' </summary>
    Private Function PercentualePerMaggiorazioni(ByVal Stringa As String) As Double
    Dim i As Integer
    Dim Perc() As Double = {5, 5, 5, 5, 5, 5, 5, 5, 5, 5}

        PercentualePerMaggiorazioni = 0

        For i = 0 To Stringa.Length - 1
            If Stringa(i) = "1" Then
                PercentualePerMaggiorazioni += Perc(i)
            End If
        Next i

    End Function

    ''' <summary>
    ''' Adds 15, 25 or 15 for a "1" at positions 1, 2 or 3. Example: "110" gives 40 and Incrementi
    ''' 1.40. A block that starts past the end of S5 is empty and gives 0.
    ''' </summary>
    Private Function PercentualePerIncrementi(ByVal Stringa As String) As Double
    Dim i As Integer
    Dim Perc() As Double = {15, 25, 15}

        PercentualePerIncrementi = 0

        For i = 0 To Stringa.Length - 1
            If Stringa(i) = "1" Then
                PercentualePerIncrementi += Perc(i)
            End If
        Next i

    End Function

    ''' <summary>
    ''' The count restarts from lot 1 on every call, and its result indexes tLavoriPercP and
    ''' tLavoriPercD; lots 1 to Lotto must already be loaded.
    ''' </summary>
    Private Function GruppoLotto(ByVal Lotto As Integer) As Integer
    ' Class group index of a lot, counted as in SIC_ONORARIO.
    Dim i As Integer

        GruppoLotto = 0
        For i = 1 To Lotto
            If Dati(i).Classe <> Dati(i - 1).Classe Then GruppoLotto += 1
        Next i

    End Function

    ''' <summary>
    ''' Prices design phase fase on each flagged lot's N1 and returns the phase total. A first pass
    ''' sums without class headings. A zero sum ends with 0, a sum below the phase minimum prints
    ''' and returns that minimum, and otherwise a second pass prints each lot and returns its sum.
    ''' </summary>
    Private Function OnorarioFasiProgettuali(ByVal fase As Short) As Double
    Dim Doppia As Boolean
    Dim ImportoSeparatore As Double
    Dim IndiceLotto As Integer
    Dim Aliquota As Double
    Dim PercLavoriFase1 As Double = 0
    Dim PercLavoriFase2 As Double
    Dim PercLavoriFase3 As Double
    Dim PercLavoriFase4 As Double
    Dim MinimaTariffa As Double
    Dim DescPerc As Boolean
    Dim rc As Integer
    Dim strTariffa As String

            ' Both values are picked by phase index from five entries. Example: fase 4 gives rate
            ' 0.15 and minimum 774.69.
            Aliquota = Choose(fase, 0.02, 0.0325, 0.0175, 0.15, 0.25)
            MinimaTariffa = Choose(fase, 206.58, 258.23, 258.23, 774.69, 1291.14)

            For rc = 1 To 2

                If rc = 1 Then
                    DescPerc = False
                Else
                    DescPerc = True
                End If

                ' The total restarts on each pass, so the second-pass sum replaces the first-pass
                ' sum.
                PercLavoriFase1 = 0
                For IndiceLotto = 1 To nLotti

                    ' Reset for each lot, so a lot that is not flagged, or has no designed amount,
                    ' adds nothing to the total.
                    PercLavoriFase2 = 0
                    ' Doppia True means the amount is split into two bands. The first ImportoSeparatore is
                    ' charged at PercLavoriFase3, and the rest at PercLavoriFase4.
                    Doppia = PiaModuloRutine.PercentualeDoppia(Dati(IndiceLotto).Classe, Dati(IndiceLotto).Tariffa, tLavoriPercP(GruppoLotto(IndiceLotto)), ImportoSeparatore, PercLavoriFase3, PercLavoriFase4)
                    ' Phase fase reads characters 1+(fase-1)*10 to fase*10 of S3; for fase 2 that
                    ' is characters 11 to 20.
                    Maggiorazioni = 1 + PercentualePerMaggiorazioni(Mid$(Dati(IndiceLotto).S3, 1 + (fase - 1) * 10, 10)) / 100
                    If fase = 4 Then
                        Incrementi = 1 + PercentualePerIncrementi(Mid$(Dati(IndiceLotto).S5, 1 + (fase - 4) * 3, 3)) / 100
                    Else
                        Incrementi = 1
                    End If

                    ' A lot counts only when it has a positive designed amount and flag fase set
                    ' in S1.
                    If Dati(IndiceLotto).N1 > 0 AndAlso Mid$(Dati(IndiceLotto).S1, fase, 1) = "1" Then
                        'vedi di stampare la Categoria/classe
                        If rc = 2 Then
                            ' The class heading, amount, band rates and multipliers are printed
                            ' only on the second pass, before that lot's fee lines.
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- CLASSE/CATEGORIA : " & Dati(IndiceLotto).Classe, True)
                            Call PiaModuloRutine.ScriveIMPORTO(11, "Lavori Progettati ", Dati(IndiceLotto).N1, 30, False, True)
                            Call PiaModuloRutine.StampaPercentuali(Doppia, PercLavoriFase3, PercLavoriFase4, ImportoSeparatore, tLavoriPercP(GruppoLotto(IndiceLotto)), 11, " di Tabella A")
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 11, "Aliquota di base = " & sTronca(Aliquota, 4), False)
                            ' The factors are shown as percentages, so a Maggiorazioni of 1.15
                            ' appears as 15; the incrementi text is appended only for phases above
                            ' 3.
                            If Maggiorazioni <> 1 Then strTariffa = "Maggiorazioni = " & sTronca((Maggiorazioni - 1) * 100, 2) & "%" Else strTariffa = ""
                            If fase > 3 AndAlso Incrementi <> 1 Then strTariffa += "     Incrementi = " & sTronca((Incrementi - 1) * 100, 2) & "%" Else strTariffa += ""
                            If strTariffa <> "" Then Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 11, strTariffa, False)
                        End If

                        'considero le maggiorazioni
                        If Maggiorazioni = 1 AndAlso Incrementi = 1 Then
                            ' Example of the split: an N1 of 300000 with ImportoSeparatore 200000
                            ' is charged as a) 200000 at PercLavoriFase3 plus b) 100000 at
                            ' PercLavoriFase4. An N1 of 150000 would be charged whole at
                            ' PercLavoriFase3.
                            If Doppia AndAlso Dati(IndiceLotto).N1 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N1 - ImportoSeparatore, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N1, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If
                        ' This block and the next two repeat the same split, passing to
                        ' ScriveONORARIO only the factors that differ from 1. Exactly one of the
                        ' four blocks runs for each lot.
                        If Maggiorazioni <> 1 AndAlso Incrementi = 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N1 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N1 - ImportoSeparatore, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N1, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If
                        If Maggiorazioni = 1 AndAlso Incrementi <> 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N1 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N1 - ImportoSeparatore, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N1, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If
                        If Maggiorazioni <> 1 AndAlso Incrementi <> 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N1 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N1 - ImportoSeparatore, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N1, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                            End If
                        End If

                    End If
                    ' The value returned by ScriveONORARIO for each lot is summed into the phase
                    ' total.
                    PercLavoriFase1 += PercLavoriFase2

                Next IndiceLotto

                ' No flagged lot with a designed amount: the phase returns 0 and the second pass
                ' does not run.
                If PercLavoriFase1 = 0 Then Exit For
                ' The second pass skips the minimum check, because it only runs once the
                ' first-pass sum has reached the minimum.
                If rc = 2 Then Exit For

                'verifico che non sia minore della Tariffa
                If PercLavoriFase1 < MinimaTariffa Then
                    '--- stampo il minimale ----------------
                    PercLavoriFase1 = PiaModuloRutine.ScriveONORARIO(9, "Minimo di tariffa : ", MinimaTariffa, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    ' Returning here keeps the second pass with the class details from running.
                    ' Example: a first-pass sum of 150 for fase 1 is raised to 206.58.
                    Exit For
                End If

            Next rc

            Return PercLavoriFase1

    End Function

    ''' <summary>
    ''' Prices executive phase fase on each flagged lot's N4 and returns the phase total. Group
    ''' rates come from tLavoriPercD, and it runs the same two passes as OnorarioFasiProgettuali.
    ''' When the first-pass sum is below the phase minimum, the result depends on Tipologia and on
    ''' how executed amounts compare with designed ones.
    ''' </summary>
    Private Function OnorarioFasiEsecutive(ByVal fase As Short) As Double
    Dim Doppia As Boolean
    Dim ImportoSeparatore As Double
    Dim IndiceLotto As Integer
    Dim Aliquota As Double
    Dim PercLavoriFase1 As Double = 0
    Dim PercLavoriFase2 As Double
    Dim PercLavoriFase3 As Double
    Dim PercLavoriFase4 As Double
    Dim MinimaTariffa As Double
    Dim OnorarioMinimo As Double
    Dim LavoriPercP As Double
    Dim LavoriPercD As Double
    Dim DescPerc As Boolean
    Dim rc As Integer
    Dim PercCompiuti As Double
    Dim TextStimato As String = ""
    Dim strTariffa As String

            ' Same table as the design phases; for example, fase 3 gives rate 0.0175 and minimum
            ' 258.23.
            Aliquota = Choose(fase, 0.02, 0.0325, 0.0175, 0.15, 0.25)
            MinimaTariffa = Choose(fase, 206.58, 258.23, 258.23, 774.69, 1291.14)

            ' Here LavoriPercD collects the designed amounts (N1) and LavoriPercP the executed
            ' ones (N4) of the lots flagged for this phase, as the names stand.
            For IndiceLotto = 1 To nLotti
                ' Only the lots flagged for this phase count, whatever their amounts. These totals
                ' feed the ratio PercCompiuti and the NORMALE test below.
                If Mid$(Dati(IndiceLotto).S1, fase, 1) = "1" Then
                    LavoriPercD += Dati(IndiceLotto).N1
                    LavoriPercP += Dati(IndiceLotto).N4
                End If
            Next IndiceLotto

            For rc = 1 To 2
                If rc = 1 Then
                    DescPerc = False
                Else
                    DescPerc = True
                End If

                PercLavoriFase1 = 0
                For IndiceLotto = 1 To nLotti
                    PercLavoriFase2 = 0

                    ' Band data are looked up with the group's tLavoriPercD total, so for NORMALE
                    ' the larger of the designed and executed group amounts sets the rates.
                    Doppia = PiaModuloRutine.PercentualeDoppia(Dati(IndiceLotto).Classe, Dati(IndiceLotto).Tariffa, tLavoriPercD(GruppoLotto(IndiceLotto)), ImportoSeparatore, PercLavoriFase3, PercLavoriFase4)
                    Maggiorazioni = 1 + PercentualePerMaggiorazioni(Mid$(Dati(IndiceLotto).S3, 1 + (fase - 1) * 10, 10)) / 100
                    ' Incrementi apply only to fase 5, using characters 4 to 6 of S5 because
                    ' (5-4)*3 is 3.
                    If fase = 5 Then
                        Incrementi = 1 + PercentualePerIncrementi(Mid$(Dati(IndiceLotto).S5, 1 + (fase - 4) * 3, 3)) / 100
                    Else
                        Incrementi = 1
                    End If
                    ' A lot needs a positive executed amount, so a lot that is designed but not
                    ' yet executed adds nothing here.
                    If Dati(IndiceLotto).N4 > 0 AndAlso Mid$(Dati(IndiceLotto).S1, fase, 1) = "1" Then
                        'vedi di stampare la Categoria/classe
                        If rc = 2 Then
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- CLASSE/CATEGORIA : " & Dati(IndiceLotto).Classe, True)
                            Call PiaModuloRutine.ScriveIMPORTO(11, "Lavori Eseguiti ", Dati(IndiceLotto).N4, 30, False, True)
                            Call PiaModuloRutine.StampaPercentuali(Doppia, PercLavoriFase3, PercLavoriFase4, ImportoSeparatore, tLavoriPercD(GruppoLotto(IndiceLotto)), 11, " di Tabella A")
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 11, "Aliquota di base = " & sTronca(Aliquota, 4), False)
                            If Maggiorazioni <> 1 Then strTariffa = "Maggiorazioni = " & sTronca((Maggiorazioni - 1) * 100, 2) & "%" Else strTariffa = ""
                            If fase > 3 AndAlso Incrementi <> 1 Then strTariffa += "     Incrementi = " & sTronca((Incrementi - 1) * 100, 2) & "%" Else strTariffa += ""
                            If strTariffa <> "" Then Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 11, strTariffa, False)
                        End If

                        'considero le maggiorazioni
                        If Maggiorazioni = 1 AndAlso Incrementi = 1 Then
                            ' The split into two bands is used only when the executed amount
                            ' exceeds ImportoSeparatore. Otherwise the whole N4 is charged at the first-band
                            ' rate.
                            If Doppia AndAlso Dati(IndiceLotto).N4 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N4 - ImportoSeparatore, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N4, -2, 0, 0, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If

                        ' Same split as above, with Maggiorazioni passed as the only factor; the
                        ' next two blocks cover the remaining combinations of factors.
                        If Maggiorazioni <> 1 AndAlso Incrementi = 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N4 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N4 - ImportoSeparatore, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N4, -2, Maggiorazioni, 2, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If

                        If Maggiorazioni = 1 AndAlso Incrementi <> 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N4 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N4 - ImportoSeparatore, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N4, -2, Incrementi, 2, 0, 0, False, False, Nothing, DescPerc)
                            End If
                        End If

                        If Maggiorazioni <> 1 AndAlso Incrementi <> 1 Then
                            If Doppia AndAlso Dati(IndiceLotto).N4 > ImportoSeparatore Then
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "a) ", Aliquota, 19, PercLavoriFase3, 30, ImportoSeparatore, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                                PercLavoriFase2 += PiaModuloRutine.ScriveONORARIO(11, "b) ", Aliquota, 19, PercLavoriFase4, 30, Dati(IndiceLotto).N4 - ImportoSeparatore, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                            Else
                                PercLavoriFase2 = PiaModuloRutine.ScriveONORARIO(11, "", Aliquota, 19, PercLavoriFase3, 30, Dati(IndiceLotto).N4, -2, Maggiorazioni, 2, Incrementi, 2, False, False, Nothing, DescPerc)
                            End If
                        End If
                    End If
                    PercLavoriFase1 += PercLavoriFase2

                Next IndiceLotto

                ' No flagged lot with an executed amount: the phase returns 0.
                If PercLavoriFase1 = 0 Then Exit For
                If rc = 2 Then Exit For

                'verifico che non sia minore della Tariffa
                If PercLavoriFase1 < MinimaTariffa Then
                    'calcolo la parcella sulla percentuale dei Lavori ESEGUITI
                    If Tipologia = "CONSUNTIVA" Then
                        ' CONSUNTIVA takes the full minimum and INTERROTTA a share of it. NORMALE
                        ' takes the full minimum once executed reaches designed, and otherwise
                        ' first checks the fee estimated on designed amounts. Any other type
                        ' leaves TextStimato empty and also reaches Case Else.
                        TextStimato = "TUTTO"
                    End If
                    If Tipologia = "INTERROTTA" Then
                        TextStimato = "PARTE"
                    End If
                    If Tipologia = "NORMALE" AndAlso LavoriPercP >= LavoriPercD Then
                        TextStimato = "TUTTO"
                    End If
                    If Tipologia = "NORMALE" AndAlso LavoriPercP < LavoriPercD Then
                        TextStimato = "ANCORA PARTE"
                    End If

                    Select Case TextStimato

                        Case "TUTTO"
                            PercLavoriFase1 = PiaModuloRutine.ScriveONORARIO(4, "\b  - ONORARIO \b0 (il minimo riconoscibile) : ", MinimaTariffa, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Exit For

                        Case "PARTE"
                            ' Example: 40000 executed out of 100000 designed gives PercCompiuti
                            ' 0.4, printed as 40 %, and the fee line is built from 0.4 and
                            ' MinimaTariffa.
                            PercCompiuti = LavoriPercP / LavoriPercD
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Percentuale dei LAVORI ESEGUITI sul Totale: " & sTronca(PercCompiuti * 100, 2) & " %", False)
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Onorario minimo di tariffa: € " & sTronca(MinimaTariffa, -2).PadLeft(10, " "c), False)
                            Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Onorario sui Lavori eseguiti : ", False)
                            PercLavoriFase1 = PiaModuloRutine.ScriveONORARIO(9, "", PercCompiuti, -4, MinimaTariffa, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Exit For

                        Case Else
                            ' OnorarioStimato prices the designed amounts, and the minimum is
                            ' prorated only if even that estimate is below it. Otherwise no Exit
                            ' For is taken, so the second pass prints and returns the itemized
                            ' executed fee, which stays below the minimum.
                            OnorarioMinimo = OnorarioStimato(Aliquota, fase)
                            If OnorarioMinimo < MinimaTariffa Then
                                PercCompiuti = LavoriPercP / LavoriPercD
                                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Percentuale dei LAVORI ESEGUITI sul Totale: " & sTronca(PercCompiuti * 100, 2) & " %", False)
                                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Onorario minimo di tariffa: € " & sTronca(MinimaTariffa, -2).PadLeft(10, " "c), False)
                                Call PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "Onorario sui Lavori eseguiti : ", False)
                                PercLavoriFase1 = PiaModuloRutine.ScriveONORARIO(9, "", PercCompiuti, -4, MinimaTariffa, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Exit For
                            End If
                    End Select

                End If

            Next rc

            Return PercLavoriFase1

    End Function

    '*******************************************************************
    'calcolo per il Caso in cui l'Importo dei lavori ESEGUITI sia un valore minimo inaccettabile
    '*******************************************************************
    Private Function OnorarioStimato(ByVal Aliquota As Double, ByVal Fase As Short) As Double
    ' Computes the fee on the N1 of the lots flagged for Fase, using the same rates, bands and
    ' factors as the itemized pricing but printing nothing. Example: N1 100000, PercLavoriFase3 3,
    ' Aliquota 0.0175 and no factors give 100000 × 3 × 0.0175 / 100 = 52.5.
    Dim Doppia As Boolean
    Dim ImportoSeparatore As Double
    Dim cnt As Double
    Dim PercLavoriFase3 As Double
    Dim PercLavoriFase4 As Double
    Dim i As Integer

        For i = 1 To nLotti

            cnt = 0

            ' This overwrites the shared Maggiorazioni and Incrementi fields; the caller's second
            ' pass sets them again for each lot, so nothing relies on the values left here.
            Maggiorazioni = 1 + PercentualePerMaggiorazioni(Mid$(Dati(i).S3, 1 + (Fase - 1) * 10, 10)) / 100
            If Fase = 5 Then
                Incrementi = 1 + PercentualePerIncrementi(Mid$(Dati(i).S5, 1 + (Fase - 4) * 3, 3)) / 100
            Else
                Incrementi = 1
            End If
            Doppia = PiaModuloRutine.PercentualeDoppia(Dati(i).Classe, Dati(i).Tariffa, tLavoriPercD(GruppoLotto(i)), ImportoSeparatore, PercLavoriFase3, PercLavoriFase4)
            ' Here the split compares the designed amount with the band bound obtained from the
            ' group's tLavoriPercD total.
            If Doppia AndAlso Dati(i).N1 > ImportoSeparatore Then
                cnt = ImportoSeparatore * PercLavoriFase3 * Aliquota / 100 * Maggiorazioni * Incrementi
                cnt += (Dati(i).N1 - ImportoSeparatore) * PercLavoriFase4 * Aliquota / 100 * Maggiorazioni * Incrementi
            Else
                cnt = Dati(i).N1 * PercLavoriFase3 * Aliquota / 100 * Maggiorazioni * Incrementi
            End If
            ' A lot not flagged for Fase is priced and then dropped, so it adds 0. The function
            ' result starts at 0 and sums the lots that are kept.
            If Mid$(Dati(i).S1, Fase, 1) <> "1" Then cnt = 0
            OnorarioStimato += cnt

        Next i

    End Function

End Module
