''' <summary>
''' Edits a list of up to 20 lots, shown one at a time, each with a class, a tariff digit, two
''' amounts and three service strings set through a PIA_5_P_SIC_2 dialog. The arrow buttons pass the
''' shown values through INPUTDATILOTTO, which checks them, stores them in mDati, raises
''' mNumeroLotti when needed, sorts the lots and redraws the list. VISUALIZZADATILOTTO then loads
''' the chosen lot back into the controls. Lots 1 to mNumeroLotti are stored, while a lot at
''' mNumeroLotti + 1 is only a draft until it is accepted. Both exit buttons hide the form instead
''' of closing it, so Abbandona, NumeroLotti and the default indexer can still be read afterwards.
''' </summary>
Public NotInheritable Class PIA_5_P_SIC_1

    Public Sub New()
        InitializeComponent()
        ' These two handlers are attached here, after InitializeComponent has created the buttons,
        ' instead of through Handles clauses.
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub

#Region " PROPRIETA' "

#Region " VARIABILI LOCALI ALLA CLASSE "

    Private mAbbandona As Boolean
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Holds 21 slots (0 to 20); the lot loops start at 1, so lot n is slot n and at most 20 lots
    ''' fit.
    ''' </summary>
    Private mDati(20) As DatiLotto
    ''' <summary>
    ''' Shared output flag for INPUTDATILOTTO, read by both arrow handlers.
    ''' </summary>
    Private mRiuscito As Boolean
    Private mLotto As Integer
    ''' <summary>
    ''' True when the shown lot is among the stored ones; set by VISUALIZZADATILOTTO.
    ''' </summary>
    Private mLottoEffettivo As Boolean
    ''' <summary>
    ''' Slot 0 is never filled; slots 1 to 6 hold the combo captions, whose first character is the
    ''' tariff digit.
    ''' </summary>
    Private mPeriodiTariffari() As String = New String(6) {}
    Private mTariffaMin As String
    Private mTariffaMax As String

#End Region

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Public Property NumeroLotti() As Integer
        Get
            Return mNumeroLotti
        End Get
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property
    ''' <summary>
    ''' An index outside 0 to 20 reads slot 20 and writes nothing, so a bad index never throws.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            If Index >= 0 AndAlso Index <= 20 Then
                Return (mDati(Index))
            Else
                Return (mDati(20))
            End If
        End Get
        Set(ByVal Value As Object)
            If Index >= 0 AndAlso Index <= 20 Then
                mDati(Index) = CType(Value, DatiLotto)
            End If
        End Set
    End Property

#End Region

#Region " PARTE PRIVATA DELLA CLASSE "

#Region " FUNZIONI "

    ''' <summary>
    ''' Reports only the first failing check: a zero total amount (message 1,1), or else services
    ''' still at their default string (message 1,2).
    ''' </summary>
    Private Function DatiSchermataAccettabili() As Boolean 'scopo= assicura coerenza dei dati di output
        Dim DatiAccettabili As Boolean = True

        'se non c'è importo
        If N1.Valore + N4.Valore = 0 Then
            Attenzione(1, 1)
            DatiAccettabili = False
            'se non ci sono le prestazioni
        ElseIf mDati(mLotto).S1 = "00000" Then
            Attenzione(1, 2)
            DatiAccettabili = False
        End If

        Return (DatiAccettabili)

    End Function

    ''' <summary>
    ''' Refuses when the shown lot is an unsaved draft (mLotto past mNumeroLotti), when the list box
    ''' is empty, or when the amount boxes are disabled.
    ''' </summary>
    Private Function LottoEliminabile() As Boolean
        Dim DatiAccettabili As Boolean = True

        If mLotto > mNumeroLotti Then
            DatiAccettabili = False
        ElseIf rtfLOTTI.Text = "" Then
            DatiAccettabili = False
        ElseIf Not N1.Enabled Then
            DatiAccettabili = False
        End If

        Return (DatiAccettabili)

    End Function

#End Region

#Region " SUBROUTINE "

    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String,
                                    ByVal Vettore() As DatiLotto) 'SCOPO= ATTIVA I CONTROL IN BASE ALL'ESISTENZA DI UN LOTTO
        ' When LottoConStessiParametri finds a lot with the same parameters, the amount boxes are
        ' locked; otherwise they are editable.
        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then

            '******DISATTIVO I BOX *****
            DisattivaBox(N1, N4, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Else
            '******ATTIVO I BOX *****
            AttivaBox(N1, N4, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        End If
    End Sub

#End Region

#Region " EVENTI FORM "

    Private Sub Pia5SIC_Load(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Xf As Integer

        CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, "Elimina il lotto visualizzato.")
        ToolTip1.SetToolTip(btnFASI, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & vbCrLf & "VERDE  : LE PRESTAZIONI RISULTANO DATE." & vbCrLf & "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")

        lblInBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." & vbLf & "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."

        mTariffaMin = "5"
        mTariffaMax = "6"
        mPeriodiTariffari(1) = "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )"
        mPeriodiTariffari(2) = "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )"
        mPeriodiTariffari(3) = "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )"
        mPeriodiTariffari(4) = "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )"
        mPeriodiTariffari(5) = "5 - Legge 143/49 - Tariffa 1987 ( dopo lo 01/07/87 )"
        mPeriodiTariffari(6) = "6 - D.M.4-4-2001 - Tariffa 2001 ( dopo il 21/04/01)"
        ' With the minimum "5" and maximum "6", only items 5 and 6 go into the combo, so it holds
        ' two entries.
        For Xf = CInt(mTariffaMin) To CInt(mTariffaMax)
            cboTARIFFA.Items.Add(mPeriodiTariffari(Xf))
        Next Xf

        mAbbandona = False
        ' mLotto stays 0 until here, which the guard in Classe_Cambiata relies on to ignore class
        ' events raised before loading.
        mLotto = 1

        VISUALIZZADATILOTTO()

    End Sub

    Private Sub Classe_Cambiata(ByVal sender As System.Object,
                                ByVal e As System.EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
        Dim Cat As String
        Dim Tar As String
        Dim VettoreTemp() As DatiLotto
        Dim Xf As Integer

        ' mLotto is 0 only before Load has run.
        If mLotto = 0 Then Exit Sub

        If ClasseCategoria1.ClasseCategoria = "" Then Exit Sub
        If cboTARIFFA.Text = "" Then Exit Sub

        Cat = ClasseCategoria1.ClasseCategoria
        Tar = cboTARIFFA.Text.Substring(0, 1)

        ' The lots are copied into a separate array, so the check below can add a candidate lot
        ' without resizing mDati.
        ReDim VettoreTemp(mNumeroLotti)
        For Xf = 1 To mNumeroLotti
            VettoreTemp(Xf) = mDati(Xf)
        Next Xf


        If mLottoEffettivo Then 'SOVRASCRIVO IL LOTTO VISUALIZZATO
            'VERIFICO SE HO GIA UN LOTTO CON STESSA CATEGORIA E TARIFFA e SCORRO
            Xf = LottoStessaCaratteristica(Cat + Tar, VettoreTemp)
            VettoreTemp(Xf).Classe = Cat
            VettoreTemp(Xf).Tariffa = Tar
            VettoreTemp(Xf).N1 = N1.Valore
            VettoreTemp(Xf).N4 = N4.Valore

        Else 'è nuovo
            ' For a draft lot, the candidate is appended one place past the stored lots, e.g.
            ' index 4 when 3 lots are stored.
            ReDim Preserve VettoreTemp(mNumeroLotti + 1)
            VettoreTemp(mNumeroLotti + 1).Classe = Cat
            VettoreTemp(mNumeroLotti + 1).Tariffa = Tar
            VettoreTemp(mNumeroLotti + 1).N1 = N1.Valore
            VettoreTemp(mNumeroLotti + 1).N4 = N4.Valore
        End If


        Attiva_DisattivaBox(Cat, Tar, VettoreTemp)


    End Sub

    Private Sub cboTARIFFA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTARIFFA.SelectedIndexChanged
        Dim Xf As Integer

        If cboTARIFFA.Text = "" Then Exit Sub

        ' Every stored lot takes the chosen tariff digit, so all the lots share one tariff.
        For Xf = 1 To mNumeroLotti
            mDati(Xf).Tariffa = cboTARIFFA.Text.Substring(0, 1)
        Next Xf
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub

    Private Sub Importo_TextChanged(ByVal sender As System.Object,
                                    ByVal e As System.EventArgs) Handles N1.TextChanged, N4.TextChanged
        Dim mImporto As Double
        Dim StrTemp As String
        Dim Btn As Button

        mImporto = N1.Valore + N4.Valore
        StrTemp = mDati(mLotto).S1
        Btn = btnFASI
        ' With a nonzero total, the colour shows whether services are given: Val("00000") is 0, so
        ' a lot still at its default shows LightCoral. A zero total shows LightGoldenrodYellow
        ' whatever the services are.
        If mImporto <> 0 Then
            If Val(StrTemp) = 0 Then
                Btn.BackColor = Color.LightCoral
            Else
                Btn.BackColor = Color.LightGreen
            End If
        Else
            Btn.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

#End Region

#Region " EVENTI PULSANTIERA "

    Private Sub cmdHELP_Click(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 0, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object,
                                   ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        ' Hidden, not closed, so the caller can still read the flag.
        Me.Visible = False
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        If rtfLOTTI.Text = "" Then
            Attenzione(5, 1)
            Exit Sub
        Else
            'Verifico prestazioni 
            Dim xF As Integer
            ' Proceeding is blocked if any stored lot still has all three service strings at their
            ' default values.
            For xF = 1 To mNumeroLotti
                If mDati(xF).S1 = "00000" AndAlso
                    mDati(xF).S3 = "00000000000000000000000000000000000000000000000000" AndAlso
                    mDati(xF).S5 = "022000" Then
                    Attenzione(5, 6)
                    Exit Sub
                End If
            Next xF
        End If
        Me.Visible = False
    End Sub

    Private Sub PRECEDENTE_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' A stored lot is validated and saved before moving back. An unsaved draft is left without
        ' checks, and its values stay only in its mDati slot. The button is hidden on lot 1, so
        ' mLotto never drops to 0.
        If mLotto <= mNumeroLotti Then
            INPUTDATILOTTO(mRiuscito)
            If Not mRiuscito Then Exit Sub
        End If
        mLotto = mLotto - 1
        VISUALIZZADATILOTTO()

    End Sub
    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The shown lot must pass validation before any move. Saving can raise mNumeroLotti, e.g.
        ' from 2 to 3 when draft lot 3 is accepted.
        INPUTDATILOTTO(mRiuscito)
        If Not mRiuscito Then Exit Sub

        ' mDati ends at slot 20: no lot past it.
        If mLotto >= mDati.GetUpperBound(0) Then
            Avvertenza(3)
            Exit Sub
        End If

        mLotto = mLotto + 1
        ' A new lot starts from the class and tariff of the previous one, with zero amounts and
        ' the services still to be given (the defaults of btnFASI_Click).
        If mLotto > mNumeroLotti Then
            mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa,
                                          _S1:="00000", _S3:=New String("0"c, 50), _S5:="022000")
        End If
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not LottoEliminabile() Then Exit Sub

        ' The following lots move down one place, so the next lot takes the place of the deleted
        ' one.
        ArrayDeleteElement(mDati, mLotto)
        ' Example: deleting lot 1 when only 1 lot exists leaves mNumeroLotti at 0 and mLotto at 1,
        ' so lot 1 is then shown as a draft.
        mNumeroLotti = mNumeroLotti - 1
        ' When the last lot is deleted, the new last one is shown (lot 1 when none is left).
        If mLotto > mNumeroLotti AndAlso mLotto > 1 Then mLotto = mLotto - 1
        VISUALIZZADATILOTTO()
    End Sub

    ''' <summary>
    ''' Shows lot mLotto. A lot past mNumeroLotti is not yet stored (mLottoEffettivo False).
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()
        ' For example, showing lot 4 while 3 lots are stored makes it a draft.
        mLottoEffettivo = mLotto <= mNumeroLotti

        lbLLOTTO.Text = "LOTTO n° " & mLotto

        ' Amounts first: the class handler reads them.
        N1.Valore = mDati(mLotto).N1
        N4.Valore = mDati(mLotto).N4
        ClasseCategoria1.ClasseCategoria = mDati(mLotto).Classe
        ' The combo items start with the tariff digit.
        cboTARIFFA.SelectedIndex = cboTARIFFA.FindString(mDati(mLotto).Tariffa & "")

        ' Hiding the button on lot 1 keeps mLotto from going below 1.
        PRECEDENTE.Visible = mLotto > 1

        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' The lock check runs only when a tariff is selected, because Substring(0, 1) needs at
        ' least one character.
        If cboTARIFFA.Text <> "" Then Attiva_DisattivaBox(ClasseCategoria1.ClasseCategoria, cboTARIFFA.Text.Substring(0, 1), mDati)
        ' The colour of btnFASI follows the services of the lot now shown.
        Importo_TextChanged(N1, EventArgs.Empty)
    End Sub

    Private Sub btnFASI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFASI.Click
        Dim FormFasi As New PIA_5_P_SIC_2

        ' A lot still at its default services starts the dialog from the previous lot's services,
        ' if that lot has any. Otherwise the dialog starts from the defaults. A lot that already
        ' has services starts from its own.
        If mDati(mLotto).S1 = "00000" AndAlso mLotto > 1 Then
            If mDati(mLotto - 1).S1 <> "00000" Then
                FormFasi.StringaPrestazioni = mDati(mLotto - 1).S1
                FormFasi.StringaMaggiorazioni = mDati(mLotto - 1).S3
                FormFasi.StringaIncrementi = mDati(mLotto - 1).S5
            Else
                FormFasi.StringaPrestazioni = "00000"
                FormFasi.StringaMaggiorazioni = "00000000000000000000000000000000000000000000000000"
                FormFasi.StringaIncrementi = "022000"
            End If
        ElseIf mDati(mLotto).S1 = "00000" Then
            FormFasi.StringaPrestazioni = "00000"
            FormFasi.StringaMaggiorazioni = "00000000000000000000000000000000000000000000000000"
            FormFasi.StringaIncrementi = "022000"
        Else
            FormFasi.StringaPrestazioni = mDati(mLotto).S1
            FormFasi.StringaMaggiorazioni = mDati(mLotto).S3
            FormFasi.StringaIncrementi = mDati(mLotto).S5
        End If
        FormFasi.ShowDialog()
        ' The dialog's strings are stored whatever way it was closed. For a draft lot they go into
        ' its slot without changing mNumeroLotti.
        mDati(mLotto).S1 = FormFasi.StringaPrestazioni
        mDati(mLotto).S3 = FormFasi.StringaMaggiorazioni
        mDati(mLotto).S5 = FormFasi.StringaIncrementi
        FormFasi.Dispose()

        ' Same colour rule as Importo_TextChanged, applied to the strings just returned.
        If N1.Valore + N4.Valore <> 0 Then
            If Val(mDati(mLotto).S1) = 0 Then
                btnFASI.BackColor = Color.LightCoral
            Else
                btnFASI.BackColor = Color.LightGreen
            End If
        Else
            btnFASI.BackColor = Color.LightGoldenrodYellow
        End If


    End Sub

    ''' <summary>
    ''' Riuscito tells the caller whether the screen passed DatiSchermataAccettabili. When it fails,
    ''' nothing is written to mDati.
    ''' </summary>
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)
        'Scopo della sub è mettere in mdati i dati della schermata cosi da visualizzarli.
        'verifista preliminare dormale dei dati
        Riuscito = True 'x adesso dati buoni
        If Not DatiSchermataAccettabili() Then
            Riuscito = False
            Exit Sub
        End If

        'PASSAGGIO DEI DATI IN MDATI
        mDati(mLotto).Classe = ClasseCategoria1.ClasseCategoria
        ' Keeps only the first character of the combo caption, i.e. the tariff digit.
        mDati(mLotto).Tariffa = cboTARIFFA.Text.Substring(0, 1)
        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N4 = N4.Valore

        ' Accepting a draft makes it stored; its number becomes the new count.
        If mLotto > mNumeroLotti Then
            mNumeroLotti = mLotto
        End If

        ' Sorting runs after every save, so the stored order can differ from the order of input.
        OrdinaLotti(mNumeroLotti, mDati)
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)

    End Sub

#End Region

#End Region

End Class
