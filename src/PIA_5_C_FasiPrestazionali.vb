' Designer half of a Windows Forms dialog: sixteen Scelta.Scelta controls in QcI and QdI groups, a
' group box, two labeled NumericUpDown inputs, and private fields for a phase number, category,
' text and two Double counts. The constructor runs InitializeComponent, and Dispose frees the
' components container before the base form.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_C_FasiPrestazionali
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents allows Handles clauses on these controls; the QcI names are 01 to 09 plus 13.
    ''' </summary>
    Friend WithEvents QcI_09 As Scelta.Scelta
    Friend WithEvents QcI_13 As Scelta.Scelta
    Friend WithEvents QcI_07 As Scelta.Scelta
    Friend WithEvents QcI_08 As Scelta.Scelta
    Friend WithEvents QcI_06 As Scelta.Scelta
    Friend WithEvents QcI_05 As Scelta.Scelta
    Friend WithEvents QcI_04 As Scelta.Scelta
    Friend WithEvents QcI_03 As Scelta.Scelta
    Friend WithEvents QcI_02 As Scelta.Scelta
    Friend WithEvents QcI_01 As Scelta.Scelta
    Friend WithEvents QdI_06 As Scelta.Scelta
    Friend WithEvents QdI_05 As Scelta.Scelta
    Friend WithEvents QdI_04 As Scelta.Scelta
    Friend WithEvents QdI_03 As Scelta.Scelta
    Friend WithEvents QdI_02 As Scelta.Scelta
    Friend WithEvents QdI_01 As Scelta.Scelta
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1_addetti As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2_addetti As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown

#Region "Initialize"
    Private m_FasePrestazionale As Integer
    Private m_Categoria As String
    Private m_StringaDellePrestazioni As String
    ''' <summary>
    ''' NumericUpDown.Value is Decimal, so storing it here converts implicitly under Option Strict
    ''' Off.
    ''' </summary>
    Private m_AddettiDO As Double
    Private m_AddettiIC As Double
    Private m_Descrizione As String 'Campo descrizione della fase prestazionale
    Private m_Prestazione As String 'Campo prestazione con codice della fase

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check skips the container when none exists; MyBase.Dispose still runs either
        ' way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
