Option Strict On
Namespace ClasseCategoria
    ''' <summary>
    ''' Scelta della classe e della categoria dei lavori (L. 143/49): ClasseCategoria è "1/a",
    ''' o la sola classe dove la classe non ha categorie (5 e 8).
    ''' </summary>
    Public Class ClasseCategoria
        Inherits System.Windows.Forms.UserControl

        Private WithEvents cboClasse As New ComboBox
        Private WithEvents cboCategoria As New ComboBox
        ''' <summary>
        ''' True while code itself changes the combo boxes, so their SelectedIndexChanged handlers
        ''' stay silent and a change raises at most one ClasseCategoriaCambiata.
        ''' </summary>
        Private mInAggiornamento As Boolean

        Public Event ClasseCategoriaCambiata(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>Le categorie di ogni classe, da "1" a "9".</summary>
        Public Shared Function Categorie(ByVal Classe As String) As String()
            ' Classes 5 and 8, and any other string including "", give an empty array;
            ' RiempiCategorie then empties and disables the category box.
            Select Case Classe
                Case "1" : Return New String() {"a", "b", "c", "d", "e", "f", "g"}
                Case "2", "3", "4", "7", "9" : Return New String() {"a", "b", "c"}
                Case "6" : Return New String() {"a", "b"}
                Case Else : Return New String() {}
            End Select
        End Function

        Public Sub New()
            Dim lblClasse As New Label With {.Text = "CLASSE", .Location = New Point(8, 12), .AutoSize = True}
            Dim lblCategoria As New Label With {.Text = "CATEGORIA", .Location = New Point(8, 52), .AutoSize = True}
            ' DropDownList allows only listed items, so Classe is always "" or "1" to "9".
            cboClasse.DropDownStyle = ComboBoxStyle.DropDownList
            cboCategoria.DropDownStyle = ComboBoxStyle.DropDownList
            cboClasse.SetBounds(120, 8, 80, 24)
            cboCategoria.SetBounds(120, 48, 80, 24)
            For i As Integer = 1 To 9
                cboClasse.Items.Add(CStr(i))
            Next
            Controls.AddRange(New Control() {lblClasse, cboClasse, lblCategoria, cboCategoria})
        End Sub

        Public Property Classe() As String
            Get
                Return If(cboClasse.SelectedIndex < 0, "", CStr(cboClasse.SelectedItem))
            End Get
            Set(ByVal value As String)
                ' The current category is kept as text. With "1/f", Classe = "2" builds "2/f"; f
                ' is not in class 2, so the setter falls back to "a".
                ClasseCategoria = value & "/" & Categoria
            End Set
        End Property

        Public Property Categoria() As String
            Get
                Return If(cboCategoria.SelectedIndex < 0, "", CStr(cboCategoria.SelectedItem))
            End Get
            Set(ByVal value As String)
                ' With no class selected this builds "/b": the empty class matches no item and
                ' Categorie("") is empty, so the category stays empty.
                ClasseCategoria = Classe & "/" & value
            End Set
        End Property

        Public Property ClasseCategoria() As String
            Get
                ' With no category (classes 5 and 8, or no class) only the class is returned, e.g.
                ' "5" or "".
                If Categoria = "" Then Return Classe
                Return Classe & "/" & Categoria
            End Get
            Set(ByVal value As String)
                ' "3/B" gives class "3" and, lower-cased, category "b". Parts after the second are
                ' ignored, and Nothing is treated as "".
                Dim Parti() As String = If(value, "").Split("/"c)
                ' Read before any change, so the event fires once and only if the combined result
                ' differs.
                Dim Prima As String = ClasseCategoria
                mInAggiornamento = True
                Try
                    ' An unknown class gives IndexOf -1, which clears the selection.
                    cboClasse.SelectedIndex = cboClasse.Items.IndexOf(Parti(0).Trim())
                    RiempiCategorie()
                    If Parti.Length > 1 Then cboCategoria.SelectedIndex = cboCategoria.Items.IndexOf(Parti(1).Trim().ToLowerInvariant())
                    ' A missing or unknown category falls to the first of the class, so a class
                    ' that has categories always ends with one selected.
                    If cboCategoria.SelectedIndex < 0 AndAlso cboCategoria.Items.Count > 0 Then cboCategoria.SelectedIndex = 0
                Finally
                    mInAggiornamento = False
                End Try
                If ClasseCategoria <> Prima Then RaiseEvent ClasseCategoriaCambiata(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub RiempiCategorie()
            cboCategoria.Items.Clear()
            cboCategoria.Items.AddRange(Categorie(Classe))
            cboCategoria.Enabled = cboCategoria.Items.Count > 0
        End Sub

        Private Sub cboClasse_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboClasse.SelectedIndexChanged
            ' The ClasseCategoria setter refills the categories itself, so this handler stays out
            ' of its way.
            If mInAggiornamento Then Exit Sub
            mInAggiornamento = True
            RiempiCategorie()
            ' A class picked by the user always resets the category to the first. The category
            ' box's own change is silenced by the flag, so exactly one event follows.
            If cboCategoria.Items.Count > 0 Then cboCategoria.SelectedIndex = 0
            mInAggiornamento = False
            RaiseEvent ClasseCategoriaCambiata(Me, EventArgs.Empty)
        End Sub

        Private Sub cboCategoria_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboCategoria.SelectedIndexChanged
            If Not mInAggiornamento Then RaiseEvent ClasseCategoriaCambiata(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
