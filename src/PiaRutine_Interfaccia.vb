''' <summary>
''' Lets the user locate the word processor (winword.exe) and the plain-text editor (NOTEPAD.EXE)
''' that the procedure works with, and stores their full paths in a small settings file. Setting
''' FiledegliEditor runs the whole sequence. The two paths are read from the file, or, if the file
''' is missing, found by an automatic disk search or entered by the user. This dialog is then
''' reopened until both paths name existing files. SegnalaConFaccine is the shared check: it shows a
''' green or red face for each program and enables the exit button only when both files exist. The
''' paths go from m_WordProcessor and m_EditorASCII into bnfWORD and bnfEDITOR, where the user can
''' edit them, and are copied back before being written out.
''' </summary>
Public NotInheritable Class PiaRutine_Interfaccia
    'Dati e Delegati
    Private m_File As String
    Private m_WordProcessor As String
    Private m_EditorASCII As String
    ''' <summary>
    ''' TrovaProgrammi reads this flag, so it must be set before FiledegliEditor; when True, the
    ''' dialog is shown once more even if both paths are already valid.
    ''' </summary>
    Private m_FaseDiVariazione As Boolean

    'Enumerazioni e costanti
    Private aCapo As String = vbLf & vbLf
    Private ACapoSemplice As String = vbLf

    'Proprietà
    Public Property WordProcessor() As String
        Get
            WordProcessor = m_WordProcessor
        End Get
        Set(ByVal Valore As String)
            m_WordProcessor = Valore
        End Set
    End Property

    Public Property EditorASCII() As String
        Get
            EditorASCII = m_EditorASCII
        End Get
        Set(ByVal Valore As String)
            m_EditorASCII = Valore
        End Set
    End Property

    ''' <summary>
    ''' Assigning this property does more than store the path: it runs TrovaProgrammi at once, which
    ''' may open this dialog modally and always ends by rewriting the settings file.
    ''' </summary>
    Public WriteOnly Property FiledegliEditor() As String
        Set(ByVal Valore As String)
            m_File = Valore
            TrovaProgrammi()
        End Set
    End Property

    Public WriteOnly Property FaseDiVariazione() As Boolean
        Set(ByVal Valore As Boolean)
            m_FaseDiVariazione = Valore
        End Set
    End Property

    'Metodi
    Private Sub cmdESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdESCI.Click
        ' The user can reach this only when SegnalaConFaccine has enabled the button, that is,
        ' when both files exist; closing returns control to whichever ShowDialog call in
        ' TrovaProgrammi opened the dialog.
        Close()
    End Sub

    ''' <summary>
    ''' Checks both paths again whenever either one changes, so the faces and the exit button follow
    ''' the user's edits as they happen.
    ''' </summary>
    Private Sub PROGRAMMA_STAMPA_FileCambiato() Handles bnfWORD.FileCambiato
        SegnalaConFaccine()
    End Sub

    Private Sub PROGRAMMA_EDITOR_FileCambiato() Handles bnfEDITOR.FileCambiato
        SegnalaConFaccine()
    End Sub

    Private Sub TrovaProgrammi()
        Text = "PROGRAMMI CON CUI INTERFACCIARE LA PROCEDURA"
        '*******************************************
        If Not System.IO.File.Exists(m_File) Then
            'Per problemi fisici o per variazione di computer non esiste il file che contiene i programmi
            If Richiesta(1) = DialogResult.Yes Then
                ' Ricerca automatica tra i file dei programmi dell'utente
                Dim NomeDir As String = "c:\"
                Dim Programmi As String = "PROGRAM*"
                Dim Filecheck As String = "winword.exe"
                Dim dir As New System.IO.DirectoryInfo(NomeDir)
                Dim SubDir1A, SubDir2B As System.IO.DirectoryInfo
                ' Takes the top-level folders of C:\ whose names start with PROGRAM, then keeps
                ' only the exact Italian and English program-folder names, including the 32-bit
                ' one.
                Dim TrovatoSubDir1A() As System.IO.DirectoryInfo = dir.GetDirectories(Programmi, System.IO.SearchOption.TopDirectoryOnly)

                For Each SubDir1A In TrovatoSubDir1A
                    If UCase(SubDir1A.Name.ToString) = "PROGRAMMI" OrElse
                       UCase(SubDir1A.Name.ToString) = "PROGRAM FILES (X86)" OrElse
                       UCase(SubDir1A.Name.ToString) = "PROGRAM FILES" Then

                        For Each SubDir2B In SubDir1A.GetDirectories("MicrosofT Office", System.IO.SearchOption.TopDirectoryOnly)
                            ' Passing True clears the hit that SearchFile remembers, so an earlier
                            ' search cannot leak into this one; the Office folder is then searched
                            ' recursively.
                            m_WordProcessor = SearchFile(SubDir2B, Filecheck, True)
                            If m_WordProcessor <> "" Then
                                Exit For
                            End If
                        Next
                    End If
                Next
                bnfWORD.FileName = m_WordProcessor
                SegnalaConFaccine()
                ' Notepad is searched for anywhere below C:\WINDOWS, starting with the folder
                ' itself, so C:\WINDOWS\NOTEPAD.EXE wins before any subfolder copy.
                Dim SubDirNOTEPAD As New System.IO.DirectoryInfo("C:\WINDOWS")
                m_EditorASCII = SearchFile(SubDirNOTEPAD, "NOTEPAD.EXE", True)
                bnfEDITOR.FileName = m_EditorASCII
                SegnalaConFaccine()
                ' An empty string means SearchFile found nothing, and a miss on either program
                ' sends the user to the manual loop.
                If m_WordProcessor = "" OrElse m_EditorASCII = "" Then
                    Avverti(1)
                    bnfWORD.FileName = m_WordProcessor
                    bnfEDITOR.FileName = m_EditorASCII
                    ' ShowDialog returns each time the dialog is closed, so this loop reopens it
                    ' until both fields name existing files.
                    While Not (IO.File.Exists(bnfWORD.FileName) AndAlso IO.File.Exists(bnfEDITOR.FileName))
                        SegnalaConFaccine()
                        ShowDialog()
                    End While
                Else
                    ' On success the dialog is still shown once so the user can review the found
                    ' paths; no loop is needed because both files were just found.
                    Avverti(2, MessageBoxIcon.Asterisk)
                    SegnalaConFaccine()
                    ShowDialog()
                End If
            Else
                'RICERCA  MANUALE
                bnfWORD.FileName = m_WordProcessor
                ' The red faces prompt the user to fill in any field whose stored value is empty
                ' or wrong.
                bnfEDITOR.FileName = m_EditorASCII
                While Not (IO.File.Exists(bnfWORD.FileName) AndAlso IO.File.Exists(bnfEDITOR.FileName))
                    SegnalaConFaccine()
                    ShowDialog()
                End While
            End If
        Else
            ' Leggo i file dei programmi
            Dim FileNum As Integer = FreeFile()
            Try
                FileOpen(FileNum, m_File, OpenMode.Input)
                ' Each Input call reads one comma- or newline-separated field, in the order
                ' WriteLine stores them below: word processor first, then editor.
                Input(FileNum, m_WordProcessor)
                Input(FileNum, m_EditorASCII)
                FileClose(FileNum)
            Catch ex As Exception
                ' After the message, End stops the whole application, so partly read paths are
                ' never used.
                ErroreInputOutput(1, System.IO.Path.GetFileName(m_File), ex.Message)
                End
            End Try

            bnfWORD.FileName = m_WordProcessor
            bnfEDITOR.FileName = m_EditorASCII
            ' The file can name programs that no longer exist, for example on another computer;
            ' only then is the dialog forced open.
            If Not SegnalaConFaccine() Then
                'Qualcosa non va circa il contenuto del file che contiene i programmi: li controllo mediante le faccine
                While Not (IO.File.Exists(bnfWORD.FileName) AndAlso IO.File.Exists(bnfEDITOR.FileName))
                    ShowDialog()
                    SegnalaConFaccine()
                End While
            End If
        End If
        '*******************************************

        If m_FaseDiVariazione Then
            ' E' richiesto un controllo aggiuntivo
            bnfWORD.FileName = m_WordProcessor
            bnfEDITOR.FileName = m_EditorASCII
            ' In variation mode the dialog opens at least once even when both paths are valid, so
            ' the user can change them.
            ShowDialog()
            SegnalaConFaccine()
            While Not (IO.File.Exists(bnfWORD.FileName) AndAlso IO.File.Exists(bnfEDITOR.FileName))
                SegnalaConFaccine()
                ShowDialog()
            End While
        End If
        ' The dialog fields are the source of truth here, so a path the user typed or browsed to
        ' replaces the value that was read or found earlier.
        m_WordProcessor = bnfWORD.FileName
        m_EditorASCII = bnfEDITOR.FileName
        Dim File As Integer = FreeFile()
        Try

            ' Se cambio la directory dei programmi mi assicuro che le variazioni vengano memorizzate
            FileOpen(File, m_File, OpenMode.Output)
            ' WriteLine writes both values quoted and comma-separated on one line, the format
            ' Input reads back above; the file is rewritten on every call, changed or not.
            WriteLine(File, m_WordProcessor, m_EditorASCII)
            FileClose(File)
        Catch ex As Exception
            ErroreInputOutput(2, System.IO.Path.GetFileName(m_File), ex.Message)
            End
        End Try
    End Sub

    ''' <summary>
    ''' Searches depth-first for searchFileName below SearchDir. The Static Path keeps the first hit
    ''' across all recursive calls, so after a match every later call returns it at once and the
    ''' remaining folders are not scanned. Only the outermost call passes PathClear True; recursive
    ''' calls leave it False so that they share the hit. Returns "" if nothing is found or the start
    ''' folder is unreadable.
    ''' </summary>
    Private Function SearchFile(ByVal SearchDir As IO.DirectoryInfo, ByVal searchFileName As String, Optional ByVal PathClear As Boolean = False) As String
        Static Path As String = ""
        Dim subDIr As IO.DirectoryInfo
        Dim Subdirs() As IO.DirectoryInfo
        Dim Result As String

        If PathClear Then
            Path = ""
        End If

        If Path = "" Then
            Result = ""

            Try
                If SearchDir.GetFiles(searchFileName).Length > 0 Then
                    'file trovato
                    Path = SearchDir.FullName & "\" & searchFileName
                    Return Path
                Else
                    Subdirs = SearchDir.GetDirectories("*")
                    For Each subDIr In Subdirs
                        ' Once a subfolder has produced a result, no further siblings are
                        ' searched.
                        If Result = "" Then
                            Result = SearchFile(subDIr, searchFileName)
                        End If
                    Next
                    Return Result
                End If
            Catch ex As UnauthorizedAccessException
                ' Cartella non leggibile dall'utente: la salto
                Return ""
            End Try
        Else
            Return Path
        End If
    End Function

    ''' <summary>
    ''' Shows a Yes/No question chosen by N; only 1 has text, so any other value shows an empty
    ''' message.
    ''' </summary>
    Private Function Richiesta(ByVal N As Byte) As DialogResult
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Exclamation
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim PulsantePredefinito As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
        Dim Titolo As String = "ATTENZIONE: DEVI SCEGLIERE!"
        Dim Messaggio As String = ""

        Select Case N
            Case 1
                Messaggio = "Vuoi che i programmi della Microsoft WORD e NOTEPAD, " & _
                            ACapoSemplice & _
                            "con cui è possibile interfacciare la presente Procedura," & _
                            ACapoSemplice & _
                            "siano cercati sul computer in uso, in modo automatico" & _
                            ACapoSemplice & _
                            "e solo nelle più usuali cartelle di installazione?" & _
                            aCapo & _
                            "Rispondi NO per avviare la ricerca manuale."
        End Select

        Return MessageBox.Show(Messaggio, Titolo, Pulsante, Icona, PulsantePredefinito)

    End Function

    ''' <summary>
    ''' Reports a settings-file error. N is 1 for reading and 2 for writing, and 5 gives a generic
    ''' remedy. The message shows the file name in upper case, then the exception text as the likely
    ''' cause.
    ''' </summary>
    Private Sub ErroreInputOutput(ByVal N As Integer, _
                                  Optional ByVal NomeFile As String = "", _
                                  Optional ByVal MessaggioDiErrore As String = "")
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK
        Dim PulsantePredefinito As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
        Dim Titolo As String = "ERRORE nella lettura/scrittura di file."
        Dim Messaggio As String = "Nome del FILE causa dell'errore:     " & NomeFile.ToUpper() & aCapo
        Messaggio &= "POSSIBILE CAUSA:  "
        Messaggio &= MessaggioDiErrore & aCapo
        Messaggio &= "RIMEDIO :" & ACapoSemplice
        Select Case N
            Case 1
                Messaggio &= "Dopo la chiusura automatica della Procedura, cancellare nella cartella " & ACapoSemplice
                Messaggio &= "di installazione della Procedura il file che ha causato l'errore." & ACapoSemplice
                Messaggio &= "Rilanciare la procedura."
            Case 2
                Messaggio &= "Dopo la chiusura automatica della Procedura, rimuovere la possibile causa" & ACapoSemplice
                Messaggio &= "che impedisce di scrivere o aggiornare il file che ha causato l'errore." & ACapoSemplice
                Messaggio &= "Rilanciare la procedura."
            Case 5
                Messaggio &= "Uscire dalla Procedura." & aCapo
                Messaggio &= "Rimuovere la possibile causa."
        End Select

        MessageBox.Show(Messaggio, Titolo, Pulsante, Icona, PulsantePredefinito)
    End Sub

    ''' <summary>
    ''' Reports the result of the automatic search: N is 1 for failure and 2 for success.
    ''' </summary>
    Private Sub Avverti(ByVal N As Integer, _
                        Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.Exclamation, _
                        Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK)
        Dim Titolo As String = "AVVISO"
        Dim Messaggio As String = ""
        Select Case N
            Case 1
                Messaggio = "La ricerca automatica non è riuscita nell'intento: devi continuare con quella manuale."
            Case 2
                Messaggio = "La ricerca automatica ha avuto successo !"
        End Select
        MessageBox.Show(Messaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Returns True only if bnfWORD.FileName and bnfEDITOR.FileName both name existing files; an
    ''' empty path counts as missing.
    ''' </summary>
    Private Function SegnalaConFaccine() As Boolean
        Dim Result As Boolean = True
        If System.IO.File.Exists(bnfWORD.FileName) Then
            pbWord.Image = pbFaccinaVerde.Image
            ' Refresh repaints at once, because this method also runs before the dialog is shown
            ' and while the search code keeps working.
            Refresh()
        Else
            pbWord.Image = pbFaccinaRossa.Image
            Refresh()
            Result = False
        End If
        If System.IO.File.Exists(bnfEDITOR.FileName) Then
            pbNotepad.Image = pbFaccinaVerde.Image
            Refresh()
        Else
            pbNotepad.Image = pbFaccinaRossa.Image
            Refresh()
            Result = False
        End If
        If Result Then
            ' While either file is missing, the exit button is disabled, so the user cannot leave
            ' the dialog that way with invalid paths.
            cmdESCI.Enabled = True
        Else
            cmdESCI.Enabled = False
        End If
        If Result Then
            lblIstruzioni.Text = "I programmi sono presenti sul computer. Puoi uscire."
        Else
            lblIstruzioni.Text = "I programmi indicati non sono presenti sul computer: " & _
                                 "Scrivere direttamente i percorsi completi dei programmi " & _
                                 "da utilizzare o indicarli cercandoli sul computer in uso."
        End If
        Return Result
    End Function

End Class
