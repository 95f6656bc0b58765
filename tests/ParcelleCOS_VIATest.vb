Imports LORLANO

''' <summary>
''' Collaudo statico (COS) and valutazione impatto ambientale (VIA): data entered through their
''' forms, saved and opened again, and the fee calculated, through the program's menus.
''' </summary>
<Collection("Programma")>
Public Class ParcelleCOS_VIATest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds the class again for each test, so Prepara runs before every test and Dispose,
    ''' through Ripristina, after it. The shared Collection keeps these classes from running in
    ''' parallel.
    ''' </summary>
    Public Sub New()
        Programma.Prepara()
        ' Accessory fees at an agreed 10 %, so they follow from the fee by hand.
        gcaTipoDiPercentuale = "ASSEGNATA" : gcaPercentualeAssegnata = 10
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Programma.Ripristina()
    End Sub

    ''' <summary>New parcel of the type: the header form comes first, then the type's form.</summary>
    Private Shared Function Nuova(Of T As Form)(ByVal Tipo As String, ByVal Compila As Action(Of T), Optional ByVal Salva As Boolean = True) As String
        ' The two actions are queued in the order their windows open, header first, because
        ' Finestre answers only the head of its queue. The last argument sets BoxUrgenza to 10 for
        ' VIA and 0 otherwise, which gives the VIA test its 10 % urgency.
        Return Programma.Nuova(Tipo, Sub()
                                         Programma.Intestazione()
                                         Finestre.Prevedi(Of T)(Compila)
                                     End Sub, Salva, Sub(f) f.BoxUrgenza.Valore = If(Tipo = "VIA", 10, 0))
    End Function

    <Fact>
    Public Sub COS_InseritaSalvataRiapertaECalcolata()
        Dim Dati As String = Nuova(Of PIA_5_P_COS)("COS", Sub(f)
                                                                  f.cboTariffa.SelectedIndex = 4
                                                                  f.cdImportoCollaudo.Valore = 51645.69
                                                                  f.cdMaggiorazione1.Valore = 10
                                                                  f.cdImportoClasse3.Valore = 51645.69
                                                                  f.cboClasse3.SelectedIndex = 0
                                                                  f.cmdPROCEDI.PerformClick()
                                                              End Sub)
        ' True only if both queued windows appeared and neither action threw.
        Assert.True(Finestre.TutteEseguite)

        Dim Letti As New List(Of Object)
        Programma.Apri("COS", Dati, Sub()
                                        Programma.Intestazione(New List(Of String))
                                        Finestre.Prevedi(Of PIA_5_P_COS)(Sub(f)
                                                                             ' Read before PROCEDI, so these are the values
                                                                             ' loaded from the saved file.
                                                                             Letti.AddRange({f.cboTariffa.SelectedIndex, f.cdImportoCollaudo.Valore, f.cdMaggiorazione1.Valore,
                                                                                             f.cdImportoClasse3.Valore, f.cboClasse3.SelectedIndex})
                                                                             f.cmdPROCEDI.PerformClick()
                                                                         End Sub)
                                    End Sub)
        ' The literals must match the boxed types: 10.0 is a Double like Valore, while 4 and 0 are
        ' Integer indexes. A boxed Integer 10 would not equal a Double 10.
        Assert.Equal(New Object() {4, 51645.69, 10.0, 51645.69, 0}, Letti.ToArray)

        ' Base 1,3331 % (CFCOS.PIA period 5) x 51645,69 = 688,48; +10 % = 68,84; revision of class 1g
        ' (Tabella A 6,44 x 1,9044 = 12,2643359 %) x 51645,69 x 0,28 = 1773,52; accessory 10 % = 253,08.
        Dim Testo As String = Programma.Calcola("COS", Dati)
        ' 688,48 + 68,84 + 1773,52 = 2.530,84, the base named in the label, and its 10 % is
        ' 253,08.
        Assert.Equal(253.08, Programma.Importo(Testo, "2.530,84 x 10% ="))
        Assert.Contains("MAGGIORAZIONE (esempio)", Testo)
        Assert.Contains("REVISIONE CALCOLI", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub COS_RevisioneOltreLoScaglioneDivisaESenzaCFCOSNonCalcola()
        Dim Dati As String = Nuova(Of PIA_5_P_COS)("COS", Sub(f)
                                                                  f.cdImportoCollaudo.Valore = 3000000
                                                                  f.cdImportoClasse1.Valore = 3000000
                                                                  f.cboClasse1.SelectedIndex = 0
                                                                  f.cmdPROCEDI.PerformClick()
                                                              End Sub)
        ' Class 1a over 2582284,5 on the D.M. 1987: 1,6905 x 1,9044 % up to it, 1,6905 x 1,587 % beyond,
        ' each x 0,25: 3,219388199 % x 2582284,5 x 0,25 = 20783,44 and 2,682823499 % x 417715,5 x 0,25 = 2801,64.
        Dim Testo As String = Programma.Calcola("COS", Dati)
        ' [^€]* skips whatever lies between the formula and the euro sign, and " +" skips the
        ' padding before the amount; 2.582.284,50 + 417.715,50 = 3.000.000.
        Assert.Matches("3,219388199% x 2.582.284,50 x 0,25 =[^€]*€ +20.783,44", Testo)
        Assert.Matches("2,682823499% x 417.715,50 x 0,25 =[^€]*€ +2.801,64", Testo)

        ' Without the fee table, the calculation is expected not to run (Eseguito:=False), and a
        ' message box is expected to name the missing file.
        File.Delete(Programma.Cartella & "CFCOS.PIA")
        Programma.Calcola("COS", Dati, Eseguito:=False)
        Assert.Contains(Finestre.Messaggi, Function(m) m.Contains("CFCOS.PIA"))
    End Sub

    <Fact>
    Public Sub VIA_InseritaSalvataRiapertaECalcolata()
        Dim Dati As String = Nuova(Of PIA_5_P_VIA)("VIA", Sub(f)
                                                                  f.Studio2.Checked = True
                                                                  f.cdImportoLavori.Valore = 2582284.5
                                                                  f.Opzione2.Checked = True
                                                                  f.Opzione3.Checked = True
                                                                  f.cmdPROCEDI.PerformClick()
                                                              End Sub)
        Dim Letti As New List(Of Object)
        Programma.Apri("VIA", Dati, Sub()
                                        Programma.Intestazione()
                                        Finestre.Prevedi(Of PIA_5_P_VIA)(Sub(f)
                                                                             Letti.AddRange({f.Studio2.Checked, f.cdImportoLavori.Valore, f.Opzione2.Checked, f.Opzione3.Checked, f.Opzione5.Checked})
                                                                             f.cmdPROCEDI.PerformClick()
                                                                         End Sub)
                                    End Sub)
        ' Opzione5 comes back True even though this test never sets it.
        Assert.Equal(New Object() {True, 2582284.5, True, True, True}, Letti.ToArray)

        ' Impact study 0,8071 % x 2582284,5 = 20841,61; two lighter characteristics -20 % = -4168,32;
        ' urgency 10 % of 16673,29 = 1667,32; accessory 10 % of 18340,61 = 1834,06.
        Dim Testo As String = Programma.Calcola("VIA", Dati)
        ' The label's 18.340,61 is the fee after the 20 % cut, 16.673,29, plus the urgency; its 10
        ' % is the 1.834,06 asserted.
        Assert.Equal(1834.06, Programma.Importo(Testo, "18.340,61 x 10% ="))
        Assert.Contains("01101001011010", Testo)
        Assert.Empty(Finestre.Messaggi)
    End Sub

    <Fact>
    Public Sub VIA_SenzaImportoNonCalcolaEAbbandonoNonScrive()
        ' The parcel is saved with no amount entered, and its calculation is expected not to run.
        Dim Dati As String = Nuova(Of PIA_5_P_VIA)("VIA", Sub(f) f.cmdPROCEDI.PerformClick())
        Programma.Calcola("VIA", Dati, Eseguito:=False)

        ' Deleted so that File.Exists at the end shows only whether the abandoned parcel writes to
        ' this same path.
        File.Delete(Dati)
        ' ABBANDONA with Salva:=False; TutteEseguite then checks that the header action and the
        ' form action were both taken and neither threw.
        Nuova(Of PIA_5_P_VIA)("VIA", Sub(f) f.cmdABBANDONA.PerformClick(), Salva:=False)
        Assert.True(Finestre.TutteEseguite)
        Assert.False(File.Exists(Dati))
    End Sub
End Class
