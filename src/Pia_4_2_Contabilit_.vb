' This form collects up to 20 accounting lots, each holding a class, a tariff period, a work type
' and an amount, and shows the fee computed over all of them. The lots live in a 1-based array.
' nLottiInseriti counts the confirmed lots, and Lotto is the lot on screen, which may be one past
' the last confirmed lot. Each navigation handler first saves the screen through INPUT_LOTTO, then
' moves Lotto and redraws through VISUALIZZADATILOTTO, which rebuilds the tariff list and the
' summary total. CalcolaOnorario_new runs last because it reads that total.
Partial Public NotInheritable Class PIA_4_2_Contabilità
    ''' <summary>
    ''' Tariff bounds are kept as single-digit strings, so string comparison in
    ''' AGGIORNA_TARIFFE_ACCETTABILI orders them the same way as numbers.
    ''' </summary>
    Dim cmTariffaMin As String = "1"
    Dim cmTariffaMax As String = "5"
    ''' <summary>
    ''' Element 0 is empty so that each item's leading digit equals its index; that digit is the
    ''' code stored in a lot.
    ''' </summary>
    Dim cmPeriodiTariffari() As String = {"", _
                                          "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )", _
                                          "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )", _
                                          "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )", _
                                          "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )", _
                                          "5 - Tariffa 1987 ( dopo lo 01/07/87 )"}

    ''' <summary>
    ''' Same layout as the tariff list: the index equals the leading digit that is stored as the
    ''' work-type code.
    ''' </summary>
    Dim cmTipoLavori() As String = {"", "1 - LAVORI NORMALI", "2 - RIPARAZIONI E TRASFORMAZIONI", "3 - AGGIUNTE ED AMPLIAMENTI", "4 - ORDINARIE MANUTENZIONI"}
    ''' <summary>
    ''' Lots 1 to nLottiInseriti hold confirmed data; slots beyond the count may keep stale values.
    ''' </summary>
    Dim nLottiInseriti As Integer
    ''' <summary>
    ''' Index of the displayed lot; it equals nLottiInseriti + 1 while a new, unsaved lot is shown.
    ''' </summary>
    Dim Lotto As Integer
    ''' <summary>
    ''' Indices run from 0 to 20 and slot 0 is unused, so the 20-lot limit in lottoSUCCESSIVO_Click
    ''' matches the array size.
    ''' </summary>
    Dim DatiLotti(20) As LottoContabile
    Dim InputOK As Boolean
    '
    Private Sub Pia4UtilitaContabilita_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '
        ' CENTRATURA TITOLO IN EASY-PIA
        '
        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)
        '
        ' TOOLTIP
        ToolTip1.SetToolTip(PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, "Elimina il lotto visualizzato.")
        '
        ' Caricamento label con parametri relativi al terziario
        '
        If g_cont_MaggsuTutto Then
            Label1.Text = "Maggiorazioni applicabili su tutte le classi."
        Else
            Label1.Text = "Maggiorazioni applicabili solo su lavori edili."
        End If
        If g_cont_ImportoCongiunto Then
            Label5.Text = "Onorario calcolato su importo totale delle classi."
        Else
            Label5.Text = "Onorario calcolato su importo delle singole classi."
        End If
        Select Case gcaTipoDiPercentuale
            Case "CALCOLATA"
                Label6.Text = "% Comp. Acc. secondo file personalizzato"
            Case "ASSEGNATA"
                Label6.Text = "% Comp. Acc. assegnata"
            Case "NUOVA TARIFFA"
                Label6.Text = "% Comp. Acc. secondo D.M. 4-4-2001"
            Case "CALABRIA"
                Label6.Text = "% Comp. Acc. non calcolabile"
        End Select

        '  Caricamento COMBO CON TIPO LAVORI
        '
        Dim I As Integer
        ' The string bounds convert implicitly to 1 and 5. VISUALIZZADATILOTTO rebuilds this list
        ' a few lines below, so this fill is replaced at once.
        For I = cmTariffaMin To cmTariffaMax
            cboPeriodoTariffario.Items.Add(cmPeriodiTariffari(I))
        Next I

        For I = 1 To 4
            cboTIPOLOGIALAVORI.Items.Add(cmTipoLavori(I))
        Next I
        '
        ' INIZIALIZZAZIONE VARIABILI E VISUALIZZAZIONE
        '
        nLottiInseriti = 0
        Lotto = 1
        RiquadroLottiInseriti.Clear()
        RiquadroOnorari.Clear()
        ' Default lot: class 1, tariff 5, work type 1, zero amount. The same reset is repeated in
        ' lottoELIMINA_Click and AZZERA_LOTTI_Click.
        DatiLotti(1) = New LottoContabile("1", "5", "1", 0)
        VISUALIZZADATILOTTO()
        '
    End Sub

    Private Sub LottoPRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' Only a confirmed lot is saved before moving back. A new lot shown past the end is
        ' dropped, and a rejected save still lets the move happen with the stored lot unchanged.
        If Lotto <= nLottiInseriti Then INPUT_LOTTO(InputOK)
        Lotto = Lotto - 1
        SUCCESSIVO.Visible = True
        cdImportoLotto.Enabled = True
        VISUALIZZADATILOTTO()
        RiquadroOnorari.Clear()
        ' PRECEDENTE is visible only when Lotto is above 1, so Lotto is at least 1 here.
        If Lotto <> 0 Then CalcolaOnorario_new()
    End Sub

    Private Sub lottoSUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUCCESSIVO.Click
        Call INPUT_LOTTO(InputOK)
        ' Moving forward requires the current lot to pass validation.
        If InputOK = False Then Exit Sub
        Lotto = Lotto + 1
        ' Reaching 21 warns the user, hides the forward button, locks the amount and puts Lotto
        ' back to 20.
        If Lotto > 20 Then
            PiaRutine_Segnalazioni.Avvertenza(4, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
            SUCCESSIVO.Visible = False
            cdImportoLotto.Enabled = False
            Lotto = Lotto - 1
        Else
            ' A new lot copies the previous lot's codes with a zero amount. INPUT_LOTTO rejects a
            ' lot identical to the previous one, so the user must change at least one code.
            If Lotto > nLottiInseriti Then DatiLotti(Lotto) = New LottoContabile(DatiLotti(Lotto - 1).ClasseContabile, DatiLotti(Lotto - 1).Tariffa, DatiLotti(Lotto - 1).TipologiaLavori, 0)
        End If
        VISUALIZZADATILOTTO()
        RiquadroOnorari.Clear()
        If Lotto <> 0 Then CalcolaOnorario_new()
    End Sub

    Private Sub lottoELIMINA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ELIMINA.Click

        ' Deletion needs a non-zero amount on screen and a lot that has already been confirmed.
        If cdImportoLotto.Valore = 0 OrElse Lotto > nLottiInseriti Then ' è tutto a zero
            Attenzione(1, 6)
        Else
            Dim I As Integer
            ' Later lots shift down one slot; the old last slot keeps its data but falls outside
            ' the count.
            For I = Lotto + 1 To nLottiInseriti
                DatiLotti(I - 1).ClasseContabile = DatiLotti(I).ClasseContabile
                DatiLotti(I - 1).Tariffa = DatiLotti(I).Tariffa
                DatiLotti(I - 1).TipologiaLavori = DatiLotti(I).TipologiaLavori
                DatiLotti(I - 1).Importo = DatiLotti(I).Importo
            Next I
            nLottiInseriti = nLottiInseriti - 1
            SUCCESSIVO.Visible = True
            cdImportoLotto.Enabled = True
            ' Deleting the last lot shows the new last one. For example, with 3 lots and lot 3
            ' shown, the count becomes 2 and Lotto becomes 2.
            If Lotto > nLottiInseriti Then Lotto = Lotto - 1
            ' Lotto reaches 0 only when the single lot is deleted, which triggers a full reset to
            ' the default lot.
            If Lotto = 0 Then
                nLottiInseriti = 0
                Lotto = 1
                RiquadroLottiInseriti.Clear()
                RiquadroOnorari.Clear()
                DatiLotti(1) = New LottoContabile("1", "5", "1", 0)
            End If
            VISUALIZZADATILOTTO()
            RiquadroOnorari.Clear()
            If Lotto <> 0 Then CalcolaOnorario_new()
        End If
    End Sub

    ''' <summary>
    ''' The work-type list depends on the class. When surcharges apply only to building work, any
    ''' class whose code is not "1" is offered only type 1.
    ''' </summary>
    Private Sub CambioClasseContabile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCLASSECONTABILE.SelectedIndexChanged
        'Option non edili escluse
        cboTIPOLOGIALAVORI.Enabled = True
        Dim I As Integer
        cboTIPOLOGIALAVORI.Items.Clear()
        If g_cont_MaggsuTutto = True Then
            For I = 1 To 4
                cboTIPOLOGIALAVORI.Items.Add(cmTipoLavori(I))
            Next I
            ' Setting index 0 resets the work type on every class change. VISUALIZZADATILOTTO
            ' therefore selects the class before it applies the stored work type.
            cboTIPOLOGIALAVORI.SelectedIndex = 0
        Else
            If cboCLASSECONTABILE.Text.Substring(0, 1) = "1" Then
                For I = 1 To 4
                    cboTIPOLOGIALAVORI.Items.Add(cmTipoLavori(I))
                Next I
                cboTIPOLOGIALAVORI.SelectedIndex = 0
            Else
                For I = 1 To 1
                    cboTIPOLOGIALAVORI.Items.Add(cmTipoLavori(I))
                Next I
                cboTIPOLOGIALAVORI.SelectedIndex = 0
            End If
        End If
    End Sub


    Private Sub AZZERA_LOTTI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AZZERA_LOTTI.Click
        nLottiInseriti = 0
        Lotto = 1
        RiquadroLottiInseriti.Clear()
        RiquadroOnorari.Clear()
        DatiLotti(1) = New LottoContabile("1", "5", "1", 0)
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub cmdEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdESCI.Click
        ' The form is hidden, not disposed, so its lot data stays in the instance.
        Me.Visible = False
    End Sub

    Private Sub cmdAvvertenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvvertenza.Click
        PiaRutine_Segnalazioni.vediHELP(Me, 22, False)
    End Sub

    ''' <summary>
    ''' The nLottiInseriti parameter shadows the field, while Lotto is still read from the field.
    ''' </summary>
    Private Sub AGGIORNATOTALI(ByVal nLottiInseriti As Integer, ByRef LottoContabile1() As LottoContabile)


        RiquadroLottiInseriti.Text = PROMEMORIALOTTI(nLottiInseriti, LottoContabile1)

        Dim I As Integer
        For I = 1 To nLottiInseriti
            ' Find selects the matching header, so the next font assignment applies only to that
            ' header.
            RiquadroLottiInseriti.Find(" LOTTO n° " & I, RichTextBoxFinds.MatchCase)
            RiquadroLottiInseriti.SelectionFont = New Font("Courier New", 12, FontStyle.Bold)
        Next
        ' The displayed lot's header is also coloured red when it is a confirmed lot.
        If Lotto <= nLottiInseriti Then
            RiquadroLottiInseriti.Find(" LOTTO n° " & Lotto, RichTextBoxFinds.MatchCase)
            RiquadroLottiInseriti.SelectionFont = New Font("Courier New", 12, FontStyle.Bold)
            RiquadroLottiInseriti.SelectionColor = System.Drawing.Color.Red
        End If

        Dim Totale As Double
        ' Lots with a zero amount add nothing; the total feeds CalcolaOnorario_new through
        ' cdImportoTotale.
        For I = 1 To nLottiInseriti
            Totale = Totale + LottoContabile1(I).Importo
        Next I
        cdImportoTotale.Valore = Totale
    End Sub

    ''' <summary>
    ''' Builds one text block for each confirmed lot with a non-zero amount, and returns an empty
    ''' string when there are no lots.
    ''' </summary>
    Private Function PROMEMORIALOTTI(ByVal nLottiInseriti As Integer, ByRef LottoContabile1() As LottoContabile) As String
        'RICHIAMATA DA  TUTTI I PULSANTI DI NAVIGAZIONE LOTTI


        Dim Tariffa() As String = {Nothing, "D.M. 1965", "D.M. 1971", "D.M. 1976", "D.M. 1981", "D.M. 1987"}
        PROMEMORIALOTTI = Nothing
        ' --------------------------------------------------------------------------------------
        If nLottiInseriti = 0 Then Return ""

        Dim I As Integer
        For I = 1 To nLottiInseriti
            If LottoContabile1(I).Importo <> 0 Then
                ' CShort turns the stored tariff digit into an index of the decree labels; for
                ' example, "3" gives "D.M. 1976".
                PROMEMORIALOTTI = PROMEMORIALOTTI & vbLf & " LOTTO n° " & I & vbLf & _
                "  Classe contabile  : " & LottoContabile1(I).ClasseContabile & vbLf & _
                "  Periodo Tariffario: " & LottoContabile1(I).Tariffa & " (" & Tariffa(CShort(LottoContabile1(I).Tariffa)) & ")" & vbLf & _
                "  Tipo di Lavori    : " & LottoContabile1(I).TipologiaLavori & vbLf & _
                "  Importo Lavori    : " & sTronca(LottoContabile1(I).Importo, -2)
            End If

        Next I
    End Function


    Private Sub VISUALIZZADATILOTTO()

        Label14.Text = "LOTTO CONTABILE n° " & Lotto
        ' FindString matches the item that starts with the stored code digit.
        cboCLASSECONTABILE.SelectedIndex = cboCLASSECONTABILE.FindString(DatiLotti(Lotto).ClasseContabile.Substring(0, 1))
        ' The tariff list is rebuilt before the lot's own period is selected in it.
        AGGIORNA_TARIFFE_ACCETTABILI(DatiLotti)
        ' If the stored tariff is not among the rebuilt items, FindString returns -1 and the combo
        ' is left with no selection.
        cboPeriodoTariffario.SelectedIndex = cboPeriodoTariffario.FindString(DatiLotti(Lotto).Tariffa.Substring(0, 1))
        ' This runs after the class has been set, because the class change rebuilds the work-type
        ' list.
        cboTIPOLOGIALAVORI.SelectedIndex = cboTIPOLOGIALAVORI.FindString(DatiLotti(Lotto).TipologiaLavori.Substring(0, 1))
        cdImportoLotto.Valore = DatiLotti(Lotto).Importo
        ' Gestione abilitazione pulsanti 
        If Lotto > 1 Then PRECEDENTE.Visible = True Else PRECEDENTE.Visible = False

        AGGIORNATOTALI(nLottiInseriti, DatiLotti)
    End Sub

    Private Sub INPUT_LOTTO(ByRef Riuscito As Boolean)
        Riuscito = True
        ' A zero amount is rejected before anything is stored.
        If cdImportoLotto.Valore = 0 Then
            Attenzione(8, 1)
            Riuscito = False
            Exit Sub
        End If
        If Lotto <> 1 Then
            ' A lot whose three codes all equal those of the previous lot is rejected.
            If cboCLASSECONTABILE.Text.Substring(0, 1) = DatiLotti(Lotto - 1).ClasseContabile AndAlso _
            cboPeriodoTariffario.Text.Substring(0, 1) = DatiLotti(Lotto - 1).Tariffa AndAlso _
            cboTIPOLOGIALAVORI.Text.Substring(0, 1) = DatiLotti(Lotto - 1).TipologiaLavori Then
                Attenzione(8, 2)
                Riuscito = False
                Exit Sub
            End If
        End If
        ' Only the first character of each combo text is kept as the code.
        DatiLotti(Lotto).ClasseContabile = cboCLASSECONTABILE.Text.Substring(0, 1)
        DatiLotti(Lotto).Tariffa = cboPeriodoTariffario.Text.Substring(0, 1)
        DatiLotti(Lotto).TipologiaLavori = cboTIPOLOGIALAVORI.Text.Substring(0, 1)
        DatiLotti(Lotto).Importo = cdImportoLotto.Valore
        ' Saving the lot one past the end extends the count, while saving an earlier lot leaves
        ' the count unchanged.
        If Lotto > nLottiInseriti Then nLottiInseriti = Lotto
    End Sub
  

    Private Sub CalcolaOnorario_new()
        ' Onorario di Tabella E sui lotti inseriti, con la percentuale dei compensi accessori
        ' calcolata sull'importo totale dei lavori
        Dim Calcolo As New PiaClasseOnorarioContabilità
        ' The total comes from cdImportoTotale, which AGGIORNATOTALI has just refreshed.
        Dim Importo As Double = cdImportoTotale.Valore
        Dim Onorario, Percentuale As Double
        Dim I As Integer
        For I = 1 To nLottiInseriti
            ' Confirmed lots are copied into the calculator through its default indexed property.
            Calcolo(I) = DatiLotti(I)
        Next I
        Calcolo.NumeroLotti = nLottiInseriti
        Calcolo.CalcoloSuImportoTotale = g_cont_ImportoCongiunto
        Onorario = Calcolo.OnorarioContabilità
        RiquadroOnorari.Text = Calcolo.TestoOnorarioContabilità
        ' For CALABRIA the percentage stays 0.
        If gcaTipoDiPercentuale <> "CALABRIA" Then Percentuale = PercentualeCompensiAccessori(Importo)
        cdOnorario.Valore = Onorario
        cdPercentualeCA.Valore = Percentuale
        ' The value returned by ScriveONORARIO with Stampa False is added to the bare fee.
        cdOnorarioConCompensi.Valore = Onorario + ScriveONORARIO(0, "", Onorario, -2, Percentuale, 30, Stampa:=False)
    End Sub

    Private Sub AGGIORNA_TARIFFE_ACCETTABILI(ByVal Lotti() As LottoContabile)
        ' Visualizza le tariffe accettabili senza contraddizione con i dati inseriti nei lotti precedenti
        Dim itemTariffa As Integer
        Dim tariffaMinima As String
        Dim I As Integer

        cboPeriodoTariffario.Items.Clear()
        ' caso primo lotto
        If nLottiInseriti = 0 Then
            For I = CInt(cmTariffaMin) To CInt(cmTariffaMax)
                Me.cboPeriodoTariffario.Items.Add(cmPeriodiTariffari(I))
            Next I
            Me.cboPeriodoTariffario.Text = cmPeriodiTariffari(CInt(cmTariffaMax))
            Exit Sub
        End If
        ' caso secondo o successivo con tariffa antecedente 
        If Lotto > nLottiInseriti Then
            '   secondo o successivo
            tariffaMinima = cmTariffaMin
            For itemTariffa = 1 To nLottiInseriti
                If Lotti(itemTariffa).Tariffa > tariffaMinima Then tariffaMinima = Lotti(itemTariffa).Tariffa
            Next
        Else
            ' When editing a confirmed lot, the list starts at the lowest tariff among the saved
            ' lots; with "3" and "5" it starts at 3.
            tariffaMinima = cmTariffaMax
            For itemTariffa = 1 To nLottiInseriti
                If Lotti(itemTariffa).Tariffa < tariffaMinima Then tariffaMinima = Lotti(itemTariffa).Tariffa
            Next
        End If

        For I = CInt(tariffaMinima) To CInt(cmTariffaMax)
            Me.cboPeriodoTariffario.Items.Add(cmPeriodiTariffari(I))
        Next I
        ' This default text is overridden by VISUALIZZADATILOTTO, which selects the lot's own
        ' tariff right after this call.
        Me.cboPeriodoTariffario.Text = cmPeriodiTariffari(CInt(cmTariffaMax))
    End Sub

End Class
