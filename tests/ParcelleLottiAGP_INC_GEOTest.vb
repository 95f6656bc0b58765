Imports LORLANO

''' <summary>
''' Parcelle a lotti AGP, INC e GEO: input dei dati tramite le form (XXX_DATI), salvataggio come lo
''' fa PIA_5_C_UlterioriDati, riapertura del file salvato e calcolo con XXX_ONORARIO; regole di
''' scorrimento ed eliminazione dei lotti.
''' </summary>
<Collection("Programma")>
Public Class ParcelleLottiAGP_INC_GEOTest
    Implements IDisposable

    Private ReadOnly Salvati As New Dictionary(Of Reflection.FieldInfo, Object)
    Private ReadOnly Cartella As String

    Public Sub New()
        ' Le variabili globali del programma si ripristinano alla fine di ogni prova.
        For Each Campo In GetType(PiaModuloRutine).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            Salvati(Campo) = Campo.GetValue(Nothing)
        Next
        Cartella = Path.Combine(Path.GetTempPath(), "PIA_lotti_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        ' Come all'avvio del programma: cartelle, UTENTE.PER predefinito e criteri predefiniti,
        ' con i compensi accessori alla percentuale assegnata del 10%.
        gsCartellaPia = Cartella & "\"
        gsCartellaParcelle = gsCartellaPia & "parcelle\"
        File.WriteAllText(Path.Combine(Cartella, "UTENTE.PER"), """ENTE""" & vbCrLf & String.Concat(Enumerable.Repeat("""""" & vbCrLf, 10)) & """CATANZARO"","""","""",""Ingegnere""" & vbCrLf)
        For Each Nome In {"CFINC.PIA", "CFGEO.PIA"}
            If File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Nome)) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Nome), Path.Combine(Cartella, Nome))
        Next
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10 : gcaImportoCalcoloCA = 0
        gccNDecimaliPercentuali = 0 : gccIncaricoParzialeConCA = "SI" : gccProveGEOConCA = True
        gcsAggiunte = "NO" : gcsINARCASSA = "NO" : gcsINPS = "NO" : gcsIVA = "NO" : gcsTassaOrdine = "NO" : gcsParereOrdine = "NO"
        gcpPerizie = "A"c : gcsPrestazioniParziali = False : gbMultiPrestazione = False
        gNuovaParcella = True
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Voce In Salvati
            Voce.Key.SetValue(Nothing, Voce.Value)
        Next
        Directory.Delete(Cartella, True)
    End Sub

    ''' <summary>Accetta l'intestazione, scrivendo il committente se dato.</summary>
    Private Sub PreviediIntestazione(Optional ByVal Committente As String = Nothing)
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      If Committente IsNot Nothing Then f.txtIntestazione1.Text = Committente
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
    End Sub

    ''' <summary>
    ''' Come PIA_5_C_UlterioriDati: accoda i dati complementari al file temporaneo e lo salva come
    ''' parcelle\TIPO\DATI PARCELLA.TIPO, che diventa il file della parcella.
    ''' </summary>
    Private Sub Salva(ByVal FileTemporaneo As String)
        Dim lFile As Integer = FreeFile()
        FileOpen(lFile, FileTemporaneo, OpenMode.Append)
        WriteLine(lFile, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(lFile)
        gsFileDatiParcella = gsCartellaParcelle & gsParcella & "\" & "DATI PARCELLA." & gsParcella
        Directory.CreateDirectory(gsCartellaParcelle & gsParcella)
        File.Copy(FileTemporaneo, gsFileDatiParcella, True)
        File.Delete(FileTemporaneo)
        gNuovaParcella = False
    End Sub

    ''' <summary>
    ''' Come LanciaCalcoloParcella, col calcolo del tipo sul file salvato. Un numero di file vale
    ''' solo nell'assembly che apre il file, e PARCELLA.RTF lo apre LanciaCalcoloParcella
    ''' (PIA_0_MAIN.5, fuori dalla build): qui il file di uscita lo apre ScriveDatiIntestazione,
    ''' che lascia aperto parcelle\TIPO\$tempPIA, e lo chiude LeggeDatiComplementari, che su un
    ''' file in scrittura fallisce e lo chiude con un messaggio. Rende il testo scritto.
    ''' </summary>
    Private Delegate Sub CalcoloOnorario(ByRef Onorario As Double, ByRef Compensi As Double, ByRef Eseguito As Boolean)
    Private Function Calcola(ByVal Calcolo As CalcoloOnorario, ByRef Onorario As Double, ByRef Compensi As Double) As String
        Dim Eseguito As Boolean = True, CartellaPia As String = gsCartellaPia
        gsCartellaPia = gsCartellaParcelle & gsParcella & "\"
        Assert.True(ScriveDatiIntestazione(giFileOutput, "", {""}, {""}, {""}, {""}))
        gsCartellaPia = CartellaPia
        Calcolo(Onorario, Compensi, Eseguito)
        Dim Messaggi As Integer = Finestre.Messaggi.Count
        Assert.False(LeggeDatiComplementari(giFileOutput))
        Finestre.Messaggi.RemoveAt(Messaggi)
        Assert.True(Eseguito, "calcolo " & String.Join("|", Finestre.Messaggi))
        Return File.ReadAllText(gsCartellaParcelle & gsParcella & "\$tempPIA")
    End Function

    <Fact>
    Public Sub AGP_DueLotti_SalvatiRiapertiECalcolati()
        gsParcella = "AGP"
        PreviediIntestazione("Comune di Prova")
        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(f)
                                             f.ClasseCategoria1.ClasseCategoria = "1/c"
                                             f.N1.Valore = 103291.38
                                             f.N2.Valore = 20000
                                             f.SUCCESSIVO.PerformClick()
                                             f.ClasseCategoria1.ClasseCategoria = "2/a"
                                             f.N1.Valore = 51645.69
                                             f.SUCCESSIVO.PerformClick()
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        Dim Temporaneo As String = "", Interrotto As Boolean
        AGP_DATi(Temporaneo, Interrotto)
        Assert.Empty(Finestre.Messaggi)
        Assert.False(Interrotto)
        Assert.True(Finestre.TutteEseguite, "finestre")
        Assert.Equal(gsCartellaPia & "$tempPIA", Temporaneo)
        Salva(Temporaneo)

        ' Riaperta, la parcella mostra gli stessi lotti e valori.
        Dim Letti As New List(Of String)
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      Letti.Add(f.txtIntestazione1.Text.Trim())
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(f)
                                             Letti.Add(f.NumeroLotti & " " & f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore & " " & f.N2.Valore & " " & f.PeriodoTariffario)
                                             f.SUCCESSIVO.PerformClick()
                                             Letti.Add(f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.N1.Valore & " " & f.N2.Valore)
                                             f.cmdABBANDONA.PerformClick()
                                         End Sub)
        AGP_DATi(Temporaneo, Interrotto)
        Assert.True(Interrotto)
        Assert.Equal({"Comune di Prova", "2 LOTTO n° 1 1/c 103291,38 20000 5", "LOTTO n° 2 2/a 51645,69 0"}, Letti)

        ' Tabella A, tariffa 1987 (moltiplicatore 1,9044): 1/c a 103291,38 vale 5,2325%, 2/a a
        ' 51645,69 vale 4,025%; aliquota 0,1 per entrambe; 0,2 per le variazioni percentuali (N1),
        ' 0,4 per le nuove analisi (N2).
        Dim Onorario, Compensi As Double
        Dim Testo As String = Calcola(AddressOf AGP_ONORARIO, Onorario, Compensi)
        Dim Atteso As Double = 0.4 * 0.1 * 5.2325 * 1.9044 / 100 * 20000 + 0.2 * 0.1 * 5.2325 * 1.9044 / 100 * 103291.38 + 0.2 * 0.1 * 4.025 * 1.9044 / 100 * 51645.69
        Assert.InRange(Onorario, Atteso - 0.03, Atteso + 0.03)
        Assert.InRange(Compensi, Onorario / 10 - 0.01, Onorario / 10 + 0.01)
        Assert.Contains("PARCELLA DELLE COMPETENZE PROFESSIONALI", Testo)
    End Sub

    <Fact>
    Public Sub INC_TipologiaEDueLotti_SalvatiERiaperti()
        gsParcella = "INC"
        PreviediIntestazione()
        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f)
                                                   Assert.False(f.Opzione4.Enabled)
                                                   f.Opzione2.Checked = True
                                                   f.cmdOK.PerformClick()
                                               End Sub)
        Finestre.Prevedi(Of PIA_5_P_INC)(Sub(f)
                                             f.ClasseCategoria1.ClasseCategoria = "3/b"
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
        Dim Temporaneo As String = "", Interrotto As Boolean
        INC_DATI(Temporaneo, Interrotto)
        Assert.Empty(Finestre.Messaggi)
        Assert.False(Interrotto)
        Salva(Temporaneo)

        ' Riaperti, i lotti tornano ordinati per classe e la tipologia è quella scelta.
        Dim Letti As New List(Of String)
        PreviediIntestazione()
        Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f)
                                                   Letti.Add(f.Tipo)
                                                   f.cmdOK.PerformClick()
                                               End Sub)
        Finestre.Prevedi(Of PIA_5_P_INC)(Sub(f)
                                             For Lotto As Integer = 1 To 2
                                                 Letti.Add(f.lblLOTTO.Text & " " & f.ClasseCategoria1.ClasseCategoria & " " & f.cboTariffa.Text.Substring(0, 1) & " " & f.N1.Valore & " " & f.N4.Valore)
                                                 f.SUCCESSIVO.PerformClick()
                                             Next
                                             f.cmdABBANDONA.PerformClick()
                                         End Sub)
        INC_DATI(Temporaneo, Interrotto)
        Assert.True(Interrotto)
        Assert.True(Finestre.TutteEseguite, "finestre")
        Assert.Equal({"CONSUNTIVA", "LOTTO n° 1 1/a 5 100000 120000", "LOTTO n° 2 3/b 4 0 50000"}, Letti)
    End Sub

    ''' <summary>Una form AGP con i lotti dati: classi 1/a, 2/a ..., importi 1000, 2000 ...</summary>
    Private Function FormAGP(ByVal Lotti As Integer) As PIA_5_P_AGP
        Dim f As New PIA_5_P_AGP With {.NumeroLotti = Lotti}
        For Lotto As Integer = 1 To Lotti
            f(Lotto) = New DatiLotto(CStr((Lotto - 1) Mod 9 + 1) & "/a", "5", Lotto * 1000)
        Next
        Return f
    End Function

    <Fact>
    Public Sub Lotti_OltreIlVentesimoAvvertenza3()
        Dim f As PIA_5_P_AGP = FormAGP(20), Visto As String = ""
        Finestre.Prevedi(Of PIA_5_P_AGP)(Sub(x)
                                             For Volta As Integer = 1 To 20
                                                 x.SUCCESSIVO.PerformClick()
                                             Next
                                             Visto = x.lblLOTTO.Text & " " & x.NumeroLotti
                                             x.cmdPROCEDI.PerformClick()
                                         End Sub)
        f.ShowDialog()
        f.Dispose()
        Assert.Equal("LOTTO n° 20 20", Visto)
        Assert.Single(Finestre.Messaggi)
        Assert.Contains("NON È POSSIBILE INTRODURRE ULTERIORI LOTTI", Finestre.Messaggi(0))
    End Sub

    <Fact>
    Public Sub Lotti_EliminaScalaISuccessiviERifiutaIlLottoNuovo()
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
        f.ShowDialog()
        f.Dispose()
        Assert.Equal({"LOTTO n° 2 2 3000", "LOTTO n° 3 2 0", "LOTTO n° 1 1 1000", "LOTTO n° 1 0 0"}, Visti)
        ' Il lotto nuovo rifiutato, poi PROCEDI senza lotti.
        Assert.Equal(2, Finestre.Messaggi.Count)
        Assert.Contains("NON È POSSIBILE PROCEDERE", Finestre.Messaggi(1))
    End Sub
End Class
