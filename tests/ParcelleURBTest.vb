Imports LORLANO

''' <summary>
''' Strumenti urbanistici (URB), piano di risanamento e conservazione (strumento 4, 2/B): entered
''' through its windows, saved, reopened and calculated into PARCELLA.RTF.
''' </summary>
<Collection("Programma")>
Public Class ParcelleURBTest
    Implements IDisposable

    ''' <summary>
    ''' Prepara gives each test its own temporary program folder, saves the library's public globals
    ''' and resets the expected windows, so tests in the collection start from the same state.
    ''' </summary>
    Public Sub New()
        Programma.Prepara()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ripristina restores the globals and deletes the folder, then throws if any expected
        ' window failed its action, so such an error fails the test here.
        Programma.Ripristina()
    End Sub

    ' The strumento chosen (Scelta), then the plan's window driven by Compila and the hours window.
    Private Shared Function Risposte(ByVal Scelta As Action(Of PIA_5_C_ScelteVarie), ByVal Compila As Action(Of PIA_5_P_URB_2)) As Action
        ' Nothing runs yet: the action only queues answers, and Nuova or Apri call it before
        ' running the menu item.
        Return Sub()
                   Programma.Intestazione()
                   Finestre.Prevedi(Of PIA_5_C_ScelteVarie)(Scelta)
                   Finestre.Prevedi(Of PIA_5_P_URB_2)(Compila)
                   ' The hours window is confirmed as it stands, adding nothing to the fee.
                   Finestre.Prevedi(Of PIA_5_P_URB_3)(Sub(f) f.cmdPROCEDI.PerformClick())
               End Sub
    End Function

    <Fact>
    Public Sub PianoDiRisanamento_InseritoRiapertoECalcolato()
        Programma.Nuova("URB", Risposte(Sub(f)
                                            f.Opzione4.Checked = True
                                            f.cmdOK.PerformClick()
                                        End Sub,
                                        Sub(f)
                                            ' 10 ha and 10000 + 10000 mc give the amount checked
                                            ' by the calculation below.
                                            f.Superfice.Valore = 10 : f.VolumetriaE.Valore = 10000 : f.VolumetriaP.Valore = 10000
                                            f.cmdPROCEDI.PerformClick()
                                        End Sub))
        Assert.True(Finestre.TutteEseguite)

        Dim Letti As String = ""
        Programma.Apri("URB", Programma.Salvata("URB"),
                       Risposte(Sub(f)
                                    ' Letti is built across two answers, the choice window's
                                    ' first, which is the order the expected string assumes.
                                    Letti = f.Opzione4.Checked & " "
                                    f.cmdOK.PerformClick()
                                End Sub,
                                Sub(f)
                                    ' The trimmed title shows the 2/B plan window opened, not
                                    ' another strumento's.
                                    Letti &= f.Text.Trim() & " " & String.Join(";", f.Superfice.Valore, f.VolumetriaE.Valore, f.VolumetriaP.Valore)
                                    f.cmdPROCEDI.PerformClick()
                                End Sub))
        Assert.True(Finestre.TutteEseguite)
        Assert.Equal("True INPUT DATI PARCELLA PIANO .......... 2/B 10;10000;10000", Letti)

        ' 10 ha x 77,47 = 774,70 and 20000 mc x 0,0155 = 310,00 (twice the rate of strumento 3).
        Dim Testo As String = Programma.Calcola("URB", Programma.Salvata("URB"))
        ' 774,70 + 310,00 = 1084,70, written with Italian thousands and decimal separators.
        Assert.Contains("1.084,70", Testo)
        Assert.Empty(Finestre.Messaggi)

        ' A new plan after it starts from empty boxes; an engagement after the last date of
        ' CFATU.PIA (2010) takes its last factor, 1606,25%.
        File.Delete(Programma.Salvata("URB"))
        Dim Vuoti As String = ""
        Programma.Nuova("URB", Risposte(Sub(f)
                                            f.Opzione4.Checked = True
                                            f.cmdOK.PerformClick()
                                        End Sub,
                                        Sub(f)
                                            ' The boxes are read before being filled, so "0;0;0"
                                            ' shows nothing from the deleted plan remains.
                                            Vuoti = String.Join(";", f.Superfice.Valore, f.VolumetriaE.Valore, f.VolumetriaP.Valore)
                                            f.Superfice.Valore = 10 : f.VolumetriaE.Valore = 10000 : f.VolumetriaP.Valore = 10000
                                            ' A 2012 engagement lies past the 2010 end of the
                                            ' factor table, so the last factor applies.
                                            f.DateTimePicker1.Value = New Date(2012, 1, 1)
                                            f.cmdPROCEDI.PerformClick()
                                        End Sub))
        Assert.Equal("0;0;0", Vuoti)
        Assert.Contains("1606,25%", Programma.Calcola("URB", Programma.Salvata("URB")))
    End Sub
End Class
