' Turns the state of the form's check boxes and counters into the m_ fields that record which
' services were rendered. The routine branches on gsParcella. The ESL branch builds "+"-joined
' letter codes for base and supplementary services and reads the staff count. The PDL, INF and GEO
' branches build fixed-length strings of "1"/"0" flags, one character per item, and reset the
' other two fields. After the branch, the accounting choice is read only when m_FaseProgettuale is
' False, and GEO then forces accounting off. The fields are overwritten in place, so readers of
' them must run after this routine.
Partial Public Class PIA_5_C_Prestazioni
    Inherits System.Windows.Forms.Form

#Region "RUTINE PER LA GESTIONE DELLE PROPRIETA' DEI CONTROLLI (ProprietàDaiControlli e DaProprietàAiControlli)"

    ' ------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub RicavaValoriProprietàDaiControlli()
        ' --------------------------------------------------------------------------------------------------------------------------------------------------
        ' RICAVA I VALORI CHE DEVONO ESSERE ASSEGNATI ALLE RISPETTIVE PROPRIETA' DALL' OSSERVAZIONE DEI CONTROLLI
        ' --------------------------------------------------------------------------------------------------------------------------------------------------
        '
        ' FASE 1.
        ' recupero tutte le informazioni dall'oggetto 
        ' controllo SELECT le informazioni sono recuperate mediante texto oppure altra proprieta a seconda dell'oggetto controllo CASE
        Select Case gsParcella

            ' Each branch rewrites the services fields from scratch. If gsParcella matches none of
            ' the four labels, no branch runs, and m_PrestazioniBase, m_PrestazioniIntegrative and
            ' m_Addetti keep whatever an earlier call left in them. In ESL the codes are appended
            ' in the fixed order of these tests, so the result always lists checked items in that
            ' order.
            Case "ESL"

                ' Prestazioni rese Scheda E: Strutture. DEsignazione PRESTAZIONI DI BASE:
                m_PrestazioniBase = ""
                ' Only "a" is appended without a separator, and every later code brings its own
                ' leading "+". So when "a" is unchecked the string starts with "+" and needs the
                ' trim below; for example, b and d checked gives "+b+d".
                If Prestazione_ESL_a.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "a"
                If Prestazione_ESL_b.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+b"
                If Prestazione_ESL_c.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+c"
                If Prestazione_ESL_d.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+d"
                If Prestazione_ESL_e.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+e"
                If Prestazione_ESL_f.Checkstate = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+f"
                If Prestazione_ESL_g.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+g"
                ' Unlike its neighbours, item h is read from the Settaggio property of its control
                ' rather than from CheckState.
                If Prestazione_ESL_h.Settaggio = True Then m_PrestazioniBase = m_PrestazioniBase & "+h"

                If Prestazione_ESL_i.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+i"
                If Prestazione_ESL_l.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+l"
                ' l1 is a two-character code, so the string is not one character per service; only
                ' the "+" separators delimit the codes.
                If Prestazione_ESL_l1.CheckState = CheckState.Checked Then m_PrestazioniBase = m_PrestazioniBase & "+l1"

                ' Se iniziano con il punto (+), allora viene cancellato.
                If m_PrestazioniBase <> "" AndAlso m_PrestazioniBase.Substring(0, 1) = "+" Then
                    ' Only the first character is removed, turning "+b+d" into "b+d". The
                    ' empty-string test comes first because Substring(0, 1) would throw on "",
                    ' which happens when nothing is checked, and the field then stays empty.
                    m_PrestazioniBase = m_PrestazioniBase.Remove(0, 1)
                End If

                ' Prestazioni rese Scheda E: Strutture. PRESTAZIONI INTEGRATIVE:
                m_PrestazioniIntegrative = ""
                ' Same scheme as the base list: "m" has no separator and all later codes carry a
                ' leading "+". Several codes are two characters long (o1 to o5, r1 to r4, l2 to
                ' l4).
                If Prestazione_ESL_m.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "m"
                If Prestazione_ESL_n.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+n"
                If Prestazione_ESL_o1.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+o1"
                If Prestazione_ESL_o2.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+o2"
                If Prestazione_ESL_o3.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+o3"
                If Prestazione_ESL_o4.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+o4"
                If Prestazione_ESL_o5.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+o5"
                If Prestazione_ESL_p.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+p"
                If Prestazione_ESL_q.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+q"
                If Prestazione_ESL_r1.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+r1"
                If Prestazione_ESL_r2.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+r2"
                If Prestazione_ESL_r3.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+r3"
                If Prestazione_ESL_r4.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+r4"
                If Prestazione_ESL_s.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+s"
                If Prestazione_ESL_l2.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+l2"
                If Prestazione_ESL_l3.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+l3"
                If Prestazione_ESL_l4.CheckState = CheckState.Checked Then m_PrestazioniIntegrative = m_PrestazioniIntegrative & "+l4"

                ' Se iniziano con il punto (+), allora viene cancellato.
                If m_PrestazioniIntegrative <> "" AndAlso m_PrestazioniIntegrative.Substring(0, 1) = "+" Then
                    ' Example: only o2 and s checked builds "+o2+s", which becomes "o2+s"; with
                    ' nothing checked the field stays an empty string.
                    m_PrestazioniIntegrative = m_PrestazioniIntegrative.Remove(0, 1)
                End If

                ' The staff count is read only in the ESL branch; the other three branches set it
                ' to zero.
                m_Addetti = NumeroAddetti.Valore

            ' PDL, INF and GEO use a positional format instead, appending exactly one character
            ' per item: "1" if checked, "0" if not. The string length is therefore fixed and each
            ' position identifies one item.
            Case "PDL"

                ' Prestazioni rese Scheda I: Prevenzione Incendi..
                m_PrestazioniBase = ""

                ' 1. RELAZIONE TECNICA
                If Prestazione_PDL_a.CheckState = CheckState.Checked Then
                    ' Position 1 of the 10-character PDL string; for example, only a and c checked
                    ' gives "1010000000".
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 2. ATTIVITA' “A RISCHIO DI INCENDIO” 
                If Prestazione_PDL_b.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 3. ATTIVITA'  SOGGETTE AL CERT. PREV. INCENDIO - TITOLO I
                If Prestazione_PDL_c.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 4. ATTIVITA'  SOGGETTE AL CERT.PREV. INCENDIO - TITOLO II
                If Prestazione_PDL_d.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 5 STRUTTURE SANITARIE
                If Prestazione_PDL_e.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 6. STOCC. PROD. CONFEZ. INST.PROD. UTIL.GAS
                If Prestazione_PDL_f.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 7. STOCC. LIQ.CRIO. PETROL.
                If Prestazione_PDL_g.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 8. RIFIUTI - DISCARICHE
                If Prestazione_PDL_h.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 9. ASSISTENZA IMPRESA
                If Prestazione_PDL_i.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 10. Prestazioni integrative
                If Prestazione_PDL_l.CheckState = CheckState.Checked Then
                    ' Tenth and last position: here the supplementary-services item is a flag
                    ' inside m_PrestazioniBase, not a separate "+" list.
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' PDL has no separate supplementary list or staff count, so both are reset rather
                ' than left over from an earlier ESL read.
                m_PrestazioniIntegrative = ""
                m_Addetti = 0

            ' INF follows the same rule with twelve items, giving a 12-character flag string read
            ' in order from Prestazione_INF_1 to Prestazione_INF_12.
            Case "INF"

                ' Prestazioni rese Scheda L: Prevenzione Incendi..
                m_PrestazioniBase = ""

                ' 1. RELAZIONE TECNICA
                If Prestazione_INF_1.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 2. ATTIVITA' “A RISCHIO DI INCENDIO” 
                If Prestazione_INF_2.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 3. ATTIVITA'  SOGGETTE AL CERT. PREV. INCENDIO - TITOLO I
                If Prestazione_INF_3.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 4. ATTIVITA'  SOGGETTE AL CERT.PREV. INCENDIO - TITOLO II
                If Prestazione_INF_4.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 5. STRUTTURE SANITARIE
                If Prestazione_INF_5.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 6. STOCC. PROD. CONFEZ. INST.PROD. UTIL.GAS
                If Prestazione_INF_6.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 7. STOCC. LIQ.CRIO. PETROL.
                If Prestazione_INF_7.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 8. RIFIUTI - DISCARICHE
                If Prestazione_INF_8.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 9. ASSISTENZA IMPRESA
                If Prestazione_INF_9.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 10 FASE stato di esercizio
                If Prestazione_INF_10.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 11 FASE stato di esercizio
                If Prestazione_INF_11.CheckState = CheckState.Checked Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If


                ' 12. Prestazioni integrative
                If Prestazione_INF_12.CheckState = CheckState.Checked Then
                    ' Position 12 holds the supplementary-services flag, as position 10 does for
                    ' PDL.
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' Reset for the same reason as in the PDL branch, so no ESL values survive a
                ' switch of gsParcella.
                m_PrestazioniIntegrative = ""
                m_Addetti = 0

            ' GEO gives a 6-character string, and its items are read from Settaggio instead of
            ' CheckState; for example, only a and f set gives "100001".
            Case "GEO"

                ' Prestazioni rese Scheda D: Prevenzione Incendi..
                m_PrestazioniBase = ""

                ' 1. rilievo geologico e geotecnico
                If Prestazione_GEO_a.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 2. indagini geognosrtiche
                If Prestazione_GEO_b.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 3. Studio geologico generale
                If Prestazione_GEO_c.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 4. geologia applicata e studi geologici
                If Prestazione_GEO_d.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 5. Piani geologici del territorio
                If Prestazione_GEO_e.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' 6. Prestazione Integrative
                If Prestazione_GEO_f.Settaggio Then
                    m_PrestazioniBase = m_PrestazioniBase & "1"
                Else
                    m_PrestazioniBase = m_PrestazioniBase & "0"
                End If

                ' Reset like the PDL and INF branches.
                m_PrestazioniIntegrative = ""
                m_Addetti = 0

        End Select

        ' Prestazioni rese Caso D.L. consiste prima o dopo FASE PROGETTUALE 
        If m_FaseProgettuale = False Then
            ' The accounting choice is read only when m_FaseProgettuale is False; otherwise
            ' m_Contabilità and m_TipoLavoriContabili keep exactly the values they had before the
            ' call.
            If PrestazioneContabilità.CheckState = CheckState.Checked Then
                m_Contabilità = True
            Else
                m_Contabilità = False
            End If

            ' The four tests are not exclusive: if several Lavori_Tipo controls are checked, the
            ' later test overwrites the earlier, so the highest number wins. If none is checked,
            ' m_TipoLavoriContabili keeps its previous value.
            If m_Contabilità = True Then
                If Lavori_Tipo1.Checked = True Then m_TipoLavoriContabili = "1"
                If Lavori_Tipo2.Checked = True Then m_TipoLavoriContabili = "2"
                If Lavori_Tipo3.Checked = True Then m_TipoLavoriContabili = "3"
                If Lavori_Tipo4.Checked = True Then m_TipoLavoriContabili = "4"
            Else
                ' Without accounting, the work type still gets a defined value, "1".
                m_TipoLavoriContabili = "1"
            End If
        End If

        ' Nel caso di GEOLOGI
        If gsParcella = "GEO" Then
            ' This runs after the accounting block, so for GEO both fields are forced whatever
            ' m_FaseProgettuale or the accounting box say.
            m_Contabilità = False ' tanto non appare!!!
            m_TipoLavoriContabili = "1"
        End If

    End Sub

#End Region


End Class
