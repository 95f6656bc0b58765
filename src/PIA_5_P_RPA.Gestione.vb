' Implements a four-tab input form whose footer label (Label12) always shows the text belonging to
' the selected tab. Six scale selectors each cap their paired Ettari control at 10 when one of two
' specific scale texts is chosen. Neither button closes the form; both hide it, and the Abbandona
' property reports which one did. Procedi first tidies the controls of unused rows: a zero Ettari
' resets that row's options, and a zero L value zeroes its paired nSezioni count.
Partial Public NotInheritable Class PIA_5_P_RPA
    Inherits System.Windows.Forms.Form

    Public WithEvents lbNsezioni1 As System.Windows.Forms.Label
    Public WithEvents lbLarghezza As System.Windows.Forms.Label
    Public WithEvents lblRPA10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Returns True after cmdABBANDONA and False after cmdPROCEDI, since each click handler sets
    ''' mAbbandona before hiding the form.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    ''' <summary>
    ''' The first tab is set explicitly and its text assigned directly, because selecting a tab that
    ''' is already current does not raise SelectedIndexChanged.
    ''' </summary>
    Private Sub Pia5RPA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
        TabControl1.SelectedTab = TabPage1
        Label12.Text = TestoRilievi
    End Sub
    ''' <summary>
    ''' Clicking a page body reassigns the same text that SelectedIndexChanged already set for that
    ''' tab.
    ''' </summary>
    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        Label12.Text = TestoRilievi
    End Sub
    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click
        Label12.Text = TestoProfili
    End Sub
    Private Sub TabPage3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Click
        Label12.Text = TestoSezioni
    End Sub
    Private Sub TabPage4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Click
        Label12.Text = TestoCapisaldi
    End Sub
    ''' <summary>
    ''' Maps indices 0 to 3 to the four texts. Any other index leaves Label12 unchanged, and the
    ''' tests are independent because at most one can match.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then Label12.Text = TestoRilievi
        If TabControl1.SelectedIndex = 1 Then Label12.Text = TestoProfili
        If TabControl1.SelectedIndex = 2 Then Label12.Text = TestoSezioni
        If TabControl1.SelectedIndex = 3 Then Label12.Text = TestoCapisaldi
    End Sub
    ''' <summary>
    ''' The test is an exact string match, padding spaces included, so only these two texts apply
    ''' the cap. Example: Ettari1 at 25 and Scala1 set to "1: 10.000" gives Valore 10 and
    ''' ValoreMassimo 10. The value is clamped before the maximum is lowered. Choosing another scale
    ''' later leaves ValoreMassimo at 10 within this handler.
    ''' </summary>
    Private Sub Scala1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala1.TextChanged
        If Scala1.Text = "1:  5.000" OrElse Scala1.Text = "1: 10.000" Then
            If Ettari1.Valore > 10 Then Ettari1.Valore = 10
            Ettari1.ValoreMassimo = 10
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule as Scala1. Each scale controls only the Ettari control with the same
    ''' number.
    ''' </summary>
    Private Sub Scala2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala2.TextChanged
        If Scala2.Text = "1:  5.000" OrElse Scala2.Text = "1: 10.000" Then
            If Ettari2.Valore > 10 Then Ettari2.Valore = 10
            Ettari2.ValoreMassimo = 10
        End If
    End Sub
    Private Sub Scala3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala3.TextChanged
        If Scala3.Text = "1:  5.000" OrElse Scala3.Text = "1: 10.000" Then
            If Ettari3.Valore > 10 Then Ettari3.Valore = 10
            Ettari3.ValoreMassimo = 10
        End If
    End Sub
    Private Sub Scala4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala4.TextChanged
        If Scala4.Text = "1:  5.000" OrElse Scala4.Text = "1: 10.000" Then
            If Ettari4.Valore > 10 Then Ettari4.Valore = 10
            Ettari4.ValoreMassimo = 10
        End If
    End Sub
    Private Sub Scala5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala5.TextChanged
        If Scala5.Text = "1:  5.000" OrElse Scala5.Text = "1: 10.000" Then
            If Ettari5.Valore > 10 Then Ettari5.Valore = 10
            Ettari5.ValoreMassimo = 10
        End If
    End Sub
    Private Sub Scala6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Scala6.TextChanged
        If Scala6.Text = "1:  5.000" OrElse Scala6.Text = "1: 10.000" Then
            If Ettari6.Valore > 10 Then Ettari6.Valore = 10
            Ettari6.ValoreMassimo = 10
        End If
    End Sub

    ''' <summary>
    ''' Shows help for this form, passing the fixed identifier 1610.
    ''' </summary>
    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1610, False)
    End Sub
    ''' <summary>
    ''' Hides rather than closes the form, so its instance and control values remain in place for
    ''' whatever holds the form.
    ''' </summary>
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Visible = False
    End Sub
    ''' <summary>
    ''' Normalises the inputs before hiding the form, so any code that reads the controls afterwards
    ''' sees the adjusted values.
    ''' </summary>
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        mAbbandona = False

        ' When a row's Ettari is zero, its mA value becomes 3 and all five of its check boxes are
        ' cleared, so that row carries no checked options. Rows 2 to 6 follow the same pattern
        ' below.
        If Ettari1.Valore = 0 Then
            mA1.Valore = 3
            MB1.CheckState = CheckState.Unchecked
            mC1.CheckState = CheckState.Unchecked
            mD1.CheckState = CheckState.Unchecked
            mE1.CheckState = CheckState.Unchecked
            mF1.CheckState = CheckState.Unchecked
        End If
        If Ettari2.Valore = 0 Then
            mA2.Valore = 3
            mB2.CheckState = CheckState.Unchecked
            mC2.CheckState = CheckState.Unchecked
            mD2.CheckState = CheckState.Unchecked
            mE2.CheckState = CheckState.Unchecked
            mF2.CheckState = CheckState.Unchecked
        End If
        If Ettari3.Valore = 0 Then
            mA3.Valore = 3
            mB3.CheckState = CheckState.Unchecked
            mC3.CheckState = CheckState.Unchecked
            mD3.CheckState = CheckState.Unchecked
            mE3.CheckState = CheckState.Unchecked
            mF3.CheckState = CheckState.Unchecked
        End If
        If Ettari4.Valore = 0 Then
            mA4.Valore = 3
            mB4.CheckState = CheckState.Unchecked
            mC4.CheckState = CheckState.Unchecked
            mD4.CheckState = CheckState.Unchecked
            mE4.CheckState = CheckState.Unchecked
            mF4.CheckState = CheckState.Unchecked
        End If
        If Ettari5.Valore = 0 Then
            mA5.Valore = 3
            mB5.CheckState = CheckState.Unchecked
            mC5.CheckState = CheckState.Unchecked
            mD5.CheckState = CheckState.Unchecked
            mE5.CheckState = CheckState.Unchecked
            mF5.CheckState = CheckState.Unchecked
        End If
        If Ettari6.Valore = 0 Then
            mA6.Valore = 3
            mB6.CheckState = CheckState.Unchecked
            mC6.CheckState = CheckState.Unchecked
            mD6.CheckState = CheckState.Unchecked
            mE6.CheckState = CheckState.Unchecked
            mF6.CheckState = CheckState.Unchecked
        End If
        ' Each of the eighteen L values governs the nSezioni control with the same number. For
        ' example, L7 = 0 with nSezioni7 = 4 leaves nSezioni7 at 0, while any nonzero L leaves its
        ' count as entered.
        If L1.Valore = 0 Then nSezioni1.Valore = 0
        If L2.Valore = 0 Then nSezioni2.Valore = 0
        If L3.Valore = 0 Then nSezioni3.Valore = 0
        If L4.Valore = 0 Then nSezioni4.Valore = 0
        If L5.Valore = 0 Then nSezioni5.Valore = 0
        If L6.Valore = 0 Then nSezioni6.Valore = 0
        If L7.Valore = 0 Then nSezioni7.Valore = 0
        If L8.Valore = 0 Then nSezioni8.Valore = 0
        If L9.Valore = 0 Then nSezioni9.Valore = 0
        If L10.Valore = 0 Then nSezioni10.Valore = 0
        If L11.Valore = 0 Then nSezioni11.Valore = 0
        If L12.Valore = 0 Then nSezioni12.Valore = 0
        If L13.Valore = 0 Then nSezioni13.Valore = 0
        If L14.Valore = 0 Then nSezioni14.Valore = 0
        If L15.Valore = 0 Then nSezioni15.Valore = 0
        If L16.Valore = 0 Then nSezioni16.Valore = 0
        If L17.Valore = 0 Then nSezioni17.Valore = 0
        If L18.Valore = 0 Then nSezioni18.Valore = 0

        ' The form is hidden only after all resets have been applied, and Abbandona now reads
        ' False.
        Visible = False

    End Sub

End Class
