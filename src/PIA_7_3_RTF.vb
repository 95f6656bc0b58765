' Shows a file in a rich text box, using the path the caller sets through NomeFile before the form
' loads.
Imports System.IO

Partial Public NotInheritable Class PIA_7_3_RTF  'DIALOG VISUALIZZAIONE TESTO RTF
    Private FileRTF As String
	

    Public WriteOnly Property NomeFile() As String
        Set(ByVal value As String)
            FileRTF = value
        End Set
    End Property

    'ROUTINE DI CARICAMENTO ------------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        ' An empty path clears the box, and a path to a missing file shows a prompt instead, so
        ' LoadFile runs only for an existing file.
        Select Case FileRTF
            Case ""
                rtfBox.Text = ""
            Case Else
                If Not File.Exists(FileRTF) Then
                    rtfBox.Text = "NON ESISTE UN FILE MEMO :" & vbCrLf & vbCrLf & "LO SI PUÓ CREARE ADESSO"
                Else
                    rtfBox.LoadFile(FileRTF)
                End If
        End Select
    End Sub
End Class
