Imports LORLANO

''' <summary>
''' Rilievo manufatti (RIM) and Legge 373/76 (373): data entry through the forms, saving and
''' reopening, and the fee into PARCELLA.RTF, in a temporary program folder.
''' </summary>
<Collection("Programma")>
Public Class ParcelleRIM_373Test
    Implements IDisposable

    Public Sub New()
        Programma.Prepara()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    ' TYPE > INPUT DATI > Nuova, or Apri on the saved file, with the type's form driven by Compila.
    Private Shared Function Inserisce(Of T As Form)(ByVal Tipo As String, ByVal Nuova As Boolean, ByVal Compila As Action(Of T)) As String
        Dim Risposte As Action = Sub()
                                     Programma.Intestazione()
                                     Finestre.Prevedi(Of T)(Compila)
                                 End Sub
        If Nuova Then Programma.Nuova(Tipo, Risposte) Else Programma.Apri(Tipo, Programma.Salvata(Tipo), Risposte)
        Assert.True(Finestre.TutteEseguite)
        Return Programma.Salvata(Tipo)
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
        Dim Testo As String = Programma.Calcola("RIM", Programma.Salvata("RIM"))
        Assert.Equal(149.46, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"))
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub RIM_AltriPianiSenzaNumeroNonDannoOnorario()
        Inserisce(Of PIA_5_P_RIM)("RIM", True,
            Sub(f)
                f.PiantaIRRa2.Valore = 500
                f.cmdPROCEDI.PerformClick()
            End Sub)
        Programma.Calcola("RIM", Programma.Salvata("RIM"), Eseguito:=False)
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
        Dim Indici = File.ReadAllLines(Programma.Cartella & "CFIND.PIA").Select(Function(r) r.Split(","c)).Where(Function(c) c(0) = "1996" OrElse c(0) = "2003").ToArray()
        Dim Percento As Double = Math.Truncate((Val(Indici(1)(7)) / Val(Indici(0)(7)) - 1) * 10000) / 100
        Dim Atteso As Double = 7652.34 + Math.Truncate(7652.34 * Percento) / 100
        Dim Testo As String = Programma.Calcola("373", Programma.Salvata("373"))
        Assert.Equal(Atteso, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"), 2)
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
        Dim Testo As String = Programma.Calcola("373", Programma.Salvata("373"))
        Assert.Equal(774.69, Programma.Importo(Testo, "TOTALE (Onorari e Compensi)"), 2)
        Assert.DoesNotContain("ripetizioni, ridotto", Testo)
        Assert.DoesNotContain("RIVALUTAZIONE", Testo)
    End Sub

    <Fact>
    Public Sub Intestazione_CommittenteSvuotatoNonTieneLeVecchieRighe()
        ' A client of two lines, cleared on Apri: none of its lines is written again.
        Programma.Nuova("RIM", Sub()
                                   Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                                                 f.txtIntestazione1.Text = "Comune di Prova" & vbCrLf & "Via Roma 1"
                                                                                 f.cmdOK.PerformClick()
                                                                             End Sub)
                                   Finestre.Prevedi(Of PIA_5_P_RIM)(Sub(f)
                                                                       f.PiantaREG4.Valore = 200
                                                                       f.cmdPROCEDI.PerformClick()
                                                                   End Sub)
                               End Sub)
        Programma.Apri("RIM", Programma.Salvata("RIM"), Sub()
                                                            Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                                                                          f.txtIntestazione1.Text = ""
                                                                                                          f.cmdOK.PerformClick()
                                                                                                      End Sub)
                                                            Finestre.Prevedi(Of PIA_5_P_RIM)(Sub(f) f.cmdPROCEDI.PerformClick())
                                                        End Sub)
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal({"""RIM""", "0", """""", "0"}, File.ReadAllLines(Programma.Cartella & "$tempPIA").Take(4))
    End Sub

    <Fact>
    Public Sub Calcolo_FileDiAltroTipoRifiutato()
        ' A RIM parcel under a 373 name: CALCOLO 373 says the file is of another type.
        Dim Altro As String = Programma.Salvata("373")
        File.Copy(Inserisce(Of PIA_5_P_RIM)("RIM", True, Sub(f)
                                                              f.PiantaREG4.Valore = 200
                                                              f.cmdPROCEDI.PerformClick()
                                                          End Sub), Altro)
        Programma.Calcola("373", Altro, Eseguito:=False)
        Assert.Contains("ATTENZIONE n° 3/1", Finestre.Messaggi(0))
    End Sub
End Class
