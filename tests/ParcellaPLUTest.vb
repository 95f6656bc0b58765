Imports LORLANO

''' <summary>
''' Parcella pluri-prestazioni (PLU): saved PPE and COS parcels gathered through PLU_DATI (the
''' program's file dialog), saved, opened again, and calculated by PLU_ONORARIO into one
''' PARCELLA.RTF, through the program's menus.
''' </summary>
<Collection("Programma")>
Public Class ParcellaPLUTest
    Implements IDisposable

    Public Sub New()
        Programma.Prepara()
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    ''' <summary>A new parcel of the type, its own window answered by Finestra.</summary>
    Private Shared Function Nuova(ByVal Tipo As String, ByVal Finestra As Action, Optional ByVal Salva As Boolean = True) As String
        Return Programma.Nuova(Tipo, Sub()
                                         Programma.Intestazione()
                                         Finestra()
                                     End Sub, Salva)
    End Function

    ''' <summary>A PLU parcel of a saved PPE (3 partite) and a saved COS parcel.</summary>
    Private Shared Function PLU_PPE_COS(ByRef FilePPE As String, ByRef FileCOS As String) As String
        FilePPE = Nuova("PPE", Sub() Finestre.Prevedi(Of PIA_5_P_PPE)(Sub(f)
                                                                        f.ciPartite.Valore = 3
                                                                        f.cmdPROCEDI.PerformClick()
                                                                    End Sub))
        FileCOS = Nuova("COS", Sub() Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                                                        f.cboTariffa.SelectedIndex = 4
                                                                        f.cdImportoCollaudo.Valore = 51645.69
                                                                        f.cdImportoClasse3.Valore = 51645.69
                                                                        f.cboClasse3.SelectedIndex = 0
                                                                        f.cmdPROCEDI.PerformClick()
                                                                    End Sub))
        Dim Scelti() As String = {FilePPE, FileCOS, Nothing}
        Return Nuova("PLU", Sub() Array.ForEach(Scelti, AddressOf Finestre.PrevediFile))
    End Function

    Private Shared Function Volte(ByVal Testo As String, ByVal Parte As String) As Integer
        Return (Testo.Length - Testo.Replace(Parte, "").Length) \ Parte.Length
    End Function

    <Fact>
    Public Sub PLU_InseritaSalvataRiapertaECalcolata()
        Dim FilePPE As String = "", FileCOS As String = ""
        Dim FilePLU As String = PLU_PPE_COS(FilePPE, FileCOS)

        ' Apri: the header comes back, ANNULLA keeps the saved parcels.
        Dim Intestato As String = Nothing
        Programma.Apri("PLU", FilePLU, Sub()
                                           Finestre.Prevedi(Of PIA_5_C_Intestazione)(Sub(f)
                                                                                         Intestato = f.lblPrestazione.Text & ";" & f.txtIntestazione1.Lines(0)
                                                                                         f.cmdOK.PerformClick()
                                                                                     End Sub)
                                           Finestre.PrevediFile(Nothing)
                                       End Sub)
        Assert.Equal("PLURI-PRESTAZIONE  (PLU);Comune di Prova", Intestato)

        ' The word processor gets parcelle\PLU\PARCELLA.RTF: gsParcella is "PLU" again after the parts.
        Dim Testo As String = Programma.Calcola("PLU", FilePLU)
        Assert.False(gbMultiPrestazione)
        Assert.Equal(1, Volte(Testo, "PARCELLA DELLE COMPETENZE PROFESSIONALI"))
        Assert.Equal(1, Volte(Testo, "TOTALE COMPETENZE"))
        Assert.Contains("TOTALE COMPETENZE DI TUTTE LE PRESTAZIONI", Testo)
        Assert.Contains("PIANO PARTICELLARE", Testo)
        Assert.Contains("SPECIFICA", Testo)

        ' Each alone, again with its own header and conclusion: PPE 3 x 54,74 = 164,22; COS
        ' 1,3331 % x 51645,69 = 688,48 + revision 1773,52, accessory 10 % = 246,20.
        Dim Somma As Double
        For Each Dati In {FilePPE, FileCOS}
            Dim Solo As String = Programma.Calcola(Path.GetExtension(Dati).Substring(1), Dati)
            Assert.Contains("PARCELLA DELLE COMPETENZE PROFESSIONALI", Solo)
            Assert.DoesNotContain("DI TUTTE LE PRESTAZIONI", Solo)
            Somma += Programma.Importo(Solo, "TOTALE (Onorari e Compensi)")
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

        Dim Testo As String = Programma.Calcola("PLU", FilePLU)
        Assert.Contains("ATTENZIONE n° 2/3", Finestre.Messaggi.Single())
        Assert.Contains("164,22", Testo)
        Assert.DoesNotContain("COLLAUDO", Testo)

        ' Apri: the missing parcel is dropped with a warning; a new file dialog ANNULLA keeps the rest.
        Finestre.Messaggi.Clear()
        Programma.Apri("PLU", FilePLU, Sub()
                                           Programma.Intestazione()
                                           Finestre.PrevediFile(Nothing)
                                       End Sub)
        Assert.Contains("ATTENZIONE n° 2/4", Finestre.Messaggi.Single())
        Assert.DoesNotContain("COS", File.ReadAllText(Programma.Cartella & "$tempPIA").Replace("""PLU""", ""))

        ' A new PLU parcel with no parcel chosen is interrupted.
        Nuova("PLU", Sub() Finestre.PrevediFile(Nothing), Salva:=False)
        Assert.True(Finestre.TutteEseguite)
    End Sub

    <Fact>
    Public Sub PLU_ConSUPIlDocumentoSiChiudeUnaVolta()
        ' SUP closes the RTF after its incentives page; inside a PLU parcel that close would leave
        ' the conclusion outside the document.
        Dim FileSUP As String = Nuova("SUP", Sub() Finestre.Prevedi(Of PIA_5_P_SUP)(Sub(f)
                                                                                      f.cdImportoLavori.Valore = 1000000
                                                                                      f.cdImportoLavoriEseguiti.Valore = 1000000
                                                                                      f.cdOnorario.Valore = 50000
                                                                                      f.AliquoteE1.Checked = True
                                                                                      f.cmdPROCEDI.PerformClick()
                                                                                  End Sub))
        Dim Scelti() As String = {FileSUP, Nothing}
        Dim Testo As String = Programma.Calcola("PLU", Nuova("PLU", Sub() Array.ForEach(Scelti, AddressOf Finestre.PrevediFile)))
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
