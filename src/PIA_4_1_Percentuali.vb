''' <summary>
''' Windows form that looks up a percentage for an amount entered in euros, using one of three tabs
''' to decide how the percentage is obtained. The first tab uses the chosen tariff and
''' class/category through PercentualeDoppia, which can give one percentage or a minimum and maximum
''' pair. The second and third tabs set the type, amount and, on the second tab, the method on a
''' PiaClassePercentuali and read its Valore. VisualizzaPercentualeUnica resets the result area
''' whenever an input changes, and cmdCalcola_Click then fills it in.
''' </summary>
Public NotInheritable Class PIA_4_1_Percentuali
  Private Sub Pia4UtilitaPercentuali_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    CentraTitoloForm(Me, False)
    ' Setting these controls here also raises their change handlers, so the result area is already
    ' reset before the explicit call below.
    cboTARIFFA.SelectedIndex = 4
    ClasseCategoria1.ClasseCategoria = "1/a"
    CriterioCA_2.Checked = True
    VisualizzaPercentualeUnica(True, 0, "TabPag1")
    TabControl1.SelectedTab = TabPage1
  End Sub
  Private Sub cboTARIFFA_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTARIFFA.SelectedIndexChanged
    VisualizzaPercentualeUnica(True, 0)
  End Sub
  Private Sub CriterioCA_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CriterioCA_1.CheckedChanged
    ' Switching the compensation method clears any shown result, because that result was computed
    ' with the other method.
    Percentuale1.Text = ""

    Label1.Text = "Gli Importi devono essere forniti in Euro"

  End Sub
  Private Sub CriterioCA_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CriterioCA_2.CheckedChanged
    Percentuale1.Text = vbNullString
    Label1.Text = "Gli Importi devono essere forniti in Euro"

  End Sub
  Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedIndexChanged
    Dim the_page As TabPage = TabControl1.SelectedTab
    VisualizzaPercentualeUnica(True, 0, the_page.Name)
  End Sub
  Private Sub ClasseCategoria1_ClasseCategoriaCambiata(ByVal sender As Object, ByVal e As EventArgs) Handles ClasseCategoria1.ClasseCategoriaCambiata
    VisualizzaPercentualeUnica(True, 0, "TabPag1")
  End Sub
  Private Sub cmdCalcola_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCALCOLA.Click
    Dim Percentuale As String
    Dim Importo As Double
    Dim PercentualeDueEstremi As Boolean
    Dim Perc# = Nothing
    Dim PercMin# = Nothing
    Dim PercMax# = Nothing
    Dim oPercentuali As PiaClassePercentuali

    oPercentuali = New PiaClassePercentuali
    Importo = cdImporto.Valore

    ' A zero amount skips every calculation and shows "0" on any tab.
    If Importo = 0 Then
      Percentuale1.Text = "0"
      Exit Sub
    End If

    Select Case TabControl1.SelectedTab.Name
      Case "TabPage1"
        Percentuale = ClasseCategoria1.ClasseCategoria
        Dim Ta1 As Integer

        ' Val reads the leading number of the combo text, so an entry starting with "6" gives Ta1
        ' = 6.
        Ta1 = CInt(Val(cboTARIFFA.Text))
        If Ta1 = 6 Then
          ' gsParcella holds this tariff code only for the duration of the call below and is
          ' cleared again after the tariff cases.
          gsParcella = "ESL"
        Else
          gsParcella = "PDL"
        End If

        PercentualeDueEstremi = PercentualeDoppia(Percentuale, CStr(Ta1), Importo, Perc, PercMin, PercMax)

        Select Case Ta1
          ' A tariff number outside 1 to 6 matches no case and writes no result.
          Case 1 To 5
            If PercentualeDueEstremi = True Then
              ' The layout reset runs first because it clears Percentuale1 and sets the frame
              ' title, which are then overwritten with "PERCENTUALI" and both bounds. Perc is
              ' shown as the "su" amount.
              Call VisualizzaPercentualeUnica(False, Perc)
              FraPERCENTUALE.Text = "PERCENTUALI"
              Percentuale1.Text = PercMin.ToString
              Percentuale2.Text = PercMax.ToString
            Else
              Call VisualizzaPercentualeUnica(True, 0)
              Percentuale1.Text = PercMin.ToString
            End If

          Case 6
            ' At or below 25822.84 the value is shown as a discretionary percentage with a
            ' maximum. The layout is set here directly, so the frame keeps whatever size it had
            ' before.
            If Importo <= 25822.84 Then
              FraPERCENTUALE.Text = "PERCENTUALE a discrezione"
              Percentuale1.Location = New Point(123, 24)
              lblSU5MLD.Text = "con un max di"
              lblSU5MLD.Visible = True
              oPercentuali.Importo = 25822.84
              Percentuale1.Text = PercMin.ToString
              Label1.Text = "La Percentuale è arrotondata alla 6 cifra decimale"
            Else
              Call VisualizzaPercentualeUnica(True, 0)
              Percentuale1.Text = PercMin.ToString
            End If
        End Select
        gsParcella = ""

      Case "TabPage2"
        oPercentuali.Tipo = "COMPENSI ACCESSORI"
        oPercentuali.Importo = Importo
        If CriterioCA_1.Checked Then
          oPercentuali.MetodoCA = "CALCOLATA"
        Else
          oPercentuali.MetodoCA = "NUOVA TARIFFA"
        End If
        ' The Valore result is passed to sTronca with 6, matching the six-decimal note shown below
        ' it.
        Percentuale1.Text = sTronca(oPercentuali.Valore, 6)
        Label1.Text = "La Percentuale è arrotondata alla 6 cifra decimale"
      Case "TabPage3"
        oPercentuali.Tipo = "140"
        oPercentuali.Importo = Importo
        Percentuale1.Text = sTronca(oPercentuali.Valore, 6)

    End Select
    oPercentuali = Nothing
  End Sub
  Private Sub cmdEsci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdESCI.Click
    ' The form is only hidden, not closed, so its controls keep their values.
    Me.Visible = False
  End Sub
  Private Sub VisualizzaPercentualeUnica(ByVal Vero As Boolean, ByVal ImportoSeparatore As Double _
  , Optional ByVal Pagina As String = "TabPag1")
    Label1.Text = "Gli Importi devono essere forniti in Euro"
    Percentuale1.Text = vbNullString

    ' Only "TabPage3" changes the frame title. Any other page name, including the default, gives
    ' "PERCENTUALE".
    If Pagina = "TabPage3" Then
      FraPERCENTUALE.Text = "Parametro base ""P"""
    Else
      FraPERCENTUALE.Text = "PERCENTUALE"
    End If

    ' True gives the compact single-value layout. False widens the frame and shows the amount
    ' label. For example, 25822.84 formatted with "N" appears as "25,822.84" under an English
    ' culture.
    If Vero = True Then
      FraPERCENTUALE.Size = New Size(220, 56)
      Percentuale1.Location = New Point(67, 24)
      lblSU5MLD.Visible = False
    Else
      FraPERCENTUALE.Size = New Size(250, 100)
      Percentuale1.Location = New Point(136, 24)
      lblSU5MLD.Visible = True
      lblSU5MLD.Text = "su " + ImportoSeparatore.ToString("N")
      Percentuale2.Text = vbNullString
    End If

  End Sub

End Class
