' Partial Windows Forms form class that declares designer-managed controls, four fixed Italian
' help texts built from vbLf-separated lines, and a flag defaulting to False. The constructor
' builds the controls through InitializeComponent, and Dispose releases the component container
' before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_P_RPA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on these fields receive their events, and the
    ''' handlers are rewired whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents L16 As BoxNumerico.BoxNumerico
    Friend WithEvents L17 As BoxNumerico.BoxNumerico
    Friend WithEvents L18 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Capisaldi As BoxNumerico.BoxNumerico
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button

    ''' <summary>
    ''' As an uninitialised Boolean, it starts as False.
    ''' </summary>
    Dim mAbbandona As Boolean
    ''' <summary>
    ''' Each line ends with vbLf, and the trailing spaces pad the six surcharge cases, a to f, to
    ''' roughly equal width.
    ''' </summary>
    Dim TestoRilievi As String = _
    vbLf & "                    MAGGIORAZIONI PER PARTICOLARI DIFFICOLTÁ" & "       " &
       "               " & vbLf & vbLf &
     " a  -  Terreni con pendenza superiore al 3% ( fornire la pendenza in percentuale )" & vbLf &
     " b  -  Terreni alberati, chiusi da siepi o vigneti                                " & vbLf &
     " c  -  Terreni con bosco di alto fusto                                            " & vbLf &
     " d  -  Terreni con bosco ceduo ( necessario taglio con ronchetto)                 " & vbLf &
     " e  -  Terreni acquitrinosi od invasi dalle acque                                 " & vbLf &
     " f  -  Lavori in montagna a quota superiore a 1.300 m." & "         " &
      "                   "

    Dim TestoCapisaldi As String = vbLf & "                   RILIEVO CON TECNICHE GPS DI CAPISALDI" &
                  "                          " & vbLf & vbLf &
                 "Per ciascun punto con tolleranza planimetrica +/- 5 mm ed altimetrica +/- 10 mm ( incluso raccordo topografico con 3 capisaldi e pilastrino in calcestruzzo)"

    ''' <summary>
    ''' Like TestoProfili, it starts with vbLf, so it opens with an empty line.
    ''' </summary>
    Dim TestoSezioni As String = vbLf & "        Sezioni trasversali per un minimo di 15 sezioni. Scala 1:200 - 1:100"

    Dim TestoProfili As String = vbLf & " PROFILI LONGITUDINALI"

    ''' <summary>
    ''' InitializeComponent must run first, or the control fields stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' When disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
