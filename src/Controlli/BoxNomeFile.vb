Option Strict On
Namespace BoxNomeFile
    ''' <summary>Casella del nome di un file con il pulsante per sceglierlo; FileCambiato segnala ogni cambio.</summary>
    Public Class BoxNomeFile
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' The file name lives only in this box's Text: FileName reads and writes it directly, so
        ''' no separate field can drift from what is shown.
        ''' </summary>
        Private WithEvents txtFile As New TextBox
        Private WithEvents cmdSfoglia As New Button
        Private mFilter As String = ""
        Private mCartellaIniziale As String = ""

        Public Event FileCambiato(ByVal sender As Object, ByVal e As EventArgs)

        Public Sub New()
            cmdSfoglia.Text = "..."
            cmdSfoglia.Width = 32
            cmdSfoglia.Dock = DockStyle.Right
            txtFile.Dock = DockStyle.Fill
            ' Docked controls are laid out from the last added back to the first. The button
            ' therefore takes its 32 pixels on the right before the text box fills the rest;
            ' swapping the two Add calls would let the text box run under the button.
            Controls.Add(txtFile)
            Controls.Add(cmdSfoglia)
        End Sub

        Public Property FileName() As String
            Get
                Return txtFile.Text
            End Get
            Set(ByVal value As String)
                txtFile.Text = value
            End Set
        End Property

        Public Property Filter() As String
            Get
                Return mFilter
            End Get
            Set(ByVal value As String)
                ' Nothing becomes an empty string, so the dialog's Filter always receives a
                ' string.
                mFilter = If(value, "")
            End Set
        End Property

        Public Property CartellaIniziale() As String
            Get
                Return mCartellaIniziale
            End Get
            Set(ByVal value As String)
                mCartellaIniziale = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' TextChanged fires whether the text is typed, set through FileName or chosen in the
        ''' dialog, so FileCambiato covers all three.
        ''' </summary>
        Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFile.TextChanged
            RaiseEvent FileCambiato(Me, e)
        End Sub

        Private Sub cmdSfoglia_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSfoglia.Click
            Using Dialogo As New OpenFileDialog
                Dialogo.Filter = mFilter
                ' Directory.Exists is false for an empty or missing folder; InitialDirectory is
                ' then left unset and the dialog picks its own start folder.
                If IO.Directory.Exists(mCartellaIniziale) Then Dialogo.InitialDirectory = mCartellaIniziale
                ' Cancel leaves the name as it was. OK goes through FileName, so FileCambiato is
                ' raised just as for typing.
                If Dialogo.ShowDialog(Me) = DialogResult.OK Then FileName = Dialogo.FileName
            End Using
        End Sub
    End Class
End Namespace
