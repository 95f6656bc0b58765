' Declares a designer-built Windows form's controls (choice controls, labels, a numeric up-down,
' group boxes, a tab page and a numeric box) and private state fields. Construction builds the
' controls, and disposal releases the components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_C_FasiPrestazionali_143
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components the form owns; it may stay Nothing, which is why Dispose checks it
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents QeI_02 As Scelta.Scelta
    Friend WithEvents QeI_01 As Scelta.Scelta
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents QcI_05_01 As Scelta.Scelta
    Friend WithEvents QbII_07 As Scelta.Scelta
    Friend WithEvents QbII_06 As Scelta.Scelta
    Friend WithEvents QbII_05 As Scelta.Scelta
    Friend WithEvents QbI_03 As Scelta.Scelta
    Friend WithEvents QbI_18 As Scelta.Scelta
    Friend WithEvents fra_APP As GroupBox
    Friend WithEvents Tabpage_a0 As TabPage
    Friend WithEvents fra_a0 As GroupBox
    Friend WithEvents Qa_0_07 As Scelta.Scelta
    Friend WithEvents Qa_0_06 As Scelta.Scelta
    Friend WithEvents Qa_0_05 As Scelta.Scelta
    Friend WithEvents Qa_0_02 As Scelta.Scelta
    Friend WithEvents Qa_0_04 As Scelta.Scelta
    Friend WithEvents Qa_0_01 As Scelta.Scelta
    Friend WithEvents Qa_0_03 As Scelta.Scelta
    Friend WithEvents fra_a0_abitanti As GroupBox
    Friend WithEvents bnNumeroAbitanti As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' None of these is set by the constructor, so each starts at its type default: 0 for numbers,
    ''' Nothing for strings.
    ''' </summary>
    Private m_FasePrestazionale As Integer
    Private m_Categoria As String
    Private m_StringaDellePrestazioni As String
    Private m_AddettiDO As Double
    Private m_AddettiIC As Double
    Private m_AddettiGEO As Double
    Private m_Descrizione As String
    Private m_Prestazione As String
    Private m_Abitanti As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
