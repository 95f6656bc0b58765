''' <summary>
''' Presents three Incremento check boxes as a three-digit state string and as a percentage total.
''' Setting the string gives each box the CheckState named by its digit, and reading it rebuilds the
''' string from the current states. On Load, any box left Indeterminate is hidden, so the string
''' must be set before the form first loads. OK only hides the form, so both properties stay
''' readable afterwards.
''' </summary>
Public NotInheritable Class PIA_5_P_SIC_3
    Private mIncrementi As String
    Private mPercentuale As Double

    Public Property StringaIncrementiDellaFase() As String
        Get
            ' Each digit is a CheckState value (Unchecked 0, Checked 1, Indeterminate 2), so
            ' Checked, Unchecked, Indeterminate gives "102"; Trim drops the leading space Str
            ' adds.
            mIncrementi = Trim(Str(Incremento_a.Checkstate)) & _
                          Trim(Str(Incremento_b.Checkstate)) & _
                          Trim(Str(Incremento_c.Checkstate))
            Return mIncrementi
        End Get
        Set(ByVal value As String)
            ' Val returns 0 for a missing or non-numeric character, so a short string leaves the
            ' later boxes Unchecked.
            Incremento_a.Checkstate = CType(CInt(Val(Mid(value, 1, 1))), CheckState)
            Incremento_b.Checkstate = CType(CInt(Val(Mid(value, 2, 1))), CheckState)
            Incremento_c.Checkstate = CType(CInt(Val(Mid(value, 3, 1))), CheckState)
        End Set
    End Property
    Public ReadOnly Property PercentualeIncrementiDellaFase() As String
        Get
            ' Only Checked boxes count, so hidden Indeterminate boxes add nothing; a and c checked
            ' give "30%", and all three give "55%".
            mPercentuale = 0
            If Incremento_a.Checkstate = CheckState.Checked Then mPercentuale = mPercentuale + 15
            If Incremento_b.Checkstate = CheckState.Checked Then mPercentuale = mPercentuale + 25
            If Incremento_c.Checkstate = CheckState.Checked Then mPercentuale = mPercentuale + 15
            Return Trim(Str(mPercentuale)) & "%"
        End Get
    End Property

    Private Sub Pia5SIC_b_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
        If Incremento_a.Checkstate = CheckState.Indeterminate Then
            Incremento_a.Visible = False
        Else
            Incremento_a.Visible = True
        End If
        If Incremento_b.Checkstate = CheckState.Indeterminate Then
            Incremento_b.Visible = False
        Else
            Incremento_b.Visible = True
        End If
        If Incremento_c.Checkstate = CheckState.Indeterminate Then
            Incremento_c.Visible = False
        Else
            Incremento_c.Visible = True
        End If

    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Visible = False
    End Sub
End Class
