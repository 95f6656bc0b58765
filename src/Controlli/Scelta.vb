Option Strict On
Namespace Scelta
    ''' <summary>Casella di scelta che scrive la sua descrizione in ColoreEvidenza quando è spuntata.</summary>
    Public Class Scelta
        Inherits System.Windows.Forms.CheckBox

        Private mColoreEvidenza As Color = Color.Maroon
        ''' <summary>
        ''' Empty means not captured yet; AggiornaColore takes the current ForeColor at first use.
        ''' </summary>
        Private mColoreIniziale As Color = Color.Empty
        Private mMantieniAltezza As Boolean

        Public Property ColoreEvidenza() As Color
            Get
                Return mColoreEvidenza
            End Get
            Set(ByVal value As Color)
                mColoreEvidenza = value
                AggiornaColore()
            End Set
        End Property

        ''' <summary>Con MantieniAltezza la casella non si allarga al testo (AutoSize spento).</summary>
        Public Property MantieniAltezza() As Boolean
            Get
                Return mMantieniAltezza
            End Get
            Set(ByVal value As Boolean)
                mMantieniAltezza = value
                ' Setting False does not turn AutoSize back on; it stays as it was.
                If value Then AutoSize = False
            End Set
        End Property

        Protected Overrides Sub OnForeColorChanged(ByVal e As EventArgs)
            ' Only a colour set while unchecked becomes the normal one. The assignment in
            ' AggiornaColore also lands here, but when checking, Checked is already true, so the
            ' highlight is never saved as normal.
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
            ' Assigning only when different avoids a needless ForeColorChanged.
            If ForeColor <> Colore Then MyBase.ForeColor = Colore
        End Sub
    End Class
End Namespace
