' Builds and prints the INF fee calculation. INF_DATI fills the module fields from saved data or
' defaults, lets the user edit them in dialogs and writes them to $tempPIA. INF_ONORARIO reloads
' the same fields through LeggeDatiParcella and reads five tariff strings from CFINF.PIA. It then
' totals lots per class and prints the design, variant, direction, accounting and certificate
' phases. The module-level fields are the shared state, so LeggeDatiParcella's read order must
' mirror INF_DATI's write order. Lots of one class must be adjacent, since the per-class loops
' walk the lots with one running counter.
Imports System.IO

Module ModuloINF

    ''' <summary>
    ''' Lot records shared by all routines of the module; slots 1 to 20 hold lots, and slot 0 is
    ''' read only as the predecessor of lot 1 when class changes are detected. A saved lot count
    ''' above 20 would index past the array, which LeggeDatiParcella's Catch turns into an ErroreIO
    ''' report.
    ''' </summary>
    Dim Dati(20) As PiaModuloRutine.DatiLotto
    ''' <summary>
    ''' Set to INF by INF_DATI and passed to both header routines together with the other header
    ''' fields.
    ''' </summary>
    Dim TipologiaPrestazione As String
    ''' <summary>
    ''' Committente, Lavoro, Documentazione and Note are string arrays that the header read fills,
    ''' or that a new fee resets to one empty entry, before the header dialog edits them.
    ''' </summary>
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String
    ''' <summary>
    ''' Only the value NORMALE gets special handling in INF_ONORARIO; every other type takes the
    ''' executed amount as each class's final amount.
    ''' </summary>
    Dim Tipologia As String
    ''' <summary>
    ''' Number of used Dati slots, written just before the lot lines so the reader knows how many
    ''' lines to expect.
    ''' </summary>
    Dim nLotti As Integer

    ''' <summary>
    ''' INF_ONORARIO tests for A when summing variation amounts per class, and for A or B in the
    ''' variant phase; any other value charges no variant fee for a lot.
    ''' </summary>
    Dim Perizia As Char 'perizia : " " siamo in fase progettuale , ' " A " siamo in fase suppletiva (di allegato)
    ''' <summary>
    ''' Stored as SI or NO; only SI adds the certificate phase, and only when executed works are
    ''' nonzero.
    ''' </summary>
    Dim sCertificatoRegolareEsecuzione As String


    ''' <summary>
    ''' Reads the saved fee back into the module fields in the exact order INF_DATI writes them:
    ''' header, Tipologia, certificate answer, lot count, thirteen fields per lot, Perizia, then the
    ''' complementary data. It returns True only when all of it is read; a helper failure closes the
    ''' file and returns the default False.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim iNumeroFile As Integer
        Dim I As Integer

        Try
            ' LeggeDatiIntestazione hands back the number of the file it opened in iNumeroFile,
            ' which every Input below and the final FileClose use.
            If Not PiaModuloRutine.LeggeDatiIntestazione(iNumeroFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(iNumeroFile)
                Exit Function
            End If
            '
            Input(iNumeroFile, Tipologia)
            ' The fields after the header come in the exact order INF_DATI writes them; adding or
            ' removing one here without the matching WriteLine shifts every later value.
            Input(iNumeroFile, sCertificatoRegolareEsecuzione)
            Input(iNumeroFile, nLotti)
            ' Each lot fills the slot with its own index, so slots beyond nLotti keep whatever an
            ' earlier read or INF_DATI left there.
            For I = 1 To nLotti
                Input(iNumeroFile, Dati(I).Classe)
                Input(iNumeroFile, Dati(I).Tariffa)
                Input(iNumeroFile, Dati(I).N1)
                Input(iNumeroFile, Dati(I).N2)
                Input(iNumeroFile, Dati(I).N3)
                Input(iNumeroFile, Dati(I).N4)
                Input(iNumeroFile, Dati(I).N5)
                Input(iNumeroFile, Dati(I).S1)
                Input(iNumeroFile, Dati(I).S2)
                Input(iNumeroFile, Dati(I).S3)
                Input(iNumeroFile, Dati(I).S4)
                Input(iNumeroFile, Dati(I).S9)
                Input(iNumeroFile, Dati(I).B1)
            Next I
            ' Perizia is the last field of the INF block and is read as a single character.
            Input(iNumeroFile, Perizia)
            '
            If Not PiaModuloRutine.LeggeDatiComplementari(iNumeroFile) Then
                ' The complementary data follows on the same open file, so the file is closed only
                ' after it; a False result returns without a report of its own here.
                FileClose(iNumeroFile)
                Exit Function
            End If
            FileClose(iNumeroFile)
            '
        Catch ex As Exception
            ' Any read error, including a malformed field or too many lots, closes the file and
            ' reports the data file name; the function then returns False.
            FileClose(iNumeroFile)
            ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, ex.Message)
            Exit Function
        End Try
        ' True is returned only after every read above has succeeded.
        Return True
        '
    End Function

    ''' <summary>
    ''' Collects header, type, lots and the certificate answer through the dialogs and writes them
    ''' to $tempPIA, in the order LeggeDatiParcella reads them. Perizia is the global gcpPerizie.
    ''' Interrotto is set True on cancel or write failure.
    ''' </summary>
    Public Sub INF_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim iNumeroFile As Integer
        Dim I As Integer

        ' The INF tag identifies this fee type in the header written further down.
        TipologiaPrestazione = "INF"

        ' A new fee starts from defaults for all 20 slots; otherwise the saved data is loaded
        ' first so the dialogs show it.
        If PiaModuloRutine.gNuovaParcella Then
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
            nLotti = 0
            ' Every one of the 20 slots is reset, not only the counted ones, because the lot
            ' dialog receives all 20.
            For I = 1 To 20
                ' Class 1 and the first period of CFINF.PIA, no services yet.
                Dati(I) = New PiaModuloRutine.DatiLotto("1", "1")
            Next I

            ' Only a new fee resets these shared reduction, advance, difficulty and urgency
            ' settings in PiaModuloRutine; an existing fee goes through LeggeDatiParcella instead.
            PiaModuloRutine.gctPercentualeRiduzione = 0
            PiaModuloRutine.gctAccontiRicevuti = 0
            PiaModuloRutine.gctTipoDiRiduzione = ""
            PiaModuloRutine.gctApplicazioneRiduzione = 1
            PiaModuloRutine.gctDifficoltà = 0
            PiaModuloRutine.gctUrgenza = 0
        Else
            ' A failed read ends data entry instead of falling back to defaults.
            If Not LeggeDatiParcella() Then
                Interrotto = True : Exit Sub
            End If
        End If

        ' A False result from the header dialog ends entry with Interrotto set and nothing
        ' written.
        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        ' INF_ONORARIO knows NORMALE and the others as executed works, not SCISSA.
        If PiaModuloRutine.ScegliTipologia(Tipologia, True, True, True, False) Then
            ' Here it is a True result from ScegliTipologia that ends entry, the opposite sense of
            ' the header helpers.
            Interrotto = True : Exit Sub
        End If

        ' The lot dialog gets the count and all 20 slots through its indexed default property, so
        ' it can show and fill rows past the current count.
        Dim frmLotti As New PIA_5_P_INF
        frmLotti.NumeroLotti = nLotti
        For I = 1 To 20
            frmLotti(I) = Dati(I)
        Next I
        frmLotti.ShowDialog()
        ' On cancel nothing from the dialog is copied back and no file is written.
        If frmLotti.Abbandona Then
            frmLotti.Dispose() : Interrotto = True : Exit Sub
        End If
        nLotti = frmLotti.NumeroLotti
        ' Only the first nLotti slots are copied back; later slots keep their earlier values and
        ' are not written.
        For I = 1 To nLotti
            Dati(I) = frmLotti(I)
        Next I
        frmLotti.Dispose()

        ' Certificato di regolare esecuzione: answer 1 is NO, 2 is SI.
        Dim frmCertificato As New PIA_5_C_ScelteVarie
        frmCertificato.Tipo = 1
        If sCertificatoRegolareEsecuzione = "SI" Then frmCertificato.Risposta = 2 Else frmCertificato.Risposta = 1
        frmCertificato.ShowDialog()
        If frmCertificato.Abbandona Then
            frmCertificato.Dispose() : Interrotto = True : Exit Sub
        End If
        ' Any answer other than 2 is stored as NO.
        If frmCertificato.Risposta = 2 Then sCertificatoRegolareEsecuzione = "SI" Else sCertificatoRegolareEsecuzione = "NO"
        frmCertificato.Dispose()

        Perizia = PiaModuloRutine.gcpPerizie

        Try
            ' ScriveDatiIntestazione hands back the output file number in iNumeroFile and writes
            ' the header; the lines below must follow LeggeDatiParcella's read order field by
            ' field.
            If Not PiaModuloRutine.ScriveDatiIntestazione(iNumeroFile, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(iNumeroFile)
                Interrotto = True : Exit Sub
            End If

            WriteLine(iNumeroFile, Tipologia)
            WriteLine(iNumeroFile, sCertificatoRegolareEsecuzione)
            WriteLine(iNumeroFile, nLotti)
            For I = 1 To nLotti
                ' Thirteen fields per lot on one line: Classe and Tariffa, then N1 to N5, S1 to
                ' S4, S9 and B1.
                WriteLine(iNumeroFile, Dati(I).Classe, Dati(I).Tariffa, _
                                       Dati(I).N1, Dati(I).N2, Dati(I).N3, Dati(I).N4, Dati(I).N5, _
                                       Dati(I).S1, Dati(I).S2, Dati(I).S3, Dati(I).S4, Dati(I).S9, Dati(I).B1)
            Next I
            WriteLine(iNumeroFile, Perizia)

            FileClose(iNumeroFile)

        Catch ex As Exception
            ' A write error closes the file, reports ErroreIO(6) and leaves FileTemporaneo
            ' unchanged.
            FileClose(iNumeroFile)
            ErroreIO(6, "", ex.Message)
            Interrotto = True : Exit Sub
        End Try

        ' The path is handed back only after a complete write, so the caller receives it only on
        ' success.
        FileTemporaneo = PiaModuloRutine.gsCartellaPia & "$tempPIA"

    End Sub

    ''' <summary>
    ''' Loads the saved fee and prints each phase in order: design, variants, direction, accounting
    ''' and certificate, then the accessory fees and the conclusion. CalcoloEseguito is never set
    ''' True here, so it reports success only if it was True on entry, as its default is. The two
    ''' fee outputs are assigned only near the end, so early exits leave them as the caller passed
    ''' them.
    ''' </summary>
    Public Sub INF_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)

        ' Indices 1 to 5 receive the tariff strings of CFINF.PIA; each lot's Tariffa, converted
        ' with CShort, picks the one printed on its TARIFFA line.
        Dim Aliquote(5) As String
        Dim NumeroFile As Integer
        Dim I As Integer
        Dim Classe_indice As Integer
        Dim NumeroLotto As Integer
        Dim NumeroNuovaClasse As Integer
        Dim NumeroOnorario As Integer
        Dim N_massimo_classi As Integer

        ' True when the design and direction totals leave no basis for per-phase accessory fees;
        ' each phase then feeds OnorarioPerCompensiAccessori instead.
        Dim CompensiCollaudoTotali As Boolean
        Dim FaseProgetto As Boolean
        Dim FasePerizia As Boolean
        Dim FaseDirezioneLavori As Boolean
        Dim ContabilitaEseguita As Boolean
        Dim DesideriIncaricoParziale As Boolean
        Dim IncaricoInfoNonProgettato As Boolean

        Dim CompensiAccessoriProgetto As Double
        Dim CompensiAccessoriPerizia As Double
        Dim CompensiAccessoriDirezione As Double
        Dim CompensiAccessoriContabilita As Double
        Dim CompensiAccessoriCertificato As Double

        Dim ImportoLavoriEseguiti As Double
        Dim OnorarioContabilita As Double
        Dim OnorarioCertificato As Double
        Dim OnorarioFaseDirezione As Double
        Dim OnorarioFasePerizia As Double
        Dim OnorarioFaseProgetto As Double
        Dim LavoriDiretti As Double
        Dim LavoriProgettati As Double
        Dim OnorarioPerCompensiAccessori As Double

        Dim OnorarioCA_progetto As Double
        Dim OnorarioTotale_progetto As Double
        Dim OnorarioUrgenza As Double
        Dim ONORARIO_COMBASE_PRO As Double

        Dim OnorarioTotale_perizia As Double
        Dim OnorarioClasse_perizia As Double
        Dim ONORARIO_comb9 As Double
        Dim ONORARIO_com9 As Double

        Dim OnorarioPercInc As Double
        Dim OnorarioCA_direzione As Double
        Dim OnorarioTotale_direzione As Double
        Dim OnorarioLavoriNonProgettati As Double
        Dim OnorarioBaseDifficolta As Double
        Dim OnorarioDIR_riferimento As Double
        Dim ONORARIO_COMBASE_DIR As Double
        Dim ONORARIO_COMBASE_DIR_PRO As Double
        Dim OnorarioLotto_DIR As Double
        Dim OnorarioLotto_DIRPRO As Double
        Dim BaseDifficoltaLotto As Double

        Dim AliquotaCollaudo As Double
        Dim Parametro As Double

        ' Per-class arrays indexed from 1, in the order in which classes start among the lots.
        Dim Classi() As String
        Dim Contalotti_dellaclasse() As Integer
        Dim Imp_lavori() As Double
        Dim Imp_suppl() As Double
        Dim Imp_angiung() As Double
        Dim Esecuzione_lavori() As Double
        Dim Imp_soppressi() As Double
        Dim Imp_contabilita() As Double
        Dim Imp_perizia() As Double
        Dim Imp_prog_origin() As Double
        Dim ImportoConclusione() As Double
        Dim Classe_progetto() As Boolean
        Dim Classe_perizia() As Boolean
        Dim Classe_direzione() As Boolean
        Dim Prestazioni_svolte() As String
        Dim Prestazioni_svolte_DL() As String
        Dim CalcoloDesideriIncaricoParziale() As Boolean
        Dim CalcoloProgettoEsecutivo() As Boolean

        Try

            'apertura file contenente le aliquote delle tariffe
            NumeroFile = FreeFile()
            Try
                ' Each of the five records holds two fields; the first goes to Aliquote and the
                ' second is read into DatoInput and dropped, which keeps the next record aligned.
                FileOpen(NumeroFile, gsCartellaPia & "CFINF.PIA", OpenMode.Input)

                For I = 1 To 5
                    Input(NumeroFile, Aliquote(I))
                    Dim DatoInput As String = Nothing
                    Input(NumeroFile, DatoInput)
                Next I
                FileClose(NumeroFile)
            Catch ex As Exception
                ' A missing or short CFINF.PIA stops the run before anything is printed.
                FileClose(NumeroFile)
                ErroreIO(2, "CFINF.PIA", ex.Message)
                CalcoloEseguito = False
                Exit Sub
            End Try

            'apertura file parcella , trasferimento valori in Dati()
            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False
                Exit Sub
            End If

            'INPUT******
            'determinazione del numero di classi
            N_massimo_classi = ContaLeClassi(nLotti, Dati)
            ' ContaLeClassi's count sizes every per-class array below; the saved data loaded just
            ' before supplies the Dati, nLotti, Tipologia and Perizia values used from here on.
            ReDim Classi(N_massimo_classi)
            ReDim Contalotti_dellaclasse(N_massimo_classi)
            ReDim Imp_lavori(N_massimo_classi)
            ReDim Imp_suppl(N_massimo_classi)
            ReDim Imp_angiung(N_massimo_classi)
            ReDim Esecuzione_lavori(N_massimo_classi)
            ReDim Imp_soppressi(N_massimo_classi)
            ReDim Imp_contabilita(N_massimo_classi)
            ReDim Imp_perizia(N_massimo_classi)
            ReDim Imp_prog_origin(N_massimo_classi)
            ReDim ImportoConclusione(N_massimo_classi)
            ReDim Classe_progetto(N_massimo_classi)
            ReDim Classe_perizia(N_massimo_classi)
            ReDim Classe_direzione(N_massimo_classi)
            ReDim Prestazioni_svolte(N_massimo_classi)
            ReDim Prestazioni_svolte_DL(N_massimo_classi)
            ReDim CalcoloDesideriIncaricoParziale(N_massimo_classi)
            ReDim CalcoloProgettoEsecutivo(N_massimo_classi)

            'loop su quanti lotti esistono
            Classe_indice = 0
            ' A new class index starts whenever a lot's class differs from the previous slot's, so
            ' lots of one class must be adjacent. With classes 1, 1, 2, 1 the last lot opens a
            ' third index rather than joining the first.
            For NumeroLotto = 1 To nLotti
                If Dati(NumeroLotto).Classe <> Dati(NumeroLotto - 1).Classe Then
                    Classe_indice = Classe_indice + 1
                End If
                ' These counts let each phase below walk the lots with one running NumeroLotto and
                ' skip a whole class by adding its count.
                Contalotti_dellaclasse(Classe_indice) += 1
                'se il lotto e' il primo della classe
                If Contalotti_dellaclasse(Classe_indice) = 1 Then
                    ' Prestazioni_svolte keeps S1 of the first lot of the class, while
                    ' Prestazioni_svolte_DL is overwritten on every lot and ends with S4 of the
                    ' last one.
                    Prestazioni_svolte(Classe_indice) = Dati(NumeroLotto).S1
                End If
                Prestazioni_svolte_DL(Classe_indice) = Dati(NumeroLotto).S4

                ' Imp_lavori sums N1 and Esecuzione_lavori sums N4 over the lots of the class.
                Imp_lavori(Classe_indice) += Dati(NumeroLotto).N1
                Esecuzione_lavori(Classe_indice) += Dati(NumeroLotto).N4

                ' Only lots with B1 set add their N4 to the accounting amount passed to
                ' StampaDatiClassi.
                If Dati(NumeroLotto).B1 = True Then
                    Imp_contabilita(Classe_indice) += Dati(NumeroLotto).N4
                End If

                ' With Perizia A the three variation fields are summed per class and Imp_perizia
                ' is held at 0; otherwise those two sums stay 0 and only Imp_perizia is set.
                If Perizia = "A"c Then
                    Imp_suppl(Classe_indice) += Dati(NumeroLotto).N2
                    Imp_angiung(Classe_indice) += Dati(NumeroLotto).N3
                    Imp_soppressi(Classe_indice) += Dati(NumeroLotto).N5
                    Imp_perizia(Classe_indice) = 0
                Else
                    Imp_suppl(Classe_indice) = 0
                    Imp_angiung(Classe_indice) = 0
                    If Dati(NumeroLotto).N3 <> 0 Then
                        ' Assigned, not summed, so the class keeps the value of its last lot with
                        ' a nonzero N3; for example N2 10, N3 100 and N5 5 give 105.
                        Imp_perizia(Classe_indice) = (Dati(NumeroLotto).N3 + Dati(NumeroLotto).N2) - Dati(NumeroLotto).N5
                    End If
                End If
                Classi(Classe_indice) = Dati(NumeroLotto).Classe

                ' Val of S1 above zero marks the class for the design phase; text that does not
                ' start with a positive number counts as no design work.
                If Val(Dati(NumeroLotto).S1) > 0 Then
                    FaseProgetto = True
                    Classe_progetto(Classe_indice) = True
                End If
                ' A positive N2 plus N3 marks the class for the variant phase. Each phase has an
                ' overall flag that decides whether it prints and a per-class flag that decides
                ' which classes it lists.
                If (Dati(NumeroLotto).N2 + Dati(NumeroLotto).N3) > 0 Then
                    FasePerizia = True
                    Classe_perizia(Classe_indice) = True
                End If
                ' Direction uses Val of S4 in the same way that design uses S1.
                If Val(Dati(NumeroLotto).S4) > 0 Then
                    FaseDirezioneLavori = True
                    Classe_direzione(Classe_indice) = True
                End If
            Next NumeroLotto
            'INPUT******

            For Classe_indice = 1 To N_massimo_classi
                ' Imp_prog_origin copies the class's summed N1; it is the base for design fees and
                ' for LavoriProgettati.
                Imp_prog_origin(Classe_indice) = Imp_lavori(Classe_indice)
                Select Case Tipologia
                    Case "NORMALE"
                        ' NORMALE with Perizia A takes the larger of two amounts: designed plus
                        ' supplementary minus suppressed, and executed works. For example 100 + 20
                        ' - 5 = 115 against 120 executed gives 120.
                        If Perizia = "A"c Then
                            ImportoConclusione(Classe_indice) = Math.Max(Imp_prog_origin(Classe_indice) + Imp_suppl(Classe_indice) - Imp_soppressi(Classe_indice), Esecuzione_lavori(Classe_indice))
                        Else
                            ' Without A, a nonzero Imp_perizia replaces the amount outright;
                            ' otherwise the larger of designed and executed works is used.
                            If Imp_perizia(Classe_indice) <> 0 Then
                                ImportoConclusione(Classe_indice) = Imp_perizia(Classe_indice)
                            Else
                                ImportoConclusione(Classe_indice) = Math.Max(Imp_prog_origin(Classe_indice), Esecuzione_lavori(Classe_indice))
                            End If
                        End If
                    Case Else
                        ' Any other Tipologia uses executed works alone, whatever was designed.
                        ImportoConclusione(Classe_indice) = Esecuzione_lavori(Classe_indice)
                End Select
            Next Classe_indice

            ' LavoriProgettati and LavoriDiretti are the totals over all classes of the designed
            ' and final amounts, used as bases for the accessory fees.
            For Classe_indice = 1 To N_massimo_classi
                LavoriProgettati += Imp_prog_origin(Classe_indice)
            Next Classe_indice

            For Classe_indice = 1 To N_massimo_classi
                LavoriDiretti += ImportoConclusione(Classe_indice)
            Next Classe_indice

            If Tipologia = "NORMALE" Then
                If Perizia = "A"c Then
                    ' For NORMALE the directed total is raised to at least the
                    ' designed-plus-variation total. For example, designed 100, supplementary 20
                    ' and suppressed 5 give Parametro 115, so a summed final amount of 110 becomes
                    ' 115.
                    Parametro = LavoriProgettati
                    For Classe_indice = 1 To N_massimo_classi
                        Parametro += (Imp_suppl(Classe_indice) - Imp_soppressi(Classe_indice))
                    Next Classe_indice
                    LavoriDiretti = Math.Max(LavoriDiretti, Parametro)
                Else
                    Dim SufficientePerAverePROEsecutivo As Double
                    ' Without A, each class contributes its Imp_perizia when nonzero and its
                    ' designed amount otherwise, and LavoriDiretti is raised to at least that sum.
                    SufficientePerAverePROEsecutivo = 0
                    For Classe_indice = 1 To N_massimo_classi
                        If Imp_perizia(Classe_indice) = 0 Then
                            SufficientePerAverePROEsecutivo += Imp_prog_origin(Classe_indice)
                        Else
                            SufficientePerAverePROEsecutivo += Imp_perizia(Classe_indice)
                        End If
                    Next Classe_indice
                    LavoriDiretti = Math.Max(LavoriDiretti, SufficientePerAverePROEsecutivo)
                End If
            End If

            ' When a total is zero or both totals are equal, accessory fees are not printed per
            ' phase. Each phase instead adds to OnorarioPerCompensiAccessori, and one computation
            ' at the end uses the larger total. For example, designed 100 and directed 100 take
            ' this path.
            If LavoriProgettati = 0 OrElse LavoriDiretti = 0 OrElse LavoriProgettati = LavoriDiretti Then
                CompensiCollaudoTotali = True
            End If

            For Classe_indice = 1 To N_massimo_classi
                ' This sum of executed works over all classes is both the certificate phase's base
                ' and its on/off test.
                ImportoLavoriEseguiti += Esecuzione_lavori(Classe_indice)
            Next Classe_indice

            'stampa messaggio che serve a decidere incarico parziale o meno
            DesideriIncaricoParziale = PiaModuloRutine.DesideriIncaricoParziale(Classi, Prestazioni_svolte, Prestazioni_svolte_DL, CalcoloDesideriIncaricoParziale, CalcoloProgettoEsecutivo, IncaricoInfoNonProgettato)
            ' The header is printed only outside a multi-service run, matching the conclusion at
            ' the end; a failed header stops the run.
            If Not gbMultiPrestazione Then
                If Not PiaModuloRutine.StampaIntestazione(Committente, Lavoro, Documentazione, Note, Tipologia, False, False, 0) Then
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
            ' StampaDatiClassi prints the per-class amounts table before any phase.
            Call PiaModuloRutine.StampaDatiClassi(Classi, Imp_lavori, Imp_suppl, Imp_angiung, Esecuzione_lavori, Imp_soppressi, Perizia, Imp_perizia, Tipologia, Nothing, Nothing, False, Imp_contabilita)


            'stampa prestazioni parziali
            If gcsPrestazioniParziali Then
                ' With partial services enabled, lots of class 1 feed the design string and lots
                ' of every other class feed the direction string, each built from S1 to S4 of the
                ' lot.
                Dim StringaProgetto As String
                Dim StringaDirezione As String

                StringaProgetto = ""
                StringaDirezione = ""
                For NumeroLotto = 1 To nLotti
                    If Dati(NumeroLotto).Classe = "1" Then
                        StringaProgetto = StringaProgetto & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S1, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S2, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S3, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S4, "")
                    Else
                        StringaDirezione = StringaDirezione & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S1, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S2, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S3, "") & PiaModuloRutine.StringaDellePrestazioniParziali(Dati(NumeroLotto).S4, "")
                    End If
                Next NumeroLotto
                PiaModuloRutine.StampaPrestazioni(StringaProgetto, StringaDirezione)
            End If
            ' The fee heading is printed whether or not any phase follows.
            PiaModuloRutine.StampaIntestazioneOnorari("", "")


            'FASE PROGETTUALE
            '     -----------------
            If FaseProgetto Then

                ' NumeroOnorario numbers the printed sections across phases, while
                ' NumeroNuovaClasse and NumeroLotto restart for each phase's walk over the lots.
                NumeroOnorario += 1
                NumeroNuovaClasse = 0
                NumeroLotto = 0

                PiaRutine_Riutilizzabili.Stampa_RigheVuote(giFileOutput, 1)
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 0, Format(NumeroOnorario, "# - ") & "ONORARIO FASE PROGETTUALE", True)
                'CICLO PER IL CALCOLO E LA STAMPA DELL'ONORARIO PER OGNI CLASSE

                For Classe_indice = 1 To N_massimo_classi

                    ' Reset per class so each class's design fee is computed alone before it is
                    ' added to the phase total.
                    ONORARIO_COMBASE_PRO = 0

                    If Classe_progetto(Classe_indice) = True Then

                        ' Only classes marked for design are numbered and printed, so class
                        ' numbers in the output skip unmarked classes.
                        NumeroNuovaClasse += 1
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(NumeroNuovaClasse, "# -") & " CLASSE INFORMATICA : " & Classi(Classe_indice), True)

                        'ciclo per ciascun lotto della corrente classe - classi(classe_indice)
                        For I = 1 To Contalotti_dellaclasse(Classe_indice)
                            ' NumeroLotto advances in step with the class's lot count and points
                            ' at the current lot in Dati.
                            NumeroLotto += 1

                            'se esiste importo lavori progettati
                            If Dati(NumeroLotto).N1 <> 0 Then
                                ' A lot counts only if it has a nonzero N1 and its S1 services
                                ' give a nonzero design rate.
                                If AliquotaDellePrestazioniSvolte(Classi(Classe_indice), "PROGETTAZIONE", Dati(NumeroLotto).S1, Nothing, 0) <> 0 Then
                                    ' The tariff string is trimmed and gets 'valida ' inserted at
                                    ' position 5, so it must be at least five characters long; a
                                    ' shorter one raises an error that the outer Catch reports.
                                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(Aliquote(CShort(Dati(NumeroLotto).Tariffa))).Insert(5, "valida "), True)
                                    'calcolo onorario progetto
                                    ONORARIO_COMBASE_PRO += OnorarioDelLotto_PRO(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, Imp_prog_origin(Classe_indice), Dati(NumeroLotto).S1, Dati(NumeroLotto).N1, 1)
                                End If
                            End If
                        Next I
                    Else
                        ONORARIO_COMBASE_PRO += 0
                        ' Skipping a class still advances NumeroLotto past its lots, so the next
                        ' class starts at the right slot.
                        NumeroLotto += Contalotti_dellaclasse(Classe_indice)
                    End If
                    OnorarioTotale_progetto += ONORARIO_COMBASE_PRO

                    ' With a partial assignment, IncaricoInfoNonProgettato, which only the
                    ' DesideriIncaricoParziale call sets, chooses between a surcharge line per
                    ' class here and a single line on the phase total after the loop.
                    If DesideriIncaricoParziale Then
                        If IncaricoInfoNonProgettato = False Then
                            PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                            ' ScriveONORARIO prints the surcharge on the class's design fee and
                            ' returns the amount, which is summed into OnorarioCA_progetto.
                            OnorarioCA_progetto += PiaModuloRutine.ScriveONORARIO(11, "", 25, 102, ONORARIO_COMBASE_PRO, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                Next Classe_indice

                '-----------------------------------------------------------------------
                'stampa dell'onorario per lavori non progettati nel caso di inc.parz.
                If DesideriIncaricoParziale Then
                    ' The single-line variant applies the surcharge once to the whole design total
                    ' and numbers it as an extra class entry.
                    If IncaricoInfoNonProgettato Then
                        NumeroNuovaClasse += 1
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(NumeroNuovaClasse, "# -") & "MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        OnorarioCA_progetto += PiaModuloRutine.ScriveONORARIO(11, "", 25, 102, OnorarioTotale_progetto, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If

                'onorario di fase
                OnorarioUrgenza = PiaModuloRutine.OnorarioPerSpecialeUrgenza(NumeroNuovaClasse, OnorarioTotale_progetto + OnorarioCA_progetto, True, False, False, 0)

                ' The urgency fee is computed on design plus surcharge. When accessories are per
                ' phase they are printed now on LavoriProgettati; otherwise the phase fee is only
                ' set aside for the final computation.
                If Not CompensiCollaudoTotali Then
                    CompensiAccessoriProgetto = PiaModuloRutine.StampaCompensiAccessori(NumeroNuovaClasse, 5, LavoriProgettati, OnorarioTotale_progetto + OnorarioUrgenza, OnorarioCA_progetto, 0, True, False, 0)
                ElseIf gccIncaricoParzialeConCA = "SI" Then
                    ' With gccIncaricoParzialeConCA at SI the surcharge joins the set-aside base;
                    ' plain assignment works because design is the first phase to add to it.
                    OnorarioPerCompensiAccessori = OnorarioTotale_progetto + OnorarioUrgenza + OnorarioCA_progetto
                Else
                    OnorarioPerCompensiAccessori = OnorarioTotale_progetto + OnorarioUrgenza
                End If

                ' The phase fee includes its accessories, which are subtracted again when
                ' OnorarioParcella is formed.
                OnorarioFaseProgetto = OnorarioTotale_progetto + OnorarioCA_progetto + OnorarioUrgenza + CompensiAccessoriProgetto
                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Fase Progettuale", OnorarioFaseProgetto, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

                'Fine fase progettuale
            End If

            'FASE PERIZIE DI VARIANTE
            If FasePerizia Then

                ' Same walk as the design phase, driven by the variant flags.
                NumeroOnorario += 1
                NumeroNuovaClasse = 0
                NumeroLotto = 0

                PiaRutine_Riutilizzabili.Stampa_RigheVuote(giFileOutput, 1)
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 0, Format(NumeroOnorario, "# - ") & "ONORARIO PER PERIZIE DI VARIANTE", True)

                'CICLO PER IL CALCOLO E LA STAMPA DELL'ONORARIO PER OGNI CLASSE
                For Classe_indice = 1 To N_massimo_classi
                    ' Reset per class; each lot with a nonzero N2 plus N3 then adds its variant
                    ' fee.
                    OnorarioClasse_perizia = 0

                    If Classe_perizia(Classe_indice) Then

                        NumeroNuovaClasse += 1
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(NumeroNuovaClasse, "# -") & " CLASSE INFORMATICA: " & Classi(Classe_indice), True)

                        'ciclo per ciascun lotto della corrente classe - classi(classe_indice)
                        For I = 1 To Contalotti_dellaclasse(Classe_indice)
                            NumeroLotto += 1

                            If (Dati(NumeroLotto).N2 + Dati(NumeroLotto).N3) <> 0 Then
                                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(Aliquote(CShort(Dati(NumeroLotto).Tariffa))).Insert(5, "valida "), True)
                                ' Perizia A prints and charges supplementary and changed works. B
                                ' charges the increase of the design fee from the original amount
                                ' to the varied one. Other values print only the tariff line.
                                Select Case Perizia
                                    Case "A"c
                                        ' These numeric fields are used as conditions, so any
                                        ' nonzero amount prints its line.
                                        If Dati(NumeroLotto).N2 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori suppletivi", Dati(NumeroLotto).N2, 40, False, True)
                                        End If
                                        If Dati(NumeroLotto).N3 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori variati", Dati(NumeroLotto).N3, 40, False, True)
                                        End If
                                        If Dati(NumeroLotto).N5 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori soppressi", Dati(NumeroLotto).N5, 40, False, True)
                                        End If

                                        'calcolo onorario perizia
                                        OnorarioClasse_perizia += PiaModuloRutine.OnorarioDelLotto_PER(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, Dati(NumeroLotto).N2 + Dati(NumeroLotto).N3, Dati(NumeroLotto).S2, Dati(NumeroLotto).N2, Dati(NumeroLotto).S3, Dati(NumeroLotto).N3)

                                    Case "B"c
                                        If Dati(NumeroLotto).N3 <> 0 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori prog. originario", Dati(NumeroLotto).N3, 40, False, True)
                                        End If
                                        If Dati(NumeroLotto).N2 <> 0 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori colonna +", Dati(NumeroLotto).N2, 40, False, True)
                                        End If
                                        If Dati(NumeroLotto).N5 <> 0 Then
                                            PiaModuloRutine.ScriveIMPORTO(9, "Lavori colonna -", Dati(NumeroLotto).N5, 40, False, True)
                                        End If

                                        'onorario sul progetto originario
                                        ONORARIO_comb9 = PiaModuloRutine.OnorarioDelLotto_PRO(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, Dati(NumeroLotto).N3, Dati(NumeroLotto).S2, Dati(NumeroLotto).N3, 2)
                                        'onorario sul progetto variato
                                        ONORARIO_com9 = PiaModuloRutine.OnorarioDelLotto_PRO(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, Dati(NumeroLotto).N3 + Dati(NumeroLotto).N2, Dati(NumeroLotto).S2, Dati(NumeroLotto).N3 + Dati(NumeroLotto).N2, 3)

                                        ' In case B the fee on N3 is compared with the fee on N3
                                        ' plus N2, and only a positive difference is added. For
                                        ' example, 5000 against 4200 adds 800, while 4000 against
                                        ' 4200 prints 0 and adds nothing.
                                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "- ONORARIO di Perizia relativo alla Classe:", False)
                                        If ONORARIO_com9 - ONORARIO_comb9 > 0 Then
                                            PiaModuloRutine.ScriveONORARIO(11, ONORARIO_com9.ToString("N") & " - " & ONORARIO_comb9.ToString("N") & " = ", ONORARIO_com9 - ONORARIO_comb9, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                            OnorarioClasse_perizia += ONORARIO_com9 - ONORARIO_comb9
                                        Else
                                            PiaModuloRutine.ScriveONORARIO(11, ONORARIO_com9.ToString("N") & " - " & ONORARIO_comb9.ToString("N") & " = ", 0, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                                        End If
                                End Select
                            End If
                        Next I
                    Else
                        OnorarioClasse_perizia += 0
                        NumeroLotto += Contalotti_dellaclasse(Classe_indice)
                    End If
                    'onorario totale lavori perizia
                    OnorarioTotale_perizia += OnorarioClasse_perizia
                Next Classe_indice

                'onorario di fase
                If Not CompensiCollaudoTotali Then
                    ' When accessories are per phase, variant accessories use LavoriDiretti as
                    ' base and pass no surcharge amount.
                    CompensiAccessoriPerizia = PiaModuloRutine.StampaCompensiAccessori(NumeroNuovaClasse, 5, LavoriDiretti, OnorarioTotale_perizia, 0, 0, False, False, 0)
                Else
                    ' Otherwise the variant fee joins the set-aside base, using += because design
                    ' may already have put its fee there.
                    OnorarioPerCompensiAccessori += OnorarioTotale_perizia
                End If
                OnorarioFasePerizia = OnorarioTotale_perizia + CompensiAccessoriPerizia

                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale Perizie ", OnorarioFasePerizia, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If
            'FINE FASE PERIZIE DI VARIANTE

            'FASE DIREZIONE LAVORI
            If FaseDirezioneLavori Then

                ' Same walk again, driven by the direction flags and using each class's final
                ' amount from ImportoConclusione.
                NumeroOnorario += 1
                NumeroNuovaClasse = 0
                NumeroLotto = 0

                PiaRutine_Riutilizzabili.Stampa_RigheVuote(giFileOutput, 1)
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 0, Format(NumeroOnorario, "# - ") & "ONORARIO FASE DIREZIONE LAVORI", True)

                'ciclo per onorario per ogni classe
                For Classe_indice = 1 To N_massimo_classi
                    ' OnorarioDIR_riferimento is reset once per class and passed to every lot's
                    ' direction call, unlike the three per-lot values reset inside the lot loop.
                    ONORARIO_COMBASE_DIR = 0
                    OnorarioDIR_riferimento = 0
                    ONORARIO_COMBASE_DIR_PRO = 0

                    If Classe_direzione(Classe_indice) Then
                        NumeroNuovaClasse += 1
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(NumeroNuovaClasse, "# -") & " CLASSE INFORMATICA : " & Classi(Classe_indice), True)

                        'ciclo per ciascun lotto della corrente classe - classi(classe_indice)
                        For I = 1 To Contalotti_dellaclasse(Classe_indice)
                            ' Reset for each lot so that a lot yielding no direction fee adds
                            ' nothing for these three values.
                            OnorarioLotto_DIR = 0
                            BaseDifficoltaLotto = 0
                            OnorarioLotto_DIRPRO = 0

                            NumeroLotto += 1

                            'calcolo esecuzione
                            'se esiste importo lavori diretti
                            If Dati(NumeroLotto).N4 <> 0 Then
                                ' A lot counts only with a nonzero N4 and a nonzero direction rate
                                ' from its S4 services; the fee for non-designed works receives
                                ' the reference value minus N4 and the class's designed amount.
                                If AliquotaDellePrestazioniSvolte(Classi(Classe_indice), "ESECUZIONE", Dati(NumeroLotto).S4, Nothing, 0) <> 0 Then
                                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "TARIFFA : " & Trim(Aliquote(CShort(Dati(NumeroLotto).Tariffa))).Insert(5, "valida "), True)
                                    OnorarioLotto_DIR = OnorarioDelLotto_DIR(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, ImportoConclusione(Classe_indice), Dati(NumeroLotto).S4, Dati(NumeroLotto).N4, OnorarioDIR_riferimento, BaseDifficoltaLotto)
                                    'onorario per lavori non progettati
                                    OnorarioLotto_DIRPRO = OnorarioDelLotto_DIRPRO(Classi(Classe_indice), Dati(NumeroLotto).Tariffa, ImportoConclusione(Classe_indice), Dati(NumeroLotto).S4, Dati(NumeroLotto).N4, OnorarioDIR_riferimento - Dati(NumeroLotto).N4, Imp_prog_origin(Classe_indice))
                                End If
                            End If              'se lavori diretti = 0
                            ' The sums run for every lot, and a lot skipped above adds the zeros
                            ' set at the start of its iteration.
                            ONORARIO_COMBASE_DIR += OnorarioLotto_DIR
                            ' OnorarioBaseDifficolta is summed over all classes and becomes the
                            ' base of the difficulty increase after the loop.
                            OnorarioBaseDifficolta += BaseDifficoltaLotto
                            ONORARIO_COMBASE_DIR_PRO += OnorarioLotto_DIRPRO
                        Next I
                    Else
                        ONORARIO_COMBASE_DIR += 0
                        OnorarioBaseDifficolta += 0
                        ONORARIO_COMBASE_DIR_PRO += 0
                        NumeroLotto += Contalotti_dellaclasse(Classe_indice)
                    End If

                    'onorario totale lavori
                    OnorarioTotale_direzione += ONORARIO_COMBASE_DIR
                    ' OnorarioLavoriNonProgettati gathers the fee for non-designed works over all
                    ' classes, for the single-line surcharge.
                    OnorarioLavoriNonProgettati += ONORARIO_COMBASE_DIR_PRO
                    If DesideriIncaricoParziale = True Then
                        If IncaricoInfoNonProgettato = False Then
                            PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 9, "- MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)

                            ' The fee for non-designed works is printed on its own only when it
                            ' differs from the class's direction fee by more than 0.1; the
                            ' per-class surcharge is always computed on it.
                            If ONORARIO_COMBASE_DIR_PRO <> 0 Then
                                If System.Math.Abs(ONORARIO_COMBASE_DIR - ONORARIO_COMBASE_DIR_PRO) > 0.1 Then
                                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & ONORARIO_COMBASE_DIR_PRO.ToString("N"), False)
                                End If
                            End If
                            OnorarioCA_direzione += PiaModuloRutine.ScriveONORARIO(11, "", 25, 102, ONORARIO_COMBASE_DIR_PRO, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                Next Classe_indice

                '-----------------------------------------------------------------------
                'stampa dell'onorario per lavori non progettati nel caso di inc.parz.
                If DesideriIncaricoParziale Then
                    ' Single-line variant of the direction surcharge, computed on the fee for
                    ' non-designed works over all classes.
                    If IncaricoInfoNonProgettato Then
                        NumeroNuovaClasse += 1
                        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(NumeroNuovaClasse, "# -") & "MAGGIORAZIONE PER INCARICO PARZIALE ( art. 18 )", True)
                        If OnorarioLavoriNonProgettati <> 0 Then
                            If System.Math.Abs(OnorarioTotale_direzione - OnorarioLavoriNonProgettati) > 0.1 Then
                                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 11, "Onorario su Lavori non progettati : " & OnorarioLavoriNonProgettati.ToString("N"), False)
                            End If
                        End If
                        OnorarioCA_direzione = PiaModuloRutine.ScriveONORARIO(11, "", 25, 102, OnorarioLavoriNonProgettati, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                End If

                'onorario di fase
                OnorarioPercInc = PiaModuloRutine.OnorarioPerParticolareDifficoltà(NumeroNuovaClasse, OnorarioBaseDifficolta, True, False, False)

                ' The difficulty increase is added to the direction total before accessories. The
                ' surcharge goes into the accessory call separately, or into the set-aside base
                ' only when gccIncaricoParzialeConCA is SI.
                If Not CompensiCollaudoTotali Then
                    CompensiAccessoriDirezione = PiaModuloRutine.StampaCompensiAccessori(NumeroNuovaClasse, 5, LavoriDiretti, OnorarioTotale_direzione + OnorarioPercInc, OnorarioCA_direzione, 0, False, False, 0)
                ElseIf gccIncaricoParzialeConCA = "SI" Then
                    OnorarioPerCompensiAccessori += OnorarioTotale_direzione + OnorarioPercInc + OnorarioCA_direzione
                Else
                    OnorarioPerCompensiAccessori += OnorarioTotale_direzione + OnorarioPercInc
                End If

                ' As with design, this phase total includes accessories that OnorarioParcella
                ' removes again.
                OnorarioFaseDirezione = OnorarioTotale_direzione + OnorarioCA_direzione + OnorarioPercInc + CompensiAccessoriDirezione
                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Fase Direzione Lavori", OnorarioFaseDirezione, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            'a questo punto vengono registrati i lotti per i quali
            'e' richiesta la misura e contabilita' dei lavori
            NumeroLotto = 0
            ' After the phases, every lot with B1 set is appended to Contabilita.tmp. NumeroLotto
            ' runs from 1 to nLotti here because the class counts add up to the lot count.
            For Classe_indice = 1 To N_massimo_classi
                For I = 1 To Contalotti_dellaclasse(Classe_indice)
                    NumeroLotto += 1
                    If Dati(NumeroLotto).B1 Then
                        ScriviLottoContabile(NumeroLotto)
                    End If
                Next I
            Next Classe_indice

            'MISURE E CONTABILITA'
            If File.Exists(gsCartellaPia & "Contabilita.tmp") Then
                ' The accounting section runs whenever Contabilita.tmp exists, fed by the lines
                ' just appended.
                NumeroOnorario += 1
                PiaRutine_Riutilizzabili.Stampa_RigheVuote(giFileOutput, 1)
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 0, Format(NumeroOnorario, "# - ") & "ONORARIO PER MISURE E CONTABILITÀ LAVORI (Tabella E Legge 143/49)", True)
                PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(1, "# - ") & "ONORARIO BASE", True)
                ' CalcolaEStampaOnorarioContabilità reports through ContabilitaEseguita, and False
                ' stops the run with ErroreCALCOLO(6).
                OnorarioContabilita = PiaModuloRutine.CalcolaEStampaOnorarioContabilità(ContabilitaEseguita)

                If Not ContabilitaEseguita Then
                    ErroreCALCOLO(6, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If

                ' Accounting accessories use LavoriDiretti as base, and the printed total adds
                ' them to the accounting fee.
                If Not CompensiCollaudoTotali Then
                    CompensiAccessoriContabilita = PiaModuloRutine.StampaCompensiAccessori(2, 5, LavoriDiretti, OnorarioContabilita, 0, 0, False, False, 0)
                Else
                    OnorarioPerCompensiAccessori += OnorarioContabilita
                End If

                PiaModuloRutine.TracciaLinea(-1, -1)
                PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale Misure e Contabilità", OnorarioContabilita + CompensiAccessoriContabilita, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            'CERTIFICATO DI REGOLARE ESECUZIONE
            If sCertificatoRegolareEsecuzione = "SI" Then
                ' The certificate phase needs both a SI answer and a nonzero executed total.
                ' CollaudoAmministrativo is given AliquotaCollaudo, which the ScriveONORARIO call
                ' then uses as the rate on ImportoLavoriEseguiti.
                If ImportoLavoriEseguiti <> 0 Then
                    NumeroOnorario += 1
                    PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 1, Format(NumeroOnorario, "# - ") & "ONORARIO PER CERTIFICATO REGOLARE ESECUZIONE  (Tabella C L.143/49)", True)
                    PiaModuloRutine.CollaudoAmministrativo(5, ImportoLavoriEseguiti, AliquotaCollaudo, 1)
                    OnorarioCertificato = PiaModuloRutine.ScriveONORARIO(5, "", AliquotaCollaudo, PiaModuloRutine.CifreDecimali(ImportoLavoriEseguiti) + 100, ImportoLavoriEseguiti, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                    ' When accessories are per phase, certificate accessories use executed works
                    ' as base rather than LavoriDiretti.
                    If Not CompensiCollaudoTotali Then
                        CompensiAccessoriCertificato = PiaModuloRutine.StampaCompensiAccessori(2, 5, ImportoLavoriEseguiti, OnorarioCertificato, 0, 0, False, False, 0)
                    Else
                        OnorarioPerCompensiAccessori += OnorarioCertificato
                    End If

                    PiaModuloRutine.TracciaLinea(-1, -1)
                    PiaModuloRutine.ScriveONORARIO(-1, "Onorario Totale Certificato Regolare Esecuzione", OnorarioCertificato + CompensiAccessoriCertificato, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                End If
            End If


            'settaggi
            OnorarioParcella = OnorarioFaseProgetto + OnorarioFasePerizia + OnorarioFaseDirezione + OnorarioContabilita + OnorarioCertificato - (CompensiAccessoriProgetto + CompensiAccessoriPerizia + CompensiAccessoriDirezione)

            ' The total fee is the sum of the phase fees without their accessory fees. A zero total closes the RTF output
            ' and reports the calculation as not done.
            If OnorarioParcella = 0 Then
                ' A zero total ends the output here, before the accessories and the conclusion are
                ' printed.
                PIAModuloRutineRTF.Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If

            ' The single accessory computation applies to everything the phases set aside, using
            ' the larger of the designed and directed totals.
            If CompensiCollaudoTotali Then
                PiaRutine_Riutilizzabili.Stampa_RigheVuote(giFileOutput, 1)
                CompensiAccessoriParcella = PiaModuloRutine.StampaCompensiAccessori(NumeroOnorario, 0, Math.Max(LavoriProgettati, LavoriDiretti), OnorarioPerCompensiAccessori, 0, 0, True, False, 0)
            Else
                ' Per-phase accessories are summed. The design, variant and direction ones were
                ' inside their phase totals and were subtracted from OnorarioParcella, so design
                ' 1000 with accessories 100 counts 1000 in the fee and 100 here.
                CompensiAccessoriParcella = CompensiAccessoriProgetto + CompensiAccessoriPerizia + CompensiAccessoriDirezione + CompensiAccessoriContabilita + CompensiAccessoriCertificato
            End If

            If Not gbMultiPrestazione Then
                ' The conclusion prints the fee and accessories only outside a multi-service run,
                ' and its failure reports ErroreCALCOLO(4).
                If Not PiaModuloRutine.StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                    ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any other error during the calculation, including bad tariff strings or lot indexes,
            ' ends with ErroreCALCOLO(2); the CFINF.PIA read has its own handler above.
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub


    'funzione che calcola l'aliquota esecuz in modo adattivo
    'cioe' in modo da prendere in considerazione SOLO ed
    'esclusivamente le aliquote delle prestazioni svolte

    'parametri di input
    'classe=classe
    'stringaprestazioni =STRINGA delle esistenze
    'aliquota()= vettore delle aliquote in uscita

    Private Function AliquotaEsecuzione(ByVal Classe As String, ByVal StringaPrestazioni As String, ByRef Aliquota() As Double) As Double
        Dim Esecuzione As Double

        ' Rates are written into Aliquota for the caller, and only those whose service letter
        ' appears in StringaPrestazioni are summed. Class 1 needs five array slots and class 2
        ' six; any other class returns 0 and leaves the array untouched. For example, class 1 with
        ' 'gi' gives 0.22 + 0.06 = 0.28. Aliquota(0) is set but never added.
        Select Case Classe
            Case "1"
                Aliquota(0) = 0.22
                Aliquota(1) = 0.22
                Aliquota(2) = 0.08
                Aliquota(3) = 0.06
                Aliquota(4) = 0.02

                If StringaPrestazioni.IndexOf("g"c) <> -1 Then
                    Esecuzione += Aliquota(1)
                End If
                If StringaPrestazioni.IndexOf("h"c) <> -1 Then
                    Esecuzione += Aliquota(2)
                End If
                If StringaPrestazioni.IndexOf("i"c) <> -1 Then
                    Esecuzione += Aliquota(3)
                End If
                If StringaPrestazioni.IndexOf("l"c) <> -1 Then
                    Esecuzione += Aliquota(4)
                End If

            Case "2"
                Aliquota(0) = 0.15
                Aliquota(1) = 0.15
                Aliquota(2) = 0.07
                Aliquota(3) = 0.03
                Aliquota(4) = 0.05
                Aliquota(5) = 0.03

                If StringaPrestazioni.IndexOf("h"c) <> -1 Then
                    Esecuzione += Aliquota(1)
                End If
                If StringaPrestazioni.IndexOf("i"c) <> -1 Then
                    Esecuzione += Aliquota(2)
                End If
                If StringaPrestazioni.IndexOf("l"c) <> -1 Then
                    Esecuzione += Aliquota(3)
                End If
                If StringaPrestazioni.IndexOf("m"c) <> -1 Then
                    Esecuzione += Aliquota(4)
                End If
                If StringaPrestazioni.IndexOf("n"c) <> -1 Then
                    Esecuzione += Aliquota(5)
                End If
        End Select
        Return Esecuzione
    End Function

    ''' <summary>
    ''' Counts classes the way INF_ONORARIO's grouping loop does, opening a new one at each change
    ''' from the previous slot. It writes each class into VettoreDelleClassi and appends every lot's
    ''' S1 to that class's entry in VettoreDellePrestazioni. Both arrays must be large enough for
    ''' the count returned.
    ''' </summary>
    Private Function ContaNumeroClassi(ByRef VettoreDelleClassi() As String, ByRef VettoreDellePrestazioni() As String) As Integer
        Dim IndiceClasseCorrente As Integer
        Dim NumeroClassi As Integer


        'ciclo allo scopo di ottenere il vettore delle classi in modo ordinato
        '   e il vettore delle prestazioni
        'e il numero delle classi totali della parcella
        '
        'ATTENZIONE : questo ciclo determina un'ottimizzazione del vettore delle
        'classi senza ripetizioni e strutturato cioe' in cui i lotti appaiono raggruppati
        'per classe

        For IndiceClasseCorrente = 1 To nLotti
            ' A next lot of the same class only appends its S1 to the current entry, while a lot
            ' of another class moves on to the following entry.
            If Dati(IndiceClasseCorrente).Classe <> Dati(IndiceClasseCorrente - 1).Classe Then
                NumeroClassi += 1
            End If
            VettoreDelleClassi(NumeroClassi) = Dati(IndiceClasseCorrente).Classe
            VettoreDellePrestazioni(NumeroClassi) += Dati(IndiceClasseCorrente).S1
        Next IndiceClasseCorrente

        Return NumeroClassi
    End Function

    ''' <summary>
    ''' Sums one amount field over all lots of the given class, wherever they sit, so unlike the
    ''' grouping loop it does not need same-class lots to be adjacent. Tipo 1 to 4 picks N1 to N4;
    ''' any other Tipo, or a class with no lots, returns 0.
    ''' </summary>
    Private Function ImportoTotaleLavori(ByVal Classe As String, ByVal Tipo As Byte) As Double
        Dim IndiceLotto As Integer
        Dim ImportoTotale As Double

        For IndiceLotto = 1 To nLotti
            If Dati(IndiceLotto).Classe = Classe Then
                Select Case Tipo
                    Case 1      'Lavori progettati
                        ImportoTotale += Dati(IndiceLotto).N1
                    Case 2      'LL. SUPP. in perizia
                        ImportoTotale += Dati(IndiceLotto).N2
                    Case 3      'Lavori variati in perizia
                        ImportoTotale += Dati(IndiceLotto).N3
                    Case 4      'Esecuzione
                        ImportoTotale += Dati(IndiceLotto).N4
                End Select
            End If
        Next IndiceLotto
        Return ImportoTotale
    End Function

    ''' <summary>
    ''' Turns a string of flags into letters joined by +: a 1 at position k gives the letter with
    ''' code 97 + k, so position 0 gives a. The letters are then renamed l to n, k to m and j to l,
    ''' in that order, because running j to l first would let the l-to-n step turn it into n. For
    ''' example, '1000000001' gives a+j, returned as a+l.
    ''' </summary>
    Private Function StringaAliquote(ByVal StringaEsistenza As String) As String
        Dim Indice As Integer
        Dim Risultato As String = ""

        For Indice = 0 To StringaEsistenza.Length - 1
            If StringaEsistenza(Indice) = "1" Then
                If Risultato = "" Then
                    Risultato = Chr(Indice + 97)
                Else
                    Risultato = Risultato & "+" & Chr(Indice + 97)
                End If
            End If
        Next Indice
        Risultato = Risultato.Replace("l", "n")
        Risultato = Risultato.Replace("k", "m")
        Risultato = Risultato.Replace("j", "l")
        Return Risultato
    End Function

    ''' <summary>
    ''' Appends one line for the lot to Contabilita.tmp in the pia folder, creating the file if it
    ''' is absent: section 2, option 5, the lot's S9 and N4. INF_ONORARIO's accounting section runs
    ''' only when this file exists.
    ''' </summary>
    Private Sub ScriviLottoContabile(ByVal NumerodelLotto As Integer)

        Dim SezioneDaScrivere As String
        Dim NumeroFile As Integer
        Dim OpzioneDaScrivere As String = "5"

        SezioneDaScrivere = "2"
        NumeroFile = FreeFile()

        If Not File.Exists(gsCartellaPia & "Contabilita.tmp") Then
            FileOpen(NumeroFile, gsCartellaPia & "Contabilita.tmp", OpenMode.Output)
        Else
            FileOpen(NumeroFile, gsCartellaPia & "Contabilita.tmp", OpenMode.Append)
        End If

        WriteLine(NumeroFile, SezioneDaScrivere, OpzioneDaScrivere, Dati(NumerodelLotto).S9, Dati(NumerodelLotto).N4)
        FileClose(NumeroFile)
    End Sub

    ''' <summary>
    ''' Prints the class header only while NuovaClasse is True and clears it through ByRef, so
    ''' repeated calls for one class print it once. Each call prints the tariff line, and each
    ''' amount line appears only when its amount is nonzero.
    ''' </summary>
    Private Sub StampaParametri(ByRef NuovaClasse As Boolean, ByVal Numero As Integer, ByVal sClasse As String, ByVal Tariffa As String, Optional ByVal LavoriProgettati As Double = 0, Optional ByVal LavoriDiretti As Double = 0)
        If NuovaClasse = True Then
            PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 5, Format(Numero, "# -") & " CLASSE INFORMATICA : " & sClasse, True)
            NuovaClasse = False
        End If
        PiaRutine_Riutilizzabili.Stampa_Paragrafo(giFileOutput, 7, "  - TARIFFA : " & Trim(Tariffa), True)
        If LavoriProgettati Then
            PiaModuloRutine.ScriveIMPORTO(11, "Lavori progettati", LavoriProgettati, 40, False, True)
        End If
        If LavoriDiretti <> 0 Then
            PiaModuloRutine.ScriveIMPORTO(11, "Lavori diretti", LavoriDiretti, 40, False, True)
        End If
    End Sub

End Module
