' Collects, saves and prices one fee type, tagged "RPA", in two passes that share the module-level
' arrays below. RPA_DATI loads or resets the inputs, shows them in the PIA_5_P_RPA dialog and
' writes them to the data file; RPA_ONORARIO reads that file back, prints the entered values and
' computes the fee into the RTF output. LeggeDatiParcella and the write block in RPA_DATI must
' keep the same field order. The fee has four independent groups: area by scale with surcharges,
' kilometres of profile, cross sections by width, and point count. Each group multiplies a
' quantity by a rate, the groups are summed, and an urgency surcharge may be added. Option Strict
' Off matters here, because CheckState values are stored in Short fields and Boolean comparisons
' are used as numbers in two formulas.
Option Strict Off
Option Explicit On

Module PIA_RPA
    ''' <summary>
    ''' Copied into TipologiaPrestazione at the start of RPA_DATI, so the header written with the
    ''' data always carries this tag.
    ''' </summary>
    Const PiaC_TipoPrestazione As String = "RPA"

    ''' <summary>
    ''' Header arrays are handed as a group to the shared header read, input and write routines; a
    ''' new parcel shrinks each one to a single empty element.
    ''' </summary>
    Dim TipologiaPrestazione As String
    Dim Committente() As String
    Dim Lavoro() As String
    Dim Documentazione() As String
    Dim Note() As String

    ''' <summary>
    ''' Six area rows, indexed 1 to 6, because every loop starts at 1. Scala is the scale text
    ''' looked up in OnorarioPerEttaro, Ettari the area and MaggA a slope percentage. MaggB to MaggF
    ''' hold checkbox CheckState values, and any nonzero value switches that surcharge on.
    ''' </summary>
    Dim Scala(6) As String
    Dim Ettari(6) As Double
    Dim MaggA(6) As Double
    Dim MaggB(6) As Short
    Dim MaggC(6) As Short
    Dim MaggD(6) As Short
    Dim MaggE(6) As Short
    Dim MaggF(6) As Short

    ''' <summary>
    ''' KM is used at indices 1 and 2, one per profile scale. Larghezza and NumeroSezioni are 18
    ''' parallel rows pairing a section width with a section count, and NumeroPunti is the single
    ''' point count.
    ''' </summary>
    Dim KM(3) As Double
    Dim Larghezza(18) As Double
    Dim NumeroSezioni(18) As Integer
    Dim NumeroPunti As Integer


    ''' <summary>
    ''' Fills the module arrays from the saved parcel and returns True only when the header, every
    ''' fixed field and the complementary data were all read. The reading order is: header, six rows
    ''' of eight values, two KM values, eighteen width/count pairs, NumeroPunti, then complementary
    ''' data. Any failure closes the file and returns False.
    ''' </summary>
    Private Function LeggeDatiParcella() As Boolean
        LeggeDatiParcella = False

        Dim FileDatiLetto As Integer

        Dim conta As Integer

        Try
            ' The Input calls below read from the same FileDatiLetto number, so the header routine
            ' must hand it back open and positioned just past the header.
            If PiaModuloRutine.LeggeDatiIntestazione(FileDatiLetto, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note, "") = False Then
                FileClose(FileDatiLetto)
                Exit Function
            End If

            ' Fields are read in exactly the order the WriteLine in RPA_DATI emits them; swapping
            ' any two would shift every later value in the file.
            For conta = 1 To 6
                Input(FileDatiLetto, Scala(conta))
                Input(FileDatiLetto, Ettari(conta))
                Input(FileDatiLetto, MaggA(conta))
                Input(FileDatiLetto, MaggB(conta))
                Input(FileDatiLetto, MaggC(conta))
                Input(FileDatiLetto, MaggD(conta))
                Input(FileDatiLetto, MaggE(conta))
                Input(FileDatiLetto, MaggF(conta))
            Next

            ' Only indices 1 and 2 of KM are stored in the file.
            For conta = 1 To 2
                Input(FileDatiLetto, KM(conta))
            Next

            For conta = 1 To 18
                Input(FileDatiLetto, Larghezza(conta))
                Input(FileDatiLetto, NumeroSezioni(conta))
            Next

            Input(FileDatiLetto, NumeroPunti)

            ' Complementary data follows NumeroPunti, and a False result here aborts the load just
            ' as a header failure does.
            If PiaModuloRutine.LeggeDatiComplementari(FileDatiLetto) = False Then
                FileClose(FileDatiLetto)
                Exit Function
            End If

            FileClose(FileDatiLetto)
        Catch exc As Exception
            ' Any Input failure, such as a short file or a field that cannot be converted to the
            ' array's type, lands here and is reported as IO error 3 against the parcel data file.
            FileClose(FileDatiLetto)
            Call PiaRutine_Segnalazioni.ErroreIO(3, PiaModuloRutine.gsFileDatiParcella, exc.Message)
            Exit Function
        End Try

        ' Reached only when every read above succeeded.
        LeggeDatiParcella = True
    End Function

    '=================================================================
    ' MAIN - CALCOLO
    '=================================================================

    '------------------------------------------------------------------
    ' DATI 
    '------------------------------------------------------------------
    Public Sub RPA_DATI(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

        ' Set before loading, so the tag is in place for the header routines whichever branch
        ' runs.
        TipologiaPrestazione = PiaC_TipoPrestazione

        Dim conta As Integer

        ' Inizializza variabili x Nuova Parcella
        ' --------------------------------------
        If PiaModuloRutine.gNuovaParcella = True Then
            '  L'intestazione non viene inizializzata
            '  poichè può essere ricopiata da precedente Prestazione
            ' ---------------------------------------------------------
            ReDim Committente(0)
            ' Each header array keeps one empty string rather than being erased, so code that
            ' reads element 0 still finds a value.
            Committente(0) = ""
            ReDim Lavoro(0)
            Lavoro(0) = ""
            ReDim Documentazione(0)
            Documentazione(0) = ""
            ReDim Note(0)
            Note(0) = ""

            ' MaggA defaults to 3 because RPA_ONORARIO zeroes any slope of 3 or less, so an
            ' untouched row carries no slope surcharge.
            For conta = 1 To 6
                Scala(conta) = "" : Ettari(conta) = 0
                MaggA(conta) = 3 : MaggB(conta) = 0 : MaggC(conta) = 0 : MaggD(conta) = 0 : MaggE(conta) = 0 : MaggF(conta) = 0
            Next
            For conta = 1 To 2
                KM(conta) = 0
            Next
            For conta = 1 To 18
                Larghezza(conta) = 0
                NumeroSezioni(conta) = 0
            Next
            NumeroPunti = 0
            ' Azzeramento dati Complementari che NON vengono inizializzati in primo inserimento
            ' --------------------------------------------------------------------------------
            PiaModuloRutine.gctPercentualeRiduzione = 0
            ' These complementary globals are cleared only for a new parcel.
            ' gctApplicazioneRiduzione is reset to 1 rather than 0, and the others go to 0 or an
            ' empty string.
            PiaModuloRutine.gctAccontiRicevuti = 0
            PiaModuloRutine.gctTipoDiRiduzione = ""
            PiaModuloRutine.gctApplicazioneRiduzione = 1
            PiaModuloRutine.gctDifficoltà = 0
            PiaModuloRutine.gctUrgenza = 0
        Else
            ' For an existing parcel the saved values are loaded first; if that fails no dialog is
            ' shown and the caller sees Interrotto.
            If LeggeDatiParcella() = False Then
                Interrotto = True
                Exit Sub
            End If
        End If

        '================================================================
        '   creazione maschera di inserimento dati x calcolo
        '================================================================
        ' Input INTESTAZIONE
        If PiaModuloRutine.InputDatiIntestazione(Committente, Lavoro, Documentazione, Note) = True Then
        Else
            ' A False result from the header dialog stops here, before the data dialog is built,
            ' and nothing is saved.
            Interrotto = True
            Exit Sub
        End If
        ' Ripresa dati INTESTAZIONE
        Dim FileDatiScritto As Integer

        ' Every form control mirrors one array element. Adding a row means changing the array
        ' bound, this fill block, the copy-back block, and the read and write loops together.
        Dim Parcella As New PIA_5_P_RPA
        ' Rilievo Plano-Altimetrico con metodo celerimetrico
        ' ----------------------------------------------------
        Parcella.Ettari1.Valore = Ettari(1) : Parcella.Scala1.Text = Scala(1) : Parcella.mA1.Valore = MaggA(1) : Parcella.MB1.CheckState = MaggB(1) : Parcella.mC1.CheckState = MaggC(1) : Parcella.mD1.CheckState = MaggD(1) : Parcella.mE1.CheckState = MaggE(1) : Parcella.mF1.CheckState = MaggF(1)
        Parcella.Ettari2.Valore = Ettari(2) : Parcella.Scala2.Text = Scala(2) : Parcella.mA2.Valore = MaggA(2) : Parcella.mB2.CheckState = MaggB(2) : Parcella.mC2.CheckState = MaggC(2) : Parcella.mD2.CheckState = MaggD(2) : Parcella.mE2.CheckState = MaggE(2) : Parcella.mF2.CheckState = MaggF(2)
        Parcella.Ettari3.Valore = Ettari(3) : Parcella.Scala3.Text = Scala(3) : Parcella.mA3.Valore = MaggA(3) : Parcella.mB3.CheckState = MaggB(3) : Parcella.mC3.CheckState = MaggC(3) : Parcella.mD3.CheckState = MaggD(3) : Parcella.mE3.CheckState = MaggE(3) : Parcella.mF3.CheckState = MaggF(3)
        Parcella.Ettari4.Valore = Ettari(4) : Parcella.Scala4.Text = Scala(4) : Parcella.mA4.Valore = MaggA(4) : Parcella.mB4.CheckState = MaggB(4) : Parcella.mC4.CheckState = MaggC(4) : Parcella.mD4.CheckState = MaggD(4) : Parcella.mE4.CheckState = MaggE(4) : Parcella.mF4.CheckState = MaggF(4)
        Parcella.Ettari5.Valore = Ettari(5) : Parcella.Scala5.Text = Scala(5) : Parcella.mA5.Valore = MaggA(5) : Parcella.mB5.CheckState = MaggB(5) : Parcella.mC5.CheckState = MaggC(5) : Parcella.mD5.CheckState = MaggD(5) : Parcella.mE5.CheckState = MaggE(5) : Parcella.mF5.CheckState = MaggF(5)
        Parcella.Ettari6.Valore = Ettari(6) : Parcella.Scala6.Text = Scala(6) : Parcella.mA6.Valore = MaggA(6) : Parcella.mB6.CheckState = MaggB(6) : Parcella.mC6.CheckState = MaggC(6) : Parcella.mD6.CheckState = MaggD(6) : Parcella.mE6.CheckState = MaggE(6) : Parcella.mF6.CheckState = MaggF(6)
        ' Rilievo Profili Lonitudinali e Sezioni trasversali
        ' -----------------------------------------------------
        Parcella.KM1.Valore = KM(1)
        Parcella.KM2.Valore = KM(2)
        '
        Parcella.L1.Valore = Larghezza(1) : Parcella.nSezioni1.Valore = NumeroSezioni(1)
        Parcella.L2.Valore = Larghezza(2) : Parcella.nSezioni2.Valore = NumeroSezioni(2)
        Parcella.L3.Valore = Larghezza(3) : Parcella.nSezioni3.Valore = NumeroSezioni(3)
        Parcella.L4.Valore = Larghezza(4) : Parcella.nSezioni4.Valore = NumeroSezioni(4)
        Parcella.L5.Valore = Larghezza(5) : Parcella.nSezioni5.Valore = NumeroSezioni(5)
        Parcella.L6.Valore = Larghezza(6) : Parcella.nSezioni6.Valore = NumeroSezioni(6)
        Parcella.L7.Valore = Larghezza(7) : Parcella.nSezioni7.Valore = NumeroSezioni(7)
        Parcella.L8.Valore = Larghezza(8) : Parcella.nSezioni8.Valore = NumeroSezioni(8)
        Parcella.L9.Valore = Larghezza(9) : Parcella.nSezioni9.Valore = NumeroSezioni(9)
        Parcella.L10.Valore = Larghezza(10) : Parcella.nSezioni10.Valore = NumeroSezioni(10)
        Parcella.L11.Valore = Larghezza(11) : Parcella.nSezioni11.Valore = NumeroSezioni(11)
        Parcella.L12.Valore = Larghezza(12) : Parcella.nSezioni12.Valore = NumeroSezioni(12)
        Parcella.L13.Valore = Larghezza(13) : Parcella.nSezioni13.Valore = NumeroSezioni(13)
        Parcella.L14.Valore = Larghezza(14) : Parcella.nSezioni14.Valore = NumeroSezioni(14)
        Parcella.L15.Valore = Larghezza(15) : Parcella.nSezioni15.Valore = NumeroSezioni(15)
        Parcella.L16.Valore = Larghezza(16) : Parcella.nSezioni16.Valore = NumeroSezioni(16)
        Parcella.L17.Valore = Larghezza(17) : Parcella.nSezioni17.Valore = NumeroSezioni(17)
        Parcella.L18.Valore = Larghezza(18) : Parcella.nSezioni18.Valore = NumeroSezioni(18)
        ' Rilievo di Capisaldi
        ' ----------------------------
        Parcella.Capisaldi.Valore = NumeroPunti
        '
        Parcella.ShowDialog()

        ' Abandoning leaves the arrays holding their loaded or reset values, writes nothing, and
        ' still disposes the form.
        If Parcella.Abbandona = True Then
            Parcella.Dispose()
            Interrotto = True
            Exit Sub
        End If

        ' Ripresa dati
        ' Rilievo Plano-Altimetrico con metodo celerimetrico
        ' ----------------------------------------------------
        Scala(1) = Parcella.Scala1.Text : Ettari(1) = Parcella.Ettari1.Valore : MaggA(1) = Parcella.mA1.Valore : MaggB(1) = Parcella.MB1.CheckState : MaggC(1) = Parcella.mC1.CheckState : MaggD(1) = Parcella.mD1.CheckState : MaggE(1) = Parcella.mE1.CheckState : MaggF(1) = Parcella.mF1.CheckState
        Scala(2) = Parcella.Scala2.Text : Ettari(2) = Parcella.Ettari2.Valore : MaggA(2) = Parcella.mA2.Valore : MaggB(2) = Parcella.mB2.CheckState : MaggC(2) = Parcella.mC2.CheckState : MaggD(2) = Parcella.mD2.CheckState : MaggE(2) = Parcella.mE2.CheckState : MaggF(2) = Parcella.mF2.CheckState
        Scala(3) = Parcella.Scala3.Text : Ettari(3) = Parcella.Ettari3.Valore : MaggA(3) = Parcella.mA3.Valore : MaggB(3) = Parcella.mB3.CheckState : MaggC(3) = Parcella.mC3.CheckState : MaggD(3) = Parcella.mD3.CheckState : MaggE(3) = Parcella.mE3.CheckState : MaggF(3) = Parcella.mF3.CheckState
        Scala(4) = Parcella.Scala4.Text : Ettari(4) = Parcella.Ettari4.Valore : MaggA(4) = Parcella.mA4.Valore : MaggB(4) = Parcella.mB4.CheckState : MaggC(4) = Parcella.mC4.CheckState : MaggD(4) = Parcella.mD4.CheckState : MaggE(4) = Parcella.mE4.CheckState : MaggF(4) = Parcella.mF4.CheckState
        Scala(5) = Parcella.Scala5.Text : Ettari(5) = Parcella.Ettari5.Valore : MaggA(5) = Parcella.mA5.Valore : MaggB(5) = Parcella.mB5.CheckState : MaggC(5) = Parcella.mC5.CheckState : MaggD(5) = Parcella.mD5.CheckState : MaggE(5) = Parcella.mE5.CheckState : MaggF(5) = Parcella.mF5.CheckState
        Scala(6) = Parcella.Scala6.Text : Ettari(6) = Parcella.Ettari6.Valore : MaggA(6) = Parcella.mA6.Valore : MaggB(6) = Parcella.mB6.CheckState : MaggC(6) = Parcella.mC6.CheckState : MaggD(6) = Parcella.mD6.CheckState : MaggE(6) = Parcella.mE6.CheckState : MaggF(6) = Parcella.mF6.CheckState
        ' Rilievo Profili Lonitudinali e Sezioni trasversali
        ' -----------------------------------------------------
        KM(1) = Parcella.KM1.Valore : KM(2) = Parcella.KM2.Valore
        '
        Larghezza(1) = Parcella.L1.Valore : NumeroSezioni(1) = Parcella.nSezioni1.Valore
        Larghezza(2) = Parcella.L2.Valore : NumeroSezioni(2) = Parcella.nSezioni2.Valore
        Larghezza(3) = Parcella.L3.Valore : NumeroSezioni(3) = Parcella.nSezioni3.Valore
        Larghezza(4) = Parcella.L4.Valore : NumeroSezioni(4) = Parcella.nSezioni4.Valore
        Larghezza(5) = Parcella.L5.Valore : NumeroSezioni(5) = Parcella.nSezioni5.Valore
        Larghezza(6) = Parcella.L6.Valore : NumeroSezioni(6) = Parcella.nSezioni6.Valore
        Larghezza(7) = Parcella.L7.Valore : NumeroSezioni(7) = Parcella.nSezioni7.Valore
        Larghezza(8) = Parcella.L8.Valore : NumeroSezioni(8) = Parcella.nSezioni8.Valore
        Larghezza(9) = Parcella.L9.Valore : NumeroSezioni(9) = Parcella.nSezioni9.Valore
        Larghezza(10) = Parcella.L10.Valore : NumeroSezioni(10) = Parcella.nSezioni10.Valore
        Larghezza(11) = Parcella.L11.Valore : NumeroSezioni(11) = Parcella.nSezioni11.Valore
        Larghezza(12) = Parcella.L12.Valore : NumeroSezioni(12) = Parcella.nSezioni12.Valore
        Larghezza(13) = Parcella.L13.Valore : NumeroSezioni(13) = Parcella.nSezioni13.Valore
        Larghezza(14) = Parcella.L14.Valore : NumeroSezioni(14) = Parcella.nSezioni14.Valore
        Larghezza(15) = Parcella.L15.Valore : NumeroSezioni(15) = Parcella.nSezioni15.Valore
        Larghezza(16) = Parcella.L16.Valore : NumeroSezioni(16) = Parcella.nSezioni16.Valore
        Larghezza(17) = Parcella.L17.Valore : NumeroSezioni(17) = Parcella.nSezioni17.Valore
        Larghezza(18) = Parcella.L18.Valore : NumeroSezioni(18) = Parcella.nSezioni18.Valore
        ' Rilievo di Capisaldi
        ' ----------------------------
        NumeroPunti = Parcella.Capisaldi.Valore

        ' Disposed only after all the copies above, because they read the form's controls.
        Parcella.Dispose()
        ' -------------- fine maschera ---------------------------

        Try
            ' registra file degli input e delle note
            ' -----------------------------------------
            If PiaModuloRutine.ScriveDatiIntestazione(FileDatiScritto, TipologiaPrestazione, Committente, Lavoro, Documentazione, Note) = False Then
                FileClose(FileDatiScritto)
                Interrotto = True
                Exit Sub
            End If

            For conta = 1 To 6
                ' WriteLine emits comma-separated fields with strings quoted, which is the format
                ' Input reads back one field at a time.
                WriteLine(FileDatiScritto, Scala(conta), Ettari(conta), MaggA(conta), MaggB(conta), MaggC(conta), MaggD(conta), MaggE(conta), MaggF(conta))
            Next

            For conta = 1 To 2
                WriteLine(FileDatiScritto, KM(conta))
            Next

            For conta = 1 To 18
                WriteLine(FileDatiScritto, Larghezza(conta), NumeroSezioni(conta))
            Next
            WriteLine(FileDatiScritto, NumeroPunti)

            FileClose(FileDatiScritto)
        Catch exc As Exception
            ' On any write failure the file is closed through ChiudiFileDopoErrore, IO error 6 is
            ' reported, and the caller sees Interrotto.
            ChiudiFileDopoErrore(FileDatiScritto)
            Call PiaRutine_Segnalazioni.ErroreIO(6, "", exc.Message)
            Interrotto = True : Exit Sub
        End Try

        ' Set only after a successful save, giving the caller the temporary file name inside the
        ' program folder.
        FileTemporaneo = PiaModuloRutine.gsCartellaPia & "$tempPIA"

    End Sub

    '------------------------------------------------------------------
    ' ONORARIO
    '-----------------------------------------------------------------
    Public Sub RPA_ONORARIO(Optional ByRef OnorarioParcella As Double = 0, Optional ByRef CompensiAccessoriParcella As Double = 0, Optional ByRef CalcoloEseguito As Boolean = True)
        ' The three flag names do not describe what they track: they only record which groups have
        ' data. SommaQuotaDeterminata means some Ettari is nonzero, RiduzioneApplicata some
        ' NumeroSezioni, and RiduzioneCalcolata some KM. Each flag gates both the printed listing
        ' and the pricing of its group.
        Dim RiduzioneApplicata As Boolean = False
        Dim RiduzioneCalcolata As Boolean = False
        Dim SommaQuotaDeterminata As Boolean = False

        ' Stays 0 unless urgency applies, so adding it to the total afterwards is harmless in
        ' every case.
        Dim ImportoUrgenza As Double

        Dim RigaTabellare As String

        Dim conta As Integer

        ' n numbers the printed fee sections in the order they appear, so a skipped group leaves
        ' no gap in the numbering.
        Dim n As Integer

        Dim ImportoTempScala As Double
        Dim ImportoTempKm As Double
        Dim ImportoTempSezioni As Double

        Dim OnorarioMaggiorato As Double

        Try
            If LeggeDatiParcella() = False Then
                CalcoloEseguito = False
                Exit Sub
            End If

            ' elimina eventuali spazi iniziali
            ' --------------------------------
            For conta = 1 To 6
                ' Every space is removed, not just leading ones, so "1: 500" matches the exact
                ' keys in OnorarioPerEttaro.
                Scala(conta) = Scala(conta).Replace(" ", "")
            Next

            For conta = 1 To 6 ' azzera le maggiorazioni se non attribuibili
                ' A slope of 3% or less carries no surcharge and is zeroed, so it is neither
                ' printed nor priced. For example, 2.5 becomes 0 while 4 stays 4.
                If MaggA(conta) <= 3 Then
                    MaggA(conta) = 0
                End If
            Next

            ' Exit For stops at the first nonzero value because only the presence of data matters
            ' here.
            For conta = 1 To 6 ' pulizia preliminare valori
                If Ettari(conta) <> 0 Then
                    SommaQuotaDeterminata = True
                    Exit For
                End If
            Next

            For conta = 1 To 18 ' pulizia preliminare valori
                If NumeroSezioni(conta) <> 0 Then
                    RiduzioneApplicata = True
                    Exit For
                End If
            Next

            For conta = 1 To 2 ' pulizia preliminare valori
                If KM(conta) <> 0 Then
                    RiduzioneCalcolata = True
                    Exit For
                End If
            Next

            ' stampa intestazione e indicazione CALCOLO
            '================================================================
            If gbMultiPrestazione = False Then
                ' The header is printed only when gbMultiPrestazione is False; a failure there
                ' aborts with CalcoloEseguito False.
                If StampaIntestazione(Committente, Lavoro, Documentazione, Note, "", False, False, 0) = False Then ' Procedimento stampa intestazione
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
            ' This title is always printed, even when every group turns out empty.
            Call Stampa_StringaCentrata(giFileOutput, "SPECIFICA dei DATI di PARCELLA", 0, True, True, 20, 20)

            ' 2 - VALORI IMPOSTATI
            '********************************************************************************************************
            '
            ' 1° rilievo PLANO-ALTIMETRICO
            '---------------------------------------------------------------------------------------------------------------------
            If SommaQuotaDeterminata Then
                Call Stampa_StringaCentrata(giFileOutput, "RILIEVI PLANO-ALTIMETRICI CON METODI CELERIMETRICI", 0, True, False, 20, 20)
                For conta = 1 To 6
                    ' Rows with zero hectares are skipped both here and in the fee, even if a
                    ' scale was entered.
                    If Ettari(conta) <> 0 Then
                        ' RigaTabellare always starts with the label, so a row without surcharges
                        ' prints the label alone.
                        RigaTabellare = "Caratteristiche : "
                        ' Space(9 - length) pads the scale text so the hectare figures line up.
                        ' The six scales OnorarioPerEttaro knows are at most eight characters,
                        ' which leaves at least one space.
                        Call Scrivi_StringaeNumero(giFileOutput, 5, "Scala " & Scala(conta) & Space(9 - Scala(conta).Length) & " Ettari ", Ettari(conta), 2, 48, 40, " "c, False, " "c)
                        If MaggA(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- pendenza del " & MaggA(conta) & "% "
                        End If
                        If MaggB(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- alberato"
                        End If
                        If MaggC(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- bosco alto fusto"
                        End If
                        If MaggD(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- bosco ceduo"
                        End If
                        If MaggE(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- acquitrinoso"
                        End If
                        If MaggF(conta) <> 0 Then
                            RigaTabellare = RigaTabellare & "- di montagna oltre 1.300 m.s.l.m."
                        End If
                        ' In these RTF control words, fs16 prints the feature line at 8 point;
                        ' fs20 with \pard then restores 10 point and resets paragraph formatting.
                        Call Varia_Font(giFileOutput, "\cf0\f0\fs16")
                        Call Stampa_Paragrafo(giFileOutput, 7, RigaTabellare, False)
                        Call Varia_Font(giFileOutput, "\cf0\f0\fs20\pard")
                    End If
                Next
            End If
            '
            ' 2° rilievo PRFILI LONGITUDINALI
            '---------------------------------------------------------------------------------------------------------------------
            If RiduzioneCalcolata Then
                Call Stampa_StringaCentrata(giFileOutput, "RILIEVO DI PROFILI LONGITUDINALI", 0, True, False, 20, 20)
                ' Each profile value has its own fixed scale label and is listed only when
                ' nonzero.
                If KM(1) <> 0 Then
                    Call Scrivi_StringaeNumero(giFileOutput, 5, "SCALA 1:2.000(L)/1:200(H) - Km.", KM(1), 2, 42, 38, " "c, False, " "c)
                End If
                If KM(2) <> 0 Then
                    Call Scrivi_StringaeNumero(giFileOutput, 5, "SCALA 1:5.000(L)/1:500(H) - Km.", KM(2), 2, 42, 38, " "c, False, " "c)
                End If
            End If
            '
            ' 3° rilievo SEZIONI TRASVERSALI
            '---------------------------------------------------------------------------------------------------------------------
            If RiduzioneApplicata = True Then
                Call Stampa_StringaCentrata(giFileOutput, "RILIEVO DI SEZIONI TRASVERSALI", 0, True, False, 20, 20)
                For conta = 1 To 18
                    If NumeroSezioni(conta) <> 0 Then
                        ' The width gets thousands grouping and two decimals and is left-padded to
                        ' 10 characters. For example, 25 formats to five characters and gets five
                        ' leading spaces.
                        RigaTabellare = "Sezioni di larghezza ml. " & Space(10 - Format$(Larghezza(conta), "###,##0.00").Length) & Format$(Larghezza(conta), "###,##0.00")
                        Call Scrivi_StringaeNumero(giFileOutput, 5, RigaTabellare & "  n° ", NumeroSezioni(conta), 0, 50, 48, " "c, False, " "c)
                    End If
                Next
            End If
            '
            ' 4° rilievo CAPISALDI
            '---------------------------------------------------------------------------------------------------------------------
            If NumeroPunti <> 0 Then
                ' Listed only when a point count was entered.
                Call Stampa_StringaCentrata(giFileOutput, "RILIEVO DI CAPISALDI CON TECNICHE GPS", 0, True, False, 20, 20)
                Call Scrivi_StringaeNumero(giFileOutput, 5, "Numero di punti rilevati             n°", NumeroPunti, 0, 50, 48, " "c, False, " "c)
            End If

            Call Stampa_RigheVuote(giFileOutput, 1)

            Call Stampa_StringaCentrata(giFileOutput, "SPECIFICA ONORARIO secondo D.M. 4-4-2001 tabella B3.1", 0, True, True, 20, 20)  '  stampa specifica testuale
            Call Stampa_RigheVuote(giFileOutput, 1)
            '
            ' CALCOLO
            '**********************************************************************************************
            '
            ' 1 - ONORARIO per RilievoPlano-Altimetrico
            '---------------------------------------------
            If SommaQuotaDeterminata Then
                ' ImportoTempScala is reassigned for each row rather than accumulated, so every
                ' surcharge below applies to that row's own base fee.
                ImportoTempScala = 0
                n = n + 1
                Call Stampa_Paragrafo(giFileOutput, 0, Format$(n, "# - ") & "ONORARIO PER RILIEVI PLANO-ALTIMETRICI CON METODI CELERIMETRICI", True)
                For conta = 1 To 6
                    If Ettari(conta) <> 0 Then

                        Call Stampa_Paragrafo(giFileOutput, 5, "Onorario Base per ha " & sTronca(Ettari(conta), 2) & " rilevati in scala " & Scala(conta), False)
                        ' The base fee is hectares times the rate for the row's scale. An
                        ' unrecognised scale gets a rate of 0, so both the base and every
                        ' surcharge on it come out as zero.
                        ImportoTempScala = ScriveONORARIO(7, "", Ettari(conta), 2, OnorarioPerEttaro(Scala(conta)), -6, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)

                        OnorarioParcella = OnorarioParcella + ImportoTempScala
                        ' Maggiorazione per pendenza
                        If MaggA(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni con pendenza " & sTronca(MaggA(conta), 2) & "% > 3,0%", False)
                            ' Under Option Strict Off, (MaggA > 3) becomes -1 when True, which
                            ' cancels the leading minus and yields half the slope. For a slope of
                            ' 9 the value is -1.5 × 3 × -1 = 4.5, applied to the row's base.
                            ' Slopes of 3 or less never get here because they were zeroed earlier.
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, -1.5 * (MaggA(conta) / 3) * (MaggA(conta) > 3), 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        ' Maggiorazione per alberato
                        If MaggB(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni alberati", False)
                            ' Each checkbox surcharge is computed from the same row base with its
                            ' own fixed value (30, 40, 120, 120 and 20). The surcharges add up
                            ' rather than compound.
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, 30, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        ' Maggiorazione per bosco alto fusto
                        If MaggC(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni con bosco alto fusto", False)
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, 40, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        ' Maggiorazione per bosco ceduo
                        If MaggD(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni con bosco ceduo", False)
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, 120, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        ' Maggiorazione per acquitrinoso
                        If MaggE(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni acquitrinosi", False)
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, 120, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                        ' Maggiorazione per quota superioire ai 1.300 metri
                        If MaggF(conta) <> 0 Then
                            Call Stampa_Paragrafo(giFileOutput, 7, "Maggiorazione per terreni a quota superiore a 1.300 m. s.l.m.", False)
                            OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", ImportoTempScala, -2, 20, 102, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                        End If
                    End If
                Next
                Call TracciaLinea(-1, -1)
                ' This subtotal prints the running OnorarioParcella, so it also includes any
                ' amount the caller passed in.
                Call ScriveONORARIO(-1, "Onorario : ", OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If
            '
            ' 3 - ONORARIO per Profili Longitudinali
            '--------------------------------------------------
            If RiduzioneCalcolata = True Then
                ' Each nonzero KM value is multiplied by the fixed rate for its scale. The results
                ' are summed into ImportoTempKm, which is added to the total once after its
                ' subtotal is printed.
                ImportoTempKm = 0
                n = n + 1
                Call Stampa_Paragrafo(giFileOutput, 0, Format$(n, "# - ") & "ONORARIO PER RILIEVI DI PROFILI LONGITUDINALI", True)
                If KM(1) <> 0 Then
                    Call Stampa_Paragrafo(giFileOutput, 5, "Onorario per Km " & sTronca(KM(1), 2) & " rilevati in scala 1:2.000(L)/1:200(H)", False)
                    ImportoTempKm = ImportoTempKm + ScriveONORARIO(7, "", KM(1), 2, 640.406555, -6, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                If KM(2) <> 0 Then
                    Call Stampa_Paragrafo(giFileOutput, 5, "Onorario per Km " & sTronca(KM(2), 2) & " rilevati in scala 1:5.000(L)/1:500(H)", False)
                    ImportoTempKm = ImportoTempKm + ScriveONORARIO(7, "", KM(2), 2, 216.911897, -6, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                End If
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Onorario : ", ImportoTempKm, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioParcella = OnorarioParcella + ImportoTempKm
            End If
            '
            ' 4 - ONORARIO per Sezioni trasversali
            '--------------------------------------------------
            If RiduzioneApplicata = True Then
                ' Each row's section count, converted to Double, is multiplied by the width-based
                ' rate from OnorarioPerSezione, and the rows are summed before being added to the
                ' total.
                n = n + 1
                ImportoTempSezioni = 0
                Call Stampa_Paragrafo(giFileOutput, 0, Format$(n, "# - ") & "ONORARIO PER RILIEVI DI SEZIONI TRASVERSALI", True)
                For conta = 1 To 18
                    If NumeroSezioni(conta) <> 0 Then
                        Call Stampa_Paragrafo(giFileOutput, 5, "Sezioni di larghezza m. " & sTronca(Larghezza(conta), 2), False)
                        ImportoTempSezioni = ImportoTempSezioni + ScriveONORARIO(7, "", CDbl(NumeroSezioni(conta)), 0, OnorarioPerSezione(Larghezza(conta)), -6, 0, 0, 0, 0, 0, 0, False, False, Nothing, True)
                    End If
                Next
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Onorario : ", ImportoTempSezioni, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                OnorarioParcella = OnorarioParcella + ImportoTempSezioni
            End If
            '
            ' 5 - ONORARIO per Capisaldi con tecniche GPS
            '--------------------------------------------------
            If NumeroPunti <> 0 Then
                ' The point count is multiplied by a single fixed rate; no separate subtotal line
                ' is printed for this group.
                n = n + 1
                Call Stampa_Paragrafo(giFileOutput, 0, Format$(n, "# - ") & "ONORARIO PER RILIEVI DI CAPISALDI CON TECNICHE GPS", True)
                Call Stampa_Paragrafo(giFileOutput, 5, "Onorario per " & sTronca(CDbl(NumeroPunti), 2) & " Punti", False)
                OnorarioParcella = OnorarioParcella + ScriveONORARIO(7, "", CDbl(NumeroPunti), 0, 413.165519, -6, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If
            ' CALCOLO MAGGIORAZIONI
            '********************************************************************************************************
            ' Maggiorazione per URGENZA
            '--------------------------------------------------
            If gctUrgenza <> 0 Then
                ' Urgency applies to the entire fee accumulated so far. The snapshot in
                ' OnorarioMaggiorato serves as both the printed base and the input to the
                ' surcharge.
                OnorarioMaggiorato = OnorarioParcella
                Call TracciaLinea(-1, -1)
                Call ScriveONORARIO(-1, "Onorario :", OnorarioParcella, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                n = n + 1
                Call Stampa_Paragrafo(giFileOutput, 0, Format$(n, "# - ") & "MAGGIORAZIONE PER SPECIALE URGENZA (art.2 Legge 143/49)", True)
                Call Stampa_Paragrafo(giFileOutput, 5, "sull'Onorario maggiorabile di € " & OnorarioMaggiorato.ToString("N"), False)
                ImportoUrgenza = ScriveONORARIO(5, "", gctUrgenza, 102, OnorarioMaggiorato, -2, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
                Call TracciaLinea(-1, -1)
                ' The grand total printed here adds ImportoUrgenza without changing
                ' OnorarioParcella; the addition to the total happens after this block.
                Call ScriveONORARIO(-1, "Onorario Totale : ", OnorarioParcella + ImportoUrgenza, -2, 0, 0, 0, 0, 0, 0, 0, 0, True, False, Nothing, True)
            End If

            ' TOTALIZZAZIONE onorario pratica + maggiorazione per urgenza
            '*********************************************************************************************************
            OnorarioParcella = OnorarioParcella + ImportoUrgenza
            '
            If OnorarioParcella = 0 Then
                ' A zero total means no group produced a fee. The RTF file is finalised without a
                ' conclusion and the calculation is marked as not done.
                Call Finalizza_FileRTF(giFileOutput)
                CalcoloEseguito = False
                Exit Sub
            End If
            '
            CompensiAccessoriParcella = 0
            ' CompensiAccessoriParcella is reset to 0 just before this point. The conclusion is
            ' printed only when gbMultiPrestazione is False, and a failure there is reported as
            ' calculation error 4.
            If gbMultiPrestazione = False Then
                If StampaConclusione(OnorarioParcella, CompensiAccessoriParcella, 0) = False Then
                    Call ErroreCALCOLO(4, "", "")
                    CalcoloEseguito = False
                    Exit Sub
                End If
            End If
        Catch exc As Exception
            ' Any exception thrown in the steps above is reported as calculation error 2 and the
            ' calculation is marked as not done; the RTF file is not finalised on this path.
            Call PiaRutine_Segnalazioni.ErroreCALCOLO(2, "", "")
            CalcoloEseguito = False
            Exit Sub
        End Try

    End Sub

    '------------------------------------------------------------------
    ' ROUTINE RDP 
    '------------------------------------------------------------------
    Private Function OnorarioPerEttaro(ByVal Scala As String) As Double

        ' Looks up the rate by the exact, space-free scale text. Any text not listed, such as
        ' "1:1000" without the dot, leaves the result at 0.
        OnorarioPerEttaro = 0

        Select Case Scala
            Case "1:200"
                OnorarioPerEttaro = 1474.484447
            Case "1:500"
                OnorarioPerEttaro = 681.723106
            Case "1:1.000"
                OnorarioPerEttaro = 446.735217
            Case "1:2.000"
                OnorarioPerEttaro = 320.203277
            Case "1:5.000"
                OnorarioPerEttaro = 284.051294
            Case "1:10.000"
                OnorarioPerEttaro = 237.570173
        End Select

        Return OnorarioPerEttaro

    End Function

    ''' <summary>
    ''' The result is a flat rate up to 20 m, plus a per-metre increase above that. Because
    ''' (Larghezza &gt;= 20) becomes -1 when True, the subtraction turns into an addition. A width
    ''' of 30 gives 15.493707 + 10 × 1.291142 = 28.405127, a width of 12 gives the flat 15.493707
    ''' because the Boolean becomes 0, and exactly 20 adds nothing.
    ''' </summary>
    Private Function OnorarioPerSezione(ByVal Larghezza As Double) As Double

        OnorarioPerSezione = 15.493707 - (Larghezza - 20) * 1.291142 * (Larghezza >= 20)

        Return OnorarioPerSezione

    End Function
End Module
