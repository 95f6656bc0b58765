Public NotInheritable Class PIA_5_P_373
    Dim mAbbandona As Boolean 'Passa all'interfaccia chiamante l'uscita dall'immissione
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Private Sub Pia5373_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CentraTitoloForm(Me, False)
        'Legge la data dell'ultimo indice ISTAT impostabile per definire la data massima di affidamento incarico
        Dim hFile As Integer
        hFile = FreeFile() 'Handle
        Dim gLinea As String 'Contiene la linea del file
        Dim Conta1, Conta2 As Integer ' indici anno e mese più recenti inseriti nel file.
        Try
            FileOpen(hFile, gsCartellaPia & "CFIND.PIA", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
            Input(hFile, gLinea)
            Do While Not EOF(hFile)
                Input(hFile, gLinea)
                Conta1 = Conta1 + 1
                Input(hFile, gLinea)
                Conta2 = 0
                Do While Not EOF(hFile)
                    Conta2 = Conta2 + 1
                    Input(hFile, gLinea)
                    If Conta2 = 12 Then Exit Do
                Loop
                ' A block with fewer than 12 months is the last year in the file.
                If Conta2 < 12 Then Exit Do
            Loop
            FileClose(hFile)
        Catch excpt As Exception
            FileClose(hFile)
            ErroreIO(2, "CFIND.PIA", excpt.Message)
            ' The designer's MaxDate stays in force when the file can't be read.
            Exit Sub
        End Try
        ' Conta1 counts year blocks after 1976 and Conta2 the months read in the last block. For
        ' example, 28 blocks with 4 months in the last gives April 2004.
        ' A last block with no months yet means the previous year ended in December.
        If Conta2 = 0 Then
            Conta1 = Conta1 - 1
            Conta2 = 12
        End If
        DateTimePicker1.MaxDate = New Date(1976 + Conta1, Conta2, 1)
        ToolTip1.SetToolTip(DateTimePicker1, "La data massima è quella del Numero Indice ISTAT" & vbCrLf & _
                                                "più recente inserito nel relativo file di configurazione")
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1617, False)
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click

        ' At least one of the two volumes must be nonzero.
        If cdVolume.Valore + cdVolumeRipetute.Valore = 0 Then
            Attenzione(5, 2)
            Exit Sub
        End If

        ' Hidden, not closed, so the caller can still read the entered values and Abbandona.
        Visible = False

    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Visible = False
    End Sub
End Class
