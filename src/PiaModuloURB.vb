' Collects, stores and prices the fee data for urban planning instruments. Instruments 1 and 2 are
' priced on population, and 3 and 4 on surface and built volume. URB_DATI fills the module-level
' fields, either from defaults or from the saved data file through LeggeDatiParcella, then leads
' the user through a chain of dialogs and rewrites the file. URB_ONORARIO reloads the same fields
' from the file and prints the fee statement while threading a running total through base fee,
' integrations or increases, reduction, partial-assignment increase, expense allowance, ISTAT
' adjustment, urgency, agreed fees, hourly work and expenses. The module fields are the only
' channel between these steps, so the write order in URB_DATI and the read order in
' LeggeDatiParcella must change together.
Option Strict Off
Option Explicit On
Module PiaModuloURB
    ''' <summary>
    ''' Set to "URB" in URB_DATI before any header is read or written, and passed to both the header
    ''' reader and the header writer.
    ''' </summary>
    Private TipologiaPrestazione As String
    ''' <summary>
    ''' Header text blocks shared with the header dialog and the printed header; a new parcel starts
    ''' each one as a one-element array holding an empty string.
    ''' </summary>
    Private Committente() As String, Lavoro() As String, Documentazione() As String, Note() As String
    ''' <summary>
    ''' Instrument number, handled here as 1 to 4: 1 and 2 use the population fields, 3 and 4 the
    ''' surface, volume and increase fields. Every Select in the module branches on these two pairs,
    ''' and a value outside 1 to 4 matches no case.
    ''' </summary>
    Private StrumentoUrbanistico As Integer
    Private DataIncarico As Date
    ''' <summary>
    ''' RilevamentoNumAbitanti records how the population was obtained: 1, 2 or 3 choose the dialog
    ''' option and the sentence printed under the population. Any other value shows option 1 in the
    ''' dialog and prints an empty paragraph.
    ''' </summary>
    Private NumeroAbitanti As Double, RilevamentoNumAbitanti As Byte
    ''' <summary>
    ''' The two flags for the parts of the work performed; together they choose the fraction 1, 0.4
    ''' or 0.6 of the base fee in URB_ONORARIO.
    ''' </summary>
    Private Prestazioni_1 As Boolean, Prestazioni_2 As Boolean
    Private Integrazioni1_a As Boolean, Integrazioni1_b As Boolean, Integrazioni1_c As Boolean
    Private Integrazioni2 As Boolean, Integrazioni3 As Boolean, Integrazioni4 As Boolean
    ''' <summary>
    ''' Agreed integration percentages for instruments 1 and 2; URB_ONORARIO counts an entry
    ''' whenever its percentage is nonzero and caps their sum at 50.
    ''' </summary>
    Private PIntegrazioni1 As Double, PIntegrazioni2 As Double, PIntegrazioni3 As Double, PIntegrazioni4 As Double
    Private CompensoRegolamento As Double, RimborsoSpese As Double
    Private Superficie As Double, VolumeCostruito As Double, VolumeProgetto As Double
    ''' <summary>
    ''' Increase percentages and reduction flag, used only by instruments 3 and 4.
    ''' </summary>
    Private Maggiorazione1 As Double, Maggiorazione2 As Double, Riduzione As Boolean
    ''' <summary>
    ''' Two independent hourly-work groups, each holding a description, hours for three staff
    ''' categories and a hardship percentage. A group is priced only when its hours add up to more
    ''' than zero.
    ''' </summary>
    Private Causale1 As String, OreP1 As Double, OreL1 As Double, OreC1 As Double, Disagio1 As Double
    Private Causale2 As String, OreP2 As Double, OreL2 As Double, OreC2 As Double, Disagio2 As Double
    ''' <summary>
    ''' Base for the expense allowance; it is written and read only inside Onorario_RimborsoSpese.
    ''' </summary>
    Private OnorarioIcrementabileConCompensiAccessori As Double
    ''' <summary>
    ''' Base fee as built in URB_ONORARIO (surface plus volume parts for instruments 3 and 4). It is
    ''' kept at module level because Onorario_RimborsoSpese reads it, and it is meaningful only
    ''' after URB_ONORARIO has computed it in the current run.
    ''' </summary>
    Private Onorario1 As Double
    '
    Private Function LeggeDatiParcella() As Boolean
        ' Reads the saved parcel back into the module fields. Returns True only when the header,
        ' instrument section, date, both hourly groups and complementary section were all read. F
        ' is handed to LeggeDatiIntestazione, which must leave it open on the data file, and every
        ' failing path closes it. The Input calls must follow exactly the sequence URB_DATI
        ' writes, because Input reads delimited fields one after another. A single field out of
        ' place shifts every later value or raises a conversion error, which the Catch turns into
        ' ErroreIO code 3 and False.
        Dim F As Integer
        LeggeDatiParcella = False
        Try
            If Not LeggeDatiIntestazione(F, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(F) : Exit Function
            End If
            ' The instrument number decides which field set follows; for a value outside 1 to 4
            ' neither set is read and the date is read next.
            Input(F, StrumentoUrbanistico)
            Select Case StrumentoUrbanistico
                Case Is = 1, 2
                    Input(F, NumeroAbitanti) : Input(F, RilevamentoNumAbitanti)
                    Input(F, Prestazioni_1) : Input(F, Prestazioni_2)
                    Input(F, Integrazioni1_a) : Input(F, Integrazioni1_b) : Input(F, Integrazioni1_c)
                    Input(F, Integrazioni2) : Input(F, Integrazioni3) : Input(F, Integrazioni4)
                    Input(F, PIntegrazioni1) : Input(F, PIntegrazioni2) : Input(F, PIntegrazioni3) : Input(F, PIntegrazioni4)
                    Input(F, CompensoRegolamento) : Input(F, RimborsoSpese)
                Case Is = 3, 4
                    Input(F, Superficie) : Input(F, VolumeCostruito) : Input(F, VolumeProgetto)
                    ' The two part flags are common to both families but sit at different
                    ' positions in each layout.
                    Input(F, Prestazioni_1) : Input(F, Prestazioni_2)
                    Input(F, Maggiorazione1) : Input(F, Maggiorazione2) : Input(F, Riduzione)
            End Select
            ' The date and both hourly groups follow the instrument section in every layout.
            Input(F, DataIncarico)
            Input(F, Causale1) : Input(F, OreP1) : Input(F, OreL1) : Input(F, OreC1) : Input(F, Disagio1)
            Input(F, Causale2) : Input(F, OreP2) : Input(F, OreL2) : Input(F, OreC2) : Input(F, Disagio2)
            ' LeggeDatiComplementari reads the remainder from the same open file.
            If Not LeggeDatiComplementari(F) Then
                FileClose(F) : Exit Function
            End If
            FileClose(F)
        Catch Eccezione As Exception
            FileClose(F)
            ErroreIO(3, gsFileDatiParcella, Eccezione.Message)
            Exit Function ' errore lettura file dati
        End Try
        ' Reached only when no step exited early; every early exit leaves the initial False as the
        ' result.
        Return True
    End Function
    '
    Public Sub URB_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
        ' Runs the data-entry sequence for one parcel and rewrites its data file. Interrotto is
        ' set True on every cancel or I/O failure, and FileTemporaneo is assigned only when all
        ' steps finish. The order is: initialise the fields, header dialog, instrument choice,
        ' reset of fields when the instrument family changes, the family's own dialog followed by
        ' writing header and instrument data, then the hourly-work dialog and its write. F must be
        ' left open by ScriveDatiIntestazione and stays open across the last dialog.
        Dim F As Integer
        ' Holds the instrument read from the file and is set only for an existing parcel, so a
        ' change made in the choice dialog can be detected.
        Dim StrumentoUrbanisticoSuSalvataggio As Integer
        '
        TipologiaPrestazione = "URB"
        '
        If gNuovaParcella Then
            ReDim Committente(0) : Committente(0) = ""
            ReDim Lavoro(0) : Lavoro(0) = ""
            ReDim Documentazione(0) : Documentazione(0) = ""
            ReDim Note(0) : Note(0) = ""
            StrumentoUrbanistico = 1
            ' A new parcel starts as instrument 1, with both parts of the work selected and
            ' population option 1.
            NumeroAbitanti = 0 : RilevamentoNumAbitanti = 1
            Prestazioni_1 = True : Prestazioni_2 = True
            Integrazioni1_a = False : Integrazioni1_b = False : Integrazioni1_c = False
            Integrazioni2 = False : Integrazioni3 = False : Integrazioni4 = False
            PIntegrazioni1 = 0 : PIntegrazioni2 = 0 : PIntegrazioni3 = 0 : PIntegrazioni4 = 0
            CompensoRegolamento = 0 : RimborsoSpese = 0
            Superficie = 0 : VolumeCostruito = 0 : VolumeProgetto = 0
            Maggiorazione1 = 0 : Maggiorazione2 = 0 : Riduzione = False
            DataIncarico = #1/1/2003#
            Causale1 = "" : OreP1 = 0 : OreL1 = 0 : OreC1 = 0 : Disagio1 = 0
            Causale2 = "" : OreP2 = 0 : OreL2 = 0 : OreC2 = 0 : Disagio2 = 0
            ' The gct globals are reset only for a new parcel; a loaded parcel keeps the values
            ' they already hold.
            gctPercentualeRiduzione = 0 : gctAccontiRicevuti = 0 : gctTipoDiRiduzione = "" : gctApplicazioneRiduzione = 1 : gctDifficoltà = 0 : gctUrgenza = 0
        Else
            If Not LeggeDatiParcella() Then Interrotto = True : Exit Sub
        End If
        If Not InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then Interrotto = True : Exit Sub
        '
        Dim ScelteVarieSTRUMENTO As New PIA_5_C_ScelteVarie
        ScelteVarieSTRUMENTO.Tipo = 3
        ' Risposta carries the current instrument into the dialog and the user's choice back out.
        ScelteVarieSTRUMENTO.Risposta = StrumentoUrbanistico
        If Not gNuovaParcella Then StrumentoUrbanisticoSuSalvataggio = StrumentoUrbanistico
        ScelteVarieSTRUMENTO.ShowDialog()
        ' Cancelling disposes the dialog and stops before this method writes any parcel data.
        If ScelteVarieSTRUMENTO.Abbandona = True Then ScelteVarieSTRUMENTO.Dispose() : Interrotto = True : Exit Sub
        StrumentoUrbanistico = ScelteVarieSTRUMENTO.Risposta
        ScelteVarieSTRUMENTO.Dispose()
        '
        If Not gNuovaParcella Then
            If StrumentoUrbanistico <> StrumentoUrbanisticoSuSalvataggio Then
                ' Fields are reset only when the instrument moves to the other family. With two
                ' distinct values in 1 to 4, a sum of 3 can only come from 1 and 2, and 7 only
                ' from 3 and 4, so switching within a family keeps the entered data. For example,
                ' switching from 2 to 3 sums to 5 and reaches the reset branch.
                If StrumentoUrbanistico + StrumentoUrbanisticoSuSalvataggio = 3 Then
                ElseIf StrumentoUrbanistico + StrumentoUrbanisticoSuSalvataggio = 7 Then
                Else
                    '
                    Select Case StrumentoUrbanistico
                        ' Only the new family's fields are reset; the old family's fields stay in
                        ' memory but are not written for this instrument.
                        Case Is = 1, 2
                            NumeroAbitanti = 0
                            RilevamentoNumAbitanti = 1
                            Prestazioni_1 = True : Prestazioni_2 = True
                            Integrazioni1_a = False : Integrazioni1_b = False : Integrazioni1_c = False
                            Integrazioni2 = False : Integrazioni3 = False : Integrazioni4 = False
                            PIntegrazioni1 = 0 : PIntegrazioni2 = 0 : PIntegrazioni3 = 0 : PIntegrazioni4 = 0
                            CompensoRegolamento = 0 : RimborsoSpese = 0
                        Case Is = 3, 4
                            Superficie = 0 : VolumeCostruito = 0 : VolumeProgetto = 0
                            Prestazioni_1 = True : Prestazioni_2 = True
                            Maggiorazione1 = 0 : Maggiorazione2 = 0 : Riduzione = False
                    End Select
                End If
            End If
        End If
        '
        Select Case StrumentoUrbanistico
            Case Is = 1, 2
                Dim FinestraURB1 As New PIA_5_P_URB_1
                ' Instruments 1 and 2 share this dialog; here they differ only in its title, and
                ' later in the extra percentage passed in URB_ONORARIO.
                If StrumentoUrbanistico = 1 Then FinestraURB1.Text = "INPUT DATI PARCELLA PIANO REGOLATORE A LIVELLO COMUNALE 1/B" Else FinestraURB1.Text = "INPUT DATI PARCELLA PROGRAMMA DI FABBRICAZIONE 1/D"
                FinestraURB1.NumeroAbitanti.Valore = NumeroAbitanti
                ' Any stored value other than 2 or 3 checks option 1.
                Select Case RilevamentoNumAbitanti
                    Case Is = 2 : FinestraURB1.Opzione2.Checked = True
                    Case Is = 3 : FinestraURB1.Opzione3.Checked = True
                    Case Else : FinestraURB1.Opzione1.Checked = True
                End Select
                FinestraURB1.Scelta1.Checked = Prestazioni_1 : FinestraURB1.Scelta2.Checked = Prestazioni_2
                FinestraURB1.Integrazioni1_a.Checked = Integrazioni1_a : FinestraURB1.Integrazioni1_b.Checked = Integrazioni1_b : FinestraURB1.Integrazioni1_c.Checked = Integrazioni1_c
                FinestraURB1.Integrazioni2.Checked = Integrazioni2 : FinestraURB1.Integrazioni3.Checked = Integrazioni3 : FinestraURB1.Integrazioni4.Checked = Integrazioni4
                ' A percentage is pushed into the dialog only when its flag is set; otherwise the
                ' control keeps its own initial value. All four percentages are read back after
                ' the dialog regardless of the flags.
                If Integrazioni1_a Or Integrazioni1_b Or Integrazioni1_c Then FinestraURB1.P_Integrazioni_1.Valore = PIntegrazioni1
                If Integrazioni2 Then FinestraURB1.P_Integrazioni_2.Valore = PIntegrazioni2
                If Integrazioni3 Then FinestraURB1.P_Integrazioni_3.Valore = PIntegrazioni3
                If Integrazioni4 Then FinestraURB1.P_Integrazioni_4.Valore = PIntegrazioni4
                FinestraURB1.DateTimePicker1.Value = DataIncarico
                FinestraURB1.Compenso_Regolamento.Valore = CompensoRegolamento
                FinestraURB1.Rimborso_Spese.Valore = RimborsoSpese
                FinestraURB1.ShowDialog()
                If FinestraURB1.Abbandona = True Then FinestraURB1.Dispose() : Interrotto = True : Exit Sub
                NumeroAbitanti = FinestraURB1.NumeroAbitanti.Valore
                ' The options are checked in order, so if several were checked the last one wins;
                ' if none is checked the previous value stays.
                If FinestraURB1.Opzione1.Checked = True Then RilevamentoNumAbitanti = 1
                If FinestraURB1.Opzione2.Checked = True Then RilevamentoNumAbitanti = 2
                If FinestraURB1.Opzione3.Checked = True Then RilevamentoNumAbitanti = 3
                Prestazioni_1 = FinestraURB1.Scelta1.Checked : Prestazioni_2 = FinestraURB1.Scelta2.Checked
                Integrazioni1_a = FinestraURB1.Integrazioni1_a.Checked : Integrazioni1_b = FinestraURB1.Integrazioni1_b.Checked : Integrazioni1_c = FinestraURB1.Integrazioni1_c.Checked
                Integrazioni2 = FinestraURB1.Integrazioni2.Checked : Integrazioni3 = FinestraURB1.Integrazioni3.Checked : Integrazioni4 = FinestraURB1.Integrazioni4.Checked
                PIntegrazioni1 = FinestraURB1.P_Integrazioni_1.Valore
                PIntegrazioni2 = FinestraURB1.P_Integrazioni_2.Valore
                PIntegrazioni3 = FinestraURB1.P_Integrazioni_3.Valore
                PIntegrazioni4 = FinestraURB1.P_Integrazioni_4.Valore
                DataIncarico = FinestraURB1.DateTimePicker1.Value
                CompensoRegolamento = FinestraURB1.Compenso_Regolamento.Valore
                RimborsoSpese = FinestraURB1.Rimborso_Spese.Valore
                FinestraURB1.Dispose()
                Try
                    ' ScriveDatiIntestazione must leave F open on the data file. WriteLine
                    ' separates values with commas and ends the line, and Input reads across line
                    ' ends, so only the sequence of fields matters to LeggeDatiParcella, not their
                    ' grouping into lines.
                    If Not ScriveDatiIntestazione(F, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                        FileClose(F) : Interrotto = True : Exit Sub
                    End If
                    WriteLine(F, StrumentoUrbanistico)
                    WriteLine(F, NumeroAbitanti, RilevamentoNumAbitanti, Prestazioni_1, Prestazioni_2)
                    WriteLine(F, Integrazioni1_a, Integrazioni1_b, Integrazioni1_c, Integrazioni2, Integrazioni3, Integrazioni4)
                    WriteLine(F, PIntegrazioni1, PIntegrazioni2, PIntegrazioni3, PIntegrazioni4)
                    WriteLine(F, CompensoRegolamento)
                    WriteLine(F, RimborsoSpese)
                    WriteLine(F, DataIncarico)
                Catch Eccezione As Exception
                    ' On a write error the file is closed through ChiudiFileDopoErrore, ErroreIO
                    ' code 6 is reported and the run is marked interrupted.
                    ChiudiFileDopoErrore(F)
                    ErroreIO(6, "", Eccezione.Message) : Interrotto = True : Exit Sub ' errore scrittura file generale
                End Try
            Case Is = 3, 4
                Dim FinestraURB2 As New PIA_5_P_URB_2
                If StrumentoUrbanistico = 3 Then FinestraURB2.Text = "INPUT DATI PARCELLA PIANO PARTICOLAREGGIATO e DI ZONA 2/A" Else FinestraURB2.Text = "INPUT DATI PARCELLA PIANO .......... 2/B"
                FinestraURB2.Superfice.Valore = Superficie : FinestraURB2.VolumetriaE.Valore = VolumeCostruito : FinestraURB2.VolumetriaP.Valore = VolumeProgetto
                FinestraURB2.Scelta1.Checked = Prestazioni_1 : FinestraURB2.Scelta2.Checked = Prestazioni_2
                FinestraURB2.Maggiorazione_1.Valore = Maggiorazione1 : FinestraURB2.Maggiorazione_2.Valore = Maggiorazione2
                FinestraURB2.Riduzione.Checked = Riduzione
                FinestraURB2.DateTimePicker1.Value = DataIncarico
                FinestraURB2.ShowDialog()
                If FinestraURB2.Abbandona = True Then FinestraURB2.Dispose() : Interrotto = True : Exit Sub
                Superficie = FinestraURB2.Superfice.Valore : VolumeCostruito = FinestraURB2.VolumetriaE.Valore : VolumeProgetto = FinestraURB2.VolumetriaP.Valore
                Prestazioni_1 = FinestraURB2.Scelta1.Checked : Prestazioni_2 = FinestraURB2.Scelta2.Checked
                Maggiorazione1 = FinestraURB2.Maggiorazione_1.Valore : Maggiorazione2 = FinestraURB2.Maggiorazione_2.Valore : Riduzione = FinestraURB2.Riduzione.Checked
                DataIncarico = FinestraURB2.DateTimePicker1.Value
                FinestraURB2.Dispose()
                Try
                    If Not ScriveDatiIntestazione(F, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                        FileClose(F) : Interrotto = True : Exit Sub
                    End If
                    ' For instruments 3 and 4 the instrument number shares a line with the surface
                    ' and volumes; the field sequence still matches what LeggeDatiParcella reads.
                    WriteLine(F, StrumentoUrbanistico, Superficie, VolumeCostruito, VolumeProgetto, Prestazioni_1, Prestazioni_2)
                    WriteLine(F, Maggiorazione1, Maggiorazione2)
                    WriteLine(F, Riduzione)
                    WriteLine(F, DataIncarico)
                Catch Eccezione As Exception
                    ChiudiFileDopoErrore(F)
                    ErroreIO(6, "", Eccezione.Message) : Interrotto = True : Exit Sub ' errore scrittura file generale
                End Try
        End Select
        '
        Dim FinestraURB3 As New PIA_5_P_URB_3
        FinestraURB3.Causale_1.Text = Causale1 : FinestraURB3.Causale_2.Text = Causale2
        FinestraURB3.OrePro_1.Valore = OreP1 : FinestraURB3.OrePRO_2.Valore = OreP2
        FinestraURB3.OreAIL_1.Valore = OreL1 : FinestraURB3.OreAIL_2.Valore = OreL2
        FinestraURB3.OreAIC_1.Valore = OreC1 : FinestraURB3.OreAIC_2.Valore = OreC2
        FinestraURB3.Disagio_1.Valore = Disagio1 : FinestraURB3.Disagio_2.Valore = Disagio2
        FinestraURB3.ShowDialog()
        ' F is still open from the instrument write, so cancelling here must close it.
        If FinestraURB3.Abbandona = True Then FinestraURB3.Dispose() : Interrotto = True : FileClose(F) : Exit Sub
        Causale1 = FinestraURB3.Causale_1.Text : Causale2 = FinestraURB3.Causale_2.Text
        OreP1 = FinestraURB3.OrePro_1.Valore : OreP2 = FinestraURB3.OrePRO_2.Valore
        OreL1 = FinestraURB3.OreAIL_1.Valore : OreL2 = FinestraURB3.OreAIL_2.Valore
        OreC1 = FinestraURB3.OreAIC_1.Valore : OreC2 = FinestraURB3.OreAIC_2.Valore
        Disagio1 = FinestraURB3.Disagio_1.Valore : Disagio2 = FinestraURB3.Disagio_2.Valore
        FinestraURB3.Dispose()
        Try
            ' The hourly groups are written after the date, matching the read order in
            ' LeggeDatiParcella.
            WriteLine(F, Causale1)
            WriteLine(F, OreP1, OreL1, OreC1, Disagio1)
            WriteLine(F, Causale2)
            WriteLine(F, OreP2, OreL2, OreC2, Disagio2)
            FileClose(F)
        Catch Eccezione As Exception
            ChiudiFileDopoErrore(F)
            ErroreIO(6, "", Eccezione.Message) : Interrotto = True : Exit Sub ' errore scrittura file dati parcella
        End Try
        ' The path is a plain concatenation, so gsCartellaPia must end with a path separator.
        FileTemporaneo = gsCartellaPia + "$tempPIA"
    End Sub
    '
    Public Sub URB_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, _
                            Optional ByRef CompensiAccessoriParcella As Double = 0, _
                            Optional ByRef CalcoloEseguito As Boolean = True)
        ' Reloads the parcel from its data file and prints the fee statement while accumulating
        ' the total in OnorarioParcella. CompensiAccessoriParcella receives the expense allowance,
        ' and CalcoloEseguito turns False on any failure, including an exception anywhere in the
        ' block. Each priced step calls ScriveONORARIO and adds the amount it returns to a running
        ' figure. The base fee sets Onorario1, which the integrations and the allowance reuse. The
        ' ISTAT and urgency steps are computed on fee plus allowance but added to the fee only,
        ' and the agreed fees and hourly work come after them.
        Dim QuadroStrumento As String
        Dim AdeguamentoIstat As Double, OnorCalcolato As Double, AdeguamentoComplementare As Double, AdeguamentoUrgenza As Double
        ' True when only part of the work was done; it later triggers the question about the
        ' partial-assignment increase.
        Dim CalcoloAdeguamentoRidotto As Boolean
        Dim NumeroParagrafo As Integer
        Dim Onorario As PiaClassePercentuali
        Dim OnorarioP As PiaClassePercentuali
        Dim OnorarioComplementare As Double, OnorarioBase As Double, SommaIntegrazioni As Double
        Dim OreTotaliP1 As Double, Vacazioni As Double, OreTotaliP2 As Double
        '
        Try
            ' The fields are reloaded from the file here, so only saved values are priced.
            If Not LeggeDatiParcella() Then CalcoloEseguito = False : Exit Sub ' errore lettura file dati parcella
            ' When gbMultiPrestazione is True, both the header here and the conclusion at the end
            ' are skipped.
            If gbMultiPrestazione = False Then
                If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) Then CalcoloEseguito = False : Exit Sub
            End If
            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20) ' 1 riga
            Stampa_RigheVuote(giFileOutput, 1)

            ' dati SU STRUMENTO urbanistico
            Select Case StrumentoUrbanistico
                Case Is = 1, 2
                    Scrivi_StringaeNumero(giFileOutput, 5, "Popolazione a base del calcolo : abitanti ", NumeroAbitanti, 0, 55, 40, " "c, False, " "c)
                    '
                    Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                    ' QuadroStrumento stays empty when RilevamentoNumAbitanti is outside 1 to 3,
                    ' and the empty paragraph is still printed.
                    QuadroStrumento = ""
                    Select Case RilevamentoNumAbitanti
                        Case Is = 1 : QuadroStrumento = "(Il numero è stato rilevato all'anagrafe alla data dell'incarico.)"
                        Case Is = 2 : QuadroStrumento = "(Il numero è stato stimato in quanto il centro abitato è di nuova formazione.)"
                        Case Is = 3 : QuadroStrumento = "(Il numero è stato calcolato come punta max di affluenza turistica nell'ultimo triennio.)"
                    End Select
                    Stampa_Paragrafo(giFileOutput, 10, QuadroStrumento, False)
                    ' Each switch to the small font with \li50\ri250\ql is closed by a switch back
                    ' and \pard. These pairs must stay balanced, or later paragraphs keep the
                    ' small indented style.
                    Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                    '
                Case Is = 3, 4
                    Scrivi_StringaeNumero(giFileOutput, 5, "Superfice interessata dal piano    : ettari ", Superficie, 2, 55, 40, " "c, False, " "c)
                    Scrivi_StringaeNumero(giFileOutput, 5, "Volumetria esistente               : mc     ", VolumeCostruito, 2, 55, 40, " "c, False, " "c)
                    Scrivi_StringaeNumero(giFileOutput, 5, "Volumetria di progetto             : mc     ", VolumeProgetto, 2, 55, 40, " "c, False, " "c)
            End Select
            ' DataIncarico is concatenated as text, so it prints in the current culture's short
            ' date format.
            Stampa_Paragrafo(giFileOutput, 5, "Data di adeguamento per l'onorario : " & DataIncarico, False)
            Stampa_RigheVuote(giFileOutput, 1)

            ' dati SU LA prestazioni

            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI", 0, True, True, 20, 20) ' 1 riga
            Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
            Stampa_StringaCentrata(giFileOutput, "Gli onorari sono calcolati secondo la Circolare Min. LL.PP. n° 6679 dell'1-12-1969.", 0, False, False, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
            '
            Onorario1 = 0
            NumeroParagrafo += 1
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO riferito a DICEMBRE 1969", True)
            ' Both parts give factor 1 and only the first gives 0.4. Every other case, including
            ' neither part selected, gives 0.6 and marks the fee as partial. For example,
            ' Prestazioni_1 False with Prestazioni_2 True prints the second line and uses 0.6.
            If Prestazioni_1 = True And Prestazioni_2 = True Then
                Stampa_Paragrafo(giFileOutput, 5, "  Prestazioni eseguite: complete", False)
                OnorCalcolato = 1 : CalcoloAdeguamentoRidotto = False
            Else
                If Prestazioni_1 = True Then
                    Stampa_Paragrafo(giFileOutput, 5, "  Prestazione eseguita: progetto di massima - 0,40", False)
                    OnorCalcolato = 0.4
                Else
                    Stampa_Paragrafo(giFileOutput, 5, "  Prestazione eseguita: progetto definitivo - 0,60", False)
                    OnorCalcolato = 0.6
                End If
                CalcoloAdeguamentoRidotto = True
            End If
            '
            Select Case StrumentoUrbanistico
                Case Is = 1, 2
                    ' The table with Tipo "URB" is queried with NumeroAbitanti, and its Valore is
                    ' the base passed to ScriveONORARIO with the fraction OnorCalcolato.
                    Onorario = New PiaClassePercentuali
                    Onorario.Tipo = "URB" : Onorario.Importo = NumeroAbitanti
                    Stampa_Paragrafo(giFileOutput, 5, "- Onorario base rapportato alla popolazione", False)
                    If StrumentoUrbanistico = 1 Then
                        Onorario1 = ScriveONORARIO(7, "", OnorCalcolato, -2, Onorario.Valore, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    Else
                        Stampa_Paragrafo(giFileOutput, 5, "  Percentuale per Programma di Fabbricazione : 40%", False)
                        ' Instrument 2 passes 40 as an extra percentage argument, matching the
                        ' printed 40% line; instrument 1 passes 0 there.
                        Onorario1 = ScriveONORARIO(7, "", OnorCalcolato, -2, Onorario.Valore, -2, 40, 102, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    OnorarioParcella = Onorario1
                Case Is = 3, 4
                    ' OnorarioP is looked up with the surface and supplies the extension
                    ' adjustment. It applies to the surface part only, or, when
                    ' gacAdeguamentoSuOnorarioTotale is True, to the whole sum further down.
                    OnorarioP = New PiaClassePercentuali
                    OnorarioP.Tipo = "PRC" : OnorarioP.Importo = Superficie
                    Stampa_Paragrafo(giFileOutput, 5, "- Onorario base", False)
                    Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                    Stampa_Paragrafo(giFileOutput, 18, "in funzione della superficie del piano", False)
                    Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                    Onorario1 = ScriveONORARIO(10, "", OnorCalcolato, -2, Superficie, -2, 77.47, -2, 0, 0, 0, 0, False, False, Nothing, True)
                    If gacAdeguamentoSuOnorarioTotale = False Then
                        Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                        Stampa_Paragrafo(giFileOutput, 18, "adeguato in funzione dell'estensione del piano.", False)
                        Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                        ' Onorario1 is replaced by the adjusted surface part before the volume
                        ' part is added.
                        Onorario1 = ScriveONORARIO(10, "", Onorario1, -2, OnorarioP.Valore, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                    Stampa_Paragrafo(giFileOutput, 18, "in funzione del volume di costruito esistente e di progetto", False)
                    Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                    ' Instrument 4 passes twice the per-volume coefficient of instrument 3,
                    ' applied to existing plus planned volume; the result is added to the surface
                    ' part.
                    If StrumentoUrbanistico = 3 Then
                        Onorario1 = Onorario1 + ScriveONORARIO(10, "", OnorCalcolato, -2, VolumeCostruito + VolumeProgetto, -2, 0.00775, -5, 0, 0, 0, 0, False, False, Nothing, True)
                    Else
                        Onorario1 = Onorario1 + ScriveONORARIO(10, "", OnorCalcolato, -2, VolumeCostruito + VolumeProgetto, -2, 0.0155, -4, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    TracciaLinea(-1, -1)
                    ScriveONORARIO(-1, "\b Sommano : \b0 ", Onorario1, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    OnorarioParcella = Onorario1

                    ' In this mode only OnorarioParcella is adjusted, and Onorario1 keeps the
                    ' unadjusted sum. That unadjusted sum is what the later steps see when they
                    ' use Onorario1.
                    If gacAdeguamentoSuOnorarioTotale = True Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Onorario adeguato in funzione dell'estensione del piano.", False)
                        OnorarioParcella = ScriveONORARIO(7, "", OnorarioParcella, -2, OnorarioP.Valore, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
            End Select

            ' Onorario1 was zeroed before the Select, so an instrument outside 1 to 4 also ends
            ' here, with the RTF finalised and failure reported.
            If Onorario1 = 0 Then Finalizza_FileRTF(giFileOutput) : CalcoloEseguito = False : Exit Sub ' errore calcolo

            ' integrazioni/maggiorazioni
            Select Case StrumentoUrbanistico
                Case Is = 1, 2
                    Dim EccediPercentuale As Boolean = False
                    ' Integrations are counted by nonzero percentage, not by their check boxes,
                    ' and their total is capped at 50. For example, 20, 20 and 15 sum to 55, so
                    ' EccediPercentuale is set and a single 50 is applied to Onorario1 in the Else
                    ' branch. By contrast, 20 and 15 sum to 35, and each one is priced separately.
                    SommaIntegrazioni = PIntegrazioni1 + PIntegrazioni2 + PIntegrazioni3 + PIntegrazioni4
                    If SommaIntegrazioni > 50 Then EccediPercentuale = True : SommaIntegrazioni = 50
                    If SommaIntegrazioni <> 0 Then
                        '
                        Stampa_Paragrafo(giFileOutput, 5, "- Integrazioni concordate dell'Onorario per", False)
                        Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                        ' Below the cap each percentage is priced on Onorario1 and summed into
                        ' OnorarioComplementare. The small font is closed before each
                        ' ScriveONORARIO call and reopened after it, and the \pard below closes
                        ' the last one.
                        If EccediPercentuale = False Then
                            If PIntegrazioni1 <> 0 Then
                                If Integrazioni1_a = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona di particolare carattere storico artistico.", False)
                                If Integrazioni1_b = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona importante ai fini di Soggiorno e turismo.", False)
                                If Integrazioni1_c = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona soggetta a leggi sulle bellezze naturali e paseaggistiche.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni1.ToString & "%", False)
                                Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                                OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", PIntegrazioni1, 22, Onorario1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                            End If
                            If PIntegrazioni2 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Zona con complessità di problemi derivanti dalle caratteristiche", False)
                                Stampa_Paragrafo(giFileOutput, 18, "orografiche, geologiche, e idrogeologiche del territorio.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni2.ToString & "%", False)
                                Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                                OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", PIntegrazioni2, 22, Onorario1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                            End If
                            If PIntegrazioni3 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Zona con complessità di problemi derivanti dalla particolare struttura", False)
                                Stampa_Paragrafo(giFileOutput, 18, "economica, produttiva e di traffico.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni3.ToString & "%", False)
                                Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                                OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", PIntegrazioni3, 22, Onorario1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                            End If
                            If PIntegrazioni4 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Previsione di incremento di popolazione superiore al 50% in 20 anni.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni4.ToString & "%", False)
                                Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                                OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", PIntegrazioni4, 22, Onorario1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                            End If
                            Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                        Else
                            ' Over the cap the items are only listed, and a single amount is
                            ' computed on the capped sum.
                            If PIntegrazioni1 <> 0 Then
                                If Integrazioni1_a = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona di particolare carattere storico artistico.", False)
                                If Integrazioni1_b = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona importante ai fini di Soggiorno e turismo.", False)
                                If Integrazioni1_c = True Then Stampa_Paragrafo(giFileOutput, 18, "Zona soggetta a leggi sulle bellezze naturali e paseaggistiche.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni1.ToString & "%", True)
                            End If
                            If PIntegrazioni2 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Zona con complessità di problemi derivanti dalle caratteristiche", False)
                                Stampa_Paragrafo(giFileOutput, 18, "orografiche, geologiche, e idrogeologiche del territorio.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni2.ToString & "%", True)
                            End If
                            If PIntegrazioni3 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Zona con complessità di problemi derivanti dalla particolare struttura", False)
                                Stampa_Paragrafo(giFileOutput, 18, "economica, produttiva e di traffico.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni3.ToString & "%", True)
                            End If
                            If PIntegrazioni4 <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 18, "Previsione di incremento di popolazione superiore al 50% in 20 anni.", False)
                                Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & PIntegrazioni4.ToString & "%", True)
                            End If
                            Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                            Stampa_Paragrafo(giFileOutput, 7, "Percentuale di integrazione applicabile:" & SommaIntegrazioni.ToString & "%", False)
                            '
                            OnorarioComplementare = ScriveONORARIO(7, "", SommaIntegrazioni, 22, Onorario1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        '
                        TracciaLinea(-1, -1)
                        ScriveONORARIO(-1, "\b Somma : \b0 ", Onorario1 + OnorarioComplementare, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                    End If
                    ' OnorarioComplementare is added even when zero, which leaves the fee
                    ' unchanged; it is also passed to Onorario_RimborsoSpese.
                    OnorarioParcella = OnorarioParcella + OnorarioComplementare
                Case Is = 3, 4 ' caso speciale
                    ' Unlike the integrations, these increases are computed on OnorarioParcella,
                    ' which may already include the whole-sum extension adjustment. They have no
                    ' cap, and only positive percentages count.
                    If Maggiorazione1 + Maggiorazione2 > 0 Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Maggiorazioni concordate dell'Onorario per", False)
                        Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                        If Maggiorazione1 > 0 Then
                            Stampa_Paragrafo(giFileOutput, 18, "Zona altimetricamente variabile e con presenza di elementi vincolanti.", False)
                            Stampa_Paragrafo(giFileOutput, 18, "Percentuale di maggiorazione concordata : " & Maggiorazione1.ToString & "%", False)
                            Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                            OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", Maggiorazione1, 22, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                        End If
                        If Maggiorazione2 > 0 Then
                            Stampa_Paragrafo(giFileOutput, 18, "Zona con ristrutturazioni viarie ed edilizie", False)
                            Stampa_Paragrafo(giFileOutput, 18, "Percentuale di integrazione concordata : " & Maggiorazione2.ToString & "%", False)
                            Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                            OnorarioComplementare = OnorarioComplementare + ScriveONORARIO(10, "", Maggiorazione2, 22, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Varia_Font(giFileOutput, "\cf1\f1\fs16 ") : PrintLine(giFileOutput, "\li50\ri250\ql")
                        End If
                        Varia_Font(giFileOutput, "\cf0\f0\fs20 ") : PrintLine(giFileOutput, "\pard")
                        '
                        TracciaLinea(-1, -1)
                        ScriveONORARIO(-1, "\b Sommano : \b0 ", OnorarioParcella + OnorarioComplementare, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                    End If
                    OnorarioParcella = OnorarioParcella + OnorarioComplementare ' caso speciale
            End Select

            ' riduzioni
            Select Case StrumentoUrbanistico
                ' Instruments 1 and 2 have no reduction step.
                Case Is = 1, 2
                Case Is = 3, 4
                    If Riduzione = True Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Riduzione perchè redatto dallo stesso compilatore del P.R.G.", False)
                        ' The reduction passes -0.1 with the current total, and its negative
                        ' result is added to OnorarioParcella.
                        OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", -0.1, -2, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        TracciaLinea(-1, -1)
                        ScriveONORARIO(-1, "\b Sommano : \b0 ", OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                    End If
            End Select

            ' maggiorazione se incarico parziale
            If CalcoloAdeguamentoRidotto Then
                ' Only a partial fee asks the user through Domanda(1). A Yes adds the amount
                ' computed from 0.25 and the current total; any other answer adds nothing.
                If Domanda(1) = Windows.Forms.DialogResult.Yes Then ' incarico parziale
                    Stampa_Paragrafo(giFileOutput, 5, "- Maggiorazione per incarico parziale.", False)
                    AdeguamentoComplementare = ScriveONORARIO(7, "", 0.25, -2, OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    AdeguamentoComplementare = 0
                End If
            Else
                AdeguamentoComplementare = 0
            End If
            OnorarioParcella = OnorarioParcella + AdeguamentoComplementare
            ' The allowance is kept apart from OnorarioParcella and returned through
            ' CompensiAccessoriParcella.
            CompensiAccessoriParcella = Onorario_RimborsoSpese(OnorarioParcella, OnorarioComplementare)

            ' adeguamento icremento ISTAT sull'onorario
            NumeroParagrafo += 1
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ADEGUAMENTO ISTAT DEI COMPENSI alla data del " & DataIncarico, True)
            ' OnorarioBase holds the factor read from the table for DataIncarico and is reused
            ' below for hourly work.
            OnorarioBase = ADEGUAMENTO(DataIncarico)
            ' The factor is applied to fee plus allowance, but the result goes into the fee only;
            ' CompensiAccessoriParcella itself is not increased.
            AdeguamentoIstat = ScriveONORARIO(5, "", OnorarioBase, 22, OnorarioParcella + CompensiAccessoriParcella, 2, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            OnorarioParcella = OnorarioParcella + AdeguamentoIstat

            ' adeguamento speciale urgenza
            AdeguamentoUrgenza = OnorarioPerSpecialeUrgenza(NumeroParagrafo, OnorarioParcella + CompensiAccessoriParcella, True, False, True, 0)
            OnorarioParcella = OnorarioParcella + AdeguamentoUrgenza

            ' regolamento edilizio
            If CompensoRegolamento <> 0 Then
                NumeroParagrafo += 1
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "COMPENSI CONCORDATI PER INCARICHI COMPLEMENTARI", True)
                ' Added after the ISTAT step, so the agreed regulation fee is not adjusted by it.
                OnorarioParcella = OnorarioParcella + ScriveONORARIO(5, "- Per redazione Regolamento Edilizio", CompensoRegolamento, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' vacazioni

            If OreP1 + OreP2 + OreL1 + OreL2 + OreC1 + OreC2 > 0 Then
                NumeroParagrafo += 1
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "COMPENSI A VACAZIONE", True)
                ' Each group is priced only when its hours are positive, so a hardship percentage
                ' in a group with no hours is ignored. The hardship amount is computed on the
                ' group's subtotal so far: for example, a subtotal of 100 with Disagio1 of 20
                ' passes 20 and 100 to ScriveONORARIO.
                If OreP1 + OreL1 + OreC1 > 0 Then
                    OreTotaliP1 = 0
                    Scrivi_ParagrafoMarginato(giFileOutput, 5, "- " & Causale1, 20, False)
                    If OreP1 > 0 Then OreTotaliP1 = OreTotaliP1 + ScriveONORARIO(5, "- Professionista    : ", OreP1, 2, 1.55, 2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If OreL1 > 0 Then OreTotaliP1 = OreTotaliP1 + ScriveONORARIO(5, "- Aiuti laureati    : ", OreL1, 2, 0.93, -3, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If OreC1 > 0 Then OreTotaliP1 = OreTotaliP1 + ScriveONORARIO(5, "- Aiuti di concetto : ", OreC1, 2, 0.5578, -4, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If Disagio1 > 0 Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Aumento per operazioni in condizioni di particolare disagio", False)
                        OreTotaliP1 = OreTotaliP1 + ScriveONORARIO(8, "", Disagio1, 22, OreTotaliP1, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    Vacazioni = Vacazioni + OreTotaliP1
                End If
                If OreP2 + OreL2 + OreC2 > 0 Then
                    OreTotaliP2 = 0
                    Scrivi_ParagrafoMarginato(giFileOutput, 5, "- " & Causale2, 20, False)
                    If OreP2 > 0 Then OreTotaliP2 = OreTotaliP2 + ScriveONORARIO(5, "- Professionista    : ", OreP2, 2, 1.55, 2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If OreL2 > 0 Then OreTotaliP2 = OreTotaliP2 + ScriveONORARIO(5, "- Aiuti laureati    : ", OreL2, 2, 0.93, -3, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If OreC2 > 0 Then OreTotaliP2 = OreTotaliP2 + ScriveONORARIO(5, "- Aiuti di concetto : ", OreC2, 2, 0.5578, -4, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    If Disagio2 > 0 Then
                        Stampa_Paragrafo(giFileOutput, 5, "- Aumento per operazioni in condizioni di particolare disagio", False)
                        OreTotaliP2 = OreTotaliP2 + ScriveONORARIO(8, "", Disagio2, 22, OreTotaliP2, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                    Vacazioni = Vacazioni + OreTotaliP2
                End If
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Vacazioni: ", Vacazioni, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Stampa_Paragrafo(giFileOutput, 5, "- ADEGUAMENTO ISTAT DEI COMPENSI alla data del " & DataIncarico, False)
                ' Hourly work gets its own adjustment with the same factor OnorarioBase before
                ' being added to the fee.
                Vacazioni = Vacazioni + ScriveONORARIO(8, "", OnorarioBase, 22, Vacazioni, 2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                ScriveONORARIO(-1, "\b Totale Onorario Vacazioni: \b0 ", Vacazioni, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioParcella = OnorarioParcella + Vacazioni
            End If

            ' rimborsi

            If RimborsoSpese <> 0 Then
                ' Expenses are printed and included in the shown total but are not added to
                ' OnorarioParcella; they reach StampaConclusione as a separate argument.
                NumeroParagrafo += 1
                Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "RIMBORSO SPESE", True)
                ScriveONORARIO(5, "- Per documentazione tecnico-amministrativa", RimborsoSpese, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                '
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "\b Totale Parcella : \b0 ", OnorarioParcella + RimborsoSpese, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' totale

            If gbMultiPrestazione = False Then
                ' A failed conclusion is reported as ErroreCALCOLO code 4 and marks the
                ' calculation as not done.
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, RimborsoSpese) = False Then
                    ErroreCALCOLO(4, "", "") : CalcoloEseguito = False : Exit Sub ' errore aggiornamento parcella
                End If
            End If

        Catch Eccezione As Exception
            ' Any exception in the block ends here with ErroreCALCOLO code 2, including the one
            ' raised when ADEGUAMENTO cannot open its table.
            ErroreCALCOLO(2, "", "") : CalcoloEseguito = False : Exit Sub ' errore calcolo
        End Try
    End Sub
    '
    Private Function ADEGUAMENTO(ByVal DataAdeguamento As Date) As Double
        ' Returns the factor in force at DataAdeguamento from the table CFATU.PIA in
        ' gsCartellaPia. After one leading text field, the file holds date and factor pairs that
        ' must be in ascending date order. Each date not after the given one makes its factor
        ' current, and the first later date stops the scan. For example, entries A then B, with A
        ' not after the date and B after it, return A's factor. If even the first date is later,
        ' Fattore was never assigned and 0 is returned.
        Dim DataFattore As Date
        Dim Fattore As Double, Stringa As String
        Dim NumeroFile As Integer
        '
        ADEGUAMENTO = 0
        NumeroFile = FreeFile()
        FileOpen(NumeroFile, gsCartellaPia & "CFATU.PIA", OpenMode.Input)
        ' The leading field is read only to skip it.
        Input(NumeroFile, Stringa)
        Do While Not EOF(NumeroFile)
            Input(NumeroFile, DataFattore)
            ' An equal date counts as in force, because only a strictly later date stops the scan.
            If DataFattore > DataAdeguamento Then
                FileClose(NumeroFile)
                Return Fattore
            Else
                Input(NumeroFile, Fattore)
            End If
        Loop
        FileClose(NumeroFile)
        ' A date on or after the last one in the file takes the last factor.
        ADEGUAMENTO = Fattore
    End Function
    '
    Private Function Onorario_RimborsoSpese(ByVal OnorarioParcella As Double, ByVal OnorarioComplementare As Double) As Double
        ' Computes and prints the expense allowance, then prints fee plus allowance. The base
        ' depends on gccIncaricoParzialeConCA. "NO" uses Onorario1 plus the integrations or
        ' increases, leaving out whatever partial-assignment increase, reduction or whole-sum
        ' extension adjustment OnorarioParcella contains. Any other value uses OnorarioParcella as
        ' passed. The table "TABELLABURB" is queried with that base, and its Valore goes to
        ' ScriveONORARIO with the base. Onorario1 must already be computed, which holds because
        ' the only call comes after the base-fee step.
        Dim TabellaBURB As PiaClassePercentuali
        Dim VoceDistinta As Double
        Dim ImportoTotale As Double
        '
        TabellaBURB = New PiaClassePercentuali
        TabellaBURB.Tipo = "TABELLABURB"
        If gccIncaricoParzialeConCA = "NO" Then 'caso speciale
            OnorarioIcrementabileConCompensiAccessori = Onorario1 + OnorarioComplementare
        Else
            OnorarioIcrementabileConCompensiAccessori = OnorarioParcella
        End If
        Stampa_Paragrafo(giFileOutput, 5, "- Forfettizzazione delle spese rimborsabili (tab. B C.M. 6679) ", False)
        TabellaBURB.Importo = OnorarioIcrementabileConCompensiAccessori
        VoceDistinta = TabellaBURB.Valore
        Onorario_RimborsoSpese = ScriveONORARIO(7, "", OnorarioIcrementabileConCompensiAccessori, -2, VoceDistinta, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
        TracciaLinea(-1, -1)
        ' The printed total adds the allowance to the fee passed in, but only the allowance is
        ' returned.
        ImportoTotale = OnorarioParcella + Onorario_RimborsoSpese
        ScriveONORARIO(-1, "\b Totale compenso riferito a Dicembre-1969 : \b0 ", ImportoTotale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
    End Function

End Module
