''' <summary>
''' A Windows form that collects fee input for either an administrative acceptance test or a
''' certificate of proper execution. The caller sets CollaudoAmministrativo and, where needed,
''' DPR554 before the form loads, because Load reads them once to choose the titles, the surcharge
''' range and which controls show. The two radio handlers switch the page-count fields while the
''' form is open. Both buttons hide the form instead of closing it, and the caller then reads
''' Abbandona to learn which button was pressed.
''' </summary>
Public NotInheritable Class PIA_5_P_COA_2

#Region " Dichiarazioni "

    ''' <summary>
    ''' False by default. Proceed sets it False and abandon sets it True, so it only means something
    ''' after the form has been hidden.
    ''' </summary>
    Private mAbbandona As Boolean
    Private mCollaudo As Boolean
    ''' <summary>
    ''' Read only when mCollaudo is True. In the certificate layout it has no effect.
    ''' </summary>
    Private mDPR As Boolean

#End Region

#Region " Proprieta' "

    Public ReadOnly Property Abbandona() As Boolean
        Get
            Return mAbbandona
        End Get
    End Property

    Public WriteOnly Property CollaudoAmministrativo() As Boolean
        Set(ByVal Value As Boolean)
            mCollaudo = Value
        End Set
    End Property

    Public WriteOnly Property DPR554() As Boolean
        Set(ByVal Value As Boolean)
            mDPR = Value
        End Set
    End Property

#End Region

#Region " Gestione Eventi "

    ''' <summary>
    ''' Runs once. Setting CollaudoAmministrativo or DPR554 after this point does not change the
    ''' layout.
    ''' </summary>
    Private Sub Pia5COAb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.mCollaudo Then

            Me.Text = "INPUT DATI PARCELLA PER COLLAUDO AMMINISTRATIVO"

            Me.frame1_datigenerali.Text = "DATI GENERALI RELATIVI AL CONTRATTO"

            If mDPR Then
                ' Equal minimum and maximum fix the surcharge at exactly 20. Without DPR554 it can
                ' range from 15 to 30.
                Me.cdMaggiorazioneCorsoOpera.ValoreMinimo = 20
                Me.cdMaggiorazioneCorsoOpera.ValoreMassimo = 20
                Me.lblCOA05.Text = "se applicabile : 20%"
            Else
                Me.cdMaggiorazioneCorsoOpera.ValoreMinimo = 15
                Me.cdMaggiorazioneCorsoOpera.ValoreMassimo = 30
                Me.lblCOA05.Text = "se applicabile : da un min del 15% ad un max del 30%"
            End If

            ' Repeats the radio handlers' logic, so the page fields match whichever option is
            ' already checked when the form first appears.
            If Me.optREVISIONECONTABILE1.Checked Then
                Me.lblFogli1.Visible = False
                Me.ciNumeroPagine1.Visible = False
                Me.chkDataPrestazione.Visible = True

            Else
                Me.lblFogli1.Visible = True
                Me.ciNumeroPagine1.Visible = True
                Me.lblFogli0.Text = "NUMERO FOGLI DEL LIBRETTO DELLE MISURE"
                Me.chkDataPrestazione.Visible = False
            End If

        Else

            ' La pia5RegolareEsecuzione non fa vedere i dati della revisione

            Me.Text = "INPUT DATI PARCELLA PER CERTIFICATO REGOLARE ESECUZIONE"

            ' The certificate layout hides the contract amounts, surcharges and revision frame. It
            ' moves cdImporto1 into the remaining space and shrinks the frames and the form to
            ' fit.
            Me.fraCONTRATTO.Text = ""

            Me.frame1_datigenerali.Text = "DATI GENERALI RELATIVI AL CERTIFICATO"
            Me.fraImporti.Text = "IMPORTO DEL CERTIFICATO"

            Me.lblCOA02.Visible = False
            Me.lblCOA03.Visible = False
            Me.lblCOA10.Visible = False
            Me.lblCOA12.Visible = False
            Me.cdImporto2.Visible = False
            Me.cdImporto3.Visible = False
            Me.cdImporto4.Visible = False

            Me.lblCOA06.Visible = False
            Me.lblCOA07.Visible = False
            Me.lblCOA09.Visible = False

            Me.cdImporto1.Location = New System.Drawing.Point(176, 20)

            Me.fraImporti.Size = New System.Drawing.Size(480, 50)

            Me.fraMaggiorazioni.Visible = False

            Me.fraRevisione.Visible = False

            Me.fraCONTRATTO.Size = New System.Drawing.Size(495, 200)

            Me.Size = New System.Drawing.Size(530, 300)

        End If

        ' Centering comes after all resizing, so it uses the final form size.
        CentraTitoloForm(Me, False)

        Centreform(Me)

    End Sub

    Private Sub optREVISIONECONTABILE1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optREVISIONECONTABILE1.CheckedChanged
        ' Each handler acts only when its own option becomes checked. A switch between options
        ' therefore updates the layout once, not twice.
        If Me.optREVISIONECONTABILE1.Checked Then
            Me.lblFogli1.Visible = False
            Me.ciNumeroPagine1.Visible = False
            Me.lblFogli0.Text = "NUMERO FACCIATE DEI DOCUMENTI CONTABILI REVISIONATI"

            Me.chkDataPrestazione.Visible = True
        End If
    End Sub

    Private Sub optREVISIONECONTABILE2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optREVISIONECONTABILE2.CheckedChanged
        If Me.optREVISIONECONTABILE2.Checked Then
            Me.lblFogli1.Visible = True
            Me.ciNumeroPagine1.Visible = True
            Me.lblFogli0.Text = "NUMERO FOGLI DEL LIBRETTO DELLE MISURE"

            Me.chkDataPrestazione.Visible = False
        End If
    End Sub

    Private Sub cmdHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 1602, False)
    End Sub

    Private Sub cmdPROCEDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPROCEDI.Click
        ' A field the user cannot see is zeroed, so the caller never reads a leftover value from
        ' it.
        If Not Me.cdMaggiorazioneCorsoOpera.Visible Then
            Me.cdMaggiorazioneCorsoOpera.Valore = 0
        End If
        If Not Me.ciNumeroPagine0.Visible Then
            Me.ciNumeroPagine0.Valore = 0
        End If
        mAbbandona = False
        ' Hiding keeps the instance alive, so the caller can still read Abbandona and the entered
        ' values.
        Me.Visible = False
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdABBANDONA.Click
        mAbbandona = True
        Me.Visible = False
    End Sub

#End Region

End Class
