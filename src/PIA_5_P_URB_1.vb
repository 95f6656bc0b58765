''' <summary>
''' A dialog form that collects a number of inhabitants, one of two choices and up to four
''' integration amounts, then validates them before handing control back to the caller. On load it
''' centres the title, enables each amount field only while its checkbox(es) are ticked, and reads
''' CFATU.PIA to set the earliest selectable date. OK checks the inputs and hides the form with
''' Abbandona False. Cancel hides it with Abbandona True. The caller reads Abbandona and the
''' controls after the form is hidden.
''' </summary>
Public NotInheritable Class PIA_5_P_URB_1
    '''/**************************************************************************************/'''
    '''/*        PARCELLA 5 PRG - 1/B_Grande Scala                                           */'''
    '''/**************************************************************************************/'''

#Region " Variabili Locali "
    '''/*******************************/'''
    '''/*     VARIABILI GLOBALI       */'''
    '''/*******************************/'''
    Private mAbbandona As Boolean
#End Region

    '-------------------------------------
    ' FINESTRA PUBBLICA IN SOLA LETTURA
    '-------------------------------------
    Public ReadOnly Property Abbandona() As Boolean
        Get
            ' Stays at its default False until a button is pressed. It becomes True only through
            ' cancel, and False again only after OK passes every check.
            Abbandona = mAbbandona
        End Get
    End Property

    ''' <summary>
    ''' Applies the same enable and clear rules as the CheckedChanged handlers, so the amount fields
    ''' match whatever checkbox states the form opens with.
    ''' </summary>
    Private Sub Pia5URB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dfatu As Date

        '*** Titolo ***'
        Call PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)
        '**************
        If Integrazioni1_a.CheckState = CheckState.Checked OrElse Integrazioni1_b.CheckState = CheckState.Checked OrElse Integrazioni1_c.CheckState = CheckState.Checked Then
            P_Integrazioni_1.Enabled = True
        Else
            ' A disabled field is reset to zero so no stale amount survives. OK skips disabled
            ' fields, so this zero never triggers a warning.
            P_Integrazioni_1.Text = "0,00"
            P_Integrazioni_1.Enabled = False
        End If
        '
        If Integrazioni2.CheckState = CheckState.Checked Then
            P_Integrazioni_2.Enabled = True
        Else
            P_Integrazioni_2.Text = "0,00"
            P_Integrazioni_2.Enabled = False
        End If
        '
        If Integrazioni3.CheckState = CheckState.Checked Then
            P_Integrazioni_3.Enabled = True
        Else
            P_Integrazioni_3.Text = "0,00"
            P_Integrazioni_3.Enabled = False
        End If
        '
        If Integrazioni4.CheckState = CheckState.Checked Then
            P_Integrazioni_4.Enabled = True
        Else
            P_Integrazioni_4.Text = "0,00"
            P_Integrazioni_4.Enabled = False
        End If

        Dim NumFile As Integer
        Dim sFATU As String
        ' FreeFile returns an unused file number, and the file is closed on both the success and
        ' failure paths. The two Input calls must follow the file's layout: first a string, then a
        ' date.
        NumFile = FreeFile()
        Try
            FileOpen(NumFile, gsCartellaPia & "CFATU.PIA", OpenMode.Input)
            Input(NumFile, sFATU)
            Input(NumFile, Dfatu)
            FileClose(NumFile)
        Catch ex As Exception
            ' On a read failure the error is reported and the sub exits before the picker range is
            ' set, so the picker keeps its existing limits.
            FileClose(NumFile)
            Call ErroreIO(2, "CFATU.PIA", ex.Message)
            Exit Sub
        End Try

        ' Building new dates from year, month and day drops the time part, so both limits fall on
        ' midnight. For example, a stored 15:30 becomes 00:00 of the same day.
        DateTimePicker1.MaxDate = New Date(Now.Year, Now.Month, Now.Day)
        DateTimePicker1.MinDate = New Date(Dfatu.Year, Dfatu.Month, Dfatu.Day)
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        Call vediHELP(Me, 1620, False)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' The checks run in order. The first failure shows a warning and returns with the form
        ' still visible and mAbbandona unchanged.
        If NumeroAbitanti.Valore = 0 Then
            Call Attenzione(5, 7)
            Exit Sub
        End If
        If Scelta1.CheckState = CheckState.Unchecked AndAlso Scelta2.CheckState = CheckState.Unchecked Then
            Call Attenzione(5, 8)
            Exit Sub
        End If
        ' An amount is required to be nonzero only while its field is enabled. All four fields
        ' share the same warning.
        If P_Integrazioni_1.Enabled Then
            If P_Integrazioni_1.Valore = 0 Then
                Call Attenzione(5, 9)
                Exit Sub
            End If
        End If
        If P_Integrazioni_2.Enabled Then
            If P_Integrazioni_2.Valore = 0 Then
                Call Attenzione(5, 9)
                Exit Sub
            End If
        End If
        If P_Integrazioni_3.Enabled Then
            If P_Integrazioni_3.Valore = 0 Then
                Call Attenzione(5, 9)
                Exit Sub
            End If
        End If
        If P_Integrazioni_4.Enabled Then
            If P_Integrazioni_4.Valore = 0 Then
                Call Attenzione(5, 9)
                Exit Sub
            End If
        End If
        ' The form is hidden rather than closed, so the instance stays available for the caller to
        ' read Abbandona and the entered values.
        mAbbandona = False
        MyBase.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        ' Cancel skips all validation.
        mAbbandona = True
        MyBase.Visible = False
    End Sub

    ''' <summary>
    ''' A single handler serves all three checkboxes. Field 1 stays enabled while any one of them is
    ''' ticked, and is cleared and disabled only when all three are unticked.
    ''' </summary>
    Private Sub Integrazioni1_a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Integrazioni1_a.CheckedChanged, Integrazioni1_b.CheckedChanged, Integrazioni1_c.CheckedChanged
        If Integrazioni1_a.CheckState = CheckState.Checked OrElse Integrazioni1_b.CheckState = CheckState.Checked OrElse Integrazioni1_c.CheckState = CheckState.Checked Then
            P_Integrazioni_1.Enabled = True
        Else
            P_Integrazioni_1.Text = "0,00"
            P_Integrazioni_1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Field 2 follows this one checkbox alone.
    ''' </summary>
    Private Sub Integrazioni2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Integrazioni2.CheckedChanged
        If Integrazioni2.CheckState = CheckState.Checked Then
            P_Integrazioni_2.Enabled = True
        Else
            P_Integrazioni_2.Text = "0,00"
            P_Integrazioni_2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Field 3 follows this one checkbox alone.
    ''' </summary>
    Private Sub Integrazioni3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Integrazioni3.CheckedChanged
        If Integrazioni3.CheckState = CheckState.Checked Then
            P_Integrazioni_3.Enabled = True
        Else
            P_Integrazioni_3.Text = "0,00"
            P_Integrazioni_3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Field 4 follows this one checkbox alone.
    ''' </summary>
    Private Sub Integrazioni4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Integrazioni4.CheckedChanged
        If Integrazioni4.CheckState = CheckState.Checked Then
            P_Integrazioni_4.Enabled = True
        Else
            P_Integrazioni_4.Text = "0,00"
            P_Integrazioni_4.Enabled = False
        End If
    End Sub
End Class
