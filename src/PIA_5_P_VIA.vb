''' <summary>
''' A dialog for editing seven yes/no characteristics. They are stored as a string of "10"/"01"
''' pairs, and only the odd positions 1, 3, …, 13 decide each choice. The caller sets Coefficienti
''' before the form loads. Load turns each of those positions into one of two paired option buttons.
''' Proceeding rebuilds the string from the buttons and clears Abbandona. Abandoning sets Abbandona
''' and leaves the string as it was. Both buttons hide the form rather than closing it, so the
''' caller can then read Coefficienti and Abbandona.
''' </summary>
Public NotInheritable Class PIA_5_P_VIA

    ''' <summary>
    ''' Only the abandon button sets this to True; proceeding resets it to False.
    ''' </summary>
    Private mAbbandona As Boolean

    Private StringaDelleCaratteristiche As String 'contiene una stringa di 0 ed 1 che rappresenta i sette valori delle caratteristiche
    ''' <summary>
    ''' Must be assigned before the form loads, because Load reads it. Values are stored without any
    ''' check.
    ''' </summary>
    Public Property Coefficienti() As String
        Get
            Return StringaDelleCaratteristiche
        End Get
        Set(ByVal value As String)
            StringaDelleCaratteristiche = value
        End Set
    End Property

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property

    Private Sub Pia5VIA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call PiaRutine_Riutilizzabili.CentraTitoloForm(Me, False)

        ' Mid returns an empty string past the end of the text, and Val of that is 0. So a short
        ' or empty string, or any character other than 1, selects the second button of the pair.
        ' For example, with "1001", position 1 checks Opzione1 and position 3 checks Opzione4.
        If Val(Mid(StringaDelleCaratteristiche, 1, 1)) = 1 Then
            Opzione1.Checked = True
        Else
            Opzione2.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 3, 1)) = 1 Then
            Opzione3.Checked = True
        Else
            Opzione4.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 5, 1)) = 1 Then
            Opzione5.Checked = True
        Else
            Opzione6.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 7, 1)) = 1 Then
            Opzione7.Checked = True
        Else
            Opzione8.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 9, 1)) = 1 Then
            Opzione9.Checked = True
        Else
            Opzione10.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 11, 1)) = 1 Then
            Opzione11.Checked = True
        Else
            Opzione12.Checked = True
        End If
        If Val(Mid(StringaDelleCaratteristiche, 13, 1)) = 1 Then
            Opzione13.Checked = True
        Else
            Opzione14.Checked = True
        End If

    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        Call PiaRutine_Segnalazioni.vediHELP(Me, 1616, False)
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click

        ' Cleared first so the result is always exactly 14 characters, seven pairs. With only
        ' Opzione1 and Opzione13 checked it becomes "10010101010110".
        StringaDelleCaratteristiche = ""

        If Opzione1.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione3.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione5.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione7.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione9.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione11.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"
        If Opzione13.Checked = True Then StringaDelleCaratteristiche = StringaDelleCaratteristiche & "10" Else StringaDelleCaratteristiche = StringaDelleCaratteristiche & "01"

        Me.mAbbandona = False

        ' Hidden rather than disposed, so the caller can still read the properties afterwards.
        Me.Visible = False

    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click

        ' The characteristics string is left as it was on entry, so the caller should check
        ' Abbandona before using it.
        Me.mAbbandona = True

        Me.Visible = False

    End Sub

End Class
