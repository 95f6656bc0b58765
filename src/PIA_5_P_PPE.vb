''' <summary>
''' A dialog that records whether the user proceeds or abandons, exposing that choice through
''' Abbandona after either button hides the form. It also keeps the particle and building counts
''' inside verbali disabled while the verbali count is zero.
''' </summary>
Public NotInheritable Class PIA_5_P_PPE

    ''' <summary>
    ''' Stays False until Abbandona is pressed, so proceeding and never choosing read the same.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Private Sub Pia5PPE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CentraTitoloForm(Me, False)
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        Call vediHELP(Me, 0, False)
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        mAbbandona = False
        ' Hiding rather than closing keeps the form and its entered values available.
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

    Private mAbbandona As Boolean

    Private Sub ciVerbali_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ciVerbali.TextChanged
        ' A zero count also resets both dependent fields to 0, not just disabling them.
        If Me.ciVerbali.Valore = 0 Then
            Me.ciParticelleInVerbali.Valore = 0 : Me.ciParticelleInVerbali.Enabled = False
            Me.ciFabbricatiInVerbali.Valore = 0 : Me.ciFabbricatiInVerbali.Enabled = False
        Else
            Me.ciParticelleInVerbali.Enabled = True
            Me.ciFabbricatiInVerbali.Enabled = True

        End If
    End Sub

    Private Sub Pia5PPE_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Only the enabled state is re-synced here, so values entered earlier are kept when the
        ' form is shown again.
        If Me.ciVerbali.Valore = 0 Then
            Me.ciParticelleInVerbali.Enabled = False
            Me.ciFabbricatiInVerbali.Enabled = False
        Else
            Me.ciParticelleInVerbali.Enabled = True
            Me.ciFabbricatiInVerbali.Enabled = True
        End If
    End Sub
End Class
