''' <summary>
''' Stores and prices a survey parcel: floor plans by group and drawing scale, elevations and
''' sections, with per-item surcharges a and b, surcharge C for a building under protection and the
''' urgency surcharge. RIM_DATI loads the module arrays from the data file or resets them, shows
''' them in the PIA_5_P_RIM form by building control names from group and scale, copies the edited
''' values back and writes them in the sequence LeggeDatiParcella reads. RIM_ONORARIO rereads the
''' file, prints a data section and then numbered fee sections, adding each one to OnorarioParcella
''' before C and urgency are applied to the running total. While gbMultiPrestazione is set it prints
''' no heading or conclusion, so PLU_ONORARIO can sum it with other parcels.
''' </summary>
Module PIA_RIM

    Dim TipologiaPrestazione As String

    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    ' Piante: gruppo 1 = piano n° 1 semplice, 2 = piano n° 1 complicata, 3 = altri piani semplice,
    ' 4 = altri piani complicata; l'indice 1..6 è la scala (1:10, 1:20, 1:50, 1:100, 1:200, 1:500).
    Dim Pianta(4, 6) As Double          'metri quadri
    ''' <summary>
    ''' As with Pianta, row 0 and column 0 are never read or written; every loop runs g 1..4 and i
    ''' 1..6.
    ''' </summary>
    Dim MaggA(4, 6) As Boolean          'maggiorazione a - strutture
    Dim MaggB(4, 6) As Double           'maggiorazione b % - impianti
    ''' <summary>
    ''' When 0, RIM_ONORARIO ignores groups 3 and 4 entirely; otherwise it is passed with each of
    ''' their fee lines.
    ''' </summary>
    Dim NumeroAltriPiani As Short

    ' Prospetti e sezioni: 1 = prospetti semplici, 2 = prospetti complicati (metri quadri),
    ' 3 = sezioni semplici, 4 = sezioni complicate (metri cubi).
    Dim Quantita(4) As Double
    ''' <summary>
    ''' Indexed 1..4 in step with Quantita; index 0 is unused.
    ''' </summary>
    Dim MaggAPS(4) As Boolean
    Dim MaggBPS(4) As Double
    ''' <summary>
    ''' Only indices 1 and 2 are used, and only for printing; the fee depends on Quantita alone.
    ''' </summary>
    Dim nProspetti(2) As Double

    Dim Vincolo As Boolean              'maggiorazione C

    ' Nomi dei controlli della form per gruppo di piante (PiantaREG1, MaggAIRRa3, ...).
    ReadOnly SuffissoPianta() As String = {"", "REG", "IRR", "REGa", "IRRa"}
    ReadOnly DescrizionePianta() As String = {"", "Piano n° 1 - pianta semplice", "Piano n° 1 - pianta complicata", _
                                              "Altri piani - pianta semplice", "Altri piani - pianta complicata"}
    ReadOnly Scala() As String = {"", "1:10", "1:20", "1:50", "1:100", "1:200", "1:500"}
    ReadOnly DescrizionePS() As String = {"", "Prospetti semplici", "Prospetti complicati", "Sezioni semplici", "Sezioni complicate"}

    ' Tariffe unitarie (€/mq di pianta e prospetto, €/mc di sezione) e maggiorazioni a e C: nessuna cifra della tabella del rilievo di manufatti è nota alla procedura, per cui valgono quelle della regola più vicina che contiene, D.M. 4-4-2001 tabella B3.1 (€/ha di scala 1:200 e 1:500 diviso 10.000, a 6 decimali; le scale più grandi, i prospetti e le sezioni con la cifra di 1:200), e per a e C il 30% massimo che la form ammette per la maggiorazione b.
    ReadOnly TariffaPianta() As Double = {0, 0.147448, 0.147448, 0.147448, 0.147448, 0.147448, 0.068172}
    Const TariffaProspettiSezioni As Double = 0.147448
    Const PercentualeA As Double = 30
    Const PercentualeC As Double = 30

    ''' <summary>
    ''' Returns False after any failure, closing the file number first; the arrays may then hold
    ''' partly read values, but both callers stop on False.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim iRetCod As Integer
        Dim g, i As Integer

        Try
            If LeggeDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                FileClose(iRetCod)
                Return False
            End If

            ' Stesso ordine della scrittura in RIM_DATI.
            Input(iRetCod, NumeroAltriPiani)
            Input(iRetCod, Vincolo)
            For g = 1 To 4
                For i = 1 To 6
                    Input(iRetCod, Pianta(g, i))
                    Input(iRetCod, MaggA(g, i))
                    Input(iRetCod, MaggB(g, i))
                Next
            Next
            For i = 1 To 4
                Input(iRetCod, Quantita(i))
                Input(iRetCod, MaggAPS(i))
                Input(iRetCod, MaggBPS(i))
            Next
            Input(iRetCod, nProspetti(1))
            Input(iRetCod, nProspetti(2))

            If LeggeDatiComplementari(iRetCod) = False Then
                FileClose(iRetCod)
                Return False
            End If
            FileClose(iRetCod)
            Return True

        Catch ex As Exception
            FileClose(iRetCod)
            ErroreIO(3, gsFileDatiParcella, ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' On success FileTemporaneo is set last; Interrotto = True means the routine stopped before
    ''' the data were fully written.
    ''' </summary>
    Public Sub RIM_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim iRetCod As Integer
        Dim g, i As Integer

        TipologiaPrestazione = "RIM"

        If gNuovaParcella Then

            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            ' ReDim without Preserve clears every element to 0 or False, giving a blank survey.
            ReDim Pianta(4, 6)
            ReDim MaggA(4, 6)
            ReDim MaggB(4, 6)
            NumeroAltriPiani = 0
            ReDim Quantita(4)
            ReDim MaggAPS(4)
            ReDim MaggBPS(4)
            ReDim nProspetti(2)
            Vincolo = False

            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            If LeggeDatiParcella() = False Then
                Interrotto = True
                Exit Sub
            End If

        End If

        If InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then
            Interrotto = True
            Exit Sub
        End If

        Dim fForm As New PIA_5_P_RIM
        With fForm

            ' Padded with Nothing at index 0 so cQ(i), cA(i) and cB(i) line up with Quantita(i),
            ' MaggAPS(i) and MaggBPS(i).
            Dim cQ() As BoxNumerico.BoxNumerico = {Nothing, .ProspettiR, .ProspettiI, .SezioniR, .SezioniI}
            Dim cA() As CheckBox = {Nothing, .MaggiorazioneAProspettiRegolare, .MaggiorazioneAProspettiIrregolare, _
                                    .MaggiorazioneASezioniRegolare, .MaggiorazioneASezioniIrRegolare}
            Dim cB() As BoxNumerico.BoxNumerico = {Nothing, .MaggiorazioneBProspettiRegolare, .MaggiorazioneBProspettiIrregolare, _
                                                   .MaggiorazioneBSezioniRegolare, .MaggiorazioneBSezioniIRRegolare}

            ' The form must hold a control of the expected type for every name built here, since
            ' each Find result is indexed and cast without a check.
            For g = 1 To 4
                For i = 1 To 6
                    BoxPianta(fForm, "Pianta", g, i).Valore = Pianta(g, i)
                    CType(.Controls.Find("MaggA" & SuffissoPianta(g) & i, True)(0), CheckBox).Checked = MaggA(g, i)
                    BoxPianta(fForm, "MaggB", g, i).Valore = MaggB(g, i)
                Next
            Next
            .NumeroAltriPiani.Valore = NumeroAltriPiani
            For i = 1 To 4
                cQ(i).Valore = Quantita(i)
                cA(i).Checked = MaggAPS(i)
                cB(i).Valore = MaggBPS(i)
            Next
            .nProspettiR.Valore = nProspetti(1)
            .nProspettiI.Valore = nProspetti(2)
            .MaggiorazioneVincolo.Checked = Vincolo

            ' Modal, so the code below runs only after the form closes.
            .ShowDialog()

            ' With Abbandona set the edits are dropped, the module arrays keep their loaded values
            ' and nothing is written.
            If .Abbandona Then
                .Dispose()
                Interrotto = True
                Exit Sub
            End If

            ' Mirrors the loop that filled the form, so each control goes back into the element it
            ' was loaded from.
            For g = 1 To 4
                For i = 1 To 6
                    Pianta(g, i) = BoxPianta(fForm, "Pianta", g, i).Valore
                    MaggA(g, i) = CType(.Controls.Find("MaggA" & SuffissoPianta(g) & i, True)(0), CheckBox).Checked
                    MaggB(g, i) = BoxPianta(fForm, "MaggB", g, i).Valore
                Next
            Next
            ' ValoreShort because NumeroAltriPiani is a Short.
            NumeroAltriPiani = .NumeroAltriPiani.ValoreShort
            For i = 1 To 4
                Quantita(i) = cQ(i).Valore
                MaggAPS(i) = cA(i).Checked
                MaggBPS(i) = cB(i).Valore
            Next
            nProspetti(1) = .nProspettiR.Valore
            nProspetti(2) = .nProspettiI.Valore
            Vincolo = .MaggiorazioneVincolo.Checked

        End With
        fForm.Dispose()

        Try
            If ScriveDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(iRetCod)
                Interrotto = True
                Exit Sub
            End If

            ' L'ordine deve restare quello di LeggeDatiParcella.
            WriteLine(iRetCod, NumeroAltriPiani, Vincolo)
            For g = 1 To 4
                For i = 1 To 6
                    WriteLine(iRetCod, Pianta(g, i), MaggA(g, i), MaggB(g, i))
                Next
            Next
            For i = 1 To 4
                WriteLine(iRetCod, Quantita(i), MaggAPS(i), MaggBPS(i))
            Next
            ' The two elevation counts are last; a new field must be added at the same point here
            ' and in LeggeDatiParcella.
            WriteLine(iRetCod, nProspetti(1), nProspetti(2))

            FileClose(iRetCod)

        Catch ex As Exception
            ChiudiFileDopoErrore(iRetCod)
            ErroreIO(6, "", ex.Message)
            Interrotto = True
            Exit Sub
        End Try

        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

    ' Casella della form per gruppo e scala, es. "Pianta", 3, 4 -> PiantaREGa4.
    Private Function BoxPianta(ByVal fForm As Form, ByVal Prefisso As String, ByVal g As Integer, ByVal i As Integer) As BoxNumerico.BoxNumerico
        ' The cast needs a BoxNumerico; the MaggA controls are CheckBoxes and are looked up
        ' directly by the callers instead.
        Return CType(fForm.Controls.Find(Prefisso & SuffissoPianta(g) & i, True)(0), BoxNumerico.BoxNumerico)
    End Function

    ' Stampa le maggiorazioni a e b di una voce e ne rende la somma.
    Private Function MaggiorazioniAB(ByVal Base As Double, ByVal ConA As Boolean, ByVal PercentualeB As Double) As Double
        ' The return value starts at 0, so with neither surcharge the result is 0; a can use plain
        ' assignment because it comes first, and b adds to it.
        If ConA Then
            Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione a - rilievo aggiuntivo delle strutture", False)
            MaggiorazioniAB = ScriveONORARIO(7, "", Base, -2, PercentualeA, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
        End If
        ' Both surcharges take the same Base, so b is not applied on top of a.
        If PercentualeB <> 0 Then
            Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione b - rilievo aggiuntivo di impianti tecnologici", False)
            MaggiorazioniAB += ScriveONORARIO(7, "", Base, -2, PercentualeB, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
        End If
    End Function

    ''' <summary>
    ''' OnorarioParcella is added to, so what the caller passes in joins the total and the base of
    ''' surcharge C and of the urgency.
    ''' </summary>
    Public Sub RIM_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)

        ' n numbers the printed fee sections and grows only when a section is printed, so
        ' numbering stays consecutive; with no plans, for example, the elevations become section
        ' 1.
        Dim n, g, i As Integer
        Dim Piani As Double
        Dim Base, Parziale, ImportoUrgenza As Double
        ' ConPiante(g) marks groups that are both printed and billed; ConPiante0 is True if any
        ' group is.
        Dim ConPiante(4) As Boolean
        Dim ConPiante0, ConProspetti, ConSezioni As Boolean

        Try
            If LeggeDatiParcella() = False Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' Gli altri piani contano solo con il loro numero: con 0 piani le loro superfici non
            ' entrano né nei dati né nell'onorario.
            For g = 1 To 4
                For i = 1 To 6
                    ' For example, with NumeroAltriPiani = 0 and Pianta(3, 4) = 120, g = 3 fails
                    ' the test, so that area is neither printed nor billed, while the same area in
                    ' group 1 would count.
                    If Pianta(g, i) <> 0 AndAlso (g <= 2 OrElse NumeroAltriPiani <> 0) Then ConPiante(g) = True
                Next
                ConPiante0 = ConPiante0 Or ConPiante(g)
            Next
            ' Each pair is tested together because it forms a single fee section below.
            ConProspetti = Quantita(1) + Quantita(2) <> 0
            ConSezioni = Quantita(3) + Quantita(4) <> 0

            ' Skipped inside a PLU calculation, where PLU_ONORARIO prints one heading for all
            ' components.
            If gbMultiPrestazione = False Then
                If StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) = False Then
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)

            For g = 1 To 4
                If ConPiante(g) Then
                    Stampa_Paragrafo(giFileOutput, 5, DescrizionePianta(g), True)
                    ' The floor count is printed only under group 3, so it is not shown when group
                    ' 4 alone has areas.
                    If g = 3 Then Scrivi_StringaeNumero(giFileOutput, 7, "Numero altri piani             n°", NumeroAltriPiani, 0, 50, 48, " "c, False, " "c)
                    For i = 1 To 6
                        If Pianta(g, i) <> 0 Then
                            Scrivi_StringaeNumero(giFileOutput, 7, "Scala " & Scala(i).PadRight(6) & " metri quadri", Pianta(g, i), 2, 50, 48, " "c, False, " "c)
                            If MaggA(g, i) Then Stampa_Paragrafo(giFileOutput, 9, "con rilievo aggiuntivo delle strutture", False)
                            If MaggB(g, i) <> 0 Then Stampa_Paragrafo(giFileOutput, 9, "con rilievo aggiuntivo di impianti tecnologici (" & sTronca(MaggB(g, i), 2) & "%)", False)
                        End If
                    Next
                End If
            Next
            For i = 1 To 4
                If Quantita(i) <> 0 Then
                    Stampa_Paragrafo(giFileOutput, 5, DescrizionePS(i), True)
                    If i <= 2 Then
                        Scrivi_StringaeNumero(giFileOutput, 7, "Prospetti                      n°", nProspetti(i), 0, 50, 48, " "c, False, " "c)
                        Scrivi_StringaeNumero(giFileOutput, 7, "Superficie          metri quadri", Quantita(i), 2, 50, 48, " "c, False, " "c)
                    Else
                        Scrivi_StringaeNumero(giFileOutput, 7, "Volume                metri cubi", Quantita(i), 2, 50, 48, " "c, False, " "c)
                    End If
                    If MaggAPS(i) Then Stampa_Paragrafo(giFileOutput, 9, "con rilievo aggiuntivo delle strutture", False)
                    If MaggBPS(i) <> 0 Then Stampa_Paragrafo(giFileOutput, 9, "con rilievo aggiuntivo di impianti tecnologici (" & sTronca(MaggBPS(i), 2) & "%)", False)
                End If
            Next
            If Vincolo Then Stampa_Paragrafo(giFileOutput, 5, "Manufatto soggetto a vincolo (architettonico, archeologico, artistico, storico)", True)

            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_StringaCentrata(giFileOutput, "SPECIFICA ONORARIO (tariffe unitarie di D.M. 4-4-2001 tabella B3.1)", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)

            ' 1 - Piante: metri quadri x tariffa della scala (x numero piani per gli altri piani)
            If ConPiante0 Then
                n += 1
                Parziale = 0
                Stampa_Paragrafo(giFileOutput, 0, Format(n, "# - ") & "ONORARIO PER RILIEVO DELLE PIANTE", True)
                For g = 1 To 4
                    If ConPiante(g) Then
                        If g <= 2 Then Piani = 0 Else Piani = NumeroAltriPiani
                        For i = 1 To 6
                            If Pianta(g, i) <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 5, DescrizionePianta(g) & " - scala " & Scala(i), False)
                                Base = ScriveONORARIO(7, "", CDbl(Pianta(g, i)), 2, CDbl(TariffaPianta(i)), -6, Piani, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Parziale += Base + MaggiorazioniAB(Base, MaggA(g, i), MaggB(g, i))
                            End If
                        Next
                    End If
                Next
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario : ", Parziale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioParcella += Parziale
            End If

            ' 2 - Prospetti (metri quadri) e 3 - Sezioni (metri cubi)
            For Each Gruppo As Integer In New Integer() {1, 3}
                If (Gruppo = 1 AndAlso ConProspetti) OrElse (Gruppo = 3 AndAlso ConSezioni) Then
                    n += 1
                    Parziale = 0
                    Stampa_Paragrafo(giFileOutput, 0, Format(n, "# - ") & If(Gruppo = 1, "ONORARIO PER RILIEVO DEI PROSPETTI", "ONORARIO PER RILIEVO DELLE SEZIONI"), True)
                    For i = Gruppo To Gruppo + 1
                        If Quantita(i) <> 0 Then
                            Stampa_Paragrafo(giFileOutput, 5, DescrizionePS(i), False)
                            Base = ScriveONORARIO(7, "", CDbl(Quantita(i)), 2, TariffaProspettiSezioni, -6, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Parziale += Base + MaggiorazioniAB(Base, MaggAPS(i), MaggBPS(i))
                        End If
                    Next
                    TracciaLinea(-1, -1)
                    ScriveONORARIO(-1, "Onorario : ", Parziale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                    OnorarioParcella += Parziale
                End If
            Next

            ' Maggiorazione C sull'intero rilievo
            If Vincolo AndAlso OnorarioParcella <> 0 Then
                n += 1
                Stampa_Paragrafo(giFileOutput, 0, Format(n, "# - ") & "MAGGIORAZIONE C PER MANUFATTI SOGGETTI A VINCOLO", True)
                Stampa_Paragrafo(giFileOutput, 5, "sull'Onorario di € " & OnorarioParcella.ToString("N"), False)
                OnorarioParcella += ScriveONORARIO(5, "", PercentualeC, 102, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' The urgency base already includes C; the subtotal is printed first, then the urgency
            ' line, then the new total.
            If gctUrgenza <> 0 Then
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario :", OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                n += 1
                Stampa_Paragrafo(giFileOutput, 0, Format(n, "# - ") & "MAGGIORAZIONE PER SPECIALE URGENZA (art.2 Legge 143/49)", True)
                Stampa_Paragrafo(giFileOutput, 5, "sull'Onorario maggiorabile di € " & OnorarioParcella.ToString("N"), False)
                ImportoUrgenza = ScriveONORARIO(5, "", gctUrgenza, 102, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale : ", OnorarioParcella + ImportoUrgenza, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioParcella += ImportoUrgenza
            End If

            ' Nothing billable: the output file is finalised and CalcoloEseguito = False, which
            ' inside a PLU calculation makes PLU_ONORARIO stop at this component.
            If OnorarioParcella = 0 Then
                Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If

            ' Assigned, not added: this parcel has no accessory fees and overwrites whatever the
            ' caller passed in.
            CompensiAccessoriParcella = 0
            ' Inside a PLU calculation the conclusion is left to PLU_ONORARIO, which sums
            ' OnorarioParcella over all components.
            If gbMultiPrestazione = False Then
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) = False Then
                    ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any exception while reading or printing ends the calculation with CalcoloEseguito =
            ' False, which also stops an enclosing PLU calculation.
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub

End Module
