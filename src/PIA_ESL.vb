''' <summary>
''' Computes and prints the fee for prestazioni of type ESL. ESL_DATI collects the data through
''' dialogs and writes them to $tempPIA, and LeggeDatiParcella reads them back into the module
''' fields in the same order, so the two must change together. ESL_ONORARIO fills the rate tables
''' VAB and VAA and groups the lots. It then prints one section each for ideation, design, variants,
''' works direction, accounting and the certificate, and sums their fees and accessory fees into its
''' ByRef results. The phase functions read the lot through the shared index Classe, which the
''' caller must set to the lot being priced before each call.
''' </summary>
Module PIA_ESL


    ''' <summary>
    ''' Lot records live in slots 1 to nLotti. Slot 0 is only read, as the predecessor that the
    ''' first lot's class is compared with in ESL_ONORARIO. A file declaring more than twenty lots
    ''' makes Input index past the array, and LeggeDatiParcella then fails through its Catch.
    ''' </summary>
    Dim Dati(20) As PiaModuloRutine.DatiLotto
    ''' <summary>
    ''' Rows 1 to 11 are the base letters a, b, c, d, e, f, g, h, i, l and l1, and columns 1 to 12
    ''' are the class columns chosen by ColonnaAliquote; index 0 of both dimensions stays unused. In
    ''' each of the twelve columns the eleven rows add up to 1.00, for example column 1: 0.09 + 0.01
    ''' + 0.23 + 0.01 + 0.07 + 0.05 + 0.13 + 0.04 + 0.02 + 0.32 + 0.03.
    ''' </summary>
    Dim VAB(11, 12) As Double   'Array delle Aliquote Vigenti per le Prestazioni BASE
    ''' <summary>
    ''' Rows 1 to 17 are the integrative letters m, n, o1 to o5, p, q, r1 to r4, s, l2, l3 and l4,
    ''' in the same columns as VAB. Only rows 8, 9 and 14 differ between columns; every other row
    ''' holds one value across all twelve.
    ''' </summary>
    Dim VAA(17, 12) As Double   'Array delle Aliquote Vigenti per le Prestazioni AGGIUNTIVE
    ''' <summary>
    ''' Until this runs every rate reads as 0, so the rate functions return 0 and no phase is
    ''' priced. ESL_ONORARIO calls it first, and other callers of the public rate functions need it
    ''' too. Running it again rewrites the same values.
    ''' </summary>
    Public Sub AssegnaValoriAliquote()
        'prestazioni BASE
        'Progetto Preliminare (a, b)
        VAB(1, 1) = 0.09
        VAB(1, 2) = 0.1
        VAB(1, 3) = 0.07
        VAB(1, 4) = 0.07
        VAB(1, 5) = 0.11
        VAB(1, 6) = 0.11
        VAB(1, 7) = 0.07
        VAB(1, 8) = 0.11
        VAB(1, 9) = 0.08
        VAB(1, 10) = 0.07
        VAB(1, 11) = 0.07
        VAB(1, 12) = 0.1

        ' Row b holds 0.01 in every column, so a preliminary phase with a and b in column 1 takes
        ' 0.09 + 0.01 = 0.10.
        VAB(2, 1) = 0.01
        VAB(2, 2) = 0.01
        VAB(2, 3) = 0.01
        VAB(2, 4) = 0.01
        VAB(2, 5) = 0.01
        VAB(2, 6) = 0.01
        VAB(2, 7) = 0.01
        VAB(2, 8) = 0.01
        VAB(2, 9) = 0.01
        VAB(2, 10) = 0.01
        VAB(2, 11) = 0.01
        VAB(2, 12) = 0.01

        'Progetto Definitivo (c, d, e)
        VAB(3, 1) = 0.23
        VAB(3, 2) = 0.27
        VAB(3, 3) = 0.16
        VAB(3, 4) = 0.16
        VAB(3, 5) = 0.26
        VAB(3, 6) = 0.16
        VAB(3, 7) = 0.2
        VAB(3, 8) = 0.22
        VAB(3, 9) = 0.22
        VAB(3, 10) = 0.2
        VAB(3, 11) = 0.15
        VAB(3, 12) = 0.24

        VAB(4, 1) = 0.01
        VAB(4, 2) = 0.01
        VAB(4, 3) = 0.01
        VAB(4, 4) = 0.01
        VAB(4, 5) = 0.01
        VAB(4, 6) = 0.02
        VAB(4, 7) = 0.01
        VAB(4, 8) = 0.01
        VAB(4, 9) = 0.01
        VAB(4, 10) = 0.01
        VAB(4, 11) = 0.02
        VAB(4, 12) = 0.01

        VAB(5, 1) = 0.07
        VAB(5, 2) = 0.07
        VAB(5, 3) = 0.04
        VAB(5, 4) = 0.04
        VAB(5, 5) = 0.07
        VAB(5, 6) = 0.08
        VAB(5, 7) = 0.06
        VAB(5, 8) = 0.04
        VAB(5, 9) = 0.06
        VAB(5, 10) = 0.05
        VAB(5, 11) = 0.06
        VAB(5, 12) = 0.06

        'Progetto Esecutivo (f, g, h, i)
        VAB(6, 1) = 0.05
        VAB(6, 2) = 0.06
        VAB(6, 3) = 0.16
        VAB(6, 4) = 0.16
        VAB(6, 5) = 0.04
        VAB(6, 6) = 0.15
        VAB(6, 7) = 0.04
        VAB(6, 8) = 0.06
        VAB(6, 9) = 0.04
        VAB(6, 10) = 0.04
        VAB(6, 11) = 0.1
        VAB(6, 12) = 0.06

        VAB(7, 1) = 0.13
        VAB(7, 2) = 0.15
        VAB(7, 3) = 0.05
        VAB(7, 4) = 0.05
        VAB(7, 5) = 0.1
        VAB(7, 6) = 0.05
        VAB(7, 7) = 0.06
        VAB(7, 8) = 0.1
        VAB(7, 9) = 0.08
        VAB(7, 10) = 0.07
        VAB(7, 11) = 0.05
        VAB(7, 12) = 0.12

        VAB(8, 1) = 0.04
        VAB(8, 2) = 0.04
        VAB(8, 3) = 0.04
        VAB(8, 4) = 0.04
        VAB(8, 5) = 0.03
        VAB(8, 6) = 0.05
        VAB(8, 7) = 0.03
        VAB(8, 8) = 0.03
        VAB(8, 9) = 0.03
        VAB(8, 10) = 0.03
        VAB(8, 11) = 0.06
        VAB(8, 12) = 0.03

        VAB(9, 1) = 0.02
        VAB(9, 2) = 0.02
        VAB(9, 3) = 0.01
        VAB(9, 4) = 0.01
        VAB(9, 5) = 0.02
        VAB(9, 6) = 0.02
        VAB(9, 7) = 0.02
        VAB(9, 8) = 0.02
        VAB(9, 9) = 0.02
        VAB(9, 10) = 0.02
        VAB(9, 11) = 0.03
        VAB(9, 12) = 0.02

        'Direzione Lavori (l, l1)
        VAB(10, 1) = 0.32
        ' Row l is the largest share of each column. OnorarioDirezioneLavori also prices it alone,
        ' and the sum of those fees is what ESL_ONORARIO passes to
        ' OnorarioPerParticolareDifficoltà.
        VAB(10, 2) = 0.24
        VAB(10, 3) = 0.42
        VAB(10, 4) = 0.42
        VAB(10, 5) = 0.32
        VAB(10, 6) = 0.32
        VAB(10, 7) = 0.45
        VAB(10, 8) = 0.38
        VAB(10, 9) = 0.42
        VAB(10, 10) = 0.45
        VAB(10, 11) = 0.42
        VAB(10, 12) = 0.32

        VAB(11, 1) = 0.03
        VAB(11, 2) = 0.03
        VAB(11, 3) = 0.03
        VAB(11, 4) = 0.03
        VAB(11, 5) = 0.03
        VAB(11, 6) = 0.03
        VAB(11, 7) = 0.05
        VAB(11, 8) = 0.02
        VAB(11, 9) = 0.03
        VAB(11, 10) = 0.05
        VAB(11, 11) = 0.03
        VAB(11, 12) = 0.03

        'AGGIUNTIVE
        'Progetto Preliminare (m, n, o1, o2, o3, o4, o5)
        VAA(1, 1) = 0.03
        ' Integrative rows take their letters from the second rate string of a lot or of the
        ' ideation, never from the base string.
        VAA(1, 2) = 0.03
        VAA(1, 3) = 0.03
        VAA(1, 4) = 0.03
        VAA(1, 5) = 0.03
        VAA(1, 6) = 0.03
        VAA(1, 7) = 0.03
        VAA(1, 8) = 0.03
        VAA(1, 9) = 0.03
        VAA(1, 10) = 0.03
        VAA(1, 11) = 0.03
        VAA(1, 12) = 0.03

        VAA(2, 1) = 0.07
        VAA(2, 2) = 0.07
        VAA(2, 3) = 0.07
        VAA(2, 4) = 0.07
        VAA(2, 5) = 0.07
        VAA(2, 6) = 0.07
        VAA(2, 7) = 0.07
        VAA(2, 8) = 0.07
        VAA(2, 9) = 0.07
        VAA(2, 10) = 0.07
        VAA(2, 11) = 0.07
        VAA(2, 12) = 0.07

        VAA(3, 1) = 0.03
        VAA(3, 2) = 0.03
        VAA(3, 3) = 0.03
        VAA(3, 4) = 0.03
        VAA(3, 5) = 0.03
        VAA(3, 6) = 0.03
        VAA(3, 7) = 0.03
        VAA(3, 8) = 0.03
        VAA(3, 9) = 0.03
        VAA(3, 10) = 0.03
        VAA(3, 11) = 0.03
        VAA(3, 12) = 0.03

        ' Rows o2 to o5 hold 0.015 in every column, which is why integrative rates are printed
        ' with three decimals while base rates use two.
        VAA(4, 1) = 0.015
        VAA(4, 2) = 0.015
        VAA(4, 3) = 0.015
        VAA(4, 4) = 0.015
        VAA(4, 5) = 0.015
        VAA(4, 6) = 0.015
        VAA(4, 7) = 0.015
        VAA(4, 8) = 0.015
        VAA(4, 9) = 0.015
        VAA(4, 10) = 0.015
        VAA(4, 11) = 0.015
        VAA(4, 12) = 0.015

        VAA(5, 1) = 0.015
        VAA(5, 2) = 0.015
        VAA(5, 3) = 0.015
        VAA(5, 4) = 0.015
        VAA(5, 5) = 0.015
        VAA(5, 6) = 0.015
        VAA(5, 7) = 0.015
        VAA(5, 8) = 0.015
        VAA(5, 9) = 0.015
        VAA(5, 10) = 0.015
        VAA(5, 11) = 0.015
        VAA(5, 12) = 0.015

        VAA(6, 1) = 0.015
        VAA(6, 2) = 0.015
        VAA(6, 3) = 0.015
        VAA(6, 4) = 0.015
        VAA(6, 5) = 0.015
        VAA(6, 6) = 0.015
        VAA(6, 7) = 0.015
        VAA(6, 8) = 0.015
        VAA(6, 9) = 0.015
        VAA(6, 10) = 0.015
        VAA(6, 11) = 0.015
        VAA(6, 12) = 0.015

        VAA(7, 1) = 0.015
        VAA(7, 2) = 0.015
        VAA(7, 3) = 0.015
        VAA(7, 4) = 0.015
        VAA(7, 5) = 0.015
        VAA(7, 6) = 0.015
        VAA(7, 7) = 0.015
        VAA(7, 8) = 0.015
        VAA(7, 9) = 0.015
        VAA(7, 10) = 0.015
        VAA(7, 11) = 0.015
        VAA(7, 12) = 0.015

        'Progetto Definitivo (p, q, r1, r2, r3, r4)
        VAA(8, 1) = 0.03
        ' Row p is 0.03 in columns 1 to 4, 9 and 12, and 0.01 in the others.
        VAA(8, 2) = 0.03
        VAA(8, 3) = 0.03
        VAA(8, 4) = 0.03
        VAA(8, 5) = 0.01
        VAA(8, 6) = 0.01
        VAA(8, 7) = 0.01
        VAA(8, 8) = 0.01
        VAA(8, 9) = 0.03
        VAA(8, 10) = 0.01
        VAA(8, 11) = 0.01
        VAA(8, 12) = 0.03

        ' Row q is 0.08 in columns 5, 6 and 7, and 0.07 everywhere else.
        VAA(9, 1) = 0.07
        VAA(9, 2) = 0.07
        VAA(9, 3) = 0.07
        VAA(9, 4) = 0.07
        VAA(9, 5) = 0.08
        VAA(9, 6) = 0.08
        VAA(9, 7) = 0.08
        VAA(9, 8) = 0.07
        VAA(9, 9) = 0.07
        VAA(9, 10) = 0.07
        VAA(9, 11) = 0.07
        VAA(9, 12) = 0.07

        VAA(10, 1) = 0.06
        VAA(10, 2) = 0.06
        VAA(10, 3) = 0.06
        VAA(10, 4) = 0.06
        VAA(10, 5) = 0.06
        VAA(10, 6) = 0.06
        VAA(10, 7) = 0.06
        VAA(10, 8) = 0.06
        VAA(10, 9) = 0.06
        VAA(10, 10) = 0.06
        VAA(10, 11) = 0.06
        VAA(10, 12) = 0.06

        VAA(11, 1) = 0.03
        VAA(11, 2) = 0.03
        VAA(11, 3) = 0.03
        VAA(11, 4) = 0.03
        VAA(11, 5) = 0.03
        VAA(11, 6) = 0.03
        VAA(11, 7) = 0.03
        VAA(11, 8) = 0.03
        VAA(11, 9) = 0.03
        VAA(11, 10) = 0.03
        VAA(11, 11) = 0.03
        VAA(11, 12) = 0.03
        ' Rows 12 and 13 are r3 and r4, matched as the two-character substrings "r3" and "r4".
        VAA(12, 1) = 0.03
        VAA(12, 2) = 0.03
        VAA(12, 3) = 0.03
        VAA(12, 4) = 0.03
        VAA(12, 5) = 0.03
        VAA(12, 6) = 0.03
        VAA(12, 7) = 0.03
        VAA(12, 8) = 0.03
        VAA(12, 9) = 0.03
        VAA(12, 10) = 0.03
        VAA(12, 11) = 0.03
        VAA(12, 12) = 0.03
        VAA(13, 1) = 0.03
        VAA(13, 2) = 0.03
        VAA(13, 3) = 0.03
        VAA(13, 4) = 0.03
        VAA(13, 5) = 0.03
        VAA(13, 6) = 0.03
        VAA(13, 7) = 0.03
        VAA(13, 8) = 0.03
        VAA(13, 9) = 0.03
        VAA(13, 10) = 0.03
        VAA(13, 11) = 0.03
        VAA(13, 12) = 0.03

        'Progetto Esecutivo (s)
        VAA(14, 1) = 0.02
        VAA(14, 2) = 0.02
        ' Row s is 0.03 in columns 5, 6, 8, 9 and 12, and 0.02 in the others.
        VAA(14, 3) = 0.02
        VAA(14, 4) = 0.02
        VAA(14, 5) = 0.03
        VAA(14, 6) = 0.03
        VAA(14, 7) = 0.02
        VAA(14, 8) = 0.03
        VAA(14, 9) = 0.03
        VAA(14, 10) = 0.02
        VAA(14, 11) = 0.02
        VAA(14, 12) = 0.03

        'Direzione Lavori (l2, l3, l4)
        VAA(15, 1) = 0.02
        ' Rows 15 to 17 are l2, l3 and l4. Only row 17 is multiplied by the number of operative
        ' directors in AliquotaIntegrativaDellaFase.
        VAA(15, 2) = 0.02
        VAA(15, 3) = 0.02
        VAA(15, 4) = 0.02
        VAA(15, 5) = 0.02
        VAA(15, 6) = 0.02
        VAA(15, 7) = 0.02
        VAA(15, 8) = 0.02
        VAA(15, 9) = 0.02
        VAA(15, 10) = 0.02
        VAA(15, 11) = 0.02
        VAA(15, 12) = 0.02
        VAA(16, 1) = 0.02
        VAA(16, 2) = 0.02
        VAA(16, 3) = 0.02
        VAA(16, 4) = 0.02
        VAA(16, 5) = 0.02
        VAA(16, 6) = 0.02
        VAA(16, 7) = 0.02
        VAA(16, 8) = 0.02
        VAA(16, 9) = 0.02
        VAA(16, 10) = 0.02
        VAA(16, 11) = 0.02
        VAA(16, 12) = 0.02
        ' With three directors, l4 gives 0.1 x 3 = 0.30 in any column.
        VAA(17, 1) = 0.1
        VAA(17, 2) = 0.1
        VAA(17, 3) = 0.1
        VAA(17, 4) = 0.1
        VAA(17, 5) = 0.1
        VAA(17, 6) = 0.1
        VAA(17, 7) = 0.1
        VAA(17, 8) = 0.1
        VAA(17, 9) = 0.1
        VAA(17, 10) = 0.1
        VAA(17, 11) = 0.1
        VAA(17, 12) = 0.1
    End Sub

    ''' <summary>
    ''' Number of lots held in Dati; it also sizes the working arrays of ESL_ONORARIO. It is 0 for a
    ''' new fee until the lot dialog returns.
    ''' </summary>
    Dim nLotti As Integer
    ''' <summary>
    ''' Holds "SI" or "NO". Only "SI" prices the certificate in ESL_ONORARIO, and ESL_DATI maps it
    ''' to answer 2 of its dialog.
    ''' </summary>
    Dim sCertificatoRegolareEsecuzione As String
    ''' <summary>
    ''' Shared lot index that the phase functions and ScriviSuFileDatiContabilita read as
    ''' Dati(Classe). ESL_ONORARIO first uses it as a group counter, then sets it to each lot before
    ''' pricing that lot. The ideation calls never evaluate Dati(Classe), because the If operator
    ''' short-circuits.
    ''' </summary>
    Dim Classe As Integer
    ''' <summary>
    ''' File number of Contabilita.tmp while the file is open, 0 otherwise; the Catch of
    ''' ESL_ONORARIO closes the file only when this is nonzero.
    ''' </summary>
    Dim bFileDiContabilita As Integer

#Region "Dati in INPUT (immessi dall'utente)"
    Dim TipologiaPrestazione As String
    Dim Committente As String()
    Dim Lavoro As String()
    Dim Documentazione As String()
    Dim Note As String()
    Dim Tipologia As String
    ''' <summary>
    ''' True for a single design. ESL_DATI then clears the ideation data, so no ideation section is
    ''' printed.
    ''' </summary>
    Dim ProgettazioneUnica As Boolean
    ''' <summary>
    ''' A nonzero value switches on the ideation section (LB) in ESL_ONORARIO.
    ''' </summary>
    Dim Ideazione_Importo As Double
    Dim Ideazione_Classe As String
    ''' <summary>
    ''' Letter strings for the ideation phase, parsed by the phase functions the same way as a lot's
    ''' S1 and S2.
    ''' </summary>
    Dim Ideazione_AliquoteBase As String
    Dim Ideazione_AliquoteIntegrative As String
    ''' <summary>
    ''' Holds 'A' or 'B'. In the grouping loop of ESL_ONORARIO any value other than 'A' follows the
    ''' B path, while the variant section prices only 'A' and 'B'.
    ''' </summary>
    Dim Perizia As Char

#End Region

#Region "Lettura dei Dati in INPUT"

    ''' <summary>
    ''' Reads the fee data back in the exact order ESL_DATI writes it: header, type, lot count,
    ''' certificate answer, ideation data, 17 fields per lot, Perizia, then the complementary data.
    ''' It returns True only after everything is read and the file is closed. A header or
    ''' complementary failure ends with the default False; an exception is reported through ErroreIO
    ''' and also gives False.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        Dim iFileInput As Integer

        Try
            ' On a header failure the file is closed and the function ends with its default result
            ' False.
            If Not LeggeDatiIntestazione(iFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(iFileInput)
                Exit Function
            End If

            ' Each Input must match one field written by ESL_DATI. The ideation values are written
            ' on one line but read field by field, which comma-delimited Input allows.
            Input(iFileInput, Tipologia)
            Input(iFileInput, nLotti)

            Input(iFileInput, sCertificatoRegolareEsecuzione)

            Input(iFileInput, ProgettazioneUnica)
            Input(iFileInput, Ideazione_Importo)
            Input(iFileInput, Ideazione_Classe)
            Input(iFileInput, Ideazione_AliquoteBase)
            Input(iFileInput, Ideazione_AliquoteIntegrative)
            ' Fills Dati(1) to Dati(nLotti); slots after nLotti keep whatever they held before.
            For iLotto As Integer = 1 To nLotti
                Input(iFileInput, Dati(iLotto).Classe)
                Input(iFileInput, Dati(iLotto).N1)
                Input(iFileInput, Dati(iLotto).N2)
                Input(iFileInput, Dati(iLotto).N3)
                Input(iFileInput, Dati(iLotto).N4)
                Input(iFileInput, Dati(iLotto).N5)
                Input(iFileInput, Dati(iLotto).S1)
                Input(iFileInput, Dati(iLotto).S2)
                Input(iFileInput, Dati(iLotto).S3)
                Input(iFileInput, Dati(iLotto).S4)
                Input(iFileInput, Dati(iLotto).S5)
                Input(iFileInput, Dati(iLotto).S6)
                Input(iFileInput, Dati(iLotto).S7)
                Input(iFileInput, Dati(iLotto).S8)
                Input(iFileInput, Dati(iLotto).N7)
                Input(iFileInput, Dati(iLotto).B1)
                Input(iFileInput, Dati(iLotto).S9)
            Next

            ' Perizia comes after the lots, matching its place as the last line ESL_DATI writes.
            Input(iFileInput, Perizia)

            ' Everything after Perizia belongs to LeggeDatiComplementari, so a new field placed
            ' between the two would shift its reads.
            If Not LeggeDatiComplementari(iFileInput) Then
                FileClose(iFileInput)
                Exit Function
            End If
            FileClose(iFileInput)
            Return True

        Catch exc As Exception
            ' Any read error lands here, such as a wrong field type or an index past Dati(20); the
            ' function then returns False.
            FileClose(iFileInput)
            ErroreIO(3, gsFileDatiParcella, exc.Message)
        End Try
    End Function
#End Region

#Region "Input dei Dati"

    ''' <summary>
    ''' Collects the header, the type, the kind of design, the ideation data, the lots and the
    ''' certificate answer through dialogs and writes them to $tempPIA in the order LeggeDatiParcella
    ''' reads them. Interrotto is set True on every cancel or write failure.
    ''' </summary>
    Public Sub ESL_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        Dim iFile As Integer
        Dim iLotto As Integer

        ' Set before any read or write so that the header carries this fee type.
        TipologiaPrestazione = "ESL"

        ' A new fee starts from defaults. Otherwise the saved data is loaded first so the dialogs
        ' show it.
        If gNuovaParcella Then
            ReDim Committente(0) : Committente(0) = ""
            ReDim Lavoro(0) : Lavoro(0) = ""
            ReDim Documentazione(0) : Documentazione(0) = ""
            ReDim Note(0) : Note(0) = ""

            Tipologia = "NORMALE"
            nLotti = 0
            sCertificatoRegolareEsecuzione = "NO"
            ProgettazioneUnica = True
            Ideazione_Importo = 0
            Ideazione_Classe = "1/a"
            Ideazione_AliquoteBase = ""
            Ideazione_AliquoteIntegrative = ""

            ' The gct globals also start from defaults: gctApplicazioneRiduzione at 1 and the
            ' others at 0 or empty.
            gctPercentualeRiduzione = 0 : gctAccontiRicevuti = 0 : gctTipoDiRiduzione = "" : gctApplicazioneRiduzione = 1 : gctDifficoltà = 0 : gctUrgenza = 0
        Else
            ' Loading fills the module fields and Dati so that the dialogs show them; a read
            ' failure abandons the input.
            If Not LeggeDatiParcella() Then Interrotto = True : Exit Sub
        End If

        ' Slots past the lots read are emptied, so lots of an earlier fee do not reach the form. The
        ' first lot of a new fee starts from class 1/a.
        For iLotto = nLotti + 1 To 20
            Dati(iLotto) = New PiaModuloRutine.DatiLotto("", "")
        Next
        If nLotti = 0 Then Dati(1) = New PiaModuloRutine.DatiLotto("1/a", "")

        ' From here each dialog edits the module fields in turn. Leaving any dialog sets
        ' Interrotto and returns before anything is written, so $tempPIA keeps its earlier
        ' content.
        If Not InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then Interrotto = True : Exit Sub

        ' True means the choice was abandoned.
        If ScegliTipologia(Tipologia) Then Interrotto = True : Exit Sub

        ' The dialog is disposed on both paths; its value is copied back only when it was not
        ' abandoned.
        Dim Progettazione As New PIA_5_P_ESL_2
        Progettazione.ProgettazioneUnica = ProgettazioneUnica
        Progettazione.ShowDialog()
        If Progettazione.Abbandona Then Progettazione.Dispose() : Interrotto = True : Exit Sub
        ProgettazioneUnica = Progettazione.ProgettazioneUnica
        Progettazione.Dispose()

        ' Ideation and general coordination belong to the integral and coordinated design only; a
        ' single design carries no ideation amount, so that phase is not priced.
        If ProgettazioneUnica Then
            Ideazione_Importo = 0
            Ideazione_AliquoteBase = ""
            Ideazione_AliquoteIntegrative = ""
        Else
            ' The dialog starts from the loaded ideation values, so a saved fee reopens with them.
            Dim Ideazione As New PIA_5_P_ESL_3
            Ideazione.ImportoOpere = Ideazione_Importo
            Ideazione.Classe = Ideazione_Classe
            Ideazione.AliquoteBase = Ideazione_AliquoteBase
            Ideazione.AliquoteIntegrative = Ideazione_AliquoteIntegrative
            Ideazione.ShowDialog()
            If Ideazione.Abbandona Then Ideazione.Dispose() : Interrotto = True : Exit Sub
            Ideazione_Importo = Ideazione.ImportoOpere
            Ideazione_Classe = Ideazione.Classe
            Ideazione_AliquoteBase = Ideazione.AliquoteBase
            Ideazione_AliquoteIntegrative = Ideazione.AliquoteIntegrative
            Ideazione.Dispose()
        End If

        ' The form receives all twenty slots, including the emptied ones, so it can add lots; only
        ' the first NumeroLotti slots come back.
        Dim Lotti As New PIA_5_P_ESL_1
        Lotti.NumeroLotti = nLotti
        For iLotto = 1 To 20
            Lotti(iLotto) = Dati(iLotto)
        Next
        Lotti.ShowDialog()
        If Lotti.Abbandona Then Lotti.Dispose() : Interrotto = True : Exit Sub
        ' Slots past the new count keep their old contents in Dati. They are neither written nor
        ' priced, because the write loop stops at nLotti and pricing reads the file again.
        nLotti = Lotti.NumeroLotti
        For iLotto = 1 To nLotti
            Dati(iLotto) = Lotti(iLotto)
        Next
        Lotti.Dispose()

        ' Answer 1 is NO and answer 2 is SI.
        Dim Certificato As New PIA_5_C_ScelteVarie
        Certificato.Tipo = 1
        If sCertificatoRegolareEsecuzione = "SI" Then Certificato.Risposta = 2 Else Certificato.Risposta = 1
        Certificato.ShowDialog()
        If Certificato.Abbandona Then Certificato.Dispose() : Interrotto = True : Exit Sub
        ' Any answer other than 2 is saved as NO.
        If Certificato.Risposta = 2 Then sCertificatoRegolareEsecuzione = "SI" Else sCertificatoRegolareEsecuzione = "NO"
        Certificato.Dispose()

        ' The lot form follows the current setting of the variant kind, so that is what is saved.
        Perizia = gcpPerizie

        ' The write order below is the read order of LeggeDatiParcella, field for field.
        Try
            If Not ScriveDatiIntestazione(iFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(iFile)
                Interrotto = True : Exit Sub
            End If

            WriteLine(iFile, Tipologia)
            WriteLine(iFile, nLotti)
            WriteLine(iFile, sCertificatoRegolareEsecuzione)
            ' The ideation values are written even for a single design, as zero and empty strings,
            ' so the record layout never varies.
            WriteLine(iFile, ProgettazioneUnica, Ideazione_Importo, Ideazione_Classe, Ideazione_AliquoteBase, Ideazione_AliquoteIntegrative)
            For iLotto = 1 To nLotti
                With Dati(iLotto)
                    ' Seventeen fields per lot, in the order Input reads them back.
                    WriteLine(iFile, .Classe, .N1, .N2, .N3, .N4, .N5, .S1, .S2, .S3, .S4, .S5, .S6, .S7, .S8, .N7, .B1, .S9)
                End With
            Next
            WriteLine(iFile, Perizia)

            FileClose(iFile)
        Catch exc As Exception
            FileClose(iFile)
            ErroreIO(6, "", exc.Message)
            Interrotto = True : Exit Sub
        End Try

        ' FileTemporaneo is set only when every step succeeded; on any earlier exit it keeps the
        ' caller's value.
        FileTemporaneo = gsCartellaPia & "$tempPIA"
    End Sub
#End Region

#Region "CALCOLO DELL'ONORARIO (modulo principale)"

    ''' <summary>
    ''' Prices the fee read by LeggeDatiParcella and prints it section by section. OnorarioParcella
    ''' receives the sum of the section fees and CompensiAccessoriParcella the sum of their
    ''' accessory fees. CalcoloEseguito becomes False on a read, print or calculation error, and
    ''' also when the fee adds up to 0.
    ''' </summary>
    Sub ESL_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)     'modulo principale
        Dim CompensiAccessoriIdeazione As Double
        Dim CompensiAccessoriProgettazione As Double
        Dim CompensiPerizie As Double
        Dim CompensiAccessoriDL As Double
        Dim CompensiAccessoriContabilita As Double
        Dim CompensiAccessoriCertificato As Double
        Dim Doppia As Boolean         'booleano di percentuale doppia
        Dim OnorarioLordoCollaudoTA As Double
        Dim svil As Boolean          'booleano di progettazione
        Dim perizie As Boolean       'booleano di perizie
        Dim dlcoll As Boolean        'booleano di direzione lavori
        Dim LB As Boolean            'booleano di ideazione
        Dim importo As Double
        Dim ImportoPO As Double
        Dim ImportoSeparatore As Double
        Dim iLotto As Integer
        Dim OnorarioParticolareDifficolta As Double
        Dim OnorarioSpecialeUrgenza As Double
        Dim nPArziali As Integer
        Dim NumeroPrestazione As Integer
        ' Counts the items printed in the current section. It is reset at each section and passed
        ' ByRef to OnorarioDirezioneLavori, which raises it further.
        Dim PercentualeDL As Integer
        Dim Onorario As Double
        Dim OnorarioProgettazione As Double
        Dim OnorarioCertificato As Double
        Dim Onorario_Misure_Contabilita As Double
        Dim OnorarioTotaleDL As Double
        Dim OnorarioClasse As Double
        Dim onorario_ps As Double
        Dim Percentuale1 As Double
        Dim Percentuale2 As Double
        Dim tot As Double
        ' Sum of the works amounts N1 of all lots; it is the basis of the accessory fees for
        ' ideation and design.
        Dim totpr As Double = 0
        Dim varpl As Double
        Dim sStringa As String
        Dim NumeroIdeazione As Integer
        Dim iOrdine As Integer
        Dim NumeroPerizia As Integer
        Dim OnorarioSoloPreliminare As Double
        Dim OnorarioSoloDefinitivo As Double
        ' Sum of the direction fees priced on row l alone, the amount passed to
        ' OnorarioPerParticolareDifficoltà.
        Dim totdl As Double
        Dim Onorario_DL As Double
        Dim Lotto As Integer
        Dim bCalcoloContabilita As Boolean

        tot = 0
        Doppia = False
        svil = False
        perizie = False
        dlcoll = False
        LB = False

        ' Deleting the file first lets ScriviSuFileDatiContabilita open a fresh one for the first
        ' lot with B1. It also lets the existence check after the lot loop tell whether any lot
        ' was written.
        If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") Then Kill(gsCartellaPia & "Contabilita.tmp")  ' elimina il file temporaneo contenente i dati per il calcolo della contabilità / misure

        Try

            ' The rates must be filled before any phase function runs.
            AssegnaValoriAliquote()

            If LeggeDatiParcella() = False Then
                CalcoloEseguito = False
                Exit Sub
            End If

            nPArziali = nLotti

            ' The arrays are sized 0 to nPArziali. Index k holds the totals of the k-th group
            ' formed by the loop below.
            Dim sCLT(nPArziali) As String
            Dim nLavoro(nPArziali) As Integer
            Dim Importo_Pr_Orig(nPArziali) As Double
            Dim lavsupp_EPO(nPArziali) As Double
            Dim lavvarM_orginario(nPArziali) As Double
            Dim Importo_Tot_per_EPO(nPArziali) As Double
            Dim lavsopp_EPO(nPArziali) As Double
            Dim lavvarM_EPO(nPArziali) As Double
            Dim varcls(nPArziali) As Double
            Dim importo_lav_lav(nPArziali) As Double
            Dim Importo_Pr_x_DL(nPArziali) As Double


            ' Consecutive lots of the same class fall into one group. Classes 1/a, 1/a, 3/b give
            ' groups 1, 1, 2, and group 1 adds the N1 of the first two lots. The first lot is
            ' compared with Dati(0).
            Classe = 0
            For iLotto = 1 To nLotti
                If Dati(iLotto).Classe <> Dati(iLotto - 1).Classe Then
                    Classe = Classe + 1
                End If
                nLavoro(Classe) = nLavoro(Classe) + 1
                Importo_Pr_Orig(Classe) += Dati(iLotto).N1
                Importo_Tot_per_EPO(Classe) += Dati(iLotto).N4
                'B1
                If Dati(iLotto).B1 = True Then
                    ' Only lots flagged B1 add their N4 to lavvarM_EPO, which is used solely by
                    ' StampaDatiClassi.
                    lavvarM_EPO(Classe) += Dati(iLotto).N4
                End If
                ' Under Perizia A the supplementary N2, varied N3 and suppressed N5 amounts are
                ' summed per group, and varcls stays 0.
                If Perizia = "A"c Then
                    lavsupp_EPO(Classe) += Dati(iLotto).N2
                    lavvarM_orginario(Classe) += Dati(iLotto).N3
                    lavsopp_EPO(Classe) += Dati(iLotto).N5
                    varcls(Classe) = 0
                Else
                    ' Under any other Perizia the A totals stay 0, and varcls takes N3 + N2 - N5
                    ' from the last lot of the group with nonzero N3. For example N3 = 100000, N2
                    ' = 30000 and N5 = 10000 give 120000.
                    lavsupp_EPO(Classe) = 0
                    lavvarM_orginario(Classe) = 0
                    If Dati(iLotto).N3 <> 0 Then
                        'variante progettuale nuovo
                        varcls(Classe) = Dati(iLotto).N3 + Dati(iLotto).N2 - Dati(iLotto).N5
                    End If
                End If
                ' The group keeps the class text of its lots, which StampaDatiClassi prints as its
                ' label.
                sCLT(Classe) = Dati(iLotto).Classe

                ' Each later section is printed only if at least one lot asks for it: letters in
                ' S1 or S2 for design, a positive N2 + N3 for variants, letters in S7 or S8 for
                ' direction.
                If (Dati(iLotto).S1 & Dati(iLotto).S2).Length > 0 Then
                    svil = True
                End If
                If Dati(iLotto).N2 + Dati(iLotto).N3 > 0 Then
                    perizie = True
                End If
                If Dati(iLotto).S7.Length > 0 OrElse Dati(iLotto).S8.Length > 0 Then
                    dlcoll = True
                End If
            Next

            ' Importo_Pr_x_DL sets the direction percentage and feeds tot. For NORMALE with A it
            ' is the larger of N1 + supplementary - suppressed and N4: N1 = 100000 with 20000
            ' added, 5000 suppressed and N4 = 110000 gives 115000. Otherwise it is varcls when
            ' set, else the larger of N1 and N4; a special type takes N4 alone.
            For iLotto = 1 To nPArziali
                importo_lav_lav(iLotto) = Dati(iLotto).N1
                If Tipologia = "NORMALE" Then
                    If Perizia = "A"c Then
                        Importo_Pr_x_DL(iLotto) = Math.Max(importo_lav_lav(iLotto) + lavsupp_EPO(iLotto) - lavsopp_EPO(iLotto), Importo_Tot_per_EPO(iLotto))
                    ElseIf varcls(iLotto) <> 0 Then
                        Importo_Pr_x_DL(iLotto) = varcls(iLotto)
                    Else
                        Importo_Pr_x_DL(iLotto) = Math.Max(importo_lav_lav(iLotto), Importo_Tot_per_EPO(iLotto))
                    End If
                Else
                    'prestazione speciale
                    Importo_Pr_x_DL(iLotto) = Importo_Tot_per_EPO(iLotto)
                End If
            Next

            ' totpr sums N1 lot by lot, with no grouping.
            For iLotto = 1 To nPArziali
                totpr = totpr + importo_lav_lav(iLotto)
            Next

            For iLotto = 1 To nPArziali
                tot += Importo_Pr_x_DL(iLotto)
            Next

            ' For NORMALE, tot is replaced. With A it becomes at least the N1 total plus
            ' supplementary minus suppressed amounts. With any other Perizia it is recomputed as
            ' each lot's N1, or varcls where nonzero. Special types keep the sum of
            ' Importo_Pr_x_DL.
            If Tipologia = "NORMALE" Then
                If Perizia = "A"c Then
                    varpl = totpr
                    For iLotto = 1 To nPArziali
                        varpl += lavsupp_EPO(iLotto) - lavsopp_EPO(iLotto)
                    Next
                    tot = Math.Max(tot, varpl)
                Else 'PERIZIA = B
                    tot = 0
                    For iLotto = 1 To nPArziali
                        If varcls(iLotto) = 0 Then
                            tot += importo_lav_lav(iLotto)
                        Else
                            tot += varcls(iLotto)
                        End If
                    Next
                End If
            End If

            ' importo adds the N4 values and is the amount the certificate is priced on; when it
            ' is 0 the certificate is skipped.
            For iLotto = 1 To nPArziali
                importo += Importo_Tot_per_EPO(iLotto)
            Next

            'Testata di Stampa
            If gbMultiPrestazione = False AndAlso StampaIntestazione(Committente, Lavoro, Documentazione, Note, Tipologia, False, False, 0) = False Then CalcoloEseguito = False : Exit Sub

            ' LB is on when ideation was chosen with a nonzero amount; ESL_DATI zeroes the amount
            ' for a single design.
            If Ideazione_Importo <> 0 Then
                LB = True
            End If

            ' With ideation, its amount and class are printed before the class data, and
            ' StampaDatiClassi is told so through its twelfth argument.
            If LB Then
                Stampa_StringaCentrata(giFileOutput, "SPECIFICA degli IMPORTI di PARCELLA nelle CLASSI", 0, True, True, 20, 20)
                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 13, "Totale Lavori per Ideazione e Coordinamento Generale :", True)
                Stampa_Paragrafo(giFileOutput, 18, " CLASSE/CATEGORIA   : " & Ideazione_Classe, True)
                ScriveIMPORTO(18, " - IMPORTO TOTALE", Ideazione_Importo, 45, False, True)
                Stampa_RigheVuote(giFileOutput, 1)
                StampaDatiClassi(sCLT, Importo_Pr_Orig, lavsupp_EPO, lavvarM_orginario, Importo_Tot_per_EPO, lavsopp_EPO, Perizia, varcls, Tipologia, Nothing, Nothing, True, lavvarM_EPO)
            Else
                StampaDatiClassi(sCLT, Importo_Pr_Orig, lavsupp_EPO, lavvarM_orginario, Importo_Tot_per_EPO, lavsopp_EPO, Perizia, varcls, Tipologia, Nothing, Nothing, False, lavvarM_EPO)
            End If

            ' The concatenated letters of all lots are printed only when gcsPrestazioniParziali is
            ' set.
            If gcsPrestazioniParziali = True Then
                sStringa = ""
                For iLotto = 1 To nLotti
                    sStringa = sStringa & Dati(iLotto).S1 & Dati(iLotto).S2 & Dati(iLotto).S3 & Dati(iLotto).S4 & Dati(iLotto).S5 & Dati(iLotto).S6
                    sStringa = sStringa & Dati(iLotto).S7 & Dati(iLotto).S8
                Next

                StampaPrestazioni(sStringa, "")
            End If


            ' The fee sections that follow are numbered by NumeroPrestazione in the order they are
            ' printed; a skipped section takes no number.
            StampaIntestazioneOnorari("", "")


            ' Ideation is priced like a lot, on Ideazione_Importo and Ideazione_Classe, with
            ' Ideazione True. Its fee goes to Onorario, which is later added to OnorarioParcella.
            If LB Then
                NumeroPrestazione += 1
                PercentualeDL += 1

                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroPrestazione, "# - ") & "ONORARIO FASE IDEAZIONE E COORDINAMENTO GENERALE", True)
                Stampa_Paragrafo(giFileOutput, 5, Format(PercentualeDL, "# - ") & " CLASSE/CATEGORIA : " & Ideazione_Classe, True)

                ' Only Percentuale1 goes on to the phase functions; Percentuale2 and
                ' ImportoSeparatore serve the printed percentages.
                Doppia = PercentualeDoppia(Ideazione_Classe, "", Ideazione_Importo, ImportoSeparatore, Percentuale1, Percentuale2)
                StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, Ideazione_Importo, 7, "")

                'calcolo Progetto Preliminare
                Onorario += OnorarioProgettoPreliminare(Percentuale1, Ideazione_Importo, Ideazione_AliquoteBase, Ideazione_AliquoteIntegrative, False, NumeroIdeazione, True)
                'calcolo Progetto Definitivo
                Onorario += OnorarioProgettoDefinitivo(Percentuale1, Ideazione_Importo, Ideazione_AliquoteBase, Ideazione_AliquoteIntegrative, False, NumeroIdeazione, True)
                'calcolo Progetto Esecutivo
                Onorario += OnorarioProgettoEsecutivo(Percentuale1, Ideazione_Importo, Ideazione_AliquoteBase, Ideazione_AliquoteIntegrative, False, NumeroIdeazione, True)

                ' Accessory fees for ideation use totpr, the N1 total, as their basis, together
                ' with the ideation fee.
                CompensiAccessoriIdeazione = StampaCompensiAccessori(PercentualeDL, 5, totpr, Onorario, 0, 0, False, False, 0)

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Fase Ideazione e Coord.", Onorario + CompensiAccessoriIdeazione, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

                ' The ideation phase sets OnorarioSpecialeUrgenza and the design phase adds its
                ' own share to it.
                OnorarioSpecialeUrgenza = OnorarioPerSpecialeUrgenza(PercentualeDL, Onorario + CompensiAccessoriIdeazione, True, False, True, 0) ' maggiorazioni percentuale per urgenza
            End If

            ' Design section: each lot with nonzero N1 and some S1 or S2 letters is priced on its
            ' own N1, in its own class column.
            If svil Then
                NumeroPrestazione += 1
                PercentualeDL = 0
                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroPrestazione, "# - ") & "ONORARIO FASE PROGETTUALE", True)
                ' iOrdine is not reset per lot, so phase headings are lettered a, b, c and onward
                ' across all lots. Two lots that each have PP, PD and PE get a to f.
                For iLotto = 1 To nPArziali
                    OnorarioClasse = 0
                    If Dati(iLotto).N1 <> 0 Then               'Se ha il valore non a zero
                        If (Dati(iLotto).S1 & Dati(iLotto).S2).ToString = "" Then
                            GoTo PassaAvantiPr
                        End If
                        PercentualeDL += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(PercentualeDL, "# -") & " CLASSE/CATEGORIA : " & Dati(iLotto).Classe, True)

                        ' Classe must be set before the phase functions run, since they read
                        ' Dati(Classe).
                        Classe = iLotto
                        ' The percentage comes from this lot's N1 alone, not from the group
                        ' totals.
                        Doppia = PercentualeDoppia(Dati(iLotto).Classe, "", importo_lav_lav(iLotto), ImportoSeparatore, Percentuale1, Percentuale2)
                        StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, importo_lav_lav(iLotto), 9, "")

                        'calcolo Progetto Preliminare
                        OnorarioClasse += OnorarioProgettoPreliminare(Percentuale1, Dati(iLotto).N1, Dati(iLotto).S1, Dati(iLotto).S2, False, iOrdine, False)
                        'calcolo Progetto Definitivo
                        OnorarioClasse += OnorarioProgettoDefinitivo(Percentuale1, Dati(iLotto).N1, Dati(iLotto).S1, Dati(iLotto).S2, False, iOrdine, False)
                        'calcolo Progetto Esecutivo
                        OnorarioClasse += OnorarioProgettoEsecutivo(Percentuale1, Dati(iLotto).N1, Dati(iLotto).S1, Dati(iLotto).S2, False, iOrdine, False)
                        OnorarioProgettazione += OnorarioClasse

PassaAvantiPr:
                    End If
                Next

                ' The subtotal line appears with more than one lot, or when more than one phase
                ' heading has been lettered. A single lot with only one phase prints none.
                If nPArziali > 1 Or iOrdine > 1 Then
                    TracciaLinea(-1, -1)
                    If OnorarioProgettazione <> 0 Then
                        ScriveONORARIO(-1, "Onorario Totale per PROGETTAZIONE", OnorarioProgettazione, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If

                ' Accessory fees use totpr as their basis, as for ideation. The urgency share is
                ' added to whatever the ideation section set.
                CompensiAccessoriProgettazione = StampaCompensiAccessori(PercentualeDL, 5, totpr, OnorarioProgettazione, 0, 0, False, False, 0)

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Fase Progettuale", OnorarioProgettazione + CompensiAccessoriProgettazione, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioSpecialeUrgenza += OnorarioPerSpecialeUrgenza(PercentualeDL, OnorarioProgettazione + CompensiAccessoriProgettazione, True, False, True, 0) ' maggiorazioni percentuale per urgenza
            End If

            'STAMPA Perizie di Variante ("PERIZIA")
            If perizie Then
                ' Variants section: each lot with N2 + N3 different from 0 gets its own class
                ' heading.
                NumeroPrestazione += 1
                PercentualeDL = 0
                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroPrestazione, "# - ") & "ONORARIO PER PERIZIE DI VARIANTE", True)

                For iLotto = 1 To nPArziali
                    OnorarioClasse = 0

                    If Dati(iLotto).N2 + Dati(iLotto).N3 <> 0 Then
                        PercentualeDL += 1
                        Stampa_Paragrafo(giFileOutput, 5, Format(PercentualeDL, "# -") & " CLASSE/CATEGORIA : " & Dati(iLotto).Classe, True)

                        Classe = iLotto
                        ' Under A, supplementary works N2 are priced with letters S3 and S4 and
                        ' varied works N3 with S5 and S6. Both use the percentage found for N2 +
                        ' N3, and N5 is only printed. NumeroPerizia letters the phases across
                        ' lots.
                        Select Case Perizia
                            Case "A"c
                                If Dati(iLotto).N2 <> 0 Then ScriveIMPORTO(9, "Lavori suppletivi", Dati(iLotto).N2, 40, False, True)
                                If Dati(iLotto).N3 <> 0 Then ScriveIMPORTO(9, "Lavori variati", Dati(iLotto).N3, 40, False, True)
                                If Dati(iLotto).N5 <> 0 Then ScriveIMPORTO(9, "Lavori soppressi", Dati(iLotto).N5, 40, False, True)

                                Doppia = PercentualeDoppia(Dati(iLotto).Classe, "", Dati(iLotto).N2 + Dati(iLotto).N3, ImportoSeparatore, Percentuale1, Percentuale2)
                                StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, Dati(iLotto).N2 + Dati(iLotto).N3, 9, "")

                                ' Only positive amounts are priced; a negative N2 or N3 still
                                ' changes the percentage computed above.
                                If Dati(iLotto).N2 > 0 Then
                                    Stampa_Paragrafo(giFileOutput, 9, "ONORARIO per LAVORI SUPPLETIVI :", True)
                                    'calcolo Progetto Preliminare
                                    OnorarioClasse += OnorarioProgettoPreliminare(Percentuale1, Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, NumeroPerizia, False)
                                    'calcolo Progetto Definitivo
                                    OnorarioClasse += OnorarioProgettoDefinitivo(Percentuale1, Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, NumeroPerizia, False)
                                    'calcolo Progetto Esecutivo
                                    OnorarioClasse += OnorarioProgettoEsecutivo(Percentuale1, Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, NumeroPerizia, False)
                                End If

                                If Dati(iLotto).N3 > 0 Then
                                    Stampa_Paragrafo(giFileOutput, 9, "ONORARIO per LAVORI VARIATI :", True)
                                    'calcolo Progetto Preliminare
                                    OnorarioClasse += OnorarioProgettoPreliminare(Percentuale1, Dati(iLotto).N3, Dati(iLotto).S5, Dati(iLotto).S6, True, NumeroPerizia, False)
                                    'calcolo Progetto Definitivo
                                    OnorarioClasse += OnorarioProgettoDefinitivo(Percentuale1, Dati(iLotto).N3, Dati(iLotto).S5, Dati(iLotto).S6, True, NumeroPerizia, False)
                                    'calcolo Progetto Esecutivo
                                    OnorarioClasse += OnorarioProgettoEsecutivo(Percentuale1, Dati(iLotto).N3, Dati(iLotto).S5, Dati(iLotto).S6, True, NumeroPerizia, False)
                                End If

                                onorario_ps += OnorarioClasse
                            ' B prices the original amount N3 and the fictitious amount N3 + N2,
                            ' each at its own percentage and both with letters S3 and S4, and
                            ' keeps the positive difference. If the two gave 8000 and 9800, the
                            ' variant fee would be 1800. N5 is only printed.
                            Case "B"c
                                'variante in corso d'opera a seguito di errore od omissione di progettazione
                                If Dati(iLotto).N3 <> 0 Then ScriveIMPORTO(9, "Lavori progetto originario", Dati(iLotto).N3, 40, False, True)
                                If Dati(iLotto).N2 <> 0 Then ScriveIMPORTO(9, "Lavori colonna +", Dati(iLotto).N2, 40, False, True)
                                If Dati(iLotto).N5 <> 0 Then ScriveIMPORTO(9, "Lavori colonna -", Dati(iLotto).N5, 40, False, True)

                                ' Passing the literal -1 gives each phase call a fresh counter
                                ' that becomes 0 on its first heading. The headings therefore
                                ' print as "-PROGETTO ..." with no letter.
                                ImportoPO = Dati(iLotto).N3
                                OnorarioClasse = 0
                                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO sull'importo di progetto originario", False)
                                Doppia = PercentualeDoppia(Dati(iLotto).Classe, "", ImportoPO, ImportoSeparatore, Percentuale1, Percentuale2)
                                StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, ImportoPO, 11, "")
                                'calcolo Progetto Preliminare
                                OnorarioClasse += OnorarioProgettoPreliminare(Percentuale1, ImportoPO, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'calcolo Progetto Definitivo
                                OnorarioClasse += OnorarioProgettoDefinitivo(Percentuale1, ImportoPO, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'calcolo Progetto Esecutivo
                                OnorarioClasse += OnorarioProgettoEsecutivo(Percentuale1, ImportoPO, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'stampa Totale
                                OnorarioSoloPreliminare = OnorarioClasse
                                ScriveONORARIO(11, "TOTALE : € ", OnorarioSoloPreliminare, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, True, Nothing, True)
                                OnorarioClasse = 0
                                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO su importo fittizio del progetto", False)
                                Stampa_Paragrafo(giFileOutput, 9, "  originario e della colonna + quadro raffronto", False)
                                Doppia = PercentualeDoppia(Dati(iLotto).Classe, "", ImportoPO + Dati(iLotto).N2, ImportoSeparatore, Percentuale1, Percentuale2)
                                StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, ImportoPO + Dati(iLotto).N2, 11, "")
                                'calcolo Progetto Preliminare
                                OnorarioClasse += OnorarioProgettoPreliminare(Percentuale1, ImportoPO + Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'calcolo Progetto Definitivo
                                OnorarioClasse += OnorarioProgettoDefinitivo(Percentuale1, ImportoPO + Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'calcolo Progetto Esecutivo
                                OnorarioClasse += OnorarioProgettoEsecutivo(Percentuale1, ImportoPO + Dati(iLotto).N2, Dati(iLotto).S3, Dati(iLotto).S4, True, (-1), False)
                                'stampa Totale
                                OnorarioSoloDefinitivo = OnorarioClasse
                                ScriveONORARIO(11, "TOTALE : € ", OnorarioSoloDefinitivo, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, True, Nothing, True)
                                Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO di Perizia relativo alla Classe:", False)
                                'ONORARIO SU DIFFERENZA
                                If OnorarioSoloDefinitivo - OnorarioSoloPreliminare > 0 Then
                                    ScriveONORARIO(11, OnorarioSoloDefinitivo.ToString("N") & " - " & OnorarioSoloPreliminare.ToString("N") & " = ", OnorarioSoloDefinitivo - OnorarioSoloPreliminare, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                    ' A difference of 0 or less is printed as 0 and adds nothing
                                    ' to onorario_ps.
                                    onorario_ps += OnorarioSoloDefinitivo - OnorarioSoloPreliminare
                                Else
                                    ScriveONORARIO(11, OnorarioSoloDefinitivo.ToString("N") & " - " & OnorarioSoloPreliminare.ToString("N") & " = ", 0, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                End If
                        End Select
                    End If
                Next

                ' The subtotal appears only with more than one lot; onorario_ps holds both A and B
                ' fees.
                If nPArziali > 1 Then
                    TracciaLinea(-1, -1)
                    If onorario_ps <> 0 Then
                        ScriveONORARIO(-1, "Onorario Totale di Perizia: ", onorario_ps, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If

                ' Variant accessory fees use tot as their basis rather than totpr.
                CompensiPerizie = StampaCompensiAccessori(PercentualeDL, 5, tot, onorario_ps, 0, 0, False, False, 0)

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Perizie ", onorario_ps + CompensiPerizie, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Direction section: lots with nonzero N4 and some S7 or S8 letters.
            If dlcoll Then
                Doppia = False
                PercentualeDL = 0
                NumeroPrestazione += 1
                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroPrestazione, "# - ") & "ONORARIO FASE DIREZIONE LAVORI", True)

                For iLotto = 1 To nPArziali
                    OnorarioClasse = 0

                    If Dati(iLotto).N4 <> 0 Then               'Se ha il valore non a zero
                        If (Dati(iLotto).S7 & Dati(iLotto).S8).ToString = "" Then
                            GoTo PassaAvantiDL
                        End If
                        PercentualeDL += 1
                        ' The heading shows the lot number, not the running count.
                        Stampa_Paragrafo(giFileOutput, 5, Format(iLotto, "# -") & " CLASSE/CATEGORIA : " & Dati(iLotto).Classe, True)

                        Classe = iLotto
                        ' The percentage comes from Importo_Pr_x_DL, while OnorarioDirezioneLavori
                        ' applies it to N4.
                        Doppia = PercentualeDoppia(Dati(iLotto).Classe, "", Importo_Pr_x_DL(iLotto), ImportoSeparatore, Percentuale1, Percentuale2)
                        StampaPercentuali(Doppia, Percentuale1, Percentuale2, 0, Importo_Pr_x_DL(iLotto), 9, "")
                        ' PercentualeDL goes in ByRef and is raised once for the base part and
                        ' once for the integrative part. The test after the loop therefore counts
                        ' priced parts, not lots. Onorario_DL returns the row-l fee of the lot.
                        OnorarioClasse += OnorarioDirezioneLavori(Percentuale1, PercentualeDL, Onorario_DL)
                        totdl += Onorario_DL
                        OnorarioTotaleDL += OnorarioClasse

PassaAvantiDL:
                    End If
                Next

                ' With one lot, the subtotal appears only if that lot had both a base and an
                ' integrative part.
                If nPArziali > 1 Or PercentualeDL > 1 Then
                    'per aggiungere la linea che separa dall'onorario i compensi accessori
                    TracciaLinea(-1, -1)
                    If OnorarioTotaleDL <> 0 Then
                        ScriveONORARIO(-1, "Onorario Totale per DIREZIONE LAVORI", OnorarioTotaleDL, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If

                End If

                ' The difficulty surcharge is computed on totdl only when some row-l fee was
                ' added; otherwise it stays 0.
                If totdl <> 0 Then OnorarioParticolareDifficolta = OnorarioPerParticolareDifficoltà(PercentualeDL, totdl, True, False, False)
                ' PercentualeDL is overwritten with the lot count before the accessory fees,
                ' because the loop value is no longer needed.
                PercentualeDL = nPArziali
                CompensiAccessoriDL = StampaCompensiAccessori(PercentualeDL, 5, tot, OnorarioTotaleDL + OnorarioParticolareDifficolta, 0, 0, False, False, 0)

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Fase Direzione Lavori", OnorarioTotaleDL + OnorarioParticolareDifficolta + CompensiAccessoriDL, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' Lotto and iLotto advance together, so iLotto runs from 1 to nPArziali.
            iLotto = 0
            For Lotto = 1 To nPArziali
                iLotto += 1
                'IMMETTI IMPORTO IN CONTABILITA'
                If Dati(iLotto).B1 Then
                    Classe = iLotto
                    ' Classe must point at the lot before the call, since the record is written
                    ' from Dati(Classe).
                    ScriviSuFileDatiContabilita()
                End If
            Next

            ' The file exists only if some lot had B1. It is closed and its handle cleared before
            ' CalcolaEStampaOnorarioContabilità runs, so the Catch will not close it again.
            If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") Then
                FileClose(bFileDiContabilita)
                bFileDiContabilita = 0

                NumeroPrestazione += 1
                Stampa_RigheVuote(giFileOutput, 1)
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroPrestazione, "# - ") & "ONORARIO PER MISURE E CONTABILITÀ LAVORI (Tabella E Legge 143/49)", True)
                Stampa_Paragrafo(giFileOutput, 5, Format(1, "# - ") & "ONORARIO BASE", True)
                ' bCalcoloContabilita reports success. On False the run stops with CalcoloEseguito
                ' False and no conclusion is printed.
                Onorario_Misure_Contabilita = CalcolaEStampaOnorarioContabilità(bCalcoloContabilita)
                If bCalcoloContabilita = False Then ErroreCALCOLO(6, "", "") : CalcoloEseguito = False : Exit Sub
                CompensiAccessoriContabilita = StampaCompensiAccessori(1, 5, tot, Onorario_Misure_Contabilita, 0, 0, False, False, 0)

                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Misure e Contabilità", Onorario_Misure_Contabilita + CompensiAccessoriContabilita, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            If sCertificatoRegolareEsecuzione = "SI" Then
                If importo <> 0 Then
                    NumeroPrestazione += 1
                    Stampa_Paragrafo(giFileOutput, 1, Format(NumeroPrestazione, "# - ") & "ONORARIO PER CERTIFICATO REGOLARE ESECUZIONE  (Tabella C L.143/49)", True)
                    Stampa_Paragrafo(giFileOutput, 5, "Tabella C (senza riparto) del D.M. 11-giugno-1987", False)
                    ' CollaudoAmministrativo returns the gross amount through
                    ' OnorarioLordoCollaudoTA, computed on importo, the N4 total.
                    CollaudoAmministrativo(5, importo, OnorarioLordoCollaudoTA, 1)
                    ' gacRidTabC is a percentage cut: a value of 20 multiplies the amount by 0.8.
                    If gacRidTabC <> 0 Then
                        OnorarioLordoCollaudoTA *= (1 - (gacRidTabC / 100))
                        Stampa_Paragrafo(giFileOutput, 5, "Con riduzione delle Percentuali del " & sTronca(gacRidTabC, -2) & "%", False)
                    End If
                    StampaPercentuali(Doppia, OnorarioLordoCollaudoTA, 0, ImportoSeparatore, importo, 5, "")
                    OnorarioCertificato = ScriveONORARIO(5, "", OnorarioLordoCollaudoTA, CifreDecimali(importo) + 100, importo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    ' Accessory fees of the certificate are based on importo, not on tot.
                    CompensiAccessoriCertificato = StampaCompensiAccessori(0, 5, importo, OnorarioCertificato, 0, 0, False, False, 0)
                    TracciaLinea(-1, -1)
                    ScriveONORARIO(-1, "Onorario Totale Certificato Regolare Esecuzione", OnorarioCertificato + CompensiAccessoriCertificato, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If
            End If

            ' Only the section fees are summed here; accessory fees go to
            ' CompensiAccessoriParcella. A section that was not printed contributes 0, because its
            ' variable is never raised.
            OnorarioParcella = Onorario + OnorarioProgettazione + OnorarioSpecialeUrgenza + onorario_ps + OnorarioTotaleDL + Onorario_Misure_Contabilita + OnorarioCertificato + OnorarioParticolareDifficolta

            ' A zero fee closes the RTF output and reports the calculation as not done.
            ' CompensiAccessoriParcella keeps the caller's value in that case.
            If OnorarioParcella = 0 Then
                Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If

            CompensiAccessoriParcella = CompensiAccessoriIdeazione + CompensiAccessoriProgettazione + CompensiPerizie + CompensiAccessoriDL + CompensiAccessoriContabilita + CompensiAccessoriCertificato

            ' Header and conclusion are printed only when gbMultiPrestazione is False, matching
            ' the header check above.
            If gbMultiPrestazione = False Then
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) = False Then ErroreCALCOLO(4, "", "") : CalcoloEseguito = False : Exit Sub
            End If

        Catch errGeneric As Exception
            ' Closes Contabilita.tmp if an error left it open, so the next run can delete it.
            If bFileDiContabilita <> 0 Then FileClose(bFileDiContabilita) : bFileDiContabilita = 0
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Appends one record for Dati(Classe) to Contabilita.tmp. The first call of a run opens the
    ''' file, and later calls reuse bFileDiContabilita.
    ''' </summary>
    Private Sub ScriviSuFileDatiContabilita()

        ' The file exists only after the first call, because ESL_ONORARIO deletes it before the
        ' lot loop.
        If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") = False Then
            ' FreeFile supplies an unused file number, and Output mode creates the file, replacing
            ' any file of that name.
            bFileDiContabilita = FreeFile()
            FileOpen(bFileDiContabilita, gsCartellaPia & "Contabilita.tmp", OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        End If
        ' Writes the record of Dati(Classe), where Classe is the lot index set by the caller. The
        ' first field is the first character of the class, so an empty class throws
        ' here.
        WriteLine(bFileDiContabilita, Dati(Classe).Classe.Substring(0, 1), "5", Dati(Classe).S9, Dati(Classe).N4)

    End Sub

#End Region

#Region "Onorario PROGETTO PRELIMINARE"

    'Funzione per il calcolo dell'Onorario del PROGETTO PRELIMINARE
    Private Function OnorarioProgettoPreliminare(ByVal Percentuale As Double, ByVal Importo As Double, ByVal AliquoteBase As String,
                                         ByVal AliquoteIntegrative As String, Optional ByVal CalcoloDiPerizia As Boolean = False, Optional ByRef Numero As Integer = 0, Optional ByVal Ideazione As Boolean = False) As Double

        ' Prices the preliminary phase with rows a and b of VAB and m, n, o1 to o5 of VAA, applied
        ' through ScriveONORARIO to Percentuale and Importo, and returns the sum. Columns come
        ' from Ideazione_Classe for the ideation phase, otherwise from Dati(Classe).Classe, where
        ' Classe is the lot index set by the caller in ESL_ONORARIO. AssegnaValoriAliquote must
        ' have run first. Numero is shared by the caller across phases
        ' and classes to letter the headings.
        Dim Aliquota As Double = 0
        Dim CalcoloBase As Boolean
        Dim CalcoloPerizia As Boolean
        Dim Onorario As Double = 0

        ' A zero amount or no letters at all gives 0, with nothing printed and Numero unchanged.
        If Importo = 0 OrElse
            (AliquoteBase = "" And AliquoteIntegrative = "") Then Return 0

        CalcoloBase = False
        CalcoloPerizia = False

        ' CalcoloPerizia is True only for a variant under Perizia B, and it is passed on to
        ' ScriveONORARIO.
        If CalcoloDiPerizia = True Then
            If Perizia = "B"c Then CalcoloPerizia = True
        End If

        '  Parte delle prestazioni BASE
        Aliquota = AliquotaBaseDellaFase("PP", AliquoteBase, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        ' Every table value is nonzero, so Aliquota is 0 only when neither a nor b appears in
        ' AliquoteBase.
        If Aliquota <> 0 Then
            Numero += 1
            ' Numero 0 here means the caller started it at -1, so a dash heading replaces the
            ' letter. Otherwise Chr(96 + Numero) gives a for 1 and b for 2.
            If Numero <> 0 Then
                Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO PRELIMINARE", CalcoloDiPerizia <> True)
            Else
                Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO PRELIMINARE", CalcoloDiPerizia <> True)
            End If

            CalcoloBase = True

            ' Base rates have two decimals in every cell, so they are printed with two;
            ' integrative ones below use three, because values such as 0.015 occur among them.
            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni base        : " & sAliquoteBaseDellaFase(AliquoteBase, "PP") &
              " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)
            ' Under Perizia A, a variant call passes 0.75 ahead of the rate to ScriveONORARIO;
            ' every other call passes only the rate, Percentuale and Importo.
            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario = ScriveONORARIO(12, "", 0.75, -2, Aliquota, -2, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario = ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If
        End If

        ' The integrative letters for this phase are m, n and o1 to o5.
        Aliquota = AliquotaIntegrativaDellaFase("PP", AliquoteIntegrative, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        If Aliquota <> 0 Then
            ' The phase heading is printed once; here only when the base part did not print it.
            If Not CalcoloBase Then
                Numero += 1
                If Numero <> 0 Then
                    Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO PRELIMINARE", CalcoloDiPerizia <> True)
                Else
                    Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO PRELIMINARE", CalcoloDiPerizia <> True)
                End If

            End If

            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni integrative : " & sAliquoteIntegrativeDellaFase(AliquoteIntegrative, "PP") &
                                        " (aliquota=" & sTronca(Aliquota, -3) & ")"), False)

            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario += ScriveONORARIO(12, "", 0.75, -2, Aliquota, -3, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario += ScriveONORARIO(12, "", Aliquota, -3, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If
        End If

        ' Sum of the base and integrative parts, or 0 if neither applies.
        Return Onorario

    End Function

#End Region

#Region "Onorario PROGETTO DEFINITIVO"

    'Funzione per il calcolo dell'Onorario del PROGETTO DEFINITIVO
    Private Function OnorarioProgettoDefinitivo(ByVal Percentuale As Double, ByVal Importo As Double, ByVal AliquoteBase As String,
                                         ByVal AliquoteIntegrative As String, Optional ByVal CalcoloDiPerizia As Boolean = False, Optional ByRef Numero As Integer = 0, Optional ByVal Ideazione As Boolean = False) As Double

        ' Same steps as OnorarioProgettoPreliminare for the definitive phase: base letters c, d, e
        ' (VAB rows 3 to 5) and integrative p, q, r1 to r4 (VAA rows 8 to 13). For example "cde"
        ' in column 1 gives 0.23 + 0.01 + 0.07 = 0.31.
        Dim Aliquota As Double = 0
        Dim CalcoloBase As Boolean
        Dim CalcoloPerizia As Boolean
        Dim Onorario As Double = 0

        ' A zero amount or empty strings give 0, with no heading and Numero unchanged.
        If Importo = 0 OrElse
            (AliquoteBase = "" And AliquoteIntegrative = "") Then Return 0

        CalcoloBase = False
        CalcoloPerizia = False

        If CalcoloDiPerizia = True Then
            If Perizia = "B"c Then CalcoloPerizia = True
        End If


        '  Parte delle prestazioni BASE
        Aliquota = AliquotaBaseDellaFase("PD", AliquoteBase, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        If Aliquota <> 0 Then

            ' The counter shared by the caller letters this heading after the preliminary one: if
            ' that was a), this is b).
            Numero += 1
            If Numero <> 0 Then
                Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO DEFINITIVO", CalcoloDiPerizia <> True)
            Else
                Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO DEFINITIVO", CalcoloDiPerizia <> True)
            End If

            CalcoloBase = True


            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni base        : " & sAliquoteBaseDellaFase(AliquoteBase, "PD") &
              " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)

            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario = ScriveONORARIO(12, "", 0.75, -2, Aliquota, -2, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario = ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If

        End If

        Aliquota = AliquotaIntegrativaDellaFase("PD", AliquoteIntegrative, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        If Aliquota <> 0 Then
            If Not CalcoloBase Then
                Numero += 1
                If Numero <> 0 Then
                    Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO DEFINITIVO", CalcoloDiPerizia <> True)
                Else
                    Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO DEFINITIVO", CalcoloDiPerizia <> True)
                End If

            End If

            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni integrative : " & sAliquoteIntegrativeDellaFase(AliquoteIntegrative, "PD") &
                                                " (aliquota=" & sTronca(Aliquota, -3) & ")"), False)

            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario += ScriveONORARIO(12, "", 0.75, -2, Aliquota, -3, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario += ScriveONORARIO(12, "", Aliquota, -3, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If
        End If
        Return Onorario

    End Function

#End Region

#Region "Onorario PROGETTO ESECUTIVO"

    'Funzione per il calcolo dell'Onorario del PROGETTO ESECUTIVO
    Private Function OnorarioProgettoEsecutivo(ByVal Percentuale As Double, ByVal Importo As Double, ByVal AliquoteBase As String,
                                         ByVal AliquoteIntegrative As String, Optional ByVal CalcoloDiPerizia As Boolean = False, Optional ByRef Numero As Integer = 0, Optional ByVal Ideazione As Boolean = False) As Double

        ' Same steps for the executive phase: base letters f, g, h, i (VAB rows 6 to 9) and
        ' integrative s (VAA row 14). For example "fghi" in column 1 gives 0.05 + 0.13 + 0.04 +
        ' 0.02 = 0.24, and s adds 0.02.
        Dim Aliquota As Double = 0
        Dim CalcoloBase As Boolean
        Dim CalcoloPerizia As Boolean
        Dim Onorario As Double = 0

        If Importo = 0 OrElse
            (AliquoteBase = "" And AliquoteIntegrative = "") Then Return 0

        CalcoloBase = False
        CalcoloPerizia = False

        If CalcoloDiPerizia = True Then
            'variante in corso d'opera a seguito di errore od omissione di progettazione
            If Perizia = "B"c Then CalcoloPerizia = True
        End If

        '  Parte delle prestazioni BASE

        Aliquota = AliquotaBaseDellaFase("PE", AliquoteBase, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        If Aliquota <> 0 Then

            Numero += 1

            If Numero <> 0 Then
                Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO ESECUTIVO", CalcoloDiPerizia <> True)
            Else
                Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO ESECUTIVO", CalcoloDiPerizia <> True)
            End If

            CalcoloBase = True

            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni base        : " & sAliquoteBaseDellaFase(AliquoteBase, "PE") &
              " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)

            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario = ScriveONORARIO(12, "", 0.75, -2, Aliquota, -2, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario = ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If

        End If

        ' Only the letter s counts here; in column 5 it gives 0.03.
        Aliquota = AliquotaIntegrativaDellaFase("PE", AliquoteIntegrative, If(Ideazione, Ideazione_Classe, Dati(Classe).Classe))

        If Aliquota <> 0 Then
            If Not CalcoloBase Then
                Numero += 1

                If Numero <> 0 Then
                    Stampa_Paragrafo(giFileOutput, 9, Chr(96 + Numero) & ") PROGETTO ESECUTIVO", CalcoloDiPerizia <> True)
                Else
                    Stampa_Paragrafo(giFileOutput, 11, "-PROGETTO ESECUTIVO", CalcoloDiPerizia <> True)
                End If

            End If
            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni integrative : " & sAliquoteIntegrativeDellaFase(AliquoteIntegrative, "PE") &
                                            " (aliquota=" & sTronca(Aliquota, -3) & ")"), False)

            If CalcoloDiPerizia = True AndAlso Perizia = "A"c Then
                Onorario += ScriveONORARIO(12, "", 0.75, -2, Aliquota, -3, Percentuale, 30, Importo, -2, 0, 0, False, CalcoloPerizia, Nothing, True)
            Else
                Onorario += ScriveONORARIO(12, "", Aliquota, -3, Percentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, CalcoloPerizia, Nothing, True)
            End If
        End If

        Return Onorario

    End Function

#End Region


    'Funzione per il calcolo dell'Onorario della DIREZIONE LAVORI
    Private Function OnorarioDirezioneLavori(ByVal Percentuale As Double,
                                             ByRef Numero As Integer,
                                             ByRef OnorarioSoloDL As Double) As Double
        ' Prices works direction for lot Dati(Classe) on its N4 amount. Base letters come from S7
        ' (l, l1) and integrative letters from S8 (l2, l3, l4), with l4 scaled by N7 unless N7 is
        ' 1. Numero rises once per part priced. OnorarioSoloDL receives the fee on row l alone and
        ' is assigned only when a base part applies.
        Dim Aliquota As Double = 0
        Dim AliquotaSoloDL As Double
        Dim AliquoteBase As String
        Dim CalcoloBase As Boolean
        Dim Onorario As Double = 0
        Dim varaliq As Double

        ' With no DL amount or no DL letters nothing is priced and Numero is unchanged. The lot is
        ' Dati(Classe), where the caller sets Classe to the lot being priced.
        If Dati(Classe).N4 = 0 OrElse
           (Dati(Classe).S7 = "" And Dati(Classe).S8 = "") Then Return 0

        CalcoloBase = False

        Onorario = 0

        ' Hiding "l1" as "w" makes the "l" test below match only a standalone l, so "l1" alone
        ' gives no AliquotaSoloDL and "l l1" gives row 10 alone; AliquotaBaseDellaFase sums the
        ' rows chosen.
        AliquoteBase = Dati(Classe).S7.Replace("l1", "w")

        'prestazioni DL base
        Aliquota = AliquotaBaseDellaFase("DL", Dati(Classe).S7, Dati(Classe).Classe)

        If Aliquota <> 0 Then
            AliquotaSoloDL = (-CInt(AliquoteBase.IndexOf("l", 0) <> -1)) * VAB(10, ColonnaAliquote(Dati(Classe).Classe))
            Numero += 1
            CalcoloBase = True

            Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni base        : " & sAliquoteBaseDellaFase(Dati(Classe).S7, "DL") &
              " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)

            ' The base fee uses the combined rate; for example "l l1" in column 1 gives 0.32 +
            ' 0.03 = 0.35.
            Onorario = ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Dati(Classe).N4, -2, 0.0, 0, 0, 0, False, False, Nothing, True)

            If AliquotaSoloDL <> 0 Then
                ' The row-l share is priced separately. It feeds totdl in the caller and is not
                ' part of the returned sum.
                OnorarioSoloDL = ScriveONORARIO(12, "", AliquotaSoloDL, -2, Percentuale, 30, Dati(Classe).N4, -2, 0.0, 0, 0, 0, False, False, "", False)
            Else
                OnorarioSoloDL = 0
            End If

        End If

        ' N7 is the number of operative directors, as the printout below shows; only the value 1
        ' takes the plain integrative path.
        varaliq = Dati(Classe).N7
        If varaliq = 1 Then
            Aliquota = AliquotaIntegrativaDellaFase("DL", Dati(Classe).S8, Dati(Classe).Classe)

            If Aliquota <> 0 Then
                Numero += 1

                ' With no base part, this heading stands in for the missing base lines.
                If Not CalcoloBase Then
                    Stampa_Paragrafo(giFileOutput, 9, "ONORARIO DIREZIONE LAVORI", False)
                End If

                Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni integrative : " & sAliquoteIntegrativeDellaFase(Dati(Classe).S8, "DL") &
                                                    " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)

                Onorario += ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Dati(Classe).N4, -2, 0.0, 0, 0, 0, False, False, Nothing, True)

            End If

        Else
            ' Any N7 other than 1 multiplies only the l4 rate. N7 = 3 with "l2 l4" in column 1
            ' gives 0.02 + 0.1 x 3 = 0.32, and N7 = 0 drops l4 entirely.
            Aliquota = AliquotaIntegrativaDellaFase("DL", Dati(Classe).S8, Dati(Classe).Classe, Dati(Classe).N7)

            If Aliquota <> 0 Then
                Numero += 1

                Stampa_Paragrafo(giFileOutput, 12, "n° direttori operativi dell'Ufficio D.L. : " & Dati(Classe).N7, False)


                Stampa_Paragrafo(giFileOutput, 12, ("Prestazioni integrative : " & sAliquoteIntegrativeDellaFase(Dati(Classe).S8, "DL") &
                                                    "x" & Dati(Classe).N7 & " (aliquota=" & sTronca(Aliquota, -2) & ")"), False)

                Onorario += ScriveONORARIO(12, "", Aliquota, -2, Percentuale, 30, Dati(Classe).N4, -2, 0.0, 0, 0, 0, False, False, Nothing, True)

            End If
        End If

        Return Onorario

    End Function

#Region "Funzioni Condivise"

    'Funzione che mi dà l'indice della colonna relativa alla categoria dell'opera
    Private Function ColonnaAliquote(ByVal Classe As String) As Int16

        ' Maps a class text to a column of VAB and VAA. For class 1 the last character decides: a
        ' to d give 1, e gives 2, f gives 3, g gives 4, and anything else stays 1. Any other first
        ' digit d gives d + 3, so 2/... is column 5 and 9/... is column 12.
        Dim Colonna As Int16

        Colonna = 1
        ' An empty class throws in Substring here, and a first character that is not a digit
        ' throws in CShort.
        Select Case Classe.Substring(0, 1)
            Case "1"
                Select Case Classe.Substring(Classe.Length - 1, 1)
                    Case "a"
                        Colonna = 1
                    Case "b"
                        Colonna = 1
                    Case "c"
                        Colonna = 1
                    Case "d"
                        Colonna = 1
                    Case "e"
                        Colonna = 2
                    Case "f"
                        Colonna = 3
                    Case "g"
                        Colonna = 4
                End Select
            Case Else
                Colonna = CShort(Classe.Substring(0, 1)) + 3
        End Select

        ColonnaAliquote = Colonna

    End Function

    'Aliquota delle prestazioni BASE della fase (PP, PD, PE, DL) per la classe: calcolo senza stampa,
    'condiviso con il Quadro Economico. AssegnaValoriAliquote deve essere gia' stata eseguita.
    Public Function AliquotaBaseDellaFase(ByVal sFase As String, ByVal AliquoteBase As String, ByVal Classe As String) As Double
        ' It prints nothing and reads only the tables, so it can be used outside ESL_ONORARIO. The
        ' class must start with a digit, as ColonnaAliquote expects.
        Dim c As Int16 = ColonnaAliquote(Classe)

        ' VB converts True to -1, so -CInt(found) is 1 and "- CInt(found) * x" adds x. The rate is
        ' therefore the sum of the VAB rows whose letters appear anywhere in AliquoteBase. For
        ' example, "ab" in column 1 gives 0.09 + 0.01 = 0.10. With no letter the rate is 0.
        Select Case sFase
            Case "PP"
                Return (-CInt(AliquoteBase.IndexOf("a", 0) <> -1)) * VAB(1, c) -
                    (CInt(AliquoteBase.IndexOf("b", 0) <> -1)) * VAB(2, c)
            Case "PD"
                Return (-CInt(AliquoteBase.IndexOf("c", 0) <> -1)) * VAB(3, c) -
                    (CInt(AliquoteBase.IndexOf("d", 0) <> -1)) * VAB(4, c) -
                    (CInt(AliquoteBase.IndexOf("e", 0) <> -1)) * VAB(5, c)
            Case "PE"
                ' For example "fh" in column 3 gives 0.16 + 0.04 = 0.20.
                Return (-CInt(AliquoteBase.IndexOf("f", 0) <> -1)) * VAB(6, c) -
                    (CInt(AliquoteBase.IndexOf("g", 0) <> -1)) * VAB(7, c) -
                    (CInt(AliquoteBase.IndexOf("h", 0) <> -1)) * VAB(8, c) -
                    (CInt(AliquoteBase.IndexOf("i", 0) <> -1)) * VAB(9, c)
            Case "DL"
                ' Hiding "l1" as "w" makes the "l" test match only a standalone l: rows 10 and 11.
                AliquoteBase = AliquoteBase.Replace("l1", "w")
                Return (-CInt(AliquoteBase.IndexOf("l", 0) <> -1)) * VAB(10, c) -
                    (CInt(AliquoteBase.IndexOf("w", 0) <> -1)) * VAB(11, c)
        End Select
        ' Any other phase code gives 0.
        Return 0
    End Function

    'Aliquota delle prestazioni INTEGRATIVE della fase per la classe (per la D.L. la l4 vale per
    'ogni direttore operativo): calcolo senza stampa, condiviso con il Quadro Economico.
    Public Function AliquotaIntegrativaDellaFase(ByVal sFase As String, ByVal AliquoteIntegrative As String, ByVal Classe As String, Optional ByVal nDirettori As Double = 1) As Double
        ' nDirettori defaults to 1, so calls that do not pass it get the plain sum of the rows.
        Dim c As Int16 = ColonnaAliquote(Classe)

        ' The same sign trick as the base rates. Letters match as substrings anywhere in the
        ' string, not as separate tokens.
        Select Case sFase
            Case "PP"
                ' Rows m, n and o1 to o5 are VAA 1 to 7. For example, "m+o2" in column 1 gives 0.03
                ' + 0.015 = 0.045.
                Return (-CInt(AliquoteIntegrative.IndexOf("m", 0) <> -1)) * VAA(1, c) -
                    (CInt(AliquoteIntegrative.IndexOf("n", 0) <> -1)) * VAA(2, c) -
                    (CInt(AliquoteIntegrative.IndexOf("o1", 0) <> -1)) * VAA(3, c) -
                    (CInt(AliquoteIntegrative.IndexOf("o2", 0) <> -1)) * VAA(4, c) -
                    (CInt(AliquoteIntegrative.IndexOf("o3", 0) <> -1)) * VAA(5, c) -
                    (CInt(AliquoteIntegrative.IndexOf("o4", 0) <> -1)) * VAA(6, c) -
                    (CInt(AliquoteIntegrative.IndexOf("o5", 0) <> -1)) * VAA(7, c)
            Case "PD"
                ' For example "p r1" in column 5 gives 0.01 + 0.06 = 0.07.
                Return (-CInt(AliquoteIntegrative.IndexOf("p", 0) <> -1)) * VAA(8, c) -
                    (CInt(AliquoteIntegrative.IndexOf("q", 0) <> -1)) * VAA(9, c) -
                    (CInt(AliquoteIntegrative.IndexOf("r1", 0) <> -1)) * VAA(10, c) -
                    (CInt(AliquoteIntegrative.IndexOf("r2", 0) <> -1)) * VAA(11, c) -
                    (CInt(AliquoteIntegrative.IndexOf("r3", 0) <> -1)) * VAA(12, c) -
                    (CInt(AliquoteIntegrative.IndexOf("r4", 0) <> -1)) * VAA(13, c)
            Case "PE"
                ' An s anywhere in the string counts.
                Return (-CInt(AliquoteIntegrative.IndexOf("s", 0) <> -1)) * VAA(14, c)
            Case "DL"
                ' Rows l2, l3 and l4 are VAA 15 to 17; * binds before -, so only the l4 term is
                ' multiplied by nDirettori.
                Return (-CInt(AliquoteIntegrative.IndexOf("l2", 0) <> -1)) * VAA(15, c) -
                    (CInt(AliquoteIntegrative.IndexOf("l3", 0) <> -1)) * VAA(16, c) -
                    (CInt(AliquoteIntegrative.IndexOf("l4", 0) <> -1)) * VAA(17, c) * nDirettori
        End Select
        ' Unknown phase codes give 0.
        Return 0
    End Function

    'Funzione che mi restituisce la parte di una stringa delle aliquote che si riferisce alla fase richiesta
    Private Function sAliquoteBaseDellaFase(ByVal StringaTotale As String, ByVal sFase As String) As String

        ' Builds the printed list of base letters for the phase. For PD, "abcde" gives "c+d+e" and
        ' "bd" gives "d".
        Dim sAliquote As String = ""
        Dim sStringaDL_Dalegs50 As String

        Select Case sFase
            Case "PP" 'Progetto Preliminare
                If StringaTotale.IndexOf("a", 0) <> -1 Then sAliquote &= "a"
                If StringaTotale.IndexOf("b", 0) <> -1 Then sAliquote &= "+b"
            Case "PD" 'Progetto Definitivo
                If StringaTotale.IndexOf("c", 0) <> -1 Then sAliquote &= "c"
                If StringaTotale.IndexOf("d", 0) <> -1 Then sAliquote &= "+d"
                If StringaTotale.IndexOf("e", 0) <> -1 Then sAliquote &= "+e"
            Case "PE" 'Progetto Esecutivo
                If StringaTotale.IndexOf("f", 0) <> -1 Then sAliquote &= "f"
                If StringaTotale.IndexOf("g", 0) <> -1 Then sAliquote &= "+g"
                If StringaTotale.IndexOf("h", 0) <> -1 Then sAliquote &= "+h"
                If StringaTotale.IndexOf("i", 0) <> -1 Then sAliquote &= "+i"
            Case "DL" 'Direzione Lavori
                sStringaDL_Dalegs50 = StringaTotale.Replace("l1", "w")    'la sostituzione evita che 'l1' venga riconosciuta come 'l'
                If sStringaDL_Dalegs50.IndexOf("l", 0) <> -1 Then sAliquote &= "l"
                If sStringaDL_Dalegs50.IndexOf("w", 0) <> -1 Then sAliquote &= "+l1"
        End Select
        ' Strips the separator left when the phase's first letter is absent. An empty result would
        ' throw in Substring, but the callers ask only after a nonzero rate, which needs at least
        ' one letter of the phase.
        If sAliquote.Substring(0, 1) = "+" Then sAliquote = sAliquote.Remove(0, 1)

        sAliquoteBaseDellaFase = sAliquote

    End Function

    'Funzione che mi restituisce la parte di una stringa delle aliquote che si riferisce alla fase richiesta
    Private Function sAliquoteIntegrativeDellaFase(ByVal StringaTotale As String, ByVal sFase As String) As String

        ' Same as sAliquoteBaseDellaFase for integrative letters. Two-character codes such as o3
        ' match as substrings, so "n o3" for PP gives "n+o3".
        Dim sAliquote As String = ""

        Select Case sFase
            Case "PP" 'Progetto Preliminare
                If StringaTotale.IndexOf("m", 0) <> -1 Then sAliquote &= "m"
                If StringaTotale.IndexOf("n", 0) <> -1 Then sAliquote &= "+n"
                If StringaTotale.IndexOf("o1", 0) <> -1 Then sAliquote &= "+o1"
                If StringaTotale.IndexOf("o2", 0) <> -1 Then sAliquote &= "+o2"
                If StringaTotale.IndexOf("o3", 0) <> -1 Then sAliquote &= "+o3"
                If StringaTotale.IndexOf("o4", 0) <> -1 Then sAliquote &= "+o4"
                If StringaTotale.IndexOf("o5", 0) <> -1 Then sAliquote &= "+o5"
            Case "PD" 'Progetto Definitivo
                If StringaTotale.IndexOf("p", 0) <> -1 Then sAliquote &= "p"
                If StringaTotale.IndexOf("q", 0) <> -1 Then sAliquote &= "+q"
                If StringaTotale.IndexOf("r1", 0) <> -1 Then sAliquote &= "+r1"
                If StringaTotale.IndexOf("r2", 0) <> -1 Then sAliquote &= "+r2"
                If StringaTotale.IndexOf("r3", 0) <> -1 Then sAliquote &= "+r3"
                If StringaTotale.IndexOf("r4", 0) <> -1 Then sAliquote &= "+r4"
            Case "PE" 'Progetto Esecutivo
                If StringaTotale.IndexOf("s", 0) <> -1 Then sAliquote &= "s"
            Case "DL" 'Direzione Lavori
                If StringaTotale.IndexOf("l2", 0) <> -1 Then sAliquote &= "l2"
                If StringaTotale.IndexOf("l3", 0) <> -1 Then sAliquote &= "+l3"
                If StringaTotale.IndexOf("l4", 0) <> -1 Then sAliquote &= "+l4"
        End Select
        ' The same leading-separator rule applies, relying on the same nonzero-rate check made by
        ' the callers beforehand.
        If sAliquote.Substring(0, 1) = "+" Then sAliquote = sAliquote.Remove(0, 1)

        sAliquoteIntegrativeDellaFase = sAliquote

    End Function

#End Region

End Module
