Module PiaRutine_Riutilizzabili

    Public Sub VisitaSito(ByRef pLink As LinkLabel)

        'Try/Catch è inserito perché potrebbe non esserci connessione internet
        Try
            ' The link is marked visited before the attempt, so it stays marked even when the site
            ' cannot be opened. Any exception gets the same message.
            pLink.LinkVisited = True
            System.Diagnostics.Process.Start("http://www.fornitore.example")
        Catch ex As Exception
            MessageBox.Show("Impossibile accedere al sito.")
        End Try

    End Sub

    ''' <summary>
    ''' The string is the major version plus the minor padded to two digits: 3.5 gives "3.05" and
    ''' 3.12 gives "3.12". Build and revision are left out.
    ''' </summary>
    Public Function StringaDellaVersione() As String

        Dim RitornoStringaFunzione As String = ""

        RitornoStringaFunzione = My.Application.Info.Version.Major.ToString()

        If My.Application.Info.Version.Minor.ToString().Length < 2 Then

            RitornoStringaFunzione &= ".0" & My.Application.Info.Version.Minor.ToString()

        Else

            RitornoStringaFunzione &= "." & My.Application.Info.Version.Minor.ToString()

        End If

        Return RitornoStringaFunzione

    End Function

    ''' <summary>
    ''' Each call prepends spaces to the current Text, so call it once per title. A title wider than
    ''' the form gives a negative count, and New String throws once that count is below -12.
    ''' </summary>
    Public Sub CentraTitoloForm(ByRef pForm As Form, Optional ByVal SchermataIniziale As Boolean = False)

        Dim LunghezzaInPuntiDelTrattino As Single
        Dim LunghezzaTesto As Single
        Dim Spostamento As Integer
        Dim BordoDelleFinestre As Single
        Dim NumeroSpaziIniziali As Integer
        Dim DimensioneDelSegnaposto As Integer = 12
        Dim TipoCaratterePerStrumenti As String = "Segoe UI"
        Dim AltezzaCaratterePerStrumenti As Single = 9

        LunghezzaTesto = LunghezzaStringa(pForm.Text, TipoCaratterePerStrumenti, AltezzaCaratterePerStrumenti)
        LunghezzaInPuntiDelTrattino = LunghezzaStringa(" ", TipoCaratterePerStrumenti, AltezzaCaratterePerStrumenti)
        'Sono ipotizzabili alcune costanti che tengono conto del contorno, ma si
        'vanno a modificare, dimensioni e risoluzione dello schermo li fanno variare.
        BordoDelleFinestre = System.Windows.Forms.SystemInformation.Border3DSize.Width
        ' Example: a form 400 wide with border 2 and a title 100 pixels wide gives 148. With a
        ' 4-pixel space that is 37 spaces, plus the 12 of the placeholder.
        Spostamento = CInt((pForm.Width - 2 * BordoDelleFinestre - LunghezzaTesto) / 2)

        NumeroSpaziIniziali = CInt(Spostamento / LunghezzaInPuntiDelTrattino)
        'La microsoft alla fine ha voluto inserire anche un segnaposto in TESTA alla Stringa visualizzata nella TitleBar
        If NumeroSpaziIniziali + pForm.Text.Length < 255 - DimensioneDelSegnaposto Then
            pForm.Text = New String(" "c, NumeroSpaziIniziali + DimensioneDelSegnaposto) & pForm.Text
        Else
            ' This branch makes the whole title 254 characters long.
            pForm.Text = New String(" "c, 255 - 13 - pForm.Text.Length + DimensioneDelSegnaposto) & pForm.Text
        End If

    End Sub

    ''' <summary>
    ''' The {\rtf1 group opened here stays open, so the closing "}" has to be written after the
    ''' body. A Finalità other than "L", "P" or "R" writes neither a font table nor a right margin.
    ''' </summary>
    Public Sub Scrivi_HEADERFileStampa(ByVal nFile As Integer, ByVal Finalità As String)
        '---------------------------------------------------------------------
        'Descrizione : Scrive le righe iniziali del file di Stampa scrivendo
        '              le opzioni di formattazione
        'Parametri IN Uso Oppure :
        '                   - nFile     [Integer]
        '                                Identifica il numero del file
        '                   - Finalità [String]
        '                               Identifica lo Scopo della Stampa
        '---------------------------------------------------------------------
        Dim Stringa As String

        Stringa = ""
        Stringa = Stringa & "{\rtf1"
        Stringa = Stringa & "\ansi"
        Stringa = Stringa & "\ansicpg1252"
        Stringa = Stringa & "\deff0"

        'Lista dei font
        Select Case Finalità
            Case "L"
                Stringa = Stringa & "{\fonttbl{\f0\froman\fprq2\fcharset0 Times New Roman;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}"
            Case "P"
                Stringa = Stringa & "{\fonttbl{\f0\fmodern\fprq1\fcharset0 Courier New;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}"
            Case "R"
                Stringa = Stringa & "{\fonttbl{\f0\fmodern\fprq1\fcharset0 Courier New;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}"
        End Select

        Stringa = Stringa & "\viewkind1"
        Stringa = Stringa & "\uc1"
        Stringa = Stringa & "\pard"
        Stringa = Stringa & "\lang1040"
        ' \fs counts half points, so 24 is 12 points.
        Stringa = Stringa & "\f0\fs24\par"
        ' 11906 x 16838 twips is about A4 (210 x 297 mm at 567 twips per cm). The margins 1134,
        ' 1417, 1701 and 2268 are 2, 2.5, 3 and 4 cm.
        Stringa = Stringa & "\paperw11906"
        Stringa = Stringa & "\paperh16838"
        Stringa = Stringa & "\margl1134"
        Select Case Finalità
            Case "L"
                Stringa = Stringa & "\margr2268"
            Case "P"
                Stringa = Stringa & "\margr1701"
            Case "R"
                Stringa = Stringa & "\margr1701"
        End Select
        Stringa = Stringa & "\margt1417"
        Stringa = Stringa & "\margb1134"
        Stringa = Stringa & "\hyphauto1\hyphhot284\hyphconsec0\hyphcaps"
        PrintLine(nFile, Stringa)

    End Sub

    ''' <summary>
    ''' TAB pads with real spaces that RTF prints as text, so column alignment in these routines
    ''' holds only with the fixed-pitch Courier New of "P" and "R". Stringa goes into the file as it
    ''' is: "\", "{" and "}" in it are read as RTF.
    ''' </summary>
    Public Sub Stampa_Paragrafo(ByVal nFile As Integer, ByVal Tabulazione As Byte, ByVal Stringa As String, Optional ByVal Grassetto As Boolean = False)
        '---------------------------------------------------------------------
        'Descrizione : Scrive su un file una stringa di stampa
        '	            eventualmente grassettata.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer] Identifica il numero del file
        '                   - Tabulazione      [Byte]   Identifica il punto da cui parte la stampa
        '                   - Stringa          [String] Identifica il testo da stampare
        '                   - Grassetto        [Boolean]Identifica scrittura in grassetto
        '---------------------------------------------------------------------

        If Grassetto Then
            PrintLine(nFile, TAB(Tabulazione), "\b " & Stringa & "\b0 \par")
        Else
            PrintLine(nFile, TAB(Tabulazione), Stringa & "\par")
        End If
    End Sub

    Public Sub Scrivi_ParagrafoMarginato(ByVal nFile As Integer, ByVal ColonnaIniziale As Byte, ByVal Stringa As String, ByVal ColonnaFinale As Integer, Optional ByVal Grassetto As Boolean = False)

        Dim Passo As Integer
        Dim Stringa1 As String
        Dim MargineSinistroLetto As Integer
        Dim MargineDestroLetto As Integer

        ' Each column becomes 100 twips, so column 10 gives \li1000. \ri is measured from the
        ' right margin, which makes ColonnaFinale a distance from the right edge, not a column
        ' from the left.
        MargineSinistroLetto = ColonnaIniziale * 100
        MargineDestroLetto = ColonnaFinale * 100
        Stringa1 = "\li" & (MargineSinistroLetto + Passo * 100).ToString & "\ri" & MargineDestroLetto.ToString
        ' Indents are reset before and after so they do not carry into the paragraphs that follow.
        PrintLine(nFile, "\li0\ri0\ql")
        PrintLine(nFile, Stringa1 & "\ql")
        Stampa_Paragrafo(nFile, 0, Stringa, Grassetto)
        PrintLine(nFile, "\li0\ri0\ql")

    End Sub

    Public Sub Stampa_StringaCentrata(ByVal nFile As Integer, ByVal Stringa As String, Optional ByVal Posizione As Integer = 0, Optional ByVal Grassetto As Boolean = True, Optional ByVal Enfatizzata As Boolean = False, Optional ByVal AltezzaFontPrima As Byte = 20, Optional ByVal AltezzaFontDopo As Byte = 20)
        '---------------------------------------------------------------------
        'Descrizione : Centra la stringa inviata.
        '              Di Standard vuole la posizione 0,
        '              ma ammette di diversa posizione.
        '              Di Standard è Grassetto, ma inviando il parametro
        '              assume il comportamento utente.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer] Identifica il numero del file
        '                   - Stringa          [String] Identifica il Concetto
        '                   - Posizione        [Integer] Identifica la posizione del rientro
        '                   - Grassetto        [Boolean] Identifica il SI/NO di grassetto
        '---------------------------------------------------------------------
        Dim Stringa1 As String

        ' Here Posizione goes to \li as twips, not as a column multiplied by 100.
        Stringa1 = "\pard\li" & Posizione & "\ri0\qc"
        If Enfatizzata Then
            Varia_Font(nFile, "\cf1\f1\fs" & AltezzaFontPrima & " ")
        End If
        PrintLine(nFile, Stringa1)
        If Grassetto Then
            PrintLine(nFile, "\b " & Stringa & "\b0 \par\pard")
        Else
            PrintLine(nFile, Stringa & "\par\pard")
        End If
        If Enfatizzata Then
            ' The default 20 leaves 10-point text after the line, not the 12 points set by the
            ' header.
            Varia_Font(nFile, "\cf0\f0\fs" & AltezzaFontDopo & " ")
        End If
    End Sub

    Public Sub Stampa_RigheVuote(ByVal nFile As Integer, Optional ByVal NumeroRighe As Byte = 1)
        Dim Indice As Byte

        ' A NumeroRighe of 0 writes nothing.
        For Indice = 1 To NumeroRighe
            PrintLine(nFile, "\par")
        Next Indice
    End Sub

    ''' <summary>
    ''' Print adds no line end, so the control words run into whatever is written next. A trailing
    ''' space in Stringa ends the last control word.
    ''' </summary>
    Public Sub Varia_Font(ByVal nFile As Integer, ByVal Stringa As String)
        '---------------------------------------------------------------------
        'Descrizione : Permette di variare il Font.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer] Identifica il numero del file
        '                   - Stringa          [String] Identifica i comandi del font
        '---------------------------------------------------------------------

        Print(nFile, Stringa)

    End Sub

    ''' <summary>
    ''' Pass both bounds or neither. A single bound leaves the other at -1, and a Fine below Inizio
    ''' makes New String throw.
    ''' </summary>
    Public Sub Traccia_Linea(ByVal nFile As Integer, Optional ByVal Inizio As Int16 = -1, Optional ByVal Fine As Integer = -1)
        '---------------------------------------------------------------------
        'Descrizione : Traccia una linea sul file specificato.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer]   Identifica il numero del file
        '                   - Inizio           [Int16]     Identifica la colonna iniziale
        '                   - Fine             [Integer]   Identifica la colonna finale
        '---------------------------------------------------------------------

        If Inizio = -1 AndAlso Fine = -1 Then
            Inizio = 0
            ' The default line is 80 characters long, starting at column 0.
            Fine = 80
        End If

        PrintLine(nFile, TAB(Inizio), New String(Chr(151), Fine - Inizio) & "\par")

    End Sub

    ''' <summary>
    ''' Stringa is read with .Length on every path, so leaving it at its default Nothing raises
    ''' NullReferenceException.
    ''' </summary>
    Public Sub Scrivi_StringaeNumero(ByVal nFile As Integer, ByVal ColonnaIniziale As Int16, Optional ByVal Stringa As String = Nothing, Optional ByVal Numero As Double = 0, Optional ByVal nDecimali As Int16 = 0, Optional ByVal ColonnaVirgola As Integer = 50, Optional ByVal ColonnaSimbolo As Int16 = 40, Optional ByVal Simbolo As Char = " "c, Optional ByVal Grassetto As Boolean = False, Optional ByVal Riempimento As Char = " "c)
        '---------------------------------------------------------------------
        'Descrizione : Scrive una stringa/numero con prefissato
        '              il numero di cifre decimali.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer] Identifica il numero del file
        '                   - Stringa          [String] Identifica il Concetto
        '                   - Numero           [Double] Identifica il Valore
        '                   - nDecimali        [Int16]  Identifica il numero dei decimali
        '                   - Simbolo          [Char]   Identifica l'eventuale presenza di simbolo
        '---------------------------------------------------------------------
        Dim Stringa1 As String
        Dim NumeroDecimali As Integer
        Dim Spostamento As Int16
        Dim PosVirgola As Integer
        Dim PosAllineamento As Integer

        Stringa1 = sTronca(Numero, nDecimali)
        ' An nDecimali above 100 also appends "%" after the number.
        If nDecimali > 100 Then Stringa1 = Stringa1 & "%"
        ' NumeroDecimali takes the count of characters before ",", or the whole length when there
        ' is none.
        PosVirgola = Stringa1.IndexOf(",")
        Select Case PosVirgola
            Case Is = -1
                NumeroDecimali = Stringa1.Length
            Case Else
                NumeroDecimali = PosVirgola
        End Select
        If Simbolo <> " "c Then
            If Stringa.Length + ColonnaIniziale > ColonnaSimbolo Then
                Stringa = Stringa.Substring(0, ColonnaSimbolo - ColonnaIniziale)
            End If
        Else
            'Standard. Ma se capita un Conto di 91 caratteri ?? Prevedo un Controllo.
            If Stringa.Length + ColonnaIniziale + NumeroDecimali + 1 >= ColonnaVirgola - 1 Then
                ' Example with ColonnaIniziale 5, ColonnaVirgola 50 and five characters before the
                ' comma: text of 38 or more characters is cut to 37, which leaves 2 fill
                ' characters before the number.
                Stringa = Stringa.Substring(0, ColonnaVirgola - NumeroDecimali - ColonnaIniziale - 3)
            End If
        End If
        If Simbolo = " "c Then
            ' Riempimento fills the gap between text and number. If the computed count is
            ' negative, New String throws ArgumentOutOfRangeException, so the columns must leave
            ' room for the number.
            PosAllineamento = ColonnaVirgola - ColonnaIniziale - Stringa.Length - NumeroDecimali - 1
            Stringa = Stringa & New String(Riempimento, PosAllineamento)
        Else
            PosAllineamento = ColonnaVirgola - ColonnaSimbolo - NumeroDecimali - 1
            Stringa1 = Stringa1 & New String(Riempimento, PosAllineamento)
        End If
        ' Spostamento puts the comma of the number on ColonnaVirgola. For "1.234,56" the comma
        ' index is 5, so with ColonnaVirgola 50 the number starts at column 45 and the comma falls
        ' on column 50. A number without "," is placed by its full length and ends just before
        ' ColonnaVirgola.
        Spostamento = ColonnaVirgola - NumeroDecimali
        If ColonnaIniziale < 0 Then
            'Allinea a destra in modo da centrare in ColonnaSimbolo - 1
            ColonnaIniziale = ColonnaSimbolo - 3 - Stringa.Length
        End If
        If Grassetto Then
            If Simbolo = " "c Then
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(Spostamento), "\b " & Stringa1 & "\b0 \par")
            Else
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(Spostamento), "\b " & Stringa1 & "\b0 \par")
            End If
        Else
            If Simbolo = " "c Then
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(Spostamento), Stringa1 & "\par")
            Else
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(Spostamento), Stringa1 & "\par")
            End If
        End If

    End Sub

    Public Sub Scrivi_StringaNumeroStringa(ByVal nFile As Integer, ByVal ColonnaIniziale As Int16, ByVal Stringa1 As String, ByVal Numero As Double, ByVal Stringa2 As String, ByVal PosizioneVirgola As Int16, Optional ByVal NumeroDecimali As Int16 = 2)
        '---------------------------------------------------------------------
        'Descrizione : Scrive una stringa/numero/stringa con prefissato
        '              il numero di cifre decimali.
        'Parametri IN Uso Oppure :
        '                   - nFile            [Integer] Identifica il numero del file
        '                   - Stringa1         [String] Identifica il Concetto
        '                   - Numero           [Double] Identifica il Valore
        '                   - Stringa2         [String] Identifica il Descrittivo del Valore
        '                   - PosizioneVirgola [Int16]  Identifica la posizione della virgola del numero
        '---------------------------------------------------------------------
        Dim Stringa3 As String
        Dim PosizioneNumero As Int16
        Dim NumeroTotaleCarOCol As Int16

        'Per MILLESIMI NUM RATE
        If Stringa1.IndexOf("[") <> -1 Then Stringa1 = Stringa1.Substring(0, Stringa1.IndexOf("["))
        ' The "N" format follows the current culture. The search for "," assumes a culture such as
        ' Italian, where "," is the decimal separator. Example: 1234.5 with two decimals gives
        ' "1.234,50" with the comma at index 5. With PosizioneVirgola 40 the number starts at
        ' column 35 and Stringa2 at column 44.
        Stringa3 = Numero.ToString("N" & NumeroDecimali.ToString("N0"))
        NumeroTotaleCarOCol = Stringa3.IndexOf(",")
        If NumeroTotaleCarOCol = -1 Then NumeroTotaleCarOCol = CShort(Stringa3.Length)
        PosizioneNumero = PosizioneVirgola - NumeroTotaleCarOCol
        PrintLine(nFile, TAB(ColonnaIniziale), Stringa1, TAB(PosizioneNumero), Stringa3, TAB(PosizioneVirgola + NumeroDecimali + 2), Stringa2 & "\par")

    End Sub

    Public Function LunghezzaStringa(ByVal TestoDellaStringa As String, ByVal NomeDelFont As String, ByVal AltezzaDelFont As Single) As Single

        Using TalFontUsatoInStampa As New Font(NomeDelFont, AltezzaDelFont)
            'Dispose viene ereditato da IDisposable come parte della vostra bitmap oggetto. Protegge la 
            ' memoria liberando la memoria che la bitmap usa
            Using Immagine As New Bitmap(1, 1, Imaging.PixelFormat.Format32bppArgb)

                'Creazione di un'oggetto Graphics
                Using graphics1 As Graphics = Graphics.FromImage(Immagine)

                    Dim str As SizeF = graphics1.MeasureString(TestoDellaStringa, TalFontUsatoInStampa)

                    Return str.Width
                End Using
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Closes a file number after a write to it failed: the first close fails once more on the data
    ''' not written and leaves the number open, the second closes it.
    ''' </summary>
    Public Sub ChiudiFileDopoErrore(ByVal NumeroFile As Integer)
        Try
            FileClose(NumeroFile)
        Catch
            FileClose(NumeroFile)
        End Try
    End Sub

    Public NotInheritable Class CercaPath

        Private _Matches As New ArrayList
        Private _FileCercato As String
        Private _Recursive As Boolean

        Public ReadOnly Property PathTrovato() As String
            Get
                ' Returns the first file found, in depth-first order. With no match, Item(0) on
                ' the empty list throws ArgumentOutOfRangeException. The late-bound .fullname
                ' needs Option Strict Off.
                PathTrovato = _Matches.Item(0).fullname
            End Get
        End Property

        Public Property FileCercato() As String
            Get
                FileCercato = _FileCercato
            End Get
            Set(ByVal Value As String)
                _FileCercato = Value
            End Set
        End Property

        Public Sub New(ByVal FileCercato As String)
            Me.FileCercato = FileCercato
        End Sub

        Public Sub Search(ByVal CartellaIniziale As String, ByVal RicercaNelleSub As Boolean)
            ' Earlier results are cleared. A missing starting folder raises
            ' DirectoryNotFoundException from GetFiles.
            _Matches.Clear()
            _Recursive = RicercaNelleSub
            SearchDirectory(New System.IO.DirectoryInfo(CartellaIniziale))
        End Sub

        Private Sub SearchDirectory(ByVal dir As System.IO.DirectoryInfo)

            '  Routine che si auto invoca se non trova nessun element in una cartella.
            Dim element As System.IO.FileInfo
            Dim ChildDir As System.IO.DirectoryInfo

            ' GetFiles treats FileCercato as a search pattern, so wildcards match. The first hit
            ' ends the search of this folder and its subfolders. Sibling folders in the caller's
            ' loop are still searched, so _Matches can hold several files.
            For Each element In dir.GetFiles(FileCercato)
                _Matches.Add(element)
                Exit Sub
            Next

            '  Vuol dire che non c'è nemmeno un elemento in dir.
            '( Se Recursive è Falso, esce prima )
            If _Recursive Then
                ' Only the first character of the version string is compared.
                Dim AvviamentoPC As String = Environment.OSVersion.Version.ToString.Substring(0, 1)

                'CONTROLLO PER VISTA ( 6.0... )
                If AvviamentoPC = "6" Then
                    For Each ChildDir In dir.GetDirectories()
                        'QUESTE DIRECTORY RICHIEDONO PASSWORD O NON HANNO DIRITTI.
                        If UCase(ChildDir.FullName) = "C:\$RECYCLE.BIN" OrElse UCase(ChildDir.FullName) = "C:\MSOCACHE" OrElse UCase(ChildDir.FullName) = "C:\SYSTEM VOLUME INFORMATION" OrElse UCase(ChildDir.FullName) = "C:\PROGRAMDATA" OrElse UCase(ChildDir.FullName) = "C:\RECOVERY" OrElse UCase(ChildDir.FullName) = "C:\UTENTI" Then
                        Else
                            ' An UnauthorizedAccessException in a subfolder is ignored so the
                            ' search goes on. Other exceptions, and any raised by the starting
                            ' folder, reach the caller.
                            Try
                                SearchDirectory(ChildDir)
                            Catch AccessException As UnauthorizedAccessException
                            End Try
                        End If
                    Next
                Else
                    For Each ChildDir In dir.GetDirectories()
                        'QUESTE DIRECTORY RICHIEDONO PASSWORD O NON HANNO DIRITTI.
                        If UCase(ChildDir.FullName) = "C:\RECYCLER" OrElse UCase(ChildDir.FullName) = "C:\DOCUMENTS AND SETTINGS" OrElse UCase(ChildDir.FullName) = "C:\SYSTEM VOLUME INFORMATION" OrElse UCase(ChildDir.FullName) = "C:\PROGRAMMI\FILE COMUNI" Then
                        Else
                            Try
                                SearchDirectory(ChildDir)
                            Catch AccessException As UnauthorizedAccessException
                            End Try
                        End If
                    Next
                End If
            End If

        End Sub

    End Class

End Module
