Imports LORLANO

''' <summary>
''' Onorario per misure e contabilità (Tabella E): the form CALCOLI a VIDEO > ONORARIO CONTABILITÀ
''' LAVORI and the engine it shares with the fee note routine CalcolaEStampaOnorarioContabilità
''' (whose fee note is checked through an INF parcel, ParcellePES_SIC_INFTest).
''' Band rates are the class's PercentualiFasce times the tariff factor (1.9044 for tariff 5), cut to five
''' decimals: band 1 1.83965%, band 2 1.68634%, band 3 1.53304%, band 4 1.22643%; class 2 x 0.7.
''' Each line's fee is cut to cents.
''' </summary>
<Collection("Programma")>
Public Class ContabilitaTest

    Private Shared Function Box(ByVal f As Form, ByVal Nome As String) As Control
        Return f.Controls.Find(Nome, True)(0)
    End Function

    <Fact>
    Public Sub Finestra_UnLottoDa10000_OnorarioECompensi()
        Dim Tipo As String = gcaTipoDiPercentuale, Perc As Double = gcaPercentualeAssegnata
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 20
        Dim Letti As New List(Of Double)
        Finestre.Azzera()
        Finestre.Prevedi(Of PIA_4_2_Contabilità)(
            Sub(f)
                CType(Box(f, "cboCLASSECONTABILE"), ComboBox).SelectedIndex = 0
                CType(Box(f, "cdImportoLotto"), BoxNumerico.BoxNumerico).Text = "10000"
                CType(Box(f, "SUCCESSIVO"), Button).PerformClick()
                For Each Nome In {"cdImportoTotale", "cdOnorario", "cdPercentualeCA", "cdOnorarioConCompensi"}
                    Letti.Add(CType(Box(f, Nome), BoxNumerico.BoxNumerico).Valore)
                Next
                CType(Box(f, "cmdESCI"), Button).PerformClick()
            End Sub)
        Try
            Using Finestra As New PIA_4_2_Contabilità
                Finestra.ShowDialog()
            End Using
        Finally
            gcaTipoDiPercentuale = Tipo : gcaPercentualeAssegnata = Perc
        End Try
        Assert.True(Finestre.TutteEseguite)
        ' Class I, tariff 1987, normal works: band 1 whole (2582,28 x 1,83965% = 47,50), the
        ' rest at band 2 (7417,72 x 1,68634% = 125,08); accessory fees 20% of 172,58 = 34,51.
        Assert.Equal({10000, 172.58, 20, 207.09}, Letti.Select(Function(v) Math.Round(v, 2)).ToArray())
    End Sub

    <Fact>
    Public Sub Finestra_LottoRivistoTieneIlSuoPeriodo()
        Dim Periodo As String = Nothing, Letto As Double
        Finestre.Azzera()
        Finestre.Prevedi(Of PIA_4_2_Contabilità)(
            Sub(f)
                Dim Lotto = Sub(Classe As Integer, Tariffa As String, Importo As String)
                                CType(Box(f, "cboCLASSECONTABILE"), ComboBox).SelectedIndex = Classe
                                Dim Periodi = CType(Box(f, "cboPeriodoTariffario"), ComboBox)
                                Periodi.SelectedIndex = Periodi.FindString(Tariffa)
                                CType(Box(f, "cdImportoLotto"), BoxNumerico.BoxNumerico).Text = Importo
                                CType(Box(f, "SUCCESSIVO"), Button).PerformClick()
                            End Sub
                Lotto(0, "3", "20000")
                Lotto(1, "5", "80000")
                CType(Box(f, "PRECEDENTE"), Button).PerformClick()
                CType(Box(f, "PRECEDENTE"), Button).PerformClick()
                Periodo = Box(f, "cboPeriodoTariffario").Text
                CType(Box(f, "SUCCESSIVO"), Button).PerformClick()
                Letto = CType(Box(f, "cdOnorario"), BoxNumerico.BoxNumerico).Valore
                CType(Box(f, "cmdESCI"), Button).PerformClick()
            End Sub)
        Using Finestra As New PIA_4_2_Contabilità
            Finestra.ShowDialog()
        End Using
        Assert.True(Finestre.TutteEseguite)
        Assert.StartsWith("3 - Tariffa 1976", Periodo)
        Assert.Equal(Onorario(g_cont_ImportoCongiunto, New LottoContabile("1", "3", "1", 20000), New LottoContabile("2", "5", "1", 80000)), Letto, 2)
    End Sub

    Private Shared Function Onorario(ByVal SuImportoTotale As Boolean, ByVal ParamArray Lotti() As LottoContabile) As Double
        Dim Calcolo As New PiaClasseOnorarioContabilità
        For I As Integer = 1 To Lotti.Length
            Calcolo(I) = Lotti(I - 1)
        Next
        Calcolo.NumeroLotti = Lotti.Length
        Calcolo.CalcoloSuImportoTotale = SuImportoTotale
        Return Calcolo.OnorarioContabilità
    End Function

    <Fact>
    Public Sub ClassiSeparate_OgniClasseSaleLeSueFasce()
        ' A small class 2 lot after a class I lot past band 1 pays only its own band 1 share.
        Assert.Equal(172.58 + 12.87, Onorario(False, New LottoContabile("1", "5", "1", 10000), New LottoContabile("2", "5", "1", 1000)), 2)
        ' A lot ending exactly on a band limit leaves nothing pending for the next lot of its class.
        ' 2082,28 and 500 at band 1 (38,30 + 9,19), the third lot at band 2 (16,86).
        Assert.Equal(38.3 + 9.19 + 16.86, Onorario(False, New LottoContabile("1", "5", "1", 2082.28), New LottoContabile("1", "5", "1", 500), New LottoContabile("1", "5", "1", 1000)), 2)
    End Sub

    <Fact>
    Public Sub Tronca_ScartoInNotazioneEsponenziale()
        ' 2582,28 - (1000 + 1582,28) is about 4,5E-13: cut to cents it is 0, not 4,54.
        Dim Scarto As Double = 2582.28 - (1000 + 1582.28)
        Assert.Equal(0.0, Tronca(Scarto, 2))
    End Sub
End Class
