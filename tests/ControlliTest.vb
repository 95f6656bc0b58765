Imports LORLANO

<Collection("Programma")>
Public Class ControlliTest
    <Fact>
    Public Sub BoxNumerico_ValoreETestoConLaVirgola()
        Dim Box As New BoxNumerico.BoxNumerico With {.NumeroCifreDecimali = 2, .SempreDecimali = True}
        Box.Valore = 1234.5
        Assert.Equal("1234,50", Box.Text)
        Box.Text = "12,25"
        Assert.Equal(12.25, Box.Valore)
        Box.SempreDecimali = False
        Box.Valore = 7
        Assert.Equal("7", Box.Text)
    End Sub

    <Fact>
    Public Sub BoxNumerico_RestaNeiLimitiEConsenteLoZero()
        Dim Box As New BoxNumerico.BoxNumerico With {.Valore = 500, .ValoreMinimo = 10, .ValoreMassimo = 100, .ConsentiZero = True}
        Assert.Equal(500.0, Box.Valore) ' setting the limits does not clamp
        Box.Text = "250"
        Assert.Equal(100.0, Box.Valore)
        Box.Valore = 3
        Assert.Equal(10.0, Box.Valore)
        Box.Text = "0"
        Assert.Equal(0.0, Box.Valore)
        Box.ConsentiZero = False
        Box.Valore = 0
        Assert.Equal(10.0, Box.Valore)
    End Sub

    <Fact>
    Public Sub BoxNumerico_TextChangedLeggeGiaIlValore()
        Dim Box As New BoxNumerico.BoxNumerico With {.NumeroCifreDecimali = 2}
        Dim Letto As Double = -1
        AddHandler Box.TextChanged, Sub() Letto = Box.Valore
        Box.Text = "3,5"
        Assert.Equal(3.5, Letto)
    End Sub

    <Fact>
    Public Sub SettaAliquota_CheckstateESettaggio()
        Dim Aliquota As New SettaAliquota.SettaAliquota
        Aliquota.Settaggio = True
        Assert.Equal(CheckState.Checked, Aliquota.Checkstate)
        Aliquota.Checkstate = CType(2, CheckState)
        Assert.Equal(2, CInt(Aliquota.Checkstate))
        Assert.False(Aliquota.Settaggio)
        Aliquota.Checkstate = CheckState.Unchecked
        Assert.False(Aliquota.Settaggio)
    End Sub

    <Fact>
    Public Sub ClasseCategoria_LeggeLaSceltaESegnalaIlCambio()
        Dim Scelta As New ClasseCategoria.ClasseCategoria
        Dim Cambi As Integer
        AddHandler Scelta.ClasseCategoriaCambiata, Sub() Cambi += 1
        Scelta.ClasseCategoria = "1/g"
        Assert.Equal("1", Scelta.Classe)
        Assert.Equal("g", Scelta.Categoria)
        Scelta.ClasseCategoria = "5"
        Assert.Equal("5", Scelta.ClasseCategoria)
        Assert.Equal("", Scelta.Categoria)
        Scelta.ClasseCategoria = "6/c" ' class 6 has no category c: the first one stands
        Assert.Equal("6/a", Scelta.ClasseCategoria)
        Assert.Equal(3, Cambi)
        Scelta.ClasseCategoria = "6/a"
        Assert.Equal(3, Cambi)
    End Sub

    <Fact>
    Public Sub BoxTesto_PrestazioniSoloFraQuelleAmmesse()
        Assert.Equal("a+c", BoxTesto.BoxTesto.BoxTesto.SoloPrestazioni("c + a+z", "a+b+c"))
    End Sub

    <Fact>
    Public Sub Risorse_LeFinestreSiCreano()
        Using Finestra As New PIA_7_4_INFORMAZIONI
            Assert.NotNull(Finestra.Icon)
        End Using
        Using Fasi As New PIA_5_C_FasiPrestazionali_143
            Assert.StartsWith("QeI.02", Fasi.QeI_02.Text)
        End Using
    End Sub
End Class
