''' <summary>
''' Lets the user choose between proceeding and abandoning: each button stores the choice in
''' mAbbandona and hides the form, and the caller then reads the choice through Abbandona.
''' </summary>
Public NotInheritable Class PIA_5_P_URB_3
    ''' <summary>
    ''' A Boolean starts as False, so a form hidden without either button reads as proceed.
    ''' </summary>
    Private mAbbandona As Boolean
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property
    Private Sub PIA_5_P_URB_3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1620, False)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        mAbbandona = False
        ' Hiding rather than closing keeps the form instance alive, so Abbandona can still be
        ' read.
        Me.Visible = False
    End Sub
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub
End Class
