''' <summary>
''' Shows a dialog whose date picker's upper limit comes from reading CFIND.PIA at load, and whose
''' option buttons enable or reset dependent inputs. Load reads the file, sets the picker range,
''' then applies the same control state that the two option click handlers apply, so the initial
''' layout matches whichever option is checked. The OK and abandon handlers hide the form, leaving
''' the Abbandona flag for the caller to read afterwards.
''' </summary>
Public NotInheritable Class PIA_5_P_412
    Dim mAbbandona As Boolean
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property
    Private Sub Pia5412_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FF As Integer
        Dim Giorno As Short
        Dim Anno As String
        Dim GiornoFine As Short
        CentraTitoloForm(Me, False)
        FF = FreeFile()
        '***BUG N° 114***
        '***************
        Try
            ' After one leading field, the file is read as records of two fields followed by up to
            ' twelve more; Giorno counts records, GiornoFine counts the trailing fields of the
            ' current record, and reading stops at the first record cut short by end of file.
            FileOpen(FF, gsCartellaPia & "CFIND.PIA", OpenMode.Input)
            Input(FF, Anno)
            Do While Not EOF(FF)
                Input(FF, Anno)
                Giorno = Giorno + 1
                Input(FF, Anno)
                GiornoFine = 0
                Do While Not EOF(FF)
                    GiornoFine = GiornoFine + 1
                    Input(FF, Anno)
                    If GiornoFine = 12 Then Exit Do
                Loop
                If GiornoFine < 12 Then Exit Do
            Loop
            FileClose(FF)
        Catch ex As Exception
            FileClose(FF)
            ErroreIO(2, "CFIND.PIA", ex.Message)
            Exit Sub
        End Try
        ' A last record with no trailing fields falls back to month 12 of the record before it;
        ' for example, three records with five trailing fields in the third give Giorno 3,
        ' GiornoFine 5 and a maximum date of May 1979.
        If GiornoFine = 0 Then
            Giorno = Giorno - 1
            GiornoFine = 12
        End If
        DateTimePicker1.MaxDate = New Date(1976 + Giorno, GiornoFine, 1)
        DateTimePicker1.MinDate = New Date(1996, 6, 1)
        If Opzione1.Checked Then
            gbSOSTITUZIONE.Enabled = False
            Focolare.Valore = 0
            gbRelazioneCompleta.Enabled = True
            mStratografico.Enabled = True
        End If
        If Opzione2.Checked Then
            gbSOSTITUZIONE.Enabled = True
            gbRelazioneCompleta.Enabled = False
            Volume.Valore = 0
            Locali.Valore = 1
            Impianti.Valore = 1
            mStratografico.Valore = 0
            mStratografico.Enabled = False
        End If
    End Sub
    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1618, False)
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' A nonzero value below 10 needs confirmation: declining cancels OK, accepting raises the
        ' value to 10, and zero passes unchanged.
        If mStratografico.Valore <> 0 Then
            If mStratografico.Valore < 10 Then
                If Domanda(6) = DialogResult.No Then
                    Exit Sub
                Else
                    mStratografico.Valore = 10
                End If
            End If
        End If
        If Opzione1.Checked Then
            If Volume.Valore = 0 Then
                Attenzione(5, 4)
                Exit Sub
            End If
        End If
        If Opzione2.Checked Then
            If Focolare.Valore = 0 Then
                Attenzione(5, 5)
                Exit Sub
            End If
        End If
        ' The form is hidden rather than closed, so the caller can still read Abbandona and the
        ' controls; False marks a confirmed entry.
        mAbbandona = False
        Me.Visible = False
    End Sub
    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub
    Private Sub Opzione1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opzione1.Click
        If Opzione1.Checked Then
            gbSOSTITUZIONE.Enabled = False
            Focolare.Valore = 0
            gbRelazioneCompleta.Enabled = True
            mStratografico.Enabled = True
        End If
    End Sub
    '**********************
    Private Sub Opzione2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opzione2.Click
        If Opzione2.Checked Then
            gbSOSTITUZIONE.Enabled = True
            gbRelazioneCompleta.Enabled = False
            Volume.Valore = 0
            Locali.Valore = 1
            Impianti.Valore = 1
            mStratografico.Valore = 0
            mStratografico.Enabled = False
        End If
    End Sub
End Class
