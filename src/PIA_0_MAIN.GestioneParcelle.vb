' Runs the fee-note workflow of the main form, choosing what to do from the type code held in
' gsParcella. ApriParcella either picks an existing data file or starts a blank one, then calls
' the type's data-entry routine and the complementary-data form. LanciaCalcoloParcella picks a
' data file, shows the criteria dialog, opens PARCELLA.RTF in the type folder under the shared
' number giFileOutput, calls the type's calculation routine, closes the file and opens it in the
' external editor. The file is held open only while that routine runs. The remaining members
' handle file dialogs, status-bar text and enabling or disabling the whole menu.
Option Strict Off
Option Explicit On
Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step runs in a fixed order: data file choice, criteria dialog, opening the output file,
    ''' the type-specific calculation, closing the file, then the editor or the error path.
    ''' Cancelling the first dialog is the only way out before the output file is touched.
    ''' </summary>
    Private Sub LanciaCalcoloParcella()
        Dim SfogliaDatiParcella As New OpenFileDialog
        Dim Attendere As Boolean

        ' Attendere starts True and is read again only after the dispatch. If it is False at that
        ' point, the error branch runs instead of the editor, so the calculation routines are the
        ' only place it can change.
        Attendere = True
        LbMain.Text = "Scegliere la parcella da calcolare"

        ' '' Set trovo la parcella da leggere
        System.IO.Directory.SetCurrentDirectory(gsCartellaParcelle + gsParcella)
        ' The type folder is gsCartellaParcelle followed directly by the type code, with no
        ' separator added. The same code also serves as the data-file extension and is part of the
        ' output path.
        SfogliaDatiParcella.InitialDirectory = gsCartellaParcelle + gsParcella

        ' For type "COA" this builds "File *.COA|*.COA", so the dialog lists only files whose
        ' extension equals the current type code.
        SfogliaDatiParcella.Filter = "File *." + gsParcella + "|" + "*." + gsParcella
        ' On cancel, gsFileDatiParcella keeps whatever value it held before, and the method
        ' returns before the criteria dialog or the output file.
        If SfogliaDatiParcella.ShowDialog() = Windows.Forms.DialogResult.OK Then
            gsFileDatiParcella = SfogliaDatiParcella.FileName
            SfogliaDatiParcella.Dispose()
        Else
            SfogliaDatiParcella.Dispose()
            Exit Sub
        End If

        ' The criteria dialog is modal and its result is ignored. The calculation goes ahead
        ' however the dialog is closed.
        Dim objSCP As New PIA_3_5_CriteriCalcolo
        ' gbMultiPrestazione is only ever set to True here, never back to False, so it stays True
        ' after a "PLU" run.
        If gsParcella = "PLU" Then gbMultiPrestazione = True
        LbMain.Text = "È possibile variare i criteri di calcolo e stampa della parcella " +
                        "(tipologia : " + gsParcella + ")"
        objSCP.ShowDialog()
        objSCP.Dispose()


        LbMain.Text = "Calcolo della parcella (tipologia : " + gsParcella + ")"

        ' '' Set apro il file di parcella da editare (PARCELLA.RTF)
        Do
            ' The loop ends only when FileOpen succeeds. An IOException, such as the file being
            ' held open by another process, shows warning 7 and retries with a fresh FreeFile
            ' number. Any other exception leaves the method with no file open.
            Try
                giFileOutput = FreeFile()
                ' OpenMode.Output truncates any existing PARCELLA.RTF, so each calculation
                ' replaces the previous report rather than appending to it.
                FileOpen(giFileOutput, gsCartellaParcelle + gsParcella + "\PARCELLA.RTF", OpenMode.Output)
                Exit Do
            Catch errore As IO.IOException
                Attenzione(7, 0)
            End Try
        Loop

        ' Each case zeroes two local Doubles and passes them, with Attendere, to the routine for
        ' that code. The values are not used after the call. A code with no case here, such as
        ' "140" or "143", runs no routine: the file is still created empty and closed, and
        ' Attendere stays True, so the editor opens an empty report.
        Select Case gsParcella
            Case "PDL"
                Dim dOnorario, dSpeseTecniche As Double
                dOnorario = 0
                dSpeseTecniche = 0
                PDL_ONORARIO(dOnorario, dSpeseTecniche, Attendere)
            Case "AGP"
                ' '' Aggiornamento Prezzi
                Dim OnorarioPreliminare, OnorarioDefinitivo As Double
                OnorarioDefinitivo = 0
                OnorarioPreliminare = 0

                ' '' chiama il file dove decido che calcolo eseguire
                AGP_ONORARIO(OnorarioPreliminare, OnorarioDefinitivo, Attendere)
            Case "COA"
                Dim COAOnorarioIntegrale, COAOnorarioAttestato As Double
                COAOnorarioIntegrale = 0
                COAOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                COA_ONORARIO(COAOnorarioIntegrale, COAOnorarioAttestato, Attendere)

            Case "COS"

                Dim COSOnorarioIntegrale, COSOnorarioAttestato As Double
                COSOnorarioIntegrale = 0
                COSOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                COS_ONORARIO(COSOnorarioIntegrale, COSOnorarioAttestato, Attendere)

            Case "INC"

                Dim INCOnorarioIntegrale, INCOnorarioAttestato As Double
                INCOnorarioIntegrale = 0
                INCOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                INC_ONORARIO(INCOnorarioIntegrale, INCOnorarioAttestato, Attendere)

            Case "ESL"

                Dim ESLOnorarioIntegrale, ESLOnorarioAttestato As Double
                ESLOnorarioIntegrale = 0
                ESLOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                ESL_ONORARIO(ESLOnorarioIntegrale, ESLOnorarioAttestato, Attendere)

            Case "GEO"
                ' GEO and RPA both declare OnorarioIntegrale and OnorarioAttestato. This compiles
                ' because each Case block is its own scope.
                Dim OnorarioIntegrale, OnorarioAttestato As Double
                OnorarioIntegrale = 0
                OnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                GEO_ONORARIO(OnorarioIntegrale, OnorarioAttestato, Attendere)

            Case "PES"

                ' '' Perizie estimative
                Dim PESOnorario, PESOnorarioAttestato As Double
                PESOnorario = 0
                PESOnorarioAttestato = 0

                ' '' chiama il file dove decido che calcolo eseguire
                PES_ONORARIO(PESOnorario, PESOnorarioAttestato, Attendere)

            Case "PPE"

                ' '' Piano particellare di esproprio
                Dim PPEOnorario, PPEOnorarioAttestato As Double
                PPEOnorario = 0
                PPEOnorarioAttestato = 0

                ' '' chiama il file dove decido che calcolo eseguire
                PPE_ONORARIO(PPEOnorario, PPEOnorarioAttestato, Attendere)

            Case "RIM"
                Dim RIMOnorarioIntegrale, RIMOnorarioAttestato As Double
                RIMOnorarioIntegrale = 0
                RIMOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                RIM_ONORARIO(RIMOnorarioIntegrale, RIMOnorarioAttestato, Attendere)

            Case "RPA"
                Dim OnorarioIntegrale, OnorarioAttestato As Double
                OnorarioIntegrale = 0
                OnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                RPA_ONORARIO(OnorarioIntegrale, OnorarioAttestato, Attendere)

            Case "SIC"

                Dim SICOnorarioIntegrale, SICOnorarioAttestato As Double
                SICOnorarioIntegrale = 0
                SICOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                SIC_ONORARIO(SICOnorarioIntegrale, SICOnorarioAttestato, Attendere)


            Case "SUP"

                Dim SUPOnorarioIntegrale, SUPOnorarioAttestato As Double
                SUPOnorarioIntegrale = 0
                SUPOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                SUP_ONORARIO(SUPOnorarioIntegrale, SUPOnorarioAttestato, Attendere)


            Case "VIA"

                Dim VIAOnorarioIntegrale, VIAOnorarioAttestato As Double
                VIAOnorarioIntegrale = 0
                VIAOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                VIA_ONORARIO(VIAOnorarioIntegrale, VIAOnorarioAttestato, Attendere)

            Case "373"

                Dim L373OnorarioIntegrale, L373OnorarioAttestato As Double
                L373OnorarioIntegrale = 0
                L373OnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                L373_ONORARIO(L373OnorarioIntegrale, L373OnorarioAttestato, Attendere)

            Case "412"

                Dim L412OnorarioIntegrale, L412OnorarioAttestato As Double
                L412OnorarioIntegrale = 0
                L412OnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                L412_ONORARIO(L412OnorarioIntegrale, L412OnorarioAttestato, Attendere)

            Case "INF"

                Dim INFOnorarioIntegrale, INFOnorarioAttestato As Double
                INFOnorarioIntegrale = 0
                INFOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                INF_ONORARIO(INFOnorarioIntegrale, INFOnorarioAttestato, Attendere)

            Case "URB"

                Dim URBOnorarioIntegrale, URBOnorarioAttestato As Double
                URBOnorarioIntegrale = 0
                URBOnorarioAttestato = 0
                ' '' chiama il file dove decido che calcolo eseguire
                URB_ONORARIO(URBOnorarioIntegrale, URBOnorarioAttestato, Attendere)

            Case "PLU"

                ' The multi-service type is the only case that takes no amount variables, only the
                ' Attendere flag.
                PLU_ONORARIO(Attendere)


        End Select

        ' Closing the file before Shell flushes the report to disk, so the editor opens the
        ' complete content.
        FileClose(giFileOutput)

        If Attendere Then
            LbMain.Text = "Visualizzazione e stampa della parcella " +
                          "(tipologia : " + gsParcella + ")"
            ' The report path is wrapped in Chr(34) quotes so that spaces in the folder names
            ' survive as a single argument. Window style 1 shows the editor normally with focus.
            ' Shell does not wait for the editor to close.
            Shell(gsEDITOR + " " + Chr(34) + gsCartellaParcelle + gsParcella + "\PARCELLA.RTF" + Chr(34), 1)


        Else
            LbMain.Text = "ATTENZIONE : riscontrato errore nel calcolo della " +
            "parcella (tipologia : " + gsParcella + ")"
            ' Reached when the calculation routine has left Attendere False. The report file has
            ' already been closed at this point.
            ErroreCALCOLO(1, "", "")

        End If

        ' Runs on both branches. Because Shell returns at once, the editor status text above is
        ' replaced almost immediately by the default prompt.
        LbMain.Text = "Per operare cliccare su una voce del menù."

    End Sub
    ''' <summary>
    ''' Prepares a fee note for data entry. An existing file is chosen unless gNuovaParcella is
    ''' True, then the type's _DATI routine runs with an empty name and a False cancel flag. The
    ''' complementary-data form follows only if that routine leaves the flag False.
    ''' </summary>
    Private Sub ApriParcella()
        Dim NomeFileDaCaricare As String
        Dim Da_Annullare As Boolean
        NomeFileDaCaricare = ""
        Da_Annullare = False

        ' When gNuovaParcella is False, the user must pick an existing file of the current type.
        ' Cancelling returns before any data routine or status-bar change.
        If gNuovaParcella = False Then
            Dim SfogliaDatiParcella As New OpenFileDialog

            ' '' Set apro una parcella gia' fatta oppure un modello da usare

            LbMain.Text = "Scegliere la parcella da variare"
            ' '' Set trovo il file della parcella da variare
            System.IO.Directory.SetCurrentDirectory(gsCartellaParcelle + gsParcella)
            SfogliaDatiParcella.InitialDirectory = gsCartellaParcelle + gsParcella

            SfogliaDatiParcella.Filter = "File *." + gsParcella + "|" + "*." + gsParcella
            If SfogliaDatiParcella.ShowDialog() = Windows.Forms.DialogResult.OK Then
                gsFileDatiParcella = SfogliaDatiParcella.FileName
                SfogliaDatiParcella.Dispose()
            Else
                SfogliaDatiParcella.Dispose()
                Exit Sub
            End If
        Else
            ' An empty gsFileDatiParcella marks a new fee note with no source file.
            gsFileDatiParcella = ""
        End If
        ' '' Set lancio il ciclo di inserimento dati
        Select Case gsParcella
            ' Each case writes the type's status text first and then calls its data routine. "140"
            ' and "143" have status text in ScriviBarraDiStato but no case here. For those codes
            ' no routine runs, Da_Annullare stays False, and the flow still reaches
            ' InputDatiComplementari.
            Case "373"
                ScriviBarraDiStato(gsParcella)
                L373_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "412"
                ScriviBarraDiStato(gsParcella)
                L412_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "AGP"
                ScriviBarraDiStato(gsParcella)
                AGP_DATi(NomeFileDaCaricare, Da_Annullare)

            Case "COA"
                ScriviBarraDiStato(gsParcella)
                COA_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "COS"
                ScriviBarraDiStato(gsParcella)
                COS_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "INC"
                ScriviBarraDiStato(gsParcella)
                INC_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "PDL"
                ScriviBarraDiStato(gsParcella)
                PDL_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "ESL"
                ScriviBarraDiStato(gsParcella)
                ESL_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "GEO"
                ScriviBarraDiStato(gsParcella)
                GEO_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "PES"
                ScriviBarraDiStato(gsParcella)
                PES_DATi(NomeFileDaCaricare, Da_Annullare)

            Case "PPE"
                ScriviBarraDiStato(gsParcella)
                PPE_DATi(NomeFileDaCaricare, Da_Annullare)

            Case "RIM"
                ScriviBarraDiStato(gsParcella)
                RIM_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "RPA"
                ScriviBarraDiStato(gsParcella)
                RPA_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "SIC"
                ScriviBarraDiStato(gsParcella)
                SIC_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "SUP"
                ScriviBarraDiStato(gsParcella)
                SUP_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "VIA"
                ScriviBarraDiStato(gsParcella)
                VIA_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "INF"
                ScriviBarraDiStato(gsParcella)
                INF_DATI(NomeFileDaCaricare, Da_Annullare)

            Case "URB"
                ScriviBarraDiStato(gsParcella)
                URB_DATI(NomeFileDaCaricare, Da_Annullare)
            Case "PLU"
                ScriviBarraDiStato(gsParcella)
                PLU_DATI(NomeFileDaCaricare, Da_Annullare)

        End Select

        ' Da_Annullare is False before the dispatch, so only a data routine setting it to True
        ' skips the complementary form.
        If Da_Annullare Then Exit Sub

        ' The complementary form always works on the fixed file "$tempPIA" in gsCartellaPia,
        ' whatever data file was chosen above.
        InputDatiComplementari(gsCartellaPia + "$tempPIA")

    End Sub
    ''' <summary>
    ''' The hint is chosen by the control's Name string, so renaming a menu item in the designer
    ''' silently drops its text. The CType cast relies on every handled sender being a
    ''' ToolStripMenuItem, which holds for the seven items in the Handles list.
    ''' </summary>
    Private Sub MenuPrincipale_Selected(sender As Object, e As System.EventArgs) Handles Menu1.MouseEnter, Menu2.MouseEnter, Menu3.MouseEnter, Menu4.MouseEnter, Menu5.MouseEnter, Menu6.MouseEnter, Menu7.MouseEnter
        Dim Oggetto As String
        Oggetto = CType(sender, ToolStripMenuItem).Name
        Select Case Oggetto
            Case "Menu1"
                LbMain.Text = "Per Editare i file di Promemoria e per USCIRE dalla Procedura"
            Case "Menu2"
                LbMain.Text = "Per Configurare la Procedura"
            Case "Menu3"
                LbMain.Text = "Per Personalizzare la Procedura"
            Case "Menu4"
                LbMain.Text = "Per Eseguire veloci calcoli a video"
            Case "Menu5"
                LbMain.Text = "Per Introdurre i dati e Calcolare le parcelle."
            Case "Menu6"
                LbMain.Text = "Per Utilizzare i gadget."
            Case "Menu7"
                LbMain.Text = "Per Ottenere informazioni sulla procedura PIA e sul suo utilizzo."

        End Select
    End Sub
    ''' <summary>
    ''' Shows a save dialog until the user either confirms a name or answers Yes to question 5. On
    ''' Yes, it returns an empty string. Any other answer reopens the dialog with the same folder,
    ''' filter, proposed name and default extension, which are reapplied on each pass.
    ''' </summary>
    Private Function NomeFiledaScrivere(CartellaCorrente As String, CartellaIniziale As String,
                                        Filtro As String, EstensionediDefault As String,
                                        NomeProposto As String) As String
        Dim SfogliaDatiParcella As New SaveFileDialog
        Do
            ' SetCurrentDirectory throws if CartellaCorrente does not exist, before any dialog is
            ' shown.
            System.IO.Directory.SetCurrentDirectory(CartellaCorrente)
            SfogliaDatiParcella.InitialDirectory = CartellaIniziale
            SfogliaDatiParcella.Filter = Filtro
            SfogliaDatiParcella.FileName = NomeProposto
            SfogliaDatiParcella.DefaultExt = EstensionediDefault

            If SfogliaDatiParcella.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' The result is assigned through the function name before Exit Do, so the Dispose
                ' after the loop still runs before returning.
                NomeFiledaScrivere = SfogliaDatiParcella.FileName
                Exit Do
            Else
                If Domanda(5) = Windows.Forms.DialogResult.Yes Then
                    NomeFiledaScrivere = ""
                    Exit Do
                End If
            End If
        Loop
        SfogliaDatiParcella.Dispose()
    End Function

    ''' <summary>
    ''' Single-attempt counterpart of NomeFiledaScrivere with no confirmation question. Cancel
    ''' returns an empty string, so callers must treat "" as "no file chosen".
    ''' </summary>
    Private Function NomeFiledaLeggere(CartellaCorrente As String, CartellaIniziale As String,
                                       Filtro As String) As String
        Dim SfogliaDatiParcella As New OpenFileDialog
        System.IO.Directory.SetCurrentDirectory(CartellaCorrente)
        SfogliaDatiParcella.InitialDirectory = CartellaIniziale
        SfogliaDatiParcella.Filter = Filtro
        If SfogliaDatiParcella.ShowDialog() = Windows.Forms.DialogResult.OK Then

            NomeFiledaLeggere = SfogliaDatiParcella.FileName
        Else

            NomeFiledaLeggere = ""
        End If
        SfogliaDatiParcella.Dispose()
    End Function
    ''' <summary>
    ''' carica dati complementari tramite la form di input.
    ''' </summary>
    Private Sub InputDatiComplementari(FileDaCompletare As String)
        ' The form receives this main form, the file to complete, and a copy of six global gct
        ' settings as starting values. Nothing is read back from the form after it closes, so any
        ' change must be saved by the form itself.
        Dim form As New PIA_5_C_UlterioriDati
        form.objForm = Me
        form.NomeFile = FileDaCompletare

        form.Acconto = gctAccontiRicevuti
        form.PercDiRiduzione = gctPercentualeRiduzione
        form.TipoDiRiduzione = gctTipoDiRiduzione
        form.TipoDiApplicazione = gctApplicazioneRiduzione
        form.Difficoltà = gctDifficoltà
        form.Urgenza = gctUrgenza

        ' The form is modal, so InputDatiComplementari returns only after it closes, and Dispose
        ' runs after that.
        form.ShowDialog()
        form.Dispose()

    End Sub
    ''' <summary>
    ''' Sets the data-entry status text for a known type code. For "COS" it writes "Input dati della
    ''' parcella per collaudo statico. - Parcella tipo : COS". The text appends gsParcella, not the
    ''' argument, so the two are expected to match.
    ''' </summary>
    Private Sub ScriviBarraDiStato(Optional TipoParcella As String = "")
        Select Case TipoParcella
            Case "373"
                LbMain.Text = "Input dati della parcella per prestazioni Legge 373/76. - " + "Tipo di Parcella : " + gsParcella
            Case "412"
                LbMain.Text = "Input dati della parcella per prestazioni Legge 10/91 e D.P.R. 412/93. - " + "Tipo di Parcella : " + gsParcella
            Case "AGP"
                LbMain.Text = "Input dati della parcella per aggiornamento prezzi. - " + "Tipo di Parcella : " + gsParcella
            Case "COA"
                LbMain.Text = "Input dati della parcella per collaudo amministrativo. - " + "Tipo di Parcella : " + gsParcella
            Case "COS"
                LbMain.Text = "Input dati della parcella per collaudo statico. - " + "Parcella tipo : " + gsParcella
            Case "INC"
                LbMain.Text = "Input dati della parcella per Prestazioni Ingegnere Capo. - " + "Tipo di Parcella : " + gsParcella
            Case "PDL"
                LbMain.Text = "Input dati della parcella per prestazioni esecuzione di opere (L. 143/49). - " + "Tipo di Parcella : " + gsParcella

            Case "ESL"
                LbMain.Text = "Input dati della parcella per prestazioni esecuzione di opere (D.M. 4/4/2001). - " + "Tipo di Parcella : " + gsParcella

            Case "GEO"
                LbMain.Text = "Input dati della parcella per prestazioni geotecniche. - " + "Tipo di Parcella : " + gsParcella
            Case "PES"
                LbMain.Text = "Input dati della parcella per perizie estimative. - " + "Tipo di Parcella : " + gsParcella
            Case "PPE"
                LbMain.Text = "Input dati della parcella per redazione piani particellari di esproprio. - " + "Tipo di Parcella : " + gsParcella
            Case "RIM"
                LbMain.Text = "Input dati della parcella per rilievo manufatti. - " + "Tipo di Parcella : " + gsParcella
            Case "RPA"
                LbMain.Text = "Input dati della parcella per rilievi plano-altimetrici. - " + "Tipo di Parcella : " + gsParcella

            Case "SIC"
                LbMain.Text = "Input dati della parcella per prestazioni inerenti la sicurezza dei cantieri. - " + "Parcella tipo : " + gsParcella
            Case "SUP"
                LbMain.Text = "Input dati della parcella per supporto al R.U.P. - " + "Tipo di Parcella : " + gsParcella
            Case "VIA"
                LbMain.Text = "Input dati della parcella per prestazioni di valutazione impatto ambientale. - " + "Tipo di Parcella : " + gsParcella
            Case "INF"
                LbMain.Text = "Input dati della parcella per prestazioni informatiche. - " + "Tipo di Parcella : " + gsParcella
            Case "URB"
                LbMain.Text = "Input dati della parcella per prestazioni urbanistiche. - " + "Tipo di Parcella : " + gsParcella
            Case "PLU"
                LbMain.Text = "Input dati parcella pluriprestazioni. - " + "Tipo di Parcella : " + gsParcella

            Case "140"
                LbMain.Text = "Input dati parcella per liquidazione giudiziale di cui Legge 140/2012. - " + "Tipo di Parcella : " + gsParcella

            Case "143"
                LbMain.Text = "Input dati parcella per liquidazione giudiziale di cui D.M. 143/2013. - " + "Tipo di Parcella : " + gsParcella

            ' Any unknown code, including the default empty argument, resets the prompt. It also
            ' clears gsParcella as a side effect, so calling with no argument deselects the
            ' current type.
            Case Else
                ' stringa predefinita
                LbMain.Text = "Per operare cliccare su una voce del menù."
                gsParcella = ""
        End Select

    End Sub
    ''' <summary>
    ''' Hides the menu strip and disables each of the thirty items one by one. Abilita_menu reverses
    ''' exactly the same list, so a new menu item must be added to both to stay in step.
    ''' </summary>
    Private Sub Disabilita_Menu()
        MenuStrip1.Visible = False

        Menu1.Enabled = False
        Menu1_0.Enabled = False
        Menu1_1.Enabled = False
        Menu1_2.Enabled = False
        Menu1_3.Enabled = False
        Menu2.Enabled = False
        Menu2_1.Enabled = False
        Menu2_2.Enabled = False
        Menu3.Enabled = False
        Menu3_1.Enabled = False
        Menu3_2.Enabled = False
        Menu3_3.Enabled = False
        Menu3_4.Enabled = False
        Menu3_5.Enabled = False
        Menu3_6.Enabled = False
        Menu4.Enabled = False
        Menu4_1.Enabled = False
        Menu4_2.Enabled = False
        Menu5.Enabled = False
        Menu6.Enabled = False
        Menu6_1.Enabled = False
        Menu6_2.Enabled = False
        Menu6_3.Enabled = False
        Menu6_4.Enabled = False
        Menu6_5.Enabled = False
        Menu7.Enabled = False
        Menu7_01.Enabled = False
        Menu7_02.Enabled = False
        Menu7_03.Enabled = False
        Menu7_04.Enabled = False

    End Sub


    ''' <summary>
    ''' Mirror of Disabilita_Menu: shows the strip again and re-enables the same thirty items in the
    ''' same order.
    ''' </summary>
    Private Sub Abilita_menu()
        MenuStrip1.Visible = True

        Menu1.Enabled = True
        Menu1_0.Enabled = True
        Menu1_1.Enabled = True
        Menu1_2.Enabled = True
        Menu1_3.Enabled = True
        Menu2.Enabled = True
        Menu2_1.Enabled = True
        Menu2_2.Enabled = True
        Menu3.Enabled = True
        Menu3_1.Enabled = True
        Menu3_2.Enabled = True
        Menu3_3.Enabled = True
        Menu3_4.Enabled = True
        Menu3_5.Enabled = True
        Menu3_6.Enabled = True
        Menu4.Enabled = True
        Menu4_1.Enabled = True
        Menu4_2.Enabled = True
        Menu5.Enabled = True
        Menu6.Enabled = True
        Menu6_1.Enabled = True
        Menu6_2.Enabled = True
        Menu6_3.Enabled = True
        Menu6_4.Enabled = True
        Menu6_5.Enabled = True
        Menu7.Enabled = True
        Menu7_01.Enabled = True
        Menu7_02.Enabled = True
        Menu7_03.Enabled = True
        Menu7_04.Enabled = True
    End Sub

End Class
