' Fills the form's service controls from values already stored in its fields, so SettaControlli
' must run after those fields are set and after the controls exist. The shared value gsParcella
' picks one of four layouts. ESL reads two "+"-separated code lists plus a staff count. PDL, INF
' and GEO read m_PrestazioniBase as a string of positional "1" flags, and INF also relabels its
' boxes by m_Classe. After the layout branch, the accounting options are set from m_Contabilità
' and m_TipoLavoriContabili unless m_FaseProgettuale is true.
Partial Public NotInheritable Class PIA_5_C_Prestazioni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two stages: first the branch for the current gsParcella, then the accounting block,
    ''' which runs whatever the gsParcella value, including values that no Case matches.
    ''' </summary>
    Public Sub SettaControlli()

        Dim PrestazioniBase() As String
        Dim PrestazioniIntegrative() As String
        Dim i As Integer
        Dim ITEM As String

        ' A gsParcella value that matches none of the four cases leaves every service box
        ' untouched and goes straight to the accounting block.
        Select Case gsParcella
            Case "ESL"

                'settaggio prestazioni principali
                If m_PrestazioniBase <> "" Then
                    ' Split on "+" turns "a+c+l1" into {"a", "c", "l1"}, so the loop below ticks
                    ' boxes a, c and l1. Codes are matched as whole tokens, so "l" and "l1" are
                    ' distinct and neither ticks the other.
                    PrestazioniBase = Split(m_PrestazioniBase, "+")
                    ' Split returns a zero-based array, so the loop runs from index 0 to the last
                    ' token.
                    For i = LBound(PrestazioniBase) To UBound(PrestazioniBase)
                        ITEM = PrestazioniBase(i)
                        ' Tokens with no Case, such as "x" or the empty token from "a++b", are
                        ' skipped silently. Boxes are only ever ticked here, never cleared, so a
                        ' box whose code is absent keeps the state it already had.
                        Select Case ITEM
                            Case "a" : Prestazione_ESL_a.CheckState = CheckState.Checked
                            Case "b" : Prestazione_ESL_b.CheckState = CheckState.Checked
                            Case "c" : Prestazione_ESL_c.CheckState = CheckState.Checked
                            Case "d" : Prestazione_ESL_d.CheckState = CheckState.Checked
                            Case "e" : Prestazione_ESL_e.CheckState = CheckState.Checked
                            Case "f" : Prestazione_ESL_f.Checkstate = CheckState.Checked
                            Case "g" : Prestazione_ESL_g.CheckState = CheckState.Checked
                            ' Code "h" drives a control that exposes Settaggio instead of
                            ' CheckState, like the GEO boxes further down.
                            Case "h" : Prestazione_ESL_h.Settaggio = True
                            Case "i" : Prestazione_ESL_i.CheckState = CheckState.Checked
                            Case "l" : Prestazione_ESL_l.CheckState = CheckState.Checked
                            Case "l1" : Prestazione_ESL_l1.CheckState = CheckState.Checked
                        End Select
                    Next
                End If

                'settaggio prestazioni integrative 
                If m_PrestazioniIntegrative <> "" Then
                    ' Same token scheme as the base list, but from a separate field with its own
                    ' codes: "l2" to "l4" belong here, not with "l" and "l1" in the base list.
                    PrestazioniIntegrative = Split(m_PrestazioniIntegrative, "+")
                    For i = LBound(PrestazioniIntegrative) To UBound(PrestazioniIntegrative)
                        ITEM = PrestazioniIntegrative(i)
                        Select Case ITEM
                            Case "m" : Prestazione_ESL_m.CheckState = CheckState.Checked
                            Case "n" : Prestazione_ESL_n.CheckState = CheckState.Checked
                            Case "o1" : Prestazione_ESL_o1.CheckState = CheckState.Checked
                            Case "o2" : Prestazione_ESL_o2.CheckState = CheckState.Checked
                            Case "o3" : Prestazione_ESL_o3.CheckState = CheckState.Checked
                            Case "o4" : Prestazione_ESL_o4.CheckState = CheckState.Checked
                            Case "o5" : Prestazione_ESL_o5.CheckState = CheckState.Checked
                            Case "p" : Prestazione_ESL_p.CheckState = CheckState.Checked
                            Case "q" : Prestazione_ESL_q.CheckState = CheckState.Checked
                            Case "r1" : Prestazione_ESL_r1.CheckState = CheckState.Checked
                            Case "r2" : Prestazione_ESL_r2.CheckState = CheckState.Checked
                            Case "r3" : Prestazione_ESL_r3.CheckState = CheckState.Checked
                            Case "r4" : Prestazione_ESL_r4.CheckState = CheckState.Checked
                            Case "s" : Prestazione_ESL_s.CheckState = CheckState.Checked
                            Case "l2" : Prestazione_ESL_l2.CheckState = CheckState.Checked
                            Case "l3" : Prestazione_ESL_l3.CheckState = CheckState.Checked
                            Case "l4" : Prestazione_ESL_l4.CheckState = CheckState.Checked

                        End Select
                    Next
                End If


                ' The staff count is loaded whatever state l4 has, so a stored number is kept even
                ' while its field is disabled.
                NumeroAddetti.Valore = m_Addetti

                ' This must follow the integrative loop, because code "l4" there is what ticks
                ' this box. The label and the staff count are enabled only when the box ends up
                ' checked, whether it was ticked just now or was already ticked before the call.
                If Prestazione_ESL_l4.CheckState = CheckState.Checked Then
                    lblIntegrative.Enabled = True
                    NumeroAddetti.Enabled = True
                Else
                    lblIntegrative.Enabled = False
                    NumeroAddetti.Enabled = False
                End If

            ' PDL expects ten positional flags in m_PrestazioniBase: characters 0 to 9 set boxes a
            ' to l in order, "1" ticks and any other character clears. For example, "1010000000"
            ' ticks a and c and clears the other eight. Unlike ESL, every box is written, so
            ' earlier state is overwritten. A non-empty string shorter than ten characters raises
            ' IndexOutOfRangeException at the first missing position.
            Case "PDL"

                ' A box with no services hands an empty string: no service is ticked.
                If m_PrestazioniBase = "" Then m_PrestazioniBase = "0000000000"

                'setta le prestazioni
                If m_PrestazioniBase(0) = "1" Then
                    Prestazione_PDL_a.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_a.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(1) = "1" Then
                    Prestazione_PDL_b.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_b.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(2) = "1" Then
                    Prestazione_PDL_c.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_c.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(3) = "1" Then
                    Prestazione_PDL_d.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_d.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(4) = "1" Then
                    Prestazione_PDL_e.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_e.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(5) = "1" Then
                    Prestazione_PDL_f.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_f.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(6) = "1" Then
                    Prestazione_PDL_g.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_g.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(7) = "1" Then
                    Prestazione_PDL_h.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_h.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(8) = "1" Then
                    Prestazione_PDL_i.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_i.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(9) = "1" Then
                    Prestazione_PDL_l.CheckState = CheckState.Checked
                Else
                    Prestazione_PDL_l.CheckState = CheckState.Unchecked
                End If

            Case "INF"

                ' Only classes "1" and "2" change the texts. Any other m_Classe leaves the labels
                ' as they were and still applies the flags below.
                Select Case m_Classe

                    Case "1"

                        'inserisce testo delle voci 
                        Prestazione_INF_1.Text = "a - Progetto di Massima - Studio di Fattibilità"
                        Prestazione_INF_2.Text = "b - Preventivo di massima"
                        Prestazione_INF_3.Text = "c - Progetto esecutivo"
                        Prestazione_INF_4.Text = "d - Preventivo particolareggiato"
                        Prestazione_INF_5.Text = "e - Particolari costruttivi e decorativi"
                        Prestazione_INF_6.Text = "f - Capitolati e contratti"
                        Prestazione_INF_7.Text = ""
                        Prestazione_INF_8.Text = "g - Direzione Lavori"
                        Prestazione_INF_9.Text = "h - Verifica Funzionale"
                        Prestazione_INF_10.Text = "i - Assistenza al collaudo"
                        Prestazione_INF_11.Text = "l - Liquidazione"
                        Prestazione_INF_12.Text = ""
                        ' Class 1 has ten services spread over twelve boxes, so boxes 7 and 12 get
                        ' empty text and are hidden, while the later labels stay in boxes 8 to 11.
                        Prestazione_INF_7.Visible = False
                        Prestazione_INF_12.Visible = False


                    ' Class 2 fills all twelve boxes, lettered a to n without j and k.
                    Case "2"

                        'inserisce testo delle voci 
                        Prestazione_INF_1.Text = "a - Progetto di Massima - Studio di Fattibilità"
                        Prestazione_INF_2.Text = "b - Analisi Organizzativa"
                        Prestazione_INF_3.Text = "c - Preventivo di massima"
                        Prestazione_INF_4.Text = "d - Capitolati e contratti"
                        Prestazione_INF_5.Text = "e - Analisi funzionale"
                        Prestazione_INF_6.Text = "f - Analisi tecnica"
                        Prestazione_INF_7.Text = "g - Sviluppo"
                        Prestazione_INF_8.Text = "h - Direzione Lavori"
                        Prestazione_INF_9.Text = "i - Installazione"
                        Prestazione_INF_10.Text = "l - Formazione"
                        Prestazione_INF_11.Text = "m - Assistenza al collaudo"
                        Prestazione_INF_12.Text = "n - Liquidazione"

                End Select

                ' Flags follow box numbers, not the letters on the labels. Position 6 sets box 7
                ' and position 11 sets box 12 even when class 1 hides them. The string therefore
                ' needs at least 12 characters for every class; a box with no services hands an
                ' empty string, read as no service ticked.
                If m_PrestazioniBase = "" Then m_PrestazioniBase = "000000000000"
                ' For example, under class 1 the string "110000010000" ticks boxes 1, 2 and 8,
                ' labelled a, b and g, and clears the rest.
                If m_PrestazioniBase(0) = "1" Then
                    Prestazione_INF_1.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_1.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(1) = "1" Then
                    Prestazione_INF_2.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_2.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(2) = "1" Then
                    Prestazione_INF_3.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_3.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(3) = "1" Then
                    Prestazione_INF_4.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_4.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(4) = "1" Then
                    Prestazione_INF_5.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_5.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(5) = "1" Then
                    Prestazione_INF_6.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_6.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(6) = "1" Then
                    Prestazione_INF_7.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_7.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(7) = "1" Then
                    Prestazione_INF_8.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_8.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(8) = "1" Then
                    Prestazione_INF_9.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_9.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(9) = "1" Then
                    Prestazione_INF_10.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_10.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(10) = "1" Then
                    Prestazione_INF_11.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_11.CheckState = CheckState.Unchecked
                End If

                If m_PrestazioniBase(11) = "1" Then
                    Prestazione_INF_12.CheckState = CheckState.Checked
                Else
                    Prestazione_INF_12.CheckState = CheckState.Unchecked
                End If

            ' GEO reads six positional flags into the controls' Settaggio property, so "100001"
            ' sets a and f and clears b to e. No empty-string default is applied in this branch,
            ' so m_PrestazioniBase must hold at least six characters when gsParcella is "GEO".
            Case "GEO"

                If m_PrestazioniBase(0) = "1" Then
                    Prestazione_GEO_a.Settaggio = True
                Else
                    Prestazione_GEO_a.Settaggio = False
                End If

                If m_PrestazioniBase(1) = "1" Then
                    Prestazione_GEO_b.Settaggio = True
                Else
                    Prestazione_GEO_b.Settaggio = False
                End If

                If m_PrestazioniBase(2) = "1" Then
                    Prestazione_GEO_c.Settaggio = True
                Else
                    Prestazione_GEO_c.Settaggio = False
                End If

                If m_PrestazioniBase(3) = "1" Then
                    Prestazione_GEO_d.Settaggio = True
                Else
                    Prestazione_GEO_d.Settaggio = False
                End If

                If m_PrestazioniBase(4) = "1" Then
                    Prestazione_GEO_e.Settaggio = True
                Else
                    Prestazione_GEO_e.Settaggio = False
                End If

                If m_PrestazioniBase(5) = "1" Then
                    Prestazione_GEO_f.Settaggio = True
                Else
                    Prestazione_GEO_f.Settaggio = False
                End If
        End Select

        ' The accounting controls are written only when m_FaseProgettuale is False. When it is
        ' True, they keep their current state.
        If Not m_FaseProgettuale Then  'setta i dati della contabilità

            ' This box follows m_Contabilità both ways, ticking or clearing it, whereas the
            ' work-type block below only ever sets one option to True.
            PrestazioneContabilità.Checked = m_Contabilità

            ' The code is compared as text: "1" to "4" pick the matching work type, and any other
            ' value, such as an empty string or "5", falls back to type 1.
            Select Case m_TipoLavoriContabili
                Case "1" : Lavori_Tipo1.Checked = True
                Case "2" : Lavori_Tipo2.Checked = True
                Case "3" : Lavori_Tipo3.Checked = True
                Case "4" : Lavori_Tipo4.Checked = True
                Case Else : Lavori_Tipo1.Checked = True
            End Select

        End If

    End Sub


End Class
