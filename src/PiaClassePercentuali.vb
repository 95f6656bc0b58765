''' <summary>
''' Computes a percentage, or for some tables a plain value, from an amount by picking a rate
''' schedule from the table type, class, category, tariff period and method set through the
''' write-only properties. Every read of DoppiaPercentuale, Valore or the default Valore2 indexer
''' reruns CalcolaPercentuale, so all inputs must be assigned before reading. CalcolaPercentuale
''' fills the paired arrays mI and mP, either from hard-coded schedules or from files under
''' gsCartellaPia, and then derives the result with ValoreInterpolato, closed-form formulas,
''' MoltiplicatoreDiTariffa and Tronca. Results land in mValore for some types and in mValore2 plus
''' mDoppiaPercentuale for others. Any field a branch does not assign keeps whatever an earlier
''' calculation left in it.
''' </summary>
Public NotInheritable Class PiaClassePercentuali
    '****************************************************************************************
    ' PULIZIA DELLA PROGRAMMAZIONE 
    '****************************************************************************************
    Private mTipo As String
    ''' <summary>
    ''' Compared as exact text. It is a digit string for the Tabella A, Tabella F and INF branches
    ''' and a letter a–d for GEO, so a value such as "01" matches no Case.
    ''' </summary>
    Private mClasse As String
    ''' <summary>
    ''' A letter a–g that picks a sub-schedule inside a Tabella A class. Only the Tabella A branches
    ''' read it, and classes 5 and 8 ignore it.
    ''' </summary>
    Private mCategoria As String
    ''' <summary>
    ''' Kept as text and converted with CInt wherever it is used, so a non-numeric value makes CInt
    ''' throw. It picks the file block (1–5) in GEO, COS and INF and the factor in
    ''' MoltiplicatoreDiTariffa. In Tabella A it also chooses between the tables (up to 5) and the
    ''' power formula (above 5).
    ''' </summary>
    Private mTariffa As String
    ''' <summary>
    ''' Written by the compensi accessori, TABELLABURB, VIA, URB, PRC, 140 and 143 branches and by
    ''' the Tabella A formula path. It is set to 0 when a file read fails.
    ''' </summary>
    Private mValore As Double
    ''' <summary>
    ''' Three slots, indexes 0 to 2. Slot 0 holds the split threshold amount (0 when none), slot 1
    ''' the main percentage, and slot 2 the percentage beyond the threshold, which is 0 unless the
    ''' split applies.
    ''' </summary>
    Private mValore2(2) As Double
    ''' <summary>
    ''' Drives every schedule lookup. Through Tronca it also sets how many decimals are kept.
    ''' </summary>
    Private mImporto As Double
    ''' <summary>
    ''' Only Tabella C reads it: the value 2 selects the higher of its two rate rows, and any other
    ''' value selects the lower.
    ''' </summary>
    Private mRiparto As Short
    ''' <summary>
    ''' Breakpoint amounts for the current schedule, 1-based with element 0 left at 0. Each branch
    ''' re-sizes it with ReDim, and ValoreInterpolato needs the values in ascending order.
    ''' </summary>
    Private mI() As Double
    ''' <summary>
    ''' Paired index by index with mI: element i is the rate that applies exactly at amount mI(i).
    ''' </summary>
    Private mP() As Double
    ''' <summary>
    ''' Picks the method inside COMPENSI ACCESSORI: "NUOVA TARIFFA", "CALCOLATA" or "143". Any other
    ''' text leaves mValore as it was.
    ''' </summary>
    Private mCA As String
    ''' <summary>
    ''' Chooses the VIA rate row. Methods 2 and 3 load identical rows. Any other number leaves mP
    ''' all zero after ReDim, so the interpolated result is 0.
    ''' </summary>
    Private mVia As Short
    ''' <summary>
    ''' True when the amount passes a split threshold and two percentages are stored in mValore2.
    ''' Branches that never assign it, such as VIA or URB, leave the previous value in place.
    ''' </summary>
    Private mDoppiaPercentuale As Boolean = False

    ''' <summary>
    ''' Assigning an input computes nothing; the work happens only when one of the read-only
    ''' properties is read.
    ''' </summary>
    Public WriteOnly Property Tipo() As String
        Set(ByVal Value As String)
            mTipo = Value
        End Set
    End Property

    Public WriteOnly Property Classe() As String
        Set(ByVal Value As String)
            mClasse = Value
        End Set
    End Property

    Public WriteOnly Property Categoria() As String
        Set(ByVal Value As String)
            mCategoria = Value
        End Set
    End Property

    Public WriteOnly Property Tariffa() As String
        Set(ByVal Value As String)
            mTariffa = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading runs the whole calculation again, including any file read, so read it only after
    ''' every input is set.
    ''' </summary>
    Public ReadOnly Property DoppiaPercentuale() As Boolean
        Get
            CalcolaPercentuale()

            DoppiaPercentuale = mDoppiaPercentuale

        End Get
    End Property

    ''' <summary>
    ''' Returns mValore after recalculating. The Tabella C, Tabella F, GEO, COS and INF branches
    ''' write mValore2 rather than mValore, so for them this returns an earlier value.
    ''' </summary>
    Public ReadOnly Property Valore() As Double
        Get
            CalcolaPercentuale()

            Valore = mValore
        End Get
    End Property

    ''' <summary>
    ''' Default indexer, so obj(1) reads mValore2(1). Index must be 0, 1 or 2, otherwise the array
    ''' access throws IndexOutOfRangeException.
    ''' </summary>
    Default Public ReadOnly Property Valore2(ByVal Index As Integer) As Double
        Get
            CalcolaPercentuale()

            Valore2 = mValore2(Index)
        End Get
    End Property

    Public WriteOnly Property Importo() As Double
        Set(ByVal Value As Double)
            mImporto = Value
        End Set
    End Property

    Public WriteOnly Property Riparto() As Short
        Set(ByVal Value As Short)
            mRiparto = Value
        End Set
    End Property

    Public WriteOnly Property MetodoCA() As String
        Set(ByVal Value As String)
            mCA = Value
        End Set
    End Property

    Public WriteOnly Property MetodoVia() As Short
        Set(ByVal Value As Short)
            mVia = Value
        End Set
    End Property

    '****************************************************************************************
    ' CALCOLA PERCENTUALE DOVUTA
    '****************************************************************************************
    Private Sub CalcolaPercentuale()
        ' Dispatches on mTipo by exact text. A value that matches no Case leaves every result as
        ' it was.
        Select Case mTipo
            '1) COMPENSI ACCESSORI
            Case "COMPENSI ACCESSORI"
                Select Case mCA
                    '1-1) NUOVA TARIFFA GIA' INVIATA AL MINISTERO
                    Case "NUOVA TARIFFA"
                        ' The first matching Case wins. Up to 25822.84 the rate is 30, above
                        ' 51645689.91 it is 15, and in between it falls linearly. Example:
                        ' 25822.85 gives 30 − 0 = 30, and 51645689.91 gives 30 −
                        ' 15·51619867.06/51619867.06 = 15.
                        Select Case mImporto
                            Case Is <= 25822.84
                                mValore = 30
                            Case 25822.85 To 51645689.91
                                ' Passing True makes Tronca use gcaNDecimali whenever the global
                                ' decimal setting is non-zero.
                                mValore = Tronca(30 - (15 * (mImporto - 25822.85)) / 51619867.059999995, mImporto, True)
                            Case Is > 51645689.91
                                mValore = 15
                        End Select
                    '1-2) VECCHIA TARIFFA
                    Case "CALCOLATA"
                        Dim nn, i, Com As Integer
                        ' FreeFile returns an unused file number, so this channel does not collide
                        ' with other open files.
                        Com = FreeFile()
                        Try
                            ' Input reads fields in sequence, so the file must follow this layout
                            ' exactly: a row count, one discarded field, then for each row an
                            ' amount, a percentage and one discarded field.
                            FileOpen(Com, gsCartellaPia + "CFCAC.PIA", OpenMode.Input)
                            Input(Com, nn)
                            ' Passing vbNullString as the target reads one field and throws it
                            ' away; the same idiom skips fields throughout the file-reading
                            ' branches.
                            Input(Com, vbNullString)
                            ' The arrays get nn+1 elements, so indexes 1..nn hold the rows and
                            ' index 0 stays 0, as ValoreInterpolato expects.
                            ReDim mI(nn), mP(nn)
                            For i = 1 To nn
                                Input(Com, mI(i))
                                Input(Com, mP(i))
                                Input(Com, vbNullString)
                            Next
                            FileClose(Com)
                        Catch Bug As Exception
                            FileClose(Com)
                            Call ErroreIO(2, "CFCAC.PIA", Bug.Message)
                            mValore = 0
                            Exit Sub
                        End Try
                        ' Interpolates on the rows just read, then truncates using the compensi
                        ' accessori decimal setting.
                        mValore = Tronca(ValoreInterpolato(mI, mP, mImporto), mImporto, True)
                    Case "143"
                        ' Same shape as NUOVA TARIFFA with different bounds: 25 up to 1,000,000
                        ' (that exact amount takes the first Case) and 10 above 25,000,000.
                        ' Example: 13,000,000 gives 25 − 15·12,000,000/24,000,000 = 17.5.
                        Select Case mImporto
                            Case Is <= 1000000
                                mValore = 25
                            Case 1000000 To 25000000
                                mValore = Tronca(25 - (15 * (mImporto - 1000000)) / 24000000, mImporto, True)
                            Case Is > 25000000
                                mValore = 10
                        End Select
                End Select
            '2) TABELLA BURB
            Case "TABELLABURB"
                ' Seventeen fixed breakpoints with rates falling from 55 to 10. Below the first
                ' breakpoint the rate stays 55, and above the last it stays 10. Example: 387.345,
                ' midway between 258.23 and 516.46, gives 55 − 5·129.115/258.23 = 52.5.
                Dim nn As Integer
                nn = 17
                ReDim mI(nn), mP(nn)
                mI(1) = 258.23 : mI(2) = 516.46 : mI(3) = 1291.14 : mI(4) = 2582.28 : mI(5) = 3873.43
                mI(6) = 5164.57 : mI(7) = 7746.85 : mI(8) = 10329.14 : mI(9) = 12911.42 : mI(10) = 15493.71
                mI(11) = 20658.28 : mI(12) = 25822.84 : mI(13) = 30987.41 : mI(14) = 36151.98 : mI(15) = 41316.55
                mI(16) = 46481.12 : mI(17) = 51645.69
                mP(1) = 55 : mP(2) = 50 : mP(3) = 45 : mP(4) = 41 : mP(5) = 38
                mP(6) = 35 : mP(7) = 31 : mP(8) = 28 : mP(9) = 25 : mP(10) = 22
                mP(11) = 19 : mP(12) = 17 : mP(13) = 15 : mP(14) = 13 : mP(15) = 12
                mP(16) = 11 : mP(17) = 10
                ' The result goes to mValore only; this branch writes neither mValore2 nor the
                ' split flag.
                mValore = Tronca(ValoreInterpolato(mI, mP, mImporto), mImporto, True)
            '4) SCUOLA
            Case "TABELLA A"
                Dim nn As Integer
                Dim m1, m2, k As Double
                ' Tariff periods up to 5 use the interpolation tables below, while higher periods
                ' use the power formula in the Else branch.
                If CInt(mTariffa) <= 5 Then
                    ' The last two breakpoints, 2582284.5 and 2582284.6, are only 0.1 apart. That
                    ' gap of less than 1 is what later marks the split threshold.
                    nn = 29
                    ReDim mI(nn), mP(nn)
                    mI(1) = 129.11 : mI(2) = 258.23 : mI(3) = 516.46 : mI(4) = 1291.14 : mI(5) = 2582.28
                    mI(6) = 5164.57 : mI(7) = 7746.85 : mI(8) = 10329.14 : mI(9) = 15493.71 : mI(10) = 20658.28
                    mI(11) = 25822.84 : mI(12) = 51645.69 : mI(13) = 77468.53 : mI(14) = 103291.38 : mI(15) = 129114.22
                    mI(16) = 154937.07 : mI(17) = 206582.76 : mI(18) = 258228.45 : mI(19) = 309874.14 : mI(20) = 361519.83
                    mI(21) = 413165.52 : mI(22) = 464811.21 : mI(23) = 516456.9 : mI(24) = 774685.35 : mI(25) = 1032913.8
                    mI(26) = 1549370.7 : mI(27) = 2065827.6 : mI(28) = 2582284.5 : mI(29) = 2582284.6
                    ' Each class/category pair loads 29 rates aligned with mI. A class or category
                    ' that matches no Case leaves mP all zero, so interpolation returns 0.
                    Select Case mClasse
                        Case "1"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 11.27 : mP(2) = 10.465 : mP(3) = 9.66 : mP(4) = 8.05 : mP(5) = 6.923
                                    mP(6) = 5.796 : mP(7) = 5.635 : mP(8) = 5.2325 : mP(9) = 5.0715 : mP(10) = 4.83
                                    mP(11) = 4.669 : mP(12) = 4.025 : mP(13) = 3.542 : mP(14) = 3.22 : mP(15) = 3.059
                                    mP(16) = 2.898 : mP(17) = 2.737 : mP(18) = 2.6565 : mP(19) = 2.53805 : mP(20) = 2.4495
                                    mP(21) = 2.3828 : mP(22) = 2.3184 : mP(23) = 2.29425 : mP(24) = 2.11715 : mP(25) = 2.0125
                                    mP(26) = 1.8515 : mP(27) = 1.76525 : mP(28) = 1.6905 : mP(29) = 1.6905
                                Case "b"
                                    mP(1) = 13.846 : mP(2) = 13.1215 : mP(3) = 11.914 : mP(4) = 9.9015 : mP(5) = 8.05
                                    mP(6) = 6.923 : mP(7) = 6.8425 : mP(8) = 6.6815 : mP(9) = 6.44 : mP(10) = 6.0375
                                    mP(11) = 5.635 : mP(12) = 4.83 : mP(13) = 4.186 : mP(14) = 3.864 : mP(15) = 3.542
                                    mP(16) = 3.381 : mP(17) = 3.22 : mP(18) = 3.059 : mP(19) = 3.0452 : mP(20) = 2.94055
                                    mP(21) = 2.8589 : mP(22) = 2.78185 : mP(23) = 2.7531 : mP(24) = 2.54035 : mP(25) = 2.415
                                    mP(26) = 2.2218 : mP(27) = 2.11945 : mP(28) = 2.0286 : mP(29) = 2.0286
                                Case "c"
                                    mP(1) = 16.261 : mP(2) = 15.5365 : mP(3) = 14.4095 : mP(4) = 12.397 : mP(5) = 10.465
                                    mP(6) = 9.016 : mP(7) = 8.855 : mP(8) = 8.4525 : mP(9) = 8.05 : mP(10) = 7.6475
                                    mP(11) = 7.245 : mP(12) = 6.44 : mP(13) = 5.796 : mP(14) = 5.2325 : mP(15) = 4.7495
                                    mP(16) = 4.347 : mP(17) = 3.7835 : mP(18) = 3.381 : mP(19) = 3.2361 : mP(20) = 3.1234
                                    mP(21) = 3.0291 : mP(22) = 2.9509 : mP(23) = 2.9164 : mP(24) = 2.6933 : mP(25) = 2.5622
                                    mP(26) = 2.3759 : mP(27) = 2.2471 : mP(28) = 2.15395 : mP(29) = 2.15395
                                Case "d"
                                    mP(1) = 18.676 : mP(2) = 17.7905 : mP(3) = 16.6635 : mP(4) = 14.49 : mP(5) = 12.88
                                    mP(6) = 11.592 : mP(7) = 11.27 : mP(8) = 10.8675 : mP(9) = 10.143 : mP(10) = 9.982
                                    mP(11) = 9.66 : mP(12) = 8.05 : mP(13) = 7.0035 : mP(14) = 6.1985 : mP(15) = 5.5545
                                    mP(16) = 5.0715 : mP(17) = 4.508 : mP(18) = 4.186 : mP(19) = 4.00085 : mP(20) = 3.8663
                                    mP(21) = 3.749 : mP(22) = 3.6547 : mP(23) = 3.61215 : mP(24) = 3.335 : mP(25) = 3.1717
                                    mP(26) = 2.94285 : mP(27) = 2.78185 : mP(28) = 2.6657 : mP(29) = 2.6657
                                Case "e"
                                    mP(1) = 35.42 : mP(2) = 30.59 : mP(3) = 27.37 : mP(4) = 23.345 : mP(5) = 20.93
                                    mP(6) = 18.515 : mP(7) = 16.905 : mP(8) = 16.1 : mP(9) = 14.49 : mP(10) = 13.685
                                    mP(11) = 12.88 : mP(12) = 11.27 : mP(13) = 9.982 : mP(14) = 8.855 : mP(15) = 7.889
                                    mP(16) = 7.084 : mP(17) = 6.118 : mP(18) = 5.474 : mP(19) = 5.2325 : mP(20) = 5.0577
                                    mP(21) = 4.9036 : mP(22) = 4.77825 : mP(23) = 4.72305 : mP(24) = 4.3631 : mP(25) = 4.14805
                                    mP(26) = 3.8479 : mP(27) = 3.63975 : mP(28) = 3.4868 : mP(29) = 3.4868
                                Case "f"
                                    mP(1) = 12.88 : mP(2) = 12.075 : mP(3) = 11.592 : mP(4) = 10.465 : mP(5) = 9.338
                                    mP(6) = 8.211 : mP(7) = 7.6475 : mP(8) = 7.245 : mP(9) = 6.8425 : mP(10) = 6.44
                                    mP(11) = 6.0375 : mP(12) = 5.2325 : mP(13) = 4.5885 : mP(14) = 4.1055 : mP(15) = 3.7835
                                    mP(16) = 3.4615 : mP(17) = 3.1395 : mP(18) = 2.898 : mP(19) = 2.7692 : mP(20) = 2.6772
                                    mP(21) = 2.5967 : mP(22) = 2.52885 : mP(23) = 2.5001 : mP(24) = 2.30805 : mP(25) = 2.19535
                                    mP(26) = 2.03665 : mP(27) = 1.92625 : mP(28) = 1.8446 : mP(29) = 1.8446
                                Case "g"
                                    mP(1) = 17.549 : mP(2) = 16.905 : mP(3) = 15.617 : mP(4) = 13.363 : mP(5) = 11.27
                                    mP(6) = 9.66 : mP(7) = 8.855 : mP(8) = 8.4525 : mP(9) = 8.05 : mP(10) = 7.6475
                                    mP(11) = 7.245 : mP(12) = 6.44 : mP(13) = 5.796 : mP(14) = 5.2325 : mP(15) = 4.7495
                                    mP(16) = 4.347 : mP(17) = 3.703 : mP(18) = 3.381 : mP(19) = 3.23265 : mP(20) = 3.1234
                                    mP(21) = 3.02795 : mP(22) = 2.9509 : mP(23) = 2.9164 : mP(24) = 2.69445 : mP(25) = 2.5622
                                    mP(26) = 2.3759 : mP(27) = 2.2471 : mP(28) = 2.15395 : mP(29) = 2.15395
                            End Select
                        Case "2"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 20.125 : mP(2) = 16.1 : mP(3) = 13.846 : mP(4) = 10.465 : mP(5) = 8.05
                                    mP(6) = 6.44 : mP(7) = 6.0375 : mP(8) = 5.635 : mP(9) = 5.2325 : mP(10) = 4.83
                                    mP(11) = 4.5885 : mP(12) = 4.025 : mP(13) = 3.542 : mP(14) = 3.1395 : mP(15) = 2.8175
                                    mP(16) = 2.576 : mP(17) = 2.254 : mP(18) = 2.0125 : mP(19) = 1.92395 : mP(20) = 1.85955
                                    mP(21) = 1.8032 : mP(22) = 1.75605 : mP(23) = 1.7365 : mP(24) = 1.6031 : mP(25) = 1.52375
                                    mP(26) = 1.4145 : mP(27) = 1.33745 : mP(28) = 1.2811 : mP(29) = 1.2811
                                Case "b"
                                    mP(1) = 28.175 : mP(2) = 22.54 : mP(3) = 19.32 : mP(4) = 14.651 : mP(5) = 11.592
                                    mP(6) = 9.016 : mP(7) = 8.4525 : mP(8) = 7.889 : mP(9) = 7.3255 : mP(10) = 6.762
                                    mP(11) = 6.44 : mP(12) = 4.83 : mP(13) = 4.025 : mP(14) = 3.381 : mP(15) = 3.3005
                                    mP(16) = 2.9785 : mP(17) = 2.576 : mP(18) = 2.415 : mP(19) = 2.30805 : mP(20) = 2.231
                                    mP(21) = 2.16315 : mP(22) = 2.1068 : mP(23) = 2.08265 : mP(24) = 1.92395 : mP(25) = 1.82965
                                    mP(26) = 1.69625 : mP(27) = 1.60425 : mP(28) = 1.53755 : mP(29) = 1.53755
                                Case "c"
                                    mP(1) = 36.225 : mP(2) = 28.98 : mP(3) = 25.76 : mP(4) = 19.32 : mP(5) = 15.456
                                    mP(6) = 11.914 : mP(7) = 10.8675 : mP(8) = 10.143 : mP(9) = 9.4185 : mP(10) = 8.694
                                    mP(11) = 8.2915 : mP(12) = 7.245 : mP(13) = 6.279 : mP(14) = 5.313 : mP(15) = 4.508
                                    mP(16) = 3.864 : mP(17) = 3.22 : mP(18) = 2.737 : mP(19) = 2.61625 : mP(20) = 2.52885
                                    mP(21) = 2.4518 : mP(22) = 2.38855 : mP(23) = 2.36095 : mP(24) = 2.18155 : mP(25) = 2.0746
                                    mP(26) = 1.92395 : mP(27) = 1.8193 : mP(28) = 1.7434 : mP(29) = 1.7434
                            End Select
                        Case "3"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 28.175 : mP(2) = 22.54 : mP(3) = 19.32 : mP(4) = 14.651 : mP(5) = 11.27
                                    mP(6) = 9.016 : mP(7) = 8.4525 : mP(8) = 7.889 : mP(9) = 7.3255 : mP(10) = 6.762
                                    mP(11) = 6.44 : mP(12) = 5.635 : mP(13) = 4.9105 : mP(14) = 4.2665 : mP(15) = 3.7835
                                    mP(16) = 3.4615 : mP(17) = 2.9785 : mP(18) = 2.6565 : mP(19) = 2.53805 : mP(20) = 2.4495
                                    mP(21) = 2.3828 : mP(22) = 2.3184 : mP(23) = 2.29425 : mP(24) = 2.11715 : mP(25) = 2.0125
                                    mP(26) = 1.8515 : mP(27) = 1.76525 : mP(28) = 1.6905 : mP(29) = 1.6905
                                Case "b"
                                    mP(1) = 30.1875 : mP(2) = 24.15 : mP(3) = 20.608 : mP(4) = 15.6975 : mP(5) = 12.075
                                    mP(6) = 9.66 : mP(7) = 9.0965 : mP(8) = 8.4525 : mP(9) = 7.889 : mP(10) = 7.245
                                    mP(11) = 6.923 : mP(12) = 6.0375 : mP(13) = 5.2325 : mP(14) = 4.5885 : mP(15) = 4.1055
                                    mP(16) = 3.7835 : mP(17) = 3.3005 : mP(18) = 2.9785 : mP(19) = 2.8474 : mP(20) = 2.7508
                                    mP(21) = 2.66685 : mP(22) = 2.60015 : mP(23) = 2.5691 : mP(24) = 2.37245 : mP(25) = 2.2563
                                    mP(26) = 2.093 : mP(27) = 1.9803 : mP(28) = 1.89635 : mP(29) = 1.89635
                                Case "c"
                                    mP(1) = 40.25 : mP(2) = 32.2 : mP(3) = 27.37 : mP(4) = 21.413 : mP(5) = 16.744
                                    mP(6) = 12.88 : mP(7) = 12.236 : mP(8) = 11.27 : mP(9) = 10.465 : mP(10) = 9.66
                                    mP(11) = 9.177 : mP(12) = 8.05 : mP(13) = 7.084 : mP(14) = 6.279 : mP(15) = 5.635
                                    mP(16) = 5.152 : mP(17) = 4.508 : mP(18) = 4.025 : mP(19) = 3.8479 : mP(20) = 3.7191
                                    mP(21) = 3.6064 : mP(22) = 3.5121 : mP(23) = 3.47185 : mP(24) = 3.2062 : mP(25) = 3.05095
                                    mP(26) = 2.82785 : mP(27) = 2.6749 : mP(28) = 2.5622 : mP(29) = 2.5622
                            End Select
                        Case "4"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 24.15 : mP(2) = 19.32 : mP(3) = 16.1 : mP(4) = 12.558 : mP(5) = 9.66
                                    mP(6) = 7.728 : mP(7) = 7.245 : mP(8) = 6.762 : mP(9) = 6.279 : mP(10) = 5.796
                                    mP(11) = 5.474 : mP(12) = 4.83 : mP(13) = 4.4275 : mP(14) = 4.1055 : mP(15) = 3.864
                                    mP(16) = 3.703 : mP(17) = 3.542 : mP(18) = 3.381 : mP(19) = 3.23265 : mP(20) = 3.1234
                                    mP(21) = 3.02795 : mP(22) = 2.9509 : mP(23) = 2.9164 : mP(24) = 2.69445 : mP(25) = 2.5622
                                    mP(26) = 2.3759 : mP(27) = 2.2471 : mP(28) = 2.15395 : mP(29) = 2.15395
                                Case "b"
                                    mP(1) = 20.125 : mP(2) = 16.1 : mP(3) = 13.524 : mP(4) = 10.465 : mP(5) = 8.05
                                    mP(6) = 6.44 : mP(7) = 6.0375 : mP(8) = 5.635 : mP(9) = 5.2325 : mP(10) = 4.83
                                    mP(11) = 4.5885 : mP(12) = 4.025 : mP(13) = 3.542 : mP(14) = 3.22 : mP(15) = 3.059
                                    mP(16) = 2.898 : mP(17) = 2.737 : mP(18) = 2.576 : mP(19) = 2.461 : mP(20) = 2.37935
                                    mP(21) = 2.30805 : mP(22) = 2.24825 : mP(23) = 2.22295 : mP(24) = 2.05275 : mP(25) = 1.9527
                                    mP(26) = 1.81125 : mP(27) = 1.71235 : mP(28) = 1.6399 : mP(29) = 1.6399
                                Case "c"
                                    mP(1) = 16.1 : mP(2) = 12.88 : mP(3) = 10.948 : mP(4) = 8.372 : mP(5) = 6.44
                                    mP(6) = 5.152 : mP(7) = 4.83 : mP(8) = 4.508 : mP(9) = 4.186 : mP(10) = 3.864
                                    mP(11) = 3.703 : mP(12) = 3.22 : mP(13) = 2.898 : mP(14) = 2.6565 : mP(15) = 2.4955
                                    mP(16) = 2.3345 : mP(17) = 2.254 : mP(18) = 2.1735 : mP(19) = 2.0769 : mP(20) = 2.00675
                                    mP(21) = 1.9458 : mP(22) = 1.89635 : mP(23) = 1.87565 : mP(24) = 1.7319 : mP(25) = 1.6468
                                    mP(26) = 1.5272 : mP(27) = 1.44325 : mP(28) = 1.3846 : mP(29) = 1.3846
                            End Select
                        Case "5"
                            ' Class 5 has no categories. Its rate is 3.6225 at mI(12) and mI(13)
                            ' and stays 2.415 from mI(14) = 103291.38 onward, before the tariff
                            ' multiplier is applied.
                            mP(1) = 32.2 : mP(2) = 24.15 : mP(3) = 20.125 : mP(4) = 15.778 : mP(5) = 11.109
                            mP(6) = 8.05 : mP(7) = 6.762 : mP(8) = 6.44 : mP(9) = 5.957 : mP(10) = 5.957
                            mP(11) = 4.991 : mP(12) = 3.6225 : mP(13) = 3.6225 : mP(14) = 2.415 : mP(15) = 2.415
                            mP(16) = 2.415 : mP(17) = 2.415 : mP(18) = 2.415 : mP(19) = 2.415 : mP(20) = 2.415
                            mP(21) = 2.415 : mP(22) = 2.415 : mP(23) = 2.415 : mP(24) = 2.415 : mP(25) = 2.415
                            mP(26) = 2.415 : mP(27) = 2.415 : mP(28) = 2.415 : mP(29) = 2.415
                        Case "6"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 9.821 : mP(2) = 9.2575 : mP(3) = 8.2915 : mP(4) = 6.5205 : mP(5) = 5.3935
                                    mP(6) = 4.83 : mP(7) = 4.5885 : mP(8) = 4.4275 : mP(9) = 4.025 : mP(10) = 3.6225
                                    mP(11) = 3.22 : mP(12) = 2.415 : mP(13) = 2.254 : mP(14) = 2.1735 : mP(15) = 2.093
                                    mP(16) = 2.0125 : mP(17) = 1.932 : mP(18) = 1.8515 : mP(19) = 1.82965 : mP(20) = 1.82045
                                    mP(21) = 1.81355 : mP(22) = 1.79285 : mP(23) = 1.7848 : mP(24) = 1.69625 : mP(25) = 1.63645
                                    mP(26) = 1.61805 : mP(27) = 1.5778 : mP(28) = 1.5479 : mP(29) = 1.5479
                                Case "b"
                                    mP(1) = 12.397 : mP(2) = 11.914 : mP(3) = 10.8675 : mP(4) = 9.0965 : mP(5) = 7.567
                                    mP(6) = 7.0035 : mP(7) = 6.6815 : mP(8) = 6.44 : mP(9) = 6.118 : mP(10) = 5.796
                                    mP(11) = 5.474 : mP(12) = 4.4275 : mP(13) = 4.025 : mP(14) = 3.864 : mP(15) = 3.703
                                    mP(16) = 3.542 : mP(17) = 3.381 : mP(18) = 3.22 : mP(19) = 3.1326 : mP(20) = 3.0751
                                    mP(21) = 3.01645 : mP(22) = 2.95665 : mP(23) = 2.87385 : mP(24) = 2.5254 : mP(25) = 2.33565
                                    mP(26) = 2.2839 : mP(27) = 2.254 : mP(28) = 2.2241 : mP(29) = 2.2241
                            End Select
                        Case "7"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 11.27 : mP(2) = 10.465 : mP(3) = 9.338 : mP(4) = 7.4865 : mP(5) = 5.796
                                    mP(6) = 4.83 : mP(7) = 4.5885 : mP(8) = 4.4275 : mP(9) = 4.025 : mP(10) = 3.6225
                                    mP(11) = 3.22 : mP(12) = 2.415 : mP(13) = 2.254 : mP(14) = 2.1735 : mP(15) = 2.093
                                    mP(16) = 2.0125 : mP(17) = 1.932 : mP(18) = 1.8515 : mP(19) = 1.8032 : mP(20) = 1.7871
                                    mP(21) = 1.7066 : mP(22) = 1.6905 : mP(23) = 1.6744 : mP(24) = 1.5939 : mP(25) = 1.5134
                                    mP(26) = 1.4329 : mP(27) = 1.3846 : mP(28) = 1.3202 : mP(29) = 1.3202
                                Case "b"
                                    mP(1) = 12.88 : mP(2) = 12.3165 : mP(3) = 10.465 : mP(4) = 8.211 : mP(5) = 7.084
                                    mP(6) = 5.474 : mP(7) = 5.0715 : mP(8) = 4.83 : mP(9) = 4.508 : mP(10) = 4.186
                                    mP(11) = 3.864 : mP(12) = 2.8175 : mP(13) = 2.8175 : mP(14) = 2.8175 : mP(15) = 2.8175
                                    mP(16) = 2.415 : mP(17) = 2.415 : mP(18) = 2.3345 : mP(19) = 2.3023 : mP(20) = 2.2701
                                    mP(21) = 2.2379 : mP(22) = 2.2057 : mP(23) = 2.1735 : mP(24) = 2.1252 : mP(25) = 2.0608
                                    mP(26) = 1.9642 : mP(27) = 1.8676 : mP(28) = 1.771 : mP(29) = 1.771
                                Case "c"
                                    mP(1) = 13.846 : mP(2) = 13.1215 : mP(3) = 11.914 : mP(4) = 9.9015 : mP(5) = 8.372
                                    mP(6) = 6.923 : mP(7) = 6.601 : mP(8) = 6.279 : mP(9) = 5.7155 : mP(10) = 5.2325
                                    mP(11) = 4.83 : mP(12) = 3.22 : mP(13) = 3.22 : mP(14) = 3.22 : mP(15) = 3.22
                                    mP(16) = 2.737 : mP(17) = 2.737 : mP(18) = 2.6565 : mP(19) = 2.63005 : mP(20) = 2.5944
                                    mP(21) = 2.55645 : mP(22) = 2.5208 : mP(23) = 2.4817 : mP(24) = 2.42765 : mP(25) = 2.3529
                                    mP(26) = 2.24365 : mP(27) = 2.1344 : mP(28) = 2.0217 : mP(29) = 2.0217
                            End Select
                        Case "8"
                            mP(1) = 13.846 : mP(2) = 13.1215 : mP(3) = 11.914 : mP(4) = 9.9015 : mP(5) = 7.9695
                            mP(6) = 6.923 : mP(7) = 6.601 : mP(8) = 6.279 : mP(9) = 5.7155 : mP(10) = 5.2325
                            mP(11) = 4.83 : mP(12) = 4.025 : mP(13) = 3.381 : mP(14) = 3.22 : mP(15) = 3.059
                            mP(16) = 2.898 : mP(17) = 2.737 : mP(18) = 2.6565 : mP(19) = 2.53805 : mP(20) = 2.45295
                            mP(21) = 2.3805 : mP(22) = 2.31955 : mP(23) = 2.29195 : mP(24) = 2.11715 : mP(25) = 2.0125
                            mP(26) = 1.8676 : mP(27) = 1.76525 : mP(28) = 1.69165 : mP(29) = 1.69165
                        Case "9"
                            Select Case mCategoria
                                Case "a"
                                    mP(1) = 12.88 : mP(2) = 12.3165 : mP(3) = 10.465 : mP(4) = 8.211 : mP(5) = 6.44
                                    mP(6) = 5.3935 : mP(7) = 5.0715 : mP(8) = 4.83 : mP(9) = 4.508 : mP(10) = 4.186
                                    mP(11) = 3.864 : mP(12) = 3.059 : mP(13) = 2.737 : mP(14) = 2.576 : mP(15) = 2.415
                                    mP(16) = 2.254 : mP(17) = 2.093 : mP(18) = 1.932 : mP(19) = 1.88025 : mP(20) = 1.8193
                                    mP(21) = 1.7572 : mP(22) = 1.68475 : mP(23) = 1.6606 : mP(24) = 1.4582 : mP(25) = 1.3248
                                    mP(26) = 1.26385 : mP(27) = 1.25695 : mP(28) = 1.2443 : mP(29) = 1.2443
                                Case "b"
                                    mP(1) = 16.261 : mP(2) = 15.456 : mP(3) = 14.4095 : mP(4) = 12.075 : mP(5) = 9.982
                                    mP(6) = 9.016 : mP(7) = 8.211 : mP(8) = 8.05 : mP(9) = 7.728 : mP(10) = 7.406
                                    mP(11) = 7.084 : mP(12) = 5.474 : mP(13) = 4.669 : mP(14) = 4.347 : mP(15) = 4.1055
                                    mP(16) = 3.864 : mP(17) = 3.703 : mP(18) = 3.542 : mP(19) = 3.36605 : mP(20) = 3.2545
                                    mP(21) = 3.14525 : mP(22) = 3.0199 : mP(23) = 2.97045 : mP(24) = 2.6105 : mP(25) = 2.369
                                    mP(26) = 2.2632 : mP(27) = 2.254 : mP(28) = 2.22755 : mP(29) = 2.22755
                                Case "c"
                                    mP(1) = 18.7726 : mP(2) = 17.7905 : mP(3) = 16.6635 : mP(4) = 14.2485 : mP(5) = 11.914
                                    mP(6) = 10.626 : mP(7) = 10.143 : mP(8) = 9.821 : mP(9) = 9.177 : mP(10) = 8.6135
                                    mP(11) = 8.05 : mP(12) = 6.44 : mP(13) = 5.3935 : mP(14) = 5.0715 : mP(15) = 4.7495
                                    mP(16) = 4.5885 : mP(17) = 4.4275 : mP(18) = 4.2665 : mP(19) = 4.1538 : mP(20) = 3.9606
                                    mP(21) = 3.8318 : mP(22) = 3.703 : mP(23) = 3.54775 : mP(24) = 3.496 : mP(25) = 3.07165
                                    mP(26) = 2.7876 : mP(27) = 2.6588 : mP(28) = 2.6404 : mP(29) = 2.6404
                            End Select
                    End Select
                    ' Records the threshold whenever the final gap is under 1, whatever the amount
                    ' or tariff. So mValore2(0) can be non-zero while mDoppiaPercentuale is False.
                    If mI(nn) - mI(nn - 1) < 1 Then
                        mValore2(0) = mI(nn - 1)
                    Else
                        mValore2(0) = 0
                    End If

                    ' Inside this branch mTariffa is at most 5, so "> 4" means exactly period 5.
                    ' The split also needs an amount above mI(28) = 2582284.5.
                    If (mI(nn) - mI(nn - 1) < 1 AndAlso mImporto > mI(nn - 1)) AndAlso CInt(mTariffa) > 4 Then
                        ' The part below the threshold uses mP(28) times the multiplier at
                        ' 2582284.5, which is 1.9044 for period 5. The part beyond uses mP(29)
                        ' times the multiplier at the real amount, 1.587. Example, class 1 a at
                        ' 3,000,000: 1.6905·1.9044 = 3.2193882 and 1.6905·1.587 = 2.6828235, each
                        ' then truncated.
                        mDoppiaPercentuale = True
                        'Vado alla percentuale per il riepilogo
                        mValore2(1) = Tronca(mP(nn - 1) * MoltiplicatoreDiTariffa(mTariffa, 2582284.5), mImporto)
                        'Vado alla percentuale oltre
                        mValore2(2) = Tronca(mP(nn) * MoltiplicatoreDiTariffa(mTariffa, mImporto), mImporto)
                    Else
                        ' Clears any flag left set by an earlier calculation for a larger amount.
                        mDoppiaPercentuale = False
                        ' Normal case: the interpolated rate is multiplied by the period factor
                        ' first and the product is truncated afterwards.
                        mValore2(1) = Tronca(ValoreInterpolato(mI, mP, mImporto) * MoltiplicatoreDiTariffa(mTariffa, mImporto), mImporto)
                        mValore2(2) = 0
                    End If
                Else
                    ' Each class/category pair supplies m1, m2 and k for rate = x^m1 · 10^m2 + k,
                    ' which equals 10^(m2 + m1·log10 x) + k. Because every m1 is negative, the
                    ' rate falls as x grows.
                    Select Case mClasse
                        Case "1"
                            Select Case mCategoria
                                Case "a" : m1 = -0.362475797 : m2 = 2.604674042 : k = 2.3301
                                Case "b" : m1 = -0.348087186 : m2 = 2.612435295 : k = 2.7961
                                Case "c" : m1 = -0.380099837 : m2 = 2.88042931 : k = 2.9689
                                Case "d" : m1 = -0.389989558 : m2 = 3.047773677 : k = 3.6743
                                Case "e" : m1 = -0.404028835 : m2 = 3.227113485 : k = 4.806
                                Case "f" : m1 = -0.384364863 : m2 = 2.804850886 : k = 2.5425
                                Case "g" : m1 = -0.403538467 : m2 = 3.014236641 : k = 2.9689
                            End Select
                        Case "2"
                            Select Case mCategoria
                                Case "a" : m1 = -0.400979213 : m2 = 2.769642767 : k = 1.7658
                                Case "b" : m1 = -0.403915538 : m2 = 2.870602897 : k = 2.1193
                                Case "c" : m1 = -0.447571561 : m2 = 3.248778409 : k = 2.403
                            End Select
                        Case "3"
                            Select Case mCategoria
                                Case "a" : m1 = -0.411007347 : m2 = 2.964392543 : k = 2.3301
                                Case "b" : m1 = -0.404084946 : m2 = 2.962996202 : k = 2.6138
                                Case "c" : m1 = -0.400978556 : m2 = 3.070667695 : k = 3.5316
                            End Select
                        Case "4"
                            Select Case mCategoria
                                Case "a" : m1 = -0.341545259 : m2 = 2.554734468 : k = 2.9689
                                Case "b" : m1 = -0.357907439 : m2 = 2.557611968 : k = 2.2603
                                Case "c" : m1 = -0.348185613 : m2 = 2.4120502 : k = 1.9085
                            End Select
                        Case "5" : m1 = -0.451353517 : m2 = 3.011278768 : k = 2.0
                        Case "6"
                            Select Case mCategoria
                                Case "a" : m1 = -0.295271914 : m2 = 2.068290242 : k = 2.1335
                                Case "b" : m1 = -0.330735265 : m2 = 2.48854041 : k = 3.0655
                            End Select
                        Case "7"
                            Select Case mCategoria
                                Case "a" : m1 = -0.331162187 : m2 = 2.265228356 : k = 1.8197
                                Case "b" : m1 = -0.305298293 : m2 = 2.201113252 : k = 2.4411
                                Case "c" : m1 = -0.322882079 : m2 = 2.388906269 : k = 2.7866
                            End Select
                        Case "8" : m1 = -0.368145778 : m2 = 2.647055961 : k = 2.3316
                        Case "9"
                            Select Case mCategoria
                                Case "a" : m1 = -0.380316864 : m2 = 2.603828348 : k = 1.7151
                                Case "b" : m1 = -0.37262385 : m2 = 2.799733449 : k = 3.0703
                                Case "c" : m1 = -0.373055082 : m2 = 2.876734634 : k = 3.6394
                            End Select
                    End Select
                    ' The amount is clamped before the formula: amounts up to 25822.84 use
                    ' 25822.84, class 5 uses at most 516456.9, and other classes at most
                    ' 51645689.91. Boundary amounts go to the first matching Case. Example, class
                    ' 5 at any amount up to 25822.84: 10^(3.011279 − 0.451354·4.41201) + 2 ≈ 10.47
                    ' + 2 ≈ 12.47.
                    Select Case mImporto
                        Case Is <= 25822.84
                            mValore = 25822.84 ^ m1 * 10 ^ m2 + k
                        Case 25822.84 To 516456.9
                            mValore = mImporto ^ m1 * 10 ^ m2 + k
                        Case 516456.9 To 51645689.91
                            Select Case mClasse
                                ' For class 5 every amount above 516456.9 gets the same value as
                                ' 516456.9 itself.
                                Case "5" : mValore = 516456.9 ^ m1 * 10 ^ m2 + k
                                Case Else : mValore = mImporto ^ m1 * 10 ^ m2 + k
                            End Select
                        Case Is > 51645689.91
                            Select Case mClasse
                                Case "5" : mValore = 516456.9 ^ m1 * 10 ^ m2 + k
                                Case Else : mValore = 51645689.91 ^ m1 * 10 ^ m2 + k
                            End Select
                    End Select
                    ' The formula path never splits and applies no tariff multiplier.
                    mDoppiaPercentuale = False
                    ' mValore is a field passed to Tronca's ByRef parameter, so mValore itself is
                    ' truncated along with mValore2(1).
                    mValore2(1) = Tronca(mValore, mImporto)
                    mValore2(2) = 0
                End If
            Case "TABELLA C"
                Dim nn As Integer
                nn = 21
                ' Twenty-one breakpoints, again ending in a 0.1 gap at 2582284.5, with two rate
                ' rows chosen by mRiparto.
                ReDim mI(nn), mP(nn)
                mI(1) = 516.46 : mI(2) = 1032.91 : mI(3) = 1549.37 : mI(4) = 2582.28 : mI(5) = 5164.57
                mI(6) = 7746.85 : mI(7) = 10329.14 : mI(8) = 15493.71 : mI(9) = 20658.28 : mI(10) = 25822.84
                mI(11) = 30987.41 : mI(12) = 36151.98 : mI(13) = 41316.55 : mI(14) = 46481.12 : mI(15) = 51645.69
                mI(16) = 77468.53 : mI(17) = 103291.38 : mI(18) = 154937.07 : mI(19) = 258228.45 : mI(20) = 2582284.5
                mI(21) = 2582284.6
                ' Both rows end flat: the last three rates are equal, so amounts from mI(19) =
                ' 258228.45 upward get the same base rate.
                If mRiparto = 2 Then
                    mP(1) = 2.093 : mP(2) = 1.8353 : mP(3) = 1.6744 : mP(4) = 1.4651 : mP(5) = 0.9982
                    mP(6) = 0.7245 : mP(7) = 0.6118 : mP(8) = 0.4347 : mP(9) = 0.3703 : mP(10) = 0.322
                    mP(11) = 0.2898 : mP(12) = 0.2737 : mP(13) = 0.2576 : mP(14) = 0.2415 : mP(15) = 0.2334
                    mP(16) = 0.1899 : mP(17) = 0.161 : mP(18) = 0.1288 : mP(19) = 0.103 : mP(20) = 0.103
                    mP(21) = 0.103
                Else
                    mP(1) = 1.61 : mP(2) = 1.4168 : mP(3) = 1.288 : mP(4) = 1.127 : mP(5) = 0.7728
                    mP(6) = 0.5635 : mP(7) = 0.4669 : mP(8) = 0.3381 : mP(9) = 0.2898 : mP(10) = 0.24955
                    mP(11) = 0.2254 : mP(12) = 0.2093 : mP(13) = 0.20125 : mP(14) = 0.1932 : mP(15) = 0.18515
                    mP(16) = 0.14651 : mP(17) = 0.12397 : mP(18) = 0.09982 : mP(19) = 0.07889 : mP(20) = 0.07889
                    mP(21) = 0.07889
                End If
                ' Unlike Tabella A, the threshold is stored only under the same condition that
                ' triggers the split: a period above 4 and an amount over 2582284.5.
                If (mI(nn) - mI(nn - 1) < 1 AndAlso mImporto > mI(nn - 1)) AndAlso CInt(mTariffa) > 4 Then
                    mValore2(0) = mI(nn - 1)
                Else
                    mValore2(0) = 0
                End If
                If (mI(nn) - mI(nn - 1) < 1 AndAlso mImporto > mI(nn - 1)) AndAlso CInt(mTariffa) > 4 Then
                    ' Here truncation comes before the multiplier, the reverse of Tabella A.
                    ' Because Tronca takes Percentuale ByRef, mP(nn-1) and mP(nn) are truncated in
                    ' place too. Example, riparto 2, period 5, amount 3,000,000, with Tronca
                    ' keeping at least three decimals: 0.103·1.9044 = 0.1961532 and 0.103·1.587 =
                    ' 0.163461.
                    mDoppiaPercentuale = True
                    'Vado alla percentuale per il riepilogo
                    mValore2(1) = Tronca(mP(nn - 1), mImporto)
                    ' The multiplier is evaluated at 2582284.5, which stays in the lower band, so
                    ' period 5 gives 1.9044 here.
                    mValore2(1) = mValore2(1) * MoltiplicatoreDiTariffa(mTariffa, 2582284.5)
                    'Vado alla percentuale oltre
                    mValore2(2) = Tronca(mP(nn), mImporto)
                    mValore2(2) = mValore2(2) * MoltiplicatoreDiTariffa(mTariffa, mImporto)
                Else
                    mDoppiaPercentuale = False
                    ' Non-split path: interpolate, multiply by the period factor, then truncate,
                    ' in that order.
                    mValore2(1) = ValoreInterpolato(mI, mP, mImporto)
                    mValore2(1) = mValore2(1) * MoltiplicatoreDiTariffa(mTariffa, mImporto)
                    mValore2(1) = Tronca(mValore2(1), mImporto)
                    mValore2(2) = 0
                End If
            '5) ARCHITETTURA
            Case "TABELLA F"
                ' Twenty-six breakpoints ending in the same 0.1 gap at 2582284.5.
                Dim nn As Integer
                nn = 26
                ReDim mI(nn), mP(nn)
                mI(1) = 129.11 : mI(2) = 258.23 : mI(3) = 516.46 : mI(4) = 1291.14 : mI(5) = 2582.28
                mI(6) = 5164.57 : mI(7) = 7746.85 : mI(8) = 10329.14 : mI(9) = 15493.71 : mI(10) = 20658.28
                mI(11) = 25822.84 : mI(12) = 51645.69 : mI(13) = 103291.38 : mI(14) = 154937.07 : mI(15) = 258228.45
                mI(16) = 309874.14 : mI(17) = 361519.83 : mI(18) = 413165.52 : mI(19) = 464811.21 : mI(20) = 516456.9
                mI(21) = 774685.35 : mI(22) = 1032913.8 : mI(23) = 1549370.7 : mI(24) = 2065827.6 : mI(25) = 2582284.5
                mI(26) = 2582284.6
                ' Classes 1 and 2 share one row. A class that matches no Case leaves mP all zero.
                Select Case mClasse
                    Case "1", "2"
                        mP(1) = 23.8 : mP(2) = 15.68 : mP(3) = 12.6 : mP(4) = 10.22 : mP(5) = 7.84
                        mP(6) = 6.3 : mP(7) = 5.88 : mP(8) = 5.46 : mP(9) = 5.04 : mP(10) = 4.76
                        mP(11) = 4.48 : mP(12) = 3.36 : mP(13) = 2.24 : mP(14) = 1.96 : mP(15) = 1.68
                        mP(16) = 1.671 : mP(17) = 1.612 : mP(18) = 1.566 : mP(19) = 1.527 : mP(20) = 1.51
                        mP(21) = 1.395 : mP(22) = 1.325 : mP(23) = 1.229 : mP(24) = 1.162 : mP(25) = 1.115
                        mP(26) = 1.115
                    Case "3"
                        mP(1) = 25.2 : mP(2) = 16.8 : mP(3) = 13.44 : mP(4) = 10.92 : mP(5) = 8.4
                        mP(6) = 6.72 : mP(7) = 6.3 : mP(8) = 5.88 : mP(9) = 5.46 : mP(10) = 5.04
                        mP(11) = 4.76 : mP(12) = 4.2 : mP(13) = 3.5 : mP(14) = 3.08 : mP(15) = 2.8
                        mP(16) = 2.676 : mP(17) = 2.584 : mP(18) = 2.508 : mP(19) = 2.444 : mP(20) = 2.416
                        mP(21) = 2.213 : mP(22) = 2.128 : mP(23) = 1.996 : mP(24) = 1.873 : mP(25) = 1.792
                        mP(26) = 1.792
                    Case "4"
                        mP(1) = 18.2 : mP(2) = 11.2 : mP(3) = 8.96 : mP(4) = 7.28 : mP(5) = 5.6
                        mP(6) = 4.48 : mP(7) = 4.2 : mP(8) = 3.92 : mP(9) = 3.64 : mP(10) = 3.36
                        mP(11) = 3.22 : mP(12) = 2.8 : mP(13) = 2.38 : mP(14) = 2.24 : mP(15) = 1.96
                        mP(16) = 1.876 : mP(17) = 1.822 : mP(18) = 1.764 : mP(19) = 1.736 : mP(20) = 1.68
                        mP(21) = 1.582 : mP(22) = 1.548 : mP(23) = 1.484 : mP(24) = 1.391 : mP(25) = 1.313
                        mP(26) = 1.313
                    Case "5"
                        mP(1) = 26.6 : mP(2) = 16.8 : mP(3) = 14 : mP(4) = 10.92 : mP(5) = 7.7
                        mP(6) = 5.6 : mP(7) = 4.76 : mP(8) = 4.48 : mP(9) = 4.2 : mP(10) = 3.64
                        mP(11) = 3.36 : mP(12) = 2.8 : mP(13) = 2.24 : mP(14) = 1.96 : mP(15) = 1.68
                        mP(16) = 1.68 : mP(17) = 1.68 : mP(18) = 1.68 : mP(19) = 1.68 : mP(20) = 1.68
                        mP(21) = 1.68 : mP(22) = 1.68 : mP(23) = 1.68 : mP(24) = 1.68 : mP(25) = 1.68
                        mP(26) = 1.68
                    Case "6"
                        mP(1) = 12.6 : mP(2) = 8.26 : mP(3) = 7.56 : mP(4) = 6.3 : mP(5) = 5.32
                        mP(6) = 4.9 : mP(7) = 4.62 : mP(8) = 4.48 : mP(9) = 4.2 : mP(10) = 4.06
                        mP(11) = 3.78 : mP(12) = 3.08 : mP(13) = 2.38 : mP(14) = 2.24 : mP(15) = 1.96
                        mP(16) = 1.876 : mP(17) = 1.822 : mP(18) = 1.764 : mP(19) = 1.736 : mP(20) = 1.68
                        mP(21) = 1.582 : mP(22) = 1.548 : mP(23) = 1.484 : mP(24) = 1.391 : mP(25) = 1.313
                        mP(26) = 1.313
                    Case "7"
                        mP(1) = 12.6 : mP(2) = 8.54 : mP(3) = 7.28 : mP(4) = 5.74 : mP(5) = 4.9
                        mP(6) = 3.78 : mP(7) = 3.5 : mP(8) = 3.36 : mP(9) = 3.08 : mP(10) = 2.94
                        mP(11) = 2.66 : mP(12) = 1.96 : mP(13) = 1.4 : mP(14) = 1.19 : mP(15) = 1.05
                        mP(16) = 0.945 : mP(17) = 0.861 : mP(18) = 0.84 : mP(19) = 0.798 : mP(20) = 0.777
                        mP(21) = 0.735 : mP(22) = 0.63 : mP(23) = 0.525 : mP(24) = 0.462 : mP(25) = 0.42
                        mP(26) = 0.42
                    Case "8"
                        mP(1) = 14 : mP(2) = 9.1 : mP(3) = 8.26 : mP(4) = 6.86 : mP(5) = 5.6
                        mP(6) = 4.76 : mP(7) = 4.62 : mP(8) = 4.34 : mP(9) = 3.92 : mP(10) = 3.64
                        mP(11) = 3.36 : mP(12) = 2.8 : mP(13) = 2.24 : mP(14) = 1.96 : mP(15) = 1.68
                        mP(16) = 1.671 : mP(17) = 1.612 : mP(18) = 1.566 : mP(19) = 1.527 : mP(20) = 1.51
                        mP(21) = 1.395 : mP(22) = 1.325 : mP(23) = 1.229 : mP(24) = 1.162 : mP(25) = 1.115
                        mP(26) = 1.115
                    Case "9"
                        mP(1) = 16.8 : mP(2) = 10.78 : mP(3) = 10.08 : mP(4) = 8.4 : mP(5) = 7.0
                        mP(6) = 6.3 : mP(7) = 5.74 : mP(8) = 5.6 : mP(9) = 5.32 : mP(10) = 5.18
                        mP(11) = 4.9 : mP(12) = 4.2 : mP(13) = 3.5 : mP(14) = 3.08 : mP(15) = 2.8
                        mP(16) = 2.73 : mP(17) = 2.604 : mP(18) = 2.545 : mP(19) = 2.517 : mP(20) = 2.324
                        mP(21) = 2.209 : mP(22) = 2.049 : mP(23) = 1.937 : mP(24) = 1.856 : mP(25) = 1.792
                        mP(26) = 1.792
                End Select
                If (mI(nn) - mI(nn - 1) < 1 AndAlso mImporto > mI(nn - 1)) AndAlso CInt(mTariffa) > 4 Then
                    mValore2(0) = mI(nn - 1)
                Else
                    mValore2(0) = 0
                End If

                If (mI(nn) - mI(nn - 1) < 1 AndAlso mImporto > mI(nn - 1)) AndAlso CInt(mTariffa) > 4 Then
                    mDoppiaPercentuale = True
                    'Vado alla percentuale per il riepilogo
                    mValore2(1) = Tronca(mP(nn - 1), mImporto)
                    ' Tabella F also divides each product by 10, in both the split path and the
                    ' normal path.
                    mValore2(1) = mValore2(1) * MoltiplicatoreDiTariffa(mTariffa, 2582284.5) / 10
                    'Vado alla percentuale oltre
                    mValore2(2) = Tronca(mP(nn), mImporto)
                    mValore2(2) = mValore2(2) * MoltiplicatoreDiTariffa(mTariffa, mImporto) / 10
                Else
                    mDoppiaPercentuale = False
                    mValore2(1) = ValoreInterpolato(mI, mP, mImporto)
                    ' Example at a breakpoint: class 3 at 25822.84 gives 4.76, times the period
                    ' factor, divided by 10, then truncated.
                    mValore2(1) = mValore2(1) * MoltiplicatoreDiTariffa(mTariffa, mImporto) / 10
                    mValore2(1) = Tronca(mValore2(1), mImporto)
                    mValore2(2) = 0
                End If
            '7) VIA
            Case "VIA"
                ' Seventeen breakpoints. The result goes straight to mValore with no truncation,
                ' multiplier or split. Example, method 1 at 387342674.32 returns 0.0336; above
                ' 516456899.09 it stays 0.03.
                ReDim mI(17), mP(17)
                mI(1) = 258228.45 : mI(2) = 516456.9 : mI(3) = 2582284.5 : mI(4) = 5164568.99 : mI(5) = 10329137.98
                mI(6) = 15493706.97 : mI(7) = 20658275.96 : mI(8) = 25822844.95 : mI(9) = 30987413.95 : mI(10) = 36151982.94
                mI(11) = 41316551.93 : mI(12) = 46481120.92 : mI(13) = 51645689.91 : mI(14) = 129114224.77 : mI(15) = 258228449.54
                mI(16) = 387342674.32 : mI(17) = 516456899.09
                ' Methods 2 and 3 load the same row; method 1's rates are lower at every
                ' breakpoint.
                Select Case mVia
                    Case 1
                        mP(1) = 0.6 : mP(2) = 0.4566 : mP(3) = 0.2421 : mP(4) = 0.1842 : mP(5) = 0.1402
                        mP(6) = 0.1195 : mP(7) = 0.1067 : mP(8) = 0.0977 : mP(9) = 0.0909 : mP(10) = 0.0856
                        mP(11) = 0.0812 : mP(12) = 0.0775 : mP(13) = 0.0743 : mP(14) = 0.0518 : mP(15) = 0.0394
                        mP(16) = 0.0336 : mP(17) = 0.03
                    Case 2
                        mP(1) = 2 : mP(2) = 1.5119 : mP(3) = 0.8071 : mP(4) = 0.6141 : mP(5) = 0.4673
                        mP(6) = 0.3993 : mP(7) = 0.3556 : mP(8) = 0.3257 : mP(9) = 0.3031 : mP(10) = 0.2852
                        mP(11) = 0.2706 : mP(12) = 0.2583 : mP(13) = 0.2478 : mP(14) = 0.1727 : mP(15) = 0.1314
                        mP(16) = 0.112 : mP(17) = 0.1
                    Case 3
                        mP(1) = 2 : mP(2) = 1.5119 : mP(3) = 0.8071 : mP(4) = 0.6141 : mP(5) = 0.4673
                        mP(6) = 0.3993 : mP(7) = 0.3556 : mP(8) = 0.3257 : mP(9) = 0.3031 : mP(10) = 0.2852
                        mP(11) = 0.2706 : mP(12) = 0.2583 : mP(13) = 0.2478 : mP(14) = 0.1727 : mP(15) = 0.1314
                        mP(16) = 0.112 : mP(17) = 0.1
                End Select
                mValore = ValoreInterpolato(mI, mP, mImporto)
            '8) URBANISTICA
            Case "URB"
                ' Eleven breakpoints from 1000 to 300000, and the values rise with the amount.
                ' Example: 7500, midway between 5000 and 10000, gives 2324.06 + (3615.2 −
                ' 2324.06)/2 = 2969.63.
                ReDim mI(11), mP(11)
                mI(1) = 1000 : mI(2) = 2000 : mI(3) = 3000 : mI(4) = 4000 : mI(5) = 5000
                mI(6) = 10000 : mI(7) = 25000 : mI(8) = 50000 : mI(9) = 100000 : mI(10) = 200000
                mI(11) = 300000
                mP(1) = 774.69 : mP(2) = 1239.5 : mP(3) = 1652.66 : mP(4) = 1952.54 : mP(5) = 2324.06
                mP(6) = 3615.2 : mP(7) = 6713.64 : mP(8) = 9812.68 : mP(9) = 13427.88 : mP(10) = 19108.91
                mP(11) = 23757.02
                ' The interpolated value goes into mValore without truncation.
                mValore = ValoreInterpolato(mI, mP, mImporto)
            '9) RINNOVO CATASTO
            Case "PRC"
                ' Eight breakpoints from 1 to 100. Amounts of 1 or less return 2.8, except 0,
                ' which ValoreInterpolato maps to 0. Above 100 the value stays 0.7.
                ReDim mI(8), mP(8)
                mI(1) = 1 : mI(2) = 2 : mI(3) = 3 : mI(4) = 5 : mI(5) = 10
                mI(6) = 25 : mI(7) = 50 : mI(8) = 100
                mP(1) = 2.8 : mP(2) = 1.8 : mP(3) = 1.5 : mP(4) = 1.3 : mP(5) = 1.0
                mP(6) = 0.9 : mP(7) = 0.8 : mP(8) = 0.7
                mValore = ValoreInterpolato(mI, mP, mImporto)
            Case "GEO"
                ' Layout: ten discarded header fields, then five blocks, one per tariff period.
                ' Each block holds a row count, one discarded field and rows of six fields: an
                ' amount followed by five columns. Blocks are skipped until the one for mTariffa
                ' is reached.
                Dim i, n, Com, mm As Integer
                Com = FreeFile()
                Try
                    FileOpen(Com, gsCartellaPia + "CFGEO.PIA", OpenMode.Input)
                    For n = 1 To 5
                        Input(Com, vbNullString)
                        Input(Com, vbNullString)
                    Next
                    For n = 1 To 5
                        If n = CInt(mTariffa) Then
                            Input(Com, mm)
                            Input(Com, vbNullString)
                            ReDim mI(mm), mP(mm)
                            For i = 1 To mm
                                Input(Com, mI(i))
                                ' mClasse a–d picks which of the first four columns becomes mP(i).
                                ' The remaining fields of the row are read off so the next Input
                                ' lands on the next amount.
                                Select Case mClasse
                                    Case "a"
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                    Case "b"
                                        Input(Com, vbNullString)
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                    Case "c"
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                    Case "d"
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                End Select
                            Next
                            ' Stopping here leaves the later blocks unread; FileClose then drops
                            ' them.
                            Exit For
                        Else
                            Input(Com, mm)
                            Input(Com, vbNullString)
                            For i = 1 To mm
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                            Next
                        End If
                    Next
                    ' The channel is closed on the success path as well, so the file number
                    ' returns to the pool before the arrays are used.
                    FileClose(Com)
                Catch Bug As Exception
                    FileClose(Com)
                    Call ErroreIO(2, "CFGEO.PIA", Bug.Message)
                    mValore = 0
                    Exit Sub
                End Try
                ' Split rule as in the tables, but with no tariff condition and no multiplier. A
                ' final gap under 1 stores the threshold, and an amount above it takes the last
                ' two file rates directly, each truncated.
                If mI(mm) - mI(mm - 1) < 1 Then
                    mValore2(0) = mI(mm - 1)
                Else
                    mValore2(0) = 0
                End If
                ' Because Tronca is ByRef, the split path also truncates mP(mm-1) and mP(mm) in
                ' place.
                If mI(mm) - mI(mm - 1) < 1 AndAlso mImporto > mI(mm - 1) Then
                    mDoppiaPercentuale = True
                    'Vado alla percentuale per il riepilogo
                    mValore2(1) = Tronca(mP(mm - 1), mImporto)
                    'Vado alla percentuale oltre
                    mValore2(2) = Tronca(mP(mm), mImporto)
                Else
                    mDoppiaPercentuale = False
                    mValore2(1) = Tronca(ValoreInterpolato(mI, mP, mImporto), mImporto)
                    mValore2(2) = 0
                End If
            '10) COSTRUZIONI
            Case "COS"
                ' Layout: 32 discarded fields, then five blocks. Each block has four discarded
                ' fields, a row count Z, one more discarded field, and Z rows of amount, rate and
                ' one discarded field.
                Dim i, Z, k, Com As Integer
                Com = FreeFile()
                Try
                    FileOpen(Com, gsCartellaPia + "CFCOS.PIA", OpenMode.Input)
                    For k = 1 To 32
                        Input(Com, vbNullString)
                    Next
                    ' A skipped block must be read field by field, because Input has no way to
                    ' jump ahead.
                    For k = 1 To 5
                        If k = CInt(mTariffa) Then
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            ' The count read here sizes both arrays, so index Z holds the last
                            ' row.
                            Input(Com, Z)
                            Input(Com, vbNullString)
                            ReDim mI(Z), mP(Z)
                            For i = 1 To Z
                                Input(Com, mI(i))
                                Input(Com, mP(i))
                                Input(Com, vbNullString)
                            Next
                            Exit For
                        Else
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            Input(Com, vbNullString)
                            Input(Com, Z)
                            Input(Com, vbNullString)
                            For i = 1 To Z
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                            Next
                        End If
                    Next
                    FileClose(Com)
                Catch Bug As Exception
                    FileClose(Com)
                    Call ErroreIO(2, "CFCOS.PIA", Bug.Message)
                    mValore = 0
                    Exit Sub
                End Try
                ' Same split rule as GEO: the threshold comes from the file's last two amounts,
                ' with no multiplier and no tariff condition.
                If mI(Z) - mI(Z - 1) < 1 Then
                    mValore2(0) = mI(Z - 1)
                Else
                    mValore2(0) = 0
                End If
                If mI(Z) - mI(Z - 1) < 1 AndAlso mImporto > mI(Z - 1) Then
                    mDoppiaPercentuale = True
                    'Vado alla percentuale per il riepilogo
                    mValore2(1) = Tronca(mP(Z - 1), mImporto)
                    'Vado alla percentuale oltre
                    mValore2(2) = Tronca(mP(Z), mImporto)
                Else
                    mDoppiaPercentuale = False
                    mValore2(1) = Tronca(ValoreInterpolato(mI, mP, mImporto), mImporto)
                    mValore2(2) = 0
                End If
            '11) INFRASTRUTTURE
            Case "INF"
                ' Ten discarded header fields, then five blocks. Each block has a count l, one
                ' discarded field and l rows of four fields: an amount, a class 1 rate, a class 2
                ' rate and one more field.
                Dim i, l, k, Com As Integer
                Com = FreeFile()
                Try
                    FileOpen(Com, gsCartellaPia + "CFINF.PIA", OpenMode.Input)
                    For k = 1 To 5
                        Input(Com, vbNullString)
                        Input(Com, vbNullString)
                    Next
                    For k = 1 To 5
                        If k = CInt(mTariffa) Then
                            Input(Com, l)
                            Input(Com, vbNullString)
                            ReDim mI(l), mP(l)
                            For i = 1 To l
                                Input(Com, mI(i))
                                ' Only classes "1" and "2" are handled. The chosen column becomes
                                ' mP(i) and the other fields are read off to keep each row
                                ' aligned.
                                Select Case mClasse
                                    Case "1"
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                        Input(Com, vbNullString)
                                    Case "2"
                                        Input(Com, vbNullString)
                                        Input(Com, mP(i))
                                        Input(Com, vbNullString)
                                End Select
                            Next
                            Exit For
                        Else
                            Input(Com, l)
                            Input(Com, vbNullString)
                            For i = 1 To l
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                                Input(Com, vbNullString)
                            Next
                        End If
                    Next
                    FileClose(Com)
                Catch Bug As Exception
                    FileClose(Com)
                    Call ErroreIO(2, "CFINF.PIA", Bug.Message)
                    mValore = 0
                    Exit Sub
                End Try
                ' Same split rule as GEO and COS, using the last two rows of the selected block.
                If mI(l) - mI(l - 1) < 1 Then
                    mValore2(0) = mI(l - 1)
                Else
                    mValore2(0) = 0
                End If
                If mI(l) - mI(l - 1) < 1 AndAlso mImporto > mI(l - 1) Then
                    mDoppiaPercentuale = True
                    'Vado alla percentuale per il riepilogo
                    mValore2(1) = Tronca(mP(l - 1), mImporto)
                    'Vado alla percentuale oltre
                    mValore2(2) = Tronca(mP(l), mImporto)
                Else
                    mDoppiaPercentuale = False
                    mValore2(1) = Tronca(ValoreInterpolato(mI, mP, mImporto), mImporto)
                    mValore2(2) = 0
                End If
            ' Closed form 0.03 + 10/x^0.4, with no truncation. Example: at 100000, 100000^0.4 =
            ' 100, so the result is 0.03 + 0.1 = 0.13. An amount of 0 gives positive infinity
            ' under Double division.
            Case "140"
                mValore = 0.03 + 10 / (mImporto ^ 0.4)
            Case "143"
                ' Above 25000 this uses the same formula as "140", and 25000 or less takes a fixed
                ' value. This is the mTipo case "143", separate from the "143" method under
                ' COMPENSI ACCESSORI.
                Select Case mImporto
                    Case Is > 25000
                        mValore = 0.03 + 10 / (mImporto ^ 0.4)
                    Case Else
                        mValore = 0.2041101126592248
                End Select
        End Select
    End Sub

    '****************************************************************************************
    ' INTERPOLA VALORE
    '****************************************************************************************
    Private Function ValoreInterpolato(ByVal IScaglioni() As Double, ByVal PScaglioni() As Double, ByVal Importo As Double) As Double
        ' Linear interpolation on 1-based, ascending breakpoints; element 0 of both arrays is
        ' ignored.
        Dim n As Integer
        ' Zero returns 0 immediately, even though the lookup below would give PScaglioni(1).
        If Importo = 0 Then
            ValoreInterpolato = 0
        Else
            ' Finds the first breakpoint at or above Importo. If there is none, the For loop ends
            ' with n = UBound + 1.
            For n = 1 To UBound(IScaglioni)
                If Importo <= IScaglioni(n) Then Exit For
            Next n
            ' n = 1 clamps to the first rate (this includes negative amounts), and n past the end
            ' clamps to the last. Otherwise the line through (I(n−1), P(n−1)) and (I(n), P(n)) is
            ' evaluated. Example with (1000, 774.69) and (2000, 1239.5) at 1500: 774.69 −
            ' (−464.81·500)/1000 = 1007.095.
            Select Case n
                Case 1
                    ValoreInterpolato = PScaglioni(1)
                Case UBound(IScaglioni) + 1
                    ValoreInterpolato = PScaglioni(UBound(IScaglioni))
                Case Else
                    ' At an exact breakpoint Importo = I(n), the fraction becomes 1 and the result
                    ' is P(n).
                    ValoreInterpolato = PScaglioni(n - 1) - ((PScaglioni(n - 1) - PScaglioni(n)) * (Importo - IScaglioni(n - 1))) / (IScaglioni(n) - IScaglioni(n - 1))
            End Select
        End If
    End Function

    '****************************************************************************************
    ' CALCOLO DELL'INFLUENZA DEL PERIODO TARIFFARIO SULLE PERCENTUALI
    '****************************************************************************************
    Private Function MoltiplicatoreDiTariffa(ByVal PeriodoTariffario As String, ByVal Importo As Double) As Double
        ' Only period 5 differs between the two branches: when the absolute amount exceeds
        ' 2582284.5 it drops from 1.9044 to 1.587. Example, period 5: 2582284.5 gives 1.9044 and
        ' 3,000,000 gives 1.587.
        If Math.Abs(Importo) <= 2582284.5 OrElse CInt(PeriodoTariffario) < 5 Then
            ' Choose is 1-based on the period: 1 → 1, 2 → 1.15, 3 → 1.3225, 4 → 1.587, 5 → 1.9044.
            ' A period outside 1–5 makes Choose return Nothing.
            MoltiplicatoreDiTariffa = Choose(CInt(PeriodoTariffario), 1, 1.15, 1.3224999999999998, 1.5869999999999997, 1.9043999999999996)
        Else
            MoltiplicatoreDiTariffa = Choose(CInt(PeriodoTariffario), 1, 1.15, 1.3224999999999998, 1.5869999999999997, 1.5869999999999997)
        End If
    End Function

    '****************************************************************************************
    ' TRONCA PERCENTUALE
    '****************************************************************************************
    Private Function Tronca(ByRef Percentuale As Double, ByVal Importo As Double, Optional ByVal CompensiAccessori As Boolean = False) As Double
        Dim NDecimali As Integer
        Dim StrPerc As String
        Dim intero, decimali As String

        ' A non-zero gccNDecimaliPercentuali overrides the amount-based count, with gcaNDecimali
        ' used instead when CompensiAccessori is True.
        If gccNDecimaliPercentuali <> 0 Then
            If CompensiAccessori = True Then
                NDecimali = gcaNDecimali
            Else
                NDecimali = gccNDecimaliPercentuali
            End If
        Else
            ' Boundary amounts go to the first matching Case: 1000 keeps 5 decimals and 1000000
            ' keeps 8. Anything below 100, negatives included, keeps 4, and anything above
            ' 100000000 keeps 11.
            Select Case Importo
                Case Is < 100
                    NDecimali = 4
                Case 100 To 1000
                    NDecimali = 5
                Case 1000 To 10000
                    NDecimali = 6
                Case 10000 To 100000
                    NDecimali = 7
                Case 100000 To 1000000
                    NDecimali = 8
                Case 1000000 To 10000000
                    NDecimali = 9
                Case 10000000 To 100000000
                    NDecimali = 10
                Case Is > 100000000
                    NDecimali = 11
            End Select
        End If

        ' The "R" format gives round-trip digits. The text is then cut rather than rounded, so
        ' 12.3456789 with 4 decimals becomes 12.3456.
        StrPerc = Percentuale.ToString("R")
        decimali = ""
        ' The split looks for a comma as the decimal separator in the current culture's text. Text
        ' without a comma, such as a whole number, comes back unchanged.
        If StrPerc.IndexOf(","c) = -1 Then
            Return Percentuale
        Else
            intero = StrPerc.Substring(0, StrPerc.IndexOf(","c))
            decimali = StrPerc.Substring(StrPerc.IndexOf(","c) + 1)
            ' Already short enough: the value is parsed back from the same digits and written to
            ' Percentuale.
            If decimali.Length <= NDecimali Then
                Percentuale = Double.Parse(intero + "," + decimali)
                Return Percentuale
            End If
            decimali = decimali.Substring(0, NDecimali)
            ' Because the parameter is ByRef, this write also changes the caller's variable when a
            ' field or array element is passed in, as with mValore or mP(nn).
            Percentuale = Double.Parse(intero + "," + decimali)
            Return Percentuale
        End If
    End Function
End Class
