Option Strict On
Namespace Opzione
    ''' <summary>Pulsante di opzione che scrive la sua descrizione in ColoreEvidenza quando è scelto.</summary>
    Public Class opzione
        Inherits System.Windows.Forms.RadioButton

        Private mColoreEvidenza As Color = Color.Maroon
        ''' <summary>
        ''' Empty means the normal colour is not captured yet; AggiornaColore then takes the current
        ''' ForeColor.
        ''' </summary>
        Private mColoreIniziale As Color = Color.Empty

        Public Property ColoreEvidenza() As Color
            Get
                Return mColoreEvidenza
            End Get
            Set(ByVal value As Color)
                mColoreEvidenza = value
                AggiornaColore()
            End Set
        End Property

        Protected Overrides Sub OnForeColorChanged(ByVal e As EventArgs)
            ' Only a colour set while unchecked is remembered. A colour set while checked shows
            ' until the next check change and is then replaced.
            If Not Checked Then mColoreIniziale = ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            AggiornaColore()
            MyBase.OnCheckedChanged(e)
        End Sub

        Private Sub AggiornaColore()
            If mColoreIniziale = Color.Empty Then mColoreIniziale = ForeColor
            Dim Colore As Color = If(Checked, mColoreEvidenza, mColoreIniziale)
            ' Assigning only on a difference avoids a needless ForeColorChanged. While unchecked,
            ' that event re-saves the same colour.
            If ForeColor <> Colore Then MyBase.ForeColor = Colore
        End Sub
    End Class
End Namespace
