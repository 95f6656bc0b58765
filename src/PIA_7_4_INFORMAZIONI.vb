Public Class PIA_7_4_INFORMAZIONI

    ''' <summary>
    ''' Overwrites the designer placeholder "0.00.00" each time the form loads.
    ''' </summary>
    Private Sub Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Visualizzo la versione
        lblVersione.Text = gsVersione
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Informazione(1, MessageBoxIcon.None, MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' Wired by Handles; renaming Sito_Valvirex requires updating this clause.
    ''' </summary>
    Private Sub LinkAlSito(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Sito_Valvirex.LinkClicked
        VisitaSito(Sito_Valvirex)
    End Sub
End Class
