Partial Public NotInheritable Class PIA_6_5_QE

    'scelte di PIA_6_5_QE_1: "1" DM 4-4-2001, "2" concordata, "3" file personalizzato
    Private Const sChiaveQE As String = "HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità"

    Private Function SceltaQE(ByVal sValore As String) As String
        ' A missing value counts as option 1, as PIA_6_5_QE_1 shows it.
        Dim sScelta As String = CStr(My.Computer.Registry.GetValue(sChiaveQE, sValore, Nothing))
        ' In VB a String compared with = to Nothing also matches an empty string, so an empty
        ' registry value yields "1" just as a missing one does; callers only test whether the
        ' result is "2".
        If sScelta = Nothing Then sScelta = "1"
        Return sScelta
    End Function

#Region "Onorari"

    'Onorario D.M. 4-4-2001 di una classe per le prestazioni date per fase ("a+b+...")
    Private Function OnorarioClasse(ByVal Classe As String, ByVal Importo As Double, ByVal PP_PB As String, ByVal PP_PI As String,
                                    ByVal PD_PB As String, ByVal PD_PI As String, ByVal PE_PB As String, ByVal PE_PI As String,
                                    ByVal DL_PB As String, ByVal DL_PI As String) As Double
        ' Only dPercentuale is read after PercentualeDoppia fills all three, so every phase part
        ' below is priced at the first percentage of tariff 6.
        Dim dSeparatore, dPercentuale, dPercentualeOltre As Double
        Dim dOnorario As Double = 0

        ' A missing class or a zero amount returns 0 before any table is consulted, so the rate
        ' routines are never reached for an empty column.
        If Classe = "" OrElse Importo = 0 Then Return 0

        ' Runs on every call, ahead of PercentualeDoppia and the eight rate lookups in the loop.
        AssegnaValoriAliquote()
        PercentualeDoppia(Classe, "6", Importo, dSeparatore, dPercentuale, dPercentualeOltre)

        ' Each part is priced as ESL prices it: rate x percentage x amount, cut to two decimals.
        For Each dAliquota As Double In {AliquotaBaseDellaFase("PP", PP_PB, Classe), AliquotaIntegrativaDellaFase("PP", PP_PI, Classe),
                                         AliquotaBaseDellaFase("PD", PD_PB, Classe), AliquotaIntegrativaDellaFase("PD", PD_PI, Classe),
                                         AliquotaBaseDellaFase("PE", PE_PB, Classe), AliquotaIntegrativaDellaFase("PE", PE_PI, Classe),
                                         AliquotaBaseDellaFase("DL", DL_PB, Classe), AliquotaIntegrativaDellaFase("DL", DL_PI, Classe)}
            ' Each phase string such as "a+b" yields a base rate and an integrative rate, eight
            ' values in all; a zero rate contributes nothing, so ScriveONORARIO is called only for
            ' parts that add to the fee.
            If dAliquota <> 0 Then
                ' The values ScriveONORARIO returns are summed, so the class fee is the total of
                ' up to eight separately rounded parts.
                dOnorario += ScriveONORARIO(12, "", dAliquota, -2, dPercentuale, 30, Importo, -2, 0.0, 0, 0, 0, False, False, Nothing, False)
            End If
        Next
        Return dOnorario
    End Function

    Private Sub CalcoloOnorario_Sicurezza()
        ' O1 is typed by the user; its accessory fee is a plain percentage of it, e.g. O1 = 2000
        ' with ONOR_Perc_CA_1 = 10 gives CA1 = 200.
        CA1.Valore = ONOR_O1.Valore * ONOR_Perc_CA_1.Valore / 100
    End Sub

    Private Sub CalcoloOnorario_CollaudoAmministrativo()
        Dim dPercentuale As Double
        ' Tabella C (senza riparto) sui lavori a base di appalto, come il certificato di regolare
        ' esecuzione di ESL.
        Dim dImporto As Double = LAV_I7_C1.Valore + LAV_I7_C2.Valore + LAV_I7_C3.Valore + LAV_I7_C4.Valore

        ' CollaudoAmministrativo fills dPercentuale by reference; a zero result means the table
        ' gives no fee for this amount.
        CollaudoAmministrativo(5, dImporto, dPercentuale, 1)
        If dPercentuale = 0 Then
            ONOR_O2.Valore = 0
        Else
            ONOR_O2.Valore = ScriveONORARIO(5, "", dPercentuale, CifreDecimali(dImporto) + 100, dImporto, -2, 0, 0, 0, 0, 0, 0, False, False, Nothing, False)
        End If
        ' Recomputed on both branches, so CA2 falls to 0 whenever O2 does.
        CA2.Valore = ONOR_O2.Valore * ONOR_Perc_CA_CA.Valore / 100
    End Sub

    Private Sub CalcoloOnorario_CollaudoStatico()
        Dim dImporto As Double = 0
        Dim Percentuali As PiaClassePercentuali

        ' Concordata: l'onorario è quello immesso.
        If SceltaQE("QE_CollaudoStatico") <> "2" Then
            ' Only the columns ticked in LAV_CS_1..4 count toward the tested amount.
            If LAV_CS_1.Checked Then dImporto += LAV_I5_C1.Valore
            If LAV_CS_2.Checked Then dImporto += LAV_I5_C2.Valore
            If LAV_CS_3.Checked Then dImporto += LAV_I5_C3.Valore
            If LAV_CS_4.Checked Then dImporto += LAV_I5_C4.Valore

            ' Cleared first so that a fee left from an earlier calculation does not survive when
            ' no ticked column has works.
            ONOR_O3.Valore = 0
            If dImporto <> 0 Then
                Percentuali = New PiaClassePercentuali
                Percentuali.Tipo = "COS"
                Percentuali.Tariffa = "5"
                Percentuali.Importo = dImporto
                ' Percentuali(0) is the separator, (1) the first percentage and (2) the second;
                ' with, say, separator 100000, 1% and 0.5% on 150000 the fee is 1000 + 50000 × 0.5
                ' / 100 = 1250.
                If Percentuali.DoppiaPercentuale Then
                    ' Up to the separator at the first percentage, beyond it at the second.
                    ONOR_O3.Valore = Percentuali(0) * Percentuali(1) / 100 + (dImporto - Percentuali(0)) * Percentuali(2) / 100
                Else
                    ONOR_O3.Valore = dImporto * Percentuali(1) / 100
                End If
            End If
        End If
        ' In option "2" ONOR_O3 keeps the typed value, and only its accessory fee is recalculated
        ' here.
        CA3.Valore = ONOR_O3.Valore * ONOR_Perc_CA_CS.Valore / 100
    End Sub

    Private Sub CalcoloOnorario_Contabilità()
        Dim Calcolo As New PiaClasseOnorarioContabilità
        Dim nLotti As Integer = 0

        ' Concordata: l'onorario è quello immesso.
        If SceltaQE("QE_Contabilità") <> "2" Then
            ' Tabella E, periodo tariffario 5 come in ESL: classe contabile 1 e 2.
            If PRE_ILC1.Valore <> 0 Then
                ' Lots are numbered from 1 and compacted: if only PRE_ILC2 has an amount, it
                ' becomes lot 1 with class "2".
                nLotti += 1
                Calcolo(nLotti) = New LottoContabile("1", "5", PRE_TLC1.Text, PRE_ILC1.Valore)
            End If
            If PRE_ILC2.Valore <> 0 Then
                nLotti += 1
                Calcolo(nLotti) = New LottoContabile("2", "5", PRE_TLC2.Text, PRE_ILC2.Valore)
            End If
            Calcolo.NumeroLotti = nLotti
            ' Whether the fee is worked out on the combined amount of the lots comes from the
            ' shared flag g_cont_ImportoCongiunto.
            Calcolo.CalcoloSuImportoTotale = g_cont_ImportoCongiunto
            ' OnorarioContabilità is read only when at least one lot exists; with none the fee is
            ' 0.
            If nLotti = 0 Then ONOR_O4.Valore = 0 Else ONOR_O4.Valore = Calcolo.OnorarioContabilità
        End If
        CA4.Valore = ONOR_O4.Valore * ONOR_Perc_CA_Cont.Valore / 100
    End Sub

    Private Sub CalcoloOnorario_SupportoRUP()
        ' ONOR_O5 has no calculation of its own; only its accessory fee is derived.
        CA5.Valore = ONOR_O5.Valore * ONOR_Perc_CA_RUP.Valore / 100
    End Sub

    Private Sub Calcolo_TotaleAltriOnorari()
        ' ONOR_CA7 is computed here rather than in a CalcoloOnorario_ routine, and it is not
        ' reduced below.
        ONOR_CA7.Valore = ONOR_O7.Valore * ONOR_Perc_CA_Altro.Valore / 100

        ' Each fee and its accessory fee are reduced by their own percentage; rilievi and altre
        ' prestazioni have no reduction.
        ToTAltriOnorari.Valore = ONOR_O1.Valore * (1 - ONOR_R2_O.Valore / 100) + ONOR_O2.Valore * (1 - ONOR_R3_O.Valore / 100) +
                                 ONOR_O3.Valore * (1 - ONOR_R4_O.Valore / 100) + ONOR_O4.Valore * (1 - ONOR_R5_O.Valore / 100) +
                                 ONOR_O5.Valore * (1 - ONOR_R6_O.Valore / 100) + ONOR_O6.Valore + ONOR_O7.Valore
        ' These totals read CA1..CA5, so the CalcoloOnorario_ routines must run before this one.
        ' Fee n is paired with the reduction field numbered n + 1: e.g. O2 = 1000 with ONOR_R3_O =
        ' 20 contributes 800.
        ToTAltriCA.Valore = CA1.Valore * (1 - ONOR_R2_CA.Valore / 100) + CA2.Valore * (1 - ONOR_R3_CA.Valore / 100) +
                            CA3.Valore * (1 - ONOR_R4_CA.Valore / 100) + CA4.Valore * (1 - ONOR_R5_CA.Valore / 100) +
                            CA5.Valore * (1 - ONOR_R6_CA.Valore / 100) + ONOR_CA7.Valore
    End Sub

#End Region

#Region "Quadro economico"

    Private Sub TrasferisciLavori_AQuadroEconomico()
        ' QE_I1 is the base for rows 2, 3, 14, 18 and 19 in Aggiorna_QuadroEconomico, so it must
        ' be set before that routine runs.
        QE_I1.Valore = LAV_I7_C1.Valore + LAV_I7_C2.Valore + LAV_I7_C3.Valore + LAV_I7_C4.Valore
    End Sub

    Private Sub TrasferisciOnorari_AQuadroEconomico()
        'spese tecniche: onorari delle classi eventualmente ridotti e altre spese tecniche
        QE_I13.Valore = I12_C1.Valore + I12_C2.Valore + I12_C3.Valore + I12_C4.Valore + ToTAltriOnorari.Valore + ToTAltriCA.Valore
    End Sub

    Private Sub Aggiorna_QuadroEconomico()
        QE_I2.Valore = QE_I1.Valore * QE_P2.Valore / 100
        QE_I3.Valore = QE_I1.Valore * QE_P3.Valore / 100
        QE_I14.Valore = QE_I1.Valore * QE_P14.Valore / 100
        ' Rows 15 and 16 are based on the technical expenses QE_I13 rather than on the works.
        QE_I15.Valore = QE_I13.Valore * QE_P15.Valore / 100
        ' Row 16 is applied to I13 plus I15, so it must follow the line above; e.g. I13 = 10000,
        ' P15 = 4, P16 = 22 gives I15 = 400 and I16 = 10400 × 22 / 100 = 2288.
        QE_I16.Valore = (QE_I13.Valore + QE_I15.Valore) * QE_P16.Valore / 100
        QE_I18.Valore = QE_I1.Valore * QE_P18.Valore / 100
        QE_I19.Valore = QE_I1.Valore * QE_P19.Valore / 100

        ' Rows 2 to 19 are summed, including those just recomputed, so the percentage rows must be
        ' updated first; I21 then adds the works to get the grand total.
        QE_I20.Valore = QE_I2.Valore + QE_I3.Valore + QE_I4.Valore + QE_I5.Valore + QE_I6.Valore + QE_I7.Valore + QE_I8.Valore +
                        QE_I9.Valore + QE_I10.Valore + QE_I11.Valore + QE_I12.Valore + QE_I13.Valore + QE_I14.Valore +
                        QE_I15.Valore + QE_I16.Valore + QE_I17.Valore + QE_I18.Valore + QE_I19.Valore
        QE_I21.Valore = QE_I1.Valore + QE_I20.Valore
    End Sub

#End Region

#Region "Eventi"

    Private Sub Lavori_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        LAV_I2_C1.TextChanged, LAV_I2_C2.TextChanged, LAV_I2_C3.TextChanged, LAV_I2_C4.TextChanged,
        LAV_I3_C1.TextChanged, LAV_I3_C2.TextChanged, LAV_I3_C3.TextChanged, LAV_I3_C4.TextChanged,
        LAV_I4_C1.TextChanged, LAV_I4_C2.TextChanged, LAV_I4_C3.TextChanged, LAV_I4_C4.TextChanged,
        LAV_I6_C1.TextChanged, LAV_I6_C2.TextChanged, LAV_I6_C3.TextChanged, LAV_I6_C4.TextChanged,
        LAV_LavoroVero1.CheckStateChanged, LAV_LavoroVero2.CheckStateChanged, LAV_LavoroVero3.CheckStateChanged, LAV_LavoroVero4.CheckStateChanged

        ' Rows 2, 3, 4 and 6 and the LavoroVero ticks are inputs; any change to them triggers a
        ' recalculation of the works table.
        CalcoloLavori_InQuadroLavori()
    End Sub

    Private Sub PIA_6_5_QE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        ' Concordata: l'onorario si immette.
        ONOR_O3.ReadOnly = SceltaQE("QE_CollaudoStatico") <> "2"
        ' The fee boxes are editable only in the agreed-fee option "2", the case in which
        ' CalcoloOnorario_CollaudoStatico and CalcoloOnorario_Contabilità leave them untouched.
        ONOR_O4.ReadOnly = SceltaQE("QE_Contabilità") <> "2"

        ' An empty path means a new quadro: the controls keep their defaults and nothing is
        ' calculated.
        If mQuadroEsistente = "" Then Exit Sub

        ' LETTURA DEL QUADRO, nello stesso ordine in cui ESCI_Click lo scrive
        Dim iNumFile As Integer = FreeFile()
        Try
            ' Each value is read positionally, so the order of the reads below must match the
            ' writer field for field; adding a field means changing both sides.
            FileOpen(iNumFile, mQuadroEsistente, OpenMode.Input)
            LeggeTesti(iNumFile, LAV_C_1, LAV_C_2, LAV_C_3, LAV_C_4)
            LeggeValori(iNumFile, LAV_I2_C1, LAV_I2_C2, LAV_I2_C3, LAV_I2_C4)
            LeggeValori(iNumFile, LAV_I3_C1, LAV_I3_C2, LAV_I3_C3, LAV_I3_C4)
            LeggeValori(iNumFile, LAV_I4_C1, LAV_I4_C2, LAV_I4_C3, LAV_I4_C4)
            LeggeValori(iNumFile, LAV_I6_C1, LAV_I6_C2, LAV_I6_C3, LAV_I6_C4)
            LeggeSpunte(iNumFile, LAV_LavoroVero1, LAV_LavoroVero2, LAV_LavoroVero3, LAV_LavoroVero4)
            LeggeSpunte(iNumFile, LAV_MC1, LAV_MC2, LAV_MC3, LAV_MC4)
            LeggeSpunte(iNumFile, LAV_CS_1, LAV_CS_2, LAV_CS_3, LAV_CS_4)

            LeggeTesti(iNumFile, PRE_PP_PB1, PRE_PP_PB2, PRE_PP_PB3, PRE_PP_PB4)
            LeggeTesti(iNumFile, PRE_PP_PI1, PRE_PP_PI2, PRE_PP_PI3, PRE_PP_PI4)
            LeggeTesti(iNumFile, PRE_PD_PB1, PRE_PD_PB2, PRE_PD_PB3, PRE_PD_PB4)
            LeggeTesti(iNumFile, PRE_PD_PI1, PRE_PD_PI2, PRE_PD_PI3, PRE_PD_PI4)
            LeggeTesti(iNumFile, PRE_PE_PB1, PRE_PE_PB2, PRE_PE_PB3, PRE_PE_PB4)
            LeggeTesti(iNumFile, PRE_PE_PI1, PRE_PE_PI2, PRE_PE_PI3, PRE_PE_PI4)
            LeggeTesti(iNumFile, PRE_DL_PB1, PRE_DL_PB2, PRE_DL_PB3, PRE_DL_PB4)
            LeggeTesti(iNumFile, PRE_DL_PI1, PRE_DL_PI2, PRE_DL_PI3, PRE_DL_PI4)
            LeggeTesti(iNumFile, PRE_TLC1, PRE_TLC2)

            ' Of the fees, only O1 to O5 and O7 are stored; the others are derived by the
            ' calculation.
            LeggeValori(iNumFile, ONOR_R1_O, ONOR_R1_CA, ONOR_O1, ONOR_O2, ONOR_O3, ONOR_O4, ONOR_O5, ONOR_O7)

            LeggeValori(iNumFile, QE_P2, QE_I2, QE_P3, QE_I3)
            LeggeValori(iNumFile, QE_I4, QE_I5, QE_I6, QE_I7, QE_I8, QE_I9, QE_I10, QE_I11, QE_I12)
            LeggeValori(iNumFile, QE_P14, QE_P15, QE_P16, QE_I17, QE_P18, QE_P19)
            FileClose(iNumFile)
            ' Only the inputs are saved: the quadro is calculated again as CALCOLA does.
            CalcoloGenerale()
        Catch exc As Exception
            ' Any read failure, such as a short file or a field of the wrong type, lands here; the
            ' controls filled before the failure keep their new values and CalcoloGenerale is not
            ' run.
            FileClose(iNumFile)
            ErroreIO(3, mQuadroEsistente, exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Performs one Input per control, in the order the controls are passed; ParamArray lets a call
    ''' pass two boxes, as for PRE_TLC1/2, or four.
    ''' </summary>
    Private Sub LeggeTesti(ByVal iNumFile As Integer, ByVal ParamArray Caselle() As Control)
        Dim sTesto As String = ""
        For Each Casella As Control In Caselle
            Input(iNumFile, sTesto)
            Casella.Text = sTesto
        Next
    End Sub

    ''' <summary>
    ''' Same as LeggeTesti, but reads each field as a Double into a numeric box.
    ''' </summary>
    Private Sub LeggeValori(ByVal iNumFile As Integer, ByVal ParamArray Caselle() As BoxNumerico.BoxNumerico)
        Dim dValore As Double
        For Each Casella As BoxNumerico.BoxNumerico In Caselle
            Input(iNumFile, dValore)
            Casella.Valore = dValore
        Next
    End Sub

    ''' <summary>
    ''' Same as LeggeTesti, but reads each field as a Boolean into a check box.
    ''' </summary>
    Private Sub LeggeSpunte(ByVal iNumFile As Integer, ByVal ParamArray Caselle() As CheckBox)
        Dim bValore As Boolean
        For Each Casella As CheckBox In Caselle
            Input(iNumFile, bValore)
            Casella.Checked = bValore
        Next
    End Sub

    Private Sub STAMPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STAMPA.Click
        ' The output file has a fixed name and is overwritten on each print.
        Dim sNomeFile As String = gsCartellaPia & "QE\QUADRO.RTF"
        ' Righe and Importi are paired by index, 21 entries each, so Label66 is the caption
        ' printed beside QE_I21.
        Dim Righe() As Label = {QE_Q1, QE_Q2, QE_Q3, QE_Q4, QE_Q5, QE_Q6, QE_Q7, QE_Q8, QE_Q9, QE_Q10, QE_Q11, QE_Q12, QE_Q13,
                                QE_Q14, QE_Q15, QE_Q16, QE_Q17, QE_Q18, QE_Q19, QE_Q20, Label66}
        Dim Importi() As BoxNumerico.BoxNumerico = {QE_I1, QE_I2, QE_I3, QE_I4, QE_I5, QE_I6, QE_I7, QE_I8, QE_I9, QE_I10, QE_I11, QE_I12, QE_I13,
                                                    QE_I14, QE_I15, QE_I16, QE_I17, QE_I18, QE_I19, QE_I20, QE_I21}
        Dim Classi() As String = {LAV_C_1.Text, LAV_C_2.Text, LAV_C_3.Text, LAV_C_4.Text}
        Dim Lavori() As Double = {LAV_I5_C1.Valore, LAV_I5_C2.Valore, LAV_I5_C3.Valore, LAV_I5_C4.Valore}
        Dim Onorari() As Double = {I12_C1.Valore, I12_C2.Valore, I12_C3.Valore, I12_C4.Valore}

        giFileOutput = FreeFile()
        FileOpen(giFileOutput, sNomeFile, OpenMode.Output)
        Scrivi_HEADERFileStampa(giFileOutput, "P")
        Stampa_StringaCentrata(giFileOutput, "QUADRO ECONOMICO DI PROGETTO", 0, True, True, 28, 20)
        Stampa_RigheVuote(giFileOutput, 1)

        Stampa_Paragrafo(giFileOutput, 0, "LAVORI E ONORARI PER CLASSE/CATEGORIA", True)
        For i As Integer = 0 To 3
            ' A column with an empty Classe/Categoria is left out of the printout.
            If Classi(i) <> "" Then
                Stampa_Paragrafo(giFileOutput, 5, "CLASSE/CATEGORIA : " & Classi(i), True)
                ScriveIMPORTO(9, "Importo complessivo lavori", Lavori(i), 52)
                ScriveIMPORTO(9, "Onorario totale eventualmente ridotto", Onorari(i), 52)
            End If
        Next
        ScriveIMPORTO(5, "Totale altre spese tecniche (onorari)", ToTAltriOnorari.Valore, 52)
        ScriveIMPORTO(5, "Totale altre spese tecniche (compensi accessori)", ToTAltriCA.Valore, 52)
        Stampa_RigheVuote(giFileOutput, 1)

        Stampa_Paragrafo(giFileOutput, 0, "QUADRO ECONOMICO", True)
        For i As Integer = 0 To Righe.Length - 1
            ' The first row, the totals and the final amount are in bold.
            ScriveIMPORTO(5, Righe(i).Text, Importi(i).Valore, 52, i = 0 OrElse i >= 19)
            ' Rules are drawn after the works row (index 0) and after row 19 (index 18), which
            ' sets off the two totals below.
            If i = 0 OrElse i = 18 Then TracciaLinea(5, 70)
        Next
        Finalizza_FileRTF(giFileOutput)
        FileClose(giFileOutput)

        ' Come per le parcelle il documento si apre nel word processor.
        Shell(gsEDITOR + " " + Chr(34) + sNomeFile + Chr(34), 1)
    End Sub

    Private Sub Schede_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schede.SelectedIndexChanged
        ' Each tab shows the works as they stand when it is opened.
        CalcoloLavori_InQuadroLavori()
        Trasferisce_DatiLavori_inQuadroPrestazioni()
        TrasferisciLavoriContabili_InQuadroPrestazioni()
        Trasferisce_DatiLavori_inQuadroOnorari()
    End Sub

    ''' <summary>
    ''' Like "[1-9]*" requires the first character to be a digit 1 to 9: with works in a column,
    ''' "1/a" passes while "a1" or an empty box fails, and e.Cancel keeps the user on the tab.
    ''' </summary>
    Private Sub TabPage1_LAVORI_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TabPage1_LAVORI.Validating
        ' A column with works needs its Classe/Categoria, starting with the class number (1/a, 1/b...).
        If (LAV_I5_C1.Valore <> 0 AndAlso Not LAV_C_1.Text Like "[1-9]*") OrElse
           (LAV_I5_C2.Valore <> 0 AndAlso Not LAV_C_2.Text Like "[1-9]*") OrElse
           (LAV_I5_C3.Valore <> 0 AndAlso Not LAV_C_3.Text Like "[1-9]*") OrElse
           (LAV_I5_C4.Valore <> 0 AndAlso Not LAV_C_4.Text Like "[1-9]*") Then
            Attenzione(3, 4)
            e.Cancel = True
        End If
    End Sub

#End Region

End Class
