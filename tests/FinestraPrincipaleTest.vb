Imports LORLANO

''' <summary>
''' The jobs of the main window that are not parcel types, each through its own menu item (or, for
''' a menu disabled in the designer, the handler it calls) on a PIA_0_MAIN, in a program folder of
''' its own. The word processor and the text editor are the stand-ins of stubs/, recording the
''' files they are handed in a log of this test.
''' </summary>
<Collection("Programma")>
Public Class FinestraPrincipaleTest
    Implements IDisposable

    ' The program's globals (the start sets them all), given back as they were.
    Private ReadOnly Globali As Dictionary(Of Reflection.FieldInfo, Object) = GetType(PiaModuloRutine).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static).
        Where(Function(c) Not c.IsLiteral AndAlso Not c.IsInitOnly).ToDictionary(Function(c) c, Function(c) c.GetValue(Nothing))
    Private ReadOnly CorrentePrima As String = Directory.GetCurrentDirectory()
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "PiaPrincipale" & Guid.NewGuid().ToString("N")) & "\"
    Private ReadOnly Registro As String = Cartella.Replace("\", "/") & "aperti.log"
    Private ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")) & "/"
    Private ReadOnly Principale As New PIA_0_MAIN

    Public Sub New()
        Directory.CreateDirectory(Cartella)
        For Each f In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.PIA")
            File.Copy(f, Cartella & Path.GetFileName(f))
        Next
        ' As the start sets them, with INTERFACCIA.PER pointing at the stand-ins.
        gsCartellaPia = Cartella : gsCartellaParcelle = Cartella & "parcelle\"
        gsEDITOR = Stubs & "wordprocessor.sh" : gsEDITORASCII = Stubs & "editor.sh"
        File.WriteAllText(Cartella & "INTERFACCIA.PER", """" & gsEDITOR & """,""" & gsEDITORASCII & """" & vbCrLf)
        Environment.SetEnvironmentVariable("PIA_STUB_LOG", Registro)
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Principale.Dispose()
        Directory.SetCurrentDirectory(CorrentePrima)
        Environment.SetEnvironmentVariable("PIA_STUB_LOG", Nothing)
        For Each Globale In Globali
            Globale.Key.SetValue(Nothing, Globale.Value)
        Next
        Directory.Delete(Cartella, True)
    End Sub

    Private Shared Function Box(ByVal f As Form, ByVal Nome As String) As Object
        Return f.Controls.Find(Nome, True)(0)
    End Function

    ''' <summary>The files handed to the stand-ins, waiting a little for one started without waiting.</summary>
    Private Function Aperti(ByVal Quanti As Integer) As String()
        Dim Righe As String() = {}
        For i = 1 To 50
            If File.Exists(Registro) Then Righe = File.ReadAllLines(Registro)
            If Righe.Length >= Quanti Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return Righe.Select(Function(r) r.Replace("\", "/")).ToArray()
    End Function

    ''' <summary>Runs the handler of a menu item disabled in the designer, as its Click would.</summary>
    Private Sub Gestore(ByVal Nome As String)
        GetType(PIA_0_MAIN).GetMethod(Nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Principale, {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub File_PromemoriaGenerico_AlWordProcessor()
        Principale.Menu1_1.PerformClick()
        Assert.Equal({Cartella.Replace("\", "/") & "PMNote.PIA"}, Aperti(1))
    End Sub

    <Fact>
    Public Sub File_PercentualiImpianti_AllEditor()
        Principale.Menu1_2.PerformClick()
        Assert.Equal({Cartella.Replace("\", "/") & "PMImpianti.PIA"}, Aperti(1))
    End Sub

    <Fact>
    Public Sub File_Esci_SalutoEdEscPerRestare()
        Dim Saluto As String = Nothing
        Finestre.Prevedi(Of PIA_0_MAIN_Presentazione)(
            Sub(f)
                Saluto = Box(f, "lblSaluto").Text
                GetType(Form).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Escape)})
            End Sub)
        ' With any other key the handler ends the program (End).
        Principale.Menu1_3.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("ARRIVEDERCI", Saluto)
    End Sub

    <Fact>
    Public Sub Configurazione_NoveFileNellEditor()
        For Each Voce In {Principale.Menu2_2_01, Principale.Menu2_2_02, Principale.Menu2_2_03, Principale.Menu2_2_04, Principale.Menu2_2_05,
                          Principale.Menu2_2_06, Principale.Menu2_2_07, Principale.Menu2_2_08, Principale.Menu2_2_09}
            Voce.PerformClick()
        Next
        Assert.Equal({"CFCAC", "CFCOA", "CFCOS", "CFINC", "CFGEO", "CFINF", "CFIND", "CFTUS", "CFATU"}.Select(Function(n) Cartella.Replace("\", "/") & n & ".PIA"), Aperti(9))
    End Sub

    <Fact>
    Public Sub Personalizzazione_Interfacciamento_SalvaINTERFACCIA()
        Finestre.Prevedi(Of PiaRutine_Interfaccia)(
            Sub(f)
                Box(f, "bnfWORD").FileName = Stubs & "editor.sh"
                Box(f, "cmdESCI").PerformClick()
            End Sub)
        Principale.Menu3_2.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal(Stubs & "editor.sh", gsEDITOR)
        Assert.Equal("""" & Stubs & "editor.sh"",""" & Stubs & "editor.sh""", File.ReadAllLines(Cartella & "INTERFACCIA.PER")(0))
    End Sub

    <Fact>
    Public Sub Personalizzazione_DatiUtilizzatore_SalvaUTENTE()
        Finestre.Prevedi(Of PIA_3_3_DatiUtente)(
            Sub(f)
                Box(f, "Opzione1Utilizzatore").Checked = True
                Box(f, "CasellaTesto1").Text = "Anna Verdi"
                Box(f, "CasellaTesto4").Text = "Cosenza"
                Box(f, "optProfessione2").Checked = True
                Box(f, "Button1").PerformClick()
            End Sub)
        Principale.Menu3_3.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Dim Righe = File.ReadAllLines(Cartella & "UTENTE.PER")
        Assert.Equal(15, Righe.Length)
        Assert.Equal({"""Professionista""", """Anna Verdi""", """Cosenza""", """Architetto"""}, {Righe(0), Righe(1), Righe(4), Righe(14)})
    End Sub

    <Fact>
    Public Sub Personalizzazione_Tecnici_AllEditor()
        Principale.Menu3_4.PerformClick()
        Assert.Equal({Cartella.Replace("\", "/") & "TECNICI.PER"}, Aperti(1))
    End Sub

    ''' <summary>
    ''' The start as the program runs it (Load of the main window): the welcome screen, the folders,
    ''' the editors, then CRITERI.PER read back.
    ''' </summary>
    Private Function Avvia() As PIA_0_MAIN
        Directory.SetCurrentDirectory(Cartella)
        Finestre.Prevedi(Of PIA_0_MAIN_Presentazione)(Sub(f) f.Close())
        Dim Avviata As New PIA_0_MAIN
        Avviata.Show()
        Return Avviata
    End Function

    <Fact>
    Public Sub Personalizzazione_Criteri_SalvatiERilettiAllAvvio()
        Using Avviata = Avvia()
            Finestre.Prevedi(Of PIA_3_5_CriteriCalcolo)(
                Sub(f)
                    Box(f, "CasellaInteri1").Valore = 3
                    Box(f, "chkSpese3").Checked = True
                    Box(f, "Procedi").PerformClick()
                End Sub)
            Finestre.Prevedi(Of PIA_3_6_CriteriInput)(
                Sub(f)
                    Box(f, "PeriziaB").Checked = True
                    Box(f, "Opzione_sututto").Checked = True
                    Box(f, "Procedi").PerformClick()
                End Sub)
            Avviata.Menu3_5.PerformClick()
            Avviata.Menu3_6.PerformClick()
        End Using
        gccNDecimaliPercentuali = 0 : gcsIVA = "NO" : gcpPerizie = "A"c : g_cont_MaggsuTutto = False
        Using Avviata = Avvia()
            Assert.True(Finestre.TutteEseguite)
            Assert.Equal(Cartella, gsCartellaPia)
            Assert.Equal({"3", "SI", "B", "True", "CALCOLATA"}, {CStr(gccNDecimaliPercentuali), gcsIVA, CStr(gcpPerizie), CStr(g_cont_MaggsuTutto), gcaTipoDiPercentuale})
        End Using
    End Sub

    <Fact>
    Public Sub Calcoli_Percentuali_CompensiAccessoriDelTipoDigitato()
        Dim Letta As String = Nothing
        Finestre.Prevedi(Of PIA_4_1_Percentuali)(
            Sub(f)
                Box(f, "TabControl1").SelectedIndex = 1
                Box(f, "cdImporto").Valore = 25835756.38
                Box(f, "cmdCALCOLA").PerformClick()
                Letta = Box(f, "Percentuale1").Text
                Box(f, "cmdESCI").PerformClick()
            End Sub)
        Principale.Menu4_1.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        ' D.M. 4-4-2001: from 30% at 25822,85 euro down to 15% at 51645689,91, halfway here.
        Assert.Equal("22,5", Letta)
    End Sub

    <Fact>
    Public Sub Calcoli_Inarsind_PercentualeEOnorario()
        Dim Letti As New List(Of Double)
        Finestre.Prevedi(Of PIA_4_3_Inarsind)(
            Sub(f)
                Box(f, "cdImporto").Valore = 1000000
                Box(f, "SettaAliquota1").Checkstate = CheckState.Checked
                Box(f, "CALCOLA").PerformClick()
                Letti.Add(Box(f, "Percentuale").Valore) : Letti.Add(Box(f, "Onorario").Valore)
                Box(f, "ESCI").PerformClick()
            End Sub)
        Principale.Menu4_3.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        ' Buildings: 1,25 / 6^1,5 = 0,08505, cut to 0,0850; seismic zone x 1,3.
        Assert.Equal({8.5, 110500}, Letti.Select(Function(v) Math.Round(v, 2)))
    End Sub

    <Fact>
    Public Sub Gadget_RichiestaDiLiquidazione_NuovaApriEStampa()
        Directory.CreateDirectory(gsCartellaParcelle & "AGP")
        ' As the file dialogs give it, and a parcel's data file begins as ScriveDatiIntestazione writes it.
        Dim Parcella As String = gsCartellaParcelle.Replace("\", "/") & "AGP/prova.AGP"
        File.WriteAllLines(Parcella, {"""AGP""", "1", """Comune di Prova""", """Ufficio tecnico""", "0", """Sistemazione della piazza""", "0", """""", "0", """"""})
        File.WriteAllLines(Cartella & "UTENTE.PER", {"""Professionista""", """Anna Verdi""", """Via Roma 1""", """87100""", """Cosenza""", """CS""", """""", """""", """""",
                                                    """""", """""", """COSENZA""", """1234""", """""", """Ingegnere"""})
        Dim Letto As String = Nothing
        Finestre.Prevedi(Of PIA_6_1_Lettera)(
            Sub(f)
                Box(f, "ctOrdine").Text = "COSENZA"
                Box(f, "cboRiferimento").SelectedIndex = 1
                Box(f, "PARCELLA_RIFERIMENTO").FileName = Parcella
                Box(f, "optStato1").Checked = True
                Box(f, "cmdOK").PerformClick()
            End Sub)
        Principale.Menu6_1_id_n.PerformClick()
        Dim Lettera As String = Path.ChangeExtension(Parcella, "LTO")
        Finestre.PrevediFile(Lettera)
        Finestre.Prevedi(Of PIA_6_1_Lettera)(
            Sub(f)
                Letto = Box(f, "ctOrdine").Text & " " & Box(f, "cboRiferimento").Text
                Box(f, "cmdABBANDONA").PerformClick()
            End Sub)
        Principale.Menu6_1_id_a.PerformClick()
        Finestre.PrevediFile(Lettera)
        Principale.Menu6_1_vs.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Assert.Empty(Finestre.Messaggi)
        Assert.Equal("COSENZA NO", Letto)
        Dim Richiesta As String = Path.GetDirectoryName(Parcella) & "/Richiesta per parcella prova.DOC"
        Assert.Equal({Richiesta}, Aperti(1))
        Dim Testo As String = File.ReadAllText(Richiesta)
        Assert.Contains("riguardanti \b Sistemazione della piazza\b0", Testo)
        Assert.Contains("conferitogli da \b Comune di Prova\b0", Testo)
        Assert.Contains("presso codesto Albo al numero \b 1234", Testo)
        Assert.Contains("non ha riferimento con altre parcelle", Testo)
    End Sub

    ''' <summary>Fills the late payment window and reads its three results.</summary>
    Private Function Mora(ByVal Tipologia As String, ByVal Dal As Date, ByVal Al As Date) As Double()
        Dim Letti As New List(Of Double)
        Finestre.Prevedi(Of PIA_6_3_Mora)(
            Sub(f)
                Box(f, "DateTimePicker1").Value = Dal
                Box(f, "DateTimePicker2").Value = Al
                Box(f, "Onorario").Valore = 10000
                Box(f, "cmdCALCOLA").PerformClick()
                For Each Nome In {"Ritardo", "Tasso", "Interessi"}
                    Letti.Add(Box(f, Nome).Valore)
                Next
                Box(f, "cmdESCI").PerformClick()
            End Sub)
        Gestore(If(Tipologia = "MORA", "Menu6_3_Click", "Menu6_4_Click"))
        Assert.True(Finestre.TutteEseguite)
        Assert.Empty(Finestre.Messaggi)
        Return Letti.ToArray()
    End Function

    <Fact>
    Public Sub Gadget_InteressiDiMora_SuiTassiDiCFTUS()
        ' 4-13 March 2007 at 3,50% and 14-23 March at 3,75% (CFTUS): 20 days at 3,625% on average.
        Assert.Equal({20, 3.62, Math.Floor(10000 * 0.03625 * 20 / 365 * 100) / 100}, Mora("MORA", #3/4/2007#, #3/23/2007#))
    End Sub

    <Fact>
    Public Sub Gadget_InteressiDiMora_DalPenultimoIntervallo()
        ' 1-10 June 2025 at 2,40% (the last but one interval of CFTUS) and 11-20 June at 2,15%.
        Assert.Equal({20, 2.27, Math.Floor(10000 * 0.02275 * 20 / 365 * 100) / 100}, Mora("MORA", #6/1/2025#, #6/20/2025#))
    End Sub

    <Fact>
    Public Sub Gadget_RivalutazioneMonetaria_SugliIndiciDiCFIND()
        ' June 1996 103,7 and January 2003 119,5 (CFIND).
        Dim Percentuale As Double = (119.5 / 103.7 - 1) * 100
        Assert.Equal({0, Math.Floor(Percentuale * 100) / 100, Math.Floor(10000 * (1 + Percentuale / 100) * 100) / 100}, Mora("RIVALUTAZIONE", #6/15/1996#, #1/15/2003#))
    End Sub

    <Fact>
    Public Sub Guida_Promemoria_MostraPMNoteAncheFuoriDallaCartella()
        File.WriteAllText(Cartella & "PMNote.PIA", "{\rtf1\ansi Rinnovare l'iscrizione all'Albo.\par}")
        ' As after a parcel calculation, which moves the current folder into parcelle.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Dim Letto As String = Nothing
        Finestre.Prevedi(Of PIA_7_3_RTF)(Sub(f)
                                             Letto = Box(f, "rtfBox").Text
                                             f.Close()
                                         End Sub)
        Principale.Menu7_03.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Assert.StartsWith("Rinnovare l'iscrizione all'Albo.", Letto)
    End Sub

    <Fact>
    Public Sub Guida_Informazioni_LaVersione()
        gsVersione = "1.00"
        Dim Letta As String = Nothing
        Finestre.Prevedi(Of PIA_7_4_INFORMAZIONI)(Sub(f)
                                                      Letta = Box(f, "lblVersione").Text
                                                      f.Close()
                                                  End Sub)
        Principale.Menu7_04.PerformClick()
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("1.00", Letta)
    End Sub

    <Fact>
    Public Sub FinestreChiuseDaiLoroPulsanti_LascianoAttivaLaPrincipale()
        Using Avviata = Avvia()
            Finestre.Prevedi(Of PIA_4_1_Percentuali)(Sub(f) Box(f, "cmdESCI").PerformClick())
            Avviata.Menu4_1.PerformClick()
            Finestre.Prevedi(Of PIA_4_3_Inarsind)(Sub(f) Box(f, "ESCI").PerformClick())
            Avviata.Menu4_3.PerformClick()
            Finestre.Prevedi(Of PIA_6_1_Lettera)(Sub(f) Box(f, "cmdABBANDONA").PerformClick())
            Avviata.Menu6_1_id_n.PerformClick()
            Assert.True(Finestre.TutteEseguite)
            ' As when the program goes back to waiting for the user: the message loop raises Idle.
            Application.RaiseIdle(EventArgs.Empty)
            Assert.True(Avviata.Enabled)
        End Using
    End Sub
End Class
