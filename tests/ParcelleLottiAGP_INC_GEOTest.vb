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
End Class
