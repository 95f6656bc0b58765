''' <summary>
''' Dialog for entering fee data that switches between two layouts based on the first character of
''' cboTipo's text: "1" gives the full administrative-test layout, anything else a reduced
''' certificate layout. Three checkboxes constrain each other: chk554 excludes both chkATERP and
''' chkCollaudatore, which may be checked together. Proceed and abandon both only hide the form, so
''' its control values stay readable, and Abbandona reports which button ended it.
''' </summary>
Public NotInheritable Class PIA_5_P_COA_1
    ''' <summary>
    ''' Stays False unless cmdAbbandona_Click runs.
    ''' </summary>
    Dim mAbbandona As Boolean
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Private Sub Pia5COAa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'COLLAUDO AMMINISTRATIVO STD
        If cboTipo.Text.Substring(0, 1) = "1" Then
            Text = "INPUT DATI PARCELLA PER COLLAUDO AMMINISTRATIVO"
            'CERTIFICATO REGOLARE ESECUZIONE
        Else
            ' Load keeps the designer layout for type "1" and only collapses it here: a 70-pixel
            ' frame and a 200-pixel form hide the lower general-data fields.
            fraDATIGENERALI.Size = New Size(478, 70)
            Panel2.Location = New Point(45, 95)
            Me.Size = New Size(520, 200)
            Me.Text = "INPUT DATI PARCELLA PER CERTIFICATO REGOLARE ESECUZIONE"
            Centreform(Me)
        End If
    End Sub

    Private Sub cboTipo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipo.SelectedIndexChanged
		If cboTipo.Text.Substring(0, 1) = "1" Then
			' Full layout: 258-pixel frame, button panel at y 288, 370-pixel form; the form is
			' re-centred after either size change.
			fraDATIGENERALI.Size = New Size(478, 258)
			Panel2.Location = New Point(50, 288)
			Me.Size = New Size(520, 370)
			Me.Text = "INPUT DATI PARCELLA PER COLLAUDO AMMINISTRATIVO"
		Else
			fraDATIGENERALI.Size = New Size(478, 70)
			Panel2.Location = New Point(50, 100)
			Me.Size = New Size(520, 200)
			Me.Text = "INPUT DATI PARCELLA PER CERTIFICATO REGOLARE ESECUZIONE"
		End If
		Centreform(Me)
	End Sub

    Private Sub chkATERP_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkATERP.CheckStateChanged
        If chkATERP.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' False converts to 0, which is CheckState.Unchecked.
            chk554.CheckState = False
            chk554.Enabled = False
            chkCollaudatore.Enabled = True
        ElseIf chkCollaudatore.CheckState = System.Windows.Forms.CheckState.Checked Then
            chk554.Enabled = False
        Else
            chk554.Enabled = True
        End If
    End Sub

    Private Sub chk554_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk554.CheckStateChanged
        If chk554.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkATERP.CheckState = False
            chkATERP.Enabled = False
            chkCollaudatore.CheckState = False
            chkCollaudatore.Enabled = False
        Else
            chkATERP.Enabled = True
            chkCollaudatore.Enabled = True
        End If
    End Sub

    Private Sub chkCollaudatore_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCollaudatore.CheckStateChanged
        If chkCollaudatore.CheckState = System.Windows.Forms.CheckState.Checked Then
            chk554.CheckState = False
            chk554.Enabled = False
            chkATERP.Enabled = True
        ElseIf chkATERP.CheckState = System.Windows.Forms.CheckState.Checked Then
            chk554.Enabled = False
        Else
            chk554.Enabled = True
        End If
    End Sub
    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1602, False)
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        'CERTIFICATI REGOLARE ESECUZIONE
		If cboTipo.Text.Substring(0, 1) = "2" Then
			' The certificate layout hides the rest of the general-data frame, so the contract
			' count is fixed at 1.
			ciNumeroContratti.Valore = 1
		End If
		' Hiding instead of closing leaves every entered value available, with mAbbandona still
		' False.
		Me.Visible = False
	End Sub

	Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
		mAbbandona = True
		Me.Visible = False
	End Sub
End Class
