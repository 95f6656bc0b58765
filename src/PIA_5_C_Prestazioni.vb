' Designer-generated part of a form that holds a Scelta control, an OK button and private state
' fields, with control setup done through InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_C_Prestazioni
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call (disposing True) releases the components container, which
        ' stays Nothing when no designer components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrestazioneContabilità As Scelta.Scelta
    Friend WithEvents cmdOK As System.Windows.Forms.Button

    Private m_FaseProgettuale As Boolean
    Private m_Classe As String
    Private m_PrestazioniBase As String
    Private m_PrestazioniIntegrative As String
    Private m_Addetti As Double
    Private m_Contabilità As Boolean
    Private m_TipoLavoriContabili As String
End Class
