' Computes a professional fee for the "INC" kind of service. INC_DATI fills the module-level
' parcel state from the forms, or from the saved data file when the parcel is not new, and writes
' it to a temporary file. INC_ONORARIO reads that file back through LeggeDatiParcella and groups
' the lots by class. It builds a share per group from StringaPrestazioniIC's divisors and
' AliquoteLegge143's tables, then prints an RTF report and returns the fee and accessory
' compensation. Both entry points share the module fields, so their reads and writes must stay in
' the same field order.
Imports System.Math

Imports LORLANO.PIAModuloRutineRTF
Imports LORLANO.PiaRutine_Segnalazioni
Imports LORLANO.PiaRutine_Riutilizzabili
Imports LORLANO.PiaModuloRutine

Module PIA_INC
    ''' <summary>
    ''' Service code written first in the header; INC_DATI always sets it to "INC" before anything
    ''' is read or written.
    ''' </summary>
    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' Header text blocks passed to the shared header routines; a new parcel starts each with one
    ''' empty element.
    ''' </summary>
    Dim Committente(), Lavoro(), Documentazione(), Note() As String

    Dim Tipologia As String
    ''' <summary>
    ''' Number of lots in use; only Dati(1) to Dati(nLotti) are read, written or calculated.
    ''' </summary>
    Dim nLotti As Integer
    ''' <summary>
    ''' Lot table with indices 0 to 20, holding at most 20 lots starting at index 1; INC_ONORARIO
    ''' also reads Dati(0) as the "previous lot" of the first one.
    ''' </summary>
    Dim Dati(20) As DatiLotto


    ''' <summary>
    ''' Restores the module state in the same order INC_DATI writes it, then reads the complementary
    ''' data. It returns True only when every step succeeds; each failure path closes the file
    ''' first.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        Dim iFile As Integer, I As Integer

        LeggeDatiParcella = False

        Try
            ' iFile is never assigned here, so the header read must supply the file number that
            ' every later Input and FileClose uses.
            If (Not (LeggeDatiIntestazione(iFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, ""))) Then
                FileClose(iFile)
                Exit Function
            End If

            Input(iFile, Tipologia)

            Input(iFile, nLotti)
            ' A count above 20 indexes past Dati; the exception lands in the Catch, which reports
            ' it and returns False.
            For I = 1 To nLotti
                Input(iFile, Dati(I).Classe)
                Input(iFile, Dati(I).Tariffa)
                Input(iFile, Dati(I).N1)
                Input(iFile, Dati(I).N4)
            Next

            ' The complementary data follows the lots, so it must be read last.
            If (Not (LeggeDatiComplementari(iFile))) Then
                FileClose(iFile)
                Exit Function
            End If

            FileClose(iFile)
        Catch ex As Exception
            ' Exit Function returns the False set at the start; error code 3 names the parcel data
            ' file.
            FileClose(iFile)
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
    Public Sub INC_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        Dim iFile As Integer, I As Integer

        TipologiaPrestazione = "INC"

        ' A new parcel starts from defaults; otherwise the saved file is loaded so the forms show
        ' the previous values.
        If gNuovaParcella Then
            ReDim Committente(0) : Committente(0) = ""
            ReDim Lavoro(0) : Lavoro(0) = ""
            ReDim Documentazione(0) : Documentazione(0) = ""
            ReDim Note(0) : Note(0) = ""
            Tipologia = "NORMALE"
            nLotti = 0
            ' Il primo lotto propone la classe 1/a; la tariffa la propone la form.
            For I = 1 To 20
                ' All 20 slots are cleared so the lot form never shows leftovers from an earlier
                ' parcel.
                Dati(I) = New DatiLotto("", "")
            Next
            Dati(1) = New DatiLotto("1/a", "")

            ' These global settings are reset here so a new parcel does not inherit values from
            ' the previous one.
            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0
        Else
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If
        End If

        If Not InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        ' INC_ONORARIO non distingue le percentuali di progettazione e direzione: la tipologia
        ' SCISSA non si offre.
        If ScegliTipologia(Tipologia, True, True, True, False) Then
            ' A True result from ScegliTipologia is treated as the user abandoning.
            Interrotto = True : Exit Sub
        End If

        Dim frmLotti As New PIA_5_P_INC
        frmLotti.NumeroLotti = nLotti
        ' The form receives all 20 slots, but only the first NumeroLotti are copied back; later
        ' slots keep their old content, which is neither written nor read.
        For I = 1 To 20
            frmLotti(I) = Dati(I)
        Next
        frmLotti.ShowDialog()
        If frmLotti.Abbandona Then
            frmLotti.Dispose() : Interrotto = True : Exit Sub
        End If
        nLotti = frmLotti.NumeroLotti
        For I = 1 To nLotti
            Dati(I) = CType(frmLotti(I), DatiLotto)
        Next
        frmLotti.Dispose()

        Try
            ' The header write also supplies the file number used below, just as the header read
            ' does in LeggeDatiParcella.
            If Not ScriveDatiIntestazione(iFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(iFile)
                Interrotto = True : Exit Sub
            End If
            WriteLine(iFile, Tipologia)
            WriteLine(iFile, nLotti)
            For I = 1 To nLotti
                ' One record per lot with the four fields in the order LeggeDatiParcella reads
                ' them: Classe, Tariffa, N1, N4.
                WriteLine(iFile, Dati(I).Classe, Dati(I).Tariffa, Dati(I).N1, Dati(I).N4)
            Next
            FileClose(iFile)
        Catch ex As Exception
            FileClose(iFile)
            ' Error code 6 reports a failed write; the temporary file name is then left unset.
            ErroreIO(6, "", ex.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Reached only when everything succeeded, so on abandonment FileTemporaneo keeps whatever
        ' the caller passed.
        FileTemporaneo = gsCartellaPia & "$tempPIA"
    End Sub


    ''' <summary>
    ''' Sets CalcoloEseguito to False on any failure or zero fee but never sets it to True, so on
    ''' success the caller's value stays. OnorarioParcella comes from the executed amounts (N4) of
    ''' each lot. CompensiAccessoriParcella is based on ImportoTotale.
    ''' </summary>
    Public Sub INC_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)
        'Conclusione : rende Calcolo_Eseguito True se tutto è andato bene
        'e compila Onorario_parcella  e Compensi_accessori_parcella
        '
        Dim Su As Double
        Dim Commento As String = ""
        Dim Modificatori(10) As Double
        Dim NumLavoriP As Integer
        Dim NumLottiCl As Integer
        Dim J As Integer, k As Integer
        Dim Netto As Double
        Dim StrPrestazioni As String
        Dim NumeroALetteraTP As Boolean
        Dim PercCmp As Double
        Dim NumItem As Integer

        Dim ImportoTotaleANC As Double = 0, ImportoTotale As Double = 0
        Dim TotComp As Double
        Dim CategorieP() As String, LavoriP() As Integer, ImportoP() As Double
        Dim ImportoANC() As Double, ImportoP_s() As Double, ImportoRif() As Double
        Dim Minimo As Double
        Dim Maggior As Double
        Dim Aliquote1(10) As Double
        Dim OnorarioTeoricoProgetto As Double
        Dim DescAlt(5) As String

        Try
            ' Tariff descriptions, indexed by the lot's Tariffa minus 3: tariff 4 selects entry 1
            ' and tariff 5 selects entry 2.
            DescAlt(1) = "D.M. 29-giugno-1981"
            DescAlt(2) = "D.M. 11-giugno-1987"

            If (Not (LeggeDatiParcella())) Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' NumLottiCl sizes the per-group arrays, whose slots 1 to NumLottiCl are filled by the
            ' grouping loop below.
            NumLottiCl = ContaLeClassi(nLotti, Dati)

            ReDim CategorieP(NumLottiCl), LavoriP(NumLottiCl), ImportoP(NumLottiCl), ImportoP_s(NumLottiCl)
            ReDim ImportoANC(NumLottiCl), ImportoRif(NumLottiCl)


            ' Groups runs of adjacent lots that share a class. For classes 1/a, 1/a, 3/b you get
            ' group 1 (two lots) and group 2 (one lot), with N1 summed into ImportoP and N4 into
            ' ImportoP_s. Equal classes that are not adjacent open separate groups.
            J = 0
            For k = 1 To nLotti
                If (Dati(k).Classe <> Dati(k - 1).Classe) Then
                    J = J + 1
                End If
                LavoriP(J) = LavoriP(J) + 1
                ImportoP(J) = ImportoP(J) + Dati(k).N1
                ImportoP_s(J) = ImportoP_s(J) + Dati(k).N4
                CategorieP(J) = Dati(k).Classe
            Next k

            ' The reference amount per group: for NORMALE it is the larger of the design sum and
            ' the executed sum, e.g. N1 100 and N4 120 give 120; for other types it is the
            ' executed sum.
            For J = 1 To NumLottiCl
                ImportoANC(J) = ImportoP(J)
                Select Case (Tipologia)
                    Case "NORMALE"
                        ImportoRif(J) = Max(ImportoANC(J), ImportoP_s(J))
                    Case Else
                        ImportoRif(J) = ImportoP_s(J)
                End Select
            Next

            For J = 1 To NumLottiCl
                ImportoTotaleANC = ImportoTotaleANC + ImportoANC(J)
            Next J
            For J = 1 To NumLottiCl
                ImportoTotale = ImportoTotale + ImportoRif(J)
            Next J

            ' For NORMALE the total is at least the design total. With groups (100, 120) and (80,
            ' 50) the total is 120+80 = 200 against a design total of 180, so it stays 200.
            If (Tipologia = "NORMALE") Then
                ImportoTotale = Max(ImportoTotale, ImportoTotaleANC)
            End If

            ' In a multi-service parcel the header and conclusion are printed elsewhere; this
            ' routine prints only its own section.
            If (Not gbMultiPrestazione) Then
                If (Not (StampaIntestazione(Committente, Lavoro, Documentazione, Note, Tipologia, False, False, 0))) Then
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

            'Parte per determinare le prestazioni 
            'e le rispettive aliquote.
            StampaDatiClassi(CategorieP, ImportoP, Nothing, Nothing, ImportoP_s, Nothing, "C"c, Nothing, Tipologia, Nothing, Nothing, False, Nothing)
            ' Fills Commento and Modificatori, which drive the per-group share Su below.
            StrPrestazioni = StringaPrestazioniIC(Commento, Modificatori)
            StampaIntestazioneOnorari(Commento, StrPrestazioni)

            NumItem = NumItem + 1
            Stampa_Paragrafo(giFileOutput, 1, Format(NumItem, "# - ") & "ONORARIO A PERCENTUALE ", True)

            NumLavoriP = 0
            'Calcolo dell'onorario per i lavori da progettare
            For J = 1 To NumLottiCl
                ' Netto accumulates executed amounts within the current group only, so it restarts
                ' at each class.
                Netto = 0
                'La sicurezza non c'entra niente con le aliquote scelte (sempre H=1% H '=1%)
                'Così come viene passata questa aliquota non entra mai nella
                'somma
                AliquoteLegge143(CategorieP(J), "", Aliquote1)

                ' Adds each table share divided by its divisor, skipping zero divisors. For class
                ' 1/a with divisor 1 for a and 2 for c, Su = 0.1/1 + 0.25/2 = 0.225. Every table
                ' sums to 1, so with all ten divisors set to 1 Su is 1.
                Su = 0
                For k = 1 To 10
                    If (Modificatori(k)) Then
                        Su = Su + Aliquote1(k) * (1 / Modificatori(k))
                    End If
                Next
                Su = Tronca(Su, 7, "")


                ' Groups are labelled a, b, c, ... from Chr(96 + J); 20 lots never reach past the
                ' alphabet.
                Stampa_Paragrafo(giFileOutput, 5, Chr(96 + J) & " - CLASSE/CATEGORIA : " & CategorieP(J), True)
                Stampa_Paragrafo(giFileOutput, 9, "PRESTAZIONI : " & StrPrestazioni _
                                  & " ( aliquota = " & Su.ToString & " )", False)

                ' NumLavoriP walks Dati in order across all groups, which matches the grouping
                ' because each group is a run of adjacent lots.
                For k = 1 To LavoriP(J)
                    NumLavoriP = NumLavoriP + 1
                    If Dati(NumLavoriP).N4 <> 0 OrElse Dati(NumLavoriP).N1 <> 0 Then
                        ' The tariff description is printed only for lots with a non-zero amount.
                        Stampa_Paragrafo(giFileOutput, 9, "Percentuali da Tabella A del " & DescAlt(CInt(Dati(NumLavoriP).Tariffa) - 3), True)
                    End If

                    ' Design amounts are shown only for NORMALE, matching the use of N1 in
                    ' ImportoRif.
                    If (Dati(NumLavoriP).N1 <> 0 AndAlso Tipologia = "NORMALE") Then
                        ScriveIMPORTO(9, "Lavori di progetto", Dati(NumLavoriP).N1, 40, False, True)
                    End If
                    If (Dati(NumLavoriP).N4 <> 0) Then
                        ScriveIMPORTO(9, "Lavori eseguiti   ", Dati(NumLavoriP).N4, 40, False, True)
                    End If
                    ' PercentualeDoppia works from the group's reference amount. It returns
                    ' whether the split mode applies and fills Minimo, Maggior and PercCmp, which
                    ' StampaPercentuali prints and the fee lines below use.
                    NumeroALetteraTP = PercentualeDoppia(Dati(NumLavoriP).Classe, Dati(NumLavoriP).Tariffa, ImportoRif(J), Minimo, Maggior, PercCmp)
                    StampaPercentuali(NumeroALetteraTP, Maggior, PercCmp, Minimo, ImportoRif(J), 9, " di Tabella A")

                    ' Only lots with executed works add to the fee. In split mode the part of the
                    ' group's running amount up to Minimo uses Maggior and the rest uses PercCmp.
                    ' With Minimo 100, Netto 60 and N4 70, 40 goes at Maggior and 30 at PercCmp.
                    If (Dati(NumLavoriP).N4 <> 0) Then
                        If (Not NumeroALetteraTP) Then
                            OnorarioTeoricoProgetto = OnorarioTeoricoProgetto + _
                            ScriveONORARIO(9, "", Su, 7, Maggior, 30, Dati(NumLavoriP).N4, -2, 0, 0, 0, 0, False, False, Nothing, True)
                        ElseIf (NumeroALetteraTP = True) Then
                            If (Netto >= Minimo) Then
                                OnorarioTeoricoProgetto = OnorarioTeoricoProgetto + _
                                ScriveONORARIO(9, "", Su, 7, PercCmp, 30, Dati(NumLavoriP).N4, -2, 0, 0, 0, 0, False, False, Nothing, True)
                            ElseIf (Netto + Dati(NumLavoriP).N4 > Minimo) Then
                                OnorarioTeoricoProgetto = OnorarioTeoricoProgetto + _
                                ScriveONORARIO(9, "", Su, 7, Maggior, 30, Minimo - Netto, -2, 0, 0, 0, 0, False, False, Nothing, True)
                                OnorarioTeoricoProgetto = OnorarioTeoricoProgetto + _
                                ScriveONORARIO(9, "", Su, 7, PercCmp, 30, Dati(NumLavoriP).N4 - (Minimo - Netto), -2, 0, 0, 0, 0, False, False, Nothing, True)
                            Else
                                OnorarioTeoricoProgetto = OnorarioTeoricoProgetto + _
                                ScriveONORARIO(9, "", Su, 7, Maggior, 30, Dati(NumLavoriP).N4, -2, 0, 0, 0, 0, False, False, Nothing, True)
                            End If
                        End If

                    End If
                    ' Updated after the fee lines, so Netto holds only the lots before the current
                    ' one in this group.
                    Netto = Netto + Dati(NumLavoriP).N4
                Next
            Next

            ' NumeroALetteraTP here is the last lot's value; the total line is skipped only for a
            ' single lot in split mode.
            If (nLotti <> 1 OrElse Not NumeroALetteraTP) Then
                TracciaLinea(-1, -1)
                If (OnorarioTeoricoProgetto <> 0) Then
                    ScriveONORARIO(-1, "Onorario Totale", OnorarioTeoricoProgetto, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If
            End If

            OnorarioParcella = OnorarioTeoricoProgetto

            'Controlla se ci sono lavori da progettare
            If (OnorarioParcella = 0) Then
                Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If
            TotComp = OnorarioParcella
            'Compensi accessori
            CompensiAccessoriParcella = StampaCompensiAccessori(NumItem, 0, ImportoTotale, TotComp, 0, 0, True, False, 0)
            'Scrive le conclusioni che comprendono spese generali IVA
            If (Not gbMultiPrestazione) Then
                ' A failed conclusion is reported with calculation error 4.
                If (Not (StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0))) Then
                    ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any exception, including index errors from the lot or class data, ends with
            ' calculation error 2 and CalcoloEseguito False.
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try
    End Sub

    ''' <summary>
    ''' Reads the service definition file CFINC.PIA and returns the service formula text. It also
    ''' fills Commento from the four descriptions and Modificatori with each letter's divisor at
    ''' that letter's share index. If the file cannot be read it returns "" and leaves Commento and
    ''' Modificatori untouched.
    ''' </summary>
    Private Function StringaPrestazioniIC(ByRef Commento As String, ByRef Modificatori() As Double) As String
        Dim iFile As Integer
        Dim NumPrestazIC As Integer, i As Integer

        Dim StringaPrestazioni As String = ""
        Dim Addendi() As String, Divisori() As Double
        Dim DescrizioneIC(4) As String

        iFile = FreeFile()
        Try
            ' Layout: four description/extra field pairs, the count plus one extra field, then per
            ' service a letter, a divisor and one extra field.
            FileOpen(iFile, gsCartellaPia & "CFINC.PIA", OpenMode.Input)
            For i = 1 To 4
                Input(iFile, DescrizioneIC(i))
                ' Passing a literal discards the extra field that follows each value.
                Input(iFile, "")
            Next
            Input(iFile, NumPrestazIC)
            Input(iFile, "")
            ReDim Addendi(NumPrestazIC), Divisori(NumPrestazIC)
            For i = 1 To NumPrestazIC
                Input(iFile, Addendi(i))
                Input(iFile, Divisori(i))
                Input(iFile, "")
            Next i
            FileClose(iFile)
        Catch ex As Exception
            FileClose(iFile)
            ErroreIO(2, "CFINC.PIA", ex.Message)
            Return StringaPrestazioni 'niente prestazioni ""
        End Try

        ' The four descriptions joined, each followed by a space.
        Commento = ""
        For i = 1 To 4
            Commento = Commento & DescrizioneIC(i) & " "
        Next

        StringaPrestazioni = ""
        ' Services with divisor 0 are left out. Divisor 1 prints the bare letter; others print
        ' "(1/d)". Letter a with 1 and c with 2 give "+a+(1/2)c".
        For i = 1 To NumPrestazIC
            If (Divisori(i) <> 0) Then
                If Divisori(i) = 1 Then
                    StringaPrestazioni = StringaPrestazioni & "+" & Addendi(i)
                Else
                    StringaPrestazioni = StringaPrestazioni & "+(1/" & Divisori(i).ToString("G") & ")" & Addendi(i)
                End If
            End If
        Next i

        ' Drops only the leading "+", so the example becomes "a+(1/2)c".
        If StringaPrestazioni.StartsWith("+") Then StringaPrestazioni = StringaPrestazioni.Remove(0, 1)

        ' Only the first NumPrestazIC entries are cleared; higher indices keep what the caller
        ' passed in.
        For i = 1 To NumPrestazIC
            Modificatori(i) = 0
        Next
        ' Letters a to i and then l map to indices 1 to 10, the same order as the share tables. A
        ' repeated letter keeps the last divisor, and unknown letters appear in the text but set
        ' no divisor.
        For i = 1 To NumPrestazIC
            If (Addendi(i) = "a") Then Modificatori(1) = Divisori(i)
            If (Addendi(i) = "b") Then Modificatori(2) = Divisori(i)
            If (Addendi(i) = "c") Then Modificatori(3) = Divisori(i)
            If (Addendi(i) = "d") Then Modificatori(4) = Divisori(i)
            If (Addendi(i) = "e") Then Modificatori(5) = Divisori(i)
            If (Addendi(i) = "f") Then Modificatori(6) = Divisori(i)
            If (Addendi(i) = "g") Then Modificatori(7) = Divisori(i)
            If (Addendi(i) = "h") Then Modificatori(8) = Divisori(i)
            If (Addendi(i) = "i") Then Modificatori(9) = Divisori(i)
            If (Addendi(i) = "l") Then Modificatori(10) = Divisori(i)
        Next
        Return StringaPrestazioni
    End Function

    ''' <summary>
    ''' Loads the ten shares for a class into Aliquote. It then sums shares 1 to 6 into
    ''' AliquotaProgettazione and shares 7 to 10 into AliquotaDirezione for the letters found in
    ''' StringaPrestazioni. INC_ONORARIO passes "", so both sums come out 0 there.
    ''' </summary>
    Private Sub AliquoteLegge143(ByVal Classe As String, ByVal StringaPrestazioni As String, ByRef Aliquote() As Double, Optional ByRef AliquotaProgettazione As Double = 0, Optional ByRef AliquotaDirezione As Double = 0)
        ' The first character picks the table; classes 1 and 7 also look at the last character. A
        ' class matching no case leaves Aliquote as it was, and an empty class throws from
        ' Substring.
        Select Case Classe.Substring(0, 1)
            Case "1"
                Select Case Classe.Substring(Classe.Length - 1, 1)
                    Case "a", "b", "c", "d"
                        Aliquote(1) = 0.1
                        Aliquote(2) = 0.02
                        Aliquote(3) = 0.25
                        Aliquote(4) = 0.1
                        Aliquote(5) = 0.15
                        Aliquote(6) = 0.03
                        Aliquote(7) = 0.25
                        Aliquote(8) = 0
                        Aliquote(9) = 0.03
                        Aliquote(10) = 0.07
                    Case "f", "g"
                        Aliquote(1) = 0.08
                        Aliquote(2) = 0.02
                        Aliquote(3) = 0.28
                        Aliquote(4) = 0.08
                        Aliquote(5) = 0.04
                        Aliquote(6) = 0.05
                        Aliquote(7) = 0.35
                        Aliquote(8) = 0
                        Aliquote(9) = 0.03
                        Aliquote(10) = 0.07
                    ' Any class 1 ending other than a, b, c, d, f or g uses this table.
                    Case Else
                        Aliquote(1) = 0.12
                        Aliquote(2) = 0.02
                        Aliquote(3) = 0.28
                        Aliquote(4) = 0.08
                        Aliquote(5) = 0.2
                        Aliquote(6) = 0.03
                        Aliquote(7) = 0.2
                        Aliquote(8) = 0
                        Aliquote(9) = 0.02
                        Aliquote(10) = 0.05
                End Select
            Case "2", "3"
                Aliquote(1) = 0.12
                Aliquote(2) = 0.03
                Aliquote(3) = 0.22
                Aliquote(4) = 0.1
                Aliquote(5) = 0.08
                Aliquote(6) = 0.1
                Aliquote(7) = 0.15
                Aliquote(8) = 0
                Aliquote(9) = 0.15
                Aliquote(10) = 0.05
            Case "4"
                Aliquote(1) = 0.08
                Aliquote(2) = 0.02
                Aliquote(3) = 0.18
                Aliquote(4) = 0.07
                Aliquote(5) = 0.05
                Aliquote(6) = 0.1
                Aliquote(7) = 0.2
                Aliquote(8) = 0
                Aliquote(9) = 0.2
                Aliquote(10) = 0.1
            Case "5"
                Aliquote(1) = 0.12
                Aliquote(2) = 0.03
                Aliquote(3) = 0.3
                Aliquote(4) = 0.07
                Aliquote(5) = 0.08
                Aliquote(6) = 0
                Aliquote(7) = 0.15
                Aliquote(8) = 0.12
                Aliquote(9) = 0.13
                Aliquote(10) = 0
            Case "6"
                Aliquote(1) = 0.07
                Aliquote(2) = 0.03
                Aliquote(3) = 0.15
                Aliquote(4) = 0.12
                Aliquote(5) = 0.1
                Aliquote(6) = 0.08
                Aliquote(7) = 0.25
                Aliquote(8) = 0
                Aliquote(9) = 0.05
                Aliquote(10) = 0.15
            Case "7"
                Select Case Classe.Substring(Classe.Length - 1, 1)
                    Case "a"
                        Aliquote(1) = 0.04
                        Aliquote(2) = 0.01
                        Aliquote(3) = 0.15
                        Aliquote(4) = 0.05
                        Aliquote(5) = 0.15
                        Aliquote(6) = 0.1
                        Aliquote(7) = 0.3
                        Aliquote(8) = 0
                        Aliquote(9) = 0.05
                        Aliquote(10) = 0.15
                    Case "b"
                        Aliquote(1) = 0.055
                        Aliquote(2) = 0.015
                        Aliquote(3) = 0.135
                        Aliquote(4) = 0.045
                        Aliquote(5) = 0.15
                        Aliquote(6) = 0.1
                        Aliquote(7) = 0.3
                        Aliquote(8) = 0
                        Aliquote(9) = 0.05
                        Aliquote(10) = 0.15
                    Case "c"
                        Aliquote(1) = 0.07
                        Aliquote(2) = 0.02
                        Aliquote(3) = 0.12
                        Aliquote(4) = 0.04
                        Aliquote(5) = 0.15
                        Aliquote(6) = 0.1
                        Aliquote(7) = 0.3
                        Aliquote(8) = 0
                        Aliquote(9) = 0.05
                        Aliquote(10) = 0.15
                End Select
            Case "8"
                Aliquote(1) = 0.1
                Aliquote(2) = 0.03
                Aliquote(3) = 0.15
                Aliquote(4) = 0.05
                Aliquote(5) = 0.12
                Aliquote(6) = 0.1
                Aliquote(7) = 0.25
                Aliquote(8) = 0
                Aliquote(9) = 0.05
                Aliquote(10) = 0.15
            Case "9"
                Aliquote(1) = 0.07
                Aliquote(2) = 0.03
                Aliquote(3) = 0.2
                Aliquote(4) = 0.05
                Aliquote(5) = 0.2
                Aliquote(6) = 0.1
                Aliquote(7) = 0.2
                Aliquote(8) = 0
                Aliquote(9) = 0.1
                Aliquote(10) = 0.05
        End Select


        ' Each comparison is True when the letter occurs anywhere in the text. True converts to
        ' -1, so negating adds that share, whatever its divisor. With "a+(1/2)c" and class 1/a the
        ' result is 0.1 + 0.25 = 0.35.
        AliquotaProgettazione = -((StringaPrestazioni.IndexOf("a", 0) = -1) = False) * Aliquote(1) - _
                (StringaPrestazioni.IndexOf("b", 0) = -1 = False) * Aliquote(2) - _
                (StringaPrestazioni.IndexOf("c", 0) = -1 = False) * Aliquote(3) - _
                (StringaPrestazioni.IndexOf("d", 0) = -1 = False) * Aliquote(4) - _
                (StringaPrestazioni.IndexOf("e", 0) = -1 = False) * Aliquote(5) - _
                (StringaPrestazioni.IndexOf("f", 0) = -1 = False) * Aliquote(6)

        ' Same rule for letters g, h, i and l; "a+(1/2)c" contains none of them, so this gives 0.
        AliquotaDirezione = -((StringaPrestazioni.IndexOf("g", 0) = -1) = False) * Aliquote(7) - _
                (StringaPrestazioni.IndexOf("h", 0) = -1 = False) * Aliquote(8) - _
                (StringaPrestazioni.IndexOf("i", 0) = -1 = False) * Aliquote(9) - _
                (StringaPrestazioni.IndexOf("l", 0) = -1 = False) * Aliquote(10)
    End Sub
End Module
