' Handles the main window's menus. Each handler writes a hint or caption into LbMain, then either
' opens a modal dialog and disposes it once it closes, or hands off to shared routines. Parcel
' items come in triples for each parcel code: new, existing and calculation. They set the global
' gsParcella, plus gNuovaParcella for the first two, before calling ApriParcella or
' LanciaCalcoloParcella, and then clear the status bar. Payment-request data lives in .LTO text
' files that InputDatiLettera writes and reads in one fixed field order. The print item turns such
' a file into a PDF and opens it with the configured editor.
Imports System.IO

Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

#Region " CODICE PER LA GESTIONE DEI MENU DI INPUT DATI "

    Private Sub Menu3_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu3_6.Click
        ' The hint is set before ShowDialog, so it stays visible in the main window while the
        ' modal input-criteria dialog is open.
        LbMain.Text = "Scegliere fra le modalità di input dati previsti dalla procedura."
        Dim pX As New PIA_3_6_CriteriInput
        ' ShowDialog blocks until the dialog closes; Dispose then frees it, since a form shown
        ' modally is not disposed on close.
        pX.ShowDialog()
        pX.Dispose()

    End Sub

#End Region

#Region " CODICE PER LA GESTIONE DELLE PROCEDURE DI SUPPORTO "
    ''' <summary>
    ''' One handler serves the three MouseEnter events and picks the hint from the sender's control
    ''' Name. The Case strings must match the designer names exactly; a name that matches no Case
    ''' leaves LbMain unchanged.
    ''' </summary>
    Private Sub Menu4_Selected(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles Menu4_1.MouseEnter, Menu4_2.MouseEnter, Menu4_3.MouseEnter
        Dim sVoce As String
        ' The cast assumes every wired sender is a ToolStripMenuItem; any other sender type would
        ' throw InvalidCastException here.
        sVoce = CType(sender, ToolStripMenuItem).Name
        'Activate the selected MenuItem.
        Select Case sVoce
            Case "Menu4_1"
                LbMain.Text = "Per calcolare le percentuali di Tabella A e per Compensi Accessori."
            Case "Menu4_2"
                LbMain.Text = "Per calcolare l'Onorario per Contabilità Lavori."
            Case "Menu4_3"
                LbMain.Text = "Per calcolare con il metodo INARSIND l'Onorario."
        End Select
    End Sub

    ''' <summary>
    ''' Shows the Tabella A percentage calculator modally and disposes it afterwards, following the
    ''' same pattern as the other support tools.
    ''' </summary>
    Public Sub Menu4_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles Menu4_1.Click

        Dim pX As New PIA_4_1_Percentuali

        LbMain.Text = "Calcola le percentuali di Tabella A e per Compensi Accessori."
        pX.ShowDialog()
        pX.Dispose()

    End Sub
    Private Sub Menu4_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Menu4_2.Click

        ' The form is created before the caption is set, but nothing is shown until ShowDialog, so
        ' the caption is already in place when the dialog appears.
        Dim pX As New PIA_4_2_Contabilità

        LbMain.Text = "Calcola Onorario per Contabilità Lavori."
        pX.ShowDialog()

        pX.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the INARSIND check as a modal dialog and releases it on return.
    ''' </summary>
    Private Sub Menu4_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu4_3.Click
        Dim pX As New PIA_4_3_Inarsind

        LbMain.Text = "Verifica sommaria con metodo INARSIND."
        pX.ShowDialog()

        pX.Dispose()
    End Sub


#End Region

#Region " CODICE PER IL LANCIO DELLE PARCELLE "
    'INIZIO GESTIONE PARCELLE,  ,AGP , Attività GeoPedologiche
    Private Sub ParcellaAGPidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_AGPid_n.Click
        ' ApriParcella takes no arguments, so the parcel type and the new-or-existing choice reach
        ' it only through these globals. Both must therefore be assigned before the call.
        gsParcella = "AGP"
        ' True asks for a new parcel; the matching "a" item sets False to open an existing one.
        gNuovaParcella = True
        ApriParcella()
        ' Clears the status bar once the parcel routine has returned.
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaAGPidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_AGPid_a.Click
        gsParcella = "AGP"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    ''' <summary>
    ''' The calculation path assigns only gsParcella. gNuovaParcella keeps whatever value the last
    ''' new or existing item left in it.
    ''' </summary>
    Private Sub ParcellaAGPvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_AGPvs.Click
        gsParcella = "AGP"
        ' LanciaCalcoloParcella also takes no arguments and relies on the code just stored in
        ' gsParcella.
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,COA, Coordinamento Opere Architettoniche
    Private Sub ParcellaCOAidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COAid_n.Click
        ' Same triple as the AGP items, with the code "COA". Each group below differs only in the
        ' three-character string stored in gsParcella.
        gsParcella = "COA"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaCOAidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COAid_a.Click
        gsParcella = "COA"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaCOAvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COAvs.Click
        gsParcella = "COA"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,COS, coordinamento opere strutturali
    Private Sub Parcella_COSidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COSid_n.Click
        ' The codes are plain strings compared elsewhere, so a typo here would select a different
        ' parcel type or none at all, with no compile-time error.
        gsParcella = "COS"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_COSidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COSid_a.Click
        gsParcella = "COS"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_COSvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_COSvs.Click
        gsParcella = "COS"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,INC, Incarichi
    Private Sub ParcellaINCidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INCid_n.Click
        gsParcella = "INC"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaINCidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INCid_a.Click
        gsParcella = "INC"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaINCvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INCvs.Click
        gsParcella = "INC"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,ESL, Elaborazioni struturali per costruzione in legno
    Private Sub ParcellaESLidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_ESLid_n.Click
        gsParcella = "ESL"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaESLidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_ESLid_a.Click
        gsParcella = "ESL"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaESLvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_ESLvs.Click
        gsParcella = "ESL"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,PDL, Progetto Definitivo
    Private Sub ParcellaPDLidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PDLid_n.Click
        gsParcella = "PDL"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaPDLidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PDLid_a.Click
        gsParcella = "PDL"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaPDLvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PDLvs.Click
        gsParcella = "PDL"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,GEO, Geologia
    Private Sub ParcellaGEOidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_GEOid_n.Click
        gsParcella = "GEO"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaGEOidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_GEOid_a.Click
        gsParcella = "GEO"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaGEOvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_GEOvs.Click
        gsParcella = "GEO"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,SIC,Sicurezza in fase progettuale
    Private Sub ParcellaSICidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SICid_n.Click
        gsParcella = "SIC"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaSICidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SICid_a.Click
        gsParcella = "SIC"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaSICvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SICvs.Click
        gsParcella = "SIC"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,PPE,Pianificazione a Paesaggistica (Inquadramento ambientale,urbanistico o paesaggistico)
    Private Sub Parcella_PPEidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PPEid_n.Click
        gsParcella = "PPE"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_PPEidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PPEid_a.Click
        gsParcella = "PPE"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_PPEvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PPEvs.Click
        gsParcella = "PPE"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,PES,Pianificazione Esecutiva
    Private Sub ParcellaPESidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PESid_n.Click
        gsParcella = "PES"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaPESidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PESid_a.Click
        gsParcella = "PES"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaPESvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PESvs.Click
        gsParcella = "PES"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,RIM,Rilievi compensativi fabbricati (rilievo manutenzione)
    Private Sub Parcella_RIMidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RIMid_n.Click
        gsParcella = "RIM"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_RIMidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RIMid_a.Click
        gsParcella = "RIM"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_RIMvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RIMvs.Click
        gsParcella = "RIM"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,RPA,Rilievi compensativi per fabbricati 
    Private Sub Parcella_RPAidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RPAid_n.Click
        gsParcella = "RPA"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_RPAidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RPAid_a.Click
        gsParcella = "RPA"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_RPAvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_RPAvs.Click
        gsParcella = "RPA"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,VIA,Valutazione d'impatto ambientale
    Private Sub Parcella_VIAidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_VIAid_n.Click
        gsParcella = "VIA"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_VIAidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_VIAid_a.Click
        gsParcella = "VIA"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_VIAvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_VIAvs.Click
        gsParcella = "VIA"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,SUP,superfici (soprintendenza beni culturali)
    Private Sub ParcellaSUPidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SUPid_n.Click
        gsParcella = "SUP"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaSUPidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SUPid_a.Click
        gsParcella = "SUP"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub ParcellaSUPvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_SUPvs.Click
        gsParcella = "SUP"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,373,Legge 373/1976
    Private Sub Parcella_373id_N_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_373id_n.Click
        ' Codes need not be letters: "373" and "412" are stored as strings like the others.
        gsParcella = "373"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_373id_A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_373id_a.Click
        gsParcella = "373"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_373vs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_373vs.Click
        gsParcella = "373"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub

    'INIZIO GESTIONE PARCELLE,  ,412,Legge 412/1993
    Private Sub Parcella_412idN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_412id_n.Click
        gsParcella = "412"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_412idA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_412id_a.Click
        gsParcella = "412"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_412vs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_412vs.Click
        gsParcella = "412"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,INF,Urbanistica
    Private Sub Parcella_INFid_N_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INFid_n.Click
        gsParcella = "INF"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_INFidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INFid_a.Click
        gsParcella = "INF"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub
    Private Sub Parcella_INFvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_INFvs.Click
        gsParcella = "INF"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub

    'INIZIO GESTIONE PARCELLE, ,URB, Direzione lavori, contabilità, collaudo
    Private Sub Parcella_URBid_N_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_URBid_n.Click
        ' The URB group follows the same sequence: set the code and flag, open the parcel, clear
        ' the status bar.
        gsParcella = "URB"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub

    Private Sub Parcella_URBidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_URBid_a.Click
        gsParcella = "URB"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub

    Private Sub Parcella_URBvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_URBvs.Click
        gsParcella = "URB"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE, ,PLU, Piani Urbanistici di Livello comunale o Sovra-comunale
    Private Sub Parcella_PLUidN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PLUid_n.Click
        gsParcella = "PLU"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub

    Private Sub Parcella_PLUidA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PLUid_a.Click
        gsParcella = "PLU"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")

    End Sub

    Private Sub Parcella_PLUvs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu5_PLUvs.Click
        gsParcella = "PLU"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    ''' <summary>
    ''' Same new-parcel pattern for code "140". Unlike the handlers above, it carries no Handles
    ''' clause, so it runs only when attached to an event with AddHandler.
    ''' </summary>
    Private Sub Menu5_140id_n_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        gsParcella = "140"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")
    End Sub

    Private Sub Menu5_140id_a_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        gsParcella = "140"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")
    End Sub

    ''' <summary>
    ''' Calculation entry for code "140". As with the other "vs" handlers, gNuovaParcella is left as
    ''' it was.
    ''' </summary>
    Private Sub Menu5_140vs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        gsParcella = "140"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub
    'INIZIO GESTIONE PARCELLE,  ,143,Norme UNI 7143
    Private Sub Menu5_143id_n_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' New-parcel entry for code "143". It also has no Handles clause.
        gsParcella = "143"
        gNuovaParcella = True
        ApriParcella()
        ScriviBarraDiStato("")
    End Sub

    Private Sub Menu5_143id_a_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        gsParcella = "143"
        gNuovaParcella = False
        ApriParcella()
        ScriviBarraDiStato("")
    End Sub

    ''' <summary>
    ''' Calculation entry for code "143". Like the other "vs" handlers, it assigns only gsParcella.
    ''' </summary>
    Private Sub Menu5_143vs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        gsParcella = "143"
        LanciaCalcoloParcella()
        ScriviBarraDiStato("")
    End Sub



#End Region

#Region " CODICE PER LA GESTIONE DEI MENU DELLE PROCEDURE AGGIUNTIVE "

    ''' <summary>
    ''' Hover hints for the additional-procedures menu, chosen by control Name in the same way as
    ''' Menu4_Selected. A name outside the five Cases leaves the label unchanged.
    ''' </summary>
    Private Sub Menu6Selected(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_1.MouseEnter, Menu6_2.MouseEnter, Menu6_3.MouseEnter, Menu6_4.MouseEnter, Menu6_5.MouseEnter
        Dim sVoce As String
        sVoce = CType(sender, ToolStripMenuItem).Name
        'Activate the selected MenuItem.
        Select Case sVoce
            Case "Menu6_1"
                LbMain.Text = "Per redigere e stampare la richiesta di liquidazione da parte dell'ordine di una parcella."
            Case "Menu6_2"
                LbMain.Text = "Per calcolare l'incentivo economico ex art. 18 Legge 109/94 per i componenti dell'Ufficio Tecnico."
            Case "Menu6_3"
                LbMain.Text = "Per calcolare gli interessi di mora per ritardato pagamento di una parcella."
            Case "Menu6_4"
                LbMain.Text = "Per calcolare la rivalutazione moneteria di un onorario pagato in ritardo."
            Case "Menu6_5"
                LbMain.Text = "Per eseguire il calcolo del QUADRO ECONOMICO del PROGETTO."
        End Select

    End Sub

    ''' <summary>
    ''' Prints a payment request. It first reads the user profile and refuses when the user is
    ''' "ENTE". It then asks for an .LTO file, has GeneraLetteraTrasmissione build a PDF from it,
    ''' and opens that PDF in the external editor.
    ''' </summary>
    Private Sub Menu6_1_vs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_1_vs.Click
        Dim NomeFirFile As String = ""
        Dim NomeFilePDF As String = ""
        Dim LetteraGenerata As Boolean


        Dim NumeroFile As Integer

        Dim nomeUtente As String = ""
        ' FreeFile returns an unused file number for the legacy VB file I/O calls; that number
        ' ties together FileOpen, Input and FileClose.
        NumeroFile = FreeFile()
        Try
            ' Only the first field of UTENTE.PER in the program folder is read. It is the user
            ' name checked just below.
            FileOpen(NumeroFile, gsCartellaPia & "UTENTE.PER", OpenMode.Input)
            Input(NumeroFile, nomeUtente)
            FileClose(NumeroFile)
        Catch ex As Exception
            ' The file number is closed in the Catch too, so a failed read does not leave the file
            ' open. The error is then reported and the procedure stops.
            FileClose(NumeroFile)
            ErroreIO(1, "UTENTE.PER", ex.Message)
            Exit Sub
        End Try
        ' UCase makes the check case-insensitive, so "ente" or "Ente" also triggers warning 10 and
        ' ends the procedure before any file is chosen.
        If UCase(nomeUtente) = "ENTE" Then
            Attenzione(10, 0)
            Exit Sub
        End If

        LbMain.Text = "Fornire il percorso della richiesta da stampare, normalmente presente nella cartella individuante la tipologia di prestazione."
        NomeFirFile = ""
        NomeFilePDF = ""
        ' The chooser starts in the parcels folder and lists only *.LTO files; an empty result
        ' means the user cancelled.
        NomeFirFile = NomeFiledaLeggere(gsCartellaParcelle, gsCartellaParcelle, "File *.LTO|*.LTO")


        ' With no file chosen, LetteraGenerata is set to False explicitly, so the editor is not
        ' launched.
        If NomeFirFile = "" Then
            LetteraGenerata = False
        Else
            ' NomeFilePDF and LetteraGenerata are read after this call, so the PDF path and the
            ' success flag come back through its parameters.
            GeneraLetteraTrasmissione(NomeFirFile, NomeFilePDF, LetteraGenerata)
        End If
        If LetteraGenerata = True Then
            ' Chr(34) wraps the PDF path in double quotes, so a path containing spaces reaches the
            ' editor as a single argument. Shell starts the editor and returns without waiting.
            Shell(gsEDITOR & " " & Chr(34) & NomeFilePDF & Chr(34), AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub Menu6_1_id_n_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_1_id_n.Click
        ' An empty file name tells InputDatiLettera to open a blank form and to derive the output
        ' file name after input.
        InputDatiLettera("")
    End Sub

    Private Sub Menu6_1_id_a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_1_id_a.Click
        ' Picks an existing .LTO file; on cancel the name is empty and nothing is opened.
        Dim NomeFileLettera As String = NomeFiledaLeggere(gsCartellaParcelle, gsCartellaParcelle, "File *.LTO|*.LTO")
        If NomeFileLettera <> "" Then InputDatiLettera(NomeFileLettera)
    End Sub

    ''' <summary>
    ''' Dati della richiesta di liquidazione: la finestra vuota, o coi dati del file .LTO dato; all'OK
    ''' il file .LTO (accanto al file dati della parcella, se nuovo) è scritto nell'ordine in cui lo
    ''' legge GeneraLetteraTrasmissione.
    ''' </summary>
    Friend Sub InputDatiLettera(ByVal FileLettera As String)
        ' The form exposes the six text fields through a default indexed property Lettera(1) to
        ' Lettera(6), plus a count and an Allegati array.
        Dim Lettera As New PIA_6_1_Lettera
        Dim Indice, i As Integer
        Dim Dato As String = ""
        Dim NumeroAllegati As Short

        ' Nuova is True only when no file was passed, that is, for a new request.
        Lettera.Nuova = (FileLettera = "")
        If FileLettera <> "" Then
            Indice = FreeFile()
            Try
                FileOpen(Indice, FileLettera, OpenMode.Input)
                ' Fields 1 to 6 are read in the same order WriteLine stores them below. Field 6 is
                ' also the source of the new file's name.
                For i = 1 To 6
                    Input(Indice, Dato)
                    Lettera(i) = Dato
                Next
                ' The count is read into a Short because the writer stores it with CShort, so both
                ' sides use the same type.
                Input(Indice, NumeroAllegati)
                Lettera.NumeroAllegati = NumeroAllegati
                ' The loop runs from 0 to NumeroAllegati inclusive, so it reads one entry more
                ' than the count. With NumeroAllegati = 2 it reads Allegati(0), Allegati(1) and
                ' Allegati(2). The writer loop uses the same bounds, so files stay consistent.
                For i = 0 To NumeroAllegati
                    Input(Indice, Dato)
                    Lettera.Allegati(i) = Dato
                Next
                FileClose(Indice)
            Catch ex As Exception
                ' On a read error the file is closed, error 4 is reported and the form is disposed
                ' without being shown. No partial data reaches the dialog.
                FileClose(Indice)
                ErroreIO(4, FileLettera, ex.Message)
                Lettera.Dispose()
                Exit Sub
            End Try
        End If
        Lettera.ShowDialog()
        ' Nothing is written when the user abandons the dialog, so an existing .LTO file stays
        ' untouched.
        If Not Lettera.Abbandona Then
            ' For a new request the name comes from field 6 with its extension replaced:
            ' "lavoro.dat" becomes "lavoro.LTO", in the same folder. An existing request is
            ' rewritten in place.
            If FileLettera = "" Then FileLettera = System.IO.Path.ChangeExtension(Lettera(6), "LTO")
            Indice = FreeFile()
            Try
                ' OpenMode.Output replaces the whole file, so every field and attachment is
                ' written again, not only the changed ones.
                FileOpen(Indice, FileLettera, OpenMode.Output)
                ' WriteLine emits comma-separated values with strings in quotes, which is the
                ' format Input reads back. Keep the field order identical to the reading code
                ' above.
                WriteLine(Indice, Lettera(1), Lettera(2), Lettera(3), Lettera(4), Lettera(5), Lettera(6), CShort(Lettera.NumeroAllegati))
                For i = 0 To Lettera.NumeroAllegati
                    ' One line per attachment, indices 0 to NumeroAllegati, matching the read
                    ' loop.
                    WriteLine(Indice, Lettera.Allegati(i))
                Next
                FileClose(Indice)
            Catch ex As Exception
                FileClose(Indice)
                ' Write failures are reported as error 5. The form is still disposed below in
                ' every path that reaches this point.
                ErroreIO(5, FileLettera, ex.Message)
            End Try
        End If
        Lettera.Dispose()
    End Sub

    Private Sub Menu6_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_2.Click
        ' Opens the art. 18 incentive calculator modally and frees it afterwards.
        Dim pX As New PIA_6_2_Art18

        LbMain.Text = "Calcolo dell'incentivo economico ex art. 18 Legge 109/94 per i componenti dell'Ufficio Tecnico."
        pX.ShowDialog()

        pX.Dispose()
    End Sub
    Private Sub Menu6_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_3.Click

        ' The interest and revaluation items share the PIA_6_3_Mora form. Tipologia is the only
        ' value that differs, and it must be set before ShowDialog so the form has it when it
        ' opens.
        Dim pX As New PIA_6_3_Mora
        LbMain.Text = "Calcolo degli interessi di mora"
        pX.Tipologia = "MORA"
        pX.ShowDialog()

        pX.Dispose()
    End Sub

    Private Sub Menu6_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_4.Click

        Dim pX As New PIA_6_3_Mora

        LbMain.Text = "Colcolo della rivalutazione monetaria"
        ' "RIVALUTAZIONE" is the value passed here, against "MORA" in the interest handler above.
        pX.Tipologia = "RIVALUTAZIONE"

        pX.ShowDialog()

        pX.Dispose()
    End Sub
    Private Sub Menu6_6_0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_6_0.Click
        LbMain.Text = "Configurazione Quadro Economico di Progetto"
        ' The configuration dialog is a separate form from the calculation one and receives no
        ' data from the main form.
        Dim pX As New PIA_6_5_QE_1
        pX.ShowDialog()
        pX.Dispose()

    End Sub
    Private Sub Menu6_6_n_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_6_n.Click
        LbMain.Text = "Calcolo Quadro Economico di Progetto"
        Dim pX As New PIA_6_5_QE
        ' objForm gives the economic-framework dialog a reference to this main form. Only the two
        ' calculation handlers set it.
        pX.objForm = Me
        pX.ShowDialog()
        pX.Dispose()

    End Sub

    Private Sub Menu6_6_a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu6_6_a.Click
        LbMain.Text = "Calcolo Quadro Economico di Progetto"

        ' The file dialog is created here and disposed right after use, before the framework form
        ' opens.
        Dim x As New OpenFileDialog
        Dim NomeQuadro As String

        LbMain.Text = "Scegliere il quadro da variare"

        NomeQuadro = ""
        ' The QE subfolder of the program folder must exist: Directory.SetCurrentDirectory throws
        ' when it is missing, and nothing here catches that.
        Directory.SetCurrentDirectory(gsCartellaPia & "QE")
        x.InitialDirectory = gsCartellaPia & "QE"
        x.Filter = "File *.QE|*.QE"
        ' On cancel, NomeQuadro stays empty, yet the framework form below is still opened with an
        ' empty QuadroEsistente.
        If x.ShowDialog = DialogResult.OK Then
            NomeQuadro = x.FileName
        Else
            NomeQuadro = ""
        End If
        x.Dispose()
        Dim pX As New PIA_6_5_QE
        pX.objForm = Me
        ' QuadroEsistente is assigned before ShowDialog so the form knows which .QE file to load
        ' when it starts.
        pX.QuadroEsistente = NomeQuadro
        pX.ShowDialog()
        pX.Dispose()

    End Sub


#End Region

#Region " CODICE PER LA GESTIONE DEI MENU DELLE PROCEDURE AGGIUNTIVE "

    ''' <summary>
    ''' Hover hints for the help menu, selected by control Name like the other MouseEnter handlers.
    ''' </summary>
    Private Sub Menu7_Selected(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu7_01.MouseEnter, Menu7_02.MouseEnter, Menu7_03.MouseEnter, Menu7_04.MouseEnter
        Dim sVoce As String
        sVoce = CType(sender, ToolStripMenuItem).Name
        Select Case sVoce
            Case "Menu7_01"
                LbMain.Text = "Per visualizzare il MANUALE della Procedura."
            Case "Menu7_02"
                LbMain.Text = "Per visualizzare Leggi e Norme concernenti il calcolo delle parcelle."
            Case "Menu7_03"
                LbMain.Text = "Per visualizzazione il PROMEMORIA o Note ed appunti personali dell'utilizzatore."
            Case "Menu7_04"
                LbMain.Text = "Per avere infomazioni sulla versione della procedura e sul suo autore."
        End Select
    End Sub

    Private Sub Menu7_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu7_01.Click
        LbMain.Text = "Visualizzazione del MANUALE"
        ' The second argument picks the document to show: 0 for the manual here, 1 for the fee
        ' rules in Menu7_02_Click. Both calls pass this form as the owner.
        vediHELP(Me, 0, False)
    End Sub
    Public Sub Menu7_02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu7_02.Click
        LbMain.Text = "Visualizzazione delle Norme Tariffarie"
        ' Same viewer as the manual, with index 1.
        vediHELP(Me, 1, False)
    End Sub

    Public Sub Menu7_03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu7_03.Click

        LbMain.Text = "Visualizzazione del PROMEMORIA GENERALE o NOTE PERSONALI"

        Dim pX As New PIA_7_3_RTF
        ' The notes viewer is told which file to show through NomeFile before it opens: the one in
        ' the program folder, as Pia0Main_Activated checks it (a parcel calculation moves the
        ' current folder).
        pX.NomeFile = gsCartellaPia & "PMNote.PIA"
        pX.ShowDialog()
        pX.Dispose()

    End Sub

    Public Sub Menu7_04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu7_04.Click
        LbMain.Text = "Sta leggendo alcune informazioni sulla Procedura PIA e come mettersi in contatto con il suo autore."

        ' The information dialog needs no input; it is shown modally and released when closed.
        Dim pX As New PIA_7_4_INFORMAZIONI

        pX.ShowDialog()
        pX.Dispose()


    End Sub
#End Region

End Class
