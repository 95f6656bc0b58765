' Builds an RTF document by writing raw RTF control words, through the VB file-number API, to a
' file the caller has already opened; every public routine takes that file number and appends its
' own fragment. The calls go in order: Inizializza_FileRTF opens the outer group and writes the
' font table, colour table and page setup; the header and footer routines add their groups; the
' body routines write paragraphs; and Finalizza_FileRTF closes the outer group. The font and
' colour names in Cambia_Font map to the index positions of the tables built in
' Inizializza_FileRTF, so the two must be changed together. The three module arrays are filled by
' Scrivi_Intestazione_a_Tabella and read by Tabella, which turns them into table rows through
' DisegnaCella and ScriviCella. Lengths are taken in centimetres and multiplied by 567 to give
' twips.
Imports System.Math
Module PIAModuloRutineRTF
    ''' <summary>
    ''' Right edge of each table column in cm, indexed from 1 (index 0 is unused); Tabella receives
    ''' this array as Estremi.
    ''' </summary>
    Dim EstremiColonne(3) As Single
    ''' <summary>
    ''' RTF text of each table cell, indexed (row, column) from 1; Tabella reads at most 2 rows and
    ''' 3 columns.
    ''' </summary>
    Dim ContenutoCelle(2, 3) As String
    ''' <summary>
    ''' Background of each cell, held as a colour-table index in text form and emitted after
    ''' \clcbpat.
    ''' </summary>
    Dim SfondiCelle(2, 3) As String

    ''' <summary>
    ''' Writes the document prologue and leaves the outermost "{" open for Finalizza_FileRTF.
    ''' Margins come in cm and are turned into twips, so a 2 cm margin becomes \margl1134.
    ''' </summary>
    Public Sub Inizializza_FileRTF(ByVal nFile As Integer, Optional ByVal foglio As String = "A4", Optional ByVal Orientamento As String = "V", Optional ByVal MargineSuperiore As Single = 1, Optional ByVal MargineInferiore As Single = 1, Optional ByVal MargineSinistro As Single = 2, Optional ByVal MargineDestro As Single = 2)
        'MARGINI SONO IN CM *567
        Dim Stringa As String = ""
        'Riscrivo (si fa per dire) l'intestazione del file rtf
        Stringa = Stringa & "{\rtf1"
        Stringa = Stringa & "\ansi"
        Stringa = Stringa & "\ansicpg1252"
        Stringa = Stringa & "\deff0"
        'definisco il fonttable (cioè la collezione dei font da utilizzare)
        Stringa = Stringa & "{\fonttbl"
        ' The \fN numbers declared here are the indices that Cambia_Font and ScriviCella emit, so
        ' reordering this table changes the font of every existing call.
        Stringa = Stringa & "{\f0\fmodern\fprq2\fcharset0 Courier New;}"            '0 COURIER NEW
        Stringa = Stringa & "{\f1\froman\fprq2\fcharset0 Garamond;}"                '1 GARAMOND
        Stringa = Stringa & "{\f2\ftech\fprq2\fcharset0 WingDings;}"                '2 WINGDINGS
        Stringa = Stringa & "{\f3\fswiss\fprq2\fcharset0 Arial Rounded MT Bold;}"   '3 ARIAL ROUNDED MT BOLD
        Stringa = Stringa & "{\f4\fnil\fprq2\fcharset0 Calibri;}"                   '4 CALIBRI
        Stringa = Stringa & "{\f5\fswiss\fprq2\fcharset0 Arial;}"                   '5 ARIAL
        Stringa = Stringa & "{\f6\froman\fprq2\fcharset0 Times New Roman;}"         '6 TIMES NEW ROMAN
        Stringa = Stringa & "{\f7\ftech\fprq2\fcharset0 Symbol;}"                   '7 Symbol
        Stringa = Stringa & "{\f8\fswiss\fprq2\fcharset0 Verdana;}"                 '8 Verdana
        Stringa = Stringa & "}"

        'color table (cioè la collezione dei colori da utilizzare)
        Stringa = Stringa & "{\colortbl;"
        ' The empty entry after "{\colortbl;" is index 0 (auto colour), so black is index 1;
        ' Cambia_Font, Scrivi_Linea and SfondiCelle use these positions.
        Stringa = Stringa & "\red0\green0\blue0;"            '1
        Stringa = Stringa & "\red0\green0\blue255;"          '2
        Stringa = Stringa & "\red0\green255\blue255;"        '3
        Stringa = Stringa & "\red0\green255\blue0;"          '4
        Stringa = Stringa & "\red255\green0\blue255;"        '5
        Stringa = Stringa & "\red255\green0\blue0;"          '6
        Stringa = Stringa & "\red255\green255\blue0;"        '7
        Stringa = Stringa & "\red255\green255\blue255;"      '8
        Stringa = Stringa & "\red242\green219\blue219;"      '9
        Stringa = Stringa & "\red127\green182\blue255;"      '10
        '  metti qui gli altri colori se e quando ti servono
        Stringa = Stringa & "}"

        ' Vedi il capitolo 13 del libro per informazioni sul "pragma" \info 
        Stringa = Stringa & "{\info{\title Parcella PIA}{\author ing. Mario Esempio}}"

        Stringa = Stringa & "\viewkind1"
        'senz'altro ti servirà il kaceppitolo 9 per verificare come è possibile cambiare
        'il modo in cui Word visualizza quel che hai scritto nel file .RTF
        Stringa = Stringa & "\uc1"
        'kaceppitolo 32 INGLESE (1033) ITALIANO (1040)
        Stringa = Stringa & "\lang1040"

        'qui fisso il tipo di carta e le conseguenti visualizzazioni utili all'utente

        Select Case UCase(foglio) & UCase(Orientamento)
            ' The key joins paper and orientation after uppercasing, so "a4" with "o" selects
            ' "A4O"; any other pair writes no paper size and the reader's default is used. Sizes
            ' are in twips, and landscape swaps width and height and adds \landscape.
            Case "A4V"
                Stringa = Stringa & "\paperw11907"
                Stringa = Stringa & "\paperh16839"
                Stringa = Stringa & "\psz9"
            Case "A4O"
                Stringa = Stringa & "\paperw16839"
                Stringa = Stringa & "\paperh11907"
                Stringa = Stringa & "\psz9"
                Stringa = Stringa & "\landscape"
            Case "A3V"
                Stringa = Stringa & "\paperw16839"
                Stringa = Stringa & "\paperh23814"
                Stringa = Stringa & "\psz8"
            Case "A3O"
                Stringa = Stringa & "\paperw23814"
                Stringa = Stringa & "\paperh16839"
                Stringa = Stringa & "\psz8"
                Stringa = Stringa & "\landscape"
        End Select

        'qui setti i margini della pagina espressi (in twips)
        Stringa = Stringa & "\margl" & Int(MargineSinistro * 567)
        Stringa = Stringa & "\margr" & Int(MargineDestro * 567)
        Stringa = Stringa & "\margt" & Int(MargineSuperiore * 567)
        Stringa = Stringa & "\margb" & Int(MargineInferiore * 567)

        'Quì imposto alcuni aspetti utili (per il programmatore) del file rtf
        Stringa = Stringa & "\hyphauto1\hyphhot284\hyphconsec0\hyphcaps"
        Stringa = Stringa & "{\*\generator EditorPersonale;}"
        PrintLine(nFile, Stringa)
    End Sub


    ''' <summary>
    ''' Writes a centred header made only of RigheVuote empty paragraphs; with 0 the loop does not
    ''' run and the header group is empty.
    ''' </summary>
    Public Sub Scrivi_Intestazione(ByVal nFile As Integer, ByVal RigheVuote As Byte)
        Dim Stringa As String = ""
        Dim riga As Byte

        For riga = 1 To RigheVuote
            Stringa = Stringa & "\par "
        Next
        PrintLine(nFile, "{\header\pard\qc " & Stringa & "}")
    End Sub


    ''' <summary>
    ''' Copies an RTF fragment, such as a picture, from a file into a centred header. Only the first
    ''' field that Input reads from that file is used.
    ''' </summary>
    Public Sub Scrivi_IntestazioneComeImmagine(ByVal nFile As Integer, ByVal FileImmagine As String)
        Dim Stringa As String = ""
        Dim NFileTXT As Integer

        NFileTXT = FreeFile()
        FileOpen(NFileTXT, FileImmagine, OpenMode.Input)
        Input(NFileTXT, Stringa)
        FileClose(NFileTXT)

        PrintLine(nFile, "{\header\pard\qc " & Stringa & "}")
    End Sub

    ''' <summary>
    ''' Builds the header as a two-row, three-column table from fixed texts plus an RTF fragment
    ''' read from a file relative to Application.StartupPath. It can add a rule sized to the paper,
    ''' then closes the header group it opened.
    ''' </summary>
    Public Sub Scrivi_Intestazione_a_Tabella(ByVal nFile As Integer, ByVal NomeFileImmagine As String, Optional ByVal ConLinea As Boolean = True, Optional ByVal foglio As String = "A4", Optional ByVal Orientamento As String = "V")
        Dim Stringa As String
        Dim Stringa2 As String
        Dim Stringa3 As String
        Dim NFileTXT As Integer

        NomeFileImmagine = Application.StartupPath & "\" & NomeFileImmagine

        Stringa3 = ""
        NFileTXT = FreeFile()
        FileOpen(NFileTXT, NomeFileImmagine, OpenMode.Input)
        Input(NFileTXT, Stringa3)
        FileClose(NFileTXT)

        Stringa = "{\header"

        Stringa = Stringa & "\pard"
        Stringa = Stringa & "\qc"
        Stringa = Stringa & " "


        'cosa mi serve per fare la tabella?
        ' 1) gli estremi delle colonne (espressi in cm !
        ' 2) il contenuto delle celle 
        ' 3) il colore degli sfondi

        EstremiColonne(1) = 6.5
        EstremiColonne(2) = 10.6
        EstremiColonne(3) = 17.3

        'riga 1
        ContenutoCelle(1, 1) = Grassetto("AMMINISTRATORE:")
        ContenutoCelle(1, 2) = ""
        ContenutoCelle(1, 3) = Grassetto("Condominio:")

        ' Switches inline between \f0 and \f1, and \fs22 sets 11 pt, so that font state carries on
        ' into the following text of the cell.
        ContenutoCelle(2, 1) = Grassetto("XXXXXXXX zzz. WWWWWWWWW") & "\par" & "\f1\fs22" & " Via HHHHHHHHHHHHHHHH, nn" & "\par" & Grassetto("00000 CITTADINA (XX)") & "\f0\par\f1" & " Tel 000 - kkkkkk"
        ' The middle cell of the second row holds the fragment read from the image file.
        ContenutoCelle(2, 2) = Stringa3
        ContenutoCelle(2, 3) = Grassetto("Condominio Complesso ESEMPIO") & "\par" & "\f1\fs22" & " Viale ESEMPIO - Via ALFA  - Via BETA e GAMMA" & "\f0\par\f1" & " 00000 CITTADINA (XX)" & "\par"

        ' SfondiCelle
        SfondiCelle(1, 1) = "9"
        SfondiCelle(1, 2) = "7"
        SfondiCelle(1, 3) = "10"
        SfondiCelle(2, 1) = "9"
        SfondiCelle(2, 2) = "7"
        SfondiCelle(2, 3) = "10"

        ' Tabella reads the arrays filled above, so they must be set before this call.
        Stringa2 = Tabella(2, 3, EstremiColonne)
        Stringa = Stringa & Stringa2
        Print(nFile, Stringa)

        ' Each rule length in cm is turned into dashes by Scrivi_Linea, so 16.8 cm gives (16.8 /
        ' 2.54) × 10 = 66.1, which rounds to 66 dashes, in colour 2 (blue).
        If ConLinea = True Then
            Select Case UCase(foglio) & UCase(Orientamento)
                Case "A4V"
                    PrintLine(nFile, Scrivi_Linea(0, 16.8, 2))
                Case "A4O"
                    PrintLine(nFile, Scrivi_Linea(0, 25.5, 2))
                Case "A3V"
                    Print(nFile, Scrivi_Linea(0, 25.5, 2))
                Case "A3O"
                    Print(nFile, Scrivi_Linea(0, 37.8, 2))
            End Select
        End If
        ' Closes the "{\header" group opened at the start of Stringa.
        Print(nFile, "}")
    End Sub


    ''' <summary>
    ''' Writes a footer with a top border, then the first line, then a second line with left text
    ''' padded with spaces and followed by either the page count or the right text. FormatoFoglio 0
    ''' means portrait; any other value uses the wider landscape padding.
    ''' </summary>
    Public Sub Scrivi_PiediPagina(ByVal nFile As Integer, ByVal FormatoFoglio As Byte, Optional ByVal PrimaRiga As String = "", Optional ByVal SecondaRigaCampoSinistra As String = "", Optional ByVal SecondaRigaCampoDestra As String = "")
        Dim Stringa As String
        Stringa = "{\footer"

        Stringa = Stringa & "\pard"
        Stringa = Stringa & "\qc"

        ' Single top border, 10 twips wide, with 100 twips between the border and the text.
        Stringa = Stringa & "\brdrt"
        Stringa = Stringa & "\brdrs"
        Stringa = Stringa & "\brdrw10"
        Stringa = Stringa & "\brsp100"

        Print(nFile, Stringa)
        Print(nFile, "\fs20 " & PrimaRiga & "\line")

        Stringa = "\fs18 " & SecondaRigaCampoSinistra

        Select Case FormatoFoglio
            Case 0
                'vertical spazio per paginare
                If SecondaRigaCampoDestra = "" Then
                    Stringa = Stringa & Space(46)
                Else
                    ' Padding shrinks as the right text grows, so in portrait a 6-character right
                    ' text gets 48 spaces.
                    Stringa = Stringa & Space(54 - Len(SecondaRigaCampoDestra))
                End If
            Case Else
                'orizzontale
                If SecondaRigaCampoDestra = "" Then
                    Stringa = Stringa & Space(86)
                Else
                    Stringa = Stringa & Space(94 - Len(SecondaRigaCampoDestra))
                End If
        End Select

        If SecondaRigaCampoDestra = "" Then
            ' PAGE and NUMPAGES are fields whose cached result is 1 until the reader updates them.
            Stringa = Stringa & "pag. {\field{\*\fldinst PAGE}{\fldrslt 1}} di {\field{\*\fldinst NUMPAGES}{\fldrslt 1}} "
        Else
            Stringa = Stringa & SecondaRigaCampoDestra
        End If

        Print(nFile, Stringa)
        Print(nFile, "\par")

        Print(nFile, "}")
    End Sub

    ''' <summary>
    ''' Sets colour, font and size for the text that follows. Names are matched case-insensitively,
    ''' and unknown names fall back to black and Courier New.
    ''' </summary>
    Public Sub Cambia_Font(ByVal nFile As Integer, ByVal Colore As String, ByVal Fonte As String, ByVal AltezzaCarattere As Byte)
        Dim Stringa As String
        Dim Colore1 As String
        Dim Font1 As String

        ' \fs is in half-points, so 12 becomes \fs24; the result must still fit in the Byte, so
        ' sizes above 127 cannot be stored.
        AltezzaCarattere = AltezzaCarattere * 2

        Stringa = ""
        Colore1 = ""
        Font1 = ""

        Select Case UCase(Colore)
            Case "NERO"
                Colore1 = "1"
            Case "BLU"
                Colore1 = "2"
            Case "CIANO"
                Colore1 = "3"
            Case "VERDE"
                Colore1 = "4"
            Case "MAGENTA"
                Colore1 = "5"
            Case "ROSSO"
                Colore1 = "6"
            Case "GIALLO"
                Colore1 = "7"
            Case "BIANCO"
                Colore1 = "8"
            Case "ROSA"
                Colore1 = "9"
            Case "CELESTINO"
                Colore1 = "10"
            Case Else
                Colore1 = "1"
        End Select

        Select Case UCase(Fonte)
            Case "COURIER NEW"
                Font1 = "0"
            Case "GARAMOND"
                Font1 = "1"
            Case "WINGDINGS"
                Font1 = "2"
            Case "ARIAL ROUNDED MT BOLD"
                Font1 = "3"
            Case "CALIBRI"
                Font1 = "4"
            Case "ARIAL"
                Font1 = "5"
            Case "TIMES NEW ROMAN"
                Font1 = "6"
            Case "SYMBOL"
                Font1 = "7"
            Case "VERDANA"
                Font1 = "8"
            Case Else
                Font1 = "0"
        End Select

        Stringa = "\cf" & Colore1
        Stringa = Stringa & "\f" & Format(Font1, "")
        Stringa = Stringa & "\fs" & Format(AltezzaCarattere, "")
        ' The trailing space ends the last control word so the next text is not read as part of
        ' it.
        Stringa = Stringa & " "

        Print(nFile, Stringa)

    End Sub

    ''' <summary>
    ''' Each \par ends a paragraph, so NumeroRighe 0 writes nothing.
    ''' </summary>
    Public Sub Scrivi_RigheVuote(ByVal nFile As Integer, Optional ByVal NumeroRighe As Byte = 1)
        Dim Contarighe As Byte

        For ContaRighe = 1 To NumeroRighe
            Print(nFile, "\par")
        Next

    End Sub
    ''' <summary>
    ''' Draws Fine − Inizio copies of character 151, an em dash in code page 1252, after Inizio
    ''' spaces. The colour is written as a raw table index.
    ''' </summary>
    Public Sub Disegna_Linea(ByVal nFile As Integer, Optional ByVal Inizio As Byte = 0, Optional ByVal Fine As Byte = 70, Optional ByVal Colore As Byte = 0)
        Print(nFile, "\cf" & Format(Colore, ""))


        Print(nFile, Space(Inizio) & StrDup(Fine - Inizio, Chr(151)) & "\line")

    End Sub

    ''' <summary>
    ''' Returns the rule instead of writing it. Centimetres become characters at 10 per inch, so the
    ''' default 18 cm gives 70.9, rounded to 71 dashes.
    ''' </summary>
    Public Function Scrivi_Linea(Optional ByVal Inizio As Single = 0, Optional ByVal Fine As Single = 18, Optional ByVal Colore As Byte = 0) As String
        Dim Stringa As String
        Dim ini As Integer
        Dim fin As Integer

        Stringa = "\cf" & Format(Colore, "")

        ini = (Inizio / 2.54) * 10
        fin = (Fine / 2.54) * 10

        Stringa = Stringa & Space(ini) & StrDup(fin - ini, Chr(151))
        Scrivi_Linea = Stringa

    End Function

    ''' <summary>
    ''' Toggles bold with \b and \b0 rather than opening a group; the spaces end each control word.
    ''' </summary>
    Public Function Grassetto(ByVal Stringa As String) As String
        Grassetto = "\b " & Stringa & "\b0 "
    End Function
    ''' <summary>
    ''' \line breaks the line inside the current paragraph, while \par would end the paragraph.
    ''' </summary>
    Public Sub Scrivi_Riga(ByVal nFile As Integer, ByVal Stringa As String, Optional ByVal FineLinea As Boolean = True)
        If FineLinea = True Then
            Print(nFile, Stringa & "\line ")
        Else
            Print(nFile, Stringa)
        End If
    End Sub

    ''' <summary>
    ''' Writes one paragraph inside its own group. Each non-empty text gets a left tab stop at its
    ''' position in cm and a \tab before it, while empty texts add neither, so the next text goes to
    ''' the next stop defined.
    ''' </summary>
    Public Sub Scrivi_RigaTabulata(ByVal nFile As Integer, ByVal Stringa1 As String, ByVal Stringa2 As String, ByVal Stringa3 As String, ByVal Stringa4 As String, ByVal Stringa5 As String, ByVal Tab1 As Single, ByVal Tab2 As Single, ByVal Tab3 As Single, ByVal Tab4 As Single, ByVal Tab5 As Single)
        Dim stringa As String
        Dim PosizioneTab As Integer

        stringa = "{"
        'allineamento a sinistra
        stringa = stringa & "\tql"

        If Stringa1 <> "" Then
            ' For example, 3.5 cm gives 1984.5, which the Integer conversion rounds to the even
            ' value 1984.
            PosizioneTab = Tab1 * 567
            stringa = stringa & "\tx" & PosizioneTab
            stringa = stringa & "\tab " & Stringa1
        End If

        If Stringa2 <> "" Then
            PosizioneTab = Tab2 * 567
            stringa = stringa & "\tx" & PosizioneTab
            stringa = stringa & "\tab " & Stringa2
        End If

        If Stringa3 <> "" Then
            PosizioneTab = Tab3 * 567
            stringa = stringa & "\tx" & PosizioneTab
            stringa = stringa & "\tab " & Stringa3
        End If

        If Stringa4 <> "" Then
            PosizioneTab = Tab4 * 567
            stringa = stringa & "\tx" & PosizioneTab
            stringa = stringa & "\tab " & Stringa4
        End If

        If Stringa5 <> "" Then
            PosizioneTab = Tab5 * 567
            stringa = stringa & "\tx" & PosizioneTab
            stringa = stringa & "\tab " & Stringa5
        End If

        ' \par ends the paragraph that uses these stops, \pard resets the paragraph properties,
        ' and the closing brace restores character formatting.
        stringa = stringa & "\par\pard}"
        Print(nFile, stringa)

    End Sub

    ''' <summary>
    ''' Writes a centred paragraph with no indents, then \par\pard so the following text goes back
    ''' to the default properties.
    ''' </summary>
    Public Sub Scrivi_StringaCentro(ByVal nFile As Integer, ByVal Stringa As String)
        Dim stringa1 As String

        stringa1 = "\pard"
        stringa1 = stringa1 & "\li0"
        stringa1 = stringa1 & "\ri0"
        stringa1 = stringa1 & "\qc "
        Print(nFile, stringa1 & Stringa)

        stringa1 = "\par"
        stringa1 = stringa1 & "\pard"
        Print(nFile, stringa1)
    End Sub

    ''' <summary>
    ''' Ends the paragraph but keeps its indents and alignment for the next one.
    ''' </summary>
    Public Sub Chiudi_Paragrafo(ByVal nFile As Integer)
        Print(nFile, "\par")
    End Sub

    ''' <summary>
    ''' Resets paragraph properties to left alignment with no indents before new text.
    ''' </summary>
    Public Sub IniziaNuovoParagrafo(ByVal nFile As Integer)
        Print(nFile, "\pard\li0\ri0\ql\fi0 ")
    End Sub

    ''' <summary>
    ''' Closes the outer group opened by Inizializza_FileRTF, so it must be the last thing written
    ''' to the file.
    ''' </summary>
    Public Sub Finalizza_FileRTF(ByVal nFile As Integer)
        PrintLine(nFile, "}")
    End Sub
    ''' <summary>
    ''' Writes text with left and right indents given in cm and an optional first-line indent. The
    ''' alignment codes S, D and C are matched case-sensitively, and anything else gives justified
    ''' text.
    ''' </summary>
    Public Sub Scrivi_ParagrafoMarginato_new(ByVal nFile As Integer, ByVal MargineSinistroCM As Single, ByVal Stringa As String, ByVal MargineDestroCM As Single, Optional ByVal AllineamentoParagrafo As String = "G", Optional ByVal FineParagrafo As Boolean = True, Optional ByVal IndentPrimaLinea As Single = 0)
        Dim MargineSinistroTwips As Integer
        Dim MargineDestroTwips As Integer
        Dim IndentPrimaRigaTwips As Integer
        'nuova versione che permette di variare l'indent della prima linea (max 15 cm)
        Dim Allineamento As String
        Dim Stringa1 As String

        MargineSinistroTwips = MargineSinistroCM * 567
        MargineDestroTwips = MargineDestroCM * 567
        IndentPrimaRigaTwips = IndentPrimaLinea * 567

        Select Case AllineamentoParagrafo
            Case "S"
                'sinistro
                Allineamento = "\ql"
            Case "D"
                'destro
                Allineamento = "\qr"
            Case "C"
                'centrale
                Allineamento = "\qc"
            Case Else
                'giustificato (default)
                Allineamento = "\qj"
        End Select

        'eventualmente bisognerebbe interrompere il par precedente
        Print(nFile, "\li0\ri0\ql")
        ' These values replace the \li0\ri0\ql just written, because the last value of a control
        ' word in a paragraph is the one that applies.
        Stringa1 = "\li" & MargineSinistroTwips & "\ri" & MargineDestroTwips
        Print(nFile, Stringa1 & Allineamento)
        'se esiste un valore da dare all'indent 1^ linea
        If IndentPrimaLinea <> 0 Then
            ' A negative IndentPrimaLinea gives a negative \fi, which in RTF is a hanging indent.
            Print(nFile, "\fi" & IndentPrimaRigaTwips & " ")
        End If
        'infiliamo la stringa nel paragrafo
        Scrivi_Riga(nFile, " " & Stringa, False)
        'chiudiamo eventualmente il paragrafo
        If FineParagrafo = True Then
            ' When FineParagrafo is False, the indents stay active until the caller closes the
            ' paragraph.
            Chiudi_Paragrafo(nFile)

            'dovremmo resettare il margine sinistro (al solito "0") e il margine destro
            Print(nFile, "\li0\ri0\fi0\ql")
        End If
    End Sub

    'Mini modulo da utilizzare per la/le intestazione/i
    Private Function Tabella(ByVal nRighe As Byte, ByVal nColonne As Byte, ByRef Estremi() As Single) As String
        ' For each row, Tabella writes the row definition and cell borders first, then the cell
        ' contents, and reads the module arrays by (Riga, Colonna) from index 1.
        Dim Riga As Byte
        Dim Colonna As Byte
        Dim Stmp As String
        Dim Stringa As String

        Stringa = "{"
        'per tutte le righe
        For Riga = 1 To nRighe
            Stmp = ""
            Stmp = Stmp & "\trowd"      'indicatore di riga definita
            Stmp = Stmp & "\trqc"       'allineamento della riga centrato
            Stmp = Stmp & "\trrh0"      'nessuna altezza della riga definita
            Stmp = Stmp & "\trpaddl100" 'valori in twips
            Stmp = Stmp & "\trpaddr100" 'valori in twips
            ' Together with \trpaddl100 and \trpaddr100, these set left and right cell padding of
            ' 100 twips.
            Stmp = Stmp & "\trpaddfl3\trpaddfr3" 'qui valori in twips !!!!
            'disegno le x estremità
            For Colonna = 1 To nColonne
                ' Each cell gets single borders ("s" becomes \brdrs) 10 twips wide and a right
                ' edge taken from Estremi.
                Stmp = Stmp & DisegnaCella(SfondiCelle(Riga, Colonna), "10", "s", Estremi(Colonna))
            Next
            'qui ricopio il contenuto delle celle
            For Colonna = 1 To nColonne
                ' Cell text uses font 4 (Calibri) at 24 half-points, which is 12 pt.
                Stmp = Stmp & ScriviCella(ContenutoCelle(Riga, Colonna), "4", "24")
            Next
            ' \row closes the row and must follow the same number of \cell marks as \cellx
            ' definitions.
            Stmp = Stmp & "\row"
            Stringa = Stringa & Stmp
        Next
        Stringa = Stringa & "}"
        Tabella = Stringa

    End Function

    Private Function DisegnaCella(ByVal Colore As String, ByVal SpessoreLinea As String, ByVal TipoLinea As String, ByVal Fine As Single) As String
        Dim Stringa As String
        Stringa = ""
        Stringa = Stringa & "\clcbpat" & Colore
        Stringa = Stringa & "\clbrdrl\brdrw" & SpessoreLinea & "\brdr" & TipoLinea
        Stringa = Stringa & "\clbrdrt\brdrw" & SpessoreLinea & "\brdr" & TipoLinea
        Stringa = Stringa & "\clbrdrr\brdrw" & SpessoreLinea & "\brdr" & TipoLinea
        Stringa = Stringa & "\clbrdrb\brdrw" & SpessoreLinea & "\brdr" & TipoLinea & " "
        ' CInt rounds cm × 567 to the nearest twip, with ties going to the even value; edges are
        ' measured from the left margin, not from the previous cell.
        Stringa = Stringa & "\cellx" & CInt(Fine * 567)

        DisegnaCella = Stringa
    End Function


    Private Function ScriviCella(ByVal Contenuto As String, ByVal nFont As String, ByVal AltezzaCarattere As String) As String
        Dim stringa As String

        ' \intbl marks the paragraph as table content, and \cell ends the cell; cells fill in the
        ' order of their \cellx definitions.
        stringa = "\pard\intbl"
        stringa = stringa & "\f" & nFont
        stringa = stringa & "\fs" & AltezzaCarattere & " "
        stringa = stringa & Contenuto
        stringa = stringa & "\cell"
        ScriviCella = stringa
    End Function
End Module
