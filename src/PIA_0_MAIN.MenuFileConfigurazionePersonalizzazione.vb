' Runs the main form's menu. Each time the form is activated, help, notes, archive and accounting
' items are enabled or disabled according to which files exist under gsCartellaPia and whether a
' registry value is stored. Hovering over an item writes a hint into LbMain, and clicking an item
' opens a help topic, a modal form, or an external editor on a text file. The editor-launching
' handlers share one sequence: they look for running copies of the configured ASCII editor and
' refuse to start if one already shows a managed file. Otherwise they start the editor, lock the
' menu while polling until it exits, and then unlock the menu.
Imports System.Diagnostics
Imports System.IO
Imports LORLANO.PiaModuloRutine
Imports LORLANO.PiaRutine_Segnalazioni
Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activated fires every time the form regains focus, so menu state is recomputed after an
    ''' editor or dialog closes and reflects files created or deleted meanwhile. File names are
    ''' appended directly to gsCartellaPia, so that folder string must end with a path separator.
    ''' </summary>
    Private Sub Pia0Main_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' gHELP is assumed True and is cleared below if either help file is missing, so it ends
        ' True only when both exist.
        gHELP = True
        ' The status bar shows gsParcella, which Menu3_5_Click empties before opening its dialog.
        ScriviBarraDiStato(gsParcella)
        ' In a single-line If, every colon-separated statement after Then belongs to the
        ' condition, so the item is disabled and gHELP is cleared together, and only when the file
        ' is absent.
        If File.Exists(gsCartellaPia + "Manuale.chm") = False Then Menu7_01.Enabled = False : gHELP = False
        If File.Exists(gsCartellaPia + "Legislazione.chm") = False Then Menu7_02.Enabled = False : gHELP = False
        If File.Exists(gsCartellaPia & "PMNote.PIA") = False Then Menu7_03.Enabled = False

        ' Dir$ with a wildcard returns the first matching file name, or an empty string when
        ' nothing matches. For each archive type, for example parcelle\373\*.373, both related
        ' items are enabled when at least one saved file exists and disabled otherwise. Each colon
        ' sequence after Then or Else runs as one branch.
        If Dir$(gsCartellaPia + "parcelle\373\*.373") = "" Then Menu5_373id_a.Enabled = False : Menu5_373vs.Enabled = False Else Menu5_373id_a.Enabled = True : Menu5_373vs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\412\*.412") = "" Then Menu5_412id_a.Enabled = False : Menu5_412vs.Enabled = False Else Menu5_412id_a.Enabled = True : Menu5_412vs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\AGP\*.AGP") = "" Then Menu5_AGPid_a.Enabled = False : Menu5_AGPvs.Enabled = False Else Menu5_AGPid_a.Enabled = True : Menu5_AGPvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\COA\*.COA") = "" Then Menu5_COAid_a.Enabled = False : Menu5_COAvs.Enabled = False Else Menu5_COAid_a.Enabled = True : Menu5_COAvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\COS\*.COS") = "" Then Menu5_COSid_a.Enabled = False : Menu5_COSvs.Enabled = False Else Menu5_COSid_a.Enabled = True : Menu5_COSvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\ESL\*.ESL") = "" Then Menu5_ESLid_a.Enabled = False : Menu5_ESLvs.Enabled = False Else Menu5_ESLid_a.Enabled = True : Menu5_ESLvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\GEO\*.GEO") = "" Then Menu5_GEOid_a.Enabled = False : Menu5_GEOvs.Enabled = False Else Menu5_GEOid_a.Enabled = True : Menu5_GEOvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\INC\*.INC") = "" Then Menu5_INCid_a.Enabled = False : Menu5_INCvs.Enabled = False Else Menu5_INCid_a.Enabled = True : Menu5_INCvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\PDL\*.PDL") = "" Then Menu5_PDLid_a.Enabled = False : Menu5_PDLvs.Enabled = False Else Menu5_PDLid_a.Enabled = True : Menu5_PDLvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\PES\*.PES") = "" Then Menu5_PESid_a.Enabled = False : Menu5_PESvs.Enabled = False Else Menu5_PESid_a.Enabled = True : Menu5_PESvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\PLU\*.PLU") = "" Then Menu5_PLUid_a.Enabled = False : Menu5_PLUvs.Enabled = False Else Menu5_PLUid_a.Enabled = True : Menu5_PLUvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\PPE\*.PPE") = "" Then Menu5_PPEid_a.Enabled = False : Menu5_PPEvs.Enabled = False Else Menu5_PPEid_a.Enabled = True : Menu5_PPEvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\RIM\*.RIM") = "" Then Menu5_RIMid_a.Enabled = False : Menu5_RIMvs.Enabled = False Else Menu5_RIMid_a.Enabled = True : Menu5_RIMvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\RPA\*.RPA") = "" Then Menu5_RPAid_a.Enabled = False : Menu5_RPAvs.Enabled = False Else Menu5_RPAid_a.Enabled = True : Menu5_RPAvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\SIC\*.SIC") = "" Then Menu5_SICid_a.Enabled = False : Menu5_SICvs.Enabled = False Else Menu5_SICid_a.Enabled = True : Menu5_SICvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\SUP\*.SUP") = "" Then Menu5_SUPid_a.Enabled = False : Menu5_SUPvs.Enabled = False Else Menu5_SUPid_a.Enabled = True : Menu5_SUPvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\VIA\*.VIA") = "" Then Menu5_VIAid_a.Enabled = False : Menu5_VIAvs.Enabled = False Else Menu5_VIAid_a.Enabled = True : Menu5_VIAvs.Enabled = True

        ' INF and URB follow the same rule: both items are enabled only when their folder holds at
        ' least one file with the matching extension.
        If Dir$(gsCartellaPia + "parcelle\INF\*.INF") = "" Then Menu5_INFid_a.Enabled = False : Menu5_INFvs.Enabled = False Else Menu5_INFid_a.Enabled = True : Menu5_INFvs.Enabled = True
        If Dir$(gsCartellaPia + "parcelle\URB\*.URB") = "" Then Menu5_URBid_a.Enabled = False : Menu5_URBvs.Enabled = False Else Menu5_URBid_a.Enabled = True : Menu5_URBvs.Enabled = True


        ' CStr(Nothing) and an empty string both compare equal to Nothing in Visual Basic string
        ' comparison. The two items are therefore enabled only when a non-empty value is stored
        ' under that key, and a missing key or value disables them.
        If CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valvirex\Pia\QE_Contabilità", "QE_Contabilità", Nothing)) <> Nothing Then Menu6_6_n.Enabled = True : Menu6_6_a.Enabled = True Else Menu6_6_n.Enabled = False : Menu6_6_a.Enabled = False

        ' This line runs after the registry check and overrides it for Menu6_6_a. The item ends
        ' enabled whenever a .QE file exists, even if the registry value is absent, so swapping
        ' the two lines changes the result.
        If Dir(gsCartellaPia & "QE\*.QE") = "" Then Menu6_6_a.Enabled = False Else Menu6_6_a.Enabled = True

    End Sub

    ''' <summary>
    ''' Clicking the form background, outside any menu, puts the generic hint back.
    ''' </summary>
    Private Sub Pia0Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        LbMain.Text = "Per operare cliccare su una voce del menù."
    End Sub

    ''' <summary>
    ''' One handler serves the MouseEnter event of several items and dispatches on the control's
    ''' Name. Renaming an item in the designer makes it fall through the Select and leaves the
    ''' previous hint in place.
    ''' </summary>
    Private Sub Menu1_Selected(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu1_0.MouseEnter, Menu1_1.MouseEnter, Menu1_2.MouseEnter, Menu1_3.MouseEnter
        Dim vbName As String = CType(sender, ToolStripMenuItem).Name
        Select Case vbName
            Case "Menu1_0"
                LbMain.Text = "Scegli fra i promemoria che seguono."
            Case "Menu1_1"
                LbMain.Text = "Per Editare il file di ANNOTAZIONI PERSONALI."
            Case "Menu1_2"
                LbMain.Text = "Per Editare il file di Promemoria delle Percentuali delle varie tipologie di Impianti nei RILIEVI MANUFATTI."
            Case "Menu1_3"
                LbMain.Text = "Per uscire dalla Procedura PIA."
        End Select
    End Sub

    Private Sub Menu1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu1_1.Click
        'Visualizza: Promemoria generico in formato ASCII
        LbMain.Text = "Puoi editare il file di PROMEMORIA GENERICO o NOTE PERSONALI."
        ' The path is wrapped in doubled quotes so folders with spaces reach the editor as one
        ' argument. Shell returns as soon as the program starts, so unlike the other editor
        ' handlers there is no running-copy check and no wait.
        Shell(gsEDITOR + " """ + gsCartellaPia + "PMNote.PIA""", 1)
    End Sub

    Private Sub Menu1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu1_2.Click
        ' Visualizza il file promemoria dei rilievi manufatti
        Dim Processo As Process
        Dim processi As Process()
        Dim Risposta As String = ""
            ' GetProcessesByName expects the executable name without folder or extension, so it is
            ' derived from the configured editor path.
            Dim vbEditorAscii = Path.GetFileNameWithoutExtension(gsEDITORASCII)
            processi = Process.GetProcessesByName(vbEditorAscii)
        Dim AltroAttivo As Boolean = False
        ' When no copy of the editor is running the array is empty and the whole check is skipped.
        If processi.Length <> 0 Then
            For Each Processo In processi
                ' Only the first space-separated word of each window title is compared. For
                ' example, a title starting "CFGEO.PIA ..." yields "CFGEO.PIA" and matches. The
                ' check therefore depends on the editor showing the file name first in its title.
                Risposta = Split(Processo.MainWindowTitle, " ")(0)
                Select Case Risposta
                    Case "CFCAC.PIA", "CFCOA.PIA", "CFCOS.PIA", "CFINC.PIA", "CFGEO.PIA", "CFINF.PIA", "CFIND.PIA", _
                         "CFTUS.PIA", "CFATU.PIA", "PMImpianti.PIA"
                        AltroAttivo = True
                        Exit For
                End Select
            Next
            ' Errore receives the editor name and the matched file name. Returning here means at
            ' most one managed file is open in the editor at a time, whichever file the user
            ' picked.
            If AltroAttivo = True Then
                Errore(2, vbEditorAscii, Risposta)
                Exit Sub
            End If
        End If
        LbMain.Text = "Edita il file di Promemoria delle Percentuali relative ai tipi di Impianti nei RILIEVI MANUFATTI."
        Dim FILENAME As String = "PMImpianti.PIA"
        Dim proc As New Process          'Make new process

        proc.StartInfo.FileName = gsEDITORASCII
        ' The file path is quoted for the same reason as in the Shell call above.
        proc.StartInfo.Arguments = """" + gsCartellaPia + FILENAME + """"
        proc.Start()
        ' The menu is disabled before waiting so no other action can be started while the file is
        ' being edited.
        Disabilita_Menu()
        Label_Avviso.Visible = True
        ' This loop polls HasExited, and Refresh only repaints the form so the notice stays drawn.
        ' The handler does not return until the editor process ends.
        While proc.HasExited = False
            Me.Refresh()
        End While
        ' These steps undo, in reverse order, the notice and menu lock set up before the loop.
        ' Dispose then releases the process object.
        Label_Avviso.Visible = False
        Abilita_menu()
        proc.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the presentation form in exit mode, with QuadroIniziale False and Uscire True, and
    ''' waits for it to close. The End statement then stops the whole application at once if Uscire
    ''' is still True. Form closing events are not raised, so anything that must be saved has to be
    ''' saved before this point.
    ''' </summary>
    Public Sub Menu1_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu1_3.Click
        LbMain.Text = "Per uscire dalla procedura premere un tasto o cliccare su ARRIVEDERCI. - Per continuare ad utilizzarla premere ESC."
        Dim Presentazione As New PIA_0_MAIN_Presentazione
        Presentazione.QuadroIniziale = False
        Presentazione.Uscire = True
        Presentazione.ShowDialog()
        If Presentazione.Uscire = True Then
            End
        End If
    End Sub

    ''' <summary>
    ''' The hint is chosen by the hovered item's Name, as in Menu1_Selected.
    ''' </summary>
    Private Sub Menu2_Selected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu2_1.MouseEnter, Menu2_2.MouseEnter
        Dim vbName As String = CType(sender, ToolStripMenuItem).Name
        Select Case vbName
            Case "Menu2_1"
                LbMain.Text = "Per maggiori informazione sui file di configurazione."
            Case "Menu2_2"
                LbMain.Text = "Per leggere e variare i file di configurazione."
        End Select
    End Sub

    ''' <summary>
    ''' The help call is made with this form as its first argument, and the hint label is set first
    ''' so it is already visible while the help is shown.
    ''' </summary>
    Public Sub Menu2_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Menu2_1.Click
        LbMain.Text = "Stai leggendo delle note informative sui file di configurazione."
        vediHELP(Me, 11, False)
    End Sub

    ''' <summary>
    ''' One hover handler serves the nine configuration items. Each item's Name must match a Case
    ''' below for its hint to appear.
    ''' </summary>
    Private Sub Menu2_2_Selected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu2_2_01.MouseEnter, Menu2_2_02.MouseEnter, Menu2_2_03.MouseEnter, Menu2_2_04.MouseEnter, Menu2_2_05.MouseEnter, Menu2_2_06.MouseEnter, Menu2_2_07.MouseEnter, Menu2_2_08.MouseEnter, Menu2_2_09.MouseEnter
        Dim vbName As String = CType(sender, ToolStripMenuItem).Name
        Select Case vbName
            Case "Menu2_2_01"
                LbMain.Text = "Per editare il file di configurazione dei COMPENSI ACCESSORI."
            Case "Menu2_2_02"
                LbMain.Text = "Per editare il file di configurazione della parcella per COLLAUDO AMMINISTRATIVO."
            Case "Menu2_2_03"
                LbMain.Text = "Per editare il file di configurazione della parcella per COLLAUDO STATICO."
            Case "Menu2_2_04"
                LbMain.Text = "Per editare il file di configurazione della parcella per Prestazioni di INGEGNERE CAPO."
            Case "Menu2_2_05"
                LbMain.Text = "Per editare il file di configurazione della parcella per Prestazioni GEOTECNICHE."
            Case "Menu2_2_06"
                LbMain.Text = "Per editare il file di configurazione della parcella per Prestazioni INFORMATICHE."
            Case "Menu2_2_07"
                LbMain.Text = "Per editare il file dei NUMERI INDICE MENSILI ISTAT."
            Case "Menu2_2_08"
                LbMain.Text = "Per editare il file dei Tassi Ufficiali di SCONTO."
            Case "Menu2_2_09"
                LbMain.Text = "Per editare il file delle percentuali di adeguamento tariffa Urbanistica."
        End Select
    End Sub

    ''' <summary>
    ''' One click handler serves all nine configuration items. The running-editor check runs before
    ''' the switch, so any managed file already open blocks every item, not only the one clicked.
    ''' </summary>
    Private Sub EDITA_FILE_CONFIGURAZIONE(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu2_2_01.Click, Menu2_2_02.Click, Menu2_2_03.Click, Menu2_2_04.Click, Menu2_2_05.Click, Menu2_2_06.Click, Menu2_2_07.Click, Menu2_2_08.Click, Menu2_2_09.Click
        Dim Processo As Process
        Dim processi As Process()
        Dim FILENAME As String
        Dim Avviso As String = "Edita il file di configurazione per il calcolo della parcella per "
        Dim Risposta As String = ""
        Dim vbEditorAscii = Path.GetFileNameWithoutExtension(gsEDITORASCII)
        processi = Process.GetProcessesByName(vbEditorAscii)
        Dim AltroAttivo As Boolean = False
        If processi.Length <> 0 Then
            For Each Processo In processi
                Risposta = Split(Processo.MainWindowTitle, " ")(0)
                Select Case Risposta
                    Case "CFCAC.PIA", "CFCOA.PIA", "CFCOS.PIA", "CFINC.PIA", "CFGEO.PIA", "CFINF.PIA", _
                        "CFIND.PIA", "CFTUS.PIA", "CFATU.PIA", "PMImpianti.PIA"
                        AltroAttivo = True
                        Exit For
                End Select
            Next
            If AltroAttivo = True Then
                Errore(2, vbEditorAscii, Risposta)
                Exit Sub
            End If
        End If
        ' The clicked item's Name selects both the hint and the file. For example, Menu2_2_05 sets
        ' FILENAME to CFGEO.PIA, and the editor receives the quoted gsCartellaPia path followed by
        ' CFGEO.PIA. Items 01, 07, 08 and 09 use their own hint text instead of the Avviso prefix.
        Dim vbName As String = CType(sender, ToolStripMenuItem).Name
        Select Case vbName
            Case "Menu2_2_01"
                LbMain.Text = "Edita il file di configurazione per il calcolo personalizzato dei Compensi Accessori."
                FILENAME = "CFCAC.PIA"
            Case "Menu2_2_02"
                LbMain.Text = Avviso & "Collaudo Amministrativo."
                FILENAME = "CFCOA.PIA"
            Case "Menu2_2_03"
                LbMain.Text = Avviso & "Collaudo Statico."
                FILENAME = "CFCOS.PIA"
            Case "Menu2_2_04"
                LbMain.Text = Avviso & "Prestazioni Ingegnere Capo."
                FILENAME = "CFINC.PIA"
            Case "Menu2_2_05"
                LbMain.Text = Avviso & "Prestazioni Geotecniche."
                FILENAME = "CFGEO.PIA"
            Case "Menu2_2_06"
                LbMain.Text = Avviso & "Prestazioni Informatiche."
                FILENAME = "CFINF.PIA"
            Case "Menu2_2_07"
                LbMain.Text = "Edita il file dei coefficienti di rivalutazione monetaria."
                FILENAME = "CFIND.PIA"
            Case "Menu2_2_08"
                LbMain.Text = "Edita il file dei TassI Ufficiali di Sconto."
                FILENAME = "CFTUS.PIA"
            Case "Menu2_2_09"
                LbMain.Text = "Per editare il file delle percentuali di adeguamento tariffa Urbanistica."
                FILENAME = "CFATU.PIA"
        End Select
        ' Launch, menu lock, polling and cleanup follow the same sequence as Menu1_2_Click.
        Dim proc As New Process          'Make new process
        proc.StartInfo.FileName = gsEDITORASCII
        proc.StartInfo.Arguments = """" + gsCartellaPia + FILENAME + """"
        proc.Start()
        Disabilita_Menu()
        Label_Avviso.Visible = True
        While proc.HasExited = False
            Me.Refresh()
        End While
        Label_Avviso.Visible = False
        Abilita_menu()
        proc.Dispose()
    End Sub

    ''' <summary>
    ''' Hover hints for the customisation menu, again dispatched on the item's Name.
    ''' </summary>
    Private Sub Menu3_Selected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_1.MouseEnter, Menu3_2.MouseEnter, Menu3_3.MouseEnter, Menu3_4.MouseEnter, Menu3_5.MouseEnter, Menu3_6.MouseEnter
        Dim vbName As String = CType(sender, ToolStripMenuItem).Name
        Select Case vbName
            Case "Menu3_1"
                LbMain.Text = "Per ottenere maggiori informazione sui file di personalizzazione."
            Case "Menu3_2"
                LbMain.Text = "Per indicare i programmi con i quali si desidera interfacciare la procedura."
            Case "Menu3_3"
                LbMain.Text = "Per fornire i dati relativi all'Utilizzatore della Procedura."
            Case "Menu3_4"
                LbMain.Text = "Per fornire i dati relativi ai Componenti dell'Ufficio Tecnico."
            Case "Menu3_5"
                LbMain.Text = "Per scegliere fra i vari criteri di calcolo e fra le modalità di stampa delle Parcelle."
            Case "Menu3_6"
                LbMain.Text = "Per scegliere fra le modalità di input dati previsti dalla procedura."
        End Select
    End Sub

    Private Sub Menu3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_1.Click
        LbMain.Text = "Stai leggendo delle note informative sui file di personalizzazione."
        vediHELP(Me, 10, False)
    End Sub

    ''' <summary>
    ''' Passes the current editor paths and the INTERFACCIA.PER location to PiaRutine_Interfaccia
    ''' with FaseDiVariazione set, then reads WordProcessor and EditorASCII back into the globals.
    ''' Any change made inside that object's constructor or property accessors becomes the new
    ''' setting.
    ''' </summary>
    Private Sub Menu3_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_2.Click
        LbMain.Text = "Fornire i percorsi dei programmi con cui interfacciare la procedura."
        Dim Interfaccia As New PiaRutine_Interfaccia
        Interfaccia.FaseDiVariazione = True
        Interfaccia.WordProcessor = gsEDITOR
        Interfaccia.EditorASCII = gsEDITORASCII
        Interfaccia.FiledegliEditor = gsCartellaPia & "INTERFACCIA.PER"
        gsEDITOR = Interfaccia.WordProcessor
        ' A new gsEDITORASCII also changes the process name the duplicate checks search for,
        ' because that name is derived from this path.
        gsEDITORASCII = Interfaccia.EditorASCII
        Interfaccia.Dispose()
    End Sub

    Private Sub Menu3_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_3.Click
        Dim DatiUtente As New PIA_3_3_DatiUtente
        LbMain.Text = "Occorre fornire i dati i dati relativi all'Utilizzatore della Procedura."
        ' The form is shown modally and disposed once the user closes it.
        DatiUtente.ShowDialog()
        DatiUtente.Dispose()
    End Sub

    Private Sub Menu3_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_4.Click
        Dim Processo As Process
        Dim processi As Process()
        Dim FILENAME As String
        Dim Risposta As String = ""
        Dim vbEditorAscii = Path.GetFileNameWithoutExtension(gsEDITORASCII)
        processi = Process.GetProcessesByName(vbEditorAscii)
        Dim AltroAttivo As Boolean = False
        If processi.Length <> 0 Then
            For Each Processo In processi
                Risposta = Split(Processo.MainWindowTitle, " ")(0)
                Select Case Risposta
                    Case "CFCAC.PIA", "CFCOA.PIA", "CFCOS.PIA", "CFINC.PIA", "CFGEO.PIA", "CFINF.PIA", _
                            "CFIND.PIA", "CFTUS.PIA", "CFATU.PIA", "PMImpianti.PIA"
                        AltroAttivo = True
                        Exit For
                End Select
            Next
            If AltroAttivo = True Then
                Errore(2, vbEditorAscii, Risposta)
                Exit Sub
            End If
        End If

        ' For a ToolStripMenuItem, ToString returns its Text. The item's caption must therefore
        ' read exactly "DATI COMPONENTI UFFICIO TECNICO" for TECNICI.PER to be chosen.
        Select Case sender.ToString
            Case "DATI COMPONENTI UFFICIO TECNICO"
                LbMain.Text = "Edita il file dei dati relativi ai Componenti dell'Ufficio Tecnico."
                FILENAME = "TECNICI.PER"
        End Select
        ' Same launch, lock, polling and cleanup sequence as the other editor handlers.
        Dim proc As New Process          'Make new process
        proc.StartInfo.FileName = gsEDITORASCII
        proc.StartInfo.Arguments = """" + gsCartellaPia + FILENAME + """"
        proc.Start()
        Disabilita_Menu()
        Label_Avviso.Visible = True
        While proc.HasExited = False
            Me.Refresh()
        End While
        Label_Avviso.Visible = False
        Abilita_menu()
        proc.Dispose()
    End Sub

    Private Sub Menu3_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu3_5.Click
        LbMain.Text = "Scegliere fra i vari criteri di calcolo e fra le modalità di stampa delle Parcelle."
        Dim CriterioCalcolo As New PIA_3_5_CriteriCalcolo
        ' gsParcella is emptied before the criteria form opens. Unless that form assigns it, the
        ' next Activated event writes an empty string to the status bar.
        gsParcella = ""
        CriterioCalcolo.ShowDialog()
        CriterioCalcolo.Dispose()
    End Sub

End Class
