' A Windows Forms dialog whose designer-side fields hold several numbered sets of technician
' controls, one set each for suffixes 6 to 9, along with a tab page, six numeric count boxes, a
' name combo box and a calculate button. Each set has a group box, a name combo box, a profile
' combo box, two numeric boxes, a group box of four choice controls and their labels. The
' class-level arrays keep technician objects, the fixed list of profile titles, references to name
' combo boxes and a list of names with its count, for form code to fill and read.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields stay Nothing until they are assigned, so any code that touches them must
    ''' run after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Owned components are released only on an explicit dispose (disposing True), and only
            ' if a container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets form code attach handlers to these controls with Handles clauses; VB names
    ''' are case-insensitive, so mixed spellings such as faseB6 and FaseB7 still refer to these
    ''' exact fields.
    ''' </summary>
    Friend WithEvents FaseE6 As Scelta.Scelta
    Friend WithEvents FaseD6 As Scelta.Scelta
    Friend WithEvents FaseC6 As Scelta.Scelta
    Friend WithEvents faseB6 As Scelta.Scelta
    Friend WithEvents lbNome6 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo6 As System.Windows.Forms.Label
    Friend WithEvents Profilo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione6 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo6 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto6 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same control set starts again here for suffix 7 and then repeats for 8 and 9.
    ''' </summary>
    Friend WithEvents gbTecnico7 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome7 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi7 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE7 As Scelta.Scelta
    Friend WithEvents FaseD7 As Scelta.Scelta
    Friend WithEvents Fasec7 As Scelta.Scelta
    Friend WithEvents FaseB7 As Scelta.Scelta
    Friend WithEvents lbNome7 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo7 As System.Windows.Forms.Label
    Friend WithEvents Profilo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione7 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo7 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto7 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione7 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico8 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome8 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi8 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE8 As Scelta.Scelta
    Friend WithEvents FaseD8 As Scelta.Scelta
    Friend WithEvents FaseC8 As Scelta.Scelta
    Friend WithEvents faseB8 As Scelta.Scelta
    Friend WithEvents lbNome8 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo8 As System.Windows.Forms.Label
    Friend WithEvents Profilo8 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione8 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo8 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto8 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione8 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico9 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome9 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi9 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE9 As Scelta.Scelta
    Friend WithEvents FaseD9 As Scelta.Scelta
    Friend WithEvents FaseC9 As Scelta.Scelta
    Friend WithEvents FaseB9 As Scelta.Scelta
    Friend WithEvents lbNome9 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo9 As System.Windows.Forms.Label
    Friend WithEvents Profilo9 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione9 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo9 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto9 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione9 As System.Windows.Forms.Label
    Friend WithEvents tpRipartizione As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The count boxes nTecnici1 to nTecnici6 are declared out of numeric order, which does not
    ''' matter for field declarations.
    ''' </summary>
    Friend WithEvents nTecnici6 As BoxNumerico.BoxNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nTecnici5 As BoxNumerico.BoxNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nTecnici4 As BoxNumerico.BoxNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nTecnici3 As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nTecnici2 As BoxNumerico.BoxNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NomeRUP As System.Windows.Forms.ComboBox
    Friend WithEvents lblNomeRUP As System.Windows.Forms.Label
    Friend WithEvents nTecnici1 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button

    ''' <summary>
    ''' A VB array bound is the last index, so this holds 10 Tecnico slots, 0 to 9, all Nothing at
    ''' first.
    ''' </summary>
    Dim Tecnici(9) As Tecnico

    ''' <summary>
    ''' Index 0 is an empty entry, so the four profile titles sit at indexes 1 to 4.
    ''' </summary>
    Dim Profilo() As String = {"", _
                          "PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE", _
                          "COLLABORATORE CAPO TECNICO", _
                          "COLLABORATORE ASSISTENTE TECNICO", _
                          "COLLABORATORE DISEGNATORE"}


    ''' <summary>
    ''' Nine ComboBox slots, 0 to 8, each Nothing until a control is stored there.
    ''' </summary>
    Dim NomeTecnico(8) As ComboBox

    ''' <summary>
    ''' 31 name slots, 0 to 30; the Integer count below starts at 0.
    ''' </summary>
    Dim NomeTecnicoLista(30) As String
    Dim NumeroTecniciLista As Integer


End Class
