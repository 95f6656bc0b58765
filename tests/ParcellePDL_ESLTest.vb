Imports LORLANO

''' <summary>
''' Esecuzione opere L.143/49 (PDL) and D.M. 4-4-2001 (ESL): a new parcel entered through the forms,
''' saved, opened again and calculated into PARCELLA.RTF, in a temporary program folder.
''' </summary>
<Collection("Programma")>
Public Class ParcellePDL_ESLTest
    Implements IDisposable

    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "pia" & Guid.NewGuid().ToString("N")) & "/"
    Private ReadOnly Totali(1) As Double
    Private ReadOnly Prima() As Object = {gsCartellaPia, gsCartellaParcelle, gsParcella, gNuovaParcella, gsFileDatiParcella, gcpPerizie}

    Public Sub New()
        Directory.CreateDirectory(Cartella & "parcelle/PDL")
        Directory.CreateDirectory(Cartella & "parcelle/ESL")
        gsCartellaPia = Cartella
        gsCartellaParcelle = Cartella & "parcelle\"
        ' UTENTE.PER as PIA_3_3_DatiUtente writes it, and the criteria the start sets without CRITERI.PER.
        File.WriteAllLines(Cartella & "UTENTE.PER", {"""Professionista""", """Ing. Mario Rossi""", """""", """""", """Roma""", """""", """""", """""", """""", """A1""", """""", """RM""", """""", """""", """Ingegnere"""})
        gcaTipoDiPercentuale = "NUOVA TARIFFA" : gcaResidenzaCollaudatore = "ENTRO100KM" : gcaPercentualeAssegnata = 0
        gccNDecimaliPercentuali = 0 : gcaNDecimali = 0 : gccIncaricoParzialeConCA = "SI" : gccSorveglianzaConCA = "SI"
        gcsParereOrdine = "NO" : gcsPresidenteOrdine = "" : gcsAggiunte = "NO" : gcsINARCASSA = "NO" : gcsINPS = "NO"
        gcsIVA = "NO" : gcsTassaOrdine = "NO" : gcpPerizie = "A"c : gcaImportoCalcoloCA = 0 : gacRidTabC = 0
        gcsPrestazioniParziali = False : gacAdeguamentoSuOnorarioTotale = True : gbMultiPrestazione = False
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gsCartellaPia = Prima(0) : gsCartellaParcelle = Prima(1) : gsParcella = Prima(2)
        gNuovaParcella = Prima(3) : gsFileDatiParcella = Prima(4) : gcpPerizie = Prima(5)
        Directory.Delete(Cartella, True)
    End Sub

    ''' <summary>Saves $tempPIA as PIA_5_C_UlterioriDati does: complementary data appended, file copied.</summary>
    Private Function Salva() As String
        Dim F As Integer = FreeFile()
        FileOpen(F, gsCartellaPia & "$tempPIA", OpenMode.Append)
        WriteLine(F, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(F)
        Dim Nome As String = gsCartellaParcelle & gsParcella & "\DATI PARCELLA." & gsParcella
        File.Copy(gsCartellaPia & "$tempPIA", Nome, True)
        File.Delete(gsCartellaPia & "$tempPIA")
        Return Nome
    End Function

    ''' <summary>
    ''' Runs the fee routine on the saved file into PARCELLA.RTF as LanciaCalcoloParcella does. The VB
    ''' runtime keeps file numbers per assembly, so the file opened here is lent to the program's
    ''' table under the same number, giFileOutput.
    ''' </summary>
    Private Function Calcola(ByVal Onorario As Action(Of Double(), Boolean())) As String
        Dim Rtf As String = gsCartellaParcelle & gsParcella & "\PARCELLA.RTF"
        giFileOutput = FreeFile()
        FileOpen(giFileOutput, Rtf, OpenMode.Output)
        Dim Programma As ArrayList = Canali(GetType(PiaModuloRutine).Assembly)
        Programma(giFileOutput) = Canali(GetType(ParcellePDL_ESLTest).Assembly)(giFileOutput)
        Dim Eseguito() As Boolean = {True}
        Try
            Onorario(Totali, Eseguito)
        Finally
            Programma(giFileOutput) = Nothing
            FileClose(giFileOutput)
        End Try
        Assert.True(Eseguito(0), String.Join("|", Finestre.Messaggi))
        Return File.ReadAllText(Rtf)
    End Function

    Private Shared Function Canali(ByVal Assemblea As Reflection.Assembly) As ArrayList
        Dim Progetto = GetType(CompilerServices.ProjectData).GetMethod("GetProjectData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        Dim Dati = Progetto.GetType().GetMethod("GetAssemblyData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Progetto, {Assemblea})
        Return CType(Dati.GetType().GetField("m_Files").GetValue(Dati), ArrayList)
    End Function

    ''' <summary>
    ''' Runs Passi on the window once a modal window it opened has closed. Under Mono the window stays
    ''' disabled after that, so it is enabled again as Windows would. Posted, so a modal window that
    ''' Passi opens is driven by the next action.
    ''' </summary>
    Private Shared Sub Quando(ByVal f As Form, ByVal Passi As Action)
        f.BeginInvoke(New MethodInvoker(Sub()
                                            If Application.OpenForms(Application.OpenForms.Count - 1) IsNot f Then
                                                Quando(f, Passi)
                                            Else
                                                f.Enabled = True
                                                Passi()
                                            End If
                                        End Sub))
    End Sub

    Private Shared Sub Intestazione(ByVal Committente As String, ByVal Letto As List(Of String))
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      Letto.Add(f.txtIntestazione1.Text.Trim())
                                                      f.txtIntestazione1.Text = Committente
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
    End Sub

    Private Shared Sub Certificato(ByVal Si As Boolean, ByVal Letto As List(Of String))
        Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Sub(f)
                                                     Letto.Add(CStr(f.Opzione2.Checked))
                                                     If Si Then f.Opzione2.Checked = True Else f.Opzione1.Checked = True
                                                     f.cmdOK.PerformClick()
                                                 End Sub)
    End Sub

    <Fact>
    Public Sub PDL_NuovaSalvataRiapertaECalcolata()
        gsParcella = "PDL" : gNuovaParcella = True
        Dim Letto As New List(Of String), FileTemporaneo As String = "", Interrotto As Boolean
        Intestazione("Comune di Prova", Letto)
        ' Lot 1: class I/c, tariff 1987, design and direct works with the services the form proposes.
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f) Quando(f, Sub()
                                                                              f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                              f.N1.Valore = 200000
                                                                              f.N4.Valore = 180000
                                                                              f.PrestazioniLP.PerformClick()
                                                                          End Sub))
        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f) Quando(f, AddressOf f.PrestazioniLD.PerformClick))
        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
        ' Lot 2 starts from class I/c and tariff 1987, so its boxes are off until the class changes.
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f) Quando(f, Sub()
                                                                              f.SUCCESSIVO.PerformClick()
                                                                              Letto.Add(f.lblLOTTO.Text & " " & f.N1.Enabled)
                                                                              f.ClasseCategoria1.ClasseCategoria = "3/a"
                                                                              f.N1.Valore = 50000
                                                                              f.PrestazioniLP.PerformClick()
                                                                          End Sub))
        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Sub(f) f.cmdOK.PerformClick())
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f) Quando(f, Sub()
                                                                              f.RevisionePrezzi.Checked = True
                                                                              f.SUCCESSIVO.PerformClick()
                                                                              f.cmdPROCEDI.PerformClick()
                                                                          End Sub))
        Certificato(True, Letto)
        PDL_DATI(FileTemporaneo, Interrotto)
        Assert.False(Interrotto, String.Join("|", Finestre.Messaggi))
        Assert.Equal(gsCartellaPia & "$tempPIA", FileTemporaneo)
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("LOTTO n° 2 False", Letto(1))

        gsFileDatiParcella = Salva()
        gNuovaParcella = False
        Letto.Clear()
        Intestazione("Comune di Prova", Letto)
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                               Letto.Add(f.NumeroLotti & " " & f(1).Classe & " " & f(1).Tariffa & " " & f(1).N1 & " " & f(1).N4 & " " & f(1).S1 & " " & f(2).Classe & " " & f(2).N1 & " " & f.RevisionePrezzi.Checked)
                                               f.cmdPROCEDI.PerformClick()
                                           End Sub)
        Certificato(True, Letto)
        PDL_DATI(FileTemporaneo, Interrotto)
        Assert.False(Interrotto)
        Assert.Equal({"Comune di Prova", "2 1/c 5 200000 180000 1111110000 3/a 50000 True", "True"}, Letto.ToArray())

        ' Deleting lot 1 shows lot 2 in its place; abandoning the form interrupts the data entry.
        Letto.Clear()
        Intestazione("Comune di Prova", Letto)
        Finestre.Prevedi(Of PIA_5_P_PDL_1)(Sub(f)
                                               f.ELIMINA.PerformClick()
                                               Letto.Add(f.NumeroLotti & " " & f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore)
                                               f.cmdABBANDONA.PerformClick()
                                           End Sub)
        PDL_DATI(FileTemporaneo, Interrotto)
        Assert.True(Interrotto)
        Assert.Equal("1 LOTTO n° 1 3/a 50000", Letto(1))

        Dim Rtf As String = Calcola(Sub(t, e) PDL_ONORARIO(t(0), t(1), e(0)))
        ' Class I/c, 1987: 0,65 (phases a-f) x 7,34207848% x 200.000,00 = 9.544,70; the certificate is
        ' 0,18042567% of the direct works, 180.000,00 = 324,76.
        Assert.Contains("0,65 x 7,34207848% x 200.000,00 =               €      9.544,70", Rtf)
        Assert.Contains("0,18042567% x 180.000,00 =                            €        324,76", Rtf)
    End Sub

    <Fact>
    Public Sub ESL_NuovaSalvataRiapertaECalcolata()
        gsParcella = "ESL" : gNuovaParcella = True
        Dim Letto As New List(Of String), FileTemporaneo As String = "", Interrotto As Boolean
        Dim Servizi As Action(Of PIA_5_C_Prestazioni) = Sub(f)
                                                            f.Prestazione_ESL_a.Checked = True
                                                            f.Prestazione_ESL_c.Checked = True
                                                            f.cmdOK.PerformClick()
                                                        End Sub
        Intestazione("Comune di Prova", Letto)
        ' Integral and coordinated design: the ideation data come next.
        Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f)
                                               f.Opzione2.Checked = True
                                               f.cmdOK.PerformClick()
                                           End Sub)
        Finestre.Prevedi(Of PIA_5_P_ESL_3)(Sub(f) Quando(f, Sub()
                                                                f.N1.Valore = 300000
                                                                f.PrestazioniLP.PerformClick()
                                                            End Sub))
        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Servizi)
        Finestre.Prevedi(Of PIA_5_P_ESL_3)(Sub(f) Quando(f, AddressOf f.cmdPROCEDI.PerformClick))
        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f) Quando(f, Sub()
                                                                f.ClasseCategoria1.ClasseCategoria = "1/c"
                                                                f.N1.Valore = 300000
                                                                f.PrestazioniLP.PerformClick()
                                                            End Sub))
        Finestre.Prevedi(Of PIA_5_C_Prestazioni)(Servizi)
        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f) Quando(f, Sub()
                                                                f.SUCCESSIVO.PerformClick()
                                                                Letto.Add(f.lblLOTTO.Text & " " & f.N1.Enabled)
                                                                f.cmdPROCEDI.PerformClick()
                                                            End Sub))
        Certificato(False, Letto)
        ESL_DATI(FileTemporaneo, Interrotto)
        Assert.False(Interrotto, String.Join("|", Finestre.Messaggi))
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("LOTTO n° 2 False", Letto(1))

        gsFileDatiParcella = Salva()
        gNuovaParcella = False
        Letto.Clear()
        Intestazione("Comune di Prova", Letto)
        Finestre.Prevedi(Of PIA_5_P_ESL_2)(Sub(f)
                                               Letto.Add(CStr(f.Opzione2.Checked))
                                               f.cmdOK.PerformClick()
                                           End Sub)
        Finestre.Prevedi(Of PIA_5_P_ESL_3)(Sub(f)
                                               Letto.Add(f.ImportoOpere & " " & f.AliquoteBase)
                                               f.cmdPROCEDI.PerformClick()
                                           End Sub)
        Finestre.Prevedi(Of PIA_5_P_ESL_1)(Sub(f)
                                               Letto.Add(f.NumeroLotti & " " & f(1).Classe & " " & f(1).N1 & " " & f(1).S1)
                                               f.cmdPROCEDI.PerformClick()
                                           End Sub)
        Certificato(False, Letto)
        ESL_DATI(FileTemporaneo, Interrotto)
        Assert.False(Interrotto)
        Assert.Equal({"Comune di Prova", "True", "300000 a+c", "1 1/c 300000 a+c", "False"}, Letto.ToArray())

        Dim Rtf As String = Calcola(Sub(t, e) ESL_ONORARIO(t(0), t(1), e(0)))
        ' Class I/c: 0,09 (a) x 9,25782497% x 300.000,00 = 2.499,61 and 0,23 (c) x ... = 6.387,89; the
        ' ideation phase on 300.000,00 of class 1/a gives 1.752,99 + 4.479,86.
        Assert.Contains("0,09 x 9,25782497% x 300.000,00 =              €      2.499,61", Rtf)
        Assert.Contains("Onorario Totale per PROGETTAZIONE €      8.887,50", Rtf)
        Assert.Equal(1752.99 + 4479.86 + 2499.61 + 6387.89, Totali(0), 2)
    End Sub
End Class
