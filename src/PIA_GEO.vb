''' <summary>
''' Computes the geological fee note (parcella) for a set of work lots and prints it as an RTF
''' report. GEO_DATI collects the header, the fee type and up to 20 lots through forms and writes
''' them to the temporary data file. LeggeDatiParcella reads that file back, in the same order, into
''' the module-level fields. GEO_ONORARIO relies on those fields: it groups consecutive lots into
''' classes and prices the design, variant-appraisal and works-direction phases plus the test costs.
''' It then returns the fee and the accessory compensation through its ByRef arguments. The data
''' file therefore has to be written before GEO_ONORARIO is called.
''' </summary>
Module PIA_GEO
#Region " CALCOLO ONORARI E COMPENSI GEOLOGICI "

    ''' <summary>
    ''' Set to "GEO" by GEO_DATI and written into the data-file header.
    ''' </summary>
    Private TipologiaPrestazione As String
    ''' <summary>
    ''' Header text arrays. For a new parcel each one is reset to a single empty element before
    ''' InputDatiIntestazione edits it.
    ''' </summary>
    Private Committente() As String, Lavoro() As String, Documentazione() As String, Note() As String
    Private Tipologia As String
    ''' <summary>
    ''' Lots live in Dati(1) to Dati(nLotti). Slot 0 is never filled here, but grouping reads it as
    ''' the predecessor of lot 1. CostoProve and Perizia follow the lots in the file; Perizia "A"
    ''' selects summed variant amounts and any other value selects the original-versus-increased
    ''' comparison.
    ''' </summary>
    Private Dati(20) As DatiLotto, nLotti As Integer, CostoProve As Double, Perizia As Char

    ''' <summary>
    ''' Fills the module fields from the data file and returns True only when every read succeeds.
    ''' Each early Exit Function leaves the Boolean result at its default False, so callers treat it
    ''' as a failed read.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        Dim IndiceFileDati As Integer
        Dim Punt As Integer

        Try
            'Apre il file dei dati e legge l'intestazione
            If (Not LeggeDatiIntestazione(IndiceFileDati, TipologiaPrestazione, Committente, Lavoro, Documentazione,
                Note, "")) Then
                ' The header reader provides the file number through IndiceFileDati, so the file
                ' is closed here even on failure.
                FileClose(IndiceFileDati)
                Exit Function
            End If

            ' Field order must mirror the WriteLine sequence in GEO_DATI exactly; one field out of
            ' place shifts every value that follows.
            Input(IndiceFileDati, Tipologia)
            Input(IndiceFileDati, nLotti)
            ' The count comes from the file and is not checked against the 20 slots of Dati. An
            ' index past 20 raises an exception, which the Catch below reports as an I/O error.
            ' Slots above nLotti keep whatever they held before.
            For Punt = 1 To nLotti
                Input(IndiceFileDati, Dati(Punt).Classe)
                Input(IndiceFileDati, Dati(Punt).Tariffa)
                Input(IndiceFileDati, Dati(Punt).N1)
                Input(IndiceFileDati, Dati(Punt).N2)
                Input(IndiceFileDati, Dati(Punt).N3)
                Input(IndiceFileDati, Dati(Punt).N4)
                Input(IndiceFileDati, Dati(Punt).N5)
                Input(IndiceFileDati, Dati(Punt).S1)
                Input(IndiceFileDati, Dati(Punt).S2)
                Input(IndiceFileDati, Dati(Punt).S3)
                Input(IndiceFileDati, Dati(Punt).S4)
            Next Punt
            Input(IndiceFileDati, CostoProve)
            Input(IndiceFileDati, Perizia)

            'Legge il comma sui dati complementari e chiude il file dei dati
            If (Not LeggeDatiComplementari(IndiceFileDati)) Then
                FileClose(IndiceFileDati)
                Exit Function
            End If

            ' Normal path: the file is closed only after the complementary data has been read.
            FileClose(IndiceFileDati)
        Catch ex As Exception
            ' Any read or conversion error lands here. The file is closed, the error is reported
            ' with the data-file name, and the function returns False.
            FileClose(IndiceFileDati)
            ErroreIO(3, gsFileDatiParcella, ex.Message)
            Exit Function
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Acquisisce i dati della parcella tramite le form e li scrive nel file temporaneo, nello
    ''' stesso ordine in cui li legge LeggeDatiParcella. Interrotto è True se l'utente abbandona o
    ''' la scrittura non riesce.
    ''' </summary>
    Public Sub GEO_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        Dim IndiceFileDati As Integer
        Dim Punt As Integer

        ' Fixed for every call, whether the parcel is new or reloaded.
        TipologiaPrestazione = "GEO"

        ' A new parcel starts from defaults; an existing one is reloaded from its data file so the
        ' forms show the saved values.
        If gNuovaParcella Then
            ReDim Committente(0) : Committente(0) = ""
            ReDim Lavoro(0) : Lavoro(0) = ""
            ReDim Documentazione(0) : Documentazione(0) = ""
            ReDim Note(0) : Note(0) = ""
            Tipologia = "NORMALE"
            nLotti = 0
            CostoProve = 0
            ' Il primo lotto propone la classe a; la tariffa la propone la form.
            For Punt = 1 To 20
                ' All 20 slots are reset, not just the used ones, because the lots form receives
                ' every slot.
                Dati(Punt) = New DatiLotto("", "")
            Next Punt
            Dati(1) = New DatiLotto("a", "")

            ' For a new parcel the global reduction, advance, difficulty and urgency settings are
            ' cleared as well.
            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0
        Else
            ' A failed reload aborts input before any form is shown.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If
        End If

        ' The header form edits the four arrays in place; False means the user left it.
        If Not InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        ' GEO_ONORARIO non distingue le percentuali di progettazione e direzione: la tipologia
        ' SCISSA non si offre.
        If ScegliTipologia(Tipologia, True, True, True, False) Then
            Interrotto = True : Exit Sub
        End If

        Dim frmLotti As New PIA_5_P_GEO
        ' The form receives the current lot count and all 20 slots; only the first NumeroLotti are
        ' copied back afterwards.
        frmLotti.NumeroLotti = nLotti
        For Punt = 1 To 20
            frmLotti(Punt) = Dati(Punt)
        Next Punt
        frmLotti.CostoProve.Valore = CostoProve
        frmLotti.ShowDialog()
        If frmLotti.Abbandona Then
            frmLotti.Dispose() : Interrotto = True : Exit Sub
        End If
        ' Slots above the new count keep their earlier content; nothing beyond nLotti is written
        ' to the file or read back.
        nLotti = frmLotti.NumeroLotti
        For Punt = 1 To nLotti
            Dati(Punt) = CType(frmLotti(Punt), DatiLotto)
        Next Punt
        CostoProve = frmLotti.CostoProve.Valore
        frmLotti.Dispose()
        ' Il tipo di perizia è quello dei criteri correnti.
        Perizia = gcpPerizie

        Try
            ' On success the header writer leaves IndiceFileDati open for the fields written
            ' below.
            If Not ScriveDatiIntestazione(IndiceFileDati, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(IndiceFileDati)
                Interrotto = True : Exit Sub
            End If
            WriteLine(IndiceFileDati, Tipologia)
            WriteLine(IndiceFileDati, nLotti)
            For Punt = 1 To nLotti
                With Dati(Punt)
                    ' Each lot goes on one line as eleven comma-separated fields.
                    ' LeggeDatiParcella reads them back one by one in this same order.
                    WriteLine(IndiceFileDati, .Classe, .Tariffa, .N1, .N2, .N3, .N4, .N5, .S1, .S2, .S3, .S4)
                End With
            Next Punt
            WriteLine(IndiceFileDati, CostoProve)
            WriteLine(IndiceFileDati, Perizia)
            FileClose(IndiceFileDati)
        Catch ex As Exception
            ' Any write error closes the file, reports it and marks input as interrupted;
            ' FileTemporaneo is left unchanged.
            FileClose(IndiceFileDati)
            ErroreIO(6, "", ex.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Set only after the whole file has been written, so an interrupted input never reports a
        ' temporary file name.
        FileTemporaneo = gsCartellaPia & "$tempPIA"
    End Sub

    ''' <summary>
    ''' Reads the saved parcel, prints the fee report and returns the totals. CalcoloEseguito turns
    ''' False when reading, header printing or conclusion printing fails, when the fee comes out
    ''' zero, or when an exception occurs. On those paths OnorarioParcella and
    ''' CompensiAccessoriParcella may be left unassigned. Amounts flow as follows: lots are summed
    ''' per class, per-class references drive each phase, and phase subtotals feed the final total.
    ''' </summary>
    Public Sub GEO_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0,
        Optional ByRef CalcoloEseguito As Boolean = True)

        Dim CompensiUnificati As Boolean
        Dim CAPro As Double, CAPer As Double, CADir As Double, ItemProve As Double
        Dim OnorarioDir As Boolean, OnorarioPer As Boolean, OnorarioRic As Boolean, PrestitoPar As Boolean
        Dim nParagrafo As Integer, nSubParagrafo As Integer
        Dim ImportoTotProve As Double, OnorarioDirProParziale As Double, OnorarioPerParziale As Double, OnorarioProParziale As Double
        Dim ImportoDir As Double, ImporRealeLav As Double, ItemCA As Double
        Dim ImportoMaggiorazDirParzialePerNP As Double, OnorarioPro As Double, TotOnorarioPer As Double
        Dim ImportoMaggiorazDirParziale As Double, TotOnorarioDir As Double, ImportoDirClasseProgetto As Double
        Dim TotOnorarioRealeDir As Double, OnorarioDirLotto As Double
        Dim i As Integer
        Dim TargaTariffa(5) As String
        Dim IncaricoParziale As Boolean
        Dim iLotto As Integer, p As Integer, ic As Integer

        'Servono per marcare e sapere se una classe è soggetta ad onorario nelle varie fasi
        Dim DirSegnale() As Boolean, PerSegnale() As Boolean, TarSegnale() As Boolean
        Dim ClasseSoloProve() As Boolean, PrestitoParziale() As Boolean
        Dim IndiceFileTargheTariffe As Integer
        Dim StringaColonnaOriginale() As String
        Dim QuantiLotti() As Integer
        Dim TariffaDir() As String, TariffaxDir() As String
        Dim N5_Per() As Double, N4_Dir() As Double, N1_Pro() As Double, OnorarioDirPro() As Double
        Dim ClassexImporto() As Double, N2_Per() As Double, ClassexImportoDirPro() As Double, N3_Per() As Double
        Dim TotOnorarioDirPro As Double, TotOnorarioDirPer As Double
        Dim cString As String
        Dim ImpEspropri As Double, OnorarioRic_Spese As Double, OnorarioPerClasse As Double
        Dim OnorarioOriginale As Double, OnorarioVariato As Double, ImpDifficolta As Double
        Dim OnorarioRealeDirClasse As Double, OnorarioDirClasse As Double, OnorarioDirClasseProgetto As Double
        Dim OnorarioDirProLotto As Double, ImportoMaggiorazione As Double
        Dim ImportoProve As Double

        Try
            'Apre il file delle descrizioni delle targhe delle tariffe
            IndiceFileTargheTariffe = FreeFile()
            Try
                ' CFGEO.PIA holds five pairs of records, a tariff title followed by a note. Only
                ' the titles are kept in TargaTariffa(1) to (5); index 0 stays empty.
                FileOpen(IndiceFileTargheTariffe, gsCartellaPia & "CFGEO.PIA", OpenMode.Input)

                For ic = 1 To 5
                    ' The next Input passes a non-variable argument, so the note field is read and
                    ' thrown away.
                    Input(IndiceFileTargheTariffe, TargaTariffa(ic))
                    'Salta le note
                    Input(IndiceFileTargheTariffe, CStr(Nothing))
                Next ic
                FileClose(IndiceFileTargheTariffe)
            Catch ex As Exception
                ' Without the tariff titles no report is produced; the routine leaves before
                ' reading the parcel.
                FileClose(IndiceFileTargheTariffe)
                ErroreIO(2, "CFGEO.PIA", ex.Message)
                Exit Sub
            End Try

            'Legge i dati della parcella
            If (Not LeggeDatiParcella()) Then
                ' Read failures have already been reported inside LeggeDatiParcella.
                CalcoloEseguito = False
                Exit Sub
            End If

            'La tabella dei dati di base per il calcolo dell'onorario. Servono due indici:
            'iLotto, per la matrice dei dati letti da file e i, indice delle classi
            p = ContaLeClassi(nLotti, Dati)

            ' Per-class arrays are sized 0 to p. Classes use indices 1 to p, and index 0 stays
            ' unused.
            ReDim StringaColonnaOriginale(p)
            ReDim QuantiLotti(p)
            ReDim N1_Pro(p)
            ReDim N2_Per(p)
            ReDim N3_Per(p)
            ReDim N4_Dir(p)
            ReDim N5_Per(p)
            ReDim ClassexImportoDirPro(p)
            ReDim ClassexImporto(p)
            ReDim OnorarioDirPro(p)
            ReDim TarSegnale(p)
            ReDim PerSegnale(p)
            ReDim DirSegnale(p)
            ReDim TariffaxDir(p)
            ReDim TariffaDir(p)
            ReDim PrestitoParziale(p)
            ReDim ClasseSoloProve(p)

            i = 0
            ' i advances each time a lot's class differs from the previous lot's, so one class
            ' spans consecutive lots only. For lots a, a, b this gives i = 1, 1, 2 and QuantiLotti
            ' = 2, 1. For a, b, a it gives three classes, the second "a" counting as a new one.
            For iLotto = 1 To nLotti
                If (Dati(iLotto).Classe <> Dati(iLotto - 1).Classe) Then i = i + 1
                QuantiLotti(i) += 1
                If QuantiLotti(i) = 1 Then
                    ' TariffaxDir keeps S1 of the first lot in the class. Later, only classes
                    ' whose value is nonzero contribute to ImporRealeLav.
                    TariffaxDir(i) = Dati(iLotto).S1
                End If
                ' TariffaDir is overwritten for every lot, so it ends up holding S4 of the class's
                ' last lot.
                TariffaDir(i) = Dati(iLotto).S4

                N1_Pro(i) += Dati(iLotto).N1
                N4_Dir(i) += Dati(iLotto).N4

                ' With perizia A, variant amounts N2, N3 and N5 are summed per class and the
                ' project-based direction reference stays 0.
                If (Perizia = "A"c) Then
                    N2_Per(i) += Dati(iLotto).N2
                    N3_Per(i) += Dati(iLotto).N3
                    N5_Per(i) += Dati(iLotto).N5
                    ClassexImportoDirPro(i) = 0
                Else
                    ' With any other perizia, the per-class variant sums stay zero. The direction
                    ' reference takes N3 + N2 - N5 of the last lot in the class with a nonzero N3;
                    ' it is overwritten, not summed.
                    N2_Per(i) = 0
                    N3_Per(i) = 0
                    If (Dati(iLotto).N3 <> 0) Then
                        ClassexImportoDirPro(i) = Dati(iLotto).N3 + Dati(iLotto).N2 - Dati(iLotto).N5
                    End If
                End If

                StringaColonnaOriginale(i) = Dati(iLotto).Classe

                ' Each phase flag turns on when at least one lot qualifies. The per-class marks
                ' then decide which classes that phase prints.
                If (Val(Dati(iLotto).S1) > 0) Then
                    OnorarioRic = True
                    TarSegnale(i) = True
                End If

                If (Dati(iLotto).N2 + Dati(iLotto).N3 > 0) Then
                    OnorarioPer = True
                    PerSegnale(i) = True
                End If

                If (Val(Dati(iLotto).S4) > 0) Then
                    OnorarioDir = True
                    DirSegnale(i) = True
                End If
            Next iLotto

            'Determina il riferimento per il calcolo onorario della direzione lavori
            For i = 1 To p
                ' ClassexImporto is the class's summed N1 design amount.
                ClassexImporto(i) = N1_Pro(i)
                Select Case Tipologia
                Case "NORMALE"
                    If (Perizia = "A"c) Then
                        ' Example: N1 = 100000, N2 = 20000, N5 = 5000, N4 = 110000 gives
                        ' max(115000, 110000) = 115000 as the direction reference.
                        OnorarioDirPro(i) = System.Math.Max(ClassexImporto(i) + N2_Per(i) - N5_Per(i), N4_Dir(i))
                    Else
                        If ClassexImportoDirPro(i) <> 0 Then
                            OnorarioDirPro(i) = ClassexImportoDirPro(i)
                        Else
                            OnorarioDirPro(i) = System.Math.Max(ClassexImporto(i), N4_Dir(i))
                        End If
                    End If
                Case Else
                    ' Any other tipologia bases direction only on the class's own N4 amounts.
                    OnorarioDirPro(i) = N4_Dir(i)
                End Select
            Next i

            For i = 1 To p
                ' Only classes whose first lot has a nonzero S1 value count toward the real work
                ' amount used for design accessory compensation.
                If Val(TariffaxDir(i)) <> 0 Then
                    ImporRealeLav += ClassexImporto(i)
                End If
            Next i

            For i = 1 To p
                ImportoDir += OnorarioDirPro(i)
            Next i

            ' For NORMALE, the summed direction reference is raised to the overall
            ' project-plus-variant total when that is larger, so the class-by-class maxima never
            ' undercut the whole.
            If Tipologia = "NORMALE" Then
                If (Perizia = "A"c) Then
                    TotOnorarioDirPro = ImporRealeLav
                    For i = 1 To p
                        TotOnorarioDirPro += N2_Per(i) - N5_Per(i)
                    Next i
                    ImportoDir = System.Math.Max(ImportoDir, TotOnorarioDirPro)
                Else
                    ' Classes without a project-based reference contribute their design amount;
                    ' the others contribute that reference.
                    TotOnorarioDirPer = 0
                    For i = 1 To p
                        If ClassexImportoDirPro(i) = 0 Then
                            TotOnorarioDirPer += ClassexImporto(i)
                        Else
                            TotOnorarioDirPer += ClassexImportoDirPro(i)
                        End If
                    Next i
                    ImportoDir = System.Math.Max(ImportoDir, TotOnorarioDirPer)
                End If
            End If

            'Determina se i compensi accessori vanno calcolati in un'unica soluzione
            If ImporRealeLav = 0 OrElse ImportoDir = 0 OrElse ImporRealeLav = ImportoDir Then
                ' Example: ImporRealeLav = 200000 and ImportoDir = 200000 give a single accessory
                ' calculation at the end. With 200000 and 230000, each phase prints its own
                ' accessory compensation.
                CompensiUnificati = True
            End If

            ' PrestitoPar is not assigned anywhere else in this routine, so only this call can
            ' make it True. It picks whether the partial-assignment increase is applied per class
            ' or once on the phase total.
            IncaricoParziale = DesideriIncaricoParziale(StringaColonnaOriginale, TariffaxDir, TariffaDir,
                PrestitoParziale, ClasseSoloProve, PrestitoPar)

            'Finalmente iniziamo a stampare
            If (Not gbMultiPrestazione AndAlso Not StampaIntestazione(Committente, Lavoro, Documentazione, Note,
                Tipologia, False, False, 0)) Then

                ' In multi-service mode the header belongs to the caller and is not printed here.
                CalcoloEseguito = False
                Exit Sub
            End If

            'Stampa subito il riassunto delle classi e le tipologie degli onorari
            StampaDatiClassi(StringaColonnaOriginale, N1_Pro, N2_Per, N3_Per, N4_Dir, N5_Per, Perizia,
                ClassexImportoDirPro, Tipologia, Nothing, Nothing, False, Nothing)

            ' Builds one combined text describing the partial services of every lot, across all
            ' four service codes, and prints it once.
            If (gcsPrestazioniParziali) Then
                cString = ""
                For iLotto = 1 To nLotti
                    cString &= StringaDellePrestazioniParziali(Dati(iLotto).S1, "") &
                    StringaDellePrestazioniParziali(Dati(iLotto).S2, "") &
                    StringaDellePrestazioniParziali(Dati(iLotto).S3, "") &
                    StringaDellePrestazioniParziali(Dati(iLotto).S4, "")
                Next iLotto

                StampaPrestazioni(cString, "")
            End If

            StampaIntestazioneOnorari("", "")

            ' Design phase. Its paragraph number depends on how many earlier phases were printed.
            If (OnorarioRic) Then

                'Determina l'onorario per le classi assegnate ai progettisti
                nParagrafo += 1
                nSubParagrafo = 0
                ' iLotto walks Dati in step with the classes. Every class either consumes or skips
                ' exactly QuantiLotti(i) lots, which keeps the lot index aligned with its class.
                iLotto = 0

                Stampa_RigheVuote(giFileOutput, 1)

                Stampa_Paragrafo(giFileOutput, 0, Format(nParagrafo, "# - ") & "ONORARIO FASE PROGETTUALE", True)

                For i = 1 To p
                    OnorarioRic_Spese = 0

                    If (TarSegnale(i) = True) Then
                        nSubParagrafo += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(nSubParagrafo, "# -") & " CLASSE GEOTECNICA  : " &
                            StringaColonnaOriginale(i), True)

                        For ic = 1 To QuantiLotti(i)
                            iLotto += 1
                            ' A lot counts only if it has a design amount and its S1 services
                            ' yield a nonzero rate for this class.
                            If (Dati(iLotto).N1 <> 0) Then
                                If AliquotaDellePrestazioniSvolte(StringaColonnaOriginale(i),
                                    "PROGETTAZIONE", Dati(iLotto).S1, Nothing, 0) <> 0 Then

                                    ' The tariff value is converted to Short and used as an index
                                    ' into TargaTariffa, so it must lie between 0 and 5. Any other
                                    ' value raises an exception, which is caught by the outer
                                    ' handler.
                                    Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(TargaTariffa(CType(Dati(iLotto).Tariffa,
                                        Short))), True)

                                    ' Each lot is priced against the class's total design amount
                                    ' ClassexImporto(i), not its own N1, which is passed
                                    ' separately.
                                    OnorarioRic_Spese += OnorarioDelLotto_PRO(StringaColonnaOriginale(i), Dati(iLotto).Tariffa,
                                        ClassexImporto(i), Dati(iLotto).S1, Dati(iLotto).N1, 1)
                                End If
                            End If
                        Next ic

                    Else
                        OnorarioRic_Spese += 0 'Onorario lotto
                        ' Unmarked classes still advance iLotto past their lots.
                        iLotto += QuantiLotti(i)
                    End If
                    OnorarioPro += OnorarioRic_Spese
                    ' Per-class increase: each class's design fee is passed to ScriveONORARIO, and
                    ' the amount it returns is accumulated.
                    If (IncaricoParziale AndAlso Not PrestitoPar) Then
                        Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)

                        ImportoMaggiorazDirParzialePerNP += ScriveONORARIO(11, "", 25, 102, OnorarioRic_Spese, -2, 0, 0, 0, 0, 0, 0,
                            False, False, Nothing, True)
                    End If
                Next i

                If IncaricoParziale Then
                    ' Single increase computed on the whole design fee instead of per class.
                    If PrestitoPar Then
                        nSubParagrafo += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(nSubParagrafo, "# -") & "MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        ImportoMaggiorazDirParzialePerNP += ScriveONORARIO(11, "", 25, 102, OnorarioPro, -2, 0, 0, 0, 0, 0, 0,
                            False, False, Nothing, True)
                    End If
                End If

                ' The urgency surcharge is computed on the design fee including any
                ' partial-assignment increase.
                ImpEspropri = OnorarioPerSpecialeUrgenza(nSubParagrafo, OnorarioPro + ImportoMaggiorazDirParzialePerNP, True, False, False, 0)

                ' Separate accessory compensation uses the real work amount as its base. With
                ' unified compensation the phase amount is only added to ItemCA, with or without
                ' the increase according to gccIncaricoParzialeConCA.
                If (CompensiUnificati = False) Then
                    CAPro = StampaCompensiAccessori(nSubParagrafo, 5, ImporRealeLav, OnorarioPro + ImpEspropri,
                        ImportoMaggiorazDirParzialePerNP, 0, False, False, 0)
                Else
                    If gccIncaricoParzialeConCA = "SI" Then
                        ItemCA = OnorarioPro + ImpEspropri + ImportoMaggiorazDirParzialePerNP
                    Else
                        ItemCA = OnorarioPro + ImpEspropri
                    End If
                End If

                ' CAPro stays 0 when compensation is unified, so the subtotal then holds only
                ' fees, increase and surcharge.
                OnorarioProParziale = OnorarioPro + ImportoMaggiorazDirParzialePerNP + ImpEspropri + CAPro

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Fase Progettuale", OnorarioProParziale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If ' C'è il progetto

            'Determina l'onorario per le classi assegnate ai periti
            If OnorarioPer Then
                nParagrafo += 1
                nSubParagrafo = 0
                ' Same lot walk as in the design phase, restarted from the first lot.
                iLotto = 0

                Stampa_RigheVuote(giFileOutput, 1)

                Stampa_Paragrafo(giFileOutput, 0, Format(nParagrafo, "# - ") & "ONORARIO PER PERIZIE DI VARIANTE", True)

                For i = 1 To p
                    OnorarioPerClasse = 0
                    If (PerSegnale(i) = True) Then
                        nSubParagrafo += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(nSubParagrafo, "# -") & " CLASSE GEOTECNICA : " & StringaColonnaOriginale(i), True)
                        For ic = 1 To QuantiLotti(i)
                            iLotto += 1
                            ' Only lots with a supplementary or varied amount are printed and
                            ' priced.
                            If (Dati(iLotto).N2 + Dati(iLotto).N3 <> 0) Then
                                Stampa_Paragrafo(giFileOutput, 9, "Tariffa " & Trim(TargaTariffa(CType(Dati(iLotto).Tariffa, Short))), True)
                                Select Case Perizia
                                Case "A"c
                                    'Lavori suppletivi
                                    If (Dati(iLotto).N2 <> 0) Then
                                        ScriveIMPORTO(9, "Lavori suppletivi", Dati(iLotto).N2, 40, False, True)
                                    End If
                                    'Lavori variati
                                    If (Dati(iLotto).N3 <> 0) Then
                                        ScriveIMPORTO(9, "Lavori variati", Dati(iLotto).N3, 40, False, True)
                                    End If
                                    'Lavori soppressi
                                    If (Dati(iLotto).N5 <> 0) Then
                                        ScriveIMPORTO(9, "Lavori soppressi", Dati(iLotto).N5, 40, False, True)
                                    End If
                                    ' With perizia A the fee is computed on supplementary plus
                                    ' varied work; the separate amounts and services go along for
                                    ' the rates.
                                    OnorarioPerClasse += OnorarioDelLotto_PER(StringaColonnaOriginale(i), Dati(iLotto).Tariffa, Dati(iLotto).N2 + Dati(iLotto).N3,
                                        Dati(iLotto).S2, Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).N3)
                                Case "B"c
                                    If (Dati(iLotto).N3 <> 0) Then
                                        'Lavori originali
                                        ScriveIMPORTO(9, "Lavori prog. originario", Dati(iLotto).N3, 40, False, True)
                                    End If
                                    If (Dati(iLotto).N2 <> 0) Then
                                        'Solo la colonna dell'aumento
                                        ScriveIMPORTO(9, "Lavori colonna +", Dati(iLotto).N2, 40, False, True)
                                    End If
                                    If (Dati(iLotto).N5 <> 0) Then
                                        'Solo la colonna delle diminuzioni o detrazioni
                                        ScriveIMPORTO(9, "Lavori colonna -", Dati(iLotto).N5, 40, False, True)
                                    End If
                                    'Lavori originali
                                    OnorarioOriginale = OnorarioDelLotto_PRO(StringaColonnaOriginale(i), Dati(iLotto).Tariffa, Dati(iLotto).N3,
                                        Dati(iLotto).S2, Dati(iLotto).N3, 2)

                                    'Lavori originali + differenza in aumento
                                    OnorarioVariato = OnorarioDelLotto_PRO(StringaColonnaOriginale(i), Dati(iLotto).Tariffa, Dati(iLotto).N3 + Dati(iLotto).N2,
                                        Dati(iLotto).S2, Dati(iLotto).N3 + Dati(iLotto).N2, 3)
                                    Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO di Perizia relativo alla Classe:", False)
                                    ' Example: an original fee of 8000 and a variant fee of 9500
                                    ' add 1500 to the class. If the variant fee is not higher, the
                                    ' line prints 0 and nothing is added.
                                    If OnorarioVariato - OnorarioOriginale > 0 Then
                                        ScriveONORARIO(11, OnorarioVariato.ToString("N") & " - " & OnorarioOriginale.ToString("N") & " = ",
                                            OnorarioVariato - OnorarioOriginale, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                        OnorarioPerClasse += OnorarioVariato - OnorarioOriginale
                                    Else
                                        ScriveONORARIO(11, OnorarioVariato.ToString("N") & " - " & OnorarioOriginale.ToString("N") & " = ",
                                            0, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                    End If
                                End Select
                            End If
                        Next ic
                    Else
                        OnorarioPerClasse += 0 'Onorario lotto
                        iLotto += QuantiLotti(i)
                    End If
                    ' TotOnorarioPer sums all classes and becomes the phase fee.
                    TotOnorarioPer += OnorarioPerClasse
                Next i

                If (CompensiUnificati = False) Then
                    ' The appraisal accessory compensation uses the direction reference ImportoDir
                    ' as its base.
                    CAPer = StampaCompensiAccessori(nSubParagrafo, 5, ImportoDir, TotOnorarioPer, 0, 0, False, False, 0)
                Else
                    ItemCA += TotOnorarioPer
                End If
                OnorarioPerParziale = TotOnorarioPer + CAPer

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Perizie ", OnorarioPerParziale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

            End If

            ' Works-direction phase; it uses the per-class references from OnorarioDirPro.
            If OnorarioDir Then
                nParagrafo += 1
                nSubParagrafo = 0
                iLotto = 0

                Stampa_RigheVuote(giFileOutput, 1)

                Stampa_Paragrafo(giFileOutput, 0, Format(nParagrafo, "# - ") & "ONORARIO FASE DIREZIONE LAVORI", True)

                For i = 1 To p

                    OnorarioDirClasse = 0
                    ' Reset per class: it is passed into both direction pricing calls for every
                    ' lot of the class.
                    OnorarioRealeDirClasse = 0
                    OnorarioDirClasseProgetto = 0

                    If (DirSegnale(i) = True) Then
                        nSubParagrafo += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(nSubParagrafo, "# -") & " CLASSE GEOTECNICA  : " & StringaColonnaOriginale(i), True)
                        For ic = 1 To QuantiLotti(i)
                            ImportoMaggiorazione = 0
                            OnorarioDirProLotto = 0
                            OnorarioDirLotto = 0
                            iLotto += 1
                            ' A lot counts only if it has a direction amount and its S4 services
                            ' yield a nonzero execution rate.
                            If (Dati(iLotto).N4 <> 0) Then
                                If AliquotaDellePrestazioniSvolte(StringaColonnaOriginale(i),
                                    "ESECUZIONE", Dati(iLotto).S4, Nothing, 0) <> 0 Then

                                    Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(TargaTariffa(CType(Dati(iLotto).Tariffa,
                                        Short))), True)

                                    ' Minimum direction fee for the lot, priced on the class
                                    ' reference OnorarioDirPro(i).
                                    OnorarioDirLotto = OnorarioDelLotto_DIR(StringaColonnaOriginale(i),
                                        Dati(iLotto).Tariffa, OnorarioDirPro(i), Dati(iLotto).S4,
                                        Dati(iLotto).N4, OnorarioRealeDirClasse, ImportoMaggiorazione)

                                    ' Project-based fee for the same lot. It receives the class
                                    ' running amount minus this lot's N4, plus the class's design
                                    ' amount.
                                    OnorarioDirProLotto = OnorarioDelLotto_DIRPRO(StringaColonnaOriginale(i), Dati(iLotto).Tariffa,
                                        OnorarioDirPro(i), Dati(iLotto).S4, Dati(iLotto).N4, OnorarioRealeDirClasse - Dati(iLotto).N4,
                                        ClassexImporto(i))
                                End If
                            End If
                            ' ImportoMaggiorazione is zeroed before each lot and added to
                            ' TotOnorarioRealeDir, which is the base for the particular-difficulty
                            ' surcharge.
                            OnorarioDirClasse += OnorarioDirLotto   'Onorario Diretto Minimo
                            TotOnorarioRealeDir += ImportoMaggiorazione '  Onorario Diretto Reale
                            OnorarioDirClasseProgetto += OnorarioDirProLotto
                        Next ic
                    Else
                        OnorarioDirClasse += 0
                        TotOnorarioRealeDir += 0
                        OnorarioDirClasseProgetto += 0

                        iLotto += QuantiLotti(i)
                    End If
                    TotOnorarioDir += OnorarioDirClasse
                    ' Running total over all classes.
                    ImportoDirClasseProgetto += OnorarioDirClasseProgetto
                    If (IncaricoParziale AndAlso Not PrestitoPar) Then
                        Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        ' The works-not-designed note appears only when the project-based and
                        ' direct class fees differ by more than 0.1.
                        If OnorarioDirClasseProgetto <> 0 AndAlso Math.Abs(OnorarioDirClasse - OnorarioDirClasseProgetto) > 0.1 Then
                            Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & OnorarioDirClasseProgetto.ToString("N"), False)
                        End If

                        ImportoMaggiorazDirParziale += ScriveONORARIO(11, "", 25, 102, OnorarioDirClasseProgetto, -2, 0, 0, 0, 0, 0, 0,
                            False, False, Nothing, True)
                    End If
                Next i

                If IncaricoParziale Then
                    If PrestitoPar Then
                        nSubParagrafo += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(nSubParagrafo, "# -") & "MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        If ImportoDirClasseProgetto <> 0 AndAlso Math.Abs(TotOnorarioDir - ImportoDirClasseProgetto) > 0.1 Then
                            Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & ImportoDirClasseProgetto.ToString("N"), False)
                        End If

                        ' Plain assignment is enough: with PrestitoPar the per-class branch above
                        ' never ran, so this variable still held zero.
                        ImportoMaggiorazDirParziale = ScriveONORARIO(11, "", 25, 102, ImportoDirClasseProgetto, -2, 0, 0, 0, 0, 0, 0,
                            False, False, Nothing, True)
                    End If
                End If

                'Difficoltà particolare
                ImpDifficolta = OnorarioPerParticolareDifficoltà(nSubParagrafo, TotOnorarioRealeDir, True, False, False)

                ' As in the design phase, separate compensation is printed here. Otherwise the
                ' fees, the difficulty surcharge and, depending on gccIncaricoParzialeConCA, the
                ' increase are added to ItemCA.
                If (CompensiUnificati = False) Then
                    CADir = StampaCompensiAccessori(nSubParagrafo, 5, ImportoDir, TotOnorarioDir + ImpDifficolta,
                        ImportoMaggiorazDirParziale, 0, False, False, 0)
                Else
                    If gccIncaricoParzialeConCA = "SI" Then
                        ItemCA += TotOnorarioDir + ImpDifficolta + ImportoMaggiorazDirParziale
                    Else
                        ItemCA += TotOnorarioDir + ImpDifficolta
                    End If
                End If
                ' CADir is 0 under unified compensation, so the subtotal then excludes accessory
                ' compensation.
                OnorarioDirProParziale = TotOnorarioDir + ImportoMaggiorazDirParziale + ImpDifficolta + CADir

                TracciaLinea(-1, -1)

                ScriveONORARIO(-1, "Onorario Fase Direzione Lavori", OnorarioDirProParziale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            'Altri compensi
            If CostoProve <> 0 Then
                Dim DaConTitoloRiscosso As Boolean
                Dim TestoAltriCompensi As String, ParRientri As Integer
                Dim Indentazione As String

                ' Scrive l'ultima parte riepilogativa sugli altri compensi
                DaConTitoloRiscosso = True
                ' Test costs get their own numbered paragraph after the phase paragraphs.
                nParagrafo += 1

                Stampa_Paragrafo(giFileOutput, 1, Format(nParagrafo, "# -") & " ALTRI COMPENSI", True)

                '1) accessori all'onorario
                TestoAltriCompensi = "Per tenuta rapporti contabili ed amministrativi con ditte e laboratori di prove "
                TestoAltriCompensi &= "geotecniche per un costo complessivo di "

                ParRientri = 0

                ' RTF indents in twips: with ParRientri = 0 this gives \li460\ri1900; a value of 1
                ' would give \li553\ri1807.
                Indentazione = "\li" & (460 + ParRientri * 93).ToString() & "\ri" & (1900 - ParRientri * 93).ToString()

                PrintLine(giFileOutput, "\li0\ri0\ql") ' Nullifica lo scorso indentro

                PrintLine(giFileOutput, Indentazione & "\ql")
                Stampa_Paragrafo(giFileOutput, 0, TestoAltriCompensi & "\b " & sTronca(CostoProve, -2) & " €\b0 ", False)
                PrintLine(giFileOutput, "\li0\ri0\ql") ' Nullifica l'indentro

                ' The flag passed to ScriveONORARIO stays True only under unified compensation.
                If CompensiUnificati = False Then
                    DaConTitoloRiscosso = False
                End If

                ' ImportoProve is the amount returned by ScriveONORARIO for CostoProve, not
                ' CostoProve itself.
                ImportoProve = ScriveONORARIO(5, "", 10, 102, CostoProve, -2, 0, 0, 0, 0, 0, 0, DaConTitoloRiscosso, False, Nothing, True)

                ' Test amounts take accessory compensation only when gccProveGEOConCA is set.
                ' Unified compensation adds them to ItemCA; otherwise ItemProve is printed on the
                ' ImportoDir base.
                If gccProveGEOConCA = True Then
                    If CompensiUnificati = False Then
                        ItemProve = StampaCompensiAccessori(nSubParagrafo, 5, ImportoDir, ImportoProve, 0, 0, False, False, 0)
                    Else
                        ItemCA += ImportoProve
                    End If
                End If
                ImportoTotProve = ImportoProve + ItemProve

                ' The extra total line appears only when separate compensation on tests was
                ' printed.
                If ItemProve <> 0 Then
                    TracciaLinea(-1, -1)
                    ScriveONORARIO(-1, "Onorario aggiuntivo ", ImportoTotProve, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If

            End If


            '-----------------------------------
            ' Riporta in OnorarioParcella l'importo appena calcolato
            OnorarioParcella = OnorarioProParziale + OnorarioPerParziale + OnorarioDirProParziale + ImportoTotProve - (CAPro + CAPer + CADir)

            '-----------------------------------
            ' Senza onorario chiude regolarmente il file RTF e torna alla routine che ha invocato
            If (OnorarioParcella = 0) Then
                ' OnorarioParcella adds the three phase subtotals and the test total, then removes
                ' CAPro, CAPer and CADir. Per-phase accessory compensation is therefore not
                ' counted in the fee.
                PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If

            '-----------------------------------
            ' Riporta in CompensiAccessoriParcella l'importo dei compensi accessori
            If CompensiUnificati Then
                ' Unified compensation is printed once, on the larger of the real work amount and
                ' the direction reference, applied to everything gathered in ItemCA.
                CompensiAccessoriParcella = StampaCompensiAccessori(nParagrafo, 0, System.Math.Max(ImporRealeLav, ImportoDir), ItemCA,
                    0, 0, True, False, 0)
            Else
                ' Separate compensation returns the sum of the three phase amounts already
                ' printed.
                CompensiAccessoriParcella = CAPro + CAPer + CADir
            End If

            ' The conclusion is printed only when this service is not part of a multi-service
            ' note; a failure is reported as a calculation error.
            If (Not gbMultiPrestazione AndAlso Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0)) Then
                ErroreCALCOLO(4, "", "")
                CalcoloEseguito = False
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception during the calculation is reported as a calculation error and marks it
            ' as not executed; the RTF output is not finalized here.
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
            Exit Sub
        End Try
    End Sub


#End Region
End Module ' PIA_GEO
