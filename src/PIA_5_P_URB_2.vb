''' <summary>
''' Dialog for the "piano particolareggiato" entry (art. 5 - 2/A). On load it reads a date from
''' CFATU.PIA and limits DateTimePicker1 to the range from that date up to today. Proceed checks the
''' entered values before hiding the form with Abbandona set to False, and abandon hides it with
''' Abbandona set to True. The caller reads Abbandona after the form is hidden.
''' </summary>
Public NotInheritable Class PIA_5_P_URB_2
    '=========================================================================
    '   PIANO PARTICOLAREGGIATO    (art.  5 - 2/A)
    '=========================================================================
    '---Variabili locali al modulo. Queste variabili sono utilizzate nelle procedure del modulo---
    Dim mAbbandona As Boolean
    '=========================================================================
    '   PROPRIETA'
    '=========================================================================
    ''' <summary>
    ''' Restituisce VERO se la procedura viene abbandonata
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            ' Stays at its default False until one of the two buttons sets it.
            Return mAbbandona
        End Get
    End Property

    Private Sub Pia5URB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Centratura del titolo del Form
        CentraTitoloForm(Me, False)
        Dim ReadData As Date
        Dim Lvl As Integer = FreeFile()
        Try
            FileOpen(Lvl, gsCartellaPia & "CFATU.PIA", OpenMode.Input)
            ' The first field of the file is read and discarded, and the second field is the
            ' stored date.
            Input(Lvl, "")
            Input(Lvl, ReadData)
            FileClose(Lvl)

        Catch exErr As Exception
            'Chiude il file aperto
            FileClose(Lvl)

            ' On a read error the sub exits before the picker limits are set, so the picker keeps
            ' its default range.
            ErroreIO(2, "CFATU.PIA", exErr.Message)
            Exit Sub
        End Try

        ' Both bounds are built from year, month and day only, so a stored date that has a time of
        ' day still lets that whole day be chosen.
        DateTimePicker1.MaxDate = New Date(Now.Year, Now.Month, Now.Day)
        DateTimePicker1.MinDate = New Date(ReadData.Year, ReadData.Month, ReadData.Day)

    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click

        vediHELP(Me, 1620, False)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' Each failed check shows a warning and leaves the form visible so the user can correct
        ' the input.
        If Superfice.Valore = 0 Then
            Attenzione(5, 10)
            Exit Sub
        End If
        ' The two volumes are checked together, so either one alone being nonzero is enough, for
        ' example 0 plus 120.
        If VolumetriaE.Valore + VolumetriaP.Valore = 0 Then
            Attenzione(5, 11)
            Exit Sub
        End If

        ' At least one of the two choices must be ticked, and ticking both is accepted.
        If Scelta1.CheckState = System.Windows.Forms.CheckState.Unchecked AndAlso Scelta2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Attenzione(5, 8)
            Exit Sub
        End If

        mAbbandona = False
        ' The form is hidden rather than closed, so the caller can still read Abbandona and the
        ' controls.
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

End Class
