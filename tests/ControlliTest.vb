Imports LORLANO

Public Class ControlliTest
    <Fact>
    Public Sub BoxNumerico_ValoreETestoConLaVirgola()
        Dim Box As New BoxNumerico.BoxNumerico With {.NumeroCifreDecimali = 2, .SempreDecimali = True}
        Box.Valore = 1234.5
        Assert.Equal("1234,50", Box.Text)
        Box.Text = "12,25"
        Assert.Equal(12.25, Box.Valore)
    End Sub

    <Fact>
    Public Sub Risorse_LeFinestreSiCreano()
        Using Finestra As New PIA_7_4_INFORMAZIONI
            Assert.NotNull(Finestra.Icon)
        End Using
    End Sub
End Class
