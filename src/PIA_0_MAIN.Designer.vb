<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu1_0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu1_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu1_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu1_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu2_2_02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu2_2_07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2_2_09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu3_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu3_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu3_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu3_4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu3_5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu3_6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu4_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu4_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_AGP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU5_COS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PDL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_ESL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_GEO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SIC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PPE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RIM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RPA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_VIA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SUP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_373 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_412 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_URB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu5_PLU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_AGPid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_AGPvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_AGPid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_AGPid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COAid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COAid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COAid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COAvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COSid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COSid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COSvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_COSid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INCid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INCid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INCvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INCid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PDLid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PDLid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PDLid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PDLvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_ESLid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_ESLid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_ESLid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_ESLvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_GEOid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_GEOid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_GEOid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_GEOvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SICid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SICid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SICid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SICvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PPEid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PPEid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PPEid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PPEvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PESid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PESid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PESid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PESvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RIMid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RIMid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RIMid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RIMvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RPAid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RPAid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RPAid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_RPAvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_VIAid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_VIAid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_VIAid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_VIAvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SUPid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SUPid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SUPid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_SUPvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_373id As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_373id_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_373id_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_373vs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_412id As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_412id_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_412id_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_412vs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INFid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INFid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INFid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_INFvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_URBid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_URBid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_URBid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_URBvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PLUid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PLUid_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PLUid_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu5_PLUvs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_1_id As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_1_vs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_6_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_6_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_1_id_n As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu6_1_id_a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu7_01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu7_02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu7_03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu7_04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_Avviso As System.Windows.Forms.Label
    Friend WithEvents Menu6_6_0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu4_3 As System.Windows.Forms.ToolStripMenuItem

End Class
