Option Strict Off
Option Explicit On

Module PIA_VIA

#Region "DATI DELLA PARCELLA"

    Private TipologiaPrestazione As String

    Private Committente() As String         'Dati Committente
    Private Lavoro() As String              'Oggetto della Specifica
    Private Documentazione() As String      'Elaborati analizzati per la specifica
    Private Note() As String                'Note Aggiuntive

    Private TipoStudio As Short
    '1 = Prefattibilità ambientale; 2 = Impatto ambientale; 3 = Fattibilità ambientale (MetodoVia)

    Private ImportoLavori As Double
    'Importo complessivo delle opere

    Private Coefficienti As String
    'Sette coppie "10" o "01", una per caratteristica dello studio (PIA_5_P_VIA.Coefficienti)

    Private ReadOnly DescrizioneStudio() As String = {"", "Prefattibilità ambientale", "Impatto ambientale", "Fattibilità ambientale"}

    ''' <summary>
    ''' The characteristics and their two options, in the order of the Coefficienti pairs and with
    ''' the form's captions.
    ''' </summary>
    Private ReadOnly Caratteristica() As String = {"Opere", "Intervento", "Componenti ambientali", _
        "Livello di analisi", "Cartografia", "Alternative", "Analisi costi benefici"}
    Private ReadOnly PrimaOpzione() As String = {"Estese", "Ampliamento/Modificazioni", "Tutte quelle previste dal DPCM", _
        "Metodi empirico/descrittivi", "Cartografia Tradizionale", "Presenza di almeno un'alternativa progettuale realizzabile", "Analisi completa"}
    Private ReadOnly SecondaOpzione() As String = {"Puntuali", "Nuove costruzioni", "3 componenti/impatti prevalenti", _
        "Metodi analitico numerici", "Cartografia numerica ed uso di GIS", "Assenza di alternative", "Analisi sommaria od assente"}

    ' Regola più vicina contenuta nel progetto: il rapporto 0,3 fra le percentuali VIA di prefattibilità e di studio completo (PiaClassePercentuali), ripartito sulle sette caratteristiche, dà -10% per ciascuna opzione di minore impegno
    Private Const OpzioniDiMaggioreImpegno As String = "10011001011010"
    Private Const RiduzionePerCaratteristica As Double = 10

#End Region

#Region "LETTURA DEI DATI"

    ''' <summary>
    ''' Reads what VIA_DATI writes, then the complementary data. Returns False after closing the
    ''' file on any failure.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim NomeFileUsato As Integer

        Try
            If Not PiaModuloRutine.LeggeDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") Then
                FileClose(NomeFileUsato)
                Return False
            End If

            ' Same order as the WriteLine in VIA_DATI.
            Input(NomeFileUsato, TipoStudio)
            Input(NomeFileUsato, ImportoLavori)
            Input(NomeFileUsato, Coefficienti)

            If Not PiaModuloRutine.LeggeDatiComplementari(NomeFileUsato) Then
                FileClose(NomeFileUsato)
                Return False
            End If

            FileClose(NomeFileUsato)

        Catch ex As Exception
            FileClose(NomeFileUsato)
            PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, ex.Message)
            Return False
        End Try

        Return True

    End Function

#End Region

#Region "PROCEDURE DI GESTIONE DEI DATI"

    ''' <summary>
    ''' Collects the header and the study data through the dialogs and writes them to $tempPIA.
    ''' Interrotto is set True on cancel or write failure.
    ''' </summary>
    Public Sub VIA_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim NomeFileUsato As Integer

        TipologiaPrestazione = "VIA"

        If gNuovaParcella Then

            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            TipoStudio = 2
            ImportoLavori = 0#
            Coefficienti = OpzioniDiMaggioreImpegno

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

        If Not PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) Then
            Interrotto = True : Exit Sub
        End If

        Dim frmPIA_P_VIA As New PIA_5_P_VIA
        With frmPIA_P_VIA

            ' Coefficienti is read by the form's Load, so it is set before ShowDialog.
            .Coefficienti = Coefficienti
            .cdImportoLavori.Valore = ImportoLavori
            .Studio1.Checked = (TipoStudio = 1)
            .Studio2.Checked = (TipoStudio = 2)
            .Studio3.Checked = (TipoStudio = 3)

            .ShowDialog()

            If .Abbandona Then
                .Dispose() : Interrotto = True : Exit Sub
            End If

            If .Studio1.Checked Then
                TipoStudio = 1
            ElseIf .Studio3.Checked Then
                TipoStudio = 3
            Else
                TipoStudio = 2
            End If
            ImportoLavori = .cdImportoLavori.Valore
            Coefficienti = .Coefficienti

        End With
        frmPIA_P_VIA.Dispose()

        Try

            If Not PiaModuloRutine.ScriveDatiIntestazione(NomeFileUsato, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) Then
                FileClose(NomeFileUsato)
                Interrotto = True : Exit Sub
            End If

            WriteLine(NomeFileUsato, TipoStudio, ImportoLavori, Coefficienti)

            FileClose(NomeFileUsato)

        Catch ey As Exception
            FileClose(NomeFileUsato)
            PiaRutine_Segnalazioni.ErroreIO(6, "", ey.Message)
            Interrotto = True : Exit Sub
        End Try

        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

#End Region

#Region "CALCOLO DELL'ONORARIO"

    ''' <summary>
    ''' Prints the environmental-impact fee note and adds the fee and the accessory fees to the
    ''' ByRef totals. CalcoloEseguito is set False on any failure or on a nil fee.
    ''' </summary>
    Public Sub VIA_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, _
                            Optional ByRef CompensiAccessoriParcella As Double = 0, _
                            Optional ByRef CalcoloEseguito As Boolean = True)

        Dim S, nC, MinoreImpegno As Integer
        Dim Percentuale, Riduzione, Onorario, Urgenza, Accessori As Double
        Dim oPercentuale As New PiaClassePercentuali

        Try

            If Not LeggeDatiParcella() Then
                CalcoloEseguito = False : Exit Sub
            End If

            If Not gbMultiPrestazione Then
                If Not StampaIntestazione(Committente, Lavoro, Documentazione, Note) Then
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

            'Stampa dei dati di parcella
            Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)
            Stampa_Paragrafo(giFileOutput, 5, "Studio di " & DescrizioneStudio(TipoStudio), True)
            Call ScriveIMPORTO(6, "IMPORTO COMPLESSIVO DELLE OPERE", ImportoLavori, 45, False, True)
            Stampa_Paragrafo(giFileOutput, 5, "Caratteristiche dello studio (" & Coefficienti & ") :", False)
            MinoreImpegno = 0
            For nC = 0 To 6
                ' A pair other than "10" selects the second option, as the form's Load reads it.
                If Mid(Coefficienti, 2 * nC + 1, 1) = "1" Then
                    Stampa_Paragrafo(giFileOutput, 6, Caratteristica(nC) & " : " & PrimaOpzione(nC), False)
                Else
                    Stampa_Paragrafo(giFileOutput, 6, Caratteristica(nC) & " : " & SecondaOpzione(nC), False)
                End If
                If Mid(Coefficienti, 2 * nC + 1, 1) = "1" Xor Mid(OpzioniDiMaggioreImpegno, 2 * nC + 1, 1) = "1" Then
                    MinoreImpegno = MinoreImpegno + 1
                End If
            Next nC
            Stampa_RigheVuote(giFileOutput, 1)

            Stampa_StringaCentrata(giFileOutput, "ONORARI e COMPENSI", 0, True, True, 20, 20)
            Stampa_RigheVuote(giFileOutput, 1)

            'Onorario a percentuale secondo la tipologia dello studio
            S = 0
            Onorario = 0#
            If ImportoLavori > 0 Then
                oPercentuale.Tipo = "VIA"
                oPercentuale.MetodoVia = TipoStudio
                oPercentuale.Importo = ImportoLavori
                Percentuale = oPercentuale.Valore

                S = S + 1
                Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "ONORARIO PER STUDIO DI " & DescrizioneStudio(TipoStudio).ToUpper, True)
                Call StampaPercentuali(False, Percentuale, 0, 0, ImportoLavori, 5, "")
                Onorario = ScriveONORARIO(5, "", Percentuale, 30, ImportoLavori, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
            End If

            'Riduzione per le caratteristiche di minore impegno
            If Onorario <> 0 AndAlso MinoreImpegno <> 0 Then
                S = S + 1
                Riduzione = -RiduzionePerCaratteristica * MinoreImpegno
                Stampa_Paragrafo(giFileOutput, 1, Format(S, "# - ") & "RIDUZIONE PER " & MinoreImpegno.ToString & " CARATTERISTICHE DI MINORE IMPEGNO : " & Riduzione.ToString & "%", True)
                Onorario = Onorario + ScriveONORARIO(5, "", Riduzione, 102, Onorario, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                Call ScriveONORARIO(-1, "Sommano : ", Onorario, -2, 0, 0, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
            End If

            'Maggiorazione per speciale urgenza
            Urgenza = OnorarioPerSpecialeUrgenza(S, Onorario, False, True, False, 0)
            Onorario = Onorario + Urgenza

            'Compensi accessori sull'onorario comprensivo di urgenza
            Accessori = StampaCompensiAccessori(S, 0, ImportoLavori, Onorario, 0, 0, True)

            TracciaLinea(-1, -1)
            Call ScriveONORARIO(-1, "Onorario Totale :", Onorario + Accessori, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)

            OnorarioParcella = OnorarioParcella + Onorario
            CompensiAccessoriParcella = CompensiAccessoriParcella + Accessori

            If OnorarioParcella = 0 Then
                Finalizza_FileRTF(giFileOutput) : CalcoloEseguito = False : Exit Sub
            End If

            If Not gbMultiPrestazione Then
                If Not StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) Then
                    PiaRutine_Segnalazioni.ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False : Exit Sub
                End If
            End If

        Catch ex As Exception
            PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        End Try

    End Sub

#End Region

End Module
