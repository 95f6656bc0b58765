Imports LORLANO

''' <summary>
''' Perizie estimative, sicurezza cantieri, prestazioni informatiche: a new parcel through the
''' program's menus and the type's forms, saved, opened again, and its fee note written into
''' PARCELLA.RTF.
''' </summary>
<Collection("Programma")>
Public Class ParcellePES_SIC_INFTest
    Implements IDisposable

    Public Sub New()
        Programma.Prepara()
        ' The 30% share checked through the "x 30% =" line in the PES test comes from this global;
        ' it is set after Prepara, so every test starts with it.
        gcaTipoDiPercentuale = "NUOVA TARIFFA" ' 30% up to 25822,84 euro
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each Fact, even a failing one, so Ripristina undoes Prepara before
    ''' the next test runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    ''' <summary>Opens the saved file again (its lot form driven by Lotti) and checks it is written back unchanged.</summary>
    Private Shared Sub Riapri(Of T As Form)(ByVal Tipo As String, ByVal Salvato As String, ByVal Lotti As Action(Of T))
        Dim Letti As New List(Of String)
        ' The handlers are queued in the order the windows are expected to open, and they mirror
        ' the creation sequences below. PES has no type window, and only INF shows the choices
        ' window after the lot form. A different order or a missing window leaves the queue
        ' unfinished.
        Programma.Apri(Tipo, Salvato, Sub()
                                          Programma.Intestazione(Letti)
                                          ' Only the type window is confirmed as proposed; PES
                                          ' parcels never queue it, matching Nuova("PES") in the
                                          ' first test.
                                          If Tipo <> "PES" Then Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                          ' Lotti reads the reloaded lot form and then closes it;
                                          ' the caller decides what is captured.
                                          Finestre.Prevedi(Of T)(Lotti)
                                          If Tipo = "INF" Then Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f) f.cmdOK.PerformClick())
                                      End Sub)
        ' Fails when any queued window never opened, for example if reopening skipped the lot
        ' form.
        Assert.True(Finestre.TutteEseguite, "finestre attese non aperte")
        Assert.Equal({"Comune di Prova"}, Letti)
        ' The saved file has one line more than the program's temporary copy. All but its last
        ' line must match $tempPIA line by line, so reopening and saving again must not change a
        ' stored value.
        Dim Righe() As String = File.ReadAllLines(Salvato)
        ' Take(Length - 1) drops the saved file's final line. An empty file gives Take(-1), an
        ' empty sequence, so the check then passes only if $tempPIA is also empty.
        Assert.Equal(Righe.Take(Righe.Length - 1), File.ReadAllLines(Programma.Cartella & "$tempPIA"))
    End Sub

    <Fact>
    Public Sub PES_DueLottiSalvatiRiapertiECalcolati()
        ' Set inside the reopen callback; it stays Nothing if the lot form never opens, and then
        ' the StartsWith check fails.
        Dim Lotti As String = Nothing
        ' Nuova returns the path of the saved parcel, which is reused below for reopening and for
        ' Calcola.
        Dim Salvato As String = Programma.Nuova("PES", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_P_PES)(Sub(f)
                                                                                                ' lot 1: class 1, tariff 1987, stima particolareggiata
                                                                                                f.cboTariffa.SelectedIndex = 4
                                                                                                ' N2 is the amount of the particolareggiata
                                                                                                ' estimate; lot 2 below repeats the same figure, so
                                                                                                ' the two fee lines differ only by class and by the
                                                                                                ' 10% step.
                                                                                                f.N2.Valore = 10329.14
                                                                                                ' SUCCESSIVO stores lot 1 and moves on to a fresh
                                                                                                ' lot 2, which inherits lot 1's settings.
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                ' lot 2 starts as class 1, tariff 5: the same as lot 1
                                                                                                Assert.False(f.N2.Enabled)
                                                                                                ' Changing only the class to 3 gives the 5,88 / 5,46
                                                                                                ' ratio used in the expected total.
                                                                                                f.ClasseCategoria1.Classe = "3"
                                                                                                f.N2.Valore = 10329.14
                                                                                                ' N5 holds the 10% increase applied to lot 2 in the
                                                                                                ' expected amount.
                                                                                                f.N5.Valore = 10
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                ' PROCEDI closes the lot form after both lots have
                                                                                                ' been stored by SUCCESSIVO.
                                                                                                f.cmdPROCEDI.PerformClick()
                                                                                            End Sub)
                                                       End Sub)
        ' No message may appear while the parcel is created; the single message asserted at the
        ' end must therefore come from reopening or calculating.
        Assert.Empty(Finestre.Messaggi)
        Riapri(Of PIA_5_P_PES)("PES", Salvato, Sub(f)
                                                   ' NumeroLotti is concatenated straight before the
                                                   ' lot text, so StartsWith("2") checks a count of
                                                   ' two, assuming fewer than ten lots.
                                                   Lotti = f.NumeroLotti & f.rtfLOTTI.Text
                                                   f.cmdPROCEDI.PerformClick()
                                               End Sub)
        Assert.StartsWith("2", Lotti)
        ' The two lots carry the same amount, so one line written as 10.329,14 shows the amount
        ' survived the save in the Italian number format.
        Assert.Contains("Perizia Particolar.   : 10.329,14", Lotti)

        ' Calcola produces the text of the fee note; Importo reads the amount that follows a given
        ' label in it.
        Dim Testo As String = Programma.Calcola("PES", Salvato)
        ' Table F at 10.329,14 euro, tariff 1987: class 1 1,0398023% (5,46 x 1,9044 / 10), class 3
        ' in the ratio 5,88 / 5,46; lot 2 +10% (art. 24); each line rounded to the cent.
        Dim Atteso As Double = Math.Round(10329.14 * 0.010398023, 2) + Math.Round(10329.14 * 0.010398023 * 5.88 / 5.46 * 1.1, 2)
        ' Worked through: 10329,14 x 1,0398023% = 107,4026 gives 107,40; 107,4026 x 5,88 / 5,46 x
        ' 1,1 = 127,2308 gives 127,23; together 234,63.
        Assert.Equal(234.63, Atteso, 2)
        ' Precision 2 compares the values rounded to two decimals, so the note must round each
        ' line exactly as Atteso does.
        Assert.Equal(Atteso, Programma.Importo(Testo, "Totale Onorario a percentuale:"), 2)
        ' The 30% share, 234,63 x 0,3 = 70,389, is compared at one decimal only, 70,4, so the note
        ' may round it to the cent either way.
        Assert.Equal(Atteso * 0.3, Programma.Importo(Testo, "x 30% ="), 1)
        ' The criteria window asks whether to change a criterion unusual for this type; kept.
        Assert.Contains("NON SEMBRA IN ACCORDO", Finestre.Messaggi.Single())
    End Sub

    <Fact>
    Public Sub SIC_LottoConFaseSalvatoRiapertoECalcolato()
        ' Filled from the reopened SIC lot form; StartsWith below needs the lot count written
        ' first.
        Dim Lotti As String = Nothing
        ' lot 1: class 1/a, D.M. 2001, works of project; its phases in PIA_5_P_SIC_2
        Dim Salvato As String = Programma.Nuova("SIC", Sub()
                                                           Programma.Intestazione()
                                                           ' SIC parcels open the type window before the lot
                                                           ' form; Riapri queues the same window for every type
                                                           ' but PES.
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_1)(Sub(f)
                                                                                                  ' N1 is the only amount typed; class and tariff stay
                                                                                                  ' as the form proposes them, which the 1/a check
                                                                                                  ' after reopening confirms.
                                                                                                  f.N1.Valore = 10000
                                                                                                  ' btnFASI asks for the phase window PIA_5_P_SIC_2,
                                                                                                  ' whose handler is queued below, so its choices
                                                                                                  ' belong to this lot.
                                                                                                  f.btnFASI.PerformClick()
                                                                                                  f.SUCCESSIVO.PerformClick()
                                                                                                  f.cmdPROCEDI.PerformClick()
                                                                                              End Sub)
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f)
                                                                                                  f.chkPRESTAZIONI1.CheckState = CheckState.Checked
                                                                                                  f.cmdOK.PerformClick()
                                                                                              End Sub)
                                                       End Sub)
        ' The type window is confirmed again on reopening before this lot form, as Riapri queues
        ' it for SIC.
        Riapri(Of PIA_5_P_SIC_1)("SIC", Salvato, Sub(f)
                                                     Lotti = f.NumeroLotti & f.rtfLOTTI.Text
                                                     f.cmdPROCEDI.PerformClick()
                                                 End Sub)
        Assert.StartsWith("1", Lotti)
        Assert.Contains("Classe/Categoria      : 1/a", Lotti)
        ' The amount must appear in the saved file as the digits 10000, with no thousands
        ' separator.
        Assert.Contains("10000", File.ReadAllText(Salvato))

        Dim Testo As String = Programma.Calcola("SIC", Salvato)
        ' 206,58 is the fee-note line labelled as the tariff minimum for this single small lot.
        Assert.Equal(206.58, Programma.Importo(Testo, "Minimo di tariffa :"), 2)
        ' Unlike the PES test, no message may appear at any step of a SIC parcel with these
        ' choices.
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub SIC_DueLottiDellaStessaClasse_PercentualiSulTotaleDellaClasse()
        ' lots 1/a of 3.000.000 and 100.000, tariff 1987, phase 1 for both; lot 2's amount is
        ' typed under 1/b, then its class is set back to 1/a
        Dim Salvato As String = Programma.Nuova("SIC", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_1)(Sub(f)
                                                                                                  ' Index 0 selects the tariff that the expected rates
                                                                                                  ' below are built on.
                                                                                                  f.cboTARIFFA.SelectedIndex = 0
                                                                                                  f.ClasseCategoria1.ClasseCategoria = "1/a"
                                                                                                  f.N1.Valore = 3000000
                                                                                                  f.btnFASI.PerformClick()
                                                                                                  f.SUCCESSIVO.PerformClick()
                                                                                                  ' The amount is typed while the class reads 1/b; the
                                                                                                  ' next change back to 1/a must keep N1, so lot 2 is
                                                                                                  ' stored as 1/a with 100.000.
                                                                                                  f.ClasseCategoria1.ClasseCategoria = "1/b"
                                                                                                  f.N1.Valore = 100000
                                                                                                  f.ClasseCategoria1.ClasseCategoria = "1/a"
                                                                                                  ' Each lot asks for its phases, so two phase windows
                                                                                                  ' are queued below, first for lot 1 and then for lot
                                                                                                  ' 2.
                                                                                                  f.btnFASI.PerformClick()
                                                                                                  f.SUCCESSIVO.PerformClick()
                                                                                                  f.cmdPROCEDI.PerformClick()
                                                                                              End Sub)
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f)
                                                                                                  f.chkPRESTAZIONI1.CheckState = CheckState.Checked
                                                                                                  f.cmdOK.PerformClick()
                                                                                              End Sub)
                                                           ' Lot 2's phase window is only confirmed, so its
                                                           ' phase is whatever the window proposes on opening.
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f) f.cmdOK.PerformClick())
                                                       End Sub)
        ' Both lots and both phase windows must have been used, or the total below would not
        ' describe two lots.
        Assert.True(Finestre.TutteEseguite, "finestre attese non aperte")

        ' Both lots take the rates of the class total, 3.100.000 (two bands from 2.582.284,50):
        ' 1,6905% x 1,9044 = 3,2193882% and 1,6905% x 1,587 = 2,6828235%, aliquota 0,02. Lot 2,
        ' below the band limit, is charged at the first rate alone.
        Dim Testo As String = Programma.Calcola("SIC", Salvato)
        ' Worked through: 0,02 x 3,2193882% x 2.582.284,50 = 1.662,675 gives 1.662,68; 0,02 x
        ' 2,6828235% x 417.715,50 = 224,131 gives 224,13; 0,02 x 3,2193882% x 100.000 = 64,388
        ' gives 64,39; total 1.951,20.
        Dim Atteso As Double = Math.Round(0.02 * 3.2193882 / 100 * 2582284.5, 2) + Math.Round(0.02 * 2.6828235 / 100 * (3000000 - 2582284.5), 2) + Math.Round(0.02 * 3.2193882 / 100 * 100000, 2)
        ' A 0,02 window leaves room for the note rounding each band differently from the three
        ' rounded lines here.
        Assert.InRange(Programma.Importo(Testo, "Onorario Totale"), Atteso - 0.02, Atteso + 0.02)
    End Sub

    <Fact>
    Public Sub SIC_FaseEsecutivaDiUnSoloLotto_MinimoSuiLottiDellaFase()
        ' lot 1: 1/a, 60.000 designed, 30.000 executed, phase 5 only; lot 2: 1/b, 1.000.000
        ' designed, nothing executed, phase 1 only; tariff 1987, NORMALE
        Dim Salvato As String = Programma.Nuova("SIC", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_1)(Sub(f)
                                                                                                  f.cboTARIFFA.SelectedIndex = 0
                                                                                                  f.ClasseCategoria1.ClasseCategoria = "1/a"
                                                                                                  ' N1 is the designed amount and N4 the executed
                                                                                                  ' amount; only lot 1 has an executed part.
                                                                                                  f.N1.Valore = 60000
                                                                                                  f.N4.Valore = 30000
                                                                                                  f.btnFASI.PerformClick()
                                                                                                  f.SUCCESSIVO.PerformClick()
                                                                                                  f.ClasseCategoria1.ClasseCategoria = "1/b"
                                                                                                  ' Lot 2 leaves N4 empty, so nothing of it is
                                                                                                  ' executed and it has no share in phase 5.
                                                                                                  f.N1.Valore = 1000000
                                                                                                  f.btnFASI.PerformClick()
                                                                                                  f.SUCCESSIVO.PerformClick()
                                                                                                  f.cmdPROCEDI.PerformClick()
                                                                                              End Sub)
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f)
                                                                                                  ' The first phase window belongs to lot 1: phase 5
                                                                                                  ' alone.
                                                                                                  f.chkPRESTAZIONI5.CheckState = CheckState.Checked
                                                                                                  f.cmdOK.PerformClick()
                                                                                              End Sub)
                                                           Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f)
                                                                                                  ' The second window opens with lot 1's phase 5 still
                                                                                                  ' ticked; it is unticked here so that lot 2 falls in
                                                                                                  ' phase 1 only.
                                                                                                  f.chkPRESTAZIONI5.CheckState = CheckState.Unchecked
                                                                                                  f.chkPRESTAZIONI1.CheckState = CheckState.Checked
                                                                                                  f.cmdOK.PerformClick()
                                                                                              End Sub)
                                                       End Sub)
        ' Both lots and both phase windows must have been handled before the parcel is calculated.
        Assert.True(Finestre.TutteEseguite, "finestre attese non aperte")

        ' Phase 5 concerns lot 1 alone: its fee, 0,25 x 7,3676...% x 30.000,00 = 552,57, is below
        ' the minimum of 1.291,14, and so is the fee on its designed 60.000,00 (1.105,14): half of
        ' lot 1 is executed, so half the minimum is due.
        Dim Testo As String = Programma.Calcola("SIC", Salvato)
        ' The fee note has a section per phase; reading from this heading keeps Importo from
        ' finding the phase 1 "Onorario Totale". If the heading is missing, IndexOf gives -1 and
        ' Substring throws, failing the test.
        Dim Fase5 As String = Testo.Substring(Testo.IndexOf("COORDINATORE PER L'ESECUZIONE"))
        ' 645,57 is half of the 1.291,14 minimum, since 30.000 executed against 60.000 designed is
        ' one half.
        Assert.Equal(645.57, Programma.Importo(Fase5, "Onorario Totale"), 2)
    End Sub

    <Fact>
    Public Sub INF_LottoConContabilitaSalvatoRiapertoECalcolato()
        Dim Lotti As String = Nothing
        ' class 2: design works with the services the form proposes, direct works with their
        ' measurement and accounting
        Dim Salvato As String = Programma.Nuova("INF", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_INF)(Sub(f)
                                                                                                ' Index 1 selects class 2, which the reopened lot
                                                                                                ' reports as "2".
                                                                                                f.cboClasse.SelectedIndex = 1
                                                                                                f.N1.Valore = 516456.9
                                                                                                ' PrestazioniLP and PrestazioniLD each lead to a
                                                                                                ' services window; their two handlers are queued
                                                                                                ' below in the same order.
                                                                                                f.PrestazioniLP.PerformClick()
                                                                                                f.N4.Valore = 30000
                                                                                                f.PrestazioniLD.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                f.cmdPROCEDI.PerformClick()
                                                                                            End Sub)
                                                           ' The design services are confirmed as proposed;
                                                           ' this gives the 0,67 coefficient on the design
                                                           ' amount.
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                                        ' Only the direction services get measurement and
                                                                                                        ' accounting, so that fee is computed on the 30.000
                                                                                                        ' of N4.
                                                                                                        f.PrestazioneContabilità.Checked = True
                                                                                                        f.cmdOK.PerformClick()
                                                                                                    End Sub)
                                                           ' INF parcels end with the choices window, which
                                                           ' Riapri also expects when reopening.
                                                           Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f) f.cmdOK.PerformClick())
                                                       End Sub)
        Riapri(Of PIA_5_P_INF)("INF", Salvato, Sub(f)
                                                   ' f(1) is lot 1 read through the form's default
                                                   ' indexer. Numbers are joined with the current
                                                   ' culture, which gives 516456,9 with a comma; B1
                                                   ' must read back True after saving.
                                                   Lotti = f.NumeroLotti & " " & f(1).Classe & " " & f(1).N1 & " " & f(1).N4 & " " & f(1).B1
                                                   f.cmdPROCEDI.PerformClick()
                                               End Sub)
        ' One lot, class 2, both amounts kept and B1 set: the reopened form matches what was
        ' typed.
        Assert.Equal("1 2 516456,9 30000 True", Lotti)

        ' CFINF.PIA: class 2 at 516.456,90 5,5%; services a-g 0,67: 19.031,43. Measurement and
        ' accounting (Tabella E, the band rates of tariff 1987 x 0,7 for class 2) on 30.000,00:
        ' 0,7 x (2.582,28 x 1,83965% + 7.746,86 x 1,68634% + 15.493,70 x 1,53304% + 4.177,16 x
        ' 1,22643%), each line cut to cents; Contabilita.tmp, where the lots went, is removed.
        Dim Testo As String = Programma.Calcola("INF", Salvato)
        ' 0,67 x 5,5% x 516.456,90 = 19.031,4368, yet 19.031,43 is expected, so the note cuts this
        ' line to the cent rather than rounding it. The Equal call has no precision, so the value
        ' must match exactly.
        Assert.Equal(19031.43, Programma.Importo(Testo, "0,67 x 5,5% x 516.456,90 ="))
        ' Worked through for the first band: 0,7 x 2.582,28 x 1,83965% = 33,253, cut to 33,25. The
        ' four bands add to 30.000,00 and their fees to 326,81.
        Assert.Equal(33.25 + 91.44 + 166.26 + 35.86, Programma.Importo(Testo, "Onorario Totale Misure e Contabilità"), 2)
        ' The accounting table's totals row must show the same 326,81 as the summed band fees.
        Assert.Contains("TOTALI              30.000,00         326,81", Testo)
        ' Calcola must delete Contabilita.tmp after using it.
        Assert.False(File.Exists(Programma.Cartella & "Contabilita.tmp"))
    End Sub

    <Fact>
    Public Sub INF_CompensiAccessoriDiFaseContatiUnaVolta()
        ' class 1: 100.000,00 designed, 200.000,00 directed, the services the form proposes; the
        ' two totals differ, so each phase prints its accessory fees inside its own total
        Dim Salvato As String = Programma.Nuova("INF", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_INF)(Sub(f)
                                                                                                ' No class is chosen, so class 1 is the one the form
                                                                                                ' proposes.
                                                                                                f.N1.Valore = 100000
                                                                                                f.PrestazioniLP.PerformClick()
                                                                                                ' Direction differs from design, 200.000 against
                                                                                                ' 100.000, so each phase has its own fee total.
                                                                                                f.N4.Valore = 200000
                                                                                                f.PrestazioniLD.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                f.cmdPROCEDI.PerformClick()
                                                                                            End Sub)
                                                           ' Two services windows, for the design and then the
                                                           ' direction services, both confirmed as proposed.
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f) f.cmdOK.PerformClick())
                                                       End Sub)
        Dim Testo As String = Programma.Calcola("INF", Salvato)
        ' 3.591,00 + 1.076,52 accessory fees, 4.074,85 + 1.220,39: the closing total counts the
        ' accessory fees once.
        Assert.Equal(4667.52, Programma.Importo(Testo, "Onorario Fase Progettuale"), 2)
        ' 4.074,85 + 1.220,39 = 5.295,24: the direction fee with its own accessory fees.
        Assert.Equal(5295.24, Programma.Importo(Testo, "Onorario Fase Direzione Lavori"), 2)
        ' The overall total is exactly the two phase totals added together, 9.962,76, with no
        ' accessory fees counted a second time.
        Assert.Equal(4667.52 + 5295.24, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"), 2)
    End Sub

    <Fact>
    Public Sub INF_LottoSenzaLavoriProgettatiDirigeIlSuoImporto()
        ' A second period in CFINF.PIA, with the same rows. Class 1: lot 1 in period 1 designs
        ' and directs 100.000,00; lot 2 in period 2 directs 50.000,00 without designed works:
        ' its direction fee is on its own amount, not a repeat of lot 1's.
        Programma.SecondoPeriodo("CFINF.PIA")
        Dim Salvato As String = Programma.Nuova("INF", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_INF)(Sub(f)
                                                                                                f.N1.Valore = 100000
                                                                                                f.PrestazioniLP.PerformClick()
                                                                                                ' Lot 1 designs and directs the same 100.000, so its
                                                                                                ' direction fee is on 100.000.
                                                                                                f.N4.Valore = 100000
                                                                                                f.PrestazioniLD.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                ' Lot 2 takes the second period and types only N4,
                                                                                                ' leaving it without designed works.
                                                                                                f.cboTariffa.SelectedIndex = 1
                                                                                                f.N4.Valore = 50000
                                                                                                f.PrestazioniLD.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                f.cmdPROCEDI.PerformClick()
                                                                                            End Sub)
                                                           ' Three services windows, one more than in the
                                                           ' single-lot tests, since lot 2 also has direction
                                                           ' services.
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f) f.cmdOK.PerformClick())
                                                       End Sub)
        Dim Testo As String = Programma.Calcola("INF", Salvato)
        ' 0,38 x 5,57679889% (at 150.000,00) x 100.000,00 = 2.119,18 and x 50.000,00 = 1.059,59,
        ' with their accessory fees.
        Assert.Equal(2119.18 + 1059.59 + 952.48, Programma.Importo(Testo, "Onorario Fase Direzione Lavori"), 2)
    End Sub

    <Fact>
    Public Sub INF_LottoDiAltraClasseSenzaPrestazioniNelLottoPrecedente()
        Dim Letto As New List(Of String)
        ' Lot 1, class 1, has design works only: its variant works box has no services ("").
        ' Lot 2, class 2, has variant works: its PRESTAZIONI starts from lot 1's empty selection
        ' (and design works, without services: the first lot of a class needs them).
        Dim Salvato As String = Programma.Nuova("INF", Sub()
                                                           Programma.Intestazione()
                                                           Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_P_INF)(Sub(f)
                                                                                                f.N1.Valore = 300000
                                                                                                f.PrestazioniLP.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                ' Lot 2 is class 2 and has only variant works, N3,
                                                                                                ' plus the 100.000 of design works that a first lot
                                                                                                ' of its class needs.
                                                                                                f.cboClasse.SelectedIndex = 1
                                                                                                f.N1.Valore = 100000
                                                                                                f.N3.Valore = 40000
                                                                                                f.PrestazioniLV.PerformClick()
                                                                                                f.SUCCESSIVO.PerformClick()
                                                                                                ' Read after SUCCESSIVO has stored lot 2; S3 already
                                                                                                ' holds the selection made in the services window,
                                                                                                ' which is why "001000000000" is expected.
                                                                                                Letto.Add(f(2).Classe & " " & f(2).S3)
                                                                                                f.cmdPROCEDI.PerformClick()
                                                                                            End Sub)
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                           Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                                        ' Builds a 12-character string of 1s and 0s from
                                                                                                        ' Prestazione_INF_1 to _12 in order, searching
                                                                                                        ' nested controls; a missing box makes (0) throw.
                                                                                                        ' Expecting all zeros shows lot 2's services start
                                                                                                        ' from lot 1's empty selection.
                                                                                                        Letto.Add(String.Join("", Enumerable.Range(1, 12).Select(Function(i) If(CType(f.Controls.Find("Prestazione_INF_" & i, True)(0), CheckBox).Checked, "1", "0"))))
                                                                                                        ' Ticking only the third box gives "001000000000",
                                                                                                        ' the value expected in S3 and in the saved file.
                                                                                                        f.Prestazione_INF_3.Checked = True
                                                                                                        f.cmdOK.PerformClick()
                                                                                                    End Sub)
                                                           Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f) f.cmdOK.PerformClick())
                                                       End Sub)
        Assert.True(Finestre.TutteEseguite, "finestre attese non aperte")
        ' The first reading proves the empty starting selection; the second proves lot 2 kept
        ' class 2 and the new selection.
        Assert.Equal({"000000000000", "2 001000000000"}, Letto.ToArray())
        ' The selection is saved as a quoted string of twelve digits, so reopening reads back
        ' exactly these boxes.
        Assert.Contains("""001000000000""", File.ReadAllText(Salvato))
    End Sub
End Class
