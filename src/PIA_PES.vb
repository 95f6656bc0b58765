''' <summary>
''' Manages a fee of type PES: it collects the header and lots through dialogs, saves them as a
''' sequential text file, and later reloads them to compute and print the percentage fee. PES_DATi
''' either resets the module fields to defaults or fills them through LeggeDatiParcella, lets the
''' user edit them, and writes the header, the lot count and eleven values per lot in the same order
''' the reader consumes them. PES_ONORARIO reloads the fields and groups consecutive lots by class.
''' It prices each lot's three estimate amounts against the Table F rates obtained through
''' PercentualeDoppiaTabellaF, then prints totals, the extra amount, accessory compensation and the
''' conclusion. The module-level fields carry the data between these steps, and each entry point
''' refills them before use.
''' </summary>
Module PIA_PES
    ''' <summary>
    ''' Lots live in slots 1 to 20; slot 0 is never assigned in this module and only serves as the
    ''' predecessor that the first lot's class is compared with when PES_ONORARIO groups lots.
    ''' </summary>
    Private Dati(20) As DatiLotto
    Private TipologiaPrestazione As String
    ''' <summary>
    ''' Header text blocks, each an array of lines: filled by LeggeDatiIntestazione or reset to one
    ''' empty line, edited by InputDatiIntestazione and written back by ScriveDatiIntestazione.
    ''' </summary>
    Private Committente() As String
    Private Lavoro() As String
    Private Documentazione() As String
    Private Note() As String
    ''' <summary>
    ''' Number of lots in use; every loop over lots runs from slot 1 to nLotti, so a value above 20
    ''' makes the indexing fail.
    ''' </summary>
    Private nLotti As Integer

    ''' <summary>
    ''' Reloads the header, the lots and the complementary data into the module fields, returning
    ''' True only when all three parts were read; every early exit leaves the False set at the
    ''' start.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim giFileInput As Integer, Cont As Integer

        LeggeDatiParcella = False

        Try   'Lettura da disco dei dati della parcella ------------------
            ' 
            '    Protezione inseita contro eventuale lettura di un file 
            '    vuoto (o di un file non BT3) e riconosce la condizione
            '    di End of File sia con sia senza record di fine dati
            '
            If Not LeggeDatiIntestazione(giFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(giFileInput) : Exit Function
            End If
            'Leggi le classi attribuite alle categorie
            Input(giFileInput, nLotti)
            For Cont = 1 To nLotti
                Input(giFileInput, Dati(Cont).Tariffa)
                Input(giFileInput, Dati(Cont).Classe)
                Input(giFileInput, Dati(Cont).N1)
                Input(giFileInput, Dati(Cont).N2)
                Input(giFileInput, Dati(Cont).N3)
                Input(giFileInput, Dati(Cont).N4)
                Input(giFileInput, Dati(Cont).N5)
                Input(giFileInput, Dati(Cont).N6)
                Input(giFileInput, Dati(Cont).N7)
                Input(giFileInput, Dati(Cont).N8)
                Input(giFileInput, Dati(Cont).N9)
            Next

            ' Complementary data follow the lots; failing to read them makes the whole load fail
            ' even though the lots are already in the module fields.
            If Not LeggeDatiComplementari(giFileInput) Then
                FileClose(giFileInput) : Exit Function
            End If
            FileClose(giFileInput)

        Catch objError As Exception
            ' Any read or conversion error closes the file, reports error 3 on the fee data file
            ' and returns False; the module fields may already hold part of the new values.
            FileClose(giFileInput)
            Call ErroreIO(3, gsFileDatiParcella, objError.Message)
            Exit Function
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Collects header and lots through the dialogs and writes them to $tempPIA, in the order
    ''' LeggeDatiParcella reads them. Interrotto is set True on cancel or write failure.
    ''' </summary>
    Public Sub PES_DATi(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim NomeFileUsato As Integer
        Dim Cont As Integer

        ' The type code is stored in the header written below. Interrotto is only ever set True in
        ' this sub and never cleared, so the caller must start it at False.
        TipologiaPrestazione = "PES"

        ' A new fee starts from defaults for all 20 slots; otherwise the saved data is loaded
        ' first so the dialogs show it.
        If gNuovaParcella Then

            ' Each header block is reset to a single empty line, so none of the arrays is Nothing
            ' when passed to the header dialog.
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            ' The fee starts with no lots, yet all 20 slots get defaults so the lot dialog
            ' receives a defined value in every slot.
            nLotti = 0
            For Cont = 1 To 20
                ' Class 1 and the newest period of the form (5).
                Dati(Cont) = New DatiLotto("1", "5")
            Next

            ' The gct globals are reset as well, all to 0 or an empty string except
            ' gctApplicazioneRiduzione, which becomes 1.
            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            ' An existing fee is loaded first so the dialogs below edit the saved values; a failed
            ' load aborts before any dialog opens.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If

        End If

        'Rende visibili i dati correnti e ne permette la modifica
        If Not InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        'DATI DEI LOTTI
        Dim frmPIA_P_PES As New PIA_5_P_PES
        With frmPIA_P_PES

            .NumeroLotti = nLotti
            For Cont = 1 To 20
                frmPIA_P_PES(Cont) = Dati(Cont)
            Next

            .ShowDialog()

            ' Cancelling disposes the form and aborts before anything is written.
            If .Abbandona Then
                .Dispose() : Interrotto = True : Exit Sub
            End If

            ' Only the first NumeroLotti slots are copied back; higher slots keep their earlier
            ' contents, which are not written below.
            nLotti = .NumeroLotti
            For Cont = 1 To nLotti
                Dati(Cont) = frmPIA_P_PES(Cont)
            Next

        End With
        frmPIA_P_PES.Dispose()

        Try

            'Scrive il file dei DATI di INTESTAZIONE della PARCELLA
            If Not ScriveDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(NomeFileUsato)
                Interrotto = True : Exit Sub
            End If

            'Scrive il file dei DATI DI DETTAGLIO della PARCELLA
            WriteLine(NomeFileUsato, nLotti)
            For Cont = 1 To nLotti
                WriteLine(NomeFileUsato, Dati(Cont).Tariffa, Dati(Cont).Classe, _
                                         Dati(Cont).N1, Dati(Cont).N2, Dati(Cont).N3, _
                                         Dati(Cont).N4, Dati(Cont).N5, Dati(Cont).N6, _
                                         Dati(Cont).N7, Dati(Cont).N8, Dati(Cont).N9)
            Next

            FileClose(NomeFileUsato)

        Catch ey As Exception
            ' A write error closes the file, reports error 6 and aborts, leaving FileTemporaneo
            ' unchanged.
            FileClose(NomeFileUsato)
            ErroreIO(6, "", ey.Message)
            Interrotto = True : Exit Sub
        End Try

        ' The caller gets the path only after a complete write, built from gsCartellaPia and the
        ' fixed name $tempPIA.
        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

    ''' <summary>
    ''' Computes and prints the fee from the saved data, returning the fee and accessory
    ''' compensation through the ByRef arguments; CalcoloEseguito is only ever set False here, so
    ''' its incoming value stands on success.
    ''' </summary>
    Public Sub PES_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)

        Dim ImportoHaPercentuale1 As Boolean
        Dim ParagrafoParcella As Integer
        Dim NomiDM(5) As String
        Dim OnorarioSotto As Double, OnorarioFinale As Double, OnorarioSopra As Double
        Dim Cont1 As Integer, Cont2 As Integer
        Dim OnorarioPrestazioniProfessionali As Double
        Dim ContATT As Integer, IdClasse As Integer
        Dim OnorarioLotto As Double, NumeroRighe As Integer
        Dim CorrispettivoProgetto As Double
        Dim SommaImporti As Double, ImportoI As Double, ImportoF As Double
        Dim Percentuale1 As Double, Percentuale2 As Double, ImportoSeparatore As Double
        Dim ImportoBase As Double
        Dim ClassiDistinte() As String
        Dim GruppoArray() As Integer, CorrispettivoArray() As Double
        Dim TotaleGruppoArray() As Double, Totale As Double
        Dim CorrispettivoClasseArray() As Double
        Dim DiSeguitoStringaClasse As String
        Dim Contatore As Integer

        ParagrafoParcella = 0

        Try

            ' Labels for Tariffa codes 1 to 5, printed in each lot heading; when a heading is
            ' printed, a Tariffa that is not numeric or lies outside 0 to 5 throws and ends in the
            ' Catch with error 2.
            NomiDM(1) = "D.M. 25-febbraio-1965"
            NomiDM(2) = "D.M. 18-novembre-1971"
            NomiDM(3) = "D.M. 13-aprile-1976"
            NomiDM(4) = "D.M. 29-giugno-1981"
            NomiDM(5) = "D.M. 11-giugno-1987"
            ' The data are reloaded here through LeggeDatiParcella rather than taken from whatever
            ' the module fields held; a failed load ends with CalcoloEseguito False before
            ' anything is printed by this sub.
            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' SSGEPSN/RFPSN individua le classi e crea un array contente le classi senza duplicazione e  
            ' NumeroRighe = numero di classi differenti
            'ClassiDistinte() = array che contiene le varie classi senza duplicazione
            'GruppoArray() = array che contiene il numero di variabili di ogni classe 
            ' GruppoArray(1)=2, vuol dire 2 variabili per la classe ClassiDistinte(1) ('E.20')
            'CorrispettivoArray() = array che contiene la somma dei corrispettivi delle prestazioni di ogni classe
            ' la somma delle prime tre colonne (non la 4°)
            NumeroRighe = ContaLeClassi(nLotti, Dati)
            ' The arrays are sized from ContaLeClassi's count, while the loop below indexes them
            ' with its own run counter, so the two counts must agree.
            ReDim ClassiDistinte(NumeroRighe)
            ReDim GruppoArray(NumeroRighe)
            ReDim CorrispettivoArray(NumeroRighe)
            ReDim TotaleGruppoArray(NumeroRighe)
            ReDim CorrispettivoClasseArray(NumeroRighe)
            Contatore = 0
            'mi prendo le prime ClassiDistinte() e contemporaneamente mi vado 
            'a contare il numero di variabili di ogni classe
            For IdClasse = 1 To nLotti
                If Dati(IdClasse).Classe <> Dati(IdClasse - 1).Classe Then
                    Contatore += 1
                End If
                GruppoArray(Contatore) += 1
                ' Only the three estimate amounts N1 to N3 are summed; N4 to N9 are percentages
                ' and stay out of the class total.
                CorrispettivoArray(Contatore) += Dati(IdClasse).N1 + Dati(IdClasse).N2 + Dati(IdClasse).N3
                TotaleGruppoArray(Contatore) = 0
                ClassiDistinte(Contatore) = Dati(IdClasse).Classe
            Next IdClasse

            'Compone titolo della parcella e intestazioni della tabella riepilogativa --------------
            For Contatore = 1 To NumeroRighe
                CorrispettivoClasseArray(Contatore) = CorrispettivoArray(Contatore)
            Next

            ' CorrispettivoProgetto is the grand total of all estimate amounts, passed later to
            ' StampaCompensiAccessori.
            For Contatore = 1 To NumeroRighe
                CorrispettivoProgetto = CorrispettivoProgetto + CorrispettivoClasseArray(Contatore)
            Next

            ' The fee header is printed only when gbMultiPrestazione is not set.
            If Not gbMultiPrestazione Then
                If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) Then
                    CalcoloEseguito = False : Exit Sub
                End If
            End If
            '--********************************************
            'tracciamento delle colonne
            StampaDatiClassi(ClassiDistinte, CorrispettivoArray, Nothing, Nothing, TotaleGruppoArray, Nothing, "C"c, Nothing, "NORMALE", Nothing, Nothing, False, Nothing)

            'Inserimento nel paragrafo parcella dei compensi del DM Interno
            StampaIntestazioneOnorari("", "")

            'Analisi del primo dato obbligatorio del nuovo D.M. ---------------------------
            OnorarioPrestazioniProfessionali = 0
            ' Paragraphs are numbered from 1, so this heading reads 1 - ONORARIO A PERCENTUALE.
            ParagrafoParcella = ParagrafoParcella + 1
            Call Stampa_Paragrafo(giFileOutput, 1, Format(ParagrafoParcella, "# - ") & "ONORARIO A PERCENTUALE", True)
            ' Cont1 walks the lots in file order across all groups, so it stays in step with
            ' IdClasse only if the group sizes add up to nLotti in the same order.
            Cont1 = 0    'Indice di elencazione delle prestazioni
            ContATT = 0
            For IdClasse = 1 To NumeroRighe
                ' SommaImporti restarts for each class, so the Table F threshold applies to the
                ' amounts of one class cumulated across its lots.
                SommaImporti = 0
                For Cont2 = 1 To GruppoArray(IdClasse)
                    Cont1 = Cont1 + 1
                    OnorarioLotto = 0 : OnorarioSotto = 0 : OnorarioSopra = 0

                    ' The lot heading is printed only when the lot has at least one amount; a lot
                    ' with all three at zero still goes through the percentage lookup below.
                    If (Dati(Cont1).N1 <> 0 OrElse Dati(Cont1).N2 <> 0 OrElse Dati(Cont1).N3 <> 0) Then
                        DiSeguitoStringaClasse = Format(Cont1, "# -") + " Classe : " + Dati(Cont1).Classe
                        DiSeguitoStringaClasse = DiSeguitoStringaClasse & " (Tariffa " & NomiDM(CShort(Dati(Cont1).Tariffa)) & ")"
                        Call Stampa_Paragrafo(giFileOutput, 5, DiSeguitoStringaClasse, True)
                    End If

                    '-------------------------------------------------------------------------------
                    If Dati(Cont1).N1 <> 0 Then
                        Call ScriveIMPORTO(6, " - Importo con Stima Sommaria", Dati(Cont1).N1, 46, False, True)
                        If Dati(Cont1).N4 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 24 comma I      : " & Dati(Cont1).N4 & "%", False)
                        If Dati(Cont1).N7 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 26 commi I e II : " & Dati(Cont1).N7 & "%", False)
                    End If
                    If Dati(Cont1).N2 <> 0 Then
                        Call ScriveIMPORTO(6, " - Importo con Stima Particolareggiata", Dati(Cont1).N2, 46, False, True)
                        If Dati(Cont1).N5 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 24 comma I      : " & Dati(Cont1).N5 & "%", False)
                        If Dati(Cont1).N8 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 26 commi I e II : " & Dati(Cont1).N8 & "%", False)
                    End If
                    If Dati(Cont1).N3 <> 0 Then
                        Call ScriveIMPORTO(6, " - Importo con Stima Analitica", Dati(Cont1).N3, 46, False, True)
                        If Dati(Cont1).N6 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 24 comma I      : " & Dati(Cont1).N6 & "%", False)
                        If Dati(Cont1).N9 <> 0 Then Call Stampa_Paragrafo(giFileOutput, 9, "Magg. art. 26 commi I e II : " & Dati(Cont1).N9 & "%", False)
                    End If
                    ' The lookup uses the whole class total, not the lot's own amounts, together
                    ' with this lot's Tariffa; it returns whether two rates apply and, through
                    ' ByRef, the threshold ImportoBase and the rates Percentuale1 and
                    ' Percentuale2.
                    ImportoHaPercentuale1 = PercentualeDoppiaTabellaF(ClassiDistinte(IdClasse), Dati(Cont1).Tariffa, CorrispettivoClasseArray(IdClasse), ImportoBase, Percentuale1, Percentuale2)
                    ' With a single rate the percentages are printed here; with two rates they are
                    ' printed inside the branch below, so in either case they appear once before
                    ' the Onorario line.
                    If Not ImportoHaPercentuale1 Then Call StampaPercentuali(ImportoHaPercentuale1, Percentuale1, Percentuale2, ImportoBase, CorrispettivoClasseArray(IdClasse), 9, "di Tab. F")

                    '---------------------------------------------------------------------------
                    If Not ImportoHaPercentuale1 Then
                        Call Stampa_Paragrafo(giFileOutput, 9, "Onorario", True)
                        If Dati(Cont1).N3 <> 0 Then
                            ContATT = ContATT + 1
                            SommaImporti = SommaImporti + Dati(Cont1).N3
                            OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 2, 0, Percentuale1, 30, Dati(Cont1).N3, -2, 1 + Dati(Cont1).N6 / 100, -2, 1 + Dati(Cont1).N9 / 100, -2, False, False, Nothing, True)
                        End If
                        If Dati(Cont1).N2 <> 0 Then
                            ContATT = ContATT + 1
                            SommaImporti = SommaImporti + Dati(Cont1).N2
                            OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", Percentuale1, 30, Dati(Cont1).N2, -2, 1 + Dati(Cont1).N5 / 100, -2, 1 + Dati(Cont1).N8 / 100, -2, 0, 0, False, False, Nothing, True)
                        End If
                        If Dati(Cont1).N1 <> 0 Then
                            ContATT = ContATT + 1
                            SommaImporti = SommaImporti + Dati(Cont1).N1
                            OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 0.5, -2, Percentuale1, 30, Dati(Cont1).N1, -2, 1 + Dati(Cont1).N4 / 100, -2, 1 + Dati(Cont1).N7 / 100, -2, False, False, Nothing, True)
                        End If
                    ElseIf ImportoHaPercentuale1 = True Then

                        Call StampaPercentuali(ImportoHaPercentuale1, Percentuale1, Percentuale2, ImportoBase, CorrispettivoClasseArray(IdClasse), 9, "di Tab. F")
                        Call Stampa_Paragrafo(giFileOutput, 9, "Onorario", True)
                        If Dati(Cont1).N3 <> 0 Then
                            ' The split uses the running class sum: with ImportoBase 100,
                            ' SommaImporti 60 and N3 70, 40 is priced at Percentuale1 and the
                            ' remaining 30 at Percentuale2; a later amount of the class then sees
                            ' 130 and is priced wholly at Percentuale2.
                            ImportoI = SommaImporti
                            If ImportoI >= ImportoBase Then
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 2, 0, Percentuale2, 30, Dati(Cont1).N3, -2, 1 + Dati(Cont1).N6 / 100, -2, 1 + Dati(Cont1).N9 / 100, -2, False, False, Nothing, True)
                            ElseIf SommaImporti + Dati(Cont1).N3 > ImportoBase Then
                                ContATT = ContATT + 1
                                ImportoSeparatore = ImportoBase - SommaImporti
                                ImportoF = SommaImporti + Dati(Cont1).N3 - ImportoBase
                                OnorarioSotto = OnorarioSotto + ScriveONORARIO(9, "", 2, 0, Percentuale1, 30, ImportoSeparatore, -2, 1 + Dati(Cont1).N6 / 100, -2, 1 + Dati(Cont1).N9 / 100, -2, False, False, Nothing, True)
                                OnorarioSopra = OnorarioSopra + ScriveONORARIO(9, "", 2, 0, Percentuale2, 30, ImportoF, -2, 1 + Dati(Cont1).N6 / 100, -2, 1 + Dati(Cont1).N9 / 100, -2, False, False, Nothing, True)
                                ' Within a class, at most one amount can straddle the threshold,
                                ' because afterwards SommaImporti is at or above ImportoBase. So
                                ' OnorarioSotto and OnorarioSopra, which are reset per lot, are
                                ' added to OnorarioLotto only once.
                                OnorarioLotto = OnorarioLotto + OnorarioSotto + OnorarioSopra
                            Else
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 2, 0, Percentuale1, 30, Dati(Cont1).N3, -2, 1 + Dati(Cont1).N6 / 100, -2, 1 + Dati(Cont1).N9 / 100, -2, False, False, Nothing, True)
                            End If
                            ' The sum grows after pricing, so the next amount is tested against
                            ' what the class has already used.
                            SommaImporti = SommaImporti + Dati(Cont1).N3
                        End If
                        ' Same three-way split for the Stima Particolareggiata amount, with N5 and
                        ' N8 as majorations and no leading factor.
                        If Dati(Cont1).N2 <> 0 Then
                            ImportoI = SommaImporti
                            If ImportoI >= ImportoBase Then
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", Percentuale2, 30, Dati(Cont1).N2, -2, 1 + Dati(Cont1).N5 / 100, -2, 1 + Dati(Cont1).N8 / 100, -2, 0, 0, False, False, Nothing, True)
                            ElseIf SommaImporti + Dati(Cont1).N2 > ImportoBase Then
                                ImportoSeparatore = ImportoBase - SommaImporti
                                ImportoF = SommaImporti + Dati(Cont1).N2 - ImportoBase
                                ContATT = ContATT + 1
                                OnorarioSotto = OnorarioSotto + ScriveONORARIO(9, "", Percentuale1, 30, ImportoSeparatore, -2, 1 + Dati(Cont1).N5 / 100, -2, 1 + Dati(Cont1).N8 / 100, -2, 0, 0, False, False, Nothing, True)
                                OnorarioSopra = OnorarioSopra + ScriveONORARIO(9, "", Percentuale2, 30, ImportoF, -2, 1 + Dati(Cont1).N5 / 100, -2, 1 + Dati(Cont1).N8 / 100, -2, 0, 0, False, False, Nothing, True)
                                OnorarioLotto = OnorarioLotto + OnorarioSotto + OnorarioSopra
                            Else
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", Percentuale1, 30, Dati(Cont1).N2, -2, 1 + Dati(Cont1).N5 / 100, -2, 1 + Dati(Cont1).N8 / 100, -2, 0, 0, False, False, Nothing, True)
                            End If
                            SommaImporti = SommaImporti + Dati(Cont1).N2
                        End If
                        ' Same split for the Stima Sommaria amount, with the 0.5 factor and N4 and
                        ' N7 as majorations; being last, it gets Percentuale1 only on the part of
                        ' the threshold that earlier amounts of the class left unused.
                        If Dati(Cont1).N1 <> 0 Then
                            ImportoI = SommaImporti
                            If ImportoI >= ImportoBase Then
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 0.5, -2, Percentuale2, 30, Dati(Cont1).N1, -2, 1 + Dati(Cont1).N4 / 100, -2, 1 + Dati(Cont1).N7 / 100, -2, False, False, Nothing, True)
                            ElseIf SommaImporti + Dati(Cont1).N1 > ImportoBase Then
                                ContATT = ContATT + 1
                                ImportoSeparatore = ImportoBase - SommaImporti
                                ImportoF = SommaImporti + Dati(Cont1).N1 - ImportoBase
                                OnorarioSotto = OnorarioSotto + ScriveONORARIO(9, "", 0.5, -2, Percentuale1, 30, ImportoSeparatore, -2, 1 + Dati(Cont1).N4 / 100, -2, 1 + Dati(Cont1).N7 / 100, -2, False, False, Nothing, True)
                                OnorarioSopra = OnorarioSopra + ScriveONORARIO(9, "", 0.5, -2, Percentuale2, 30, ImportoF, -2, 1 + Dati(Cont1).N4 / 100, -2, 1 + Dati(Cont1).N7 / 100, -2, False, False, Nothing, True)
                                OnorarioLotto = OnorarioLotto + OnorarioSotto + OnorarioSopra
                            Else
                                ContATT = ContATT + 1
                                OnorarioLotto = OnorarioLotto + ScriveONORARIO(9, "", 0.5, -2, Percentuale1, 30, Dati(Cont1).N1, -2, 1 + Dati(Cont1).N4 / 100, -2, 1 + Dati(Cont1).N7 / 100, -2, False, False, Nothing, True)
                            End If
                            SommaImporti = SommaImporti + Dati(Cont1).N1
                        End If
                    End If
                    ' The lot's fee, whichever branch produced it, joins the running total for all
                    ' classes.
                    OnorarioPrestazioniProfessionali = OnorarioPrestazioniProfessionali + OnorarioLotto
                Next Cont2
            Next IdClasse


            '******************************

            'Gestisce i totali
            If nLotti <> 1 OrElse ImportoHaPercentuale1 OrElse ContATT > 1 Then
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Totale Onorario a percentuale: ", OnorarioPrestazioniProfessionali, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' The amount returned by OnorarioPerSpecialeUrgenza is added on top of the percentage
            ' fee; a zero result skips the combined total line.
            OnorarioFinale = OnorarioPerSpecialeUrgenza(ParagrafoParcella, OnorarioPrestazioniProfessionali, False, False, True, 0)

            'Esposizione sulla parcella dell'onorario complessivamente computato sul'opera
            If OnorarioFinale <> 0 Then
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Onorario Totale : ", OnorarioPrestazioniProfessionali + OnorarioFinale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            OnorarioParcella = OnorarioPrestazioniProfessionali + OnorarioFinale

            ' A zero fee closes the RTF output and reports no calculation, so no accessory
            ' compensation or conclusion is printed.
            If OnorarioParcella = 0 Then Call Finalizza_FileRTF(giFileOutput) : CalcoloEseguito = False : Exit Sub
            Totale = OnorarioParcella
            ' Accessory compensation is computed from both the project total and the fee, and is
            ' handed back through CompensiAccessoriParcella even when the conclusion later fails.
            CompensiAccessoriParcella = StampaCompensiAccessori(ParagrafoParcella, 0, CorrispettivoProgetto, Totale, 0, 0, True, False, 0)
            ' The conclusion is printed only when gbMultiPrestazione is not set; its failure
            ' reports calculation error 4.
            If Not gbMultiPrestazione _
                AndAlso Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                'Esce senza stampare la conclusione
                Call ErroreCALCOLO(4, "", "") : CalcoloEseguito = False : Exit Sub
            End If


        Catch objError As Exception
            ' Any exception during the calculation, including a bad Tariffa or lot index, reports
            ' error 2; OnorarioParcella keeps its incoming value unless the failure came after it
            ' was set.
            Call ErroreCALCOLO(2, "", "") : CalcoloEseguito = False : Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Asks a PiaClassePercentuali set up for Table F with the class, tariff and amount whether two
    ''' rates apply; the threshold and both rates are taken from Valore2 elements 0, 1 and 2
    ''' whatever the answer, so the caller always gets all three.
    ''' </summary>
    Private Function PercentualeDoppiaTabellaF(ByVal Classe As String, _
                                    ByVal Tariffa As String, _
                                    ByVal Importo As Double, _
                                    ByRef ImportoSeparatore As Double, _
                                    ByRef Percentuale1 As Double, _
                                    ByRef Percentuale2 As Double _
                                    ) As Boolean

        Dim oPercentuale As New PiaClassePercentuali

        oPercentuale.Tipo = "TABELLA F"
        oPercentuale.Classe = Classe
        oPercentuale.Tariffa = Tariffa
        oPercentuale.Importo = Importo
        PercentualeDoppiaTabellaF = oPercentuale.DoppiaPercentuale

        ImportoSeparatore = oPercentuale.Valore2(0)
        Percentuale1 = oPercentuale.Valore2(1)
        Percentuale2 = oPercentuale.Valore2(2)
    End Function

End Module
