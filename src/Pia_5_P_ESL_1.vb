' Collects, lot by lot, a class-category, the amounts N1 to N5 and four groups of service strings,
' keeping up to twenty lots in mDati at slots 1 to 20, with mNumeroLotti counting the accepted
' ones. The arrow buttons run DatiSchermataAccettabili through INPUTDATILOTTO, store the lot, then
' move mLotto and redraw through VISUALIZZADATILOTTO. A lot past mNumeroLotti is new and is
' counted only once it is saved. The four service buttons open PIA_5_C_Prestazioni and write its
' results straight into the current slot. The colours that those buttons and Importo_TextChanged
' set are read back by the validation. The default property exposes the slots, and PROCEDI or
' ABBANDONA hide the form, the latter also setting Abbandona.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Public NotInheritable Class PIA_5_P_ESL_1
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------------------------------
    ' Queste procedure conrollano l'input dei dati necessari per il calcolo delle parcelle previste 
    ' per le prestazioni relative all'esecuzione dei lavori, D.M. 04/04/2001.
    ' L'input dei dati è strutturato in modo da associare gli importi delle singole categorie di lavoro 
    ' a specifiche classi e categorie
    '-------------------------------------------------------------------------------------------------------------------


    '-------------------------------------------------------------------------------------------------------------------
    ' Caratteristiche del Form
    '-------------------------------------------------------------------------------------------------------------------
    Private mAbbandona As Boolean
    ''' <summary>
    ''' Number of accepted lots, stored in mDati(1) to mDati(mNumeroLotti); any current lot index
    ''' above it is a new, unsaved lot.
    ''' </summary>
    Private mNumeroLotti As Integer
    ''' <summary>
    ''' Slots 0 to 20. Navigation starts at 1 and SUCCESSIVO stops at UBound, so slot 0 is never
    ''' shown and at most twenty lots can exist.
    ''' </summary>
    Private mDati(20) As DatiLotto
    ''' <summary>
    ''' Outcome of INPUTDATILOTTO, read right after the call by PRECEDENTE and SUCCESSIVO to decide
    ''' whether they may move.
    ''' </summary>
    Private mRiuscito As Boolean
    Private mLotto As Integer
    ''' <summary>
    ''' Set by VISUALIZZADATILOTTO. When False, the service buttons prefill their dialog from the
    ''' previous lot, and the class handler tests the screen as one extra lot.
    ''' </summary>
    Private mLottoEsistente As Boolean

    Public Sub New()
        InitializeComponent()
        ' ELIMINA and SUCCESSIVO are wired here rather than with Handles, so each click runs its
        ' handler once; adding a Handles clause as well would run it twice.
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub

    Public ReadOnly Property Abbandona() As Boolean
        Get
            ' True only after ABBANDONA was pressed; Load resets it to False.
            Abbandona = mAbbandona
        End Get
    End Property

    Public Property NumeroLotti() As Integer
        Get
            ' Can be set before the form loads. Load does not reset it, so preset lots appear as
            ' existing ones, starting from lot 1.
            NumeroLotti = mNumeroLotti
        End Get
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property

    ''' <summary>
    ''' Index outside 0 to 20 reads mDati(20), and a write to it is dropped silently; for example,
    ''' Index 25 or -1 both read slot 20.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer)
        Get
            If Index >= 0 And Index <= 20 Then
                DatiRelativiAlLotto = mDati(Index)
            Else
                DatiRelativiAlLotto = mDati(20)
            End If
        End Get
        Set(ByVal Value)
            If Index >= 0 And Index <= 20 Then
                mDati(Index) = Value
            End If
        End Set
    End Property

    '-------------------------------------------------------------------------------------------------------------------
    ' Gestione dell'input
    '-------------------------------------------------------------------------------------------------------------------

    Private Sub Pia5ESL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(Me.PRECEDENTE, "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(Me.SUCCESSIVO, "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(Me.ELIMINA, "Elimina il lotto visualizzato.")
        ToolTip1.SetToolTip(Me.PrestazioniLP, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + vbCrLf + _
                                              "VERDE  : LE PRESTAZIONI RISULTANO DATE.")
        ToolTip1.SetToolTip(Me.PrestazioniLS, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + vbCrLf + _
                                              "VERDE  : LE PRESTAZIONI RISULTANO DATE." + vbCrLf + _
                                              "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(Me.PrestazioniLV, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + vbCrLf + _
                                              "VERDE  : LE PRESTAZIONI RISULTANO DATE." + vbCrLf + _
                                              "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")
        ToolTip1.SetToolTip(Me.PrestazioniLD, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + vbCrLf + _
                                              "VERDE  : LE PRESTAZIONI RISULTANO DATE." + vbCrLf + _
                                              "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite ).")

        lblInBasso.Text = "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." + Chr(10) + _
                          "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."

        ' In mode "B" the amounts are relabelled and the third service button is hidden.
        ' DatiSchermataAccettabili checks only visible buttons, so the LV colour never blocks
        ' input there, and S5 and S6 are cleared on validation.
        If gcpPerizie = "B"c Then
            LabelLV.Text = "LAVORI PROG. ORIGINARIO"
            LabelLS.Text = "LAVORI DI COLONNA +"
            LabelLA.Text = "LAVORI DI COLONNA -"
            PrestazioniLV.Visible = False
        End If

        mAbbandona = False
        ' Display always starts at lot 1, whatever NumeroLotti was preset to.
        mLotto = 1
        Call VISUALIZZADATILOTTO()
    End Sub

    Private Sub ClasseCategoria_Cambiata(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
        Dim CodiceClasseCategoria As String
        Dim mDatiLotto() As DatiLotto
        Dim Indice, Lotto As Integer

        ' The event is ignored while no lot is current and when the class is cleared.
        If mLotto = 0 Then Exit Sub
        If ClasseCategoria1.ClasseCategoria = "" Then Exit Sub

        CodiceClasseCategoria = ClasseCategoria1.ClasseCategoria


        ' The test runs on a copy that holds only the accepted lots, so mDati changes only when a
        ' lot is accepted. Slot 0 of the copy stays at its default.
        ReDim mDatiLotto(mNumeroLotti)
        For Indice = 1 To mNumeroLotti
            mDatiLotto(Indice) = mDati(Indice)
        Next Indice

        ' An existing lot overwrites the slot LottoStessaCaratteristica returns in the copy. A new
        ' lot is appended instead: with 3 accepted lots, the copy is resized to 0..4 and the
        ' screen goes into slot 4.
        If mLottoEsistente Then
            Lotto = LottoStessaCaratteristica(CodiceClasseCategoria, mDatiLotto)

            mDatiLotto(Lotto).Classe = CodiceClasseCategoria
            mDatiLotto(Lotto).N1 = N1.Valore
            mDatiLotto(Lotto).N2 = N2.Valore
            mDatiLotto(Lotto).N3 = N3.Valore
            mDatiLotto(Lotto).N4 = N4.Valore
            mDatiLotto(Lotto).N5 = N5.Valore
        Else
            ReDim Preserve mDatiLotto(mNumeroLotti + 1)

            mDatiLotto(mNumeroLotti + 1).Classe = CodiceClasseCategoria
            mDatiLotto(mNumeroLotti + 1).N1 = N1.Valore
            mDatiLotto(mNumeroLotti + 1).N2 = N2.Valore
            mDatiLotto(mNumeroLotti + 1).N3 = N3.Valore
            mDatiLotto(mNumeroLotti + 1).N4 = N4.Valore
            mDatiLotto(mNumeroLotti + 1).N5 = N5.Valore
        End If

        ' Tariffa is passed empty here, as VISUALIZZADATILOTTO also does.
        Call Attiva_DisattivaBox(CodiceClasseCategoria, "", mDatiLotto)
    End Sub

    ''' <summary>
    ''' N5 has no service button and is not handled here.
    ''' </summary>
    Private Sub Importo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.TextChanged, N2.TextChanged, N3.TextChanged, N4.TextChanged
        Dim Tipo As Integer
        Dim Valore As Double
        Dim Prestazione As Button
        Dim Aliquota As String = ""

        ' The default keeps Prestazione from being Nothing before the sender tests.
        Prestazione = PrestazioniLP

        If sender Is N1 Then
            Tipo = 1
            Valore = N1.Valore
            Prestazione = PrestazioniLP
            ' The joined pair is empty only when both strings are empty; every later emptiness
            ' test on a pair relies on this.
            Aliquota = mDati(mLotto).S1 + mDati(mLotto).S2
        End If

        If sender Is N2 Then
            Tipo = 2
            Valore = N2.Valore
            Prestazione = PrestazioniLS
            Aliquota = mDati(mLotto).S3 + mDati(mLotto).S4
        End If

        If sender Is N3 Then
            Tipo = 3
            Valore = N3.Valore
            Prestazione = PrestazioniLV
            Aliquota = mDati(mLotto).S5 + mDati(mLotto).S6
        End If

        If sender Is N4 Then
            Tipo = 4
            Valore = N4.Valore
            Prestazione = PrestazioniLD
            Aliquota = mDati(mLotto).S7 + mDati(mLotto).S8
        End If


        ' Zero amount gives yellow, and given services give green. When services are missing, N1
        ' stays yellow because they are optional, N2 and N3 turn coral, and N4 turns coral unless
        ' B1 is set. For example, N2 = 5000 with S3 and S4 empty gives coral, which
        ' DatiSchermataAccettabili then rejects.
        If Valore <> 0 Then
            If Aliquota = "" Then
                If Tipo = 1 Then
                    Prestazione.BackColor = Color.LightGoldenrodYellow
                Else
                    Prestazione.BackColor = Color.LightCoral
                    If Tipo = 4 Then
                        If mDati(mLotto).B1 Then
                            Prestazione.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            Else
                Prestazione.BackColor = Color.LightGreen
            End If
        Else
            Prestazione.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        Call vediHELP(Me, 0, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        ' The form is hidden, not closed, so its properties can still be read.
        Me.Visible = False
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' At least one accepted lot must show in the panel; otherwise a warning appears and the
        ' form stays open.
        If rtfLOTTI.Text = "" Then
            Call Attenzione(5, 1)
            Exit Sub
        End If

        Me.Visible = False
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    ' Gestione degli spostamenti tra i lotti
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub PRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click
        ' A new lot (mLotto > mNumeroLotti) is left without validation and its amounts are not
        ' stored. An existing lot must pass validation before the form moves back.
        If mLotto <= mNumeroLotti Then
            Call INPUTDATILOTTO(mRiuscito)
            If mRiuscito = False Then Exit Sub
        End If

        ' PRECEDENTE is visible only when mLotto > 1, so the index never drops below 1.
        mLotto = mLotto - 1
        Call VISUALIZZADATILOTTO()
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    ' Gestione delle prestazioni
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub PrestazioniLP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLP.Click
        ' For this group the dialog always gets Addetti 0, no accounting and tipology "1"; only
        ' the two strings are read back.
        Dim Prestazione As New PIA_5_C_Prestazioni()
        Prestazione.Classe = ClasseCategoria1.ClasseCategoria
        Prestazione.LavoriDiProgetto = True
        Prestazione.Addetti = 0
        Prestazione.ContabilitàEseguita = False
        Prestazione.TipologiaLavoriContabili = "1"

        ' A new lot is prefilled from the previous lot's pair, and a new lot 1 starts empty. An
        ' existing lot shows its own pair.
        Select Case mLottoEsistente
            Case False
                If mLotto > 1 Then
                    Prestazione.AliquoteBase = mDati(mLotto - 1).S1
                    Prestazione.AliquoteIntegrative = mDati(mLotto - 1).S2
                Else
                    Prestazione.AliquoteBase = ""
                    Prestazione.AliquoteIntegrative = ""
                End If
            Case True
                Prestazione.AliquoteBase = mDati(mLotto).S1
                Prestazione.AliquoteIntegrative = mDati(mLotto).S2
        End Select

        ' The ShowDialog result is not checked; whatever the dialog holds when it closes is
        ' written back.
        Prestazione.ShowDialog()

        ' Written into the current slot at once, even for an unsaved lot, so the strings are
        ' already there when INPUTDATILOTTO later stores the amounts.
        mDati(mLotto).S1 = Prestazione.AliquoteBase
        mDati(mLotto).S2 = Prestazione.AliquoteIntegrative

        Prestazione.Dispose()

        ' Same rule as Importo_TextChanged for N1: missing services give yellow, not coral.
        If N1.Valore <> 0 Then
            If mDati(mLotto).S1 + mDati(mLotto).S2 = "" Then
                PrestazioniLP.BackColor = Color.LightGoldenrodYellow
            Else
                PrestazioniLP.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniLP.BackColor = Color.LightGoldenrodYellow
        End If


    End Sub

    Private Sub PrestazioniLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLS.Click
        ' Same flow as PrestazioniLP_Click, working on S3 and S4 for amount N2.
        Dim Prestazione As New PIA_5_C_Prestazioni()
        Prestazione.Classe = ClasseCategoria1.ClasseCategoria
        Prestazione.LavoriDiProgetto = True
        Prestazione.Addetti = 0
        Prestazione.ContabilitàEseguita = False
        Prestazione.TipologiaLavoriContabili = "1"

        Select Case mLottoEsistente
            Case False
                If mLotto > 1 Then
                    Prestazione.AliquoteBase = mDati(mLotto - 1).S3
                    Prestazione.AliquoteIntegrative = mDati(mLotto - 1).S4
                Else
                    Prestazione.AliquoteBase = ""
                    Prestazione.AliquoteIntegrative = ""
                End If
            Case True
                Prestazione.AliquoteBase = mDati(mLotto).S3
                Prestazione.AliquoteIntegrative = mDati(mLotto).S4
        End Select

        Prestazione.ShowDialog()

        mDati(mLotto).S3 = Prestazione.AliquoteBase
        mDati(mLotto).S4 = Prestazione.AliquoteIntegrative

        Prestazione.Dispose()


        ' Missing services give coral here, which makes DatiSchermataAccettabili refuse the lot.
        If N2.Valore <> 0 Then
            If mDati(mLotto).S3 + mDati(mLotto).S4 = "" Then
                PrestazioniLS.BackColor = Color.LightCoral
            Else
                PrestazioniLS.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniLS.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub PrestazioniLV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLV.Click
        ' Same flow again, on S5 and S6 for amount N3; the button is hidden in mode "B".
        Dim Prestazione As New PIA_5_C_Prestazioni()
        Prestazione.Classe = ClasseCategoria1.ClasseCategoria
        Prestazione.LavoriDiProgetto = True
        Prestazione.Addetti = 0
        Prestazione.ContabilitàEseguita = False
        Prestazione.TipologiaLavoriContabili = "1"

        Select Case mLottoEsistente
            Case False
                If mLotto > 1 Then
                    Prestazione.AliquoteBase = mDati(mLotto - 1).S5
                    Prestazione.AliquoteIntegrative = mDati(mLotto - 1).S6
                Else
                    Prestazione.AliquoteBase = ""
                    Prestazione.AliquoteIntegrative = ""
                End If
            Case True
                Prestazione.AliquoteBase = mDati(mLotto).S5
                Prestazione.AliquoteIntegrative = mDati(mLotto).S6
        End Select

        Prestazione.ShowDialog()

        mDati(mLotto).S5 = Prestazione.AliquoteBase
        mDati(mLotto).S6 = Prestazione.AliquoteIntegrative

        Prestazione.Dispose()

        If N3.Valore <> 0 Then
            If mDati(mLotto).S5 + mDati(mLotto).S6 = "" Then
                PrestazioniLV.BackColor = Color.LightCoral
            Else
                PrestazioniLV.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniLV.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub

    Private Sub PrestazioniLD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLD.Click
        ' This group differs: LavoriDiProgetto is False, and Addetti, accounting flag and tipology
        ' travel with the strings, prefilled and read back the same way through N7, B1 and S9.
        Dim Prestazione As New PIA_5_C_Prestazioni()
        Prestazione.Classe = ClasseCategoria1.ClasseCategoria
        Prestazione.LavoriDiProgetto = False

        Select Case mLottoEsistente
            Case False
                If mLotto > 1 Then
                    Prestazione.AliquoteBase = mDati(mLotto - 1).S7
                    Prestazione.AliquoteIntegrative = mDati(mLotto - 1).S8
                    Prestazione.Addetti = mDati(mLotto - 1).N7
                    Prestazione.ContabilitàEseguita = mDati(mLotto - 1).B1
                    Prestazione.TipologiaLavoriContabili = mDati(mLotto - 1).S9
                Else
                    Prestazione.AliquoteBase = ""
                    Prestazione.AliquoteIntegrative = ""
                    Prestazione.Addetti = 0
                    Prestazione.ContabilitàEseguita = False
                    Prestazione.TipologiaLavoriContabili = "1"
                End If
            Case True
                Prestazione.AliquoteBase = mDati(mLotto).S7
                Prestazione.AliquoteIntegrative = mDati(mLotto).S8
                Prestazione.Addetti = mDati(mLotto).N7
                Prestazione.ContabilitàEseguita = mDati(mLotto).B1
                Prestazione.TipologiaLavoriContabili = mDati(mLotto).S9
        End Select

        Prestazione.ShowDialog()

        mDati(mLotto).S7 = Prestazione.AliquoteBase
        mDati(mLotto).S8 = Prestazione.AliquoteIntegrative
        mDati(mLotto).N7 = Prestazione.Addetti
        mDati(mLotto).B1 = Prestazione.ContabilitàEseguita
        mDati(mLotto).S9 = Prestazione.TipologiaLavoriContabili

        Prestazione.Dispose()

        If N4.Valore <> 0 Then
            ' B1 set alone counts as services given, even with both strings empty.
            If (mDati(mLotto).S7 + mDati(mLotto).S8 = "") And Not mDati(mLotto).B1 Then
                PrestazioniLD.BackColor = Color.LightCoral
            Else
                PrestazioniLD.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniLD.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    ' Gli Oggetti
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)
        ' The result goes back through the ByRef argument.
        Riuscito = True

        If Not DatiSchermataAccettabili() Then
            Riuscito = False
            Exit Sub
        End If


        ' Only the class and amounts are copied from the screen; the service strings were stored
        ' earlier by the service buttons.
        mDati(mLotto).Classe = ClasseCategoria1.ClasseCategoria
        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N2 = N2.Valore
        mDati(mLotto).N3 = N3.Valore
        mDati(mLotto).N4 = N4.Valore
        mDati(mLotto).N5 = N5.Valore

        ' Saving a new lot extends the count; saving lot 4 with 3 accepted sets mNumeroLotti to 4.
        If mLotto > mNumeroLotti Then mNumeroLotti = mLotto

        ' OrdinaLotti gets the count and the whole array before the lot panel is redrawn.
        Call OrdinaLotti(mNumeroLotti, mDati)
        Call VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
    End Sub

    ''' <summary>
    ''' Every early Exit Function leaves the function's result at its default False. Only the
    ''' Segnala path and the end of the checks reach Fine, where DatiAccettabili is returned.
    ''' </summary>
    Private Function DatiSchermataAccettabili() As Boolean
        Dim DatiAccettabili As Boolean

        DatiAccettabili = True

        ' All four boxes disabled, as Attiva_DisattivaBox does when LottoConStessiParametri
        ' matches, is refused with message 1,3.
        If (Not N1.Enabled) And (Not N2.Enabled) And (Not N3.Enabled) And (Not N4.Enabled) Then
            Attenzione(1, 3)
            DatiAccettabili = False
            Exit Function
        End If


        ' Colours are matched by name. Color.LightCoral carries the name "LightCoral", so this
        ' works only while the buttons are set with that named colour. Hidden buttons are skipped.
        If PrestazioniLD.Visible = True Then
            If PrestazioniLD.BackColor.Name = "LightCoral" Then GoTo Segnala
        End If

        If PrestazioniLS.Visible = True Then
            If PrestazioniLS.BackColor.Name = "LightCoral" Then GoTo Segnala
        End If

        If PrestazioniLV.Visible = True Then
            If PrestazioniLV.BackColor.Name = "LightCoral" Then GoTo Segnala
        End If

        GoTo Segue

Segnala:
        Attenzione(1, 2)
        DatiAccettabili = False
        GoTo Fine


Segue:

        ' The amounts N1 to N4 may not sum to zero.
        If N1.Valore + N2.Valore + N3.Valore + N4.Valore = 0 Then
            Attenzione(1, 1)
            DatiAccettabili = False
            Exit Function
        End If

        ' N1 is required on every lot.
        If N1.Valore = 0 Then
            Attenzione(1, 4)
            DatiAccettabili = False
            Exit Function
        End If

        ' In mode "B" N2 and N3 must be both zero or both non-zero. N3 = 800 with N2 = 0 gives
        ' message 1,1, and N2 = 800 with N3 = 0 gives message 4,1.
        If gcpPerizie = "B"c And N3.Valore <> 0 And N2.Valore = 0 Then
            Attenzione(1, 1)
            DatiAccettabili = False
            Exit Function
        End If

        If gcpPerizie = "B"c And N3.Valore = 0 And N2.Valore <> 0 Then
            Attenzione(4, 1)
            DatiAccettabili = False
            Exit Function
        End If

        If N1.Valore = 0 And mDati(mLotto).S1 + mDati(mLotto).S2 <> "" Then
            Attenzione(2, 2)
            mDati(mLotto).S1 = ""
            mDati(mLotto).S2 = ""
        End If

        ' When only N1 carries an amount, its services become mandatory, even though the LP button
        ' only shows yellow. For example, N1 = 1000 with the others at 0 and S1, S2 empty is
        ' refused.
        If N2.Valore + N3.Valore + N4.Valore = 0 And mDati(mLotto).S1 + mDati(mLotto).S2 = "" Then
            Attenzione(1, 2)
            DatiAccettabili = False
            Exit Function
        End If


        ' A positive amount needs its services. A zero or negative amount clears any services with
        ' message 2,2, and the lot still passes.
        If N2.Valore > 0 Then
            If mDati(mLotto).S3 + mDati(mLotto).S4 = "" Then
                Attenzione(1, 2)
                DatiAccettabili = False
                Exit Function
            End If
        Else
            If mDati(mLotto).S3 + mDati(mLotto).S4 <> "" Then
                Attenzione(2, 2)
                mDati(mLotto).S3 = ""
                mDati(mLotto).S4 = ""
            End If
        End If

        ' The N3 services are checked only in mode "A"; in any other mode they are cleared without
        ' a message.
        If gcpPerizie = "A"c Then
            If N3.Valore > 0 Then
                If mDati(mLotto).S5 + mDati(mLotto).S6 = "" Then
                    Attenzione(1, 2)
                    DatiAccettabili = False
                    Exit Function
                End If
            Else
                If mDati(mLotto).S5 + mDati(mLotto).S6 <> "" Then
                    Attenzione(2, 2)
                    mDati(mLotto).S5 = ""
                    mDati(mLotto).S6 = ""
                End If
            End If
        Else
            mDati(mLotto).S5 = ""
            mDati(mLotto).S6 = ""
        End If

        ' For N4, B1 alone satisfies the services check.
        If N4.Valore > 0 Then
            If (mDati(mLotto).S7 + mDati(mLotto).S8 = "") And Not mDati(mLotto).B1 Then
                Attenzione(1, 2)
                DatiAccettabili = False
                Exit Function
            End If
        Else
            ' D services are cleared when either string is set or B1 is true. When cleared,
            ' N7, S9 and B1 go back to the dialog defaults (0, "1", False).
            If (mDati(mLotto).S7 + mDati(mLotto).S8 <> "") Or mDati(mLotto).B1 Then
                Attenzione(2, 2)
                mDati(mLotto).S7 = ""
                mDati(mLotto).S8 = ""
                mDati(mLotto).B1 = False
                mDati(mLotto).S9 = "1"
                mDati(mLotto).N7 = 0
            End If
        End If

        '-------------------------------------------------------------------------------------------------------------------
Fine:
        DatiSchermataAccettabili = DatiAccettabili
    End Function

    ''' <summary>
    ''' Eliminabile never changes, so the result is True only when none of the three checks fires.
    ''' </summary>
    Private Function LottoEliminabile() As Boolean
        Dim Eliminabile As Boolean

        Eliminabile = True

        ' A new unsaved lot cannot be deleted, nor can one when the panel is empty or when the
        ' boxes are disabled.
        If mLotto > mNumeroLotti Then
            LottoEliminabile = False
            Exit Function
        End If


        If rtfLOTTI.Text = "" Then
            LottoEliminabile = False
            Exit Function
        End If

        If N1.Enabled = False Then
            LottoEliminabile = False
            Exit Function
        End If

        '-------------------------------------------------------------------------------------------------------------------
        LottoEliminabile = Eliminabile
    End Function

    ''' <summary>
    ''' Vettore is whatever array the caller passes: the class handler's copy, or mDati itself from
    ''' VISUALIZZADATILOTTO.
    ''' </summary>
    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As DatiLotto)
        ' A match disables all five amount boxes, and no match enables them; the four extra slots
        ' are passed Nothing.
        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then
            Call DisattivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)
        Else
            Call AttivaBox(N1, N2, N3, N4, N5, Nothing, Nothing, Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Shows lot mLotto. A lot past mNumeroLotti is new and shows what SUCCESSIVO prepared in its
    ''' slot. The amounts go first, so the class handler sees this lot's amounts.
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()
        ' mLottoEsistente is fixed here and then drives the prefill in the service buttons and the
        ' branch in the class handler.
        mLottoEsistente = mLotto <= mNumeroLotti
        lblLOTTO.Text = "LOTTO n° " & mLotto

        N1.Valore = mDati(mLotto).N1
        N2.Valore = mDati(mLotto).N2
        N3.Valore = mDati(mLotto).N3
        N4.Valore = mDati(mLotto).N4
        N5.Valore = mDati(mLotto).N5
        ' The buttons take the colours of this lot's services even where an amount did not change.
        Call Importo_TextChanged(N1, EventArgs.Empty)
        Call Importo_TextChanged(N2, EventArgs.Empty)
        Call Importo_TextChanged(N3, EventArgs.Empty)
        Call Importo_TextChanged(N4, EventArgs.Empty)

        ClasseCategoria1.ClasseCategoria = mDati(mLotto).Classe

        ' Lot 1 hides PRECEDENTE, which keeps mLotto at 1 or above.
        PRECEDENTE.Visible = mLotto > 1

        Call VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' Unlike the class handler, this passes the whole of mDati, not a copy.
        Call Attiva_DisattivaBox(mDati(mLotto).Classe, "", mDati)
    End Sub

    ''' <summary>
    ''' Accepts the lot on screen and moves to the next one. A new lot takes the class of the
    ''' previous one with zero amounts; there is no slot past lot 20.
    ''' </summary>
    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call INPUTDATILOTTO(mRiuscito)
        If mRiuscito = False Then Exit Sub

        ' UBound(mDati) is 20. On lot 20 the form warns and redisplays lot 20 without moving.
        If mLotto >= UBound(mDati) Then
            Call Avvertenza(3)
        Else
            mLotto = mLotto + 1
            ' Only a new lot gets a fresh record. Moving into an existing lot shows its stored
            ' data unchanged.
            If mLotto > mNumeroLotti Then mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
        End If

        Call VISUALIZZADATILOTTO()
    End Sub

    ''' <summary>
    ''' Deletes the lot on screen, when LottoEliminabile allows it, and shows the lot that takes its
    ''' place: the next one, or the new last one. With no lot left, lot 1 starts again from the
    ''' deleted lot's class.
    ''' </summary>
    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not LottoEliminabile() Then Exit Sub

        ' Taken before ArrayDeleteElement changes the array, so the deleted lot's class and
        ' Tariffa stay available.
        Dim Eliminato As DatiLotto = mDati(mLotto)
        Call ArrayDeleteElement(mDati, mLotto)
        mNumeroLotti = mNumeroLotti - 1

        ' With 3 lots, deleting lot 3 leaves 2 and moves mLotto from 3 to 2. Deleting the only lot
        ' leaves a count of 0 with mLotto still 1, which VISUALIZZADATILOTTO then treats as a new
        ' lot.
        If mLotto > mNumeroLotti And mLotto > 1 Then mLotto = mLotto - 1
        ' Slot 1 is rebuilt from the saved class and Tariffa so the new lot 1 does not show stale
        ' data.
        If mNumeroLotti = 0 Then mDati(1) = New DatiLotto(Eliminato.Classe, Eliminato.Tariffa)

        Call VISUALIZZADATILOTTO()
    End Sub

End Class
