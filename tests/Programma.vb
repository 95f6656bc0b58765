Imports LORLANO

''' <summary>
''' Runs the parcel jobs as the program joins them, on the main window the program itself uses
''' (never shown: its Load runs the whole start): PARCELLE > type > INPUT DATI > Nuova / Apri and
''' CALCOLO are clicked where the menu lets the user, and the items the demonstration version
''' disables run the handler behind them. File dialogs and windows are answered through Finestre;
''' the fee note goes to the word processor stand-in, stubs/wordprocessor.sh.
''' </summary>
Public Module Programma
    Private Const Privato As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase
    Private ReadOnly Salvati As New Dictionary(Of Reflection.FieldInfo, Object)
    Private CartellaCorrente, Registro As String
    ''' <summary>The program folder of the test, as the start finds it; ends in "/".</summary>
    Public Cartella As String

    ''' <summary>
    ''' A program folder as the start leaves it: the parcels' folders, the data files that ship,
    ''' UTENTE.PER and the standard criteria; the word processor is the stand-in.
    ''' </summary>
    Public Sub Prepara()
        For Each Campo In GetType(PiaModuloRutine).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            Salvati(Campo) = Campo.GetValue(Nothing)
        Next
        CartellaCorrente = Directory.GetCurrentDirectory()
        Cartella = Path.Combine(Path.GetTempPath(), "PIA_" & Guid.NewGuid().ToString("N")) & "/"
        For Each Tipo In "373 412 AGP COA COS ESL GEO INC PDL PES PLU PPE RIM RPA SIC SUP VIA INF URB".Split(" "c)
            Directory.CreateDirectory(Cartella & "parcelle/" & Tipo)
        Next
        For Each Dati In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.PIA")
            File.Copy(Dati, Cartella & Path.GetFileName(Dati))
        Next
        File.WriteAllText(Cartella & "UTENTE.PER", """ENTE""" & vbCrLf & String.Concat(Enumerable.Repeat("""""" & vbCrLf, 10)) & """CATANZARO"","""","""",""Ingegnere""" & vbCrLf)
        gsCartellaPia = Cartella : gsCartellaParcelle = Cartella & "parcelle\"
        gcaTipoDiPercentuale = "CALCOLATA" : gcaResidenzaCollaudatore = "ENTRO100KM" : gcaPercentualeAssegnata = 0 : gccNDecimaliPercentuali = 0 : gcaNDecimali = 0
        gccIncaricoParzialeConCA = "SI" : gccSorveglianzaConCA = "SI" : gccProveGEOConCA = True : gcsParereOrdine = "NO" : gcsTassaParerePF = 12 : gcsTassaParerePP = 0.78
        gcsPresidenteOrdine = "" : gcsAggiunte = "NO" : gcsINARCASSA = "NO" : gcsINPS = "NO" : gcsIVA = "NO" : gcsTassaOrdine = "NO" : gcsPercentualeINARCASSA = 2
        gcsPercentualeINPS = 4 : gcsPercentualeIVA = 20 : gcpPerizie = "A"c : gcaImportoCalcoloCA = 0 : gacRidTabC = 0 : gcsPrestazioniParziali = False
        gacAdeguamentoSuOnorarioTotale = True : g_cont_MaggsuTutto = False : g_cont_ImportoCongiunto = True : gcc143_Rilievo_su_esistente = True : gcc143_Piano_manutenzione = True
        gbMultiPrestazione = False
        Dim Radice As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(Radice, "stubs", "wordprocessor.sh"))
            Radice = Path.GetDirectoryName(Radice.TrimEnd("/"c))
        Loop
        gsEDITOR = Path.Combine(Radice, "stubs", "wordprocessor.sh")
        Registro = Cartella & "wordprocessor.log"
        Environment.SetEnvironmentVariable("PIA_STUB_LOG", Registro)
        Finestre.Azzera()
    End Sub

    ''' <summary>Puts back the globals and the current folder, and removes the program folder.</summary>
    Public Sub Ripristina()
        For Each Voce In Salvati
            Voce.Key.SetValue(Nothing, Voce.Value)
        Next
        Directory.SetCurrentDirectory(CartellaCorrente)
        Environment.SetEnvironmentVariable("PIA_STUB_LOG", Nothing)
        Directory.Delete(Cartella, True)
        If Finestre.Errore IsNot Nothing Then Throw New Exception("una finestra attesa non ha eseguito la sua azione", Finestre.Errore)
    End Sub

    ''' <summary>Answers the header window: a new parcel gets its client; Letti gets the first line shown.</summary>
    Public Sub Intestazione(Optional ByVal Letti As List(Of String) = Nothing)
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      If Letti IsNot Nothing Then Letti.Add(f.txtIntestazione1.Lines(0))
                                                      If gNuovaParcella Then f.txtIntestazione1.Text = "Comune di Prova"
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
    End Sub

    ''' <summary>
    ''' Gives a tariff data file (CFINF.PIA, CFGEO.PIA) a second period, "2001", whose table (a
    ''' count line and three rows) repeats the first period's.
    ''' </summary>
    Public Sub SecondoPeriodo(ByVal FileDati As String)
        Dim Righe As List(Of String) = File.ReadAllLines(Cartella & FileDati).ToList()
        Righe(1) = """2001 dal 01/01/2001"",""periodo di esempio"""
        Righe.AddRange(Righe.Skip(5).Take(4).ToList())
        File.WriteAllLines(Cartella & FileDati, Righe)
    End Sub

    ''' <summary>The saved parcel of the type that Nuova writes.</summary>
    Public Function Salvata(ByVal Tipo As String) As String
        Return Cartella & "parcelle/" & Tipo & "/PROVA." & Tipo
    End Function

    ''' <summary>
    ''' INPUT DATI > Nuova: Risposte queues the answers to the type's windows, then the
    ''' complementary data are confirmed (after Complementari, if given) and the parcel saved as
    ''' Salvata(Tipo); with Salva False the entry is expected to stop before them.
    ''' </summary>
    Public Function Nuova(ByVal Tipo As String, ByVal Risposte As Action, Optional ByVal Salva As Boolean = True, Optional ByVal Complementari As Action(Of PIA_5_C_UlterioriDati) = Nothing) As String
        Risposte()
        If Salva Then
            Finestre.Prevedi(Of PIA_5_C_UlterioriDati)(Sub(f)
                                                          If Complementari IsNot Nothing Then Complementari(f)
                                                          f.cmdOK.PerformClick()
                                                      End Sub)
            Finestre.PrevediFile(Salvata(Tipo))
        End If
        Menu(Tipo, "id_n")
        Return Salvata(Tipo)
    End Function

    ''' <summary>INPUT DATI > Apri on the file; the complementary data window is left with ABBANDONA.</summary>
    Public Sub Apri(ByVal Tipo As String, ByVal Dati As String, ByVal Risposte As Action, Optional ByVal Completa As Boolean = True)
        Finestre.PrevediFile(Dati)
        Risposte()
        If Completa Then Finestre.Prevedi(Of PIA_5_C_UlterioriDati)(Sub(f) f.cmdAbbandona.PerformClick())
        Menu(Tipo, "id_a")
    End Sub

    ''' <summary>
    ''' CALCOLO on the file, the criteria confirmed as they stand: returns the text of PARCELLA.RTF
    ''' once the word processor has it; with Eseguito False the calculation is expected to fail,
    ''' and nothing reaches the word processor.
    ''' </summary>
    Public Function Calcola(ByVal Tipo As String, ByVal Dati As String, Optional ByVal Eseguito As Boolean = True) As String
        Dim Rtf As String = gsCartellaParcelle & Tipo & "\PARCELLA.RTF"
        File.Delete(Registro)
        Finestre.PrevediFile(Dati)
        Finestre.Prevedi(Of PIA_3_5_CriteriCalcolo)(Sub(f) f.Procedi.PerformClick())
        Menu(Tipo, "vs")
        Assert.True(Finestre.TutteEseguite, "finestre attese")
        For Attesa As Integer = 1 To 100
            ' The stand-in creates its log before it writes the line.
            If Not Eseguito OrElse (File.Exists(Registro) AndAlso New FileInfo(Registro).Length > 0) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.Equal(String.Join("|", If(Eseguito, {Rtf}, {})), String.Join("|", If(File.Exists(Registro), File.ReadAllLines(Registro), {})))
        Return File.ReadAllText(Rtf.Replace("\", "/"))
    End Function

    ''' <summary>The amount in euro at the end of the line of the fee note that holds Voce.</summary>
    Public Function Importo(ByVal Testo As String, ByVal Voce As String) As Double
        Return CDbl(Text.RegularExpressions.Regex.Match(Testo, Text.RegularExpressions.Regex.Escape(Voce) & "[^€\n]*€ +([\d.,]+)").Groups(1).Value)
    End Function

    ''' <summary>Clicks PARCELLE > Tipo > Voce where the menu lets the user, else runs the item's handler.</summary>
    Private Sub Menu(ByVal Tipo As String, ByVal Voce As String)
        Dim Principale As PIA_0_MAIN = LORLANO.My.MyProject.Forms.PIA_0_MAIN
        ' Coming back to the window: Activated enables Apri and CALCOLO where saved parcels exist.
        GetType(Form).GetMethod("OnActivated", Privato).Invoke(Principale, {EventArgs.Empty})
        Dim Elemento = CType(GetType(PIA_0_MAIN).GetProperty("Menu5_" & Tipo & Voce, Privato).GetValue(Principale), ToolStripItem)
        Dim Raggiungibile As Boolean = True, Padre As ToolStripItem = Elemento
        Do While Padre IsNot Nothing
            Raggiungibile = Raggiungibile And Padre.Enabled
            Padre = Padre.OwnerItem
        Loop
        If Raggiungibile Then
            Elemento.PerformClick()
        Else
            Dim Eventi = CType(GetType(ComponentModel.Component).GetProperty("Events", Privato).GetValue(Elemento), ComponentModel.EventHandlerList)
            CType(Eventi(GetType(ToolStripItem).GetField("ClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)), EventHandler)(Elemento, EventArgs.Empty)
        End If
    End Sub
End Module
