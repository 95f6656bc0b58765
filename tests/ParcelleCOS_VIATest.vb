Imports LORLANO

''' <summary>
''' Collaudo statico (COS) and valutazione impatto ambientale (VIA): data entered through their
''' forms, saved and opened again, and the fee calculated, in a temporary program folder holding
''' the shipped CFCOS.PIA and a user profile.
''' </summary>
<Collection("Programma")>
Public Class ParcelleCOS_VIATest
    Implements IDisposable

    Private ReadOnly Salvati As New Dictionary(Of Reflection.FieldInfo, Object)
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "PIA_COSVIA_" & Guid.NewGuid.ToString("N")) & "\"

    Public Sub New()
        For Each Campo In GetType(PiaModuloRutine).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            Salvati(Campo) = Campo.GetValue(Nothing)
        Next
        gsCartellaPia = Cartella
        gsCartellaParcelle = Cartella & "parcelle\"
        Directory.CreateDirectory(gsCartellaParcelle & "COS")
        Directory.CreateDirectory(gsCartellaParcelle & "VIA")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CFCOS.PIA"), Cartella & "CFCOS.PIA")
        File.WriteAllText(Cartella & "UTENTE.PER", """Professionista"",""Rossi Mario""" & String.Concat(Enumerable.Repeat(",""""", 12)) & ",""Ingegnere""" & vbCrLf)
        ' Accessory fees at an agreed 10 %, so they follow from the fee by hand.
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10 : gcaImportoCalcoloCA = 0
        gccIncaricoParzialeConCA = "NO" : gccProveGEOConCA = False : gccNDecimaliPercentuali = 0
        gcsAggiunte = "NO" : gcsINARCASSA = "NO" : gcsINPS = "NO" : gcsIVA = "NO" : gcsTassaOrdine = "NO" : gcsParereOrdine = "NO"
        gbMultiPrestazione = False
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Voce In Salvati
            Voce.Key.SetValue(Nothing, Voce.Value)
        Next
        Directory.Delete(Cartella.TrimEnd("\"c), True)
    End Sub

    ''' <summary>New parcel of the type: the header form comes first, then the type's form.</summary>
    Private Sub Nuova(ByVal Tipo As String)
        gsParcella = Tipo
        gNuovaParcella = True
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      f.txtIntestazione1.Text = "Comune di Prova"
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
    End Sub

    ''' <summary>Completes the save as PIA_5_C_UlterioriDati does: complementary data appended, file copied.</summary>
    Private Sub Salva(ByVal Temporaneo As String)
        Dim f As Integer = FreeFile()
        FileOpen(f, Temporaneo, OpenMode.Append)
        WriteLine(f, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(f)
        gsFileDatiParcella = gsCartellaParcelle & gsParcella & "\PROVA." & gsParcella
        File.Copy(Temporaneo, gsFileDatiParcella, True)
        gNuovaParcella = False
    End Sub

    ''' <summary>
    ''' Runs the calculation as LanciaCalcoloParcella does. A file number is valid only in the
    ''' assembly that opened the file, so the output is opened by ScriveDatiIntestazione (it leaves
    ''' parcelle\TYPE\$tempPIA open) and closed by LeggeDatiComplementari, which fails on a file
    ''' open for writing and closes it with a message. Returns the text written.
    ''' </summary>
    Private Function Calcola(ByRef Onorario As Double, ByRef Accessori As Double, ByRef Eseguito As Boolean) As String
        Eseguito = True
        gsCartellaPia = gsCartellaParcelle & gsParcella & "\"
        Assert.True(ScriveDatiIntestazione(giFileOutput, "", {""}, {""}, {""}, {""}))
        gsCartellaPia = Cartella
        If gsParcella = "COS" Then COS_ONORARIO(Onorario, Accessori, Eseguito) Else VIA_ONORARIO(Onorario, Accessori, Eseguito)
        Dim Messaggi As Integer = Finestre.Messaggi.Count
        Assert.False(LeggeDatiComplementari(giFileOutput))
        Finestre.Messaggi.RemoveAt(Messaggi)
        Return File.ReadAllText(gsCartellaParcelle & gsParcella & "\$tempPIA")
    End Function

    <Fact>
    Public Sub COS_InseritaSalvataRiapertaECalcolata()
        Dim Temporaneo As String = "", Interrotto As Boolean
        Nuova("COS")
        Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                             f.cboTariffa.SelectedIndex = 4
                                             f.cdImportoCollaudo.Valore = 51645.69
                                             f.cdMaggiorazione1.Valore = 10
                                             f.cdImportoClasse3.Valore = 51645.69
                                             f.cboClasse3.SelectedIndex = 0
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        COS_DATI(Temporaneo, Interrotto)
        Assert.False(Interrotto)
        Assert.True(Finestre.TutteEseguite)
        Salva(Temporaneo)

        Dim Letti As New List(Of Object)
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      Letti.Add(f.txtIntestazione1.Lines(0))
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                             Letti.AddRange({f.cboTariffa.SelectedIndex, f.cdImportoCollaudo.Valore, f.cdMaggiorazione1.Valore,
                                                             f.cdImportoClasse3.Valore, f.cboClasse3.SelectedIndex})
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        COS_DATI(Temporaneo, Interrotto)
        Assert.Equal(New Object() {"Comune di Prova", 4, 51645.69, 10.0, 51645.69, 0}, Letti.ToArray)
        Salva(Temporaneo)

        ' Base 1,3331 % (CFCOS.PIA period 5) x 51645,69 = 688,48; +10 % = 68,84; revision of class 1g
        ' (Tabella A 6,44 x 1,9044 = 12,2643359 %) x 51645,69 x 0,28 = 1773,52; accessory 10 % = 253,08.
        Dim Onorario, Accessori As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Onorario, Accessori, Eseguito)
        Assert.True(Eseguito, String.Join(" | ", Finestre.Messaggi))
        Assert.Equal(2530.84, Onorario, 2)
        Assert.Equal(253.08, Accessori, 2)
        Assert.Contains("MAGGIORAZIONE (esempio)", Testo)
        Assert.Contains("REVISIONE CALCOLI", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub COS_RevisioneOltreLoScaglioneDivisaESenzaCFCOSNonCalcola()
        Dim Temporaneo As String = "", Interrotto As Boolean
        Nuova("COS")
        Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                             f.cdImportoCollaudo.Valore = 3000000
                                             f.cdImportoClasse1.Valore = 3000000
                                             f.cboClasse1.SelectedIndex = 0
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        COS_DATI(Temporaneo, Interrotto)
        Salva(Temporaneo)
        ' Class 1a over 2582284,5 on the D.M. 1987: 1,6905 x 1,9044 % up to it, 1,6905 x 1,587 % beyond,
        ' each x 0,25: 3,219388199 % x 2582284,5 x 0,25 = 20783,44 and 2,682823499 % x 417715,5 x 0,25 = 2801,64.
        Dim Onorario, Accessori As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Onorario, Accessori, Eseguito)
        Assert.True(Eseguito)
        Assert.Matches("3,219388199% x 2.582.284,50 x 0,25 =[^€]*€ +20.783,44", Testo)
        Assert.Matches("2,682823499% x 417.715,50 x 0,25 =[^€]*€ +2.801,64", Testo)

        File.Delete(Cartella & "CFCOS.PIA")
        Calcola(Onorario, Accessori, Eseguito)
        Assert.False(Eseguito)
        Assert.Contains("CFCOS.PIA", Finestre.Messaggi.Last())
    End Sub

    <Fact>
    Public Sub VIA_InseritaSalvataRiapertaECalcolata()
        Dim Temporaneo As String = "", Interrotto As Boolean
        Nuova("VIA")
        Finestre.Prevedi(Of PIA_5_P_VIA)(Sub(f)
                                             f.Studio2.Checked = True
                                             f.cdImportoLavori.Valore = 2582284.5
                                             f.Opzione2.Checked = True
                                             f.Opzione3.Checked = True
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        VIA_DATI(Temporaneo, Interrotto)
        Assert.False(Interrotto)
        gctUrgenza = 10
        Salva(Temporaneo)

        Dim Letti As New List(Of Object)
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f) f.cmdOK.PerformClick())
        Finestre.Prevedi(Of PIA_5_P_VIA)(Sub(f)
                                             Letti.AddRange({f.Studio2.Checked, f.cdImportoLavori.Valore, f.Opzione2.Checked, f.Opzione3.Checked, f.Opzione5.Checked})
                                             f.cmdPROCEDI.PerformClick()
                                         End Sub)
        VIA_DATI(Temporaneo, Interrotto)
        Assert.Equal(New Object() {True, 2582284.5, True, True, True}, Letti.ToArray)
        Salva(Temporaneo)

        ' Impact study 0,8071 % x 2582284,5 = 20841,61; two lighter characteristics -20 % = -4168,32;
        ' urgency 10 % of 16673,29 = 1667,32; accessory 10 % of 18340,61 = 1834,06.
        Dim Onorario, Accessori As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Onorario, Accessori, Eseguito)
        Assert.True(Eseguito, String.Join(" | ", Finestre.Messaggi))
        Assert.Equal(18340.61, Onorario, 2)
        Assert.Equal(1834.06, Accessori, 2)
        Assert.Contains("01101001011010", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub VIA_SenzaImportoNonCalcolaEAbbandonoNonScrive()
        Dim Temporaneo As String = "", Interrotto As Boolean
        Nuova("VIA")
        Finestre.Prevedi(Of PIA_5_P_VIA)(Sub(f) f.cmdPROCEDI.PerformClick())
        VIA_DATI(Temporaneo, Interrotto)
        Salva(Temporaneo)
        Dim Onorario, Accessori As Double, Eseguito As Boolean
        Calcola(Onorario, Accessori, Eseguito)
        Assert.False(Eseguito)
        Assert.Equal(0.0, Onorario)

        Temporaneo = ""
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f) f.cmdOK.PerformClick())
        Finestre.Prevedi(Of PIA_5_P_VIA)(Sub(f) f.cmdABBANDONA.PerformClick())
        VIA_DATI(Temporaneo, Interrotto)
        Assert.True(Interrotto)
        Assert.Equal("", Temporaneo)
        Assert.True(Finestre.TutteEseguite)
    End Sub
End Class
