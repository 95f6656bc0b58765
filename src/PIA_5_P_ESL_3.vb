''' <summary>
''' A dialog that collects a works amount, a class/category and a set of base and integrative rates,
''' the rates being chosen in a PIA_5_C_Prestazioni dialog. The caller sets ImportoOpere, Classe and
''' the rate properties, and Load copies the amount and class into the controls. Procedi copies them
''' back and hides the form, while Abbandona only raises its flag and hides it. The PrestazioniLP
''' button colour records whether rates are missing for a nonzero amount, and Procedi reads that
''' colour to decide whether to continue.
''' </summary>
Public NotInheritable Class PIA_5_P_ESL_3

#Region "FUNZIONI TIPICHE "

    ''' <summary>
    ''' True only after the cancel button; each Load resets it to False.
    ''' </summary>
    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property
    Public Property ImportoOpere() As Double
        Get
            Return mImporto
        End Get
        Set(ByVal Value As Double)
            mImporto = Value
        End Set
    End Property
    Public Property AliquoteBase() As String
        '
        ' Imposta o legge la parte di Aliquota Base
        '
        Get
            Return mBase
        End Get
        Set(ByVal Value As String)
            mBase = Value
        End Set
    End Property
    Public Property AliquoteIntegrative() As String
        '
        ' Imposta o legge la parte di Aliquota Integrativa
        '
        Get
            Return mIntegrative
        End Get
        Set(ByVal Value As String)
            mIntegrative = Value
        End Set
    End Property
    Public Property Classe() As String
        '
        ' Imposta o legge la CLASSE
        '
        Get
            Return mClasse
        End Get
        Set(ByVal Value As String)
            ' In VB, Nothing compares equal to "", so both an empty string and Nothing store "1a".
            If Value <> "" Then
                mClasse = Value
            Else
                mClasse = "1a"
            End If
        End Set
    End Property

#End Region


#Region "VARIABILI PRIVATE"
    '
    Private mAbbandona As Boolean
    Private mImporto As Double
    Private mClasse As String
    Private mBase As String
    Private mIntegrative As String
#End Region

#Region "EVENTI FORM"
    Private Sub Pia5ESL_C_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '
        '
        CentraTitoloForm(Me, False)
        '
        ToolTip1.SetToolTip(PrestazioniLP, "GIALLO : LE PRESTAZIONI MANCANO ( ma possono mancare)." + ControlChars.CrLf + _
                                           "VERDE  : LE PRESTAZIONI RISULTANO DATE.")
        '
        N1.Valore = mImporto
        ClasseCategoria1.ClasseCategoria = mClasse
        ' Reset here so that showing the same instance again does not report an earlier cancel.
        mAbbandona = False
        '
    End Sub
    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 2000, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        ' Hides rather than disposes, so the caller can still read Abbandona and the other
        ' properties.
        Visible = False
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        '
        If N1.Valore <> 0 Then
            ' The colour comes from the two colouring handlers; LightCoral with a nonzero amount
            ' means no rates were chosen.
            If PrestazioniLP.BackColor.Name = "LightCoral" Then
                Attenzione(1, 2)
                Exit Sub
            End If
        End If
        '
        mImporto = N1.Valore
        mClasse = ClasseCategoria1.ClasseCategoria
        Visible = False
        '
    End Sub

    Private Sub PrestazioniLP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrestazioniLP.Click
        '
        Dim p As New PIA_5_C_Prestazioni
        p.AliquoteBase = mBase
        p.AliquoteIntegrative = mIntegrative
        p.LavoriDiProgetto = True
        ' The rates are read back however the dialog was closed.
        p.ShowDialog()
        '
        mBase = p.AliquoteBase
        mIntegrative = p.AliquoteIntegrative
        p.Dispose()
        '
        If N1.Valore <> 0 Then
            ' The concatenation is empty only when both parts are empty or Nothing.
            If mBase + mIntegrative = "" Then
                PrestazioniLP.BackColor = Color.LightCoral
            Else
                PrestazioniLP.BackColor = Color.LightGreen
            End If
        Else
            PrestazioniLP.BackColor = Color.LightGoldenrodYellow
        End If
        '
    End Sub
    Private Sub Importo_TextChanged(sender As System.Object, e As System.EventArgs) Handles N1.TextChanged
        '
        Dim pulsante As Button
        Dim aliquote As String
        Dim importo As Double = N1.Valore
        pulsante = PrestazioniLP
        aliquote = mBase + mIntegrative
        ' With a zero amount this handler paints coral when rates exist (for example base "A"),
        ' where the click handler paints yellow; Procedi ignores the colour when the amount is
        ' zero.
        If importo <> 0 Then
            If aliquote = "" Then
                pulsante.BackColor = Color.LightCoral
            Else
                pulsante.BackColor = Color.LightGreen
            End If
        ElseIf aliquote = "" Then
            pulsante.BackColor = Color.LightGoldenrodYellow
        Else
            pulsante.BackColor = Color.LightCoral
        End If
        '
    End Sub
#End Region

End Class
