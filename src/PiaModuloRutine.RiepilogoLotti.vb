' Builds the text summary of the lots entered for the current fee mode, and keeps the lot array
' sorted and counted. Lots sit in a 1-based DatiLotto array. Slot 0 is not printed, but the
' sorting and counting routines read it as the predecessor of lot 1. DescriviLottiInseriti walks
' lots 1..n and lets the global gsParcella (and gcpPerizie) choose the labels and the fields to
' print, turning '0'/'1' flag strings into letter lists through StringaDellePrestazioniParziali or
' EsplicitaLeFasi. OrdinaLotti orders lots by class and then by tariff within each class run,
' which makes the adjacent-change counts of ContaLeClassi and ContaLeCategorie equal to distinct
' counts.
Imports LORLANO.ClasseCategoria
Imports LORLANO.Tariffa
Imports LORLANO.RutineFiles

Partial Module PiaModuloRutine
    ''' <summary>
    ''' Returns one text block for lots 1..nLotti of Struttura. Each printed lot adds lines that
    ''' start with vbLf, so a non-empty result begins with a line feed.
    ''' </summary>
    Private Function DescriviLottiInseriti(ByVal nLotti As Integer, ByVal LottoCorrente As Integer, ByVal Struttura() As DatiLotto) As String
        Dim i As Integer
        ' With no lots the result is the empty string, so callers get nothing to append.
        If nLotti = 0 Then Return ""
        Dim S As String = ""
        ' Linea1..Linea5 are the default labels for N1..N5. Linea11..Linea88 are the indented
        ' sub-line labels. The Select below only changes the label text; which fields get printed
        ' is decided per mode inside the loop.
        Dim Linea1 As String = "  Lavori Progetto       : "
        Dim Linea2 As String = "  Lavori Suppletivi     : "
        Dim Linea3 As String = "  Lavori Variati        : "
        Dim Linea4 As String = "  Lavori Diretti        : "
        Dim Linea5 As String = "  Lavori Soppressi      : "
        Dim Linea11 As String = "   Prestazioni          : "
        Dim Linea22 As String = "   Prestazioni          : "
        Dim Linea33 As String = "   Prestazioni          : "
        Dim Linea44 As String = "   Prestazioni          : "
        Dim Linea55 As String = "   Prestazioni          : "
        Dim Linea66 As String = "   Prestazioni          : "
        Dim Linea77 As String = "   Prestazioni          : "
        Dim Linea88 As String = "   Prestazioni          : "
        Dim NomiFasi() As String
        Dim NumeroFase As Integer
        Dim NewBuffer As String

        ' Label overrides per fee mode. Modes not listed keep the defaults above.
        Select Case gsParcella
            Case Is = "PDL"
                ' With gcpPerizie "B", the N3, N2 and N5 lines are relabelled as original project,
                ' plus column and minus column. The fields themselves stay the same.
                If gcpPerizie = "B"c Then
                    Linea3 = "  Importo Prog. Origin. : "
                    Linea2 = "  Importo colonna +     : "
                    Linea5 = "  Importo colonna -     : "
                End If
            Case Is = "INC"
                Linea2 = "  Lavori Eseguiti       : "
            Case Is = "AGP"
                Linea1 = "  Importo(senza Analisi): "
                Linea2 = "  Importo(con   Analisi): "
            Case Is = "PES"
                Linea1 = "  Perizia Sommaria      : "
                Linea2 = "  Perizia Particolar.   : "
                Linea3 = "  Perizia Analitica     : "
                Linea11 = "    Difficoltà          : "
                Linea22 = "    Difficoltà          : "
                Linea33 = "    Difficoltà          : "
                Linea55 = "    Difficoltà art. 26  : "
                Linea66 = "    Difficoltà art. 26  : "
                Linea77 = "    Difficoltà art. 26  : "
            Case Is = "ESL"
                Linea11 = "   Prestazioni base     : "
                Linea22 = "   Prestazioni base     : "
                Linea33 = "   Prestazioni base     : "
                Linea44 = "   Prestazioni base     : "
                Linea55 = "   Prestazioni integr.  : "
                Linea66 = "   Prestazioni integr.  : "
                Linea77 = "   Prestazioni integr.  : "
                Linea88 = "   Prestazioni integr.  : "
                If gcpPerizie = "B"c Then
                    Linea3 = "  Importo Prog. Origin. : "
                    Linea2 = "  Importo colonna +     : "
                    Linea5 = "  Importo colonna -     : "
                End If
            Case Is = "INF", "GEO"
                Linea88 = "   Tipo di Lavori       : "
                If gcpPerizie = "B"c Then
                    Linea3 = "  Importo Prog. Origin. : "
                    Linea2 = "  Importo colonna +     : "
                    Linea5 = "  Importo colonna -     : "
                End If
            Case Is = "SIC"
                Linea2 = "  Lavori Eseguiti       : "
                ' For SIC, Linea11 becomes a heading printed once before the phase list. Linea22
                ' and Linea33 are reused for every selected phase.
                Linea11 = "  FASI : "
                Linea22 = "       Maggiorazioni    : "
                Linea33 = "       Incrementi       : "
        End Select
        ' The loop is 1-based; slot 0 of Struttura is never described.
        For i = 1 To nLotti
            ' A lot is described only when N1+N2+N3+N4 is non-zero, so a lot with only N5 set gets
            ' no heading. The B1 block further down sits outside this test and is still evaluated
            ' for such lots.
            If (Struttura(i).N1 + Struttura(i).N2 + Struttura(i).N3 + Struttura(i).N4) <> 0 Then
                ' The lot equal to LottoCorrente is marked with "►". Others get a space so the
                ' columns stay aligned.
                If (i = LottoCorrente) Then
                    S += vbLf + "►LOTTO n° " + CStr(i)
                Else
                    S += vbLf + " LOTTO n° " + CStr(i)
                End If
                Select Case gsParcella
                    Case "GEO"
                        S += vbLf + "  Classe geotecnica     : " + Struttura(i).Classe
                    Case "INF"
                        S += vbLf + "  Classe informatica    : " + Struttura(i).Classe
                    Case Else
                        ' A one-character Classe gets the plain "Classe" label. Anything longer is
                        ' shown as class/category.
                        If Struttura(i).Classe.Length = 1 Then
                            S += vbLf + "  Classe                : " + Struttura(i).Classe
                        Else
                            S += vbLf + "  Classe/Categoria      : " + Struttura(i).Classe
                        End If
                End Select
                If Struttura(i).Tariffa <> "" Then S += vbLf + "  Periodo Tariffario    : " + Struttura(i).Tariffa
                Select Case gsParcella
                    Case "INF"
                        ' INF prints in the order N1, N3, N2, N5, N4. Each value goes through
                        ' sTronca(..., -2). A flag sub-line appears only under a non-zero value.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            ' INF treats a twelve-zero string as "nothing selected". It passes
                            ' Classe so StringaDellePrestazioniParziali can apply its class "1"
                            ' letter shift.
                            If Struttura(i).S1 <> "" AndAlso Struttura(i).S1 <> "000000000000" Then S += vbLf & Linea11 & StringaDellePrestazioniParziali(Struttura(i).S1, Struttura(i).Classe)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).S3 <> "" AndAlso Struttura(i).S3 <> "000000000000" Then S += vbLf & Linea33 & StringaDellePrestazioniParziali(Struttura(i).S3, Struttura(i).Classe)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).S2 <> "" AndAlso Struttura(i).S2 <> "000000000000" Then S += vbLf & Linea22 & StringaDellePrestazioniParziali(Struttura(i).S2, Struttura(i).Classe)
                        End If
                        If Struttura(i).N5 <> 0 Then S += vbLf & Linea5 & sTronca(Struttura(i).N5, -2)
                        If Struttura(i).N4 <> 0 Then
                            S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).S4 <> "" AndAlso Struttura(i).S4 <> "000000000000" Then S += vbLf & Linea44 & StringaDellePrestazioniParziali(Struttura(i).S4, Struttura(i).Classe)
                        End If
                        '----------------------------------------------------------------
                    Case "SIC"
                        ' Index 0 is an empty placeholder so NumeroFase can index the names
                        ' directly.
                        NomiFasi = {"", "1 - PRIME INDICAZIONI E PRESCRIZIONI", "2 - RESPONSABILE LAVORI FASE DI PROGETTO", "3 - RESPONSABILE LAVORI FASE DI ESECUZIONE", "4 - COORDINATORE PER LA PROGETTAZIONE", "5 - COORDINATORE PER L' ESECUZIONE"}
                        ' S1 is read as five flags, one per phase. For example, "01001" lists
                        ' phases 2 and 5.
                        If Struttura(i).S1 <> "00000" Then
                            S += vbLf & Linea11
                            For NumeroFase = 1 To 5
                                If Mid(Struttura(i).S1, NumeroFase, 1) = "1" Then
                                    S += vbLf + "   " & NomiFasi(NumeroFase)
                                    ' S3 holds a 10-character flag block per phase. Phase 2 reads
                                    ' characters 11-20, phase 5 reads 41-50. An all-zero block
                                    ' prints nothing.
                                    NewBuffer = Mid(Struttura(i).S3, (NumeroFase - 1) * 10 + 1, 10)
                                    If NewBuffer <> "0000000000" Then S += vbLf + Linea22 + EsplicitaLeFasi(NewBuffer)
                                    If NumeroFase = 4 Then
                                        ' Phase 4 also reads characters 1-3 of S5. Both "022" and
                                        ' "000" are treated as nothing to show.
                                        NewBuffer = Mid(Struttura(i).S5, 1, 3)
                                        If NewBuffer <> "022" AndAlso NewBuffer <> "000" Then S += vbLf & Linea33 & EsplicitaLeFasi(NewBuffer)
                                    End If
                                    If NumeroFase = 5 Then
                                        ' Phase 5 reads characters 4-6 of S5, skipped only when
                                        ' "000".
                                        NewBuffer = Mid(Struttura(i).S5, 4, 3)
                                        If NewBuffer <> "000" Then S += vbLf & Linea33 & EsplicitaLeFasi(NewBuffer)
                                    End If
                                End If
                            Next NumeroFase
                        End If
                        ' After the phases, SIC prints just the N1 and N4 values, with no flag
                        ' sub-lines.
                        If Struttura(i).N1 <> 0 Then S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                        If Struttura(i).N4 <> 0 Then S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                        '------------------------------------------------------------------------
                    Case "PDL"
                        ' PDL uses the default N1, N3, N2, N5, N4 order. Its "nothing selected"
                        ' marker is ten zeros, and no Classe is passed.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            If Struttura(i).S1 <> "" AndAlso Struttura(i).S1 <> "0000000000" Then S += vbLf & Linea11 & StringaDellePrestazioniParziali(Struttura(i).S1)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).S3 <> "" AndAlso Struttura(i).S3 <> "0000000000" Then S += vbLf & Linea33 & StringaDellePrestazioniParziali(Struttura(i).S3)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).S2 <> "" AndAlso Struttura(i).S2 <> "0000000000" Then S += vbLf & Linea22 & StringaDellePrestazioniParziali(Struttura(i).S2)
                        End If
                        If Struttura(i).N5 <> 0 Then S += vbLf & Linea5 & sTronca(Struttura(i).N5, -2)
                        If Struttura(i).N4 <> 0 Then
                            S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).S4 <> "" AndAlso Struttura(i).S4 <> "0000000000" Then S += vbLf & Linea44 & StringaDellePrestazioniParziali(Struttura(i).S4)
                        End If
                        '-----------------------------------------------------------------------------
                    Case "GEO"
                        ' GEO compares only S1 with ten zeros. S3, S2 and S4 are printed whenever
                        ' they are non-empty; an all-zero one yields its label with an empty
                        ' letter list.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            If Struttura(i).S1 <> "" AndAlso Struttura(i).S1 <> "0000000000" Then S += vbLf & Linea11 & StringaDellePrestazioniParziali(Struttura(i).S1)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).S3 <> "" Then S += vbLf & Linea33 & StringaDellePrestazioniParziali(Struttura(i).S3)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).S2 <> "" Then S += vbLf & Linea22 & StringaDellePrestazioniParziali(Struttura(i).S2)
                        End If
                        If Struttura(i).N5 <> 0 Then S += vbLf & Linea5 & sTronca(Struttura(i).N5, -2)
                        If Struttura(i).N4 <> 0 Then
                            S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).S4 <> "" Then S += vbLf & Linea44 & StringaDellePrestazioniParziali(Struttura(i).S4)
                        End If
                        '-----------------------------------------------------------------------------
                    Case "PES"
                        ' PES prints no flag strings. N4/N7 appear under N1, N5/N8 under N2 and
                        ' N6/N9 under N3, so here N5 is a sub-line rather than the Linea5 value.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            If Struttura(i).N4 <> 0 Then S += vbLf & Linea11 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).N7 <> 0 Then S += vbLf & Linea55 & sTronca(Struttura(i).N7, -2)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).N5 <> 0 Then S += vbLf & Linea22 & sTronca(Struttura(i).N5, -2)
                            If Struttura(i).N8 <> 0 Then S += vbLf & Linea66 & sTronca(Struttura(i).N8, -2)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).N6 <> 0 Then S += vbLf & Linea33 & sTronca(Struttura(i).N6, -2)
                            If Struttura(i).N9 <> 0 Then S += vbLf & Linea77 & sTronca(Struttura(i).N9, -2)
                        End If
                        '-----------------------------------------------------------------------------
                    Case "ESL"
                        ' For ESL, StringaDellePrestazioniParziali returns the string unchanged,
                        ' so these sub-lines show the stored text. S1/S2 belong to N1, S5/S6 to
                        ' N3, S3/S4 to N2, and S7/S8 to N4.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            If Struttura(i).S1 <> "" Then S += vbLf & Linea11 & StringaDellePrestazioniParziali(Struttura(i).S1)
                            ' S2 is skipped when empty or when it is ten or twelve zeros; the
                            ' other ESL strings are only tested for empty.
                            If Struttura(i).S2 <> "" AndAlso Struttura(i).S2 <> "0000000000" AndAlso Struttura(i).S2 <> "000000000000" Then S += vbLf & Linea55 & StringaDellePrestazioniParziali(Struttura(i).S2)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).S5 <> "" Then S += vbLf & Linea33 & StringaDellePrestazioniParziali(Struttura(i).S5)
                            If Struttura(i).S6 <> "" Then S += vbLf & Linea77 & StringaDellePrestazioniParziali(Struttura(i).S6)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).S3 <> "" Then S += vbLf & Linea22 & StringaDellePrestazioniParziali(Struttura(i).S3)
                            If Struttura(i).S4 <> "" Then S += vbLf & Linea66 & StringaDellePrestazioniParziali(Struttura(i).S4)
                        End If
                        If Struttura(i).N5 <> 0 Then S += vbLf & Linea5 & sTronca(Struttura(i).N5, -2)
                        If Struttura(i).N4 <> 0 Then
                            S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).S7 <> "" Then S += vbLf & Linea44 & StringaDellePrestazioniParziali(Struttura(i).S7)
                            If (gsParcella = "ESL") AndAlso (Struttura(i).S8 <> "") Then
                                S += vbLf & Linea88 & StringaDellePrestazioniParziali(Struttura(i).S8)
                                ' The N7 line is added only when S8 contains "l4". For example, N7
                                ' = 3 with S8 = "l4" adds "Numero Addetti : 3".
                                If (Struttura(i).N7 <> 0) AndAlso (Struttura(i).S8 <> "") AndAlso (Struttura(i).S8.IndexOf("l4") <> -1) Then S += vbLf & ("   Numero Addetti : " & (Struttura(i).N7).ToString)
                            End If
                        End If
                        '-----------------------------------------------------------------------------
                    Case Else
                        ' Same layout as ESL without the S8 line. For modes
                        ' StringaDellePrestazioniParziali does not handle (such as AGP or INC), it
                        ' returns "", so a non-empty flag field prints its label with no letters.
                        If Struttura(i).N1 <> 0 Then
                            S += vbLf & Linea1 & sTronca(Struttura(i).N1, -2)
                            If Struttura(i).S1 <> "" Then S += vbLf & Linea11 & StringaDellePrestazioniParziali(Struttura(i).S1)
                            If Struttura(i).S2 <> "" AndAlso Struttura(i).S2 <> "0000000000" AndAlso Struttura(i).S2 <> "000000000000" Then S += vbLf & Linea55 & StringaDellePrestazioniParziali(Struttura(i).S2)
                        End If
                        If Struttura(i).N3 <> 0 Then
                            S += vbLf & Linea3 & sTronca(Struttura(i).N3, -2)
                            If Struttura(i).S5 <> "" Then S += vbLf & Linea33 & StringaDellePrestazioniParziali(Struttura(i).S5)
                            If Struttura(i).S6 <> "" Then S += vbLf & Linea77 & StringaDellePrestazioniParziali(Struttura(i).S6)
                        End If
                        If Struttura(i).N2 <> 0 Then
                            S += vbLf & Linea2 & sTronca(Struttura(i).N2, -2)
                            If Struttura(i).S3 <> "" Then S += vbLf & Linea22 & StringaDellePrestazioniParziali(Struttura(i).S3)
                            If Struttura(i).S4 <> "" Then S += vbLf & Linea66 & StringaDellePrestazioniParziali(Struttura(i).S4)
                        End If
                        If Struttura(i).N5 <> 0 Then S += vbLf & Linea5 & sTronca(Struttura(i).N5, -2)
                        If Struttura(i).N4 <> 0 Then
                            S += vbLf & Linea4 & sTronca(Struttura(i).N4, -2)
                            If Struttura(i).S7 <> "" Then S += vbLf & Linea44 & StringaDellePrestazioniParziali(Struttura(i).S7)
                        End If
                        '-----------------------------------------------------------------------------
                End Select
            End If
            ' This runs for every lot, including those skipped by the value test above. S9 codes
            ' "1" to "4" add a work-type line; any other S9 adds nothing.
            If Struttura(i).B1 = True Then
                If Struttura(i).B1 = True Then S += vbLf & "   Contabilità          : SI" Else S += vbLf & "   Contabilità          : NO"
                Select Case Struttura(i).S9
                    Case Is = "1"
                        S += vbLf & "   Tipo di Lavori       : Lavori normali"
                    Case Is = "2"
                        S += vbLf & "   Tipo di Lavori       : Riparazioni"
                    Case Is = "3"
                        S += vbLf & "   Tipo di Lavori       : Aggiunte"
                    Case Is = "4"
                        S += vbLf & "   Tipo di Lavori       : Manutenzioni"
                End Select
            End If
        Next
        ' Returns "" when no lot passes the value test and none has B1 set.
        Return S
    End Function
    ''' <summary>
    ''' Turns a '0'/'1' flag string into letters joined by "+", following the mode in gsParcella. An
    ''' empty input gives "".
    ''' </summary>
    Public Function StringaDellePrestazioniParziali(ByVal StringaEsistenza As String, Optional ByVal Classe As String = "") As String
        Dim i As Integer
        Dim Stringa As String
        Stringa = ""
        If StringaEsistenza = "" Then Return Stringa
        Select Case gsParcella
            Case Is = "INF"
                ' Zero-based position i maps to Chr(97 + i), so position 0 is "a" and position 9
                ' is "j".
                For i = 0 To StringaEsistenza.Length - 1
                    If StringaEsistenza.Chars(i) = "1" Then
                        If Stringa = "" Then
                            Stringa = Chr(i + 97)
                        Else
                            Stringa = Stringa + "+" + Chr(i + 97)
                        End If
                    End If
                Next i
                ' The order matters. "l" becomes "n" before "j" becomes "l", so the new "l" is not
                ' turned into "n". For example, flags at positions 0, 9 and 10 give "a+j+k", then
                ' "a+j+m", then "a+l+m".
                Stringa = Stringa.Replace("l", "n")
                Stringa = Stringa.Replace("k", "m")
                Stringa = Stringa.Replace("j", "l")
                ' Class "1" shifts h, i, l and m down one more letter, each replace running before
                ' its source letter is produced. "a+l+m" from above becomes "a+i+l".
                If (Classe = "1") Then
                    Stringa = Stringa.Replace("h", "g")
                    Stringa = Stringa.Replace("i", "h")
                    Stringa = Stringa.Replace("l", "i")
                    Stringa = Stringa.Replace("m", "l")
                End If
                Return Stringa
            Case Is = "ESL"
                ' ESL returns the stored string as is, with no letter mapping.
                Return StringaEsistenza
            Case Is = "GEO"
                For i = 0 To StringaEsistenza.Length - 1
                    If StringaEsistenza.Chars(i) = "1" Then
                        If Stringa = "" Then
                            Stringa = Chr(i + 97)
                        Else
                            Stringa = Stringa + "+" + Chr(i + 97)
                        End If
                    End If
                Next i
                Return Stringa
            Case Is = "PDL"
                For i = 0 To StringaEsistenza.Length - 1
                    If StringaEsistenza.Chars(i) = "1" Then
                        If Stringa = "" Then
                            Stringa = Chr(i + 97)
                        Else
                            Stringa = Stringa + "+" + Chr(i + 97)
                        End If
                    End If
                Next i
                ' PDL keeps letters a..i and remaps only "j" to "l". For example, "1000000001"
                ' gives "a+l".
                Stringa = Stringa.Replace("j", "l")
                Return Stringa
            ' Every other mode returns the empty string.
            Case Else
                Return Stringa
        End Select
    End Function
    ''' <summary>
    ''' Same idea as the INF/GEO mapping, but 1-based and without mode-specific remapping. Used for
    ''' the SIC phase blocks.
    ''' </summary>
    Private Function EsplicitaLeFasi(ByVal Stringa As String) As String
        ' In VB, comparing a String to Nothing with "=" is also true for "", so both null and
        ' empty input return Nothing.
        If Stringa = Nothing Then Return Nothing
        Dim i As Integer
        EsplicitaLeFasi = ""
        Stringa = Trim(Stringa)
        ' Position i (from 1) maps to Chr(96 + i), so position 1 is "a". Each hit is added with a
        ' leading "+".
        For i = 1 To Stringa.Length
            If Mid(Stringa, i, 1) = "1" Then EsplicitaLeFasi += "+" & Chr(i + 96)
        Next i
        If EsplicitaLeFasi.Length = 0 Then Return EsplicitaLeFasi
        ' Drops the leading "+". For example, "0101000000" builds "+b+d" and returns "b+d".
        EsplicitaLeFasi = Mid(EsplicitaLeFasi, 2, EsplicitaLeFasi.Length - 1)
        Return EsplicitaLeFasi
    End Function
    ''' <summary>
    ''' Sorts lots 1..Numero in place by Classe, then sorts each run of equal Classe by Tariffa.
    ''' Slot 0 is left where it is.
    ''' </summary>
    Public Sub OrdinaLotti(ByVal Numero As Integer, ByRef Struttura() As DatiLotto)
        Dim i, Classe, Tipo, Tipo2, InizioDaOrdinare, FineDaOrdinare As Integer
        ' Sized Numero+1 so the 1-based lot indices can be used directly. Index 0 of each helper
        ' array stays unused.
        Dim VettoreClassi(Numero) As String
        Dim VettoreTariffe(Numero) As String
        Dim Quanti(Numero) As Integer

        For i = 1 To Numero
            VettoreClassi(i) = Struttura(i).Classe
        Next i
        ' Array.Sort(keys, items, index, length) reorders positions 1..Numero of both arrays by
        ' class string. The lots move along with their keys.
        Array.Sort(VettoreClassi, Struttura, 1, Numero)
        Classe = 0
        ' Counts runs of equal Classe by comparing each lot with the one before it, with slot 0 as
        ' the predecessor of lot 1. Run numbering starts at 1 only when Struttura(0).Classe
        ' differs from lot 1's class; otherwise the first run is tallied in Quanti(0), which the
        ' tariff pass never visits.
        For i = 1 To Numero
            If Struttura(i).Classe <> Struttura(i - 1).Classe Then
                Classe = Classe + 1
            End If
            Quanti(Classe) = Quanti(Classe) + 1
        Next i
        ' Tipo2 holds the number of runs found, which bounds the tariff pass.
        Tipo2 = Classe
        For Tipo = 1 To Tipo2
            ' A run of one lot needs no tariff sort.
            If Quanti(Tipo) > 1 Then
                ' For example, with sorted classes A,A,B,C,C,C the counts are 2,1,3. Run 3 spans
                ' positions 2+1+1 = 4 through 2+1+3 = 6.
                InizioDaOrdinare = Inizio(Quanti, Tipo)
                FineDaOrdinare = Fine(Quanti, Tipo)
                For i = InizioDaOrdinare To FineDaOrdinare
                    VettoreTariffe(i) = Struttura(i).Tariffa
                Next i
                ' Sorts Quanti(Tipo) lots starting at InizioDaOrdinare by tariff string. Only that
                ' slice of VettoreTariffe was filled, so only that slice is ordered.
                Array.Sort(VettoreTariffe, Struttura, InizioDaOrdinare, Quanti(Tipo))
            End If
        Next Tipo
    End Sub
    ''' <summary>
    ''' First 1-based index of run Posto: one more than the total size of runs 1..Posto-1.
    ''' </summary>
    Private Function Inizio(ByVal Vettore() As Integer, ByVal Posto As Integer) As Integer
        Dim i As Integer
        Inizio = 0
        For i = 1 To Posto - 1
            Inizio += Vettore(i)
        Next
        Inizio += 1
    End Function
    ''' <summary>
    ''' Last index of run Posto: the total size of runs 1..Posto. This equals Inizio +
    ''' Vettore(Posto) - 1.
    ''' </summary>
    Private Function Fine(ByVal Vettore() As Integer, ByVal Posto As Integer) As Integer
        Dim i As Integer
        Fine = 0
        For i = 1 To Posto - 1
            Fine += Vettore(i)
        Next
        Fine += Vettore(Posto)
    End Function
    ''' <summary>
    ''' Removes the element at index by shifting the later ones left and clearing the last slot; the
    ''' array keeps its length. For example, with upper bound 4 and index 1, elements 2..4 move to
    ''' 1..3 and slot 4 is cleared. With index equal to the upper bound, nothing is copied and only
    ''' the last slot is cleared.
    ''' </summary>
    Public Sub ArrayDeleteElement(ByVal arr As Array, ByVal index As Integer)
        Array.Copy(arr, index + 1, arr, index, arr.GetUpperBound(0) - index)
        Array.Clear(arr, arr.GetUpperBound(0), 1)
    End Sub
    ''' <summary>
    ''' Counts the positions 1..NumeroLotti whose Classe differs from the previous element, with
    ''' slot 0 as the first comparison. This equals the number of distinct classes only when equal
    ''' classes are adjacent, as OrdinaLotti leaves them.
    ''' </summary>
    Public Function ContaLeClassi(ByVal NumeroLotti As Integer, ByVal Vettore() As DatiLotto) As Integer
        Dim jj As Integer
        ContaLeClassi = 0
        For jj = 1 To NumeroLotti
            If Vettore(jj).Classe <> Vettore(jj - 1).Classe Then ContaLeClassi += 1
        Next jj
    End Function
    ''' <summary>
    ''' Same adjacent-change count as ContaLeClassi, but it first sets slot 0 to a fixed value so
    ''' lot 1 counts as new unless its Classe equals that value.
    ''' </summary>
    Public Function ContaLeCategorie(ByVal NumeroLotti As Integer, ByVal Vettore() As DatiLotto) As Integer
        Dim jj As Integer
        ContaLeCategorie = 0
        ' Arrays are reference types, so this writes into the caller's slot 0 even though Vettore
        ' is passed ByVal.
        Vettore(0).Classe = "l/1"
        For jj = 1 To NumeroLotti
            If Vettore(jj).Classe <> Vettore(jj - 1).Classe Then ContaLeCategorie += 1
        Next jj
    End Function
End Module
