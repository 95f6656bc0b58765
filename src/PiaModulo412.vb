' Collects, saves and prices the data for a fee statement for a heating-system service, in one of
' two kinds: a full thermal report or a plain generator replacement. L412_DATI fills the
' module-level fields with defaults for a new statement, or reads them back through
' LeggeDatiParcella. It then shows them in a dialog and writes the edited values out after the
' header block. L412_ONORARIO rereads those fields and prints an RTF specification and an itemised
' fee: base fee, surcharges, expenses, revaluation from June 1996, a discretionary amount and
' urgency. The file is positional, so the order of the twelve fields written and read must stay
' the same.
Option Explicit On
Imports System.Math

Module PiaModulo412

#Region " Definizioni "
    ''' <summary>
    ''' L412_DATI always sets this to "412" before the header is written.
    ''' </summary>
    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' Header text blocks, one string per line; a new statement starts each with a single empty
    ''' element.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String
    ''' <summary>
    ''' 1 selects the full report, priced on volume, rooms and plants; 2 selects generator
    ''' replacement, priced on Focolare (watts at the firing point).
    ''' </summary>
    Dim TipoDiPrestazione As Byte
    Dim Focolare As Double
    Dim Volume As Double
    Dim nLocali As Short
    Dim nImpianti As Short
    ''' <summary>
    ''' Values above 1 add (Difficolta - 1) * 100 to the base fee with code 102, and only for type
    ''' 1; 1 adds nothing.
    ''' </summary>
    Dim Difficolta As Double
    Dim mSpese As Double
    ''' <summary>
    ''' mSpese, mIncaricoParziale and mStratografico are passed to ScriveONORARIO with the same 102
    ''' code as the difficulty increment; a value of 0 skips that item.
    ''' </summary>
    Dim mIncaricoParziale As Double
    Dim mStratografico As Double
    ''' <summary>
    ''' A fixed amount added after revaluation, so it is not revalued.
    ''' </summary>
    Dim Discrezione As Double
    ''' <summary>
    ''' AnnoF and MeseF give the month the June 1996 amounts are revalued to.
    ''' </summary>
    Dim AnnoF As Integer
    Dim MeseF As Integer
#End Region

#Region " Parcella "
    ''' <summary>
    ''' Reads the header via LeggeDatiIntestazione, which also supplies the file number, then the
    ''' twelve fields, then the complementary data. The file is closed on every exit path, and read
    ''' errors are reported with code 3.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        Dim giFileInput As Integer
        Try
            If LeggeDatiIntestazione(giFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                FileClose(giFileInput)
                Return False
            End If
            ' This order must match the WriteLine in L412_DATI exactly, or every later field is
            ' read into the wrong variable.
            Input(giFileInput, TipoDiPrestazione)
            Input(giFileInput, Focolare)
            Input(giFileInput, Volume)
            Input(giFileInput, nLocali)
            Input(giFileInput, nImpianti)
            Input(giFileInput, Difficolta)
            Input(giFileInput, mSpese)
            Input(giFileInput, mIncaricoParziale)
            Input(giFileInput, mStratografico)
            Input(giFileInput, Discrezione)
            Input(giFileInput, AnnoF)
            Input(giFileInput, MeseF)
            ' Complementary data follows the twelve fields, so it can only be read after them.
            If LeggeDatiComplementari(giFileInput) = False Then
                FileClose(giFileInput)
                Return False
            End If
            FileClose(giFileInput)
            Return True
        Catch myEx As Exception
            FileClose(giFileInput)
            ErroreIO(3, gsFileDatiParcella, myEx.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets Interrotto to True on cancel or any failure; FileTemporaneo is set only when the data
    ''' has been written.
    ''' </summary>
    Public Sub L412_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        TipologiaPrestazione = "412"
        If gNuovaParcella Then
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""
            ' Defaults are type 2, one room, one plant and difficulty 1, which adds no increment.
            TipoDiPrestazione = 2 : Focolare = 0 : Volume = 0 : nLocali = 1 : nImpianti = 1 : Difficolta = 1
            mSpese = 0 : mIncaricoParziale = 0 : mStratografico = 0 : Discrezione = 0
            ' A real month is needed because New Date below would throw on year or month 0.
            MeseF = 1 : AnnoF = 2003
            ' Global reduction, advance, difficulty and urgency settings are reset only for a new
            ' statement.
            gctPercentualeRiduzione = 0 : gctAccontiRicevuti = 0
            gctTipoDiRiduzione = "" : gctApplicazioneRiduzione = 1
            gctDifficoltà = 0 : gctUrgenza = 0
        Else
            ' Because this is a single-line If, Exit Sub runs only when the read fails.
            If LeggeDatiParcella() = False Then Interrotto = True : Exit Sub
        End If

        If InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then Interrotto = True : Exit Sub

        With New PIA_5_P_412
            If TipoDiPrestazione = 1 Then
                .Opzione1.Checked = True
            Else
                .Opzione2.Checked = True
            End If
            .Focolare.Valore = Focolare
            .Volume.Valore = Volume
            .Locali.Valore = nLocali
            .Impianti.Valore = nImpianti
            .Difficolta.Valore = Difficolta
            .mSpese.Valore = mSpese
            .mIncaricoParziale.Valore = mIncaricoParziale
            .mStratografico.Valore = mStratografico
            .mRilievi.Valore = Discrezione
            ' The picker always shows the 1st of the month; only year and month are kept back.
            .DateTimePicker1.Value = New Date(AnnoF, MeseF, 1)
            .ShowDialog()
            ' Abbandona means the dialog was cancelled: the form is disposed and nothing is
            ' written.
            If .Abbandona = True Then .Dispose() : Interrotto = True : Exit Sub
            If .Opzione1.Checked = True Then TipoDiPrestazione = 1 Else TipoDiPrestazione = 2
            Focolare = .Focolare.Valore
            Volume = .Volume.Valore
            ' Room and plant counts are Short fields, so they are taken through ValoreShort.
            nLocali = .Locali.ValoreShort
            nImpianti = .Impianti.ValoreShort
            Difficolta = .Difficolta.Valore
            mSpese = .mSpese.Valore
            mIncaricoParziale = .mIncaricoParziale.Valore
            mStratografico = .mStratografico.Valore
            Discrezione = .mRilievi.Valore
            AnnoF = .DateTimePicker1.Value.Year
            MeseF = .DateTimePicker1.Value.Month
            .Dispose()
        End With

        Dim gofFileOutput As Integer
        Try
            ' ScriveDatiIntestazione opens the output, returns its number and writes the header
            ' that LeggeDatiIntestazione later reads.
            If ScriveDatiIntestazione(gofFileOutput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(gofFileOutput)
                Interrotto = True : Exit Sub
            End If
            ' Same order as the Input calls in LeggeDatiParcella.
            WriteLine(gofFileOutput, TipoDiPrestazione, Focolare, Volume, nLocali, nImpianti, Difficolta, mSpese, _
                mIncaricoParziale, mStratografico, Discrezione, AnnoF, MeseF)
            FileClose(gofFileOutput)
        Catch myEx As Exception
            ChiudiFileDopoErrore(gofFileOutput)
            ErroreIO(6, "", myEx.Message)
            Interrotto = True : Exit Sub
        End Try
        FileTemporaneo = gsCartellaPia & "$tempPIA"
    End Sub

#End Region

#Region " Calcolo Onorario "
    ''' <summary>
    ''' Returns the fee in OnorarioParcella and the expenses in CompensiAccessoriParcella;
    ''' CalcoloEseguito becomes False on any failure. When mSpese is 0, CompensiAccessoriParcella is
    ''' not assigned and keeps the value passed in, 0 by default.
    ''' </summary>
    Public Sub L412_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, _
            Optional ByRef CalcoloEseguito As Boolean = True)

        Dim Inc As Double
        Dim ImportoPerSpese As Double
        Dim MaggiorazioneStratigrafica As Double
        Dim Curr1 As Double
        Dim CU1 As Double
        Dim CU2 As Double
        Dim Descrizione1 As String
        Try
            If LeggeDatiParcella() = False Then CalcoloEseguito = False : Exit Sub
            ' With gbMultiPrestazione set, the header here and the conclusion at the end are both
            ' skipped.
            If gbMultiPrestazione = False Then
                If StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False) = False Then CalcoloEseguito = False : Exit Sub
            End If

            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)
            Dim PerAltriImpianti As Boolean
            ' True whenever the room and plant counts do not sum to 0; in that case a subtotal
            ' line is printed under the type 1 items.
            If nLocali + nImpianti <> 0 Then PerAltriImpianti = True
            Stampa_RigheVuote(giFileOutput, 1)
            Select Case TipoDiPrestazione
                Case 1
                    Stampa_Paragrafo(giFileOutput, 5, "Prestazione con relazione termotecnica completa.", True)
                    Scrivi_StringaeNumero(giFileOutput, 5, "Volume Opere      mc. ", Volume, -2, 50, 40)
                    If nLocali <> 0 Then _
                        Scrivi_StringaeNumero(giFileOutput, 5, "Numero Locali      n° ", nLocali, 0, 50, 40)
                    If nImpianti <> 0 Then _
                        Scrivi_StringaeNumero(giFileOutput, 5, "Numero Impianti    n° ", nImpianti, 0, 50, 40)
                Case 2
                    Stampa_Paragrafo(giFileOutput, 5, "Prestazione di mera sostituzione del generatore.", True)
                    Scrivi_StringaeNumero(giFileOutput, 5, "Potenzialità al focolare watt ", Focolare, -2, 50, 40)
            End Select

            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI", 0, True, True, 20, 20)

            Varia_Font(giFileOutput, "\cf1\f1\fs16 ")
            PrintLine(giFileOutput, "\li50\ri250\ql")
            Stampa_StringaCentrata(giFileOutput, "Gli onorari sono calcolati secondo la Circolare al riguardo emanata dall'Ordine Ingegneri di Milano nel 1996.", _
                        0, False, False, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            Varia_Font(giFileOutput, "\cf0\f0\fs20 ")
            PrintLine(giFileOutput, "\pard")

            Dim Imp As Double
            Dim nVoci As Integer
            Imp = 0 : nVoci += 1

            Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# - ") & "ONORARIO BASE" & _
                " riferito a" & " GIUGNO 1996", True)
            Select Case TipoDiPrestazione
                Case 1
                    Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato al volume :")
                    ' Up to 300 m³ the fee is the flat 77.47. Up to 30000 m³ the unit rate falls
                    ' quadratically from 0.258744 to 0.086248; at 15150 m³ the fraction is 0.5,
                    ' its square 0.25, so the rate is 0.129372. Above 30000 m³ the rate stays at
                    ' 0.086248.
                    Select Case Volume
                        Case Is <= 300
                            Imp = ScriveONORARIO(7, "", 77.47, -2, 0, 0, 0, 0, 0)
                        Case Is <= 30000
                            Imp = ScriveONORARIO(7, "", 0.086248 + 0.172496 * Pow((30000 - Volume) / 29700, 2), -6, Volume, -2, 0, 0, 0)
                        Case Else
                            Imp = ScriveONORARIO(7, "", 0.086248, -6, Volume, -2, 0, 0, 0)
                    End Select
                    If nLocali <> 0 Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato al numero dei locali :")
                        ' The rate per room shrinks with the count: for 10 rooms, 10^0.15 ≈
                        ' 1.4125, giving about 18.28.
                        Imp = Imp + ScriveONORARIO(7, "", 25.82 / Pow(nLocali, 0.15), -6, nLocali, 0, 0, 0, 0)
                    End If
                    If nImpianti <> 0 Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato al numero degli impianti :")
                        Imp = Imp + ScriveONORARIO(7, "", 51.65 / Pow(nImpianti, 0.15), -6, nImpianti, 0, 0, 0, 0)
                    End If
                    If PerAltriImpianti = True Then
                        TracciaLinea()
                        ' The subtotal is printed with the extra flag only when it exceeds the
                        ' minimum.
                        If Imp <= 774.69 Then
                            ScriveONORARIO(-1, "Sommano : ", Imp, -2)
                        Else
                            ScriveONORARIO(-1, "Sommano : ", Imp, -2, , , , , , , , , True)
                        End If
                    End If
                    ' Any type 1 base of at most 774.69 is replaced by that minimum, so a type 1
                    ' Imp is never below it.
                    If Imp <= 774.69 Then
                        PrintLine(giFileOutput, "\li460\ri2400\ql")
                        Stampa_Paragrafo(giFileOutput, 0, "L'onorario calcolato è inferiore a quello minimo di € 774,69 ed è posto, quindi, pari a quello minimo.")
                        PrintLine(giFileOutput, "\pard\li0\ri0\ql")
                        Imp = ScriveONORARIO(5, "Onorario Base : ", 774.69, -2, 0, 0, 0, 0, 0, 0, , , True)
                    End If
                Case 2
                    Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato alle potenzialità del generatore :")
                    ' Below 116300 W the fee is 413.16, below 581400 W it is 877.98, and below
                    ' 1162800 W it is 1291.14. Above that, 1291.14 is passed with 100 plus 15 for
                    ' each 581400 W beyond 1162800; at 2325600 W that figure is 130.
                    Select Case Focolare
                        Case Is < 116300
                            Imp = ScriveONORARIO(7, "", 413.16, -2, 0, 0, 0, 0, 0)
                        Case Is < 581400
                            Imp = ScriveONORARIO(7, "", 877.98, -2, 0, 0, 0, 0, 0)
                        Case Is < 1162800
                            Imp = ScriveONORARIO(7, "", 1291.14, -2, 0, 0, 0, 0, 0)
                        Case Else
                            Dim n_unita_di_500MILA As Double = (Focolare - 1162800) / 581400
                            Imp = ScriveONORARIO(7, "", 1291.14, -2, n_unita_di_500MILA * 15 + 100, 102, 0, 0, 0)
                    End Select
            End Select
            ' Imp stays 0 when TipoDiPrestazione is neither 1 nor 2; the RTF is closed and the
            ' calculation is flagged as not done.
            If Imp = 0 Then
                Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False : Exit Sub
            End If
            Dim MaggiorazioneDifficoltà As Double
            If TipoDiPrestazione = 1 Then
                If Difficolta > 1 Then
                    nVoci = nVoci + 1
                    Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# - ") & "INCREMENTO PER DIFFICOLTÀ", True)
                    ' For example, Difficolta 1.2 passes 20 with code 102 on Imp.
                    MaggiorazioneDifficoltà = ScriveONORARIO(5, "", Imp, -2, (Difficolta - 1) * 100, 102)
                    TracciaLinea()
                    ScriveONORARIO(45, "Sommano : ", Imp + MaggiorazioneDifficoltà, -2)
                Else
                    MaggiorazioneDifficoltà = 0
                End If
            Else
                MaggiorazioneDifficoltà = 0
            End If

            OnorarioParcella = Imp + MaggiorazioneDifficoltà

            If mIncaricoParziale <> 0 Then
                nVoci = nVoci + 1
                Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# - ") & "MAGGIORAZIONE PER INCARICO SENZA PROGETTAZIONE DEGLI IMPIANTI", True)
                ' Applied to the base fee plus the difficulty increment.
                Inc = ScriveONORARIO(5, "", OnorarioParcella, -2, mIncaricoParziale, 102)
                ScriveONORARIO(-1, "Sommano : ", OnorarioParcella + Inc, -2)
            Else
                Inc = 0
            End If
            OnorarioParcella = OnorarioParcella + Inc
            ' The expenses base leaves out the partial-assignment surcharge only when there is one
            ' and gccIncaricoParzialeConCA is "NO".
            If Inc <> 0 AndAlso gccIncaricoParzialeConCA = "NO" Then ImportoPerSpese = Imp + MaggiorazioneDifficoltà Else ImportoPerSpese = Imp + MaggiorazioneDifficoltà + Inc

            If mSpese <> 0 Then
                nVoci = nVoci + 1
                Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# -") & " SPESE ED ONERI CONGLOBATI", True)
                CompensiAccessoriParcella = ScriveONORARIO(5, "", ImportoPerSpese, -2, mSpese, 102)
                ScriveONORARIO(-1, "Sommano : ", OnorarioParcella + CompensiAccessoriParcella, -2)
            End If

            If TipoDiPrestazione = 1 AndAlso mStratografico <> 0 Then
                nVoci = nVoci + 1
                Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# - ") & "MAGGIORAZIONE PER STUDIO SOLUZIONI STRATOGRAFICHE", True)
                ' Type 1 only; computed on fee plus expenses, but added to the fee alone.
                MaggiorazioneStratigrafica = ScriveONORARIO(5, "", OnorarioParcella + CompensiAccessoriParcella, -2, mStratografico, 102)
            Else
                MaggiorazioneStratigrafica = 0
            End If
            OnorarioParcella = OnorarioParcella + MaggiorazioneStratigrafica

            TracciaLinea()
            ' Both amounts are still at their June 1996 value here.
            ScriveONORARIO(-1, "\b Totale compenso riferito a Giugno/1996 : \b0 ", OnorarioParcella + CompensiAccessoriParcella, -2, , , , , , , , , True)


            ' Revalues fee plus expenses from June 1996 to AnnoF/MeseF. The increase goes to
            ' OnorarioParcella, so CompensiAccessoriParcella keeps its 1996 figure.
            Curr1 = Rivalutazione(nVoci, 1996, 6, AnnoF, MeseF, OnorarioParcella + CompensiAccessoriParcella)

            OnorarioParcella = OnorarioParcella + Curr1

            If Discrezione <> 0 Then
                nVoci = nVoci + 1
                Descrizione1 = Format(nVoci, "# - ") & "COMPENSO A DISCREZIONE PER RILIEVO STATO DI FATTO"
                Stampa_RigheVuote(giFileOutput, 1)
                ' CU1 only gathers the printed value; the fee grows by Discrezione directly.
                CU1 = CU1 + ScriveONORARIO(1, "\b " & Descrizione1 & "\b0 ", Discrezione, -2, 0, 0, 0, 0, 0, 0, , , True)
                OnorarioParcella = OnorarioParcella + Discrezione
            End If

            '--- Urgente ----
            CU2 = OnorarioPerSpecialeUrgenza(nVoci, OnorarioParcella + CompensiAccessoriParcella, True, False, True)
            ' The urgency amount is computed on fee plus expenses and added to the fee.
            OnorarioParcella = OnorarioParcella + CU2
            If gbMultiPrestazione = False Then
                ' A failed conclusion is reported as calculation error 4.
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella) = False Then
                    ErroreCALCOLO(4)
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
        Catch myEx As Exception
            ' Any exception during reading or printing is reported as calculation error 2.
            ErroreCALCOLO(2)
            CalcoloEseguito = False : Exit Sub
        End Try

    End Sub

#End Region


End Module
