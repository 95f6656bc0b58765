Partial Module PiaModuloRutine


    Public Sub StampaIntestazioneOnorariNew(Optional ByVal Commento As String = "", Optional ByVal Stringa As String = "")
        Scrivi_RigheVuote(giFileOutput, 1)
        Cambia_Font(giFileOutput, "blu", "verdana", 10)
        Scrivi_StringaCentro(giFileOutput, Grassetto("ONORARI e COMPENSI"))
        Cambia_Font(giFileOutput, "nero", "verdana", 8)
        ' Each code replaces the caller's Commento, except INC, which appends to it. Any other
        ' code prints the caller's Commento unchanged.
        Select Case gsParcella
            Case "ESL" : Commento = "(Secondo le direttive del D.M. 4-4-2001)"
            Case "SIC"
                ' For SIC, a Stringa of "5" picks the wording "in analogia".
                If Stringa = "5" Then
                    Commento = "(in analogia a D.M. 4-4-2001 tabella B2)"
                Else
                    Commento = "( D.M. 4-4-2001 tabella B2 )"
                End If
            Case "PDL" : Commento = "( Legge 2 marzo 1949 n. 143 )"
            Case "GEO" : Commento = "(Secondo le direttive del C.N.I.)"
            Case "INC" : Commento = Commento & " Le prestazioni di Tabella B riconosciute all'Ingegnere Capo sono " & Stringa
            Case "PES" : Commento = "(Legge 143/49 Capo II Lettera G art. 24 e seguenti.)"
            Case "AGP" : Commento = "(Legge 143/49 Capo II Lettera E art. 23bis.)"
            Case "INF" : Commento = "(Secondo le direttive dell'Ordine)"
            Case "143" : Commento = "Secondo D.M. 143/2013"
        End Select
        Scrivi_StringaCentro(giFileOutput, Commento)
        Scrivi_RigheVuote(giFileOutput, 1)
        ' The writers below place text with TAB columns, which line up only in a fixed-width font
        ' such as Courier New.
        Cambia_Font(giFileOutput, "nero", "courier new", 10)
    End Sub

    Public Sub StampaPercentuali(ByVal Doppia As Boolean, ByVal Percentuale1 As Double, ByVal Percentuale2 As Double, ByVal ImportoSeparatore As Double, ByVal Importo As Double, Optional ByVal Colonna As Byte = 11, Optional ByVal TipoPercentuale As String = "")
        ' In the two-band form only ImportoSeparatore is printed; in the single form only Importo.
        If Doppia Then
            Stampa_Paragrafo(giFileOutput, Colonna, "Percentuali " & TipoPercentuale & " applicabili:", False)
            Stampa_Paragrafo(giFileOutput, Colonna, "a) " & Percentuale1.ToString & "% per la parte di importo fino a € " & ImportoSeparatore.ToString("N"), False)
            Stampa_Paragrafo(giFileOutput, Colonna, "b) " & Percentuale2.ToString & "% per la restante parte", False)
        Else
            Stampa_Paragrafo(giFileOutput, Colonna, "Percentuale " & TipoPercentuale & " applicabile:", False)
            Stampa_Paragrafo(giFileOutput, Colonna, Percentuale1.ToString & "% per l'importo di € " & Importo.ToString("N"), False)
        End If
    End Sub

    '***********************************************************************************
    ' ONORARIO()    Calcola e visualizza un onorario                              
    '-----------------------------------------------------------------------------------
    ' Parametri in ingresso:
    '
    ' Fattore? contiene i fattori per il calcolo dell'onorario
    '           Un fattore vale 100% se non è specificato
    '           Se negativo, deve essere sottratto alla somma degli altri
    ' Decimali? contiene il numero di decimali di Fattore?   Se > 100 indica %
    ' Tutti i fattori devo essere impostati prima di chiamare ONORARIO
    '
    ' Di default un ONORARIO non è in grassetto e non è attaccato al successivo                 
    '-----------------------------------------------------------------------------------
    Public Function ScriveONORARIO(ByVal ColonnaIniziale As Integer, Optional ByVal StringaIniziale As String = Nothing, Optional ByRef Fattore1 As Double = Nothing, Optional ByVal DecimaliFattore1 As Integer = Nothing, Optional ByRef Fattore2 As Double = Nothing, Optional ByVal DecimaliFattore2 As Integer = Nothing, Optional ByRef Fattore3 As Double = Nothing, Optional ByVal DecimaliFattore3 As Integer = Nothing, Optional ByRef Fattore4 As Double = Nothing, Optional ByVal DecimaliFattore4 As Integer = Nothing, Optional ByVal Fattore5 As Double = Nothing, Optional ByVal DecimaliFattore5 As Integer = Nothing, Optional ByVal Grassetto As Boolean = False, Optional ByVal diSeguito As Boolean = False, Optional ByVal StringaFinale As String = Nothing, Optional ByVal Stampa As Boolean = True) As Double

        Dim Fattore(0 To 5) As Double
        Dim Decimali(0 To 5) As Integer
        Dim Stringa As String = ""
        Dim Importo As Double = 0
        Dim PrimaVolta As Boolean = True
        Dim uBound As Integer

        Fattore(0) = 0
        Fattore(1) = Fattore1
        Fattore(2) = Fattore2
        Fattore(3) = Fattore3
        Fattore(4) = Fattore4
        Fattore(5) = Fattore5
        Decimali(0) = 0
        Decimali(1) = DecimaliFattore1
        Decimali(2) = DecimaliFattore2
        Decimali(3) = DecimaliFattore3
        Decimali(4) = DecimaliFattore4
        Decimali(5) = DecimaliFattore5

        ' Calcola l'ultimo indice che vale qualcosa
        Dim nIndice As Integer = 5
        ' uBound stops at the last non-zero factor, so only trailing zeros are dropped. A zero
        ' between two factors stays in and makes the amount zero. If every factor is zero, uBound
        ' ends at 0: no factor is written, the line reads only " =" and the amount is 0.
        For uBound = 5 To 1 Step -1
            If Fattore(uBound) <> 0 Then Exit For
            nIndice = nIndice - 1
        Next
        ' Formatta gli elementi della riga dei Fattori
        If uBound = 1 Then                          ' Se c'è solo un fattore
            Stringa = ""                            '   non lo visualizza        
            Importo = Tronca(Fattore(1), Math.Abs(DecimaliFattore1), "")
        Else                                        ' Più fattori
            For nIndice = 1 To uBound
                If PrimaVolta = False Then
                    Stringa = Stringa & " x "           ' Se non è il primo fattore
                End If                                  '   mette un segno di prodotto     
                PrimaVolta = False
                ' The Decimali codes are: 19 prints the plain value; 20 to 100 prints the plain
                ' value and adds %; above 100 prints (code - 100) decimals and adds %; anything
                ' else prints that many decimals.
                Select Case Decimali(nIndice)
                    Case 19 : Stringa = Stringa & Fattore(nIndice).ToString                                  ' Privo di simbolo (%)  oppure TRONCARE/MONTANTI DEL DISEGNO
                    Case 20 To 100 : Stringa = Stringa & Fattore(nIndice).ToString & "%"           'Forzato il simbolo senza percentuale preimpostata
                    Case Is > 100 : Stringa = Stringa & sTronca(Fattore(nIndice), Decimali(nIndice) - 100) & "%"         ' Con simbolo (%)
                    Case Else : Stringa = Stringa & sTronca(Fattore(nIndice), Decimali(nIndice))         ' Senza simbolo (%)
                End Select
            Next
            Stringa = Stringa & " ="        ' Completa la stringa con un =

            ' Codes below 20, including 19 and negative codes, multiply as they are. Codes of 20
            ' or more are divided by 100 first. Example: 100000 with code 2 and 8.5 with code 102
            ' gives 100000 x 8.5 / 100 = 8500.
            For nIndice = 1 To uBound       ' Calcola il valore dell'onorario prendendo in ingresso la riga dei fattori
                If nIndice = 1 Then ' Se il primo fattore è minore di 20 lo prende così 
                    If Decimali(nIndice) < 20 Then Importo = Fattore(nIndice) Else Importo = Fattore(nIndice) / 100
                ElseIf Decimali(nIndice) < 20 Then                  ' Altrimenti, viene trattato come una percentuale
                    Importo = Importo * Fattore(nIndice)
                Else
                    Importo = Importo * (Fattore(nIndice) / 100)
                End If
            Next
        End If

        Importo = Tronca(Importo, 2, "")    ' A commento ho deciso di lasciare i decimali minimi

        ' With Stampa False the amount is worked out and returned but nothing is written.
        If Stampa Then
            StampaOnorario(ColonnaIniziale, StringaIniziale, Stringa & StringaFinale, Importo, Grassetto, diSeguito)
        End If

        ' Nel caso di array di ritorno questo comando và attivato
        Fattore1 = Fattore(1)
        Fattore2 = Fattore(2)
        Fattore3 = Fattore(3)
        Fattore4 = Fattore(4)
        Fattore5 = Fattore(5)

        ScriveONORARIO = Importo

    End Function

    '***********************************************************************************
    ' ScriveIMPORTO()    Mostra un importo monetario (di vario genere)                             
    '-----------------------------------------------------------------------------------
    ' Parametri in ingresso:
    '
    ' Stringa:      Parte descrittiva dell'importo
    ' Importo:      Valore di tipo double
    ' ColonnaStr:   Colonna di stampa della stringa
    ' ColonnaImp:   Colonna di stampa dell'importo
    ' Grassetto:    Vedi l'omonimo parametro delle altre rutine
    ' ConPunti:     Vedi l'omonimo parametro delle altre rutine
    '                   
    '-----------------------------------------------------------------------------------
    Public Sub ScriveIMPORTO(ByVal ColonnaIniziale As Short, Optional ByVal Stringa As String = Nothing, Optional ByVal Importo As Double = Nothing, Optional ByVal ColonnaImporto As Short = mColonnaImporti, Optional ByVal Grassetto As Boolean = False, Optional ByVal ConPunti As Boolean = True)
        ' Stringa is read for its length, so it must be passed even though it is optional.
        Dim nRipetizioni As Integer

        ' TAB moves to the next line when the print position is already past the column, so the
        ' text is cut to keep it before ColonnaImporto. Example: start 5, amount column 52: text
        ' of 46 or more characters is cut to 45, leaving two fill characters.
        If Stringa.Length + ColonnaIniziale >= ColonnaImporto - 1 Then
            Stringa = Stringa.Substring(0, ColonnaImporto - ColonnaIniziale - 2)
        End If

        nRipetizioni = ColonnaImporto - ColonnaIniziale - Stringa.Length

        If ConPunti Then
            Stringa = Stringa & New String("."c, nRipetizioni)
        Else
            Stringa = Stringa & New String(" "c, nRipetizioni)
        End If

        If Grassetto Then
            ' \b and \b0 switch RTF bold on and off around the amount only.
            PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaImporto), "\b " & AllineaImporto(Importo, 16) & "\b0 " & "\par")
        Else
            PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaImporto), AllineaImporto(Importo, 16) & "\par")
        End If
    End Sub
    ''' <summary>
    ''' This parameter is not named Grassetto, because that name would hide the Grassetto function
    ''' called below.
    ''' </summary>
    Public Sub ScriveIMPORTONew(ByVal nFile As Integer, ByVal ColonnaIniziale As Short, Optional ByVal Stringa As String = Nothing, Optional ByVal Importo As Double = Nothing, Optional ByVal ColonnaImporto As Short = mColonnaImporti, Optional ByVal Grassettofont As Boolean = False, Optional ByVal ConPunti As Boolean = True)
        Dim nRipetizioni As Integer

        If Stringa.Length + ColonnaIniziale >= ColonnaImporto - 1 Then
            Stringa = Stringa.Substring(0, ColonnaImporto - ColonnaIniziale - 2)
        End If

        nRipetizioni = ColonnaImporto - ColonnaIniziale - Stringa.Length

        If ConPunti Then
            Stringa = Stringa & New String("."c, nRipetizioni)
        Else
            Stringa = Stringa & New String(" "c, nRipetizioni)
        End If
        'Testa in grassetto
        If Grassettofont Then

            PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaImporto), Grassetto(AllineaImporto(Importo, 16)) & "\line")

        Else
            ' \line breaks the line inside the current RTF paragraph, whereas ScriveIMPORTO ends
            ' the paragraph with \par.
            PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaImporto), AllineaImporto(Importo, 16) & "\line")
        End If
    End Sub
    Public Sub Scrive_ImportoCategorie(ByVal nFile As Integer, ByVal Commento As String, ByVal Importo As String)
        Scrivi_RigaTabulata(nFile, Commento, Importo, "", "", "", 1.0F, 14.0F, 0.0F, 0.0F, 0.0F)
    End Sub

    '***********************************************************************************
    ' ScriveNumero()    Scrive un numero con X decimali                              
    '-----------------------------------------------------------------------------------
    ' Parametri in ingresso:
    '
    ' Stringa:      Parte descrittiva dell'information
    ' Numero:       Valore di tipo double
    ' nDecimali:    Numero di decimali del numero; nel caso menore od eguale a 100
    '               il valore viene stampato senza percentuale; oltre il 100 viene
    '               aggiunto il simbolo %
    ' ColonnaStr:   Colonna di stampa della stringa
    ' ColonnaVirgola:   Colonna di stampa del numero
    ' Simbolo       Simbolo (eventuale) da inserire prima del numero
    ' ColonnaSimbolo    Colonna di inserimento del simbolo
    ' Grassetto     St. logico
    ' Riempimento     St. carattere
    '                   
    '-----------------------------------------------------------------------------------
    Public Sub ScriveNumero(ByVal ColonnaIniziale As Short, Optional ByVal Stringa As String = Nothing, Optional ByVal Numero As Double = Nothing, Optional ByVal nDecimali As Short = 0, Optional ByVal ColonnaVirgola As Integer = 50, Optional ByVal ColonnaSimbolo As Short = 40, Optional ByVal Simbolo As Char = " "c, Optional ByVal Grassetto As Boolean = False, Optional ByVal Riempimento As Char = " "c)
        Dim ColonnaInizialeNumero As Short
        Dim nRipetizioni As Integer, PosVirgola As Integer, nPreVirgola As Integer
        Dim str As String
        str = sTronca(Numero, nDecimali)
        If nDecimali > 100 Then str = str & "%"
        ' The comma is the decimal separator looked for. Without one, the whole string counts as
        ' the integer part.
        PosVirgola = str.IndexOf(",")
        Select Case PosVirgola
            Case -1
                nPreVirgola = str.Length
            Case Else
                nPreVirgola = PosVirgola
        End Select
        ' Se c'è il simbolo, tronca la stringa che si deve fermare alla posizione del simbolo
        If Simbolo <> " "c Then
            If Stringa.Length + ColonnaIniziale > ColonnaSimbolo Then
                Stringa = Stringa.Substring(0, ColonnaSimbolo - ColonnaIniziale)
            End If
        End If
        ' Se non c'è il simbolo, tronca la stringa che si deve fermare prima della colonna della ,
        If Simbolo = " "c Then
            ' Without a symbol, the text is cut so that it, the integer part and a separating
            ' column fit before ColonnaVirgola.
            If Stringa.Length + ColonnaIniziale + nPreVirgola + 1 >= ColonnaVirgola - 1 Then
                Stringa = Stringa.Substring(0, ColonnaVirgola - nPreVirgola - ColonnaIniziale - 3)
            End If
        End If
        If Simbolo = " "c Then
            nRipetizioni = ColonnaVirgola - ColonnaIniziale - Stringa.Length - nPreVirgola - 1
            Stringa = Stringa & New String(Riempimento, nRipetizioni)
        Else
            nRipetizioni = ColonnaVirgola - ColonnaSimbolo - nPreVirgola - 1
            str = str & New String(Riempimento, nRipetizioni)
        End If
        ' Every number starts nPreVirgola columns before ColonnaVirgola, so the commas line up.
        ' Example: "1234,56" with ColonnaVirgola 50 starts at 46, with the comma at 50.
        ColonnaInizialeNumero = ColonnaVirgola - nPreVirgola
        ' A negative ColonnaIniziale right-aligns the text so that it ends three columns before
        ' ColonnaSimbolo. The truncation above was worked out with the negative value.
        If ColonnaIniziale < 0 Then
            ColonnaIniziale = ColonnaSimbolo - 3 - Stringa.Length
        End If
        If Grassetto Then
            If Simbolo = " "c Then
                PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaInizialeNumero), "\b " & str & "\b0 " & "\par")
            Else
                PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(ColonnaInizialeNumero), "\b " & str & "\b0 " & "\par")
            End If
        Else
            If Simbolo = " "c Then
                PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaInizialeNumero), str & "\par")
            Else
                PrintLine(giFileOutput, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(ColonnaInizialeNumero), str & "\par")
            End If
        End If
    End Sub

    '***********************************************************************************
    '   TracciaLinea()      Traccia una linea continua per la lunghezza specificata
    '-----------------------------------------------------------------------------------
    Public Sub TracciaLinea(Optional ByVal Inizio As Short = -1, Optional ByVal Fine As Short = -1)
        ' The default of columns 60 to 74 applies only when both bounds are left out; passing just
        ' one keeps -1 for the other.
        If Inizio = -1 And Fine = -1 Then
            Inizio = 60
            Fine = Inizio + 14
        End If
        ' Fine must not be less than Inizio, or New String throws ArgumentOutOfRangeException.
        PrintLine(giFileOutput, TAB(Inizio), New String(Chr(151), Fine - Inizio) & "\par")
    End Sub
End Module
