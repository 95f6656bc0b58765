' Dialog that shows which kind of fee is being prepared and collects four heading lines. On load
' it builds a caption from the global gsParcella code and centres it. OK trims the four heading
' fields, and Abandon raises a flag. Both buttons only hide the form rather than closing it, so
' the entered text and the Abbandona flag stay readable from this instance.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class PIA_5_C_Intestazione
    ''' <summary>
    ''' Starts False and is set only by cmdAbbandona_Click; nothing here resets it, so it stays True
    ''' for the life of the instance.
    ''' </summary>
    Dim mAbbandona As Boolean

    ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Private Sub Pia5Intestazione_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Call CentraTitoloForm(Me, False)

        Select Case gsParcella
            Case "AGP"
                lblPrestazione.Text = "AGGIORNAMENTO PREZZI"
            Case "COA"
                lblPrestazione.Text = "COLLAUDO AMMINISTRATIVO"
            Case "COS"
                lblPrestazione.Text = "COLLAUDO STATICO"
            Case "INC"
                lblPrestazione.Text = "INGEGNERE CAPO"
            Case "PDL"
                lblPrestazione.Text = "REALIZZAZIONE DI OPERE"
            Case "ESL"
                lblPrestazione.Text = "REALIZZAZIONE DI OPERE (D.M. 4-4-2001)"
            Case "SIC"
                lblPrestazione.Text = "SICUREZZA CANTIERI (D.M. 4-4-2001)"
            Case "PES"
                lblPrestazione.Text = "PERIZIE ESTIMATIVE"
            Case "PPE"
                lblPrestazione.Text = "REDAZIONE PIANI PARTICELLARI DI ESPROPRIO"
            Case "STC"
                lblPrestazione.Text = "REDAZIONE STATI DI CONSISTENZA"
            Case "RIM"
                lblPrestazione.Text = "RILIEVI MANUFATTI"
            Case "RPA"
                lblPrestazione.Text = "RILIEVI PLANO-ALTIMETRICI"
            Case "SUP"
                lblPrestazione.Text = "SUPPORTO RESPONSABILE PROCEDIMENTO"
            Case "VIA"
                lblPrestazione.Text = "VALUTAZIONE IMPATTO AMBIENTALE"
            Case "373"
                lblPrestazione.Text = "PRESTAZIONI 373"
            Case "INF"
                lblPrestazione.Text = "PRESTAZIONI INFORMATICHE"
            Case "URB"
                lblPrestazione.Text = "PRESTAZIONI URBANISTICHE"

            Case "PLU"
                lblPrestazione.Text = "PLURI-PRESTAZIONE"

        End Select
        lblPrestazione.Text = lblPrestazione.Text & "  (" & gsParcella & ")"

        ' Centres each label across the form: a 600-wide form and a 200-wide label give Left =
        ' 200.
        lblIntestazione0.Left = CInt((Me.Width - lblIntestazione0.Width) / 2)
        lblPrestazione.Left = CInt((Me.Width - lblPrestazione.Width) / 2)

    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        ' Trimmed before hiding, so whoever reads the fields afterwards sees no leading or
        ' trailing spaces; mAbbandona stays False on this path.
        txtIntestazione1.Text = txtIntestazione1.Text.Trim
        txtIntestazione2.Text = txtIntestazione2.Text.Trim
        txtIntestazione3.Text = txtIntestazione3.Text.Trim
        txtIntestazione4.Text = txtIntestazione4.Text.Trim

        Me.Visible = False

    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbbandona.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

End Class
