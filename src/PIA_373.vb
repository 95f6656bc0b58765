Option Explicit On
Imports System.Math

''' <summary>
''' Every field below is module-wide and shared by L373_DATI and L373_ONORARIO. Each of those
''' refills the fields from the saved data or from the dialog before it uses them.
''' </summary>
Module PIA_373

    ''' <summary>
    ''' Set to "373" by L373_DATI and passed to both the header reader and the header writer.
    ''' </summary>
    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' For a new fee these four arrays are redimensioned to a single empty element, so they are
    ''' never Nothing when passed to the header routines.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String
    Dim Volume As Double            'metri cubi delle opere non ripetute
    Dim VolumeRipetute As Double    'metri cubi dell'opera da ripetere
    Dim Volte As Short              'numero di ripetizioni (opere uguali)
    Dim Percentuale As Double       'riduzione dell'onorario delle ripetizioni [20%-50%]
    ''' <summary>
    ''' AnnoF and MeseF hold only the month and year of the assignment. The day is always 1 wherever
    ''' a Date is built from them.
    ''' </summary>
    Dim AnnoF As Integer
    Dim MeseF As Integer

    ' Tariffa: nessuna cifra della Legge 373/76 è nota alla procedura, per cui valgono quelle della regola più vicina che contiene, la Circolare Ordine Ingegneri di Milano 1996 per la Legge 10/91 di L412_ONORARIO (onorario a volume riferito a Giugno 1996 e minimo di € 774,69).
    Const AnnoTariffa As Integer = 1996
    Const MeseTariffa As Integer = 6
    ''' <summary>
    ''' L373_ONORARIO prints this amount as literal text, "€ 774,69", so the constant and that
    ''' message must change together.
    ''' </summary>
    Const OnorarioMinimo As Double = 774.69

    ''' <summary>
    ''' giFileInput goes to LeggeDatiIntestazione and is closed on every exit path, whether the read
    ''' succeeds, fails or throws. A False result means the caller must stop.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        Dim giFileInput As Integer
        Try
            If LeggeDatiIntestazione(giFileInput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                FileClose(giFileInput)
                Return False
            End If
            ' Stesso ordine della WriteLine in L373_DATI.
            Input(giFileInput, Volume)
            Input(giFileInput, VolumeRipetute)
            Input(giFileInput, Volte)
            Input(giFileInput, Percentuale)
            Input(giFileInput, AnnoF)
            Input(giFileInput, MeseF)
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
    ''' Interrotto is only ever set to True here and never cleared. FileTemporaneo is assigned only
    ''' when the whole write succeeds.
    ''' </summary>
    Public Sub L373_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        TipologiaPrestazione = "373"
        If gNuovaParcella Then
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""
            Volume = 0 : VolumeRipetute = 0 : Volte = 0 : Percentuale = 0
            ' New fees start at January 2003. That date comes after June 1996, so L373_ONORARIO
            ' will apply the ISTAT revaluation.
            MeseF = 1 : AnnoF = 2003
            gctPercentualeRiduzione = 0 : gctAccontiRicevuti = 0
            gctTipoDiRiduzione = "" : gctApplicazioneRiduzione = 1
            gctDifficoltà = 0 : gctUrgenza = 0
        Else
            ' Editing an existing fee reloads every field from the saved data, including the
            ' global reduction values read by LeggeDatiComplementari.
            If LeggeDatiParcella() = False Then Interrotto = True : Exit Sub
        End If

        If InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then Interrotto = True : Exit Sub

        With New PIA_5_P_373
            .cdVolume.Valore = Volume
            .cdVolumeRipetute.Valore = VolumeRipetute
            .ciVolte.Valore = Volte
            .cdPercentuale.Valore = Percentuale
            ' New Date throws if MeseF is outside 1 to 12, so data read back from a file must hold
            ' a valid month.
            .DateTimePicker1.Value = New Date(AnnoF, MeseF, 1)
            .ShowDialog()
            ' On Abandon the fields keep the values loaded before the dialog, and nothing is
            ' written.
            If .Abbandona = True Then .Dispose() : Interrotto = True : Exit Sub
            Volume = .cdVolume.Valore
            VolumeRipetute = .cdVolumeRipetute.Valore
            ' ValoreShort is used because Volte is declared Short. Assigning the Double Valore
            ' would need a narrowing conversion.
            Volte = .ciVolte.ValoreShort
            Percentuale = .cdPercentuale.Valore
            AnnoF = .DateTimePicker1.Value.Year
            MeseF = .DateTimePicker1.Value.Month
            .Dispose()
        End With

        Dim gofFileOutput As Integer
        Try
            If ScriveDatiIntestazione(gofFileOutput, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(gofFileOutput)
                Interrotto = True : Exit Sub
            End If
            ' L'ordine deve restare quello di LeggeDatiParcella.
            WriteLine(gofFileOutput, Volume, VolumeRipetute, Volte, Percentuale, AnnoF, MeseF)
            FileClose(gofFileOutput)
        Catch myEx As Exception
            ChiudiFileDopoErrore(gofFileOutput)
            ErroreIO(6, "", myEx.Message)
            Interrotto = True : Exit Sub
        End Try
        ' Each early exit above returns before this line, leaving FileTemporaneo unchanged.
        FileTemporaneo = gsCartellaPia & "$tempPIA"
    End Sub

    ' Onorario rapportato al volume, come in L412_ONORARIO: forfettario fino a 300 mc, poi a mc con
    ' tariffa decrescente a parabola fino a 30000 mc e costante oltre.
    Private Function OnorarioVolume(ByVal V As Double) As Double
        ' Zero and negative volumes fall in the first case, but L373_ONORARIO calls this only for
        ' non-zero volumes.
        Select Case V
            Case Is <= 300
                Return ScriveONORARIO(7, "", 77.47, -2, 0, 0, 0, 0, 0)
            Case Is <= 30000
                ' The rate passed falls from 0.258744 at V = 300 to 0.086248 at V = 30000. For
                ' example, V = 15150 gives (14850 / 29700)² = 0.25, so the rate is 0.086248 +
                ' 0.043124 = 0.129372. At 30000 the rate equals the rate in the next case.
                Return ScriveONORARIO(7, "", 0.086248 + 0.172496 * Pow((30000 - V) / 29700, 2), -6, V, -2, 0, 0, 0)
            Case Else
                Return ScriveONORARIO(7, "", 0.086248, -6, V, -2, 0, 0, 0)
        End Select
    End Function

    ''' <summary>
    ''' Prints the fee statement; CalcoloEseguito is cleared on a nil fee or any failure.
    ''' </summary>
    Public Sub L373_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, _
            Optional ByRef CalcoloEseguito As Boolean = True)

        Dim nVoci As Integer
        Dim Imp, Ripetuta, Curr1, CU2 As Double
        Dim Copie As Double
        Try
            ' The fee is always computed from the saved data, not from values left in the fields
            ' by an earlier call.
            If LeggeDatiParcella() = False Then CalcoloEseguito = False : Exit Sub
            If gbMultiPrestazione = False Then
                If StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False) = False Then CalcoloEseguito = False : Exit Sub
            End If

            ' Le opere uguali oltre la prima sono le ripetizioni a onorario ridotto.
            If Volte > 1 Then Copie = Volte - 1

            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            ' Each specification line is printed only for a non-zero value. The repetition count
            ' and the reduction appear only together with VolumeRipetute.
            If Volume <> 0 Then Scrivi_StringaeNumero(giFileOutput, 5, "Volume opere non ripetute         mc. ", Volume, -2, 50, 40)
            If VolumeRipetute <> 0 Then
                Scrivi_StringaeNumero(giFileOutput, 5, "Volume opera da ripetere          mc. ", VolumeRipetute, -2, 50, 40)
                Scrivi_StringaeNumero(giFileOutput, 5, "Numero di ripetizioni              n° ", Volte, 0, 50, 40)
                Scrivi_StringaeNumero(giFileOutput, 5, "Riduzione dell'onorario ripetuto    % ", Percentuale, -2, 50, 40)
            End If
            ' The month name follows the current culture's formatting.
            Stampa_Paragrafo(giFileOutput, 5, "Data di affidamento dell'incarico : " & New Date(AnnoF, MeseF, 1).ToString("MMMM yyyy"), False)

            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI", 0, True, True, 20, 20)
            Varia_Font(giFileOutput, "\cf1\f1\fs16 ")
            PrintLine(giFileOutput, "\li50\ri250\ql")
            Stampa_StringaCentrata(giFileOutput, "Gli onorari sono calcolati con le tariffe della Circolare dell'Ordine Ingegneri di Milano del 1996 (Legge 10/91).", _
                        0, False, False, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            Varia_Font(giFileOutput, "\cf0\f0\fs20 ")
            PrintLine(giFileOutput, "\pard")

            ' nVoci starts at 0, so this first item is numbered 1. The same counter is then passed
            ' to Rivalutazione and OnorarioPerSpecialeUrgenza.
            nVoci += 1
            Stampa_Paragrafo(giFileOutput, 0, Format(nVoci, "# - ") & "ONORARIO BASE riferito a GIUGNO 1996", True)
            If Volume <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato al volume delle opere non ripetute :")
                Imp = OnorarioVolume(Volume)
            End If
            If VolumeRipetute <> 0 Then
                Stampa_Paragrafo(giFileOutput, 5, "- Onorario rapportato al volume dell'opera da ripetere :")
                Ripetuta = OnorarioVolume(VolumeRipetute)
                Imp += Ripetuta
                If Copie <> 0 Then
                    Stampa_Paragrafo(giFileOutput, 5, "- Onorario per le ripetizioni, ridotto del " & sTronca(Percentuale, 2) & "% :")
                    ' The arguments passed are the fee for one repeated work, the number of extra
                    ' copies, and the share kept, 100 - Percentuale. For example, Volte = 3 and
                    ' Percentuale = 30 pass 2 copies and 70.
                    Imp += ScriveONORARIO(7, "", Ripetuta, -2, Copie, 0, 100 - Percentuale, 102)
                End If
                TracciaLinea()
                ' The result is discarded, so this prints the subtotal without changing Imp.
                ScriveONORARIO(-1, "Sommano : ", Imp, -2, 0, 0, 0, 0, 0, 0, 0, 0, True)
            End If
            ' Imp is 0 when both volumes are zero. The RTF is then closed, and OnorarioParcella is
            ' left untouched.
            If Imp = 0 Then
                Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False : Exit Sub
            End If
            ' The test is <=, so a fee exactly equal to the minimum still prints the notice, and
            ' Imp becomes the value returned for OnorarioMinimo.
            If Imp <= OnorarioMinimo Then
                PrintLine(giFileOutput, "\li460\ri2400\ql")
                Stampa_Paragrafo(giFileOutput, 0, "L'onorario calcolato è inferiore a quello minimo di € 774,69 ed è posto, quindi, pari a quello minimo.")
                PrintLine(giFileOutput, "\pard\li0\ri0\ql")
                Imp = ScriveONORARIO(5, "Onorario Base : ", OnorarioMinimo, -2, 0, 0, 0, 0, 0, 0, , , True)
            End If
            ' The fee is added rather than assigned, so in multi-service mode the caller's running
            ' total grows across calls.
            OnorarioParcella += Imp

            ' Rivaluta dal mese della tariffa al mese dell'incarico; i mesi precedenti tengono la
            ' cifra della tariffa, perché i raccordi ISTAT vanno solo dalla base più vecchia.
            If AnnoF * 12 + MeseF > AnnoTariffa * 12 + MeseTariffa Then
                ' Only the base fee, Imp, is revalued. For example, January 2003 gives 2003*12+1 =
                ' 24037, which is greater than 1996*12+6 = 23958, so this runs.
                Curr1 = Rivalutazione(nVoci, AnnoTariffa, MeseTariffa, AnnoF, MeseF, Imp)
                OnorarioParcella += Curr1
            End If

            ' The urgency amount is computed on the whole of OnorarioParcella, so it includes the
            ' revaluation and any amount the caller added earlier.
            CU2 = OnorarioPerSpecialeUrgenza(nVoci, OnorarioParcella, True, False, True)
            OnorarioParcella += CU2
            If gbMultiPrestazione = False Then
                ' In multi-service mode both the header and this conclusion are skipped.
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella) = False Then
                    ErroreCALCOLO(4)
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
        Catch myEx As Exception
            ' Any exception here is reported as a calculation error. Amounts already added to
            ' OnorarioParcella stay in place.
            ErroreCALCOLO(2)
            CalcoloEseguito = False : Exit Sub
        End Try

    End Sub

End Module
