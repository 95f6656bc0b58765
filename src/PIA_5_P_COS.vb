' Dialog that loads five tariff periods, plus five variation labels with suggested values, from
' CFCOS.PIA in gsCartellaPia, then fills the tariff combo box and shows only the variation frames
' that have a label. The caller sets PerTar before showing the form, because Load uses it to
' select the tariff. The form closes by hiding itself, and Abbandona tells the caller whether the
' user cancelled.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports OPZIONE

Public Class PIA_5_P_COS
    ''-------------------------------------------------------
    '' Inserimento relativo alle strutture collaudate
    ''-------------------------------------------------------
    Private mAbbandona As Boolean
    Private mTariffa As String
    ''' <summary>
    ''' Only indices 1 to 5 are used; index 0 stays empty.
    ''' </summary>
    Dim sPeriodoTariffario(5), sVariazione(5), sValSuggerito(5) As String
    
    Public ReadOnly Property Abbandona As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Public WriteOnly Property PerTar As String
        Set(ByVal Value As String)
            mTariffa = Value
        End Set
    End Property

    Private Sub PIA5COS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CentraTitoloForm(Me)
        mAbbandona = False
        Dim nF As Integer
        'codici che nel titolo inizino con 1a, 1f, 1g, 9a, 9b, 9c
        nF = FreeFile()
        FileOpen(nF, gsCartellaPia & "CFCOS.PIA", OpenMode.Input)
        Dim w As Short
        ' The file holds five period records, each followed by a field that is read and thrown
        ' away, then five records of variation, unused field, suggested value, unused field.
        For w = 1 To 5
            Input(nF, sPeriodoTariffario(w))
            Input(nF, vbNullString)
        Next

        For w = 1 To 5
            Input(nF, sVariazione(w))
            Input(nF, vbNullString)
            Input(nF, sValSuggerito(w))
            Input(nF, vbNullString)
        Next

        FileClose(nF)

        cboTariffa.Items.Clear()
        For w = 1 To 5
            If sPeriodoTariffario(w) <> "" Then cboTariffa.Items.Add(sPeriodoTariffario(w))
        Next
        ' The index counts only the non-empty periods added above. PerTar "3" selects the third
        ' item, while an empty PerTar gives Val 0, so the index is -1 and nothing is selected.
        cboTariffa.SelectedIndex = CShort(Val(mTariffa)) - 1

        ' A frame with an empty variation label stays hidden.
        If sVariazione(1).Length <> 0 Then fraM1.Visible = True Else fraM1.Visible = False
        If sVariazione(2).Length <> 0 Then fraM2.Visible = True Else fraM2.Visible = False
        If sVariazione(3).Length <> 0 Then fraM3.Visible = True Else fraM3.Visible = False
        If sVariazione(4).Length <> 0 Then fraM4.Visible = True Else fraM4.Visible = False
        If sVariazione(5).Length <> 0 Then fraM5.Visible = True Else fraM5.Visible = False

        fraM1.Text = sVariazione(1)
        lblMaggiorazioni1.Text = sValSuggerito(1)
        fraM2.Text = sVariazione(2)
        lblMaggiorazioni2.Text = sValSuggerito(2)
        fraM3.Text = sVariazione(3)
        lblMaggiorazioni3.Text = sValSuggerito(3)
        fraM4.Text = sVariazione(4)
        lblMaggiorazioni4.Text = sValSuggerito(4)
        fraM5.Text = sVariazione(5)
        lblMaggiorazioni5.Text = sValSuggerito(5)

    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1603)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        Dim Totale As Double
        Totale = cdImportoClasse1.Valore + cdImportoClasse2.Valore + cdImportoClasse3.Valore + cdImportoClasse4.Valore + cdImportoClasse5.Valore + cdImportoClasse6.Valore
        ' Only a non-zero total below the test amount asks for confirmation. For example, classes
        ' summing to 500 against 800 trigger the question, while a total of 0 hides the form at
        ' once.
        If Totale <> 0 And Totale < cdImportoCollaudo.Valore Then
            If Domanda(11) = System.Windows.Forms.DialogResult.Yes Then
                Me.Visible = False
            End If
        Else
            Me.Visible = False
        End If
    End Sub
End Class
