' Splash form shown at the start and end of the program. On load it fills in the version number,
' the licensed user read from a *.UPIA file in the program folder, and a date taken from the last
' write time of PIA10.exe. The QuadroIniziale flag, set before the form is shown, picks the
' welcome or the goodbye text. Releasing any key or clicking the greeting closes the form; on the
' goodbye screen Escape also clears Uscire.
Imports PiaIbrido.PiaModuloRutine
Imports PiaIbrido.PiaRutine_Riutilizzabili
Imports System.IO
Imports System.Text
Public NotInheritable Class PIA_0_MAIN_Presentazione

#Region "Dichiarazione Delle variabili"
    Private m_QuadroIniziale As Boolean
    ''' <summary>
    ''' Write-only, and it must be set before the form loads, because Load reads it once to pick the
    ''' greeting.
    ''' </summary>
    WriteOnly Property QuadroIniziale() As Boolean
        Set(ByVal value As Boolean)
            m_QuadroIniziale = value
        End Set
    End Property

    Private m_Uscita As Boolean
    Public Property Uscire() As Boolean
        Get

            Return m_Uscita

        End Get
        Set(ByVal value As Boolean)
            m_Uscita = value
        End Set
    End Property

    Private m_DataDellaVersione As DateTime


#End Region

#Region "Eventi"
    Private Sub ELST_0_Main_Presentazione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lbNumeroVersione.Text = gsVersione
        ' Utente has to run before the date label below, because it is what fills
        ' m_DataDellaVersione.
        lbUtente.Text = Utente()
        ' Picks the Italian article by the first character of the short date: a date beginning
        ' with 8 or 1 gets "dell'", and one beginning with 2 gets "del".
        If m_DataDellaVersione.Date.ToShortDateString.Substring(0, 1) = "1" OrElse m_DataDellaVersione.Date.ToShortDateString.Substring(0, 1) = "8" Then
            Label3.Text = "dell' " & m_DataDellaVersione.Date.ToShortDateString
        Else
            Label3.Text = "del " & m_DataDellaVersione.Date.ToShortDateString
        End If
        If m_QuadroIniziale Then


            lblSaluto.Text = "BENVENUTO"
            lblAvviso.Text = "Auguriamo un piacevole e proficuo utilizzo della procedura."


        Else
            lblSaluto.Text = "ARRIVEDERCI"

            lblAvviso.Text = "GRAZIE per aver voluto utilizzare PIA"
        End If

    End Sub

    Private Sub ELST_0_Main_Presentazione_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Any released key closes the form, but only Escape on the goodbye screen sets the exit
        ' flag to False.
        If Not m_QuadroIniziale Then
            If e.KeyCode = Keys.Escape Then
                m_Uscita = False

            End If
        End If

        ' Close(), not Dispose(), ends ShowDialog: under Mono a dialog disposed from inside its
        ' own ShowDialog leaves the main window below it disabled.
        Close()
    End Sub

    Private Sub Sito_Valvirex_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Sito_Valvirex.LinkClicked
        VisitaSito(Sito_Valvirex)
    End Sub

    Private Sub lblSaluto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSaluto.Click
        ' Close(), not Dispose(): see the KeyUp handler above.
        Close()
    End Sub

#End Region

#Region "Rutine Generali"
    Function Utente() As String

        Dim Cartella As DirectoryInfo
        Dim DirInfoV As FileInfo
        Dim fil As System.IO.FileInfo()

        Dim strVersione As String = ""
        Dim inte As Integer
        Cartella = New DirectoryInfo(gsCartellaPia)
        Dim strSerialeHD As String = ""
        ' gsCartellaPia is joined without a separator, so it must already end with one.
        DirInfoV = New FileInfo(gsCartellaPia + "PIA10.exe")
        ' Set before the license check, so the date is filled in even for the demonstration
        ' version.
        m_DataDellaVersione = DirInfoV.LastWriteTime
        inte = FreeFile()
        ' Only the first matching file is read, and with none the user is shown as the
        ' demonstration version.
        fil = Cartella.GetFiles("*.UPIA")
        If fil.Length = 0 Then
            Return "Versione Dimostrativa"

        End If
        FileOpen(inte, fil(0).FullName, OpenMode.Input)
        Input(inte, strVersione)
        'Chiudo il file
        FileClose(inte)
        ' The stored field is Base64 applied twice. Invalid text makes FromBase64String throw out
        ' of Load. The first four decoded characters are dropped, and the rest is returned as the
        ' user name.
        strVersione = DecodeBase64(strVersione)
        strVersione = DecodeBase64(strVersione)
        strSerialeHD = strVersione.Substring(0, 4)
        If strSerialeHD.Substring(0, 1) = "0" Then
            strSerialeHD = strSerialeHD.Substring(1)
            strSerialeHD = strSerialeHD.Insert(1, ".")
        Else
            strSerialeHD = strSerialeHD.Insert(2, ".")
        End If
        Return strVersione.Substring(4)
    End Function

    Function DecodeBase64(ByVal input As String) As String


        Return Encoding.UTF8.GetString(System.Convert.FromBase64String(input))

    End Function


#End Region

End Class
