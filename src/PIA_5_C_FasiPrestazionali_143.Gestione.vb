' Dialog of check boxes whose ticks and counts are passed in and out through its properties. The
' caller sets FasePrestazionale, Categoria and the stored values (StringaPrestazioni, the Addetti
' counts, Abitanti) before the form loads. Load then keeps only the tab page for that phase, hides
' whatever the category excludes, and restores ticks and counts from the stored values. On OK,
' RicavaValoriProprietàDaiControlli rebuilds the plus-joined name string and the counts from what
' is visible and checked, and the form is only hidden, so the caller can read the results
' afterwards. The name string is the shared state: each token is a control Name, so it round-trips
' between SettaControlliPrestazioniAffidate and RicavaValoriProprietàDaiControlli.
Partial Public Class PIA_5_C_FasiPrestazionali_143
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Load hides this frame for categories E, S, I, V, D and T and leaves it as designed for the
	''' others.
	''' </summary>
	Public WithEvents fra_EI As System.Windows.Forms.GroupBox

	''' <summary>
	''' Read in Load to choose the one tab page kept, and on OK to choose which check boxes are
	''' collected. Values 1 to 8 are handled; any other value removes no page and collects no names.
	''' </summary>
	Public WriteOnly Property FasePrestazionale() As Integer
		Set(ByVal value As Integer)
			m_FasePrestazionale = value
		End Set
	End Property
	''' <summary>
	''' Only the first character is kept, so "E12" matches Case "E" in Load. The value must be at
	''' least one character long, because Substring(0, 1) throws on an empty string.
	''' </summary>
	Public WriteOnly Property Categoria() As String
		Set(ByVal value As String)
			m_Categoria = value.Substring(0, 1)
		End Set
	End Property

	''' <summary>
	''' Plus-separated control names, such as "QbI_01+QbI_03". Set before showing to pre-tick those
	''' boxes; read after OK to get the ticks saved.
	''' </summary>
	Public Property StringaPrestazioni() As String
		Get
			StringaPrestazioni = m_StringaDellePrestazioni
		End Get
		Set(ByVal Value As String)
			m_StringaDellePrestazioni = Value
		End Set
	End Property
	''' <summary>
	''' Shown in NumericUpDown1. After OK it is 0 unless QcI_05 is checked.
	''' </summary>
	Public Property AddettiDO() As Double
		Get
			AddettiDO = m_AddettiDO
		End Get
		Set(ByVal Value As Double)
			m_AddettiDO = Value
		End Set
	End Property
	''' <summary>
	''' Exposed as text but stored as a number. An empty string stores 0; other text goes through
	''' CDbl, which parses with the current culture and throws on non-numeric text. For example "3"
	''' stores 3 and reads back as "3".
	''' </summary>
	Public Property AddettiIC() As String
		Get
			AddettiIC = m_AddettiIC.ToString
		End Get
		Set(ByVal Value As String)
			If Value = "" Then
				m_AddettiIC = 0
			Else
				m_AddettiIC = CDbl(Value)
			End If
		End Set
	End Property
	''' <summary>
	''' Uses the same text conversion as AddettiIC. After OK it is 0 unless QcI_05_01 is both
	''' visible and checked.
	''' </summary>
	Public Property AddettiGEO() As String
		Get
			AddettiGEO = m_AddettiGEO.ToString
		End Get
		Set(ByVal Value As String)
			If Value = "" Then
				m_AddettiGEO = 0
			Else
				m_AddettiGEO = CDbl(Value)
			End If
		End Set
	End Property
	''' <summary>
	''' Shown in bnNumeroAbitanti. After OK it is 0 unless that control is enabled, which
	''' Qa_0_01_CheckedChanged ties to Qa_0_01 or Qa_0_02 being checked.
	''' </summary>
	Public Property Abitanti() As Double
		Get
			Abitanti = m_Abitanti
		End Get
		Set(ByVal Value As Double)
			m_Abitanti = Value
		End Set
	End Property
	Public Property Descrizione() As String
		Get
			Descrizione = ""
		End Get
		Set(ByVal Value As String)
			m_Prestazione = Value
		End Set
	End Property

	Private Sub Pia5PRESTAZIONI143_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		CentraTitoloForm(Me, False)
		' Each handled phase keeps exactly one page: 1 keeps Tabpage_a0, 2 TabPage_a, 3
		' TabPage_b1, 4 TabPage_b2, 5 TabPage_b3, 6 TabPage_c, 7 TabPage_d and 8 TabPage_e.
		' Controls on removed pages can no longer be reached through the form's control tree.
		Select Case m_FasePrestazionale
			Case 1
				'altre categorie tranne E, S, I, T, V
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 2
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 3
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 4
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 5
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 6
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_d)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 7
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_e)
			Case 8
				TabControl1.TabPages.Remove(Tabpage_a0)
				TabControl1.TabPages.Remove(TabPage_a)
				TabControl1.TabPages.Remove(TabPage_b1)
				TabControl1.TabPages.Remove(TabPage_b2)
				TabControl1.TabPages.Remove(TabPage_b3)
				TabControl1.TabPages.Remove(TabPage_c)
				TabControl1.TabPages.Remove(TabPage_d)
		End Select

		' Hides the frames and boxes the category excludes. Hidden boxes are skipped when the
		' string is rebuilt on OK, so any tick on them is dropped. A category not listed here
		' changes nothing.
		Select Case m_Categoria
			Case "E"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub a1
				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				'sub a2
				QdI_03.Visible = False
				QdI_04.Visible = False
				'sub a4 
				fra_EI.Visible = False
			Case "S"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub a2
				QdI_04.Visible = False
				'sub a4 PREVISIONE DI ESAURIMENTO 
				fra_EI.Visible = False
			Case "I"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub a1
				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				'sub a2
				QdI_03.Visible = False
				'sub a4 PREVISIONE DI ESAURIMENTO 
				fra_EI.Visible = False
			Case "V"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub a1
				QbI_14.Visible = False
				QbI_15.Visible = False
				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				'sub a2
				QdI_03.Visible = False
				QdI_04.Visible = False
				QdI_05.Visible = False 'fognatura bianca
				'sub a4
				fra_EI.Visible = False
			Case "D"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub a1
				QbI_14.Visible = False
				QbI_15.Visible = False

				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				QbII_18.Visible = False
				QbII_20.Visible = False
				QbII_21.Visible = False
				QbII_22.Visible = False
				'sub a2
				QdI_03.Visible = False
				QdI_05.Visible = False

				'sub a4
				fra_EI.Visible = False
			Case "T"
				fra_a0.Visible = False
				fra_aIII.Visible = False
				fra_aIV.Visible = False
				'sub b1
				QbI_03.Visible = False
				QbI_06.Visible = False
				QbI_07.Visible = False
				QbI_08.Visible = False
				QbI_09.Visible = False
				QbI_10.Visible = False
				QbI_11.Visible = False
				QbI_13.Visible = False
				QbI_14.Visible = False
				QbI_15.Visible = False

				'sub b2
				QbII_02.Visible = False
				QbII_04.Visible = False
				QbII_06.Visible = False
				QbII_09.Visible = False
				QbII_10.Visible = False
				QbII_11.Visible = False
				QbII_12.Visible = False
				QbII_13.Visible = False
				QbII_14.Visible = False
				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				QbII_18.Visible = False
				QbII_20.Visible = False
				QbII_21.Visible = False
				QbII_22.Visible = False

				'sub C
				QcI_05_01.Visible = False
				'sub E
				QdI_03.Visible = False
				QdI_04.Visible = False
				QdI_05.Visible = False
				fra_EI.Visible = False
			' P and U are the only categories that force fra_a0 visible. P then hides Qa_0_01 and
			' the abitanti frame.
			Case "P"
				fra_a0.Visible = True  'POMPE DI SOLLEVAMENTO ACQUA GREZZA E ACQUA POTABILIZZATA Y44 Resetta INVASI Qa_0_03
				'sub a0
				Qa_0_01.Visible = False
				'sub b1
				QbI_14.Visible = False
				QbI_15.Visible = False
				'sub b2
				QbII_02.Visible = False
				QbII_14.Visible = False
				QbII_15.Visible = False
				QbII_16.Visible = False
				QbII_18.Visible = False
				QbII_20.Visible = False
				QbII_21.Visible = False
				QbII_22.Visible = False
				'sub E
				QdI_03.Visible = False
				QdI_04.Visible = False
				QdI_05.Visible = False 'fognatura bianca
				fra_a0_abitanti.Visible = False
			' U hides whole frames rather than single boxes. A box inside a hidden frame also
			' reads Visible = False while the form is shown, so its ticks are dropped on OK as
			' well.
			Case "U"
				fra_a0.Visible = True  '1a161 RETE FOGNARIA Y44 Resetta IMPIANTI Qa_0_04
				'sub a0
				Qa_0_04.Visible = False
				'sub a1
				fra_aI.Visible = False
				fra_aII.Visible = False
				'sub b1
				fra_b1.Visible = False
				fra_bII.Visible = False
				fra_bIII.Visible = False

				'FOGNATURE non c'è componente transito cioè INDICE DI TRANSITO Y40 Resetta1a219 cON TRANSITO
				fra_cI.Visible = False
				'Sub E1 INDICI ALTERNATIVI DI CITTADINO ABITANTE
				QeI_02.Visible = False



		End Select

		' Runs after pages and controls are hidden, so names are looked up in the final control
		' tree.
		SettaControlliPrestazioniAffidate()

	End Sub

	''' <summary>
	''' Copies the controls into the fields first, then hides the form instead of closing it, so the
	''' caller can still read the properties.
	''' </summary>
	Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

		RicavaValoriProprietàDaiControlli()
		Me.Visible = False

	End Sub
	''' <summary>
	''' Runs when QcI_05 changes and also when TabPage_c is clicked or entered, so the count control
	''' matches the box whenever the page is shown. Unchecking resets the count to 1; OK still
	''' stores 0 while the box is unchecked.
	''' </summary>
	Private Sub Prestazione1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QcI_05.CheckedChanged, TabPage_c.Click, TabPage_c.Enter
		If QcI_05.CheckState = CheckState.Checked Then
			Label1_addetti.Enabled = True
			NumericUpDown1.Enabled = True
		Else
			Label1_addetti.Enabled = False
			NumericUpDown1.Value = 1
			NumericUpDown1.Enabled = False

		End If
	End Sub
	''' <summary>
	''' Same pattern for QcI_06, which drives NumericUpDown2 and AddettiIC.
	''' </summary>
	Private Sub Prestazione2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QcI_06.CheckedChanged, TabPage_c.Click, TabPage_c.Enter
		If QcI_06.CheckState = CheckState.Checked Then
			Label2_addetti.Enabled = True
			NumericUpDown2.Enabled = True
		Else
			Label2_addetti.Enabled = False
			NumericUpDown2.Value = 1
			NumericUpDown2.Enabled = False
		End If
	End Sub

	''' <summary>
	''' The abitanti controls are enabled while either Qa_0_01 or Qa_0_02 is checked. When both are
	''' clear the value is zeroed and disabled, and OK then stores 0 because it checks Enabled.
	''' </summary>
	Private Sub Qa_0_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Qa_0_01.CheckedChanged, Qa_0_02.CheckedChanged, Tabpage_a0.Click, Tabpage_a0.Enter
		If Qa_0_01.CheckState = CheckState.Checked Or Qa_0_02.CheckState = CheckState.Checked Then
			fra_a0_abitanti.Enabled = True
			bnNumeroAbitanti.Enabled = True
		Else
			fra_a0_abitanti.Enabled = False
			bnNumeroAbitanti.Valore = 0
			bnNumeroAbitanti.Enabled = False
		End If
	End Sub
	''' <summary>
	''' Depth-first, pre-order search of the descendants of CurrentControl (not CurrentControl
	''' itself) by exact Name. It returns the first match at any nesting depth, such as a box in a
	''' frame in a tab page, or Nothing when no descendant has that name.
	''' </summary>
	Private Function FindControl(ByVal ControlName As String, ByVal CurrentControl As Control) As Control
		For Each ctl As Control In CurrentControl.Controls
			If ctl.Name = ControlName Then
				Return ctl
			End If
			ctl = FindControl(ControlName, ctl)
			If Not ctl Is Nothing Then
				Return ctl
			End If
		Next
		Return Nothing

	End Function
	Private Sub SettaControlliPrestazioniAffidate()


		' The empty case is skipped on purpose, because Split on "" would still return one empty
		' token to look up.
		If m_StringaDellePrestazioni <> "" Then

			Dim tmp As String
			Dim ProcessoCorrente As Scelta.Scelta
			tmp = ""
			For Each tmp In Split(m_StringaDellePrestazioni, "+")
				' Each token must name a Scelta that is still reachable from the form after the
				' page removal, since the result is converted and checked with no Nothing test.
				ProcessoCorrente = FindControl(tmp, Me)
				ProcessoCorrente.Checked = True
			Next
		End If

		' The handlers above reset NumericUpDown1 and NumericUpDown2 to 1 and bnNumeroAbitanti to
		' 0 when their box is clear. Assigning the stored values after the ticks keeps those
		' values; each one must also lie within its NumericUpDown's Minimum to Maximum range.
		NumericUpDown1.Value = m_AddettiDO
		NumericUpDown2.Value = m_AddettiIC
		NumericUpDown3.Value = m_AddettiGEO
		bnNumeroAbitanti.Valore = m_Abitanti

	End Sub
	Private Sub RicavaValoriProprietàDaiControlli()

		Dim NPrestazioni As Integer
		Dim i As Integer
		Dim PrestazioniNonPresenti(0) As Scelta.Scelta
		PrestazioniNonPresenti(0) = QaI_01

		' Fills indexes 1 to NPrestazioni with the boxes of the current phase in a fixed order.
		' That order, not the order of clicks, sets the order of names in the rebuilt string. An
		' unhandled phase leaves NPrestazioni at 0, so the loop adds nothing.
		Select Case m_FasePrestazionale
			Case 1
				ReDim PrestazioniNonPresenti(7)
				PrestazioniNonPresenti(1) = Qa_0_01
				PrestazioniNonPresenti(2) = Qa_0_02
				PrestazioniNonPresenti(3) = Qa_0_03
				PrestazioniNonPresenti(4) = Qa_0_04
				PrestazioniNonPresenti(5) = Qa_0_05
				PrestazioniNonPresenti(6) = Qa_0_06
				PrestazioniNonPresenti(7) = Qa_0_07
				NPrestazioni = 7
			Case 2
				ReDim PrestazioniNonPresenti(10)
				PrestazioniNonPresenti(1) = QaI_01
				PrestazioniNonPresenti(2) = QaI_02
				PrestazioniNonPresenti(3) = QaI_03
				PrestazioniNonPresenti(4) = QaII_01
				PrestazioniNonPresenti(5) = QaII_02
				PrestazioniNonPresenti(6) = QaII_03
				PrestazioniNonPresenti(7) = QaIII_01
				PrestazioniNonPresenti(8) = QaIII_02
				PrestazioniNonPresenti(9) = QaIII_03
				PrestazioniNonPresenti(10) = QaIV_01
				NPrestazioni = 10
			Case 3

				ReDim PrestazioniNonPresenti(20)
				PrestazioniNonPresenti(1) = QbI_01
				PrestazioniNonPresenti(2) = QbI_02
				PrestazioniNonPresenti(3) = QbI_03
				PrestazioniNonPresenti(4) = QbI_04
				PrestazioniNonPresenti(5) = QbI_05
				PrestazioniNonPresenti(6) = QbI_06
				PrestazioniNonPresenti(7) = QbI_07
				PrestazioniNonPresenti(8) = QbI_08
				PrestazioniNonPresenti(9) = QbI_09
				PrestazioniNonPresenti(10) = QbI_10
				PrestazioniNonPresenti(11) = QbI_11
				PrestazioniNonPresenti(12) = QbI_12
				PrestazioniNonPresenti(13) = QbI_13
				PrestazioniNonPresenti(14) = QbI_14
				PrestazioniNonPresenti(15) = QbI_15
				PrestazioniNonPresenti(16) = QbI_16
				PrestazioniNonPresenti(17) = QbI_17
				PrestazioniNonPresenti(18) = QbI_18
				PrestazioniNonPresenti(19) = QbI_19
				PrestazioniNonPresenti(20) = QbI_20
				NPrestazioni = 20

			Case 4
				ReDim PrestazioniNonPresenti(27)
				PrestazioniNonPresenti(1) = QbII_01
				PrestazioniNonPresenti(2) = QbII_02
				PrestazioniNonPresenti(3) = QbII_03
				PrestazioniNonPresenti(4) = QbII_04
				PrestazioniNonPresenti(5) = QbII_05
				PrestazioniNonPresenti(6) = QbII_06
				PrestazioniNonPresenti(7) = QbII_07
				PrestazioniNonPresenti(8) = QbII_08
				PrestazioniNonPresenti(9) = QbII_09
				PrestazioniNonPresenti(10) = QbII_10
				PrestazioniNonPresenti(11) = QbII_11
				PrestazioniNonPresenti(12) = QbII_12
				PrestazioniNonPresenti(13) = QbII_13
				PrestazioniNonPresenti(14) = QbII_14
				PrestazioniNonPresenti(15) = QbII_15
				PrestazioniNonPresenti(16) = QbII_16
				PrestazioniNonPresenti(17) = QbII_17
				PrestazioniNonPresenti(18) = QbII_18
				PrestazioniNonPresenti(19) = QbII_19
				PrestazioniNonPresenti(20) = QbII_20
				PrestazioniNonPresenti(21) = QbII_21
				PrestazioniNonPresenti(22) = QbII_22
				PrestazioniNonPresenti(23) = QbII_23
				PrestazioniNonPresenti(24) = QbII_24
				PrestazioniNonPresenti(25) = QbII_25
				PrestazioniNonPresenti(26) = QbII_26
				PrestazioniNonPresenti(27) = QbII_27

				NPrestazioni = 27
			Case 5
				ReDim PrestazioniNonPresenti(11)

				PrestazioniNonPresenti(1) = QbIII_01
				PrestazioniNonPresenti(2) = QbIII_02
				PrestazioniNonPresenti(3) = QbIII_03
				PrestazioniNonPresenti(4) = QbIII_04
				PrestazioniNonPresenti(5) = QbIII_05
				PrestazioniNonPresenti(6) = QbIII_06
				PrestazioniNonPresenti(7) = QbIII_07
				PrestazioniNonPresenti(8) = QbIII_08
				PrestazioniNonPresenti(9) = QbIII_09
				PrestazioniNonPresenti(10) = QbIII_10
				PrestazioniNonPresenti(11) = QbIII_11
				NPrestazioni = 11
			Case 6
				ReDim PrestazioniNonPresenti(14)
				PrestazioniNonPresenti(1) = QcI_01
				PrestazioniNonPresenti(2) = QcI_02
				PrestazioniNonPresenti(3) = QcI_03
				PrestazioniNonPresenti(4) = QcI_04
				PrestazioniNonPresenti(5) = QcI_05
				PrestazioniNonPresenti(6) = QcI_05_01
				PrestazioniNonPresenti(7) = QcI_06
				PrestazioniNonPresenti(8) = QcI_07
				PrestazioniNonPresenti(9) = QcI_08
				PrestazioniNonPresenti(10) = QcI_09
				PrestazioniNonPresenti(11) = QcI_10
				PrestazioniNonPresenti(12) = QcI_11
				PrestazioniNonPresenti(13) = QcI_12
				PrestazioniNonPresenti(14) = QcI_13
				NPrestazioni = 14
			Case 7
				ReDim PrestazioniNonPresenti(5)
				PrestazioniNonPresenti(1) = QdI_01
				PrestazioniNonPresenti(2) = QdI_02
				PrestazioniNonPresenti(3) = QdI_03
				PrestazioniNonPresenti(4) = QdI_04
				PrestazioniNonPresenti(5) = QdI_05
				NPrestazioni = 5

			Case 8
				ReDim PrestazioniNonPresenti(2)
				PrestazioniNonPresenti(1) = QeI_01
				PrestazioniNonPresenti(2) = QeI_02
				NPrestazioni = 2

		End Select

		m_StringaDellePrestazioni = ""

		' Keeps only boxes that are both visible and checked. For example, in phase 7 with QdI_01
		' and QdI_04 checked and category "S" hiding QdI_04, the result is "QdI_01".
		For i = 1 To NPrestazioni
			If PrestazioniNonPresenti(i).Visible Then
				If PrestazioniNonPresenti(i).CheckState = CheckState.Checked Then
					If m_StringaDellePrestazioni = "" Then
						m_StringaDellePrestazioni = PrestazioniNonPresenti(i).Name
					Else
						m_StringaDellePrestazioni = m_StringaDellePrestazioni & "+" & PrestazioniNonPresenti(i).Name
					End If
				End If
			End If
		Next

		' The counts are read whatever the phase and depend only on their own boxes.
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


		' QcI_05_01 also has to be visible, because category T hides it.
		If QcI_05_01.Visible AndAlso QcI_05_01.CheckState = CheckState.Checked Then
			m_AddettiGEO = NumericUpDown3.Value
		Else
			m_AddettiGEO = 0
		End If
		' Enabled decides here, not the box states; the Qa_0_01 handler keeps it in step with
		' Qa_0_01 and Qa_0_02.
		If bnNumeroAbitanti.Enabled Then
			m_Abitanti = bnNumeroAbitanti.Valore
		Else
			m_Abitanti = 0
		End If


	End Sub
End Class
