Imports LORLANO

''' <summary>
''' Opens PARCELLA.RTF of the current type as LanciaCalcoloParcella does. The VB runtime keeps file
''' numbers per calling assembly, so the file is opened in the program's own table and closed there.
''' </summary>
Public Module FileParcella
    Private ReadOnly Programma As Reflection.Assembly = GetType(PiaModuloRutine).Assembly

    Public Function Rtf() As String
        Return (gsCartellaParcelle + gsParcella + "\PARCELLA.RTF").Replace("\", Path.DirectorySeparatorChar)
    End Function

    Public Sub Apre()
        giFileOutput = FreeFile()
        GetType(FileSystem).GetMethod("vbIOOpenFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).
            Invoke(Nothing, New Object() {Programma, giFileOutput, Rtf(), OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1})
    End Sub

    ''' <summary>Closes the program's files and returns the text written.</summary>
    Public Function Chiude(ByVal Testo As String) As String
        GetType(FileSystem).GetMethod("CloseAllFiles", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(Reflection.Assembly)}, Nothing).
            Invoke(Nothing, New Object() {Programma})
        Return File.ReadAllText(Testo)
    End Function
End Module

''' <summary>
''' Parcella pluri-prestazioni (PLU): saved PPE and COS parcels gathered through PLU_DATI (the
''' program's file dialog), saved, opened again, and calculated by PLU_ONORARIO into one
''' PARCELLA.RTF, in a temporary program folder.
''' </summary>
<Collection("Programma")>
Public Class ParcellaPLUTest
    Implements IDisposable

    Private ReadOnly Salvati As New Dictionary(Of Reflection.FieldInfo, Object)
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "PIA_PLU_" & Guid.NewGuid.ToString("N")) & "/"

    Public Sub New()
        For Each Campo In GetType(PiaModuloRutine).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            Salvati(Campo) = Campo.GetValue(Nothing)
        Next
        gsCartellaPia = Cartella
        gsCartellaParcelle = Cartella & "parcelle\"
        For Each Tipo In {"PPE", "COS", "SUP", "PLU"}
            Directory.CreateDirectory(Cartella & "parcelle/" & Tipo)
        Next
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CFCOS.PIA"), Cartella & "CFCOS.PIA")
        File.WriteAllText(Cartella & "UTENTE.PER", """Professionista"",""Rossi Mario""" & String.Concat(Enumerable.Repeat(",""""", 12)) & ",""Ingegnere""" & vbCrLf)
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10 : gcaImportoCalcoloCA = 0
        gccIncaricoParzialeConCA = "NO" : gccProveGEOConCA = False : gccNDecimaliPercentuali = 0
        gcsAggiunte = "NO" : gcsINARCASSA = "NO" : gcsINPS = "NO" : gcsIVA = "NO" : gcsTassaOrdine = "NO" : gcsParereOrdine = "NO"
        gbMultiPrestazione = False
        Finestre.Azzera()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Voce In Salvati
            Voce.Key.SetValue(Nothing, Voce.Value)
        Next
        Directory.Delete(Cartella, True)
    End Sub

    Private Intestato As String
    Private Delegate Sub Inserimento(ByRef FileTemporaneo As String, ByRef Interrotto As Boolean)

    ''' <summary>Runs the type's data entry (header form first) and saves as PIA_5_C_UlterioriDati does.</summary>
    Private Function Inserisce(ByVal Tipo As String, ByVal Nuova As Boolean, ByVal Finestra As Action, ByVal Dati As Inserimento) As String
        gsParcella = Tipo
        gNuovaParcella = Nuova
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                      If Nuova Then f.txtIntestazione1.Text = "Comune di Prova"
                                                      Intestato = f.lblPrestazione.Text & ";" & f.txtIntestazione1.Lines(0)
                                                      f.cmdOK.PerformClick()
                                                  End Sub)
        Finestra()
        Dim Temporaneo As String = "", Interrotto As Boolean
        Dati(Temporaneo, Interrotto)
        Assert.True(Finestre.TutteEseguite)
        Assert.False(Interrotto)
        Dim f1 As Integer = FreeFile()
        FileOpen(f1, Temporaneo, OpenMode.Append)
        WriteLine(f1, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(f1)
        gsFileDatiParcella = Cartella & "parcelle/" & Tipo & "/PROVA." & Tipo
        File.Copy(Temporaneo, gsFileDatiParcella, True)
        Return gsFileDatiParcella
    End Function

    ''' <summary>A PLU parcel of a saved PPE (3 partite) and a saved COS parcel.</summary>
    Private Function PLU_PPE_COS(ByRef FilePPE As String, ByRef FileCOS As String) As String
        FilePPE = Inserisce("PPE", True, Sub() Finestre.Prevedi(Of PIA_5_P_PPE)(Sub(f)
                                                                               f.ciPartite.Valore = 3
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub),
                            AddressOf PPE_DATI)
        FileCOS = Inserisce("COS", True, Sub() Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                                                               f.cboTariffa.SelectedIndex = 4
                                                                               f.cdImportoCollaudo.Valore = 51645.69
                                                                               f.cdImportoClasse3.Valore = 51645.69
                                                                               f.cboClasse3.SelectedIndex = 0
                                                                               f.cmdPROCEDI.PerformClick()
                                                                           End Sub),
                            AddressOf COS_DATI)
        Dim Scelti As String = FilePPE, Secondo As String = FileCOS
        Return Inserisce("PLU", True, Sub()
                                          Finestre.PrevediFile(Scelti)
                                          Finestre.PrevediFile(Secondo)
                                          Finestre.PrevediFile(Nothing)
                                      End Sub,
                         AddressOf PLU_DATI)
    End Function

    ''' <summary>Calculates as LanciaCalcoloParcella does: the output opened, the type's routine run.</summary>
    Private Function Calcola(ByVal Tipo As String, ByVal FileDati As String, ByRef Onorario As Double, ByRef Accessori As Double) As String
        gsParcella = Tipo
        gsFileDatiParcella = FileDati
        If Tipo = "PLU" Then gbMultiPrestazione = True
        FileParcella.Apre()
        Dim Eseguito As Boolean = True
        Onorario = 0 : Accessori = 0
        Select Case Tipo
            Case "PLU" : PLU_ONORARIO(Eseguito)
            Case "PPE" : PPE_ONORARIO(Onorario, Accessori, Eseguito)
            Case "COS" : COS_ONORARIO(Onorario, Accessori, Eseguito)
        End Select
        Dim Testo As String = FileParcella.Chiude(FileParcella.Rtf())
        Assert.True(Eseguito, String.Join(" | ", Finestre.Messaggi))
        Return Testo
    End Function

    Private Shared Function Volte(ByVal Testo As String, ByVal Parte As String) As Integer
        Return (Testo.Length - Testo.Replace(Parte, "").Length) \ Parte.Length
    End Function

    <Fact>
    Public Sub PLU_InseritaSalvataRiapertaECalcolata()
        Dim FilePPE As String = "", FileCOS As String = ""
        Dim FilePLU As String = PLU_PPE_COS(FilePPE, FileCOS)

        ' Apri: the header comes back, ANNULLA keeps the saved parcels.
        Inserisce("PLU", False, Sub() Finestre.PrevediFile(Nothing), AddressOf PLU_DATI)
        Assert.Equal("PLURI-PRESTAZIONE  (PLU);Comune di Prova", Intestato)

        Dim Onorario, Accessori As Double
        Dim Testo As String = Calcola("PLU", FilePLU, Onorario, Accessori)
        Assert.False(gbMultiPrestazione)
        Assert.Equal("PLU", gsParcella)
        Assert.Equal(1, Volte(Testo, "PARCELLA DELLE COMPETENZE PROFESSIONALI"))
        Assert.Equal(1, Volte(Testo, "TOTALE COMPETENZE"))
        Assert.Contains("TOTALE COMPETENZE DI TUTTE LE PRESTAZIONI", Testo)
        Assert.Contains("PIANO PARTICELLARE", Testo)
        Assert.Contains("SPECIFICA", Testo)

        ' Each alone, again with its own header and conclusion: PPE 3 x 54,74 = 164,22; COS
        ' 1,3331 % x 51645,69 = 688,48 + revision 1773,52, accessory 10 % = 246,20.
        Dim Somma As Double
        For Each Dati In {FilePPE, FileCOS}
            Dim Solo As String = Calcola(Path.GetExtension(Dati).Substring(1), Dati, Onorario, Accessori)
            Assert.Contains("PARCELLA DELLE COMPETENZE PROFESSIONALI", Solo)
            Assert.Contains("TOTALE COMPETENZE", Solo)
            Assert.DoesNotContain("DI TUTTE LE PRESTAZIONI", Solo)
            Somma += Onorario + Accessori
        Next
        Assert.Equal(164.22 + 2462.0 + 246.2, Somma, 2)
        Assert.Contains("TOTALE (Onorari e Compensi)", Testo)
        Assert.Contains(Somma.ToString("N"), Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub PLU_ParcellaMancanteSaltataNelCalcoloETolta()
        Dim FilePPE As String = "", FileCOS As String = ""
        Dim FilePLU As String = PLU_PPE_COS(FilePPE, FileCOS)
        File.Delete(FileCOS)

        Dim Onorario, Accessori As Double
        Dim Testo As String = Calcola("PLU", FilePLU, Onorario, Accessori)
        Assert.Contains("ATTENZIONE n° 2/3", Finestre.Messaggi.Single())
        Assert.Contains("164,22", Testo)
        Assert.DoesNotContain("COLLAUDO", Testo)

        ' Apri: the missing parcel is dropped with a warning; a new file dialog ANNULLA keeps the rest.
        Finestre.Azzera()
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f) f.cmdOK.PerformClick())
        Finestre.PrevediFile(Nothing)
        gsParcella = "PLU" : gNuovaParcella = False : gsFileDatiParcella = FilePLU
        Dim Temporaneo As String = "", Interrotto As Boolean
        PLU_DATI(Temporaneo, Interrotto)
        Assert.False(Interrotto)
        Assert.Contains("ATTENZIONE n° 2/4", Finestre.Messaggi.Single())
        Assert.DoesNotContain("COS", File.ReadAllText(Temporaneo).Replace("""PLU""", ""))

        ' A new PLU parcel with no parcel chosen is interrupted.
        Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f) f.cmdOK.PerformClick())
        Finestre.PrevediFile(Nothing)
        gNuovaParcella = True : Temporaneo = ""
        PLU_DATI(Temporaneo, Interrotto)
        Assert.True(Interrotto)
        Assert.Equal("", Temporaneo)
    End Sub
    <Fact>
    Public Sub PLU_ConSUPIlDocumentoSiChiudeUnaVolta()
        ' SUP closes the RTF after its incentives page; inside a PLU parcel that close would leave
        ' the conclusion outside the document.
        Dim FileSUP As String = Inserisce("SUP", True, Sub() Finestre.Prevedi(Of PIA_5_P_SUP)(Sub(f)
                                                                                             f.cdImportoLavori.Valore = 1000000
                                                                                             f.cdImportoLavoriEseguiti.Valore = 1000000
                                                                                             f.cdOnorario.Valore = 50000
                                                                                             f.AliquoteE1.Checked = True
                                                                                             f.cmdPROCEDI.PerformClick()
                                                                                         End Sub),
                                          AddressOf SUP_DATI)
        Dim FilePLU As String = Inserisce("PLU", True, Sub()
                                                           Finestre.PrevediFile(FileSUP)
                                                           Finestre.PrevediFile(Nothing)
                                                       End Sub, AddressOf PLU_DATI)
        Dim Onorario, Accessori As Double
        Dim Testo As String = Calcola("PLU", FilePLU, Onorario, Accessori)
        ' The group opened by the header closes at the very end, not before.
        Dim Livello, Chiuso As Integer
        For i As Integer = 0 To Testo.Length - 1
            If Testo(i) = "\"c Then i += 1 : Continue For
            If Testo(i) = "{"c Then Livello += 1
            If Testo(i) = "}"c Then Livello -= 1 : If Livello = 0 Then Chiuso = i : Exit For
        Next
        Assert.Equal(Testo.TrimEnd().Length - 1, Chiuso)
        Assert.Contains("TOTALE COMPETENZE DI TUTTE LE PRESTAZIONI", Testo)
    End Sub
End Class
