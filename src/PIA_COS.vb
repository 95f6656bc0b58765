Option Strict Off
Option Explicit On

''' <summary>
''' The module-level fields below are filled either by the COS_DATI dialog or by LeggeDatiParcella,
''' and COS_ONORARIO prints from them; the temporary file carries them between the two in a fixed
''' field order.
''' </summary>
Module PIA_COS

#Region "DATI DELLA PARCELLA"

    Private TipologiaPrestazione As String

    ''' <summary>
    ''' For a new parcel each of these arrays is ReDim-ed to a single empty element before the
    ''' header dialogs see it.
    ''' </summary>
    Private Committente() As String         'Dati Committente
    Private Lavoro() As String              'Oggetto della Specifica
    Private Documentazione() As String      'Elaborati analizzati per la specifica
    Private Note() As String                'Note Aggiuntive

    ''' <summary>
    ''' COS_DATI takes it from cboTariffa as index + 1 and uses it both to pick the caption in
    ''' Periodo and as the tariff passed to PercentualeDoppiaCOS.
    ''' </summary>
    Private PeriodoTariffario As Short
    'Periodo tariffario (1..5) delle percentuali di CFCOS.PIA

    Private ImportoCollaudo As Double
    'Importo delle strutture collaudate

    Private Maggiorazione(5) As Double
    '1..4 = Percentuali di variazione sull'onorario base
    '5 = Percentuale di variazione sull'onorario totale

    Private ImportoClasse(6) As Double
    'Importi delle strutture di cui si sono revisionati i calcoli di stabilità

    Private TariffaClasse(6) As Short
    '5 = D.M. 11-giugno-1987; 6 = D.M. 4-aprile-2001 (periodo della Tabella A)

    ''' <summary>
    ''' Classes and categories of Tabella A in the order of the REVISIONE CALCOLI STABILITÁ tab
    ''' (cdImportoClasse1..6, cboClasse1..6).
    ''' </summary>
    Private ReadOnly CodiceClasse() As String = {"", "1a", "1f", "1g", "9a", "9b", "9c"}

    ''' <summary>
    ''' Share of the Tabella A fee paid for revising the stability calculations of a class.
    ''' </summary>
    Private Function QuotaRevisione(ByVal Classe As String) As Double
        ' Regola più vicina contenuta nel progetto: aliquota c) progetto esecutivo della Tabella B L. 143/49 (AliquotaDellePrestazioniSvolte, PDL)
        Select Case Classe
            ' Looked up by class code: "1a" gives 0.25, "1f" and "1g" give 0.28, and every other
            ' code, including 9a, 9b and 9c, falls to 0.2.
            Case "1a" : Return 0.25
            Case "1f", "1g" : Return 0.28
            Case Else : Return 0.2
        End Select
    End Function

#End Region

#Region "LETTURA DEI DATI"

    ''' <summary>
    ''' Reads what COS_DATI writes, then the complementary data. Returns False after closing the
    ''' file on any failure.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        ' Receives the file number opened by LeggeDatiIntestazione; it is closed on every exit
        ' path below.
        Dim NomeFileUsato As Integer
        Dim nC As Integer

        Try
            If Not PiaModuloRutine.LeggeDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(NomeFileUsato)
                Return False
            End If

            ' Same order as the two WriteLine calls in COS_DATI.
            Input(NomeFileUsato, PeriodoTariffario)
            Input(NomeFileUsato, ImportoCollaudo)
            For nC = 1 To 5
                Input(NomeFileUsato, Maggiorazione(nC))
            Next nC
            For nC = 1 To 6
                Input(NomeFileUsato, ImportoClasse(nC))
                Input(NomeFileUsato, TariffaClasse(nC))
            Next nC

            If Not PiaModuloRutine.LeggeDatiComplementari(NomeFileUsato) Then
                FileClose(NomeFileUsato)
                Return False
            End If

            FileClose(NomeFileUsato)

        Catch ex As Exception
            FileClose(NomeFileUsato)
            ' Reports the failure with code 3 and the parcel data file name, then returns False to
            ' the caller.
            PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads the first 30 of the 32 header fields of CFCOS.PIA in the order PIA_5_P_COS reads
    ''' them: the five tariff periods, then the five variation captions with their suggested values.
    ''' </summary>
    Private Sub LeggeDescrizioni(ByRef Periodo() As String, ByRef Variazione() As String)
        ' Periodo and Variazione are filled at indices 1 to 5, so each array needs at least six
        ' elements, as COS_ONORARIO declares them.
        Dim nF As Integer = FreeFile()
        Dim w As Integer
        Try
            FileOpen(nF, gsCartellaPia & "CFCOS.PIA", OpenMode.Input)
            For w = 1 To 5
                Input(nF, Periodo(w))
                ' Reading into vbNullString discards the field: each period is followed by one
                ' skipped field, and each variation caption by three, 30 fields in all.
                Input(nF, vbNullString)
            Next
            For w = 1 To 5
                Input(nF, Variazione(w))
                Input(nF, vbNullString)
                Input(nF, vbNullString)
                Input(nF, vbNullString)
            Next
        Finally
            ' The file is closed even when a read fails; the exception still reaches the caller,
            ' which reports it as a CFCOS.PIA error.
            FileClose(nF)
        End Try
    End Sub

#End Region

#Region "PROCEDURE DI GESTIONE DEI DATI"

    ''' <summary>
    ''' Collects the header and the static-testing data through the dialogs and writes them to
    ''' $tempPIA. Interrotto is set True on cancel or write failure.
    ''' </summary>
    Public Sub COS_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim NomeFileUsato As Integer
        Dim nC As Integer

        TipologiaPrestazione = "COS"

        ' A new parcel starts with period 5, every class on tariff 6 and zero amounts; the
        ' reduction and urgency globals are reset as well.
        If gNuovaParcella Then

            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            PeriodoTariffario = 5
            ImportoCollaudo = 0#
            For nC = 1 To 5
                Maggiorazione(nC) = 0#
            Next nC
            For nC = 1 To 6
                ImportoClasse(nC) = 0#
                TariffaClasse(nC) = 6
            Next nC

            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            ' An existing parcel is reloaded first, so the dialogs open on the saved values.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If

        End If

        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        Dim frmPIA_P_COS As New PIA_5_P_COS
        With frmPIA_P_COS

            ' PerTar is read by the form's Load, so it is set before ShowDialog.
            .PerTar = PeriodoTariffario.ToString
            .cdImportoCollaudo.Valore = ImportoCollaudo
            .cdMaggiorazione1.Valore = Maggiorazione(1)
            .cdMaggiorazione2.Valore = Maggiorazione(2)
            .cdMaggiorazione3.Valore = Maggiorazione(3)
            .cdMaggiorazione4.Valore = Maggiorazione(4)
            .cdMaggiorazione5.Valore = Maggiorazione(5)

            .cdImportoClasse1.Valore = ImportoClasse(1)
            .cdImportoClasse2.Valore = ImportoClasse(2)
            .cdImportoClasse3.Valore = ImportoClasse(3)
            .cdImportoClasse4.Valore = ImportoClasse(4)
            .cdImportoClasse5.Valore = ImportoClasse(5)
            .cdImportoClasse6.Valore = ImportoClasse(6)

            ' The combos list period 5 then period 6.
            .cboClasse1.SelectedIndex = TariffaClasse(1) - 5
            .cboClasse2.SelectedIndex = TariffaClasse(2) - 5
            .cboClasse3.SelectedIndex = TariffaClasse(3) - 5
            .cboClasse4.SelectedIndex = TariffaClasse(4) - 5
            .cboClasse5.SelectedIndex = TariffaClasse(5) - 5
            .cboClasse6.SelectedIndex = TariffaClasse(6) - 5

            ' ShowDialog is modal; everything read below reflects the user's final entries unless
            ' Abbandona is set.
            .ShowDialog()

            If .Abbandona Then
                ' The form is disposed before leaving, and none of the module fields has been
                ' overwritten yet.
                .Dispose() : Interrotto = True : Exit Sub
            End If

            PeriodoTariffario = CShort(.cboTariffa.SelectedIndex + 1)
            ImportoCollaudo = .cdImportoCollaudo.Valore
            Maggiorazione(1) = .cdMaggiorazione1.Valore
            Maggiorazione(2) = .cdMaggiorazione2.Valore
            Maggiorazione(3) = .cdMaggiorazione3.Valore
            Maggiorazione(4) = .cdMaggiorazione4.Valore
            Maggiorazione(5) = .cdMaggiorazione5.Valore

            ImportoClasse(1) = .cdImportoClasse1.Valore
            ImportoClasse(2) = .cdImportoClasse2.Valore
            ImportoClasse(3) = .cdImportoClasse3.Valore
            ImportoClasse(4) = .cdImportoClasse4.Valore
            ImportoClasse(5) = .cdImportoClasse5.Valore
            ImportoClasse(6) = .cdImportoClasse6.Valore

            TariffaClasse(1) = CShort(.cboClasse1.SelectedIndex + 5)
            TariffaClasse(2) = CShort(.cboClasse2.SelectedIndex + 5)
            TariffaClasse(3) = CShort(.cboClasse3.SelectedIndex + 5)
            TariffaClasse(4) = CShort(.cboClasse4.SelectedIndex + 5)
            TariffaClasse(5) = CShort(.cboClasse5.SelectedIndex + 5)
            TariffaClasse(6) = CShort(.cboClasse6.SelectedIndex + 5)

        End With
        frmPIA_P_COS.Dispose()

        Try

            ' ScriveDatiIntestazione opens the file into NomeFileUsato and writes the header; the
            ' two records below must follow it in this order for LeggeDatiParcella.
            If Not PiaModuloRutine.ScriveDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(NomeFileUsato)
                Interrotto = True : Exit Sub
            End If

            WriteLine(NomeFileUsato, PeriodoTariffario, ImportoCollaudo, Maggiorazione(1), Maggiorazione(2), _
                                     Maggiorazione(3), Maggiorazione(4), Maggiorazione(5))
            WriteLine(NomeFileUsato, ImportoClasse(1), TariffaClasse(1), ImportoClasse(2), TariffaClasse(2), _
                                     ImportoClasse(3), TariffaClasse(3), ImportoClasse(4), TariffaClasse(4), _
                                     ImportoClasse(5), TariffaClasse(5), ImportoClasse(6), TariffaClasse(6))

            FileClose(NomeFileUsato)

        Catch ey As Exception
            FileClose(NomeFileUsato)
            ' Write failures are reported with code 6.
            PiaRutine_Segnalazioni.ErroreIO(6, "", ey.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Set only on success, so every early exit leaves FileTemporaneo as the caller passed it.
        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

#End Region

#Region "CALCOLO DELL'ONORARIO"

    ''' <summary>
    ''' The percentage of CFCOS.PIA for the period, split in two at the table's step like
    ''' PercentualeDoppiaTabellaF.
    ''' </summary>
    Private Function PercentualeDoppiaCOS(ByVal Tariffa As String, ByVal Importo As Double, _
                                          ByRef ImportoSeparatore As Double, _
                                          ByRef Percentuale1 As Double, _
                                          ByRef Percentuale2 As Double) As Boolean

        Dim oPercentuale As New PiaClassePercentuali

        oPercentuale.Tipo = "COS"
        oPercentuale.Tariffa = Tariffa
        oPercentuale.Importo = Importo
        ' The return value tells whether the table splits at a step; when it does not, callers use
        ' Percentuale1 alone on the whole amount.
        PercentualeDoppiaCOS = oPercentuale.DoppiaPercentuale

        ' Valore2(0) is the separator amount, and Valore2(1) and Valore2(2) are the percentages
        ' below and above it.
        ImportoSeparatore = oPercentuale.Valore2(0)
        Percentuale1 = oPercentuale.Valore2(1)
        Percentuale2 = oPercentuale.Valore2(2)
    End Function

    ''' <summary>
    ''' Prints the static-testing fee note and adds the fee and the accessory fees to the ByRef
    ''' totals. CalcoloEseguito is set False on any failure or on a nil fee.
    ''' </summary>
    Public Sub COS_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, _
                            Optional ByRef CompensiAccessoriParcella As Double = 0, _
                            Optional ByRef CalcoloEseguito As Boolean = True)

        Dim Periodo(5), Variazione(5) As String
        ' Only indices 5 and 6 carry captions, matching the two values TariffaClasse can hold.
        Dim TabellaTARIFFA() As String = {"", "", "", "", "", "D.M. 11-giugno-1987", "D.M. 4-aprile-2001"}
        Dim S, nC As Integer
        Dim Doppia As Boolean
        Dim Separatore, Percentuale1, Percentuale2, Quota As Double
        Dim OnorarioBase, Variazioni, Revisione, VariazioneTotale, Urgenza, Accessori As Double
        Dim Onorario As Double

        Try

            Try
                ' Kept in its own Try so that a missing or short CFCOS.PIA is reported with its
                ' own message before the parcel data is read.
                LeggeDescrizioni(Periodo, Variazione)
            Catch ex As Exception
                PiaRutine_Segnalazioni.ErroreIO(2, "CFCOS.PIA", ex.Message)
                CalcoloEseguito = False : Exit Sub
            End Try

            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False : Exit Sub
            End If

            ' The header, and later the conclusion, are printed only when this note stands alone;
            ' with gbMultiPrestazione set they are skipped here.
            If Not gbMultiPrestazione Then
                If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note) Then
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

            'Stampa dei dati di parcella
            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            Call ScriveIMPORTO(6, "IMPORTO DELLE STRUTTURE COLLAUDATE", ImportoCollaudo, 45, False, True)
            For nC = 1 To 6
                If ImportoClasse(nC) <> 0 Then
                    Call ScriveIMPORTO(6, "REVISIONE CALCOLI STRUTTURE CLASSE " & CodiceClasse(nC), ImportoClasse(nC), 45, False, True)
                End If
            Next nC
            Stampa_RigheVuote(giFileOutput, 1)

            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI secondo L. 143/49", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)

            'Onorario base a percentuale sull'importo delle strutture collaudate
            S = 0
            If ImportoCollaudo > 0 Then
                S = S + 1
                Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "ONORARIO BASE PER COLLAUDO STATICO", True)
                Stampa_Paragrafo(giFileOutput, 5, "Percentuali del periodo tariffario " & Trim(Periodo(PeriodoTariffario)), False)

                Doppia = PercentualeDoppiaCOS(PeriodoTariffario.ToString, ImportoCollaudo, Separatore, Percentuale1, Percentuale2)
                Call StampaPercentuali(Doppia, Percentuale1, Percentuale2, Separatore, ImportoCollaudo, 5, "")

                ' Double rates price the part up to the separator and the remainder separately:
                ' e.g. 300000 with separator 200000 gives one line on 200000 at Percentuale1 and
                ' one on 100000 at Percentuale2.
                If Doppia Then
                    OnorarioBase = ScriveONORARIO(5, "", Percentuale1, 30, Separatore, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    OnorarioBase = OnorarioBase + ScriveONORARIO(5, "", Percentuale2, 30, ImportoCollaudo - Separatore, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    OnorarioBase = ScriveONORARIO(5, "", Percentuale1, 30, ImportoCollaudo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
            End If

            'Maggiorazioni e riduzioni sull'onorario base
            Variazioni = 0#
            For nC = 1 To 4
                If OnorarioBase <> 0 AndAlso Maggiorazione(nC) <> 0 Then
                    S = S + 1
                    Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & Trim(Variazione(nC)) & " : " & Maggiorazione(nC).ToString & "%", True)
                    ' Each variation is applied to OnorarioBase itself rather than to the running
                    ' sum, so two variations do not compound.
                    Variazioni = Variazioni + ScriveONORARIO(5, "", Maggiorazione(nC), 102, OnorarioBase, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
            Next nC

            If Variazioni <> 0 Then
                ' Prints the subtotal line only; its return value is discarded.
                Call ScriveONORARIO(-1, "Sommano : ", OnorarioBase + Variazioni, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
            End If

            'Onorario per la revisione dei calcoli di stabilità (Tabella A)
            Revisione = 0#
            ' Only classes with a positive amount are priced, and the section heading appears only
            ' when their sum is positive.
            If ImportoClasse(1) + ImportoClasse(2) + ImportoClasse(3) + ImportoClasse(4) + ImportoClasse(5) + ImportoClasse(6) > 0 Then
                S = S + 1
                Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "ONORARIO PER REVISIONE CALCOLI DI STABILITÁ", True)
                For nC = 1 To 6
                    If ImportoClasse(nC) > 0 Then
                        Quota = QuotaRevisione(CodiceClasse(nC))
                        Stampa_Paragrafo(giFileOutput, 5, "Classe " & CodiceClasse(nC) & " - Tabella A del " & TabellaTARIFFA(TariffaClasse(nC)) & " - quota per la revisione " & Quota.ToString, False)
                        ' Revision fees use the generic Tabella A lookup by class code and the
                        ' class's own tariff 5 or 6, not the CFCOS.PIA percentages.
                        Doppia = PercentualeDoppia(CodiceClasse(nC), TariffaClasse(nC).ToString, ImportoClasse(nC), Separatore, Percentuale1, Percentuale2)
                        Call StampaPercentuali(Doppia, Percentuale1, Percentuale2, Separatore, ImportoClasse(nC), 5, "")
                        If Doppia Then
                            ' The revision quota is passed to ScriveONORARIO along with each part.
                            Revisione = Revisione + ScriveONORARIO(5, "", Percentuale1, 30, Separatore, -2, Quota, 2, 0, 0, 0, 0, False, False, Nothing, True)
                            Revisione = Revisione + ScriveONORARIO(5, "", Percentuale2, 30, ImportoClasse(nC) - Separatore, -2, Quota, 2, 0, 0, 0, 0, False, False, Nothing, True)
                        Else
                            Revisione = Revisione + ScriveONORARIO(5, "", Percentuale1, 30, ImportoClasse(nC), -2, Quota, 2, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                Next nC
            End If

            Onorario = OnorarioBase + Variazioni + Revisione

            'Variazione sull'onorario totale
            VariazioneTotale = 0#
            ' Variation 5 applies to the base, its variations and the revision together, and is
            ' added before urgency is computed.
            If Onorario <> 0 AndAlso Maggiorazione(5) <> 0 Then
                TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Onorario : ", Onorario, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                S = S + 1
                Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & Trim(Variazione(5)) & " : " & Maggiorazione(5).ToString & "%", True)
                VariazioneTotale = ScriveONORARIO(5, "", Maggiorazione(5), 102, Onorario, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Onorario = Onorario + VariazioneTotale
            End If

            'Maggiorazione per speciale urgenza
            Urgenza = OnorarioPerSpecialeUrgenza(S, Onorario, False, True, False, 0)
            Onorario = Onorario + Urgenza

            'Compensi accessori sull'onorario comprensivo di urgenza
            Accessori = StampaCompensiAccessori(S, 0, ImportoCollaudo, Onorario, 0, 0, True)

            TracciaLinea(-1, -1)
            ' The printed total includes the accessory fees, while the ByRef totals keep the fee
            ' and the accessories apart.
            Call ScriveONORARIO(-1, "Onorario Totale :", Onorario + Accessori, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

            OnorarioParcella = OnorarioParcella + Onorario
            CompensiAccessoriParcella = CompensiAccessoriParcella + Accessori

            ' The test is on the accumulated OnorarioParcella, so a nil collaudo fee fails the
            ' calculation only when no earlier service has added to the total.
            If OnorarioParcella = 0 Then
                Finalizza_FileRTF(giFileOutput) : CalcoloEseguito = False : Exit Sub
            End If

            If Not gbMultiPrestazione Then
                ' A failed conclusion is reported with calculation error 4.
                If Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                    PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any other error during printing or calculation is reported as calculation error 2.
            PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub

#End Region

End Module
