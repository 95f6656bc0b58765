Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'Dichiarazione richiesta da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These labels are declared WithEvents, so any method whose Handles clause names one of them
    ''' is wired to whatever instance the field holds. Assigning a different Label to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents CCC_3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being Friend, these fields can be read and replaced by any code in the same assembly, not
    ''' only by this form.
    ''' </summary>
    Friend WithEvents CCC_2 As System.Windows.Forms.Label
    Friend WithEvents CCC_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox's Checked is a Boolean. ThreeState is False unless it is set elsewhere, so
    ''' Indeterminate does not occur from user clicks.
    ''' </summary>
    Friend WithEvents LAV_LavoroVero1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each of the LAV_LavoroVero, LAV_MC, LAV_CS_ and LAV_C_ groups has exactly the suffixes 1 to
    ''' 4. A given number therefore names one field in every one of those groups.
    ''' </summary>
    Friend WithEvents LAV_LavoroVero4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_LavoroVero2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Like every field here, this one holds Nothing until an instance is assigned. Reading a
    ''' member such as Checked before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents LAV_MC4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC2 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_MC1 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_4 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_3 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_2 As System.Windows.Forms.CheckBox
    Friend WithEvents LAV_CS_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ONOR fields come in pairs, one _CA and one _O for each of R2 through R6, ten in all.
    ''' They use the BoxNumerico.BoxNumerico type rather than the BoxTesto type of the text fields.
    ''' </summary>
    Friend WithEvents ONOR_R6_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R5_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R4_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R3_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R2_CA As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R6_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R5_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R4_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R3_O As BoxNumerico.BoxNumerico
    Friend WithEvents ONOR_R2_O As BoxNumerico.BoxNumerico
    Friend WithEvents Lbl_Prestazioni As System.Windows.Forms.Label
    ''' <summary>
    ''' BoxTesto.BoxTesto.BoxTesto is the full path down to the type. It is kept in full so the name
    ''' is not taken for one of the namespaces of the same name.
    ''' </summary>
    Friend WithEvents LAV_C_1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents LAV_C_2 As BoxTesto.BoxTesto.BoxTesto
    ''' <summary>
    ''' PRE_TLC has only the suffixes 1 and 2, unlike the four-member PRE_ groups declared after it.
    ''' </summary>
    Friend WithEvents PRE_TLC2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_TLC1 As BoxTesto.BoxTesto.BoxTesto
    ''' <summary>
    ''' The PRE_ boxes from here on form eight groups: PP_PB, PP_PI, PD_PB, PD_PI, PE_PB, PE_PI,
    ''' DL_PB and DL_PI. Each group has the suffixes 1 to 4, 32 fields in all. Their declaration
    ''' order interleaves the groups and runs some of them backwards, so membership must be read
    ''' from the names rather than from the order.
    ''' </summary>
    Friend WithEvents PRE_PP_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PP_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PD_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_PE_PI3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PB1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PRE_DL_PI3 As BoxTesto.BoxTesto.BoxTesto
    ''' <summary>
    ''' Assigning any of these WithEvents fields detaches handlers from the old control, but the
    ''' control itself is not removed from the form's Controls collection by that assignment.
    ''' </summary>
    Friend WithEvents PRE_DL_PI2 As BoxTesto.BoxTesto.BoxTesto

    ''' <summary>
    ''' This starts as Nothing. VB's = treats Nothing and "" as equal, but calling a member such as
    ''' Length on it before assignment throws.
    ''' </summary>
    Private mQuadroEsistente As String
End Class
