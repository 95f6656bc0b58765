Imports LORLANO

''' <summary>
''' Rilievo manufatti (RIM) and Legge 373/76 (373): data entry through the forms, saving and
''' reopening, and the fee into PARCELLA.RTF, in a temporary program folder.
''' </summary>
<Collection("Programma")>
Public Class ParcelleRIM_373Test
    Implements IDisposable

    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "pia_rim373_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
    Private ReadOnly Salvati() As Object = {gsCartellaPia, gsCartellaParcelle, gsParcella, gsFileDatiParcella, gNuovaParcella, gbMultiPrestazione}

    Public Sub New()
        Directory.CreateDirectory(Cartella & "parcelle" & Path.DirectorySeparatorChar & "RIM")
        Directory.CreateDirectory(Cartella & "parcelle" & Path.DirectorySeparatorChar & "373")
        gsCartellaPia = Cartella
        gsCartellaParcelle = Cartella & "parcelle\"
        gbMultiPrestazione = False
        ' UTENTE.PER as the program's start writes it the first time.
        Dim f As Integer = FreeFile()
        FileOpen(f, Cartella & "UTENTE.PER", OpenMode.Output)
        WriteLine(f, "ENTE")
        For i As Integer = 1 To 10 : WriteLine(f, "") : Next
        WriteLine(f, "CATANZARO", "", "", "Ingegnere")
        FileClose(f)
        File.WriteAllText(Cartella & "PMImpianti.PIA", "Impianto elettrico 10%")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CFIND.PIA"), Cartella & "CFIND.PIA")
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gsCartellaPia = Salvati(0) : gsCartellaParcelle = Salvati(1) : gsParcella = Salvati(2)
        gsFileDatiParcella = Salvati(3) : gNuovaParcella = Salvati(4) : gbMultiPrestazione = Salvati(5)
        Try : Directory.Delete(Cartella, True) : Catch : End Try
    End Sub

    ' Runs TYPE_DATI with the header form and the type's form driven by Compila; then saves the
    ' data as the complementary-data form does (its six values appended, copy under parcelle).
    Private Function Inserisce(Of T As Form)(ByVal Tipo As String, ByVal Nuova As Boolean, ByVal Compila As Action(Of T)) As String
        gsParcella = Tipo
        gNuovaParcella = Nuova
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      If Nuova Then f.txtIntestazione1.Text = "Comune di Prova"
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Finestre.Prevedi(Of T)(Compila)
        Dim Temporaneo As String = "", Interrotto As Boolean
        If Tipo = "RIM" Then RIM_DATI(Temporaneo, Interrotto) Else L373_DATI(Temporaneo, Interrotto)
        Assert.True(Finestre.TutteEseguite)
        Assert.False(Interrotto)
        Assert.Equal(Cartella & "$tempPIA", Temporaneo)
        Dim f1 As Integer = FreeFile()
        FileOpen(f1, Temporaneo, OpenMode.Append)
        WriteLine(f1, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(f1)
        gsFileDatiParcella = Cartella & "parcelle" & Path.DirectorySeparatorChar & Tipo & Path.DirectorySeparatorChar & "prova." & Tipo
        File.Copy(Temporaneo, gsFileDatiParcella, True)
        Return gsFileDatiParcella
    End Function

    ' Opens PARCELLA.RTF as LanciaCalcoloParcella does (the VB runtime keeps file numbers per
    ' calling assembly, so it is opened in the program's table), runs the fee routine.
    Private Function Calcola(ByRef Totale As Double, ByRef Eseguito As Boolean) As String
        Dim Rtf As String = gsCartellaParcelle + gsParcella + "\PARCELLA.RTF"
        Dim Programma As Reflection.Assembly = GetType(PIA_5_P_RIM).Assembly
        giFileOutput = FreeFile()
        GetType(FileSystem).GetMethod("vbIOOpenFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).
            Invoke(Nothing, New Object() {Programma, giFileOutput, Rtf, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1})
        Totale = 0 : Eseguito = True
        If gsParcella = "RIM" Then RIM_ONORARIO(Totale, 0, Eseguito) Else L373_ONORARIO(Totale, 0, Eseguito)
        GetType(FileSystem).GetMethod("CloseAllFiles", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(Reflection.Assembly)}, Nothing).
            Invoke(Nothing, New Object() {Programma})
        Return File.ReadAllText(Rtf.Replace("\", Path.DirectorySeparatorChar))
    End Function

    <Fact>
    Public Sub RIM_InseritaRiapertaECalcolata()
        Inserisce(Of PIA_5_P_RIM)("RIM", True,
            Sub(f)
                f.PiantaREG4.Valore = 200 : f.MaggAREG4.Checked = True : f.MaggBREG4.Valore = 10
                f.PiantaREGa4.Valore = 200 : f.NumeroAltriPiani.Valore = 2
                f.ProspettiR.Valore = 100
                f.MaggiorazioneVincolo.Checked = True
                f.cmdPROCEDI.PerformClick()
            End Sub)

        ' Apri: the saved values come back into the form.
        Dim Letti As String = ""
        Inserisce(Of PIA_5_P_RIM)("RIM", False,
            Sub(f)
                Letti = String.Join(";", f.PiantaREG4.Valore, f.MaggAREG4.Checked, f.MaggBREG4.Valore, f.PiantaREGa4.Valore,
                                    f.NumeroAltriPiani.Valore, f.ProspettiR.Valore, f.nProspettiR.Valore, f.MaggiorazioneVincolo.Checked)
                f.cmdPROCEDI.PerformClick()
            End Sub)
        Assert.Equal("200;True;10;200;2;100;1;True", Letti)

        ' Rate 0,147448 €/mq: plan 200 x r = 29,48 + a 30% 8,84 + b 10% 2,94; other floors
        ' 200 x r x 2 = 58,97; elevations 100 x r = 14,74; total 114,97 + C 30% 34,49 = 149,46.
        Dim Totale As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Totale, Eseguito)
        Assert.True(Eseguito)
        Assert.Equal(149.46, Totale, 2)
        Assert.Contains("149,46", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub RIM_AltriPianiSenzaNumeroNonDannoOnorario()
        Inserisce(Of PIA_5_P_RIM)("RIM", True,
            Sub(f)
                f.PiantaIRRa2.Valore = 500
                f.cmdPROCEDI.PerformClick()
            End Sub)
        Dim Totale As Double, Eseguito As Boolean
        Calcola(Totale, Eseguito)
        Assert.False(Eseguito)
        Assert.Equal(0.0, Totale)
    End Sub

    <Fact>
    Public Sub L373_InseritaRiapertaECalcolata()
        Inserisce(Of PIA_5_P_373)("373", True,
            Sub(f)
                f.cdVolume.Valore = 15150
                f.cdVolumeRipetute.Valore = 30000 : f.ciVolte.Valore = 3 : f.cdPercentuale.Valore = 40
                f.DateTimePicker1.Value = New Date(2003, 6, 1)
                f.cmdPROCEDI.PerformClick()
            End Sub)

        Dim Letti As String = ""
        Inserisce(Of PIA_5_P_373)("373", False,
            Sub(f)
                Letti = String.Join(";", f.cdVolume.Valore, f.cdVolumeRipetute.Valore, f.ciVolte.Valore, f.cdPercentuale.Valore,
                                    f.DateTimePicker1.Value.ToString("yyyy-MM"))
                f.cmdPROCEDI.PerformClick()
            End Sub)
        Assert.Equal("15150;30000;3;40;2003-06", Letti)

        ' 15150 mc at 0,086248 + 0,172496 x 0,25 = 0,129372 -> 1959,98; 30000 mc at 0,086248 ->
        ' 2587,44; two more copies at 60% -> 3104,92; base fee 7652,34 of June 1996, revalued to
        ' June 2003 by the ISTAT indices of CFIND.PIA (percentage and amount cut to cents).
        Dim Indici = File.ReadAllLines(Cartella & "CFIND.PIA").Select(Function(r) r.Split(","c)).Where(Function(c) c(0) = "1996" OrElse c(0) = "2003").ToArray()
        Dim Percento As Double = Math.Truncate((Val(Indici(1)(7)) / Val(Indici(0)(7)) - 1) * 10000) / 100
        Dim Atteso As Double = 7652.34 + Math.Truncate(7652.34 * Percento) / 100
        Dim Totale As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Totale, Eseguito)
        Assert.True(Eseguito)
        Assert.Equal(Atteso, Totale, 2)
        Assert.Contains("7.652,34", Testo)
        Assert.Contains("RIVALUTAZIONE MONETARIA", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub L373_SottoIlMinimoESenzaRipetizioniRidotte()
        ' 200 mc pay the flat 77,47 and one more copy of 100 mc (a single work) another 77,47:
        ' 154,94 is below the minimum, which replaces it; March 1990 keeps the June 1996 figure.
        Inserisce(Of PIA_5_P_373)("373", True,
            Sub(f)
                f.cdVolume.Valore = 200
                f.cdVolumeRipetute.Valore = 100 : f.ciVolte.Valore = 0 : f.cdPercentuale.Valore = 50
                f.DateTimePicker1.Value = New Date(1990, 3, 1)
                f.cmdPROCEDI.PerformClick()
            End Sub)
        Dim Totale As Double, Eseguito As Boolean
        Dim Testo As String = Calcola(Totale, Eseguito)
        Assert.True(Eseguito)
        Assert.Equal(774.69, Totale, 2)
        Assert.DoesNotContain("ripetizioni, ridotto", Testo)
        Assert.DoesNotContain("RIVALUTAZIONE", Testo)
    End Sub
End Class
