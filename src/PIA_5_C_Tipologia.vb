''' <summary>
''' Lets the user pick one of four calculation types, stored as the codes NORMALE, CONSUNTIVA,
''' INTERROTTA and SCISSA. The caller sets Tipo before the form loads, and the load handler checks
''' the matching option and attaches tooltips saying when each option applies. OK copies the checked
''' option back into Tipo and clears Abbandona, while the cancel button sets Abbandona and leaves
''' Tipo untouched. Both buttons only hide the form, so the caller can still read the two properties
''' afterwards.
''' </summary>
Public NotInheritable Class PIA_5_C_Tipologia

    ''' <summary>
    ''' Starts False and is changed only by the two buttons, with True meaning the choice was
    ''' abandoned.
    ''' </summary>
    Private mAbbandona As Boolean
    Private mTipo As String

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Public Property Tipo() As String
        Get
            Tipo = mTipo
        End Get
        Set(ByVal value As String)
            mTipo = value
        End Set
    End Property

    Private Sub Pia5Tipologia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CentraTitoloForm(Me, False)

        ToolTip1.SetToolTip(Me.Opzione1, "DEVE ESSERE INDICATA" & vbNewLine & _
                                    "NEL CASO DI RISOLUZIONE DEL CONTRATTO NEL CORSO" & vbNewLine & _
                                "DI ESECUZIONE DEI LAVORI, QUANDO LA DECISIONE" & vbNewLine & _
                                        "DI RESCISSIONE È DOVUTA AL PROFESSIONISTA.")

        ToolTip1.SetToolTip(Me.Opzione2, "DEVE ESSERE INDICATA" & vbNewLine & _
                                             "NEL CASO DI MAGGIOR LAVORI SENZA PERIZIA DI VARIANTE" & vbNewLine & _
                                            "O DI MINOR LAVORI RISPETTO ALLA STIMA DEL PROGETTO " & vbNewLine & _
                                        "ORIGINARIO O DI PERIZIA.")

        ToolTip1.SetToolTip(Me.Opzione3, "DEVE ESSERE INDICATA" & vbNewLine & _
                                        "NEL CASO DI RISOLUZIONE DEL CONTRATTO NEL CORSO" & vbNewLine & _
                                    "DI ESECUZIONE DEI LAVORI, QUANDO LA DECISIONE" & vbNewLine & _
                                            "DI RESCISSIONE È DOVUTA AL COMMITTENTE.")

        ToolTip1.SetToolTip(Me.Opzione4, "DEVE ESSERE INDICATA" & vbNewLine & _
                                            "SE SI DESIDERA CALCOLARE GLI ONORARI CON PERCENTUALI" & vbNewLine & _
                                                  "DISTINTE PER PROGETTAZIONE e DIREZIONE LAVORI")

        ' If Tipo is unset or holds any other text, no option is checked here.
        Select Case mTipo
            Case "NORMALE"
                Opzione1.Checked = True

            Case "CONSUNTIVA"
                Opzione2.Checked = True

            Case "INTERROTTA"
                Opzione3.Checked = True

            Case "SCISSA"
                Opzione4.Checked = True

        End Select
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        mAbbandona = False

        ' The checks run in order, so if more than one option were checked the last one wins; with
        ' none checked, Tipo keeps its earlier value.
        If Opzione1.Checked = True Then mTipo = "NORMALE"
        If Opzione2.Checked = True Then mTipo = "CONSUNTIVA"
        If Opzione3.Checked = True Then mTipo = "INTERROTTA"
        If Opzione4.Checked = True Then mTipo = "SCISSA"
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbbandona.Click
        ' Tipo is not touched, so a cancelled dialog returns the value the caller passed in.
        mAbbandona = True
        Me.Visible = False
    End Sub

End Class
