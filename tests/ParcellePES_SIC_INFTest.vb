Imports LORLANO

''' <summary>
''' Perizie estimative, sicurezza cantieri, prestazioni informatiche: a new parcel through
''' XXX_DATI and its forms, saved as PIA_5_C_UlterioriDati does, opened again, and its fee note
''' written by XXX_ONORARIO into PARCELLA.RTF as LanciaCalcoloParcella does.
''' </summary>
<Collection("Programma")>
Public Class ParcellePES_SIC_INFTest
    Implements IDisposable

    Private Delegate Sub RoutineDati(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)
    Private Delegate Sub RoutineOnorario(ByRef Onorario As Double, ByRef Compensi As Double, ByRef Eseguito As Boolean)

    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "piaPSI" & Guid.NewGuid().ToString("N")) & "\"
    Private ReadOnly Vecchi() As Object = {gsCartellaPia, gsCartellaParcelle, gsParcella, gNuovaParcella, gsFileDatiParcella,
                                           gcaTipoDiPercentuale, gcpPerizie, gccIncaricoParzialeConCA, gccProveGEOConCA}

    Public Sub New()
        ' As the program's start does: its folder, the parcels' folders, UTENTE.PER and the standard criteria.
        gsCartellaPia = Cartella
        gsCartellaParcelle = Cartella & "parcelle\"
        For Each Tipo In {"PES", "SIC", "INF"}
            Directory.CreateDirectory(gsCartellaParcelle & Tipo)
        Next
        Dim F As Integer = FreeFile()
        FileOpen(F, Cartella & "UTENTE.PER", OpenMode.Output)
        WriteLine(F, "ENTE")
        For i = 1 To 10 : WriteLine(F, "") : Next
        WriteLine(F, "CATANZARO", "", "", "Ingegnere")
        FileClose(F)
        gcaTipoDiPercentuale = "NUOVA TARIFFA" ' 30% up to 25822,84 euro
        gcpPerizie = "A"c
        gccIncaricoParzialeConCA = "SI"
        gccProveGEOConCA = True
        gbMultiPrestazione = False
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gsCartellaPia = Vecchi(0) : gsCartellaParcelle = Vecchi(1) : gsParcella = Vecchi(2)
        gNuovaParcella = Vecchi(3) : gsFileDatiParcella = Vecchi(4) : gcaTipoDiPercentuale = Vecchi(5)
        gcpPerizie = Vecchi(6) : gccIncaricoParzialeConCA = Vecchi(7) : gccProveGEOConCA = Vecchi(8)
        Try
            Directory.Delete(Cartella, True)
        Catch
        End Try
    End Sub

    ''' <summary>Runs a data routine; the header form gets (or shows) the client's name.</summary>
    Private Function Immetti(Tipo As String, Nuova As Boolean, Routine As RoutineDati, Altre As Action) As Boolean
        gsParcella = Tipo
        gNuovaParcella = Nuova
        If Nuova Then gsFileDatiParcella = ""
        Dim Intestazione As String = Nothing
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      Intestazione = f.txtIntestazione1.Text
                                                      If Nuova Then f.txtIntestazione1.Text = "Comune di Prova"
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Altre()
        Dim FileTemporaneo As String = "", Interrotto As Boolean
        Routine.Invoke(FileTemporaneo, Interrotto)
        Assert.True(Finestre.TutteEseguite, "finestre attese non aperte")
        Assert.Empty(Finestre.Messaggi)
        If Not Nuova Then Assert.StartsWith("Comune di Prova", Intestazione)
        Assert.False(Interrotto)
        Assert.Equal(Cartella & "$tempPIA", FileTemporaneo)
        Return True
    End Function

    ''' <summary>Appends the complementary data and keeps the file, as PIA_5_C_UlterioriDati does.</summary>
    Private Function Salva(Tipo As String) As String
        Dim F As Integer = FreeFile()
        FileOpen(F, Cartella & "$tempPIA", OpenMode.Append)
        WriteLine(F, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(F)
        Dim Salvato As String = gsCartellaParcelle & Tipo & "\DATI PARCELLA." & Tipo
        File.Copy(Cartella & "$tempPIA", Salvato, True)
        File.Delete(Cartella & "$tempPIA")
        Return Salvato
    End Function

    ''' <summary>Opens the saved file again and checks it is written back unchanged.</summary>
    Private Sub Riapri(Tipo As String, Salvato As String, Routine As RoutineDati, Altre As Action)
        gsFileDatiParcella = Salvato
        Immetti(Tipo, False, Routine, Altre)
        Dim Righe() As String = File.ReadAllLines(Salvato)
        Assert.Equal(Righe.Take(Righe.Length - 1), File.ReadAllLines(Cartella & "$tempPIA"))
    End Sub

    ''' <summary>As LanciaCalcoloParcella: the chosen file, PARCELLA.RTF opened on giFileOutput.</summary>
    Private Function Calcola(Tipo As String, Salvato As String, Routine As RoutineOnorario, ByRef Compensi As Double) As Double
        Dim Onorario As Double, Eseguito As Boolean = True
        gsParcella = Tipo
        gsFileDatiParcella = Salvato
        giFileOutput = FreeFile()
        FileOpen(giFileOutput, gsCartellaParcelle & Tipo & "\PARCELLA.RTF", OpenMode.Output)
        Dim Programma As ArrayList = Canali(GetType(PiaModuloRutine).Assembly)
        Programma(giFileOutput) = Canali(GetType(ParcellePES_SIC_INFTest).Assembly)(giFileOutput)
        Try
            Routine.Invoke(Onorario, Compensi, Eseguito)
        Finally
            Programma(giFileOutput) = Nothing
            FileClose(giFileOutput)
        End Try
        Assert.Empty(Finestre.Messaggi)
        Assert.True(Eseguito)
        Return Onorario
    End Function

    ''' <summary>
    ''' The VB runtime keeps file numbers per calling assembly: PARCELLA.RTF, opened here, is lent
    ''' to the program's table under the same number, giFileOutput, as LanciaCalcoloParcella opens it.
    ''' </summary>
    Private Shared Function Canali(Assemblea As Reflection.Assembly) As ArrayList
        Dim Progetto = GetType(CompilerServices.ProjectData).GetMethod("GetProjectData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        Dim Dati = Progetto.GetType().GetMethod("GetAssemblyData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Progetto, {Assemblea})
        Return CType(Dati.GetType().GetField("m_Files").GetValue(Dati), ArrayList)
    End Function

    <Fact>
    Public Sub PES_DueLottiSalvatiRiapertiECalcolati()
        Dim Lotti As String = Nothing
        Immetti("PES", True, AddressOf PES_DATi,
                Sub() Finestre.Prevedi(Of PIA_5_P_PES)(Sub(f)
                                                           ' lot 1: class 1, tariff 1987, stima particolareggiata
                                                           f.cboTariffa.SelectedIndex = 4
                                                           f.N2.Valore = 10329.14
                                                           f.SUCCESSIVO.PerformClick()
                                                           ' lot 2 starts as class 1, tariff 5: the same as lot 1
                                                           Assert.False(f.N2.Enabled)
                                                           f.ClasseCategoria1.Classe = "3"
                                                           f.N2.Valore = 10329.14
                                                           f.N5.Valore = 10
                                                           f.SUCCESSIVO.PerformClick()
                                                           f.cmdPROCEDI.PerformClick()
                                                       End Sub))
        Dim Salvato As String = Salva("PES")
        Riapri("PES", Salvato, AddressOf PES_DATi,
               Sub() Finestre.Prevedi(Of PIA_5_P_PES)(Sub(f)
                                                          Lotti = f.NumeroLotti & f.rtfLOTTI.Text
                                                          f.cmdPROCEDI.PerformClick()
                                                      End Sub))
        Assert.StartsWith("2", Lotti)
        Assert.Contains("Perizia Particolar.   : 10.329,14", Lotti)

        Dim Compensi As Double
        Dim Onorario As Double = Calcola("PES", Salvato, AddressOf PES_ONORARIO, Compensi)
        ' Table F at 10.329,14 euro, tariff 1987: class 1 1,0398023% (5,46 x 1,9044 / 10), class 3
        ' in the ratio 5,88 / 5,46; lot 2 +10% (art. 24); each line rounded to the cent.
        Dim Atteso As Double = Math.Round(10329.14 * 0.010398023, 2) + Math.Round(10329.14 * 0.010398023 * 5.88 / 5.46 * 1.1, 2)
        Assert.Equal(234.63, Atteso, 2)
        Assert.Equal(Atteso, Onorario, 2)
        Assert.Equal(Atteso * 0.3, Compensi, 1)
    End Sub

    <Fact>
    Public Sub SIC_LottoConFaseSalvatoRiapertoECalcolato()
        Dim Lotti As String = Nothing
        Immetti("SIC", True, AddressOf SIC_DATI,
                Sub()
                    Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                    ' lot 1: class 1/a, D.M. 2001, works of project; its phases in PIA_5_P_SIC_2,
                    ' which opens from the lot form once this action has ended
                    Finestre.Prevedi(Of PIA_5_P_SIC_1)(Sub(f)
                                                           f.N1.Valore = 10000
                                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                                               f.btnFASI.PerformClick()
                                                                                               ' Mono leaves the lot form disabled after the nested dialog
                                                                                               f.Enabled = True
                                                                                               f.SUCCESSIVO.PerformClick()
                                                                                               f.cmdPROCEDI.PerformClick()
                                                                                           End Sub))
                                                       End Sub)
                    Finestre.Prevedi(Of PIA_5_P_SIC_2)(Sub(f)
                                                           f.chkPRESTAZIONI1.CheckState = CheckState.Checked
                                                           f.cmdOK.PerformClick()
                                                       End Sub)
                End Sub)
        Dim Salvato As String = Salva("SIC")
        Riapri("SIC", Salvato, AddressOf SIC_DATI,
               Sub()
                   Finestre.Prevedi(Of PIA_5_C_Tipologia)(Sub(f) f.cmdOK.PerformClick())
                   Finestre.Prevedi(Of PIA_5_P_SIC_1)(Sub(f)
                                                          Lotti = f.NumeroLotti & f.rtfLOTTI.Text
                                                          f.cmdPROCEDI.PerformClick()
                                                      End Sub)
               End Sub)
        Assert.StartsWith("1", Lotti)
        Assert.Contains("Classe/Categoria      : 1/a", Lotti)
        Assert.Contains("10000", File.ReadAllText(Salvato))

        Dim Compensi As Double
        Dim Onorario As Double = Calcola("SIC", Salvato, AddressOf SIC_ONORARIO, Compensi)
        Assert.Equal(206.58, Onorario, 2)
    End Sub

End Class
