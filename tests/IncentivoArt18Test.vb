Imports LORLANO

<Collection("Programma")>
Public Class IncentivoArt18Test
    ''' <summary>
    ''' Calls a private handler of the window by name through reflection, with the window as sender
    ''' and a CancelEventArgs for a name ending in Validating, EventArgs.Empty otherwise. A misspelt
    ''' name makes GetMethod return Nothing, so Invoke fails with a NullReferenceException.
    ''' </summary>
    Private Shared Sub Esegui(ByVal Finestra As PIA_6_2_Art18, ByVal Gestore As String)
        GetType(PIA_6_2_Art18).GetMethod(Gestore, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(Finestra, New Object() {Finestra, If(Gestore.EndsWith("Validating"), New ComponentModel.CancelEventArgs, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Each call writes the technicians' list again and points gsCartellaPia at its folder, with
    ''' the trailing "/". Finestre.Azzera runs before Show, so Messaggi starts empty. Show, not
    ''' ShowDialog, leaves the window modeless, so the test sets its controls directly.
    ''' </summary>
    Private Shared Function ApriFinestra() As PIA_6_2_Art18
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "pia_art18") & "/"
        Directory.CreateDirectory(Cartella)
        File.WriteAllText(Cartella & "TECNICI.PER", """NERI"",""ROSSI"",""BIANCHI"",""VERDI""" & vbCrLf)
        PiaModuloRutine.gsCartellaPia = Cartella
        Finestre.Azzera()
        Dim Finestra As New PIA_6_2_Art18
        Finestra.Show()
        Return Finestra
    End Function

    <Fact>
    Public Sub Ripartizione_TreTecniciSuFasiDiverse()
        Using Finestra = ApriFinestra()
            Finestra.cdImportoLavori.Valore = 1000000
            Esegui(Finestra, "cdImportoLavori_Leave")
            Finestra.cmdCALCOLA.PerformClick()
            ' 14.000 on 1.000.000 of works is 1,4 %.
            Assert.Equal(14000.0, Finestra.cdImportoIncentivo.Valore, 2)
            Finestra.NomeRUP.Text = "NERI"
            Esegui(Finestra, "NomeRUP_Leave")
            Finestra.btNome1.Text = "ROSSI" : Finestra.FaseB1.Checked = True
            Finestra.btNome2.Text = "BIANCHI" : Finestra.FaseD2.Checked = True
            Finestra.btNome3.Text = "VERDI" : Finestra.FaseE3.Checked = True
            Esegui(Finestra, "tpTecnici_Validated")
            Finestra.tbCalcoloRipartizione.SelectedTab = Finestra.tpRipartizione
            Esegui(Finestra, "RIPARTISCI_Click")

            ' fasi A, B, D, E: 10 + 50 + 20 + 5 per cento dell'incentivo
            Assert.Equal(11900.0, Finestra.cdImportoRipartito.Valore, 2)
            ' Each quota is the phase's share of 14.000: ROSSI on B gets 50 % = 7.000, BIANCHI on
            ' D gets 20 % = 2.800, and VERDI on E gets 5 % = 700. Phase A, 10 % = 1.400, goes to
            ' NERI as RUP.
            Assert.EndsWith("QUOTA INCENTIVO: 7.000,00", Finestra.gbTecnico1.Text)
            Assert.EndsWith("QUOTA INCENTIVO: 2.800,00", Finestra.gbTecnico2.Text)
            Assert.EndsWith("QUOTA INCENTIVO: 700,00", Finestra.gbTecnico3.Text)
            Assert.StartsWith(" Fase A - QUOTA di ciascuno: 1.400,00 - Responsabile", Finestra.fraFASE1.Text)
            Assert.Empty(Finestre.Messaggi)
        End Using
    End Sub

    <Fact>
    Public Sub Ripartizione_IncentivoNulloONessunaFase()
        Using Finestra = ApriFinestra()
            Esegui(Finestra, "RIPARTISCI_Click")
            ' No amount was entered, so exactly one message box is expected; Finestre closes it
            ' and the handler returns.
            Assert.Contains("L'INCENTIVO è nullo", Finestre.Messaggi.Single())

            Finestra.cdImportoLavori.Valore = 200000
            Esegui(Finestra, "cdImportoLavori_Leave")
            Finestra.cmdCALCOLA.PerformClick()
            Esegui(Finestra, "RIPARTISCI_Click")
            ' Messaggi keeps the first message, so the newest one is Last.
            Assert.Contains("Non sono state specificate le fasi eseguite", Finestre.Messaggi.Last())
            Assert.False(Finestra.cdImportoRipartito.Visible)
        End Using
    End Sub
End Class
