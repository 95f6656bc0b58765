Option Strict On
Namespace BoxNumerico
    ''' <summary>
    ''' Casella di testo numerica: Valore e Text restano allineati ("0,00" con NumeroCifreDecimali
    ''' decimali e la virgola come separatore), il valore resta fra ValoreMinimo e ValoreMassimo
    ''' (lo zero è ammesso sotto il minimo con ConsentiZero).
    ''' </summary>
    Public Class BoxNumerico
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' Always the value after NelLimite; it is updated both by the Valore setter and by every
        ''' text edit in OnTextChanged.
        ''' </summary>
        Private mValore As Double
        Private mValoreMinimo As Double = 0
        Private mValoreMassimo As Double = Double.MaxValue
        Private mNumeroCifreDecimali As Integer = 0
        Private mSempreDecimali As Boolean
        Private mConsentiZero As Boolean = True
        Private mMantieniColore As Boolean
        Private mColoreFocus As Color = Color.White
        Private mColoreNormale As Color
        ''' <summary>
        ''' True only while Valore writes its own formatted text, so OnTextChanged does not read
        ''' that rounded text back. Example: with 0 decimals, Valore = 2.6 shows "3"; without the
        ''' flag mValore would become 3.
        ''' </summary>
        Private mAggiornaTesto As Boolean

        Public Property Valore() As Double
            Get
                Return mValore
            End Get
            Set(ByVal value As Double)
                mValore = NelLimite(value)
                mAggiornaTesto = True
                ' Finally resets the flag even if setting Text throws, so later typing is still
                ' read.
                Try
                    MyBase.Text = Formatta(mValore)
                Finally
                    mAggiornaTesto = False
                End Try
            End Set
        End Property

        Public ReadOnly Property ValoreShort() As Short
            Get
                ' Math.Round rounds halves to even by default: 2.5 gives 2 and 3.5 gives 4. CShort
                ' throws OverflowException outside -32768..32767.
                Return CShort(Math.Round(mValore))
            End Get
        End Property

        Public Property ValoreMinimo() As Double
            Get
                Return mValoreMinimo
            End Get
            Set(ByVal value As Double)
                ' Changing a limit does not re-clamp the current value; the new limit applies at
                ' the next Valore assignment or text edit.
                mValoreMinimo = value
            End Set
        End Property

        Public Property ValoreMassimo() As Double
            Get
                Return mValoreMassimo
            End Get
            Set(ByVal value As Double)
                mValoreMassimo = value
            End Set
        End Property

        Public Property NumeroCifreDecimali() As Integer
            Get
                Return mNumeroCifreDecimali
            End Get
            Set(ByVal value As Integer)
                ' Negative counts are stored as 0, so Formatta never builds a negative "F" format.
                mNumeroCifreDecimali = Math.Max(0, value)
            End Set
        End Property

        Public Property SempreDecimali() As Boolean
            Get
                Return mSempreDecimali
            End Get
            Set(ByVal value As Boolean)
                mSempreDecimali = value
            End Set
        End Property

        Public Property ConsentiZero() As Boolean
            Get
                Return mConsentiZero
            End Get
            Set(ByVal value As Boolean)
                mConsentiZero = value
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

        Public Property ColoreFocus() As Color
            Get
                Return mColoreFocus
            End Get
            Set(ByVal value As Color)
                mColoreFocus = value
            End Set
        End Property

        ''' <summary>Il valore nei limiti: sotto il minimo il minimo (o zero, se ammesso), sopra il massimo il massimo.</summary>
        Private Function NelLimite(ByVal Numero As Double) As Double
            ' Zero is tested before the minimum. With ValoreMinimo 10 and ConsentiZero, 0 stays 0
            ' while 5 becomes 10; with ConsentiZero False, 0 also becomes 10.
            If Numero = 0 AndAlso mConsentiZero Then Return 0
            If Numero < mValoreMinimo Then Return mValoreMinimo
            If Numero > mValoreMassimo Then Return mValoreMassimo
            Return Numero
        End Function

        Private Function Formatta(ByVal Numero As Double) As String
            Dim Decimali As Integer = mNumeroCifreDecimali
            ' With 2 decimals, 3.456 rounds to 3.46 and shows "3,46". A whole 3 shows "3", or
            ' "3,00" with SempreDecimali. Invariant "F" formatting has no group separators, so the
            ' only "." replaced is the decimal point, whatever the system culture.
            Dim Arrotondato As Double = Math.Round(Numero, Decimali)
            If Not mSempreDecimali AndAlso Arrotondato = Math.Truncate(Arrotondato) Then Decimali = 0
            Return Arrotondato.ToString("F" & Decimali, Globalization.CultureInfo.InvariantCulture).Replace(".", ",")
        End Function

        ''' <summary>Legge un numero scritto con la virgola decimale (il punto è letto come virgola).</summary>
        Private Shared Function Leggi(ByVal Testo As String) As Double
            Dim Numero As Double
            ' "1.5" and "1,5" both read 1.5. Half-typed input ("", "-", ",") reads 0, and so does
            ' anything TryParse rejects, such as "1,2,3".
            Testo = Testo.Trim().Replace(".", ",")
            If Testo = "" OrElse Testo = "-" OrElse Testo = "," Then Return 0
            If Double.TryParse(Testo.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Numero) Then Return Numero
            Return 0
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            ' Each edit is clamped into mValore, but the text is not rewritten until OnLeave.
            ' Typing "15" with minimum 10 passes through "1", which is stored as 10 until the "5"
            ' arrives.
            If Not mAggiornaTesto Then mValore = NelLimite(Leggi(MyBase.Text))
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' The period key becomes a comma before the filter runs. A comma is let through only
            ' when decimals are allowed; minus is allowed anywhere and repeatedly; control keys
            ' such as backspace pass. Pasted text skips this filter and is left to Leggi.
            If e.KeyChar = "."c Then e.KeyChar = ","c
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "-"c _
                    OrElse (e.KeyChar = ","c AndAlso mNumeroCifreDecimali > 0)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ' The colour in use before focus is saved on every Enter, so OnLeave can put it back.
            mColoreNormale = BackColor
            If Not mMantieniColore AndAlso Not Me.ReadOnly Then BackColor = mColoreFocus
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not mMantieniColore AndAlso Not Me.ReadOnly Then BackColor = mColoreNormale
            ' Re-assigning the value rewrites the text from the clamped number. Typing "7,456"
            ' with 2 decimals shows "7,46" on leaving.
            Valore = mValore
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace
