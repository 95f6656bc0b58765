' Drives a dialog form whose inputs come in groups: SezioniR and SezioniI, ProspettiR and
' ProspettiI, and twelve pairs of Pianta values, each with a MaggiorazioneA/MaggA checkbox and a
' MaggiorazioneB/MaggB value tied to it. On load it shows the text of a file from the program
' folder in a label, then locks whichever section group is not in use. CheckBox1 and CheckBox2
' switch between the two section groups, zeroing and disabling the inactive one. ValidaDATI clears
' the dependent inputs of any base value that is zero and runs on every tab change and on proceed.
' After the form hides, the caller reads Abbandona to tell proceed from cancel.
Imports LORLANO.PiaRutine_Riutilizzabili
Imports LORLANO.PiaRutine_Segnalazioni

Partial Public NotInheritable Class PIA_5_P_RIM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are public and declared WithEvents, so other code can read their values and
    ''' Handles clauses can bind to them; the MaggAIRR checkboxes are cleared by ValidaDATI when the
    ''' matching PiantaIRR value is zero.
    ''' </summary>
    Public WithEvents MaggAIRR1 As System.Windows.Forms.CheckBox
    Public WithEvents MaggAIRR2 As System.Windows.Forms.CheckBox
    Public WithEvents MaggAIRR3 As System.Windows.Forms.CheckBox
    Public WithEvents MaggAIRR4 As System.Windows.Forms.CheckBox
    Public WithEvents MaggAIRR5 As System.Windows.Forms.CheckBox
    Public WithEvents MaggAIRR6 As System.Windows.Forms.CheckBox
    Public WithEvents lblPIANTE9 As System.Windows.Forms.Label
    Public WithEvents lblPIANTE11 As System.Windows.Forms.Label
    Public WithEvents lblPIANTE12 As System.Windows.Forms.Label
    Public WithEvents lblPIANTE10 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents MaggiorazioneASezioniIrRegolare As System.Windows.Forms.CheckBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents MaggiorazioneASezioniRegolare As System.Windows.Forms.CheckBox
    Public WithEvents MaggiorazioneAProspettiRegolare As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents MaggiorazioneAProspettiIrregolare As System.Windows.Forms.CheckBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblPROSPETTI7 As System.Windows.Forms.Label
    Public WithEvents lblPROSPETTI1 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label

    ''' <summary>
    ''' cmdPROCEDI sets this to False and cmdABBANDONA sets it to True. Both only hide the form, so
    ''' the caller must read it after the form stops being visible.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    ''' <summary>
    ''' CheckBox1.Checked is set in code here, and setting Checked in code does not raise Click. The
    ''' load handler therefore repeats the disabling done by the click handlers.
    ''' </summary>
    Private Sub Pia5RIM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
        ' FileMode.Open throws if the file is missing. FileShare.ReadWrite lets the file open even
        ' while another handle has it open for writing. The folder string is joined with no
        ' separator, so it must already end with one.
        Dim fNome As New IO.FileStream(gsCartellaPia & "PMImpianti.PIA", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
        Dim reader As New System.IO.StreamReader(fNome)
        Dim strContents As String = reader.ReadToEnd()
        fNome.Close()

        Me.Label5.Text = strContents

        ' If both section values are nonzero at load, this block zeroes SezioniI first, so the
        ' next test fails and SezioniR wins. For example, SezioniR=3 and SezioniI=2 end as 3 and
        ' 0, with CheckBox1 checked.
        If Me.SezioniR.Valore <> 0 Then
            Me.CheckBox1.Checked = True
            Me.SezioniI.Valore = 0
            Me.SezioniI.Enabled = False
            Me.MaggiorazioneASezioniIrRegolare.Checked = False
            Me.MaggiorazioneASezioniIrRegolare.Enabled = False
            Me.MaggiorazioneBSezioniIRRegolare.Valore = 0
            Me.MaggiorazioneBSezioniIRRegolare.Enabled = False
        End If

        ' Reached with a nonzero SezioniI only when SezioniR was zero, so exactly one selector box
        ' ends checked, or neither if both values are zero.
        If Me.SezioniI.Valore <> 0 Then
            Me.CheckBox2.Checked = True
            Me.SezioniR.Valore = 0
            Me.SezioniR.Enabled = False
            Me.MaggiorazioneASezioniRegolare.Checked = False
            Me.MaggiorazioneASezioniRegolare.Enabled = False
            Me.MaggiorazioneBSezioniRegolare.Valore = 0
            Me.MaggiorazioneBSezioniRegolare.Enabled = False
        End If
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1608, False)
    End Sub

    ''' <summary>
    ''' Validation runs before hiding, so the caller reads values already cleared by the zero rules.
    ''' </summary>
    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        mAbbandona = False
        Call ValidaDATI()
        ' The form is hidden, not closed, so its controls stay available for the caller to read
        ' afterwards.
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Changing tabs re-applies the zero rules, so the dependent inputs are already consistent when
    ''' the user reaches another tab.
    ''' </summary>
    Private Sub tcDATI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcDATI.SelectedIndexChanged
        Call ValidaDATI()
    End Sub

    ''' <summary>
    ''' Click is raised after the box toggles. Unchecking it does nothing, so both boxes can end
    ''' unchecked while the enabled state of the groups stays as it was.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If Me.CheckBox1.Checked = True Then
            Me.CheckBox2.Checked = False
            Me.SezioniR.Enabled = True
            Me.MaggiorazioneASezioniRegolare.Enabled = True
            Me.MaggiorazioneBSezioniRegolare.Enabled = True

            ' The value is zeroed as well as disabled, so a hidden leftover in the inactive group
            ' cannot reach the caller.
            Me.SezioniI.Valore = 0
            Me.SezioniI.Enabled = False
            Me.MaggiorazioneASezioniIrRegolare.Checked = False
            Me.MaggiorazioneASezioniIrRegolare.Enabled = False
            Me.MaggiorazioneBSezioniIRRegolare.Valore = 0
            Me.MaggiorazioneBSezioniIRRegolare.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This mirrors CheckBox1_Click with the groups swapped. Setting CheckBox1.Checked here does
    ''' not raise that box's Click, so the two handlers never call each other.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If Me.CheckBox2.Checked = True Then
            Me.CheckBox1.Checked = False
            Me.SezioniI.Enabled = True
            Me.MaggiorazioneASezioniIrRegolare.Enabled = True
            Me.MaggiorazioneBSezioniIRRegolare.Enabled = True

            Me.SezioniR.Valore = 0
            Me.SezioniR.Enabled = False
            Me.MaggiorazioneASezioniRegolare.Checked = False
            Me.MaggiorazioneASezioniRegolare.Enabled = False
            Me.MaggiorazioneBSezioniRegolare.Valore = 0
            Me.MaggiorazioneBSezioniRegolare.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each base value of zero forces its MaggiorazioneA/MaggA checkbox to Unchecked and its
    ''' MaggiorazioneB/MaggB value to 0. A nonzero base leaves its dependents as the user set them.
    ''' </summary>
    Private Sub ValidaDATI()
        If Me.SezioniR.Valore = 0 Then
            Me.MaggiorazioneASezioniRegolare.CheckState = CheckState.Unchecked
            Me.MaggiorazioneBSezioniRegolare.Valore = 0
        End If
        If SezioniI.Valore = 0 Then
            MaggiorazioneASezioniIrRegolare.CheckState = CheckState.Unchecked
            MaggiorazioneBSezioniIRRegolare.Valore = 0
        End If

        ' The count nProspettiR follows ProspettiR. It is forced to 0 when the base is zero and
        ' raised to at least 1 otherwise. With ProspettiR=5, a count of 0 becomes 1 and a count of
        ' 3 stays 3.
        If Me.ProspettiR.Valore = 0 Then
            Me.MaggiorazioneAProspettiRegolare.CheckState = CheckState.Unchecked
            Me.MaggiorazioneBProspettiRegolare.Valore = 0
            Me.nProspettiR.Valore = 0
        Else
            If Me.nProspettiR.Valore = 0 Then
                Me.nProspettiR.Valore = 1
            End If
        End If

        ' This applies the same count rule to ProspettiI and nProspettiI.
        If Me.ProspettiI.Valore = 0 Then
            Me.MaggiorazioneAProspettiIrregolare.CheckState = CheckState.Unchecked
            Me.MaggiorazioneBProspettiIrregolare.Valore = 0
            Me.nProspettiI.Valore = 0
        Else
            If Me.nProspettiI.Valore = 0 Then
                Me.nProspettiI.Valore = 1
            End If
        End If

        ' Plans 1 to 6 each have a REG and an IRR pair, and each pair is checked separately, so
        ' zeroing PiantaREG1 does not touch the IRR1 inputs.
        If Me.PiantaREG1.Valore = 0 Then
            Me.MaggAREG1.CheckState = CheckState.Unchecked
            Me.MaggBREG1.Valore = 0
        End If
        If Me.PiantaIRR1.Valore = 0 Then
            Me.MaggAIRR1.CheckState = CheckState.Unchecked
            Me.MaggBIRR1.Valore = 0
        End If

        If Me.PiantaREG2.Valore = 0 Then
            Me.MaggAREG2.CheckState = CheckState.Unchecked
            Me.MaggBREG2.Valore = 0
        End If
        If Me.PiantaIRR2.Valore = 0 Then
            Me.MaggAIRR2.CheckState = CheckState.Unchecked
            Me.MaggBIRR2.Valore = 0
        End If

        If Me.PiantaREG3.Valore = 0 Then
            Me.MaggAREG3.CheckState = CheckState.Unchecked
            Me.MaggBREG3.Valore = 0
        End If
        If Me.PiantaIRR3.Valore = 0 Then
            Me.MaggAIRR3.CheckState = CheckState.Unchecked
            Me.MaggBIRR3.Valore = 0
        End If

        If Me.PiantaREG4.Valore = 0 Then
            Me.MaggAREG4.CheckState = CheckState.Unchecked
            Me.MaggBREG4.Valore = 0
        End If
        If Me.PiantaIRR4.Valore = 0 Then
            Me.MaggAIRR4.CheckState = CheckState.Unchecked
            Me.MaggBIRR4.Valore = 0
        End If

        If Me.PiantaREG5.Valore = 0 Then
            Me.MaggAREG5.CheckState = CheckState.Unchecked
            Me.MaggBREG5.Valore = 0
        End If
        If Me.PiantaIRR5.Valore = 0 Then
            Me.MaggAIRR5.CheckState = CheckState.Unchecked
            Me.MaggBIRR5.Valore = 0
        End If

        If Me.PiantaREG6.Valore = 0 Then
            Me.MaggAREG6.CheckState = CheckState.Unchecked
            Me.MaggBREG6.Valore = 0
        End If
        If Me.PiantaIRR6.Valore = 0 Then
            Me.MaggAIRR6.CheckState = CheckState.Unchecked
            Me.MaggBIRR6.Valore = 0
        End If

        ' The "a" series, 1 to 6, repeats the same per-pair rule. A new plan pair needs its own
        ' block here to be cleared.
        If Me.PiantaREGa1.Valore = 0 Then
            Me.MaggAREGa1.CheckState = CheckState.Unchecked
            Me.MaggBREGa1.Valore = 0
        End If
        If Me.PiantaIRRa1.Valore = 0 Then
            Me.MaggAIRRa1.CheckState = CheckState.Unchecked
            Me.MaggBIRRa1.Valore = 0
        End If

        If Me.PiantaREGa2.Valore = 0 Then
            Me.MaggAREGa2.CheckState = CheckState.Unchecked
            Me.MaggBREGa2.Valore = 0
        End If
        If Me.PiantaIRRa2.Valore = 0 Then
            Me.MaggAIRRa2.CheckState = CheckState.Unchecked
            Me.MaggBIRRa2.Valore = 0
        End If

        If Me.PiantaREGa3.Valore = 0 Then
            Me.MaggAREGa3.CheckState = CheckState.Unchecked
            Me.MaggBREGa3.Valore = 0
        End If
        If Me.PiantaIRRa3.Valore = 0 Then
            Me.MaggAIRRa3.CheckState = CheckState.Unchecked
            Me.MaggBIRRa3.Valore = 0
        End If

        If Me.PiantaREGa4.Valore = 0 Then
            Me.MaggAREGa4.CheckState = CheckState.Unchecked
            Me.MaggBREGa4.Valore = 0
        End If
        If Me.PiantaIRRa4.Valore = 0 Then
            Me.MaggAIRRa4.CheckState = CheckState.Unchecked
            Me.MaggBIRRa4.Valore = 0
        End If

        If Me.PiantaREGa5.Valore = 0 Then
            Me.MaggAREGa5.CheckState = CheckState.Unchecked
            Me.MaggBREGa5.Valore = 0
        End If
        If Me.PiantaIRRa5.Valore = 0 Then
            Me.MaggAIRRa5.CheckState = CheckState.Unchecked
            Me.MaggBIRRa5.Valore = 0
        End If

        If Me.PiantaREGa6.Valore = 0 Then
            Me.MaggAREGa6.CheckState = CheckState.Unchecked
            Me.MaggBREGa6.Valore = 0
        End If
        If Me.PiantaIRRa6.Valore = 0 Then
            Me.MaggAIRRa6.CheckState = CheckState.Unchecked
            Me.MaggBIRRa6.Valore = 0
        End If

    End Sub

End Class
