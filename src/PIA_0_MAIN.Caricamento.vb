' Prepares the main window when it loads and keeps windows usable under Mono. The load handler
' runs in a fixed order. It refuses screens below 1024x768 and checks the decimal separator. It
' then sets the title, hooks Mono-only handlers and shows the presentation dialog modally. Next it
' makes sure the folder tree for saved fee files exists, reads the editor paths, loads or creates
' the criteria file, and creates the user and technicians files when they are absent. Most results
' land in shared globals that the rest of the program reads, while the idle handler and one shared
' flag together re-enable and reactivate windows that Mono leaves disabled after a dialog closes.
Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    Private Sub CaricamentoDelForm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Iah As PiaRutine_Interfaccia

        Dim hFile1 As Integer
        Dim nSottocartelleCreate As Integer

        Label_Avviso.Visible = False

        Application.EnableVisualStyles()

        Dim Presentazione As New PIA_0_MAIN_Presentazione

        ' gsCartellaPia comes from the working directory, not from the executable's location, so
        ' the program depends on being started from its own folder. It ends in a backslash so that
        ' every file and folder name below can simply be appended, e.g. "parcelle\373" becomes a
        ' subfolder of it.
        gsCartellaPia = System.IO.Directory.GetCurrentDirectory & "\"
        gsCartellaParcelle = gsCartellaPia & "parcelle\"

        ' Only the primary screen is checked, and a 1280x720 screen fails on height. End after
        ' Stoppa terminates the whole process at once, so nothing below runs on a smaller screen.
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width < 1024 OrElse System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height < 768 Then
            '1024x768 è la risoluzione minima accettata per l'uso della procedura.
            Call Stoppa(1, MessageBoxIcon.Hand, MessageBoxButtons.OK)
            End
        End If

        ' Unlike the resolution check, no End follows here, so whether loading carries on with a
        ' separator other than a comma depends entirely on what Stoppa does.
        If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "," Then
            Call Stoppa(2, MessageBoxIcon.Hand, MessageBoxButtons.OK)
        End If

        ' Inserisce "PIA vers. x.x.x" nella barrra del titolo della finestra
        gsVersione = StringaDellaVersione()
        Me.Text = "PIA   Parcella Ingegneri Architetti" & " (vers. " & gsVersione & ") - VALVIREX - CITTADINA (XX)"
        Call CentraTitoloForm(Me, True)

        LbMain.Text = "Per iniziare ad operare premere un tasto o cliccare su BENVENUTO."

        ' Type.GetType returns a type only when running on the Mono runtime, so both handlers are
        ' hooked only there and runs on Windows keep the default behaviour.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            AddHandler Application.Idle, AddressOf RiabilitaFinestraInCima
            ' Under Mono a date box throws when a date outside its MinDate-MaxDate is typed or stepped,
            ' where Windows refuses the date; unhandled, the exception ends the main window. Handled here
            ' it is still written to standard error, and the box keeps its last valid date as on Windows.
            AddHandler Application.ThreadException, Sub(s, ev) Console.Error.WriteLine(ev.Exception)
        End If

        ' Apre la FORM della PRESENTAZIONE
        Presentazione.QuadroIniziale = True
        ' ShowDialog blocks, so the folder checks and file setup below start only after the
        ' presentation window closes.
        Presentazione.ShowDialog()

        LbMain.Text = "Per operare cliccare su una voce del menù."

        ' Controlla l'esistenza dell'Albero delle Cartelle delle Parcelle
        LbMain.Text = "Controllo e creazione delle sottocartelle."
        ' Each of the 21 subfolders under parcelle is created when missing and counted.
        ' CreateDirectory also makes parcelle itself on the first one, so a fresh install gets the
        ' whole tree here.
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\373") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\373\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\412") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\412\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\AGP") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\AGP\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\COA") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\COA\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\COS") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\COS\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\ESL") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\ESL\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\GEO") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\GEO\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\INC") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\INC\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\PDL") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\PDL\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\PES") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\PES\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\PLU") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\PLU\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\PPE") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\PPE\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\RIM") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\RIM\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\RPA") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\RPA\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\SIC") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\SIC\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\SUP") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\SUP\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\VIA") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\VIA\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\INF") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\INF\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\URB") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\URB\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\140") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\140\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        If Not System.IO.Directory.Exists(gsCartellaPia & "parcelle\143") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "parcelle\143\")
            nSottocartelleCreate = nSottocartelleCreate + 1
        End If
        ' QE is created the same way but left out of the count, so it never triggers the manual
        ' prompt.
        If Not System.IO.Directory.Exists(gsCartellaPia & "QE") Then
            System.IO.Directory.CreateDirectory(gsCartellaPia & "QE\")
        End If
        ' The manual is offered only when more than one subfolder was just made. A first run
        ' creates all 21 and asks, while an install missing a single folder recreates it without
        ' asking.
        If nSottocartelleCreate > 1 Then
            If Domanda(15) = System.Windows.Forms.DialogResult.Yes Then
                LbMain.Text = "Consultazione del Manuale."
                Call vediHELP(Me, 3, True)
            End If
        End If

        LbMain.Text = "Interfacciamento della Procedura."
        ' The interface object is pointed at INTERFACCIA.PER in the program folder. The word
        ' processor and plain-text editor paths are copied into globals before it is disposed, so
        ' later code reads only gsEDITOR and gsEDITORASCII.
        Iah = New PiaRutine_Interfaccia
        Iah.FaseDiVariazione = False
        Iah.FiledegliEditor = gsCartellaPia & "INTERFACCIA.PER"
        gsEDITOR = Iah.WordProcessor
        gsEDITORASCII = Iah.EditorASCII
        Iah.Dispose()

        LbMain.Text = "Per iniziare ad operare cliccare su una voce del menù."

        ' Crea il file dei CRITERI sei è la prima volta che la procedura viene attivata
        If Not System.IO.File.Exists(gsCartellaPia & "CRITERI.PER") Then
            ' Patrametri standard
            gcaTipoDiPercentuale = "CALCOLATA"
            gcaResidenzaCollaudatore = "ENTRO100KM"
            gcaPercentualeAssegnata = 0.0
            gccNDecimaliPercentuali = 0
            gcaNDecimali = 0
            gccIncaricoParzialeConCA = "SI"
            gccSorveglianzaConCA = "SI"
            gccProveGEOConCA = True
            gcsParereOrdine = "NO"
            gcsTassaParerePF = 12.0
            gcsTassaParerePP = 0.78
            gcsPresidenteOrdine = ""
            gcsAggiunte = "NO"
            gcsINARCASSA = "NO"
            gcsINPS = "NO"
            gcsIVA = "NO"
            gcsTassaOrdine = "NO"
            gcsPercentualeINARCASSA = 2.0
            gcsPercentualeINPS = 4.0
            gcsPercentualeIVA = 20.0
            gcpPerizie = "A"c
            gcaImportoCalcoloCA = 0.0
            gacRidTabC = 0.0
            gcsPrestazioniParziali = False
            gacAdeguamentoSuOnorarioTotale = True
            g_cont_MaggsuTutto = False
            g_cont_ImportoCongiunto = True
            gcc143_Rilievo_su_esistente = True
            gcc143_Piano_manutenzione = True
            ' The defaults set above become this session's globals and are written as 29
            ' comma-delimited fields over 12 lines. The Else branch reads them back with Input in
            ' exactly this order, so adding or moving a setting means changing both lists
            ' together.
            hFile1 = FreeFile()
            FileOpen(hFile1, gsCartellaPia & "CRITERI.PER", OpenMode.Output)
            WriteLine(hFile1, gcaTipoDiPercentuale, gcaResidenzaCollaudatore, gcaPercentualeAssegnata)
            WriteLine(hFile1, gccNDecimaliPercentuali, gcaNDecimali, gccIncaricoParzialeConCA, gccSorveglianzaConCA, gccProveGEOConCA)
            WriteLine(hFile1, gcsParereOrdine, gcsTassaParerePF, gcsTassaParerePP, gcsPresidenteOrdine)
            WriteLine(hFile1, gcsAggiunte, gcsINARCASSA, gcsINPS, gcsIVA, gcsTassaOrdine, gcsPercentualeINARCASSA, gcsPercentualeINPS, gcsPercentualeIVA)
            WriteLine(hFile1, gcpPerizie, gcaImportoCalcoloCA)
            WriteLine(hFile1, gacRidTabC)
            WriteLine(hFile1, gcsPrestazioniParziali)
            WriteLine(hFile1, gacAdeguamentoSuOnorarioTotale)
            WriteLine(hFile1, g_cont_MaggsuTutto)
            WriteLine(hFile1, g_cont_ImportoCongiunto)
            WriteLine(hFile1, gcc143_Rilievo_su_esistente)
            WriteLine(hFile1, gcc143_Piano_manutenzione)
            FileClose(hFile1)
        Else
            ' Carica i CRITERI dal file
            hFile1 = FreeFile()
            ' Input reads fields in sequence regardless of line breaks, so only the order of the
            ' 29 reads matters; a missing or malformed field raises an exception that lands in the
            ' Catch below.
            Try
                FileOpen(hFile1, gsCartellaPia & "CRITERI.PER", OpenMode.Input)
                Input(hFile1, gcaTipoDiPercentuale)
                Input(hFile1, gcaResidenzaCollaudatore)
                Input(hFile1, gcaPercentualeAssegnata)
                Input(hFile1, gccNDecimaliPercentuali)
                Input(hFile1, gcaNDecimali)
                Input(hFile1, gccIncaricoParzialeConCA)
                Input(hFile1, gccSorveglianzaConCA)
                Input(hFile1, gccProveGEOConCA)
                Input(hFile1, gcsParereOrdine)
                Input(hFile1, gcsTassaParerePF)
                Input(hFile1, gcsTassaParerePP)
                Input(hFile1, gcsPresidenteOrdine)
                Input(hFile1, gcsAggiunte)
                Input(hFile1, gcsINARCASSA)
                Input(hFile1, gcsINPS)
                Input(hFile1, gcsIVA)
                Input(hFile1, gcsTassaOrdine)
                Input(hFile1, gcsPercentualeINARCASSA)
                Input(hFile1, gcsPercentualeINPS)
                Input(hFile1, gcsPercentualeIVA)
                Input(hFile1, gcpPerizie)
                Input(hFile1, gcaImportoCalcoloCA)
                Input(hFile1, gacRidTabC)
                Input(hFile1, gcsPrestazioniParziali)
                Input(hFile1, gacAdeguamentoSuOnorarioTotale)
                Input(hFile1, g_cont_MaggsuTutto)
                Input(hFile1, g_cont_ImportoCongiunto)
                Input(hFile1, gcc143_Rilievo_su_esistente)
                Input(hFile1, gcc143_Piano_manutenzione)
                FileClose(hFile1)
            Catch eccezioneIO As Exception
                FileClose(hFile1)
                ' After the error is reported the handler returns at once, so on this run
                ' UTENTE.PER and TECNICI.PER are not created and gbMultiPrestazione is not set.
                Call ErroreIO(1, "CRITERI.PER", eccezioneIO.Message)
                Exit Sub
            End Try
        End If

        ' Crea il file dell'UTENTE se è la prima volta che la procedura viene attivata
        If Not System.IO.File.Exists(gsCartellaPia & "UTENTE.PER") Then
            hFile1 = FreeFile()
            FileOpen(hFile1, gsCartellaPia & "UTENTE.PER", OpenMode.Output)
            WriteLine(hFile1, "ENTE")
            ' nSottocartelleCreate is reused as the loop counter, since its folder count is no
            ' longer needed after the manual prompt. The file gets one header field, ten empty
            ' lines and a final line of four fields, 12 lines in all.
            For nSottocartelleCreate = 1 To 10
                WriteLine(hFile1, "")
            Next
            WriteLine(hFile1, "CATANZARO", "", "", "Ingegnere")
            FileClose(hFile1)
        End If

        ' Crea il file dei TECNICI sei è la prima volta che la procedura viene attivata con un gruppo di 5 nominativi
        If Not System.IO.File.Exists(gsCartellaPia & "TECNICI.PER") Then
            ' (Questo gruppo prevede il massimo di 30 nominativi)
            hFile1 = FreeFile()
            ' PrintLine writes each line as raw text without the quotes WriteLine adds, so this
            ' file holds one free-text entry per line. The first line starts with an apostrophe
            ' and is followed by five names.
            FileOpen(hFile1, gsCartellaPia & "TECNICI.PER", OpenMode.Output)
            PrintLine(hFile1, "' Sono accettati al massimo 30 nominativi")
            PrintLine(hFile1, "dott. ing. Pinco PALLINO")
            PrintLine(hFile1, "dott. arch. Primo TIZIO")
            PrintLine(hFile1, "geom. Secondo CAIO")
            PrintLine(hFile1, "p.e. Terzo SEMPRONIO")
            PrintLine(hFile1, "sig. Mario ROSSI")
            FileClose(hFile1)
        End If

        gbMultiPrestazione = False

    End Sub

    ''' <summary>
    ''' Under Mono a dialog ended by hiding it (Visible = False, as the program's dialogs end) leaves
    ''' the windows it disabled disabled, and the window below is not activated again. Whenever the
    ''' program is idle, the last visible modal window, or every visible window when none is modal,
    ''' is enabled again; when the last modal window has gone, the window below is activated.
    ''' </summary>
    Friend Shared Sub RiabilitaFinestraInCima(ByVal sender As Object, ByVal e As EventArgs)
        ' The last visible modal window in OpenForms order is taken as the one on top; when no
        ' window is both visible and modal, InCima stays Nothing.
        Dim InCima As Form = Nothing
        For Each Finestra As Form In Application.OpenForms
            If Finestra.Visible AndAlso Finestra.Modal Then InCima = Finestra
        Next
        For Each Finestra As Form In Application.OpenForms
            ' A window is touched only if it is visible and either is the top modal window or no
            ' modal window exists. It is then enabled and activated when disabled, or, on the
            ' first idle after the last modal window went away, even when already enabled. Trace:
            ' a dialog is hidden, so the next idle finds InCima Nothing with the flag True and
            ' activates every visible window once. On later idles the flag is False and only
            ' disabled windows change, so focus is not grabbed on every idle.
            If Finestra.Visible AndAlso (InCima Is Nothing OrElse Finestra Is InCima) AndAlso
               (Not Finestra.Enabled OrElse (InCima Is Nothing AndAlso ModaleAllUltimaAttesa)) Then
                Finestra.Enabled = True
                Finestra.Activate()
                ' Mono raises no Activated for a window it still takes as active.
                If TypeOf Finestra Is PIA_0_MAIN Then DirectCast(Finestra, PIA_0_MAIN).OnActivated(EventArgs.Empty)
            End If
        Next
        ' Records whether a modal window was on top during this pass, so the next pass can tell
        ' that it has just closed.
        ModaleAllUltimaAttesa = InCima IsNot Nothing
    End Sub
    ''' <summary>
    ''' Shared and touched only by the idle handler, which runs on the UI thread's message loop. It
    ''' starts False, so nothing is force-activated before any dialog has appeared.
    ''' </summary>
    Private Shared ModaleAllUltimaAttesa As Boolean

End Class
