' Manages one windowed form's technician-incentive screen: it takes the works amount, computes an
' incentive percentage and amount, then splits that incentive among six phases and up to nine
' technicians. Per-technician controls are copied into the shared Tecnici array by
' LeggiDatiTecnici. Validation, counting and distribution each call LeggiDatiTecnici first, so
' they always work on the current screen values. Leaving the technicians tab refreshes the
' per-phase counters nTecnici2 to nTecnici5, which Ripartizione later reads together with
' nTecnici1 and nTecnici6. CalcoloIncentivo must produce cdImportoIncentivo before Ripartizione
' can distribute anything.
Option Explicit On

Imports System.ComponentModel
Imports LORLANO.PiaRutine_Segnalazioni

Partial Public NotInheritable Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the nine per-technician amounts consistent with the works amount whenever the works
    ''' field loses focus.
    ''' </summary>
    Private Sub cdImportoLavori_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cdImportoLavori.Leave
        ' aggiorna campo importo massimo nell'art.18
        Importo1.ValoreMassimo = cdImportoLavori.Valore
        Importo2.ValoreMassimo = cdImportoLavori.Valore
        Importo3.ValoreMassimo = cdImportoLavori.Valore
        Importo4.ValoreMassimo = cdImportoLavori.Valore
        Importo5.ValoreMassimo = cdImportoLavori.Valore
        Importo6.ValoreMassimo = cdImportoLavori.Valore
        Importo7.ValoreMassimo = cdImportoLavori.Valore
        Importo8.ValoreMassimo = cdImportoLavori.Valore
        Importo9.ValoreMassimo = cdImportoLavori.Valore
        ' Capping runs before the zero fill, so for works of 200,000 an Importo of 250,000 becomes
        ' 200,000 and an Importo of 0 is then filled to 200,000.
        If Importo1.Valore > Importo1.ValoreMassimo Then Importo1.Valore = Importo1.ValoreMassimo
        If Importo2.Valore > Importo2.ValoreMassimo Then Importo2.Valore = Importo2.ValoreMassimo
        If Importo3.Valore > Importo3.ValoreMassimo Then Importo3.Valore = Importo3.ValoreMassimo
        If Importo4.Valore > Importo4.ValoreMassimo Then Importo4.Valore = Importo4.ValoreMassimo
        If Importo5.Valore > Importo5.ValoreMassimo Then Importo5.Valore = Importo5.ValoreMassimo
        If Importo6.Valore > Importo6.ValoreMassimo Then Importo6.Valore = Importo6.ValoreMassimo
        If Importo7.Valore > Importo7.ValoreMassimo Then Importo7.Valore = Importo7.ValoreMassimo
        If Importo8.Valore > Importo8.ValoreMassimo Then Importo8.Valore = Importo8.ValoreMassimo
        If Importo9.Valore > Importo9.ValoreMassimo Then Importo9.Valore = Importo9.ValoreMassimo
        ' An empty amount defaults to the whole works amount. When the works amount is 0, every
        ' maximum and every amount ends up 0.
        If Importo1.Valore = 0 Then Importo1.Valore = Importo1.ValoreMassimo
        If Importo2.Valore = 0 Then Importo2.Valore = Importo2.ValoreMassimo
        If Importo3.Valore = 0 Then Importo3.Valore = Importo3.ValoreMassimo
        If Importo4.Valore = 0 Then Importo4.Valore = Importo4.ValoreMassimo
        If Importo5.Valore = 0 Then Importo5.Valore = Importo5.ValoreMassimo
        If Importo6.Valore = 0 Then Importo6.Valore = Importo6.ValoreMassimo
        If Importo7.Valore = 0 Then Importo7.Valore = Importo7.ValoreMassimo
        If Importo8.Valore = 0 Then Importo8.Valore = Importo8.ValoreMassimo
        If Importo9.Valore = 0 Then Importo9.Valore = Importo9.ValoreMassimo

        ' Both the technicians tab and the distribution tab stay unusable until a non-zero works
        ' amount exists.
        If cdImportoLavori.Valore = 0 Then
            tpTecnici.Enabled = False
            tpRipartizione.Enabled = False
        Else
            tpTecnici.Enabled = True
            tpRipartizione.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the phase A counter to 1 when a name is present and to 0 when it is empty. Ripartizione
    ''' divides phase A's share by this counter.
    ''' </summary>
    Private Sub NomeRUP_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NomeRUP.Leave

        If NomeRUP.Text = "" Then
            nTecnici1.Valore = 0
        Else
            nTecnici1.Valore = 1
        End If

    End Sub
    ''' <summary>
    ''' The counter is set on click even before any text is typed. The Leave handler corrects it
    ''' back to 0 if the box is left empty.
    ''' </summary>
    Private Sub NomeRUP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NomeRUP.Click
        nTecnici1.Valore = 1
    End Sub
    ''' <summary>
    ''' Hides the phase E counter while the no-testing flag is checked. Ripartizione also skips
    ''' phase E on the same flag, whatever the counter holds.
    ''' </summary>
    Private Sub SegnalaNoCollaudo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SegnalaNoCollaudo.Click

        ' se non c'è collaudo determina
        If SegnalaNoCollaudo.Checked Then
            nTecnici5.Visible = False
        Else
            nTecnici5.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Same pattern as the testing flag, but for the phase C counter and the no-safety-plan flag.
    ''' </summary>
    Private Sub SegnalaNoPianoSicurezza_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SegnalaNoPianoSicurezza.Click

        ' se non c'è il piano siciurezza determina
        If SegnalaNoPianoSicurezza.Checked Then
            nTecnici3.Visible = False
        Else
            nTecnici3.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Blocks leaving the technicians tab while the entered data is incomplete, by setting
    ''' e.Cancel.
    ''' </summary>
    Private Sub tpTecnici_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpTecnici.Validating
        LeggiDatiTecnici()

        ' In VB an empty string compares equal to Nothing, so blank name boxes count as no
        ' technician. With none entered, answering No to Domanda(3) keeps the user on the tab.
        If Tecnici(1).Nome = Nothing AndAlso Tecnici(2).Nome = Nothing AndAlso Tecnici(3).Nome = Nothing AndAlso Tecnici(4).Nome = Nothing AndAlso Tecnici(5).Nome = Nothing AndAlso Tecnici(6).Nome = Nothing AndAlso Tecnici(7).Nome = Nothing AndAlso Tecnici(8).Nome = Nothing AndAlso Tecnici(9).Nome = Nothing Then
            ' NON HAI INSERITO NESSUN TECNICO
            If Domanda(3) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
                Exit Sub
            End If

        Else
            Dim Ind As Byte
            For Ind = 1 To 9
                ' Every named technician needs a non-zero amount, and only then a non-zero service
                ' figure. The first offending row raises its warning and stops the check.
                If Tecnici(Ind).Nome <> Nothing AndAlso Tecnici(Ind).Importo = 0 Then
                    ' la percentuale di ripartizione deve essere almeno superiore a Zero
                    Attenzione(1, 5)
                    e.Cancel = True
                    Exit Sub
                End If
            Next
            For Ind = 1 To 9
                If Tecnici(Ind).Nome <> Nothing AndAlso Tecnici(Ind).Prestazione = 0 Then
                    ' in lavori la prestazoine deve essere superiore a Zero
                    Attenzione(1, 6)
                    e.Cancel = True
                    Exit Sub
                End If
            Next

        End If

        Exit Sub

    End Sub
    ''' <summary>
    ''' Runs only after validation succeeds. It counts the named technicians ticked in each of
    ''' phases B to E and writes the totals into the counters Ripartizione reads.
    ''' </summary>
    Private Sub tpTecnici_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpTecnici.Validated
        Dim Ind As Byte
        Dim nB, nC, nD, nE As Short
        nB = 0
        nC = 0
        nD = 0
        nE = 0
        LeggiDatiTecnici()
        For Ind = 1 To 9
            If Tecnici(Ind).Nome <> Nothing Then
                If Tecnici(Ind).FaseB Then nB += 1
                If Tecnici(Ind).FaseC Then nC += 1
                If Tecnici(Ind).FaseD Then nD += 1
                If Tecnici(Ind).FaseE Then nE += 1
            End If
        Next
        ' The counts are stored even for phases flagged as absent. Only visibility is re-applied
        ' here, so the counter stays hidden whenever its flag is checked.
        nTecnici2.Valore = nB
        nTecnici3.Valore = nC
        ' se non c'è il piano siciurezza tolgo
        If SegnalaNoPianoSicurezza.Checked Then
            nTecnici3.Visible = False
        End If
        nTecnici4.Valore = nD
        nTecnici5.Valore = nE
        ' se non c'è collaudo tolgo
        If SegnalaNoCollaudo.Checked Then
            nTecnici5.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds one technician name list so it offers only names not already typed in the other
    ''' eight boxes. This prevents the same person being chosen twice.
    ''' </summary>
    Private Sub ListaDisponibile(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nomeCasella, NomeTecnicoSelezionato As String
        Dim iTecnico As Integer
        Dim iNomeSelezionato As Integer
        nomeCasella = CStr(sender.name)
        ' The box's position comes from the last character of the sender's name. Names must end in
        ' a single digit 1 to 9, and NomeTecnico is indexed from zero.
        iNomeSelezionato = CInt(nomeCasella.Substring(nomeCasella.Length - 1, 1))
        ' azzera apri lista ridotta
        NomeTecnico(iNomeSelezionato - 1).Items.Clear()
        ' The upper bound is inclusive, so NomeTecnicoLista entries 0 through NumeroTecniciLista
        ' are all added.
        For i_contatore As Integer = 0 To NumeroTecniciLista
            NomeTecnico(iNomeSelezionato - 1).Items.Add(NomeTecnicoLista(i_contatore))
        Next
        ' toglie dalla lista quelli già inseriti
        For iTecnico = 1 To 9
            If iTecnico <> iNomeSelezionato Then
                NomeTecnicoSelezionato = NomeTecnico(iTecnico - 1).Text
                If NomeTecnicoSelezionato <> "" Then NomeTecnico(iNomeSelezionato - 1).Items.Remove(NomeTecnicoSelezionato)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Computes a fresh incentive and hides the previous distributed sum, so an old total is not
    ''' shown beside a new incentive.
    ''' </summary>
    Private Sub CALCOLA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCALCOLA.Click
        ' determina l'incentivo che dovrà essere ripartito
        CalcoloIncentivo()

        Label9.Visible = True
        cdImportoRipartito.Visible = False

    End Sub
    Private Sub Help_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdHelp.Click

        vediHELP(Me, 1703, False)

    End Sub
    Private Sub Esci_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdESCI.Click

        ' The form is only hidden, not disposed, so its entered values remain if it is shown
        ' again.
        Me.Visible = False

    End Sub
    ''' <summary>
    ''' Shows the distributed total and switches to the first page of tbCalcoloRipartizione only
    ''' when Ripartizione produced a non-zero sum. On warnings the display is left as it was.
    ''' </summary>
    Private Sub RIPARTISCI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRIPARTISCI.Click

        Dim Incentivo As Double

        ' determina la somma ripartita
        Ripartizione(Incentivo)

        If Incentivo <> 0 Then
            cdImportoRipartito.Visible = True
            cdImportoRipartito.Valore = Incentivo
            tbCalcoloRipartizione.SelectedIndex = 0
        End If

    End Sub

    Private Sub cmdHELP1_Click(sender As System.Object, e As System.EventArgs) Handles cmdHELP1.Click
        ' help
        PiaRutine_Segnalazioni.vediHELP(Me, 1703, False)
    End Sub
    ''' <summary>
    ''' Copies every technician row from the controls into Tecnici(1) to Tecnici(9); element 0 is
    ''' not touched. Profilo adds 1 to SelectedIndex, so a list with no selection (-1) stores 0.
    ''' </summary>
    Private Sub LeggiDatiTecnici()
        Tecnici(1).Nome = btNome1.Text
        Tecnici(2).Nome = btNome2.Text
        Tecnici(3).Nome = btNome3.Text
        Tecnici(4).Nome = btNome4.Text
        Tecnici(5).Nome = btNome5.Text
        Tecnici(6).Nome = btNome6.Text
        Tecnici(7).Nome = btNome7.Text
        Tecnici(8).Nome = btNome8.Text
        Tecnici(9).Nome = btNome9.Text
        Tecnici(1).Profilo = Profilo1.SelectedIndex + 1
        Tecnici(2).Profilo = Profilo2.SelectedIndex + 1
        Tecnici(3).Profilo = Profilo3.SelectedIndex + 1
        Tecnici(4).Profilo = Profilo4.SelectedIndex + 1
        Tecnici(5).Profilo = Profilo5.SelectedIndex + 1
        Tecnici(6).Profilo = Profilo6.SelectedIndex + 1
        Tecnici(7).Profilo = Profilo7.SelectedIndex + 1
        Tecnici(8).Profilo = Profilo8.SelectedIndex + 1
        Tecnici(9).Profilo = Profilo9.SelectedIndex + 1
        Tecnici(1).Prestazione = Prestazione1.Valore
        Tecnici(2).Prestazione = Prestazione2.Valore
        Tecnici(3).Prestazione = Prestazione3.Valore
        Tecnici(4).Prestazione = Prestazione4.Valore
        Tecnici(5).Prestazione = Prestazione5.Valore
        Tecnici(6).Prestazione = Prestazione6.Valore
        Tecnici(7).Prestazione = Prestazione7.Valore
        Tecnici(8).Prestazione = Prestazione8.Valore
        Tecnici(9).Prestazione = Prestazione9.Valore
        Tecnici(1).Importo = Importo1.Valore
        Tecnici(2).Importo = Importo2.Valore
        Tecnici(3).Importo = Importo3.Valore
        Tecnici(4).Importo = Importo4.Valore
        Tecnici(5).Importo = Importo5.Valore
        Tecnici(6).Importo = Importo6.Valore
        Tecnici(7).Importo = Importo7.Valore
        Tecnici(8).Importo = Importo8.Valore
        Tecnici(9).Importo = Importo9.Valore
        Tecnici(1).FaseB = FaseB1.Checked
        Tecnici(2).FaseB = FaseB2.Checked
        Tecnici(3).FaseB = FaseB3.Checked
        Tecnici(4).FaseB = FaseB4.Checked
        Tecnici(5).FaseB = faseB5.Checked
        Tecnici(6).FaseB = faseB6.Checked
        Tecnici(7).FaseB = FaseB7.Checked
        Tecnici(8).FaseB = faseB8.Checked
        Tecnici(9).FaseB = FaseB9.Checked
        Tecnici(1).FaseC = FaseC1.Checked
        Tecnici(2).FaseC = FaseC2.Checked
        Tecnici(3).FaseC = FaseC3.Checked
        Tecnici(4).FaseC = FaseC4.Checked
        Tecnici(5).FaseC = FaseC5.Checked
        Tecnici(6).FaseC = FaseC6.Checked
        Tecnici(7).FaseC = Fasec7.Checked
        Tecnici(8).FaseC = FaseC8.Checked
        Tecnici(9).FaseC = FaseC9.Checked
        Tecnici(1).FaseD = FaseD1.Checked
        Tecnici(2).FaseD = FaseD2.Checked
        Tecnici(3).FaseD = FaseD3.Checked
        Tecnici(4).FaseD = FaseD4.Checked
        Tecnici(5).FaseD = FaseD5.Checked
        Tecnici(6).FaseD = FaseD6.Checked
        Tecnici(7).FaseD = FaseD7.Checked
        Tecnici(8).FaseD = FaseD8.Checked
        Tecnici(9).FaseD = FaseD9.Checked
        Tecnici(1).FaseE = FaseE1.Checked
        Tecnici(2).FaseE = FaseE2.Checked
        Tecnici(3).FaseE = FaseE3.Checked
        Tecnici(4).FaseE = FaseE4.Checked
        Tecnici(5).FaseE = FaseE5.Checked
        Tecnici(6).FaseE = FaseE6.Checked
        Tecnici(7).FaseE = FaseE7.Checked
        Tecnici(8).FaseE = FaseE8.Checked
        Tecnici(9).FaseE = FaseE9.Checked
    End Sub
    ''' <summary>
    ''' Percentage is an amount-band rate plus a complexity rate, applied to the works amount. The
    ''' results go to cdPercentualeIncentivo and cdImportoIncentivo.
    ''' </summary>
    Private Sub CalcoloIncentivo()
        Dim Grado As Short
        Dim ImportoBase As Double

        ' After the warning the calculation still proceeds with ImportoBase at 0, which yields an
        ' incentive of 0.
        If cdImportoLavori.Valore = 0 Then
            Attenzione(1, 1)
            cdImportoLavori.Focus()
        Else
            ImportoBase = cdImportoLavori.Valore
        End If

        Dim Incentivo, Percentuale, PercentualeImporto, PercentualeComplessita As Double

        ' percentuale in base all'importo dei lavori
        Select Case ImportoBase
            ' Case clauses are tried in order, so a boundary value such as 774685.35 falls into
            ' the first range that lists it (0.7), not the next.
            Case Is < 154937.07
                PercentualeImporto = 0.75
            Case 154937.07 To 774685.35
                PercentualeImporto = 0.7
            Case 774685.35 To 5164568.99
                PercentualeImporto = 0.65
            Case 5164568.99 To 25822844.95
                PercentualeImporto = 0.6
            Case Else
                PercentualeImporto = 0.5
        End Select

        ' percentuale in base alla complessità
        Grado = CShort(-1 * CShort(Complessita1.Checked) - 2 * CShort(Complessita2.Checked) - 3 * CShort(Complessita3.Checked) - 4 * CShort(Complessita4.Checked))
        Select Case Grado
            Case 1
                PercentualeComplessita = 0.75
            Case 2
                PercentualeComplessita = 0.65
            Case 3
                PercentualeComplessita = 0.5
            ' Grado 4, 0 when nothing is checked, or any other sum takes this branch. It uses 1.5
            ' alone, because the amount-band rate is zeroed.
            Case Else
                PercentualeComplessita = 1.5
                PercentualeImporto = 0
        End Select

        ' For works of 500,000 with Grado 2: 0.7 + 0.65 = 1.35, and 500,000 × 1.35 / 100 = 6,750.
        Percentuale = PercentualeImporto + PercentualeComplessita
        Incentivo = ImportoBase * Percentuale / 100
        gbIncentivo.Visible = True
        cdPercentualeIncentivo.Valore = Percentuale
        cdImportoIncentivo.Valore = Incentivo
    End Sub

    ''' <summary>
    ''' Quota dell'incentivo per ciascuna fase, da A (responsabile del procedimento) a F (altri
    ''' componenti dell'ufficio). Il programma non contiene la ripartizione per fasi dei regolamenti
    ''' dell'art. 18 L. 109/94: queste quote sono una scelta fatta qui, da verificare (vedi README).
    ''' </summary>
    Private ReadOnly QuotaFase() As Double = {0.1, 0.5, 0.1, 0.2, 0.05, 0.05}

    ''' <summary>
    ''' Ripartisce l'incentivo fra le fasi espletate (numero di tecnici diverso da zero e, per C ed E,
    ''' prestazione non segnalata come sostituita) e, dentro ogni fase B-E, fra i suoi tecnici in
    ''' proporzione a partecipazione per importo su cui hanno operato. Restituisce la somma ripartita
    ''' e mostra la quota di ogni tecnico sul suo riquadro, quella dei componenti delle fasi A e F sul loro.
    ''' </summary>
    Private Sub Ripartizione(ByRef Incentivo As Double)
        Dim Fase, Ind As Integer
        Dim ImportoFase, SommaPesi As Double
        Dim Quota(9) As Double
        ' Both arrays are indexed by phase 0 to 5, meaning A to F, matching QuotaFase.
        Dim Contatori() As BoxNumerico.BoxNumerico = {nTecnici1, nTecnici2, nTecnici3, nTecnici4, nTecnici5, nTecnici6}
        Dim Riquadri() As GroupBox = {fraFASE1, fraFASE2, fraFASE3, fraFASE4, fraFASE5, fraFASE6}
        ' Element 0 is Nothing so that indices 1 to 9 line up with Tecnici and Quota. Quota(0) is
        ' never used.
        Dim RiquadriTecnici() As GroupBox = {Nothing, gbTecnico1, gbTecnico2, gbTecnico3, gbTecnico4, gbTecnico5, gbTecnico6, gbTecnico7, gbTecnico8, gbTecnico9}

        Incentivo = 0
        ' Nothing is distributed until CalcoloIncentivo has produced a non-zero incentive.
        If cdImportoIncentivo.Valore = 0 Then
            Attenzione(6, 1)
            Exit Sub
        End If
        LeggiDatiTecnici()
        For Fase = 0 To 5
            ' The original frame title is saved once in Tag and restored on every run, so repeated
            ' distributions do not stack quota texts.
            If Riquadri(Fase).Tag Is Nothing Then Riquadri(Fase).Tag = Riquadri(Fase).Text
            Riquadri(Fase).Text = CStr(Riquadri(Fase).Tag)
            ' A phase with no technicians, or flagged as not performed, is skipped entirely. Its
            ' share is then left out of the returned sum, which can be less than the incentive.
            If Contatori(Fase).Valore = 0 Then Continue For
            If Fase = 2 AndAlso SegnalaNoPianoSicurezza.Checked Then Continue For
            If Fase = 4 AndAlso SegnalaNoCollaudo.Checked Then Continue For
            ' The six shares total 1.0. For an incentive of 10,000, phase B receives 5,000.
            ImportoFase = cdImportoIncentivo.Valore * QuotaFase(Fase)
            If Fase = 0 OrElse Fase = 5 Then
                ' fasi A e F: la quota di ciascun componente, subito dopo la lettera della fase,
                ' perché il titolo della fase F è già più largo del suo riquadro
                Incentivo += ImportoFase
                ' Each member gets the phase share divided by the counter. The text goes in at
                ' character 9, so the stored title must have at least nine characters.
                Riquadri(Fase).Text = Riquadri(Fase).Text.Insert(9, " QUOTA di ciascuno: " & Format(ImportoFase / Contatori(Fase).Valore, "#,##0.00") & " -")
                Continue For
            End If
            SommaPesi = 0
            For Ind = 1 To 9
                ' Each weight is service times amount. Two phase B technicians with 60 × 100,000
                ' and 40 × 50,000 weigh 6,000,000 and 2,000,000, for a total of 8,000,000.
                If Tecnici(Ind).Nome <> Nothing AndAlso InFase(Tecnici(Ind), Fase) Then SommaPesi += Tecnici(Ind).Prestazione * Tecnici(Ind).Importo
            Next
            ' If no named technician is ticked for the phase, its share is not counted in the
            ' total, even though the counter was non-zero.
            If SommaPesi = 0 Then Continue For
            Incentivo += ImportoFase
            For Ind = 1 To 9
                ' Continuing the example: 5,000 × 6/8 = 3,750 and 5,000 × 2/8 = 1,250. A
                ' technician's shares from several phases accumulate in Quota.
                If Tecnici(Ind).Nome <> Nothing AndAlso InFase(Tecnici(Ind), Fase) Then Quota(Ind) += ImportoFase * Tecnici(Ind).Prestazione * Tecnici(Ind).Importo / SommaPesi
            Next
        Next
        ' When every phase was skipped, the routine warns and returns before the technician titles
        ' are rewritten.
        If Incentivo = 0 Then
            Attenzione(6, 2)
            Exit Sub
        End If
        ' Each technician title is reset first, then the quota is appended only when non-zero.
        For Ind = 1 To 9
            RiquadriTecnici(Ind).Text = "TECNICO " & Ind
            If Quota(Ind) <> 0 Then RiquadriTecnici(Ind).Text &= "  -  QUOTA INCENTIVO: " & Format(Quota(Ind), "#,##0.00")
        Next
    End Sub

    ''' <summary>Vero se il tecnico ha operato nella fase (1 = B ... 4 = E).</summary>
    Private Shared Function InFase(ByVal T As Tecnico, ByVal Fase As Integer) As Boolean
        ' Only indices 1 to 4 map to ticks. Phases A (0) and F (5) return False; Ripartizione
        ' handles them before calling this.
        Select Case Fase
            Case 1 : Return T.FaseB
            Case 2 : Return T.FaseC
            Case 3 : Return T.FaseD
            Case 4 : Return T.FaseE
        End Select
        Return False
    End Function
End Class
