' Holds process-wide settings and printing parameters in public fields, plus shared helpers that
' other code calls directly. The helpers centre forms, enable or disable up to nine controls at
' once, and render a lot summary with styling in a RichTextBox. They also check whether another
' lot shares a class and tariff, run the heading and type dialogs, and read and write heading
' blocks in a sequential text format. The heading readers and writer return the open file number
' through File and leave it open on success, so the caller can keep reading or writing on the same
' handle. LeggeDatiComplementari reads from such a handle, continuing from its current position.
Imports System.IO

Partial Module PiaModuloRutine
    Public gsVersione As String
    Public gbMultiPrestazione As Boolean
    Public gNuovaParcella As Boolean
    ''' <summary>
    ''' LeggeDatiIntestazione compares this value with the first field of gsFileDatiParcella and
    ''' rejects the file when they differ.
    ''' </summary>
    Public gsParcella As String
    Public gHELP As Boolean
    Public giFileOutput As Integer
    ''' <summary>
    ''' Default file for LeggeDatiIntestazione when it gets no FileLetto; the type check there
    ''' applies only to this path.
    ''' </summary>
    Public gsFileDatiParcella As String
    ''' <summary>
    ''' ScriveDatiIntestazione appends "$tempPIA" to this folder with no separator, so the value
    ''' must already end with one for the file to land inside it.
    ''' </summary>
    Public gsCartellaPia As String
    Public gsCartellaParcelle As String

    Public gsEDITOR As String
    Public gsEDITORASCII As String

    '#####################################################################################
    'Parametri per la stampa delle competenze
    '#####################################################################################
    'Pianificazione
    'Collaudi
    Public gccIncaricoParzialeConCA As String
    Public gccSorveglianzaConCA As String
    Public gccProveGEOConCA As Boolean
    Public gccNDecimaliPercentuali As Short


    'Classe Ia del considerato lavoro
    Public gcpPerizie As Char


    'Classe Ia del considerato lavoro
    'ClasseIa.frm
    Public gctTipoDiRiduzione As String
    ''' <summary>
    ''' This field and the fields around it are filled in a fixed order by LeggeDatiComplementari.
    ''' </summary>
    Public gctApplicazioneRiduzione As Integer
    Public gctPercentualeRiduzione As Double
    Public gctAccontiRicevuti As Double
    Public gctDifficoltà As Double
    Public gctUrgenza As Double

    'Consulenze in corso d'opera
    Public gcaTipoDiPercentuale As String
    Public gcaResidenzaCollaudatore As String
    Public gcaPercentualeAssegnata As Double
    Public gcaNDecimali As Short
    Public gcaImportoCalcoloCA As Double


    Public gacRidTabC As Double
    Public gacAdeguamentoSuOnorarioTotale As Boolean
    Public g_cont_MaggsuTutto As Boolean
    Public g_cont_ImportoCongiunto As Boolean

    Public gcsAggiunte As String
    Public gcsINARCASSA As String
    Public gcsINPS As String
    Public gcsIVA As String
    Public gcsParereOrdine As String
    Public gcsTassaOrdine As String
    Public gcsPresidenteOrdine As String

    Public gcsPercentualeINARCASSA As Double
    Public gcsPercentualeINPS As Double
    Public gcsPercentualeIVA As Double
    Public gcsTassaParerePF As Double
    Public gcsTassaParerePP As Double

    Public gcsPrestazioniParziali As Boolean


    Public gcc143_Rilievo_su_esistente As Boolean
    Public gcc143_Piano_manutenzione As Boolean

#Region " SUBROUTINE GENERALI "

    '=================================================================
    '= Centra i Form Nell'area Grafica CON RIFERIMENTO RELATIVO      =
    '= Gli Rims relativi dovranno essere trasformati in stabili     =
    '=================================================================
    Public Sub Centreform(ByRef pForm As Form)
        ' Uses the primary screen's full bounds, not its working area. BoundsSpecified.Location
        ' applies only X and Y, so the zero width and height are ignored. Example: screen 1920
        ' wide, form 801 wide gives (1920-801)/2 = 559.5, which CInt rounds to even, 560.
        pForm.SetBounds(CInt((Screen.PrimaryScreen.Bounds.Width - pForm.Width) / 2), CInt((Screen.PrimaryScreen.Bounds.Height - pForm.Height) / 2), 0, 0, BoundsSpecified.Location)
    End Sub


    Const mColonnaSimbolo As Short = 60
    Const mColonnaImporti As Short = 52

    ''' <summary>
    ''' Text comes from DescriviLottiInseriti. Each Find selects its match, and the font that
    ''' follows styles that selection. The loop searches for a leading space before LOTTO, while the
    ''' current lot is marked with "►" instead. That lot is therefore found by the second search and
    ''' also coloured red.
    ''' </summary>
    Public Sub VisualizzaRiquadroDeiLotti(ByRef Riquadro As RichTextBox, ByVal NumeroLotti As Integer, ByVal Lotto As Integer, ByVal Dati() As DatiLotto)
        Dim Lot As Integer
        Riquadro.Text = DescriviLottiInseriti(NumeroLotti, Lotto, Dati)
        For Lot = 1 To NumeroLotti
            Riquadro.Find(" LOTTO n° " & Lot, RichTextBoxFinds.MatchCase)
            Riquadro.SelectionFont = New Font("Courier New", 12, FontStyle.Bold)
        Next
        ' Find returns -1 when the marked lot is absent, and the red styling is then skipped.
        If Riquadro.Find("►LOTTO n° " & Lotto, RichTextBoxFinds.MatchCase) <> -1 Then
            Riquadro.SelectionFont = New Font("Courier New", 12, FontStyle.Bold)
            Riquadro.SelectionColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Enables each argument that is not Nothing. Omitted optional arguments default to Nothing and
    ''' are skipped, so one to nine boxes can be passed.
    ''' </summary>
    Public Sub AttivaBox(ByRef C1 As BoxNumerico.BoxNumerico, Optional ByRef C2 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C3 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C4 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C5 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C6 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C7 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C8 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C9 As BoxNumerico.BoxNumerico = Nothing)

        If Not C1 Is Nothing Then C1.Enabled = True
        If Not C2 Is Nothing Then C2.Enabled = True
        If Not C3 Is Nothing Then C3.Enabled = True
        If Not C4 Is Nothing Then C4.Enabled = True
        If Not C5 Is Nothing Then C5.Enabled = True
        If Not C6 Is Nothing Then C6.Enabled = True
        If Not C7 Is Nothing Then C7.Enabled = True
        If Not C8 Is Nothing Then C8.Enabled = True
        If Not C9 Is Nothing Then C9.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirror of AttivaBox: disables each supplied box and skips Nothing arguments.
    ''' </summary>
    Public Sub DisattivaBox(ByRef C1 As BoxNumerico.BoxNumerico, Optional ByRef C2 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C3 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C4 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C5 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C6 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C7 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C8 As BoxNumerico.BoxNumerico = Nothing, Optional ByRef C9 As BoxNumerico.BoxNumerico = Nothing)

        If Not C1 Is Nothing Then C1.Enabled = False
        If Not C2 Is Nothing Then C2.Enabled = False
        If Not C3 Is Nothing Then C3.Enabled = False
        If Not C4 Is Nothing Then C4.Enabled = False
        If Not C5 Is Nothing Then C5.Enabled = False
        If Not C6 Is Nothing Then C6.Enabled = False
        If Not C7 Is Nothing Then C7.Enabled = False
        If Not C8 Is Nothing Then C8.Enabled = False
        If Not C9 Is Nothing Then C9.Enabled = False

    End Sub


    ''' <summary>
    ''' Same pattern as AttivaBox for up to nine buttons. ByVal or ByRef makes no difference,
    ''' because only a property of each button is set.
    ''' </summary>
    Public Sub AttivaPulsante(ByRef P1 As Button, Optional ByRef P2 As System.Windows.Forms.Button = Nothing, Optional ByVal P3 As Button = Nothing, Optional ByVal P4 As Button = Nothing, Optional ByRef P5 As Button = Nothing, Optional ByVal P6 As Button = Nothing, Optional ByVal P7 As Button = Nothing, Optional ByRef P8 As Button = Nothing, Optional ByVal P9 As Button = Nothing)

        If Not P1 Is Nothing Then P1.Enabled = True
        If Not P2 Is Nothing Then P2.Enabled = True
        If Not P3 Is Nothing Then P3.Enabled = True
        If Not P4 Is Nothing Then P4.Enabled = True
        If Not P5 Is Nothing Then P5.Enabled = True
        If Not P6 Is Nothing Then P6.Enabled = True
        If Not P7 Is Nothing Then P7.Enabled = True
        If Not P8 Is Nothing Then P8.Enabled = True
        If Not P9 Is Nothing Then P9.Enabled = True

    End Sub

    ''' <summary>
    ''' Disables each supplied button and skips Nothing arguments.
    ''' </summary>
    Public Sub DisattivaPulsante(ByRef P1 As Button, Optional ByRef P2 As Button = Nothing, Optional ByVal P3 As Button = Nothing, Optional ByVal P4 As Button = Nothing, Optional ByRef P5 As Button = Nothing, Optional ByVal P6 As Button = Nothing, Optional ByVal P7 As Button = Nothing, Optional ByRef P8 As Button = Nothing, Optional ByVal P9 As Button = Nothing)

        If Not P1 Is Nothing Then P1.Enabled = False
        If Not P2 Is Nothing Then P2.Enabled = False
        If Not P3 Is Nothing Then P3.Enabled = False
        If Not P4 Is Nothing Then P4.Enabled = False
        If Not P5 Is Nothing Then P5.Enabled = False
        If Not P6 Is Nothing Then P6.Enabled = False
        If Not P7 Is Nothing Then P7.Enabled = False
        If Not P8 Is Nothing Then P8.Enabled = False
        If Not P9 Is Nothing Then P9.Enabled = False

    End Sub
#End Region

#Region " SUBROUTINE PER IL NUOVO MODULO "


    ''' <summary>
    ''' Returns True if any lot other than Lotto has the same class (and the same tariff when
    ''' Tariffa is not empty). The search starts at index 1, so element 0 is never compared.
    ''' Example: Lotto=2, Classe "Ib", Tariffa "", Dati(3).Classe "Ib" with N1=5 gives True.
    ''' </summary>
    Public Function LottoConStessiParametri(ByVal Lotto As Integer, ByVal Classe As String, ByVal Tariffa As String, ByVal Dati() As DatiLotto) As Boolean
        Dim Ind As Integer

        For Ind = 1 To UBound(Dati)
            If Ind <> Lotto Then
                ' A lot whose N1..N7 sum to zero counts as empty and is ignored.
                If Dati(Ind).N1 + Dati(Ind).N2 + Dati(Ind).N3 + Dati(Ind).N4 + Dati(Ind).N5 + Dati(Ind).N6 + Dati(Ind).N7 <> 0 Then
                    If Tariffa <> "" Then
                        ' Compares the concatenated class and tariff strings in one test.
                        If Dati(Ind).Classe & Dati(Ind).Tariffa = Classe & Tariffa Then
                            LottoConStessiParametri = True
                            Exit Function
                        End If
                    Else
                        If Dati(Ind).Classe = Classe Then
                            LottoConStessiParametri = True
                            Exit Function
                        End If
                    End If
                End If
            End If
        Next
        ' Also reached when UBound(Dati) is 0, because the loop then never runs.
        LottoConStessiParametri = False

    End Function

#End Region
#Region "Gestione intestazioni per le stampe"

    ''' <summary>
    ''' Loads the four arrays into the dialog's boxes, one element per line, each followed by CrLf.
    ''' Returns True only when the user confirms. On abandon the function exits with the default
    ''' False and leaves the arrays untouched.
    ''' </summary>
    Public Function InputDatiIntestazione(ByRef Committente() As String, ByRef Lavoro() As String, ByRef Documentazione() As String, ByRef Note() As String) As Boolean
        Dim L As Integer
        Dim Variabile As New PIA_5_C_Intestazione


        For L = 0 To Committente.GetUpperBound(0)
            Variabile.txtIntestazione1.Text = Variabile.txtIntestazione1.Text & Committente(L) & vbCrLf
        Next
        For L = 0 To Lavoro.GetUpperBound(0)
            Variabile.txtIntestazione2.Text = Variabile.txtIntestazione2.Text & Lavoro(L) & vbCrLf
        Next
        For L = 0 To Documentazione.GetUpperBound(0)
            Variabile.txtIntestazione3.Text = Variabile.txtIntestazione3.Text & Documentazione(L) & vbCrLf
        Next
        For L = 0 To Note.GetUpperBound(0)
            Variabile.txtIntestazione4.Text = Variabile.txtIntestazione4.Text & Note(L) & vbCrLf
        Next

        Variabile.ShowDialog()
        ' The form is disposed on both exits, but only after its fields have been read.
        If Variabile.Abbandona = True Then
            Variabile.Dispose()
            Exit Function
        End If
        ' TextLength is converted to Boolean, so any nonzero length counts as True.
        If Variabile.txtIntestazione1.TextLength Then
            Committente = Variabile.txtIntestazione1.Lines
        Else
            ' An empty box becomes a one-element array holding "". Arrays therefore always have an
            ' upper bound of at least 0 for ScriveDatiIntestazione's GetUpperBound calls.
            ReDim Committente(0) : Committente(0) = ""
        End If
        If Variabile.txtIntestazione2.TextLength Then
            Lavoro = Variabile.txtIntestazione2.Lines
        Else
            ReDim Lavoro(0) : Lavoro(0) = ""
        End If
        If Variabile.txtIntestazione3.TextLength Then
            Documentazione = Variabile.txtIntestazione3.Lines
        Else
            ReDim Documentazione(0) : Documentazione(0) = ""
        End If
        If Variabile.txtIntestazione4.TextLength Then
            Note = Variabile.txtIntestazione4.Lines
        Else
            ReDim Note(0) : Note(0) = ""
        End If
        Variabile.Dispose()
        InputDatiIntestazione = True

    End Function

    ''' <summary>
    ''' Tipo1..Tipo4 enable or disable the dialog's four options. Tipologia seeds the dialog and
    ''' receives its value afterwards. The return value is the form's Abbandona, so True here means
    ''' the user abandoned, the opposite sense of InputDatiIntestazione.
    ''' </summary>
    Public Function ScegliTipologia(ByRef Tipologia As String, Optional ByVal Tipo1 As Boolean = True, Optional ByVal Tipo2 As Boolean = True, Optional ByVal Tipo3 As Boolean = True, Optional ByVal Tipo4 As Boolean = True) As Boolean
        Dim pTipo As New PIA_5_C_Tipologia

        pTipo.Opzione1.Enabled = Tipo1
        pTipo.Opzione2.Enabled = Tipo2
        pTipo.Opzione3.Enabled = Tipo3
        pTipo.Opzione4.Enabled = Tipo4
        pTipo.Tipo = Tipologia
        pTipo.ShowDialog()
        ' Copied back whether or not the user abandoned.
        Tipologia = pTipo.Tipo
        pTipo.Close()
        ScegliTipologia = pTipo.Abbandona

    End Function


    ''' <summary>
    ''' Reads the layout written by ScriveDatiIntestazione. The type comes first, then four blocks,
    ''' each an upper bound followed by that many plus one strings. On success the file stays open
    ''' and its number is in File.
    ''' </summary>
    Public Function LeggeDatiIntestazione(ByRef File As Integer, ByRef TipologiaPrestazione As String, ByRef Committente() As String, ByRef Lavoro() As String, ByRef Documentazione() As String, ByRef Note() As String, Optional ByVal FileLetto As String = "") As Boolean
        Dim I As Integer, UBCommittente As Integer, Ubdoc As Integer, UbLav As Integer, UbNote As Integer

        If FileLetto = "" Then FileLetto = gsFileDatiParcella
        Try
            File = FreeFile()
            FileOpen(File, FileLetto, OpenMode.Input)
            Input(File, TipologiaPrestazione)
            ' The type check applies only to the default data file; other files are accepted with
            ' any type.
            If FileLetto = gsFileDatiParcella Then
                If TipologiaPrestazione <> gsParcella Then
                    Attenzione(3, 1)
                    LeggeDatiIntestazione = False
                    Exit Function
                End If
            End If
            Input(File, UBCommittente)
            ' Each array is resized from the stored upper bound before its elements are read. A
            ' stored 2 therefore reads three strings.
            ReDim Committente(0 To UBCommittente)
            For I = 0 To UBCommittente
                Input(File, Committente(I))
            Next I

            Input(File, UbLav)
            ReDim Lavoro(0 To UbLav)
            For I = 0 To UbLav
                Input(File, Lavoro(I))
            Next I

            Input(File, Ubdoc)
            ReDim Documentazione(0 To Ubdoc)
            For I = 0 To Ubdoc
                Input(File, Documentazione(I))
            Next I

            Input(File, UbNote)
            ReDim Note(0 To UbNote)
            For I = 0 To UbNote
                Input(File, Note(I))
            Next I

            LeggeDatiIntestazione = True

        Catch ex As Exception

            ' Any read failure closes the handle, reports through ErroreIO with code 3 and the
            ' file name, and returns False.
            FileClose(File)
            ErroreIO(3, FileLetto, ex.Message)
            LeggeDatiIntestazione = False

        End Try

    End Function


    ''' <summary>
    ''' Always writes to gsCartellaPia &amp; "$tempPIA", not to gsFileDatiParcella, using the layout
    ''' LeggeDatiIntestazione expects. The file is not closed here, so the caller can append further
    ''' data on the returned handle.
    ''' </summary>
    Public Function ScriveDatiIntestazione(ByRef File As Integer, ByRef TipologiaPrestazione As String, ByRef Committente() As String, ByRef Lavoro() As String, ByRef Documentazione() As String, ByRef Note() As String) As Boolean
        Dim I As Integer, UBCommittente As Integer, Ubdoc As Integer, UbLav As Integer, UbNote As Integer

        ' These bounds are taken before the Try, so an array that is Nothing raises outside the
        ' handler.
        UBCommittente = Committente.GetUpperBound(0)
        UbLav = Lavoro.GetUpperBound(0)
        Ubdoc = Documentazione.GetUpperBound(0)
        UbNote = Note.GetUpperBound(0)

        Try
            File = FreeFile()
            FileOpen(File, gsCartellaPia & "$tempPIA", OpenMode.Output)
            ' WriteLine quotes strings and separates items, so Input can read each value back as
            ' one field.
            WriteLine(File, TipologiaPrestazione)

            WriteLine(File, UBCommittente)
            For I = 0 To UBCommittente
                WriteLine(File, Committente(I))
            Next I

            WriteLine(File, UbLav)
            For I = 0 To UbLav
                WriteLine(File, Lavoro(I))
            Next I

            WriteLine(File, Ubdoc)
            For I = 0 To Ubdoc
                WriteLine(File, Documentazione(I))
            Next I

            WriteLine(File, UbNote)
            For I = 0 To UbNote
                WriteLine(File, Note(I))
            Next I

            ScriveDatiIntestazione = True

        Catch ex As Exception
            ' Reports with code 6 and no file name, then returns False.
            ErroreIO(6, "", ex.Message)
            ScriveDatiIntestazione = False

        End Try

    End Function

    ''' <summary>
    ''' Continues reading from the current position of an already open handle. The six values must
    ''' be stored in exactly this order and types.
    ''' </summary>
    Public Function LeggeDatiComplementari(ByVal File As Integer) As Boolean
        Try
            'ClasseIa.vb
            Input(File, gctPercentualeRiduzione)
            Input(File, gctAccontiRicevuti)
            Input(File, gctTipoDiRiduzione)
            Input(File, gctApplicazioneRiduzione)
            Input(File, gctDifficoltà)
            Input(File, gctUrgenza)

            LeggeDatiComplementari = True
        Catch ex As Exception
            ' On failure the handle is closed and the error always names gsFileDatiParcella,
            ' whatever file the handle refers to.
            FileClose(File)
            ErroreIO(3, gsFileDatiParcella, ex.Message)
            LeggeDatiComplementari = False
        End Try
    End Function

#End Region

End Module
