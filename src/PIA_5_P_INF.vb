''' <summary>
''' Collects the data of up to twenty lots, one lot at a time: a class, a tariff period, five
''' amounts and, for the amounts with a services button, a services selection. The lot shown is
''' indexed by mLotto, and stored lots sit in mDati(1) to mDati(mNumeroLotti). The arrow buttons
''' first call INPUTDATILOTTO, which validates and stores the lot on screen. They then move mLotto
''' and call VISUALIZZADATILOTTO, which reloads the controls; that raises the class and period
''' handlers, which enable or disable the amount boxes through Attiva_DisattivaBox. PROCEDI and
''' ABBANDONA only hide the form, so the caller can still read Abbandona, NumeroLotti and the
''' default indexer.
''' </summary>
Public NotInheritable Class PIA_5_P_INF
    ''' <summary>
    ''' Set to True only by cmdAbbandona_Click and reset to False at the end of a successful load.
    ''' </summary>
    Private mAbbandona As Boolean
    ''' <summary>
    ''' Count of stored lots; the loops of this form use slots 1 to mNumeroLotti and leave slot 0
    ''' unused.
    ''' </summary>
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Slots 0 to 20, so the highest lot number is 20.
    ''' </summary>
    Private mDati(20) As DatiLotto
    ''' <summary>
    ''' Receives the outcome of INPUTDATILOTTO; the arrow buttons move only when it is True.
    ''' </summary>
    Private mRiuscito As Boolean
    ''' <summary>
    ''' Stays 0 until the load succeeds, and the class and period handlers do nothing while it is 0.
    ''' Afterwards it can be mNumeroLotti + 1 for a lot not yet stored.
    ''' </summary>
    Private mLotto As Integer
    Private mLottoEsistente As Boolean
    ''' <summary>
    ''' Only slots 1 and 2 are filled, matching class "1" and "2".
    ''' </summary>
    Private sNomeClassi(2) As String
    ''' <summary>
    ''' Slots 1 to 5 hold the period names read from CFINF.PIA; the period digit indexes them
    ''' directly.
    ''' </summary>
    Private mPeriodiTariffari(5) As String
    ''' <summary>
    ''' Number of non-empty periods, kept as text and turned back into the upper bound of the period
    ''' list with CInt.
    ''' </summary>
    Private mTariffaMax As String

    ''' <summary>
    ''' ELIMINA and SUCCESSIVO are wired here, while the other buttons use Handles clauses. Adding a
    ''' Handles clause to either handler as well would make it run twice per click.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub

#Region " FUNZIONI DI SISTEMA "

    ''' <summary>
    ''' Read by the caller once the form is hidden, to tell an abandon from PROCEDI.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Public Property NumeroLotti() As Integer
        Get
            Return mNumeroLotti
        End Get
        Set(ByVal Valore As Integer)
            mNumeroLotti = Valore
        End Set
    End Property

    ''' <summary>
    ''' Index outside 0 to 20 reads slot 20 and makes the set do nothing; for example, index 25
    ''' returns mDati(20). A value that is not a DatiLotto makes CType throw.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            If (Index >= 0) And (Index <= 20) Then Return mDati(Index)
            Return mDati(20)
        End Get
        Set(ByVal Valore As Object)
            If (Index >= 0) And (Index <= 20) Then mDati(Index) = CType(Valore, DatiLotto)
        End Set
    End Property

    ''' <summary>
    ''' Loads the period names, fills the period list and shows lot 1. If the file cannot be read,
    ''' it leaves mLotto at 0, so the selection handlers stay inert.
    ''' </summary>
    Private Sub Pia5INF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim sScarto As String
        CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, "Elimina il lotto visualizzato.")
        ' The LP button has no red state, in line with Importo_Cambiato, which never colours the
        ' first button LightCoral.
        ToolTip1.SetToolTip(PrestazioniLP, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + ControlChars.NewLine + "VERDE  : LE PRESTAZIONI RISULTANO DATE.")
        ToolTip1.SetToolTip(PrestazioniLS, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + ControlChars.NewLine + "VERDE  : LE PRESTAZIONI RISULTANO DATE." + ControlChars.NewLine + "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(PrestazioniLV, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + ControlChars.NewLine + "VERDE  : LE PRESTAZIONI RISULTANO DATE." + ControlChars.NewLine + "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(PrestazioniLD, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + ControlChars.NewLine + "VERDE  : LE PRESTAZIONI RISULTANO DATE." + ControlChars.NewLine + "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")

        lblInBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." + ControlChars.Lf + "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."

        sNomeClassi(1) = "SISTEMI E RETI DI TELECOMUNICAZIONE"
        sNomeClassi(2) = "SISTEMI INFORMATIVI SOFTWARE"

        ' With "B" the third button is hidden. DatiSchermataAccettabili then skips its colour
        ' check and clears S3 of the lot.
        If gcpPerizie = "B"c Then
            LabelLV.Text = "LAVORI PROG. ORIGINARIO"
            LabelLS.Text = "LAVORI DI COLONNA +"
            LabelLA.Text = "LAVORI DI COLONNA -"
            PrestazioniLV.Visible = False
        End If

        i = FreeFile()
        Try
            ' The file holds five pairs of values; only the first of each pair is kept.
            FileOpen(i, gsCartellaPia & "CFINF.PIA", OpenMode.Input)
            For II As Integer = 1 To 5
                Input(i, mPeriodiTariffari(II))
                ' Input writes through its second argument, so the variable is reset before each
                ' read.
                sScarto = Nothing
                Input(i, sScarto)
            Next
            FileClose(i)

            For II As Integer = 1 To 5
                ' Empty periods are left out, so the list and mTariffaMax count only named
                ' periods.
                If mPeriodiTariffari(II) <> "" Then cboTariffa.Items.Add(mPeriodiTariffari(II))
            Next
            mTariffaMax = CStr(cboTariffa.Items.Count)

        Catch ex As Exception
            ' Closes the file number taken by FreeFile even when the open or a read failed.
            FileClose(i)
            ErroreIO(2, "CFINF.PIA", ex.Message)
            Exit Sub
        End Try

        mAbbandona = False
        ' Setting mLotto before VISUALIZZADATILOTTO lets the selection handlers it raises do their
        ' work.
        mLotto = 1
        VISUALIZZADATILOTTO()
    End Sub
    ''' <summary>
    ''' Works out which amount boxes are open for the new class by building mDatiProvvisori. It is a
    ''' separate array that holds the stored lots plus the values on screen, placed either in the
    ''' slot LottoStessaCaratteristica finds for the class-and-period key or in an extra slot. For
    ''' example, class "2" with period "3" gives the key "23". It then rebuilds the period list for
    ''' the class.
    ''' </summary>
    Private Sub Classe_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClasse.SelectedIndexChanged
        Dim sClasse, sTariffa As String
        Dim mDatiProvvisori() As DatiLotto
        Dim mIndice, ix As Integer

        If mLotto = 0 Then Exit Sub
        If cboClasse.Text = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub

        sClasse = cboClasse.Text
        ' Only the leading digit of the period item is kept; for example, an item starting with
        ' "3" gives "3".
        sTariffa = cboTariffa.Text.Substring(0, 1)

        Select Case sClasse
            Case "1" : lblClasse.Text = sNomeClassi(1)
            Case "2" : lblClasse.Text = sNomeClassi(2)
        End Select

        ' Slots 0 to mNumeroLotti, so the copy loop can keep the same lot numbers.
        ReDim mDatiProvvisori(mNumeroLotti)
        For ix = 1 To mNumeroLotti : mDatiProvvisori(ix) = mDati(ix) : Next ix

        If mLottoEsistente = True Then

            mIndice = LottoStessaCaratteristica(sClasse & sTariffa, mDatiProvvisori)

            mDatiProvvisori(mIndice).Classe = sClasse
            mDatiProvvisori(mIndice).Tariffa = sTariffa

            mDatiProvvisori(mIndice).N1 = N1.Valore
            mDatiProvvisori(mIndice).N2 = N2.Valore
            mDatiProvvisori(mIndice).N3 = N3.Valore
            mDatiProvvisori(mIndice).N4 = N4.Valore
            mDatiProvvisori(mIndice).N5 = N5.Valore
        Else
            ' A lot not yet stored gets one extra slot at mNumeroLotti + 1, leaving the stored
            ' lots as they are.
            ReDim Preserve mDatiProvvisori(mNumeroLotti + 1)

            mDatiProvvisori(mNumeroLotti + 1).Classe = sClasse
            mDatiProvvisori(mNumeroLotti + 1).Tariffa = sTariffa

            mDatiProvvisori(mNumeroLotti + 1).N1 = N1.Valore
            mDatiProvvisori(mNumeroLotti + 1).N2 = N2.Valore
            mDatiProvvisori(mNumeroLotti + 1).N3 = N3.Valore
            mDatiProvvisori(mNumeroLotti + 1).N4 = N4.Valore
            mDatiProvvisori(mNumeroLotti + 1).N5 = N5.Valore
        End If

        cboTariffa.Items.Clear()

        ' The list now runs from the class's lowest period up to the count of named periods. For
        ' example, a lowest period of "2" with four named periods lists mPeriodiTariffari(2) to
        ' (4).
        For ix = CInt(TariffaPiuBassaRelativaAllaClasse(sClasse, mDati, "1")) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(ix))
        Next
        ' Puts back the period that was selected, looked up by its digit: sTariffa "3" gives
        ' mPeriodiTariffari(3).
        cboTariffa.Text = mPeriodiTariffari(CInt(sTariffa))

        Attiva_DisattivaBox(sClasse, sTariffa, mDatiProvvisori)
    End Sub
    ''' <summary>
    ''' Colours the services button that belongs to the amount that changed: yellow when the amount
    ''' is zero, or when the first amount has no services. An amount with no services is red for the
    ''' other buttons. The fourth button turns green instead when B1 is set. A services selection
    ''' whose Val is not zero is green. N5 has no button and is not handled.
    ''' </summary>
    Private Sub Importo_Cambiato(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.TextChanged, N2.TextChanged, N3.TextChanged, N4.TextChanged
        Dim Sotto As String = ""
        Dim Pulsante As Button = PrestazioniLP
        Dim tipo As Integer
        Dim Importo As Double

        If sender Is N1 Then tipo = 1 : Importo = N1.Valore : Pulsante = PrestazioniLP : Sotto = mDati(mLotto).S1
        If sender Is N2 Then tipo = 2 : Importo = N2.Valore : Pulsante = PrestazioniLS : Sotto = mDati(mLotto).S2
        If sender Is N3 Then tipo = 3 : Importo = N3.Valore : Pulsante = PrestazioniLV : Sotto = mDati(mLotto).S3
        If sender Is N4 Then tipo = 4 : Importo = N4.Valore : Pulsante = PrestazioniLD : Sotto = mDati(mLotto).S4

        ' Val of an empty or all-"0" selection is 0, so that counts as "no services".
        If Importo <> 0 Then
            If Val(Sotto) = 0 Then
                If tipo = 1 Then
                    Pulsante.BackColor = Color.LightGoldenrodYellow
                Else
                    Pulsante.BackColor = Color.LightCoral
                    If tipo = 4 Then
                        If mDati(mLotto).B1 = True Then
                            Pulsante.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            Else
                Pulsante.BackColor = Color.LightGreen
            End If
        Else
            Pulsante.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub
    ''' <summary>
    ''' Same rebuilding of mDatiProvvisori as Classe_Cambiata, but the period list is left as it is.
    ''' Only the box states are recomputed.
    ''' </summary>
    Private Sub Tariffa_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTariffa.SelectedIndexChanged
        Dim sClasse, sTariffa As String
        Dim mDatiProvvisori() As DatiLotto
        Dim mIndice, ix As Integer

        If mLotto = 0 Then Exit Sub
        If cboClasse.Text = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub

        Select Case cboClasse.Text
            Case "1" : lblClasse.Text = sNomeClassi(1)
            Case "2" : lblClasse.Text = sNomeClassi(2)
        End Select

        sClasse = cboClasse.Text
        sTariffa = cboTariffa.Text.Substring(0, 1)

        ReDim mDatiProvvisori(mNumeroLotti)
        For ix = 1 To mNumeroLotti : mDatiProvvisori(ix) = mDati(ix) : Next ix

        If mLottoEsistente = True Then

            mIndice = LottoStessaCaratteristica(sClasse & sTariffa, mDatiProvvisori)

            mDatiProvvisori(mIndice).Classe = sClasse
            mDatiProvvisori(mIndice).Tariffa = sTariffa

            mDatiProvvisori(mIndice).N1 = N1.Valore
            mDatiProvvisori(mIndice).N2 = N2.Valore
            mDatiProvvisori(mIndice).N3 = N3.Valore
            mDatiProvvisori(mIndice).N4 = N4.Valore
            mDatiProvvisori(mIndice).N5 = N5.Valore
        Else
            ReDim Preserve mDatiProvvisori(mNumeroLotti + 1)

            mDatiProvvisori(mNumeroLotti + 1).Classe = sClasse
            mDatiProvvisori(mNumeroLotti + 1).Tariffa = sTariffa

            mDatiProvvisori(mNumeroLotti + 1).N1 = N1.Valore
            mDatiProvvisori(mNumeroLotti + 1).N2 = N2.Valore
            mDatiProvvisori(mNumeroLotti + 1).N3 = N3.Valore
            mDatiProvvisori(mNumeroLotti + 1).N4 = N4.Valore
            mDatiProvvisori(mNumeroLotti + 1).N5 = N5.Valore
        End If

        Attiva_DisattivaBox(sClasse, sTariffa, mDatiProvvisori)
    End Sub
    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1619, False)
    End Sub
    ''' <summary>
    ''' Hides rather than closes, so the caller can still read Abbandona.
    ''' </summary>
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' rtfLOTTI is filled by VisualizzaRiquadroDeiLotti, so an empty box means there is nothing
        ' to hand on. The lot on screen is not stored by this button.
        If rtfLOTTI.Text = "" Then Attenzione(5, 1) : Exit Sub
        Me.Visible = False
    End Sub
    Private Sub PRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' A lot past mNumeroLotti is not stored yet, so moving back discards it without
        ' validation. A stored lot must pass INPUTDATILOTTO first.
        If mLotto <= mNumeroLotti Then
            INPUTDATILOTTO(mRiuscito)
            If mRiuscito = False Then Exit Sub
        End If

        ' PRECEDENTE is hidden on lot 1, so mLotto does not drop below 1 here.
        mLotto -= 1
        VISUALIZZADATILOTTO()
    End Sub
    ''' <summary>
    ''' Opens the services dialog for one of the four amounts and preloads it. A stored lot gets its
    ''' own selection (testo1). A new lot gets the previous lot's selection (testo2), adapted to the
    ''' class, and lot 1 gets fixed defaults. It then writes the dialog's answer back into S1 to S4
    ''' (also B1 and S9 for the fourth) and recolours the button.
    ''' </summary>
    Private Sub Prestazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLV.Click, PrestazioniLP.Click, PrestazioniLD.Click, PrestazioniLS.Click
        Dim PannPrestazioni As PIA_5_C_Prestazioni
        Dim Tipo As Integer
        Dim testo1, testo2 As String
        Dim PulsantePremuto As Button = CType(sender, Button)
        Dim Importo As Double
        Dim CantTecnici, Diretti As Boolean
        Dim TipoContab As String = ""

        testo1 = "" : testo2 = ""

        PannPrestazioni = New PIA_5_C_Prestazioni

        If sender Is PrestazioniLP Then
            Tipo = 1
            testo1 = mDati(mLotto).S1
            Importo = N1.Valore
            Diretti = True
            ' testo2 stays empty on lot 1, where the fixed defaults apply instead.
            If mLotto > 1 Then testo2 = mDati(mLotto - 1).S1
        End If

        If sender Is PrestazioniLS Then
            Tipo = 2
            testo1 = mDati(mLotto).S2
            Importo = N2.Valore
            Diretti = True
            If mLotto > 1 Then testo2 = mDati(mLotto - 1).S2
        End If

        If sender Is PrestazioniLV Then
            Tipo = 3
            testo1 = mDati(mLotto).S3
            Importo = N3.Valore
            Diretti = True
            If mLotto > 1 Then testo2 = mDati(mLotto - 1).S3
        End If

        If sender Is PrestazioniLD Then
            Tipo = 4
            testo1 = mDati(mLotto).S4
            Importo = N4.Valore
            Diretti = False
            ' Each branch of the Select below sets Classe, ContabilitàEseguita and
            ' TipologiaLavoriContabili again.
            PannPrestazioni.Classe = cboClasse.Text
            PannPrestazioni.ContabilitàEseguita = mDati(mLotto).B1
            PannPrestazioni.TipologiaLavoriContabili = mDati(mLotto).S9
            If mLotto > 1 Then
                testo2 = mDati(mLotto - 1).S4
                CantTecnici = mDati(mLotto - 1).B1
                TipoContab = mDati(mLotto - 1).S9
            End If
        End If

        Select Case mLottoEsistente
            Case False
                If mLotto > 1 Then
                    ' When the class differs from the previous lot's, that selection is adapted at
                    ' positions 7 and 12 through Rimpiazza. The fixed defaults below differ
                    ' between classes at the 7th character for types 1 to 3 and at the 12th for
                    ' type 4. An empty selection (no services for that amount) is handed on as it is.
                    If cboClasse.Text <> mDati(mLotto - 1).Classe AndAlso testo2 <> "" Then
                        If cboClasse.Text = "1" Then
                            testo2 = Rimpiazza(testo2, "0", 7)
                            testo2 = Rimpiazza(testo2, "0", 12)
                        Else
                            If Tipo > 3 Then
                                testo2 = Rimpiazza(testo2, "0", 7)
                                ' The character at index 7 is read after the replacement at
                                ' position 7 above.
                                If testo2.Substring(7, 1) = "1" Then
                                    testo2 = Rimpiazza(testo2, "1", 12)
                                Else
                                    testo2 = Rimpiazza(testo2, "0", 12)
                                End If
                            Else
                                testo2 = Rimpiazza(testo2, "1", 7)
                                testo2 = Rimpiazza(testo2, "0", 12)
                            End If
                        End If
                    End If
                    PannPrestazioni.Classe = cboClasse.Text
                    PannPrestazioni.LavoriDiProgetto = Diretti
                    PannPrestazioni.AliquoteBase = testo2
                    ' Only the fourth button carries B1 and S9, and they are taken from the
                    ' previous lot here.
                    If Diretti = False Then PannPrestazioni.ContabilitàEseguita = CantTecnici : PannPrestazioni.TipologiaLavoriContabili = TipoContab
                Else
                    PannPrestazioni.Classe = cboClasse.Text
                    PannPrestazioni.LavoriDiProgetto = Diretti
                    If cboClasse.Text = "1" Then
                        Select Case Tipo
                            Case 1, 2, 3
                                ' Each default holds twelve characters; Val reads it as a number
                                ' that is not zero, so a kept default turns the button green.
                                PannPrestazioni.AliquoteBase = "111111000000"
                            Case Else
                                PannPrestazioni.AliquoteBase = "000000011110"
                        End Select
                    Else
                        Select Case Tipo
                            Case 1, 2, 3
                                PannPrestazioni.AliquoteBase = "111111100000"
                            Case Else
                                PannPrestazioni.AliquoteBase = "000000011111"
                        End Select

                    End If
                    If Diretti = False Then PannPrestazioni.ContabilitàEseguita = False : PannPrestazioni.TipologiaLavoriContabili = "1"
                End If
            Case True
                PannPrestazioni.Classe = cboClasse.Text
                PannPrestazioni.LavoriDiProgetto = Diretti
                PannPrestazioni.AliquoteBase = testo1
                If Diretti = False Then PannPrestazioni.ContabilitàEseguita = mDati(mLotto).B1 : PannPrestazioni.TipologiaLavoriContabili = mDati(mLotto).S9
        End Select

        ' The answer is read back whatever way the dialog closed.
        PannPrestazioni.ShowDialog()

        Select Case Tipo
            ' testo1 now holds the new selection, which drives the colour below.
            Case Is = 1 : mDati(mLotto).S1 = PannPrestazioni.AliquoteBase : testo1 = mDati(mLotto).S1
            Case Is = 2 : mDati(mLotto).S2 = PannPrestazioni.AliquoteBase : testo1 = mDati(mLotto).S2
            Case Is = 3 : mDati(mLotto).S3 = PannPrestazioni.AliquoteBase : testo1 = mDati(mLotto).S3

            Case Is = 4
                mDati(mLotto).S4 = PannPrestazioni.AliquoteBase
                testo1 = mDati(mLotto).S4
                mDati(mLotto).B1 = PannPrestazioni.ContabilitàEseguita
                mDati(mLotto).S9 = PannPrestazioni.TipologiaLavoriContabili
        End Select

        ' Disposed only after every property needed has been read.
        PannPrestazioni.Dispose()

        ' Same colour rules as Importo_Cambiato, applied to the selection just returned. For
        ' example, with Importo 500 and a selection of "" on the second button, the result is
        ' LightCoral.
        If Importo <> 0 Then
            Select Case Tipo
                Case 1
                    If Val(testo1) = 0 Then
                        PulsantePremuto.BackColor = Color.LightGoldenrodYellow
                    Else
                        PulsantePremuto.BackColor = Color.LightGreen
                    End If

                Case 4
                    If Val(testo1) = 0 And mDati(mLotto).B1 = False Then
                        PulsantePremuto.BackColor = Color.LightCoral
                    Else
                        PulsantePremuto.BackColor = Color.LightGreen
                    End If

                Case Else
                    If Val(testo1) = 0 Then
                        PulsantePremuto.BackColor = Color.LightCoral
                    Else
                        PulsantePremuto.BackColor = Color.LightGreen
                    End If
            End Select
        Else
            PulsantePremuto.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub
#End Region

#Region " RISPETTO AL LOTTO "
    ''' <summary>
    ''' Stores the lot shown and moves one lot forward, creating a new lot when it moves past the
    ''' stored ones.
    ''' </summary>
    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        INPUTDATILOTTO(mRiuscito)
        If mRiuscito = False Then Exit Sub

        ' mDati ends at slot 20: no lot past it.
        If mLotto >= mDati.GetUpperBound(0) Then Avvertenza(3) : Exit Sub

        mLotto += 1
        ' A new lot starts from the class and period of the previous one, with zero amounts and
        ' no services.
        If mLotto > mNumeroLotti Then mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        VISUALIZZADATILOTTO()
    End Sub
    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The lot stays when LottoEliminabile refuses it.
        If LottoEliminabile() = False Then Exit Sub

        ' The following lots move down one place, so the next lot takes the place of the deleted
        ' one.
        ArrayDeleteElement(mDati, mLotto)
        ' Keeps the count in step with the lots moved down by ArrayDeleteElement.
        mNumeroLotti -= 1
        ' When the last lot is deleted, the new last one is shown (lot 1 when none is left).
        If mLotto > mNumeroLotti AndAlso mLotto > 1 Then mLotto -= 1
        VISUALIZZADATILOTTO()
    End Sub
    ''' <summary>
    ''' Shows lot mLotto. A lot past mNumeroLotti is not yet stored (mLottoEsistente False).
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()
        mLottoEsistente = mLotto <= mNumeroLotti

        lblLOTTO.Text = "LOTTO n° " & mLotto

        ' Amounts first: the class and period handlers read them.
        N1.Valore = mDati(mLotto).N1
        N2.Valore = mDati(mLotto).N2
        N3.Valore = mDati(mLotto).N3
        N4.Valore = mDati(mLotto).N4
        N5.Valore = mDati(mLotto).N5

        ' The period goes before the class, whose handler rebuilds the period list from the
        ' period shown, and again after it. The period items start with their digit.
        cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa & "")
        cboClasse.SelectedIndex = cboClasse.FindStringExact(mDati(mLotto).Classe & "")
        cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa & "")

        ' With no previous lot, the back button is hidden, so mLotto - 1 is never reached from lot
        ' 1.
        PRECEDENTE.Visible = mLotto > 1

        ' Redraws the summary of all stored lots with the current one marked.
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' Runs only when both lists have a selection, since Substring(0, 1) needs a non-empty
        ' period.
        If cboClasse.Text <> "" And cboTariffa.Text <> "" Then Attiva_DisattivaBox(cboClasse.Text, cboTariffa.Text.Substring(0, 1), mDati)
        ' The colours of the services buttons follow the lot now shown.
        Importo_Cambiato(N1, EventArgs.Empty) : Importo_Cambiato(N2, EventArgs.Empty)
        Importo_Cambiato(N3, EventArgs.Empty) : Importo_Cambiato(N4, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Validates the screen and copies it into mDati(mLotto), then sorts the lots and redraws the
    ''' summary. Riuscito is False when nothing was stored.
    ''' </summary>
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)

        Riuscito = True

        ' No period selected means the lot is not complete.
        If cboTariffa.Text = "" Then Riuscito = False : Exit Sub
        If DatiSchermataAccettabili() = False Then Riuscito = False : Exit Sub

        mDati(mLotto).Classe = cboClasse.Text
        mDati(mLotto).Tariffa = cboTariffa.Text.Substring(0, 1)

        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N2 = N2.Valore
        mDati(mLotto).N3 = N3.Valore
        mDati(mLotto).N4 = N4.Valore
        mDati(mLotto).N5 = N5.Valore

        ' Storing a new lot extends the count: mNumeroLotti 2 with mLotto 3 becomes 3.
        If mLotto > mNumeroLotti Then mNumeroLotti = mLotto

        ' Sorting runs after the store, and mLotto is left as it is.
        OrdinaLotti(mNumeroLotti, mDati)
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub
    ''' <summary>
    ''' Checks the screen in a fixed order. The first rule broken shows its Attenzione message and
    ''' returns False. Some steps never fail: they only clear a services selection (and B1) left on
    ''' an amount that is now zero.
    ''' </summary>
    Private Function DatiSchermataAccettabili() As Boolean
        DatiSchermataAccettabili = True

        ' When Attiva_DisattivaBox has closed all four amount boxes, there is nothing to store for
        ' this lot.
        If N1.Enabled = False And N2.Enabled = False And N3.Enabled = False And N4.Enabled = False Then Attenzione(1, 3) : DatiSchermataAccettabili = False : Exit Function

        If PrestazioniLD.Visible = True Then
            ' Tests the colour by name, so it depends on the buttons being set to Color.LightCoral
            ' by Importo_Cambiato or Prestazioni_Click.
            If PrestazioniLD.BackColor.Name = "LightCoral" Then Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
        End If

        If PrestazioniLS.Visible = True Then
            If PrestazioniLS.BackColor.Name = "LightCoral" Then Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
        End If

        If PrestazioniLV.Visible = True Then
            If PrestazioniLV.BackColor.Name = "LightCoral" Then Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
        End If

        ' At least one of the first four amounts must be non-zero; N5 does not count here.
        If (N1.Valore + N2.Valore + N3.Valore + N4.Valore) = 0 Then Attenzione(1, 1) : DatiSchermataAccettabili = False : Exit Function
        ' When ImportoProgettazioneDellaClasse gives 0 for the class, N1 becomes mandatory.
        If ImportoProgettazioneDellaClasse(cboClasse.Text, mDati) = 0 Then
            If N1.Valore = 0 Then
                Attenzione(1, 4) : DatiSchermataAccettabili = False : Exit Function
            End If
        End If

        ' With "B", N2 and N3 must be both zero or both non-zero. For example, N3 100 with N2 0
        ' gives Attenzione(1, 1), and N3 0 with N2 50 gives Attenzione(4, 1).
        If gcpPerizie = "B"c Then
            If N3.Valore <> 0 Then
                If N2.Valore = 0 Then
                    Attenzione(1, 1) : DatiSchermataAccettabili = False : Exit Function
                End If
            End If
            If N3.Valore = 0 Then
                If N2.Valore <> 0 Then
                    Attenzione(4, 1) : DatiSchermataAccettabili = False : Exit Function
                End If
            End If
        End If

        ' A zero first amount keeps no services selection.
        If N1.Valore = 0 Then
            If Val(mDati(mLotto).S1) <> 0 Then Attenzione(2, 2) : mDati(mLotto).S1 = ""
        End If

        ' When only N1 is filled, its services are required.
        If N2.Valore + N3.Valore + N4.Valore = 0 Then
            If Val(mDati(mLotto).S1) = 0 Then Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
        End If

        If N2.Valore > 0 Then
            If Val(mDati(mLotto).S2) = 0 Then
                Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
            End If
        Else
            If Val(mDati(mLotto).S2) <> 0 Then Attenzione(2, 2) : mDati(mLotto).S2 = ""
        End If

        ' S3 is validated only with "A"; otherwise it is always emptied.
        If gcpPerizie = "A"c Then
            If N3.Valore > 0 Then
                If Val(mDati(mLotto).S3) = 0 Then
                    Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
                End If
            Else
                If Val(mDati(mLotto).S3) <> 0 Then Attenzione(2, 2) : mDati(mLotto).S3 = ""
            End If
        Else
            mDati(mLotto).S3 = ""
        End If

        ' A positive fourth amount is accepted with either a services selection or B1 set.
        If N4.Valore > 0 Then
            If Val(mDati(mLotto).S4) = 0 And mDati(mLotto).B1 = False Then
                Attenzione(1, 2) : DatiSchermataAccettabili = False : Exit Function
            End If
        Else
            ' Clears when either S4 or B1 is set.
            If Val(mDati(mLotto).S4) <> 0 Or mDati(mLotto).B1 = True Then Attenzione(2, 2) : mDati(mLotto).S4 = "" : mDati(mLotto).B1 = False
        End If
    End Function
    ''' <summary>
    ''' Refuses a lot that is not stored yet or an empty summary. When N1 is enabled, it also
    ''' refuses a lot for which LottoConStessiParametri finds a match on the lot's class with an
    ''' empty period.
    ''' </summary>
    Private Function LottoEliminabile() As Boolean

        ' True unless one of the checks below returns False.
        LottoEliminabile = True

        If mLotto > mNumeroLotti Then Return (False)
        If rtfLOTTI.Text = "" Then Return (False)

        If N1.Enabled = True Then
            If LottoConStessiParametri(mLotto, mDati(mLotto).Classe, "", mDati) = True Then Return (False)
        End If
    End Function
    ''' <summary>
    ''' Decides which amount boxes the lot may fill. A match from LottoConStessiParametri on both
    ''' class and period closes all five boxes. Otherwise all five open, and N1 closes again only
    ''' when another match on the class exists and the period is not the class's lowest. The closed
    ''' boxes are what DatiSchermataAccettabili and LottoEliminabile later test.
    ''' </summary>
    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As DatiLotto)

        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) = True Then

            DisattivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)

        Else

            AttivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)

            If LottoConStessiParametri(mLotto, Classe, "", Vettore) = True Then
                ' On the class's lowest period, N1 stays open even when the class already appears.
                If Tariffa = TariffaPiuBassaRelativaAllaClasse(Classe, Vettore, "1") Then
                    AttivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                Else
                    DisattivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                End If
            Else
                AttivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            End If

        End If
    End Sub
#End Region

End Class
