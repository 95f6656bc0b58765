' Computes either late-payment interest on a fee or the monetary revaluation of a sum. The
' Tipologia property picks the mode: "MORA" selects interest, and any other value selects
' revaluation. Tipologia must be set before the form loads, because the Load handler reads it to
' relabel the controls and to read the matching data file from gsCartellaPia: CFTUS.PIA for rate
' intervals, CFIND.PIA for yearly index records. Load also sets the ranges of the two date pickers
' from that data. The calculate button reads the pickers and the amount and writes the result
' fields, and every input change clears those fields to zero so no stale result stays on screen.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Public NotInheritable Class PIA_6_3_Mora
	Inherits System.Windows.Forms.Form

    Private mTipologia As String
    Public Property Tipologia() As String
        Get
            Return mTipologia
        End Get
        Set(ByVal Value As String)
            mTipologia = Value
        End Set
    End Property


    ''' <summary>
    ''' Rate intervals read from CFTUS.PIA in MORA mode, stored from index 1 to NumeroIntervalli,
    ''' with index 0 left unset. The calculation reads these shared arrays, so it relies on Load
    ''' having filled them.
    ''' </summary>
    Dim DataIniziale(100) As Date, DataFinale(100) As Date, TUS(100) As Double
    Dim NumeroIntervalli As Short

    Private Sub Pia6MORA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
        Dim Max, I, Indice As Integer
        Dim ArrayAnagrafe(10) As String
        Dim T As String
        Dim D1, D2, DMinO, DMaxO, DiniO, DfinO As Date
        Dim CounterC As Integer
        Dim TitoloM As String
        Dim Data1, Data2, NomeFile As String
        Data2 = ""
        Data1 = ""
        T = mTipologia
        If T = "MORA" Then
            TitoloM = "INTERESSI DI MORA PER RITARDATO PAGAMENTO PARCELLA"
            fraONORARIO.Text = "ONORARIO"
            fraINIZIO.Text = "INIZIO MORA"
            fraFINE.Text = "FINE MORA"
            fraINTERESSI.Visible = True
            lblRITARDO.Text = "GIORNI DI RITARDO"
            lblTASSO.Text = "TASSO"
            lblInteressi.Text = "INTERESSI DI MORA"
            NomeFile = gsCartellaPia + "CFTUS.PIA"
            Indice = FreeFile()
            Try
                FileOpen(Indice, NomeFile, OpenMode.Input)
                ' The file starts with the interval count and one more field that is read and
                ' discarded. Each record then holds a start date, an end date, a rate and one more
                ' discarded field.
                Input(Indice, NumeroIntervalli)
                Input(Indice, T)
                For I = 1 To NumeroIntervalli
                    Input(Indice, Data1)
                    Input(Indice, Data2)
                    Input(Indice, TUS(I))
                    Input(Indice, T)
                    DataIniziale(I) = CDate(Data1)
                    ' The last interval's end is replaced by today's date, so the current rate
                    ' runs up to now whatever end date the file holds.
                    If I <> NumeroIntervalli Then
                        DataFinale(I) = CDate(Data2)
                    Else
                        DataFinale(I) = Today
                    End If
                Next I
                FileClose(Indice)
            Catch eccezzione As Exception
                FileClose(Indice)
                ErroreIO(2, "CFTUS.PIA", eccezzione.Message)
                Me.Close()
                Exit Sub
            End Try
            Interesse1.Checked = True
            Interesse2.Checked = False


            ' The start picker can go back to the first interval's start, while the end picker's
            ' minimum is the second interval's start. Both pickers have the current moment as
            ' their maximum.
            DMinO = DataIniziale(1)
            DMaxO = DataIniziale(2)
            DiniO = Date.Now
            DfinO = Date.Now
            ' Default range: the start is 700 days back and the end is now.
            D1 = Date.Now.AddDays(-700)
            D2 = DfinO
        Else
            TitoloM = "RIVALUTAZIONE MONETARIA DI UNA SOMMA"
            fraONORARIO.Text = "SOMMA"
            fraINIZIO.Text = "INIZIO RIVALUTAZIONE"
            fraFINE.Text = "FINE RIVALUTAZIONE"
            fraINTERESSI.Visible = False
            lblRITARDO.Visible = False
            Ritardo.Visible = False
            lblTASSO.Text = "PERCENTUALE RIVALUTAZIONE"
            lblInteressi.Text = "SOMMA RIVALUTATA"
            NomeFile = gsCartellaPia + "CFIND.PIA"
            Indice = FreeFile()
            Try
                FileOpen(Indice, NomeFile, OpenMode.Input)
                Input(Indice, T)
                While Not EOF(Indice)
                    LineInput(Indice)
                    I = I + 1
                End While
                FileClose(Indice)
                ReDim ArrayAnagrafe(I)
                Max = 0
                Indice = FreeFile()
                FileOpen(Indice, NomeFile, OpenMode.Input)
                Input(Indice, T)
                ' The second pass reads from each record a year, one skipped field, and then up to
                ' 12 monthly fields. CounterC keeps how many months the last record read had, and
                ' a record with fewer than 12 ends the loop.
                While Not EOF(Indice)
                    Max = Max + 1
                    Input(Indice, ArrayAnagrafe(Max))
                    Input(Indice, T)
                    CounterC = 0
                    While Not EOF(Indice)
                        CounterC = CounterC + 1
                        Input(Indice, T)
                        If CounterC = 12 Then Exit While
                    End While
                    If CounterC < 12 Then Exit While
                End While
                FileClose(Indice)
            Catch eccezzione As Exception
                FileClose(Indice)
                ErroreIO(2, "CFIND.PIA", eccezzione.Message)
                Me.Close()
                Exit Sub
            End Try
            ' A last record with no months yet means the previous year ended in December.
            If CounterC = 0 Then
                I = I - 1
                CounterC = 12
            End If


            ' With Option Strict Off, the year strings go straight into New Date. The start picker
            ' begins on 1 January of the first year and the end picker one day later. The end
            ' picker stops at the last day of the last month with data, and the start picker stops
            ' the day before. For example, a last record with 5 monthly values gives the last day
            ' of month 5 of that year.
            DMinO = New Date(ArrayAnagrafe(1), 1, 1)
            DMaxO = New Date(ArrayAnagrafe(1), 1, 2)
            DfinO = New Date(ArrayAnagrafe(I), CounterC, DateTime.DaysInMonth(ArrayAnagrafe(I), CounterC))
            DiniO = DfinO.AddDays(-1)

            ' The default start is one year before DiniO once today is past it, otherwise today.
            ' The default end is the earlier of today and DfinO.
            If Date.Now.Ticks > DiniO.Ticks Then
                D1 = DiniO.AddYears(-1)
            Else
                D1 = Date.Now
            End If

            If Date.Now.Ticks > DfinO.Ticks Then
                D2 = DfinO
            Else
                D2 = Date.Now
            End If

        End If
        Text = TitoloM
        DateTimePicker1.MinDate = DMinO
        DateTimePicker2.MinDate = DMaxO
        DateTimePicker1.MaxDate = DiniO
        DateTimePicker2.MaxDate = DfinO

        DateTimePicker1.Value = D1
        DateTimePicker2.Value = D2


    End Sub

    ''' <summary>
    ''' Every change to a date, to the amount or to the interest kind zeroes the three outputs, so a
    ''' shown result never refers to inputs that have since changed.
    ''' </summary>
    Private Sub DateTimePicker1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Ritardo.Valore = 0
        Tasso.Valore = 0
        Interessi.Valore = 0
    End Sub

    Private Sub DateTimePicker2_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Ritardo.Valore = 0
        Tasso.Valore = 0
        Interessi.Valore = 0
    End Sub


    Private Sub Onorario_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Onorario.TextChanged
        Ritardo.Valore = 0
        Tasso.Valore = 0
        Interessi.Valore = 0
    End Sub

    Private Sub Interesse1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interesse1.CheckedChanged
        Ritardo.Valore = 0
        Tasso.Valore = 0
        Interessi.Valore = 0

    End Sub

    Private Sub Interesse2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interesse2.CheckedChanged
        Ritardo.Valore = 0
        Tasso.Valore = 0
        Interessi.Valore = 0

    End Sub

    Private Sub cmdEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdESCI.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rejects a zero amount and a start date later than the end date, then fills the output
    ''' fields. Results appear only when this runs.
    ''' </summary>
    Private Sub cmdCalcola_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCALCOLA.Click
        'giorni di ritardo
        Dim Anno2, Anno1 As Integer
        Dim Giorni, Giorniritardototali As Long
        Dim Indice As Integer
        Dim M, Tassoeffettivo, SommaPerSuddivisione As Double

        Dim Mese1Vecchio, Mese2Vecchio As Integer
        Dim RivalutazioneCumulata, PercentualeRivalutazione, SommaRivalutata As Double

        Select Case mTipologia
            Case "MORA"

                If Onorario.Valore = 0 Then
                    Attenzione(5, 2)
                    Exit Sub
                End If

                If DateTimePicker1.Value.Date.Ticks > DateTimePicker2.Value.Date.Ticks Then
                    Attenzione(3, 2)
                    DateTimePicker1.Focus()
                    Exit Sub
                End If


                ' Steps forward to the first interval starting after the start date, then back
                ' one. A loop ending on the last interval steps back too when the start is before
                ' that interval's start. A start before DataIniziale(1) would reach
                ' index 0, which the picker's MinDate prevents.
                Indice = 1
                While Indice <> NumeroIntervalli
                    If DateTimePicker1.Value.Date.Ticks >= DataIniziale(Indice).Ticks Then
                        Indice = Indice + 1
                    Else
                        Indice = Indice - 1
                        Exit While
                    End If
                End While
                If Indice = NumeroIntervalli Then
                    If DateTimePicker1.Value.Date.Ticks < DataIniziale(Indice).Ticks Then Indice = Indice - 1
                End If

                Dim PrimoIndice As Integer
                PrimoIndice = Indice

                ' Moves forward to the interval that contains the end date, stopping at the last
                ' interval, whose end Load set to today.
                While (DateTimePicker2.Value.Date.Ticks > DataFinale(Indice).Ticks) And (Indice < NumeroIntervalli)
                    Indice = Indice + 1
                End While
                Dim UltimoIndice As Integer
                UltimoIndice = Indice


                Giorniritardototali = 0
                SommaPerSuddivisione = 0
                ' Days are counted inclusively, so equal start and end dates count as one day.
                ' SommaPerSuddivisione sums days times rate, which makes M a day-weighted average
                ' rate: 10 days at 2 and 20 days at 3 give 80 / 30, about 2.67.
                If PrimoIndice = UltimoIndice Then
                    Giorni = DateTimePicker2.Value.Date.Subtract(DateTimePicker1.Value.Date).Days + 1
                    Giorniritardototali = Giorni
                    SommaPerSuddivisione = Giorniritardototali * TUS(PrimoIndice)
                Else
                    ' Across several intervals, the first and last are cut at the chosen dates and
                    ' the ones in between are counted whole.
                    For Indice = PrimoIndice To UltimoIndice
                        Select Case Indice
                            Case PrimoIndice
                                Giorni = DataFinale(Indice).Subtract(DateTimePicker1.Value.Date).Days + 1
                            Case UltimoIndice
                                Giorni = DateTimePicker2.Value.Date.Subtract(DataIniziale(Indice)).Days + 1
                            Case Else
                                Giorni = DataFinale(Indice).Subtract(DataIniziale(Indice)).Days + 1
                        End Select
                        Giorniritardototali = Giorniritardototali + Giorni
                        SommaPerSuddivisione = SommaPerSuddivisione + Giorni * TUS(Indice)
                    Next Indice
                End If


                M = SommaPerSuddivisione / Giorniritardototali
                'Tasso effettivo semplice
                If Interesse1.Checked = True Then
                    ' Simple interest pro rata over a 365-day year: 1000 at M = 5 for 73 days
                    ' gives 1000 * 0.05 * 0.2 = 10.
                    Tassoeffettivo = Onorario.Valore * M / 100 * (Giorniritardototali / 365)
                Else
                    'TASSO EFFETTIVO COMPOSTO
                    Select Case Giorniritardototali
                        ' Compounding applies only beyond one year; up to 365 days the simple
                        ' formula is used even when compound interest is chosen. For example, 1000
                        ' at M = 10 for 730 days gives 1000 * (1.1^2 - 1) = 210.
                        Case Is > 365
                            Tassoeffettivo = Onorario.Valore * ((1 + M / 100) ^ (Giorniritardototali / 365) - 1)
                        Case Else
                            Tassoeffettivo = Onorario.Valore * M / 100 * (Giorniritardototali / 365)
                    End Select
                End If

                ' The delay field gets the raw day count, while the rate and the interest pass
                ' through Tronca with 2.
                Ritardo.Valore = Giorniritardototali
                Tasso.Valore = Tronca(M, 2, "")
                Interessi.Valore = Tronca(Tassoeffettivo, 2, "")



            Case Else

                If Onorario.Valore = 0 Then
                    Attenzione(5, 2)
                    Exit Sub
                End If


                If DateTimePicker1.Value.Date.Ticks > DateTimePicker2.Value.Date.Ticks Then
                    Attenzione(3, 3)
                    DateTimePicker1.Focus()
                    Exit Sub
                End If

                ' Only the year and month of each date reach PercentualeRivalutazioneMonetaria, so
                ' the day chosen within a month does not change the result.
                Anno1 = DateTimePicker1.Value.Year
                Mese1Vecchio = DateTimePicker1.Value.Month

                Anno2 = DateTimePicker2.Value.Year
                Mese2Vecchio = DateTimePicker2.Value.Month

                SommaRivalutata = Onorario.Valore


                ' The returned percentage is applied once to the amount: 1000 with 3.5 gives 1000
                ' + 35 = 1035. The delay field is hidden in this mode and is left unchanged.
                PercentualeRivalutazione = PercentualeRivalutazioneMonetaria(Anno1, Mese1Vecchio, Anno2, Mese2Vecchio, 0, 0, 0)

                'rivalutazione cumulata
                RivalutazioneCumulata = SommaRivalutata + SommaRivalutata * PercentualeRivalutazione / 100
                Tasso.Valore = Tronca(PercentualeRivalutazione, 2, "")
                Interessi.Valore = Tronca(RivalutazioneCumulata, 2, "")

        End Select

    End Sub
End Class
