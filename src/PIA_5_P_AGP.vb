''' <summary>
''' A form that gathers up to twenty lots, each with a class and category, a tariff period and two
''' amounts, N1 and N2. mLotto is the lot on screen and mNumeroLotti counts the accepted lots; the
''' slot just past them holds a new, not yet accepted lot. The arrow buttons first store the screen
''' through INPUTDATILOTTO and then reload a lot through VISUALIZZADATILOTTO, which also redraws the
''' summary and enables or disables the amount boxes. PROCEDI and ABBANDONA only hide the form, so
''' afterwards the caller can still read Abbandona, the indexer and the properties.
''' </summary>
Public NotInheritable Class PIA_5_P_AGP
    Private mAbbandona As Boolean
    Private mNumeroLotti, mLotto As Integer
    ''' <summary>
    ''' Has 21 slots, 0 to 20; lots use 1 to 20, because mLotto starts at 1 and SUCCESSIVO stops at
    ''' UBound.
    ''' </summary>
    Private mDati(20) As DatiLotto
    ''' <summary>
    ''' mRiuscito is the ByRef result of INPUTDATILOTTO; mLottoEffettivo is set by
    ''' VISUALIZZADATILOTTO.
    ''' </summary>
    Private mRiuscito, mLottoEffettivo As Boolean
    ''' <summary>
    ''' Slot 0 is left empty, so slot N holds the text of period N.
    ''' </summary>
    Private mPeriodiTariffari(5) As String
    Private mTariffaMin, mTariffaMax As String

#Region "Proprietà leggibili"
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
#End Region

#Region "Proprietà scrivibili e leggibili"

    Public Property NumeroLotti() As Integer
        Get
            Return mNumeroLotti
        End Get
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property

    Public Property IncaricoParziale() As Boolean
        Get
            ' True selects optMaggiorazioni2 and False selects optMaggiorazioni1.
            If Me.optMaggiorazioni2.Checked Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                Me.optMaggiorazioni2.Checked = True
            Else
                Me.optMaggiorazioni1.Checked = True
            End If
        End Set
    End Property

    Public Property PeriodoTariffario() As String
        Get
            ' Each combo entry begins with its period digit, so "3 - Tariffa 1976 ..." gives "3".
            Return Me.cboTariffa.Text.Substring(0, 1)
        End Get
        Set(ByVal Value As String)
            ' Value is converted to an index into mPeriodiTariffari, and only 1 to 5 are filled in
            ' Load.
            Me.cboTariffa.Text = mPeriodiTariffari(CInt(Value))
        End Set
    End Property
#End Region

#Region "Indicizzatori"
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            ' Reads outside 0 to 20 return slot 20; writes outside that range are ignored.
            If Index >= 0 AndAlso Index <= 20 Then
                Return mDati(Index)
            Else
                Return mDati(20)
            End If
        End Get
        Set(ByVal Value As Object)
            If Index >= 0 AndAlso Index <= 20 Then
                ' The value must convert to DatiLotto, or CType throws.
                mDati(Index) = CType(Value, DatiLotto)
            End If
        End Set
    End Property
#End Region

#Region "Load del form"
    Private Sub Pia5AGP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        CentraTitoloForm(Me, False)
        ToolTip1.SetToolTip(Me.PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(Me.SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(Me.ELIMINA, "Elimina il lotto visualizzato.")
        Me.lblInBasso.Text = _
            "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." & vbLf & _
            "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."
        mTariffaMin = "1"
        mTariffaMax = "5"
        mPeriodiTariffari(1) = "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )"
        mPeriodiTariffari(2) = "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )"
        mPeriodiTariffari(3) = "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )"
        mPeriodiTariffari(4) = "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )"
        mPeriodiTariffari(5) = "5 - Tariffa 1987 ( dopo lo 01/07/87 )"
        ' Entries are added in period order, so combo index = period - 1.
        For I = CInt(mTariffaMin) To CInt(mTariffaMax)
            Me.cboTariffa.Items.Add(mPeriodiTariffari(I))
        Next
        mAbbandona = False
        ' Shows lot 1 from whatever mDati holds, so a caller that fills NumeroLotti and the
        ' indexer before the form loads sees its existing lots.
        mLotto = 1
        Call VISUALIZZADATILOTTO()
    End Sub
#End Region

#Region "Selezione della categoria e/o della classe"
    Private Sub ClasseCategoria_Cambiata(ByVal sender As Object, ByVal e As EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
        Dim Classe, Tariffa As String
        Dim VLottoTemp() As DatiLotto
        Dim PosizioneLotto As Integer

        ' With no lot, class or period there is nothing to check.
        If mLotto = 0 Then Exit Sub
        If Me.ClasseCategoria1.Classe = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub
        Classe = Me.ClasseCategoria1.Classe
        Tariffa = cboTariffa.Text.Substring(0, 1)
        ' The check runs on a copy of the accepted lots 1 to mNumeroLotti that holds the screen
        ' values, and mDati is not written here.
        ReDim VLottoTemp(mNumeroLotti)
        For PosizioneLotto = 1 To mNumeroLotti
            VLottoTemp(PosizioneLotto) = mDati(PosizioneLotto)
        Next
        ' For an accepted lot, LottoStessaCaratteristica picks a slot from the key Classe &
        ' Tariffa; for the new lot, the screen values go one slot past the last accepted lot.
        If mLottoEffettivo Then
            'Non è il lotto di valore nullo lo copiamo in un vettore temporaneo
            PosizioneLotto = LottoStessaCaratteristica(Classe & Tariffa, VLottoTemp)
            'assegnamo i nuovi valori
            VLottoTemp(PosizioneLotto).Classe = Classe
            VLottoTemp(PosizioneLotto).Tariffa = Tariffa
            VLottoTemp(PosizioneLotto).N1 = Me.N1.Valore
            VLottoTemp(PosizioneLotto).N2 = Me.N2.Valore
        Else
            'E' il lotto fittizio di valore nullo.
            ReDim Preserve VLottoTemp(mNumeroLotti + 1)
            'assegnamo i nuovi valori
            VLottoTemp(mNumeroLotti + 1).Classe = Classe
            VLottoTemp(mNumeroLotti + 1).Tariffa = Tariffa
            VLottoTemp(mNumeroLotti + 1).N1 = Me.N1.Valore
        End If
        ' Boxes are set against the plan as it would be with the screen values.
        Call Attiva_DisattivaBox(Classe, Tariffa, VLottoTemp)
    End Sub

#End Region

#Region "Selezione della tariffa"
    Private Sub cboTARIFFA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTariffa.SelectedIndexChanged
        Dim PosizioneLotto As Integer

        If Me.cboTariffa.Text = "" Then Exit Sub
        ' A period chosen on screen is written to every accepted lot, so the whole plan shares one
        ' period.
        For PosizioneLotto = 1 To mNumeroLotti
            mDati(PosizioneLotto).Tariffa = Me.cboTariffa.Text.Substring(0, 1)
        Next
        Call VisualizzaRiquadroDeiLotti(Me.rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub
#End Region

#Region "Pulsante HELP"
    Private Sub Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1601, False)
    End Sub
#End Region

#Region "Pulsante PROCEDI"
    Private Sub cmdPROCEDI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' An empty summary means no lot has been accepted, so the form stays open.
        If Me.rtfLOTTI.Text = "" Then
            Attenzione(5, 1)
        Else
            ' Hidden rather than closed, so the caller can still read the data.
            Me.Visible = False
        End If
    End Sub
#End Region

#Region "Pulsante ABBANDONA"
    Private Sub Abbandona_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub
#End Region

#Region "Pulsanti per lo scorrimento dei lotti"
    Private Sub PRECEDENTE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' On the new lot, going back drops what was typed without checking it; an accepted lot
        ' must pass the check before the form moves.
        If mLotto <= mNumeroLotti Then
            Call INPUTDATILOTTO(mRiuscito)
            If Not mRiuscito Then Exit Sub
        End If
        ' PRECEDENTE is only visible when mLotto > 1, so mLotto stays at least 1.
        mLotto = mLotto - 1
        Call VISUALIZZADATILOTTO()
    End Sub

    Private Sub SUCCESSIVO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SUCCESSIVO.Click
        Call INPUTDATILOTTO(mRiuscito)
        If Not mRiuscito Then Exit Sub
        ' Oltre l'ultimo posto del vettore non si possono introdurre altri lotti.
        If mLotto >= UBound(mDati) Then
            Avvertenza(3)
            Exit Sub
        End If
        mLotto = mLotto + 1
        ' Un lotto nuovo riprende classe e tariffa del precedente, con importi nulli.
        If mLotto > mNumeroLotti Then mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        Call VISUALIZZADATILOTTO()
    End Sub

    Private Sub ELIMINALOTTO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ELIMINA.Click
        Dim Eliminato As DatiLotto

        If Not LottoEliminabile() Then
            Attenzione(1, 6)
            Exit Sub
        End If
        ' Kept before the shift so its class and period can seed a fresh lot 1.
        Eliminato = mDati(mLotto)
        ' I lotti successivi scalano di un posto e l'ultimo posto si svuota.
        Call ArrayDeleteElement(mDati, mLotto)
        mNumeroLotti = mNumeroLotti - 1
        ' Eliminato l'ultimo lotto si mostra il nuovo ultimo; se non ne resta alcuno si riparte
        ' dal primo, con classe e tariffa del lotto eliminato.
        If mLotto > mNumeroLotti Then mLotto = mLotto - 1
        If mLotto = 0 Then
            mLotto = 1
            mDati(1) = New DatiLotto(Eliminato.Classe, Eliminato.Tariffa)
        End If
        Call VISUALIZZADATILOTTO()
    End Sub

#End Region

#Region "Visualizzazione del lotto corrente"
    Private Sub VISUALIZZADATILOTTO()
        ' Effettivo è il lotto già accettato; quello oltre l'ultimo è il lotto nuovo di valore nullo.
        mLottoEffettivo = mLotto <= mNumeroLotti
        Me.lblLOTTO.Text = "LOTTO n° " & mLotto
        Me.ClasseCategoria1.ClasseCategoria = mDati(mLotto).Classe
        ' Il periodo si sceglie dalla cifra iniziale; senza periodo si propone l'ultimo.
        If mDati(mLotto).Tariffa = "" Then
            ' With no period stored, the last entry, period 5, is chosen.
            Me.cboTariffa.SelectedIndex = Me.cboTariffa.Items.Count - 1
        Else
            ' FindString matches the entry that starts with the stored digit, so "2" gives index
            ' 1.
            Me.cboTariffa.SelectedIndex = Me.cboTariffa.FindString(mDati(mLotto).Tariffa)
        End If
        Me.N1.Valore = mDati(mLotto).N1
        Me.N2.Valore = mDati(mLotto).N2
        ' The first lot has no predecessor, so its back button is hidden.
        Me.PRECEDENTE.Visible = mLotto > 1
        Call VisualizzaRiquadroDeiLotti(Me.rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' Here the boxes are checked against mDati as stored, not a temporary copy.
        If Me.cboTariffa.Text <> "" Then Call Attiva_DisattivaBox(Me.ClasseCategoria1.Classe, Me.cboTariffa.Text.Substring(0, 1), mDati)
    End Sub
#End Region

#Region "Input dati lotto con opportuni controlli"
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)
        Riuscito = True
        ' Nothing is stored when the check fails, and Riuscito tells the caller not to move.
        If Not DatiSchermataAccettabili() Then
            Riuscito = False
            Exit Sub
        End If
        ' Classe e categoria insieme (es. "1/c"): AGP_ONORARIO ne legge la categoria.
        mDati(mLotto).Classe = Me.ClasseCategoria1.ClasseCategoria
        mDati(mLotto).Tariffa = Me.cboTariffa.Text.Substring(0, 1)
        mDati(mLotto).N1 = Me.N1.Valore
        mDati(mLotto).N2 = Me.N2.Valore
        ' Accepting the new lot counts it: with 2 lots, storing lot 3 makes mNumeroLotti 3.
        If mLotto > mNumeroLotti Then mNumeroLotti = mLotto
        ' OrdinaLotti receives every accepted lot after each store, before the summary is redrawn.
        Call OrdinaLotti(mNumeroLotti, mDati)
        Call VisualizzaRiquadroDeiLotti(Me.rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub
#End Region

#Region "Verifica accettabilità dati nella schermata"
    Private Function DatiSchermataAccettabili() As Boolean
        'imposta di default accettabili i dati di input
        DatiSchermataAccettabili = True
        ' Only both amounts at zero are rejected; N1 = 0 with N2 = 5 passes.
        If Me.N1.Valore + Me.N2.Valore = 0 Then
            Attenzione(1, 1)
            DatiSchermataAccettabili = False
        End If
    End Function
#End Region

#Region "Controlla che il lotto sia eliminabile """
    Private Function LottoEliminabile() As Boolean
        'imposta tutto di default
        LottoEliminabile = True
        ' The new lot past the last accepted one has nothing to delete.
        If mLotto > mNumeroLotti Then
            LottoEliminabile = False
            Exit Function
        End If
        If Me.rtfLOTTI.Text = "" Then
            LottoEliminabile = False
            Exit Function
        End If
        ' N1 is disabled by Attiva_DisattivaBox when LottoConStessiParametri returns True, and
        ' then deletion is refused.
        If Not Me.N1.Enabled Then
            LottoEliminabile = False
            Exit Function
        End If
    End Function
#End Region

#Region "Attiva o disattiva le box del form"
    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As DatiLotto)
        'controlla quali BOX devono essere disattivate
        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then
            'Verifica che non esista un lotto con tutti i parametri uguali.
            Call DisattivaBox(N1, N2, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Else
            'NON è un lotto esistente nel piano
            Call AttivaBox(N1, N2, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        End If
    End Sub
#End Region

End Class
