''' <summary>
''' Computes a fee on accounting work for a set of lots by charging each lot's amount across
''' progressive bands. Each band has its own percentage rate, scaled by the lot's tariff factor and
''' by class and work-type coefficients. Callers set NumeroLotti, fill lots 1 to NumeroLotti through
''' the default indexer and choose CalcoloSuImportoTotale before reading a result. Reading
''' OnorarioContabilità runs the calculation, which stores the total fee and builds a fixed-width
''' text table of every partial charge, and TestoOnorarioContabilità returns that table. With
''' CalcoloSuImportoTotale False, class "1" lots and all other lots climb the bands as two separate
''' running totals. With True, all lots share one running total.
''' </summary>
Public NotInheritable Class PiaClasseOnorarioContabilità

    ''' <summary>
    ''' Number of lots read, starting at slot 1. With 0 the loops run no times, so the total is 0
    ''' and the table holds only headers and the TOTALI line.
    ''' </summary>
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Only slots 1 to NumeroLotti are read, and slot 0 is never used. NumeroLotti must not exceed
    ''' 20, because CorrettivoTipologia and CorrettivoClasse are also sized 20.
    ''' </summary>
    Private mLotti(20) As LottoContabile
    ''' <summary>
    ''' Chooses the branch. False keeps one running total for class "1" and another for every other
    ''' class, and True keeps one total for all lots. It is False until set.
    ''' </summary>
    Private mCalcolo_su_ImportoTotale As Boolean
    ''' <summary>
    ''' Total fee from the last calculation. TestoOnorarioContabilità treats 0 as not yet
    ''' calculated.
    ''' </summary>
    Private mOnorarioContabilità As Double
    ''' <summary>
    ''' Table built by the last calculation: two header lines, a rule, one line per partial charge,
    ''' a rule, then a TOTALI line.
    ''' </summary>
    Private mTestoContabilità As String
    '---------------------------------
    '---------------------------------
    '----Property generati-----------
    '---------------------------------
    '---------------------------------
    Public WriteOnly Property CalcoloSuImportoTotale() As Boolean
        Set(ByVal Value As Boolean)
            mCalcolo_su_ImportoTotale = Value
        End Set
    End Property

    Public WriteOnly Property NumeroLotti() As Integer
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property

    ''' <summary>
    ''' The value is cast to LottoContabile, so any other type raises InvalidCastException. An Index
    ''' outside 0 to 20 raises IndexOutOfRangeException.
    ''' </summary>
    Default Public WriteOnly Property Lotto(ByVal Index As Integer) As Object
        Set(ByVal Value As Object)
            mLotti(Index) = CType(Value, LottoContabile)
        End Set
    End Property

    Public ReadOnly Property TestoOnorarioContabilità() As String
        Get
            ' This recalculates only while the stored fee is 0, so after a non-zero result it
            ' returns the old table. Read OnorarioContabilità first after changing lots to rebuild
            ' it.
            If mOnorarioContabilità = 0 Then Call CalcoloOnorarioContabilità()
            TestoOnorarioContabilità = mTestoContabilità
        End Get
    End Property

    Public ReadOnly Property OnorarioContabilità() As Double
        Get
            ' This recalculates on every read, so the result follows the current lots and the
            ' table text is refreshed too.
            Call CalcoloOnorarioContabilità()
            OnorarioContabilità = mOnorarioContabilità
        End Get
    End Property

    '---------------------------------
    '---------------------------------
    '------procedura privata----------
    '---------------------------------
    '---------------------------------
    Private Sub CalcoloOnorarioContabilità()
        '-------------------------------------------------------------------------------------
        ' ELENCO DELLE VARIABILI
        '
        ' CorrettivoClasse = Correttivo Classe Contabile
        ' Fasce = Array della Fasce di onorario
        ' PercentualiFasce = Tabella delle Fasce percentuali
        ' Tariffa = Fattore Moltiplicativo di Tariffa
        ' IndScaglio = Indice di Scaglione

        Dim CorrettivoClasse(), Fasce() As Double
        ' Base percentage per band. Index k applies to the amount between Fasce(k-1) and Fasce(k),
        ' and index 6 applies above Fasce(5).
        Dim PercentualiFasce() As Double
        ' Diferenza is the unpaid width of a band being completed. GiàPagato is the part of the
        ' current band that earlier lots on the same running total have already charged.
        Dim Diferenza, GiàPagato As Double
        ' Rates actually applied for bands 1 to 6. They are rebuilt for each lot from that lot's
        ' tariff factor.
        Dim Indici_scaglione() As Double
        Dim CorrettivoTipologia() As Double
        Dim GiàPagatoClasse1, GiàPagatoAltreClassi As Double
        ' IndScaglio is the highest band limit the running total reaches after this lot, and
        ' Indscagl_2 is the band reached before it. The two Scaglione fields keep that band per
        ' class in the False branch.
        Dim IndScaglio, Indscagl_1, Indscagl_2, ScaglioneClasse1, ScaglioneAltreClassi As Integer
        Dim Indlot As Integer
        Dim ImportoProgressivo As Double
        Dim ImportoClasse1, ImportoAltreClassi As Double
        Dim Onorario_Parziale, Onorario_Totale As Double
        Dim Tariffa As Double
        Dim Testo, Stringa As String
        Dim ImportoForm As String

        'Prezzi Professionali
        '
        Fasce = New Double() {0.0#, 2582.28, 10329.14, 25822.84, 51645.69, 2582284.5}

        'Valori di Tabella delle Fasce percentuali (Cfr. Pag. 64) decreto 127/00
        '
        PercentualiFasce = New Double() {0.0#, 0.966, 0.8855, 0.805, 0.644, 0.5635, 0.5635}

        '
        'Variabili di controllo
        Tariffa = 0.0#
        ReDim Indici_scaglione(6)
        Diferenza = 0.0#
        ImportoProgressivo = 0.0#
        GiàPagato = 0.0#
        ImportoClasse1 = 0.0# : ImportoAltreClassi = 0.0#
        GiàPagatoClasse1 = 0.0# : GiàPagatoAltreClassi = 0.0#
        ' Coefficients are stored per lot index, which is why these arrays have 20 slots. A code
        ' that matches no case leaves its slot at 0 from ReDim, so that lot adds no fee.
        ReDim CorrettivoTipologia(20)
        ReDim CorrettivoClasse(20)
        Onorario_Parziale = 0.0# : Onorario_Totale = 0.0#
        Testo = ""

        Select Case mCalcolo_su_ImportoTotale
            Case False
                ' Example: a class "1" lot of 3000 followed by a class "2" lot of 1000. The first
                ' charges 2582.28 in band 1 and 417.72 in band 2. The second starts its own total
                ' at 1000 and is charged entirely at the band 1 rate, times 0.7.
                For Indlot = 1 To mNumeroLotti
                    ' Every class other than "1" feeds the shared other-classes total, but only
                    ' "2" gets a non-zero class coefficient below.
                    If mLotti(Indlot).ClasseContabile = "1" Then
                        ImportoClasse1 += mLotti(Indlot).Importo
                        ImportoProgressivo = ImportoClasse1
                        GiàPagato = GiàPagatoClasse1
                        Indscagl_2 = ScaglioneClasse1
                    Else
                        ImportoAltreClassi += mLotti(Indlot).Importo
                        ImportoProgressivo = ImportoAltreClassi
                        GiàPagato = GiàPagatoAltreClassi
                        Indscagl_2 = ScaglioneAltreClassi
                    End If

                    ' Only tariff "5" can reach band 5. Other tariffs stop at band 4, so
                    ' everything above Fasce(4) is charged at rate 5. The band is found afresh
                    ' for each lot, since the other class's lots climb their own bands.
                    IndScaglio = 0
                    If mLotti(Indlot).Tariffa = "5" Then
                        Select Case ImportoProgressivo
                            Case Is >= Fasce(5)
                                IndScaglio = 5
                            Case Is >= Fasce(4)
                                IndScaglio = 4
                            Case Is >= Fasce(3)
                                IndScaglio = 3
                            Case Is >= Fasce(2)
                                IndScaglio = 2
                            Case Is >= Fasce(1)
                                IndScaglio = 1
                        End Select
                    Else
                        Select Case ImportoProgressivo
                            Case Is >= Fasce(4)
                                IndScaglio = 4
                            Case Is >= Fasce(3)
                                IndScaglio = 3
                            Case Is >= Fasce(2)
                                IndScaglio = 2
                            Case Is >= Fasce(1)
                                IndScaglio = 1
                        End Select
                    End If

                    ' A code outside "1" to "5" leaves Tariffa at the previous lot's value, or at
                    ' 0 for the first lot, which makes every rate up to band 5 zero.
                    Select Case mLotti(Indlot).Tariffa
                        Case "1"
                            Tariffa = 1.0#
                        Case "2"
                            Tariffa = 1.15
                        Case "3"
                            Tariffa = 1.3225
                        Case "4"
                            Tariffa = 1.587
                        Case "5"
                            Tariffa = 1.9044
                    End Select

                    Select Case mLotti(Indlot).TipologiaLavori
                        Case "1"
                            CorrettivoTipologia(Indlot) = 1.0#
                        Case "2"
                            CorrettivoTipologia(Indlot) = 1.2
                        Case "3"
                            CorrettivoTipologia(Indlot) = 1.1
                        Case "4"
                            CorrettivoTipologia(Indlot) = 1.4
                    End Select

                    Select Case mLotti(Indlot).ClasseContabile
                        Case "1"
                            CorrettivoClasse(Indlot) = 1.0#
                        Case "2"
                            CorrettivoClasse(Indlot) = 0.7
                    End Select

                    ' Rate k is PercentualiFasce(k) times the tariff factor, passed through Tronca
                    ' with 5. At tariff "2", band 1 starts from 0.966 × 1.15 = 1.1109.
                    For Indscagl_1 = 1 To 5
                        Indici_scaglione(Indscagl_1) = Tronca(PercentualiFasce(Indscagl_1) * Tariffa, 5, "")
                    Next Indscagl_1
                    ' Band 6 ignores the lot's tariff and always starts from 0.5635 × 1.587. It is
                    ' reached only by tariff "5" lots whose total passes Fasce(5).
                    Indici_scaglione(6) = Tronca(PercentualiFasce(6) * 1.587, 5, "")

                    ' Charges each band newly completed by this lot. GiàPagato is the part of the
                    ' first such band that earlier lots already paid.
                    For Indscagl_1 = Indscagl_2 + 1 To IndScaglio
                        Diferenza = Fasce(Indscagl_1) - Fasce(Indscagl_1 - 1) - GiàPagato
                        If Fasce(Indscagl_1) - Fasce(Indscagl_1 - 1) - GiàPagato > 0 Then
                            ' The rates are percentages, hence the division by 100. Band 1 with
                            ' tariff, type and class all "1" gives 0.966 × 2582.28 / 100 ≈ 24.94.
                            Onorario_Parziale = CorrettivoClasse(Indlot) * CorrettivoTipologia(Indlot) * Indici_scaglione(Indscagl_1) * Diferenza / 100
                            ' Each line right-aligns the amount in a 15-character field and the
                            ' partial fee in a 12-character field. A formatted value longer than
                            ' that gives Space a negative length, which raises ArgumentException.
                            Testo = Testo & "  " & mLotti(Indlot).ClasseContabile & "        " & CStr(Indscagl_1) & "   " & _
                                sTronca(Indici_scaglione(Indscagl_1), -5) & "% x    " & sTronca(CorrettivoClasse(Indlot), -2) & "    x    " & _
                                sTronca(CorrettivoTipologia(Indlot), -2) & "    x" & Space(15 - sTronca(Diferenza, -2).Length) & _
                                sTronca(Diferenza, -2) & " = " & Space(12 - sTronca(Onorario_Parziale, -2).Length) & _
                                sTronca(Onorario_Parziale, -2) & vbLf
                            ' GiàPagato is cleared once the first band is completed, so any
                            ' further band crossed by the same lot is charged at its full width.
                            GiàPagato = 0.0#
                            Onorario_Totale += Onorario_Parziale
                        End If
                    Next Indscagl_1

                    Indscagl_2 = IndScaglio
                    ' This charges the part above the reached limit that is not yet paid, at the
                    ' next band's rate. Example: a class total of 3000 leaves GiàPagato = 417.72.
                    ' A next lot of 500 gives 3500, crosses no band and is charged 3500 - 2582.28
                    ' - 417.72 = 500 at the band 2 rate.
                    If ImportoProgressivo - Fasce(IndScaglio) - GiàPagato > 0 Then
                        Onorario_Parziale = CorrettivoClasse(Indlot) * CorrettivoTipologia(Indlot) * Indici_scaglione(IndScaglio + 1) * (ImportoProgressivo - Fasce(IndScaglio) - GiàPagato) / 100
                        ' After the loop, Indscagl_1 is one past its last value. For a total that
                        ' only grows, this equals IndScaglio + 1, which is the band this remainder
                        ' is charged in.
                        Testo = Testo & "  " & mLotti(Indlot).ClasseContabile & "        " & CStr(Indscagl_1) & "   " & _
                            sTronca(Indici_scaglione(IndScaglio + 1), -5) & "% x    " & sTronca(CorrettivoClasse(Indlot), -2) & "    x    " & _
                            sTronca(CorrettivoTipologia(Indlot), -2) & "    x" & Space(15 - sTronca(ImportoProgressivo - Fasce(IndScaglio) - GiàPagato, -2).Length) & _
                            sTronca(ImportoProgressivo - Fasce(IndScaglio) - GiàPagato, -2) & " = " & Space(12 - sTronca(Onorario_Parziale, -2).Length) & _
                            sTronca(Onorario_Parziale, -2) & vbLf
                        Onorario_Totale += Onorario_Parziale
                    End If
                    ' The class keeps its reached band and the part of the next band already
                    ' paid, which is 0 when the lot ends exactly on a band limit.
                    If mLotti(Indlot).ClasseContabile = "1" Then
                        GiàPagatoClasse1 = ImportoProgressivo - Fasce(IndScaglio)
                        ScaglioneClasse1 = Indscagl_2
                    Else
                        GiàPagatoAltreClassi = ImportoProgressivo - Fasce(IndScaglio)
                        ScaglioneAltreClassi = Indscagl_2
                    End If
                Next Indlot
                ' The TOTALI line shows both class totals added together.
                ImportoProgressivo = ImportoClasse1 + ImportoAltreClassi

            ' One running total covers every lot, so the class changes only the coefficient and
            ' not the bands. Indscagl_2 and GiàPagato carry over from each lot to the next.
            Case True
                For Indlot = 1 To mNumeroLotti
                    ImportoProgressivo += mLotti(Indlot).Importo

                    If mLotti(Indlot).Tariffa = "5" Then
                        Select Case ImportoProgressivo
                            Case Is >= Fasce(5)
                                IndScaglio = 5
                            Case Is >= Fasce(4)
                                IndScaglio = 4
                            Case Is >= Fasce(3)
                                IndScaglio = 3
                            Case Is >= Fasce(2)
                                IndScaglio = 2
                            Case Is >= Fasce(1)
                                IndScaglio = 1
                        End Select
                    Else
                        Select Case ImportoProgressivo
                            Case Is >= Fasce(4)
                                IndScaglio = 4
                            Case Is >= Fasce(3)
                                IndScaglio = 3
                            Case Is >= Fasce(2)
                                IndScaglio = 2
                            Case Is >= Fasce(1)
                                IndScaglio = 1
                        End Select
                    End If

                    Select Case mLotti(Indlot).Tariffa
                        Case "1"
                            Tariffa = 1.0#
                        Case "2"
                            Tariffa = 1.15
                        Case "3"
                            Tariffa = 1.3225
                        Case "4"
                            Tariffa = 1.587
                        Case "5"
                            Tariffa = 1.9044
                    End Select

                    Select Case mLotti(Indlot).TipologiaLavori
                        Case "1"
                            CorrettivoTipologia(Indlot) = 1.0#
                        Case "2"
                            CorrettivoTipologia(Indlot) = 1.2
                        Case "3"
                            CorrettivoTipologia(Indlot) = 1.1
                        Case "4"
                            CorrettivoTipologia(Indlot) = 1.4
                    End Select

                    Select Case mLotti(Indlot).ClasseContabile
                        Case "1"
                            CorrettivoClasse(Indlot) = 1.0#
                        Case "2"
                            CorrettivoClasse(Indlot) = 0.7
                    End Select

                    For Indscagl_1 = 1 To 5
                        Indici_scaglione(Indscagl_1) = Tronca(PercentualiFasce(Indscagl_1) * Tariffa, 5, "")
                    Next Indscagl_1
                    Indici_scaglione(6) = Tronca(PercentualiFasce(6) * 1.587, 5, "")

                    ' Example with lots of 1000 and 3000. Lot 1 pays 1000 at rate 1 and leaves
                    ' GiàPagato = 1000. Lot 2 completes band 1 with 2582.28 - 1000 = 1582.28 at rate
                    ' 1, then pays 4000 - 2582.28 = 1417.72 at rate 2.
                    For Indscagl_1 = Indscagl_2 + 1 To IndScaglio
                        ' The same band-completion step as in the split branch, but driven by the
                        ' shared total and the shared GiàPagato.
                        Diferenza = Fasce(Indscagl_1) - Fasce(Indscagl_1 - 1) - GiàPagato
                        If Diferenza > 0 Then
                            Onorario_Parziale = CorrettivoClasse(Indlot) * CorrettivoTipologia(Indlot) * Indici_scaglione(Indscagl_1) * Diferenza / 100
                            Testo = Testo & "  " & mLotti(Indlot).ClasseContabile & "        " & CStr(Indscagl_1) & "   " & _
                                sTronca(Indici_scaglione(Indscagl_1), -5) & "% x    " & sTronca(CorrettivoClasse(Indlot), -2) & "    x    " & _
                                sTronca(CorrettivoTipologia(Indlot), -2) & "    x" & Space(15 - sTronca(Diferenza, -2).Length) & _
                                sTronca(Diferenza, -2) & " = " & Space(12 - sTronca(Onorario_Parziale, -2).Length) & _
                                sTronca(Onorario_Parziale, -2) & vbLf
                            GiàPagato = 0.0#
                            Onorario_Totale += Onorario_Parziale
                        End If
                    Next Indscagl_1

                    Indscagl_2 = IndScaglio
                    If ImportoProgressivo - Fasce(IndScaglio) - GiàPagato > 0 Then
                        Onorario_Parziale = CorrettivoClasse(Indlot) * CorrettivoTipologia(Indlot) * Indici_scaglione(IndScaglio + 1) * (ImportoProgressivo - Fasce(IndScaglio) - GiàPagato) / 100
                        Testo = Testo & "  " & mLotti(Indlot).ClasseContabile & "        " & CStr(Indscagl_1) & "   " & _
                            sTronca(Indici_scaglione(IndScaglio + 1), -5) & "% x    " & sTronca(CorrettivoClasse(Indlot), -2) & "    x    " & _
                            sTronca(CorrettivoTipologia(Indlot), -2) & "    x" & Space(15 - sTronca(ImportoProgressivo - Fasce(IndScaglio) - GiàPagato, -2).Length) & _
                            sTronca(ImportoProgressivo - Fasce(IndScaglio) - GiàPagato, -2) & " = " & Space(12 - sTronca(Onorario_Parziale, -2).Length) & _
                            sTronca(Onorario_Parziale, -2) & vbLf
                        ' This is stored only when there is a positive remainder. A lot that ends
                        ' exactly on a band limit leaves GiàPagato at 0.
                        GiàPagato = ImportoProgressivo - Fasce(IndScaglio)
                        Onorario_Totale += Onorario_Parziale
                    End If
                Next Indlot
        End Select

        ' Columns are class, band, rate, class coefficient, work-type coefficient, amount and
        ' partial fee. The TOTALI line aligns amount and fee in the same 15- and 12-character
        ' fields used by the charge lines.
        mTestoContabilità = "Classe   Scagl.    %     Coefficiente Coefficiente      Importo        ONORARIO  " & vbLf
        mTestoContabilità &= "Contab.          tab. E     Classe    Tipo  Lavori      Lavori         PARZIALE  " & vbLf
        mTestoContabilità &= "---------------------------------------------------------------------------------" & vbLf
        mTestoContabilità &= Testo
        mTestoContabilità &= "---------------------------------------------------------------------------------" & vbLf
        mTestoContabilità = mTestoContabilità & Space(37) & "TOTALI  " & Space(6)
        ' In the True branch this is the sum of all lot amounts. In the False branch it was
        ' rebuilt from both class totals.
        ImportoForm = sTronca(ImportoProgressivo, -2)
        Stringa = sTronca(Onorario_Totale, -2)
        mTestoContabilità = mTestoContabilità & Space(15 - ImportoForm.Length) & ImportoForm & Space(3) & Space(12 - Stringa.Length) & Stringa
        ' Stored last. A total of 0, whether from no lots or from zero coefficients, makes
        ' TestoOnorarioContabilità recalculate on every read.
        mOnorarioContabilità = Onorario_Totale
        '
    End Sub
End Class
