' Lets the user tick the services for one phase and one category, then read the ticks back as a
' '+'-joined string of control names with two counts. Callers set FasePrestazionale, Categoria,
' StringaPrestazioni, AddettiDO and AddettiIC before the form is shown, because Load reads them
' all at once. Load removes the tab pages of the other phases and hides the boxes and frames the
' category does not offer. It then ticks each control named in the string and loads both spinners.
' OK walks the phase's ordered list of boxes, rebuilds the string, stores the counts and hides the
' form so the caller can read the same properties back.
Partial Public NotInheritable Class PIA_5_C_FasiPrestazionali
    Inherits System.Windows.Forms.Form

#Region "Variabili Istanza"
    ''' <summary>
    ''' Frame that Load hides only when the category is i; declared WithEvents so its events can be
    ''' bound with Handles clauses.
    ''' </summary>
    Public WithEvents fra_dI As GroupBox
#End Region

    ''' <summary>
    ''' Write-only. Load uses this value to decide which tab pages survive, and
    ''' RicavaValoriProprietàDaiControlli uses it to pick which list of boxes to read, so it must be
    ''' set before the form is shown and stay the same until OK is clicked. A value other than 1 to
    ''' 4 removes no page and makes OK store an empty service string.
    ''' </summary>
    Public WriteOnly Property FasePrestazionale() As Integer
        Set(ByVal value As Integer)
            '---------------------------------------------------------------------------------------------------------------------
            ' ****** Imposta la fase prestazionale in esame ******
            '---------------------------------------------------------------------------------------------------------------------
            m_FasePrestazionale = value
        End Set
    End Property
    ''' <summary>
    ''' Write-only; only the first character is kept and Load compares it case-sensitively with a to
    ''' i, so 'b2' behaves as 'b' while 'B' hides nothing.
    ''' </summary>
    Public WriteOnly Property Categoria() As String
        Set(ByVal value As String)
            ' An empty value throws here, because Substring(0, 1) needs at least one character.
            m_Categoria = value.Substring(0, 1)
        End Set
    End Property
    ''' <summary>
    ''' Runs when the form is first shown and reads every value set through the properties, so all
    ''' setters must be called before Show or ShowDialog. Pages are removed before the saved choices
    ''' are ticked, and a control on a removed page is no longer among the form's children, so
    ''' FindControl cannot reach it afterwards.
    ''' </summary>
    Private Sub Pia5PRESTAZIONI124_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)

        ' ****** Rimuove le Tabs che non servono ******
        Select Case m_FasePrestazionale
            ' Phase 1: of the pages named here only TabPage_a is kept.
            Case 1
                TabControl1.TabPages.Remove(TabPage_d)
                TabControl1.TabPages.Remove(TabPage_b1)
                TabControl1.TabPages.Remove(TabPage_b2)
                TabControl1.TabPages.Remove(TabPage_b3)
                TabControl1.TabPages.Remove(TabPage_c)
            ' Phase 2 keeps TabPage_b1, TabPage_b2 and TabPage_b3.
            Case 2
                TabControl1.TabPages.Remove(TabPage_a)
                TabControl1.TabPages.Remove(TabPage_c)
                TabControl1.TabPages.Remove(TabPage_d)
            ' Phase 3 keeps only TabPage_c, whose Enter and Click events also run both spinner
            ' handlers.
            Case 3
                TabControl1.TabPages.Remove(TabPage_a)
                TabControl1.TabPages.Remove(TabPage_b1)
                TabControl1.TabPages.Remove(TabPage_b2)
                TabControl1.TabPages.Remove(TabPage_b3)
                TabControl1.TabPages.Remove(TabPage_d)
            ' Phase 4 keeps only TabPage_d.
            Case 4
                TabControl1.TabPages.Remove(TabPage_a)
                TabControl1.TabPages.Remove(TabPage_b1)
                TabControl1.TabPages.Remove(TabPage_b2)
                TabControl1.TabPages.Remove(TabPage_b3)
                TabControl1.TabPages.Remove(TabPage_c)
        End Select

        ' ****** Mostra solo le scelte valide per l'attività della tipologia indicata e la categoria ******
        Select Case m_Categoria
            ' Hiding only changes Visible: a hidden box stays a child of its page, so
            ' SettaControlliPrestazioniAffidate can still tick it. Each case lists only what to
            ' hide, so a category outside a to i leaves every control shown.
            Case "a"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_04.Visible = False
                QdI_05.Visible = False
            Case "b"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_05.Visible = False
            Case "c"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_04.Visible = False
            Case "d"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbI_13.Visible = False
                QbI_14.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_15.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_04.Visible = False
                QdI_05.Visible = False
                QdI_06.Visible = False
            Case "e"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbI_13.Visible = False
                QbI_14.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_15.Visible = False
                QbII_17.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_04.Visible = False
                QdI_06.Visible = False
            Case "f"
                fra_aIII.Visible = False
                fra_aIV.Visible = False
                fra_aV.Visible = False
                QbI_12.Visible = False
                QbI_13.Visible = False
                QbI_14.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_15.Visible = False
                QbII_17.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QbII_24.Visible = False
                fra_bIV.Visible = False
                fra_cII.Visible = False
                QdI_03.Visible = False
                QdI_04.Visible = False
                QdI_05.Visible = False
                QdI_06.Visible = False
            ' Categories g and h hide the same controls and, unlike a to f, keep fra_aIII,
            ' fra_aIV, fra_aV, fra_bIV, fra_cII and QbII_24 visible.
            Case "g"
                QbI_13.Visible = False
                QbI_14.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_15.Visible = False
                QbII_17.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QdI_04.Visible = False
                QdI_05.Visible = False
            Case "h"
                QbI_13.Visible = False
                QbI_14.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_15.Visible = False
                QbII_17.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QdI_04.Visible = False
                QdI_05.Visible = False
            ' Category i hides the widest set, including the frames fra_aI, fra_b1, fra_cI and
            ' fra_dI and every QbII box from 01 to 23.
            Case "i"
                fra_aI.Visible = False
                QaIV_04.Visible = False
                QaIV_06.Visible = False
                QaIV_07.Visible = False
                QaIV_08.Visible = False
                QaV_02.Visible = False
                QaV_03.Visible = False
                fra_b1.Visible = False
                QbII_01.Visible = False
                QbII_02.Visible = False
                QbII_03.Visible = False
                QbII_04.Visible = False
                QbII_05.Visible = False
                QbII_06.Visible = False
                QbII_07.Visible = False
                QbII_08.Visible = False
                QbII_09.Visible = False
                QbII_10.Visible = False
                QbII_11.Visible = False
                QbII_12.Visible = False
                QbII_13.Visible = False
                QbII_14.Visible = False
                QbII_15.Visible = False
                QbII_16.Visible = False
                QbII_17.Visible = False
                QbII_18.Visible = False
                QbII_19.Visible = False
                QbII_20.Visible = False
                QbII_21.Visible = False
                QbII_22.Visible = False
                QbII_23.Visible = False
                fra_cI.Visible = False
                QcII_03.Visible = False
                fra_dI.Visible = False
        End Select

        ' ****** Setta i Controlli in base alle prestazioni affidate ******
        SettaControlliPrestazioniAffidate()

    End Sub

    ''' <summary>
    ''' Names of the ticked boxes joined by '+', for example 'QcI_05+QcI_07'. Load reads this string
    ''' to tick boxes, and OK rebuilds it from the current phase's boxes.
    ''' </summary>
    Public Property StringaPrestazioni() As String
        Get
            Return m_StringaDellePrestazioni
        End Get
        Set(ByVal value As String)
            m_StringaDellePrestazioni = value
        End Set
    End Property
    '---------------------------------------------------------------------------------------------------------------------
    ' ****** N° addetti designati operanti in UP ******
    '---------------------------------------------------------------------------------------------------------------------
    Public Property AddettiDO() As Double
        Get
            ' Load copies this into NumericUpDown1. After OK it holds the spinner value, or 0 when
            ' QcI_05 is unticked.
            Return m_AddettiDO
        End Get
        Set(ByVal value As Double)
            m_AddettiDO = value
        End Set
    End Property
    '---------------------------------------------------------------------------------------------------------------------
    ' ****** N° addetti a cui sono affidate incombenze collegate ******
    '---------------------------------------------------------------------------------------------------------------------
    Public Property AddettiIC() As Double
        Get
            ' Same round trip as AddettiDO, paired with NumericUpDown2 and QcI_06.
            Return m_AddettiIC
        End Get
        Set(ByVal value As Double)
            m_AddettiIC = value
        End Set
    End Property
    '---------------------------------------------------------------------------------------------------------------------
    ' ****** Accesso alla Prestazione ******
    '---------------------------------------------------------------------------------------------------------------------
    Public Property Descrizione() As String
        Get
            ' The stored code is not returned as is: each read passes it to
            ' DescrizionePrestazione, which needs a non-empty code because it takes the first
            ' character.
            Return DescrizionePrestazione(m_Prestazione)
        End Get
        Set(ByVal value As String)
            ' Stores the raw code unchecked; any problem with it only surfaces when the getter
            ' runs.
            m_Prestazione = value
        End Set
    End Property

    ''' <summary>
    ''' Values are read back from the controls before hiding, so the properties already hold the
    ''' user's choices when the caller regains control.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        '---------------------------------------------------------------------------------------------------------------------
        ' ****** Ricava le proprietà dopo il click ******
        '---------------------------------------------------------------------------------------------------------------------
        RicavaValoriProprietàDaiControlli()
        ' Hides instead of closing, so the instance and its fields stay available for the caller
        ' to read through the properties.
        Me.Visible = False
    End Sub


    '---------------------------------------------------------------------------------------------------------------------
    ' ****** Abilita o disabilita per PRESTAZIONE1 ******
    '---------------------------------------------------------------------------------------------------------------------
    Private Sub Prestazione1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QcI_05.CheckedChanged, TabPage_c.Enter, TabPage_c.Click
        ' Runs on every tick change of QcI_05, and also whenever TabPage_c is entered or clicked.
        ' That re-syncs the spinner state with the box after Load has set the values without the
        ' user touching it.
        If QcI_05.CheckState = CheckState.Checked Then
            Label1_addetti.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            Label1_addetti.Enabled = False
            NumericUpDown1.Value = 1
            NumericUpDown1.Enabled = False
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------------------------
    ' ****** Abilita o disabilita per PRESTAZIONE2 ******
    '---------------------------------------------------------------------------------------------------------------------
    Private Sub Prestazione2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QcI_06.CheckedChanged, TabPage_c.Enter, TabPage_c.Click
        ' Same pattern as Prestazione1_Click, pairing QcI_06 with NumericUpDown2 and
        ' Label2_addetti.
        If QcI_06.CheckState = CheckState.Checked Then
            Label2_addetti.Enabled = True
            NumericUpDown2.Enabled = True
        Else
            Label2_addetti.Enabled = False
            NumericUpDown2.Value = 1
            NumericUpDown2.Enabled = False
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------------------------
    ' ****** Trova un controllo a partire dal nome ******
    '---------------------------------------------------------------------------------------------------------------------
    Private Function FindControl(ByVal ControlName As String, ByVal CurrentControl As Control) As Control
        '---------------------------------------------------------------------------------------------------------------------
        ' ****** Trova un controllo a partire dal suo nome ******
        '---------------------------------------------------------------------------------------------------------------------
        For Each ctrl As Control In CurrentControl.Controls()
            ' Depth-first search: each child is compared by Name before its own children are
            ' searched, so if two controls share a name the first in control-tree order wins.
            If ctrl.Name = ControlName Then Return ctrl
            ' Recurses into the child as a container; a match deep inside nested frames or pages
            ' is passed straight up through every level.
            ctrl = FindControl(ControlName, ctrl)
            If ctrl IsNot Nothing Then Return ctrl
        Next
        ' Nothing when no control in the subtree has that name, including controls on tab pages
        ' already removed from TabControl1.
        Return Nothing
    End Function

    ''' <summary>
    ''' Called from Load after pages and boxes are filtered; restores the saved state from the
    ''' service string and the two counts.
    ''' </summary>
    Private Sub SettaControlliPrestazioniAffidate()
        '---------------------------------------------------------------------------------------------------------------------
        ' ****** Setta i Controlli in base alle prestazioni affidate ******
        '---------------------------------------------------------------------------------------------------------------------
        Dim v() As String
        Dim n As Integer
        ' An empty string ticks nothing and skips straight to the spinners.
        If m_StringaDellePrestazioni <> "" Then
            ' ****** Selezio i Checkboxes ******
            v = Split(m_StringaDellePrestazioni, "+")
            ' Each '+'-separated token must be the exact Name of a Scelta control still on the
            ' form. An unmatched name gives Nothing and the .Checked access throws, and a control
            ' of another type fails the cast. For 'QcI_05+QcI_07' the loop runs with n = 0 and 1.
            For n = LBound(v) To UBound(v)
                CType(FindControl(v(n), Me), Scelta.Scelta).Checked = True
            Next n
        End If

        ' ****** Imposta i Valori ******
        NumericUpDown1.Value = m_AddettiDO
        ' The spinners are set after the boxes, from the stored Doubles converted to Decimal. A
        ' value outside a spinner's Minimum to Maximum range makes the assignment throw.
        NumericUpDown2.Value = m_AddettiIC
    End Sub

    ''' <summary>
    ''' Inverse of SettaControlliPrestazioniAffidate: builds the service string from the current
    ''' phase's boxes and reads the two counts.
    ''' </summary>
    Private Sub RicavaValoriProprietàDaiControlli()
        '----------------------------------------------------------------------------------------------------------------------------
        ' ****** Ricava le proprietà dopo il click ******
        '----------------------------------------------------------------------------------------------------------------------------
        Dim i As Integer
        Dim c As Integer
        ' Only entries 1 to c are read below; each phase case reallocates the array with ReDim
        ' without Preserve.
        Dim Scelte(0) As Scelta.Scelta
        Scelte(0) = Me.QaI_01
        ' Each phase lists its boxes in fixed group order, and that order becomes the order of
        ' names in the string. For a phase outside 1 to 4, c stays 0 and the string ends up empty.
        Select Case m_FasePrestazionale
            Case 1
                ReDim Scelte(22)
                Scelte(1) = Me.QaI_01
                Scelte(2) = Me.QaI_02
                Scelte(3) = Me.QaI_03
                Scelte(4) = Me.QaII_01
                Scelte(5) = Me.QaII_02
                Scelte(6) = Me.QaII_03
                Scelte(7) = Me.QaIII_01
                Scelte(8) = Me.QaIII_02
                Scelte(9) = Me.QaIII_03
                Scelte(10) = Me.QaIII_04
                Scelte(11) = Me.QaIII_05
                Scelte(12) = Me.QaIV_01
                Scelte(13) = Me.QaIV_02
                Scelte(14) = Me.QaIV_03
                Scelte(15) = Me.QaIV_04
                Scelte(16) = Me.QaIV_05
                Scelte(17) = Me.QaIV_06
                Scelte(18) = Me.QaIV_07
                Scelte(19) = Me.QaIV_08
                Scelte(20) = Me.QaV_01
                Scelte(21) = Me.QaV_02
                Scelte(22) = Me.QaV_03
                ' c must equal the last filled index: 3 QaI + 3 QaII + 5 QaIII + 8 QaIV + 3 QaV =
                ' 22.
                c = 22
            Case 2
                ' Phase 2 has 18 QbI + 24 QbII + 11 QbIII + 5 QbIV = 58 entries, matching ReDim
                ' Scelte(58) and c = 58.
                ReDim Scelte(58)
                Scelte(1) = Me.QbI_01
                Scelte(2) = Me.QbI_02
                Scelte(3) = Me.QbI_03
                Scelte(4) = Me.QbI_04
                Scelte(5) = Me.QbI_05
                Scelte(6) = Me.QbI_06
                Scelte(7) = Me.QbI_07
                Scelte(8) = Me.QbI_08
                Scelte(9) = Me.QbI_09
                Scelte(10) = Me.QbI_10
                Scelte(11) = Me.QbI_11
                Scelte(12) = Me.QbI_12
                Scelte(13) = Me.QbI_13
                Scelte(14) = Me.QbI_14
                Scelte(15) = Me.QbI_15
                Scelte(16) = Me.QbI_16
                Scelte(17) = Me.QbI_17
                Scelte(18) = Me.QbI_18

                Scelte(19) = Me.QbII_01
                Scelte(20) = Me.QbII_02
                Scelte(21) = Me.QbII_03
                Scelte(22) = Me.QbII_04
                Scelte(23) = Me.QbII_05
                Scelte(24) = Me.QbII_06
                Scelte(25) = Me.QbII_07
                Scelte(26) = Me.QbII_08
                Scelte(27) = Me.QbII_09
                Scelte(28) = Me.QbII_10
                Scelte(29) = Me.QbII_11
                Scelte(30) = Me.QbII_12
                Scelte(31) = Me.QbII_13
                Scelte(32) = Me.QbII_14
                Scelte(33) = Me.QbII_15
                Scelte(34) = Me.QbII_16
                Scelte(35) = Me.QbII_17
                Scelte(36) = Me.QbII_18
                Scelte(37) = Me.QbII_19
                Scelte(38) = Me.QbII_20
                Scelte(39) = Me.QbII_21
                Scelte(40) = Me.QbII_22
                Scelte(41) = Me.QbII_23
                Scelte(42) = Me.QbII_24

                Scelte(43) = Me.QbIII_01
                Scelte(44) = Me.QbIII_02
                Scelte(45) = Me.QbIII_03
                Scelte(46) = Me.QbIII_04
                Scelte(47) = Me.QbIII_05
                Scelte(48) = Me.QbIII_06
                Scelte(49) = Me.QbIII_07
                Scelte(50) = Me.QbIII_08
                Scelte(51) = Me.QbIII_09
                Scelte(52) = Me.QbIII_10
                Scelte(53) = Me.QbIII_11

                Scelte(54) = Me.QbIV_01
                Scelte(55) = Me.QbIV_02
                Scelte(56) = Me.QbIV_03
                Scelte(57) = Me.QbIV_04
                Scelte(58) = Me.QbIV_05
                c = 58
            Case 3
                ReDim Scelte(16)
                Scelte(1) = Me.QcI_01
                Scelte(2) = Me.QcI_02
                Scelte(3) = Me.QcI_03
                Scelte(4) = Me.QcI_04
                Scelte(5) = Me.QcI_05
                Scelte(6) = Me.QcI_06
                Scelte(7) = Me.QcI_07
                Scelte(8) = Me.QcI_08
                Scelte(9) = Me.QcI_09
                Scelte(10) = Me.QcI_10
                Scelte(11) = Me.QcI_11
                Scelte(12) = Me.QcI_12
                Scelte(13) = Me.QcI_13

                Scelte(14) = Me.QcII_01
                Scelte(15) = Me.QcII_02
                Scelte(16) = Me.QcII_03
                ' 13 QcI plus 3 QcII boxes gives 16.
                c = 16
            Case 4
                ReDim Scelte(6)
                Scelte(1) = Me.QdI_01
                Scelte(2) = Me.QdI_02
                Scelte(3) = Me.QdI_03
                Scelte(4) = Me.QdI_04
                Scelte(5) = Me.QdI_05
                Scelte(6) = Me.QdI_06
                c = 6
        End Select

        ' The string is rebuilt from scratch, so names from other phases that were in it before
        ' are dropped.
        m_StringaDellePrestazioni = ""
        For i = 1 To c
            ' Visibility is ignored: a hidden box that is ticked still goes into the string.
            If Scelte(i).CheckState = CheckState.Checked Then
                If m_StringaDellePrestazioni = "" Then
                    m_StringaDellePrestazioni = Scelte(i).Name
                Else
                    ' Names are joined with '+' and no trailing separator. Ticking QdI_02 and
                    ' QdI_05 in phase 4 yields 'QdI_02+QdI_05', the form Split expects on the next
                    ' load.
                    m_StringaDellePrestazioni = m_StringaDellePrestazioni & "+" & Scelte(i).Name
                End If
            End If
        Next i
        ' The count is kept whenever QcI_05 is ticked, and 0 is stored only when it is unticked.
        ' While QcI_05 is unticked, Prestazione1_Click has already reset the spinner to 1.
        If QcI_05.CheckState = CheckState.Checked Then
            m_AddettiDO = NumericUpDown1.Value
        Else
            m_AddettiDO = 0
        End If
        If QcI_06.CheckState = CheckState.Checked Then
            m_AddettiIC = NumericUpDown2.Value
        Else
            m_AddettiIC = 0
        End If
    End Sub

    ''' <summary>
    ''' Public lookup used by the Descrizione getter. The category comes from the first character of
    ''' the code, so the code must be non-empty, and only a lowercase a to d selects a branch.
    ''' </summary>
    Public Function DescrizionePrestazione(ByVal LaPrestazione As String) As String
        Dim m_RisultatoFunzioneDescrizionePrestazione As String = ""

        Dim n As Integer
        Dim Cat As String
        ' Holds every box of all four phases in one fixed order, 102 entries in all: indices 0–21
        ' are Qa, 22–79 Qb, 80–95 Qc and 96–101 Qd.
        Dim Scelte(101) As Scelta.Scelta
        Scelte(0) = Me.QaI_01
        Scelte(1) = Me.QaI_02
        Scelte(2) = Me.QaI_03
        Scelte(3) = Me.QaII_01
        Scelte(4) = Me.QaII_02
        Scelte(5) = Me.QaII_03
        Scelte(6) = Me.QaIII_01
        Scelte(7) = Me.QaIII_02
        Scelte(8) = Me.QaIII_03
        Scelte(9) = Me.QaIII_04
        Scelte(10) = Me.QaIII_05
        Scelte(11) = Me.QaIV_01
        Scelte(12) = Me.QaIV_02
        Scelte(13) = Me.QaIV_03
        Scelte(14) = Me.QaIV_04
        Scelte(15) = Me.QaIV_05
        Scelte(16) = Me.QaIV_06
        Scelte(17) = Me.QaIV_07
        Scelte(18) = Me.QaIV_08
        Scelte(19) = Me.QaV_01
        Scelte(20) = Me.QaV_02
        Scelte(21) = Me.QaV_03

        Scelte(22) = Me.QbI_01
        Scelte(23) = Me.QbI_02
        Scelte(24) = Me.QbI_03
        Scelte(25) = Me.QbI_04
        Scelte(26) = Me.QbI_05
        Scelte(27) = Me.QbI_06
        Scelte(28) = Me.QbI_07
        Scelte(29) = Me.QbI_08
        Scelte(30) = Me.QbI_09
        Scelte(31) = Me.QbI_10
        Scelte(32) = Me.QbI_11
        Scelte(33) = Me.QbI_12
        Scelte(34) = Me.QbI_13
        Scelte(35) = Me.QbI_14
        Scelte(36) = Me.QbI_15
        Scelte(37) = Me.QbI_16
        Scelte(38) = Me.QbI_17
        Scelte(39) = Me.QbI_18

        Scelte(40) = Me.QbII_01
        Scelte(41) = Me.QbII_02
        Scelte(42) = Me.QbII_03
        Scelte(43) = Me.QbII_04
        Scelte(44) = Me.QbII_05
        Scelte(45) = Me.QbII_06
        Scelte(46) = Me.QbII_07
        Scelte(47) = Me.QbII_08
        Scelte(48) = Me.QbII_09
        Scelte(49) = Me.QbII_10
        Scelte(50) = Me.QbII_11
        Scelte(51) = Me.QbII_12
        Scelte(52) = Me.QbII_13
        Scelte(53) = Me.QbII_14
        Scelte(54) = Me.QbII_15
        Scelte(55) = Me.QbII_16
        Scelte(56) = Me.QbII_17
        Scelte(57) = Me.QbII_18
        Scelte(58) = Me.QbII_19
        Scelte(59) = Me.QbII_20
        Scelte(60) = Me.QbII_21
        Scelte(61) = Me.QbII_22
        Scelte(62) = Me.QbII_23
        Scelte(63) = Me.QbII_24

        Scelte(64) = Me.QbIII_01
        Scelte(65) = Me.QbIII_02
        Scelte(66) = Me.QbIII_03
        Scelte(67) = Me.QbIII_04
        Scelte(68) = Me.QbIII_05
        Scelte(69) = Me.QbIII_06
        Scelte(70) = Me.QbIII_07
        Scelte(71) = Me.QbIII_08
        Scelte(72) = Me.QbIII_09
        Scelte(73) = Me.QbIII_10
        Scelte(74) = Me.QbIII_11

        Scelte(75) = Me.QbIV_01
        Scelte(76) = Me.QbIV_02
        Scelte(77) = Me.QbIV_03
        Scelte(78) = Me.QbIV_04
        Scelte(79) = Me.QbIV_05

        Scelte(80) = Me.QcI_01
        Scelte(81) = Me.QcI_02
        Scelte(82) = Me.QcI_03
        Scelte(83) = Me.QcI_04
        Scelte(84) = Me.QcI_05
        Scelte(85) = Me.QcI_06
        Scelte(86) = Me.QcI_07
        Scelte(87) = Me.QcI_08
        Scelte(88) = Me.QcI_09
        Scelte(89) = Me.QcI_10
        Scelte(90) = Me.QcI_11
        Scelte(91) = Me.QcI_12
        Scelte(92) = Me.QcI_13

        Scelte(93) = Me.QcII_01
        Scelte(94) = Me.QcII_02
        Scelte(95) = Me.QcII_03

        Scelte(96) = Me.QdI_01
        Scelte(97) = Me.QdI_02
        Scelte(98) = Me.QdI_03
        Scelte(99) = Me.QdI_04
        Scelte(100) = Me.QdI_05
        Scelte(101) = Me.QdI_06

        ' Same first-character rule as the Categoria setter, compared case-sensitively.
        Cat = LaPrestazione.Substring(0, 1)
        Select Case Cat
            Case "a"
                For n = 1 To 22
                Next
            Case "b"
                For n = 23 To 80
                Next
            Case "c"
                For n = 81 To 96
                Next
            Case "d"
                For n = 97 To 106
                Next
        End Select

        Return m_RisultatoFunzioneDescrizionePrestazione
    End Function

End Class
