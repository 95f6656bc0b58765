Imports LORLANO

''' <summary>
''' Parcelle a lotti AGP, INC e GEO: input dei dati tramite le form (XXX_DATI), salvataggio come lo
''' fa PIA_5_C_UlterioriDati, riapertura del file salvato e calcolo con XXX_ONORARIO; regole di
''' scorrimento ed eliminazione dei lotti.
''' </summary>
<Collection("Programma")>
Public Class ParcelleLottiAGP_INC_GEOTest
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance, so Prepara and, through Dispose, Ripristina bracket every
    ''' test.
    ''' </summary>
    Public Sub New()
        Programma.Prepara()
        ' Compensi accessori alla percentuale assegnata del 10%.
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    <Fact>
    Public Sub AGP_DueLotti_SalvatiRiapertiECalcolati()
        ' The header is queued before the AGP form, in the order the two open. The AGP action
        ' fills lot 1, moves to lot 2 with SUCCESSIVO, fills it, moves once more and then saves
        ' with PROCEDI.
        Dim Dati As String = Programma.Nuova("AGP", Sub()
                                                        Programma.Intestazione()
                                                        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(f)
                                                                                             f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                             f.N1.Valore = 103291.38
                                                                                             f.N2.Valore = 20000
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.ClasseCategoria1.ClasseCategoria = "2/a"
                                                                                             f.N1.Valore = 51645.69
                                                                                             ' The second SUCCESSIVO keeps lot 2 before PROCEDI.
                                                                                             ' The reopened form counts 2 lots, so the empty lot
                                                                                             ' this opens is not saved.
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub)
                                                    End Sub)
        ' Finestre would have closed any message box, and none is expected here.
        Assert.Empty(Finestre.Messaggi)

        ' Riaperta, la parcella mostra gli stessi lotti e valori.
        Dim Letti As New List(Of String)
        ' Completa:=False is passed where the form is left with ABBANDONA instead of PROCEDI.
        Programma.Apri("AGP", Dati, Sub()
                                        Programma.Intestazione(Letti)
                                        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(f)
                                                                             ' Doubles joined with & are formatted in the current
                                                                             ' culture, so the expected strings below carry
                                                                             ' decimal commas, as in 103291,38.
                                                                             Letti.Add(f.NumeroLotti & " " & f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore & " " & f.N2.Valore & " " & f.PeriodoTariffario)
                                                                             f.SUCCESSIVO.PerformClick()
                                                                             Letti.Add(f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore & " " & f.N2.Valore)
                                                                             f.cmdABBANDONA.PerformClick()
                                                                         End Sub)
                                    End Sub, Completa:=False)
        Assert.True(Finestre.TutteEseguite, "finestre")
        ' The first entry is the header line that Intestazione(Letti) adds. Lot 2's N2 reads 0, so
        ' lot 1's 20000 was not carried over, and the first lot line ends with PeriodoTariffario
        ' 5.
        Assert.Equal({"Comune di Prova", "2 LOTTO n° 1 1/c 103291,38 20000 5", "LOTTO n° 2 2/a 51645,69 0"}, Letti)

        ' Tabella A, tariffa 1987 (moltiplicatore 1,9044): 1/c a 103291,38 vale 5,2325%, 2/a a
        ' 51645,69 vale 4,025%; aliquota 0,1 per entrambe; 0,2 per le variazioni percentuali (N1),
        ' 0,4 per le nuove analisi (N2).
        Dim Testo As String = Programma.Calcola("AGP", Dati)
        ' 5,2325 x 1,9044 = 9,964773 %, so 0,04 x 9,964773 % x 20000 ≈ 79,72 and 0,02 x 9,964773 %
        ' x 103291,38 ≈ 205,86. With 0,02 x 4,025 x 1,9044 % x 51645,69 ≈ 79,2, the total is about
        ' 364,75.
        Dim Atteso As Double = 0.4 * 0.1 * 5.2325 * 1.9044 / 100 * 20000 + 0.2 * 0.1 * 5.2325 * 1.9044 / 100 * 103291.38 + 0.2 * 0.1 * 4.025 * 1.9044 / 100 * 51645.69
        Dim Onorario As Double = Programma.Importo(Testo, "Onorario Base :")
        ' The ±0,03 margin leaves room for the three products being rounded to cents one by one.
        Assert.InRange(Onorario, Atteso - 0.03, Atteso + 0.03)
        ' The accessory amount is read from its "x 10% =" line and must be a tenth of the fee read
        ' above, within a cent.
        Assert.InRange(Programma.Importo(Testo, "x 10% ="), Onorario / 10 - 0.01, Onorario / 10 + 0.01)
        Assert.Contains("PARCELLA DELLE COMPETENZE PROFESSIONALI", Testo)
    End Sub

    <Fact>
    Public Sub AGP_DueLottiDellaStessaClasse_PercentualeSulTotaleDellaClasse()
        Dim Dati As String = Programma.Nuova("AGP", Sub()
                                                        Programma.Intestazione()
                                                        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(f)
                                                                                             f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                             f.N1.Valore = 103291.38
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             ' lot 2 starts as 1/c, like lot 1
                                                                                             f.N1.Valore = 51645.69
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub)
                                                    End Sub)
        Assert.Empty(Finestre.Messaggi)
        ' Both lots take the percentage of the class total, 154.937,07: 4,347% for 1/c (x 1,9044,
        ' tariffa 1987); 0,2 x 0,1 for the variazioni percentuali (N1).
        Dim Testo As String = Programma.Calcola("AGP", Dati)
        ' 103291,38 + 51645,69 = 154.937,07 and 4,347 x 1,9044 = 8,2784268 %, so 0,02 x 8,2784268
        ' % x 154.937,07 ≈ 256,53. Both lots share one percentage here instead of having one each.
        Dim Atteso As Double = 0.2 * 0.1 * 4.347 * 1.9044 / 100 * (103291.38 + 51645.69)
        Assert.InRange(Programma.Importo(Testo, "Onorario Base :"), Atteso - 0.03, Atteso + 0.03)
        ' One class, so one class heading.
        Assert.DoesNotContain("2 - CLASSE/CATEGORIA", Testo)
    End Sub

    <Fact>
    Public Sub INC_TipologiaEDueLotti_SalvatiRiapertiECalcolati()
        ' Tipologia opens before the INC form, so it is queued first. Its action also checks that
        ' Opzione4 is disabled for a new INC parcel.
        Dim Dati As String = Programma.Nuova("INC", Sub()
                                                        Programma.Intestazione()
                                                        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f)
                                                                                                   Assert.False(f.Opzione4.Enabled)
                                                                                                   f.Opzione2.Checked = True
                                                                                                   f.cmdOK.PerformClick()
                                                                                               End Sub)
                                                        Finestre.Prevedi(Of PIA_5_P_INC)(Sub(f)
                                                                                             f.ClasseCategoria1.ClasseCategoria = "3/b"
                                                                                             ' FindString gives the first entry that begins with
                                                                                             ' "4", or -1 (no selection) if none does; on
                                                                                             ' reopening, Text.Substring(0, 1) reads that first
                                                                                             ' character back.
                                                                                             f.cboTariffa.SelectedIndex = f.cboTariffa.FindString("4")
                                                                                             f.N4.Valore = 50000
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.ClasseCategoria1.ClasseCategoria = "1/a"
                                                                                             f.cboTariffa.SelectedIndex = f.cboTariffa.FindString("5")
                                                                                             f.N1.Valore = 100000
                                                                                             f.N4.Valore = 120000
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub)
                                                    End Sub)
        Assert.Empty(Finestre.Messaggi)

        ' Riaperti, i lotti tornano ordinati per classe e la tipologia è quella scelta.
        Dim Letti As New List(Of String)
        Programma.Apri("INC", Dati, Sub()
                                        Programma.Intestazione()
                                        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f)
                                                                                   ' Tipo reads CONSUNTIVA for the Opzione2 chosen at
                                                                                   ' entry.
                                                                                   Letti.Add(f.Tipo)
                                                                                   f.cmdOK.PerformClick()
                                                                               End Sub)
                                        Finestre.Prevedi(Of PIA_5_P_INC)(Sub(f)
                                                                             ' Two rounds read lot 1 and then lot 2, with
                                                                             ' SUCCESSIVO moving between them.
                                                                             For Lotto As Integer = 1 To 2
                                                                                 Letti.Add(f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.cboTariffa.Text.Substring(0, 1) & " " & f.N1.Valore & " " & f.N4.Valore)
                                                                                 f.SUCCESSIVO.PerformClick()
                                                                             Next
                                                                             f.cmdABBANDONA.PerformClick()
                                                                         End Sub)
                                    End Sub, Completa:=False)
        Assert.True(Finestre.TutteEseguite, "finestre")
        ' The lots were entered as 3/b then 1/a and come back with 1/a first. The N1 of 3/b reads
        ' 0 because it was never set.
        Assert.Equal({"CONSUNTIVA", "LOTTO n° 1 1/a 5 100000 120000", "LOTTO n° 2 3/b 4 0 50000"}, Letti)

        ' Tabella A 1/a a 120.000,00, fra 3,22% a 103.291,38 e 3,059% a 129.114,22: 3,1158252%,
        ' x 1,9044 (tariffa 1987) = 5,93377761%; (1/2)g+i+l vale 0,225: 0,225 x 5,93377761% x
        ' 120.000,00 = 1.602,11. Con il lotto 3/b (1.329,77) e il 10% di compensi: 3.225,06.
        Dim Testo As String = Programma.Calcola("INC", Dati)
        ' Linear interpolation gives 3,22 − (3,22 − 3,059) x (120.000 − 103.291,38) / (129.114,22
        ' − 103.291,38) = 3,22 − 0,161 x 0,647047 = 3,1158252 %.
        Assert.Equal(1602.11, Programma.Importo(Testo, "0,225 x 5,93377761% x 120.000,00 ="))
        ' 1.602,11 + 1.329,77 = 2.931,88 in fees, plus 10 % of that for accessory fees.
        Assert.Equal(3225.06, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"))
    End Sub

    <Fact>
    Public Sub GEO_LottoConProveSalvatoRiapertoECalcolato()
        ' Queued in opening order: header, Tipologia confirmed as it stands, the GEO form, and one
        ' Prestazioni window. The PrestazioniLP click inside the GEO action is expected to open
        ' that window, and Finestre answers it while that action waits in its ShowDialog.
        Dim Dati As String = Programma.Nuova("GEO", Sub()
                                                        Programma.Intestazione()
                                                        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                        Finestre.Prevedi(Of PIA_5_P_GEO)(Sub(f)
                                                                                             ' FindStringExact matches the whole entry "c", not
                                                                                             ' just any entry that begins with it.
                                                                                             f.cboClasse.SelectedIndex = f.cboClasse.FindStringExact("c")
                                                                                             f.N1.Valore = 516456.9
                                                                                             f.PrestazioniLP.PerformClick()
                                                                                             f.CostoProve.Valore = 10000
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub)
                                                        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                    End Sub)
        Assert.Empty(Finestre.Messaggi)
        Dim Letti As New List(Of String)
        Programma.Apri("GEO", Dati, Sub()
                                        Programma.Intestazione(Letti)
                                        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                        Finestre.Prevedi(Of PIA_5_P_GEO)(Sub(f)
                                                                             ' f(1) reads lot 1 through the form's default
                                                                             ' indexer, the same way FormAGP writes lots.
                                                                             Letti.Add(f.NumeroLotti & " " & f.cboClasse.Text & " " & f.N1.Valore & " " & f(1).S1 & " " & f.CostoProve.Valore)
                                                                             f.cmdPROCEDI.PerformClick()
                                                                         End Sub)
                                    End Sub)
        ' TutteEseguite: every queued action was taken and none threw.
        Assert.True(Finestre.TutteEseguite, "finestre")
        Assert.Equal({"Comune di Prova", "1 c 516456,9 111100 10000"}, Letti)
        ' CFGEO.PIA: classe c a 516.456,90 1,3%; prestazioni a+b+c+d 0,75: 5.035,45; incarico
        ' parziale +25% 1.258,86; 10% delle prove 1.000,00; compensi 10% 729,43: totale 8.023,74.
        Dim Testo As String = Programma.Calcola("GEO", Dati)
        ' 0,75 x 0,013 x 516.456,90 = 5.035,45, looked up by the formula text exactly as the line
        ' shows it.
        Assert.Equal(5035.45, Programma.Importo(Testo, "0,75 x 1,3% x 516.456,90 ="))
        ' 5.035,45 + 1.258,86 + 1.000,00 = 7.294,31, and adding its 10 %, 729,43, makes 8.023,74.
        Assert.Equal(8023.74, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"))
    End Sub

    <Fact>
    Public Sub GEO_LottoDiAltroPeriodoConSoliLavoriDiretti()
        ' Un secondo periodo in CFGEO.PIA, con le stesse righe. Classe c: il lotto 1 (periodo 1)
        ' progetta 516.456,90 e dirige 100.000,00; il lotto 2 (periodo 2) dirige 50.000,00 senza
        ' lavori di progetto: anche il lotto 2 ha la sua direzione.
        Programma.SecondoPeriodo("CFGEO.PIA")
        Dim Dati As String = Programma.Nuova("GEO", Sub()
                                                        Programma.Intestazione()
                                                        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                        Finestre.Prevedi(Of PIA_5_P_GEO)(Sub(f)
                                                                                             f.cboClasse.SelectedIndex = f.cboClasse.FindStringExact("c")
                                                                                             f.cboTariffa.SelectedIndex = 0
                                                                                             f.N1.Valore = 516456.9
                                                                                             f.PrestazioniLP.PerformClick()
                                                                                             f.N4.Valore = 100000
                                                                                             f.PrestazioniLD.PerformClick()
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             ' Lot 2 takes the second tariff entry and has no
                                                                                             ' design amount N1, only the directed N4.
                                                                                             f.cboTariffa.SelectedIndex = 1
                                                                                             f.N4.Valore = 50000
                                                                                             f.PrestazioniLD.PerformClick()
                                                                                             f.SUCCESSIVO.PerformClick()
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub)
                                                        ' Three Prestazioni windows are queued, one for each
                                                        ' Prestazioni button pressed in the GEO action (LP
                                                        ' once, LD twice). They are queued after that action
                                                        ' and answered in the order they open.
                                                        For Volta As Integer = 1 To 3
                                                            Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                        Next
                                                    End Sub)
        Assert.True(Finestre.TutteEseguite, "finestre")
        ' 0,25 (e+f) x 1,3% x 100.000,00 = 325,00 e x 50.000,00 = 162,50.
        Dim Testo As String = Programma.Calcola("GEO", Dati)
        ' The Direzione Lavori line is expected to hold the direction fees of both lots, 487,50 in
        ' all.
        Assert.Equal(325.0 + 162.5, Programma.Importo(Testo, "Onorario Fase Direzione Lavori"))
    End Sub

    ''' <summary>Una form AGP con i lotti dati: classi 1/a, 2/a ..., importi 1000, 2000 ...</summary>
    Private Function FormAGP(ByVal Lotti As Integer) As PIA_5_P_AGP
        ' Builds the form without going through the program: NumeroLotti first, then each lot
        ' through the default indexer. Classes cycle from 1/a to 9/a, so lot 10 is 1/a again, and
        ' lot n has the amount n x 1000.
        Dim f As New PIA_5_P_AGP With {.NumeroLotti = Lotti}
        For Lotto As Integer = 1 To Lotti
            f(Lotto) = New DatiLotto(CStr((Lotto - 1) Mod 9 + 1) & "/a", "5", Lotto * 1000)
        Next
        Return f
    End Function

    <Fact>
    Public Sub Lotti_OltreIlVentesimoAvvertenza3()
        Dim f As PIA_5_P_AGP = FormAGP(20), Visto As String = ""
        ' Queued before ShowDialog, so the timer finds the action as soon as the form appears.
        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(x)
                                             For Volta As Integer = 1 To 20
                                                 ' Starting from lot 1, 19 clicks reach lot 20. The
                                                 ' twentieth click asks for a 21st lot, which is
                                                 ' refused with the single message box asserted
                                                 ' below, and lot 20 stays shown.
                                                 x.SUCCESSIVO.PerformClick()
                                             Next
                                             Visto = x.lblLOTTO.Text & " " & x.NumeroLotti
                                             x.cmdPROCEDI.PerformClick()
                                         End Sub)
        ' ShowDialog blocks this thread while the queued action runs from Finestre's timer, and it
        ' returns once the action's buttons end the dialog.
        f.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
        Assert.Equal("LOTTO n° 20 20", Visto)
        Assert.Single(Finestre.Messaggi)
        Assert.Contains("NON È POSSIBILE INTRODURRE ULTERIORI LOTTI", Finestre.Messaggi(0))
    End Sub

    <Fact>
    Public Sub Lotti_EliminaScalaISuccessiviERifiutaIlLottoNuovo()
        ' Lots 1 to 3 start with N1 values of 1000, 2000 and 3000, which makes each step below
        ' traceable by its N1.
        Dim f As PIA_5_P_AGP = FormAGP(3), Visti As New List(Of String)
        Dim Vedi = Sub(x As PIA_5_P_AGP) Visti.Add(x.lblLOTTO.Text & " " & x.NumeroLotti & " " & x.N1.Valore)
        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(x)
                                             x.SUCCESSIVO.PerformClick()
                                             x.ELIMINA.PerformClick()
                                             Vedi(x)   ' il lotto 3 prende il posto del 2
                                             x.SUCCESSIVO.PerformClick()
                                             x.ELIMINA.PerformClick()
                                             Vedi(x)   ' il lotto nuovo non si elimina
                                             x.PRECEDENTE.PerformClick()
                                             x.ELIMINA.PerformClick()
                                             Vedi(x)   ' eliminato l'ultimo si torna al nuovo ultimo
                                             x.ELIMINA.PerformClick()
                                             Vedi(x)   ' eliminato l'unico resta il primo, vuoto
                                             x.cmdPROCEDI.PerformClick()
                                             x.cmdABBANDONA.PerformClick()
                                         End Sub)
        ' The action queued just above is run by the timer while this call waits.
        f.ShowDialog()
        f.Dispose()
        ' Deleting lot 2 lets lot 3 (3000) become lot 2 of 2. SUCCESSIVO opens a new lot 3 (0),
        ' and its deletion is refused. PRECEDENTE and another deletion leave lot 1 of 1 (1000),
        ' and deleting that leaves lot 1 of 0, empty.
        Assert.Equal({"LOTTO n° 2 2 3000", "LOTTO n° 3 2 0", "LOTTO n° 1 1 1000", "LOTTO n° 1 0 0"}, Visti)
        ' Il lotto nuovo rifiutato, poi PROCEDI senza lotti.
        Assert.Equal(2, Finestre.Messaggi.Count)
        ' Messaggi(0) is the refused deletion of the new lot, and Messaggi(1) the refused PROCEDI
        ' with no lots. ABBANDONA then ends the dialog.
        Assert.Contains("NON È POSSIBILE PROCEDERE", Finestre.Messaggi(1))
    End Sub
End Class
