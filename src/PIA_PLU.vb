''' <summary>
''' Builds and prices a combined parcel made of several already archived parcels of other types.
''' PLU_DATI loads or resets the module state, lets the user edit the heading and pick component
''' files through repeated file dialogs, and then writes the heading, the count and one type/file
''' pair per component, in the order LeggeDatiParcella reads back. PLU_ONORARIO reads that list,
''' prints one heading, hands each component file to the fee routine for its type and sums the
''' results, then prints one conclusion. Components whose files no longer exist are dropped by
''' TogliMancanti when an existing parcel is edited and before every calculation.
''' </summary>
Module PIA_PLU

    ''' <summary>
    ''' Set to "PLU" by PLU_DATI before the heading is written.
    ''' </summary>
    Dim TipologiaPrestazione As String

    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    ' Parcelle che compongono la pluri-prestazione: tipo (estensione e primo campo del file) e file.
    Dim TipoComponente() As String
    ''' <summary>
    ''' Kept index-parallel with TipoComponente: entry i of each describes the same component, and
    ''' TogliMancanti and the selection loop rebuild both together.
    ''' </summary>
    Dim FileComponente() As String

    ' Tipologie di parcella che possono far parte di una pluri-prestazione.
    ReadOnly TipiComponibili() As String = {"373", "412", "AGP", "COA", "COS", "ESL", "GEO", "INC", "INF",
                                           "PDL", "PES", "PPE", "RIM", "RPA", "SIC", "SUP", "URB", "VIA"}

    ''' <summary>
    ''' Reads the heading, then the component list, then the complementary data, closing the file
    ''' number on every exit path; both callers stop on False, so a partly read list is never used
    ''' further.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean

        Dim iRetCod As Integer
        Dim n, i As Integer

        Try
            If LeggeDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                FileClose(iRetCod)
                Return False
            End If

            ' Stesso ordine della scrittura in PLU_DATI: il numero di parcelle, poi tipo e file di ciascuna.
            Input(iRetCod, n)
            ' A count of 0 gives ReDim (-1), that is, empty arrays, so an empty list needs no
            ' special case.
            ReDim TipoComponente(n - 1)
            ReDim FileComponente(n - 1)
            For i = 0 To n - 1
                Input(iRetCod, TipoComponente(i))
                Input(iRetCod, FileComponente(i))
            Next

            ' The complementary data come after the component pairs, so the pairs must be read
            ' first even when only those data are needed.
            If LeggeDatiComplementari(iRetCod) = False Then
                FileClose(iRetCod)
                Return False
            End If
            FileClose(iRetCod)
            Return True

        Catch ex As Exception
            FileClose(iRetCod)
            ErroreIO(3, gsFileDatiParcella, ex.Message)
            Return False
        End Try

    End Function

    ' Toglie dall'elenco le parcelle il cui file non esiste più; rende True se ne ha tolte.
    Private Function TogliMancanti() As Boolean
        Dim Tipi As New List(Of String), Files As New List(Of String)
        ' Walks both arrays by the same index so each kept type stays paired with its own file in
        ' the new lists.
        For i As Integer = 0 To FileComponente.GetUpperBound(0)
            If System.IO.File.Exists(FileComponente(i)) Then
                Tipi.Add(TipoComponente(i))
                Files.Add(FileComponente(i))
            End If
        Next
        ' A kept count below the original count means at least one entry was removed: 3 entries
        ' (upper bound 2) with 2 kept gives 2 <= 2 = True, with all 3 kept 3 <= 2 = False; an
        ' empty list gives 0 <= -1 = False.
        TogliMancanti = Files.Count <= FileComponente.GetUpperBound(0)
        TipoComponente = Tipi.ToArray()
        FileComponente = Files.ToArray()
    End Function

    ''' <summary>
    ''' On success FileTemporaneo is set as the very last step; every early exit sets Interrotto and
    ''' leaves FileTemporaneo as the caller passed it.
    ''' </summary>
    Public Sub PLU_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        Dim iRetCod As Integer
        Dim i As Integer

        TipologiaPrestazione = "PLU"

        If gNuovaParcella Then

            ' A new parcel starts with one empty line per heading block, no components and the
            ' complementary globals at their defaults.
            ReDim Committente(0)
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            TipoComponente = New String() {}
            FileComponente = New String() {}

            gctPercentualeRiduzione = 0
            gctAccontiRicevuti = 0
            gctTipoDiRiduzione = ""
            gctApplicazioneRiduzione = 1
            gctDifficoltà = 0
            gctUrgenza = 0

        Else

            If LeggeDatiParcella() = False Then
                Interrotto = True
                Exit Sub
            End If

            ' Le parcelle il cui file non si trova più non sono archiviate di nuovo.
            If TogliMancanti() Then Attenzione(2, 4)

        End If

        If InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = False Then
            Interrotto = True
            Exit Sub
        End If

        ' Scelta delle parcelle già archiviate da aggiungere, una finestra per volta (anche più
        ' file della stessa cartella); ANNULLA termina la scelta.
        Dim Tipi As New List(Of String)(TipoComponente), Files As New List(Of String)(FileComponente)
        ' One pattern per composable type, giving "*.373;*.412;" and so on up to "*.VIA", so the
        ' dialog shows only those extensions.
        Dim Filtro As String = String.Join(";", Array.ConvertAll(TipiComponibili, Function(t) "*." & t))
        Do
            Dim SfogliaDatiParcella As New OpenFileDialog
            SfogliaDatiParcella.Title = "Scegliere le parcelle da includere (ANNULLA per terminare la scelta)"
            SfogliaDatiParcella.InitialDirectory = gsCartellaParcelle
            SfogliaDatiParcella.Filter = "File parcelle|" & Filtro
            SfogliaDatiParcella.Multiselect = True
            If SfogliaDatiParcella.ShowDialog() <> DialogResult.OK Then
                SfogliaDatiParcella.Dispose()
                Exit Do
            End If
            For Each Scelto As String In SfogliaDatiParcella.FileNames
                ' Il tipo è l'estensione del file e deve coincidere con il suo primo campo.
                Dim Tipo As String = UCase(Mid(System.IO.Path.GetExtension(Scelto), 2))
                Dim Letto As String = ""
                ' A file that cannot be read leaves Letto empty, so the check below rejects it
                ' instead of ending the whole selection.
                Try
                    iRetCod = FreeFile()
                    FileOpen(iRetCod, Scelto, OpenMode.Input)
                    Input(iRetCod, Letto)
                    FileClose(iRetCod)
                Catch ex As Exception
                    FileClose(iRetCod)
                End Try
                ' Both the extension and the first field must name a composable type; "PLU" is not
                ' in TipiComponibili, so a combined parcel cannot contain another.
                If Letto = Tipo AndAlso Array.IndexOf(TipiComponibili, Tipo) >= 0 Then
                    Tipi.Add(Tipo)
                    Files.Add(Scelto)
                Else
                    Attenzione(3, 1)
                End If
            Next
            SfogliaDatiParcella.Dispose()
        Loop
        TipoComponente = Tipi.ToArray()
        FileComponente = Files.ToArray()

        ' Senza alcuna parcella scelta non c'è nulla da archiviare.
        If FileComponente.Length = 0 Then
            Interrotto = True
            Exit Sub
        End If

        ' The WriteLine calls below use the file number left in iRetCod after this call.
        Try
            If ScriveDatiIntestazione(iRetCod, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(iRetCod)
                Interrotto = True
                Exit Sub
            End If

            ' L'ordine deve restare quello di LeggeDatiParcella.
            WriteLine(iRetCod, FileComponente.Length)
            For i = 0 To FileComponente.GetUpperBound(0)
                WriteLine(iRetCod, TipoComponente(i), FileComponente(i))
            Next

            FileClose(iRetCod)

        Catch ex As Exception
            ChiudiFileDopoErrore(iRetCod)
            ErroreIO(6, "", ex.Message)
            Interrotto = True
            Exit Sub
        End Try

        FileTemporaneo = gsCartellaPia & "$tempPIA"

    End Sub

    ''' <summary>
    ''' One heading, the fee of each component parcel computed by its own routine (which skips its
    ''' heading and conclusion while gbMultiPrestazione is set), and one conclusion with the sums.
    ''' gbMultiPrestazione is cleared on the way out, so a later single calculation is whole again.
    ''' </summary>
    Public Sub PLU_ONORARIO(Optional ByRef CalcoloEseguito As Boolean = True)

        ' Running totals over all components, separate from Onorario and CompensiAccessori, which
        ' are reset to 0 before each call because the component routines add to what they receive.
        Dim OnorarioParcella, CompensiAccessoriParcella As Double
        Dim Onorario, CompensiAccessori As Double
        ' Saved because gsFileDatiParcella is repointed at each component file and must name the
        ' PLU file again for the conclusion and on every exit.
        Dim FilePLU As String = gsFileDatiParcella
        ' Dati complementari della parcella PLU, che la lettura di ciascuna parcella sovrascrive.
        Dim Complementari() As Object

        Try
            If LeggeDatiParcella() = False Then
                CalcoloEseguito = False
                Exit Sub
            End If
            ' Taken right after the PLU file is read and before the first component read can
            ' replace these values.
            Complementari = New Object() {gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione,
                                          gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza}

            ' The pruned list is not saved here; the PLU file keeps listing missing files until it
            ' is written again by PLU_DATI.
            If TogliMancanti() Then Attenzione(2, 3)

            If StampaIntestazione(Committente, Lavoro, Documentazione, Note) = False Then
                CalcoloEseguito = False
                Exit Sub
            End If

            For i As Integer = 0 To FileComponente.GetUpperBound(0)

                ' Both globals are repointed before the call, since the component routines read
                ' their data with no file argument.
                gsParcella = TipoComponente(i)
                gsFileDatiParcella = FileComponente(i)
                Onorario = 0
                CompensiAccessori = 0

                ' A type with no matching Case leaves Onorario at 0 and CalcoloEseguito unchanged,
                ' so it adds nothing to the totals.
                Select Case gsParcella
                    Case "373" : L373_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "412" : L412_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "AGP" : AGP_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "COA" : COA_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "COS" : COS_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "ESL" : ESL_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "GEO" : GEO_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "INC" : INC_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "INF" : INF_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "PDL" : PDL_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "PES" : PES_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "PPE" : PPE_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "RIM" : RIM_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "RPA" : RPA_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "SIC" : SIC_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "SUP" : SUP_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "URB" : URB_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                    Case "VIA" : VIA_ONORARIO(Onorario, CompensiAccessori, CalcoloEseguito)
                End Select

                ' Una parcella non calcolata ha già segnalato l'errore e può aver chiuso il file.
                If Not CalcoloEseguito Then Exit Sub

                OnorarioParcella += Onorario
                CompensiAccessoriParcella += CompensiAccessori

            Next

            ' Restored before StampaConclusione so the conclusion uses the PLU file and the PLU
            ' complementary data, not those of the last component.
            gsParcella = "PLU"
            gsFileDatiParcella = FilePLU
            gctPercentualeRiduzione = Complementari(0) : gctAccontiRicevuti = Complementari(1)
            gctTipoDiRiduzione = Complementari(2) : gctApplicazioneRiduzione = Complementari(3)
            gctDifficoltà = Complementari(4) : gctUrgenza = Complementari(5)

            If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) = False Then
                ErroreCALCOLO(4, "", "")
                CalcoloEseguito = False
            End If

        Catch ex As Exception
            ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
        Finally
            ' Runs on every exit path, also after the early returns inside the Try, so the globals
            ' never stay pointed at a component file.
            gsParcella = "PLU"
            gsFileDatiParcella = FilePLU
            gbMultiPrestazione = False
        End Try

    End Sub

End Module
