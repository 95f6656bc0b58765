' Builds Italian user messages from numeric codes and shows each one in a modal Windows Forms
' message box, with one routine per kind of message (information, warning, attention, general,
' calculation, file-search and I/O errors, fatal stop, yes/no question), plus a routine that opens
' the help volumes. Each routine maps its code N, and sometimes a sub-code or strings from the
' caller, through a Select Case to a title and a text, then makes a single MessageBox.Show call.
' The icon, buttons and default button of that call depend on the routine. The text is assembled
' in the shared module field TestoDellAvviso, which every call overwrites before showing it. Codes
' with no matching case get a fallback text asking the user to report the number, except in
' Domanda, which then shows an empty question; Stoppa ends the application after its box, and
' vediHELP falls back on Avvertenza when help is disabled or the index is unknown.
Imports System.Windows.Forms

Module PiaRutine_Segnalazioni

    ''' <summary>
    ''' Shared scratch buffer for the text of the box being built; every routine that uses it
    ''' assigns it afresh before appending, so no text from an earlier call carries over into the
    ''' next message.
    ''' </summary>
    Private TestoDellAvviso As String

    ''' <summary>
    ''' Two line feeds, used as a blank-line paragraph break between the parts of a message; a
    ''' single break inside a paragraph uses vbLf alone.
    ''' </summary>
    Private aCapo As String = vbLf & vbLf
    ' ===================================================================================================
    Sub Informazione(
                    ByVal N As Integer,
                    Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.None,
                    Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK
                   )
        ' emette un messaggio in posizione centrale 
        ' che avverte semplicemente un evento/condizione che si è verificato

        Dim sTitolo As String = "INFORMAZIONE"

        ' The title stays INFORMAZIONE except for code 1; icon and buttons come from the caller,
        ' and because this is a Sub the button the user presses is not returned.
        Select Case N
            Case 1
                sTitolo = "Si ringraziano per la collaborazione"

                ' Code 1 gets its own title and a list of names, one per line; the first line is
                ' padded with 35 spaces, which makes it the longest line of the text.
                TestoDellAvviso =
                    "BERTONI ing. Paolo" & Space(35) & vbLf &
                    "CARRARA ing. Stefano" & vbLf &
                    "DONATI ing. Marco" & vbLf &
                    "FERRANTE ing. Guido" & vbLf &
                    "GALLI ing. Renato" & vbLf &
                    "MARINI sig. Osvaldo" & vbLf &
                    "NERI ing. Fabio" & vbLf &
                    "PALMA ing. Sergio" & vbLf &
                    "RIVA ing. Alberto" & vbLf &
                    "TESTA sig. Bruno"

            Case Else
                ' Any other code gives a fallback text quoting N; for example, Informazione(7)
                ' shows "n° 7" followed by the request to report that number.
                TestoDellAvviso =
                    "Il messaggio relativo all'INFORMAZIONE n° " & N.ToString() &
                    aCapo & "non è disponibile!" &
                    aCapo & "Pregasi segnalare il numero dell' INFORMAZIONE al fornitore della Procedura."

        End Select

        ' Button1 is made the default; with the OK default that is the only button in the box.
        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

    End Sub

    ' ===================================================================================================
    Sub Avvertenza(
                    ByVal N As Integer,
                    Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.Warning,
                    Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK
                   )
        ' emette un messaggio in posizione centrale 
        ' che informa l'utente di una condizione anomala che si è verificata o
        ' avviso su rischi o anomalfie tecniche che si potrebbero verificare
        Dim sTitolo As String = "SI SEGNALA CHE"

        ' Same pattern as Informazione, with a fixed title and a Warning icon by default; vediHELP
        ' raises code 2 when help is disabled and code 1 when an index has no page.
        Select Case N

            Case 1
                TestoDellAvviso = "Non è ancora disponibile la GUIDA per l'argomento selezionato."

            Case 2
                ' Code 2 explains that the help volumes are not in the program folder, so online
                ' help cannot be shown.
                TestoDellAvviso =
                    "NON SARÀ POSSIBILE VISUALIZZARE LA GUIDA IN LINEA!" &
                    aCapo & "I file MANUALE.CHM e LEGISLAZIONE.CHM non sono stati trovati" & vbLf &
                    "nella cartella della procedura." &
                    aCapo & "Se si desidera operare con la guida in linea, procurarsi" &
                    aCapo & "i file e porli nella cartella."

            Case 3
                TestoDellAvviso =
                    "NON È POSSIBILE INTRODURRE ULTERIORI LOTTI!" &
                    aCapo & "Per terminare l'introduzione dati premere il pulsante PROCEDI."

            Case 4
                ' Code 4 warns that the lot being entered is the last one allowed, quoting a
                ' maximum of 20 lots, while code 3 is the message for when no further lot can be
                ' added; the count itself is not checked here.
                TestoDellAvviso =
                    "NON SARÀ POSSIBILE INTRODURRE ULTERIORI LOTTI CONTABILI DOPO QUESTO!" &
                    aCapo & "Il numero massimo di lotti previsto dalla procedura è 20."

            Case Else
                TestoDellAvviso =
                    "Il messaggio relativo all'AVVERTENZA n° " & N.ToString() &
                    aCapo & "non è disponibile!" &
                    aCapo & "Pregasi segnalare il numero riportato al fornitore della Procedura."

        End Select

        ' Icon and buttons are those passed by the caller, or Warning and OK by default.
        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

    End Sub

    ' ===================================================================================================
    Sub Attenzione(
                    ByVal N As Integer,
                    Optional ByVal Sottomotivo As Byte = 0
                   )
        ' Icon and button are fixed here rather than taken from the caller; only the code N and
        ' the optional sub-code Sottomotivo select the message.
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Exclamation
        Dim sTitolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK

        ' The sub-code appears in the title only when it is non-zero: Attenzione(5, 3) gives
        ' "ATTENZIONE n° 5/3", while Attenzione(5) gives "ATTENZIONE n° 5".
        If Not Sottomotivo = 0 Then
            sTitolo = "ATTENZIONE n° " & N.ToString() & "/" & Sottomotivo.ToString()
        Else
            sTitolo = "ATTENZIONE n° " & N.ToString()
        End If

        ' Most codes set a header line and then append a reason picked by Sottomotivo; a sub-code
        ' with no matching case leaves only the header and its trailing blank line, except under
        ' code 1, whose Case Else lists the possible causes.
        Select Case N
            Case 1
                'attenzione in inserimento dati lotto
                TestoDellAvviso = "I DATI DEL LOTTO NON POSSONO ESSERE ACCETTATI !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Importi necessari al calcolo nulli."
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "Non sono sate specificate le prestazioni."
                    Case 3
                        TestoDellAvviso = TestoDellAvviso & "Esiste già un altro Lotto con stessa Classe e stessa Tariffa."
                    Case 4
                        TestoDellAvviso = TestoDellAvviso & "La Classe ha importo di progettazione nullo." & vbLf
                        TestoDellAvviso = TestoDellAvviso & "Nel primo lotto di ciascuna classe occorre sempre fornire l'importo" & vbLf
                        TestoDellAvviso = TestoDellAvviso & "dei lavori di progetto, eventualmente con prestazioni nulle."
                    Case 5
                        ' Sub-codes 5 and 6 overwrite the lot header instead of appending to it,
                        ' so their text starts with the general "I DATI NON POSSONO ESSERE
                        ' ACCETTATI" line and then names the problem with the technicians.
                        TestoDellAvviso = "I DATI NON POSSONO ESSERE ACCETTATI !" & aCapo
                        TestoDellAvviso = TestoDellAvviso & "Ci sono tecnici con importo, su cui hanno operato, nullo." & aCapo
                        TestoDellAvviso = TestoDellAvviso & "Indicare l'importo o cancellare il nome del tecnico."
                    Case 6
                        TestoDellAvviso = "I DATI NON POSSONO ESSERE ACCETTATI !" & aCapo
                        TestoDellAvviso = TestoDellAvviso & "Ci sono tecnici con coefficiente di partecipazione nulla." & aCapo
                        TestoDellAvviso = TestoDellAvviso & "Dare un valore diverso da zero o cancellare il nome del tecnico."
                    Case 7
                        TestoDellAvviso = TestoDellAvviso & "Esiste già un altro Lotto con stessa Categoria, Destinazione Funzionale e grado di complessità."
                    Case Else
                        ' Reached with sub-code 0 as well as with any unlisted sub-code, so a
                        ' caller that passes no cause gets the three likely reasons as a numbered
                        ' list.
                        TestoDellAvviso = TestoDellAvviso & "Possibile motivo:" & aCapo
                        TestoDellAvviso = TestoDellAvviso & "  1. Gli Importi sono tutti nulli." & aCapo
                        TestoDellAvviso = TestoDellAvviso & "  2. Non sono specificate le prestazioni." & aCapo
                        TestoDellAvviso = TestoDellAvviso & "  3. Esiste già un altro Lotto con stessa Classe e Tariffa."
                End Select

            ' Code 2 reports data changed automatically; a sub-code other than 1 to 4 leaves just
            ' the header.
            Case 2
                'dati variati automaticamente
                TestoDellAvviso = "I DATI SONO STATI VARIATI AUTOMATICAMENTE !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Sono state annullate le maggiorazioni relative ad importi nulli."
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "Sono state annullate le prestazioni relative ad importi nulli."
                    Case 3
                        TestoDellAvviso = TestoDellAvviso & "Non sono stati trovati i file DATI di tutte le prestazioni."
                        TestoDellAvviso = TestoDellAvviso & "Il calcolo sarà eseguito solo per le prestazioni di cui sono stati trovati i file."
                    Case 4
                        TestoDellAvviso = TestoDellAvviso & "Non sono stati trovati i file DATI di tutte le prestazioni."
                        TestoDellAvviso = TestoDellAvviso & "Saranno archiviate solo le prestazioni di cui sono stati trovati i file."
                End Select

            Case 3
                'non è possibile calcolare
                TestoDellAvviso = "NON È POSSIBILE ESEGUIRE IL CALCOLO !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Il file DATI non appartiene al tipo di parcella indicato!" & aCapo
                        TestoDellAvviso = TestoDellAvviso & "Indicare un nuovo file dati e riprovare."
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "La data di inizio mora è superiore a quella di fine mora." & aCapo
                    Case 3
                        TestoDellAvviso = TestoDellAvviso & "La data di inizio rivalutazione è superiore a quella di fine rivalatuzione." & aCapo
                    Case 4
                        TestoDellAvviso = TestoDellAvviso & "Mancano dati essenziali." & aCapo
                End Select

            Case 4
                'dati lotto non congruenti
                TestoDellAvviso = "I DATI DEL LOTTO SONO INCONGRUENTI !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Deve essere anche zero l'importo progetto originario."
                End Select
            Case 5
                'non è possibile proseguire
                TestoDellAvviso = "NON È POSSIBILE PROCEDERE !" & aCapo
                ' Every reason under code 5 ends with aCapo, so the fixed trailer appended after
                ' this Select, which points to the ABBANDONA button, starts its own paragraph; a
                ' sub-code with no case goes straight from the header to that trailer.
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Nessun lotto è stato inserito nel calcolo." & aCapo
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "Mancano dati necessari al calcolo." & aCapo
                    Case 3
                        TestoDellAvviso = TestoDellAvviso & "Manca la parcella di riferimento." & aCapo
                    Case 4
                        TestoDellAvviso = TestoDellAvviso & "Il volume non può essere nullo per il tipo di prestazione scelto." & aCapo
                    Case 5
                        TestoDellAvviso = TestoDellAvviso & "La potenzialità del generatore non può essere nulla per il tipo di prestazione scelto." & aCapo
                    Case 6
                        TestoDellAvviso = TestoDellAvviso & "Mancano le prestazioni di alcuni lotti." & aCapo
                    Case 7
                        TestoDellAvviso = TestoDellAvviso & "Il numero di abitanti è nullo." & aCapo
                    Case 8
                        TestoDellAvviso = TestoDellAvviso & "Non sono state specificate le prestazioni." & aCapo
                    Case 9
                        TestoDellAvviso = TestoDellAvviso & "Non sono state specificate le percentuali delle integrazioni concordate." & aCapo
                    Case 10
                        TestoDellAvviso = TestoDellAvviso & "La superficie del piano è nulla." & aCapo
                    Case 11
                        TestoDellAvviso = TestoDellAvviso & "La volumetria totale è nulla." & aCapo
                    Case 12
                        TestoDellAvviso = TestoDellAvviso & "Manca indicazione classe/categoria." & aCapo
                End Select
                ' nel messaggio che segue c_è il riferimento al pulsante ABBANDONA ...
                TestoDellAvviso = TestoDellAvviso & "Opera per come richiesto, oppure" & aCapo
                TestoDellAvviso = TestoDellAvviso & "se desideri abbandonare premi ABBANDONA."

            Case 6
                'la funzione non è eseguibile
                TestoDellAvviso = "LA FUNZIONE NON E ESEGUIBILE !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "L'INCENTIVO è nullo."
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "Non sono state specificate le fasi eseguite."
                End Select

            Case 7
                ' Codes 7 and 10 ignore Sottomotivo entirely, and their text is always the same.
                TestoDellAvviso = "NON È POSSIBILE PROCEDERE !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Un file PARCELLA.RTF relativo alla stessa tipologia di parcella" & aCapo
                TestoDellAvviso = TestoDellAvviso & "risulta già aperto nel word-processor." & aCapo
                TestoDellAvviso = TestoDellAvviso & "Chiuderlo o salvarlo con un nome diverso da PARCELLA.RTF."

            Case 8
                ' Code 8 refuses a lot: sub-code 1 for a zero amount, sub-code 2 when the lot just
                ' before it has the same parameters.
                TestoDellAvviso = "IL LOTTO NON PUÒ ESSERE INSERITO NEL CALCOLO !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "L'importo del lotto è nullo."
                    Case 2
                        TestoDellAvviso = TestoDellAvviso & "Il lotto immediatamente precedente ha gli stessi parametri."
                End Select

            Case 9
                'non è possibile cambiare scheda
                TestoDellAvviso = "NON È POSSIBILE CAMBIARE SCHEDA !" & aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoDellAvviso = TestoDellAvviso & "Mancano indicazioni classe/categoria." & aCapo
                End Select

            Case 10
                TestoDellAvviso = "NON È POSSIBILE PROCEDERE !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "L'utente della procedura è indicato come ENTE." & aCapo
                TestoDellAvviso = TestoDellAvviso & "La lettera di trasmissione non è gestibile." & aCapo
                TestoDellAvviso = TestoDellAvviso & "Per utilizzare il gadget occorre indicare preliminarmente l'Utente come PROFESSIONISTA."

            Case Else
                ' Unknown codes get a fallback text asking the user to report the number shown in
                ' the title.
                TestoDellAvviso = "Non è stato reperito alcun messaggio !"
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalarne il numero al fornitore della Procedura."

        End Select

        ' The box uses the Exclamation icon and OK button set at the top, and nothing is returned
        ' to the caller.
        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ' ==========================================================================================
    Sub Errore(
                    ByVal N As Integer,
                    Optional ByVal Stringa As String = "",
                    Optional ByVal Stringa1 As String = ""
                )
        'errore qualunque tipo ...
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Stop
        ' The title always carries N; Stringa and Stringa1 enter the text only for code 2, as the
        ' program name and the file that program is working on.
        Dim sTitolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK
        sTitolo = "ERRORE n° " & N.ToString()

        Select Case N
            Case 1
                TestoDellAvviso = "LA RICHIESTA NON SARÀ VISUALIZZATA !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Errore nella composizione" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Variare i dati e riprovare."
            Case 2
                ' Errore(2, "X", "Y") reads "Il programma X sta operando sul file Y" and asks the
                ' user to close X, saving Y if needed; left at their empty defaults, the two names
                ' simply drop out of the sentence.
                TestoDellAvviso = "Il programma " & Stringa &
                    " sta operando sul file " & Stringa1 & aCapo &
                    "È necessario chiudere il programma, salvando eventualmente " & Stringa1
            Case Else
                TestoDellAvviso = "L'errore non è stato identificato !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalarne il numero al fornitore della Procedura."
        End Select

        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ' ==========================================================================================
    Sub ErroreCALCOLO(
                        ByVal N As Integer,
                        Optional ByVal Stringa As String = "",
                        Optional ByVal Stringa1 As String = ""
                    )
        'errore di calcolo ...
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Stop
        ' The title has the same "non identificato" wording for every N; only codes 1, 2, 4 and 6
        ' have their own text, and codes 3, 5 and any other code fall to Case Else.
        Dim sTitolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK
        sTitolo = "ERRORE di CALCOLO non identificato n° " & N.ToString()

        Select Case N
            Case 1
                TestoDellAvviso = "LA PARCELLA NON SARÀ VISUALIZZATA !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "L'Onorario totale è risultato nullo!" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Variare i dati e riprovare."
            Case 2
                ' The trailing spaces pad the lines to similar lengths, which affects only how the
                ' text lays out inside the box.
                TestoDellAvviso = "Nel calcolo dell'Onorario!                 " & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalare il fatto al fornitore    " & aCapo
                TestoDellAvviso = TestoDellAvviso & "della Procedura, inviando il file dei dati."
            Case 4
                TestoDellAvviso = "Nel calcolo delle voci complementari di parcella." & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalare il fatto al fornitore        " & aCapo
                TestoDellAvviso = TestoDellAvviso & "della Procedura, inviando il file dei dati.    "
            Case 6
                '300610
                TestoDellAvviso = "Nel calcolo dell'onorario per contabilità.      " & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalare il fatto al fornitore        " & aCapo
                TestoDellAvviso = TestoDellAvviso & "della Procedura, inviando il file dei dati.    "
            Case Else
                TestoDellAvviso = "L'errore nel calcolo della parcella non è stato identificato !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalare il fatto al fornitore        " & aCapo
                TestoDellAvviso = TestoDellAvviso & "della Procedura, inviando il file dei dati.    "
        End Select

        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ' ==========================================================================================
    Sub ErroreESISTENZA(
                    ByVal N As Integer,
                    Optional ByVal NomeFile As String = "",
                    Optional ByVal Stringa1 As String = ""
                )
        'errore di ricerca file ...
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Stop
        ' Only code 1 has its own text, and it puts NomeFile, upper-cased, into the message;
        ' ToUpper needs a string that is not Nothing, which the empty default provides.
        Dim sTitolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK
        sTitolo = "ERRORE di RICERCA FILE n° " & N.ToString()

        Select Case N
            Case 1
                ' NomeFile is followed directly by "della parcella", so the caller's name is
                ' joined to those words exactly as passed.
                TestoDellAvviso = "Il file " & NomeFile.ToUpper & "della parcella       " & aCapo
                TestoDellAvviso = TestoDellAvviso & "cui la richesta fa riferimento non è stato trovato !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Indicare un file esistente e riprovare." & aCapo
            Case Else
                TestoDellAvviso = "L'errore in ricerca file non è stato identificato !" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Pregasi segnalarne il numero al fornitore della Procedura."
        End Select

        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ' ==========================================================================================
    Sub ErroreIO(
                    ByVal N As Integer,
                    Optional ByVal NomeFile As String = "",
                    Optional ByVal MessaggioDiErrore As String = ""
                )
        'errore di I/O su file ...
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        ' A common block (FILE, POSSIBLE CAUSE, the caller's message, REMEDY) is built first, and
        ' each of codes 1 to 5 then appends its own remedy, so those codes share one layout and
        ' differ only in the last part.
        Dim sTitolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK
        sTitolo = "ERRORE n° " & N.ToString() & " in lettura file."

        ' For ErroreIO(3, "dati.par", "msg") the text is "FILE  : DATI.PAR", a blank line,
        ' "POSSIBILE CAUSA:", a blank line, "msg", three blank lines (aCapo twice), "RIMEDIO :", a
        ' blank line and the remedy; the title is "ERRORE n° 3 in lettura file.".
        TestoDellAvviso = "FILE  : " & NomeFile.ToUpper & aCapo
        TestoDellAvviso = TestoDellAvviso & "POSSIBILE CAUSA:" & aCapo
        TestoDellAvviso = TestoDellAvviso & MessaggioDiErrore & aCapo & aCapo
        TestoDellAvviso = TestoDellAvviso & "RIMEDIO :" & aCapo

        Select Case N
            Case 1
                TestoDellAvviso = TestoDellAvviso & "Uscire dalla procedura." & aCapo
                TestoDellAvviso = TestoDellAvviso & "Cancellare il file nella cartella di PIA."
            Case 2
                TestoDellAvviso = TestoDellAvviso & "Uscire dalla procedura." & aCapo
                TestoDellAvviso = TestoDellAvviso & "Sostituire il file con l'originale dell'installazione iniziale."
            Case 3
                TestoDellAvviso = TestoDellAvviso & "Ridare i dati come NUOVA PARCELLA e riprovare."
            Case 4
                TestoDellAvviso = TestoDellAvviso & "Ridare i dati come NUOVA RICHIESTA e riprovare."
            Case 5
                ' Code 5 is the only code that reports a write failure, so it replaces the reading
                ' title set above.
                sTitolo = "ERRORE n° " & N.ToString() & " in scrittura file."
                TestoDellAvviso = TestoDellAvviso & "Chiudere la procedura e rimuovere la causa."
            Case 6
                ' Code 6 discards the common block and rebuilds it with the fixed name tempPIA in
                ' place of NomeFile, keeping the caller's message.
                TestoDellAvviso = "FILE  : tempPIA." & aCapo
                TestoDellAvviso = TestoDellAvviso & "POSSIBILE CAUSA:" & aCapo
                TestoDellAvviso = TestoDellAvviso & MessaggioDiErrore & aCapo & aCapo
                TestoDellAvviso = TestoDellAvviso & "RIMEDIO:" & aCapo
                TestoDellAvviso = TestoDellAvviso & "Chiudere la procedura e rimuovere la causa."
            Case Else
                ' Unknown codes drop the common block, the file name and the caller's message,
                ' replacing both title and text with the fallback.
                sTitolo = "ERRORE n° " & N.ToString() & " di I/O su file"
                TestoDellAvviso = "Il messaggio relativo all'ERRORE di I/O n° " & N.ToString() &
                    aCapo & "non è disponibile!" &
                    aCapo & "Pregasi segnalare il numero riportato al fornitore della Procedura."

        End Select

        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

    End Sub

    ' ==========================================================================================
    Sub Stoppa(
                    ByVal N As Integer,
                    Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.Error,
                    Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK
                )
        ' emette un messaggio in posizione centrale che informa l'utente di
        ' errore irreparabile dovuto alla impossibilità da parte della
        ' procedura di poter continuare correttamente, per la qual cosa
        ' va cancellata

        Dim sTitolo As String = "LA PROCEDURA SARÀ INTERROTTA! ! !"

        ' Fixed title with the icon and buttons from the caller; whichever button is pressed, the
        ' End statement after the box follows.
        Select Case N
            Case 1
                ' Codes 1 and 2 describe system settings the program needs: a resolution of at
                ' least 1024x768 with small fonts, and the comma as the decimal separator.
                TestoDellAvviso =
                    "LA PROCEDURA NON È IN GRADO DI OPERARE SUL SISTEMA IN USO. " & aCapo &
                    "Impostare la risoluzione ad almeno 1024x768 e la dimensione" & aCapo &
                    "dei caratteri a piccoli, prima di lanciarla nuovamente.    "

            Case 2
                TestoDellAvviso =
                    "LA PROCEDURA NON È IN GRADO DI OPERARE SUL SISTEMA IN USO. " & aCapo &
                    "Impostare in Opzioni Internazionali la virgola come separatore dei decimali."

            Case Else
                TestoDellAvviso =
                    "Il messaggio relativo all'INTERRUZIONE n° " & N.ToString() &
                    aCapo & "non è disponibile!" &
                    aCapo & "Pregasi segnalare il numero riportato al fornitore della Procedura."

        End Select

        ' Once the user closes the box, the End statement stops the application at once, so a call
        ' to Stoppa never returns and no further code in the caller runs.
        MessageBox.Show(TestoDellAvviso, sTitolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

        End

    End Sub

    ' ===================================================================================================
    Function Domanda(ByVal N As Byte) As DialogResult
        ' visualizza un messaggio con risposta si-no ed esce con il risultato

        Dim sTitolo As String = "OCCORRE OPERARE UNA SCELTA!"
        ' This is the only routine that returns the user's choice, as the DialogResult from
        ' MessageBox.Show: Yes or No, or Abort, Retry or Ignore for codes 13 and 14; Button1 (Yes)
        ' is the default unless a case changes it.
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Question
        Dim RispostaDefault As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
        ' Local pair of line feeds that shadows the module field of the same name and value.
        Dim aCapo As String = vbLf & vbLf
        ' Starts empty, so a code with no case (2, 7, 9, 12, or anything above 15) shows a Yes/No
        ' box with no question text.
        Dim TestoDomanda As String = ""

        Select Case N
            Case 0
                TestoDomanda =
                    "Accetti che i programmi                    " & aCapo &
                    "WORD                                       " & vbLf &
                    "NOTEPAD                                    " & aCapo &
                    "con cui è possibile interfacciare PIA      " & aCapo &
                    "siano cercati sul computer in uso ?        "

            Case 1
                TestoDomanda = "            Si è nelle condizioni di INCARICO PARZIALE.              " &
                                aCapo &
                               "Desideri che l'onorario sia calcolato con la relativa MAGGIORAZIONE ?"
                ' Code 1 makes No (Button2) the default, so pressing Enter declines the surcharge.
                RispostaDefault = MessageBoxDefaultButton.Button2

            Case 3
                TestoDomanda = "Non è stato inserito alcun tecnico." &
                                aCapo &
                               "CONTINUO ?"

            Case 4
                TestoDomanda =
                    "L'importo fornito sarà sommato a quello del lotto precedente," & aCapo &
                    "    dato che gli altri parametri non sono stati cambiati.   " & aCapo &
                    "CONTINUO ?"

            Case 5
                TestoDomanda =
                    "Se abbandoni, i dati introdotti e/o variati non saranno salvati." &
                    aCapo &
                    "Sei sicuro di voler abbandonare?"
                ' Abandoning loses data that has not been saved, so No is the default here as
                ' well.
                RispostaDefault = MessageBoxDefaultButton.Button2

            Case 6
                TestoDomanda =
                    "La PERCENTUALE per studio stratografico è INFERIORE al MINIMO!" &
                    aCapo & "     Sarà posta automaticamente pari al 10%" &
                    aCapo & "ACCETTI ?"

            Case 8
                TestoDomanda =
                    "Desideri che i dati forniti siano salvati per future elaborazioni ?"
                ' The offer to save also defaults to No.
                RispostaDefault = MessageBoxDefaultButton.Button2

            Case 10
                TestoDomanda =
                    "IL CRITERIO DI CALCOLO DELLA PERCENTUALE PER I COMPENSI ACCESSORI   " &
                    aCapo &
                    "NON SEMBRA IN ACCORDO CON IL TIPO DI PARCELLA DA CALCOLARE.         " &
                    aCapo &
                    "Vuoi CAMBIARLO ?                                                    "

            Case 11
                TestoDomanda =
                    "L'IMPORTO DELLE STRUTTURE DI CUI SI SONO REVISIONATI" & aCapo &
                    "I CALCOLI STATICI È DIVERSO DA QUELLO DEL COLLAUDO  " & aCapo &
                    "POSSO CONTINUARE ?"

            Case 13
                ' ATTENZIONE: se non è in linea con la chiave hardlock abbandona il programma
                Pulsante = MessageBoxButtons.AbortRetryIgnore
                Icona = MessageBoxIcon.Warning
                TestoDomanda =
                    "              LA PROCEDURA NON È OPERATIVA.                 " &
                    aCapo &
                    "         LA VERSIONE IN USO NON È AUTORIZZATA.              " &
                    aCapo &
                    "Il File di autorizzazione PIA.KEY  non è stato trovato      " &
                    aCapo &
                    "o non contiene l'autorizzazione per la versione in uso.     " &
                    aCapo &
                    "La procedura opererà in modalità dimostrativa.              " &
                    aCapo &
                    "Per Continuare in tale modalità  premere IGNORA o RIPROVA.  " &
                    aCapo &
                    "Per Uscire, ed aver modo di copiare nella cartella di PIA il" &
                    aCapo &
                    "file di autorizzazione corretto, premere TERMINA/INTERROMPI."

            Case 14
                ' ATTENZIONE: se non è in linea con la chiave hardlock abbandona il programma
                Pulsante = MessageBoxButtons.AbortRetryIgnore
                Icona = MessageBoxIcon.Warning
                TestoDomanda =
                    "              LA PROCEDURA NON È OPERATIVA.                 " &
                    aCapo &
                    "         LA CHIAVE HARDLOCK NON È QUELLA CORRETTA.          " &
                    aCapo &
                    "La procedura opererà in modalità dimostrativa.              " &
                    aCapo &
                    "Per Continuare in tale modalità  premere IGNORA o RIPROVA.  " &
                    aCapo &
                    "Per Uscire ed aver modo di inserire la chiave corretta, dopo" &
                    aCapo &
                    "aver spento il computer, premere TERMINA/INTERROMPI.        "

            Case 15
                TestoDomanda =
                    "Desideri visualizzare il manuale ?"

        End Select

        ' The default button chosen above gets the focus, so pressing Enter returns its result.
        Return MessageBox.Show(TestoDomanda, sTitolo, Pulsante, Icona, RispostaDefault)

    End Function
    ' ========================================================================================================
    Sub vediHELP(ByVal QuadroPadre As Form, ByVal Index As Integer,
                Optional ByVal BloccareTutto As Boolean = False)
        ' si occupa della attivazione della guida in linea in dipendenza 
        ' dell'index emesso

        If Not gHELP Then
            ' With gHELP False the routine only shows warning 2 and returns, without opening
            ' anything.
            PiaRutine_Segnalazioni.Avvertenza(2, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim ArgomentoCercato As String
        ' gsCartellaPia is joined directly to the file name, so it must already end with a path
        ' separator; the main manual is the default volume, and only indexes 1 and 2 switch to
        ' another file.
        Dim NomeVolumeHELP As String = gsCartellaPia & "Manuale.chm"
        Dim ContenutoDiManuale As Process

        ' Index selects the topic page inside the volume: small numbers for the cover, the general
        ' pages and the notes, 16xx and 17xx for pages of chapters 16 and 17 (1607 gives "capitolo
        ' 16\P07.htm"), and 2000 for a page of chapter 13.
        Select Case Index

            Case 0 ' COPERTINA
                ArgomentoCercato = "copertina.htm"
            Case 1 ' LEGISLAZIONE
                NomeVolumeHELP = gsCartellaPia & "legislazione.chm"
                ArgomentoCercato = "cronologia.htm"
            Case 2 ' inarcassa
                NomeVolumeHELP = gsCartellaPia & "inarcassa.chm"
                ArgomentoCercato = "cronologia.htm"
            Case 3 ' CARICA
                ArgomentoCercato = "capitolo 1\P15.htm"
            Case 10 ' INCARICO PROFESSIONALE
                ArgomentoCercato = "capitolo 3\P05.htm"
            Case 11 ' DATI PARCELLA
                ArgomentoCercato = "capitolo 3\P03.htm"
            ' --- LE NOTE
            Case 20 ' NOTE GENERICHE
                ArgomentoCercato = "NOTE\manualeNota003.htm"
            Case 21 ' NOTE0001
                ArgomentoCercato = "NOTE\manualeNota001.htm"
            Case 22 ' NOTE0004
                ArgomentoCercato = "NOTE\manualeNota004.htm"
            ' --- RICHIESTA PARCELLA
            Case 1601
                ArgomentoCercato = "capitolo 16\P01.htm" 'TIPO PARCELLA
            Case 1602
                ArgomentoCercato = "capitolo 16\P02.htm" ' PRESTAZIONI
            Case 1603
                ArgomentoCercato = "capitolo 16\P03.htm" ' FORMA PARCELLA
            Case 1604
                ArgomentoCercato = "capitolo 16\P04.htm" 'Tecnici
            Case 1605
                ArgomentoCercato = "capitolo 16\P05.htm" 'Prestazioni Secondarie
            Case 1607
                ArgomentoCercato = "capitolo 16\P07.htm" ' LOTTI
            Case 1608
                ArgomentoCercato = "capitolo 16\P08.htm"
            Case 1610
                ArgomentoCercato = "capitolo 16\P10.htm"
            Case 1612
                ArgomentoCercato = "capitolo 16\P12.htm"
            Case 1614
                ArgomentoCercato = "capitolo 16\P14.htm"
            Case 1615
                ArgomentoCercato = "capitolo 16\P15.htm"
            Case 1616
                ArgomentoCercato = "capitolo 16\P16.htm"
            Case 1617
                ArgomentoCercato = "capitolo 16\P17.htm"
            Case 1618
                ArgomentoCercato = "capitolo 16\P18.htm" 'ColloSicurezza
            Case 1619
                ArgomentoCercato = "capitolo 16\P19.htm" ' SpeseVive
            Case 1620
                ArgomentoCercato = "capitolo 16\P20.htm" ' ALTRO
                ' --- DATI LETTERA
            Case 1703
                ArgomentoCercato = "capitolo 17\P03.htm"
            Case 1706
                ArgomentoCercato = "capitolo 17\P06.htm"
            Case 2000
                ArgomentoCercato = "capitolo 13\P17.htm" 'OSSERVAZIONI

            Case Else
                ' An index with no page shows warning 1 and returns before any help opens.
                Avvertenza(1, MessageBoxIcon.Warning)
                Exit Sub
        End Select

        ' In blocking mode the volume is started as a separate process, and this thread waits
        ' first for it to become idle and then for it to exit, so the calling window stays
        ' unresponsive while the manual is open; ArgomentoCercato is not passed in this mode, so
        ' the volume opens at its default page.
        If BloccareTutto Then
            ContenutoDiManuale = Process.Start(NomeVolumeHELP)
            ContenutoDiManuale.WaitForInputIdle()
            ContenutoDiManuale.WaitForExit()
            ContenutoDiManuale.Dispose()

        Else
            ' Otherwise Help.ShowHelp opens the chosen topic inside the volume with QuadroPadre as
            ' the parent and returns at once.
            Help.ShowHelp(QuadroPadre, NomeVolumeHELP, HelpNavigator.Topic, ArgomentoCercato)
        End If


    End Sub

End Module
