Imports LORLANO

''' <summary>
''' Esecuzione opere L.143/49 (PDL) and D.M. 4-4-2001 (ESL): a new parcel entered through the forms,
''' saved, opened again and calculated into PARCELLA.RTF, through the program's menus.
''' </summary>
<Collection("Programma")>
Public Class ParcellePDL_ESLTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so Programma.Prepara and the "NUOVA TARIFFA"
    ''' percentage type are set before each test. The class sits in the "Programma" collection,
    ''' whose tests xUnit does not run in parallel. That matters because gcaTipoDiPercentuale is
    ''' assigned here but declared outside this class, so it is shared state.
    ''' </summary>
    Public Sub New()
        Programma.Prepara()
        gcaTipoDiPercentuale = "NUOVA TARIFFA"
    End Sub

    ''' <summary>
    ''' xUnit calls this after each Fact, failing or not, so Programma.Ripristina runs before the
    ''' next test's constructor calls Prepara again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    ''' <summary>
    ''' Opens every entry in this class. Programma.Intestazione fills the heading, and the
    ''' assertions show that its first entry in Letto is the municipality, "Comune di Prova". The
    ''' typology form is then confirmed as it opens. Tests that read nothing back pass Nothing
    ''' instead of a list.
    ''' </summary>
    Private Shared Sub Intestazione(ByVal Letto As List(Of String))
        Programma.Intestazione(Letto)
        ' Prevedi registers a handler for a form of the given type. Every entry below ends by
        ' asserting Finestre.TutteEseguite, so each handler registered here is expected to have
        ' been used by then.
        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
    End Sub

    ''' <summary>
    ''' Answers the final choices dialog. It first records whether Opzione2 was already checked,
    ''' before changing anything. That is how a reopened parcel's stored choice is read back: "True"
    ''' after saving with Si True, "False" after saving with Si False.
    ''' </summary>
    Private Shared Sub Certificato(ByVal Si As Boolean, ByVal Letto As List(Of String))
        Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f)
                                                     Letto.Add(CStr(f.Opzione2.Checked))
                                                     ' Exactly one of the two options is set: Opzione2
                                                     ' when Si is True, Opzione1 otherwise.
                                                     If Si Then f.Opzione2.Checked = True Else f.Opzione1.Checked = True
                                                     f.cmdOK.PerformClick()
                                                 End Sub)
    End Sub

    <Fact>
    Public Sub PDL_NuovaSalvataRiapertaECalcolata()
        ' Letto gathers the readings in the order the handlers run. Here index 0 is the heading's
        ' municipality and index 1 is the first reading taken inside the lot form.
        Dim Letto As New List(Of String)
        ' Lot 1: class I/c, tariff 1987, design and direct works with the services the form proposes.
        ' Lot 2 starts from class I/c and tariff 1987, so its boxes are off until the class changes.
        Dim Dati As String = Programma.Nuova("PDL", Sub()
                                                        Intestazione(Letto)
                                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                                               ' Lot 1's class is set before its amounts and
                                                                                               ' services, because the form's boxes depend on the
                                                                                               ' class chosen.
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               f.N1.Valore = 200000
                                                                                               f.N4.Valore = 180000
                                                                                               ' Each click on a Prestazioni button is answered by
                                                                                               ' one PIA_5_C_Prestazioni handler registered after
                                                                                               ' this form's handler. The three clicks here (LP and
                                                                                               ' LD on lot 1, LP on lot 2) match the three OK
                                                                                               ' handlers in the loop below.
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               ' SUCCESSIVO accepts lot 1 and moves the form on to
                                                                                               ' lot 2. The label read next is therefore lot 2's,
                                                                                               ' and N1.Enabled shows whether its design box is
                                                                                               ' usable before any class change.
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               Letto.Add(f.lblLOTTO.Text & " " & f.N1.Enabled)
                                                                                               ' Only after the class changes to III/a is N1
                                                                                               ' assigned for lot 2, since the box is off until
                                                                                               ' then.
                                                                                               f.ClasseCategoria1.ClasseCategoria = "3/a"
                                                                                               f.N1.Valore = 50000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               ' The price-revision check is ticked while lot 2 is
                                                                                               ' shown; the reopen below reads it back from the
                                                                                               ' form as True.
                                                                                               f.RevisionePrezzi.Checked = True
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               ' PROCEDI closes lot entry once lot 2 has been
                                                                                               ' accepted. The Prestazioni dialogs and the final
                                                                                               ' choices come after this form's handler.
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' Three dialogs, one for each Prestazioni click
                                                        ' above, each confirmed with the services it
                                                        ' proposes.
                                                        For Volta As Integer = 1 To 3
                                                            Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                        Next
                                                        ' Si True saves Opzione2, which the reopen reads
                                                        ' back as "True".
                                                        Certificato(True, Letto)
                                                    End Sub)
        Assert.True(Finestre.TutteEseguite)
        ' Letto(0) is the heading's entry. Letto(1) is lot 2's label followed by N1.Enabled, which
        ' is False.
        Assert.Equal("LOTTO n° 2 False", Letto(1))

        ' Cleared so that the reopen's readings start again at index 0 and can be compared as a
        ' whole array.
        Letto.Clear()
        Programma.Apri("PDL", Dati, Sub()
                                        Intestazione(Letto)
                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                               ' Reads the stored lots back through the form's
                                                                               ' indexer. It collects the lot count; lot 1's class,
                                                                               ' tariff, design and direct works amounts and
                                                                               ' service string S1; lot 2's class and design
                                                                               ' amount; and the price-revision check.
                                                                               Letto.Add(f.NumeroLotti & " " & f(1).Classe & " " & f(1).Tariffa & " " & f(1).N1 & " " & f(1).N4 & " " & f(1).S1 & " " & f(2).Classe & " " & f(2).N1 & " " & f.RevisionePrezzi.Checked)
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub)
                                        Certificato(True, Letto)
                                    End Sub)
        ' Traced: 2 lots. Lot 1 is "1/c" with tariff 5, 200000 and 180000. S1 is "1111110000", ten
        ' flags with the first six set, the phases a-f that the 0,65 factor below covers. Lot 2 is
        ' "3/a" with 50000. The revision check is True. Certificato's "True" comes last.
        Assert.Equal({"Comune di Prova", "2 1/c 5 200000 180000 1111110000 3/a 50000 True", "True"}, Letto.ToArray())

        ' Deleting lot 1 shows lot 2 in its place; abandoning the form interrupts the data entry.
        Letto.Clear()
        ' The same saved Dati is reopened. Deleting lot 1 moves lot 2 into first place, then the
        ' form is abandoned. The calculation below still finds lot 1's 200.000,00 of class I/c in
        ' Dati, so the deletion does not reach the saved string.
        Programma.Apri("PDL", Dati, Sub()
                                        Intestazione(Letto)
                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                               f.ELIMINA.PerformClick()
                                                                               ' Read straight after ELIMINA: one lot left,
                                                                               ' labelled lot 1, carrying what was lot 2's class
                                                                               ' 3/a and amount 50000.
                                                                               Letto.Add(f.NumeroLotti & " " & f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore)
                                                                               f.cmdABBANDONA.PerformClick()
                                                                           End Sub)
                                    End Sub, Completa:=False)
        ' No Certificato handler is registered for this reopen, since the entry stops at the
        ' abandoned lot form and Completa:=False is passed.
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("1 LOTTO n° 1 3/a 50000", Letto(1))

        ' Calcola works from Dati and returns the RTF text. The assertions match whole formatted
        ' lines, spaces and euro sign included, so any change in column layout breaks them.
        Dim Rtf As String = Programma.Calcola("PDL", Dati)
        ' Class I/c, 1987: 0,65 (phases a-f) x 7,34207848% x 200.000,00 = 9.544,70; the certificate is
        ' 0,18042567% of the direct works, 180.000,00 = 324,76.
        Assert.Contains("0,65 x 7,34207848% x 200.000,00 =               €      9.544,70", Rtf)
        ' The certificate percentage is applied to lot 1's direct works amount, 180.000,00, not to
        ' its design amount of 200.000,00.
        Assert.Contains("0,18042567% x 180.000,00 =                            €        324,76", Rtf)
    End Sub

    <Fact>
    Public Sub PDL_LavoriDirettiSenzaPrestazioniNelLottoSalvato()
        Dim Letto As New List(Of String)
        ' Lot 1 stored with design works only: its direct works box has no services ("").
        Dim Dati As String = Programma.Nuova("PDL", Sub()
                                                        Intestazione(Letto)
                                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               f.N1.Valore = 200000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               ' Only PrestazioniLP is clicked, so lot 1 is saved
                                                                                               ' with design services alone, and a single
                                                                                               ' Prestazioni dialog follows.
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' The one dialog, for the LP click, confirmed as
                                                        ' proposed.
                                                        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                        ' Si False saves Opzione1, which is read back as
                                                        ' "False" when the parcel is reopened.
                                                        Certificato(False, Letto)
                                                    End Sub)

        ' Reopened: the direct works' PRESTAZIONI shows no service ticked; the one ticked is stored with the lot.
        Letto.Clear()
        Programma.Apri("PDL", Dati, Sub()
                                        Intestazione(Letto)
                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                               ' On the reopened lot 1, the direct works amount is
                                                                               ' entered for the first time, then its services are
                                                                               ' chosen through the LD button.
                                                                               f.N4.Valore = 180000
                                                                               f.PrestazioniLD.PerformClick()
                                                                               f.SUCCESSIVO.PerformClick()
                                                                               ' f(1) is read after SUCCESSIVO has accepted the
                                                                               ' lot, so it holds what the dialog handed back. N4
                                                                               ' is 180000, S1 keeps "1111110000", and S4 gets the
                                                                               ' new string.
                                                                               Letto.Add(f(1).N4 & " " & f(1).S1 & " " & f(1).S4)
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub)
                                        ' The only dialog of this reopen is the LD one. Ticking
                                        ' service g sets the seventh of the ten flags, giving
                                        ' "0000001000". No other flag is set because the box had
                                        ' no services stored.
                                        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                     f.Prestazione_PDL_g.Checked = True
                                                                                     f.cmdOK.PerformClick()
                                                                                 End Sub)
                                        Certificato(False, Letto)
                                    End Sub)
        ' Every handler registered for the reopen was used, including the Prestazioni one that the
        ' LD click needs.
        Assert.True(Finestre.TutteEseguite)
        ' Only the service ticked is in the string the dialog hands back: none was ticked before.
        Assert.Equal({"Comune di Prova", "180000 1111110000 0000001000", "False"}, Letto.ToArray())
    End Sub

    <Fact>
    Public Sub PDL_CompensiAccessoriUniciSuTutteLeFasi()
        ' Varied works alone leave the variant amount equal to the design amount, so the accessory
        ' fees are worked out once, at the end, on the fees of all phases.
        Dim Dati As String = Programma.Nuova("PDL", Sub()
                                                        ' Nothing is read back in this test, so Nothing
                                                        ' stands in for Letto.
                                                        Intestazione(Nothing)
                                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               f.N1.Valore = 200000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               ' The varied works amount N3 gets its own
                                                                                               ' Prestazioni click, so three dialogs follow, for
                                                                                               ' LP, LV and LD in that order.
                                                                                               f.N3.Valore = 50000
                                                                                               f.PrestazioniLV.PerformClick()
                                                                                               f.N4.Valore = 180000
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' Three dialogs, one per Prestazioni click,
                                                        ' confirmed as proposed.
                                                        For Volta As Integer = 1 To 3
                                                            Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                        Next
                                                        ' A throwaway list takes Certificato's reading,
                                                        ' which this test does not check.
                                                        Certificato(False, New List(Of String))
                                                    End Sub)
        Assert.True(Finestre.TutteEseguite)
        ' Design 9.544,70, variant 0,75 x 0,65 x 12,3620367% x 50.000,00 = 3.013,24, supervision 4.625,50.
        Dim Rtf As String = Programma.Calcola("PDL", Dati)
        ' Worked sum: 9.544,70 + 3.013,24 + 4.625,50 = 17.183,44, the fees of all three phases.
        ' The 29,94938659% accessory rate is applied once, to that sum.
        Assert.Contains("17.183,44 x 29,94938659% =", Rtf)
    End Sub

    <Fact>
    Public Sub PDL_LavoriDirettiAzzerati()
        Dim Letto As New List(Of String)
        ' The direct works amount goes back to zero after its services were chosen: they are dropped.
        Programma.Nuova("PDL", Sub()
                                   Intestazione(Nothing)
                                   Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                          f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                          f.N1.Valore = 200000
                                                                          f.PrestazioniLP.PerformClick()
                                                                          f.N4.Valore = 180000
                                                                          f.PrestazioniLD.PerformClick()
                                                                          ' N4 goes back to zero after LD's services were
                                                                          ' chosen, which is the case under test. SUCCESSIVO
                                                                          ' then accepts lot 1 with those services gone.
                                                                          f.N4.Valore = 0
                                                                          f.SUCCESSIVO.PerformClick()
                                                                          ' "1 " means one accepted lot and an empty S4, so
                                                                          ' the string ends right after the space.
                                                                          Letto.Add(f.NumeroLotti & " " & f(1).S4)
                                                                          ' The form is abandoned and Salva:=False is passed,
                                                                          ' so nothing is saved and no Certificato handler is
                                                                          ' registered.
                                                                          f.cmdABBANDONA.PerformClick()
                                                                      End Sub)
                                   ' Two dialogs, for the LP and LD clicks. The LD one is answered
                                   ' even though its amount is zeroed afterwards.
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                               End Sub, Salva:=False)
        ' Every registered handler, both Prestazioni dialogs included, was used before the
        ' abandon.
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal({"1 "}, Letto.ToArray())
    End Sub

    <Fact>
    Public Sub PDL_PeriodoSottoQuelliDellaClasse()
        Dim Letto As New List(Of String)
        ' Lot 1: class I/c designed under tariff 1987. Lot 2 goes to III/a, tariff 1976, and back to
        ' I/c, whose list starts at 1987: no period is selected, and the lot is not accepted.
        Programma.Nuova("PDL", Sub()
                                   Intestazione(Nothing)
                                   Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                          f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                          f.N1.Valore = 200000
                                                                          f.PrestazioniLP.PerformClick()
                                                                          f.SUCCESSIVO.PerformClick()
                                                                          f.ClasseCategoria1.ClasseCategoria = "3/a"
                                                                          ' ComboBox.FindString returns the index of the first
                                                                          ' item starting with "3", or -1 if there is none.
                                                                          ' Here it selects the 1976 period listed under class
                                                                          ' III/a.
                                                                          f.cboTariffa.SelectedIndex = f.cboTariffa.FindString("3")
                                                                          ' Back to class I/c, whose period list starts at
                                                                          ' 1987. No period remains selected, which the
                                                                          ' reading below shows as empty text.
                                                                          f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                          f.N4.Valore = 100000
                                                                          f.PrestazioniLD.PerformClick()
                                                                          f.SUCCESSIVO.PerformClick()
                                                                          ' Traced: the tariff text before "|" is empty, the
                                                                          ' form is still on lot 2, and only one lot is
                                                                          ' counted, because SUCCESSIVO did not accept a lot
                                                                          ' with no period.
                                                                          Letto.Add(f.cboTariffa.Text & "|" & f.lblLOTTO.Text & " " & f.NumeroLotti)
                                                                          f.cmdABBANDONA.PerformClick()
                                                                      End Sub)
                                   ' Dialogs for lot 1's LP click and lot 2's LD click. Ticking g
                                   ' in the second does not get lot 2 accepted.
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                f.Prestazione_PDL_g.Checked = True
                                                                                f.cmdOK.PerformClick()
                                                                            End Sub)
                               End Sub, Salva:=False)
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal({"|LOTTO n° 2 1"}, Letto.ToArray())
    End Sub

    <Fact>
    Public Sub PDL_LottoDiAltroPeriodoConSoliLavoriDiretti()
        ' Class I/c designed under tariff 1976 and directed then for 100.000,00 (lot 1); 80.000,00
        ' more directed under 1987 (lot 2, whose design works box is off): both are directed.
        Dim Dati As String = Programma.Nuova("PDL", Sub()
                                                        Intestazione(Nothing)
                                                        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               ' Lot 1's period is picked with FindString("3"), the
                                                                                               ' 1976 tariff, before any amount is entered for it.
                                                                                               f.cboTariffa.SelectedIndex = f.cboTariffa.FindString("3")
                                                                                               f.N1.Valore = 200000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.N4.Valore = 100000
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               ' After SUCCESSIVO the form is on lot 2.
                                                                                               ' FindString("5") picks the 1987 period, and only N4
                                                                                               ' is filled, because lot 2's design box is off.
                                                                                               f.cboTariffa.SelectedIndex = f.cboTariffa.FindString("5")
                                                                                               f.N4.Valore = 80000
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' Three dialogs: lot 1's LP and LD, then lot 2's LD.
                                                        For Volta As Integer = 1 To 3
                                                            Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
                                                        Next
                                                        Certificato(False, New List(Of String))
                                                    End Sub)
        Assert.True(Finestre.TutteEseguite)
        ' Lot 2 at the 1987 rate for the class amount: 0,35 x 7,34207848% x 80.000,00 = 2.055,78.
        Dim Rtf As String = Programma.Calcola("PDL", Dati)
        Assert.Contains("0,35 x 7,34207848% x 80.000,00 =", Rtf)
        ' Programma.Importo reads the amount labelled "Onorario Fase Direzione Lavori" from the
        ' RTF. It must equal lot 1's 1.784,53 plus lot 2's 2.055,78, which is 3.840,31, compared
        ' to 2 decimal places.
        Assert.Equal(1784.53 + 2055.78, Programma.Importo(Rtf, "Onorario Fase Direzione Lavori"), 2)
    End Sub

    <Fact>
    Public Sub ESL_NuovaSalvataRiapertaECalcolata()
        Dim Letto As New List(Of String)
        ' Servizi ticks ESL services a and c and answers both Prestazioni dialogs. The ideation
        ' phase and lot 1 therefore get the same pair, read back below as "a+c".
        Dim Servizi As Action(Of PIA_5_C_Prestazioni) = Sub(f)
                                                            f.Prestazione_ESL_a.Checked = True
                                                            f.Prestazione_ESL_c.Checked = True
                                                            f.cmdOK.PerformClick()
                                                        End Sub
        ' Integral and coordinated design: the ideation data come next.
        Dim Dati As String = Programma.Nuova("ESL", Sub()
                                                        Intestazione(Letto)
                                                        Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f)
                                                                                               ' Opzione2 on ESL_2 chooses the integral and
                                                                                               ' coordinated design, and an ESL_3 ideation handler
                                                                                               ' is registered next. The ESL tests that confirm
                                                                                               ' ESL_2 unchanged register no ESL_3 handler.
                                                                                               f.Opzione2.Checked = True
                                                                                               f.cmdOK.PerformClick()
                                                                                           End Sub)
                                                        ' The ideation form takes its own amount and
                                                        ' services before the lot form. Its 300000 is read
                                                        ' back as ImportoOpere.
                                                        Finestre.Prevedi(Of PIA_5_P_ESL_3)(Sub(f)
                                                                                               f.N1.Valore = 300000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' The dialog for ESL_3's LP click.
                                                        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Servizi)
                                                        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f)
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               f.N1.Valore = 300000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               ' As with PDL, SUCCESSIVO moves to lot 2, whose N1
                                                                                               ' is read as disabled.
                                                                                               Letto.Add(f.lblLOTTO.Text & " " & f.N1.Enabled)
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' The dialog for ESL_1's LP click, answered with the
                                                        ' same a and c services.
                                                        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Servizi)
                                                        Certificato(False, Letto)
                                                    End Sub, Complementari:=Sub(f) f.BoxUrgenza.Valore = 10)
        Assert.True(Finestre.TutteEseguite)
        ' Letto(1) is lot 2's label with N1.Enabled False, taken in the ESL_1 handler after the
        ' heading's entry.
        Assert.Equal("LOTTO n° 2 False", Letto(1))

        Letto.Clear()
        Programma.Apri("ESL", Dati, Sub()
                                        Intestazione(Letto)
                                        Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f)
                                                                               ' Reading Opzione2 confirms that the design choice
                                                                               ' made on ESL_2 was saved.
                                                                               Letto.Add(CStr(f.Opzione2.Checked))
                                                                               f.cmdOK.PerformClick()
                                                                           End Sub)
                                        Finestre.Prevedi(Of PIA_5_P_ESL_3)(Sub(f)
                                                                               ' The ideation amount and its services come back as
                                                                               ' "300000 a+c".
                                                                               Letto.Add(f.ImportoOpere & " " & f.AliquoteBase)
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub)
                                        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f)
                                                                               ' One lot, class 1/c, 300000, with services "a+c".
                                                                               ' ESL lots store services in the same lettered form
                                                                               ' as the ideation phase, not as PDL's ten flags.
                                                                               Letto.Add(f.NumeroLotti & " " & f(1).Classe & " " & f(1).N1 & " " & f(1).S1)
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub)
                                        Certificato(False, Letto)
                                    End Sub)
        Assert.Equal({"Comune di Prova", "True", "300000 a+c", "1 1/c 300000 a+c", "False"}, Letto.ToArray())

        ' Calcola runs on the saved Dati. The urgency of 10 entered through Complementari is part
        ' of what was saved.
        Dim Rtf As String = Programma.Calcola("ESL", Dati)
        ' Class I/c: 0,09 (a) x 9,25782497% x 300.000,00 = 2.499,61 and 0,23 (c) x ... = 6.387,89; the
        ' ideation phase on 300.000,00 of class 1/a gives 1.752,99 + 4.479,86; accessory fees of the
        ' D.M. 2001 at 29,92032801% on each phase, 1.864,88 and 2.659,16; the 10% urgency surcharge of
        ' each phase, 809,77 and 1.154,66, both in the total.
        Assert.Contains("0,09 x 9,25782497% x 300.000,00 =              €      2.499,61", Rtf)
        ' Lot 1's two design lines only: 2.499,61 + 6.387,89 = 8.887,50, without the ideation
        ' phase.
        Assert.Contains("Onorario Totale per PROGETTAZIONE €      8.887,50", Rtf)
        ' The eight figures sum to 21.608,82. Ideation 1.752,99 + 4.479,86 = 6.232,85 plus its
        ' accessory 1.864,88 gives 8.097,73, and 10% of that is the 809,77 urgency. Design
        ' 8.887,50 plus 2.659,16 gives the base of the 1.154,66 urgency.
        Assert.Equal(1752.99 + 4479.86 + 2499.61 + 6387.89 + 1864.88 + 2659.16 + 809.77 + 1154.66, Programma.Importo(Rtf, "TOTALE (Onorari e Compensi)"), 2)
    End Sub

    <Fact>
    Public Sub ESL_LavoriDirettiAzzerati()
        Dim Letto As New List(Of String)
        ' The direct works amount goes back to zero after its services were chosen: they are dropped.
        Programma.Nuova("ESL", Sub()
                                   Intestazione(Nothing)
                                   ' ESL_2 is confirmed as it opens, so no ESL_3 ideation form or
                                   ' its dialog is expected.
                                   Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f) f.cmdOK.PerformClick())
                                   Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f)
                                                                          f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                          f.N1.Valore = 300000
                                                                          f.PrestazioniLP.PerformClick()
                                                                          f.N4.Valore = 100000
                                                                          f.PrestazioniLD.PerformClick()
                                                                          ' Zeroing N4 after its services were chosen, as in
                                                                          ' the PDL case. Here the direct works services are
                                                                          ' held in S7.
                                                                          f.N4.Valore = 0
                                                                          f.SUCCESSIVO.PerformClick()
                                                                          ' "1 " means one accepted lot and an empty S7.
                                                                          Letto.Add(f.NumeroLotti & " " & f(1).S7)
                                                                          f.cmdABBANDONA.PerformClick()
                                                                      End Sub)
                                   ' The dialog for the LP click takes service a. The next one,
                                   ' for LD, takes service l, which the zeroed amount then drops.
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                f.Prestazione_ESL_a.Checked = True
                                                                                f.cmdOK.PerformClick()
                                                                            End Sub)
                                   Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f)
                                                                                f.Prestazione_ESL_l.Checked = True
                                                                                f.cmdOK.PerformClick()
                                                                            End Sub)
                               End Sub, Salva:=False)
        Assert.True(Finestre.TutteEseguite)
        ' Only the one reading, taken after SUCCESSIVO on the zeroed lot.
        Assert.Equal({"1 "}, Letto.ToArray())
    End Sub

    <Fact>
    Public Sub ESL_LottiDiClassiDiverse()
        ' Progetto ticks design services a and c.
        Dim Progetto As Action(Of PIA_5_C_Prestazioni) = Sub(f)
                                                             f.Prestazione_ESL_a.Checked = True
                                                             f.Prestazione_ESL_c.Checked = True
                                                             f.cmdOK.PerformClick()
                                                         End Sub
        ' Direzione ticks supervision l and accounting.
        Dim Direzione As Action(Of PIA_5_C_Prestazioni) = Sub(f)
                                                              f.Prestazione_ESL_l.Checked = True
                                                              f.PrestazioneContabilità.Checked = True
                                                              f.cmdOK.PerformClick()
                                                          End Sub
        ' Lot 1 class I/c (rate column 1), lot 2 class III/a (column 6): design, works supervision
        ' and accounting on both, a variant on lot 1.
        Dim Dati As String = Programma.Nuova("ESL", Sub()
                                                        Intestazione(Nothing)
                                                        Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f) f.cmdOK.PerformClick())
                                                        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f)
                                                                                               f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                                               f.N1.Valore = 300000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.N2.Valore = 50000
                                                                                               f.PrestazioniLS.PerformClick()
                                                                                               f.N4.Valore = 200000
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.ClasseCategoria1.ClasseCategoria = "3/a"
                                                                                               f.N1.Valore = 100000
                                                                                               f.PrestazioniLP.PerformClick()
                                                                                               f.N4.Valore = 100000
                                                                                               f.PrestazioniLD.PerformClick()
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub)
                                                        ' The order follows the clicks: lot 1's LP, LS and
                                                        ' LD, then lot 2's LP and LD. The LS dialog gets the
                                                        ' design services, so the variant is priced on them.
                                                        For Each Azione In {Progetto, Progetto, Direzione, Progetto, Direzione}
                                                            Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Azione)
                                                        Next
                                                        Certificato(False, New List(Of String))
                                                    End Sub)
        Assert.True(Finestre.TutteEseguite)

        ' Each lot is priced with its own class's rates and amounts (column 1 for I/c; supervision
        ' 0,32 x 8,89992766% x 200.000,00 = 5.695,95 and 0,32 x 10,4463573% x 100.000,00 = 3.342,83),
        ' and each accounting record is its own lot's: 200.000,00 of class I, 100.000,00 of class III.
        Dim Rtf As String = Programma.Calcola("ESL", Dati)
        ' Lot 1's service c design line at class I/c's 9,25782497%, the same line as in the first
        ' ESL test.
        Assert.Contains("0,23 x 9,25782497% x 300.000,00 =              €      6.387,89", Rtf)
        ' Lot 1's variant: 0,75 x 0,23 x 15,3954787% of 50.000,00 = 0,1725 x 7.697,74 = 1.327,86.
        Assert.Contains("0,75 x 0,23 x 15,3954787% x 50.000,00 =        €      1.327,86", Rtf)
        ' 5.695,95 + 3.342,83 = 9.038,78, each lot's supervision at its own class's rate.
        Assert.Contains("Onorario Totale per DIREZIONE LAVORI €      9.038,78", Rtf)
        ' The accounting amounts are each lot's own, 200.000,00 + 100.000,00 = 300.000,00.
        Assert.Contains("TOTALI             300.000,00       3.075,53", Rtf)
    End Sub
End Class
