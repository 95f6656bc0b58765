''' <summary>
''' Prepares and prices a fee note whose service type is "PDL". PDL_DATI collects the header, the
''' type, up to 20 lots and the certificate answer through dialogs, then saves them. PDL_ONORARIO
''' reads the saved data back through LeggeDatiParcella, groups consecutive lots of equal class and
''' sums their amounts per group. It then prints the design, variant, works-direction, accounting,
''' price-revision and certificate sections that the data calls for, and ends with accessory fees
''' and the total. Both routines share the module-level fields, so whatever filled them last is what
''' the next step sees.
''' </summary>
Module PiaModuloPDL


    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' Header text arrays, indexed from 0; a new fee gives each one a single empty line.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    ''' <summary>
    ''' "NORMALE" selects the full design-fee rules in PDL_ONORARIO; any other value bases the
    ''' design fee on the N4 sums alone.
    ''' </summary>
    Dim Tipologia As String
    ''' <summary>
    ''' Number of lots in use, held in Dati(1) to Dati(nLotti); a stored count above 20 overruns
    ''' Dati and ends in the read's error handler.
    ''' </summary>
    Dim nLotti As Integer
    ''' <summary>
    ''' Slots 0 to 20. Lots use 1 to nLotti, and slot 0 is never read or written, so it only serves
    ''' as the "previous class" before lot 1 when lots are grouped.
    ''' </summary>
    Dim Dati(20) As PiaModuloRutine.DatiLotto
    ''' <summary>
    ''' 'A' treats N2, N3 and N5 as supplementary, varied and suppressed works summed per class; any
    ''' other value takes the variant path that compares original and varied amounts.
    ''' </summary>
    Dim Perizia As Char
    ''' <summary>
    ''' Holds "SI" or "NO"; only "SI" enables the certificate section of the fee.
    ''' </summary>
    Dim sCertificatoRegolareEsecuzione As String
    Dim RevisionePrezzi As Boolean
    ''' <summary>
    ''' File number of Contabilita.tmp while it is open, and 0 once closed;
    ''' ScriviSuFileDatiContabilita opens it and PDL_ONORARIO or its error handler closes it.
    ''' </summary>
    Dim bFileDiContabilita As Integer


    ''' <summary>
    ''' Fills the module fields from the saved fee data and returns True only when every field,
    ''' including the complementary data, was read; every failure path closes the file.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim lFile As Integer = 0
        Dim i As Integer

        LeggeDatiParcella = False

        On Error GoTo Errore

        ' The header reader leaves the file positioned at the detail data, which must follow in
        ' exactly the order PDL_DATI writes it.
        If Not PiaModuloRutine.LeggeDatiIntestazione(lFile, TipologiaPrestazione, Committente, Lavoro, _
                  Documentazione, Note, "") Then
            FileClose(lFile)
            Exit Function
        Else

            Input(lFile, Tipologia)
            Input(lFile, sCertificatoRegolareEsecuzione)

            'Lotto
            Input(lFile, nLotti)
            ' Each lot takes 16 values in a fixed order that matches the single WriteLine per lot
            ' in PDL_DATI; a change on one side shifts every later value on the other.
            For i = 1 To nLotti
                'Classe del Lotto
                Input(lFile, Dati(i).Classe)
                'Tariffa del Lotto
                Input(lFile, Dati(i).Tariffa)
                ' Lavori
                '1 - Progetto Nuovo
                Input(lFile, Dati(i).N1)
                '2 - Lavori Suppl.
                Input(lFile, Dati(i).N2)
                '3 - Lavori Variat
                Input(lFile, Dati(i).N3)
                '4 - Da Eseguire
                Input(lFile, Dati(i).N4)
                '5 - Soppressi
                Input(lFile, Dati(i).N5)
                '6 - Eseguiti Prec
                Input(lFile, Dati(i).N6)
                '7 - Progetti
                Input(lFile, Dati(i).N7)
                '8 - Non Progett.
                Input(lFile, Dati(i).N8)
                'Incarico 1
                Input(lFile, Dati(i).S1)
                'Incarico 2
                Input(lFile, Dati(i).S2)
                'Incarico 3
                Input(lFile, Dati(i).S3)
                'Incarico 4
                Input(lFile, Dati(i).S4)
                'File di Contabilita'
                Input(lFile, Dati(i).B1)
                'Localita'
                Input(lFile, Dati(i).S9)
            Next

            ' These two values are written together on one line after the lots.
            Input(lFile, Perizia)
            Input(lFile, RevisionePrezzi)
            ' The complementary data comes last, so it must be read after the lot table and the
            ' two flags.
            If Not PiaModuloRutine.LeggeDatiComplementari(lFile) Then
                FileClose(lFile)
                Exit Function
            End If
            FileClose(lFile)
        End If


        ' Reached only when the whole file has been consumed without error.
        LeggeDatiParcella = True

        Exit Function

' The return value is still False from the start, so callers see a failure after the I/O error has
' been reported with the data file name.
Errore:
        FileClose(lFile)
        PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, Err.Description)
        Exit Function

    End Function


    ''' <summary>
    ''' Collects the header, the type, the lots and the certificate answer through dialogs and writes
    ''' them to $tempPIA in the order LeggeDatiParcella reads them. Interrotto is set True on every
    ''' cancel or write failure and is never set back to False here.
    ''' </summary>
    Public Sub PDL_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        ' Receives the file number that ScriveDatiIntestazione writes to, and the detail lines are
        ' then appended to that same file.
        Dim NomeFileUsato As Integer
        Dim i As Integer

        TipologiaPrestazione = "PDL"

        ' A new fee starts from defaults. Otherwise the saved data is loaded first so the dialogs
        ' show it.
        If gNuovaParcella Then

            ' Each array keeps one empty entry so later header handling always has a line to work
            ' with.
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            Tipologia = "NORMALE"
            sCertificatoRegolareEsecuzione = "NO"
            RevisionePrezzi = False
            nLotti = 0

            ' The complementary globals are reset as well, so reductions, advances and surcharges
            ' of an earlier fee are not carried into a new one.
            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            ' Editing an existing fee needs its saved data; if it cannot be read, the whole entry
            ' is abandoned.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If

        End If

        ' Slots past the lots read are emptied, so lots of an earlier fee do not reach the form. The
        ' first lot of a new fee starts from class 1/a and the latest tariff.
        For i = nLotti + 1 To 20
            Dati(i) = New PiaModuloRutine.DatiLotto("", "")
        Next
        If nLotti = 0 Then Dati(1) = New PiaModuloRutine.DatiLotto("1/a", "5")

        'Rende visibili i dati correnti e ne permette la modifica
        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        ' True means the choice was abandoned.
        If PiaModuloRutine.ScegliTipologia(Tipologia) Then
            Interrotto = True : Exit Sub
        End If

        'DATI SPECIFICI (lotti)
        Dim frmPIA_P_PDL_1 As New PIA_5_P_PDL_1
        With frmPIA_P_PDL_1

            ' The form receives all 20 slots through its indexed default property, including the
            ' emptied ones past nLotti.
            .NumeroLotti = nLotti
            For i = 1 To 20
                frmPIA_P_PDL_1(i) = Dati(i)
            Next
            .RevisionePrezzi.Checked = RevisionePrezzi

            .ShowDialog()

            If .Abbandona Then
                .Dispose() : Interrotto = True : Exit Sub
            End If

            ' Only the first nLotti slots are copied back; slots beyond a reduced count keep older
            ' values but are never written, because the write loop stops at nLotti.
            nLotti = .NumeroLotti
            For i = 1 To nLotti
                Dati(i) = frmPIA_P_PDL_1(i)
            Next
            RevisionePrezzi = .RevisionePrezzi.Checked

        End With
        frmPIA_P_PDL_1.Dispose()

        ' Answer 1 is NO and answer 2 is SI.
        Dim frmCertificato As New PIA_5_C_ScelteVarie
        With frmCertificato
            .Tipo = 1
            If sCertificatoRegolareEsecuzione = "SI" Then .Risposta = 2 Else .Risposta = 1
            .ShowDialog()
            If .Abbandona Then
                .Dispose() : Interrotto = True : Exit Sub
            End If
            If .Risposta = 2 Then sCertificatoRegolareEsecuzione = "SI" Else sCertificatoRegolareEsecuzione = "NO"
        End With
        frmCertificato.Dispose()

        ' The lot form follows the current setting of the variant kind, so that is what is saved.
        Perizia = gcpPerizie

        Try

            'Scrive il file dei DATI di INTESTAZIONE della PARCELLA
            If Not PiaModuloRutine.ScriveDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(NomeFileUsato)
                Interrotto = True : Exit Sub
            End If

            'Scrive il file dei DATI DI DETTAGLIO della PARCELLA
            WriteLine(NomeFileUsato, Tipologia)
            WriteLine(NomeFileUsato, sCertificatoRegolareEsecuzione)
            WriteLine(NomeFileUsato, nLotti)
            For i = 1 To nLotti
                With Dati(i)
                    WriteLine(NomeFileUsato, .Classe, .Tariffa, .N1, .N2, .N3, .N4, .N5, .N6, .N7, .N8, _
                                             .S1, .S2, .S3, .S4, .B1, .S9)
                End With
            Next
            ' Written as one line, read back as two consecutive values.
            WriteLine(NomeFileUsato, Perizia, RevisionePrezzi)

            FileClose(NomeFileUsato)

        Catch ey As Exception
            ' Any exception while writing closes the file, reports it and marks the entry as
            ' interrupted, leaving FileTemporaneo unchanged.
            FileClose(NomeFileUsato)
            PiaRutine_Segnalazioni.ErroreIO(6, "", ey.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Set only after a complete write, so callers get a path only for a saved fee.
        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub


    ''' <summary>
    ''' Prints the whole fee from the saved data and returns its fee and accessory totals through
    ''' the ByRef parameters. CalcoloEseguito is only ever set to False here, so a caller has to
    ''' pass it in as True to read success from it.
    ''' </summary>
    Public Sub PDL_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)
        Dim NomiDM() As String
        Dim Lotto As Integer
        Dim Classi As Integer
        Dim NumeroParagrafo As Integer
        Dim NumeroLocali As Integer
        Dim SoloProgettuale As Boolean

        Dim CA_Progettuale As Double
        Dim CA_Perizie As Double
        Dim CA_Esecutiva As Double
        Dim CA_ContRP As Double
        Dim CA_Certificato As Double
        Dim CA_RE As Double
        Dim CertificatoRE As Double

        'Classe ed Importi
        Dim ClasseCategoria() As String
        Dim NumeroLotto() As Integer
        Dim SommaImporti() As Double
        Dim OnorarioSupplementare() As Double
        Dim OnorarioDir() As Double
        Dim CampoIncaricoDiDA() As Double
        Dim Soppres() As Double
        Dim SoppresDA_fileContabilita() As Double
        Dim ComplementariPER() As Double
        Dim CollPrecedente() As Double
        Dim NuovoProgetto() As Double
        Dim SommaComplementariPRO() As Double
        Dim OnorarioProgettuale() As Double

        Dim Obbligo() As Boolean
        Dim Obbligo_IncaricoAllaDirezione() As Boolean
        Dim Obbligo_IncaricoAlSoloCollaudo() As Boolean
        Dim Accettare() As String
        Dim CampoIncaricoDiRILIEVI() As String

        Dim ClasseIciclo As Integer

        Dim iOnere As Boolean()
        Dim iVerifiche As Boolean()
        Dim TariffaMax As Integer

        Dim PerTuttoIciclo As Boolean

        Dim FaseProgettuale As Boolean
        Dim FaseEsecutiva As Boolean
        Dim PerizieDiVariante As Boolean

        Dim ProgTOT As Double
        Dim PerTOT As Double
        Dim EsecTOT As Double
        Dim ProgTOTPro As Double
        Dim TotNetto As Double

        Dim OnRelP As Double
        Dim OnorIncPar As Double
        Dim OnorSpecUrg As Double
        Dim OnorTOTAL_pro As Double

        Dim OnRelVar As Double
        Dim OnorIncParV As Double
        Dim Variante0 As Double
        Dim VARIANTE1 As Double
        Dim OnorarioTOTAL_Perizie As Double
        Dim OnorarioOriginario As Double
        Dim OnorarioVariato As Double
        Dim FormMaggiorazione As PIA_5_P_PDL_2

        Dim TotaleIciclo As Double
        Dim TotaleVarIciclo As Double
        Dim TotaleEsecutivaIciclo As Double
        Dim TotRimborsoTotale As Double
        Dim TotRimborso As Double
        Dim OnRelEsec As Double
        Dim ComplementariDEL_Ciclo As Double
        Dim OnorIncParE As Double
        Dim OnorDifficolta As Double
        Dim OnorTOTAL_E As Double

        Dim OnRelContRP As Double
        Dim Supera200 As Boolean
        Dim PercRevPrezzi As Double

        Dim ImportoCertificatoRE As String
        Dim ImportoOnorario As Double

        Dim PerizieNec As Boolean

        Dim Importo As Double
        Dim Massimale As Double


        ' The five decree names are indexed by the lot tariff, 1 to 5; element 0 is unused.
        ReDim NomiDM(5)
        ' A stale accounting file is removed first, because its existence later decides whether
        ' the accounting section is printed. This happens before the error handler is set, so a
        ' failed delete goes to the caller rather than to Fine.
        If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") Then
            Kill(gsCartellaPia & "Contabilita.tmp")
        End If
        On Error GoTo Fine

        NomiDM(1) = "D.M. 25-febbraio-1965"
        NomiDM(2) = "D.M. 18-novembre-1971"
        NomiDM(3) = "D.M. 13-aprile-1976"
        NomiDM(4) = "D.M. 29-giugno-1981"
        NomiDM(5) = "D.M. 11-giugno-1987"
        'Leggere i Dati della Parcella
        If Not LeggeDatiParcella() Then
            CalcoloEseguito = False
            Exit Sub
        End If
        'Conta le Classi
        Classi = ContaLeClassi(nLotti, Dati)

        'REDIM

        ReDim ClasseCategoria(Classi)
        ReDim NumeroLotto(Classi)
        ReDim SommaImporti(Classi)
        ReDim OnorarioSupplementare(Classi)
        ReDim OnorarioDir(Classi)
        ReDim CampoIncaricoDiDA(Classi)
        ReDim Soppres(Classi)
        ReDim SoppresDA_fileContabilita(Classi)
        ReDim ComplementariPER(Classi)
        ReDim CollPrecedente(Classi)
        ReDim NuovoProgetto(Classi)
        ReDim SommaComplementariPRO(Classi)
        ReDim OnorarioProgettuale(Classi)

        ReDim Obbligo(Classi)
        ReDim Obbligo_IncaricoAllaDirezione(Classi)
        ReDim Obbligo_IncaricoAlSoloCollaudo(Classi)

        ReDim Accettare(Classi)
        ReDim CampoIncaricoDiRILIEVI(Classi)

        ReDim iOnere(Classi)
        ReDim iVerifiche(Classi)


        'Procedimento

        Dim iLotti As Integer = 0

        ' Groups runs of consecutive lots with the same class. For classes 1/a, 1/a, 2/b the group
        ' index goes 1, 1, 2, giving NumeroLotto(1) = 2 and NumeroLotto(2) = 1. Later loops walk
        ' lots in this same order.
        For Lotto = 1 To nLotti
            ' Lot 1 is compared with the empty slot 0, so it opens group 1 whenever its class
            ' differs from that slot.
            If Dati(Lotto).Classe <> Dati(Lotto - 1).Classe Then
                iLotti = iLotti + 1
            End If

            NumeroLotto(iLotti) += 1
            ' The design assignment of a class is taken from its first lot only.
            If NumeroLotto(iLotti) = 1 Then
                Accettare(iLotti) = Dati(Lotto).S1
            End If

            ' Overwritten by each lot, so the class keeps the last lot's value.
            CampoIncaricoDiRILIEVI(iLotti) = Dati(Lotto).S4
            SommaImporti(iLotti) += Dati(Lotto).N1
            CampoIncaricoDiDA(iLotti) += Dati(Lotto).N4
            ' Works amounts of lots that are flagged for the accounting file are also summed
            ' apart.
            If Dati(Lotto).B1 Then
                SoppresDA_fileContabilita(iLotti) += Dati(Lotto).N4
            End If
            CollPrecedente(iLotti) += Dati(Lotto).N6
            NuovoProgetto(iLotti) += Dati(Lotto).N7
            ' With variant kind 'A' the supplementary, varied and suppressed amounts accumulate
            ' per class.
            If Perizia = "A"c Then
                OnorarioSupplementare(iLotti) += Dati(Lotto).N2
                OnorarioDir(iLotti) += Dati(Lotto).N3
                Soppres(iLotti) += Dati(Lotto).N5
                ComplementariPER(iLotti) = 0
            Else
                OnorarioSupplementare(iLotti) = 0
                OnorarioDir(iLotti) = 0
                If Dati(Lotto).N3 <> 0 Then
                    ComplementariPER(iLotti) = Dati(Lotto).N3 + Dati(Lotto).N2 - Dati(Lotto).N5
                End If
            End If
            ClasseCategoria(iLotti) = Dati(Lotto).Classe
            ' Each phase is printed only if at least one lot asks for it; Val treats a non-numeric
            ' assignment as 0, which leaves the phase off.
            If Val(Dati(Lotto).S1) > 0 Then
                FaseProgettuale = True
                Obbligo(iLotti) = True
            End If
            If (Dati(Lotto).N2 + Dati(Lotto).N3) > 0 Then
                PerizieDiVariante = True
                Obbligo_IncaricoAllaDirezione(iLotti) = True
            End If
            If Val(Dati(Lotto).S4) > 0 Then
                FaseEsecutiva = True
                Obbligo_IncaricoAlSoloCollaudo(iLotti) = True
            End If
        Next Lotto
        'Calcolo della Somma Importi e dell'Onorario della Progettazione
        For iLotti = 1 To Classi
            SommaComplementariPRO(iLotti) = SommaImporti(iLotti) + CollPrecedente(iLotti)
            Select Case Tipologia
                Case "NORMALE"
                    If Perizia = "A"c Then
                        ' With SommaComplementariPRO 100000, supplementary 20000, suppressed 5000
                        ' and N4 total 110000, the base is max(115000, 110000) = 115000.
                        OnorarioProgettuale(iLotti) = Math.Max(SommaComplementariPRO(iLotti) + OnorarioSupplementare(iLotti) - Soppres(iLotti), CampoIncaricoDiDA(iLotti))
                    Else
                        If ComplementariPER(iLotti) <> 0 Then
                            OnorarioProgettuale(iLotti) = ComplementariPER(iLotti)
                        Else
                            OnorarioProgettuale(iLotti) = Math.Max(SommaComplementariPRO(iLotti), CampoIncaricoDiDA(iLotti))
                        End If
                    End If
                Case Else
                ' Types other than NORMALE use only the works still to be executed.
                OnorarioProgettuale(iLotti) = CampoIncaricoDiDA(iLotti)
            End Select

        Next iLotti
        For iLotti = 1 To Classi
            ProgTOT += SommaComplementariPRO(iLotti)
        Next iLotti
        For iLotti = 1 To Classi
            PerTOT += OnorarioProgettuale(iLotti)
        Next iLotti

        'Settaggio delle Variabili per I Calcoli
        If Tipologia = "NORMALE" Then
            If Perizia = "A"c Then
                ProgTOTPro = ProgTOT
                For iLotti = 1 To Classi
                    ProgTOTPro = ProgTOTPro + OnorarioSupplementare(iLotti) - Soppres(iLotti)
                Next iLotti
                PerTOT = Math.Max(PerTOT, ProgTOTPro)
            Else
                Dim iTot As Double = 0
                For iLotti = 1 To Classi
                    If ComplementariPER(iLotti) = 0 Then
                        iTot += SommaComplementariPRO(iLotti)
                    Else
                        iTot += ComplementariPER(iLotti)
                    End If
                Next
                PerTOT = Math.Max(PerTOT, iTot)
            End If
        End If
        ' When there is no separate design or variant total, or both are equal, accessory fees are
        ' collected into one amount at the end instead of per section.
        If ProgTOT = 0 OrElse PerTOT = 0 OrElse ProgTOT = PerTOT Then
            SoloProgettuale = True
        End If
        For iLotti = 1 To Classi
            EsecTOT += CampoIncaricoDiDA(iLotti)
        Next iLotti
        ' Tariffs index NomiDM, so they must lie between 1 and 5. A larger value raises into
        ' the Fine handler.
        TariffaMax = 1
        ' The highest tariff chooses the decree that the certificate section uses.
        For Lotto = 1 To nLotti
            If CInt(Dati(Lotto).Tariffa) > TariffaMax Then TariffaMax = CInt(Dati(Lotto).Tariffa)
        Next

        ' The result enables the partial-assignment surcharges below, and PerTuttoIciclo, as it
        ' stands after this call, chooses between one surcharge per class and one for the whole
        ' phase.
        PerizieNec = DesideriIncaricoParziale(ClasseCategoria, Accettare, CampoIncaricoDiRILIEVI, iOnere, iVerifiche, PerTuttoIciclo)
        'INIZIO CALCOLI NORMALI
        'Stampo l'Intestazione Del Notes
        If Not gbMultiPrestazione Then
            If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note, Tipologia, False, False, 0) Then
                CalcoloEseguito = False
                Exit Sub
            End If
        End If

        'Stampo i dati di Classe di Categoria
        StampaDatiClassi(ClasseCategoria, SommaImporti, OnorarioSupplementare, OnorarioDir, CampoIncaricoDiDA, Soppres, Perizia, ComplementariPER, Tipologia, CollPrecedente, NuovoProgetto, False, SoppresDA_fileContabilita)

        ' Builds one summary of the partial services by joining the four assignment strings of
        ' every lot in order.
        If gcsPrestazioniParziali Then
            Dim SintesiPrestazioni As String = ""
            For Lotto = 1 To nLotti
                SintesiPrestazioni = SintesiPrestazioni & StringaDellePrestazioniParziali(Dati(Lotto).S1, "") & StringaDellePrestazioniParziali(Dati(Lotto).S2, "") & StringaDellePrestazioniParziali(Dati(Lotto).S3, "") & StringaDellePrestazioniParziali(Dati(Lotto).S4, "")
            Next
            StampaPrestazioni(SintesiPrestazioni, "")
        End If

        'Stampo l'Intestazione dell'Onorario
        StampaIntestazioneOnorari("", "")

        'Calcolo l'Onorario della Fase Progettuale, se richiesta
        If FaseProgettuale Then
            NumeroParagrafo = NumeroParagrafo + 1
            ClasseIciclo = 0
            ' Lotto is the running lot index across groups; every group, included or not, has to
            ' advance it by its lot count to keep it aligned with Dati.
            Lotto = 0
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO FASE PROGETTUALE", True)
            For iLotti = 1 To Classi
                Importo = 0
                ' Corpo dell'Onorario
                If Obbligo(iLotti) Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & " CLASSE/CATEGORIA   : " & ClasseCategoria(iLotti), True)
                    For NumeroLocali = 1 To NumeroLotto(iLotti)
                        Lotto = Lotto + 1
                        ' The numeric amount is tested as a Boolean, so only lots with a nonzero
                        ' design amount contribute.
                        If Dati(Lotto).N1 Then
                            If AliquotaDellePrestazioniSvolte(ClasseCategoria(iLotti), "PROGETTAZIONE", Dati(Lotto).S1, Nothing, 0) Then
                                Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(NomiDM(CShort(Dati(Lotto).Tariffa))), True)
                                Importo = Importo + OnorarioDelLotto_PRO(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, SommaComplementariPRO(iLotti), Dati(Lotto).S1, Dati(Lotto).N1, 1)
                            End If
                        End If
                    Next NumeroLocali
                Else
                    Importo = Importo + 0
                    Lotto = Lotto + NumeroLotto(iLotti)
                End If
                OnRelP = OnRelP + Importo
                ' Per-class surcharge on that class's design fee, used only when the surcharge is
                ' not applied to the whole phase.
                If PerizieNec AndAlso Not PerTuttoIciclo Then
                    Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE (art. 18)", True)
                    OnorIncPar = OnorIncPar + ScriveONORARIO(11, "", 25, 102, Importo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
            Next iLotti
            If PerizieNec Then
                ' The whole-phase variant applies one surcharge to the sum of the class fees.
                If PerTuttoIciclo Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & _
                                     " MAGGIORAZIONE PER INCARICO PARZIALE (art. 18)", True)
                    OnorIncPar = OnorIncPar + ScriveONORARIO(11, "", 25, 102, OnRelP, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                End If
            End If
            'CALCOLO LE MAGGIORAZIONI DI SPECIALE URGENZA
            OnorSpecUrg = OnorarioPerSpecialeUrgenza(ClasseIciclo, OnRelP + OnorIncPar, True, False, False, 0)
            ' Accessory fees are printed per section only when the fee is not purely design;
            ' otherwise the net amount is kept for the single calculation at the end, with the
            ' surcharge counted only when gccIncaricoParzialeConCA is "SI".
            If Not SoloProgettuale Then
                CA_Progettuale = StampaCompensiAccessori(ClasseIciclo, 5, ProgTOT, OnRelP + OnorSpecUrg, OnorIncPar, 0, False, False, 0)
            Else
                If gccIncaricoParzialeConCA = "SI" Then
                    TotNetto = OnRelP + OnorSpecUrg + OnorIncPar
                Else
                    TotNetto = OnRelP + OnorSpecUrg
                End If
            End If
            OnorTOTAL_pro = OnRelP + OnorIncPar + OnorSpecUrg
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Fase Progettuale", OnorTOTAL_pro + CA_Progettuale, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If

        'Calcolo l'Onorario della Fase di Perizia, se richiesta
        If PerizieDiVariante Then
            NumeroParagrafo = NumeroParagrafo + 1
            ClasseIciclo = 0
            Lotto = 0
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO PER PERIZIE DI VARIANTE", True)
            For iLotti = 1 To Classi
                Importo = 0
                ' Corpo dell'Onorario
                If Obbligo_IncaricoAllaDirezione(iLotti) Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & " CLASSE/CATEGORIA  : " & ClasseCategoria(iLotti), True)
                    For NumeroLocali = 1 To NumeroLotto(iLotti)
                        Lotto = Lotto + 1
                        ' The sum of supplementary and varied amounts is tested as a Boolean, so
                        ' the lot contributes only when the sum is nonzero.
                        If Dati(Lotto).N2 + Dati(Lotto).N3 Then
                            Stampa_Paragrafo(giFileOutput, 9, "Tariffa " & Trim(NomiDM(CShort(Dati(Lotto).Tariffa))), True)
                            ' A Perizia value other than 'A' or 'B' prints the tariff line but
                            ' adds nothing to the class fee.
                            Select Case Perizia
                                Case "A"c
                                    If Dati(Lotto).N2 Then ScriveIMPORTO(9, "Lavori suppletivi", Dati(Lotto).N2, 40, False, True)
                                    If Dati(Lotto).N3 Then ScriveIMPORTO(9, "Lavori variati", Dati(Lotto).N3, 40, False, True)
                                    If Dati(Lotto).N5 Then ScriveIMPORTO(9, "Lavori soppressi", Dati(Lotto).N5, 40, False, True)
                                    Importo = Importo + OnorarioDelLotto_PER(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, Dati(Lotto).N2 + Dati(Lotto).N3, Dati(Lotto).S2, Dati(Lotto).N2, Dati(Lotto).S3, Dati(Lotto).N3)
                                Case "B"c
                                    If Dati(Lotto).N3 Then ScriveIMPORTO(9, "Lavori prog. originario", Dati(Lotto).N3, 40, False, True)
                                    If Dati(Lotto).N2 Then ScriveIMPORTO(9, "Lavori colonna +", Dati(Lotto).N2, 40, False, True)
                                    If Dati(Lotto).N5 Then ScriveIMPORTO(9, "Lavori colonna -", Dati(Lotto).N5, 40, False, True)
                                    ' The variant fee is the fee on the varied amount minus the
                                    ' fee on the original one. With 12000 and 10000 it adds 2000;
                                    ' with 9000 and 10000 it prints 0 and adds nothing.
                                    OnorarioOriginario = OnorarioDelLotto_PRO(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, Dati(Lotto).N3, Dati(Lotto).S2, Dati(Lotto).N3, 2)
                                    OnorarioVariato = OnorarioDelLotto_PRO(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, Dati(Lotto).N3 + Dati(Lotto).N2, Dati(Lotto).S2, Dati(Lotto).N3 + Dati(Lotto).N2, 3)
                                    Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO di Perizia relativo alla Classe:", False)
                                    If OnorarioVariato - OnorarioOriginario > 0 Then
                                        ScriveONORARIO(11, OnorarioVariato.ToString("N") & " - " & OnorarioOriginario.ToString("N") & " = ", OnorarioVariato - OnorarioOriginario, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                        Importo = Importo + OnorarioVariato - OnorarioOriginario
                                    Else
                                        ScriveONORARIO(11, OnorarioVariato.ToString("N") & " - " & OnorarioOriginario.ToString("N") & " = ", 0, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                    End If
                            End Select
                        End If
                    Next NumeroLocali
                Else
                    Importo = Importo + 0
                    Lotto = Lotto + NumeroLotto(iLotti)
                End If
                OnRelVar = OnRelVar + Importo
                If PerizieNec Then
                    If Not PerTuttoIciclo Then
                        Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE (art. 18)", True)
                        OnorIncParV = OnorIncParV + ScriveONORARIO(11, "", 25, 102, Importo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If
            Next iLotti
            If PerizieNec Then
                If PerTuttoIciclo Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & _
                                     " MAGGIORAZIONE PER INCARICO PARZIALE (art. 18)", True)
                    OnorIncParV = OnorIncParV + ScriveONORARIO(11, "", 25, 102, OnRelVar, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
            End If
            ' With partial assignment, the user supplies an extra percentage; a nonzero value is
            ' priced through the urgency routine on the variant fee plus its surcharge.
            If PerizieNec Then
                FormMaggiorazione = New PIA_5_P_PDL_2
                FormMaggiorazione.ShowDialog()
                Variante0 = FormMaggiorazione.PercentualeMaggiorazione.Valore
                FormMaggiorazione.Dispose()
                If Variante0 <> 0 Then
                    VARIANTE1 = PiaModuloRutine.OnorarioPerSpecialeUrgenza(ClasseIciclo, OnRelVar + OnorIncParV, True, False, False, Variante0)
                End If
            End If
            ' Accessory fees for variants are based on PerTOT, the adjusted total built earlier.
            If Not SoloProgettuale Then
                CA_Perizie = PiaModuloRutine.StampaCompensiAccessori(ClasseIciclo, 5, PerTOT, OnRelVar + VARIANTE1, OnorIncParV, 0, False, False, 0)
            Else
                If gccIncaricoParzialeConCA = "SI" Then
                    TotNetto += OnRelVar + VARIANTE1 + OnorIncParV
                Else
                    TotNetto += OnRelVar + VARIANTE1
                End If
            End If
            OnorarioTOTAL_Perizie = OnRelVar + OnorIncParV + VARIANTE1
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Totale Perizie ", OnorarioTOTAL_Perizie + CA_Perizie, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If


        'Calcolo l'Onorario della Direzione Lavori, se richiesto
        If FaseEsecutiva Then
            NumeroParagrafo = NumeroParagrafo + 1
            ClasseIciclo = 0
            Lotto = 0
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO FASE DIREZIONE LAVORI", True)
            For iLotti = 1 To Classi
                ' Class totals restart for each class, whereas TotRimborso and the phase totals
                ' carry across all classes.
                TotaleIciclo = 0
                TotaleVarIciclo = 0
                TotaleEsecutivaIciclo = 0
                ' Corpo dell'Onorario
                If Obbligo_IncaricoAlSoloCollaudo(iLotti) Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & " CLASSE/CATEGORIA    : " & ClasseCategoria(iLotti), True)
                    For NumeroLocali = 1 To NumeroLotto(iLotti)
                        Importo = 0
                        TotRimborsoTotale = 0
                        Massimale = 0
                        Lotto = Lotto + 1
                        ' Only lots with a nonzero amount still to be executed, and a direction
                        ' assignment that passes the rate check, are priced.
                        If Dati(Lotto).N4 Then
                            If AliquotaDellePrestazioniSvolte(ClasseCategoria(iLotti), "ESECUZIONE", Dati(Lotto).S4, Nothing, 0) Then
                                Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(NomiDM(CShort(Dati(Lotto).Tariffa))), True)
                                ' Both calls get the class's design base; the Massimale call gets
                                ' TotaleVarIciclo less this lot's N4, read after
                                ' OnorarioDelLotto_DIR has been given that same variable.
                                Importo = OnorarioDelLotto_DIR(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, OnorarioProgettuale(iLotti), Dati(Lotto).S4, Dati(Lotto).N4, TotaleVarIciclo, TotRimborsoTotale)
                                Massimale = OnorarioDelLotto_DIRPRO(ClasseCategoria(iLotti), Dati(Lotto).Tariffa, OnorarioProgettuale(iLotti), Dati(Lotto).S4, Dati(Lotto).N4, TotaleVarIciclo - Dati(Lotto).N4, SommaComplementariPRO(iLotti))
                            End If
                        End If
                        TotaleIciclo = TotaleIciclo + Importo
                        TotRimborso = TotRimborso + TotRimborsoTotale
                        TotaleEsecutivaIciclo = TotaleEsecutivaIciclo + Massimale
                    Next NumeroLocali
                Else
                    TotaleIciclo = TotaleIciclo + 0
                    TotRimborso = TotRimborso + 0
                    TotaleEsecutivaIciclo = TotaleEsecutivaIciclo + 0
                    Lotto = Lotto + NumeroLotto(iLotti)
                End If
                'SUBTOTALE CLASSE CATEGORIA
                OnRelEsec = OnRelEsec + TotaleIciclo
                ComplementariDEL_Ciclo += TotaleEsecutivaIciclo

                If PerizieNec Then
                    If Not PerTuttoIciclo Then
                        Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        ' The surcharge is computed on the Massimale total; the note on unplanned
                        ' works is printed only when that total differs from the class fee by more
                        ' than 0.1.
                        If TotaleEsecutivaIciclo <> 0 AndAlso Math.Abs(TotaleIciclo - TotaleEsecutivaIciclo) > 0.1 Then
                            Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & TotaleEsecutivaIciclo.ToString("N"), False)
                        End If
                        OnorIncParE = OnorIncParE + ScriveONORARIO(11, "", 25, 102, TotaleEsecutivaIciclo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If
            Next iLotti
            If PerizieNec Then
                If PerTuttoIciclo Then
                    ClasseIciclo = ClasseIciclo + 1
                    Stampa_Paragrafo(giFileOutput, 5, Format(ClasseIciclo, "# -") & "MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                    If ComplementariDEL_Ciclo <> 0 AndAlso Math.Abs(OnRelEsec - ComplementariDEL_Ciclo) > 0.1 Then
                        Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & ComplementariDEL_Ciclo.ToString("N"), False)
                    End If
                    ' OnorIncParE is still 0 at this point, because the per-class branch does not
                    ' run when PerTuttoIciclo is set, so assigning gives the same as adding.
                    OnorIncParE = ScriveONORARIO(11, "", 25, 102, ComplementariDEL_Ciclo, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                End If
            End If
            'CALCOLO LE MAGGIORAZIONI PER COMPLESSITA
            OnorDifficolta = PiaModuloRutine.OnorarioPerParticolareDifficoltà(ClasseIciclo, TotRimborso, True, False, False)
            If Not SoloProgettuale Then
                CA_Esecutiva = PiaModuloRutine.StampaCompensiAccessori(ClasseIciclo, 5, PerTOT, OnRelEsec + OnorDifficolta, OnorIncParE, 0, False, False, 0)
            Else
                If gccIncaricoParzialeConCA = "SI" Then
                    TotNetto += OnRelEsec + OnorDifficolta + OnorIncParE
                Else
                    TotNetto += OnRelEsec + OnorDifficolta
                End If
            End If
            OnorTOTAL_E = OnRelEsec + OnorIncParE + OnorDifficolta
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Fase Direzione Lavori", OnorTOTAL_E + CA_Esecutiva, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

        End If

        ' Writes the lots flagged for accounting in group order; the first such lot creates
        ' Contabilita.tmp.
        Lotto = 0
        For iLotti = 1 To Classi
            For NumeroLocali = 1 To NumeroLotto(iLotti)
                Lotto = Lotto + 1
                If Dati(Lotto).B1 Then
                    ScriviSuFileDatiContabilita(Lotto)
                End If
            Next NumeroLocali
        Next iLotti

        ' The file exists only if some lot was flagged, so the accounting section depends on that
        ' flag. The file is closed first so the accounting calculation sees everything written.
        If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") Then
            FileClose(bFileDiContabilita)
            bFileDiContabilita = 0
            NumeroParagrafo = NumeroParagrafo + 1
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO PER MISURE E CONTABILITÀ LAVORI (Tabella E Legge 143/49)", True)
            Stampa_Paragrafo(giFileOutput, 5, Format(1, "# - ") & "ONORARIO BASE", True)
            OnRelContRP = CalcolaEStampaOnorarioContabilità(Supera200)
            ' A False Supera200 is reported as a calculation error, and the fee stops without a
            ' total.
            If Not Supera200 Then
                ErroreCALCOLO(6, "", "")
                CalcoloEseguito = False
                Exit Sub
            End If
            If Not SoloProgettuale Then
                CA_ContRP = StampaCompensiAccessori(2, 5, PerTOT, OnRelContRP, 0, 0, False, False, 0)
            Else
                TotNetto += OnRelContRP
            End If
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Totale Misure e Contabilità", OnRelContRP + CA_ContRP, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If

        ' Price revision is priced only when there is a nonzero accounting fee, since that fee is
        ' its base.
        If RevisionePrezzi AndAlso OnRelContRP <> 0 Then
            NumeroParagrafo = NumeroParagrafo + 1

            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 0, Format(NumeroParagrafo, "# - ") & "ONORARIO PER CALCOLO REVISIONE PREZZI", True)
            PercRevPrezzi = ScriveONORARIO(4, "", 0.2, -2, 0.75, -2, OnRelContRP, -2, 0, 0, 0, 0, False, False, Nothing, True)
            If Not SoloProgettuale Then
                CA_RE = StampaCompensiAccessori(2, 5, PerTOT, PercRevPrezzi, 0, 0, False, False, 0)
            Else
                TotNetto += PercRevPrezzi
            End If
            TracciaLinea(-1, -1)
            ScriveONORARIO(-1, "Onorario Totale per Revisione Prezzi", PercRevPrezzi + CA_RE, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
        End If

        ' The certificate needs both the "SI" answer and a nonzero total of works still to
        ' execute.
        If sCertificatoRegolareEsecuzione = "SI" Then
            If EsecTOT <> 0 Then

                NumeroParagrafo = NumeroParagrafo + 1
                Stampa_Paragrafo(giFileOutput, 1, Format(NumeroParagrafo, "# - ") & "ONORARIO PER CERTIFICATO REGOLARE ESECUZIONE  (Tabella C L.143/49)", True)
                ImportoCertificatoRE = "Tabella C (senza riparto)"
                ImportoCertificatoRE = ImportoCertificatoRE & " del " & NomiDM(TariffaMax)
                Stampa_Paragrafo(giFileOutput, 5, ImportoCertificatoRE, False)
                PiaModuloRutine.CollaudoAmministrativo(TariffaMax, EsecTOT, ImportoOnorario, 1)
                If gacRidTabC Then
                    ' A nonzero gacRidTabC reduces the amount by that percentage: 2000 with a
                    ' value of 10 becomes 1800.
                    ImportoOnorario = ImportoOnorario * (1 - (gacRidTabC / 100))
                    Stampa_Paragrafo(giFileOutput, 5, "Con riduzione delle Percentuali del " & sTronca(gacRidTabC, -2) & "%", False)
                End If
                StampaPercentuali(False, ImportoOnorario, 0, 0, EsecTOT, 5, "")
                'Stampo l'Importo del Certificato
                CertificatoRE = ScriveONORARIO(5, "", ImportoOnorario, CifreDecimali(EsecTOT) + 100, EsecTOT, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                If Not SoloProgettuale Then
                    CA_Certificato = StampaCompensiAccessori(2, 5, EsecTOT, CertificatoRE, 0, 0, False, False, 0)
                Else
                    TotNetto += CertificatoRE
                End If
                TracciaLinea(-1, -1)
                ScriveONORARIO(-1, "Onorario Totale Certificato Regolare Esecuzione", CertificatoRE + CA_Certificato, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If
        End If

        ' The fee total excludes accessory fees but includes every surcharge already folded into
        ' the section totals. It is set before the zero check, so callers receive it even when the
        ' calculation is declared not done.
        OnorarioParcella = OnorTOTAL_pro + OnorarioTOTAL_Perizie + OnorTOTAL_E + OnRelContRP + CertificatoRE + PercRevPrezzi

        'Determina se la parcella ha senso in caso affermativo stampa i Compensi Accessori e passa alla successiva operazione
        If OnorarioParcella = 0 Then
            PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
            CalcoloEseguito = False
            Exit Sub
        End If

        ' One combined accessory-fee calculation on the larger of the two project totals replaces
        ' the per-section amounts, which stayed 0 in this case.
        If SoloProgettuale Then
            CompensiAccessoriParcella = StampaCompensiAccessori(NumeroParagrafo, 0, Math.Max(ProgTOT, PerTOT), TotNetto, 0, 0, True, False, 0)
        Else
            CompensiAccessoriParcella = CA_Progettuale _
                                        + CA_Perizie _
                                        + CA_Esecutiva _
                                        + CA_ContRP _
                                        + CA_Certificato _
                                        + CA_RE
        End If

        'Scrive il Totale Generale
        If Not gbMultiPrestazione Then
            If Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                ErroreCALCOLO(4, "", "")
                CalcoloEseguito = False
                Exit Sub
            End If
        End If

        Exit Sub

' Any runtime error after the handler is set, including an out-of-range tariff or lot index, lands
' here; the accounting file is closed only if it is still open.
Fine:
        If bFileDiContabilita <> 0 Then
            FileClose(bFileDiContabilita)
            bFileDiContabilita = 0
        End If
        ErroreCALCOLO(2, "", "")
        CalcoloEseguito = False
        Exit Sub

    End Sub

    ''' <summary>
    ''' Appends one lot's line to Contabilita.tmp, opening the file on the first call of a run and
    ''' reusing bFileDiContabilita on later ones.
    ''' </summary>
    Private Sub ScriviSuFileDatiContabilita(ByVal Lotto As Integer)

        ' Once opened for output the file exists, so later calls skip the open; this relies on
        ' PDL_ONORARIO having deleted any earlier copy.
        If IO.File.Exists(gsCartellaPia & "Contabilita.tmp") Then GoTo Continua

        bFileDiContabilita = FreeFile()
        FileOpen(bFileDiContabilita, gsCartellaPia & "Contabilita.tmp", OpenMode.Output)

Continua:
        ' Each line holds the first character of the class, the tariff, the location field and the
        ' amount still to be executed; a class shorter than one character would raise.
        WriteLine(bFileDiContabilita, Dati(Lotto).Classe.Substring(0, 1), Dati(Lotto).Tariffa, Dati(Lotto).S9, Dati(Lotto).N4)
    End Sub

End Module
