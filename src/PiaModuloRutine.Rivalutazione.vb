' Computes a monetary revaluation percentage between two months from the monthly index table in
' CFIND.PIA, prints the revaluation breakdown and returns the revalued amount, and also offers
' small helpers. PercentualeRivalutazioneMonetaria loads the file into arrays whose row is the
' year minus 1976 and picks a linking coefficient when the two years sit on different bases.
' Rivalutazione calls it, writes the indices, coefficients and percentage to giFileOutput, and
' passes the percentage to ScriveONORARIO. nCompenso is a caller-held paragraph counter.
' CollaudoAmministrativo reads a percentage from PiaClassePercentuali, CifreDecimali picks a
' decimal count, and the Swappa overloads exchange two variables.
Imports System.Windows.Forms
Partial Module PiaModuloRutine

    ''' <summary>
    ''' Returns the percentage change between the two month indices, multiplied by any base-linking
    ''' coefficient. The three ByRef optionals hand the indices and coefficient back to the caller
    ''' for printing. Example: start index 100 in 1990, end index 110 in 1993, same base:
    ''' (110/100*1*1.0009 - 1)*100 = 10.099.
    ''' </summary>
    Public Function PercentualeRivalutazioneMonetaria(ByVal AnnoIniziale As Integer, ByVal MeseIniziale As Integer, ByVal AnnoFinale As Integer, ByVal MeseFinale As Integer, Optional ByRef IndiceAllaDataIniziale As Double = Nothing, Optional ByRef IndiceAllaDataFinale As Double = Nothing, Optional ByRef Raccordo As Double = Nothing) As Double
        Dim retValue As Double
        Dim AnnoBase1980 As Integer, AnnoBase1976 As Integer
        Dim RigaR As Short
        Dim NumeroLista As Integer, NuovoNumero As Integer, MeseI As Integer
        Dim IstatDate(,) As Double, MeseOk() As Short
        Dim RaccordoOk(15, 3) As Double
        ' First pass only counts lines after the header field so the arrays can be sized before
        ' the values are read.
        NumeroLista = FreeFile()
        FileOpen(NumeroLista, gsCartellaPia & "CFIND.PIA", OpenMode.Input)
        Dim sTappo As String = Nothing
        Input(NumeroLista, sTappo)
        Do While Not EOF(NumeroLista)
            LineInput(NumeroLista)
            NuovoNumero = NuovoNumero + 1
        Loop
        FileClose(NumeroLista)
        ' Columns 0 to 12 let months 1 to 12 index directly. Row 0 is never filled, because the
        ' first record lands in row 1, which a lookup reaches with year 1977.
        ReDim IstatDate(NuovoNumero, 12)
        ReDim MeseOk(NuovoNumero)
        NuovoNumero = 0
        'carica i dati relativi alle date disponibili nel file
        NumeroLista = FreeFile()
        ' Second pass reads each record as a discarded leading field, the record's base year into
        ' MeseOk, then up to twelve monthly values.
        FileOpen(NumeroLista, gsCartellaPia & "CFIND.PIA", OpenMode.Input)
        Input(NumeroLista, sTappo)
        Do While Not EOF(NumeroLista)
            Input(NumeroLista, sTappo)
            NuovoNumero = NuovoNumero + 1
            Input(NumeroLista, MeseOk(NuovoNumero))
            MeseI = 0
            ' The inner loop also stops at end of file. A short final record leaves MeseI below
            ' 12, which ends the outer loop, and any months not read stay zero.
            Do While Not EOF(NumeroLista)
                MeseI = MeseI + 1
                Input(NumeroLista, IstatDate(NuovoNumero, MeseI))
                If MeseI = 12 Then Exit Do
            Loop
            If MeseI < 12 Then Exit Do
        Loop
        FileClose(NumeroLista)
        'setta gli array delle basi
        '1976-1980
        RaccordoOk(1, 1) = 1976 : RaccordoOk(1, 2) = 1980 : RaccordoOk(1, 3) = 1.8716
        '1976 1985
        RaccordoOk(2, 1) = 1976 : RaccordoOk(2, 2) = 1985 : RaccordoOk(2, 3) = 3.5691
        '1976 1989
        RaccordoOk(3, 1) = 1976 : RaccordoOk(3, 2) = 1989 : RaccordoOk(3, 3) = 4.4328
        '1976  1992
        RaccordoOk(4, 1) = 1976 : RaccordoOk(4, 2) = 1992 : RaccordoOk(4, 3) = 5.2754
        '1976  1995
        RaccordoOk(5, 1) = 1976 : RaccordoOk(5, 2) = 1995 : RaccordoOk(5, 3) = 6.0192
        '1980-1985
        RaccordoOk(6, 1) = 1980 : RaccordoOk(6, 2) = 1985 : RaccordoOk(6, 3) = 1.907
        '1980-1989
        RaccordoOk(7, 1) = 1980 : RaccordoOk(7, 2) = 1989 : RaccordoOk(7, 3) = 2.3685
        '1980-1992
        RaccordoOk(8, 1) = 1980 : RaccordoOk(8, 2) = 1992 : RaccordoOk(8, 3) = 2.8186
        '1980-1995
        RaccordoOk(9, 1) = 1980 : RaccordoOk(9, 2) = 1995 : RaccordoOk(9, 3) = 3.216
        '1985-1989
        RaccordoOk(10, 1) = 1985 : RaccordoOk(10, 2) = 1989 : RaccordoOk(10, 3) = 1.242
        '1985-1992
        RaccordoOk(11, 1) = 1985 : RaccordoOk(11, 2) = 1992 : RaccordoOk(11, 3) = 1.478
        '1985-1995
        RaccordoOk(12, 1) = 1985 : RaccordoOk(12, 2) = 1995 : RaccordoOk(12, 3) = 1.6864
        '1989-1992
        RaccordoOk(13, 1) = 1989 : RaccordoOk(13, 2) = 1992 : RaccordoOk(13, 3) = 1.1901
        '1989-1995
        RaccordoOk(14, 1) = 1989 : RaccordoOk(14, 2) = 1995 : RaccordoOk(14, 3) = 1.3579
        '1992-1995
        RaccordoOk(15, 1) = 1992 : RaccordoOk(15, 2) = 1995 : RaccordoOk(15, 3) = 1.141

        ' Both years map to rows by subtracting 1976, so the year must fall inside the rows loaded
        ' from the file or the array index fails.
        IndiceAllaDataIniziale = IstatDate(AnnoIniziale - 1976, MeseIniziale)
        IndiceAllaDataFinale = IstatDate(AnnoFinale - 1976, MeseFinale)
        ' Despite the variable names, these hold the base years of the start and end rows. The
        ' table search needs the earlier base first and the later base second.
        AnnoBase1976 = MeseOk(AnnoIniziale - 1976)
        AnnoBase1980 = MeseOk(AnnoFinale - 1976)
        If AnnoBase1976 = AnnoBase1980 Then
            Raccordo = 1
        Else
            ' If no row matches the pair, Raccordo keeps whatever value the caller passed in.
            For RigaR = 1 To 15
                If RaccordoOk(RigaR, 1) = AnnoBase1976 AndAlso RaccordoOk(RigaR, 2) = AnnoBase1980 Then
                    Raccordo = RaccordoOk(RigaR, 3)
                    Exit For
                End If
            Next
        End If
        ' The 1.0009 factor applies only when the span runs from January 1992 or earlier to a
        ' month after January 1992. Every other span uses the plain ratio.
        If AnnoIniziale < 1992 Or (AnnoIniziale = 1992 And MeseIniziale = 1) Then
            If AnnoFinale > 1992 Or (AnnoFinale = 1992 And MeseFinale > 1) Then
                retValue = ((IndiceAllaDataFinale / IndiceAllaDataIniziale * Raccordo * 1.0009) - 1) * 100
            Else
                retValue = ((IndiceAllaDataFinale / IndiceAllaDataIniziale * Raccordo) - 1) * 100
            End If
        Else
            retValue = ((IndiceAllaDataFinale / IndiceAllaDataIniziale * Raccordo) - 1) * 100
        End If
        Return retValue
    End Function

    ''' <summary>
    ''' Prints the revaluation section and returns the revalued amount produced by ScriveONORARIO.
    ''' nCompenso is incremented only when a section is actually printed.
    ''' </summary>
    Public Function Rivalutazione(ByRef nCompenso As Integer, ByVal AnnoI As Integer, ByVal MeseI As Integer, ByVal AnnoF As Integer, ByVal MeseF As Integer, ByVal Importo As Double) As Double
        Dim MeseSpiegazione() As String
        Dim PercRivalutazione As Double, IndiceInizio As Double, IndiceFine As Double, Raccordo As Double
        Dim dataI As String, dataF As String
        Dim ImportoRivalutato As Double

        ' Index 0 is an empty placeholder so that month numbers 1 to 12 index the names directly.
        MeseSpiegazione = New String() {"", "Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"}
        PercRivalutazione = PercentualeRivalutazioneMonetaria(AnnoI, MeseI, AnnoF, MeseF, IndiceInizio, IndiceFine, Raccordo)
        ' A zero percentage returns 0 before anything is printed, so no paragraph number is used
        ' up.
        If PercRivalutazione = 0 Then
            Return 0
        End If
        dataI = MeseSpiegazione(MeseI) & "-" & AnnoI.ToString
        dataF = MeseSpiegazione(MeseF) & "-" & AnnoF.ToString
        nCompenso = nCompenso + 1
        Stampa_Paragrafo(giFileOutput, 0, Format(nCompenso, "# - ") & "RIVALUTAZIONE MONETARIA", True)

        Scrivi_StringaeNumero(giFileOutput, 5, "NUMERO INDICE MENSILE ISTAT (" & dataI & ")", IndiceInizio, -2, 60, 53, ":"c, False, " "c)
        Scrivi_StringaeNumero(giFileOutput, 5, "NUMERO INDICE MENSILE ISTAT (" & dataF & ")", IndiceFine, -2, 60, 53, ":"c, False, " "c)
        ' The base-linking coefficient line appears only when the two dates sit on different
        ' bases.
        If Raccordo <> 1 Then
            Scrivi_StringaeNumero(giFileOutput, 5, "COEFFICIENTE DI RACCORDO FRA LE BASI", Raccordo, -4, 60, 53, ":"c, False, " "c)
        End If
        ' Repeats the span test used in PercentualeRivalutazioneMonetaria, so the 1.0009 line is
        ' printed exactly when that factor entered the percentage.
        If (AnnoI < 1992 OrElse (AnnoI = 1992 And MeseI = 1)) AndAlso (AnnoF > 1992 OrElse (AnnoF = 1992 And MeseF > 1)) Then
            Scrivi_StringaeNumero(giFileOutput, 5, "COEFFICIENTE DI RACCORDO CON/SENZA TABACCHI", 1.0009, -4, 60, 53, ":"c, False, " "c)
        End If
        Scrivi_StringaeNumero(giFileOutput, 5, "Rivalutazione da " & dataI & " a " & dataF, PercRivalutazione, 102, 60, 53, ":"c, False, " "c)
        ' The amount and the percentage go to ScriveONORARIO, and its return value becomes this
        ' function's result.
        ImportoRivalutato = ScriveONORARIO(5, "", Importo, -2, PercRivalutazione, 102, 0.0, 0, 0.0, 0, 0.0, 0, True, False, Nothing, True)
        Return ImportoRivalutato
    End Function

    ''' <summary>
    ''' A zero amount sets the percentage to 0 without creating PiaClassePercentuali. Otherwise the
    ''' type, tariff period, share and amount are set, and then element 1 of the object's default
    ''' indexed property is read.
    ''' </summary>
    Public Sub CollaudoAmministrativo(ByVal iPeriodoTariffario As Integer, ByVal dImportoCollaudo As Double, ByRef dPercentualeTabC As Double, Optional ByVal Riparto As Short = 1)
        Dim PercentualiTabC As PiaClassePercentuali

        If dImportoCollaudo = 0 Then
            dPercentualeTabC = 0
        Else
            PercentualiTabC = New PiaClassePercentuali

            PercentualiTabC.Tipo = "TABELLA C"
            PercentualiTabC.Tariffa = iPeriodoTariffario
            PercentualiTabC.Riparto = Riparto
            PercentualiTabC.Importo = dImportoCollaudo
            dPercentualeTabC = PercentualiTabC(1)
        End If
    End Sub

    ''' <summary>
    ''' A nonzero gccNDecimaliPercentuali overrides the magnitude rule. Otherwise the count grows by
    ''' one for each power of ten of the amount, starting at 4 below 100.
    ''' </summary>
    Public Function CifreDecimali(ByVal Importo As Double) As Short
        Dim iRitorno As Short

        iRitorno = 4
        If gccNDecimaliPercentuali <> 0 Then
            iRitorno = gccNDecimaliPercentuali
        Else
            ' Select Case takes the first matching case, so exact boundaries fall in the lower
            ' band. 1000 gives 5, 1500 gives 6, and 100000000 gives 10. Negative amounts match the
            ' first case and give 4.
            Select Case Importo
                Case Is < 100
                    iRitorno = 4
                Case 100 To 1000
                    iRitorno = 5
                Case 1000 To 10000
                    iRitorno = 6
                Case 10000 To 100000
                    iRitorno = 7
                Case 100000 To 1000000
                    iRitorno = 8
                Case 1000000 To 10000000
                    iRitorno = 9
                Case 10000000 To 100000000   '100 milioni
                    iRitorno = 10
                Case Is > 100000000                   '100 milioni
                    iRitorno = 11
            End Select
        End If
        CifreDecimali = iRitorno
    End Function

    ''' <summary>
    ''' Each Swappa overload exchanges its two ByRef arguments through a temporary of the same type,
    ''' for Short, Double, String, Boolean and DatiLotto.
    ''' </summary>
    Public Sub Swappa(ByRef PrimaVariabile As Short, ByRef SecondaVariabile As Short)
        Dim d As Short

        d = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = d
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As Double, ByRef SecondaVariabile As Double)
        Dim d As Double

        d = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = d
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As String, ByRef SecondaVariabile As String)
        Dim d As String

        d = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = d
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As Boolean, ByRef SecondaVariabile As Boolean)
        Dim d As Boolean

        d = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = d
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As DatiLotto, ByRef SecondaVariabile As DatiLotto)
        Dim d As DatiLotto

        d = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = d
    End Sub
End Module
