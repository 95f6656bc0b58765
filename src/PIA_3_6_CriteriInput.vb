''' <summary>
''' A settings form that, when it loads, shows the global gcpPerizie choice and the
''' g_cont_MaggsuTutto flag as radio buttons. Procedi copies the selections back into those globals.
''' It then rewrites CRITERI.PER with them and many other global criteria, and closes only if the
''' write succeeds.
''' </summary>
Public NotInheritable Class PIA_3_6_CriteriInput

    Private Sub Pia3PersonalizzazioneCriteri_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me, False)

        ' Any value other than "A" selects PeriziaB.
        If gcpPerizie = "A" Then
            PeriziaA.Checked = True
        Else
            PeriziaB.Checked = True
        End If

        If g_cont_MaggsuTutto = True Then
            Opzione_SolosuEdili.Checked = False
            Opzione_sututto.Checked = True
        Else
            Opzione_SolosuEdili.Checked = True
            Opzione_sututto.Checked = False
        End If
    End Sub

    Private Sub Procedi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Procedi.Click

        If PeriziaA.Checked Then
            gcpPerizie = "A"
        Else
            gcpPerizie = "B"
        End If

        ' The flag becomes True unless Opzione_SolosuEdili is checked.
        If Opzione_SolosuEdili.Checked = True Then g_cont_MaggsuTutto = False Else g_cont_MaggsuTutto = True

        Dim nf As Integer
        nf = FreeFile()
        'apro file PER sotto cartella PIA
        Try
            ' OpenMode.Output replaces any existing file, and the name is appended directly to
            ' gsCartellaPia.
            FileOpen(nf, gsCartellaPia & "CRITERI.PER", OpenMode.Output)
            ' The file layout is fixed by the order of lines and values, so reordering them
            ' changes what is written.
            WriteLine(nf, gcaTipoDiPercentuale, gcaResidenzaCollaudatore, gcaPercentualeAssegnata)
            WriteLine(nf, gccNDecimaliPercentuali, gcaNDecimali, gccIncaricoParzialeConCA, gccSorveglianzaConCA, gccProveGEOConCA)

            WriteLine(nf, gcsParereOrdine, gcsTassaParerePF, gcsTassaParerePP, gcsPresidenteOrdine)
            WriteLine(nf, gcsAggiunte, gcsINARCASSA, gcsINPS, gcsIVA, gcsTassaOrdine, gcsPercentualeINARCASSA, gcsPercentualeINPS, gcsPercentualeIVA)

            ' gcpPerizie already holds the value chosen above.
            WriteLine(nf, gcpPerizie, gcaImportoCalcoloCA)
            WriteLine(nf, gacRidTabC)

            WriteLine(nf, gcsPrestazioniParziali)
            WriteLine(nf, gacAdeguamentoSuOnorarioTotale)
            WriteLine(nf, g_cont_MaggsuTutto)

            WriteLine(nf, g_cont_ImportoCongiunto)
            WriteLine(nf, gcc143_Rilievo_su_esistente)
            WriteLine(nf, gcc143_Piano_manutenzione)
            FileClose(nf)
        Catch ex As Exception
            ' On failure the form stays open.
            ChiudiFileDopoErrore(nf)
            ErroreIO(5, "CRITERI.PER", ex.Message)
            Exit Sub
        End Try

        Me.Close()
    End Sub

End Class
