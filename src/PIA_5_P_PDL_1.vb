''' <summary>
''' Collects up to 20 lots one at a time: a class, a tariff period from cboTariffa, the amounts N1
''' to N7, and a services string for each of the four boxes that has a services button. PRECEDENTE
''' and SUCCESSIVO first pass the screen to INPUTDATILOTTO, which validates it and stores it in
''' mDati(mLotto). They then move mLotto and call VISUALIZZADATILOTTO, which reloads every control
''' and sets mLottoEsistente. mLotto runs from 1 to mNumeroLotti + 1, where the extra value is a lot
''' not yet stored. The form ends by hiding itself, and the caller then reads Abbandona, NumeroLotti
''' and the default indexer.
''' </summary>
Public NotInheritable Class PIA_5_P_PDL_1

    Private mAbbandona As Boolean                           'Se True indica che sono usciti dalla procedura


    ''' <summary>
    ''' Set to False in Load and to True only by cmdAbbandona_Click, so the caller can tell an
    ''' abandoned form from one closed with PROCEDI.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Private mNumeroLotti As Integer                     'Rappresenta il Numero dei Lotti della Perizia
    ''' <summary>
    ''' Counts the stored lots in slots 1 to mNumeroLotti. INPUTDATILOTTO raises it when a new lot
    ''' is accepted, and ELIMINALOTTO_Click lowers it.
    ''' </summary>
    Public Property NumeroLotti() As Integer
        Get
            NumeroLotti = mNumeroLotti
        End Get
        Set(ByVal Value As Integer)
            mNumeroLotti = Value
        End Set
    End Property

    ''' <summary>
    ''' Has 21 slots, 0 to 20. The code uses slots 1 to 20 for lots, which is why SUCCESSIVO_Click
    ''' stops at UBound(mDati) = 20.
    ''' </summary>
    Private mDati(20) As DatiLotto


    ''' <summary>
    ''' Gives the caller access to the lots by number. A get with an index outside 0..20 returns
    ''' slot 20 rather than failing, and a set outside that range is silently ignored.
    ''' </summary>
    Default Public Property DatiRelativiAlLotto(ByVal Index As Integer) As Object
        Get
            If Index >= 0 AndAlso Index <= 20 Then
                Return mDati(Index)
            End If
            Return mDati(20)
        End Get
        Set(ByVal Value As Object)
            If Index >= 0 AndAlso Index <= 20 Then
                mDati(Index) = Value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Receives the outcome of INPUTDATILOTTO through its ByRef argument. The navigation buttons
    ''' read it before they move to another lot.
    ''' </summary>
    Private mRiuscito As Boolean                        'Usato per la procedura di input dati

    ''' <summary>
    ''' Ranges from 1 to mNumeroLotti + 1. Most handlers treat 0 as meaning that no lot is shown
    ''' yet.
    ''' </summary>
    Private mLotto As Integer                       'Lotto visualizzato
    Private mLottoEsistente As Boolean              'True se il Lotto che si sta visualizzando era già stato considerato

    ''' <summary>
    ''' Has six slots, and only 1 to 5 are filled in Load. This lets a tariff digit be used directly
    ''' as the index, as Classe_Cambiata does with CInt(Tariffa).
    ''' </summary>
    Private mPeriodiTariffari(5) As String          'Periodi Tariffari
    Private mTariffaMin As String
    Private mTariffaMax As String


    '********************************************************

    Public Sub New()
        InitializeComponent()
        ' ELIMINALOTTO_Click and SUCCESSIVO_Click have no Handles clause, so they are wired here.
        ' Adding a Handles clause as well would make each click run twice.
        AddHandler ELIMINA.Click, AddressOf ELIMINALOTTO_Click
        AddHandler SUCCESSIVO.Click, AddressOf SUCCESSIVO_Click
    End Sub


    ''' <summary>
    ''' Sets the tooltips and labels, fills the tariff list, and shows lot 1. If the caller set
    ''' NumeroLotti to 0 beforehand, lot 1 is shown as a new lot.
    ''' </summary>
    Private Sub Pia5PDL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(PRECEDENTE, _
            "Accetta i dati visualizzati e scorre i lotti all'indietro.")
        ToolTip1.SetToolTip(SUCCESSIVO, _
            "Accetta i dati visualizzati e scorre i lotti in avanti.")
        ToolTip1.SetToolTip(ELIMINA, _
            "Elimina il lotto visualizzato.")

        ToolTip1.SetToolTip(PrestazioniLP, _
            "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & ControlChars.CrLf & _
            "VERDE  : LE PRESTAZIONI RISULTANO DATE.")
        ToolTip1.SetToolTip(PrestazioniLS, _
            "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & ControlChars.CrLf & _
            "VERDE  : LE PRESTAZIONI RISULTANO DATE." & ControlChars.CrLf & _
            "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite )." _
            )
        ToolTip1.SetToolTip(PrestazioniLV, _
            "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & ControlChars.CrLf & _
            "VERDE  : LE PRESTAZIONI RISULTANO DATE." & ControlChars.CrLf & _
            "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite )." _
            )
        ToolTip1.SetToolTip(PrestazioniLD, _
            "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." & ControlChars.CrLf & _
            "VERDE  : LE PRESTAZIONI RISULTANO DATE." & ControlChars.CrLf & _
            "ROSSO  : LE PRESTAZIONI MANCANO ( ma devono essere fornite )." _
            )

        lblInBasso.Text = _
            "Per inserire i dati del lotto nel calcolo premere uno dei pulsanti laterali con le frecce." & ControlChars.Lf & _
            "Dopo aver fornito i dati di tutti i singoli lotti premere il pulsante PROCEDI."

        ' In mode "B" the three boxes get other captions and PrestazioniLV is hidden. As a result
        ' DatiSchermataAccettabili skips that button's colour check, and it clears S3.
        If gcpPerizie = "B"c Then
            LabelLV.Text = "LAVORI PROG. ORIGINARIO"
            LabelLS.Text = "LAVORI DI COLONNA +"
            LabelLA.Text = "LAVORI DI COLONNA -"
            PrestazioniLV.Visible = False
        End If

        mTariffaMin = "1"
        mTariffaMax = "5"
        mPeriodiTariffari(1) = "1 - Tariffa 1965 ( dal 18/03/65 al 18/12/71 )"
        mPeriodiTariffari(2) = "2 - Tariffa 1971 ( dal 19/12/71 al 05/05/76 )"
        mPeriodiTariffari(3) = "3 - Tariffa 1976 ( dal 06/05/76 al 18/07/81 )"
        mPeriodiTariffari(4) = "4 - Tariffa 1981 ( dal 19/07/81 al 30/06/87 )"
        mPeriodiTariffari(5) = "5 - Tariffa 1987 ( dopo lo 01/07/87 )"

        Dim Periodo As Integer
        ' Adds tariff entries 1 to 5 in order, so each item's text starts with its own period
        ' digit. Later code relies on this through Substring(0, 1) and FindString.
        For Periodo = CInt(mTariffaMin) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(Periodo))
        Next

        mAbbandona = False                                  'Variabile a False

        mLotto = 1
        Call VISUALIZZADATILOTTO()
    End Sub


    ''' <summary>
    ''' Runs when the class changes and tests the new class against the other lots without writing
    ''' to mDati. Slots 1..mNumeroLotti are copied into Vettore, and the screen's values go either
    ''' into the copy's matching lot or into an extra slot at mNumeroLotti + 1 for a new lot. The
    ''' tariff list is then rebuilt from the class's lowest tariff upward, and the boxes are
    ''' switched to suit.
    ''' </summary>
    Private Sub Classe_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata

        If mLotto = 0 Then Exit Sub
        If ClasseCategoria1.ClasseCategoria = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub

        Dim Classe As String = ClasseCategoria1.ClasseCategoria
        ' Takes the period digit from the front of the item text. For example, an item beginning
        ' "3 - " gives "3".
        Dim Tariffa As String = cboTariffa.Text.Substring(0, 1)
        Dim Vettore(mNumeroLotti) As PiaModuloRutine.DatiLotto
        Dim Lotto As Integer

        For Lotto = 1 To mNumeroLotti               'Creo un vettore provvisorio
            Vettore(Lotto) = mDati(Lotto)
        Next

        If mLottoEsistente Then

            ' Finds the slot in the copy whose class and tariff code matches the concatenated key,
            ' for example class plus "3". The screen data is written into that slot.
            Lotto = LottoStessaCaratteristica(Classe + Tariffa, Vettore)

            Vettore(Lotto).Classe = Classe
            Vettore(Lotto).Tariffa = Tariffa
            Vettore(Lotto).N1 = N1.Valore
            Vettore(Lotto).N2 = N2.Valore           'Inserisco i dati del lotto sul vettore
            Vettore(Lotto).N3 = N3.Valore           'relativi agli importi e alle
            Vettore(Lotto).N4 = N4.Valore           'prestazioni eseguite
            Vettore(Lotto).N5 = N5.Valore
            Vettore(Lotto).N6 = N6.Valore
            Vettore(Lotto).N7 = N7.Valore
        Else

            ReDim Preserve Vettore(mNumeroLotti + 1)

            Vettore(mNumeroLotti + 1).Classe = Classe
            Vettore(mNumeroLotti + 1).Tariffa = Tariffa
            Vettore(mNumeroLotti + 1).N1 = N1.Valore
            Vettore(mNumeroLotti + 1).N2 = N2.Valore           'Inserisco i dati del lotto sul vettore
            Vettore(mNumeroLotti + 1).N3 = N3.Valore           'relativi agli importi e alle
            Vettore(mNumeroLotti + 1).N4 = N4.Valore           'prestazioni eseguite
            Vettore(mNumeroLotti + 1).N5 = N5.Valore
            Vettore(mNumeroLotti + 1).N6 = N6.Valore
            Vettore(mNumeroLotti + 1).N7 = N7.Valore
        End If

        cboTariffa.Items.Clear()

        Dim Periodo As Integer
        ' The list now starts at the lowest tariff found for this class in mDati, or at "1" if
        ' there is none. A class whose lots start at period 3 therefore offers only periods 3 to
        ' 5.
        For Periodo = CInt(TariffaPiuBassaRelativaAllaClasse(Classe, mDati, "1")) To CInt(mTariffaMax)
            cboTariffa.Items.Add(mPeriodiTariffari(Periodo))
        Next
        ' Puts back the tariff that was selected before the list was cleared, using the text of
        ' its period entry.
        cboTariffa.Text = mPeriodiTariffari(CInt(Tariffa))

        Call Attiva_DisattivaBox(Classe, Tariffa, Vettore)

    End Sub

    ''' <summary>
    ''' Recolours the services button paired with N1 to N4. The rules: a zero amount gives yellow; a
    ''' non-zero amount with a services string gives green; a non-zero amount without one gives
    ''' yellow for N1, and coral for N2 to N4. For N4, coral turns green when the lot's B1 is set.
    ''' Val("") is 0, and a string of 0s and 1s such as "0000001111" reads as 1111, so only an empty
    ''' or all-zero string counts as missing.
    ''' </summary>
    Private Sub Importo_Cambiato(ByVal sender As Object, ByVal e As System.EventArgs) Handles N1.TextChanged, N2.TextChanged, N3.TextChanged, N4.TextChanged

        Dim S As String = ""
        Dim PrestazioniAssociate As Button = PrestazioniLP
        Dim BoxRichiedente As Integer
        Dim Importo As Double

        If sender Is N1 Then
            BoxRichiedente = 1
            Importo = N1.Valore
            PrestazioniAssociate = PrestazioniLP
            S = mDati(mLotto).S1
        End If

        If sender Is N2 Then
            BoxRichiedente = 2
            Importo = N2.Valore
            PrestazioniAssociate = PrestazioniLS
            S = mDati(mLotto).S2
        End If

        If sender Is N3 Then
            BoxRichiedente = 3
            Importo = N3.Valore
            PrestazioniAssociate = PrestazioniLV
            S = mDati(mLotto).S3
        End If

        If sender Is N4 Then
            BoxRichiedente = 4
            Importo = N4.Valore
            PrestazioniAssociate = PrestazioniLD
            S = mDati(mLotto).S4
        End If

        If Importo <> 0 Then
            If Val(S) = 0 Then
                If BoxRichiedente = 1 Then
                    PrestazioniAssociate.BackColor = Color.LightGoldenrodYellow
                Else
                    PrestazioniAssociate.BackColor = Color.LightCoral
                    If BoxRichiedente = 4 Then
                        If mDati(mLotto).B1 Then
                            PrestazioniAssociate.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            Else
                PrestazioniAssociate.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniAssociate.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same temporary copy as Classe_Cambiata, but leaves the tariff list as it is. Only
    ''' the box states are recomputed for the newly chosen tariff.
    ''' </summary>
    Private Sub Tariffa_Cambiata(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTariffa.SelectedIndexChanged

        If mLotto = 0 Then Exit Sub
        If ClasseCategoria1.ClasseCategoria = "" Then Exit Sub
        If cboTariffa.Text = "" Then Exit Sub

        Dim Classe As String = ClasseCategoria1.ClasseCategoria
        Dim Tariffa As String = cboTariffa.Text.Substring(0, 1)
        Dim Vettore(mNumeroLotti) As PiaModuloRutine.DatiLotto
        Dim Lotto As Integer                'Puntatore ai lotti

        For Lotto = 1 To mNumeroLotti               'Creo un vettore provvisorio
            Vettore(Lotto) = mDati(Lotto)
        Next

        If mLottoEsistente Then

            Lotto = LottoStessaCaratteristica(Classe + Tariffa, Vettore)

            Vettore(Lotto).Classe = Classe
            Vettore(Lotto).Tariffa = Tariffa
            Vettore(Lotto).N1 = N1.Valore
            Vettore(Lotto).N2 = N2.Valore           'Inserisco i dati del lotto sul vettore
            Vettore(Lotto).N3 = N3.Valore           'relativi agli importi e alle
            Vettore(Lotto).N4 = N4.Valore           'prestazioni eseguite
            Vettore(Lotto).N5 = N5.Valore
            Vettore(Lotto).N6 = N6.Valore
            Vettore(Lotto).N7 = N7.Valore
        Else

            ReDim Preserve Vettore(mNumeroLotti + 1)

            Vettore(mNumeroLotti + 1).Classe = Classe
            Vettore(mNumeroLotti + 1).Tariffa = Tariffa
            Vettore(mNumeroLotti + 1).N1 = N1.Valore
            Vettore(mNumeroLotti + 1).N2 = N2.Valore           'Inserisco i dati del lotto sul vettore
            Vettore(mNumeroLotti + 1).N3 = N3.Valore           'relativi agli importi e alle
            Vettore(mNumeroLotti + 1).N4 = N4.Valore           'prestazioni eseguite
            Vettore(mNumeroLotti + 1).N5 = N5.Valore
            Vettore(mNumeroLotti + 1).N6 = N6.Valore
            Vettore(mNumeroLotti + 1).N7 = N7.Valore
        End If

        Call Attiva_DisattivaBox(Classe, Tariffa, Vettore)

    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        Call vediHELP(Me, 0, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Visible = False
    End Sub

    ''' <summary>
    ''' Refuses to close while rtfLOTTI is empty, which means no lot has been stored yet. Otherwise
    ''' it hides the form so the caller can read the lots.
    ''' </summary>
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click

        If rtfLOTTI.Text = "" Then
            Call PiaRutine_Segnalazioni.Attenzione(5, 1)
            Exit Sub
        End If
        Me.Visible = False

    End Sub

    Private Sub PRECEDENTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRECEDENTE.Click

        ' A new, unsaved lot (mLotto > mNumeroLotti) is left without validation and its data is
        ' not stored. An existing lot must pass INPUTDATILOTTO before the form moves back.
        If mLotto <= mNumeroLotti Then
            Call INPUTDATILOTTO(mRiuscito)
            If Not mRiuscito Then
                Return
            End If
        End If

        ' This cannot drop below 1 through the button, because VISUALIZZADATILOTTO hides
        ' PRECEDENTE on lot 1.
        mLotto -= 1

        Call VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' Opens the services dialog for the clicked box and stores its result in the current lot.
    ''' Boxes 1 to 3 are passed as project work; box 4 is not, and it also carries B1 and S9.
    ''' </summary>
    Private Sub Prestazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioniLP.Click, PrestazioniLS.Click, PrestazioniLV.Click, PrestazioniLD.Click

        Dim NuovoInput As Boolean = True

        Dim Pulsante As Button = sender
        Dim Prestazioni As String = ""

        Dim PrestazioniPrecedenziali As String = ""
        Dim PDL_3 As New PIA_5_C_Prestazioni

        Dim LavoriDiProgetto As Boolean

        Dim BoxRichiedente As Integer
        Dim Importo As Double

        Dim ContabilitàEseguitaLDGPrecedente As Boolean
        Dim TipologiaContDGPrecedente As String = ""

        ' These defaults stand unless a branch below replaces them. For box 4 on a new lot, the
        ' values set just below are overridden by the previous lot's values or by the lot-1
        ' defaults.
        PDL_3.ContabilitàEseguita = False
        PDL_3.TipologiaLavoriContabili = "1"

        If sender Is PrestazioniLP Then
            BoxRichiedente = 1
            Prestazioni = mDati(mLotto).S1
            Importo = N1.Valore
            LavoriDiProgetto = True
            If mLotto > 1 Then PrestazioniPrecedenziali = mDati(mLotto - 1).S1 'Rappresenta la stringa di bit
        End If

        If sender Is PrestazioniLS Then
            BoxRichiedente = 2
            Prestazioni = mDati(mLotto).S2
            Importo = N2.Valore
            LavoriDiProgetto = True
            If mLotto > 1 Then PrestazioniPrecedenziali = mDati(mLotto - 1).S2 'Rappresenta la stringa di bit
        End If

        If sender Is PrestazioniLV Then
            BoxRichiedente = 3
            Prestazioni = mDati(mLotto).S3
            Importo = N3.Valore
            LavoriDiProgetto = True
            If mLotto > 1 Then PrestazioniPrecedenziali = mDati(mLotto - 1).S3 'Rappresenta la stringa di bit
        End If

        If sender Is PrestazioniLD Then
            BoxRichiedente = 4
            Prestazioni = mDati(mLotto).S4
            Importo = N4.Valore
            LavoriDiProgetto = False
            PDL_3.Classe = ClasseCategoria1.ClasseCategoria
            PDL_3.ContabilitàEseguita = mDati(mLotto).B1
            PDL_3.TipologiaLavoriContabili = mDati(mLotto).S9

            If mLotto > 1 Then
                PrestazioniPrecedenziali = mDati(mLotto - 1).S4 'Rappresenta la stringa di bit
                ContabilitàEseguitaLDGPrecedente = mDati(mLotto - 1).B1
                TipologiaContDGPrecedente = mDati(mLotto - 1).S9
            End If

        End If


        ' NuovoInput is always True, so the second case covers existing lots. Those lots reopen
        ' their own string. A new lot from lot 2 onward starts from the previous lot's string for
        ' the same box, while lot 1 starts from a fixed pattern for the box.
        Select Case mLottoEsistente
            Case False                          'Il lotto non era stato mai considerato prima
                If mLotto > 1 Then                  'Dal Secondo lotto in poi

                    PDL_3.Classe = ClasseCategoria1.ClasseCategoria
                    PDL_3.LavoriDiProgetto = LavoriDiProgetto
                    PDL_3.AliquoteBase = PrestazioniPrecedenziali

                    If Not LavoriDiProgetto Then
                        PDL_3.ContabilitàEseguita = ContabilitàEseguitaLDGPrecedente
                        PDL_3.TipologiaLavoriContabili = TipologiaContDGPrecedente
                    End If

                Else

                    PDL_3.Classe = ClasseCategoria1.ClasseCategoria
                    PDL_3.LavoriDiProgetto = LavoriDiProgetto
                    Select Case BoxRichiedente
                        Case 1, 2, 3
                            PDL_3.AliquoteBase = "1111110000"
                        Case Else
                            PDL_3.AliquoteBase = "0000001111"
                    End Select

                    If Not LavoriDiProgetto Then
                        PDL_3.ContabilitàEseguita = False
                        PDL_3.TipologiaLavoriContabili = "1"
                    End If
                End If

            Case NuovoInput
                PDL_3.Classe = ClasseCategoria1.ClasseCategoria
                PDL_3.LavoriDiProgetto = LavoriDiProgetto
                PDL_3.AliquoteBase = Prestazioni

                If Not LavoriDiProgetto Then
                    PDL_3.ContabilitàEseguita = mDati(mLotto).B1
                    PDL_3.TipologiaLavoriContabili = mDati(mLotto).S9
                End If

        End Select

        PDL_3.ShowDialog()

        ' The dialog's values are copied back into the current lot's slot. This also happens for a
        ' new lot that has not been stored yet, so they are kept when INPUTDATILOTTO later accepts
        ' that lot.
        Select Case BoxRichiedente
            Case 1
                mDati(mLotto).S1 = PDL_3.AliquoteBase
                Prestazioni = mDati(mLotto).S1
            Case 2
                mDati(mLotto).S2 = PDL_3.AliquoteBase
                Prestazioni = mDati(mLotto).S2
            Case 3
                mDati(mLotto).S3 = PDL_3.AliquoteBase
                Prestazioni = mDati(mLotto).S3
            Case 4
                mDati(mLotto).S4 = PDL_3.AliquoteBase
                Prestazioni = mDati(mLotto).S4
                mDati(mLotto).B1 = PDL_3.ContabilitàEseguita
                mDati(mLotto).S9 = PDL_3.TipologiaLavoriContabili
        End Select

        PDL_3.Dispose()

        ' Uses the same colour rules as Importo_Cambiato, applied to the string just returned by
        ' the dialog.
        If Importo <> 0 Then
            Select Case BoxRichiedente

                Case 1

                    If Val(Prestazioni) = 0 Then
                        Pulsante.BackColor = Color.LightGoldenrodYellow
                    Else
                        Pulsante.BackColor = Color.LightGreen
                    End If

                Case 4

                    If Val(Prestazioni) = 0 Then
                        If mDati(mLotto).B1 = False Then
                            Pulsante.BackColor = Color.LightCoral
                        Else
                            Pulsante.BackColor = Color.LightGreen
                        End If
                    Else
                        Pulsante.BackColor = Color.LightGreen
                    End If

                Case Else

                    If Val(Prestazioni) = 0 Then
                        Pulsante.BackColor = Color.LightCoral
                    Else
                        Pulsante.BackColor = Color.LightGreen
                    End If

            End Select
        Else
            Pulsante.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub

    ''' <summary>
    ''' Returns False, leaving the lot unstored, when no tariff is selected or validation fails. On
    ''' success it writes the screen into mDati(mLotto), grows mNumeroLotti when the lot was new,
    ''' and refreshes rtfLOTTI.
    ''' </summary>
    Private Sub INPUTDATILOTTO(ByRef Riuscito As Boolean)

        Riuscito = True

        ' No period is selected when the class's list starts above the one shown.
        If cboTariffa.Text = "" Then
            Riuscito = False
            Return
        End If

        If DatiSchermataAccettabili() = False Then
            Riuscito = False
            Return
        End If

        mDati(mLotto).Classe = ClasseCategoria1.ClasseCategoria
        mDati(mLotto).Tariffa = cboTariffa.Text.Substring(0, 1)

        mDati(mLotto).N1 = N1.Valore
        mDati(mLotto).N2 = N2.Valore
        mDati(mLotto).N3 = N3.Valore
        mDati(mLotto).N4 = N4.Valore
        mDati(mLotto).N5 = N5.Valore
        mDati(mLotto).N6 = N6.Valore
        mDati(mLotto).N7 = N7.Valore

        ' Example: with 3 stored lots, accepting lot 4 sets mNumeroLotti to 4.
        If mLotto > mNumeroLotti Then
            mNumeroLotti = mLotto                           'Ho aggiunto un lotto
        End If

        Call OrdinaLotti(mNumeroLotti, mDati)
        Call VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)

    End Sub


    ''' <summary>
    ''' Checks the screen in a fixed order and returns False at the first failure after raising a
    ''' warning. Some later steps clear services strings in mDati(mLotto) and warn with code 2,2.
    ''' Those steps can run even when a later check then rejects the screen.
    ''' </summary>
    Private Function DatiSchermataAccettabili() As Boolean

        DatiSchermataAccettabili = True

        If N1.Enabled = False AndAlso N2.Enabled = False AndAlso N3.Enabled = False AndAlso N4.Enabled = False Then  'Tutti e quattro i Box disattivati.
            Attenzione(1, 3)
            Return False
        End If

        ' A coral button means an amount has been entered without the services it requires.
        ' Visible coral on any of the three buttons is rejected with warning 1,2.
        If PrestazioniLD.Visible Then
            If PrestazioniLD.BackColor.Name = "LightCoral" Then
                GoTo Controllo
            End If
        End If

        If PrestazioniLS.Visible Then
            If PrestazioniLS.BackColor.Name = "LightCoral" Then
                GoTo Controllo
            End If
        End If

        If PrestazioniLV.Visible Then
            If PrestazioniLV.BackColor.Name = "LightCoral" Then
                GoTo Controllo
            End If
        End If

        GoTo Controllo1
Controllo:

        Attenzione(1, 2)
        Return False

Controllo1:

        If N1.Valore + N2.Valore + N3.Valore + N4.Valore = 0 Then  'Tutte e quattro le caselle riempite a 0! 
            Attenzione(1, 1)
            Return False
        End If


        ' If this class has no N1 amount stored yet, the screen must supply one. Otherwise the lot
        ' is rejected with warning 1,4.
        If ImportoProgettazioneDellaClasse(ClasseCategoria1.ClasseCategoria, mDati) = 0 Then        ' Se non è stato mai inserito un lotto con Lavori di Progetto della classe corrente,

            If N1.Valore = 0 Then                                                                   ' se pure Lavori di Progetto =0 allora senza alcun dubbio

                Attenzione(1, 4)
                Return False

            End If
        End If

        ' In mode "B", N2 and N3 must be zero together or non-zero together. For example, N3 = 100
        ' with N2 = 0 gives warning 1,1, and N3 = 0 with N2 = 50 gives warning 4,1.
        If gcpPerizie = "B"c Then
            If N3.Valore <> 0 Then
                If N2.Valore = 0 Then
                    Attenzione(1, 1)
                    Return False
                End If
            Else
                If N2.Valore <> 0 Then
                    Attenzione(4, 1)
                    Return False
                End If
            End If
        End If

        If N1.Valore = 0 Then
            If Val(mDati(mLotto).S1) <> 0 Then
                Attenzione(2, 2)
                mDati(mLotto).S1 = ""
            End If
        End If


        ' With N2 to N4 all zero, N1 is the only amount, so S1 must hold services. Otherwise each
        ' box needs services when its amount is above zero, and loses them when it is not.
        If N2.Valore + N3.Valore + N4.Valore = 0 AndAlso Val(mDati(mLotto).S1) = 0 Then

            Attenzione(1, 2)
            Return False

        Else

            If N2.Valore > 0 Then
                If Val(mDati(mLotto).S2) = 0 Then
                    Attenzione(1, 2)
                    Return False
                End If
            Else
                If Val(mDati(mLotto).S2) <> 0 Then
                    Attenzione(2, 2)
                    mDati(mLotto).S2 = ""
                End If
            End If

            ' Only mode "A" keeps S3. In every other mode it is emptied, which matches
            ' PrestazioniLV being hidden in mode "B".
            If gcpPerizie = "A"c Then
                If N3.Valore > 0 Then
                    If Val(mDati(mLotto).S3) = 0 Then
                        Attenzione(1, 2)
                        Return False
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

            ' For N4, B1 being set can stand in for a missing services string.
            If N4.Valore > 0 Then
                If Val(mDati(mLotto).S4) = 0 Then
                    If mDati(mLotto).B1 = False Then
                        Attenzione(1, 2)
                        Return False
                    End If
                End If
            Else
                ' Services or B1 left on a zero N4 are cleared.
                If Val(mDati(mLotto).S4) <> 0 Or mDati(mLotto).B1 Then
                    Attenzione(2, 2)
                    mDati(mLotto).S4 = ""
                    mDati(mLotto).B1 = False
                End If
            End If
        End If


    End Function


    ''' <summary>
    ''' Allows deletion only of a stored lot while rtfLOTTI shows lots. When N1 is enabled,
    ''' LottoConStessiParametri is checked for the lot's class alone (an empty tariff), and deletion
    ''' is refused if it reports a match.
    ''' </summary>
    Private Function LottoEliminabile() As Boolean

        LottoEliminabile = True

        If mLotto > mNumeroLotti Then                   'Sono nella condizione "lotto attuale è nuovo", non è il caso di procedere alla sua eliminazione
            Return False
        End If

        If rtfLOTTI.Text = "" Then                      'Il display dei lotti è vuoto.
            Return False
        End If

        If N1.Enabled Then                              'N1 attivo 
            If LottoConStessiParametri(mLotto, mDati(mLotto).Classe, "", mDati) Then    'Non si cancella il primo lotto di una certa classe
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Disables every box when LottoConStessiParametri matches on both class and tariff. Otherwise
    ''' every box is enabled. If it then matches on class alone, N1 stays on only when the tariff
    ''' equals the class's lowest tariff in Vettore.
    ''' </summary>
    Private Sub Attiva_DisattivaBox(ByVal Classe As String, ByVal Tariffa As String, ByVal Vettore() As DatiLotto)

        If LottoConStessiParametri(mLotto, Classe, Tariffa, Vettore) Then
            Call DisattivaBox(N1, N2, N3, N4, N5, N6, N7, Nothing, Nothing)
        Else
            Call AttivaBox(N1, N2, N3, N4, N5, N6, N7, Nothing, Nothing)
            If LottoConStessiParametri(mLotto, Classe, "", Vettore) Then
                If Tariffa = TariffaPiuBassaRelativaAllaClasse(Classe, Vettore, "1") Then
                    Call AttivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing) ' Se il lotto considerato è il primo della sua classe in assoluto allora riattivo la casella lavori di progetto.
                Else
                    Call DisattivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                End If
            Else
                Call AttivaBox(N1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows lot mLotto. A lot past mNumeroLotti is new and shows what SUCCESSIVO prepared in its
    ''' slot. The amounts go first, so the class and tariff handlers see this lot's amounts.
    ''' </summary>
    Private Sub VISUALIZZADATILOTTO()

        ' The class and tariff handlers and Prestazioni_Click read this flag to decide between
        ' updating an existing lot and seeding a new one.
        mLottoEsistente = mLotto <= mNumeroLotti
        lblLOTTO.Text = "LOTTO n° " & mLotto

        N1.Valore = mDati(mLotto).N1
        N2.Valore = mDati(mLotto).N2
        N3.Valore = mDati(mLotto).N3
        N4.Valore = mDati(mLotto).N4
        N5.Valore = mDati(mLotto).N5
        N6.Valore = mDati(mLotto).N6
        N7.Valore = mDati(mLotto).N7
        ' The buttons take the colours of this lot's services even where an amount did not change.
        Call Importo_Cambiato(N1, EventArgs.Empty)
        Call Importo_Cambiato(N2, EventArgs.Empty)
        Call Importo_Cambiato(N3, EventArgs.Empty)
        Call Importo_Cambiato(N4, EventArgs.Empty)

        ClasseCategoria1.ClasseCategoria = mDati(mLotto).Classe
        ' FindString returns the first item starting with the period digit. It returns -1 when the
        ' lot's tariff is below the start of the current list, and then no entry is selected.
        cboTariffa.SelectedIndex = cboTariffa.FindString(mDati(mLotto).Tariffa)

        PRECEDENTE.Visible = mLotto > 1

        Call VisualizzaRiquadroDeiLotti(rtfLOTTI, mNumeroLotti, mLotto, mDati)
        ' Runs last, after the class, tariff and display have been set, so the box states reflect
        ' this lot's final values.
        Call Attiva_DisattivaBox(mDati(mLotto).Classe, mDati(mLotto).Tariffa, mDati)

    End Sub

    ''' <summary>
    ''' Accepts the lot on screen and moves to the next one. A new lot takes the class and tariff of
    ''' the previous one with zero amounts; there is no slot past lot 20.
    ''' </summary>
    Private Sub SUCCESSIVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call INPUTDATILOTTO(mRiuscito)
        If Not mRiuscito Then Exit Sub

        ' At lot 20 only the warning is given. mLotto stays the same and the lot is simply shown
        ' again.
        If mLotto >= UBound(mDati) Then
            Call Avvertenza(3)
        Else
            mLotto += 1
            If mLotto > mNumeroLotti Then
                ' Example: after accepting lot 3 of 3, mLotto becomes 4 and slot 4 is seeded with
                ' lot 3's class and tariff.
                mDati(mLotto) = New DatiLotto(mDati(mLotto - 1).Classe, mDati(mLotto - 1).Tariffa)
            End If
        End If

        Call VISUALIZZADATILOTTO()

    End Sub

    ''' <summary>
    ''' Deletes the lot on screen, when LottoEliminabile allows it, and shows the lot that takes its
    ''' place: the next one, or the new last one. With no lot left, lot 1 starts again from the
    ''' deleted lot's class and tariff.
    ''' </summary>
    Private Sub ELIMINALOTTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Not LottoEliminabile() Then Exit Sub

        ' Keeps the deleted lot's class and tariff so that lot 1 can be reseeded from them if no
        ' lot remains.
        Dim Eliminato As DatiLotto = mDati(mLotto)
        Call ArrayDeleteElement(mDati, mLotto)
        mNumeroLotti -= 1

        ' Example: with 3 lots, deleting lot 3 leaves 2 and moves mLotto to 2. Deleting lot 2
        ' keeps mLotto at 2. Deleting the only lot leaves mLotto at 1.
        If mLotto > mNumeroLotti AndAlso mLotto > 1 Then mLotto -= 1
        If mNumeroLotti = 0 Then mDati(1) = New DatiLotto(Eliminato.Classe, Eliminato.Tariffa)

        Call VISUALIZZADATILOTTO()

    End Sub
End Class
