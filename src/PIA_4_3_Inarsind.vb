''' <summary>
''' Computes a fee from an amount: the structure type picks a coefficient, the rate is that
''' coefficient over the 1.5th power of the amount's base-10 logarithm (truncated to four decimals),
''' and the fee is amount times rate, truncated and scaled by each ticked factor. Loading preselects
''' the first type; the other handlers hide the form or open help.
''' </summary>
Public NotInheritable Class PIA_4_3_Inarsind

    Private Sub Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call CentraTitoloForm(Me, False)
        ' Preselecting index 0 means a coefficient is set on the first calculation.
        TipoDiStruttura.SelectedIndex = 0
    End Sub


    Private Sub cmdCalcola_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CALCOLA.Click
        Dim Importo As Double = cdImporto.Valore
        ' Zero is answered directly, since Log10(0) is negative infinity.
        If Importo = 0 Then
            Percentuale.Valore = 0
            Onorario.Valore = 0
            Exit Sub
        End If
        Dim PercTroncata As Double, Coeff#
        ' Only indexes 0 to 2 assign Coeff, so any other index leaves it at 0 and gives a zero
        ' rate and fee.
        Select Case TipoDiStruttura.SelectedIndex
            Case 0
                Coeff = 1.25
            Case 1
                Coeff = 1.45
            Case 2
                Coeff = 0.9
        End Select

        ' Nonzero amounts of 1 or less make the logarithm zero or negative, so the rate is not a
        ' finite number.
        Dim Risultato As Double
        ' Example for buildings: 1,000,000 gives 1.25 / 6^1.5 ≈ 0.08505, truncated to 0.0850,
        ' shown as 8.50%, fee 85,000.
        Dim PercBase As Double = Coeff / (Math.Log10(Importo) ^ 1.5)
        PercTroncata = Tronca(PercBase, 4, "")
        Percentuale.Valore = PercTroncata * 100
        ' The fee uses the truncated rate, so it matches the shown percentage.
        PercBase = Importo * PercTroncata
        Risultato = Tronca(PercBase, 2, "")
        ' Ticked factors compound; seismic plus reconstruction gives 1.3 × 1.2 = 1.56.
        If SettaAliquota1.Checkstate = CheckState.Checked Then Risultato = Risultato * 1.3
        If SettaAliquota2.Checkstate = CheckState.Checked Then Risultato = Risultato * 1.2
        If SettaAliquota3.Checkstate = CheckState.Checked Then Risultato = Risultato * 1.3
        If SettaAliquota4.Checkstate = CheckState.Checked Then Risultato = Risultato * 1.3
        If SettaAliquota5.Checkstate = CheckState.Checked Then Risultato = Risultato * 0.5
        Onorario.Valore = Tronca(Risultato, 2, "")

    End Sub
    Private Sub cmdEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ESCI.Click
        ' Hiding keeps the form instance and its entered values for the next display.
        Visible = False
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1706, False)
    End Sub
End Class
