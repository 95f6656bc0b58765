' Writes three sections of a fee report to the open output file giFileOutput: amounts per class,
' the partial services performed, and the heading of the fees section. Each routine branches on
' the shared global gsParcella, which selects labels, which arrays are read and which service
' descriptions apply. Text goes out through Stampa_StringaCentrata, Stampa_Paragrafo,
' ScriveIMPORTO and PrintLine, mixed with raw RTF control words. StampaPrestazioni and
' StampaIntestazioneOnorari switch to a smaller font and an indented paragraph, then restore the
' default font and reset with \pard, so output written after them is unaffected.
Partial Module PiaModuloRutine

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Variabili Modulo di Stampa

#Region "Stampa Specifica Pratica sulle Classi"
    ''' <summary>
    ''' Loops over classes from 1 to UBound(NomeClasse), so element 0 of every array is never read,
    ''' and each array that is read must reach that upper bound. The GEO/INF/PDL/ESL branch indexes
    ''' tLavoriS, tLavoriV and tLavoriD with no Nothing check, and tLavoriC too when the type is not
    ''' GEO, so those callers must pass them. tLavoriA and tLavoriUltimaPerizia are read only for
    ''' Perizia "A" and "B". tEspropriPro and tEspropriPER are checked and may be omitted.
    ''' </summary>
    Public Sub StampaDatiClassi(ByVal NomeClasse() As String, ByVal tLavoriP() As Double,
                Optional ByVal tLavoriS() As Double = Nothing, Optional ByVal tLavoriV() As Double = Nothing,
                Optional ByVal tLavoriD() As Double = Nothing,
                Optional ByVal tLavoriA() As Double = Nothing,
                Optional ByVal Perizia As Char = "C"c, Optional ByVal tLavoriUltimaPerizia() As Double = Nothing,
                Optional ByVal Tipologia As String = "NORMALE",
                Optional ByVal tEspropriPro() As Double = Nothing, Optional ByVal tEspropriPER() As Double = Nothing,
                Optional ByVal Ideazione As Boolean = False,
                Optional ByVal tLavoriC() As Double = Nothing)

        Dim i As Integer
        Dim Chk As String
        Dim DescrizioneImporto As String
        Dim Verificaanalisi As Boolean

        ' For a gsParcella value not listed below, both labels stay empty and no branch of the
        ' second Select runs, so only the title and the closing blank line are written.
        Chk = ""
        DescrizioneImporto = ""
        Select Case gsParcella
            Case "GEO"
                Chk = " CLASSE GEOTECNICA  : "
                DescrizioneImporto = " - LAVORI DI PROGETTO"
            Case "INC", "AGP", "ESL", "SIC", "PDL"
                Chk = " CLASSE/CATEGORIA   : "
                DescrizioneImporto = " - LAVORI DI PROGETTO"
            Case "INF"
                Chk = " CLASSE INFORMATICA : "
                DescrizioneImporto = " - LAVORI DI PROGETTO"
            Case "PES"
                Chk = " CLASSE delle OPERE STIMATE : "
                DescrizioneImporto = " - IMPORTO OPERE"
        End Select

        ' With Ideazione True the centred section title and its blank line are skipped, but the
        ' class rows are still written.
        If Ideazione = False Then
            Stampa_StringaCentrata(giFileOutput, "SPECIFICA degli IMPORTI di PARCELLA nelle CLASSI", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
        End If

        Select Case gsParcella

            Case "GEO", "INF", "PDL", "ESL"                 'Lavori di progetto e(o) di perizia
                ' A class gets a heading only when its project amount is non-zero or the sum S+V+D
                ' is non-zero. The test uses the sum, so with P=0, S=100, V=-100, D=0 no heading
                ' is written.
                For i = 1 To UBound(NomeClasse)
                    If tLavoriP(i) <> 0 OrElse (tLavoriS(i) + tLavoriV(i) + tLavoriD(i)) <> 0 Then
                        Stampa_Paragrafo(giFileOutput, 15, Format(i, "# -") & Chk & NomeClasse(i), True)
                    End If
                    If tLavoriP(i) <> 0 Then
                        ' Project amounts go in at indent 18 and column 45. These branches use the
                        ' fixed column, while AGP uses mColonnaImporti.
                        ScriveIMPORTO(18, DescrizioneImporto, tLavoriP(i), 45, False, True)
                    End If
                    ' Expropriations are optional. A missing array prints nothing, and a zero
                    ' entry skips that class.
                    If tEspropriPro Is Nothing Then
                    Else
                        If tEspropriPro(i) <> 0 Then
                            ScriveIMPORTO(18, " - ESPROPRI", tEspropriPro(i), 45, False, True)
                        End If
                    End If
                    ' Perizia "A" prints P+S-A, but only when S is non-zero. For example P=1000,
                    ' S=200, A=50 gives 1150. "B" prints the stored last-perizia amount. The
                    ' default "C", or any other value, prints no perizia row.
                    Select Case Perizia
                        Case "A"c                           'Perizia di assestamento
                            If tLavoriS(i) <> 0 Then
                                ScriveIMPORTO(18, " - LAVORI DI PERIZIA", tLavoriP(i) + tLavoriS(i) - tLavoriA(i), 45, False, True)
                            End If
                        Case "B"c                           'Perizia di variante
                            If tLavoriUltimaPerizia(i) <> 0 Then
                                ScriveIMPORTO(18, " - LAVORI DI PERIZIA", tLavoriUltimaPerizia(i), 45, False, True)
                            End If
                    End Select
                    If tEspropriPER Is Nothing Then
                    Else
                        If tEspropriPER(i) <> 0 Then
                            ScriveIMPORTO(18, " - ESPROPRI IN PERIZIA", tEspropriPER(i), 45, False, True)
                        End If
                    End If
                    ' The same direct amount D is labelled by Tipologia. "CONSUNTIVA" gives the
                    ' gross final-account label, and any other value, including the default
                    ' "NORMALE", gives direct works.
                    If tLavoriD(i) <> 0 Then
                        Select Case Tipologia
                            Case "CONSUNTIVA"
                                ScriveIMPORTO(18, " - CONSUNTIVO LORDO", tLavoriD(i), 45, False, True)
                            Case Else
                                ScriveIMPORTO(18, " - LAVORI DIRETTI", tLavoriD(i), 45, False, True)
                        End Select
                    End If
                    ' GEO is the only type in this branch that skips the accounted works row, so
                    ' only GEO callers may leave tLavoriC as Nothing.
                    If gsParcella <> "GEO" Then
                        If tLavoriC(i) <> 0 Then
                            ScriveIMPORTO(18, " - LAVORI CONTABILIZZATI", tLavoriC(i), 45, False, True)
                        End If
                    End If
                Next

            ' In AGP every class gets a heading, even when both of its amounts are zero.
            Case "AGP"
                For i = 1 To UBound(NomeClasse)
                    ' The flag is False only when both amounts are non-zero. In that case both
                    ' rows are followed by a separator line and a total. For example P=300 and
                    ' D=700 print both rows and then a total of 1000. Otherwise the one non-zero
                    ' row, if any, stands alone.
                    If tLavoriP(i) <> 0 AndAlso tLavoriD(i) <> 0 Then
                        Verificaanalisi = False
                    Else
                        Verificaanalisi = True
                    End If
                    Stampa_Paragrafo(giFileOutput, 5, Format(i, "# -") & Chk & NomeClasse(i), True)
                    If tLavoriD(i) <> 0 Then
                        ' The flag computed above is passed as the fifth argument to ScriveIMPORTO
                        ' for the single rows, while the total row always passes True.
                        ScriveIMPORTO(9, "Importo Lavori Aggiornato tramite Analisi", tLavoriD(i), mColonnaImporti, Verificaanalisi, True)
                    End If
                    If tLavoriP(i) <> 0 Then
                        ScriveIMPORTO(9, "Importo Lavori Aggiornato senza Analisi", tLavoriP(i), mColonnaImporti, Verificaanalisi, True)
                    End If
                    If Verificaanalisi = False Then
                        ' The separator line goes between the individual rows and the class total
                        ' written just after it.
                        TracciaLinea(55, 69)
                        ScriveIMPORTO(20, "IMPORTO TOTALE nella CLASSE", tLavoriP(i) + tLavoriD(i), mColonnaImporti, True, True)
                    End If

                Next i

            ' These types read only tLavoriP and tLavoriD, so the other optional arrays may be
            ' omitted. For PES the project row reads "IMPORTO OPERE" instead of project works.
            Case "INC", "PES", "SIC" 'lavori di progetto e(o) consuntivo
                For i = 1 To UBound(NomeClasse)
                    If tLavoriP(i) <> 0 OrElse tLavoriD(i) <> 0 Then
                        Stampa_Paragrafo(giFileOutput, 15, Format(i, "# -") & Chk & NomeClasse(i), True)
                    End If
                    If tLavoriP(i) <> 0 Then
                        ScriveIMPORTO(18, DescrizioneImporto, tLavoriP(i), 45, False, True)
                    End If
                    If tLavoriD(i) <> 0 Then
                        Select Case Tipologia
                            Case "CONSUNTIVA"
                                ScriveIMPORTO(18, " - CONSUNTIVO LORDO", tLavoriD(i), 45, False, True)
                            Case Else
                                ScriveIMPORTO(18, " - LAVORI DIRETTI", tLavoriD(i), 45, False, True)
                        End Select
                    End If
                Next i

        End Select

        ' One blank line closes the section, whichever branch ran.
        Stampa_RigheVuote(giFileOutput, 1)
    End Sub
#End Region

    '--------------------------------------------------------------------------
    ' Sub StampaPrestazioni : Stampa specifica delle prestazioni parziali svolte
    ' Params: String - stringa che contine le lettere delle prestazioni da stampare 
    '--------------------------------------------------------------------------
#Region "Stampa Prestazioni Espletate"
    ''' <summary>
    ''' Each service is selected by a substring test on the code string, not by parsing it. The
    ''' order of the printed lines therefore follows the code, not the order of letters in the
    ''' string, and repeated letters still print once. An empty first string exits before any
    ''' output. This happens even for INF when StringaDellePrestazioni2 is non-empty, so its second
    ''' table is then never printed.
    ''' </summary>
    Public Sub StampaPrestazioni(ByVal StringaDellePrestazioni As String, Optional ByVal StringaDellePrestazioni2 As String = "")

        If StringaDellePrestazioni = "" Then Exit Sub
        Stampa_StringaCentrata(giFileOutput, "SPECIFICA delle PRESTAZIONI PARZIALI ESPLETATE", 0, True, True, 20, 20)
        ' Switches to the smaller font and sets the paragraph indents for the list. Every branch
        ' falls through to the restore at the end, which any new branch must also reach.
        Varia_Font(giFileOutput, "\cf1\f1\fs16 ")
        PrintLine(giFileOutput, "\li50\ri250\ql")

        Select Case gsParcella
            Case "ESL"

                ' Single-letter tests match that letter anywhere in the string, for instance
                ' inside "l1" or "r2". Item l needs the literal pair "l+", so "al1" prints a and
                ' l1 but not l. Items l2 and l3 are tested last, after s.
                If StringaDellePrestazioni.IndexOf("a") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "a  - Relazioni, planimetrie, schemi grafici.", False)
                If StringaDellePrestazioni.IndexOf("b") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "b  - Calcolo sommario spesa.", False)
                If StringaDellePrestazioni.IndexOf("c") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "c  - Relazione illustrativa, elaborati grafici per ottenere autorizzazioni.", False)
                If StringaDellePrestazioni.IndexOf("d") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "d  - Disciplinare elementi tecnici.", False)
                If StringaDellePrestazioni.IndexOf("e") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "e  - Computo metrico estimativo, quadro economico.", False)
                If StringaDellePrestazioni.IndexOf("f") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "f  - Relazione generale e specialistiche, elaborati grafici, calcoli esecutivi.", False)
                If StringaDellePrestazioni.IndexOf("g") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "g  - Particolari costruttivi e decorativi.", False)
                If StringaDellePrestazioni.IndexOf("h") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "h  - Computo metrico estimativo definitivo, quadro economico, elenco prezzi ed eventuale analisi, quadro dell'incidenza percentuale della quantità di manodopera.", False)
                If StringaDellePrestazioni.IndexOf("i") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "i  - Schema di contratto, capitolato speciale d'appalto, cronoprogramma.", False)
                If StringaDellePrestazioni.IndexOf("l+") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l  - Direzione Lavori, assistenza al collaudo, prove d'officina.", False)
                If StringaDellePrestazioni.IndexOf("l1") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l1 - Liquidazione.", False)
                If StringaDellePrestazioni.IndexOf("m") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "m  - Piano economico e finanziario di massima.", False)
                If StringaDellePrestazioni.IndexOf("n") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "n   - Capitolato speciale e prestazionale.", False)
                If StringaDellePrestazioni.IndexOf("o1") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "o1 - Relazione di indagine geotecnica.", False)
                If StringaDellePrestazioni.IndexOf("o2") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "o2 - Relazione di indagine idrogeologica.", False)
                If StringaDellePrestazioni.IndexOf("o3") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "o3 - Relazione di indagine idraulica.", False)
                If StringaDellePrestazioni.IndexOf("o4") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "o4 - Relazione di indagine sismica.", False)
                If StringaDellePrestazioni.IndexOf("o5") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "o5 - Relazione di indagine archeologica.", False)
                If StringaDellePrestazioni.IndexOf("p") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "p  -  Studio di inserimento urbanistico.", False)
                If StringaDellePrestazioni.IndexOf("q") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "q  -  Schema di contratto, capitolato speciale d'appalto.", False)
                If StringaDellePrestazioni.IndexOf("r1") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "r1  - Relazione di indagine geotecnica.", False)
                If StringaDellePrestazioni.IndexOf("r2") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "r2 -  Relazione di indagine idrologica.", False)
                If StringaDellePrestazioni.IndexOf("r3") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "r3 -  Relazione di indagine idraulica.", False)
                If StringaDellePrestazioni.IndexOf("r4") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "r4 -  Relazione di indagine sismica.", False)
                If StringaDellePrestazioni.IndexOf("s") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "s  - Piano di manutenzione dell'opera.", False)
                If StringaDellePrestazioni.IndexOf("l2") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l2  - Controllo aggiornamento elaborati di progetto, aggiornamento dei manuali d'uso e manutenzione.", False)
                If StringaDellePrestazioni.IndexOf("l3") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l3 - Coordinamento e supervisione dell'ufficio di direzione lavori.", False)

            Case "PDL"

                ' For PDL each letter is a plain substring test, so any "l" in the string prints
                ' the Liquidazione line.
                If StringaDellePrestazioni.IndexOf("a") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "a  - Progetto di massima.", False)
                If StringaDellePrestazioni.IndexOf("b") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "b  - Preventivo sommario.", False)
                If StringaDellePrestazioni.IndexOf("c") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "c  - Progetto esecutivo.", False)
                If StringaDellePrestazioni.IndexOf("d") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "d  - Preventivo particolareggiato.", False)
                If StringaDellePrestazioni.IndexOf("e") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "e  - Capitolati e contratti.", False)
                If StringaDellePrestazioni.IndexOf("f") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "f  - Particolari costruttivi e decorativi.", False)
                If StringaDellePrestazioni.IndexOf("g") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "g  - Direzione Lavori.", False)
                If StringaDellePrestazioni.IndexOf("h") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "h  - Prove di officina.", False)
                If StringaDellePrestazioni.IndexOf("i") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "i  - Assistenza al collaudo.", False)
                If StringaDellePrestazioni.IndexOf("l") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l  - Liquidazione.", False)

            Case "GEO"
                ' GEO recognises only the letters a to f. Other letters in the string are ignored.
                If StringaDellePrestazioni.IndexOf("a") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "a - INDIVIDUAZIONE DEI PROBLEMI GEOTECNICI. COMPLILAZIONE DEL PROGRAMMA DI INDAGINI E PROVE. REDAZIONE DEL RELATIVO PREVENTIVO E DEL CAPITOLATO SPECIALE DI APPALTO.", False)
                If StringaDellePrestazioni.IndexOf("b") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "b - SUPERVISIONE NELLO SVOLGIMENTO DEL PROGRAMMA DI INDAGINI E PROVE.", False)
                If StringaDellePrestazioni.IndexOf("c") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "c - ESAME DELE POSSIBILI SOLUZIONI PER LA COSTRUENDA OPERA E CALCOLAZIONI GEOTECNICHE RELATIVE ALLA SOLUZIONE IN DEFINITIVA PRESCELTA.", False)
                If StringaDellePrestazioni.IndexOf("d") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "d - REDAZIONE DELLA RELAZIONE GEOTECNICA, CON RELATIVI ALLEGATI.", False)
                If StringaDellePrestazioni.IndexOf("e") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "e - CONSULENZA ED ASSISTENZA GEOTECNICA IN FASE DI REALIZZAZIONE DELL'OPERA.", False)
                If StringaDellePrestazioni.IndexOf("f") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "f - ASSISTENZA AL COLLAUDO ED ALLE OPERAZIONI DI LIQUIDAZIONE DEI LAVORI.", False)

            Case "INF"
                '---------------------------------------------------------
                'Stampa specifica delle prestazioni di tabella C - TIPO I
                '---------------------------------------------------------
                If StringaDellePrestazioni <> "" Then
                    ' The first code string feeds the network and telecommunications table, under
                    ' its own heading at indent 7. Because of the early exit at the top, this
                    ' block always runs for INF.
                    Stampa_Paragrafo(giFileOutput, 7, "SISTEMI DI RETI E TELECOMUNICAZIONI", False)
                    If StringaDellePrestazioni.IndexOf("a") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "a  - Progetto di massima. Studio di fattibilità.", False)
                    If StringaDellePrestazioni.IndexOf("b") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "b  - Preventivo di massima.", False)
                    If StringaDellePrestazioni.IndexOf("c") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "c  - Progetto esecutivo.", False)
                    If StringaDellePrestazioni.IndexOf("d") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "d  - Preventivo particolareggiato.", False)
                    If StringaDellePrestazioni.IndexOf("e") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "e  - Particolari costruttivi e decorativi.", False)
                    If StringaDellePrestazioni.IndexOf("f") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "f  - Capitolati e contratti.", False)
                    If StringaDellePrestazioni.IndexOf("g") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "g  - Direzione Lavori.", False)
                    If StringaDellePrestazioni.IndexOf("h") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "h  - Verifica funzionale.", False)
                    If StringaDellePrestazioni.IndexOf("i") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "i  - Assistenza al collaudo.", False)
                    If StringaDellePrestazioni.IndexOf("l") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l  - Liquidazione.", False)
                End If
                'Stampa specifica delle prestazioni di tabella D - TIPO II
                '---------------------------------------------------------
                If StringaDellePrestazioni2 <> "" Then
                    ' The second code string feeds a separate table with its own letter meanings.
                    ' Here the same letter gives a different service than in the first table, for
                    ' example "b" is Analisi organizzativa. The table is skipped when the string
                    ' is left at its default "".
                    Stampa_Paragrafo(giFileOutput, 7, "SISTEMI INFORMATIVI E SOFTWARE", False)
                    If StringaDellePrestazioni2.IndexOf("a") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "a  - Progetto di massima. Studio di fattibilità.", False)
                    If StringaDellePrestazioni2.IndexOf("b") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "b  - Analisi organizzativa.", False)
                    If StringaDellePrestazioni2.IndexOf("c") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "c  - Preventivo di massima.", False)
                    If StringaDellePrestazioni2.IndexOf("d") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "d  - Capitolati e contratti.", False)
                    If StringaDellePrestazioni2.IndexOf("e") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "e  - Analisi funzionale.", False)
                    If StringaDellePrestazioni2.IndexOf("f") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "f  - Analisi tecnica.", False)
                    If StringaDellePrestazioni2.IndexOf("g") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "g  - Sviluppo.", False)
                    If StringaDellePrestazioni2.IndexOf("h") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "h  - Direzione Lavori.", False)
                    If StringaDellePrestazioni2.IndexOf("i") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "i  - Installazione.", False)
                    If StringaDellePrestazioni2.IndexOf("l") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "l  - Formazione.", False)
                    If StringaDellePrestazioni2.IndexOf("m") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "m  - Assistenza al collaudo.", False)
                    If StringaDellePrestazioni2.IndexOf("n") <> -1 Then Stampa_Paragrafo(giFileOutput, 10, "n  - Liquidazione.", False)
                End If

        End Select

        ' Restores the default font and ends the indented paragraph opened at the start, so the
        ' text that follows is not written small and indented.
        Varia_Font(giFileOutput, "\cf0\f0\fs20 ")
        PrintLine(giFileOutput, "\pard")

    End Sub
#End Region

    '----------------------------------------------------------------------
    ' PROCEDURE PER LA STAMPA DELL'INTESTAZIONE E DEL NUMERO DELL'ARTICOLO
    '         DI ONORARIO E RIMONERAZIONE
    '             - Sub StampaIntestazioneOnorari
    '---------------------------------------------------------------------
#Region "Stampa Onorari"
    ''' <summary>
    ''' Chooses a value for Stampa_Paragrafo and a reference text according to gsParcella. For most
    ''' types the caller's Commento is replaced. Only INC keeps it and appends to it. Stringa is
    ''' used only by SIC, as a selector, and by INC, as appended text.
    ''' </summary>
    Public Sub StampaIntestazioneOnorari(Optional ByVal Commento As String = "", Optional ByVal Stringa As String = "")
        ' Paragrafo is a Byte that starts at 0. For a gsParcella not listed it stays 0 and the
        ' caller's Commento is printed unchanged.
        Dim Paragrafo As Byte

        Stampa_RigheVuote(giFileOutput, 1)
        Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI", 0, True, True, 20, 20)
        Varia_Font(giFileOutput, "\cf1\f1\fs16 ")
        PrintLine(giFileOutput, "\li50\ri250\ql")

        Select Case gsParcella
            Case "ESL"
                Paragrafo = 51
                Commento = "(Secondo le direttive del D.M. 4-4-2001)"
            Case "SIC"

                ' For SIC only the exact string "5" selects 52 and the "in analogia" wording. Any
                ' other value, including the default "", selects 60 and the direct table
                ' reference.
                If Stringa = "5" Then
                    Paragrafo = 52 'Nuovo Articolo dopo uscita nuova direttiva 
                    Commento = "(in analogia a D.M. 4-4-2001 tabella B2)"
                Else
                    Paragrafo = 60 'Nuovo Articolo dopo uscita nuova direttiva 
                    Commento = "( D.M. 4-4-2001 tabella B2 )"
                End If

            Case "PDL"
                Paragrafo = 59 'Articolo ultima revisione 
                Commento = "( Legge 2 marzo 1949 n. 143 )"
            Case "GEO"
                Paragrafo = 58
                Commento = "(Secondo le direttive del C.N.I.)"
            Case "INC"
                Paragrafo = 0
                ' INC appends to whatever the caller passed. For example Commento "X" and Stringa
                ' "a,b" give "X Le prestazioni di Tabella B riconosciute all'Ingegnere Capo sono
                ' a,b".
                Commento = Commento & " Le prestazioni di Tabella B riconosciute all'Ingegnere Capo sono " & Stringa
            Case "PES"
                Paragrafo = 41
                Commento = "(Legge 143/49 Capo II Lettera G art. 24 e seguenti.)"
            Case "AGP"
                Paragrafo = 48
                Commento = "(Legge 143/49 Capo II Lettera E art. 23bis.)"
            Case "INF"
                Paragrafo = 57
                Commento = "(Secondo le direttive dell'Ordine)"
        End Select
        ' Writes a single paragraph, so the whole heading text, appended INC text included, goes
        ' out as one Stampa_Paragrafo call.
        Stampa_Paragrafo(giFileOutput, Paragrafo, Commento, False)
        Stampa_RigheVuote(giFileOutput, 1)

        ' Restores the default font and closes the indented paragraph, matching the switch made at
        ' the start of this routine.
        Varia_Font(giFileOutput, "\cf0\f0\fs20 ")
        PrintLine(giFileOutput, "\pard")
    End Sub
#End Region


End Module
