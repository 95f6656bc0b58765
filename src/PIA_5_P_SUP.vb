''' <summary>
''' A Windows form collects a works amount, a recognised share and six rate choices, where each
''' choice can be flagged for outside professionals or for internal work but not for both. Before
''' the form is shown, the caller sets AliquoteEsterno and AliquoteInterno as six-character "1"/"0"
''' strings. On load, these strings tick the matching checkboxes. The paired CheckedChanged handlers
''' keep each position exclusive while the user edits. The PROCEDI button validates the amount,
''' rebuilds both strings from the boxes, clears Abbandona and hides the form, while the abandon
''' button sets Abbandona and hides it; the caller is expected to read Abbandona before trusting the
''' strings.
''' </summary>
Public NotInheritable Class PIA_5_P_SUP
    ''' <summary>
    ''' Starts False by default and is written only by the two closing buttons, so it tells the
    ''' caller which way the form was closed.
    ''' </summary>
    Private mAbbandona As Boolean
    ''' <summary>
    ''' Position n of this string drives AliquoteIn and position n of the external string drives
    ''' AliquoteEn. Only a "1" character counts as set, and anything else at that position,
    ''' including a missing position, reads as unset.
    ''' </summary>
    Private StringaAliquoteSupportoInterno As String
    Private StringaAliquoteSupportoEsterno As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property
    ''' <summary>
    ''' The getter returns the stored string rather than reading the checkboxes, so user edits show
    ''' up here only after PROCEDI rebuilds it.
    ''' </summary>
    Public Property AliquoteInterno() As String
        Get
            AliquoteInterno = StringaAliquoteSupportoInterno
        End Get
        Set(ByVal Value As String)
            StringaAliquoteSupportoInterno = Value
        End Set
    End Property
    Public Property AliquoteEsterno() As String
        Get
            AliquoteEsterno = StringaAliquoteSupportoEsterno
        End Get
        Set(ByVal Value As String)
            StringaAliquoteSupportoEsterno = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the rate strings, this value passes straight through to the control, so it reflects
    ''' whatever is on screen even after the user abandons.
    ''' </summary>
    Public Property QuotaRUP() As Double
        Get
            QuotaRUP = QuotaRiconosciutaRUP.Valore
        End Get
        Set(ByVal Value As Double)
            QuotaRiconosciutaRUP.Valore = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting Checked here fires the pair handlers below, so loading order matters. External flags
    ''' are applied first and internal ones second. For example, if both strings hold "1" at
    ''' position 1, E1 is ticked and hides I1, then I1 is ticked, which unticks and hides E1, so the
    ''' internal flag wins.
    ''' </summary>
    Private Sub PIA5SUP_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Text = "INPU DATI PARCELLA ATTIVITÁ DI SUPPORTO AL RESPONSABILE DEL PROCEDIMENTO"
        ' Centro il titolo del Form
        CentraTitoloForm(Me, False)
        'Leggo le Aliquote dei Professionisti Esterni
        If Val(Mid(StringaAliquoteSupportoEsterno, 1, 1)) = 1 Then
            AliquoteE1.Checked = True
        Else
            AliquoteE1.Checked = False
        End If
        ' Mid past the end of the string returns an empty string and Val of that is 0. So a short
        ' string like "101" ticks only E1 and E3 and leaves E4 to E6 unticked.
        If Val(Mid(StringaAliquoteSupportoEsterno, 2, 1)) = 1 Then
            AliquoteE2.Checked = True
        Else
            AliquoteE2.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoEsterno, 3, 1)) = 1 Then
            AliquoteE3.Checked = True
        Else
            AliquoteE3.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoEsterno, 4, 1)) = 1 Then
            AliquoteE4.Checked = True
        Else
            AliquoteE4.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoEsterno, 5, 1)) = 1 Then
            AliquoteE5.Checked = True
        Else
            AliquoteE5.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoEsterno, 6, 1)) = 1 Then
            AliquoteE6.Checked = True
        Else
            AliquoteE6.Checked = False
        End If
        'Leggo le Aliquote per gli Interni (Lavorio Interno)
        If Val(Mid(StringaAliquoteSupportoInterno, 1, 1)) = 1 Then
            AliquoteI1.Checked = True
        Else
            AliquoteI1.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoInterno, 2, 1)) = 1 Then
            AliquoteI2.Checked = True
        Else
            AliquoteI2.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoInterno, 3, 1)) = 1 Then
            AliquoteI3.Checked = True
        Else
            AliquoteI3.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoInterno, 4, 1)) = 1 Then
            AliquoteI4.Checked = True
        Else
            AliquoteI4.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoInterno, 5, 1)) = 1 Then
            AliquoteI5.Checked = True
        Else
            AliquoteI5.Checked = False
        End If
        If Val(Mid(StringaAliquoteSupportoInterno, 6, 1)) = 1 Then
            AliquoteI6.Checked = True
        Else
            AliquoteI6.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Runs only when focus leaves the field, so the upper bound on the executed-works amount
    ''' tracks typed input but not values set from code.
    ''' </summary>
    Private Sub cdImportoLavori_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cdImportoLavori.Leave
        cdImportoLavoriEseguiti.ValoreMassimo = cdImportoLavori.Valore
    End Sub
    ''' <summary>
    ''' Ticking a box unticks and hides its partner of the same position. Unticking only makes the
    ''' partner visible again and does not tick it, so a pair may end with neither box set but never
    ''' with both. Unticking the partner fires the partner's own handler, which takes its Else
    ''' branch and merely re-shows this box.
    ''' </summary>
    Private Sub AliquoteE1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE1.CheckedChanged
        If AliquoteE1.Checked = True Then
            AliquoteI1.Checked = False
            AliquoteI1.Visible = False
        Else
            AliquoteI1.Visible = True
        End If
    End Sub
    Private Sub AliquoteE2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE2.CheckedChanged
        If AliquoteE2.Checked = True Then
            AliquoteI2.Checked = False
            AliquoteI2.Visible = False
        Else
            AliquoteI2.Visible = True
        End If
    End Sub
    Private Sub AliquoteE3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE3.CheckedChanged
        If AliquoteE3.Checked = True Then
            AliquoteI3.Checked = False
            AliquoteI3.Visible = False
        Else
            AliquoteI3.Visible = True
        End If
    End Sub
    Private Sub AliquoteE4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE4.CheckedChanged
        If AliquoteE4.Checked = True Then
            AliquoteI4.Checked = False
            AliquoteI4.Visible = False
        Else
            AliquoteI4.Visible = True
        End If
    End Sub
    Private Sub AliquoteE5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE5.CheckedChanged
        If AliquoteE5.Checked = True Then
            AliquoteI5.Checked = False
            AliquoteI5.Visible = False
        Else
            AliquoteI5.Visible = True
        End If
    End Sub
    Private Sub AliquoteE6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteE6.CheckedChanged
        If AliquoteE6.Checked = True Then
            AliquoteI6.Checked = False
            AliquoteI6.Visible = False
        Else
            AliquoteI6.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the external handlers, with the roles of the two rows swapped.
    ''' </summary>
    Private Sub AliquoteI1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI1.CheckedChanged
        If AliquoteI1.Checked = True Then
            AliquoteE1.Checked = False
            AliquoteE1.Visible = False
        Else
            AliquoteE1.Visible = True
        End If
    End Sub
    Private Sub AliquoteI2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI2.CheckedChanged
        If AliquoteI2.Checked = True Then
            AliquoteE2.Checked = False
            AliquoteE2.Visible = False
        Else
            AliquoteE2.Visible = True
        End If
    End Sub
    Private Sub AliquoteI3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI3.CheckedChanged
        If AliquoteI3.Checked = True Then
            AliquoteE3.Checked = False
            AliquoteE3.Visible = False
        Else
            AliquoteE3.Visible = True
        End If
    End Sub
    Private Sub AliquoteI4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI4.CheckedChanged
        If AliquoteI4.Checked = True Then
            AliquoteE4.Checked = False
            AliquoteE4.Visible = False
        Else
            AliquoteE4.Visible = True
        End If
    End Sub
    Private Sub AliquoteI5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI5.CheckedChanged
        If AliquoteI5.Checked = True Then
            AliquoteE5.Checked = False
            AliquoteE5.Visible = False
        Else
            AliquoteE5.Visible = True
        End If
    End Sub
    Private Sub AliquoteI6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquoteI6.CheckedChanged
        If AliquoteI6.Checked = True Then
            AliquoteE6.Checked = False
            AliquoteE6.Visible = False
        Else
            AliquoteE6.Visible = True
        End If
    End Sub
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        ' The numeric argument is passed to vediHELP unchanged.
        vediHELP(Me, 1615, False)
    End Sub
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' A zero amount stops the confirmation before anything is stored. The form stays open, and
        ' both strings and mAbbandona keep their previous values.
        If cdImportoLavori.Valore = 0 Then
            Attenzione(1, 1)
            Exit Sub
        End If

        ' Both strings are rebuilt from scratch in box order and are always exactly six
        ' characters. For example, with I1 and I3 ticked the internal string becomes "101000", and
        ' the external row cannot have positions 1 or 3 set.
        StringaAliquoteSupportoInterno = ""
        If AliquoteI1.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        If AliquoteI2.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        If AliquoteI3.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        If AliquoteI4.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        If AliquoteI5.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        If AliquoteI6.Checked = True Then
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "1"
        Else
            StringaAliquoteSupportoInterno = StringaAliquoteSupportoInterno & "0"
        End If
        'Memorizzo le Aliquote per il Lavoro Esterno
        StringaAliquoteSupportoEsterno = ""
        If AliquoteE1.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If
        If AliquoteE2.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If
        If AliquoteE3.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If
        If AliquoteE4.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If
        If AliquoteE5.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If
        If AliquoteE6.Checked = True Then
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "1"
        Else
            StringaAliquoteSupportoEsterno = StringaAliquoteSupportoEsterno & "0"
        End If

        ' The strings are complete before the form is hidden, so a caller resuming after the form
        ' hides sees the new values together with Abbandona False.
        Me.Visible = False
        mAbbandona = False
        Me.Visible = False

    End Sub
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        ' The rate strings are not rebuilt here, so they keep the values from load or from the
        ' last successful PROCEDI, whatever the checkboxes now show.
        mAbbandona = True
        Me.Visible = False
    End Sub
End Class
