Option Strict On
Namespace BoxTesto.BoxTesto
    ''' <summary>
    ''' Casella di testo che cambia colore col fuoco; con TipoDiTesto "PRESTAZIONI" il testo è
    ''' un elenco unito da "+" di codici presi fra quelli di Prestazioni (es. "a+b" di "a+b+c").
    ''' </summary>
    Public Class BoxTesto
        Inherits System.Windows.Forms.TextBox

        Private mColoreFocus As Color = Color.White
        Private mColoreNormale As Color
        Private mMantieniColore As Boolean
        Private mTipoDiTesto As String = ""
        ''' <summary>
        ''' The allowed codes, joined by "+"; SoloPrestazioni writes back their order and spelling.
        ''' </summary>
        Private mPrestazioni As String = ""

        Public Property ColoreFocus() As Color
            Get
                Return mColoreFocus
            End Get
            Set(ByVal value As Color)
                mColoreFocus = value
            End Set
        End Property

        Public Property MantieniColore() As Boolean
            Get
                Return mMantieniColore
            End Get
            Set(ByVal value As Boolean)
                mMantieniColore = value
            End Set
        End Property

        Public Property TipoDiTesto() As String
            Get
                Return mTipoDiTesto
            End Get
            Set(ByVal value As String)
                mTipoDiTesto = If(value, "")
            End Set
        End Property

        Public Property Prestazioni() As String
            Get
                Return mPrestazioni
            End Get
            Set(ByVal value As String)
                mPrestazioni = If(value, "")
            End Set
        End Property

        ''' <summary>I codici del testo che stanno in Prestazioni, una volta sola e nell'ordine di Prestazioni.</summary>
        Public Shared Function SoloPrestazioni(ByVal Testo As String, ByVal Ammesse As String) As String
            Dim Scritte As New List(Of String)
            ' The typed text is lower-cased and split on "+", space, comma and semicolon, so "A,
            ' b" and "a+B" both give a and b.
            For Each Codice As String In Testo.ToLowerInvariant().Split(New Char() {"+"c, " "c, ","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                Scritte.Add(Codice)
            Next
            Dim Risultato As New List(Of String)
            For Each Codice As String In Ammesse.Split(New Char() {"+"c}, StringSplitOptions.RemoveEmptyEntries)
                ' Matching ignores case and surrounding spaces, but the output keeps Ammesse's
                ' spelling. Ammesse "A+ b +C" with text "c a x" gives "A+C": x is dropped, b was
                ' not typed, and the order follows Ammesse.
                If Scritte.Contains(Codice.Trim().ToLowerInvariant()) Then Risultato.Add(Codice.Trim())
            Next
            ' No match, or empty text, gives an empty string.
            Return String.Join("+", Risultato.ToArray())
        End Function

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ' Saved on every Enter so OnLeave restores the colour in use before focus.
            mColoreNormale = BackColor
            If Not mMantieniColore AndAlso Not Me.ReadOnly Then BackColor = mColoreFocus
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not mMantieniColore AndAlso Not Me.ReadOnly Then BackColor = mColoreNormale
            ' Compared ignoring case, so "prestazioni" also turns the filtering on.
            If String.Equals(mTipoDiTesto, "PRESTAZIONI", StringComparison.OrdinalIgnoreCase) Then
                Dim Pulito As String = SoloPrestazioni(Text, mPrestazioni)
                ' Assigning only on a difference avoids a TextChanged when the text is already
                ' clean.
                If Pulito <> Text Then Text = Pulito
            End If
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace
