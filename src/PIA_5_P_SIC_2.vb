''' <summary>
''' A Windows Forms dialog that edits three fixed-width code strings for five phases.
''' StringaPrestazioni maps one character to each of five check boxes. Ten-character slices of
''' mStringaMaggiorazioni go to per-phase PIA_5_P_SIC_4 dialogs, and three-character slices of
''' mStringaIncrementi go to two PIA_5_P_SIC_3 dialogs, for phases 4 and 5. Load and each
''' CheckedChanged handler either show a phase's controls and load its slice, or hide them and
''' overwrite the slice with fixed defaults. The strings should be set before the form is shown, and
''' OK only hides the form, so the caller reads the edited strings back from the same instance
''' afterwards.
''' </summary>
Public NotInheritable Class PIA_5_P_SIC_2

    Public Sub New()

        '        ********** PIA PIA TOOL = PIA_5_P_SIC_2 **********

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere qualsiasi inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Serialises the five check boxes as one digit each from their CheckState value, for example
    ''' checked, unchecked, checked, checked, unchecked gives "10110".
    ''' </summary>
    Public Property StringaPrestazioni As String
        Get
            Dim Appoggio As String
            ' Str puts a leading space before a non-negative number, so Trim is needed to keep
            ' each digit to exactly one character.
            Appoggio = Trim(Str(chkPRESTAZIONI1.CheckState)) & _
                       Trim(Str(chkPRESTAZIONI2.CheckState)) & _
                       Trim(Str(chkPRESTAZIONI3.CheckState)) & _
                       Trim(Str(chkPRESTAZIONI4.CheckState)) & _
                       Trim(Str(chkPRESTAZIONI5.CheckState))
            mStringaPrestazioni = Appoggio
            ' Assigning to the property name inside Get sets the value that Get returns.
            StringaPrestazioni = mStringaPrestazioni
        End Get
        Set(value As String)
            mStringaPrestazioni = value
            ' A value shorter than five characters makes Mid return an empty string, and Val of
            ' that is 0, so the missing boxes are cleared. Changing a box here raises its
            ' CheckedChanged handler, which reads or overwrites the matching slices of the other
            ' two strings, so those should be assigned first.
            chkPRESTAZIONI1.CheckState = Val(Mid(value, 1, 1))
            chkPRESTAZIONI2.CheckState = Val(Mid(value, 2, 1))
            chkPRESTAZIONI3.CheckState = Val(Mid(value, 3, 1))
            chkPRESTAZIONI4.CheckState = Val(Mid(value, 4, 1))
            chkPRESTAZIONI5.CheckState = Val(Mid(value, 5, 1))
        End Set
    End Property

    ''' <summary>
    ''' Holds fifty characters, with phase n at positions 10*(n-1)+1 to 10*n. For example, phase 3
    ''' is at positions 21 to 30.
    ''' </summary>
    Public Overloads Property StringaMaggiorazioni As String
        Get
            Return mStringaMaggiorazioni
        End Get
        Set(value As String)
            mStringaMaggiorazioni = value
        End Set
    End Property

    ''' <summary>
    ''' Holds six characters: positions 1 to 3 belong to phase 4 and positions 4 to 6 to phase 5.
    ''' </summary>
    Public Overloads Property StringaIncrementi As String
        Get
            Return mStringaIncrementi
        End Get
        Set(value As String)
            mStringaIncrementi = value
        End Set
    End Property

    ''' <summary>
    ''' Repeats the logic of the five CheckedChanged handlers once, because a handler fires only
    ''' when a box actually changes. A box whose state was left as it was by StringaPrestazioni
    ''' would otherwise keep the designer's visibility and an unsynchronised text box.
    ''' </summary>
    Private Sub Pia5SIC_a_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' ********** PIA PIA TOOL = PIA_5_P_SIC_2 **********

        CentraTitoloForm(Me, False)


        ' maggiorazioni prima fase
        If chkPRESTAZIONI1.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_1.Visible = True
            Txt_Maggiorazioni1.Visible = True
            ' The Mid function returns fewer characters, or an empty string, when
            ' mStringaMaggiorazioni is shorter than the slice. The child dialog then receives that
            ' short value.
            FinestraSIC_Maggiorazioni1.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 1, 10)
            Txt_Maggiorazioni1.Text = FinestraSIC_Maggiorazioni1.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_1.Visible = False
            Txt_Maggiorazioni1.Visible = False
            ' The Mid statement replaces characters in place and never changes the string's
            ' length, so a string shorter than ten characters only has its existing characters
            ' zeroed.
            Mid(mStringaMaggiorazioni, 1, 10) = "0000000000"
        End If


        ' maggiorazioni seconda fase
        If chkPRESTAZIONI2.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_2.Visible = True
            Txt_Maggiorazioni2.Visible = True
            FinestraSIC_Maggiorazioni2.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 11, 10)
            Txt_Maggiorazioni2.Text = FinestraSIC_Maggiorazioni2.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_2.Visible = False
            Txt_Maggiorazioni2.Visible = False
            Mid(mStringaMaggiorazioni, 11, 10) = "0000000000"
        End If


        ' maggiorazioni terza fase
        If chkPRESTAZIONI3.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_3.Visible = True
            Txt_Maggiorazioni3.Visible = True
            FinestraSIC_Maggiorazioni3.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 21, 10)
            Txt_Maggiorazioni3.Text = FinestraSIC_Maggiorazioni3.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_3.Visible = False
            Txt_Maggiorazioni3.Visible = False
            Mid(mStringaMaggiorazioni, 21, 10) = "0000000000"
        End If


        ' maggiorazioni quarta  fase
        If chkPRESTAZIONI4.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_4.Visible = True
            Txt_Maggiorazioni4.Visible = True
            FinestraSIC_Maggiorazioni4.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 31, 10)
            Txt_Maggiorazioni4.Text = FinestraSIC_Maggiorazioni4.PercentualeMaggiorazioniDellaFase
            'incrementi
            cmd_Incrementi_1.Visible = True
            Txt_Incrementi1.Visible = True
            ' Phase 4 also drives the first increments slice, so one check box controls both a
            ' surcharge dialog and an increments dialog.
            FinestraSIC_Incrementi4.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 1, 3)
            Txt_Incrementi1.Text = FinestraSIC_Incrementi4.PercentualeIncrementiDellaFase
        Else
            cmd_Maggiorazioni_4.Visible = False
            Txt_Maggiorazioni4.Visible = False
            Mid(mStringaMaggiorazioni, 31, 10) = "0000000000"
            cmd_Incrementi_1.Visible = False
            Txt_Incrementi1.Visible = False
            ' The phase-4 increments slice is reset to "022", whereas phase 5 resets its slice to
            ' "000".
            Mid(mStringaIncrementi, 1, 3) = "022"
        End If


        ' maggiorazioni quinta  fase
        If chkPRESTAZIONI5.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_5.Visible = True
            Txt_Maggiorazioni5.Visible = True
            ' Phase 5 uses the last surcharge slice, positions 41 to 50, and the second increments
            ' slice.
            FinestraSIC_Maggiorazioni5.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 41, 10)
            Txt_Maggiorazioni5.Text = FinestraSIC_Maggiorazioni5.PercentualeMaggiorazioniDellaFase
            'incrementi
            cmd_Incrementi_2.Visible = True
            Txt_Incrementi2.Visible = True
            FinestraSIC_Incrementi5.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 4, 3)
            Txt_Incrementi2.Text = FinestraSIC_Incrementi5.PercentualeIncrementiDellaFase
        Else
            cmd_Maggiorazioni_5.Visible = False
            Txt_Maggiorazioni5.Visible = False
            Mid(mStringaMaggiorazioni, 41, 10) = "0000000000"
            cmd_Incrementi_2.Visible = False
            Txt_Incrementi2.Visible = False
            Mid(mStringaIncrementi, 4, 3) = "000"
        End If

    End Sub

    ''' <summary>
    ''' Backing store for StringaPrestazioni. It is refreshed by each read of the property, but no
    ''' other code here reads it.
    ''' </summary>
    Dim mStringaPrestazioni As String
    ''' <summary>
    ''' Edited in place by the Mid statements in Load, the check-box handlers and the click
    ''' handlers, so its length is whatever the caller assigned.
    ''' </summary>
    Dim mStringaMaggiorazioni As String
    Dim mStringaIncrementi As String

    ''' <summary>
    ''' Each phase keeps its own dialog instance for the life of this form, so any state a dialog
    ''' holds persists between openings.
    ''' </summary>
    Dim FinestraSIC_Maggiorazioni1 As New PIA_5_P_SIC_4
    Dim FinestraSIC_Maggiorazioni2 As New PIA_5_P_SIC_4
    Dim FinestraSIC_Maggiorazioni3 As New PIA_5_P_SIC_4
    Dim FinestraSIC_Maggiorazioni4 As New PIA_5_P_SIC_4
    Dim FinestraSIC_Maggiorazioni5 As New PIA_5_P_SIC_4

    Dim FinestraSIC_Incrementi4 As New PIA_5_P_SIC_3
    Dim FinestraSIC_Incrementi5 As New PIA_5_P_SIC_3


    ''' <summary>
    ''' The five handlers must stay identical to the matching blocks in Load, including the slice
    ''' positions and reset values.
    ''' </summary>
    Private Sub chkPRESTAZIONI1_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkPRESTAZIONI1.CheckedChanged


        ' maggiorazioni prima fase
        If chkPRESTAZIONI1.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_1.Visible = True
            Txt_Maggiorazioni1.Visible = True
            FinestraSIC_Maggiorazioni1.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 1, 10)
            Txt_Maggiorazioni1.Text = FinestraSIC_Maggiorazioni1.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_1.Visible = False
            Txt_Maggiorazioni1.Visible = False
            Mid(mStringaMaggiorazioni, 1, 10) = "0000000000"
        End If

    End Sub

    Private Sub chkPRESTAZIONI2_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkPRESTAZIONI2.CheckedChanged

        ' maggiorazioni seconda fase
        If chkPRESTAZIONI2.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_2.Visible = True
            Txt_Maggiorazioni2.Visible = True
            FinestraSIC_Maggiorazioni2.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 11, 10)
            Txt_Maggiorazioni2.Text = FinestraSIC_Maggiorazioni2.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_2.Visible = False
            Txt_Maggiorazioni2.Visible = False
            Mid(mStringaMaggiorazioni, 11, 10) = "0000000000"
        End If


    End Sub
    Private Sub chkPRESTAZIONI3_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkPRESTAZIONI3.CheckedChanged


        ' maggiorazioni terza fase
        If chkPRESTAZIONI3.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_3.Visible = True
            Txt_Maggiorazioni3.Visible = True
            FinestraSIC_Maggiorazioni3.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 21, 10)
            Txt_Maggiorazioni3.Text = FinestraSIC_Maggiorazioni3.PercentualeMaggiorazioniDellaFase
        Else
            cmd_Maggiorazioni_3.Visible = False
            Txt_Maggiorazioni3.Visible = False
            Mid(mStringaMaggiorazioni, 21, 10) = "0000000000"
        End If

    End Sub

    Private Sub chkPRESTAZIONI4_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkPRESTAZIONI4.CheckedChanged

        ' maggiorazioni quarta  fase
        If chkPRESTAZIONI4.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_4.Visible = True
            Txt_Maggiorazioni4.Visible = True
            FinestraSIC_Maggiorazioni4.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 31, 10)
            Txt_Maggiorazioni4.Text = FinestraSIC_Maggiorazioni4.PercentualeMaggiorazioniDellaFase
            'incrementi
            cmd_Incrementi_1.Visible = True
            Txt_Incrementi1.Visible = True
            ' Unlike cmd_Incrementi_1_Click, this passes the full three-character phase-4 slice.
            FinestraSIC_Incrementi4.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 1, 3)
            Txt_Incrementi1.Text = FinestraSIC_Incrementi4.PercentualeIncrementiDellaFase
        Else
            cmd_Maggiorazioni_4.Visible = False
            Txt_Maggiorazioni4.Visible = False
            Mid(mStringaMaggiorazioni, 31, 10) = "0000000000"
            cmd_Incrementi_1.Visible = False
            Txt_Incrementi1.Visible = False
            ' Unchecking phase 4 discards the user's increments for that phase and restores "022".
            ' Checking it again reloads that default, not the earlier value.
            Mid(mStringaIncrementi, 1, 3) = "022"
        End If

    End Sub
    Private Sub chkPRESTAZIONI5_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkPRESTAZIONI5.CheckedChanged


        ' maggiorazioni quinta  fase
        If chkPRESTAZIONI5.CheckState = CheckState.Checked Then
            cmd_Maggiorazioni_5.Visible = True
            Txt_Maggiorazioni5.Visible = True
            FinestraSIC_Maggiorazioni5.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 41, 10)
            Txt_Maggiorazioni5.Text = FinestraSIC_Maggiorazioni5.PercentualeMaggiorazioniDellaFase
            'incrementi
            cmd_Incrementi_2.Visible = True
            Txt_Incrementi2.Visible = True
            FinestraSIC_Incrementi5.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 4, 3)
            Txt_Incrementi2.Text = FinestraSIC_Incrementi5.PercentualeIncrementiDellaFase
        Else
            cmd_Maggiorazioni_5.Visible = False
            Txt_Maggiorazioni5.Visible = False
            Mid(mStringaMaggiorazioni, 41, 10) = "0000000000"
            cmd_Incrementi_2.Visible = False
            Txt_Incrementi2.Visible = False
            ' Unchecking phase 5 zeroes positions 4 to 6 only, leaving the phase-4 increments
            ' untouched.
            Mid(mStringaIncrementi, 4, 3) = "000"
        End If

    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        ' Hides instead of closing, so the instance, its fields and its child dialogs survive for
        ' the caller to read StringaMaggiorazioni and StringaIncrementi.
        Me.Visible = False
    End Sub

    Private Sub cmd_Maggiorazioni_1_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Maggiorazioni_1.Click
        ' The order is: load the slice into the dialog, show it modally, then read back both the
        ' percentage for display and the edited code string.
        FinestraSIC_Maggiorazioni1.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 1, 10)
        FinestraSIC_Maggiorazioni1.ShowDialog()
        Txt_Maggiorazioni1.Text = FinestraSIC_Maggiorazioni1.PercentualeMaggiorazioniDellaFase
        ' No length is given, so the write covers the whole trimmed result. The slice stays
        ' aligned only when the dialog returns exactly ten characters. A shorter result leaves old
        ' trailing characters, and a longer one continues into phase 2's slice.
        Mid(mStringaMaggiorazioni, 1) = Trim(FinestraSIC_Maggiorazioni1.StringaMaggiorazioniDellaFase)
    End Sub

    Private Sub cmd_Maggiorazioni_2_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Maggiorazioni_2.Click
        FinestraSIC_Maggiorazioni2.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 11, 10)
        FinestraSIC_Maggiorazioni2.ShowDialog()
        Txt_Maggiorazioni2.Text = FinestraSIC_Maggiorazioni2.PercentualeMaggiorazioniDellaFase
        ' The same alignment rule applies here: positions 11 to 20 are fully replaced only by a
        ' ten-character result.
        Mid(mStringaMaggiorazioni, 11) = Trim(FinestraSIC_Maggiorazioni2.StringaMaggiorazioniDellaFase)
    End Sub

    Private Sub cmd_Maggiorazioni_3_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Maggiorazioni_3.Click
        FinestraSIC_Maggiorazioni3.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 21, 10)
        FinestraSIC_Maggiorazioni3.ShowDialog()
        Txt_Maggiorazioni3.Text = FinestraSIC_Maggiorazioni3.PercentualeMaggiorazioniDellaFase
        Mid(mStringaMaggiorazioni, 21) = Trim(FinestraSIC_Maggiorazioni3.StringaMaggiorazioniDellaFase)

    End Sub

    Private Sub cmd_Maggiorazioni_4_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Maggiorazioni_4.Click
        FinestraSIC_Maggiorazioni4.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 31, 10)
        FinestraSIC_Maggiorazioni4.ShowDialog()
        Txt_Maggiorazioni4.Text = FinestraSIC_Maggiorazioni4.PercentualeMaggiorazioniDellaFase
        ' Writing from position 31 with a result longer than ten characters would reach phase 5's
        ' slice at position 41.
        Mid(mStringaMaggiorazioni, 31) = Trim(FinestraSIC_Maggiorazioni4.StringaMaggiorazioniDellaFase)
    End Sub

    Private Sub cmd_Maggiorazioni_5_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Maggiorazioni_5.Click
        FinestraSIC_Maggiorazioni5.StringaMaggiorazioniDellaFase = Mid(mStringaMaggiorazioni, 41, 10)
        FinestraSIC_Maggiorazioni5.ShowDialog()
        Txt_Maggiorazioni5.Text = FinestraSIC_Maggiorazioni5.PercentualeMaggiorazioniDellaFase
        ' This is the last slice, and the Mid statement cannot lengthen the string, so any
        ' characters past position 50 are dropped.
        Mid(mStringaMaggiorazioni, 41) = Trim(FinestraSIC_Maggiorazioni5.StringaMaggiorazioniDellaFase)
    End Sub

    Private Sub cmd_Incrementi_1_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Incrementi_1.Click
        ' The dialog receives the first stored character followed by a literal "22", so positions
        ' 2 and 3 of the stored slice are not passed in. For example, a stored "145" is sent as
        ' "122".
        FinestraSIC_Incrementi4.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 1, 1) & "22"
        FinestraSIC_Incrementi4.ShowDialog()
        Txt_Incrementi1.Text = FinestraSIC_Incrementi4.PercentualeIncrementiDellaFase
        ' The trimmed result is written from position 1. Three characters fill the phase-4 slice,
        ' and more would overwrite the phase-5 slice starting at position 4.
        Mid(mStringaIncrementi, 1) = Trim(FinestraSIC_Incrementi4.StringaIncrementiDellaFase)

    End Sub

    Private Sub cmd_Incrementi_2_Click(sender As System.Object, e As System.EventArgs) Handles cmd_Incrementi_2.Click
        ' The phase-5 slice is passed as stored, unlike the phase-4 button above.
        FinestraSIC_Incrementi5.StringaIncrementiDellaFase = Mid(mStringaIncrementi, 4, 3)
        FinestraSIC_Incrementi5.ShowDialog()
        Txt_Incrementi2.Text = FinestraSIC_Incrementi5.PercentualeIncrementiDellaFase
        ' Writes from position 4 to the end. With a six-character string, at most three characters
        ' land, because the Mid statement never extends the target.
        Mid(mStringaIncrementi, 4) = Trim(FinestraSIC_Incrementi5.StringaIncrementiDellaFase)

    End Sub
End Class
