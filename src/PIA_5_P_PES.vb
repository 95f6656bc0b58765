Option Strict ON
Public NotInheritable Class PIA_5_P_PES

    Inherits System.Windows.Forms.Form

    Private mAbbandona As Boolean

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property


    'Numero di lotti totale osservato!!!                 In
    Private mNumeroLotti As Integer
    Public Property NumeroLotti() As Integer
        Get
            NumeroLotti = mNumeroLotti
        End Get
        Set(ByVal value As Integer)
            mNumeroLotti = value
        End Set
    End Property

    'Vettore dei dati osservati!!!                       In/Out
    Private mDati(20) As PiaModuloRutine.DatiLotto

    'Flag di ritorno di successo procedura               Out
    Private mRiuscito As Boolean

    'Lotto corrente!!!                                   Out
    Private mLotto As Integer

    'Lotto documentalmente effettivo, Se TRUE             ?
    Private mLottoEffettivo As Boolean

    'Array dei periodi Tariffari                          ?
    Private mPeriodiTariffari(5) As String

    'Limiti min max per i periodi tariffari
    Private mTariffaMin As String
    Private mTariffaMax As String

    Public Sub New()

        InitializeComponent()

        ' These two are wired here and not with Handles. Adding Handles as well would run each
        ' handler twice.
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click

    End Sub

    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            If Index >= 0 And Index <= 20 Then
                DatiRelativiAlLotto = mDati(Index)
            Else
                ' An out-of-range read returns the last slot, index 20, and an out-of-range write
                ' is ignored.
                DatiRelativiAlLotto = mDati(20)
            End If
        End Get
        Set(ByVal value As Object)
            If Index >= 0 And Index <= 20 Then
                mDati(Index) = CType(value, PiaModuloRutine.DatiLotto)
            End If
        End Set
    End Property


    Private Sub Pia5PES_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Call PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, "Elimina il lotto visualizzato.")

        lblinBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." & vbLf & "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."

        mTariffaMin = "1"
        mTariffaMax = "5"

        mPeriodiTariffari(1) = "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )"
        mPeriodiTariffari(2) = "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )"
        mPeriodiTariffari(3) = "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )"
        mPeriodiTariffari(4) = "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )"
        mPeriodiTariffari(5) = "5 - Tariffa 1987 ( dopo lo 01/07/87 )"

        Dim Ind As Integer
        ' Slot 0 of mPeriodiTariffari is never filled. Combo items run from period 1 to period 5
        ' in order.
        For Ind = CInt(mTariffaMin) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(Ind))
        Next

        mAbbandona = False
        mLotto = 1
        Call VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' Runs for both a class/category change and a tariff change, and either can fire while the
    ''' other is still unset.
    ''' </summary>
    Private Sub ClasseCategoria_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata, cboTariffa.SelectedIndexChanged

        ' Index 0 holds no lot; stored lots run from 1 to mNumeroLotti.
        If mLotto = 0 Then Exit Sub

        'se classe non ancora ben definita esci
        If ClasseCategoria1.Classe = "" Then Exit Sub

        'Se periodo tariffario non ancora definito esci
        If cboTariffa.Text = "" Then Exit Sub

        'I valori Classe e Tariffa possono essere nuovi oppure già presenti
        'per cui occorre verificare tutte le possibilità.

        'Se il lotto è Documentalmente Effettivo:       lotto (già) presente (cioè esistono già lotti nel vettore con le mod. effettuate)
        'Cicli fino a che non trovo un lotto con le nuove caratteristiche e lo sostituisco ai dati esistenti...

        'Se il lotto è Documentalmente Inesistente:     lotto nuovo
        'Creo un nuovo lotto in coda al vettore dei dati già immessi.

        Dim vClasse As String
        vClasse = ClasseCategoria1.Classe

        Dim vTariffa As String
        ' Only the leading digit of the combo text is kept as the tariff period, e.g. "5 - Tariffa
        ' 1987 …" gives "5". The empty-text check above must stay first, because Substring(0, 1)
        ' throws on an empty string.
        vTariffa = cboTariffa.Text.Substring(0, 1)

        Dim Pos As Integer

        Dim TempDati() As PiaModuloRutine.DatiLotto         'vettore temporaneo dei dati

        ' Edits go to a copy sized 0..mNumeroLotti, so mDati is left untouched. The copy only
        ' decides which boxes to enable.
        ReDim TempDati(mNumeroLotti)
        For Pos = 1 To mNumeroLotti
            TempDati(Pos) = mDati(Pos)
        Next

        If mLottoEffettivo Then 'PREGRESSO
            'Trovo quale sia il lotto da sostituire ai dati immessi.
            Pos = PiaModuloRutine.LottoStessaCaratteristica(vClasse & vTariffa, TempDati)
            TempDati(Pos).Classe = vClasse
            TempDati(Pos).Tariffa = vTariffa
            TempDati(Pos).N1 = N1.Valore
            TempDati(Pos).N2 = N2.Valore
            TempDati(Pos).N3 = N3.Valore
            TempDati(Pos).N4 = N4.Valore
            TempDati(Pos).N5 = N5.Valore
            TempDati(Pos).N6 = N6.Valore
            TempDati(Pos).N7 = N7.Valore
            TempDati(Pos).N8 = N8.Valore
            TempDati(Pos).N9 = N9.Valore
        Else

            ' A lot not yet stored is appended one past the last stored lot.
            ReDim Preserve TempDati(mNumeroLotti + 1)
            'Il lotto nuovo va messo in coda agli altri.
            TempDati(mNumeroLotti + 1).Classe = vClasse
            TempDati(mNumeroLotti + 1).Tariffa = vTariffa
            TempDati(mNumeroLotti + 1).N1 = N1.Valore
            TempDati(mNumeroLotti + 1).N2 = N2.Valore
            TempDati(mNumeroLotti + 1).N3 = N3.Valore
            TempDati(mNumeroLotti + 1).N4 = N4.Valore
            TempDati(mNumeroLotti + 1).N5 = N5.Valore
            TempDati(mNumeroLotti + 1).N6 = N6.Valore
            TempDati(mNumeroLotti + 1).N7 = N7.Valore
            TempDati(mNumeroLotti + 1).N8 = N8.Valore
            TempDati(mNumeroLotti + 1).N9 = N9.Valore
        End If

        Call Attiva_DisattivaBox(vClasse, vTariffa, TempDati)

    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click

        Call PiaRutine_Segnalazioni.vediHELP(Me, 1607, False)

    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click

        ' Hiding rather than closing leaves the form and its data readable by the caller.
        mAbbandona = True
        Me.Visible = False

    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        'CONTROLLO CHE CI SIANO I DATI DEI LOTTI!!!
        If rtfLOTTI.Text = "" Then
            Call PiaRutine_Segnalazioni.Attenzione(5, 1)
        Else
            Me.Visible = False
        End If

    End Sub

    Private Sub PRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click

        ' The lot is saved only when it is already among the stored ones. A trailing new lot is
        ' left without validation when moving back.
        If mLotto <= mNumeroLotti Then
            Call INPUTDATILOTTO(mRiuscito)

            ' A rejected save keeps the user on the same lot.
            If mRiuscito = False Then Exit Sub
        End If


        mLotto -= 1

        Call VISUALIZZADATILOTTO()

    End Sub

    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call INPUTDATILOTTO(mRiuscito)

        ' A rejected save keeps the user on the same lot.
        If mRiuscito = False Then Exit Sub

        ' mDati ends at slot 20: no lot past it.
        If mLotto >= mDati.GetUpperBound(0) Then
            Call PiaRutine_Segnalazioni.Avvertenza(3)
            Exit Sub
        End If

        mLotto += 1

        ' A new lot starts from the class and tariff of the previous one, with zero amounts.
        If mLotto > mNumeroLotti Then
            mDati(mLotto) = New PiaModuloRutine.DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        End If

        Call VISUALIZZADATILOTTO()

    End Sub

    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Not LottoEliminabile() Then Exit Sub

        ' The following lots move down one place, so the next lot takes the place of the deleted one.
        Call PiaModuloRutine.ArrayDeleteElement(mDati, mLotto)
        mNumeroLotti -= 1

        ' When the last lot is deleted, the new last one is shown (lot 1 when none is left).
        If mLotto > mNumeroLotti AndAlso mLotto > 1 Then mLotto -= 1

        Call VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' Shows lot mLotto. A lot past mNumeroLotti is not yet stored (mLottoEffettivo False).
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()

        mLottoEffettivo = mLotto <= mNumeroLotti

        lblLOTTO.Text = "LOTTO n° " & CStr(mLotto)

        ' Amounts first: the class and tariff handlers read them.
        N1.Valore = mDati(mLotto).N1
        N2.Valore = mDati(mLotto).N2
        N3.Valore = mDati(mLotto).N3
        N4.Valore = mDati(mLotto).N4
        N5.Valore = mDati(mLotto).N5
        N6.Valore = mDati(mLotto).N6
        N7.Valore = mDati(mLotto).N7
        N8.Valore = mDati(mLotto).N8
        N9.Valore = mDati(mLotto).N9

        ClasseCategoria1.Classe = mDati(mLotto).Classe
        ' The combo items start with the tariff digit.
        cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa & "")

        PRECEDENTE.Visible = mLotto > 1

        Call PiaModuloRutine.VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)

        If cboTariffa.Text <> "" Then Call Attiva_DisattivaBox(ClasseCategoria1.Classe, cboTariffa.Text.Substring(0, 1), mDati)

    End Sub

    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)

        Riuscito = True

        'Controlla i dati immessi.
        If Not DatiSchermataAccettabili() Then
            Riuscito = False
            Exit Sub
        End If

        mDati(mLotto).Classe = ClasseCategoria1.Classe
        mDati(mLotto).Tariffa = cboTariffa.Text.Substring(0, 1)
        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N2 = N2.Valore
        mDati(mLotto).N3 = N3.Valore
        mDati(mLotto).N4 = N4.Valore
        mDati(mLotto).N5 = N5.Valore
        mDati(mLotto).N6 = N6.Valore
        mDati(mLotto).N7 = N7.Valore
        mDati(mLotto).N8 = N8.Valore
        mDati(mLotto).N9 = N9.Valore

        ' Saving one past the end grows the count. This happens before sorting so the new lot is
        ' included.
        If mLotto > mNumeroLotti Then
            mNumeroLotti = mLotto
        End If

        Call PiaModuloRutine.OrdinaLotti(mNumeroLotti, mDati)

        Call PiaModuloRutine.VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)

    End Sub

    Private Function DatiSchermataAccettabili() As Boolean

        DatiSchermataAccettabili = True

        ' Only a lot whose three amounts are all zero is rejected.
        If N1.Valore + N2.Valore + N3.Valore = 0.0# Then
            'almeno una delle perizie deve aver valore.
            Call PiaRutine_Segnalazioni.Attenzione(1, 1)
            DatiSchermataAccettabili = False

        Else

            ' Surcharges follow the row of their amount: N1 with N4 and N7, N2 with N5 and N8, N3
            ' with N6 and N9. A surcharge without an amount is warned and zeroed, but the screen
            ' is still accepted. For example, N1 = 0 and N4 = 10 leaves N4 = 0 and returns True.
            If N1.Valore = 0.0# And N4.Valore + N7.Valore <> 0.0# Then
                Call PiaRutine_Segnalazioni.Attenzione(2, 1)
                N4.Valore = 0.0#
                N7.Valore = 0.0#
            End If

            If N2.Valore = 0.0# And N5.Valore + N8.Valore <> 0.0# Then
                Call PiaRutine_Segnalazioni.Attenzione(2, 1)
                N5.Valore = 0.0#
                N8.Valore = 0.0#
            End If

            If N3.Valore = 0.0# And N6.Valore + N9.Valore <> 0.0# Then
                Call PiaRutine_Segnalazioni.Attenzione(2, 1)
                N6.Valore = 0.0#
                N9.Valore = 0.0#
            End If

        End If

    End Function

    Private Function LottoEliminabile() As Boolean

        LottoEliminabile = True

        If mLotto > mNumeroLotti Then
            Return False
        End If

        If rtfLOTTI.Text = "" Then
            Return False
        End If

    End Function


    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As PiaModuloRutine.DatiLotto)

        ' Se lotto già esistente ci accontentiamo di disattivare, altrimenti riattiviamo i necessari.
        If PiaModuloRutine.LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then
            Call PiaModuloRutine.DisattivaBox(N1, N2, N3, N4, N5, N6, N7, N8, N9)
        Else
            Call PiaModuloRutine.AttivaBox(N1, N2, N3, N4, N5, N6, N7, N8, N9)
        End If

    End Sub

End Class
