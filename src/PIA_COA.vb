''' <summary>
''' Holds one collaudo fee note in module-level fields and turns it into a printed fee calculation.
''' COA_DATI fills the fields with defaults for a new note, or through LeggeDatiParcella from the
''' saved file. It then lets the user edit them through a header dialog, one general dialog and one
''' dialog per contract, and writes them back in the field order that LeggeDatiParcella reads.
''' COA_ONORARIO reloads the fields through LeggeDatiParcella and reads fixed rates from CFCOA.PIA.
''' For each contract it prints the base fee, its surcharges and reductions, the revision fee and
''' the ancillary compensation, and adds them into its ByRef totals. Contract data lives in parallel
''' arrays indexed from 1, so every reader and writer must walk them with the same index and field
''' order.
''' </summary>
Module PIA_COA

#Region "FUNZIONI PRIVATE DEL MODULO"

#Region "DATI COMUNI"

    ''' <summary>
    ''' Set to "COA" by COA_DATI and passed to both the header read and the header write routines.
    ''' </summary>
    Private TipologiaPrestazione As String

    ''' <summary>
    ''' The four header arrays are reset to a single empty element for a new note and are handed
    ''' whole to the header read, edit, write and print routines.
    ''' </summary>
    Private Committente() As String         'Dati Committente
    Private Lavoro() As String              'Oggetto della Specifica
    Private Documentazione() As String      'Elaborati analizzati per la specifica
    Private Note() As String                'Note Aggiuntive

#End Region

#Region "DATI SPECIFICI"

    ''' <summary>
    ''' Drives most branches: value 1 allows several members, several contracts, the flags and all
    ''' surcharges; any other value makes COA_DATI force one member, one contract and zeroed extras,
    ''' and makes COA_ONORARIO print only ImportoLN(1).
    ''' </summary>
    Private TipologiaDiCollaudo As Integer
    '1 = Collaudo Amministrattivo
    '2 = Accertamento di regolare Esecuzione

    Private NumeroMembri As Integer
    '1 = Collaudo di monocommittente o collaudo con funzionari singoli
    '2 = Commissione di due membri
    '3 = Commissione con piu` di due membri

    Private NumeroContratti As Integer

    ''' <summary>
    ''' Every per-contract array below has 21 slots; slot 0 is never used and contracts occupy 1 to
    ''' NumeroContratti, so at most 20 contracts fit. PeriodoTariffario also indexes TabellaTARIFFA
    ''' in COA_ONORARIO and selects the rate in CostoVacazione.
    ''' </summary>
    Private PeriodoTariffario(20) As Short
    'Periodo di riferimento tariffario

    Private Riparto(20) As Short
    '1=Senza riparto
    '2=Con Riparto

    Private ImportoLN(20) As Double
    'Importo Lordo di Contratto al Netto dei Lavori di Manutenzione

    Private ImportoMN(20) As Double
    'Importo Lordo Lavori di Manutenzione

    Private ImportoRL(20) As Double
    'Importo Riserve sulle Opere al Netto di quelle sulla manutenzione

    Private ImportoRM(20) As Double
    'Importo Riserve sui Lavori di Manutenzione

    Private Maggiorazione1(20) As Double
    '0 = Nessuna maggiorazione;
    'altro = Percentuale di maggiorazione per il collaudo in corso d'opera

    Private Maggiorazione2(20) As Double
    '0 = Nessuna maggiorazione per Lavori di Manutenzione
    'altro = Percentuale di maggiorazione per Lavori di Manutenzione

    Private Maggiorazione3(20) As Double
    '0 = Nessuna Maggiorazione;
    '1 = Maggiorazione per la redazione dei rapporti complementari

    Private CriterioCalcoloRevisione(20) As Short
    '1 = Calcolo in ragione dei giorni impiegati
    '2 = Calcolo in ragione delle pagine revisionate

    Private nPagineLM(20) As Short
    'Numero pagine revisionate a libretta delle misure

    Private nPagineRS(20) As Short
    'Numero pagine revisionate a registro e sommario

    Private SottoPeriodoTariffario(20) As Short
    'Sotto-Periodo di riferimento tariffario

    Private Aterp, Collaudatori_Funzionari, DPR554 As Boolean
    'Collaudi per lavori di urbanizzazione di opere da ATERP
    'Collaudi per Commissione di Collaudo di collaudatori, funzionari e figure equiparate

#End Region

#Region "LETTURA DEI DATI DELLA PARCELLA  IN CORSO"

    ''' <summary>
    ''' Reloads every module field from the saved note and returns False on any failure, after
    ''' closing the file. The header routine receives NomeFileUsato, and all later Input and
    ''' FileClose calls use the file number it holds afterwards; the detail values must be read in
    ''' exactly the order COA_DATI writes them.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim NomeFileUsato As Integer
        Dim nC As Integer

        NomeFileUsato = 0

        ' First record: collaudo type, member count, contract count and the three flags, in this
        ' order.
        Try

            'Legge i dati di intestazione
            If Not PiaModuloRutine.LeggeDatiIntestazione(NomeFileUsato, _
                                                         TipologiaPrestazione, _
                                                         Committente, _
                                                         Lavoro, _
                                                         Documentazione, _
                                                         Note, _
                                                         "") Then
                FileClose(NomeFileUsato)
                Return False
            End If

            'Lettura dati di dettaglio

            'Legge il primo record
            Input(NomeFileUsato, TipologiaDiCollaudo)
            Input(NomeFileUsato, NumeroMembri)
            Input(NomeFileUsato, NumeroContratti)
            Input(NomeFileUsato, Aterp)
            Input(NomeFileUsato, Collaudatori_Funzionari)
            Input(NomeFileUsato, DPR554)

            'Legge gli altri record
            For nC = 1 To NumeroContratti
                ' Thirteen values per contract, in the same order as the WriteLine in COA_DATI. A
                ' contract count above 20 in the file would index past the arrays, raise an
                ' exception and end in the Catch below with False.
                Input(NomeFileUsato, PeriodoTariffario(nC))
                Input(NomeFileUsato, Riparto(nC))
                Input(NomeFileUsato, ImportoLN(nC))
                Input(NomeFileUsato, ImportoMN(nC))
                Input(NomeFileUsato, ImportoRL(nC))
                Input(NomeFileUsato, ImportoRM(nC))
                Input(NomeFileUsato, Maggiorazione1(nC))
                Input(NomeFileUsato, Maggiorazione2(nC))
                Input(NomeFileUsato, Maggiorazione3(nC))
                Input(NomeFileUsato, CriterioCalcoloRevisione(nC))
                Input(NomeFileUsato, nPagineLM(nC))
                Input(NomeFileUsato, nPagineRS(nC))
                Input(NomeFileUsato, SottoPeriodoTariffario(nC))
            Next nC

            'Legge i dati complementari
            If Not PiaModuloRutine.LeggeDatiComplementari(NomeFileUsato) Then
                FileClose(NomeFileUsato)
                Return False
            End If

            ' Closed here on success; each failure path above and the Catch close it themselves.
            FileClose(NomeFileUsato)

        Catch ex As Exception
            FileClose(NomeFileUsato)
            ' Exceptions are reported as I/O error 3 with the note file name and message; callers
            ' only see False.
            PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, ex.Message)
            Return False
        End Try

        Return True

    End Function

#End Region

#End Region

#Region "FUNZIONI PUBBLICHE DEL MODULO"

#Region "PROCEDURE DI GESTIONE DEI DATI"

    ''' <summary>
    ''' Lets the user create or edit the note and saves it. Interrotto is set to True, with an early
    ''' return, whenever loading fails, the header input is cancelled, any dialog is abandoned or
    ''' the write fails; in those cases FileTemporaneo is left unchanged.
    ''' </summary>
    Public Sub COA_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim NomeFileUsato As Integer
        Dim nC As Integer

        TipologiaPrestazione = "COA"

        ' gNuovaParcella chooses between defaults and the saved file; either way every field is
        ' filled before the dialogs read them.
        If gNuovaParcella Then

            ReDim Committente(0)
            Committente(0) = ""

            ReDim Lavoro(0)
            Lavoro(0) = ""

            ReDim Documentazione(0)
            Documentazione(0) = ""

            ReDim Note(0)
            Note(0) = ""

            TipologiaDiCollaudo = 1
            NumeroMembri = 1
            NumeroContratti = 1

            Aterp = False
            Collaudatori_Funzionari = False
            DPR554 = False

            ' Resets all 20 slots, not just the first, so contracts added later in the dialog
            ' start from defaults: period 5, no riparto, zero amounts and surcharges, revision by
            ' days and sub-period 1.
            For nC = 1 To 20

                PeriodoTariffario(nC) = 5 'Periodo di riferimento tariffario

                Riparto(nC) = 1 'Senza Riparto

                ImportoLN(nC) = 0#
                ImportoMN(nC) = 0#
                ImportoRL(nC) = 0#
                ImportoRM(nC) = 0#

                Maggiorazione1(nC) = 0#
                Maggiorazione2(nC) = 0#
                Maggiorazione3(nC) = 0#

                CriterioCalcoloRevisione(nC) = 1

                nPagineLM(nC) = 0
                nPagineRS(nC) = 0

                SottoPeriodoTariffario(nC) = 1 'Sotto-Periodo di riferimento tariffario

            Next nC

            ' Also resets the shared gct globals; gctUrgenza is the percentage COA_ONORARIO
            ' applies as the urgency surcharge.
            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If

        End If

        'Rende visibili i dati correnti e ne permette la modifica
        If PiaModuloRutine.InputDatiIntestazione(Committente, _
                                                 Lavoro, _
                                                 Documentazione, _
                                                 Note) Then
        Else
            ' Cancelling the header input stops before the specific-data dialogs are shown.
            Interrotto = True : Exit Sub
        End If

        'DATI SPECIFICI

        Dim frmPIA_P_COA_1 As New PIA_5_P_COA_1
        With frmPIA_P_COA_1

            ' Combo indexes are zero-based while the stored codes start at 1, hence the -1 here
            ' and the +1 when reading back.
            .cboTipo.SelectedIndex = TipologiaDiCollaudo - 1
            .cboCommissione.SelectedIndex = NumeroMembri - 1
            .ciNumeroContratti.Valore = NumeroContratti

            If Aterp Then
                .chkATERP.CheckState = CheckState.Checked
            Else
                .chkATERP.CheckState = CheckState.Unchecked
            End If

            If Collaudatori_Funzionari Then
                .chkCollaudatore.CheckState = CheckState.Checked
            Else
                .chkCollaudatore.CheckState = CheckState.Unchecked
            End If

            If DPR554 Then
                .chk554.CheckState = CheckState.Checked
            Else
                .chk554.CheckState = CheckState.Unchecked
            End If

            .ShowDialog()

            ' Abandoning this dialog disposes it and exits before anything is written to file.
            If .Abbandona Then
                .Dispose() : Interrotto = True : Exit Sub
            End If

            TipologiaDiCollaudo = .cboTipo.SelectedIndex + 1

            ' Only a collaudo amministrativo keeps the member count, contract count and flags. Any
            ' other type is forced to one member, one contract and all flags off, matching
            ' COA_ONORARIO, which prints only ImportoLN(1) for that type.
            If TipologiaDiCollaudo = 1 Then
                NumeroMembri = .cboCommissione.SelectedIndex + 1
                NumeroContratti = .ciNumeroContratti.Valore

                Aterp = .chkATERP.Checked
                Collaudatori_Funzionari = .chkCollaudatore.Checked
                DPR554 = .chk554.Checked

            Else
                NumeroMembri = 1
                NumeroContratti = 1
                Aterp = False
                Collaudatori_Funzionari = False
                DPR554 = False

            End If

        End With
        frmPIA_P_COA_1.Dispose()

        ' One modal dialog per contract, shown in order; abandoning any of them stops the whole
        ' edit, so contracts already confirmed are changed only in memory.
        For nC = 1 To NumeroContratti

            Dim frmPIA_P_COA_2 As New PIA_5_P_COA_2
            With frmPIA_P_COA_2

                If TipologiaDiCollaudo = 1 Then
                    .CollaudoAmministrativo = True
                Else
                    .CollaudoAmministrativo = False
                End If

                If DPR554 Then
                    .DPR554 = True
                Else
                    .DPR554 = False
                End If

                .fraCONTRATTO.Text = "CONTRATTO n° " & Str(nC)

                .cdImporto1.Valore = ImportoLN(nC)
                .cdImporto2.Valore = ImportoMN(nC)
                .cdImporto3.Valore = ImportoRL(nC)
                .cdImporto4.Valore = ImportoRM(nC)

                If Riparto(nC) = 1 Then
                    .optRIPARTO1.Checked = True
                Else
                    .optRIPARTO2.Checked = True
                End If

                .cdMaggiorazioneCorsoOpera.Valore = Maggiorazione1(nC)

                .cdMaggiorazioneOpereManutenzione.Valore = Maggiorazione2(nC)

                ' Maggiorazione3 and SottoPeriodoTariffario hold checkbox states (0 unchecked, 1
                ' checked) and are copied straight to and from CheckState.
                .chkRedazioneGiudizi.CheckState = Maggiorazione3(nC)

                If CriterioCalcoloRevisione(nC) = 1 Then
                    .optREVISIONECONTABILE1.Checked = True
                Else
                    .optREVISIONECONTABILE2.Checked = True
                End If

                .ciNumeroPagine0.Valore = nPagineLM(nC)
                .ciNumeroPagine1.Valore = nPagineRS(nC)

                .chkDataPrestazione.CheckState = SottoPeriodoTariffario(nC)

                'Applica il valore predefinito se gli Importi sono nulli
                If ImportoLN(nC) + ImportoMN(nC) + ImportoRL(nC) + ImportoRM(nC) = 0 Then
                    ' When all four amounts are zero, the contract is treated as new and the last
                    ' decree in the list is preselected instead of the stored period.
                    .cboDecreti.SelectedIndex = .cboDecreti.Items.Count - 1
                Else
                    ' Period codes are list index plus 3, so stored period 5 selects index 2; this
                    ' must stay the inverse of the assignment made after the dialog.
                    .cboDecreti.SelectedIndex = PeriodoTariffario(nC) - 3
                End If

                .ShowDialog()

                If .Abbandona Then
                    .Dispose() : Interrotto = True : Exit Sub
                End If

                ' Maps the list index back to the period code; e.g. index 2 gives 2 + 1 + 2 = 5,
                ' and index 0 gives period 3.
                PeriodoTariffario(nC) = .cboDecreti.SelectedIndex + 1 + 2

                ImportoLN(nC) = .cdImporto1.Valore

                If .optRIPARTO1.Checked Then
                    Riparto(nC) = 1
                Else
                    Riparto(nC) = 2
                End If

                ' Only a collaudo amministrativo keeps maintenance amounts, reserves, surcharges
                ' and revision data. Otherwise they are reset to the new-note defaults, so no
                ' stale value reaches the fee calculation.
                If TipologiaDiCollaudo = 1 Then
                    ImportoMN(nC) = .cdImporto2.Valore
                    ImportoRL(nC) = .cdImporto3.Valore
                    ImportoRM(nC) = .cdImporto4.Valore

                    Maggiorazione1(nC) = .cdMaggiorazioneCorsoOpera.Valore
                    Maggiorazione2(nC) = .cdMaggiorazioneOpereManutenzione.Valore
                    Maggiorazione3(nC) = .chkRedazioneGiudizi.CheckState

                    If .optREVISIONECONTABILE1.Checked Then
                        CriterioCalcoloRevisione(nC) = 1
                    Else
                        CriterioCalcoloRevisione(nC) = 2
                    End If

                    nPagineLM(nC) = .ciNumeroPagine0.ValoreShort
                    nPagineRS(nC) = .ciNumeroPagine1.ValoreShort

                    SottoPeriodoTariffario(nC) = .chkDataPrestazione.CheckState

                Else
                    ImportoMN(nC) = 0#
                    ImportoRL(nC) = 0#
                    ImportoRM(nC) = 0#

                    Maggiorazione1(nC) = 0#
                    Maggiorazione2(nC) = 0#
                    Maggiorazione3(nC) = 0#

                    CriterioCalcoloRevisione(nC) = 1

                    nPagineLM(nC) = 0
                    nPagineRS(nC) = 0

                    SottoPeriodoTariffario(nC) = 1

                End If

            End With
            frmPIA_P_COA_2.Dispose()

        Next nC

        ' Writes the header through ScriveDatiIntestazione, then writes to the file number
        ' NomeFileUsato holds after that call. It writes one record of six general values and one
        ' record of thirteen values per contract, matching the read order in LeggeDatiParcella.
        Try

            'Scrive il file dei DATI di INTESTAZIONE della PARCELLA
            If Not PiaModuloRutine.ScriveDatiIntestazione(NomeFileUsato, _
                                                          TipologiaPrestazione, _
                                                          Committente, _
                                                          Lavoro, _
                                                          Documentazione, _
                                                          Note) Then
                FileClose(NomeFileUsato)
                Interrotto = True : Exit Sub
            End If

            'Scrive il file dei DATI DI DETTAGLIO della PARCELLA

            WriteLine(NomeFileUsato, TipologiaDiCollaudo, NumeroMembri, _
                                     NumeroContratti, Aterp, Collaudatori_Funzionari, DPR554)

            ' Only contracts 1 to NumeroContratti are saved; slots beyond it keep their values in
            ' memory but are not written.
            For nC = 1 To NumeroContratti
                WriteLine(NomeFileUsato, PeriodoTariffario(nC), Riparto(nC), _
                                         ImportoLN(nC), ImportoMN(nC), ImportoRL(nC), ImportoRM(nC), _
                                        Maggiorazione1(nC), Maggiorazione2(nC), Maggiorazione3(nC), _
                                        CriterioCalcoloRevisione(nC), _
                                        nPagineLM(nC), nPagineRS(nC), SottoPeriodoTariffario(nC))
            Next nC

            FileClose(NomeFileUsato)

        Catch ey As Exception
            ' A write failure closes the file through ChiudiFileDopoErrore, reports I/O error 6
            ' and returns with Interrotto set, so FileTemporaneo is not assigned.
            ChiudiFileDopoErrore(NomeFileUsato)
            PiaRutine_Segnalazioni.ErroreIO(6, "", ey.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Assigned only after a complete save.
        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

#End Region

#Region "CALCOLO DELL'ONORARIO"

    ''' <summary>
    ''' Prints the fee calculation for the saved note. It adds each contract's fees to
    ''' OnorarioParcella and its ancillary compensation to CompensiAccessoriParcella, so the
    ''' caller's starting values are kept and summed into. CalcoloEseguito becomes False on a
    ''' rate-file or note read failure, a failed header or conclusion print, a zero total, or any
    ''' exception; it is never set to True here.
    ''' </summary>
    Public Sub COA_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, _
                            Optional ByRef CompensiAccessoriParcella As Double = 0, _
                            Optional ByRef CalcoloEseguito As Boolean = True)

        Dim AccettabileApplicazioneTariffa As Boolean
        Dim nC As Integer
        Dim FileUsato As Integer
        Dim AliqBase, Percentuale_V1, Percentuale_V2 As Double
        Dim nPagine As Short
        Dim PercentualeMassima As Double
        Dim sFileCFCOA As String
        Dim ImportoPercentualeLN, ImportoPercentualeMN As Double
        Dim MaggiorazioneMN, MaggiorazioneCO, MaggiorazioneMO, MaggiorazioneGI, Urgenza As Double
        Dim ImportoOnorario As Double
        Dim ImportoRevisione As Double
        Dim ImportoOnorarioAccessori As Double
        Dim ImportoOnorarioComplessivo As Double
        Dim S As Integer
        Dim C As Double
        Dim TotaleContratto, CostoPagina As Double
        Dim IM_V1, IM_V2 As Double
        Dim Denominazione_Contratto As String
        Dim DescrizioneCommissione As String
        Dim PercentualeG As String
        Dim Lavori_Redazione_Giudizi As Double
        Dim Compenso_Revisione As Double
        Dim ImportoTotaleRevisione As Double
        Dim PercentualeVacazione As Double
        Dim NumFamiglie As Double
        Dim Maggiorazione_Commissione As Double
        Dim Riduzione_ATERP As Double
        Dim Compenso_ATERP As Double

        Try

#Region "Letture da File"

            ' Tariff names are indexed by PeriodoTariffario; index 0 is empty, so period codes 1
            ' to 5 index the list directly.
            Dim TabellaTARIFFA() As String = {"", _
                                              "D.M. 25-febbraio-1965", _
                                              "D.M. 18-novembre-1971", _
                                              "D.M. 13-aprile-1976", _
                                              "D.M. 29-giugno-1981", _
                                              "D.M. 11-giugno-1987"}

            'Valori delle Riduzioni ATERP
            Dim RidATERP() As Double = {0#, -33.33, -25#}

            ' Fixed 20 percent for the complementary reports surcharge, printed and applied only
            ' when Maggiorazione3 is 1.
            Lavori_Redazione_Giudizi = 20#

            ' CFCOA.PIA alternates text entries, read into sFileCFCOA and discarded, with the
            ' values used below. IM_V1 and IM_V2 are page rates for revision by pages,
            ' PercentualeVacazione and nPagine set the per-page share of the vacazione rate, and
            ' PercentualeMassima caps the revision fee. The file layout must match these reads
            ' exactly.
            Try
                'Ricava il compenso del Libretto delle Misure e della Revisione
                FileUsato = FreeFile()
                FileOpen(FileUsato, gsCartellaPia & "CFCOA.PIA", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)

                Input(FileUsato, sFileCFCOA)
                Input(FileUsato, sFileCFCOA)

                Input(FileUsato, IM_V1)
                Input(FileUsato, sFileCFCOA)
                Input(FileUsato, IM_V2)
                Input(FileUsato, sFileCFCOA)

                Input(FileUsato, sFileCFCOA)
                Input(FileUsato, PercentualeVacazione)

                Input(FileUsato, sFileCFCOA)

                Input(FileUsato, nPagine)
                Input(FileUsato, sFileCFCOA)
                Input(FileUsato, PercentualeMassima)

                FileClose(FileUsato)
            Catch ex As Exception
                ' A failure here stops before any printing and reports I/O error 2 for the rate
                ' file.
                FileClose(FileUsato)
                PiaRutine_Segnalazioni.ErroreIO(2, "CFCOA.PIA", ex.Message)
                CalcoloEseguito = False : Exit Sub
            End Try

            'Legge i dati della parcella.
            If Not LeggeDatiParcella() Then
                ' The fee is computed from the saved file, not from the fields in memory, so edits
                ' count only once COA_DATI has written them.
                CalcoloEseguito = False : Exit Sub
            End If

            'Stampa intestazione del documento (Committente, Lavoro)
            If Not gbMultiPrestazione Then
                ' In a multi-service printout the header, and later the conclusion, are not
                ' printed here.
                If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", NumeroMembri > 1, False, 0) Then
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

            ' Type 1 lists each nonzero amount per contract plus the contract total; any other
            ' type lists only ImportoLN(1).
            If TipologiaDiCollaudo = 1 Then

                Stampa_StringaCentrata(giFileOutput, "SPECIFICA degli IMPORTI di COLLAUDO", 0, True, True, 20, 20)
                Stampa_RigheVuote(giFileOutput, 1)

                For nC = 1 To NumeroContratti

                    If NumeroContratti <> 1 Then
                        Stampa_Paragrafo(giFileOutput, 3, "CONTRATTO n° " & nC.ToString & " :", True)
                    End If

                    If ImportoLN(nC) <> 0 Then
                        Call ScriveIMPORTO(6, "IMPORTO LORDO OPERE E FORNITURE", ImportoLN(nC), 45, False, True)
                    End If

                    If ImportoMN(nC) <> 0 Then
                        Call ScriveIMPORTO(6, "IMPORTO LORDO LAVORI DI MANUTENZIONE", ImportoMN(nC), 45, False, True)
                    End If

                    If ImportoRL(nC) <> 0 Then
                        Call ScriveIMPORTO(6, "IMPORTO RISERVE SU OPERE E FORNITURE", ImportoRL(nC), 45, False, True)
                    End If

                    If ImportoRM(nC) <> 0 Then
                        Call ScriveIMPORTO(6, "IMPORTO RISERVE SU LAVORI MANUTENZIONE", ImportoRM(nC), 45, False, True)
                    End If

                    If NumeroContratti <> 1 Then
                        Call ScriveIMPORTO(10, "  IMPORTO TOTALE DEL CONTRATTO", ImportoLN(nC) + ImportoMN(nC) + ImportoRL(nC) + ImportoRM(nC), 45, True, True)
                    Else
                        Call ScriveIMPORTO(10, "  IMPORTO DEL CONTRATTO", ImportoLN(nC) + ImportoMN(nC) + ImportoRL(nC) + ImportoRM(nC), 45, True, True)
                    End If

                Next nC

            Else
                'Stampa SPECIFICA degli Importi
                Stampa_StringaCentrata(giFileOutput, "SPECIFICA degli IMPORTI", 0, True, True, 20, 20)
                Stampa_RigheVuote(giFileOutput, 1)

                'Verifica a partire dalla voce Certificato di Regolare Esecuzione
                If ImportoLN(1) <> 0 Then
                    Call ScriveIMPORTO(6, "IMPORTO CERTICATO REGOLARE ESECUZIONE", ImportoLN(1), 45, True, True)
                End If

            End If

            Stampa_RigheVuote(giFileOutput, 1)

#End Region

#Region "Calcolo degli Onorari"

            Stampa_RigheVuote(giFileOutput, 1)

            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI secondo L. 143/49", 0, True, True, 20, 20)

            If NumeroMembri > 1 Then
                Stampa_StringaCentrata(giFileOutput, "per l'intera commissione di collaudo", 0, True, True, 20, 20)
            End If

            Stampa_RigheVuote(giFileOutput, 1)

            ' For each contract, the base fee comes from the Table C percentages. Then come, in
            ' order, the in-progress, maintenance, commission, ATERP and complementary reports
            ' adjustments, most of them on the running sum before them. Revision, ancillary
            ' compensation and urgency follow.
            For nC = 1 To NumeroContratti

                If NumeroContratti <> 1 Then
                    Stampa_RigheVuote(giFileOutput, 1)
                    Stampa_StringaCentrata(giFileOutput, "COMPETENZE RELATIVE AL CONTRATTO n° " & nC.ToString, 0, True, True, 20, 20)
                    Stampa_RigheVuote(giFileOutput, 1)
                End If

                ' Reserves join their own class: opere reserves join ImportoLN and maintenance
                ' reserves join ImportoMN. E.g. LN 200000, RL 10000, MN 40000 and RM 0 give 210000
                ' and 40000, for a total of 250000.
                ImportoPercentualeLN = ImportoLN(nC) + ImportoRL(nC)
                ImportoPercentualeMN = ImportoMN(nC) + ImportoRM(nC)
                TotaleContratto = ImportoPercentualeLN + ImportoPercentualeMN

                'Calcola la Percentuale sull'ONORARIO BASE.
                S = 1
                ' S numbers the printed items. PercentualeG collects the numbers of the items the
                ' ancillary percentage is applied to, e.g. "1-2" after an in-progress surcharge.
                PercentualeG = "1"
                ' A zero or negative total skips the base fee, and with it every surcharge that
                ' needs a nonzero ImportoOnorario or MaggiorazioneMN.
                If TotaleContratto > 0 Then
                    If TipologiaDiCollaudo = 1 Then
                        Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "ONORARIO BASE A PERCENTUALE (artt. 19a...19f Legge 143/49)", True)
                    Else
                        Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "ONORARIO BASE A PERCENTUALE", True)
                    End If

                    Denominazione_Contratto = "Tabella C"
                    If Riparto(nC) = 1 Then
                        Denominazione_Contratto &= " (senza riparto)"
                    Else
                        Denominazione_Contratto &= " (con riparto)"
                    End If

                    ' PeriodoTariffario must lie in 1 to 5 to index TabellaTARIFFA.
                    Denominazione_Contratto &= " del " & TabellaTARIFFA(PeriodoTariffario(nC))

                    Stampa_Paragrafo(giFileOutput, 5, Denominazione_Contratto, False)

                    ' PercentualeDoppia fills AliqBase, Percentuale_V1 and Percentuale_V2 for the
                    ' total and returns whether the two-rate split applies; when it returns False,
                    ' only Percentuale_V1 is used, on the whole total.
                    AccettabileApplicazioneTariffa = PercentualeDoppia(Riparto(nC), PeriodoTariffario(nC), _
                                                     TotaleContratto, AliqBase, Percentuale_V1, Percentuale_V2)

                    ' For a type 2 note only, a nonzero gacRidTabC cuts both percentages
                    ' proportionally; e.g. gacRidTabC 20 turns 1.5 into 1.5 * 0.8 = 1.2.
                    If TipologiaDiCollaudo = 2 Then
                        If gacRidTabC <> 0 Then
                            Percentuale_V1 = Percentuale_V1 * (1 - gacRidTabC / 100#)
                            Percentuale_V2 = Percentuale_V2 * (1 - gacRidTabC / 100#)

                            Stampa_Paragrafo(giFileOutput, 5, "Con riduzione delle Percentuali del " & sTronca(gacRidTabC, -2) & "%", False)
                        End If
                    End If

                    Call StampaPercentuali(AccettabileApplicazioneTariffa, Percentuale_V1, Percentuale_V2, AliqBase, _
                                           TotaleContratto, 5, "")

                    ' Split case: Percentuale_V1 is applied to AliqBase and Percentuale_V2 to the
                    ' rest of the total, and the two printed results are summed.
                    If AccettabileApplicazioneTariffa Then
                        '---O.B.P.V. = Perc_V1 * Ponderale + Perc_V2 * (Importo - Ponderale)
                        ImportoOnorario = ScriveONORARIO(5, "", Percentuale_V1, 30, AliqBase, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                        '---O.R.P.V. = Perc_V1 * Ponderale + Perc_V2 * (Importo - Ponderale)
                        ImportoOnorario = ImportoOnorario + ScriveONORARIO(5, "", Percentuale_V2, 30, TotaleContratto - AliqBase, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                        ' MaggiorazioneMN is the part of the base fee due to maintenance, computed
                        ' on ImportoPercentualeMN with the same split as the base fee. E.g.
                        ' AliqBase 100000, V1 2, V2 1.5 and maintenance 150000 give 2000 + 750 =
                        ' 2750; maintenance 80000 gives 2 percent of 80000 = 1600.
                        If ImportoPercentualeMN >= AliqBase Then
                            Dim vT1 As Double = Percentuale_V1 / 100 * AliqBase + Percentuale_V2 / 100 * (ImportoPercentualeMN - AliqBase)

                            MaggiorazioneMN = Tronca(vT1, 2, "")
                        Else
                            Dim vT1 As Double = Percentuale_V1 / 100 * ImportoPercentualeMN
                            'Maggiorazione LAVORI di MANUTENZIONE
                            'Compenso = (Per.V1 * Ponder.) / 100 + (Per.V2 * Aliq.) / 100
                            'Ponder. = Importo Contratto - Aliquota Base

                            MaggiorazioneMN = Tronca(vT1, 2, "")
                        End If

                        'In questo caso Lo riscrive in relazione alla percentuale degli onorari
                        If ImportoPercentualeMN <> 0 Then
                            ' The maintenance share is only shown, not added, and only when a
                            ' maintenance surcharge is set; it feeds MaggiorazioneMO below.
                            If Maggiorazione2(nC) > 0 Then
                                Stampa_Paragrafo(giFileOutput, 5, "di cui per Lavori di Manutenzione : Euro " & sTronca(MaggiorazioneMN, -2), False)
                            End If
                        End If

                    Else
                        ' Single-rate case: Percentuale_V1 is applied to the whole total and to
                        ' the maintenance part alike.
                        ImportoOnorario = ScriveONORARIO(5, "", Percentuale_V1, 30, TotaleContratto, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                        'Maggiorazione LAVORI di MANUTENZIONE
                        Dim vT1 As Double = Percentuale_V1 / 100 * ImportoPercentualeMN
                        MaggiorazioneMN = Tronca(vT1, 2, "")

                        'In questo caso Lo riscrive in relazione alla percentuale degli onorari
                        If ImportoPercentualeMN <> 0 Then
                            If Maggiorazione2(nC) > 0 Then
                                Stampa_Paragrafo(giFileOutput, 5, "di cui per Lavori di Manutenzione : Euro " & sTronca(MaggiorazioneMN, -2), False)
                            End If
                        End If

                    End If

                Else
                    ' Zeroing both here keeps the previous contract's values out of the surcharges
                    ' below.
                    ImportoOnorario = 0#
                    MaggiorazioneMN = 0#
                End If

                'Calcola la Maggiorazione in caso di Collaudo in Corso d'Opera.
                If ImportoOnorario <> 0 AndAlso Maggiorazione1(nC) > 0 Then
                    ' In-progress surcharge: Maggiorazione1 percent of the base fee, e.g. 10 on
                    ' 5000 gives 500.
                    S = S + 1 : PercentualeG = PercentualeG & "-" & S.ToString

                    Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " MAGGIORAZIONE PER COLLAUDO IN CORSO D'OPERA : " & Maggiorazione1(nC).ToString & "%", True)
                    MaggiorazioneCO = ScriveONORARIO(5, "", Maggiorazione1(nC), 102, ImportoOnorario, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    MaggiorazioneCO = 0#
                End If

                'Calcola la Maggiorazione per i Lavori di Manutenzione.
                If MaggiorazioneMN <> 0 AndAlso Maggiorazione2(nC) > 0 Then
                    S = S + 1 : PercentualeG = PercentualeG & "-" & S.ToString

                    Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " MAGGIORAZIONE PER LAVORI DI MANUTENZIONE : " & Maggiorazione2(nC).ToString & "%", True)
                    ' The maintenance surcharge is taken on MaggiorazioneMN, not on the
                    ' maintenance amount; e.g. 10 percent of 2750 gives 275.
                    MaggiorazioneMO = ScriveONORARIO(5, "", Maggiorazione2(nC), 102, MaggiorazioneMN, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    MaggiorazioneMO = 0#
                End If

                ' Whether this subtotal line is printed depends on Maggiorazione1 alone.
                If Maggiorazione1(nC) > 0 Then
                    Call ScriveONORARIO(-1, "Sommano : ", ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                'Calcola la Maggiorazione relativa alle Commissioni di Collaudo.
                If NumeroMembri > 1 Then
                    ' The commission surcharge is applied to the base fee plus the two surcharges
                    ' above. With DPR554 it is 25 percent per member beyond the first (3 members
                    ' give 50 percent), and its item number joins PercentualeG; otherwise it is 70
                    ' percent for 2 members and 120 percent for 3 or more.
                    S = S + 1
                    If DPR554 Then
                        NumFamiglie = 25 * (NumeroMembri - 1)
                        DescrizioneCommissione = " MAGGIORAZIONE PER COMMISSIONE (n°" & NumeroMembri.ToString & " membri) : " & NumFamiglie.ToString & " %"
                        PercentualeG = PercentualeG & "-" & S.ToString
                        Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & DescrizioneCommissione, True)
                        Maggiorazione_Commissione = ScriveONORARIO(5, "", NumFamiglie, 102, ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    Else
                        If NumeroMembri = 2 Then
                            DescrizioneCommissione = " MAGGIORAZIONE PER COMMISSIONE (n°2 membri) : 70%"
                        Else
                            DescrizioneCommissione = " MAGGIORAZIONE PER COMMISSIONE (n°3 o più membri) : 120%"
                        End If
                        Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & DescrizioneCommissione, True)
                        ' VB converts True to -1, so -70 * (2 members) gives 70 and -120 * (3 or
                        ' more) gives 120; only one term is nonzero when NumeroMembri > 1.
                        Maggiorazione_Commissione = ScriveONORARIO(5, "", -70# * (NumeroMembri = 2) - 120# * (NumeroMembri >= 3), 102, ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                Else
                    Maggiorazione_Commissione = 0#
                End If

                If Maggiorazione_Commissione <> 0 Then
                    Call ScriveONORARIO(-1, "Sommano : ", ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + Maggiorazione_Commissione, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                'Calcola la Riduzione Aterp se l'importo E' per Lavori Manutenzione di Edilizia Economica Popolare
                If Aterp Then
                    ' The ATERP reduction is a negative percentage from RidATERP: -33.33 with
                    ' Collaudatori_Funzionari, -25 otherwise. It applies to the running sum
                    ' including the commission, so Compenso_ATERP comes out negative; its item
                    ' number is not added to PercentualeG.
                    S = S + 1

                    If Collaudatori_Funzionari Then
                        Riduzione_ATERP = RidATERP(1)
                    Else
                        Riduzione_ATERP = RidATERP(2)
                    End If

                    Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " RIDUZIONE per LAVORI di EDILIZIA ECON. e POPOLARE : " & sTronca(Riduzione_ATERP, 2) & "%", True)
                    Compenso_ATERP = ScriveONORARIO(5, "", Riduzione_ATERP, 102, ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + Maggiorazione_Commissione, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    Compenso_ATERP = 0#
                End If

                If Compenso_ATERP <> 0 Then
                    Call ScriveONORARIO(-1, "Sommano : ", ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + Maggiorazione_Commissione + Compenso_ATERP, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                'Calcola la maggiorazione per la Redazione dei Rapporti Complementari.
                If (ImportoOnorario <> 0) AndAlso (Maggiorazione3(nC) = 1) Then
                    ' Applies only when the stored checkbox state is exactly 1, at 20 percent of
                    ' the running sum including the ATERP reduction.
                    S = S + 1 : PercentualeG = PercentualeG & "-" & S.ToString

                    Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " MAGGIORAZIONE PER REDAZIONE RAPPORTI COMPLEMENTARI : " & sTronca(Lavori_Redazione_Giudizi, 2) & "%", True)
                    MaggiorazioneGI = ScriveONORARIO(5, "", Lavori_Redazione_Giudizi, 102, ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + Maggiorazione_Commissione + Compenso_ATERP, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Else
                    MaggiorazioneGI = 0#
                End If

                'Calcola gli Onorari per la Revisione
                Select Case CriterioCalcoloRevisione(nC)
                    ' Revision by time: the vacazione rate from CostoVacazione, times
                    ' PercentualeVacazione percent per nPagine pages, times the revised pages.
                    ' Only the libretto pages nPagineLM count here.
                    Case 1

                        If nPagineLM(nC) <> 0 Then
                            Compenso_Revisione = CostoVacazione(PeriodoTariffario(nC), SottoPeriodoTariffario(nC))

                            S = S + 1
                            Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " ONORARIO PER REVISIONE TECNICO-CONTABILE", True)

                            ' E.g. rate 56.81, PercentualeVacazione 50, nPagine 10 and 20 pages
                            ' give 0.5 * 20 * 56.81 / 10 = 56.81.
                            ImportoRevisione = Tronca(PercentualeVacazione / 100 * nPagineLM(nC) * Compenso_Revisione / nPagine, 2, "")

                            'Verifica massimale di legge percentuale/pagine vacazione
                            'Percentuale Max
                            If ImportoRevisione > (PercentualeMassima / 100 * ImportoOnorario) Then
                                ' Above PercentualeMassima percent of the base fee, the revision
                                ' fee is replaced by that capped amount, as returned by the
                                ' printing call.
                                Stampa_Paragrafo(giFileOutput, 5, "Percentuale Massima sull'Onorario Base    :" & Str(PercentualeMassima) & "%", False)
                                ImportoRevisione = ScriveONORARIO(5, "", ImportoOnorario, -2, PercentualeMassima, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            Else

                                Stampa_Paragrafo(giFileOutput, 5, "Compenso Orario della Vacazione         : " & sTronca(Compenso_Revisione, -2) & " €", False)
                                Stampa_Paragrafo(giFileOutput, 5, "Pagine di contabilità revisionate       :" & Str(nPagineLM(nC)), False)
                                Stampa_Paragrafo(giFileOutput, 5, "Percentuale della Vacazione             :" & Str(PercentualeVacazione) & "%", False)
                                Stampa_Paragrafo(giFileOutput, 5, "Pagine per la Percentuale di Vacazione  :" & Str(nPagine), False)

                                ' Per-page cost equals rate * PercentualeVacazione / 100 /
                                ' nPagine; with the numbers above, 56.81 / 20 = 2.8405, and 20
                                ' pages give the same 56.81. The printed result is discarded;
                                ' ImportoRevisione keeps the value computed above.
                                CostoPagina = Compenso_Revisione / (nPagine / (PercentualeVacazione / 100))

                                Stampa_Paragrafo(giFileOutput, 5, "Compenso per Pagina                     : " & sTronca(CostoPagina, 7) & " €", False)
                                Call ScriveONORARIO(5, "pagine n° ", nPagineLM(nC), 0, CostoPagina, 7, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                            End If

                        Else
                            ImportoRevisione = 0#
                        End If

                    ' Revision by pages: libretto pages at IM_V1 and register pages at IM_V2, both
                    ' rates from CFCOA.PIA, summed.
                    Case 2

                        If (nPagineLM(nC) + nPagineRS(nC)) <> 0 Then
                            S = S + 1

                            Stampa_Paragrafo(giFileOutput, 1, Format(S, "# -") & " ONORARIO PER REVISIONE TECNICO-CONTABILE", True)

                            ImportoRevisione = 0#
                            If nPagineLM(nC) <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 5, "a) libretti delle misure e allegati", False)
                                ImportoRevisione = ScriveONORARIO(9, "pagine n° ", nPagineLM(nC), 0, IM_V1, 7, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            End If

                            If nPagineRS(nC) <> 0 Then
                                Stampa_Paragrafo(giFileOutput, 5, "b) registri di contabilità e sommari", False)
                                ImportoRevisione = ImportoRevisione + ScriveONORARIO(9, "pagine n° ", nPagineRS(nC), 0, IM_V2, 7, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                            End If

                        Else
                            ImportoRevisione = 0#
                        End If

                End Select

                'Calcola i Compensi Accessori.
                C = PercentualeCompensiAccessori(TotaleContratto)

                ' Base for the ancillary percentage: the base fee plus the in-progress,
                ' maintenance and complementary reports surcharges, plus the commission surcharge
                ' only with DPR554. The ATERP reduction and the revision fee are left out; C comes
                ' from PercentualeCompensiAccessori on the contract total.
                ImportoTotaleRevisione = ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + MaggiorazioneGI

                If DPR554 Then
                    ImportoTotaleRevisione = ImportoTotaleRevisione + Maggiorazione_Commissione
                End If

                If TipologiaDiCollaudo = 1 Then
                    ' For type 1, the value returned by StampaCompensiAccessori is overwritten
                    ' below by C percent of ImportoTotaleRevisione.
                    ImportoOnorarioAccessori = StampaCompensiAccessori(S, 0, TotaleContratto, 1, 0, 0, True, True, C)

                    If PercentualeG = "1" Then
                        Stampa_Paragrafo(giFileOutput, 5, "La percentuale è applicata all'onorario " & PercentualeG, False)
                    Else
                        Stampa_Paragrafo(giFileOutput, 5, "La percentuale è applicata alla somma degli onorari " & PercentualeG, False)
                    End If

                    ' Without DPR554, a commission passes NumeroMembri as an extra argument to the
                    ' printed calculation.
                    If (NumeroMembri = 1) OrElse (DPR554 = True) Then
                        ImportoOnorarioAccessori = ScriveONORARIO(5, "", C, 102, ImportoTotaleRevisione, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    Else
                        Stampa_Paragrafo(giFileOutput, 5, "Numero Membri Commissione di Collaudo : " & NumeroMembri.ToString, False)
                        'Numero Membri Commissione di Collaudo
                        ImportoOnorarioAccessori = ScriveONORARIO(5, "", C, 102, ImportoTotaleRevisione, -2, NumeroMembri, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If

                Else
                    ' Other types take the ancillary compensation straight from
                    ' StampaCompensiAccessori, using ImportoLN(1) and ImportoTotaleRevisione.
                    ImportoOnorarioAccessori = StampaCompensiAccessori(S, 0, ImportoLN(1), ImportoTotaleRevisione, 0, 0, True, False, 0)
                End If

                'Calcola la Maggiorazione per Speciale Urgenza.
                If gctUrgenza <> 0 Then
                    ' Urgency applies gctUrgenza percent to everything so far, revision and
                    ' ancillary compensation included. Urgenza is assigned only here, so with
                    ' gctUrgenza zero it stays 0 for all contracts.
                    Dim Imp As Double = ImportoOnorario + Compenso_ATERP + MaggiorazioneCO + MaggiorazioneMO + MaggiorazioneGI + Maggiorazione_Commissione + ImportoRevisione + ImportoOnorarioAccessori

                    TracciaLinea(-1, -1)
                    Call ScriveONORARIO(-1, "Onorario : ", Imp, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

                    S = S + 1
                    Stampa_Paragrafo(giFileOutput, 0, Format(S, "# - ") & "MAGGIORAZIONE PER SPECIALE URGENZA (art.2 Legge 143/49)", True)
                    Stampa_Paragrafo(giFileOutput, 5, "sull'Onorario maggiorabile di € " & Imp.ToString("N"), False)
                    Urgenza = ScriveONORARIO(5, "", gctUrgenza, 102, Imp, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If

                'Calcola l'onorario totale di tutte le competenze.
                ImportoOnorarioComplessivo = ImportoOnorario + MaggiorazioneCO + MaggiorazioneMO + MaggiorazioneGI + Maggiorazione_Commissione + Compenso_ATERP + ImportoRevisione + Urgenza

                ' ImportoOnorarioComplessivo excludes the ancillary compensation, which is printed
                ' in the total but accumulated separately into CompensiAccessoriParcella.
                TracciaLinea(-1, -1)

                If NumeroContratti <> 1 Then
                    Call ScriveONORARIO(-1, "Onorario Totale del Contratto :", ImportoOnorarioComplessivo + ImportoOnorarioAccessori, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                Else
                    Call ScriveONORARIO(-1, "Onorario Totale :", ImportoOnorarioComplessivo + ImportoOnorarioAccessori, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If

                ' Adds to the incoming ByRef value rather than replacing it, so totals build up
                ' across contracts and across calls.
                OnorarioParcella = OnorarioParcella + ImportoOnorarioComplessivo

                CompensiAccessoriParcella = CompensiAccessoriParcella + ImportoOnorarioAccessori

            Next nC

#End Region

            ' Checks the accumulated total, including any value the caller passed in; zero
            ' finalizes the output and reports the calculation as not done.
            If OnorarioParcella = 0 Then
                Finalizza_FileRTF(giFileOutput) : CalcoloEseguito = False : Exit Sub
            End If

            'Stampa la conclusione della parcella
            If Not gbMultiPrestazione Then
                ' A failed conclusion print is reported as calculation error 4.
                If Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, _
                                         0) Then
                    PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any other exception, including one raised while printing, is reported as calculation
            ' error 2.
            PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub


    ''' <summary>
    ''' Returns the vacazione rate for a tariff period; COA_ONORARIO uses it as the basis of
    ''' revision by time. Periods 1 to 4 have one rate each. Period 5 depends on SottoPeriodo, the
    ''' stored checkbox state, where 0 and 1 give different rates; any other period or sub-period
    ''' returns 0.
    ''' </summary>
    Private Function CostoVacazione(ByVal PeriodoTariffario As Short, ByVal SottoPeriodo As Short) As Double
        Dim Compenso As Double

        Compenso = 0#

        Select Case PeriodoTariffario
            Case 1
                Compenso = 1.55
            Case 2
                Compenso = 1.782
            Case 3
                Compenso = 3.72
            Case 4
                Compenso = 6.2
            Case 5
                Select Case SottoPeriodo
                    'Versione Base
                    Case 0
                        Compenso = 9.3
                        'Sotto-Versione
                    Case 1
                        Compenso = 56.81
                End Select
        End Select

        Return Compenso

    End Function

#End Region

#End Region

End Module
