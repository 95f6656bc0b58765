' Defines the designer-maintained part of a Windows Forms dialog that holds numeric input boxes,
' check boxes, group boxes, a tab page, a panel and three buttons. The constructor calls
' InitializeComponent, and Dispose releases the components container before the base form cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_P_RIM
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses elsewhere in this class bind to their
    ''' events once InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents PiantaIRR5 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR4 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR3 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR2 As BoxNumerico.BoxNumerico
    Friend WithEvents PiantaIRR1 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents gbSezioniComplicate As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents MaggiorazioneBSezioniIRRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents SezioniI As BoxNumerico.BoxNumerico
    Friend WithEvents gbSezioniRegolari As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SezioniR As BoxNumerico.BoxNumerico
    Friend WithEvents MaggiorazioneBSezioniRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MaggiorazioneBProspettiIrregolare As BoxNumerico.BoxNumerico
    Friend WithEvents ProspettiR As BoxNumerico.BoxNumerico
    Friend WithEvents nProspettiI As BoxNumerico.BoxNumerico
    Friend WithEvents MaggiorazioneBProspettiRegolare As BoxNumerico.BoxNumerico
    Friend WithEvents ProspettiI As BoxNumerico.BoxNumerico
    Friend WithEvents nProspettiR As BoxNumerico.BoxNumerico
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button

    ''' <summary>
    ''' A class-level Dim makes this a Private field that starts as False.
    ''' </summary>
    Dim mAbbandona As Boolean

    ''' <summary>
    ''' InitializeComponent must run here, because every WithEvents control field stays Nothing
    ''' until it is assigned.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit dispose, and only when it was actually
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
