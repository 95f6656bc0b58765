''' <summary>
''' Small dialog offering up to four options, whose title and captions are chosen by the value
''' passed through Tipo. The caller sets Tipo, and optionally Risposta to preselect an option,
''' before the form loads, because the captions are applied in the Load handler. Both buttons only
''' hide the form. The caller can therefore read Risposta, filled by the OK handler, and Abbandona,
''' set by the cancel handler, from the same instance afterwards.
''' </summary>
Public Class PIA_5_C_ScelteVarie

#Region "PROPRIETA'"

    ''' <summary>
    ''' Set only by cmdAbbandona_Click and never cleared in this class, so once True it stays True
    ''' for this instance.
    ''' </summary>
    Private mAbbandona As Boolean
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property

    ''' <summary>
    ''' Stays 0 until OK is pressed with an option checked.
    ''' </summary>
    Private mRisposta As Integer
    Public Property Risposta() As Integer
        Get
            Return mRisposta
        End Get
        Set(value As Integer)
            ' The setter only preselects an option. mRisposta changes only on PROCEDI. Values
            ' other than 1 to 4 are ignored.
            Select Case value
                Case 1
                    Me.Opzione1.Checked = True
                Case 2
                    Me.Opzione2.Checked = True
                Case 3
                    Me.Opzione3.Checked = True
                Case 4
                    Me.Opzione4.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Only the values 1, 2 and 3 have captions in the Load handler; any other value leaves the
    ''' designer's captions and visibility untouched.
    ''' </summary>
    Private mTipo As Integer ' 1 certificato di regolare esecuzione

    Public WriteOnly Property Tipo() As Integer
        Set(value As Integer)
            mTipo = value
        End Set
    End Property

#End Region

    ' -----------------------------------------------------------------------------------------------------------------------------
    Private Sub Pia5SiNo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' -----------------------------------------------------------------------------------------------------------------------------
        Select Case mTipo
            Case 1 ' certificato di regolare esecuzione
                Me.Text = "CERTIFICATO REGOLARE ESECUZIONE"
                Opzione1.Text = "NO"
                Opzione2.Text = "SI"
                ' Type 1 is a yes/no question, so options 3 and 4 are hidden.
                Opzione3.Visible = False
                Opzione4.Visible = False
                TextAvvertenza.Text = "Segnala se la prestazione è stata eseguita"
            Case 2 ' è collegabile
                Text = "È COLLEGABILE AD ALTRA PARCELLA di ESECUZIONE DI OPERE?"
                Opzione1.Text = "NO"
                Opzione2.Text = "SI - di tipo ESL"
                Opzione3.Text = "SI - di tipo PDL"
                Opzione4.Visible = False
                TextAvvertenza.Text = "Segnala quanto richiesto."
            Case 3 ' strumento urbanistico
                Text = "STRUMENTO URBANISTICO."
                Opzione1.Text = "P.R.G. comunale e intercomunale"
                Opzione2.Text = "Programma di fabbricazione"
                Opzione3.Text = "Piano particolareggiato e di zona"
                Opzione4.Text = "Piano di risanamento e conservazione"
                TextAvvertenza.Text = "Segnala la tipologia di strumento redatto."
        End Select
        CentraTitoloForm(Me, False)
    End Sub

    ' --------------------------------------------------------------------------------------------------------------------
    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        ' --------------------------------------------------------------------------------------------------------------------
        If Opzione1.Checked = True Then
            ' The options are tested in order 1 to 4, so if several were checked the last one
            ' wins. With none checked, mRisposta keeps its previous value, which is 0 on first
            ' use.
            mRisposta = 1
        End If
        If Opzione2.Checked = True Then mRisposta = 2
        If Opzione3.Checked = True Then mRisposta = 3
        If Opzione4.Checked = True Then mRisposta = 4
        ' The form is hidden, not closed, so the caller can still read Risposta.
        Me.Visible = False
    End Sub

    ' --------------------------------------------------------------------------------------------------------------------
    Private Sub cmdAbbandona_Click(sender As System.Object, e As System.EventArgs) Handles cmdAbbandona.Click
        ' --------------------------------------------------------------------------------------------------------------------
        mAbbandona = True
        ' mRisposta is not touched on cancel and still holds its earlier value, so only Abbandona
        ' distinguishes a cancel from an answer.
        Me.Visible = False
    End Sub


End Class
