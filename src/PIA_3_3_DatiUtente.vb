' Loads and saves the user's profile as a 15-value text file in the program folder, shown through
' option-button pairs and thirteen text boxes. On load, a missing file gives defaults; otherwise
' values 0 to 14 are read in order into the controls. On button click the controls are written
' back in that same order and the form closes. Value 0 holds the user kind and value 14 the
' profession, each stored as a word that the load step compares exactly.
Imports System.io

Public NotInheritable Class PIA_3_3_DatiUtente

    Private Sub Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        CentraTitoloForm(Me, False)

        Dim inAr(14) As String
        Dim ind As Short

        ' With no file, the text fields start empty and the two keyed values get the words that
        ' select the first option of each pair.
        If File.Exists(gsCartellaPia + "UTENTE.PER") = False Then
            For ind = 1 To 13
                inAr(ind) = ""
            Next
            inAr(0) = "Professionista"
            inAr(14) = "Ingegnere"

        Else
            Dim FF As Integer

            FF = FreeFile()
            Try
                FileOpen(FF, gsCartellaPia + "UTENTE.PER", OpenMode.Input)
                ' Input expects values in the form WriteLine produces, so the file must hold at
                ' least 15 of them; a short or unreadable file is reported through ErroreIO and
                ' the controls are left unfilled.
                For ind = 0 To 14
                    Input(FF, inAr(ind))
                Next

                FileClose(FF)

            Catch ex As Exception
                FileClose(FF)
                ErroreIO(1, "UTENTE.PER", ex.Message)
                Exit Sub

            End Try
        End If

        ' Any word other than "Professionista", such as the saved "Ente", selects the second user
        ' option.
        If inAr(0) = "Professionista" Then
            Opzione1Utilizzatore.Checked = True
        Else
            Opzione2Utilizzatore.Checked = True
        End If

        CasellaTesto1.Text = inAr(1)
        CasellaTesto2.Text = inAr(2)
        CasellaTesto3.Text = inAr(3)
        CasellaTesto4.Text = inAr(4)
        CasellaTesto5.Text = inAr(5)
        CasellaTesto6.Text = inAr(6)
        CasellaTesto7.Text = inAr(7)
        CasellaTEsto8.Text = inAr(8)
        CasellaTesto9.Text = inAr(9)
        CasellaTesto10.Text = inAr(10)
        CasellaTesto11.Text = inAr(11)
        CasellaTesto12.Text = inAr(12)
        CasellaTesto13.Text = inAr(13)
        ' Only "Ingegnere" is tested, so the saved "Architetto" or any other word maps to the
        ' second profession option.
        If inAr(14) = "Ingegnere" Then
            optProfessione1.Checked = True
        Else
            optProfessione2.Checked = True
        End If

    End Sub

    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click

        Dim outAr(14) As String
        Dim ind As Short

        outAr(1) = CasellaTesto1.Text
        outAr(2) = CasellaTesto2.Text
        outAr(3) = CasellaTesto3.Text
        outAr(4) = CasellaTesto4.Text
        outAr(5) = CasellaTesto5.Text
        outAr(6) = CasellaTesto6.Text
        outAr(7) = CasellaTesto7.Text
        outAr(8) = CasellaTEsto8.Text
        outAr(9) = CasellaTesto9.Text
        outAr(10) = CasellaTesto10.Text
        outAr(11) = CasellaTesto11.Text
        outAr(12) = CasellaTesto12.Text
        outAr(13) = CasellaTesto13.Text
        If optProfessione1.Checked = True Then
            outAr(14) = "Ingegnere"
        Else
            outAr(14) = "Architetto"
        End If

        If Opzione1Utilizzatore.Checked = True Then
            outAr(0) = "Professionista"
        Else
            outAr(0) = "Ente"
        End If

        Dim FF As Integer

        FF = FreeFile()
        Try
            ' Output mode replaces the whole file; on a write error the form stays open instead of
            ' closing.
            FileOpen(FF, gsCartellaPia + "UTENTE.PER", OpenMode.Output)
            For ind = 0 To 14
                WriteLine(FF, outAr(ind))
            Next

            FileClose(FF)

        Catch ex As Exception
            ErroreIO(5, "UTENTE.PER", ex.Message)
            Exit Sub

        End Try
        Me.Close()
    End Sub

    Private Sub Utilizzatore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                        Handles Opzione1Utilizzatore.CheckedChanged, _
                                        Opzione2Utilizzatore.CheckedChanged

        ' Runs for both user buttons, so whichever one changes, the professional-data panel and
        ' its label appear only for the first user kind.
        If Opzione1Utilizzatore.Checked = True Then
            DATI_PROFESSIONISTA.Visible = True
            Label1.Visible = True
        Else
            DATI_PROFESSIONISTA.Visible = False
            Label1.Visible = False
        End If


    End Sub

End Class
