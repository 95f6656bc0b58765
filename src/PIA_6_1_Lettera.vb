' Edits the data of a letter and its list of attachments. The caller sets Nuova, the indexed
' values and, optionally, the attachment count and entries before showing the form. Load copies
' those values into the controls and rebuilds the attachment text, using a default list for a new
' letter. The combo and option handlers add or remove fixed attachment lines in that text. OK
' writes the controls back into the arrays and hides the form, so the caller can read the results
' and check Abbandona afterwards.
Option Strict Off
Option Explicit On


Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Public NotInheritable Class PIA_6_1_Lettera
    Dim mAbbandona As Boolean
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Abbandona = mAbbandona
        End Get
    End Property

    Dim mDato(6) As String 'Mantiene il valore di ogni dato trasferito dall’utente
    Default Public Property DatiLettera(ByVal Index As Integer) As String
        Set(ByVal Value As String)
            ' Indexes outside 0 to 6 are ignored on write.
            If Index >= 0 And Index <= 6 Then
                mDato(Index) = Value
            End If
        End Set
        Get
            If Index >= 0 And Index <= 6 Then
                DatiLettera = mDato(Index)
            Else
                ' A read with an out-of-range index returns slot 6, the reference file path,
                ' instead of raising an error.
                DatiLettera = mDato(6)
            End If
        End Get
    End Property
    '-> DatiLettera

    Dim mNumeroAllegati As Integer
    Public Property NumeroAllegati() As Integer
        Set(ByVal Value As Integer)
            mNumeroAllegati = Value
            ' ReDim without Preserve discards earlier entries. The value is an upper bound, so 3
            ' gives slots 0 to 3. Set this before writing Allegati.
            ReDim mAllegati(mNumeroAllegati)
        End Set
        Get
            NumeroAllegati = mNumeroAllegati
        End Get
    End Property
    '-> NumeroAllegati

    Dim mAllegati() As String
    Public Property Allegati(ByVal Index As Integer) As String
        Set(ByVal Value As String)
            ' There is no range check here. An index above the bound set by NumeroAllegati throws.
            mAllegati(Index) = Value
        End Set
        Get
            Allegati = mAllegati(Index)
        End Get
    End Property
    Private Sub Pia4UtilitaLettera_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim CONTATORE As Integer

        'Centra il titolo della form
        PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        'Visualizza i dati
        ctOrdine.Text = mDato(1)

        ' FindString returns -1 when no item matches, which leaves nothing selected. Selecting an
        ' item fires SelectedIndexChanged, which can clear ctNumero and ctData, so those two
        ' fields are filled only after this line.
        cboRiferimento.SelectedIndex = cboRiferimento.FindString(mDato(2))
        ctNumero.Text = mDato(3)
        ctData.Text = mDato(4)
        ' Any other value, including an empty one, selects the third option. Each change of
        ' Checked runs optStato_CheckedChanged.
        Select Case mDato(5)
            Case "Libero Professionista"
                optStato1.Checked = True
            Case "Docente"
                optStato2.Checked = True
            Case Else
                optStato3.Checked = True
        End Select
        PARCELLA_RIFERIMENTO.CartellaIniziale = gsCartellaParcelle
        PARCELLA_RIFERIMENTO.Filter = "File Dati Parcelle |*.373;*.AGP;*.COA;*.COS;*.ESL;*.GEO;*.INC;*.PDL;*.PES;*.PPE;*.RIM;*.RPA;*.SIC;*.SUP;*.VIA;*.INF;*.412"
        If Not mNuova Then
            ' A missing file only raises a warning for an existing letter. Loading continues with
            ' FileName left unset.
            If Not System.IO.File.Exists(mDato(6)) Then

                Attenzione(5, 3)
            Else
                PARCELLA_RIFERIMENTO.FileName = mDato(6)
            End If

        End If

        ' Clearing the text discards any lines the handlers appended above, so the list comes only
        ' from mAllegati.
        txtDOCUMENTAZIONE.Text = ""

        'Visualizza gli allegati
        If mNuova = True Then
            ' An upper bound of 3 gives the four default entries.
            mNumeroAllegati = 3
            ReDim mAllegati(mNumeroAllegati)
            mAllegati(0) = "N° 2 copie originali della parcella"
            mAllegati(1) = "Copia della lettera-disciplinare o delibera di incarico"
            mAllegati(2) = "Relazione sulle prestazioni eseguite e sulle circostanze esecutive"
            mAllegati(3) = "Documentazione comprovante la natura e l'entità delle prestazioni"
        End If

        ' The loop includes mNumeroAllegati because it is an upper bound. Each entry ends with CR
        ' LF.
        For CONTATORE = 0 To mNumeroAllegati
            txtDOCUMENTAZIONE.Text = txtDOCUMENTAZIONE.Text & mAllegati(CONTATORE) & Chr(13) & Chr(10)
        Next
    End Sub
    '-> Pia4UtilitaLettera.Load
    Private Sub cboRiferimento_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboRiferimento.SelectedIndexChanged
        Dim Allegato As String = txtDOCUMENTAZIONE.Text
        Select Case cboRiferimento.Text
            Case "SI"
                fraParcellaPrecedente.Visible = True
                ' The substring check keeps the line from being added twice. Insert at Length
                ' appends it.
                If Allegato.IndexOf("Fotocopia parcella precedente già liquidata") = -1 Then
                    txtDOCUMENTAZIONE.Text = Allegato.Insert(Allegato.Length, "Fotocopia parcella precedente già liquidata" & vbCrLf)
                End If
            Case Else
                fraParcellaPrecedente.Visible = False
                ' The number and date of a previous invoice are kept only when the answer is "SI".
                ctNumero.Text = vbNullString
                ctData.Text = vbNullString
                If Allegato.IndexOf("Fotocopia parcella precedente già liquidata") >= 0 Then
                    txtDOCUMENTAZIONE.Text = Allegato.Replace("Fotocopia parcella precedente già liquidata" & vbCrLf, "")
                End If
        End Select
    End Sub
    Private Sub optStato_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optStato3.CheckedChanged, optStato2.CheckedChanged, optStato1.CheckedChanged
        Dim Allegato As String = txtDOCUMENTAZIONE.Text
        ' This handler runs for the option being unchecked and for the one being checked. Because
        ' it reads the current state each time, the authorization line ends up removed for the
        ' first option and present for the other two.
        If optStato1.Checked Then
            If Allegato.IndexOf("Autorizzazione all'esercizio della libera professione") >= 0 Then
                txtDOCUMENTAZIONE.Text = Allegato.Replace("Autorizzazione all'esercizio della libera professione" & vbCrLf, "")
            End If
        End If

        If optStato2.Checked OrElse optStato3.Checked Then
            If Allegato.IndexOf("Autorizzazione all'esercizio della libera professione") = -1 Then
                txtDOCUMENTAZIONE.Text = Allegato.Insert(Allegato.Length, "Autorizzazione all'esercizio della libera professione" & vbCrLf)
            End If
        End If
    End Sub
    Private Sub ctDATA_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If ctData.Text <> "" Then
            ' An empty date is allowed. Any other text must pass IsDate, or focus stays on the
            ' field.
            If Not IsDate(ctData.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(Me.ctData, "Non è un valore di data valido")

            End If
        End If
    End Sub
    Private Sub genericvalidated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tb As Control = CType(sender, Control)
        ' Clears the error shown on whichever control raised Validated.
        ErrorProvider1.SetError(tb, "")
    End Sub
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        'Aggiorna mDato()
        mDato(1) = ctOrdine.Text
        mDato(2) = cboRiferimento.Text
        mDato(3) = ctNumero.Text
        mDato(4) = ctData.Text
        If optStato1.Checked Then mDato(5) = "Libero Professionista"
        If optStato2.Checked Then mDato(5) = "Docente"
        If optStato3.Checked Then mDato(5) = "Dipendente"
        mDato(6) = PARCELLA_RIFERIMENTO.FileName

        ' An empty or missing file leaves the form open without setting Abbandona, so OK cannot
        ' complete without an existing reference file.
        If mDato(6) = "" Then
            Attenzione(5, 3)
            Exit Sub
        End If
        If Not System.IO.File.Exists(mDato(6)) Then
            Attenzione(5, 3)
            Exit Sub
        End If
        ' Trimming drops trailing blank lines, so Lines gives no empty last element. For example,
        ' "A" CR LF "B" CR LF becomes two entries with upper bound 1.
        txtDOCUMENTAZIONE.Text = txtDOCUMENTAZIONE.Text.Trim
        'Aggiorna i dati di mAllegati
        mAllegati = txtDOCUMENTAZIONE.Lines
        mNumeroAllegati = mAllegati.GetUpperBound(0)


        ' Empty text gives an array with upper bound -1. It becomes one empty entry so that index
        ' 0 stays readable.
        If mNumeroAllegati < 0 Then
            mNumeroAllegati = 0
            ReDim mAllegati(mNumeroAllegati)
            mAllegati(0) = ""
        End If

        mAbbandona = False
        ' The form is hidden, not closed, so the caller can still read its properties.
        Me.Visible = False
    End Sub
    '-> cmdOK_Click

    Private Sub cmdABBANDONA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        ' Cancel leaves mDato and mAllegati as they were before the form was shown.
        mAbbandona = True
        Me.Visible = False
    End Sub

    Dim mNuova As Boolean

    ''' <summary>
    ''' Load reads this value, so it must be set before the form is first shown.
    ''' </summary>
    Public WriteOnly Property Nuova() As Boolean
        Set(ByVal Value As Boolean)
            mNuova = Value
        End Set
    End Property
End Class
