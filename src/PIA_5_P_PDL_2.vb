''' <summary>
''' Form that passes itself to CentraTitoloForm on load, shows gctUrgenza in
''' PercentualeMaggiorazione, and closes when cmdOK is clicked.
''' </summary>
Public NotInheritable Class PIA_5_P_PDL_2

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)
        PercentualeMaggiorazione.Valore = gctUrgenza
    End Sub

    Private Sub PROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Nothing is read back from PercentualeMaggiorazione before closing.
        Me.Close()
    End Sub

End Class
