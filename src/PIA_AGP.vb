''' <summary>
''' Computes the fee for an AGP assignment (price updating under art. 23-b of Law 143/49) from up to
''' 20 lots, each with a class/category, an amount of simple price variations (N1) and an amount of
''' new price analyses (N2). AGP_DATi starts from defaults or from the saved parcel, lets the user
''' edit the header and the lots through forms, and writes them out in the same field order that
''' LeggeDatiParcella reads them. AGP_ONORARIO rereads the data through LeggeDatiParcella, groups
''' consecutive lots of the same class and prints a fee line per lot. It sums those lines into the
''' base fee, then adds the partial-assignment surcharge, the urgency amount and the accessory fees.
''' The module-level fields are the state both entry points share, and each entry point fills them
''' from the file or the forms before using them.
''' </summary>
Module PIA_AGP

    'SINTASSI
    'AGP_ONORARIO([OnorarioParcella], [CompensiAccessoriParcella], [CalcoloEseguito])

    'TracciaLinea         -->  [-1],[-1]
    'ScriveONORARIO       --> [-1],["Onorario Base :"],[OnorarioBase],[-2],[0],[0],[0],[0],[0],[0],[True],[False]
    'ScriveONORARIO       -->[-1],["Onorario Totale :"],([OnorarioBase] + [Maggiorazioni]),[-2],[0],[0],[0],[0],[0],[0],[True],[False]

    '------------------------------------------------
    'DICHIARAZIONI GENERALI
    '------------------------------------------------

    'DATI INDISPENSABILI ALLA ESECUZIONE DEL CALCOLO DELLA PARCELLA
    Private Dati(27) As PiaModuloRutine.DatiLotto
    ''' <summary>
    ''' Number of lots actually used in Dati, from 1 to nLotti; a value read from the file above 27
    ''' raises an index error when Dati is filled, which LeggeDatiParcella's Catch reports.
    ''' </summary>
    Private nLotti As Integer                    'numero di classi/lotto

    ''' <summary>
    ''' Set to "AGP" by AGP_DATi so the header written to the file identifies this kind of
    ''' assignment.
    ''' </summary>
    Private TipologiaPrestazione As String
    ''' <summary>
    ''' Header text arrays, filled and written by the PiaModuloRutine header routines and passed
    ''' unchanged to the printed heading.
    ''' </summary>
    Private Committente() As String

    Private Lavoro() As String                   'Oggetto della prestazione di calcolo

    Private Documentazione() As String           'Documentazione ricevuta
    Private Note() As String
    ''' <summary>
    ''' Tariff period as text; CShort(Tariffa) indexes the decree labels in AGP_ONORARIO, so only
    ''' "1" to "5" give a label, and the same value is copied into every lot.
    ''' </summary>
    Private Tariffa As String
    ''' <summary>
    ''' When True, AGP_ONORARIO adds the partial-assignment surcharge section and prints the total
    ''' line.
    ''' </summary>
    Private IncaricoParziale As Boolean

    'Legge Dati Indispensabili all'Effettuazione del calcolo e verifica Congruita
    'return [True] se OK parcella, [False] altrimenti
    Private Function LeggeDatiParcella() As Boolean
        ' Error code passed to ErroreIO so the message identifies this read.
        Const LEGGE_DATI_PARCELLA As Integer = 3
        Dim NumeroFile As Integer
        Dim i As Integer

        LeggeDatiParcella = False

        '-------------------------------------------------------
        'LETTURA DATI NECESSARI AL CALCOLO DELL'ONORARIO
        '-------------------------------------------------------
        Try
            ' The header routine opens the data file and returns its number in NumeroFile; every
            ' exit path below closes that number, so the file is never left open.
            If Not PiaModuloRutine.LeggeDatiIntestazione(NumeroFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(NumeroFile)
                Exit Function
            End If

            ' These reads must follow the exact order in which AGP_DATi writes the fields:
            ' IncaricoParziale, Tariffa, nLotti, then Classe, N1 and N2 for each lot.
            Input(NumeroFile, IncaricoParziale)     'legge eventuale Incarico Parziale
            Input(NumeroFile, Tariffa)              'legge numero Tariffa
            Input(NumeroFile, nLotti)               'legge numero di Classi/Categorie

            ' Lots are stored from index 1; index 0 is only read later as the "previous lot" of
            ' lot 1.
            For i = 1 To nLotti
                Input(NumeroFile, Dati(i).Classe)
                Input(NumeroFile, Dati(i).N1)
                Input(NumeroFile, Dati(i).N2)
            Next i

            ' The remaining fields of the file are read by the shared routine; the file is closed
            ' whether or not it succeeds.
            If Not PiaModuloRutine.LeggeDatiComplementari(NumeroFile) Then
                FileClose(NumeroFile)
                Exit Function
            Else
                FileClose(NumeroFile)
            End If

        Catch ex As Exception
            ' Any read or conversion error ends here, so the function returns False and callers
            ' stop: AGP_DATi sets Interrotto and AGP_ONORARIO clears CalcoloEseguito.
            FileClose(NumeroFile)
            PiaRutine_Segnalazioni.ErroreIO(LEGGE_DATI_PARCELLA, PiaModuloRutine.gsFileDatiParcella, ex.Message)
            Exit Function
        End Try

        LeggeDatiParcella = True
    End Function

    'Acquisisce i dati della parcella tramite le form e li scrive nel file temporaneo
    'Interrotto [PARAMETRO DI USCITA] = True se l'utente abbandona o la scrittura non riesce
    Public Sub AGP_DATi(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        Dim NumeroFile As Integer
        Dim i As Integer

        ' Set before the branch because it is written into the header below for both new and
        ' existing parcels.
        TipologiaPrestazione = "AGP"

        ' Una parcella nuova parte dai valori predefiniti, una esistente dai dati del suo file.
        If PiaModuloRutine.gNuovaParcella Then
            ReDim Committente(0) : Committente(0) = ""
            ReDim Lavoro(0) : Lavoro(0) = ""
            ReDim Documentazione(0) : Documentazione(0) = ""
            ReDim Note(0) : Note(0) = ""
            IncaricoParziale = False
            ' Default tariff period "5", the last entry in AGP_ONORARIO's table of decree labels.
            Tariffa = "5"
            nLotti = 0
            ' Il primo lotto propone la classe 1/a e la tariffa più recente.
            For i = 1 To 20
                ' Clears all 20 slots the form works with, so lots from a previously edited parcel
                ' do not reappear.
                Dati(i) = New PiaModuloRutine.DatiLotto("", "")
            Next i
            Dati(1) = New PiaModuloRutine.DatiLotto("1/a", Tariffa)

            ' Resets the shared reduction, advance, difficulty and urgency values so a new parcel
            ' does not inherit those of the previous one.
            PiaModuloRutine.gctPercentualeRiduzione = 0
            PiaModuloRutine.gctAccontiRicevuti = 0
            PiaModuloRutine.gctTipoDiRiduzione = ""
            PiaModuloRutine.gctApplicazioneRiduzione = 1
            PiaModuloRutine.gctDifficoltà = 0
            PiaModuloRutine.gctUrgenza = 0
        Else
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If
            ' Il file tiene una sola tariffa, comune a tutti i lotti.
            For i = 1 To nLotti
                ' The form shows a tariff per lot, but the file keeps one, so each loaded lot gets
                ' the common value before being handed to the form.
                Dati(i).Tariffa = Tariffa
            Next i
        End If

        ' Abandoning the header form stops the procedure before the lots form is shown.
        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        'DATI SPECIFICI: i lotti
        Dim frmLotti As New PIA_5_P_AGP
        frmLotti.IncaricoParziale = IncaricoParziale
        frmLotti.NumeroLotti = nLotti
        ' All 20 slots are passed, not just nLotti, so the form can show or add lots beyond the
        ' current count.
        For i = 1 To 20
            frmLotti(i) = Dati(i)
        Next i
        frmLotti.ShowDialog()
        ' On abandon nothing is copied back and nothing is written, so the previous data file
        ' stays as it was.
        If frmLotti.Abbandona Then
            frmLotti.Dispose() : Interrotto = True : Exit Sub
        End If
        IncaricoParziale = frmLotti.IncaricoParziale
        ' The single tariff period chosen on the form replaces the one read from the file; only
        ' this value is written, not the per-lot tariffs.
        Tariffa = frmLotti.PeriodoTariffario
        nLotti = frmLotti.NumeroLotti
        ' Only the first nLotti slots are copied back; slots past the new count keep their old
        ' contents but are never written.
        For i = 1 To nLotti
            Dati(i) = CType(frmLotti(i), PiaModuloRutine.DatiLotto)
        Next i
        frmLotti.Dispose()

        Try
            ' The header routine opens the output file and returns its number in NumeroFile, which
            ' the WriteLine calls below use.
            If Not PiaModuloRutine.ScriveDatiIntestazione(NumeroFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(NumeroFile)
                Interrotto = True : Exit Sub
            End If
            ' Stesso ordine in cui li legge LeggeDatiParcella.
            WriteLine(NumeroFile, IncaricoParziale, Tariffa, nLotti)
            ' One line per lot with Classe, N1 and N2, matching the per-lot Input calls in
            ' LeggeDatiParcella.
            For i = 1 To nLotti
                WriteLine(NumeroFile, Dati(i).Classe, Dati(i).N1, Dati(i).N2)
            Next i
            FileClose(NumeroFile)
        Catch ex As Exception
            FileClose(NumeroFile)
            ' Any write error sets Interrotto and leaves FileTemporaneo unchanged, so callers get
            ' the path only after a complete write.
            PiaRutine_Segnalazioni.ErroreIO(6, "", ex.Message)
            Interrotto = True : Exit Sub
        End Try

        ' The output path is returned only after every step above has succeeded.
        FileTemporaneo = PiaModuloRutine.gsCartellaPia & "$tempPIA"
    End Sub

    'OnorarioParcella [PARAMETRO DI USCITA] = le spese di viaggio devono ESSERE PASSATE all'esterno della routine
    'CompensiAccessoriParcella [PARAMETRO DI USCITA]
    Public Sub AGP_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)

        ' Passed as the rate to OnorarioPerSpecialeUrgenza.
        Const MAGGIORAZIONE_SPECIALE_URGENZA As Double = 0
        ' Factor for amounts updated with new price analyses (point b), applied to N2.
        Const AGGIORNAMENTO_NUOVE_ANALISI As Double = 0.4
        ' Factor for amounts updated with simple percentage variations (point a), applied to N1.
        Const AGGIORNAMENTO_VARIAZIONI_PREZZI As Double = 0.2

        Dim ParPercentuale As Boolean
        Dim PercentualeParametrica As Double

        ' Decree labels indexed by the tariff period 1 to 5; index 0 is left unset.
        Dim sDatoTesto() As String = New String(5) {}
        Dim OnorarioBase, MaggiorazioniInc As Double
        Dim OnorarioUrgenza As Double

        ' Becomes True only when the partial-assignment surcharge is computed; it then also goes
        ' to the urgency routine and controls whether the total line is printed.
        Dim CalcoloOK As Boolean

        Dim Percentuale As Double
        Dim Importo2 As Double
        ' Running section number for the printed report; it is incremented before each section and
        ' passed on to the urgency and accessory routines, so their sections follow on.
        Dim iCount3 As Integer
        Dim MaggiorazioneUrgenza As Double

        ' Sum of N1 and N2 across all lots, passed to StampaCompensiAccessori.
        Dim TotaleMisura As Double

        Dim sClasse() As String
        Dim nClassi As Integer
        Dim iCount As Integer
        Dim iCount2 As Integer

        Dim ClTotalMisura1() As Double
        Dim ClTotalMisura2() As Double
        Dim ClTotalMisura12() As Double

        'INIZIALIZZAZIONE VARIABILI
        OnorarioBase = 0

        MaggiorazioniInc = 0
        CalcoloOK = False

        PercentualeParametrica = 0

        Try
            '-------------------------------------------------------------------------------------
            sDatoTesto(1) = "D.M. 25-febbraio-1965"                         'Tariffa=1
            sDatoTesto(2) = "D.M. 18-novembre-1971"                         'Tariffa=2
            sDatoTesto(3) = "D.M. 13-aprile-1976"                           'Tariffa=3
            sDatoTesto(4) = "D.M. 29-giugno-1981"                           'Tariffa=4
            sDatoTesto(5) = "D.M. 11-giugno-1987"                           'Tariffa=5

            'LEGGE DATI DELLA PARCELLA
            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' The class arrays below are sized from this count, so it must match the number of
            ' class changes counted by the grouping loop.
            nClassi = PiaModuloRutine.ContaLeClassi(nLotti, Dati)
            ' ReDim takes an upper bound, so these arrays hold indices 0 to the number of class
            ' groups; index 0 stays unused.
            ReDim sClasse(nClassi)
            ReDim ClTotalMisura1(nClassi)
            ReDim ClTotalMisura2(nClassi)
            ReDim ClTotalMisura12(nClassi)

            ' Groups runs of consecutive lots with the same class: e.g. classes 1/a, 1/a, 6 give
            ' groups 1 and 2, with group 1 holding the sum of the two 1/a lots. The same class
            ' appearing again after a different one starts a new group.
            iCount2 = 0
            For iCount = 1 To nLotti
                If Dati(iCount).Classe <> Dati(iCount - 1).Classe Then
                    iCount2 += 1
                End If
                ClTotalMisura1(iCount2) += Dati(iCount).N1
                ClTotalMisura2(iCount2) += Dati(iCount).N2
                sClasse(iCount2) = Dati(iCount).Classe
            Next iCount

            For iCount = 1 To nClassi
                ' The per-group total of both amounts, used only to build TotaleMisura.
                ClTotalMisura12(iCount) = ClTotalMisura1(iCount) + ClTotalMisura2(iCount)
            Next iCount

            For iCount = 1 To nClassi
                TotaleMisura += ClTotalMisura12(iCount)
            Next iCount

            '------------------------------------------------------------------------
            'TW - TW - Calcolo  Onorario
            '-------------------------------------------------------------------
            'CALCOLO COMPENSI
            '------------------------------------
            'Tipo Sviluppo :  "A SCALA"
            'Tipo Onorario : "A PERCENTUALE"
            'Ordine Grandezza :
            'Art : "23-b) L.143/49"
            'Qualita' Prestazione :
            '------------------------------------

            If Not PiaModuloRutine.gbMultiPrestazione Then
                If Not PiaModuloRutine.StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) Then
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

            ' Prints the class table from the per-group N1 and N2 totals.
            PiaModuloRutine.StampaDatiClassi(sClasse, ClTotalMisura1, Nothing, Nothing, ClTotalMisura2, Nothing, "C"c, Nothing, "NORMALE", Nothing, Nothing, False, Nothing)
            PiaModuloRutine.StampaIntestazioneOnorari("", "")
            iCount3 += 1
            PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(iCount3, "# - ") & "ONORARIO BASE A PERCENTUALE (art. 23-b Legge 143/49)", True)
            ' The decree label comes from the tariff number, so a tariff outside 1 to 5 raises an
            ' index error that ends in the Catch below.
            PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, "Percentuali da Tabella A del " & sDatoTesto(CShort(Tariffa)), True)
            'Primitivi e Variazioni Primitivi --> Determinazione percentuale da applicare
            iCount2 = 0
            For iCount = 1 To nLotti
                If Dati(iCount).Classe <> Dati(iCount - 1).Classe Then
                    iCount2 += 1
                End If
                'PARAGRAFO/I
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 5, Chr(96 + iCount) & " - CLASSE/CATEGORIA : " & Dati(iCount).Classe, True)
                'In ClPercentuale(iCount) la percentuale corretta della classe/categoria specifica di tabella A
                ParPercentuale = PiaModuloRutine.PercentualeDoppia(Dati(iCount).Classe, Tariffa, ClTotalMisura1(iCount2), Importo2, Percentuale, PercentualeParametrica)
                PiaModuloRutine.StampaPercentuali(ParPercentuale, Percentuale, PercentualeParametrica, Importo2, ClTotalMisura1(iCount2), 9, " di Tabella A")
                'Calcolo dell'onorario
                If Not ParPercentuale Then
                    'In 1 Percentuale :
                    If Dati(iCount).N2 <> 0 Then
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- Aggiornamento in base a nuove analisi prezzi", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  [ art. 23-b Legge 143/49 punto b)] :", False)
                        OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_NUOVE_ANALISI, -2, AliquotaPP(Dati(iCount).Classe), 2, Percentuale, 30, Dati(iCount).N2, -2, 0, 0, False, False, Nothing, True)
                    End If
                    If Dati(iCount).N1 <> 0 Then
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- Aggiornamento in base a semplici variazioni", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  percentuali dei primitivi prezzi", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  [ art. 23-b Legge 143/49 punto a) ] :", False)
                        OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_VARIAZIONI_PREZZI, -2, AliquotaPP(Dati(iCount).Classe), 2, Percentuale, 30, Dati(iCount).N1, -2, 0, 0, False, False, Nothing, True)
                    End If

                Else
                    'In 2 Percentuali :
                    If Dati(iCount).N2 <> 0 Then
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- Aggiornamento in base a nuove analisi prezzi", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  [ art. 23-b Legge 143/49 punto b)] :", False)
                        'cerca punto di discontinuita'
                        'CASO 1-->il valore delle nuove analisi prezzi e' maggiore del punto di discontinuita'
                        If Dati(iCount).N2 > Importo2 Then
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_NUOVE_ANALISI, -2, AliquotaPP(Dati(iCount).Classe), 2, Percentuale, 30, Importo2, -2, 0, 0, False, False, Nothing, True)
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_NUOVE_ANALISI, -2, AliquotaPP(Dati(iCount).Classe), 2, PercentualeParametrica, 30, Dati(iCount).N2 - Importo2, -2, 0, 0, False, False, Nothing, True)
                            'Case 2: se il valore delle nuove analisi prezzi e' minore del punto di discontinuita'
                        Else
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_NUOVE_ANALISI, -2, AliquotaPP(Dati(iCount).Classe), 2, Percentuale, 30, Dati(iCount).N2, -2, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                    'Determinazione Onorario semplici variazioni prezzi
                    If Dati(iCount).N1 <> 0 Then
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "- Aggiornamento in base a semplici variazioni", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  percentuali dei primitivi prezzi", False)
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 9, "  [ art. 23-b Legge 143/49 punto a) ] :", False)

                        'cerca punto di discontinuita'
                        'CASO 1-->il valore delle nuove analisi prezzi e' maggiore o uguale del punto di discontinuita'
                        If Dati(iCount).N2 >= Importo2 Then
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_VARIAZIONI_PREZZI, -2, AliquotaPP(Dati(iCount).Classe), 2, PercentualeParametrica, 30, Dati(iCount).N1, -2, 0, 0, False, False, Nothing, True)
                            'Case 2: se il valore delle nuove analisi prezzi e' minore del punto di discontinuita'
                        Else
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_VARIAZIONI_PREZZI, -2, AliquotaPP(Dati(iCount).Classe), 2, Percentuale, 30, Importo2 - Dati(iCount).N2, -2, 0, 0, False, False, Nothing, True)
                            OnorarioBase += PiaModuloRutine.ScriveONORARIO(11, "", AGGIORNAMENTO_VARIAZIONI_PREZZI, -2, AliquotaPP(Dati(iCount).Classe), 2, PercentualeParametrica, 30, Dati(iCount).N2 + Dati(iCount).N1 - Importo2, -2, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                End If

            Next iCount

            ' ParPercentuale keeps the last lot's value, so the base-fee summary is skipped only
            ' for a single lot priced with two percentages.
            If nLotti <> 1 OrElse Not ParPercentuale Then
                PiaModuloRutine.TracciaLinea(-1, -1)
                If OnorarioBase <> 0 Then
                    PiaModuloRutine.ScriveONORARIO(-1, "Onorario Base :", OnorarioBase, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If
            End If

            ' With no base fee the report is closed here and the call ends as not performed, so no
            ' surcharge, urgency or accessory section is printed.
            If OnorarioBase = 0 Then
                PIAModuloRutineRTF.Finalizza_FileRTF(PiaModuloRutine.giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If
            iCount3 += 1
            'STAMPA MAGGIORAZIONE PER INCARICO PARZIALE -----------------------------------------------------------------
            If IncaricoParziale Then
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(PiaModuloRutine.giFileOutput, 1, Format(iCount3, "# -") & " MAGGIORAZIONE PER INCARICO PARZIALE (comma 3 art 23-b Legge 143/49)", True)
                ' The surcharge is computed from OnorarioBase by ScriveONORARIO; despite the
                ' variable's name, it is the partial-assignment surcharge that goes into
                ' MaggiorazioniInc.
                MaggiorazioneUrgenza = CDbl(PiaModuloRutine.ScriveONORARIO(5, "", 25, 102, OnorarioBase, -2, 0, 0, 0, 0, 0, 0, True, False, Nothing, True))
                MaggiorazioniInc = MaggiorazioneUrgenza
                CalcoloOK = True
            End If

            ' The urgency amount is computed on the base fee plus the partial-assignment
            ' surcharge; iCount3 carries on the section numbering.
            OnorarioUrgenza = PiaModuloRutine.OnorarioPerSpecialeUrgenza(iCount3, (OnorarioBase + MaggiorazioniInc), False, CalcoloOK, True, MAGGIORAZIONE_SPECIALE_URGENZA)

            ' The total line is printed only when a surcharge section was added; otherwise the
            ' base-fee line above already shows the result.
            If CalcoloOK Then
                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale :", OnorarioBase + MaggiorazioniInc + OnorarioUrgenza, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Returned fee: base fee plus surcharge plus urgency amount; it is set only when the
            ' calculation gets this far.
            OnorarioParcella = OnorarioBase + MaggiorazioniInc + OnorarioUrgenza

            '------------------------------------------------------------------------------------------------------------
            'CALCOLO SPESE ACCESSORIE DELLA PARCELLA
            '------------------------------------------------------------------------------------------------------------

            CompensiAccessoriParcella = PiaModuloRutine.StampaCompensiAccessori(iCount3, 0, TotaleMisura, OnorarioBase + OnorarioUrgenza, MaggiorazioniInc, 0, True, False, 0)

            If Not PiaModuloRutine.gbMultiPrestazione Then
                ' The conclusion, with the fee and the accessory fees, is printed only for a
                ' single assignment; if it fails, the call is reported and ends as not performed
                ' even though both outputs have already been set.
                If Not PiaModuloRutine.StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                    PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any runtime error in the calculation, such as an empty class in AliquotaPP or a
            ' tariff outside the label table, ends here with CalcoloEseguito set to False.
            PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns the class rate used as a factor in every fee line. The first character of the class
    ''' picks the rate, and for classes 1 and 7 the last character refines it: "1/c" gives 0.1,
    ''' "1/e" 0.08, "7/b" 0.045 and "7/d" 0.04. An unknown first character gives 0, and an empty
    ''' class throws from Substring.
    ''' </summary>
    Private Function AliquotaPP(ByVal Classe As String) As Double
        Dim FC As Double = 0
        Dim DescrFC As String

        DescrFC = Classe.Substring(0, 1)
        Select Case DescrFC
            Case "1"
                'tratta eventuali lettere allegate alla sigla
                Select Case Classe.Substring(Len(Classe) - 1, 1)
                    Case "a", "b", "c", "d"
                        AliquotaPP = 0.1
                    Case Else
                        AliquotaPP = 0.08
                End Select
            Case "2"
                AliquotaPP = 0.1
            Case "3"
                AliquotaPP = 0.1
            Case "4"
                AliquotaPP = 0.07
            Case "5"
                AliquotaPP = 0.07
            Case "6"
                AliquotaPP = 0.12
            Case "7"
                Select Case Classe.Substring(Len(Classe) - 1, 1)
                    Case "a"
                        AliquotaPP = 0.05
                    Case "b"
                        AliquotaPP = 0.045
                    Case Else
                        AliquotaPP = 0.04
                End Select
            Case "8"
                AliquotaPP = 0.05
            Case "9"
                AliquotaPP = 0.05
            Case Else
                AliquotaPP = FC
        End Select
    End Function

End Module
