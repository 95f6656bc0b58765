''' <summary>
''' A two-choice dialog: the caller presets ProgettazioneUnica to check one of two options, shows
''' the form, then reads ProgettazioneUnica and Abbandona after either button hides the form rather
''' than closing it.
''' </summary>
Public NotInheritable Class PIA_5_P_ESL_2
    Private mAbbandona As Boolean
    Private mRisposta As Boolean

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Public Property ProgettazioneUnica() As Boolean
        Get
            Return mRisposta
        End Get
        Set(ByVal value As Boolean)
            ' per tradurre gli stati sul valori razionali
            If value Then
                Opzione1.Checked = True
                Opzione2.Checked = False
            Else
                Opzione1.Checked = False
                Opzione2.Checked = True
            End If
        End Set
    End Property

    Private Sub PIA_5_P_ESL_b_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)
    End Sub


    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        If Opzione1.Checked Then
            mRisposta = True
        Else
            mRisposta = False
        End If
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(sender As Object, e As EventArgs) Handles cmdAbbandona.Click
        ' Nothing resets this flag, so after one cancel Abbandona stays True for this instance.
        mAbbandona = True
        Me.Visible = False
    End Sub
End Class
