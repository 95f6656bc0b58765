' Works out fee rates for professional-service lots and prints fee lines to the output file. The
' global gsParcella picks which rate table PercentualeDoppia and AliquotaDellePrestazioniSvolte
' use. DesideriIncaricoParziale calls AliquotaDellePrestazioniSvolte for each class, once for
' design and once for execution, and sets partial-assignment flags from the two rates.
' TariffaPiuBassaRelativaAllaClasse, ImportoProgettazioneDellaClasse and LottoStessaCaratteristica
' scan DatiLotto arrays from index 1 and ignore element 0. CalcolaEStampaOnorarioContabilità turns
' a temporary file into LottoContabile entries, and the private Stampa* and Allinea* helpers write
' RTF-marked lines to giFileOutput.
Option Strict On
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module PiaModuloRutine

    ''' <summary>
    ''' Fills a PiaClassePercentuali from gsParcella and the class, sets tariff and amount, and
    ''' returns its DoppiaPercentuale flag. The separator amount and the two percentages come back
    ''' through the ByRef arguments, taken from indexes 0, 1 and 2 of that object.
    ''' </summary>
    Public Function PercentualeDoppia(
        ByVal Classe As String,
        ByVal Tariffa As String,
        ByVal Importo As Double,
        ByRef ImportoSeparatore As Double,
        ByRef Percentuale1 As Double,
        ByRef Percentuale2 As Double) As Boolean

        ' Cerca se c'è la percentuale doppia per l'importo passato come dato e per la classe e tariffa passata
        Dim ClassePercentuali As New PiaClassePercentuali

        Select Case gsParcella
            Case "COA"
                ClassePercentuali.Tipo = "TABELLA C"
                ' Under COA the class must be numeric text that fits a Short, or CShort throws.
                ClassePercentuali.Riparto = CShort(Classe)
            Case "INF"
                ClassePercentuali.Tipo = "INF"
                ClassePercentuali.Classe = Classe
            Case "GEO"
                ClassePercentuali.Tipo = "GEO"
                ClassePercentuali.Classe = Classe
            Case Else
                ClassePercentuali.Tipo = "TABELLA A"
                ' The default branch splits the class into its first and last characters, so "1a"
                ' gives Classe "1" and Categoria "a". An empty Classe makes Substring throw.
                ClassePercentuali.Classe = Classe.Substring(0,1)
                ClassePercentuali.Categoria = Classe.Substring(Classe.Length - 1,  1)
                ' ESL overrides whatever tariff the caller passed, and the value is written to the
                ' object just below.
                If gsParcella = "ESL" Then Tariffa = "6"
        End Select
        ClassePercentuali.Tariffa = Tariffa
        ClassePercentuali.Importo = Importo
        ' The results are read only after the type, class or share, tariff and amount have all
        ' been set on the object.
        PercentualeDoppia = ClassePercentuali.DoppiaPercentuale
        ImportoSeparatore = ClassePercentuali(0)
        Percentuale1 = ClassePercentuali(1)
        Percentuale2 = ClassePercentuali(2)
        
    End Function

    ''' <summary>
    ''' Uses the design and execution rates of each class to decide whether it is a partial
    ''' assignment. If any class is partial, it asks for confirmation through Domanda(1). Returns
    ''' True only when that answer is not vbNo; otherwise every flag is cleared. All arrays are read
    ''' from index 1 to UBound(NomeClasse), so the prestazioni and flag arrays need at least that
    ''' many elements.
    ''' </summary>
    Public Function DesideriIncaricoParziale(
        ByVal NomeClasse() As String,
        ByVal PrestazioniPro() As String,
        ByVal PrestazioniDir() As String,
        ByRef IPPro() As Boolean,
        ByRef IPDir() As Boolean,
        ByRef IPsuTutteLeClassi As Boolean) As Boolean

        ' Fixed bounds of 20: a NomeClasse with an upper bound above 20 raises
        ' IndexOutOfRangeException here.
        Dim AliquotePro(20) As Double
        Dim AliquoteDir(20) As Double
        Dim i, conto As Integer
        Dim c As Integer
        Dim Ali As Double

        For i = 1 To UBound(NomeClasse)
            ' Full services on PDL class 1a give 0.65 for design plus 0.35 for execution, a total
            ' of 1.0. That is at or above 0.8, so the class is not partial.
            AliquotePro(i) = AliquotaDellePrestazioniSvolte(NomeClasse(i), "PROGETTAZIONE", PrestazioniPro(i))
            AliquoteDir(i) = AliquotaDellePrestazioniSvolte(NomeClasse(i), "ESECUZIONE", PrestazioniDir(i))
            Ali = AliquotePro(i) + AliquoteDir(i)
            ' A total of at least 0.8, or exactly 0, means no partial assignment. Anything in
            ' between marks one side only. Example: design 0.3 and execution 0.2 give 0.5, so
            ' IPPro is True and IPDir is False.
            If Ali >= 0.8 Then
                IPPro(i) = False
                IPDir(i) = False
            ElseIf Ali = 0 Then
                IPPro(i) = False
                IPDir(i) = False
            Else
                ' When the class has a nonzero design rate, execution is never flagged as well,
                ' even if it also has a rate.
                If AliquotePro(i) <> 0 Then
                    IPPro(i) = True
                    IPDir(i) = False
                Else
                    IPPro(i) = False
                    IPDir(i) = True
                End If
            End If
            ' CInt(True) is -1 in VB, so each True flag lowers c by 1. Two flagged classes leave c
            ' at -2. Any nonzero value means at least one class is partial.
            c = c - (- CInt(IPPro(i))) - (- CInt(IPDir(i)))
        Next

        ' With no partial class, the else branch clears every flag again and returns False without
        ' asking.
        If c <> 0 Then
            ' vbNo drops the partial assignment for every class, not only the flagged ones.
            If Domanda(1) = vbNo Then
                For i = 1 To UBound(NomeClasse)
                    IPPro(i) = False
                    IPDir(i) = False
                Next
                IPsuTutteLeClassi = False
                Return False
            Else
                conto = 0
                For i = 1 To UBound(NomeClasse)
                    If IPPro(i) Then conto += 1
                Next
                ' IPsuTutteLeClassi is True only when every class is partial on the design side. A
                ' class flagged only on execution makes it False.
                If conto = UBound(NomeClasse) Then
                    IPsuTutteLeClassi = True
                Else
                    IPsuTutteLeClassi = False
                End If
                Return True
            End If
        Else
            IPsuTutteLeClassi = False
            For i = 1 To UBound(NomeClasse)
                IPPro(i) = False
                IPDir(i) = False
            Next
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns the lowest tariff, by string order, among the lots of the class that have a nonzero
    ''' N1. Prima is returned when the summed N1 of the class is zero.
    ''' </summary>
    Public Function TariffaPiuBassaRelativaAllaClasse(
        ByVal Classe As String,
        ByVal VettoreDati() As DatiLotto,
        Optional ByVal Prima As String = "1") As String
        ' Restituisce la tariffa più bassa dell'applicazione dell'aliquota della classe
        ' Teoricamente, essendo il cursore ordinato per tariffa e classe, basterebbe ricercare tra il primo
        ' e l'ultimo lotto afferente alla classe
        Dim i As Integer
        Dim Assegna As Boolean
        Dim Tariffa As String

        Assegna = True
        Tariffa = ""
        ' The class total comes from ImportoProgettazioneDellaClasse. N1 values that cancel out,
        ' such as 100 and -100, also lead to Prima.
        If ImportoProgettazioneDellaClasse(Classe, VettoreDati) <> 0 Then
            For i = 1 To UBound(VettoreDati)
                With VettoreDati(i)
                    If .Classe = Classe Then
                        ' The first matching lot with a nonzero N1 seeds Tariffa. The comparison
                        ' just below then sees equal strings, so it leaves that lot unchanged.
                        If Assegna AndAlso .N1 <> 0 Then
                            Tariffa = .Tariffa
                            Assegna = False
                        End If
                        ' Tariffe compare as strings, so "10" sorts before "9". Only lots with a
                        ' nonzero N1 set the starting tariff. Later lots replace it
                        ' only when their N1 is nonzero.
                        If .N1 <> 0 AndAlso .Tariffa < Tariffa Then Tariffa = .Tariffa
                    End If
                End With
            Next i
            If Assegna Then
                Return Prima
            Else
                Return Tariffa
            End If
        Else
            Return Prima
        End If
    End Function

    ''' <summary>
    ''' Sums N1 over the lots whose Classe equals the argument. An array with no elements past index
    ''' 0 returns 0.
    ''' </summary>
    Public Function ImportoProgettazioneDellaClasse(
        ByVal Classe As String,
        ByVal VettoreDati() As DatiLotto) As Double
        ' Restituisce l'importo complessivo degli importi di progettazione delle varie tariffe dei lotti rif.
        ' alla classe 
        Dim i As Integer
        Dim ritorno As Double

        ritorno = 0
        ' Element 0 is skipped, in line with the other lot scans in this module.
        For i = 1 To UBound(VettoreDati)
            With VettoreDati(i)
                If .Classe = Classe Then ritorno += .N1
            End With
        Next i
        Return ritorno
    End Function

    ''' <summary>
    ''' Finds the first lot whose class followed by tariff equals Caratteristica. Example: class
    ''' "1a" with tariff "6" matches "1a6".
    ''' </summary>
    Public Function LottoStessaCaratteristica(
        ByVal Caratteristica As String,
        ByVal VettoreDati() As DatiLotto) As Integer
        ' Restituisce il numero di repertorio del lotto che ha già la caratteristica in esame (tariffa+classe)
        Dim i As Integer

        For i = 1 To UBound(VettoreDati)
            With VettoreDati(i)
                ' The key is the plain concatenation with no separator, so callers must build
                ' Caratteristica in the same class-then-tariff order.
                If .Classe & .Tariffa = Caratteristica Then Return i
            End With
        Next i
        ' Lot indexes start at 1, so 0 can stand for "no lot found".
        Return 0

    End Function

    ''' <summary>
    ''' Holds one lot: its class, its tariff, and generic numeric, text, boolean and extra numeric
    ''' slots. The lot functions in this module read only Classe, Tariffa and N1.
    ''' </summary>
    Public Structure DatiLotto
        Dim Classe As String
        Dim Tariffa As String
        ''' <summary>
        ''' N1 is the amount that ImportoProgettazioneDellaClasse sums and that
        ''' TariffaPiuBassaRelativaAllaClasse tests for nonzero.
        ''' </summary>
        Dim N1 As Double
        Dim N2 As Double
        Dim N3 As Double
        Dim N4 As Double
        Dim N5 As Double
        Dim N6 As Double
        Dim N7 As Double
        Dim N8 As Double
        Dim N9 As Double
        Dim S1 As String
        Dim S2 As String
        Dim S3 As String
        Dim S4 As String
        Dim S5 As String
        Dim S6 As String
        Dim S7 As String
        Dim S8 As String
        Dim S9 As String

        Dim B1 As Boolean
        Dim B2 As Boolean
        Dim B3 As Boolean
        Dim A1 As Double
        Dim A2 As Double
        Dim A3 As Double

        ''' <summary>
        ''' Only class and tariff are required; other arguments default to 0, "" or False. A
        ''' DatiLotto created without this constructor has Nothing strings instead of "".
        ''' </summary>
        Sub New(
            ByVal _Classe As String,
            ByVal _Tariffa As String,
            Optional ByVal _N1 As Double = 0.0,
            Optional ByVal _N2 As Double = 0.0,
            Optional ByVal _N3 As Double = 0.0,
            Optional ByVal _N4 As Double = 0.0,
            Optional ByVal _N5 As Double = 0.0,
            Optional ByVal _N6 As Double = 0.0,
            Optional ByVal _N7 As Double = 0.0,
            Optional ByVal _N8 As Double = 0.0,
            Optional ByVal _N9 As Double = 0.0,
            Optional ByVal _S1 As String = "",
            Optional ByVal _S2 As String = "",
            Optional ByVal _S3 As String = "",
            Optional ByVal _S4 As String = "",
            Optional ByVal _S5 As String = "",
            Optional ByVal _S6 As String = "",
            Optional ByVal _S7 As String = "",
            Optional ByVal _S8 As String = "",
            Optional ByVal _S9 As String = "",
            Optional ByVal _B1 As Boolean = False,
            Optional ByVal _B2 As Boolean = False,
            Optional ByVal _B3 As Boolean = False,
            Optional ByVal _A1 As Double = 0.0,
            Optional ByVal _A2 As Double = 0.0,
            Optional ByVal _A3 As Double = 0.0)
            Classe = _Classe
            Tariffa = _Tariffa
            N1 = _N1
            N2 = _N2
            N3 = _N3
            N4 = _N4
            N5 = _N5
            N6 = _N6
            N7 = _N7
            N8 = _N8
            N9 = _N9
            S1 = _S1
            S2 = _S2
            S3 = _S3
            S4 = _S4
            S5 = _S5
            S6 = _S6
            S7 = _S7
            S8 = _S8
            S9 = _S9
            B1 = _B1
            B2 = _B2
            B3 = _B3
            A1 = _A1
            A2 = _A2
            A3 = _A3
        End Sub
    End Structure

    ''' <summary>
    ''' Picks the phase-rate table for gsParcella and Classe and sets the phase range Di..DF for
    ''' Tipo. It returns the sum of each rate times its digit in PrestazioniSvolte. The optional
    ''' AliquoteDL receives the per-phase values, and AliquotaSoloDL the value at phase PQ.
    ''' </summary>
    Public Function AliquotaDellePrestazioniSvolte(
        ByVal Classe As String,
        ByVal Tipo As String,
        ByVal PrestazioniSvolte As String,
        Optional ByRef AliquoteDL() As Double = Nothing,
        Optional ByRef AliquotaSoloDL As Double = 0.0) As Double
        ' Restituisce l'aliquota applicata alle prestazioni svolte nel Lotto.
        ' Se gli viene passato un vettore, sarà lo stesso con valorizzati tutti gli elementi.
        ' Se è definita la classe, gli viene passato un valore > 0
        Dim i As Integer        'valore della prestazione
        Dim c As Integer        'contatore dell'array degli importi associati alle fasi
        Dim Di, DF As Integer   'Dal valore Di al valore DF si estendono le fasi della categoria passata
        Dim PQ As Integer       'Posizione della quota relativa alla categoria sull'array degli importi associati
        Dim AliquoteFase(12) As Double
        Dim Percentuale As Double

        Percentuale = 0

        ' Only PDL, GEO and INF fill the table. Tipo must be PROGETTAZIONE or ESECUZIONE, and INF
        ' needs class "1" or "2". Otherwise Di, DF and PQ stay 0, and the Substring at position -1
        ' below throws.
        Select Case gsParcella
            Case "PDL"
                ' PDL classes use the first character as the main class. Classes 1 and 7 also
                ' choose a sub-table by the last character. With all phases done, each PDL table
                ' sums to 1.0 across design and execution.
                Select Case Classe.Substring(0,  1)
                    Case "1"
                        Select Case Classe.Substring(Classe.Length - 1, 1)
                            Case "a", "b", "c", "d"
                                AliquoteFase(1) = 0.1
                                AliquoteFase(2) = 0.02
                                AliquoteFase(3) = 0.25
                                AliquoteFase(4) = 0.1
                                AliquoteFase(5) = 0.15
                                AliquoteFase(6) = 0.03
                                AliquoteFase(7) = 0.25
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.03
                                AliquoteFase(10) = 0.07
                            Case "f", "g"
                                AliquoteFase(1) = 0.08
                                AliquoteFase(2) = 0.02
                                AliquoteFase(3) = 0.28
                                AliquoteFase(4) = 0.08
                                AliquoteFase(5) = 0.04
                                AliquoteFase(6) = 0.05
                                AliquoteFase(7) = 0.35
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.03
                                AliquoteFase(10) = 0.07
                            Case Else
                                AliquoteFase(1) = 0.12
                                AliquoteFase(2) = 0.02
                                AliquoteFase(3) = 0.28
                                AliquoteFase(4) = 0.08
                                AliquoteFase(5) = 0.2
                                AliquoteFase(6) = 0.03
                                AliquoteFase(7) = 0.2
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.02
                                AliquoteFase(10) = 0.05
                        End Select
                    Case "2", "3"
                        AliquoteFase(1) = 0.12
                        AliquoteFase(2) = 0.03
                        AliquoteFase(3) = 0.22
                        AliquoteFase(4) = 0.1
                        AliquoteFase(5) = 0.08
                        AliquoteFase(6) = 0.1
                        AliquoteFase(7) = 0.15
                        AliquoteFase(8) = 0
                        AliquoteFase(9) = 0.15
                        AliquoteFase(10) = 0.05
                    Case "4"
                        AliquoteFase(1) = 0.08
                        AliquoteFase(2) = 0.02
                        AliquoteFase(3) = 0.18
                        AliquoteFase(4) = 0.07
                        AliquoteFase(5) = 0.05
                        AliquoteFase(6) = 0.1
                        AliquoteFase(7) = 0.2
                        AliquoteFase(8) = 0
                        AliquoteFase(9) = 0.2
                        AliquoteFase(10) = 0.1
                    Case "5"
                        AliquoteFase(1) = 0.12
                        AliquoteFase(2) = 0.03
                        AliquoteFase(3) = 0.3
                        AliquoteFase(4) = 0.07
                        AliquoteFase(5) = 0.08
                        AliquoteFase(6) = 0
                        AliquoteFase(7) = 0.15
                        AliquoteFase(8) = 0.12
                        AliquoteFase(9) = 0.13
                        AliquoteFase(10) = 0
                    Case "6"
                        AliquoteFase(1) = 0.07
                        AliquoteFase(2) = 0.03
                        AliquoteFase(3) = 0.15
                        AliquoteFase(4) = 0.12
                        AliquoteFase(5) = 0.1
                        AliquoteFase(6) = 0.08
                        AliquoteFase(7) = 0.25
                        AliquoteFase(8) = 0
                        AliquoteFase(9) = 0.05
                        AliquoteFase(10) = 0.15
                    Case "7"
                        ' A class 7 ending in anything other than a, b or c leaves every rate at
                        ' 0, so the result is 0.
                        Select Case Classe.Substring(Classe.Length - 1, 1)
                            Case "a"
                                AliquoteFase(1) = 0.04
                                AliquoteFase(2) = 0.01
                                AliquoteFase(3) = 0.15
                                AliquoteFase(4) = 0.05
                                AliquoteFase(5) = 0.15
                                AliquoteFase(6) = 0.1
                                AliquoteFase(7) = 0.3
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.05
                                AliquoteFase(10) = 0.15
                            Case "b"
                                AliquoteFase(1) = 0.055
                                AliquoteFase(2) = 0.015
                                AliquoteFase(3) = 0.135
                                AliquoteFase(4) = 0.045
                                AliquoteFase(5) = 0.15
                                AliquoteFase(6) = 0.1
                                AliquoteFase(7) = 0.3
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.05
                                AliquoteFase(10) = 0.15
                            Case "c"
                                AliquoteFase(1) = 0.07
                                AliquoteFase(2) = 0.02
                                AliquoteFase(3) = 0.12
                                AliquoteFase(4) = 0.04
                                AliquoteFase(5) = 0.15
                                AliquoteFase(6) = 0.1
                                AliquoteFase(7) = 0.3
                                AliquoteFase(8) = 0
                                AliquoteFase(9) = 0.05
                                AliquoteFase(10) = 0.15
                        End Select
                    Case "8"
                        AliquoteFase(1) = 0.1
                        AliquoteFase(2) = 0.03
                        AliquoteFase(3) = 0.15
                        AliquoteFase(4) = 0.05
                        AliquoteFase(5) = 0.12
                        AliquoteFase(6) = 0.1
                        AliquoteFase(7) = 0.25
                        AliquoteFase(8) = 0
                        AliquoteFase(9) = 0.05
                        AliquoteFase(10) = 0.15
                    Case "9"
                        AliquoteFase(1) = 0.07
                        AliquoteFase(2) = 0.03
                        AliquoteFase(3) = 0.2
                        AliquoteFase(4) = 0.05
                        AliquoteFase(5) = 0.2
                        AliquoteFase(6) = 0.1
                        AliquoteFase(7) = 0.2
                        AliquoteFase(8) = 0
                        AliquoteFase(9) = 0.1
                        AliquoteFase(10) = 0.05
                End Select
                ' PDL splits ten phases into design 1–6 and execution 7–10.
                Select Case Tipo
                    Case "PROGETTAZIONE"
                        Di = 1
                        DF = 6
                    Case "ESECUZIONE"
                        Di = 7
                        DF = 10
                End Select
                ' PQ is the first execution phase for PDL, and its rate feeds AliquotaSoloDL
                ' whatever Tipo is.
                PQ = 7

            Case "GEO"
                Select Case Classe
                    Case "a"
                        AliquoteFase(1) = 0.05
                        AliquoteFase(2) = 0.15
                        AliquoteFase(3) = 0.2
                        AliquoteFase(4) = 0.4
                        AliquoteFase(5) = 0.15
                        AliquoteFase(6) = 0.05
                    Case "b", "c"
                        AliquoteFase(1) = 0.05
                        AliquoteFase(2) = 0.2
                        AliquoteFase(3) = 0.15
                        AliquoteFase(4) = 0.35
                        AliquoteFase(5) = 0.2
                        AliquoteFase(6) = 0.05
                    Case "d"
                        AliquoteFase(1) = 0.05
                        AliquoteFase(2) = 0.15
                        AliquoteFase(3) = 0.15
                        AliquoteFase(4) = 0.4
                        AliquoteFase(5) = 0.2
                        AliquoteFase(6) = 0.05
                End Select
                Select Case Tipo
                    Case "PROGETTAZIONE"
                        Di = 1
                        DF = 4
                    Case "ESECUZIONE"
                        Di = 5
                        DF = 6
                End Select
                ' GEO has six phases: design 1–4, execution 5–6. Full design on class "a" gives
                ' 0.05+0.15+0.2+0.4 = 0.8.
                PQ = 5
            Case "INF"
                Select Case Classe
                    Case "1"
                        AliquoteFase(1) = 0.1
                        AliquoteFase(2) = 0.05
                        AliquoteFase(3) = 0.3
                        AliquoteFase(4) = 0.05
                        AliquoteFase(5) = 0.02
                        AliquoteFase(6) = 0.1
                        ' L'elemento 7 resta nullo per poter far partire il conto delle fasi
                        AliquoteFase(8) = 0.22
                        AliquoteFase(9) = 0.08
                        AliquoteFase(10) = 0.06
                        AliquoteFase(11) = 0.02
                        Select Case Tipo
                            Case "PROGETTAZIONE"
                                Di = 1
                                DF = 6
                            Case "ESECUZIONE"
                                Di = 8
                                DF = 11
                        End Select
                        ' PQ points at the empty slot 7, so AliquotaSoloDL is always 0 for INF
                        ' class 1.
                        PQ = 7
                    Case "2"
                        AliquoteFase(1) = 0.1
                        AliquoteFase(2) = 0.15
                        AliquoteFase(3) = 0.05
                        AliquoteFase(4) = 0.04
                        AliquoteFase(5) = 0.07
                        AliquoteFase(6) = 0.08
                        AliquoteFase(7) = 0.18
                        AliquoteFase(8) = 0.15
                        AliquoteFase(9) = 0.07
                        AliquoteFase(10) = 0.03
                        AliquoteFase(11) = 0.05
                        AliquoteFase(12) = 0.03
                        Select Case Tipo
                            Case "PROGETTAZIONE"
                                Di = 1
                                DF = 7
                            Case "ESECUZIONE"
                                Di = 8
                                DF = 12
                        End Select
                        ' INF class 2 uses all twelve slots: design 1–7, execution 8–12, and PQ is
                        ' its first execution phase.
                        PQ = 8
                End Select
        End Select

        ' Each character of PrestazioniSvolte is a multiplier for the phase at the same 1-based
        ' position. A space counts as 0, and any non-digit makes CInt throw. A short string, such as
        ' the "" the lot forms leave where no services were given, counts as unticked phases.
        ' Example for PDL 1a design: "11" followed by zeros gives 0.1*1 + 0.02*1 = 0.12.
        PrestazioniSvolte = PrestazioniSvolte.PadRight(12).Replace(" "c, "0"c)
        ' The string is at least 12 characters here, so positions up to DF stay in range.
        For i = Di To DF
            Percentuale += AliquoteFase(i) * CInt(PrestazioniSvolte.Substring(i - 1, 1))
        Next

        ' Without an array, only the total and AliquotaSoloDL are returned.
        If AliquoteDL Is Nothing Then
            ' Non è necessario restituire gli elementi del vettore affinché siano compresi tra 1 e fineFasi-inizioFasi+1
            ' C'è già il dato della percentuale
        Else
            ' AliquoteDL is filled from index 1 with DF-Di+1 values. PDL execution fills 1 to 4
            ' and INF class 2 execution fills 1 to 5, so the caller's array must be at least that
            ' large.
            c = 0
            For i = Di To DF
                c += 1
                AliquoteDL(c) = AliquoteFase(i) * CInt(PrestazioniSvolte.Substring(i - 1, 1))
            Next
            ' Index 0 carries the same total as the return value.
            AliquoteDL(0) = Percentuale
        End If

        ' Computed from the same padded string, so an unticked phase PQ gives 0.
        AliquotaSoloDL = AliquoteFase(PQ) * CInt(PrestazioniSvolte.Substring(PQ - 1, 1))

        Return Percentuale

    End Function

    ''' <summary>
    ''' Replaces the character at the 1-based Posizione with StringaRimpiazzata, which may be any
    ''' length. Example: ("abcde", "XY", 3) gives "abXYde".
    ''' </summary>
    Public Function Rimpiazza(ByVal Stringa As String, ByVal StringaRimpiazzata As String, ByVal Posizione As Integer) As String
        ' Sostituisce il carattere alla posizione indicata con la stringa passata
        Dim Prima As String = Stringa.Substring(0, Posizione - 1)
        Dim Dopo As String
        ' When Posizione equals the length, the last character is replaced. When it is one past
        ' the end, the text is appended. A Posizione of 0 or beyond that makes Substring throw.
        If Posizione < Stringa.Length Then
            Dopo = Stringa.Substring(Posizione)
        Else
            Dopo = ""
        End If
        Return Prima & StringaRimpiazzata & Dopo
    End Function


    '***********************************************************************************
    ' CalcolaEStampaOnorarioContabilità()  Onorario di Tabella E sui lotti di Contabilita.tmp
    '-----------------------------------------------------------------------------------
    ' Legge i lotti contabili (classe, tariffa, tipo lavori, importo) scritti dai calcoli
    ' PDL, ESL e INF, ne calcola l'onorario con PiaClasseOnorarioContabilità e ne stampa
    ' la tabella in giFileOutput. Il file temporaneo viene poi eliminato.
    ' Esito è False se la lettura o il calcolo falliscono o se l'onorario è nullo.
    '-----------------------------------------------------------------------------------
    Public Function CalcolaEStampaOnorarioContabilità(ByRef Esito As Boolean) As Double
        ' Lots are stored in the calculator from index 1, and NumeroLotti is set only after the
        ' file has been read in full.
        Dim Calcolo As New PiaClasseOnorarioContabilità
        ' The file number is taken before the Try, so the Catch can close it.
        Dim NumeroFile As Integer = FreeFile()
        Dim Classe As String = "", Tariffa As String = "", TipoLavori As String = ""
        Dim Importo As Double
        Dim nLotti As Integer = 0
        Dim Riga As String

        Esito = False
        CalcolaEStampaOnorarioContabilità = 0
        Try
            ' A missing file makes FileOpen throw. The Catch then returns 0 with Esito left False.
            FileOpen(NumeroFile, gsCartellaPia & "Contabilita.tmp", OpenMode.Input)
            Do While Not EOF(NumeroFile)
                ' Each record is four comma-delimited fields in this fixed order. A record cut
                ' short at end of file makes Input throw and ends in the Catch.
                Input(NumeroFile, Classe)
                Input(NumeroFile, Tariffa)
                Input(NumeroFile, TipoLavori)
                Input(NumeroFile, Importo)
                ' La Tabella E distingue solo la Classe I (lavori edili) da tutte le altre
                If Classe <> "1" Then Classe = "2"
                ' nLotti is incremented before the store, so the first lot lands at index 1.
                nLotti += 1
                Calcolo(nLotti) = New LottoContabile(Classe, Tariffa, TipoLavori, Importo)
            Loop
            FileClose(NumeroFile)
            ' The temporary file is deleted as soon as it has been read, so a second call finds no
            ' file and fails.
            Kill(gsCartellaPia & "Contabilita.tmp")

            ' The lot count and the whole-amount switch are set before OnorarioContabilità is
            ' read, which is where the fee is obtained.
            Calcolo.NumeroLotti = nLotti
            Calcolo.CalcoloSuImportoTotale = g_cont_ImportoCongiunto
            CalcolaEStampaOnorarioContabilità = Calcolo.OnorarioContabilità
            ' A zero fee returns with Esito still False and nothing printed.
            If CalcolaEStampaOnorarioContabilità = 0 Then Exit Function

            ' La tabella è larga 81 colonne: la si stampa in corpo 8 e poi si torna al 10
            Cambia_Font(giFileOutput, "nero", "courier new", 8)
            ' The table text is split on line feeds, and each piece is printed as its own
            ' paragraph with the value 5.
            For Each Riga In Calcolo.TestoOnorarioContabilità.Split(CChar(vbLf))
                Stampa_Paragrafo(giFileOutput, 5, Riga)
            Next
            Cambia_Font(giFileOutput, "nero", "courier new", 10)
            Esito = True
        Catch
            FileClose(NumeroFile)
            CalcolaEStampaOnorarioContabilità = 0
        End Try
    End Function

    ''' <summary>
    ''' Plain holder of one accounting lot as read from the temporary file. The class is "1" or "2"
    ''' when filled by CalcolaEStampaOnorarioContabilità.
    ''' </summary>
    Public NotInheritable Class LottoContabile

        Private _Classe As String
        Private _Tariffa As String
        Private _TipoDiLavori As String
        Private _Importo As Double

        Public Property ClasseContabile() As String
            Get
                Return _Classe
            End Get
            Set(ByVal value As String)
                _Classe = value
            End Set
        End Property

        Public Property Tariffa() As String
            Get
                Return _Tariffa
            End Get
            Set(ByVal value As String)
                _Tariffa = value
            End Set
        End Property

        Public Property TipologiaLavori() As String
            Get
                Return _TipoDiLavori
            End Get
            Set(ByVal value As String)
                _TipoDiLavori = value
            End Set
        End Property

        Public Property Importo() As Double
            Get
                Return _Importo
            End Get
            Set(ByVal value As Double)
                _Importo = value
            End Set
        End Property

        ''' <summary>
        ''' Assigns through the properties, so any logic added to a setter also runs on
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal classe As String, ByVal tariffa As String, ByVal tipodilavori As String, ByVal importo As Double)
            Me.ClasseContabile = classe
            Me.Tariffa = tariffa
            Me.TipologiaLavori = tipodilavori
            Me.Importo = importo
        End Sub

    End Class

    ''' <summary>
    ''' Prints two lines so that the longer one ends near column LunghezzaRiga-1 and the shorter one
    ''' is centred on the same midpoint.
    ''' </summary>
    Private Sub StampaCentrata(ByVal Stringa1 As String,
                               ByVal Stringa2 As String,
                               Optional ByVal LunghezzaRiga As Short = 72)
        Dim inizioS As Short
        If Stringa1.Length >= Stringa2.Length Then
            ' Half-lengths go through CShort, which rounds halves to even: 2.5 gives 2 and 3.5
            ' gives 4. Example with lengths 8 and 4 and the default 72: inizioS is 67, and the
            ' lines start at columns 63 and 65.
            inizioS = CShort(LunghezzaRiga - CShort(Trim(Stringa1).Length / 2) - 1)
        Else
            inizioS = CShort(LunghezzaRiga - CShort(Trim(Stringa2).Length / 2) - 1)
        End If
        ' Centring uses trimmed lengths, but the untrimmed strings are printed, so leading blanks
        ' shift the line right.
        PrintLine(giFileOutput, TAB(inizioS - CShort(Trim(Stringa1).Length / 2)), Stringa1)
        PrintLine(giFileOutput, TAB(inizioS - CShort(Trim(Stringa2).Length / 2)), Stringa2)
    End Sub

    ''' <summary>
    ''' Prints a label and explanatory text followed by an amount that lines up at the right, as
    ''' RTF. A negative ColonnaIniziale right-aligns the text itself. diSeguito puts the amount
    ''' straight after the text in N format.
    ''' </summary>
    Private Sub StampaOnorario(ByVal ColonnaIniziale As Short, ByVal StringaIniziale As String, ByVal StringaEsplicativa As String, ByVal Onorario As Double, Optional ByVal Grassetto As Boolean = False, Optional diSeguito As Boolean = False)
        Dim esterno As Boolean = False
        Dim strGrassettoI As String = ""
        Dim strGrassettoF As String = ""
        ' \b and \b0 are the RTF codes that switch bold on and off around the amount only.
        If Grassetto Then
            strGrassettoI = "\b "
            strGrassettoF = "\b0 "
        End If
        ' A negative column serves only as a flag; the real column is worked out later from the
        ' text length.
        If ColonnaIniziale < 0 Then
            esterno = True
            ColonnaIniziale = 0
        End If

        Dim corr As Integer
        Dim Striscia As String = StringaIniziale.Replace("\b ", "")
        Striscia = StringaIniziale.Replace("\b0 ", "")

        ' StrOrig is the length that all the column arithmetic below uses, while strMod is the
        ' text that is printed.
        Dim StrOrig As String = Striscia & StringaEsplicativa

        Dim strMod As String

        ' Spaces are removed from StringaEsplicativa one at a time, first occurrence first, until
        ' text plus starting column is below 59 or no space is left.
        Do While StrOrig.Length + ColonnaIniziale >= 59 AndAlso StringaEsplicativa.Contains(" ")
            StringaEsplicativa = Replace(StringaEsplicativa, " ", "", 1, 1, CompareMethod.Text)
            StrOrig = Striscia & StringaEsplicativa
        Loop

        strMod = StringaIniziale & StringaEsplicativa

        ' strMod differs from StrOrig only when StringaIniziale contains "\b0 ". corr then adds 3
        ' to both the computed column and the padding.
        If strMod <> StrOrig Then
            corr = 3
        Else
            corr = 0
        End If
        ' The right-aligned text ends at column 58. Example: 40 characters with no markers start
        ' at column 18.
        If esterno Then
            ColonnaIniziale = CShort(58 - StrOrig.Length + corr)
        End If
        If ColonnaIniziale < 0 Then ColonnaIniziale = 0

        ' With blanks = 59 - length - column + corr, the amount starts at the same column on every
        ' line that fits. Example: length 40, column 18, corr 0 gives 1 blank.
        If StrOrig.Length + ColonnaIniziale <= 59 AndAlso Not diSeguito Then
            ' Stampa a fondo riga
            Dim blanks As Integer = 60 - StrOrig.Length - ColonnaIniziale - 1 + corr
            ' AllineaImporto adds a 15-character field, the euro sign plus 14. \par closes the RTF
            ' paragraph.
            PrintLine(giFileOutput, TAB(ColonnaIniziale), strMod & New String(" "c, blanks) _
                & strGrassettoI & AllineaImporto(Onorario, 14) & strGrassettoF & "\par")
        Else
            ' La stringa esplicativa non sta tra i margini di pagina: deve andare a capo allineata
            ' con la colonna iniziale (possibile solo con stringa monoriga)
            If diSeguito Then
                ' The N format follows the current culture's grouping and decimal settings, so
                ' this amount is not padded or aligned.
                PrintLine(giFileOutput, TAB(ColonnaIniziale), strMod & " " _
                    & strGrassettoI & Onorario.ToString("N") & strGrassettoF & "\par")
            Else
                PrintLine(giFileOutput, TAB(ColonnaIniziale), strMod & " " _
                    & strGrassettoI & AllineaImporto(Onorario, 14) & strGrassettoF & "\par")
            End If

        End If
    End Sub

    ''' <summary>
    ''' The euro sign is prefixed to the sTronca text, left-padded to Lunghezza. PadLeft never cuts,
    ''' so longer text widens the field.
    ''' </summary>
    Private Function AllineaImporto(ByVal Importo As Double, Optional ByVal Lunghezza As Byte = 14) As String

        Return "€" & sTronca(Importo, -2).PadLeft(CInt(Lunghezza))

    End Function

    ''' <summary>
    ''' Same as AllineaImporto without the currency sign, giving a field Lunghezza characters wide.
    ''' </summary>
    Private Function AllineaNumero(ByVal Numero As Double, Optional ByVal Lunghezza As Byte = 14) As String

        Return sTronca(Numero, -2).PadLeft(CInt(Lunghezza))

    End Function

    ''' <summary>
    ''' \line is the RTF line break inside the current paragraph, and PrintLine then adds its own
    ''' newline to the file.
    ''' </summary>
    Private Sub StampaLinea(ByVal Stringa As String)
        PrintLine(giFileOutput, Stringa & "\line")
    End Sub

End Module
