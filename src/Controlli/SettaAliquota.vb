Option Strict On
Namespace SettaAliquota
    ''' <summary>
    ''' Una prestazione della tariffa: la casella col contrassegno dell'aliquota ("f") e la sua
    ''' descrizione. Checkstate Indeterminate vuol dire "non applicabile"; Settaggio è la spunta.
    ''' </summary>
    Public Class SettaAliquota
        Inherits System.Windows.Forms.UserControl

        Private WithEvents Casella As New CheckBox
        Private mColoreEvidenza As Color = Color.Maroon
        ''' <summary>
        ''' Starts as Blue and is applied in the constructor, rather than taken from the box's
        ''' current colour.
        ''' </summary>
        Private mColoreIniziale As Color = Color.Blue
        Private mMantieniAltezza As Boolean
        Private mContrassegno As String = ""
        Private mDescrizione As String = ""

        Public Sub New()
            Casella.Dock = DockStyle.Fill
            Casella.AutoSize = False
            ' Clicks only toggle between checked and unchecked. Indeterminate is reached only
            ' through Checkstate in code, and then the box is disabled.
            Casella.ThreeState = False
            Casella.ForeColor = mColoreIniziale
            Controls.Add(Casella)
        End Sub

        Public Property Checkstate() As CheckState
            Get
                Return Casella.CheckState
            End Get
            Set(ByVal value As CheckState)
                Casella.CheckState = value
                ' Indeterminate disables the box so the user cannot change a prestazione marked as
                ' not applicable; any other state enables it again.
                Casella.Enabled = value <> CheckState.Indeterminate
            End Set
        End Property

        Public Property Settaggio() As Boolean
            Get
                ' Indeterminate reads as False, the same as unchecked.
                Return Casella.CheckState = CheckState.Checked
            End Get
            Set(ByVal value As Boolean)
                ' Going through Checkstate re-enables the box, so Settaggio = False on an
                ' Indeterminate box makes it Unchecked and clickable.
                Checkstate = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Property ContrassegnoAliquota() As String
            Get
                Return mContrassegno
            End Get
            Set(ByVal value As String)
                mContrassegno = If(value, "")
                ' Both parts rebuild the whole label, so the two properties can be set in either
                ' order.
                Casella.Text = Etichetta()
            End Set
        End Property

        Public Property DescrizionePrestazione() As String
            Get
                Return mDescrizione
            End Get
            Set(ByVal value As String)
                mDescrizione = If(value, "")
                Casella.Text = Etichetta()
            End Set
        End Property

        Public Property ColoreEvidenza() As Color
            Get
                Return mColoreEvidenza
            End Get
            Set(ByVal value As Color)
                mColoreEvidenza = value
                AggiornaColore()
            End Set
        End Property

        Public Property ColoreIniziale() As Color
            Get
                Return mColoreIniziale
            End Get
            Set(ByVal value As Color)
                mColoreIniziale = value
                AggiornaColore()
            End Set
        End Property

        Public Property MantieniAltezza() As Boolean
            Get
                Return mMantieniAltezza
            End Get
            Set(ByVal value As Boolean)
                mMantieniAltezza = value
            End Set
        End Property

        Private Function Etichetta() As String
            If mContrassegno = "" Then Return mDescrizione
            ' "f" with "Progetto" shows "f   - Progetto"; with no mark, only the description is
            ' shown.
            Return mContrassegno & "   - " & mDescrizione
        End Function

        Private Sub AggiornaColore()
            ' Indeterminate uses the initial colour, like unchecked.
            Casella.ForeColor = If(Casella.CheckState = CheckState.Checked, mColoreEvidenza, mColoreIniziale)
        End Sub

        ''' <summary>
        ''' CheckStateChanged fires for clicks and for states set in code, so the colour follows
        ''' both.
        ''' </summary>
        Private Sub Casella_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Casella.CheckStateChanged
            AggiornaColore()
        End Sub
    End Class
End Namespace
