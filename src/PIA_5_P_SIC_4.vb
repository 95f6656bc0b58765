''' <summary>
''' A dialog that holds ten surcharge checkboxes, lettered a to l, for a single phase. A caller
''' reads or writes all ten states at once as a ten-digit string through
''' StringaMaggiorazioniDellaFase. It reads the total as a percentage string through
''' PercentualeMaggiorazioniDellaFase, where each selected box adds five. OK only hides the form, so
''' the instance and its checkbox states stay readable after the dialog closes.
''' </summary>
Public NotInheritable Class PIA_5_P_SIC_4
    Private mMaggiorazioni As String
    Private mPercentuale As Double

    Public Property StringaMaggiorazioniDellaFase() As String
        Get
            ' Each CheckState becomes one digit: 0 for unchecked, 1 for checked and 2 for
            ' indeterminate. Trim strips the leading space that Str puts before non-negative
            ' numbers, so checking only a and c gives "1010000000".
            mMaggiorazioni = Trim(Str(Maggiorazione_a.Checkstate)) & Trim(Str(Maggiorazione_b.Checkstate)) & Trim(Str(Maggiorazione_c.Checkstate)) & Trim(Str(Maggiorazione_d.Checkstate)) & Trim(Str(Maggiorazione_e.Checkstate)) & Trim(Str(Maggiorazione_f.Checkstate)) & Trim(Str(Maggiorazione_g.Checkstate)) & Trim(Str(Maggiorazione_h.Checkstate)) & Trim(Str(Maggiorazione_i.Checkstate)) & Trim(Str(Maggiorazione_l.Checkstate))
            Return mMaggiorazioni
        End Get
        Set(ByVal value As String)
            ' Mid past the end of a short string returns an empty string, and Val of that is 0, so
            ' missing trailing digits leave those boxes unchecked. A non-numeric character also
            ' gives 0.
            Maggiorazione_a.Checkstate = Val(Mid(value, 1, 1))
            Maggiorazione_b.Checkstate = Val(Mid(value, 2, 1))
            Maggiorazione_c.Checkstate = Val(Mid(value, 3, 1))
            Maggiorazione_d.Checkstate = Val(Mid(value, 4, 1))
            Maggiorazione_e.Checkstate = Val(Mid(value, 5, 1))
            Maggiorazione_f.Checkstate = Val(Mid(value, 6, 1))
            Maggiorazione_g.Checkstate = Val(Mid(value, 7, 1))
            Maggiorazione_h.Checkstate = Val(Mid(value, 8, 1))
            Maggiorazione_i.Checkstate = Val(Mid(value, 9, 1))
            Maggiorazione_l.Checkstate = Val(Mid(value, 10, 1))
        End Set
    End Property

    Public ReadOnly Property PercentualeMaggiorazioniDellaFase() As String
        Get
            ' Reset on every read so repeated reads don't add up. Any nonzero state counts as
            ' selected, including indeterminate.
            mPercentuale = 0.0#
            If Maggiorazione_a.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_b.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_c.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_d.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_e.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_f.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_g.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_h.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_i.Checkstate Then
                mPercentuale += 5.0#
            End If
            If Maggiorazione_l.Checkstate Then
                mPercentuale += 5.0#
            End If
            ' Three selected boxes give 15, returned as "15%". None gives "0%", and the most is
            ' "50%".
            Return Trim(Str(mPercentuale)) & "%"
        End Get
    End Property

    Private Sub PIA_5_P_SIC_4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CentraTitoloForm(Me, False)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Visible = False
    End Sub

End Class
