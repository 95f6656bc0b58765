Option Strict On
''' <summary>Un tecnico dell'ufficio nella ripartizione dell'incentivo (PIA_6_2_Art18).</summary>
Public Structure Tecnico
    Dim Nome As String
    Dim Profilo As Integer
    Dim Prestazione As Double
    Dim Importo As Double
    Dim FaseB As Boolean
    Dim FaseC As Boolean
    Dim FaseD As Boolean
    Dim FaseE As Boolean
End Structure
