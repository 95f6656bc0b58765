' Writes the opening and closing sections of a fee statement (parcella) into the RTF output
' `giFileOutput`, using the user parameter file UTENTE.PER in `gsCartellaPia` and many module-wide
' settings (`gct*`, `gcs*`, `gbMultiPrestazione`, `gsParcella`). StampaIntestazioneNew must run
' first, because it calls Inizializza_FileRTF before writing the title, the legal reference and
' the paragraphs built from the client, work, document and note arrays. StampaConclusione reads
' UTENTE.PER again and prints the totals, any reduction and advances, and the balance. It then
' prints the signature, the optional extra costs and the optional council opinion, and usually
' passes the output to Finalizza_FileRTF. OnorarioPerSpecialeUrgenza can be called while the body
' is being written to print an urgency surcharge entry; its amount comes from ScriveONORARIO.
Imports System.io

Partial Module PiaModuloRutine

    'Determinati in esecuzione od al caricamento


    'Noti solo al caricamento
    'Noti solo al caricamento

    Public Function StampaIntestazioneNew(ByRef Committente() As String, ByRef Lavoro() As String, ByRef Documentazione() As String, ByRef Note() As String, Optional ByVal TipologiaParcella As String = "", Optional ByVal CommissioneCollaudo As Boolean = False, Optional ByVal Liquidazione As Boolean = False, Optional ByVal Legge As Byte = 0) As Boolean
        ' Returns True once the whole header is written. Returns False if UTENTE.PER cannot be
        ' read or any later step throws. The arrays are ByRef because Committente(0) and Lavoro
        ' can be replaced here with blank placeholders, and the caller then sees those
        ' placeholders.
        Dim sNome As String = ""
        Dim sRiga As String
        Dim sCollRappr As String = ""
        Dim sProfessione As String = ""
        Dim I As Integer
        Dim iFile As Integer
        Dim iCo As Integer
        Dim iLa As Integer
        Dim iDo As Integer
        Dim iNo As Integer

        Try
            'Determina il nome dello studio/professionista da stampare in intestazione.
            iFile = FreeFile()
            Try
                ' The file is read field by field with Input, and the first field is the
                ' profession type. Only when it equals "Professionista" are the name and the
                ' prefix printed before the name read. Otherwise the name is twelve spaces and
                ' sCollRappr stays empty.
                FileOpen(iFile, gsCartellaPia & "UTENTE.PER", OpenMode.Input)
                Input(iFile, sProfessione)
                If sProfessione = "Professionista" Then
                    Input(iFile, sNome)

                    ' Fields 3 to 14 are discarded, so sCollRappr is field 15. Changing this count
                    ' shifts which field is taken.
                    For I = 1 To 12
                        Input(iFile, sRiga)
                    Next

                    Input(iFile, sCollRappr)
                Else
                    sNome = "            "
                End If
                FileClose(iFile)
            Catch ex As Exception
                'Errore su accesso a file UTENTE.PER
                FileClose(iFile)
                Call ErroreIO(1, "UTENTE.PER", ex.Message)
                Return False
            End Try

            'IMPOSTA GLI INDICI DEI VETTORI
            iCo = UBound(Committente)
            iLa = UBound(Lavoro)
            iDo = UBound(Documentazione)
            iNo = UBound(Note)

            ' A single empty client entry becomes a run of spaces, so the "dovute da" sentence
            ' still shows a bold blank to fill in by hand.
            If iCo = 0 AndAlso Committente(0) = "" Then
                Committente(0) = "                                "
            End If

            ' This must be the first write to giFileOutput, because every later Scrivi_ and
            ' Cambia_ call adds to the file prepared here.
            Call Inizializza_FileRTF(giFileOutput, "A4", "V", 1, 1, 2, 2)
            Call Scrivi_Intestazione(giFileOutput, 3)
            Call Scrivi_PiediPagina(giFileOutput, 0, "", "", "")

            Call Cambia_Font(giFileOutput, "blu", "verdana", 12)
            ' Liquidazione chooses both the title and the legal reference. Legge matters only when
            ' Liquidazione is True: 0 gives the D.M. 140/2012 line and any other value gives the
            ' D.M. 143/2013 line.
            If Liquidazione = False Then
                Call Scrivi_StringaCentro(giFileOutput, Grassetto("PARCELLA DELLE COMPETENZE PROFESSIONALI"))
            Else
                Call Scrivi_StringaCentro(giFileOutput, Grassetto("LIQUIDAZIONE DELLE COMPETENZE PROFESSIONALI"))
            End If
            Call Cambia_Font(giFileOutput, "nero", "verdana", 8)
            If Liquidazione = False Then
                Call Scrivi_StringaCentro(giFileOutput, "(Legge 2-marzo-1949 n.° 143 e successive modifiche ed integrazioni)")
            Else
                If Legge = 0 Then
                    Call Scrivi_StringaCentro(giFileOutput, "(D.M. 140/2012 e successive modifiche ed integrazioni)")
                Else
                    Call Scrivi_StringaCentro(giFileOutput, "(D.M. 143/2013 n.° 143 e successive modifiche ed integrazioni)")
                End If
            End If

            Call Scrivi_RigheVuote(giFileOutput, 1)

            Call Cambia_Font(giFileOutput, "nero", "verdana", 10)

            sProfessione = ""
            ' Each element is prefixed with a space, so {"A","B"} becomes " A B" before it is
            ' wrapped in bold.
            For iCo = 0 To UBound(Committente)
                sProfessione &= " " & Committente(iCo)
            Next

            ' With CommissioneCollaudo the sentence names the testing commission and leaves a
            ' dotted gap for the other members. The other branch puts an extra space before the
            ' name inside the bold.
            If CommissioneCollaudo Then
                sProfessione = "dovute da " & Grassetto(sProfessione) & " alla Commissione di Collaudo, costituita dall' " & sCollRappr & Grassetto(sNome) & ", da .........., per le prestazioni sotto elencate e concernenti "
            Else
                sProfessione = "dovute da " & Grassetto(sProfessione) & " all' " & sCollRappr & Grassetto(" " & sNome) & " per le prestazioni sotto elencate e concernenti "
            End If
            Call Scrivi_Riga(giFileOutput, sProfessione, True)

            sProfessione = ""
            'Se il vettore LAVORO è vuoto, inizializza il vettore LAVORO con una stringa di spazi
            If iLa = 0 AndAlso Lavoro(0) = "" Then
                ReDim Lavoro(0)
                Lavoro(0) = "                             "
            End If

            'imposta la riga di lavoro in un'unica stringa.
            For iLa = 0 To UBound(Lavoro)
                sProfessione &= " " & Lavoro(iLa)
            Next
            'aggiunge il punto nel caso manchi
            If sProfessione.Substring(sProfessione.Length - 1, 1) <> "." Then sProfessione &= "."
            Call Scrivi_Riga(giFileOutput, Grassetto(sProfessione), True)

            sProfessione = ""
            'Se il vettore DOCUMENTAZIONE è vuoto, non procede ulteriormente
            For iDo = 0 To UBound(Documentazione)
                sProfessione &= " " & Documentazione(iDo)
            Next
            ' After Trim, a Documentazione array holding only empty strings gives length 0, and
            ' `If sProfessione.Length` treats any nonzero length as True. The sentence is
            ' therefore printed only when there is some document text.
            sProfessione = sProfessione.Trim
            If sProfessione.Length Then
                sProfessione = "Le prestazioni sono state espletate in seguito ad incarico ricevuto con " & Grassetto(sProfessione) & "."
                Call Scrivi_Riga(giFileOutput, sProfessione, True)
            End If

            'Se il vettore NOTA è vuoto od il suo numero di occorrenze è nullo, non effettua una ulteriore stampa
            If iNo >= 0 Then
                'Se il vettore NOTA non è vuoto stampa prima una frase di transizione
                If Note(0) <> "" Then
                    Call Scrivi_Riga(giFileOutput, "Si segnala inoltre che", True)
                End If
                'imposta la riga di lavoro in un'unica stringa.
                For iNo = 0 To UBound(Note)
                    If Note(iNo) <> "" Then Call Scrivi_Riga(giFileOutput, "- " & Note(iNo) & ".", True)
                Next
            End If

            'Imposta la dicitura della tipologia di parcella presentata, qualora presente
            If TipologiaParcella <> "" Then
                ' Matching is exact and case-sensitive. "NORMALE" and "SCISSA" print the same
                ' sentence, and any other value prints nothing.
                Select Case TipologiaParcella
                    Case "NORMALE"
                        Call Scrivi_Riga(giFileOutput, "La Parcella è calcolata per prestazioni ancora in corso di svolgimento.", True)
                    Case "CONSUNTIVA"
                        Call Scrivi_Riga(giFileOutput, "La Parcella è calcolata per prestazioni completate.", True)
                    Case "INTERROTTA"
                        Call Scrivi_Riga(giFileOutput, "La Parcella è calcolata per prestazioni interrotte.", True)
                    Case "SCISSA"
                        Call Scrivi_Riga(giFileOutput, "La Parcella è calcolata per prestazioni ancora in corso di svolgimento.", True)
                End Select
            End If

            ' The header ends by switching to monospaced Courier New, and that font stays in
            ' effect for the lines that follow.
            Call Cambia_Font(giFileOutput, "nero", "courier new", 10)
            Call Scrivi_RigheVuote(giFileOutput, 1)
            '************************************************
            Return True
        Catch ex As Exception
            ' Any error after the RTF output was initialised returns False without any further
            ' call on giFileOutput.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns False when UTENTE.PER cannot be read, when the total is zero, or when an exception
    ''' occurs; each of these paths calls Finalizza_FileRTF first. Returns True on the
    ''' negative-balance early exit and at the normal end.
    ''' </summary>
    Public Function StampaConclusione(ByVal Onorario As Double, ByVal CompensiAccessori As Double, Optional ByVal RimborsoSpese As Double = 0) As Boolean
        'EFFETTUA LA STAMPA DELLA CONCLUSIONE DELLA PARCELLA

        Dim sProfessionista As String = ""
        Dim sNome As String = ""
        Dim sLuogo As String = ""
        Dim sProvincia As String = ""
        Dim sCodRegistrato As String = ""
        Dim sRiga As String
        Dim iFile As Integer
        Dim deRimborsoSpese As Double
        Dim nTotale As Double
        'Tratta l'articolo
        Dim sArticolo As String = "il"
        Dim deTronca As Double
        Dim deImporto As Double
        'Campi stamapati solo se richiesti
        Dim sPresidente As String = ""
        Dim sTassaParere As String = ""
        Dim sOrdine As String = ""
        Dim sRiduzione As String = ""

        Try
            'LEGGE IL FILE PARAMETRI
            iFile = FreeFile()

            Try
                ' Fields are read in a fixed order: 1 profession, 2 name, 5 place, 10 registration
                ' code, 12 province, 15 into sPresidente, and the others are thrown away. Field 15
                ' is the same field the header prints as sCollRappr.
                FileOpen(iFile, gsCartellaPia & "UTENTE.PER", OpenMode.Input)    'LEGGE I PARAMETRI GENERALI 
                Input(iFile, sProfessionista)
                Input(iFile, sNome)
                Input(iFile, sRiga)
                Input(iFile, sRiga)
                Input(iFile, sLuogo)
                Input(iFile, sRiga)
                Input(iFile, sRiga)
                Input(iFile, sRiga)
                Input(iFile, sRiga)
                Input(iFile, sCodRegistrato)
                Input(iFile, sRiga)
                Input(iFile, sProvincia)
                Input(iFile, sRiga)
                Input(iFile, sRiga)
                Input(iFile, sPresidente)
                FileClose(iFile)
            Catch ex As Exception
                FileClose(iFile)
                Call ErroreIO(1, "UTENTE.PER", ex.Message)
                ' This routine normally ends the document, so the output is finalised even when
                ' the parameters cannot be read.
                Call Finalizza_FileRTF(giFileOutput)
                Return False
            End Try

            'verifica la matricola degli architetti se bis o meno e degli ingegneri se iscritti al B.
            sCodRegistrato = sCodRegistrato.Replace(" ", "")
            If sCodRegistrato.Length = 16 AndAlso CInt(sCodRegistrato.Substring(9, 2)) > 40 Then
                sArticolo = "la"
            End If

            ' Only the second character of field 15 is tested: "A" gives the architect title and
            ' anything else gives the engineer title. A field shorter than two characters throws.
            ' From here on sPresidente holds a title, which is reused for the signer and the
            ' council president and to pick which council is named.
            If sPresidente.Substring(1, 1) = "A" Then
                sPresidente = "dott. arch. "
            Else
                sPresidente = "dott. ing. "
            End If

            nTotale = Onorario + CompensiAccessori

            ' A zero total finalises the output and returns False before any total is printed.
            If nTotale = 0 Then
                'esce se non ci sono totali spesa
                Call Finalizza_FileRTF(giFileOutput)
                Return False
            End If

            Call Stampa_RigheVuote(giFileOutput, 1)
            If gbMultiPrestazione = True Then
                Call Stampa_StringaCentrata(giFileOutput, "TOTALE COMPETENZE DI TUTTE LE PRESTAZIONI", 0, True, True, 22, 20)
            Else
                Call Stampa_StringaCentrata(giFileOutput, "TOTALE COMPETENZE", 0, True, True, 22, 20)
            End If

            'STAMPA Il TOTALE ONORARI E COMPENSI con un identatore per trattini a Sx
            Call ScriveONORARIO(1, "TOTALE (Onorari e Compensi)", nTotale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

            If gctPercentualeRiduzione <> 0 Then

                ' Example: with a 10% reduction and mode 2 the label is "Riduzione : 10% su
                ' Onorari ". Insert at index 10 puts "concordata " before the colon, giving
                ' "Riduzione concordata : 10% ...". Mode 1 gets no "su ..." suffix.
                sRiduzione = "Riduzione : " & CStr(gctPercentualeRiduzione) & "% "
                Select Case gctApplicazioneRiduzione
                    Case 2
                        sRiduzione &= "su Onorari "
                    Case 3
                        sRiduzione &= "su Comp. Acc."
                End Select
                If gctTipoDiRiduzione = Nothing Then
                    sRiduzione &= "(art.4 comma 12bis L.155/89)"
                Else
                    sRiduzione = sRiduzione.Insert(10, "concordata ")
                End If

                ' Mode 1 applies the percentage to the sum, mode 2 to Onorario, and any other
                ' value to CompensiAccessori; Tronca cuts the result to 2 decimals. Example:
                ' Onorario 1000, CompensiAccessori 200, 10%, mode 1 gives 120, so TOTALE RIDOTTO
                ' is 1080.
                Select Case gctApplicazioneRiduzione
                    Case 1
                        deImporto = Tronca((Onorario + CompensiAccessori) * gctPercentualeRiduzione / 100, 2, "")
                    Case 2
                        deImporto = Tronca(Onorario * gctPercentualeRiduzione / 100, 2, "")
                    Case Else
                        deImporto = Tronca(CompensiAccessori * gctPercentualeRiduzione / 100, 2, "")
                End Select

                Call ScriveONORARIO(1, sRiduzione, -deImporto, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                nTotale = nTotale - deImporto
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(1, "TOTALE RIDOTTO", nTotale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If


            ' Advances are subtracted after the reduction, and they can push nTotale below zero,
            ' which triggers the early exit further down.
            If gctAccontiRicevuti <> 0 Then
                Call ScriveONORARIO(6, "a detrarre ACCONTI", -gctAccontiRicevuti, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                nTotale = nTotale - gctAccontiRicevuti
            End If

            Call TracciaLinea(-1, -1)
            Call ScriveONORARIO(1, "SALDO COMPETENZE (al netto di Contributi e IVA)", nTotale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            Call Stampa_StringaCentrata(giFileOutput, "S.E.& O.", 7100, False, False, 20, 20)
            Call Stampa_RigheVuote(giFileOutput, 1)
            '*********************************************

            '*********************************************
            '*** STAMPA FIRMA ED INTESTAZIONE DEL PROFESSIONISTA

            If sProfessionista = "Professionista" Then
                'stampa la firma del Professionista con QUALIFICA
                PrintLine(giFileOutput, "\li40\ri0\ql")
                Call Varia_Font(giFileOutput, "\cf1\f1\fs20 ")

                If sLuogo <> "" Then
                    ' The date uses the current culture for the day and month names.
                    Call Stampa_Paragrafo(giFileOutput, 0, sLuogo.Trim(" "c) & ", lì " & Now.ToString("dddd dd MMMM yyyy"), False)
                End If

                Call Stampa_RigheVuote(giFileOutput, 1)
                Call Stampa_StringaCentrata(giFileOutput, sArticolo.ToUpper & " PROFESSIONISTA RICHIEDENTE", 4500, False, False, 20, 20)
                Call Stampa_StringaCentrata(giFileOutput, sPresidente & "\b " & sNome & "\b0", 4500, False, False, 20, 20)
                Print(giFileOutput, "\pard\li0\ri0\ql ")
                Call Varia_Font(giFileOutput, "\cf0\f0\fs20 ")

                '**** FINE DELLE STAMPE DI FIRMA DEL PROFESSIONISTA //////////////////////////////

            End If

            ' A negative balance ends the document after the signature and returns True. The extra
            ' costs and the council opinion are skipped.
            If nTotale < 0 Then
                'esce, quasi come se avesse dovuto stampae il parere del consiglio!
                Call Finalizza_FileRTF(giFileOutput)
                Return True
            End If

            '****** ULTERIORI SPESE PER IL COMMITTENTE *******

            If gcsAggiunte = "SI" Then ' Prevede spese aggiuntive

                Call Stampa_RigheVuote(giFileOutput, 3)
                ' deRimborsoSpese starts at 0 and adds the net balance, then each amount returned
                ' by ScriveONORARIO. INARCASSA and INPS get nTotale as their base, while IVA gets
                ' the running sum, which by then also holds the INARCASSA amount. Reordering these
                ' blocks would change the IVA base.
                deRimborsoSpese += nTotale
                Call Stampa_StringaCentrata(giFileOutput, "ULTERIORI SPESE PER IL COMMITTENTE", 0, True, True, 20, 20)

                Call TracciaLinea(0, 75)
                If gcsINARCASSA = "SI" AndAlso gcsPercentualeINARCASSA <> 0 Then
                    deRimborsoSpese += ScriveONORARIO(1, "\b Contributo INARCASSA  : \b0 ", nTotale, -2, gcsPercentualeINARCASSA, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                If gcsIVA = "SI" AndAlso gcsPercentualeIVA <> 0 Then
                    deRimborsoSpese += ScriveONORARIO(1, "\b I.V.A.                : \b0 ", deRimborsoSpese, -2, gcsPercentualeIVA, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                If gcsINPS = "SI" AndAlso gcsPercentualeINPS <> 0 Then
                    deRimborsoSpese += ScriveONORARIO(1, "\b Contributo INPS       : \b0 ", nTotale, -2, gcsPercentualeINPS, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                If gcsTassaOrdine = "SI" Then
                    ' Example: a fixed part of 50, a percentage of 0.5 and nTotale 1000 give 50 +
                    ' 5 = 55. Here the percentage part is not truncated, unlike the council block
                    ' below.
                    sTassaParere = sTronca(gcsTassaParerePF, -2) & " + " & sTronca(nTotale, -2) & " x " & sTronca(gcsTassaParerePP, -2) & "% ="
                    deRimborsoSpese += ScriveONORARIO(1, "\b Tassa Rilascio Parere : \b0 " & sTassaParere, gcsTassaParerePF + gcsTassaParerePP * nTotale / 100, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                If RimborsoSpese <> 0 Then
                    deRimborsoSpese += ScriveONORARIO(1, "\b Rimborso Spese        : \b0 ", RimborsoSpese, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                Call TracciaLinea(0, 75)
                Call ScriveONORARIO(1, "\b COSTO TOTALE DELLA PRESTAZIONE per il COMMITTENTE\b0 ", deRimborsoSpese, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                Call TracciaLinea(0, 75)


            End If

            'Conclusione comune
            If gcsParereOrdine = "SI" Then 'Prevede il parere del Consiglio dell'Ordine
                ' The council is chosen from the title set earlier: "dott. ing. " names the
                ' engineers and every other value names the architects. The province comes from
                ' field 12 of UTENTE.PER.
                Call Stampa_RigheVuote(giFileOutput, 3)
                Call Varia_Font(giFileOutput, "\cf1\b\f1\fs20 ")
                PrintLine(giFileOutput, "\li2500\ri1200\qc")
                If sPresidente = "dott. ing. " Then
                    Call Stampa_Paragrafo(giFileOutput, 0, "Il Consiglio dell'Ordine degli INGEGNERI", False)
                Else
                    Call Stampa_Paragrafo(giFileOutput, 0, "Il Consiglio dell'Ordine degli ARCHITETTI", False)
                End If
                sOrdine = "della Provincia di " & sProvincia
                Call Stampa_Paragrafo(giFileOutput, 0, sOrdine & "\b0 ", False)
                Call Varia_Font(giFileOutput, "\cf1\f1\fs18 ")
                Call Stampa_RigheVuote(giFileOutput, 1)
                PrintLine(giFileOutput, "\li2500\ri1200\ql")
                sOrdine = "vista l'istanza del \b " & sPresidente & " " & sNome & "\b0 "
                Call Stampa_Paragrafo(giFileOutput, 0, sOrdine, False)
                Call Stampa_RigheVuote(giFileOutput, 1)
                PrintLine(giFileOutput, "\li2500\ri1200\qc")
                Call Stampa_Paragrafo(giFileOutput, 0, "\b ESPRIME PARERE\b0 ", False)
                Call Stampa_RigheVuote(giFileOutput, 1)
                PrintLine(giFileOutput, "\li2500\ri1200\qj")
                sOrdine = "che i compensi richiesti, per le prestazioni espletate e riassunte nelle voci dichiarate dallo stesso professionista sono rispondenti alla tariffa professionale ed ammontano a : "
                Call Stampa_Paragrafo(giFileOutput, 0, sOrdine, False)
                sOrdine = "Compensi (Onorari e Spese) : Euro \b " & nTotale.ToString("N") & "\b0 "
                sOrdine = sOrdine & " (\b " & ImportoInLettere(nTotale) & "\b0 ) al netto dei contributi obbligatori per legge e I.V.A."
                Call Stampa_Paragrafo(giFileOutput, 0, sOrdine, False)
                ' Only the percentage part goes through Tronca, so with a fixed part of 50, a
                ' percentage of 0.5 and nTotale 1234.567, 6.17283 is truncated to 6.17, giving
                ' 56.17.
                deTronca = gcsTassaParerePF + Tronca(gcsTassaParerePP * nTotale / 100, 2, "")
                sOrdine = "Tassa Ordine per rilascio parere : Euro " & deTronca.ToString("N")
                Call Stampa_Paragrafo(giFileOutput, 0, sOrdine, False)
                Call Stampa_RigheVuote(giFileOutput, 1)
                Call Stampa_Paragrafo(giFileOutput, 0, sProvincia.Trim(" "c) & ", lì " & Now.ToString("dddd dd MMMM yyyy"), False)
                Call Stampa_RigheVuote(giFileOutput, 1)
                PrintLine(giFileOutput, "\li3800\ri1000\qc")
                Call Stampa_Paragrafo(giFileOutput, 0, "IL PRESIDENTE", False)
                Call Stampa_Paragrafo(giFileOutput, 0, sPresidente & "\b " & gcsPresidenteOrdine & "\b0", False)
                PrintLine(giFileOutput, "\pard")
            End If

            ' When gsParcella is "SUP" the output is not passed to Finalizza_FileRTF here. Every
            ' other value finalises it.
            If gsParcella <> "SUP" Then
                'per il File RTF chiude a Word
                Call Finalizza_FileRTF(giFileOutput)
            End If

            Return True

        Catch ex As Exception
            Call Finalizza_FileRTF(giFileOutput)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' NumeroCompenso is ByRef and is incremented only when the surcharge is actually printed. If
    ''' both PercentualeUrgenza and gctUrgenza are 0, or the base is 0, the function prints nothing
    ''' and returns 0. The Grassetto parameter hides the Grassetto function inside this body.
    ''' </summary>
    Function OnorarioPerSpecialeUrgenza(ByRef NumeroCompenso As Integer, ByVal OnorarioSuCuiCalcolareLaUrgenza As Double, Optional ByVal OnorarioDiFase As Boolean = True, Optional ByVal ConRiepilogo As Boolean = False, Optional ByVal Grassetto As Boolean = True, Optional ByVal PercentualeUrgenza As Double = 0) As Double
        'Stampa L'ONORARIO PER URGENZA nella forma
        Dim I As Byte
        Dim J As Byte

        'In pratica, un onorario in più calcolato in funzione di quello di cui è
        'mplementazione su quest'altro.

        'Percentuale concordata di urgenza
        If PercentualeUrgenza = 0 Then PercentualeUrgenza = gctUrgenza
        'Esce se l'urgenza è assente
        If PercentualeUrgenza = 0 Or OnorarioSuCuiCalcolareLaUrgenza = 0 Then Return 0
        NumeroCompenso += 1
        If OnorarioDiFase = True Then
            I = 5
            J = 9
        Else
            I = 0
            J = 5
        End If

        'STAMPA IL TOTALE RABBOZZO ED IL RIPORTO PARZIALE SE RICHIESTO
        If ConRiepilogo Then
            Call TracciaLinea(-1, -1)
            Call ScriveONORARIO(-1, "Onorario Totale : ", OnorarioSuCuiCalcolareLaUrgenza, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If

        ' After the increment, NumeroCompenso is zero only if the caller passed -1; otherwise the
        ' heading is numbered, for example "3 - MAGGIORAZIONE...".
        If NumeroCompenso Then
            Call Stampa_Paragrafo(giFileOutput, I, Format(NumeroCompenso, "# - ") & "MAGGIORAZIONE PER SPECIALE URGENZA (art. 2 Legge 143/49)", True)
        Else
            Call Stampa_Paragrafo(giFileOutput, I, " - MAGGIORAZIONE PER SPECIALE URGENZA (art. 2 Legge 143/49)", True)
        End If
        'STAMPA RIGHE SPECIFICHE DI CALCOLO ONORARIO URGENTE
        Call Stampa_Paragrafo(giFileOutput, J, "sull'Onorario maggiorabile di € " & OnorarioSuCuiCalcolareLaUrgenza.ToString("N"), False)
        ' ToString("N") formats with the current culture, so the separators depend on the
        ' machine's settings.
        Call Stampa_Paragrafo(giFileOutput, J, "Maggiorazione concordata per urgenza : " & PercentualeUrgenza.ToString("N") & "%", False)
        'StampAONORARIO PIù URGENTE
        Return ScriveONORARIO(J, "", PercentualeUrgenza, 102, OnorarioSuCuiCalcolareLaUrgenza, -2, 0, 0, 0, 0, 0, 0, Grassetto, False, Nothing, True)
    End Function

End Module
