' Adds a read-write string property to the form, kept in mQuadroEsistente and stored without
' checks.
Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    Public Property QuadroEsistente() As String
        Get
            Return mQuadroEsistente
        End Get
        Set(ByVal value As String)
            mQuadroEsistente = value
        End Set
    End Property

End Class
