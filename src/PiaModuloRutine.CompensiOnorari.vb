' Computes professional fees for engineering work and writes each step of the calculation to the
' RTF-formatted output on giFileOutput, returning the amounts so callers can total them. The lot
' functions get a services percentage from AliquotaDellePrestazioniSvolte and a rate split from
' PercentualeDoppia, print headings with Stampa_Paragrafo, and add up what ScriveONORARIO returns
' for each priced portion. Functions that take ImportoProgressivoClasse by reference share a
' running class total, so the lots of one class must be passed in sequence with the same variable.
' Accessory charges take their percentage from global settings, and the number helpers write
' amounts in Italian words and truncate decimals through their text.
Partial Module PiaModuloRutine

#Region "CALCOLO DEL COMPENSO BASE"

    ''' <summary>
    ''' Prints the difficulty surcharge block and returns exactly what ScriveONORARIO yields for the
    ''' base fee and the percentage gctDifficoltà. NumeroCompenso is the caller's running item
    ''' counter and is advanced here. With no agreed surcharge, the function leaves the counter
    ''' untouched, prints nothing and returns 0.
    ''' </summary>
    Public Function OnorarioPerParticolareDifficoltà(ByRef NumeroCompenso As Integer, _
                                                     ByVal OnorarioSuCuiCalcolareLaDifficoltà As Double, _
                                                     Optional ByVal OnorarioDiFase As Boolean = True, _
                                                     Optional ByVal ConRiepilogo As Boolean = False, _
                                                     Optional ByVal Grassetto As Boolean = True) As Double

        ' Indent columns for the heading and the detail lines. A phase fee is indented deeper (5
        ' and 9) than a standalone one (0 and 5).
        Dim WordColonna1 As Byte
        Dim WordColonna2 As Byte

        ' The guard comes before the increment, so a zero surcharge does not use up an item
        ' number.
        If gctDifficoltà = 0 Then Exit Function

        NumeroCompenso = NumeroCompenso + 1

        If OnorarioDiFase = True Then
            WordColonna1 = 5
            WordColonna2 = 9
        Else
            WordColonna1 = 0
            WordColonna2 = 5
        End If

        ' Optional recap: a rule and the total fee line are printed ahead of the surcharge
        ' heading.
        If ConRiepilogo = True Then
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Totale : ", OnorarioSuCuiCalcolareLaDifficoltà, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If

        ' After the increment, zero means the caller started the counter at -1. The heading then
        ' drops the number and adds the supervision wording.
        If NumeroCompenso <> 0 Then
            Stampa_Paragrafo(giFileOutput, WordColonna1, Format(NumeroCompenso, "# - ") & "MAGGIORAZIONE PER PARTICOLARE DIFFICOLTÀ D.L. (art. 17)", True)
        Else
            Stampa_Paragrafo(giFileOutput, WordColonna1, " - MAGGIORAZIONE PER PARTICOLARE DIFFICOLTÀ D.L. (art. 17) o SORVEGLIANZA", True)
        End If
        Stampa_Paragrafo(giFileOutput, WordColonna2, "ONORARIO per sola Direzione Lavori : " & OnorarioSuCuiCalcolareLaDifficoltà.ToString("N"), False)
        Stampa_Paragrafo(giFileOutput, WordColonna2, "Maggiorazione concordata per difficoltà : " & gctDifficoltà.ToString("N") & "%", False)
        OnorarioPerParticolareDifficoltà = ScriveONORARIO(WordColonna2, "", gctDifficoltà, 102, OnorarioSuCuiCalcolareLaDifficoltà, -2, 0, 0, 0, 0, 0, 0, Grassetto, False, Nothing, True)

    End Function
    ''' <summary>
    ''' Design fee for one lot, using the PROGETTAZIONE aliquota of the listed services, with each
    ''' priced portion printed and returned by ScriveONORARIO. Tipo selects the heading: 1 is the
    ''' base fee, while 2 and 3 print the original or fictitious project heading and set both flags
    ''' passed to ScriveONORARIO. Any other Tipo prints no heading and leaves both flags False.
    ''' </summary>
    Public Function OnorarioDelLotto_PRO(ByVal Classe As String, ByVal Tariffa As String, ByVal ImportoDellaClasse As Double, _
                                     ByVal Prestazioni As String, ByVal ImportoDelLotto As Double, _
                                     Optional ByVal Tipo As Byte = 1) As Double

        Dim AliquotaPrestazioni As Double
        Dim Doppia As Boolean
        Dim ImpEsecuzione As Double
        Dim ImpProgettazione As Double
        Dim ImpDirezione As Double

        Dim SenzaPrestazione As Boolean

        Dim DueImporti As Boolean

            AliquotaPrestazioni = AliquotaDellePrestazioniSvolte(Classe, "PROGETTAZIONE", Prestazioni, Nothing, 0)
            If Tipo = 1 Then
                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO BASE", True)
                DueImporti = False
                SenzaPrestazione = False
            End If
            If Tipo = 2 Then
                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO sull'importo di progetto originario", False)
                DueImporti = True
                SenzaPrestazione = True
            End If

            If Tipo = 3 Then
                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO su importo fittizio del progetto", False)
                Stampa_Paragrafo(giFileOutput, 9, "  originario e della colonna + quadro raffronto", False)
                DueImporti = True
                SenzaPrestazione = True
            End If

            ' The split is judged on the whole class amount, not on the lot. The locals passed in
            ' are read back afterwards: ImpProgettazione as the amount where the rate changes, and
            ' ImpEsecuzione and ImpDirezione as the rates before and after it, as the cases in
            ' OnorarioDelLotto_DIR show.
            Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDellaClasse, ImpProgettazione, ImpEsecuzione, ImpDirezione)
            StampaPercentuali(Doppia, ImpEsecuzione, ImpDirezione, ImpProgettazione, ImportoDellaClasse, 11, "")

            Stampa_Paragrafo(giFileOutput, 11, "PRESTAZIONI : " _
                         & StringaDellePrestazioniParziali(Prestazioni, "") _
                         & " ( aliquota = " & AliquotaPrestazioni.ToString("N") & " )", False)

            ' Two-rate case: the portion up to ImpProgettazione is priced at ImpEsecuzione and the
            ' rest of the lot at ImpDirezione, and the two results are summed. Example: a
            ' threshold of 100,000 and a lot of 160,000 give 100,000 at the first rate and 60,000
            ' at the second.
            If Doppia = True Then
                OnorarioDelLotto_PRO = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImpProgettazione, -2, 0, 0, 0, 0, _
                    SenzaPrestazione, DueImporti, Nothing, True)

                OnorarioDelLotto_PRO = OnorarioDelLotto_PRO + ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpDirezione, 30, ImportoDelLotto - ImpProgettazione, -2, 0, 0, 0, 0, _
                                            SenzaPrestazione, DueImporti, Nothing, True)
            Else
                OnorarioDelLotto_PRO = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImportoDelLotto, -2, 0, 0, 0, 0, _
                                    SenzaPrestazione, DueImporti, Nothing, True)
            End If

    End Function

    ''' <summary>
    ''' Fee for supplementary works (lot 1) and varied works (lot 2) of one class, each with its own
    ''' service list, summed into one result. Both lots share the rate split, which is printed once
    ''' at the top. Each priced portion passes 0.75 to ScriveONORARIO ahead of the aliquota. A lot
    ''' of zero is skipped entirely, heading included, so two zero lots print only the percentages
    ''' and return 0.
    ''' </summary>
    Public Function OnorarioDelLotto_PER(ByVal Classe As String, ByVal Tariffa As String, ByVal ImportoDellaClasse As Double, _
                                     ByVal Prestazioni1 As String, ByVal ImportoDelLotto1 As Double, _
                                     ByVal Prestazioni2 As String, ByVal ImportodelLotto2 As Double) As Double

        Dim Doppia As Boolean
        Dim ImpEsecuzione As Double
        Dim ImpProgettazione As Double
        Dim ImpDirezione As Double

        Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDellaClasse, ImpProgettazione, ImpEsecuzione, ImpDirezione)
        StampaPercentuali(Doppia, ImpEsecuzione, ImpDirezione, ImpProgettazione, ImportoDellaClasse, 9, "")

        If ImportoDelLotto1 <> 0 Then
            Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO per LAVORI SUPPLETIVI", True)

            Dim AliquotaPrestazioni As Double
            AliquotaPrestazioni = AliquotaDellePrestazioniSvolte(Classe, "PROGETTAZIONE", Prestazioni1, Nothing, 0)
            Stampa_Paragrafo(giFileOutput, 11, "PRESTAZIONI : " _
                         & StringaDellePrestazioniParziali(Prestazioni1, "") _
                         & " ( aliquota = " & AliquotaPrestazioni.ToString("N") & " )", False)
            ' Same threshold split as OnorarioDelLotto_PRO: the first call covers the portion up
            ' to ImpProgettazione, the second the rest of lot 1.
            If Doppia = True Then
                OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImpProgettazione, -2, 0, 0, False, False, Nothing, True)

                OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni, -2, ImpDirezione, 30, ImportoDelLotto1 - ImpProgettazione, -2, 0, 0, False, False, Nothing, True)
            Else
                OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImportoDelLotto1, -2, 0, 0, False, False, Nothing, True)

            End If
        End If
        ' With no lot 2, the result is whatever lot 1 accumulated.
        If ImportodelLotto2 = 0 Then Exit Function

        Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO per LAVORI VARIATI", True)

        Dim AliquotaPrestazioni2 As Double
        AliquotaPrestazioni2 = AliquotaDellePrestazioniSvolte(Classe, "PROGETTAZIONE", Prestazioni2, Nothing, 0)
        Stampa_Paragrafo(giFileOutput, 11, "PRESTAZIONI : " _
                         & StringaDellePrestazioniParziali(Prestazioni2, "") _
                         & " ( aliquota = " & AliquotaPrestazioni2.ToString("N") & " )", False)
        ' Lot 2 is split against the same threshold on its own; it does not continue from where
        ' lot 1 ended.
        If Doppia = True Then
            OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni2, -2, ImpEsecuzione, 30, ImpProgettazione, -2, 0, 0, False, False, Nothing, True)

            OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni2, -2, ImpDirezione, 30, ImportodelLotto2 - ImpProgettazione, -2, 0, 0, False, False, Nothing, True)
        Else
            OnorarioDelLotto_PER = OnorarioDelLotto_PER + ScriveONORARIO(11, "", 0.75, -2, AliquotaPrestazioni2, -2, ImpEsecuzione, 30, ImportodelLotto2, -2, 0, 0, False, False, Nothing, True)

        End If

    End Function

    ''' <summary>
    ''' Works-direction fee for one lot, using the ESECUZIONE aliquota, with a threshold that runs
    ''' across all lots of the class. ImportoProgressivoClasse holds the amount of the lots already
    ''' processed and is advanced by this lot at the end. OnorarioSoloDL receives the same portions,
    ''' unprinted, each multiplied by wrtImpBase and by its rate and divided by 100.
    ''' </summary>
    Public Function OnorarioDelLotto_DIR(ByVal Classe As String, ByVal Tariffa As String, ByVal ImportoDellaClasse As Double, _
                                     ByVal Prestazioni As String, ByVal ImportoDelLotto As Double, _
                                     ByRef ImportoProgressivoClasse As Double, _
                                     ByRef OnorarioSoloDL As Double) As Double

        Dim AliquotaPrestazioni As Double
        Dim Doppia As Boolean
        Dim ImpEsecuzione As Double
        Dim ImpProgettazione As Double
        Dim ImpDirezione As Double
        Dim SenzaPrestazione As Boolean

        Dim DueImporti As Boolean
        Dim wrtImpBase As Double

        DueImporti = False
        SenzaPrestazione = False

        ' wrtImpBase is passed last and read back only for OnorarioSoloDL.
        AliquotaPrestazioni = AliquotaDellePrestazioniSvolte(Classe, "ESECUZIONE", Prestazioni, Nothing, wrtImpBase)
        Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO BASE", True)

        Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDellaClasse, ImpProgettazione, ImpEsecuzione, ImpDirezione)
        StampaPercentuali(Doppia, ImpEsecuzione, ImpDirezione, ImpProgettazione, ImportoDellaClasse, 11, "")

        Stampa_Paragrafo(giFileOutput, 11, "PRESTAZIONI : " _
                         & StringaDellePrestazioniParziali(Prestazioni, "") _
                         & " ( aliquota = " & AliquotaPrestazioni.ToString("N") & " )", False)

        ' Three cases when two rates apply. If the class has already passed the threshold, the
        ' whole lot takes ImpDirezione. If the lot straddles the threshold, it is split. If the
        ' lot ends below the threshold, the whole lot takes ImpEsecuzione.
        If Doppia = True Then
            If ImportoProgressivoClasse >= ImpProgettazione Then
                OnorarioDelLotto_DIR = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpDirezione, 30, ImportoDelLotto, -2, 0, 0, 0, 0, False, False, Nothing, True)
                ' OnorarioSoloDL is overwritten, not added to, except for the second portion of
                ' the straddling case.
                OnorarioSoloDL = wrtImpBase * ImpDirezione * ImportoDelLotto / 100
            Else
                ' Straddling example: with a threshold of 100,000, 80,000 already processed and a
                ' lot of 50,000, 20,000 is priced at ImpEsecuzione and 30,000 at ImpDirezione.
                ' Both parts also add into OnorarioSoloDL.
                If ImportoProgressivoClasse + ImportoDelLotto > ImpProgettazione Then
                    OnorarioDelLotto_DIR = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImpProgettazione - ImportoProgressivoClasse, -2, 0, 0, 0, 0, False, False, Nothing, True)
                    OnorarioSoloDL = wrtImpBase * ImpEsecuzione * (ImpProgettazione - ImportoProgressivoClasse) / 100

                    OnorarioDelLotto_DIR = OnorarioDelLotto_DIR + ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpDirezione, 30, ImportoDelLotto - (ImpProgettazione - ImportoProgressivoClasse), -2, 0, 0, 0, 0, True, False, Nothing, True)
                    OnorarioSoloDL = OnorarioSoloDL + CDbl(wrtImpBase * ImpDirezione * (ImportoDelLotto - (ImpProgettazione - ImportoProgressivoClasse)) / 100)
                Else
                    OnorarioDelLotto_DIR = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImportoDelLotto, -2, 0, 0, 0, 0, False, False, Nothing, True)
                    OnorarioSoloDL = wrtImpBase * ImpEsecuzione * ImportoDelLotto / 100
                End If
            End If
        Else
            OnorarioDelLotto_DIR = ScriveONORARIO(11, "", AliquotaPrestazioni, -2, ImpEsecuzione, 30, ImportoDelLotto, -2, 0, 0, 0, 0, SenzaPrestazione, DueImporti, Nothing, True)
            OnorarioSoloDL = wrtImpBase * ImpEsecuzione * ImportoDelLotto / 100
        End If

        ' Advanced after every case, so the next call for the same class starts where this lot
        ' ends. For example, 80,000 plus a 50,000 lot leaves 130,000.
        ImportoProgressivoClasse = ImportoProgressivoClasse + ImportoDelLotto

    End Function
    ''' <summary>
    ''' Computes, without printing, the execution fee of a lot as aliquota × rate × amount / 100,
    ''' using the rate split of ImportoDirDellaClasse and the running total
    ''' ImportoProgressivoClasse, truncated to two decimals by Tronca. When ImportoProDellaClasse is
    ''' at least ImportoDirDellaClasse, the whole lot is priced. Otherwise only a lot that pushes
    ''' the running total past ImportoProDellaClasse is priced, and only up to that amount; a lot
    ''' that stays within it returns 0 and only advances the running total.
    ''' </summary>
    Public Function OnorarioDelLotto_DIRPRO(ByVal Classe As String, ByVal Tariffa As String, ByVal ImportoDirDellaClasse As Double, _
                                        ByVal Prestazioni As String, ByVal ImportoDelLotto As Double, _
                                        ByRef ImportoProgressivoClasse As Double, ByVal ImportoProDellaClasse As Double) As Double

        Dim AliquotaPrestazioni As Double
        Dim ImportoProgettazione As Double
        Dim Doppia As Boolean
        Dim ImporParziale As Double
        Dim Importo As Double
        Dim ImportoEsecuzione As Double
        Dim ImpPerLavoriDir As Double
        Dim ImpBase As Double


        OnorarioDelLotto_DIRPRO = 0

        AliquotaPrestazioni = AliquotaDellePrestazioniSvolte(Classe, "ESECUZIONE", Prestazioni, Nothing, ImpBase)

        ' This uses the same three-way threshold split as OnorarioDelLotto_DIR, computed directly
        ' rather than through ScriveONORARIO.
        If ImportoProDellaClasse >= ImportoDirDellaClasse Then
            Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDirDellaClasse, ImportoProgettazione, ImportoEsecuzione, ImpPerLavoriDir)
            If Doppia = True Then
                If ImportoProgressivoClasse >= ImportoProgettazione Then
                    Importo = AliquotaPrestazioni * ImpPerLavoriDir * ImportoDelLotto / 100
                Else
                    If ImportoProgressivoClasse + ImportoDelLotto > ImportoProgettazione Then
                        Importo = AliquotaPrestazioni * ImportoEsecuzione * (ImportoProgettazione - ImportoProgressivoClasse) / 100
                        Importo = Importo + AliquotaPrestazioni * ImpPerLavoriDir * (ImportoDelLotto - (ImportoProgettazione - ImportoProgressivoClasse)) / 100
                    Else
                        Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
                    End If
                End If
            Else
                Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
            End If

            ' Tronca cuts off the digits rather than rounding, so 1234.5678 becomes 1234.56.
            Return Tronca(Importo, 2, "")
        End If

        ' Execution reaches this point only when ImportoProDellaClasse is below
        ' ImportoDirDellaClasse.
        ImporParziale = ImportoProgressivoClasse + ImportoDelLotto

        If ImporParziale <= ImportoProDellaClasse Then

            If ImportoProDellaClasse >= ImportoDirDellaClasse Then
                Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDirDellaClasse, ImportoProgettazione, ImportoEsecuzione, ImpPerLavoriDir)
                If Doppia = True Then
                    If ImportoProgressivoClasse >= ImportoProgettazione Then
                        Importo = AliquotaPrestazioni * ImpPerLavoriDir * ImportoDelLotto / 100
                    Else
                        If ImportoProgressivoClasse + ImportoDelLotto > ImportoProgettazione Then
                            Importo = AliquotaPrestazioni * ImportoEsecuzione * (ImportoProgettazione - ImportoProgressivoClasse) / 100
                            Importo = Importo + AliquotaPrestazioni * ImpPerLavoriDir * (ImportoDelLotto - (ImportoProgettazione - ImportoProgressivoClasse)) / 100
                        Else
                            Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
                        End If
                    End If
                Else
                    Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
                End If

                Return Tronca(Importo, 2, "")
            End If
        Else
            ' The lot is capped at what remains under ImportoProDellaClasse, which is that amount
            ' minus the running total. Example: with a cap of 150,000, 120,000 already processed
            ' and a lot of 50,000, ImporParziale is 170,000, so only 30,000 is priced.
            ImportoDelLotto = ImportoProDellaClasse - (ImporParziale - ImportoDelLotto)
            ' A negative remainder means the running total was already past the cap. Importo is
            ' still 0 at this point, so 0 is returned.
            If ImportoDelLotto < 0 Then
                Return Importo
            End If

            ' The capped amount then goes through the same threshold split.
            Doppia = PercentualeDoppia(Classe, Tariffa, ImportoDirDellaClasse, ImportoProgettazione, ImportoEsecuzione, ImpPerLavoriDir)
            If Doppia = True Then
                If ImportoProgressivoClasse >= ImportoProgettazione Then
                    Importo = AliquotaPrestazioni * ImpPerLavoriDir * ImportoDelLotto / 100
                Else
                    If ImportoProgressivoClasse + ImportoDelLotto > ImportoProgettazione Then
                        Importo = AliquotaPrestazioni * ImportoEsecuzione * (ImportoProgettazione - ImportoProgressivoClasse) / 100
                        Importo = Importo + AliquotaPrestazioni * ImpPerLavoriDir * (ImportoDelLotto - (ImportoProgettazione - ImportoProgressivoClasse)) / 100
                    Else
                        Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
                    End If
                End If
            Else
                Importo = AliquotaPrestazioni * ImportoEsecuzione * ImportoDelLotto / 100
            End If

            Return Tronca(Importo, 2, "")

        End If

        ' Reached only when the lot fits under ImportoProDellaClasse. The running total advances
        ' by the lot, and the result keeps the 0 set at entry.
        ImportoProgressivoClasse = ImportoProgressivoClasse + ImportoDelLotto

    End Function
#End Region


#Region "COMPENSI ACCESSORI"


    ''' <summary>
    ''' Prints the accessory-charges block and returns what ScriveONORARIO gives for the fee and the
    ''' percentage selected by gcaTipoDiPercentuale. Numero is the caller's item counter, advanced
    ''' once the guards pass; a counter that ends at 0 or below gives an unnumbered heading and a
    ''' shallower indent. With SenzaCalcolo, only the percentage line is printed, using
    ''' PercentualePassata, and 0 is returned.
    ''' </summary>
    Public Function StampaCompensiAccessori(ByRef Numero As Integer, ByVal Colonna As Byte, ByVal Importo As Double, _
                                    ByVal Onorario As Double, _
                                    ByVal Maggiorazione1 As Double, _
                                    Optional ByVal Maggiorazione2 As Double = 0, _
                                    Optional ByVal Grassetto As Boolean = True, _
                                    Optional ByVal SenzaCalcolo As Boolean = False, _
                                    Optional ByVal PercentualePassata As Double = 0) As Double


        Dim DestraCol As Integer
        Dim DestraGen As Integer
        Dim CmDestra As String
        Dim TestoPercentuali As String = ""
        Dim Percentuale As Double
        Dim ColonnaPar As Integer
        ' Indents are in RTF twips: the column × 100 on the left and a fixed 2000 on the right.
        DestraCol = Colonna * 100
        DestraGen = 2000

        ' The guards run before the increment, so a skipped block uses up no item number.
        If Importo = 0 OrElse Onorario = 0 Then Return 0
        If gcaTipoDiPercentuale = "ASSEGNATA" AndAlso gcaPercentualeAssegnata = 0 Then Return 0

        Numero = Numero + 1

        If Numero > 0 Then
            Stampa_Paragrafo(giFileOutput, Colonna, Format(Numero, "# -") & " COMPENSI ACCESSORI (art. 13 Legge 143/49)", True)
            ColonnaPar = 5
        Else
            Stampa_Paragrafo(giFileOutput, Colonna, "- COMPENSI ACCESSORI (art. 13 Legge 143/49)", True)
            ColonnaPar = 2
            CmDestra = "\li" & (DestraCol + 200).ToString & "\ri" & DestraGen.ToString
        End If
        ' Example: Colonna 9 with a numbered heading gives \li1400\ri2000. In the unnumbered case
        ' this recomputes the same value assigned above.
        CmDestra = "\li" & (DestraCol + (ColonnaPar * 100)).ToString & "\ri" & DestraGen.ToString
        If SenzaCalcolo = True Then
            Percentuale = PercentualePassata
        Else
            ' PercentualeCompensiAccessori takes Importo by reference and can replace it with
            ' gcaImportoCalcoloCA. It therefore runs before the text below, which then shows the
            ' amount actually used.
            Percentuale = PercentualeCompensiAccessori(Importo)
        End If
        ' An unrecognised gcaTipoDiPercentuale leaves the prefix empty, so only the bare
        ' percentage is printed.
        Select Case gcaTipoDiPercentuale
            Case "ASSEGNATA"
                TestoPercentuali = TestoPercentuali & "Percentuale concordata: "
            Case "CALCOLATA"
                TestoPercentuali = TestoPercentuali & "Percentuale, calcolata secondo le Direttive dell'Ordine, per € " & Importo.ToString("N") & " = "
            Case "NUOVA TARIFFA"
                TestoPercentuali = TestoPercentuali & "Percentuale, calcolata secondo il D.M. 4/4/2001, per € " & Importo.ToString("N") & " = "
            Case "CALABRIA"
                TestoPercentuali = TestoPercentuali & "Percentuale secondo indicazione Circolare della Regione CALABRIA: "
        End Select
        ' The indent is reset, set for the percentage line, then reset again, so later paragraphs
        ' do not inherit it.
        PrintLine(giFileOutput, "\li0\ri0\ql")
        PrintLine(giFileOutput, CmDestra & "\ql")
        Stampa_Paragrafo(giFileOutput, 0, TestoPercentuali & Percentuale.ToString & "%", False)
        PrintLine(giFileOutput, "\li0\ri0\ql")
        If SenzaCalcolo = True Then Return 0

        ' The surcharges join the fee base only after printing: Maggiorazione1 when
        ' gccIncaricoParzialeConCA is "SI", Maggiorazione2 when gccProveGEOConCA is True.
        If gccIncaricoParzialeConCA = "SI" Then
            Onorario = Onorario + Maggiorazione1
        End If
        If gccProveGEOConCA = True Then
            Onorario = Onorario + Maggiorazione2
        End If
        ' Printed one indent step to the right of the heading.
        StampaCompensiAccessori = ScriveONORARIO(Colonna + ColonnaPar, "", Onorario, -2, Percentuale, 30, 0, 0, 0, 0, 0, 0, _
                                                 Grassetto, False, Nothing, True)

    End Function

    ''' <summary>
    ''' Chooses the accessory-charge percentage by gcaTipoDiPercentuale. The two tariff methods ask
    ''' a PiaClassePercentuali object for Valore, ASSEGNATA returns the agreed value, and CALABRIA
    ''' uses amount bands. Importo is ByRef: a nonzero gcaImportoCalcoloCA replaces the caller's
    ''' amount. A zero amount or an unknown method gives 0.
    ''' </summary>
    Function PercentualeCompensiAccessori(ByRef Importo As Double) As Double
        Dim Percentuale As PiaClassePercentuali
        Dim PercentualeNT As PiaClassePercentuali
        Dim importoParz As Double

        PercentualeCompensiAccessori = 0

        If Importo = 0 Then Return 0


        Select Case gcaTipoDiPercentuale
            Case "CALCOLATA"
                Percentuale = New PiaClassePercentuali
                Percentuale.Tipo = "COMPENSI ACCESSORI"
                Percentuale.MetodoCA = gcaTipoDiPercentuale
                ' A nonzero gcaImportoCalcoloCA overrides the lot amount both for the lookup and
                ' in the caller's variable.
                If gcaImportoCalcoloCA = 0 Then
                    Percentuale.Importo = Importo
                Else
                    Percentuale.Importo = gcaImportoCalcoloCA
                    Importo = gcaImportoCalcoloCA
                End If

                ' Valore is read only after Tipo, MetodoCA and Importo are set.
                PercentualeCompensiAccessori = Percentuale.Valore
                Percentuale = Nothing

            Case "NUOVA TARIFFA"
                PercentualeNT = New PiaClassePercentuali
                PercentualeNT.Tipo = "COMPENSI ACCESSORI"
                PercentualeNT.MetodoCA = gcaTipoDiPercentuale

                If gcaImportoCalcoloCA = 0 Then
                    PercentualeNT.Importo = Importo
                Else
                    PercentualeNT.Importo = gcaImportoCalcoloCA
                    Importo = gcaImportoCalcoloCA
                End If
                PercentualeCompensiAccessori = PercentualeNT.Valore
                PercentualeNT = Nothing

            Case "ASSEGNATA"
                PercentualeCompensiAccessori = gcaPercentualeAssegnata
            Case "CALABRIA"
                ' Bands: up to 774685.35 the result is 60. Up to 1549370.7 it is 60 for
                ' FUORIREGIONE and 45 otherwise. Above that it is 60, 45 or 30. The first test
                ' catches the shared boundary 774685.35, and an unlisted gcaResidenzaCollaudatore
                ' leaves 0. Example: 1,000,000 with ENTRO100KM gives 45.
                importoParz = Importo
                If importoParz <= 774685.35 Then
                    PercentualeCompensiAccessori = 60
                ElseIf importoParz >= 774685.35 AndAlso importoParz <= 1549370.7 Then

                    Select Case gcaResidenzaCollaudatore
                        Case "FUORIREGIONE"
                            PercentualeCompensiAccessori = 60
                        Case "OLTRE100KM"
                            PercentualeCompensiAccessori = 45
                        Case "ENTRO100KM"
                            PercentualeCompensiAccessori = 45
                    End Select
                ElseIf importoParz > 1549370.7 Then
                    Select Case gcaResidenzaCollaudatore
                        Case "FUORIREGIONE"
                            PercentualeCompensiAccessori = 60
                        Case "OLTRE100KM"
                            PercentualeCompensiAccessori = 45
                        Case "ENTRO100KM"
                            PercentualeCompensiAccessori = 30
                    End Select
                End If
        End Select

    End Function


    ''' <summary>
    ''' Same layout and return as StampaCompensiAccessori, except that the percentage always comes
    ''' from PiaClassePercentuali with MetodoCA "143" on the given amount, regardless of
    ''' gcaTipoDiPercentuale. The fee goes to ScriveONORARIO with no surcharge added. With
    ''' SenzaCalcolo, the computed percentage is still printed before 0 is returned.
    ''' </summary>
    Public Function StampaCompensiAccessori143(ByRef Numero As Integer, ByVal Colonna As Byte, ByVal Importo As Double, _
                                        ByVal Onorario As Double, _
                                        ByVal Maggiorazione1 As Double, _
                                        Optional ByVal Maggiorazione2 As Double = 0, _
                                        Optional ByVal Grassetto As Boolean = True, _
                                        Optional ByVal SenzaCalcolo As Boolean = False, _
                                        Optional ByVal PercentualePassata As Double = 0) As Double


        Dim DestraCol As Integer
        Dim DestraGen As Integer
        Dim CmDestra As String
        Dim TestoPercentuali As String = ""
        Dim Percentuale As Double
        Dim ColonnaPar As Integer
        Dim ImportoCalcoloCA As PiaClassePercentuali
        DestraCol = Colonna * 100
        DestraGen = 2000

        ' There is no assigned-percentage check here; only a zero amount or a zero fee skips the
        ' block.
        If Importo = 0 OrElse Onorario = 0 Then Return 0


        Numero = Numero + 1

        If Numero > 0 Then
            Stampa_Paragrafo(giFileOutput, Colonna, Format(Numero, "# -") & " SPESE E ONERI ACCESSORI (art. 5 D.M. 31/10/2013)", True)
            ColonnaPar = 5
        Else
            Stampa_Paragrafo(giFileOutput, Colonna, "- SPESE E ONERI ACCESSORI (art. 5 D.M. 31/10/2013)", True)
            ColonnaPar = 2
            CmDestra = "\li" & (DestraCol + 200).ToString & "\ri" & DestraGen.ToString
        End If
        CmDestra = "\li" & (DestraCol + (ColonnaPar * 100)).ToString & "\ri" & DestraGen.ToString
        ImportoCalcoloCA = New PiaClassePercentuali
        ImportoCalcoloCA.Tipo = "COMPENSI ACCESSORI"
        ImportoCalcoloCA.MetodoCA = "143"
        ImportoCalcoloCA.Importo = Importo
        Percentuale = ImportoCalcoloCA.Valore
        ImportoCalcoloCA = Nothing
        TestoPercentuali = TestoPercentuali & "Percentuale, calcolata secondo il D.M. 31/10/2013, per € " & Importo.ToString("N") & " = "
        PrintLine(giFileOutput, "\li0\ri0\ql")
        PrintLine(giFileOutput, CmDestra & "\ql")
        Stampa_Paragrafo(giFileOutput, 0, TestoPercentuali & Percentuale.ToString & "%", False)
        PrintLine(giFileOutput, "\li0\ri0\ql")
        If SenzaCalcolo = True Then Return 0

        StampaCompensiAccessori143 = ScriveONORARIO(Colonna + ColonnaPar, "", Onorario, -2, Percentuale, 30, 0, 0, 0, 0, 0, 0, _
                                                Grassetto, False, Nothing, True)


    End Function

#End Region
    ''' <summary>
    ''' Writes an amount in Italian words, followed by "/" and the two cent digits, with a "meno-"
    ''' prefix when negative. The integer part is split into billions, millions, thousands, hundreds
    ''' and a remainder below 100. Each group is written by TrasformaInLettere, and a group of 1 is
    ''' special-cased. Example: 1234.56 gives "milleduecentotrentaquattro/56".
    ''' </summary>
    Public Function ImportoInLettere(ByVal Importo As Double) As String
        Dim Segno As Integer
        Dim SommaImporto As Double
        Dim Centinaia As Integer
        Dim Migliaia As Integer
        Dim Milioni As Integer
        Dim Miliardi As Integer
        Dim Stringa As String


        If Importo = 0 Then
            ImportoInLettere = "zero/00"
            Exit Function
        End If

        Stringa = ""

        Segno = Math.Sign(Importo)
        Importo = Math.Abs(Importo)

        ' Fix drops the cents; sTronca supplies them at the end.
        SommaImporto = Fix(Importo)

        ' Each step removes the group just extracted, so the next division sees only the lower
        ' digits. Example: 2,345,678 gives 0 billions, 2 millions and 345 thousands, then
        ' Centinaia 6 and a remainder of 78.
        Miliardi = Fix(SommaImporto / 1000000000)
        SommaImporto = SommaImporto - Miliardi * 1000000000.0
        Milioni = Fix(SommaImporto / 1000000)
        SommaImporto = SommaImporto - Milioni * 1000000.0
        Migliaia = Fix(SommaImporto / 1000)
        SommaImporto = SommaImporto - Migliaia * 1000.0
        Centinaia = Fix(SommaImporto / 100)
        SommaImporto = SommaImporto - Centinaia * 100.0

        Select Case Miliardi
            Case 0
                Stringa = ""
            Case 1
                Stringa = "unmiliardo"
            Case Else
                Stringa = Stringa & TrasformaInLettere(Miliardi) & "miliardi"
        End Select

        Select Case Milioni
            Case 0
                Stringa = Stringa & ""
            Case 1
                Stringa = Stringa & "unmilione"
            Case Else
                Stringa = Stringa & TrasformaInLettere(Milioni) & "milioni"

        End Select

        Select Case Migliaia
            Case 0
                Stringa = Stringa & ""
            Case 1
                Stringa = Stringa & "mille"
            Case Else
                Stringa = Stringa & TrasformaInLettere(Migliaia) & "mila"
        End Select

        Select Case Centinaia

            Case 0
                Stringa = Stringa & ""

            Case 1
                Stringa = Stringa & "cento"
            Case Else
                ' Centinaia is a single digit here, so 3 gives "trecento".
                Stringa = Stringa & TrasformaInLettere(Centinaia) & "cento"

        End Select

        ' The remainder is written when it is nonzero or when nothing else was written, so 0.45
        ' reads "Zero/45".
        If Fix(SommaImporto) <> 0 OrElse Stringa = "" Then
            Stringa = Stringa & TrasformaInLettere(Fix(SommaImporto))
        End If

        ' sTronca with -2 truncates to two decimals and formats with exactly two, so the last two
        ' characters are the cent digits.
        Stringa = Stringa & "/" & sTronca(Importo, -2).Substring(sTronca(Importo, -2).Length - 2, 2)
        If Segno < 0 Then Stringa = "meno-" & Stringa
        ImportoInLettere = Stringa
    End Function

    ''' <summary>
    ''' Writes a number below 1000 in Italian words from a table. The hundreds digit indexes the
    ''' table directly and "cento" is appended. A remainder under 20 also indexes it directly.
    ''' Otherwise the tens word is chosen, without its final vowel when the unit is 1 or 8, giving
    ''' "ventuno" or "trentotto". Zero returns "Zero".
    ''' </summary>
    Private Function TrasformaInLettere(ByVal Numero As Integer) As String
        Dim Stringa As String
        Dim Stringhe() As String
        Dim Dec As Integer
        Dim Unita As Integer
        Stringa = ""
        ReDim Stringhe(35)
        Stringhe(0) = "Zero"
        Stringhe(1) = "uno"
        Stringhe(2) = "due"
        Stringhe(3) = "tre"
        Stringhe(4) = "quattro"
        Stringhe(5) = "cinque"
        Stringhe(6) = "sei"
        Stringhe(7) = "sette"
        Stringhe(8) = "otto"
        Stringhe(9) = "nove"
        Stringhe(10) = "dieci"
        Stringhe(11) = "undici"
        Stringhe(12) = "dodici"
        Stringhe(13) = "tredici"
        Stringhe(14) = "quattordici"
        Stringhe(15) = "quindici"
        Stringhe(16) = "sedici"
        Stringhe(17) = "diciassette"
        Stringhe(18) = "diciotto"
        Stringhe(19) = "diciannove"
        ' non sono le decine a partire da zero
        Stringhe(20) = "venti"
        Stringhe(21) = "trenta"
        Stringhe(22) = "quaranta"
        Stringhe(23) = "cinquanta"
        Stringhe(24) = "sessanta"
        Stringhe(25) = "settanta"
        Stringhe(26) = "ottanta"
        Stringhe(27) = "novanta"

        ' di nuovo gli elementi senza vocale finale
        Stringhe(28) = "vent"
        Stringhe(29) = "trent"
        Stringhe(30) = "quarant"
        Stringhe(31) = "cinquant"
        Stringhe(32) = "sessant"
        Stringhe(33) = "settant"
        Stringhe(34) = "ottant"
        Stringhe(35) = "novant"
        If Numero = 0 Then TrasformaInLettere = Stringhe(0) : Exit Function

        Dec = Numero \ 100
        Select Case Dec
            Case 0
                Stringa = Stringa & ""
            Case 1
                Stringa = Stringa & "cento"
            Case Else
                Stringa = Stringa & Stringhe(Dec) & "cento"
        End Select

        Numero = Numero - (Dec * 100)

        ' Examples: 78 gives Dec 7 and Unita 8, so index 33, "settant", plus "otto" makes
        ' "settantotto". 45 gives index 22, "quaranta", plus "cinque".
        If Numero < 20 Then
            If Numero > 0 Then Stringa = Stringa & Stringhe(Numero)
        Else
            Dec = Numero \ 10
            Unita = Numero - (Dec * 10)
            Select Case Unita
                Case 0
                    Stringa = Stringa & Stringhe(Dec + 18)
                Case 1, 8
                    Stringa = Stringa & Stringhe(Dec + 26) & Stringhe(Unita)
                Case Else
                    Stringa = Stringa & Stringhe(Dec + 18) & Stringhe(Unita)
            End Select

        End If
        TrasformaInLettere = Stringa

    End Function
    ''' <summary>
    ''' Truncates Numero to Decimali decimals, never rounding, by cutting its text after the comma
    ''' and parsing it back. The result is returned and also written into the caller's variable, and
    ''' ParteDecimale receives the kept decimals. It expects a comma as the decimal separator; with
    ''' no comma, the value comes back unchanged. Examples: 12,3456 with 2 gives 12,34 and "34";
    ''' -12,3456 gives -12,34.
    ''' </summary>
    Public Function Tronca(ByRef Numero As Double, Optional ByVal Decimali As Integer = 2, Optional ByRef ParteDecimale As String = "") As Double

        Dim ColonnaStringa As Integer

        Dim PartenteroNumero As String
        Dim PartedecimaleNumero As String


        PartenteroNumero = Numero.ToString
        ' Numeri molto piccoli o molto grandi escono in notazione esponenziale ("4,5E-13"): li si
        ' riscrive in cifre fisse prima di cercare la virgola
        If PartenteroNumero.Contains("E") Then PartenteroNumero = Numero.ToString("F20")

        ' Cleared first, so the no-comma exit reports no decimals.
        ParteDecimale = ""

        'cerco la posizzione della virgola
        ColonnaStringa = PartenteroNumero.IndexOf(","c)

        'se non c'è virgola estraggo la somma intera senza decimali
        If ColonnaStringa = -1 Then
            Return Numero
        End If

        'estraggo la parte intera
        PartedecimaleNumero = PartenteroNumero.Substring(0, ColonnaStringa)

        'estraggo la parte decimale dopo la virgola fino alla fine della stringa
        ParteDecimale = PartenteroNumero.Substring(ColonnaStringa + 1)

        'se la parte decimale ha decimali inferiore al numeri da mantenere estraggo il numero senza operare
        If ParteDecimale.Length <= Decimali Then
            Numero = Double.Parse(PartedecimaleNumero + "," + ParteDecimale)
            Return Numero
        End If

        ParteDecimale = ParteDecimale.Substring(0, Decimali)

        'compongo il nuovo numero con i decimali considerati troncati
        Numero = Double.Parse(PartedecimaleNumero + "," + ParteDecimale)

        Return Numero


    End Function
    ''' <summary>
    ''' Truncates through Tronca, which also updates the caller's Numero, and returns formatted
    ''' text. A Decimali of 0 or less fixes the count of decimals at its absolute value, and values
    ''' above 100 map to that form, so 102 becomes -2. A positive Decimali is a maximum: only the
    ''' decimals surviving truncation are shown, and none when they are all zero. Examples: 5,1 with
    ''' 2 gives "5,1", 3,456 gives "3,45", and 7 with -2 gives "7,00".
    ''' </summary>
    Function sTronca(ByRef Numero As Double, Optional ByVal Decimali As Integer = -2) As String
        Dim ParteDecimale As String = ""
        If Decimali > 100 Then Decimali = -Decimali + 100
        Numero = Tronca(Numero, Math.Abs(Decimali), ParteDecimale)
        If Decimali <= 0 Then
            Decimali = Math.Abs(Decimali)
            Return Numero.ToString("N" & Decimali)
        Else
            If ParteDecimale = "" OrElse Val(ParteDecimale) = 0 Then
                Return Numero.ToString("N0")
            Else
                Return Numero.ToString("N" & ParteDecimale.Length)
            End If
        End If
    End Function
End Module
