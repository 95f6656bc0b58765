' Collects data for up to twenty lots: a class, a tariff period, five amounts N1 to N5 and the
' service strings S1 to S4 held in mDati. The caller reads the results through the default indexed
' property, NumeroLotti and Abbandona. Load fills the tariff list from CFGEO.PIA and shows lot 1.
' The arrow buttons first check and store the screen through INPUTDATILOTTO and
' DatiSchermataAccettabili, then move mLotto and redraw everything through VISUALIZZADATILOTTO.
' The colour of each services button is shared state: the handlers set it, and validation later
' blocks on the coral colour.
Imports System.Windows.Forms.Cursors
Imports System.Drawing.Color
Imports System.Windows.Forms.Keys

Public NotInheritable Class PIA_5_P_GEO

    ''' <summary>
    ''' ELIMINA and SUCCESSIVO have no Handles clause, so these AddHandler calls are the only wiring
    ''' that makes their clicks run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub

    ''' <summary>
    ''' Set to True only by cmdAbbandona_Click. Load sets it back to False once the tariff file has
    ''' been read.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    ''' <summary>
    ''' Accepted lots occupy mDati(1) to mDati(NumeroLotti). INPUTDATILOTTO and ELIMINALOTTO_Click
    ''' change this count while the form is open.
    ''' </summary>
    Public Property NumeroLotti() As Integer
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
        Get
            Return mNumeroLotti
        End Get
    End Property
    ''' <summary>
    ''' Reading an index outside 0 to 20 returns slot 20 instead of failing, and writing to such an
    ''' index is silently ignored. The value is cast with CType, so an object that is not a
    ''' DatiLotto throws.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Set(ByVal Value As Object)
            If Index >= 0 And Index <= 20 Then mDati(Index) = CType(Value, PiaModuloRutine.DatiLotto)
        End Set
        Get
            If Index >= 0 And Index <= 20 Then
                Return mDati(Index)
            Else
                Return mDati(20)
            End If
        End Get
    End Property

    Private mAbbandona As Boolean
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Holds slots 0 to 20. Navigation uses slots 1 to 20, and slot 0 is never shown.
    ''' </summary>
    Private mDati(20) As PiaModuloRutine.DatiLotto
    Private mRiuscito As Boolean
    ''' <summary>
    ''' Index of the lot on screen. It can be mNumeroLotti + 1 while a new, not yet accepted lot is
    ''' being entered, and it is 0 until Load finishes.
    ''' </summary>
    Private mLotto As Integer
    Private mLottoEffettivo As Boolean
    ''' <summary>
    ''' Slots 1 to 4 hold the names for classes "a" to "d". Slot 0 is unused.
    ''' </summary>
    Private sNomeClassi(4) As String
    Private mPeriodiTariffari(5) As String
    ''' <summary>
    ''' Count of non-empty tariff periods, kept as text. Classe_Cambiata converts it back to Integer
    ''' and uses it as the upper bound of the tariff list.
    ''' </summary>
    Private mTariffaMax As String

    Private Sub Pia5GEO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim NFGEO As Integer
        Dim Pd As String
        Dim VettoreI() As Integer

        CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, "Elimina il lotto visualizzato.")
        ToolTip1.SetToolTip(PrestazioniLP, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & vbCrLf & "VERDE  : LE PRESTAZIONI RISULTANO DATE.")
        ToolTip1.SetToolTip(PrestazioniLS, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & vbCrLf & "VERDE  : LE PRESTAZIONI RISULTANO DATE." & vbCrLf & "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(PrestazioniLV, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & vbCrLf & "VERDE  : LE PRESTAZIONI RISULTANO DATE." & vbCrLf & "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(PrestazioniLD, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & vbCrLf & "VERDE  : LE PRESTAZIONI RISULTANO DATE." & vbCrLf & "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")

        lblInBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti " & _
                    "laterali con le frecce." & vbLf & "Dopo aver fornito i dati di tutti i singoli lotti " & _
                    "premere il pulsante PROCEDI."

        sNomeClassi(1) = "Fabbricati ed Opere di Urbanizzazione"
        sNomeClassi(2) = "Strade e Ferrovie in pianura"
        sNomeClassi(3) = "Strade e Ferrovie in collina o montagna. Funivie o Funicolari"
        sNomeClassi(4) = "Gallerie, aeroporti, dighe, frane, consolidamenti. Opere idrauliche e di navigazione"

        ' The hidden PrestazioniLV also drops out of validation, because DatiSchermataAccettabili
        ' checks only visible buttons.
        If gcpPerizie = "B"c Then
            LabelLV.Text = "LAVORI PROG. ORIGINARIO"
            LabelLS.Text = "LAVORI DI COLONNA +"
            LabelLA.Text = "LAVORI DI COLONNA -"
            PrestazioniLV.Visible = False
        End If

        NFGEO = FreeFile()

        Try
            ' The file is read as five pairs of values. The first value of each pair becomes the
            ' tariff period text and the second is read into Pd and discarded. The loop stops when
            ' i reaches 6, so slots 1 to 5 are filled.
            FileOpen(NFGEO, gsCartellaPia & "CFGEO.PIA", OpenMode.Input)
            i = 1
            Do
                Input(NFGEO, mPeriodiTariffari(i))
                Input(NFGEO, Pd)
                i = i + 1
            Loop Until i = 6
            ' FileClose takes a ParamArray of file numbers, so a one-element array closes only
            ' this file.
            ReDim VettoreI(0)
            VettoreI(0) = NFGEO
            FileClose(VettoreI)
            For i = 1 To 5
                If Not mPeriodiTariffari(i) = "" Then
                    cboTariffa.Items.Add(mPeriodiTariffari(i))
                End If
            Next i
            ' For example, if periods 4 and 5 are empty, Count is 3 and mTariffaMax becomes "3".
            mTariffaMax = cboTariffa.Items.Count
        Catch ex As Exception
            ReDim VettoreI(0)
            VettoreI(0) = NFGEO
            FileClose(VettoreI)
            ErroreIO(2, "CFGEO.PIA", ex.Message)
            Exit Sub
        End Try

        mAbbandona = False

        ' Combo events raised before this point see mLotto = 0 and do nothing.
        mLotto = 1
        VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' Handles both SelectedIndexChanged and TextChanged, so one change can run it twice. It builds
    ''' Vettore, a copy of the accepted lots with the screen values placed either into the matching
    ''' entry or appended after the last one. Attiva_DisattivaBox then judges the screen as if it
    ''' were already accepted, while mDati is left unchanged.
    ''' </summary>
    Private Sub Classe_Cambiata(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClasse.SelectedIndexChanged, cboClasse.TextChanged
        Dim Classe As String, Tariffa As String, Vettore() As PiaModuloRutine.DatiLotto
        Dim Indice As Integer

        If mLotto = 0 Then Exit Sub
        If cboClasse.Text = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub
        Classe = cboClasse.Text
        Tariffa = cboTariffa.Text.Substring(0, 1)
        Select Case Classe
            Case "a"
                lblClasse.Text = sNomeClassi(1)
            Case "b"
                lblClasse.Text = sNomeClassi(2)
            Case "c"
                lblClasse.Text = sNomeClassi(3)
            Case "d"
                lblClasse.Text = sNomeClassi(4)
        End Select

        ' ReDim gives slots 0 to mNumeroLotti. Slot 0 stays default, matching mDati.
        ReDim Vettore(mNumeroLotti)
        For Indice = 1 To mNumeroLotti
            Vettore(Indice) = mDati(Indice)
        Next
        If mLottoEffettivo Then
            'Se il lotto corrente è reale, aggiorna solo la tariffa
            'nell'elemento che già è presente
            Indice = LottoStessaCaratteristica(Classe & Tariffa, Vettore)
            Vettore(Indice).Classe = Classe
            Vettore(Indice).Tariffa = Tariffa
            Vettore(Indice).N1 = N1.Valore
            Vettore(Indice).N2 = N2.Valore
            Vettore(Indice).N3 = N3.Valore
            Vettore(Indice).N4 = N4.Valore
            Vettore(Indice).N5 = N5.Valore
        Else
            'Se è immaginario aggiungi un nuovo elemento
            ReDim Preserve Vettore(mNumeroLotti + 1)
            Vettore(mNumeroLotti + 1).Classe = Classe
            Vettore(mNumeroLotti + 1).Tariffa = Tariffa
            Vettore(mNumeroLotti + 1).N1 = N1.Valore
            Vettore(mNumeroLotti + 1).N2 = N2.Valore
            Vettore(mNumeroLotti + 1).N3 = N3.Valore
            Vettore(mNumeroLotti + 1).N4 = N4.Valore
            Vettore(mNumeroLotti + 1).N5 = N5.Valore
        End If
        ' The tariff list is rebuilt from the lowest tariff the class already has in mDati up to
        ' mTariffaMax. For example, a lowest of "2" and a maximum of "5" lists periods 2 to 5. The
        ' period chosen before the rebuild is then put back by its number.
        cboTariffa.Items.Clear()
        For Indice = CType(TariffaPiuBassaRelativaAllaClasse(Classe, mDati, "1"), Integer) To CType(mTariffaMax, Integer)
            cboTariffa.Items.Add(mPeriodiTariffari(Indice))
        Next
        cboTariffa.Text = mPeriodiTariffari(CType(Tariffa, Integer))
        Attiva_DisattivaBox(Classe, Tariffa, Vettore)

    End Sub

    ''' <summary>
    ''' Works like Classe_Cambiata but leaves the tariff list alone, since rebuilding it here would
    ''' raise this same event again.
    ''' </summary>
    Private Sub Tariffa_Cambia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTariffa.SelectedIndexChanged
        Dim Classe As String, Tariffa As String, Vettore() As PiaModuloRutine.DatiLotto
        Dim Indice As Integer

        If mLotto = 0 Then Exit Sub
        If cboClasse.Text = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub
        Select Case cboClasse.Text
            Case "a"
                lblClasse.Text = sNomeClassi(1)
            Case "b"
                lblClasse.Text = sNomeClassi(2)
            Case "c"
                lblClasse.Text = sNomeClassi(3)
            Case "d"
                lblClasse.Text = sNomeClassi(4)
        End Select
        Classe = cboClasse.Text
        Tariffa = cboTariffa.Text.Substring(0, 1)

        ReDim Vettore(mNumeroLotti)
        For Indice = 1 To mNumeroLotti
            Vettore(Indice) = mDati(Indice)
        Next
        If mLottoEffettivo Then
            'Se il lotto corrente è reale, aggiorna solo la tariffa
            'nell'elemento che già è presente
            Indice = LottoStessaCaratteristica(Classe & Tariffa, Vettore)
            Vettore(Indice).Classe = Classe
            Vettore(Indice).Tariffa = Tariffa
            Vettore(Indice).N1 = N1.Valore
            Vettore(Indice).N2 = N2.Valore
            Vettore(Indice).N3 = N3.Valore
            Vettore(Indice).N4 = N4.Valore
            Vettore(Indice).N5 = N5.Valore
        Else
            'Se è immaginario aggiungi un nuovo elemento
            ReDim Preserve Vettore(mNumeroLotti + 1)
            Vettore(mNumeroLotti + 1).Classe = Classe
            Vettore(mNumeroLotti + 1).Tariffa = Tariffa
            Vettore(mNumeroLotti + 1).N1 = N1.Valore
            Vettore(mNumeroLotti + 1).N2 = N2.Valore
            Vettore(mNumeroLotti + 1).N3 = N3.Valore
            Vettore(mNumeroLotti + 1).N4 = N4.Valore
            Vettore(mNumeroLotti + 1).N5 = N5.Valore
        End If

        Attiva_DisattivaBox(Classe, Tariffa, Vettore)

    End Sub
 
    ''' <summary>
    ''' N5 has no button. An amount of zero gives yellow. A non-zero amount with no services (Val
    ''' gives 0) gives yellow for N1, where they are optional, and coral for N2 to N4, where they
    ''' are required. Otherwise the button is green. For example, N2 = 1000 with an empty S2 gives
    ''' coral.
    ''' </summary>
    Private Sub Importo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.TextChanged, N2.TextChanged, N3.TextChanged, N4.TextChanged
        Dim Bottone As Button, Importo As Double, Indice As Integer, Prestazione As String

        Prestazione = ""
        ' The default keeps Bottone from being Nothing whatever the sender is.
        Bottone = PrestazioniLP
        If sender Is N1 Then
            Indice = 1
            Importo = N1.Valore
            Bottone = PrestazioniLP
            Prestazione = mDati(mLotto).S1
        End If
        If sender Is N2 Then
            Indice = 2
            Importo = N2.Valore
            Bottone = PrestazioniLS
            Prestazione = mDati(mLotto).S2
        End If
        If sender Is N3 Then
            Indice = 3
            Importo = N3.Valore
            Bottone = PrestazioniLV
            Prestazione = mDati(mLotto).S3
        End If
        If sender Is N4 Then
            Indice = 4
            Importo = N4.Valore
            Bottone = PrestazioniLD
            Prestazione = mDati(mLotto).S4
        End If
        If Importo <> 0 Then
            If Val(Prestazione) = 0 Then
                If Indice = 1 Then
                    Bottone.BackColor = LightGoldenrodYellow
                Else
                    Bottone.BackColor = LightCoral
                End If
            Else
                Bottone.BackColor = LightGreen
            End If
        Else
            Bottone.BackColor = LightGoldenrodYellow
        End If
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click

        vediHELP(Me, 1604, False)

    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so the caller can still read Abbandona and the lot
    ''' data.
    ''' </summary>
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click

        mAbbandona = True

        Me.Visible = False

    End Sub

    ''' <summary>
    ''' Only lots already accepted through the arrow buttons are in mDati. The values on screen are
    ''' not stored here, and the non-empty lots box stands in for "at least one lot accepted".
    ''' </summary>
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click

        If rtfLOTTI.Text = "" Then
            Attenzione(5, 1)
            Exit Sub
        End If
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' Only an accepted lot is checked and stored. A new lot past the last one is left without
    ''' validation when moving back. The button is visible only for mLotto &gt; 1, so mLotto never
    ''' drops below 1.
    ''' </summary>
    Private Sub PRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click

        If mLotto <= mNumeroLotti Then
            INPUTDATILOTTO(mRiuscito)
            If Not mRiuscito Then Exit Sub
        End If
        mLotto = mLotto - 1
        VISUALIZZADATILOTTO()

    End Sub

    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        INPUTDATILOTTO(mRiuscito)
        If Not mRiuscito Then Exit Sub
        ' Oltre l'ultimo posto del vettore non si possono introdurre altri lotti.
        If mLotto >= UBound(mDati) Then
            Avvertenza(3)
            Exit Sub
        End If
        mLotto = mLotto + 1
        ' Un lotto nuovo riprende classe e tariffa del precedente, con importi nulli.
        If mLotto > mNumeroLotti Then mDati(mLotto) = New PiaModuloRutine.DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' For example, with 3 lots, deleting lot 3 leaves a count of 2 and shows lot 2. Deleting the
    ''' only lot brings the count to 0 and restarts at lot 1.
    ''' </summary>
    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Eliminato As PiaModuloRutine.DatiLotto

        If Not LottoEliminabile() Then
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
            mDati(1) = New PiaModuloRutine.DatiLotto(Eliminato.Classe, Eliminato.Tariffa)
        End If
        VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' This is the only place that copies mDati(mLotto) onto the controls. Every navigation and
    ''' deletion ends here.
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()

        ' Effettivo è il lotto già accettato; quello oltre l'ultimo è il lotto nuovo di valore nullo.
        mLottoEffettivo = mLotto <= mNumeroLotti
        lblLOTTO.Text = "LOTTO n° " & mLotto
        ' La classe va data prima della tariffa, perché il cambio di classe ricompone l'elenco
        ' delle tariffe. Senza tariffa si propone l'ultima.
        cboClasse.SelectedIndex = cboClasse.FindStringExact(mDati(mLotto).Classe)
        If mDati(mLotto).Tariffa = "" Then
            cboTariffa.SelectedIndex = cboTariffa.Items.Count - 1
        Else
            ' FindString matches a prefix, so tariff "3" selects the first item whose text starts
            ' with "3".
            cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa)
        End If
        N1.Valore = mDati(mLotto).N1
        N2.Valore = mDati(mLotto).N2
        N3.Valore = mDati(mLotto).N3
        N4.Valore = mDati(mLotto).N4
        N5.Valore = mDati(mLotto).N5
        ' I colori dei pulsanti delle prestazioni seguono le prestazioni di questo lotto anche
        ' quando gli importi non cambiano.
        For Each Box As BoxNumerico.BoxNumerico In New BoxNumerico.BoxNumerico() {N1, N2, N3, N4}
            Importo_TextChanged(Box, EventArgs.Empty)
        Next
        PRECEDENTE.Visible = mLotto > 1
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' This call passes mDati directly, because the values shown have just been loaded from it.
        If cboClasse.Text <> "" AndAlso cboTariffa.Text <> "" Then Attiva_DisattivaBox(cboClasse.Text, cboTariffa.Text.Substring(0, 1), mDati)

    End Sub

    ''' <summary>
    ''' Opens the services dialog for one amount column. The starting value is the current lot's
    ''' string if Val of it is non-zero. Otherwise it is the previous lot's string when mLotto &gt;
    ''' 1 and that is non-zero. Otherwise it is a fixed default: "111100" for LP, LS and LV, and
    ''' "000011" for LD. Only LD passes False as LavoriDiProgetto.
    ''' </summary>
    Private Sub Prestazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLS.Click, PrestazioniLV.Click, PrestazioniLP.Click, PrestazioniLD.Click
        Dim B As Button = CType(sender, Button), PerizieLP As String, Indice As Integer
        Dim Importo As Double, Colonna As Boolean, Prestazione As String

        PerizieLP = ""
        Prestazione = ""
        Dim PrestazioniForm As New PIA_5_C_Prestazioni
        If sender Is PrestazioniLP Then
            Indice = 1
            Prestazione = mDati(mLotto).S1
            ' The amount is read before the dialog opens. The colour set afterwards uses this
            ' value.
            Importo = N1.Valore
            Colonna = True
            If mLotto > 1 Then PerizieLP = mDati(mLotto - 1).S1
        End If
        If sender Is PrestazioniLS Then
            Indice = 2
            Prestazione = mDati(mLotto).S2
            Importo = N2.Valore
            Colonna = True
            If mLotto > 1 Then PerizieLP = mDati(mLotto - 1).S2
        End If
        If sender Is PrestazioniLV Then
            Indice = 3
            Prestazione = mDati(mLotto).S3
            Importo = N3.Valore
            Colonna = True
            If mLotto > 1 Then PerizieLP = mDati(mLotto - 1).S3
        End If
        If sender Is PrestazioniLD Then
            Indice = 4
            Prestazione = mDati(mLotto).S4
            Importo = N4.Valore
            Colonna = False
            If mLotto > 1 Then PerizieLP = mDati(mLotto - 1).S4
        End If
        PrestazioniForm.LavoriDiProgetto = Colonna
        If Val(Prestazione) = 0 AndAlso mLotto > 1 Then
            If Val(PerizieLP) = 0 Then
                If Colonna Then
                    PrestazioniForm.AliquoteBase = "111100"
                Else
                    PrestazioniForm.AliquoteBase = "000011"
                End If
            Else
                PrestazioniForm.AliquoteBase = PerizieLP
            End If
        Else
            If Val(Prestazione) = 0 Then
                If Colonna Then
                    PrestazioniForm.AliquoteBase = "111100"
                Else
                    PrestazioniForm.AliquoteBase = "000011"
                End If
            Else
                PrestazioniForm.AliquoteBase = Prestazione
            End If
        End If
        PrestazioniForm.ShowDialog()
        ' Whatever AliquoteBase holds when the dialog closes is stored, however the dialog was
        ' closed.
        Select Case Indice
            Case 1
                mDati(mLotto).S1 = PrestazioniForm.AliquoteBase
                Prestazione = mDati(mLotto).S1
            Case 2
                mDati(mLotto).S2 = PrestazioniForm.AliquoteBase
                Prestazione = mDati(mLotto).S2
            Case 3
                mDati(mLotto).S3 = PrestazioniForm.AliquoteBase
                Prestazione = mDati(mLotto).S3
            Case 4
                mDati(mLotto).S4 = PrestazioniForm.AliquoteBase
                Prestazione = mDati(mLotto).S4
        End Select
        PrestazioniForm.Dispose()
        ' The same colour rule as Importo_TextChanged, applied to the new services value. Case 4
        ' and Case Else give the same result.
        If Importo <> 0 Then
            Select Case Indice
                Case 1
                    If Val(Prestazione) = 0 Then
                        B.BackColor = LightGoldenrodYellow
                    Else
                        B.BackColor = LightGreen
                    End If
                Case 4
                    If Val(Prestazione) = 0 Then
                        B.BackColor = LightCoral
                    Else
                        B.BackColor = LightGreen
                    End If
                Case Else
                    If Val(Prestazione) = 0 Then
                        B.BackColor = LightCoral
                    Else
                        B.BackColor = LightGreen
                    End If
            End Select
        Else
            B.BackColor = LightGoldenrodYellow
        End If

    End Sub

    ''' <summary>
    ''' Sets Riuscito to False and stores nothing when no tariff is chosen or validation fails.
    ''' Otherwise it writes the screen into mDati(mLotto). Accepting a new lot raises mNumeroLotti
    ''' to mLotto before OrdinaLotti sorts the accepted lots.
    ''' </summary>
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)

        Riuscito = True

        If cboTariffa.Text = "" OrElse Not DatiSchermataAccettabili() Then
            Riuscito = False
            Exit Sub
        End If

        mDati(mLotto).Classe = cboClasse.Text
        mDati(mLotto).Tariffa = cboTariffa.Text.Substring(0, 1)
        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N2 = N2.Valore
        mDati(mLotto).N3 = N3.Valore
        mDati(mLotto).N4 = N4.Valore
        mDati(mLotto).N5 = N5.Valore

        If mLotto > mNumeroLotti Then mNumeroLotti = mLotto

        OrdinaLotti(mNumeroLotti, mDati)
        '***Nota lo so che le procedure di visualizzazione dovrebbero essere chiamate in VISUALIZZADATILOTTO
        VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)

    End Sub

    ''' <summary>
    ''' Returns False at the first blocking problem, after showing its message. Some steps do not
    ''' block: when an amount is zero, they clear its now unused services string with warning
    ''' Attenzione(2,2). That write into mDati happens even if a later step fails.
    ''' </summary>
    Private Function DatiSchermataAccettabili() As Boolean
        Dim SchermataAccettabile As Boolean

        SchermataAccettabile = True
        ' If every amount box is disabled, nothing on this screen can be entered.
        If Not N1.Enabled AndAlso Not N2.Enabled AndAlso Not N3.Enabled AndAlso Not N4.Enabled Then
            Attenzione(1, 3)
            SchermataAccettabile = False
        Else
            If PrestazioniLD.Visible Then
                ' Color.Name of a named colour is its name, so this matches the LightCoral set by
                ' the colouring handlers.
                If PrestazioniLD.BackColor.Name = "LightCoral" Then
                    Attenzione(1, 2)
                    SchermataAccettabile = False
                    Return SchermataAccettabile
                End If
            End If
            If PrestazioniLS.Visible Then
                If PrestazioniLS.BackColor.Name = "LightCoral" Then
                    Attenzione(1, 2)
                    SchermataAccettabile = False
                    Return SchermataAccettabile
                End If
            End If
            If PrestazioniLV.Visible Then
                If PrestazioniLV.BackColor.Name = "LightCoral" Then
                    Attenzione(1, 2)
                    SchermataAccettabile = False
                    Return SchermataAccettabile
                End If
            End If
            If N1.Valore + N2.Valore + N3.Valore + N4.Valore = 0 Then
                Attenzione(1, 1)
                SchermataAccettabile = False
            Else
                ' When ImportoProgettazioneDellaClasse gives 0 for this class over mDati, this lot
                ' must carry N1.
                If ImportoProgettazioneDellaClasse(cboClasse.Text, mDati) = 0 Then
                    If N1.Valore = 0 Then
                        'PER TARIFFA SUPERIORE
                        Attenzione(1, 4)
                        SchermataAccettabile = False
                        Return SchermataAccettabile
                    End If
                End If
                ' In mode B, N3 requires N2 and N2 requires N3. For example, N2 = 500 with N3 = 0
                ' gives Attenzione(4,1), and N3 = 500 with N2 = 0 gives Attenzione(1,1).
                If gcpPerizie = "B"c Then
                    If N3.Valore <> 0 Then
                        If N2.Valore = 0 Then
                            Attenzione(1, 1)
                            SchermataAccettabile = False
                            Return SchermataAccettabile
                        End If
                    Else
                        If N2.Valore <> 0 Then
                            Attenzione(4, 1)
                            SchermataAccettabile = False
                            Return SchermataAccettabile
                        End If
                    End If
                End If
                If N1.Valore = 0 Then
                    If Val(mDati(mLotto).S1) <> 0 Then
                        Attenzione(2, 2)
                        mDati(mLotto).S1 = ""
                    End If
                End If
                ' If only N1 is given, S1 must be set.
                If N2.Valore + N3.Valore + N4.Valore = 0 Then
                    If Val(mDati(mLotto).S1) = 0 Then
                        Attenzione(1, 2)
                        SchermataAccettabile = False
                        Return SchermataAccettabile
                    End If
                End If
                If N2.Valore > 0 Then
                    If Val(mDati(mLotto).S2) = 0 Then
                        Attenzione(1, 2)
                        SchermataAccettabile = False
                        Return SchermataAccettabile
                    End If
                Else
                    If Val(mDati(mLotto).S2) <> 0 Then
                        Attenzione(2, 2)
                        mDati(mLotto).S2 = ""
                    End If
                End If

                ' In mode A, N3 requires S3. In any other mode S3 is always cleared.
                If gcpPerizie = "A"c Then
                    If N3.Valore > 0 Then
                        If Val(mDati(mLotto).S3) = 0 Then
                            Attenzione(1, 2)
                            SchermataAccettabile = False
                            Return SchermataAccettabile
                        End If
                    Else
                        If Val(mDati(mLotto).S3) <> 0 Then
                            Attenzione(2, 2)
                            mDati(mLotto).S3 = ""
                        End If
                    End If
                Else
                    mDati(mLotto).S3 = ""
                End If

                ' B1 = True is accepted in place of S4. This failure does not return early, but
                ' the function still returns False at the end.
                If N4.Valore > 0 Then
                    If Val(mDati(mLotto).S4) = 0 Then
                        If mDati(mLotto).B1 = False Then
                            Attenzione(1, 2)
                            SchermataAccettabile = False
                        End If
                    End If
                Else
                    If Val(mDati(mLotto).S4) <> 0 OrElse mDati(mLotto).B1 = True Then
                        Attenzione(2, 2)
                        mDati(mLotto).S4 = ""
                        mDati(mLotto).B1 = False
                    End If
                End If
            End If
        End If
        Return SchermataAccettabile
    End Function

    ''' <summary>
    ''' A lot can be deleted only if it is accepted and the lots box is not empty. When N1 is
    ''' enabled, LottoConStessiParametri with an empty tariff must also be False for this lot's
    ''' class.
    ''' </summary>
    Private Function LottoEliminabile() As Boolean
        Dim Eliminabile As Boolean

        Eliminabile = True

        If mLotto > mNumeroLotti Then Return False

        If rtfLOTTI.Text = "" Then Return False

        If N1.Enabled Then
            If LottoConStessiParametri(mLotto, mDati(mLotto).Classe, "", mDati) Then Return False
        End If

        Return Eliminabile

    End Function

    ''' <summary>
    ''' If LottoConStessiParametri matches both class and tariff, all five boxes are disabled.
    ''' Otherwise all are enabled. When it matches only the class, N1 stays enabled only if Tariffa
    ''' equals the lowest tariff of the class in Vettore. For example, a lowest of "2" with Tariffa
    ''' "4" disables N1.
    ''' </summary>
    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As PiaModuloRutine.DatiLotto)

        'Disattiva e Attiva
        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then
            DisattivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)
        Else
            AttivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)
            'tariffa più bassa della classe
            If LottoConStessiParametri(mLotto, Classe, "", Vettore) Then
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

End Class
