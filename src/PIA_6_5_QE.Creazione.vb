Imports LORLANO.ClasseLibreria
Imports System.Print
Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' VB bounds are inclusive, so VAB holds 12x13 values and VAA 18x13, all starting at zero.
    ''' </summary>
    Dim VAB(11, 12), VAA(17, 12) As Double
    Public objForm = LORLANO.PIA_0_MAIN

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose components only on explicit disposal, and only if any were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
End Class
