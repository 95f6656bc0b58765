Partial NotInheritable Class PIA_0_MAIN
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_0_MAIN))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu1_0 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu1_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu1_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu1_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_01 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu2_2_02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_06 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu2_2_07 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_08 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu2_2_09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu3_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu3_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu3_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu3_4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu3_5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu3_6 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu4_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu4_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu4_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_0 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_AGP = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_AGPid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_AGPid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_AGPid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_AGPvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COA = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COAid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COAid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COAid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COAvs = New System.Windows.Forms.ToolStripMenuItem
        Me.MENU5_COS = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COSid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COSid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COSid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_COSvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INC = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INCid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INCid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INCid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INCvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PDL = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PDLid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PDLid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PDLid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PDLvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_ESL = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_ESLid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_ESLid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_ESLid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_ESLvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_GEO = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_GEOid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_GEOid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_GEOid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_GEOvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SIC = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SICid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SICid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SICid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SICvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PPE = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PPEid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PPEid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PPEid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PPEvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PES = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PESid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PESid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PESid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PESvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RIM = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RIMid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RIMid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RIMid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RIMvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RPA = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RPAid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RPAid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RPAid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_RPAvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_VIA = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_VIAid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_VIAid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_VIAid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_VIAvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SUP = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SUPid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SUPid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SUPid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_SUPvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_373 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_373id = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_373id_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_373id_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_373vs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_412 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_412id = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_412id_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_412id_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_412vs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INF = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INFid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INFid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INFid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_INFvs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_URB = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_URBid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_URBid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_URBid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_URBvs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu5_PLU = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PLUid = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PLUid_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PLUid_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu5_PLUvs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu6 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_1_id = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_1_id_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_1_id_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_1_vs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu6_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu6_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu6_5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_6_0 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_6_n = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu6_6_a = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu7 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu7_01 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu7_02 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu7_03 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu7_04 = New System.Windows.Forms.ToolStripMenuItem
        Me.LbMain = New System.Windows.Forms.Label
        Me.Label_Avviso = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gold
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu1, Me.Menu2, Me.Menu3, Me.Menu4, Me.Menu5, Me.Menu6, Me.Menu7})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(641, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu1
        '
        Me.Menu1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu1_0, Me.Menu1_1, Me.Menu1_2, Me.ToolStripSeparator1, Me.Menu1_3})
        Me.Menu1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(42, 20)
        Me.Menu1.Text = "FILE"
        '
        'Menu1_0
        '
        Me.Menu1_0.Name = "Menu1_0"
        Me.Menu1_0.Size = New System.Drawing.Size(301, 22)
        Me.Menu1_0.Text = "File di PROMEMORIA"
        '
        'Menu1_1
        '
        Me.Menu1_1.Name = "Menu1_1"
        Me.Menu1_1.Size = New System.Drawing.Size(301, 22)
        Me.Menu1_1.Text = "     Promemoria Generico"
        '
        'Menu1_2
        '
        Me.Menu1_2.Name = "Menu1_2"
        Me.Menu1_2.Size = New System.Drawing.Size(301, 22)
        Me.Menu1_2.Text = "     Percentuali Impianti in Rilievi Manufatti"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(298, 6)
        '
        'Menu1_3
        '
        Me.Menu1_3.Name = "Menu1_3"
        Me.Menu1_3.Size = New System.Drawing.Size(301, 22)
        Me.Menu1_3.Text = "ESCI da PIA"
        '
        'Menu2
        '
        Me.Menu2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu2_1, Me.Menu2_2})
        Me.Menu2.Name = "Menu2"
        Me.Menu2.Size = New System.Drawing.Size(119, 20)
        Me.Menu2.Text = "CONFIGURAZIONE"
        '
        'Menu2_1
        '
        Me.Menu2_1.Name = "Menu2_1"
        Me.Menu2_1.Size = New System.Drawing.Size(262, 22)
        Me.Menu2_1.Text = "Nota sui FILE di CONFIGURAZIONE"
        '
        'Menu2_2
        '
        Me.Menu2_2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu2_2_01, Me.ToolStripSeparator2, Me.Menu2_2_02, Me.Menu2_2_03, Me.Menu2_2_04, Me.Menu2_2_05, Me.Menu2_2_06, Me.ToolStripSeparator3, Me.Menu2_2_07, Me.Menu2_2_08, Me.Menu2_2_09})
        Me.Menu2_2.Name = "Menu2_2"
        Me.Menu2_2.Size = New System.Drawing.Size(262, 22)
        Me.Menu2_2.Text = "I FILE di CONFIGURAZIONE"
        '
        'Menu2_2_01
        '
        Me.Menu2_2_01.Name = "Menu2_2_01"
        Me.Menu2_2_01.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_01.Text = "Compensi Accessori"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(249, 6)
        '
        'Menu2_2_02
        '
        Me.Menu2_2_02.Name = "Menu2_2_02"
        Me.Menu2_2_02.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_02.Text = "Collaudo Amministrativo"
        '
        'Menu2_2_03
        '
        Me.Menu2_2_03.Name = "Menu2_2_03"
        Me.Menu2_2_03.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_03.Text = "Collaudo Statico"
        '
        'Menu2_2_04
        '
        Me.Menu2_2_04.Name = "Menu2_2_04"
        Me.Menu2_2_04.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_04.Text = "Prestazioni Ingegnere Capo"
        '
        'Menu2_2_05
        '
        Me.Menu2_2_05.Name = "Menu2_2_05"
        Me.Menu2_2_05.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_05.Text = "Prestazioni Geotecniche"
        '
        'Menu2_2_06
        '
        Me.Menu2_2_06.Name = "Menu2_2_06"
        Me.Menu2_2_06.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_06.Text = "Prestazioni Informatiche"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(249, 6)
        '
        'Menu2_2_07
        '
        Me.Menu2_2_07.Name = "Menu2_2_07"
        Me.Menu2_2_07.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_07.Text = "Numeri Indici Mensili ISTAT"
        '
        'Menu2_2_08
        '
        Me.Menu2_2_08.Name = "Menu2_2_08"
        Me.Menu2_2_08.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_08.Text = "Tasso Ufficiale di Sconto"
        '
        'Menu2_2_09
        '
        Me.Menu2_2_09.Name = "Menu2_2_09"
        Me.Menu2_2_09.Size = New System.Drawing.Size(252, 22)
        Me.Menu2_2_09.Text = "Adeguamento Tariffa Urbanistica"
        '
        'Menu3
        '
        Me.Menu3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu3_1, Me.ToolStripSeparator4, Me.Menu3_2, Me.ToolStripSeparator5, Me.Menu3_3, Me.ToolStripSeparator6, Me.Menu3_4, Me.ToolStripSeparator7, Me.Menu3_5, Me.Menu3_6})
        Me.Menu3.Name = "Menu3"
        Me.Menu3.Size = New System.Drawing.Size(139, 20)
        Me.Menu3.Text = "PERSONALIZZAZIONE"
        '
        'Menu3_1
        '
        Me.Menu3_1.Name = "Menu3_1"
        Me.Menu3_1.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_1.Text = "Nota sui FILE di PERSONALIZZAZIONE"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(281, 6)
        '
        'Menu3_2
        '
        Me.Menu3_2.Name = "Menu3_2"
        Me.Menu3_2.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_2.Text = "INTERFACCIAMENTO"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(281, 6)
        '
        'Menu3_3
        '
        Me.Menu3_3.Name = "Menu3_3"
        Me.Menu3_3.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_3.Text = "DATI UTILIZZATORE"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(281, 6)
        '
        'Menu3_4
        '
        Me.Menu3_4.Name = "Menu3_4"
        Me.Menu3_4.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_4.Text = "DATI COMPONENTI UFFICIO TECNICO"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(281, 6)
        '
        'Menu3_5
        '
        Me.Menu3_5.Name = "Menu3_5"
        Me.Menu3_5.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_5.Text = "CRITERI DI CALCOLO E STAMPA"
        '
        'Menu3_6
        '
        Me.Menu3_6.Name = "Menu3_6"
        Me.Menu3_6.Size = New System.Drawing.Size(284, 22)
        Me.Menu3_6.Text = "CRITERI DI INTRODUZIONE DATI"
        '
        'Menu4
        '
        Me.Menu4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu4_1, Me.Menu4_2, Me.Menu4_3})
        Me.Menu4.Name = "Menu4"
        Me.Menu4.Size = New System.Drawing.Size(116, 20)
        Me.Menu4.Text = "CALCOLI a VIDEO"
        '
        'Menu4_1
        '
        Me.Menu4_1.Name = "Menu4_1"
        Me.Menu4_1.Size = New System.Drawing.Size(262, 22)
        Me.Menu4_1.Text = "PERCENTUALI"
        '
        'Menu4_2
        '
        Me.Menu4_2.Name = "Menu4_2"
        Me.Menu4_2.Size = New System.Drawing.Size(262, 22)
        Me.Menu4_2.Text = "ONORARIO CONTABILITÀ LAVORI"
        '
        'Menu4_3
        '
        Me.Menu4_3.Name = "Menu4_3"
        Me.Menu4_3.Size = New System.Drawing.Size(262, 22)
        Me.Menu4_3.Text = "METODO INARSIND"
        '
        'Menu5
        '
        Me.Menu5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_0, Me.Menu5_AGP, Me.Menu5_COA, Me.MENU5_COS, Me.Menu5_INC, Me.Menu5_PDL, Me.Menu5_ESL, Me.Menu5_GEO, Me.Menu5_SIC, Me.Menu5_PPE, Me.Menu5_PES, Me.Menu5_RIM, Me.Menu5_RPA, Me.Menu5_VIA, Me.Menu5_SUP, Me.Menu5_373, Me.Menu5_412, Me.Menu5_INF, Me.Menu5_URB, Me.ToolStripSeparator8, Me.Menu5_PLU, Me.ToolStripSeparator9})
        Me.Menu5.Name = "Menu5"
        Me.Menu5.Size = New System.Drawing.Size(74, 20)
        Me.Menu5.Text = "PARCELLE"
        '
        'Menu5_0
        '
        Me.Menu5_0.Name = "Menu5_0"
        Me.Menu5_0.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_0.Text = "PARCELLE MONO - PRESTAZIONE"
        '
        'Menu5_AGP
        '
        Me.Menu5_AGP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_AGPid, Me.Menu5_AGPvs})
        Me.Menu5_AGP.Name = "Menu5_AGP"
        Me.Menu5_AGP.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_AGP.Text = " 1 - AGGIORNAMENTO PREZZI"
        '
        'Menu5_AGPid
        '
        Me.Menu5_AGPid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_AGPid_n, Me.Menu5_AGPid_a})
        Me.Menu5_AGPid.Name = "Menu5_AGPid"
        Me.Menu5_AGPid.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_AGPid.Text = "INPUT DATI"
        '
        'Menu5_AGPid_n
        '
        Me.Menu5_AGPid_n.Name = "Menu5_AGPid_n"
        Me.Menu5_AGPid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_AGPid_n.Text = "Nuova"
        '
        'Menu5_AGPid_a
        '
        Me.Menu5_AGPid_a.Name = "Menu5_AGPid_a"
        Me.Menu5_AGPid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_AGPid_a.Text = "Apri . . ."
        '
        'Menu5_AGPvs
        '
        Me.Menu5_AGPvs.Name = "Menu5_AGPvs"
        Me.Menu5_AGPvs.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_AGPvs.Text = "CALCOLO"
        '
        'Menu5_COA
        '
        Me.Menu5_COA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_COAid, Me.Menu5_COAvs})
        Me.Menu5_COA.Name = "Menu5_COA"
        Me.Menu5_COA.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_COA.Text = " 2 - COLLAUDO AMMINISTRATIVO"
        '
        'Menu5_COAid
        '
        Me.Menu5_COAid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_COAid_n, Me.Menu5_COAid_a})
        Me.Menu5_COAid.Name = "Menu5_COAid"
        Me.Menu5_COAid.Size = New System.Drawing.Size(133, 22)
        Me.Menu5_COAid.Text = "INPU DATI"
        '
        'Menu5_COAid_n
        '
        Me.Menu5_COAid_n.Name = "Menu5_COAid_n"
        Me.Menu5_COAid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_COAid_n.Text = "Nuova"
        '
        'Menu5_COAid_a
        '
        Me.Menu5_COAid_a.Name = "Menu5_COAid_a"
        Me.Menu5_COAid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_COAid_a.Text = "Apri . . ."
        '
        'Menu5_COAvs
        '
        Me.Menu5_COAvs.Name = "Menu5_COAvs"
        Me.Menu5_COAvs.Size = New System.Drawing.Size(133, 22)
        Me.Menu5_COAvs.Text = "CALCOLO"
        '
        'MENU5_COS
        '
        Me.MENU5_COS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_COSid, Me.Menu5_COSvs})
        Me.MENU5_COS.Enabled = False
        Me.MENU5_COS.Name = "MENU5_COS"
        Me.MENU5_COS.Size = New System.Drawing.Size(369, 22)
        Me.MENU5_COS.Text = " 3 - COLLAUDO STATICO"
        '
        'Menu5_COSid
        '
        Me.Menu5_COSid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_COSid_n, Me.Menu5_COSid_a})
        Me.Menu5_COSid.Name = "Menu5_COSid"
        Me.Menu5_COSid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_COSid.Text = "INPUT DATI"
        '
        'Menu5_COSid_n
        '
        Me.Menu5_COSid_n.Name = "Menu5_COSid_n"
        Me.Menu5_COSid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_COSid_n.Text = "Nuova"
        '
        'Menu5_COSid_a
        '
        Me.Menu5_COSid_a.Name = "Menu5_COSid_a"
        Me.Menu5_COSid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_COSid_a.Text = "Apri . . ."
        '
        'Menu5_COSvs
        '
        Me.Menu5_COSvs.Name = "Menu5_COSvs"
        Me.Menu5_COSvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_COSvs.Text = "CALCOLO"
        '
        'Menu5_INC
        '
        Me.Menu5_INC.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_INCid, Me.Menu5_INCvs})
        Me.Menu5_INC.Name = "Menu5_INC"
        Me.Menu5_INC.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_INC.Text = " 4 - INGEGNERE CAPO"
        '
        'Menu5_INCid
        '
        Me.Menu5_INCid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_INCid_n, Me.Menu5_INCid_a})
        Me.Menu5_INCid.Name = "Menu5_INCid"
        Me.Menu5_INCid.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_INCid.Text = "INPUT DATI"
        '
        'Menu5_INCid_n
        '
        Me.Menu5_INCid_n.Name = "Menu5_INCid_n"
        Me.Menu5_INCid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_INCid_n.Text = "Nuova"
        '
        'Menu5_INCid_a
        '
        Me.Menu5_INCid_a.Name = "Menu5_INCid_a"
        Me.Menu5_INCid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_INCid_a.Text = "Apri . . ."
        '
        'Menu5_INCvs
        '
        Me.Menu5_INCvs.Name = "Menu5_INCvs"
        Me.Menu5_INCvs.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_INCvs.Text = "CALCOLO"
        '
        'Menu5_PDL
        '
        Me.Menu5_PDL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PDLid, Me.Menu5_PDLvs})
        Me.Menu5_PDL.Enabled = False
        Me.Menu5_PDL.Name = "Menu5_PDL"
        Me.Menu5_PDL.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_PDL.Text = " 5 - ESECUZIONE OPERE (Legge 143/49)"
        '
        'Menu5_PDLid
        '
        Me.Menu5_PDLid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PDLid_n, Me.Menu5_PDLid_a})
        Me.Menu5_PDLid.Name = "Menu5_PDLid"
        Me.Menu5_PDLid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PDLid.Text = "INPUT DATI"
        '
        'Menu5_PDLid_n
        '
        Me.Menu5_PDLid_n.Name = "Menu5_PDLid_n"
        Me.Menu5_PDLid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PDLid_n.Text = "Nuova"
        '
        'Menu5_PDLid_a
        '
        Me.Menu5_PDLid_a.Name = "Menu5_PDLid_a"
        Me.Menu5_PDLid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PDLid_a.Text = "Apri . . ."
        '
        'Menu5_PDLvs
        '
        Me.Menu5_PDLvs.Name = "Menu5_PDLvs"
        Me.Menu5_PDLvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PDLvs.Text = "CALCOLO"
        '
        'Menu5_ESL
        '
        Me.Menu5_ESL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_ESLid, Me.Menu5_ESLvs})
        Me.Menu5_ESL.Enabled = False
        Me.Menu5_ESL.Name = "Menu5_ESL"
        Me.Menu5_ESL.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_ESL.Text = " 6 - ESECUZIONE OPERE (D.M. 4-4-2001)"
        '
        'Menu5_ESLid
        '
        Me.Menu5_ESLid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_ESLid_n, Me.Menu5_ESLid_a})
        Me.Menu5_ESLid.Name = "Menu5_ESLid"
        Me.Menu5_ESLid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_ESLid.Text = "INPUT DATI"
        '
        'Menu5_ESLid_n
        '
        Me.Menu5_ESLid_n.Name = "Menu5_ESLid_n"
        Me.Menu5_ESLid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_ESLid_n.Text = "Nuova"
        '
        'Menu5_ESLid_a
        '
        Me.Menu5_ESLid_a.Name = "Menu5_ESLid_a"
        Me.Menu5_ESLid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_ESLid_a.Text = "Apri . . ."
        '
        'Menu5_ESLvs
        '
        Me.Menu5_ESLvs.Name = "Menu5_ESLvs"
        Me.Menu5_ESLvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_ESLvs.Text = "CALCOLO"
        '
        'Menu5_GEO
        '
        Me.Menu5_GEO.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_GEOid, Me.Menu5_GEOvs})
        Me.Menu5_GEO.Enabled = False
        Me.Menu5_GEO.Name = "Menu5_GEO"
        Me.Menu5_GEO.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_GEO.Text = " 7 - PRESTAZIONI GEOTECNICHE"
        '
        'Menu5_GEOid
        '
        Me.Menu5_GEOid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_GEOid_n, Me.Menu5_GEOid_a})
        Me.Menu5_GEOid.Name = "Menu5_GEOid"
        Me.Menu5_GEOid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_GEOid.Text = "INPUT DATI"
        '
        'Menu5_GEOid_n
        '
        Me.Menu5_GEOid_n.Name = "Menu5_GEOid_n"
        Me.Menu5_GEOid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_GEOid_n.Text = "Nuova"
        '
        'Menu5_GEOid_a
        '
        Me.Menu5_GEOid_a.Name = "Menu5_GEOid_a"
        Me.Menu5_GEOid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_GEOid_a.Text = "Apri . . ."
        '
        'Menu5_GEOvs
        '
        Me.Menu5_GEOvs.Name = "Menu5_GEOvs"
        Me.Menu5_GEOvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_GEOvs.Text = "CALCOLO"
        '
        'Menu5_SIC
        '
        Me.Menu5_SIC.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_SICid, Me.Menu5_SICvs})
        Me.Menu5_SIC.Enabled = False
        Me.Menu5_SIC.Name = "Menu5_SIC"
        Me.Menu5_SIC.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_SIC.Text = " 8 - PRESTAZIONI SICUREZZA CANTIERI"
        '
        'Menu5_SICid
        '
        Me.Menu5_SICid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_SICid_n, Me.Menu5_SICid_a})
        Me.Menu5_SICid.Name = "Menu5_SICid"
        Me.Menu5_SICid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_SICid.Text = "INPUT DATI"
        '
        'Menu5_SICid_n
        '
        Me.Menu5_SICid_n.Name = "Menu5_SICid_n"
        Me.Menu5_SICid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_SICid_n.Text = "Nuova"
        '
        'Menu5_SICid_a
        '
        Me.Menu5_SICid_a.Name = "Menu5_SICid_a"
        Me.Menu5_SICid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_SICid_a.Text = "Apri . . ."
        '
        'Menu5_SICvs
        '
        Me.Menu5_SICvs.Name = "Menu5_SICvs"
        Me.Menu5_SICvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_SICvs.Text = "CALCOLO"
        '
        'Menu5_PPE
        '
        Me.Menu5_PPE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PPEid, Me.Menu5_PPEvs})
        Me.Menu5_PPE.Name = "Menu5_PPE"
        Me.Menu5_PPE.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_PPE.Text = " 9 - PIANI PARCELLARI DI ESPROPRIO"
        '
        'Menu5_PPEid
        '
        Me.Menu5_PPEid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PPEid_n, Me.Menu5_PPEid_a})
        Me.Menu5_PPEid.Name = "Menu5_PPEid"
        Me.Menu5_PPEid.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_PPEid.Text = "INPUT DATI"
        '
        'Menu5_PPEid_n
        '
        Me.Menu5_PPEid_n.Name = "Menu5_PPEid_n"
        Me.Menu5_PPEid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PPEid_n.Text = "Nuova"
        '
        'Menu5_PPEid_a
        '
        Me.Menu5_PPEid_a.Name = "Menu5_PPEid_a"
        Me.Menu5_PPEid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PPEid_a.Text = "Apri . . ."
        '
        'Menu5_PPEvs
        '
        Me.Menu5_PPEvs.Name = "Menu5_PPEvs"
        Me.Menu5_PPEvs.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_PPEvs.Text = "CALCOLO"
        '
        'Menu5_PES
        '
        Me.Menu5_PES.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PESid, Me.Menu5_PESvs})
        Me.Menu5_PES.Enabled = False
        Me.Menu5_PES.Name = "Menu5_PES"
        Me.Menu5_PES.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_PES.Text = "10 - PERIZIE ESTIMATIVE"
        '
        'Menu5_PESid
        '
        Me.Menu5_PESid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PESid_n, Me.Menu5_PESid_a})
        Me.Menu5_PESid.Name = "Menu5_PESid"
        Me.Menu5_PESid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PESid.Text = "INPUT DATI"
        '
        'Menu5_PESid_n
        '
        Me.Menu5_PESid_n.Name = "Menu5_PESid_n"
        Me.Menu5_PESid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PESid_n.Text = "Nuova"
        '
        'Menu5_PESid_a
        '
        Me.Menu5_PESid_a.Name = "Menu5_PESid_a"
        Me.Menu5_PESid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PESid_a.Text = "Apri . . ."
        '
        'Menu5_PESvs
        '
        Me.Menu5_PESvs.Name = "Menu5_PESvs"
        Me.Menu5_PESvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PESvs.Text = "CALCOLO"
        '
        'Menu5_RIM
        '
        Me.Menu5_RIM.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_RIMid, Me.Menu5_RIMvs})
        Me.Menu5_RIM.Enabled = False
        Me.Menu5_RIM.Name = "Menu5_RIM"
        Me.Menu5_RIM.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_RIM.Text = "11 - RILIEVO MANUFATTI"
        '
        'Menu5_RIMid
        '
        Me.Menu5_RIMid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_RIMid_n, Me.Menu5_RIMid_a})
        Me.Menu5_RIMid.Name = "Menu5_RIMid"
        Me.Menu5_RIMid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_RIMid.Text = "INPUT DATI"
        '
        'Menu5_RIMid_n
        '
        Me.Menu5_RIMid_n.Name = "Menu5_RIMid_n"
        Me.Menu5_RIMid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_RIMid_n.Text = "Nuova"
        '
        'Menu5_RIMid_a
        '
        Me.Menu5_RIMid_a.Name = "Menu5_RIMid_a"
        Me.Menu5_RIMid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_RIMid_a.Text = "Apri . . ."
        '
        'Menu5_RIMvs
        '
        Me.Menu5_RIMvs.Name = "Menu5_RIMvs"
        Me.Menu5_RIMvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_RIMvs.Text = "CALCOLO"
        '
        'Menu5_RPA
        '
        Me.Menu5_RPA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_RPAid, Me.Menu5_RPAvs})
        Me.Menu5_RPA.Enabled = False
        Me.Menu5_RPA.Name = "Menu5_RPA"
        Me.Menu5_RPA.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_RPA.Text = "12 - RILIEVI PLANO-ALTIMETRICI"
        '
        'Menu5_RPAid
        '
        Me.Menu5_RPAid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_RPAid_n, Me.Menu5_RPAid_a})
        Me.Menu5_RPAid.Name = "Menu5_RPAid"
        Me.Menu5_RPAid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_RPAid.Text = "INPUT DATI"
        '
        'Menu5_RPAid_n
        '
        Me.Menu5_RPAid_n.Name = "Menu5_RPAid_n"
        Me.Menu5_RPAid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_RPAid_n.Text = "Nuova"
        '
        'Menu5_RPAid_a
        '
        Me.Menu5_RPAid_a.Name = "Menu5_RPAid_a"
        Me.Menu5_RPAid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_RPAid_a.Text = "Apri . . ."
        '
        'Menu5_RPAvs
        '
        Me.Menu5_RPAvs.Name = "Menu5_RPAvs"
        Me.Menu5_RPAvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_RPAvs.Text = "CALCOLO"
        '
        'Menu5_VIA
        '
        Me.Menu5_VIA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_VIAid, Me.Menu5_VIAvs})
        Me.Menu5_VIA.Enabled = False
        Me.Menu5_VIA.Name = "Menu5_VIA"
        Me.Menu5_VIA.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_VIA.Text = "13 - VALUTAZIONE IMPATTO AMBIENTALE"
        '
        'Menu5_VIAid
        '
        Me.Menu5_VIAid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_VIAid_n, Me.Menu5_VIAid_a})
        Me.Menu5_VIAid.Name = "Menu5_VIAid"
        Me.Menu5_VIAid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_VIAid.Text = "INPUT DATI"
        '
        'Menu5_VIAid_n
        '
        Me.Menu5_VIAid_n.Name = "Menu5_VIAid_n"
        Me.Menu5_VIAid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_VIAid_n.Text = "Nuova"
        '
        'Menu5_VIAid_a
        '
        Me.Menu5_VIAid_a.Name = "Menu5_VIAid_a"
        Me.Menu5_VIAid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_VIAid_a.Text = "Apri . . ."
        '
        'Menu5_VIAvs
        '
        Me.Menu5_VIAvs.Name = "Menu5_VIAvs"
        Me.Menu5_VIAvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_VIAvs.Text = "CALCOLO"
        '
        'Menu5_SUP
        '
        Me.Menu5_SUP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_SUPid, Me.Menu5_SUPvs})
        Me.Menu5_SUP.Enabled = False
        Me.Menu5_SUP.Name = "Menu5_SUP"
        Me.Menu5_SUP.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_SUP.Text = "14 - SUPPORTO RESPONSABILE DEL PROCEDIMENTO"
        '
        'Menu5_SUPid
        '
        Me.Menu5_SUPid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_SUPid_n, Me.Menu5_SUPid_a})
        Me.Menu5_SUPid.Name = "Menu5_SUPid"
        Me.Menu5_SUPid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_SUPid.Text = "INPUT DATI"
        '
        'Menu5_SUPid_n
        '
        Me.Menu5_SUPid_n.Name = "Menu5_SUPid_n"
        Me.Menu5_SUPid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_SUPid_n.Text = "Nuova"
        '
        'Menu5_SUPid_a
        '
        Me.Menu5_SUPid_a.Name = "Menu5_SUPid_a"
        Me.Menu5_SUPid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_SUPid_a.Text = "Apri . . ."
        '
        'Menu5_SUPvs
        '
        Me.Menu5_SUPvs.Name = "Menu5_SUPvs"
        Me.Menu5_SUPvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_SUPvs.Text = "CALCOLO"
        '
        'Menu5_373
        '
        Me.Menu5_373.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_373id, Me.Menu5_373vs})
        Me.Menu5_373.Name = "Menu5_373"
        Me.Menu5_373.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_373.Text = "15 - PRESTAZIONI Legge 373/76"
        '
        'Menu5_373id
        '
        Me.Menu5_373id.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_373id_n, Me.Menu5_373id_a})
        Me.Menu5_373id.Name = "Menu5_373id"
        Me.Menu5_373id.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_373id.Text = "INPUT DATI"
        '
        'Menu5_373id_n
        '
        Me.Menu5_373id_n.Name = "Menu5_373id_n"
        Me.Menu5_373id_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_373id_n.Text = "Nuova"
        '
        'Menu5_373id_a
        '
        Me.Menu5_373id_a.Name = "Menu5_373id_a"
        Me.Menu5_373id_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_373id_a.Text = "Apri . . ."
        '
        'Menu5_373vs
        '
        Me.Menu5_373vs.Name = "Menu5_373vs"
        Me.Menu5_373vs.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_373vs.Text = "CALCOLO"
        '
        'Menu5_412
        '
        Me.Menu5_412.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_412id, Me.Menu5_412vs})
        Me.Menu5_412.Name = "Menu5_412"
        Me.Menu5_412.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_412.Text = "16 - PRESTAZIONI Legge 10/91 e DPR 412/93"
        '
        'Menu5_412id
        '
        Me.Menu5_412id.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_412id_n, Me.Menu5_412id_a})
        Me.Menu5_412id.Name = "Menu5_412id"
        Me.Menu5_412id.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_412id.Text = "INPUT DATI"
        '
        'Menu5_412id_n
        '
        Me.Menu5_412id_n.Name = "Menu5_412id_n"
        Me.Menu5_412id_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_412id_n.Text = "Nuova"
        '
        'Menu5_412id_a
        '
        Me.Menu5_412id_a.Name = "Menu5_412id_a"
        Me.Menu5_412id_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_412id_a.Text = "Apri . . ."
        '
        'Menu5_412vs
        '
        Me.Menu5_412vs.Name = "Menu5_412vs"
        Me.Menu5_412vs.Size = New System.Drawing.Size(141, 22)
        Me.Menu5_412vs.Text = "CALCOLO"
        '
        'Menu5_INF
        '
        Me.Menu5_INF.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_INFid, Me.Menu5_INFvs})
        Me.Menu5_INF.Enabled = False
        Me.Menu5_INF.Name = "Menu5_INF"
        Me.Menu5_INF.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_INF.Text = "17 - PRESTAZIONI INFORMATICHE"
        '
        'Menu5_INFid
        '
        Me.Menu5_INFid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_INFid_n, Me.Menu5_INFid_a})
        Me.Menu5_INFid.Name = "Menu5_INFid"
        Me.Menu5_INFid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_INFid.Text = "INPUT DATI"
        '
        'Menu5_INFid_n
        '
        Me.Menu5_INFid_n.Name = "Menu5_INFid_n"
        Me.Menu5_INFid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_INFid_n.Text = "Nuova"
        '
        'Menu5_INFid_a
        '
        Me.Menu5_INFid_a.Name = "Menu5_INFid_a"
        Me.Menu5_INFid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_INFid_a.Text = "Apri . . ."
        '
        'Menu5_INFvs
        '
        Me.Menu5_INFvs.Name = "Menu5_INFvs"
        Me.Menu5_INFvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_INFvs.Text = "CALCOLO"
        '
        'Menu5_URB
        '
        Me.Menu5_URB.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_URBid, Me.Menu5_URBvs})
        Me.Menu5_URB.Enabled = False
        Me.Menu5_URB.Name = "Menu5_URB"
        Me.Menu5_URB.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_URB.Text = "18 - PRESTAZIONI URBANISTICHE"
        '
        'Menu5_URBid
        '
        Me.Menu5_URBid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_URBid_n, Me.Menu5_URBid_a})
        Me.Menu5_URBid.Name = "Menu5_URBid"
        Me.Menu5_URBid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_URBid.Text = "INPUT DATI"
        '
        'Menu5_URBid_n
        '
        Me.Menu5_URBid_n.Name = "Menu5_URBid_n"
        Me.Menu5_URBid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_URBid_n.Text = "Nuova"
        '
        'Menu5_URBid_a
        '
        Me.Menu5_URBid_a.Name = "Menu5_URBid_a"
        Me.Menu5_URBid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_URBid_a.Text = "Apri . . ."
        '
        'Menu5_URBvs
        '
        Me.Menu5_URBvs.Name = "Menu5_URBvs"
        Me.Menu5_URBvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_URBvs.Text = "CALCOLO"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(366, 6)
        '
        'Menu5_PLU
        '
        Me.Menu5_PLU.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PLUid, Me.Menu5_PLUvs})
        Me.Menu5_PLU.Enabled = False
        Me.Menu5_PLU.Name = "Menu5_PLU"
        Me.Menu5_PLU.Size = New System.Drawing.Size(369, 22)
        Me.Menu5_PLU.Text = "PARCELLA PLURI - PRESTAZIONI"
        '
        'Menu5_PLUid
        '
        Me.Menu5_PLUid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu5_PLUid_n, Me.Menu5_PLUid_a})
        Me.Menu5_PLUid.Name = "Menu5_PLUid"
        Me.Menu5_PLUid.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PLUid.Text = "INPUT DATI"
        '
        'Menu5_PLUid_n
        '
        Me.Menu5_PLUid_n.Name = "Menu5_PLUid_n"
        Me.Menu5_PLUid_n.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PLUid_n.Text = "Nuova"
        '
        'Menu5_PLUid_a
        '
        Me.Menu5_PLUid_a.Name = "Menu5_PLUid_a"
        Me.Menu5_PLUid_a.Size = New System.Drawing.Size(119, 22)
        Me.Menu5_PLUid_a.Text = "Apri . . ."
        '
        'Menu5_PLUvs
        '
        Me.Menu5_PLUvs.Name = "Menu5_PLUvs"
        Me.Menu5_PLUvs.Size = New System.Drawing.Size(152, 22)
        Me.Menu5_PLUvs.Text = "CALCOLO"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(366, 6)
        '
        'Menu6
        '
        Me.Menu6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu6_1, Me.ToolStripSeparator10, Me.Menu6_2, Me.ToolStripSeparator11, Me.Menu6_3, Me.Menu6_4, Me.ToolStripSeparator12, Me.Menu6_5})
        Me.Menu6.Name = "Menu6"
        Me.Menu6.Size = New System.Drawing.Size(66, 20)
        Me.Menu6.Text = "GADGET"
        '
        'Menu6_1
        '
        Me.Menu6_1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu6_1_id, Me.Menu6_1_vs})
        Me.Menu6_1.Name = "Menu6_1"
        Me.Menu6_1.Size = New System.Drawing.Size(340, 22)
        Me.Menu6_1.Text = "RICHIESTA LIQUIDAZIONE PARCELLA all'ORDINE"
        '
        'Menu6_1_id
        '
        Me.Menu6_1_id.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu6_1_id_n, Me.Menu6_1_id_a})
        Me.Menu6_1_id.Name = "Menu6_1_id"
        Me.Menu6_1_id.Size = New System.Drawing.Size(128, 22)
        Me.Menu6_1_id.Text = "Input dati"
        '
        'Menu6_1_id_n
        '
        Me.Menu6_1_id_n.Name = "Menu6_1_id_n"
        Me.Menu6_1_id_n.Size = New System.Drawing.Size(156, 22)
        Me.Menu6_1_id_n.Text = "Nuova richiesta"
        '
        'Menu6_1_id_a
        '
        Me.Menu6_1_id_a.Name = "Menu6_1_id_a"
        Me.Menu6_1_id_a.Size = New System.Drawing.Size(156, 22)
        Me.Menu6_1_id_a.Text = "Apri . . ."
        '
        'Menu6_1_vs
        '
        Me.Menu6_1_vs.Name = "Menu6_1_vs"
        Me.Menu6_1_vs.Size = New System.Drawing.Size(128, 22)
        Me.Menu6_1_vs.Text = "Stampa"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(337, 6)
        '
        'Menu6_2
        '
        Me.Menu6_2.Name = "Menu6_2"
        Me.Menu6_2.Size = New System.Drawing.Size(340, 22)
        Me.Menu6_2.Text = "INCENTIVO ECONOMICO (ex art.18 L 109/94)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(337, 6)
        '
        'Menu6_3
        '
        Me.Menu6_3.Enabled = False
        Me.Menu6_3.Name = "Menu6_3"
        Me.Menu6_3.Size = New System.Drawing.Size(340, 22)
        Me.Menu6_3.Text = "INTERESSI DI MORA"
        '
        'Menu6_4
        '
        Me.Menu6_4.Enabled = False
        Me.Menu6_4.Name = "Menu6_4"
        Me.Menu6_4.Size = New System.Drawing.Size(340, 22)
        Me.Menu6_4.Text = "RIVALUTAZIONE MONETARIA"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(337, 6)
        '
        'Menu6_5
        '
        Me.Menu6_5.BackColor = System.Drawing.Color.LightPink
        Me.Menu6_5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu6_6_0, Me.Menu6_6_n, Me.Menu6_6_a})
        Me.Menu6_5.Enabled = False
        Me.Menu6_5.Name = "Menu6_5"
        Me.Menu6_5.Size = New System.Drawing.Size(340, 22)
        Me.Menu6_5.Text = "*(QUADRO ECONOMICO DI PROGETTO)*"
        '
        'Menu6_6_0
        '
        Me.Menu6_6_0.Name = "Menu6_6_0"
        Me.Menu6_6_0.Size = New System.Drawing.Size(169, 22)
        Me.Menu6_6_0.Text = "Configura Quadro"
        '
        'Menu6_6_n
        '
        Me.Menu6_6_n.Name = "Menu6_6_n"
        Me.Menu6_6_n.Size = New System.Drawing.Size(169, 22)
        Me.Menu6_6_n.Text = "Nuovo"
        '
        'Menu6_6_a
        '
        Me.Menu6_6_a.Name = "Menu6_6_a"
        Me.Menu6_6_a.Size = New System.Drawing.Size(169, 22)
        Me.Menu6_6_a.Text = "Apri . . ."
        '
        'Menu7
        '
        Me.Menu7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu7_01, Me.ToolStripSeparator15, Me.Menu7_02, Me.ToolStripSeparator16, Me.Menu7_03, Me.ToolStripSeparator14, Me.Menu7_04})
        Me.Menu7.Name = "Menu7"
        Me.Menu7.Size = New System.Drawing.Size(55, 20)
        Me.Menu7.Text = "GUIDA"
        '
        'Menu7_01
        '
        Me.Menu7_01.BackColor = System.Drawing.SystemColors.Control
        Me.Menu7_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Menu7_01.Name = "Menu7_01"
        Me.Menu7_01.Size = New System.Drawing.Size(211, 22)
        Me.Menu7_01.Text = "MANUALE"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(208, 6)
        '
        'Menu7_02
        '
        Me.Menu7_02.Name = "Menu7_02"
        Me.Menu7_02.Size = New System.Drawing.Size(211, 22)
        Me.Menu7_02.Text = "NORME TARIFFARIE"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(208, 6)
        '
        'Menu7_03
        '
        Me.Menu7_03.Name = "Menu7_03"
        Me.Menu7_03.Size = New System.Drawing.Size(211, 22)
        Me.Menu7_03.Text = "PROMEMORIA GENERICO"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(208, 6)
        '
        'Menu7_04
        '
        Me.Menu7_04.Name = "Menu7_04"
        Me.Menu7_04.Size = New System.Drawing.Size(211, 22)
        Me.Menu7_04.Text = "INFORMAZIONI su PIA"
        '
        'LbMain
        '
        Me.LbMain.BackColor = System.Drawing.Color.Gold
        Me.LbMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LbMain.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMain.ForeColor = System.Drawing.Color.Maroon
        Me.LbMain.Location = New System.Drawing.Point(0, 333)
        Me.LbMain.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LbMain.Name = "LbMain"
        Me.LbMain.Size = New System.Drawing.Size(641, 30)
        Me.LbMain.TabIndex = 1
        Me.LbMain.Text = "LblMain"
        Me.LbMain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Avviso
        '
        Me.Label_Avviso.BackColor = System.Drawing.Color.Gold
        Me.Label_Avviso.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_Avviso.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Avviso.ForeColor = System.Drawing.Color.Navy
        Me.Label_Avviso.Location = New System.Drawing.Point(0, 24)
        Me.Label_Avviso.Name = "Label_Avviso"
        Me.Label_Avviso.Size = New System.Drawing.Size(641, 57)
        Me.Label_Avviso.TabIndex = 2
        Me.Label_Avviso.Text = "CHIUDERE IL PROGRAMMA DI EDITAZIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PER PROSEGUIRE."
        Me.Label_Avviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_0_MAIN
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(641, 363)
        Me.Controls.Add(Me.Label_Avviso)
        Me.Controls.Add(Me.LbMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "PIA_0_MAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PIA    Parcella Ingegneri Architetti  -  VALVIREX - VILLAFIORE (XX)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
