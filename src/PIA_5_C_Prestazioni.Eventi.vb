' Dialog form that lets the user pick services and related options. Before showing it, the caller
' sets LavoriDiProgetto and Classe, because only Load reads the phase flag and only the accounting
' handler reads the class. Load trims group boxes and tab pages by phase and by the global
' gsParcella, then calls SettaControlli. The accounting checkbox and the four Lavori_Tipo radio
' buttons keep m_Contabilità and m_TipoLavoriContabili in step with the screen. OK copies control
' values into the properties through RicavaValoriProprietàDaiControlli and hides the form instead
' of closing it, so the caller can still read the results.
Partial Public NotInheritable Class PIA_5_C_Prestazioni
    Inherits System.Windows.Forms.Form

#Region " Valori delle Prestazioni Base e Integrative "
    ''' <summary>
    ''' Write-only, and read only at Load, so setting it after the form is shown has no effect.
    ''' </summary>
    Public WriteOnly Property LavoriDiProgetto() As Boolean
        Set(ByVal Value As Boolean)
            m_FaseProgettuale = Value
        End Set
    End Property
    ''' <summary>
    ''' Only the first character is tested, so it must hold at least one character before the
    ''' accounting checkbox becomes checked.
    ''' </summary>
    Public WriteOnly Property Classe() As String
        Set(ByVal Value As String)
            m_Classe = Value
        End Set
    End Property
    Public Property AliquoteBase() As String
        Get
            AliquoteBase = m_PrestazioniBase
        End Get
        Set(ByVal Value As String)
            m_PrestazioniBase = Value
        End Set
    End Property
    Public Property AliquoteIntegrative() As String
        Get
            AliquoteIntegrative = m_PrestazioniIntegrative
        End Get
        Set(ByVal Value As String)
            m_PrestazioniIntegrative = Value
        End Set
    End Property
    ''' <summary>
    ''' In the design phase Load resets this to 0, overriding any value the caller set.
    ''' </summary>
    Public Property Addetti() As Double
        Get
            Addetti = m_Addetti
        End Get
        Set(ByVal Value As Double)
            m_Addetti = Value
        End Set
    End Property
    Public Property ContabilitàEseguita() As Boolean
        Get
            ContabilitàEseguita = m_Contabilità
        End Get
        Set(ByVal Value As Boolean)
            m_Contabilità = Value
        End Set
    End Property
    Public Property TipologiaLavoriContabili() As String
        Get
            TipologiaLavoriContabili = m_TipoLavoriContabili
        End Get
        Set(ByVal Value As String)
            m_TipoLavoriContabili = Value
        End Set
    End Property
#End Region


    Private Sub Pia5PRESTAZIONI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If m_FaseProgettuale Then
            TabControl1.TabPages.Remove(TabPage6)
            gbFASE_E1.Visible = False
            gbFASE_E2.Visible = False
            gbFASE_E3.Visible = False
            gbFASE_E4.Visible = False
            gbFASE_E5.Visible = False
            ' Caller-supplied values for Addetti, ContabilitàEseguita and TipologiaLavoriContabili
            ' are discarded here, so handlers or SettaControlli must set them again.
            m_Addetti = 0
            m_Contabilità = False
            m_TipoLavoriContabili = "1"
        Else
            gbFASE_P1.Visible = False
            gbFASE_P2.Visible = False
            gbFASE_P3.Visible = False
            gbFASE_P4.Visible = False
            gbFASE_P5.Visible = False
        End If

        ' Any value other than the four listed leaves every page in place. TabPage2 stays only for
        ' "ESL", and TabPage6 survives only for "ESL", "PDL" and "INF" outside the design phase.
        Select Case gsParcella
            Case "ESL"
                ' The kept tab is selected before the others are removed, so the selected page is
                ' never removed: under Mono a page selected after the removal of the selected one
                ' stays hidden.
                TabControl1.SelectedTab = TabPage1
                TabControl1.TabPages.Remove(TabPage3)   'PDL
                TabControl1.TabPages.Remove(TabPage4)   'INF
                TabControl1.TabPages.Remove(TabPage5)   'GEO
            Case "PDL"
                TabControl1.SelectedTab = TabPage3
                TabControl1.TabPages.Remove(TabPage1)   'ESL
                TabControl1.TabPages.Remove(TabPage2)
                TabControl1.TabPages.Remove(TabPage4)   'INF
                TabControl1.TabPages.Remove(TabPage5)   'GEO
            Case "INF"
                TabControl1.SelectedTab = TabPage4
                TabControl1.TabPages.Remove(TabPage1)   'ESL
                TabControl1.TabPages.Remove(TabPage2)
                TabControl1.TabPages.Remove(TabPage3)   'PDL
                TabControl1.TabPages.Remove(TabPage5)   'GEO
            Case "GEO"
                TabControl1.SelectedTab = TabPage5
                TabControl1.TabPages.Remove(TabPage1)   'ESL
                TabControl1.TabPages.Remove(TabPage2)
                TabControl1.TabPages.Remove(TabPage3)   'PDL
                TabControl1.TabPages.Remove(TabPage4)   'INF
                TabControl1.TabPages.Remove(TabPage6)
        End Select

        ' Runs after pages are trimmed, so it sees the final tab set.
        SettaControlli()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Values are read before hiding, while the controls still hold the user's choices.
        RicavaValoriProprietàDaiControlli()
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' Wired to both Click and CheckStateChanged, so it can run twice per click; setting the same
    ''' state twice is harmless.
    ''' </summary>
    Private Sub SceltaL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prestazione_ESL_l4.CheckStateChanged, Prestazione_ESL_l4.Click
        If Prestazione_ESL_l4.CheckState = CheckState.Checked Then
            lblIntegrative.Enabled = True
            NumeroAddetti.Enabled = True
        Else
            lblIntegrative.Enabled = False
            ' Unchecking resets the count to 1 before disabling, so no stale count survives.
            NumeroAddetti.Valore = 1
            NumeroAddetti.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Also fires on VisibleChanged, so the fields resync when the box appears. Example: class
    ''' "1..." checked shows TipoDiLavori; class "2..." with g_cont_MaggsuTutto False forces type 1
    ''' and hides it.
    ''' </summary>
    Private Sub SceltaContabilita_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrestazioneContabilità.CheckedChanged, PrestazioneContabilità.Click, PrestazioneContabilità.VisibleChanged, PrestazioneContabilità.CheckStateChanged
        If PrestazioneContabilità.CheckState = CheckState.Checked Then
            m_Contabilità = True
            If m_Classe.Substring(0, 1) = "1" Then
                TipoDiLavori.Visible = True
            ElseIf g_cont_MaggsuTutto Then
                TipoDiLavori.Visible = True
            Else
                ' Setting Checked from code raises no Click, so m_TipoLavoriContabili keeps its
                ' previous value here.
                Lavori_Tipo1.Checked = True
                TipoDiLavori.Visible = False
            End If
        Else
            m_Contabilità = False
            Lavori_Tipo1.Checked = True
            TipoDiLavori.Visible = False
        End If

    End Sub
    Private Sub TipoDiLavori_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipoDiLavori.VisibleChanged
        ' Restores the stored choice each time the group reappears. An unknown code selects button
        ' 1 on screen without changing the field.
        If TipoDiLavori.Visible Then
            Select Case m_TipoLavoriContabili
                Case "1"
                    Lavori_Tipo1.Checked = True
                Case "2"
                    Lavori_Tipo2.Checked = True
                Case "3"
                    Lavori_Tipo3.Checked = True
                Case "4"
                    Lavori_Tipo4.Checked = True
                Case Else
                    Lavori_Tipo1.Checked = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all four buttons; it finds the clicked one by comparing references to
    ''' sender. Only user clicks reach it.
    ''' </summary>
    Private Sub Lavori_Tipo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lavori_Tipo4.Click, Lavori_Tipo2.Click, Lavori_Tipo3.Click, Lavori_Tipo1.Click
        If sender Is Lavori_Tipo1 Then
            m_TipoLavoriContabili = "1"
        End If
        If sender Is Lavori_Tipo2 Then
            m_TipoLavoriContabili = "2"
        End If
        If sender Is Lavori_Tipo3 Then
            m_TipoLavoriContabili = "3"
        End If
        If sender Is Lavori_Tipo4 Then
            m_TipoLavoriContabili = "4"
        End If
    End Sub
End Class
