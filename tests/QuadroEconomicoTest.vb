Imports LORLANO
Imports Microsoft.Win32

''' <summary>GADGET > Quadro economico di progetto: PIA_6_5_QE (Nuovo / Apri) con le scelte di PIA_6_5_QE_1.</summary>
<Collection("Programma")>
Public Class QuadroEconomicoTest
    Implements IDisposable

    ''' <summary>
    ''' Registry key holding the two choices that PIA_6_5_QE reads; the test overwrites both values
    ''' and puts back the previous ones in Dispose.
    ''' </summary>
    Private Const Chiave As String = "HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità"
    ''' <summary>
    ''' A new folder name for each test instance, so saved quadri and reports never meet files from
    ''' another run; Dispose deletes it recursively.
    ''' </summary>
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "pia_qe_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly CartellaPia, CartellaCorrente, Editor As String
    ''' <summary>
    ''' Previous registry values, or Nothing where none existed.
    ''' </summary>
    Private ReadOnly Registro(1) As Object

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Cartella, "QE"))
        ' The globals are saved before being replaced, so Dispose can restore them even if a test
        ' fails.
        CartellaPia = gsCartellaPia : CartellaCorrente = Directory.GetCurrentDirectory() : Editor = gsEDITOR
        gsCartellaPia = Cartella & "\"
        gsEDITOR = "true"
        Registro(0) = Registry.GetValue(Chiave, "QE_Contabilità", Nothing)
        Registro(1) = Registry.GetValue(Chiave, "QE_CollaudoStatico", Nothing)
        ' Every test starts with both choices set to "1", written before any form opens.
        Scelte("1", "1")
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gsCartellaPia = CartellaPia : gsEDITOR = Editor
        ' The current directory is restored, since the form may change it while saving or opening.
        Directory.SetCurrentDirectory(CartellaCorrente)
        ' A value that was missing before the test comes back as an empty string, not as a deleted
        ' value.
        Registry.SetValue(Chiave, "QE_Contabilità", If(Registro(0), ""))
        Registry.SetValue(Chiave, "QE_CollaudoStatico", If(Registro(1), ""))
        Directory.Delete(Cartella, True)
    End Sub

    ' As PIA_6_5_QE_1.ESCI_Click stores them.
    Private Shared Sub Scelte(ByVal Contabilita As String, ByVal CollaudoStatico As String)
        Registry.CurrentUser.CreateSubKey("Software\Valvirex\Pia\QE_Contabilità").Dispose()
        Registry.SetValue(Chiave, "QE_Contabilità", Contabilita)
        Registry.SetValue(Chiave, "QE_CollaudoStatico", CollaudoStatico)
    End Sub

    ''' <summary>
    ''' An empty Quadro opens the form as Nuovo, a path opens it as Apri. ShowDialog blocks while
    ''' the handler queued with Finestre.Prevedi drives the form.
    ''' </summary>
    Private Shared Sub Mostra(ByVal Quadro As String)
        Dim pX As New PIA_6_5_QE
        pX.QuadroEsistente = Quadro
        pX.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        pX.Dispose()
    End Sub

    <Fact>
    Public Sub QuadroCalcolatoSalvatoERiaperto()
        Dim Calcolati As Double() = Nothing, Riletti As Double() = Nothing, Classi As String = ""
        ' Index map used by the asserts: 0-1 LAV_I5, 8 PRE_ILC1, 10 QE_I1, 11 QE_I13, 12 QE_I14,
        ' 15 QE_I20, 16 QE_I21.
        Dim Leggi = Function(f As PIA_6_5_QE) New Double() {f.LAV_I5_C1.Valore, f.LAV_I5_C2.Valore, f.I8_C1.Valore, f.I8_C2.Valore, f.I12_C1.Valore,
                                                              f.ONOR_O1.Valore, f.ONOR_O2.Valore, f.ONOR_O4.Valore, f.PRE_ILC1.Valore, f.ToTAltriOnorari.Valore,
                                                              f.QE_I1.Valore, f.QE_I13.Valore, f.QE_I14.Valore, f.QE_I15.Valore, f.QE_I17.Valore, f.QE_I20.Valore, f.QE_I21.Valore}
        Dim NomeFile As String = Path.Combine(Cartella, "QE", "Prova.QE")

        Finestre.Prevedi(Of PIA_6_5_QE)(
            Sub(f)
                f.LAV_C_1.Text = "1c" : f.LAV_I2_C1.Valore = 400000 : f.LAV_I3_C1.Valore = 100000
                f.LAV_LavoroVero1.Checked = True : f.LAV_MC1.Checked = True
                f.LAV_C_2.Text = "3b" : f.LAV_I2_C2.Valore = 200000 : f.LAV_LavoroVero2.Checked = True
                f.PRE_PP_PB1.Text = "a+b" : f.PRE_PD_PB1.Text = "c" : f.PRE_DL_PB1.Text = "l" : f.PRE_PD_PB2.Text = "c+d"
                f.PRE_TLC1.Text = "1"
                f.ONOR_O1.Valore = 10000
                f.QE_I17.Valore = 1234
                ' Values are read only after CALCOLA, because the form's totals come from the
                ' calculation.
                f.CALCOLA.PerformClick()
                Calcolati = Leggi(f)
                f.STAMPA.PerformClick()
                ' The file name is queued after STAMPA and just before ESCI, so it serves the save
                ' made on exit, which the second Mostra reopens.
                Finestre.PrevediFile(NomeFile)
                f.ESCI.PerformClick()
            End Sub)
        Mostra("")

        Finestre.Prevedi(Of PIA_6_5_QE)(
            Sub(f)
                ' Text fields and a checkbox are captured to show that the inputs were restored
                ' along with the results.
                Classi = f.LAV_C_1.Text & " " & f.LAV_C_2.Text & " " & f.PRE_PD_PB2.Text & " " & f.LAV_MC1.Checked
                ' Apri shows the saved quadro calculated, before CALCOLA is pressed.
                Riletti = Leggi(f)
                f.Close()
            End Sub)
        Mostra(NomeFile)

        ' Every queued handler ran and no message was shown.
        Assert.True(Finestre.TutteEseguite)
        Assert.Empty(Finestre.Messaggi)
        ' By hand: works 400000 + 100000 and 200000, all effective; IVA 20% on 700000.
        Assert.Equal({500000.0, 200000.0}, Calcolati.Take(2))
        Assert.Equal(700000.0, Calcolati(10))
        Assert.Equal(140000.0, Calcolati(12))
        Assert.Equal(500000.0, Calcolati(8))     ' class 1 is accounted as contabile class 1
        ' Somme a disposizione: 0,3% + 0,15% + 3% of 700000, IVA, altri oneri 1234, and the
        ' technical expenses with 2% contributions and 20% IVA on both.
        Assert.Equal(2100 + 1050 + 140000 + 1234 + 21000 + Calcolati(11) * 1.224, Calcolati(15), 2)
        ' The grand total is the works total plus the somme a disposizione.
        Assert.Equal(Calcolati(10) + Calcolati(15), Calcolati(16), 2)
        Assert.Contains("QUADRO ECONOMICO DI PROGETTO", File.ReadAllText(Path.Combine(Cartella, "QE", "QUADRO.RTF")))
        ' The temporary file must be gone once the print and save are done.
        Assert.False(File.Exists(Path.Combine(Cartella, "QE", "QE.TMP")))
        Assert.Equal("1c 3b c+d True", Classi)
        Assert.Equal(Calcolati, Riletti)
    End Sub
    <Fact>
    Public Sub OnorarioClasseComeInESL()
        ' ESL: one lot of class 1c, 500000 designed and directed, the same services as below, with
        ' no accessory fees: its fee note's total is the fee.
        Dim OnorarioQE, OnorarioESL As Double
        Programma.Prepara()
        ' Try/Finally pairs Prepara with Ripristina, so the shared state is restored even if the
        ' ESL calculation throws.
        Try
            gcaTipoDiPercentuale = "ASSEGNATA"
            Dim n As Integer = FreeFile()
            FileOpen(n, Programma.Salvata("ESL"), OpenMode.Output)
            WriteLine(n, "ESL", 0, "", 0, "", 0, "", 0, "", "NORMALE", 1, "NO", False, 0, "", "", "")
            ' A lot of class 1c worth 500000, with services a+b+c+f and m+q+s plus l and l2+l4.
            ' The QE form below spreads the same letters over its design, detail, executive and
            ' supervision fields.
            WriteLine(n, "1c", 500000, 0, 0, 500000, 0, "a+b+c+f", "m+q+s", "", "", "", "", "l", "l2+l4", 1, False, "")
            WriteLine(n, "A", 0, 0, "", 0, 0, 0)
            FileClose(n)
            ' The ESL fee is the amount on the fee note line labelled with the total.
            OnorarioESL = Programma.Importo(Programma.Calcola("ESL", Programma.Salvata("ESL")), "TOTALE (Onorari e Compensi)")
            Assert.Empty(Finestre.Messaggi)
        Finally
            Programma.Ripristina()
        End Try
        Finestre.Prevedi(Of PIA_6_5_QE)(
            Sub(f)
                f.LAV_C_1.Text = "1c" : f.LAV_I2_C1.Valore = 500000
                f.PRE_PP_PB1.Text = "a+b" : f.PRE_PP_PI1.Text = "m" : f.PRE_PD_PB1.Text = "c" : f.PRE_PD_PI1.Text = "q"
                f.PRE_PE_PB1.Text = "f" : f.PRE_PE_PI1.Text = "s" : f.PRE_DL_PB1.Text = "l" : f.PRE_DL_PI1.Text = "l2+l4"
                f.CALCOLA.PerformClick()
                ' I8_C1 is the QE fee for the class 1 works.
                OnorarioQE = f.I8_C1.Valore
                f.Close()
            End Sub)
        Mostra("")

        ' This assert keeps the comparison below from passing with both fees at zero.
        Assert.True(OnorarioESL > 0)
        Assert.Equal(OnorarioESL, OnorarioQE, 2)
    End Sub
End Class
