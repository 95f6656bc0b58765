' Collects up to twenty lots before a calculation goes on, each with a class, a tariff period and
' the two amounts N1 and N4, showing one lot at a time. VISUALIZZADATILOTTO loads mDati(mLotto)
' into the controls, and INPUTDATILOTTO validates them, writes them back, sorts the lots and
' redraws the rtfLOTTI summary. Accepted lots occupy positions 1 to mNumeroLotti, and the slot
' just after them holds the new, unsaved lot. Class and tariff changes test a temporary copy of
' the lots to enable or disable N1 and N4, leaving mDati untouched. The form only hides itself, so
' the caller reads Abbandona, NumeroLotti and the default indexer afterwards.
Imports ClasseCategoria
Imports BoxNumerico
Imports BoxNomeFile

Public NotInheritable Class PIA_5_P_INC

#Region " Dichiarazione di variabili ed eventi "

    Private mAbbandona As Boolean
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Lots live in positions 1 to 20 of the 21 slots, and the form's loops never use slot 0.
    ''' </summary>
    Private mDati(20) As DatiLotto
    Private mRiuscito As Boolean
    Private mLotto As Integer
    ''' <summary>
    ''' True when mLotto is an accepted lot, False when it is the new lot just past the last one.
    ''' </summary>
    Private mLottoEffettivo As Boolean
    ''' <summary>
    ''' Indices 1 to 5 match the leading digit of each entry, so the first character of the combo
    ''' text indexes back into this array.
    ''' </summary>
    Private mPeriodiTariffari(5) As String
    ''' <summary>
    ''' The tariff bounds are digit strings, compared with the combo's first character and converted
    ''' with CInt to loop over mPeriodiTariffari.
    ''' </summary>
    Private mTariffaMax As String
    Private mTariffaMin As String

    Public Sub New()
        InitializeComponent()
        ' These two buttons are wired here instead of through a Handles clause.
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Public Property NumeroLotti() As Integer
        Get
            NumeroLotti = mNumeroLotti
        End Get
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property

    ''' <summary>
    ''' Any index outside 0 to 20 reads slot 20 and is ignored on write, so the caller never gets an
    ''' out-of-range error.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            If Index >= 0 And Index <= 20 Then
                DatiRelativiAlLotto = mDati(Index)
            Else
                DatiRelativiAlLotto = mDati(20)
            End If
        End Get
        Set(ByVal Value As Object)
            If Index >= 0 And Index <= 20 Then mDati(Index) = CType(Value, DatiLotto)
        End Set
    End Property

#End Region

#Region " Routine varie "

    Private Sub Pia5INC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Indice As Integer
        CentraTitoloForm(Me, False)
        ToolTip1.SetToolTip(Me.PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(Me.SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(Me.ELIMINA, "Elimina il lotto visualizzato.")
        lblInBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." & vbLf & "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."
        mTariffaMin = "4"
        mTariffaMax = "5"
        mPeriodiTariffari(1) = "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )"
        mPeriodiTariffari(2) = "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )"
        mPeriodiTariffari(3) = "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )"
        mPeriodiTariffari(4) = "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )"
        mPeriodiTariffari(5) = "5 - Tariffa 1987 ( dopo lo 01/07/87 )"
        ' With bounds "4" and "5", only the 1981 and 1987 periods are offered at first.
        For Indice = CInt(mTariffaMin) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(Indice))
        Next Indice
        mAbbandona = False
        mLotto = 1
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub ClasseCategoria_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
        Dim NumLotto, Iniziale, Finale As Integer
        Dim Classe, Tariffa As String
        Dim Temp() As DatiLotto

        ' mLotto stays 0 until Load sets it to 1, so change events raised while the form is still
        ' being built are ignored.
        If mLotto = 0 Then Exit Sub
        If ClasseCategoria1.Classe = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub
        Classe = ClasseCategoria1.Classe
        Tariffa = cboTariffa.Text.Substring(0, 1)
        ' The screen values are checked against a copy so that mDati changes only when a lot is
        ' accepted.
        ReDim Temp(mNumeroLotti)
        For Iniziale = 1 To mNumeroLotti
            Temp(Iniziale) = mDati(Iniziale)
        Next Iniziale
        If mLottoEffettivo = True Then
            ' For an accepted lot, the entry updated is the one LottoStessaCaratteristica returns
            ' for the class and tariff code joined, as in "A" plus "4" giving "A4".
            NumLotto = LottoStessaCaratteristica(Classe + Tariffa, Temp)
            Temp(NumLotto).Classe = Classe
            Temp(NumLotto).Tariffa = Tariffa
            Temp(NumLotto).N1 = N1.Valore
            Temp(NumLotto).N4 = N4.Valore
        Else
            ' For the new lot, the copy is extended by one slot past the accepted lots to hold it.
            ReDim Preserve Temp(mNumeroLotti + 1)
            Temp(mNumeroLotti + 1).Classe = Classe
            Temp(mNumeroLotti + 1).Tariffa = Tariffa
            Temp(mNumeroLotti + 1).N1 = N1.Valore
            Temp(mNumeroLotti + 1).N4 = N4.Valore
        End If

        cboTariffa.Items.Clear()
        ' Changing the class narrows the period list to start at the lowest tariff
        ' TariffaPiuBassaRelativaAllaClasse gives for that class.
        For Finale = CInt(TariffaPiuBassaRelativaAllaClasse(Classe, mDati, mTariffaMin)) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(Finale))
        Next Finale
        ' Rebuilding the list clears the selection, so the previous period is put back by its
        ' digit, for example "5" restoring mPeriodiTariffari(5).
        cboTariffa.Text = mPeriodiTariffari(CInt(Tariffa))
        Attiva_DisattivaBox(Classe, Tariffa, Temp)
    End Sub

    Private Sub cboTariffa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTariffa.SelectedIndexChanged
        Dim NumLotto As Integer
        Dim Classe, Tariffa As String
        Dim Temp() As DatiLotto

        ' Same guards and copy as ClasseCategoria_Cambiata, but the period list is left as it is.
        If mLotto = 0 Then Exit Sub
        If ClasseCategoria1.Classe = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub
        Classe = ClasseCategoria1.Classe
        Tariffa = cboTariffa.Text.Substring(0, 1)
        ReDim Temp(mNumeroLotti)
        For NumLotto = 1 To mNumeroLotti
            Temp(NumLotto) = mDati(NumLotto)
        Next NumLotto
        If mLottoEffettivo = True Then
            NumLotto = LottoStessaCaratteristica(Classe + Tariffa, Temp)
            Temp(NumLotto).Classe = Classe
            Temp(NumLotto).Tariffa = Tariffa
            Temp(NumLotto).N1 = N1.Valore
            Temp(NumLotto).N4 = N4.Valore
        Else
            ReDim Preserve Temp(mNumeroLotti + 1)
            Temp(mNumeroLotti + 1).Classe = Classe
            Temp(mNumeroLotti + 1).Tariffa = Tariffa
            Temp(mNumeroLotti + 1).N1 = N1.Valore
            Temp(mNumeroLotti + 1).N4 = N4.Valore
        End If
        Attiva_DisattivaBox(Classe, Tariffa, Temp)
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1605, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' PROCEDI hides the form only once the summary shows at least one lot.
        If rtfLOTTI.Text = "" Then
            Attenzione(5, 1)
        Else
            Me.Visible = False
        End If
    End Sub

    Private Sub PRECEDENTE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' On the new lot past the last one, moving back discards it without validation; otherwise
        ' the shown lot must be accepted before moving.
        If mLotto <= mNumeroLotti Then
            INPUTDATILOTTO(mRiuscito)
            If mRiuscito = False Then Exit Sub
        End If
        mLotto = mLotto - 1
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub SUCCESSIVO_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Moving forward always accepts the shown lot, so the new lot becomes an accepted one
        ' here.
        INPUTDATILOTTO(mRiuscito)
        If mRiuscito = False Then Exit Sub
        ' Oltre l'ultimo posto del vettore non si possono introdurre altri lotti.
        If mLotto >= UBound(mDati) Then
            Avvertenza(3)
            Exit Sub
        End If
        mLotto = mLotto + 1
        ' Un lotto nuovo riprende classe e tariffa del precedente, con importi nulli.
        If mLotto > mNumeroLotti Then mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub ELIMINALOTTO_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Eliminato As DatiLotto

        If LottoEliminabile() = False Then
            Attenzione(1, 6)
            Exit Sub
        End If
        Eliminato = mDati(mLotto)
        ' I lotti successivi scalano di un posto e l'ultimo posto si svuota.
        ArrayDeleteElement(mDati, mLotto)
        mNumeroLotti = mNumeroLotti - 1
        ' Eliminato l'ultimo lotto si mostra il nuovo ultimo; se non ne resta alcuno si riparte
        ' dal primo, con classe e tariffa del lotto eliminato.
        If mLotto > mNumeroLotti Then mLotto = mLotto - 1
        If mLotto = 0 Then
            mLotto = 1
            mDati(1) = New DatiLotto(Eliminato.Classe, Eliminato.Tariffa)
        End If
        VISUALIZZADATILOTTO()
    End Sub

    Private Sub VISUALIZZADATILOTTO()
        ' Effettivo è il lotto già accettato; quello oltre l'ultimo è il lotto nuovo di valore nullo.
        mLottoEffettivo = mLotto <= mNumeroLotti
        lblLOTTO.Text = "LOTTO n° " & mLotto
        ' La classe va data prima della tariffa, perché il cambio di classe ricompone l'elenco
        ' delle tariffe. Senza tariffa si propone l'ultima.
        ClasseCategoria1.ClasseCategoria = mDati(mLotto).Classe
        If mDati(mLotto).Tariffa = "" Then
            ' FindString matches the entry starting with the stored digit. If none matches it
            ' returns -1, which clears the selection and leaves the text empty, so the box check
            ' below is skipped.
            cboTariffa.SelectedIndex = cboTariffa.Items.Count - 1
        Else
            cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa)
        End If
        N1.Valore = mDati(mLotto).N1
        N4.Valore = mDati(mLotto).N4
        PRECEDENTE.Visible = mLotto > 1
        VisualizzaRiquadroDeiLotti(Me.rtfLOTTI, mNumeroLotti, mLotto, mDati)
        If cboTariffa.Text <> "" Then Attiva_DisattivaBox(ClasseCategoria1.Classe, cboTariffa.Text.Substring(0, 1), mDati)
    End Sub

    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)
        Riuscito = True
        ' A failure leaves mDati, mNumeroLotti and the summary unchanged, and the caller stays on
        ' the same lot.
        If cboTariffa.Text = "" OrElse DatiSchermataAccettabili() = False Then
            Riuscito = False
            Exit Sub
        End If
        mDati(mLotto).Classe = ClasseCategoria1.ClasseCategoria
        mDati(mLotto).Tariffa = cboTariffa.Text.Substring(0, 1)
        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N4 = N4.Valore
        ' The count grows only when the new lot at mNumeroLotti + 1 is saved, and it happens
        ' before sorting so the new lot falls inside the sorted range.
        If mLotto > mNumeroLotti Then mNumeroLotti = mLotto
        OrdinaLotti(mNumeroLotti, mDati)
        VisualizzaRiquadroDeiLotti(Me.rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub

    Private Function DatiSchermataAccettabili() As Boolean
        DatiSchermataAccettabili = True
        ' Accepted pairs are N4 alone or both amounts, for example N1 = 0 with N4 = 3. Both zero,
        ' or N1 = 2 with N4 = 0, are rejected with the same warning.
        If N1.Valore + N4.Valore = 0 Then
            Attenzione(1, 1)
            DatiSchermataAccettabili = False
        ElseIf N1.Valore <> 0 And N4.Valore = 0 Then
            Attenzione(1, 1)
            DatiSchermataAccettabili = False
        End If
    End Function

    Private Function LottoEliminabile() As Boolean
        LottoEliminabile = True
        ' A lot cannot be deleted while it is the unsaved new one, while the summary is empty, or
        ' while N1 is disabled.
        If mLotto > mNumeroLotti Then
            LottoEliminabile = False
        ElseIf rtfLOTTI.Text = "" Then
            LottoEliminabile = False
        ElseIf N1.Enabled = False Then
            LottoEliminabile = False
        End If
    End Function

    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As DatiLotto)
        ' When LottoConStessiParametri returns True for this class and tariff, both amount boxes
        ' are disabled.
        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) = True Then
            DisattivaBox(N1, Nothing, Nothing, N4, Nothing, Nothing, Nothing, Nothing, Nothing)
        Else
            AttivaBox(N1, Nothing, Nothing, N4, Nothing, Nothing, Nothing, Nothing, Nothing)
            ' The second test differs only by an empty tariff. When it holds, N4 stays enabled,
            ' and N1 is enabled only if this lot's tariff equals the lowest tariff for the class.
            If LottoConStessiParametri(mLotto, Classe, "", Vettore) = True Then
                If Tariffa = TariffaPiuBassaRelativaAllaClasse(Classe, mDati, mTariffaMin) Then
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
