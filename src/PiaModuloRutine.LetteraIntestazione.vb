' Produces RTF-formatted documents for a professional's fee statement ("parcella").
' GeneraLetteraTrasmissione reads three files in a fixed order: the letter data file, UTENTE.PER
' in gsCartellaPia, and the description file whose path the data file names. It then writes a
' request letter to a new .DOC file beside that description file. StampaIntestazione reads
' UTENTE.PER again and appends a heading section to the output channel already held in
' giFileOutput. Both methods share module state (gsCartellaPia, giFileOutput, gcsTassaParerePF)
' and emit text through the module's Stampa_/Varia_Font helpers, which receive RTF control words
' such as \b and \fs20 inline.
Imports System.IO

Partial Module PiaModuloRutine

    ''' <summary>
    ''' Results come back only through the ByRef arguments. FileOutputLettera is set only after all
    ''' three input files have been read. LetteraGenerata turns True only when the whole letter has
    ''' been written. Each failure reports through an error routine and exits early.
    ''' </summary>
    Sub GeneraLetteraTrasmissione(ByVal FileDatiLettera As String, ByRef FileOutputLettera As String, ByRef LetteraGenerata As Boolean)
        ' The Italian codice fiscale stores the birth day in characters 10-11 and adds 40 for
        ' women. A value above this constant therefore selects the feminine wording.
        Const AggiuntaGiornoDonne As Integer = 40
        Const LunghezzaCodiceFiscale As Integer = 16
        'LETTURA FILE CONTENENTE I DATI DELLA LETTERA
        Dim sProvinciaOrdine As String
        Dim sRateizzazione As String
        Dim NrNumeroParcella As String
        Dim NrDataParcella As String
        Dim AltreInfo As String = ""
        Dim sFileDocumentazi As String = ""
        ' NrDocumentazione is the upper bound of NoteDocumentazione, not its count, so
        ' NrDocumentazione + 1 note lines are read.
        Dim NrDocumentazione, UltimaRiga As Short

        'LETTURA FILE CONTENTENTE LA DOCUMENTAZIONE RICEVUTA
        Dim NoteDocumentazione() As String
        'LETTURA FILE UTENTE.PER
        Dim sDgnNominativo As String
        Dim sDgnIndirizzo As String
        Dim sDgnCap As String
        Dim sDgnLuogo As String
        Dim sDgnProvincia As String
        Dim sDgnTelefono As String
        Dim sDgnFax As String
        Dim sDgnEmail As String
        Dim sDgnCodFisc As String
        Dim sDgnPartIVA As String
        Dim sDgnProvinciaAlbo As String
        Dim sDgnNrIscrzAIA As String
        Dim sDgnAreaLavoro As String
        'LETTURA FILE NOMEFILE.DES
        Dim sCommittente As String
        Dim sDescrizioneLavoro As String

        Dim sTitoloProfessionale As String
        Dim Indice As Integer
        Dim i As Short
        Dim Commenti As String

        ' These defaults are the masculine forms. They switch to feminine only when the fiscal
        ' code check below succeeds.
        Dim sPronomeSottosc As String
        Dim sAbbreviaIscrzione As String
        Dim sAbbreviaLo As String
        Dim sAbbreviaIl As String


        sRateizzazione = ""
        sDgnNominativo = ""
        sDgnIndirizzo = ""
        sDgnCap = ""
        sDgnLuogo = ""
        sDgnProvincia = ""
        sDgnTelefono = ""
        sDgnFax = ""
        sDgnEmail = ""
        sDgnCodFisc = ""
        sDgnPartIVA = ""
        sDgnProvinciaAlbo = ""
        sDgnNrIscrzAIA = ""
        sDgnAreaLavoro = ""
        Commenti = ""

        sPronomeSottosc = "Il sottoscritto"
        sAbbreviaIscrzione = "iscritto"
        sAbbreviaLo = "lo"
        sAbbreviaIl = "il"

        ' Set first so that every Exit Sub below leaves the caller seeing a failed generation.
        LetteraGenerata = False

        '*************************************************************************************************
        '*************************************************************************************************
        'LETTURA FILE CONTENENTE I DATI DELLA LETTERA
        Indice = FreeFile()
        Try
            ' The data file is read field by field: province of the Order, instalment flag,
            ' previous invoice number, invoice date, extra declaration, description file path,
            ' note upper bound, then the notes. Empty fields become X placeholders, so the letter
            ' still shows a visible gap.
            FileOpen(Indice, FileDatiLettera, OpenMode.Input)
            Input(Indice, Commenti)
            If Commenti <> "" Then
                sProvinciaOrdine = Commenti
            Else
                sProvinciaOrdine = "XXXXXXXXX"
            End If
            ' Taken as read with no placeholder. Only the exact value "SI" changes the letter
            ' later.
            Input(Indice, sRateizzazione)
            Input(Indice, Commenti)
            If Commenti <> "" Then
                NrNumeroParcella = Commenti
            Else
                NrNumeroParcella = "XX"
            End If
            Input(Indice, Commenti)
            If Commenti <> "" Then
                NrDataParcella = Commenti
            Else
                NrDataParcella = "XX-XX-XXXX"
            End If
            Input(Indice, AltreInfo)
            Input(Indice, sFileDocumentazi)
            Input(Indice, NrDocumentazione)
            ' With a bound of 2, for example, the array gets three slots and the loop reads three
            ' lines. A file with fewer lines makes Input throw, which ends in ErroreIO(4).
            ReDim NoteDocumentazione(NrDocumentazione)
            For i = 0 To NrDocumentazione
                Input(Indice, NoteDocumentazione(i))
            Next i
            FileClose(Indice)
        Catch ex As Exception
            FileClose(Indice)
            Call ErroreIO(4, "", "")
            Exit Sub
        End Try

        ' The description file is checked before UTENTE.PER is opened, so a missing path stops
        ' generation without touching any other file.
        If Not File.Exists(sFileDocumentazi) Then
            Call ErroreESISTENZA(1, sFileDocumentazi, "")
            Exit Sub
        End If

        '*************************************************************************************************
        '*************************************************************************************************
        'LETTURA FILE UTENTE.PER
        Indice = FreeFile()
        Try
            ' Field order in UTENTE.PER: a leading field that is discarded, the name, address and
            ' contact data, fiscal code, VAT number, province and number of the professional
            ' register, one more discarded field, then the work area.
            FileOpen(Indice, gsCartellaPia + "UTENTE.PER", OpenMode.Input)
            Input(Indice, vbNullString)
            Input(Indice, sDgnNominativo)
            Input(Indice, sDgnIndirizzo)
            Input(Indice, sDgnCap)
            Input(Indice, sDgnLuogo)
            Input(Indice, sDgnProvincia)
            Input(Indice, sDgnTelefono)
            Input(Indice, sDgnFax)
            Input(Indice, sDgnEmail)
            Input(Indice, sDgnCodFisc)
            Input(Indice, sDgnPartIVA)
            Input(Indice, sDgnProvinciaAlbo)
            Input(Indice, sDgnNrIscrzAIA)
            Input(Indice, vbNullString)
            Input(Indice, sDgnAreaLavoro)
            FileClose(Indice)
        Catch ex As Exception
            FileClose(Indice)
            Call ErroreIO(1, "UTENTE.PER", ex.Message)
            Exit Sub
        End Try

        ' Spaces are removed so that a code typed with separators still measures 16 characters and
        ' passes the length test.
        sDgnCodFisc = sDgnCodFisc.Replace(" ", "") 'ELIMINA GLI SPAZI
        If sDgnCodFisc.Length = LunghezzaCodiceFiscale Then
            ' Characters at zero-based positions 9 and 10 are the day digits. For example, "45"
            ' gives 45 > 40 and the feminine forms, while "05" keeps the masculine ones. Codes of
            ' any other length keep the defaults.
            If CInt(sDgnCodFisc.Substring(9, 2)) > AggiuntaGiornoDonne Then
                sPronomeSottosc = "La sottoscritta"
                sAbbreviaIscrzione = "iscritta"
                sAbbreviaLo = "la"
                sAbbreviaIl = "la"
            End If
        End If
        '*************************************************************************************************
        '*************************************************************************************************
        'LETTURA FILE NOMEFILE.DES
        Indice = FreeFile()
        Try
            FileOpen(Indice, sFileDocumentazi, OpenMode.Input)
            ' The first field of the description file is read and discarded.
            Input(Indice, vbNullString)
            ' The data file gives each section as its upper bound and its lines
            ' (ScriveDatiIntestazione): the first line of the client and of the work are taken.
            Input(Indice, UltimaRiga)
            Input(Indice, Commenti)
            If Commenti <> "" Then
                sCommittente = Commenti
            Else
                sCommittente = "YYYYYYYY YYYYYYY"
            End If
            For i = 1 To UltimaRiga + 1
                Input(Indice, vbNullString)
            Next i
            Input(Indice, Commenti)
            If Commenti <> "" Then
                sDescrizioneLavoro = Commenti
            Else
                sDescrizioneLavoro = "             "
            End If
            FileClose(Indice)
        Catch ex As Exception
            FileClose(Indice)
            Call ErroreIO(3, sFileDocumentazi, ex.Message)
            Exit Sub
        End Try

        '*************************************************************************************************
        '*************************************************************************************************
        'APERTURA FILE DESTINAZIONE
        FileOutputLettera = Path.GetDirectoryName(sFileDocumentazi) + "\Richiesta per parcella " + Path.GetFileNameWithoutExtension(sFileDocumentazi) + ".DOC"
        ' giFileOutput is module-level state. Most helpers are handed it explicitly, but
        ' StampaLinea receives only the text.
        giFileOutput = FreeFile()
        ' The comparison is ordinal and case-sensitive. Only a work area starting with uppercase
        ' "A" gives the architect title; anything else, including an empty value, gives engineer.
        If sDgnAreaLavoro.StartsWith("A", StringComparison.Ordinal) Then
            sTitoloProfessionale = "dott. arch. "
        Else
            sTitoloProfessionale = "dott. ing. "
        End If
        Try
            FileOpen(giFileOutput, FileOutputLettera, OpenMode.Output)
            'Intestazione
            Call Scrivi_HEADERFileStampa(giFileOutput, "L")
            Call Varia_Font(giFileOutput, "\cf1\b\f1\fs20 ")
            Call StampaLinea(sTitoloProfessionale + "\fs28 " + sDgnNominativo)
            Call Varia_Font(giFileOutput, "\cf1\b\f1\fs20 ")
            Call StampaLinea(sDgnIndirizzo)
            Call StampaLinea(sDgnCap & " " & sDgnLuogo & " (" & sDgnProvincia & ")")
            Call Varia_Font(giFileOutput, "\cf1\b\f1\fs16 ")
            Call StampaLinea("\b0 Tel.: \b " & sDgnTelefono & "\b0   Fax : \b " & sDgnFax)
            Call StampaLinea("\b0 e-mail : \b " & sDgnEmail)
            Call StampaLinea("\b0 C.F. : \b " & sDgnCodFisc & "\b0   Part. IVA : \b " & sDgnPartIVA)
            Call Stampa_RigheVuote(giFileOutput, 4)
            '*********************************************************************************************
            Print(giFileOutput, "\pard\cf0\b\f0\fs24 ")
            Print(giFileOutput, "\li400\ri0\qr ")
            ' The Order's name is built by dropping the last letter of the work area and adding
            ' "I". For example, "Ingegnere" becomes "INGEGNERI". An empty work area makes
            ' Substring throw, which goes to the Catch below.
            Call Stampa_Paragrafo(giFileOutput, 0, "Al PRESIDENTE dell'ORDINE degli " & sDgnAreaLavoro.Substring(0, sDgnAreaLavoro.Length - 1).ToUpper() & "I", False)
            Call Stampa_Paragrafo(giFileOutput, 0, "della PROVINCIA di " & sProvinciaOrdine, False)
            PrintLine(giFileOutput, "\b0\pard")
            Call Stampa_RigheVuote(giFileOutput, 3)
            PrintLine(giFileOutput, "\li400\ri0\qj")
            Commenti = sPronomeSottosc & " " & sTitoloProfessionale & "\b " & sDgnNominativo & "\b0 , "
            ' The comparison ignores case. A register in the same province as the Order is called
            ' "codesto Albo"; otherwise the register's province is named.
            If sProvinciaOrdine.ToUpper() = sDgnProvinciaAlbo.ToUpper() Then
                Commenti += sAbbreviaIscrzione & " presso codesto Albo al numero \b " & sDgnNrIscrzAIA & "\b0 , "
            Else
                Commenti += sAbbreviaIscrzione & " presso l'Albo di \b " & sDgnProvinciaAlbo.ToUpper() & " \b0 al numero \b " & sDgnNrIscrzAIA & "\b0 , "
            End If
            Commenti += "chiede la liquidazione dell'allegata parcella relativa alla prestazioni professionali riguardanti "
            Commenti += "\b " & sDescrizioneLavoro & "\b0 ."
            Call Stampa_Paragrafo(giFileOutput, 0, Commenti, False)
            Call Stampa_RigheVuote(giFileOutput, 1)
            '*********************************************************************************************
            PrintLine(giFileOutput, "\li400\ri0\qj")
            Call Stampa_Paragrafo(giFileOutput, 0, "Le prestazioni sono state espletata in seguito all'incarico (verbale - scritto) conferitogli da \b " & sCommittente & "\b0 .", False)
            Call Stampa_RigheVuote(giFileOutput, 1)
            ' Only the exact uppercase "SI" cites the earlier invoice number and date. Any other
            ' value, including "si", prints the sentence saying there is no related invoice.
            Select Case sRateizzazione
                Case "SI"
                    Commenti = "La presente parcella ha riferimento con una altra parcella già liquidata da codesto Ordine "
                    Commenti += "e precisamente la n. \b " & NrNumeroParcella & "\b0  del \b " & NrDataParcella & "\b0 ."
                    Call Stampa_Paragrafo(giFileOutput, 0, Commenti, False)
                    Call Stampa_Paragrafo(giFileOutput, 0, "Dall'importo totale per onorari e spese si è detratta sotto la dizione di acconti ricevuti \b  solo \b0 l' importo totale già liquidato da codesto spettabile Ordine per l'incarico in oggetto.", False)
                Case Else
                    Call Stampa_Paragrafo(giFileOutput, 0, "La presente parcella non ha riferimento con altre parcelle già liquidate.", False)
            End Select
            Call Stampa_RigheVuote(giFileOutput, 1)
            Call Stampa_Paragrafo(giFileOutput, 0, sPronomeSottosc & " dichiara di essere \b " & AltreInfo.ToUpper() & " \b0 .", False)
            Call Stampa_RigheVuote(giFileOutput, 1)
            ' A zero upper bound leaves out the whole attachments block. Otherwise every non-empty
            ' note from index 0 upward becomes a dash item under a left indent.
            If NrDocumentazione <> 0 Then
                Call Stampa_Paragrafo(giFileOutput, 0, sPronomeSottosc & " consapevole delle responsabilità conseguenti l'autocertificazione di cui sopra allega alla domanda i seguenti documenti :", False)
                Print(giFileOutput, "\li800\ri0\ql ")
                For i = 0 To NrDocumentazione
                    If NoteDocumentazione(i) <> "" Then
                        Call Stampa_Paragrafo(giFileOutput, 0, "- " & NoteDocumentazione(i) & ".", False)
                    End If
                Next i
            End If
            Print(giFileOutput, "\li400\ri0\qj ")
            Call Stampa_RigheVuote(giFileOutput, 1)
            Call Stampa_Paragrafo(giFileOutput, 0, "A richiesta della commissione Parcelle si impegna comunque a fornire i dati di ulteriori elementi dalla stessa richieste riguardanti la documentazione prodotta e le prestazioni fornite.", False)
            Call Stampa_RigheVuote(giFileOutput, 1)
            ' A zero fixed fee leaves dotted blanks to fill in by hand. Otherwise the amount is
            ' formatted by sTronca and spelled out by ImportoInLettere.
            If gcsTassaParerePF = 0 Then
                Commenti = " ......... (Euro .........../..)"
            Else
                Commenti = sTronca(gcsTassaParerePF, -2) & " (Euro " & ImportoInLettere(gcsTassaParerePF) & " )"
            End If
            Call Stampa_Paragrafo(giFileOutput, 0, "Contestualmente alla presente " & sAbbreviaLo & " scrivente versa \b € " & Commenti & "\b0  quale diritto fisso per la liquidazione dell'Ordine, somma eventualmente aggiornabile in base alle risultanze della liquidazione stessa.", False)
            Print(giFileOutput, "\li400\ri0\ql ")
            Call Stampa_RigheVuote(giFileOutput, 1)
            Call Stampa_Paragrafo(giFileOutput, 0, "Distinti saluti.", False)
            Call Stampa_RigheVuote(giFileOutput, 1)
            If sDgnLuogo <> "" Then
                ' The place line is printed only when a locality is known. The date uses the
                ' current culture's day and month names, with a two-digit day and a four-digit
                ' year.
                Call Stampa_Paragrafo(giFileOutput, 0, sDgnLuogo.Trim(" "c) & ", lì " & Now.ToString("dddd dd MMMM yyyy"), False)
            End If
            Call Stampa_RigheVuote(giFileOutput, 1)
            ' Both signature lines are centred with the same 4500 value and differ only in text.
            ' The first uses the gendered article in uppercase.
            Call Stampa_StringaCentrata(giFileOutput, sAbbreviaIl.ToUpper() & " PROFESSIONISTA RICHIEDENTE", 4500, False, False, 20, 20)
            Call Stampa_StringaCentrata(giFileOutput, sTitoloProfessionale & "\b " & sDgnNominativo & "\b0", 4500, False, False, 20, 20)
            Call Finalizza_FileRTF(giFileOutput)
            FileClose(giFileOutput)
        Catch ex As Exception
            ' On this path FileOutputLettera already holds the target path, but LetteraGenerata
            ' stays False, so callers must check the flag rather than the path.
            ChiudiFileDopoErrore(giFileOutput)
            Call Errore(1, "", "")
            Exit Sub
        End Try
        '*********************************************************************************************
        LetteraGenerata = True
    End Sub

    '*************************************************************************************************
    '*************************************************************************************************
    Public Function StampaIntestazione(ByRef Committente As String(), ByRef Lavoro As String(), ByRef Documentazione As String(), ByRef Note As String(), Optional ByVal TipologiaParcella As String = "", Optional ByVal CommissioneCollaudo As Boolean = False, Optional ByVal Liquidazione As Boolean = False, Optional ByVal Legge As Byte = 0) As Boolean
        Dim Indice As Integer
        Dim i As Integer
        Dim TitoloStudio As String = ""
        Dim Cognome As String = ""
        Dim Commenti As String = ""
        Dim er As String = ""

        Try
            'LETTURA FILE UTENTE.PER
            Indice = FreeFile()
            Try
                FileOpen(Indice, gsCartellaPia + "UTENTE.PER", OpenMode.Input)
                Input(Indice, er)
                ' Surname and degree are read only when the first field is exactly
                ' "Professionista". After the surname, 12 fields are skipped, which lands on the
                ' same field GeneraLetteraTrasmissione reads as the work area. Otherwise the
                ' surname is blank and TitoloStudio stays empty.
                If er = "Professionista" Then
                    Input(Indice, Cognome)
                    For i = 1 To 12
                        Input(Indice, vbNullString)
                    Next
                    Input(Indice, TitoloStudio)
                Else
                    Cognome = "            "
                End If
                FileClose(Indice)
            Catch ex As Exception
                FileClose(Indice)
                Call ErroreIO(1, "UTENTE.PER", ex.Message)
                Return False
            End Try
            '*********************************************************************************************
            Indice = Committente.GetUpperBound(0)
            Dim nIndice As Integer = Lavoro.GetUpperBound(0)
            Dim nIndice1 As Integer = Documentazione.GetUpperBound(0)
            Dim nIndice2 As Integer = Note.GetUpperBound(0)
            ' A single empty client line is replaced with spaces, so the printed sentence keeps a
            ' blank to fill in.
            If Indice = 0 Then
                If Committente(0) = "" Then
                    Committente(0) = "                                "
                End If
            End If
            Call Scrivi_HEADERFileStampa(giFileOutput, "P")
            ' Liquidazione selects both the title and the legal reference printed below it. For a
            ' liquidation, Legge 0 cites the first decree and any other value cites the second.
            If Liquidazione = False Then
                Call Stampa_StringaCentrata(giFileOutput, "PARCELLA DELLE COMPETENZE PROFESSIONALI", 0, True, True, 20, 20)
            Else
                Call Stampa_StringaCentrata(giFileOutput, "LIQUIDAZIONE DELLE COMPETENZE PROFESSIONALI", 0, True, True, 20, 20)
            End If
            Call Varia_Font(giFileOutput, "\cf1\f1\fs16 ")
            If Liquidazione = False Then
                Call Stampa_StringaCentrata(giFileOutput, "(Legge 2-marzo-1949 n.° 143 e successive modifiche ed integrazioni)", 0, False, False, 20, 20)
            Else
                If Legge = 0 Then
                    Call Stampa_StringaCentrata(giFileOutput, "(D.M. 140/2012 e successive modifiche ed integrazioni)", 0, False, False, 20, 20)
                Else
                    Call Stampa_StringaCentrata(giFileOutput, "(D.M. 143/2013 e successive modifiche ed integrazioni)", 0, False, False, 20, 20)
                End If
            End If
            Call Stampa_RigheVuote(giFileOutput, 1)
            Call Varia_Font(giFileOutput, "\cf1\f1\fs20 ")
            Commenti = ""
            ' Each line is added with a leading space, so the lines read as one sentence in the
            ' paragraph.
            For i = 0 To Indice
                Commenti += " " + Committente(i)
            Next
            If CommissioneCollaudo = False Then
                Commenti = "dovute da \b " & Commenti & "\b0  all' " & TitoloStudio & "\b  " & Cognome & "\b0  per le prestazioni sotto elencate e concernenti "
            Else
                Commenti = "dovute da \b " & Commenti & "\b0  alla Commissione di Collaudo, costituita dall' " & TitoloStudio & "\b  " & Cognome & "\b0 , da .........., per le prestazioni sotto elencate e concernenti "
            End If
            Call Stampa_Paragrafo(giFileOutput, 0, Commenti, False)
            Commenti = ""
            If nIndice = 0 Then
                If Lavoro(0) = "" Then
                    ' The caller's array is replaced with a one-slot array holding spaces, because
                    ' Lavoro is ByRef.
                    ReDim Lavoro(0)
                    Lavoro(0) = "                             "
                End If
            End If
            For i = 0 To nIndice
                Commenti += " " + Lavoro(i)
            Next
            ' A trailing period is added when missing: " Ristrutturazione" becomes "
            ' Ristrutturazione.". An empty Lavoro array leaves Commenti empty, so Substring throws
            ' and the function returns False.
            If Commenti.Substring(Commenti.Length - 1, 1) <> "." Then
                Commenti += "."
            End If
            Call Stampa_Paragrafo(giFileOutput, 0, Commenti, True)
            Commenti = ""
            For i = 0 To nIndice1
                Commenti += " " + Documentazione(i)
            Next
            ' Trimming makes an array of empty strings print nothing, instead of printing an empty
            ' assignment sentence.
            Commenti = Commenti.Trim
            If Commenti.Length <> 0 Then
                Commenti = "Le prestazioni sono state espletate in seguito ad incarico ricevuto con \b " & Commenti & "\b0 ."
                Call Stampa_Paragrafo(giFileOutput, 0, Commenti, False)
            End If
            '*********************************************************************************************
            If nIndice2 >= 0 Then
                If Note(0) <> "" Then
                    Call Stampa_Paragrafo(giFileOutput, 0, "Si segnala inoltre che", False)
                End If
                For i = 0 To nIndice2
                    If Note(i) <> "" Then
                        Call Stampa_Paragrafo(giFileOutput, 0, "- " & Note(i) & ".", False)
                    End If
                Next
            End If
            '*********************************************************************************************
            If TipologiaParcella <> "" Then
                Select Case TipologiaParcella
                    Case "NORMALE"
                        Call Stampa_Paragrafo(giFileOutput, 0, "La Parcella è calcolata per prestazioni ancora in corso di svolgimento.", False)
                    Case "CONSUNTIVA"
                        Call Stampa_Paragrafo(giFileOutput, 0, "La Parcella è calcolata per prestazioni completate.", False)
                    Case "INTERROTTA"
                        Call Stampa_Paragrafo(giFileOutput, 0, "La Parcella è calcolata per prestazioni interrotte.", False)
                    Case "SCISSA"
                        Call Stampa_Paragrafo(giFileOutput, 0, "La Parcella è calcolata per prestazioni ancora in corso di svolgimento.", False)
                End Select
            End If
            Call Varia_Font(giFileOutput, "\cf0\f0\fs20 ")
            PrintLine(giFileOutput, "\pard")
            Call Stampa_RigheVuote(giFileOutput, 1)
            '*********************************************************************************************
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
