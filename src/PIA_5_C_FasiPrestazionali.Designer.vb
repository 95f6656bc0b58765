Partial Class PIA_5_C_FasiPrestazionali
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_C_FasiPrestazionali))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_a = New System.Windows.Forms.TabPage()
        Me.fra_aV = New System.Windows.Forms.GroupBox()
        Me.QaV_03 = New Scelta.Scelta()
        Me.QaV_02 = New Scelta.Scelta()
        Me.QaV_01 = New Scelta.Scelta()
        Me.fra_aIV = New System.Windows.Forms.GroupBox()
        Me.QaIV_08 = New Scelta.Scelta()
        Me.QaIV_07 = New Scelta.Scelta()
        Me.QaIV_06 = New Scelta.Scelta()
        Me.QaIV_05 = New Scelta.Scelta()
        Me.QaIV_04 = New Scelta.Scelta()
        Me.QaIV_03 = New Scelta.Scelta()
        Me.QaIV_02 = New Scelta.Scelta()
        Me.QaIV_01 = New Scelta.Scelta()
        Me.fra_aIII = New System.Windows.Forms.GroupBox()
        Me.QaIII_05 = New Scelta.Scelta()
        Me.QaIII_04 = New Scelta.Scelta()
        Me.QaIII_03 = New Scelta.Scelta()
        Me.QaIII_02 = New Scelta.Scelta()
        Me.QaIII_01 = New Scelta.Scelta()
        Me.fra_aII = New System.Windows.Forms.GroupBox()
        Me.QaII_03 = New Scelta.Scelta()
        Me.QaII_02 = New Scelta.Scelta()
        Me.QaII_01 = New Scelta.Scelta()
        Me.Label_a = New System.Windows.Forms.Label()
        Me.fra_aI = New System.Windows.Forms.GroupBox()
        Me.QaI_03 = New Scelta.Scelta()
        Me.QaI_02 = New Scelta.Scelta()
        Me.QaI_01 = New Scelta.Scelta()
        Me.TabPage_b1 = New System.Windows.Forms.TabPage()
        Me.Label_bI = New System.Windows.Forms.Label()
        Me.fra_b1 = New System.Windows.Forms.GroupBox()
        Me.QbI_18 = New Scelta.Scelta()
        Me.QbI_17 = New Scelta.Scelta()
        Me.QbI_16 = New Scelta.Scelta()
        Me.QbI_14 = New Scelta.Scelta()
        Me.QbI_15 = New Scelta.Scelta()
        Me.QbI_13 = New Scelta.Scelta()
        Me.QbI_12 = New Scelta.Scelta()
        Me.QbI_11 = New Scelta.Scelta()
        Me.QbI_10 = New Scelta.Scelta()
        Me.QbI_09 = New Scelta.Scelta()
        Me.QbI_08 = New Scelta.Scelta()
        Me.QbI_07 = New Scelta.Scelta()
        Me.QbI_06 = New Scelta.Scelta()
        Me.QbI_05 = New Scelta.Scelta()
        Me.QbI_04 = New Scelta.Scelta()
        Me.QbI_03 = New Scelta.Scelta()
        Me.QbI_02 = New Scelta.Scelta()
        Me.QbI_01 = New Scelta.Scelta()
        Me.TabPage_b2 = New System.Windows.Forms.TabPage()
        Me.Label_bII = New System.Windows.Forms.Label()
        Me.fra_bII = New System.Windows.Forms.GroupBox()
        Me.QbII_24 = New Scelta.Scelta()
        Me.QbII_23 = New Scelta.Scelta()
        Me.QbII_22 = New Scelta.Scelta()
        Me.QbII_21 = New Scelta.Scelta()
        Me.QbII_20 = New Scelta.Scelta()
        Me.QbII_19 = New Scelta.Scelta()
        Me.QbII_18 = New Scelta.Scelta()
        Me.QbII_04 = New Scelta.Scelta()
        Me.QbII_05 = New Scelta.Scelta()
        Me.QbII_06 = New Scelta.Scelta()
        Me.QbII_17 = New Scelta.Scelta()
        Me.QbII_16 = New Scelta.Scelta()
        Me.QbII_15 = New Scelta.Scelta()
        Me.QbII_07 = New Scelta.Scelta()
        Me.QbII_14 = New Scelta.Scelta()
        Me.QbII_13 = New Scelta.Scelta()
        Me.QbII_08 = New Scelta.Scelta()
        Me.QbII_09 = New Scelta.Scelta()
        Me.QbII_12 = New Scelta.Scelta()
        Me.QbII_11 = New Scelta.Scelta()
        Me.QbII_10 = New Scelta.Scelta()
        Me.QbII_03 = New Scelta.Scelta()
        Me.QbII_02 = New Scelta.Scelta()
        Me.QbII_01 = New Scelta.Scelta()
        Me.TabPage_b3 = New System.Windows.Forms.TabPage()
        Me.Label_bIII = New System.Windows.Forms.Label()
        Me.fra_bIV = New System.Windows.Forms.GroupBox()
        Me.QbIV_05 = New Scelta.Scelta()
        Me.QbIV_04 = New Scelta.Scelta()
        Me.QbIV_03 = New Scelta.Scelta()
        Me.QbIV_02 = New Scelta.Scelta()
        Me.QbIV_01 = New Scelta.Scelta()
        Me.fra_bIII = New System.Windows.Forms.GroupBox()
        Me.QbIII_11 = New Scelta.Scelta()
        Me.QbIII_10 = New Scelta.Scelta()
        Me.QbIII_09 = New Scelta.Scelta()
        Me.QbIII_07 = New Scelta.Scelta()
        Me.QbIII_08 = New Scelta.Scelta()
        Me.QbIII_06 = New Scelta.Scelta()
        Me.QbIII_05 = New Scelta.Scelta()
        Me.QbIII_04 = New Scelta.Scelta()
        Me.QbIII_03 = New Scelta.Scelta()
        Me.QbIII_02 = New Scelta.Scelta()
        Me.QbIII_01 = New Scelta.Scelta()
        Me.TabPage_c = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1_addetti = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label2_addetti = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.fra_cII = New System.Windows.Forms.GroupBox()
        Me.QcII_03 = New Scelta.Scelta()
        Me.QcII_02 = New Scelta.Scelta()
        Me.QcII_01 = New Scelta.Scelta()
        Me.fra_cI = New System.Windows.Forms.GroupBox()
        Me.QcI_12 = New Scelta.Scelta()
        Me.QcI_11 = New Scelta.Scelta()
        Me.QcI_10 = New Scelta.Scelta()
        Me.QcI_09 = New Scelta.Scelta()
        Me.QcI_13 = New Scelta.Scelta()
        Me.QcI_07 = New Scelta.Scelta()
        Me.QcI_08 = New Scelta.Scelta()
        Me.QcI_06 = New Scelta.Scelta()
        Me.QcI_05 = New Scelta.Scelta()
        Me.QcI_04 = New Scelta.Scelta()
        Me.QcI_03 = New Scelta.Scelta()
        Me.QcI_02 = New Scelta.Scelta()
        Me.QcI_01 = New Scelta.Scelta()
        Me.Label_c = New System.Windows.Forms.Label()
        Me.TabPage_d = New System.Windows.Forms.TabPage()
        Me.fra_dI = New System.Windows.Forms.GroupBox()
        Me.QdI_06 = New Scelta.Scelta()
        Me.QdI_05 = New Scelta.Scelta()
        Me.QdI_04 = New Scelta.Scelta()
        Me.QdI_03 = New Scelta.Scelta()
        Me.QdI_02 = New Scelta.Scelta()
        Me.QdI_01 = New Scelta.Scelta()
        Me.Label_d = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_a.SuspendLayout()
        Me.fra_aV.SuspendLayout()
        Me.fra_aIV.SuspendLayout()
        Me.fra_aIII.SuspendLayout()
        Me.fra_aII.SuspendLayout()
        Me.fra_aI.SuspendLayout()
        Me.TabPage_b1.SuspendLayout()
        Me.fra_b1.SuspendLayout()
        Me.TabPage_b2.SuspendLayout()
        Me.fra_bII.SuspendLayout()
        Me.TabPage_b3.SuspendLayout()
        Me.fra_bIV.SuspendLayout()
        Me.fra_bIII.SuspendLayout()
        Me.TabPage_c.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_cII.SuspendLayout()
        Me.fra_cI.SuspendLayout()
        Me.TabPage_d.SuspendLayout()
        Me.fra_dI.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_a)
        Me.TabControl1.Controls.Add(Me.TabPage_b1)
        Me.TabControl1.Controls.Add(Me.TabPage_b2)
        Me.TabControl1.Controls.Add(Me.TabPage_b3)
        Me.TabControl1.Controls.Add(Me.TabPage_c)
        Me.TabControl1.Controls.Add(Me.TabPage_d)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(9, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(700, 670)
        Me.TabControl1.TabIndex = 73
        '
        'TabPage_a
        '
        Me.TabPage_a.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_a.Controls.Add(Me.fra_aV)
        Me.TabPage_a.Controls.Add(Me.fra_aIV)
        Me.TabPage_a.Controls.Add(Me.fra_aIII)
        Me.TabPage_a.Controls.Add(Me.fra_aII)
        Me.TabPage_a.Controls.Add(Me.Label_a)
        Me.TabPage_a.Controls.Add(Me.fra_aI)
        Me.TabPage_a.ForeColor = System.Drawing.Color.Black
        Me.TabPage_a.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_a.Name = "TabPage_a"
        Me.TabPage_a.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_a.TabIndex = 0
        Me.TabPage_a.Text = "   a   "
        '
        'fra_aV
        '
        Me.fra_aV.BackColor = System.Drawing.Color.Transparent
        Me.fra_aV.Controls.Add(Me.QaV_03)
        Me.fra_aV.Controls.Add(Me.QaV_02)
        Me.fra_aV.Controls.Add(Me.QaV_01)
        Me.fra_aV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aV.ForeColor = System.Drawing.Color.Black
        Me.fra_aV.Location = New System.Drawing.Point(10, 550)
        Me.fra_aV.Name = "fra_aV"
        Me.fra_aV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aV.Size = New System.Drawing.Size(670, 80)
        Me.fra_aV.TabIndex = 26
        Me.fra_aV.TabStop = False
        Me.fra_aV.Text = "a.V - PIANI ECONOMICI"
        '
        'QaV_03
        '
        Me.QaV_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaV_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaV_03.ForeColor = System.Drawing.Color.Blue
        Me.QaV_03.Location = New System.Drawing.Point(8, 52)
        Me.QaV_03.MantieniAltezza = True
        Me.QaV_03.Name = "QaV_03"
        Me.QaV_03.Size = New System.Drawing.Size(650, 18)
        Me.QaV_03.TabIndex = 4
        Me.QaV_03.Text = "QaV.03  - Amministrazione e gestione di aziende agricole, forestali, agro-industr" & _
            "iali, zootecniche e ambientali."
        '
        'QaV_02
        '
        Me.QaV_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaV_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaV_02.ForeColor = System.Drawing.Color.Blue
        Me.QaV_02.Location = New System.Drawing.Point(8, 34)
        Me.QaV_02.MantieniAltezza = True
        Me.QaV_02.Name = "QaV_02"
        Me.QaV_02.Size = New System.Drawing.Size(650, 18)
        Me.QaV_02.TabIndex = 3
        Me.QaV_02.Text = "QaV.02  - Bilanci aziendali, inventari e studi di fattibilità tecnico economica."
        '
        'QaV_01
        '
        Me.QaV_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaV_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaV_01.ForeColor = System.Drawing.Color.Blue
        Me.QaV_01.Location = New System.Drawing.Point(8, 16)
        Me.QaV_01.MantieniAltezza = True
        Me.QaV_01.Name = "QaV_01"
        Me.QaV_01.Size = New System.Drawing.Size(650, 18)
        Me.QaV_01.TabIndex = 2
        Me.QaV_01.Text = "QaV.01  - Piani economici, aziendali, business plan e di investimento."
        '
        'fra_aIV
        '
        Me.fra_aIV.BackColor = System.Drawing.Color.Transparent
        Me.fra_aIV.Controls.Add(Me.QaIV_08)
        Me.fra_aIV.Controls.Add(Me.QaIV_07)
        Me.fra_aIV.Controls.Add(Me.QaIV_06)
        Me.fra_aIV.Controls.Add(Me.QaIV_05)
        Me.fra_aIV.Controls.Add(Me.QaIV_04)
        Me.fra_aIV.Controls.Add(Me.QaIV_03)
        Me.fra_aIV.Controls.Add(Me.QaIV_02)
        Me.fra_aIV.Controls.Add(Me.QaIV_01)
        Me.fra_aIV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aIV.ForeColor = System.Drawing.Color.Black
        Me.fra_aIV.Location = New System.Drawing.Point(10, 365)
        Me.fra_aIV.Name = "fra_aIV"
        Me.fra_aIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aIV.Size = New System.Drawing.Size(670, 180)
        Me.fra_aIV.TabIndex = 25
        Me.fra_aIV.TabStop = False
        Me.fra_aIV.Text = "a.IV - CONSULENZE E CURATELE"
        '
        'QaIV_08
        '
        Me.QaIV_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_08.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_08.Location = New System.Drawing.Point(8, 156)
        Me.QaIV_08.MantieniAltezza = True
        Me.QaIV_08.Name = "QaIV_08"
        Me.QaIV_08.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_08.TabIndex = 9
        Me.QaIV_08.Text = "QaIV.08  - Consulenza aziendale, tecnica, fiscale, amministrativa e del lavoro."
        '
        'QaIV_07
        '
        Me.QaIV_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_07.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_07.Location = New System.Drawing.Point(8, 138)
        Me.QaIV_07.MantieniAltezza = True
        Me.QaIV_07.Name = "QaIV_07"
        Me.QaIV_07.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_07.TabIndex = 8
        Me.QaIV_07.Text = "QaIV.07  - Assistenza tecnica, economica, contrattuale e fiscale."
        '
        'QaIV_06
        '
        Me.QaIV_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_06.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_06.Location = New System.Drawing.Point(8, 120)
        Me.QaIV_06.MantieniAltezza = True
        Me.QaIV_06.Name = "QaIV_06"
        Me.QaIV_06.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_06.TabIndex = 7
        Me.QaIV_06.Text = "QaIV.06  - Predisposizione e curatela del fascicolo per il rilascio di autorizzaz" & _
            "ioni."
        '
        'QaIV_05
        '
        Me.QaIV_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_05.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_05.Location = New System.Drawing.Point(8, 102)
        Me.QaIV_05.MantieniAltezza = True
        Me.QaIV_05.Name = "QaIV_05"
        Me.QaIV_05.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_05.TabIndex = 6
        Me.QaIV_05.Text = "QaIV.05  - Predisposizione e curatela del fascicolo per il rilascio di VAS - VIA " & _
            "-AIA."
        '
        'QaIV_04
        '
        Me.QaIV_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_04.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_04.Location = New System.Drawing.Point(8, 84)
        Me.QaIV_04.MantieniAltezza = True
        Me.QaIV_04.Name = "QaIV_04"
        Me.QaIV_04.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_04.TabIndex = 5
        Me.QaIV_04.Text = "QaIV.04  - Predisposizione di fascicoli aziendali e di progetto finalizzati all'ac" & _
            "cesso ai contributi comunitari."
        '
        'QaIV_03
        '
        Me.QaIV_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_03.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_03.Location = New System.Drawing.Point(8, 66)
        Me.QaIV_03.MantieniAltezza = True
        Me.QaIV_03.Name = "QaIV_03"
        Me.QaIV_03.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_03.TabIndex = 4
        Me.QaIV_03.Text = "QaIV.03  - Relazioni tecniche e specialistiche."
        '
        'QaIV_02
        '
        Me.QaIV_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_02.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_02.Location = New System.Drawing.Point(8, 32)
        Me.QaIV_02.MantieniAltezza = True
        Me.QaIV_02.Name = "QaIV_02"
        Me.QaIV_02.Size = New System.Drawing.Size(650, 34)
        Me.QaIV_02.TabIndex = 3
        Me.QaIV_02.Text = resources.GetString("QaIV_02.Text")
        '
        'QaIV_01
        '
        Me.QaIV_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_01.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_01.Location = New System.Drawing.Point(8, 16)
        Me.QaIV_01.MantieniAltezza = True
        Me.QaIV_01.Name = "QaIV_01"
        Me.QaIV_01.Size = New System.Drawing.Size(650, 18)
        Me.QaIV_01.TabIndex = 2
        Me.QaIV_01.Text = "QaIV.01  - Consulenze e curatele aziendali"
        '
        'fra_aIII
        '
        Me.fra_aIII.BackColor = System.Drawing.Color.Transparent
        Me.fra_aIII.Controls.Add(Me.QaIII_05)
        Me.fra_aIII.Controls.Add(Me.QaIII_04)
        Me.fra_aIII.Controls.Add(Me.QaIII_03)
        Me.fra_aIII.Controls.Add(Me.QaIII_02)
        Me.fra_aIII.Controls.Add(Me.QaIII_01)
        Me.fra_aIII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aIII.ForeColor = System.Drawing.Color.Black
        Me.fra_aIII.Location = New System.Drawing.Point(10, 210)
        Me.fra_aIII.Name = "fra_aIII"
        Me.fra_aIII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aIII.Size = New System.Drawing.Size(670, 150)
        Me.fra_aIII.TabIndex = 24
        Me.fra_aIII.TabStop = False
        Me.fra_aIII.Text = "a.III - RILIEVI, STUDI E ANALISI"
        '
        'QaIII_05
        '
        Me.QaIII_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_05.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_05.Location = New System.Drawing.Point(8, 124)
        Me.QaIII_05.MantieniAltezza = True
        Me.QaIII_05.Name = "QaIII_05"
        Me.QaIII_05.Size = New System.Drawing.Size(650, 18)
        Me.QaIII_05.TabIndex = 6
        Me.QaIII_05.Text = "QaIII.05  - Valutazione della qualità di processo e di prodotto."
        '
        'QaIII_04
        '
        Me.QaIII_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_04.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_04.Location = New System.Drawing.Point(8, 106)
        Me.QaIII_04.MantieniAltezza = True
        Me.QaIII_04.Name = "QaIII_04"
        Me.QaIII_04.Size = New System.Drawing.Size(650, 18)
        Me.QaIII_04.TabIndex = 5
        Me.QaIII_04.Text = "QaIII.04  -Controlli e analisi chimiche fisiche, biologiche, ogm e sensoriali."
        '
        'QaIII_03
        '
        Me.QaIII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_03.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_03.Location = New System.Drawing.Point(8, 52)
        Me.QaIII_03.MantieniAltezza = True
        Me.QaIII_03.Name = "QaIII_03"
        Me.QaIII_03.Size = New System.Drawing.Size(650, 54)
        Me.QaIII_03.TabIndex = 4
        Me.QaIII_03.Text = resources.GetString("QaIII_03.Text")
        '
        'QaIII_02
        '
        Me.QaIII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_02.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_02.Location = New System.Drawing.Point(8, 34)
        Me.QaIII_02.MantieniAltezza = True
        Me.QaIII_02.Name = "QaIII_02"
        Me.QaIII_02.Size = New System.Drawing.Size(650, 18)
        Me.QaIII_02.TabIndex = 3
        Me.QaIII_02.Text = "QaIII.02  - Rilievo botanico a analisi vegetazionali dei popolamenti erbacei ed a" & _
            "rborei ed animali."
        '
        'QaIII_01
        '
        Me.QaIII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_01.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_01.Location = New System.Drawing.Point(8, 16)
        Me.QaIII_01.MantieniAltezza = True
        Me.QaIII_01.Name = "QaIII_01"
        Me.QaIII_01.Size = New System.Drawing.Size(650, 18)
        Me.QaIII_01.TabIndex = 2
        Me.QaIII_01.Text = "QaIII.01  - Rilievi, studi e classificazioni agronomiche, colturali, delle biomas" & _
            "se e delle attività produttive."
        '
        'fra_aII
        '
        Me.fra_aII.BackColor = System.Drawing.Color.Transparent
        Me.fra_aII.Controls.Add(Me.QaII_03)
        Me.fra_aII.Controls.Add(Me.QaII_02)
        Me.fra_aII.Controls.Add(Me.QaII_01)
        Me.fra_aII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aII.ForeColor = System.Drawing.Color.Black
        Me.fra_aII.Location = New System.Drawing.Point(10, 130)
        Me.fra_aII.Name = "fra_aII"
        Me.fra_aII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aII.Size = New System.Drawing.Size(670, 75)
        Me.fra_aII.TabIndex = 23
        Me.fra_aII.TabStop = False
        Me.fra_aII.Text = "a.II - STIME E VALUTAZIONI"
        '
        'QaII_03
        '
        Me.QaII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_03.ForeColor = System.Drawing.Color.Blue
        Me.QaII_03.Location = New System.Drawing.Point(8, 52)
        Me.QaII_03.MantieniAltezza = True
        Me.QaII_03.Name = "QaII_03"
        Me.QaII_03.Size = New System.Drawing.Size(650, 18)
        Me.QaII_03.TabIndex = 4
        Me.QaII_03.Text = "QaII.03  - Analitiche."
        '
        'QaII_02
        '
        Me.QaII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_02.ForeColor = System.Drawing.Color.Blue
        Me.QaII_02.Location = New System.Drawing.Point(8, 34)
        Me.QaII_02.MantieniAltezza = True
        Me.QaII_02.Name = "QaII_02"
        Me.QaII_02.Size = New System.Drawing.Size(650, 18)
        Me.QaII_02.TabIndex = 3
        Me.QaII_02.Text = "QaII.02  - Particolaraggiate"
        '
        'QaII_01
        '
        Me.QaII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_01.ForeColor = System.Drawing.Color.Blue
        Me.QaII_01.Location = New System.Drawing.Point(8, 16)
        Me.QaII_01.MantieniAltezza = True
        Me.QaII_01.Name = "QaII_01"
        Me.QaII_01.Size = New System.Drawing.Size(650, 18)
        Me.QaII_01.TabIndex = 2
        Me.QaII_01.Text = "QaII.01  - Sintetiche"
        '
        'Label_a
        '
        Me.Label_a.AutoSize = True
        Me.Label_a.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_a.Location = New System.Drawing.Point(15, 20)
        Me.Label_a.Name = "Label_a"
        Me.Label_a.Size = New System.Drawing.Size(466, 16)
        Me.Label_a.TabIndex = 22
        Me.Label_a.Text = "DEFINIZIONE DELLE PREMESSE, CONSULENZA E STUDIO DI FATTIBILITÀ"
        '
        'fra_aI
        '
        Me.fra_aI.BackColor = System.Drawing.Color.Transparent
        Me.fra_aI.Controls.Add(Me.QaI_03)
        Me.fra_aI.Controls.Add(Me.QaI_02)
        Me.fra_aI.Controls.Add(Me.QaI_01)
        Me.fra_aI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aI.ForeColor = System.Drawing.Color.Black
        Me.fra_aI.Location = New System.Drawing.Point(10, 50)
        Me.fra_aI.Name = "fra_aI"
        Me.fra_aI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aI.Size = New System.Drawing.Size(670, 75)
        Me.fra_aI.TabIndex = 16
        Me.fra_aI.TabStop = False
        Me.fra_aI.Text = "a.I - DEFINIZIONE DELLE PREMESSE E FATTIBILITÀ"
        '
        'QaI_03
        '
        Me.QaI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaI_03.ForeColor = System.Drawing.Color.Blue
        Me.QaI_03.Location = New System.Drawing.Point(8, 52)
        Me.QaI_03.MantieniAltezza = True
        Me.QaI_03.Name = "QaI_03"
        Me.QaI_03.Size = New System.Drawing.Size(650, 18)
        Me.QaI_03.TabIndex = 4
        Me.QaI_03.Text = "QaI.03  - Supporto al RUP: accertamenti e verifiche preliminari."
        '
        'QaI_02
        '
        Me.QaI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaI_02.ForeColor = System.Drawing.Color.Blue
        Me.QaI_02.Location = New System.Drawing.Point(8, 34)
        Me.QaI_02.MantieniAltezza = True
        Me.QaI_02.Name = "QaI_02"
        Me.QaI_02.Size = New System.Drawing.Size(650, 18)
        Me.QaI_02.TabIndex = 3
        Me.QaI_02.Text = "QaI.02  - Relazione illustrativa, Elaborati progettuali e tecnico economici (art " & _
            "14, comma 2, D.P.R. 207/2010)"
        '
        'QaI_01
        '
        Me.QaI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaI_01.ForeColor = System.Drawing.Color.Blue
        Me.QaI_01.Location = New System.Drawing.Point(8, 16)
        Me.QaI_01.MantieniAltezza = True
        Me.QaI_01.Name = "QaI_01"
        Me.QaI_01.Size = New System.Drawing.Size(650, 18)
        Me.QaI_01.TabIndex = 2
        Me.QaI_01.Text = "QaI.01  - Relazione illustrativa (art. 14, comma 1, D.P.R. 207/2010)"
        '
        'TabPage_b1
        '
        Me.TabPage_b1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_b1.Controls.Add(Me.Label_bI)
        Me.TabPage_b1.Controls.Add(Me.fra_b1)
        Me.TabPage_b1.ForeColor = System.Drawing.Color.Black
        Me.TabPage_b1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_b1.Name = "TabPage_b1"
        Me.TabPage_b1.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_b1.TabIndex = 1
        Me.TabPage_b1.Text = "   bI"
        '
        'Label_bI
        '
        Me.Label_bI.AutoSize = True
        Me.Label_bI.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_bI.Location = New System.Drawing.Point(15, 20)
        Me.Label_bI.Name = "Label_bI"
        Me.Label_bI.Size = New System.Drawing.Size(116, 16)
        Me.Label_bI.TabIndex = 28
        Me.Label_bI.Text = "PROGETTAZIONE"
        '
        'fra_b1
        '
        Me.fra_b1.BackColor = System.Drawing.Color.Transparent
        Me.fra_b1.Controls.Add(Me.QbI_18)
        Me.fra_b1.Controls.Add(Me.QbI_17)
        Me.fra_b1.Controls.Add(Me.QbI_16)
        Me.fra_b1.Controls.Add(Me.QbI_14)
        Me.fra_b1.Controls.Add(Me.QbI_15)
        Me.fra_b1.Controls.Add(Me.QbI_13)
        Me.fra_b1.Controls.Add(Me.QbI_12)
        Me.fra_b1.Controls.Add(Me.QbI_11)
        Me.fra_b1.Controls.Add(Me.QbI_10)
        Me.fra_b1.Controls.Add(Me.QbI_09)
        Me.fra_b1.Controls.Add(Me.QbI_08)
        Me.fra_b1.Controls.Add(Me.QbI_07)
        Me.fra_b1.Controls.Add(Me.QbI_06)
        Me.fra_b1.Controls.Add(Me.QbI_05)
        Me.fra_b1.Controls.Add(Me.QbI_04)
        Me.fra_b1.Controls.Add(Me.QbI_03)
        Me.fra_b1.Controls.Add(Me.QbI_02)
        Me.fra_b1.Controls.Add(Me.QbI_01)
        Me.fra_b1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_b1.ForeColor = System.Drawing.Color.Black
        Me.fra_b1.Location = New System.Drawing.Point(10, 50)
        Me.fra_b1.Name = "fra_b1"
        Me.fra_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_b1.Size = New System.Drawing.Size(670, 410)
        Me.fra_b1.TabIndex = 27
        Me.fra_b1.TabStop = False
        Me.fra_b1.Text = "b.I - PROGETTAZIONE PRELIMINARE"
        '
        'QbI_18
        '
        Me.QbI_18.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_18.ForeColor = System.Drawing.Color.Blue
        Me.QbI_18.Location = New System.Drawing.Point(6, 383)
        Me.QbI_18.MantieniAltezza = True
        Me.QbI_18.Name = "QbI_18"
        Me.QbI_18.Size = New System.Drawing.Size(650, 18)
        Me.QbI_18.TabIndex = 30
        Me.QbI_18.Text = "QbI.18  - Supporto al RUP: verifica della progettazione preliminare."
        '
        'QbI_17
        '
        Me.QbI_17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_17.ForeColor = System.Drawing.Color.Blue
        Me.QbI_17.Location = New System.Drawing.Point(6, 365)
        Me.QbI_17.MantieniAltezza = True
        Me.QbI_17.Name = "QbI_17"
        Me.QbI_17.Size = New System.Drawing.Size(650, 18)
        Me.QbI_17.TabIndex = 29
        Me.QbI_17.Text = "QbI.17  - Supporto al RUP: supervisione e coordinamento della progettazione preli" & _
            "minare."
        '
        'QbI_16
        '
        Me.QbI_16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_16.ForeColor = System.Drawing.Color.Blue
        Me.QbI_16.Location = New System.Drawing.Point(6, 341)
        Me.QbI_16.MantieniAltezza = True
        Me.QbI_16.Name = "QbI_16"
        Me.QbI_16.Size = New System.Drawing.Size(650, 18)
        Me.QbI_16.TabIndex = 28
        Me.QbI_16.Text = "QbI.16  - Studi di prefattibilità ambientale/Sicurezza alimentare."
        '
        'QbI_14
        '
        Me.QbI_14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_14.ForeColor = System.Drawing.Color.Blue
        Me.QbI_14.Location = New System.Drawing.Point(6, 293)
        Me.QbI_14.MantieniAltezza = True
        Me.QbI_14.Name = "QbI_14"
        Me.QbI_14.Size = New System.Drawing.Size(650, 18)
        Me.QbI_14.TabIndex = 27
        Me.QbI_14.Text = "QbI.14  - Prime indicazioni di progettazione antincendio (d.m. 6/02/1982)."
        '
        'QbI_15
        '
        Me.QbI_15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_15.ForeColor = System.Drawing.Color.Blue
        Me.QbI_15.Location = New System.Drawing.Point(6, 317)
        Me.QbI_15.MantieniAltezza = True
        Me.QbI_15.Name = "QbI_15"
        Me.QbI_15.Size = New System.Drawing.Size(650, 18)
        Me.QbI_15.TabIndex = 26
        Me.QbI_15.Text = "QbI.15  - Prime indicazioni e prescrizioni per la stesura dei Piani di Sicurezza."
        '
        'QbI_13
        '
        Me.QbI_13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_13.ForeColor = System.Drawing.Color.Blue
        Me.QbI_13.Location = New System.Drawing.Point(8, 269)
        Me.QbI_13.MantieniAltezza = True
        Me.QbI_13.Name = "QbI_13"
        Me.QbI_13.Size = New System.Drawing.Size(650, 18)
        Me.QbI_13.TabIndex = 25
        Me.QbI_13.Text = "QbI.13  - Relazione tecnica sullo stato di consistenza degli immobili da ristrutt" & _
            "urare (art. 17, comma 3, lettera a), D.P.R. 207/2010)."
        '
        'QbI_12
        '
        Me.QbI_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_12.ForeColor = System.Drawing.Color.Blue
        Me.QbI_12.Location = New System.Drawing.Point(8, 245)
        Me.QbI_12.MantieniAltezza = True
        Me.QbI_12.Name = "QbI_12"
        Me.QbI_12.Size = New System.Drawing.Size(650, 18)
        Me.QbI_12.TabIndex = 24
        Me.QbI_12.Text = "QbI.12  -  Studio di inserimento urbanistico (art. 164, d.lgs. 163/06 - art. 1 co" & _
            "mma 2, lettera l) all. XXI)."
        '
        'QbI_11
        '
        Me.QbI_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_11.ForeColor = System.Drawing.Color.Blue
        Me.QbI_11.Location = New System.Drawing.Point(8, 221)
        Me.QbI_11.MantieniAltezza = True
        Me.QbI_11.Name = "QbI_11"
        Me.QbI_11.Size = New System.Drawing.Size(650, 18)
        Me.QbI_11.TabIndex = 23
        Me.QbI_11.Text = "QbI.11  -  Progettazione integrale e coordinata- Integrazione delle prestazioni s" & _
            "pecialistiche ( art. 90, comma 7, d.lgs 163/2006)."
        '
        'QbI_10
        '
        Me.QbI_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_10.ForeColor = System.Drawing.Color.Blue
        Me.QbI_10.Location = New System.Drawing.Point(8, 202)
        Me.QbI_10.MantieniAltezza = True
        Me.QbI_10.Name = "QbI_10"
        Me.QbI_10.Size = New System.Drawing.Size(650, 18)
        Me.QbI_10.TabIndex = 22
        Me.QbI_10.Text = "QbI.10  - Relazione di indagine geologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbI_09
        '
        Me.QbI_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_09.ForeColor = System.Drawing.Color.Blue
        Me.QbI_09.Location = New System.Drawing.Point(8, 184)
        Me.QbI_09.MantieniAltezza = True
        Me.QbI_09.Name = "QbI_09"
        Me.QbI_09.Size = New System.Drawing.Size(650, 18)
        Me.QbI_09.TabIndex = 21
        Me.QbI_09.Text = "QbI.09  - Relazione di indagine archeologica (art. 19, comma 1, D.P.R. 207/2010)." & _
            ""
        '
        'QbI_08
        '
        Me.QbI_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_08.ForeColor = System.Drawing.Color.Blue
        Me.QbI_08.Location = New System.Drawing.Point(8, 166)
        Me.QbI_08.MantieniAltezza = True
        Me.QbI_08.Name = "QbI_08"
        Me.QbI_08.Size = New System.Drawing.Size(650, 18)
        Me.QbI_08.TabIndex = 20
        Me.QbI_08.Text = "QbI.08  - Relazione di indagine sismica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_07
        '
        Me.QbI_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_07.ForeColor = System.Drawing.Color.Blue
        Me.QbI_07.Location = New System.Drawing.Point(8, 148)
        Me.QbI_07.MantieniAltezza = True
        Me.QbI_07.Name = "QbI_07"
        Me.QbI_07.Size = New System.Drawing.Size(650, 18)
        Me.QbI_07.TabIndex = 19
        Me.QbI_07.Text = "QbI.07  - Relazione di indagine idraulica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbI_06
        '
        Me.QbI_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_06.ForeColor = System.Drawing.Color.Blue
        Me.QbI_06.Location = New System.Drawing.Point(8, 130)
        Me.QbI_06.MantieniAltezza = True
        Me.QbI_06.Name = "QbI_06"
        Me.QbI_06.Size = New System.Drawing.Size(650, 18)
        Me.QbI_06.TabIndex = 18
        Me.QbI_06.Text = "QbI.06  - Relazione di indagine idrologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbI_05
        '
        Me.QbI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_05.ForeColor = System.Drawing.Color.Blue
        Me.QbI_05.Location = New System.Drawing.Point(8, 112)
        Me.QbI_05.MantieniAltezza = True
        Me.QbI_05.Name = "QbI_05"
        Me.QbI_05.Size = New System.Drawing.Size(650, 18)
        Me.QbI_05.TabIndex = 17
        Me.QbI_05.Text = "QbI.05  - Relazione di indagine geotecnica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbI_04
        '
        Me.QbI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_04.ForeColor = System.Drawing.Color.Blue
        Me.QbI_04.Location = New System.Drawing.Point(8, 82)
        Me.QbI_04.MantieniAltezza = True
        Me.QbI_04.Name = "QbI_04"
        Me.QbI_04.Size = New System.Drawing.Size(650, 30)
        Me.QbI_04.TabIndex = 5
        Me.QbI_04.Text = "QbI.04  - Capitolato speciale descrittivo e prestazionale, schema di contratto ( " & _
            "art. 17, comma 3, lettere b), c), D.P.R. 207/2010 - art 164 d.lgs. 163/06 - art." & _
            " 7, all. XXI)."
        '
        'QbI_03
        '
        Me.QbI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_03.ForeColor = System.Drawing.Color.Blue
        Me.QbI_03.Location = New System.Drawing.Point(8, 52)
        Me.QbI_03.MantieniAltezza = True
        Me.QbI_03.Name = "QbI_03"
        Me.QbI_03.Size = New System.Drawing.Size(650, 30)
        Me.QbI_03.TabIndex = 4
        Me.QbI_03.Text = "QbI.03  - Piano economico e finanziario di massima ( art. 17, comma 4, D.P.R. 207" & _
            "/2010 - art. 164 d.lgs. 163/06 - art. 1, comma 3 all. XXI)."
        '
        'QbI_02
        '
        Me.QbI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_02.ForeColor = System.Drawing.Color.Blue
        Me.QbI_02.Location = New System.Drawing.Point(8, 34)
        Me.QbI_02.MantieniAltezza = True
        Me.QbI_02.Name = "QbI_02"
        Me.QbI_02.Size = New System.Drawing.Size(650, 18)
        Me.QbI_02.TabIndex = 3
        Me.QbI_02.Text = "QbI.02  - Calcolo sommario spesa, quadro economico di progetto (art. 17, comma 1," & _
            " lettere g), h), D.P.R. 207/2010)."
        '
        'QbI_01
        '
        Me.QbI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_01.ForeColor = System.Drawing.Color.Blue
        Me.QbI_01.Location = New System.Drawing.Point(8, 16)
        Me.QbI_01.MantieniAltezza = True
        Me.QbI_01.Name = "QbI_01"
        Me.QbI_01.Size = New System.Drawing.Size(650, 18)
        Me.QbI_01.TabIndex = 2
        Me.QbI_01.Text = "QbI.01  - Relazione, planimetrie, elaborati grafici (art. 17, comma 1, lettere a)" & _
            ", b), e), D.P.R. 207/2010)."
        '
        'TabPage_b2
        '
        Me.TabPage_b2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_b2.Controls.Add(Me.Label_bII)
        Me.TabPage_b2.Controls.Add(Me.fra_bII)
        Me.TabPage_b2.ForeColor = System.Drawing.Color.Black
        Me.TabPage_b2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_b2.Name = "TabPage_b2"
        Me.TabPage_b2.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_b2.TabIndex = 3
        Me.TabPage_b2.Text = "   bII   "
        '
        'Label_bII
        '
        Me.Label_bII.AutoSize = True
        Me.Label_bII.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_bII.Location = New System.Drawing.Point(15, 20)
        Me.Label_bII.Name = "Label_bII"
        Me.Label_bII.Size = New System.Drawing.Size(116, 16)
        Me.Label_bII.TabIndex = 31
        Me.Label_bII.Text = "PROGETTAZIONE"
        '
        'fra_bII
        '
        Me.fra_bII.BackColor = System.Drawing.Color.Transparent
        Me.fra_bII.Controls.Add(Me.QbII_24)
        Me.fra_bII.Controls.Add(Me.QbII_23)
        Me.fra_bII.Controls.Add(Me.QbII_22)
        Me.fra_bII.Controls.Add(Me.QbII_21)
        Me.fra_bII.Controls.Add(Me.QbII_20)
        Me.fra_bII.Controls.Add(Me.QbII_19)
        Me.fra_bII.Controls.Add(Me.QbII_18)
        Me.fra_bII.Controls.Add(Me.QbII_04)
        Me.fra_bII.Controls.Add(Me.QbII_05)
        Me.fra_bII.Controls.Add(Me.QbII_06)
        Me.fra_bII.Controls.Add(Me.QbII_17)
        Me.fra_bII.Controls.Add(Me.QbII_16)
        Me.fra_bII.Controls.Add(Me.QbII_15)
        Me.fra_bII.Controls.Add(Me.QbII_07)
        Me.fra_bII.Controls.Add(Me.QbII_14)
        Me.fra_bII.Controls.Add(Me.QbII_13)
        Me.fra_bII.Controls.Add(Me.QbII_08)
        Me.fra_bII.Controls.Add(Me.QbII_09)
        Me.fra_bII.Controls.Add(Me.QbII_12)
        Me.fra_bII.Controls.Add(Me.QbII_11)
        Me.fra_bII.Controls.Add(Me.QbII_10)
        Me.fra_bII.Controls.Add(Me.QbII_03)
        Me.fra_bII.Controls.Add(Me.QbII_02)
        Me.fra_bII.Controls.Add(Me.QbII_01)
        Me.fra_bII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_bII.ForeColor = System.Drawing.Color.Black
        Me.fra_bII.Location = New System.Drawing.Point(10, 50)
        Me.fra_bII.Name = "fra_bII"
        Me.fra_bII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_bII.Size = New System.Drawing.Size(670, 480)
        Me.fra_bII.TabIndex = 30
        Me.fra_bII.TabStop = False
        Me.fra_bII.Text = "b.II - PROGETTAZIONE DEFINITIVA"
        '
        'QbII_24
        '
        Me.QbII_24.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_24.ForeColor = System.Drawing.Color.Blue
        Me.QbII_24.Location = New System.Drawing.Point(8, 456)
        Me.QbII_24.MantieniAltezza = True
        Me.QbII_24.Name = "QbII_24"
        Me.QbII_24.Size = New System.Drawing.Size(650, 18)
        Me.QbII_24.TabIndex = 25
        Me.QbII_24.Text = "QbII.24  - Piani Urbanistici esecutivi, piani di sviluppo aziendale, piani di utiliz" & _
            "zazione forestale."
        '
        'QbII_23
        '
        Me.QbII_23.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_23.ForeColor = System.Drawing.Color.Blue
        Me.QbII_23.Location = New System.Drawing.Point(8, 438)
        Me.QbII_23.MantieniAltezza = True
        Me.QbII_23.Name = "QbII_23"
        Me.QbII_23.Size = New System.Drawing.Size(650, 18)
        Me.QbII_23.TabIndex = 24
        Me.QbII_23.Text = "QbII.23  - Supporto al RUP: verifica della progettazione definitiva."
        '
        'QbII_22
        '
        Me.QbII_22.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_22.ForeColor = System.Drawing.Color.Blue
        Me.QbII_22.Location = New System.Drawing.Point(8, 420)
        Me.QbII_22.MantieniAltezza = True
        Me.QbII_22.Name = "QbII_22"
        Me.QbII_22.Size = New System.Drawing.Size(650, 18)
        Me.QbII_22.TabIndex = 23
        Me.QbII_22.Text = "QbII.22  - Supporto al RUP: supervisione e coordinamento della progettazione defi" & _
            "nitiva."
        '
        'QbII_21
        '
        Me.QbII_21.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_21.ForeColor = System.Drawing.Color.Blue
        Me.QbII_21.Location = New System.Drawing.Point(8, 390)
        Me.QbII_21.MantieniAltezza = True
        Me.QbII_21.Name = "QbII_21"
        Me.QbII_21.Size = New System.Drawing.Size(650, 30)
        Me.QbII_21.TabIndex = 22
        Me.QbII_21.Text = "QbII.21  - Studio di impatto ambientale o di fattibilità ambientale (VIA-VAS-AIA)" & _
            " - Indagini alimentari ed analisi predittive di sicurezza alimentare."
        '
        'QbII_20
        '
        Me.QbII_20.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_20.ForeColor = System.Drawing.Color.Blue
        Me.QbII_20.Location = New System.Drawing.Point(8, 372)
        Me.QbII_20.MantieniAltezza = True
        Me.QbII_20.Name = "QbII_20"
        Me.QbII_20.Size = New System.Drawing.Size(650, 18)
        Me.QbII_20.TabIndex = 21
        Me.QbII_20.Text = "QbII.20  - Aggiornamento delle prime indicazioni e prescrizioni per la redazione " & _
            "del PSC."
        '
        'QbII_19
        '
        Me.QbII_19.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_19.ForeColor = System.Drawing.Color.Blue
        Me.QbII_19.Location = New System.Drawing.Point(8, 354)
        Me.QbII_19.MantieniAltezza = True
        Me.QbII_19.Name = "QbII_19"
        Me.QbII_19.Size = New System.Drawing.Size(650, 18)
        Me.QbII_19.TabIndex = 20
        Me.QbII_19.Text = "QbII.19  - Diagnosi e qualificazione energetica edifici esistenti ( D.P.R. 59) es" & _
            "clusi i rilievi e le indagini."
        '
        'QbII_18
        '
        Me.QbII_18.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_18.ForeColor = System.Drawing.Color.Blue
        Me.QbII_18.Location = New System.Drawing.Point(8, 336)
        Me.QbII_18.MantieniAltezza = True
        Me.QbII_18.Name = "QbII_18"
        Me.QbII_18.Size = New System.Drawing.Size(650, 18)
        Me.QbII_18.TabIndex = 19
        Me.QbII_18.Text = "QbII.18  - Relazione di qualificazione energetica. ( art. 8, d.lgs. 311/2006)"
        '
        'QbII_04
        '
        Me.QbII_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_04.ForeColor = System.Drawing.Color.Blue
        Me.QbII_04.Location = New System.Drawing.Point(8, 70)
        Me.QbII_04.MantieniAltezza = True
        Me.QbII_04.Name = "QbII_04"
        Me.QbII_04.Size = New System.Drawing.Size(650, 18)
        Me.QbII_04.TabIndex = 18
        Me.QbII_04.Text = "QbII.04  - Studio di inserimento urbanistico (art. 24, comma 2, lettera c), D.P.R" & _
            ". 207/2010)."
        '
        'QbII_05
        '
        Me.QbII_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_05.ForeColor = System.Drawing.Color.Blue
        Me.QbII_05.Location = New System.Drawing.Point(8, 88)
        Me.QbII_05.MantieniAltezza = True
        Me.QbII_05.Name = "QbII_05"
        Me.QbII_05.Size = New System.Drawing.Size(650, 18)
        Me.QbII_05.TabIndex = 17
        Me.QbII_05.Text = "QbII.05  - Schema di contratto. Capitolato speciale di appalto."
        '
        'QbII_06
        '
        Me.QbII_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_06.ForeColor = System.Drawing.Color.Blue
        Me.QbII_06.Location = New System.Drawing.Point(8, 106)
        Me.QbII_06.MantieniAltezza = True
        Me.QbII_06.Name = "QbII_06"
        Me.QbII_06.Size = New System.Drawing.Size(650, 18)
        Me.QbII_06.TabIndex = 16
        Me.QbII_06.Text = "QbII.06  - Relazione di indagine geotecnica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_17
        '
        Me.QbII_17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_17.ForeColor = System.Drawing.Color.Blue
        Me.QbII_17.Location = New System.Drawing.Point(8, 318)
        Me.QbII_17.MantieniAltezza = True
        Me.QbII_17.Name = "QbII_17"
        Me.QbII_17.Size = New System.Drawing.Size(650, 18)
        Me.QbII_17.TabIndex = 15
        Me.QbII_17.Text = "QbII.17  - Elaborati e relazioni per requisiti acustici ( legge 447/95 - d.p.c.m." & _
            " 512/97)"
        '
        'QbII_16
        '
        Me.QbII_16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_16.ForeColor = System.Drawing.Color.Blue
        Me.QbII_16.Location = New System.Drawing.Point(8, 300)
        Me.QbII_16.MantieniAltezza = True
        Me.QbII_16.Name = "QbII_16"
        Me.QbII_16.Size = New System.Drawing.Size(650, 18)
        Me.QbII_16.TabIndex = 14
        Me.QbII_16.Text = "QbII.16  - Relazione paesaggistica (  d.lgs- 42/2004)."
        '
        'QbII_15
        '
        Me.QbII_15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_15.ForeColor = System.Drawing.Color.Blue
        Me.QbII_15.Location = New System.Drawing.Point(8, 282)
        Me.QbII_15.MantieniAltezza = True
        Me.QbII_15.Name = "QbII_15"
        Me.QbII_15.Size = New System.Drawing.Size(650, 18)
        Me.QbII_15.TabIndex = 13
        Me.QbII_15.Text = "QbII.15  - Elaborati di progettazione antincendio ( d.m.  16/02/1982)."
        '
        'QbII_07
        '
        Me.QbII_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_07.ForeColor = System.Drawing.Color.Blue
        Me.QbII_07.Location = New System.Drawing.Point(8, 124)
        Me.QbII_07.MantieniAltezza = True
        Me.QbII_07.Name = "QbII_07"
        Me.QbII_07.Size = New System.Drawing.Size(650, 18)
        Me.QbII_07.TabIndex = 12
        Me.QbII_07.Text = "QbII.07  - Relazione di indagine idrologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_14
        '
        Me.QbII_14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_14.ForeColor = System.Drawing.Color.Blue
        Me.QbII_14.Location = New System.Drawing.Point(8, 264)
        Me.QbII_14.MantieniAltezza = True
        Me.QbII_14.Name = "QbII_14"
        Me.QbII_14.Size = New System.Drawing.Size(650, 18)
        Me.QbII_14.TabIndex = 11
        Me.QbII_14.Text = "QbII.14  -  Progettazione integrale e coordinata- Integrazione delle prestazioni " & _
            "specialistiche ( art. 90, comma 7, d.lgs 163/2006)."
        '
        'QbII_13
        '
        Me.QbII_13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_13.ForeColor = System.Drawing.Color.Blue
        Me.QbII_13.Location = New System.Drawing.Point(8, 232)
        Me.QbII_13.MantieniAltezza = True
        Me.QbII_13.Name = "QbII_13"
        Me.QbII_13.Size = New System.Drawing.Size(650, 30)
        Me.QbII_13.TabIndex = 10
        Me.QbII_13.Text = "QbII.13  - Verifica sismica delle strutture esistenti e individuazione delle care" & _
            "nze strutturali (art. 26, D.P.R. 207/2010 e cap. 8.5 d.m. 14/01/2008)."
        '
        'QbII_08
        '
        Me.QbII_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_08.ForeColor = System.Drawing.Color.Blue
        Me.QbII_08.Location = New System.Drawing.Point(8, 142)
        Me.QbII_08.MantieniAltezza = True
        Me.QbII_08.Name = "QbII_08"
        Me.QbII_08.Size = New System.Drawing.Size(650, 18)
        Me.QbII_08.TabIndex = 9
        Me.QbII_08.Text = "QbII.08  - Relazione di indagine idraulica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_09
        '
        Me.QbII_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_09.ForeColor = System.Drawing.Color.Blue
        Me.QbII_09.Location = New System.Drawing.Point(8, 160)
        Me.QbII_09.MantieniAltezza = True
        Me.QbII_09.Name = "QbII_09"
        Me.QbII_09.Size = New System.Drawing.Size(650, 18)
        Me.QbII_09.TabIndex = 8
        Me.QbII_09.Text = "QbII.09  - Relazione di indagine sismica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbII_12
        '
        Me.QbII_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_12.ForeColor = System.Drawing.Color.Blue
        Me.QbII_12.Location = New System.Drawing.Point(8, 214)
        Me.QbII_12.MantieniAltezza = True
        Me.QbII_12.Name = "QbII_12"
        Me.QbII_12.Size = New System.Drawing.Size(650, 18)
        Me.QbII_12.TabIndex = 7
        Me.QbII_12.Text = "QbII.12  - Relazione sulle indagini dei materiali e delle strutture per edifici e" & _
            "sistenti (art. 26, D.P.R. 207/2010)."
        '
        'QbII_11
        '
        Me.QbII_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_11.ForeColor = System.Drawing.Color.Blue
        Me.QbII_11.Location = New System.Drawing.Point(8, 196)
        Me.QbII_11.MantieniAltezza = True
        Me.QbII_11.Name = "QbII_11"
        Me.QbII_11.Size = New System.Drawing.Size(650, 18)
        Me.QbII_11.TabIndex = 6
        Me.QbII_11.Text = "QbII.11  - Analisi storico critica e relazione sulle strutture esistenti (art. 26," & _
            " D.P.R. 207/2010 e cap. 8.5 d.m. 14/01/2008)."
        '
        'QbII_10
        '
        Me.QbII_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_10.ForeColor = System.Drawing.Color.Blue
        Me.QbII_10.Location = New System.Drawing.Point(8, 178)
        Me.QbII_10.MantieniAltezza = True
        Me.QbII_10.Name = "QbII_10"
        Me.QbII_10.Size = New System.Drawing.Size(650, 18)
        Me.QbII_10.TabIndex = 5
        Me.QbII_10.Text = "QbII.10  - Relazione di indagine geologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_03
        '
        Me.QbII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_03.ForeColor = System.Drawing.Color.Blue
        Me.QbII_03.Location = New System.Drawing.Point(8, 52)
        Me.QbII_03.MantieniAltezza = True
        Me.QbII_03.Name = "QbII_03"
        Me.QbII_03.Size = New System.Drawing.Size(650, 18)
        Me.QbII_03.TabIndex = 4
        Me.QbII_03.Text = "QbII.03  - Elenco prezzi, Computo metrico estimativo, Quadro Economico (art. 24, c" & _
            "omma 2, lettere  l), m), o), D.P.R. 207/2010)."
        '
        'QbII_02
        '
        Me.QbII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_02.ForeColor = System.Drawing.Color.Blue
        Me.QbII_02.Location = New System.Drawing.Point(8, 34)
        Me.QbII_02.MantieniAltezza = True
        Me.QbII_02.Name = "QbII_02"
        Me.QbII_02.Size = New System.Drawing.Size(650, 18)
        Me.QbII_02.TabIndex = 3
        Me.QbII_02.Text = "QbII.02  - Disciplinare descrittivo e prestazionale (art. 24, comma 2, lettera g)," & _
            " D.P.R. 207/2010)."
        '
        'QbII_01
        '
        Me.QbII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_01.ForeColor = System.Drawing.Color.Blue
        Me.QbII_01.Location = New System.Drawing.Point(8, 16)
        Me.QbII_01.MantieniAltezza = True
        Me.QbII_01.Name = "QbII_01"
        Me.QbII_01.Size = New System.Drawing.Size(650, 18)
        Me.QbII_01.TabIndex = 2
        Me.QbII_01.Text = " QbII.01  - Relazioni generale e tecniche, Elaborati grafici( art. 24, comma 2, le" & _
            "ttere a), b), d), f), D.P.R. 207/2010)."
        '
        'TabPage_b3
        '
        Me.TabPage_b3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_b3.Controls.Add(Me.Label_bIII)
        Me.TabPage_b3.Controls.Add(Me.fra_bIV)
        Me.TabPage_b3.Controls.Add(Me.fra_bIII)
        Me.TabPage_b3.ForeColor = System.Drawing.Color.Black
        Me.TabPage_b3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_b3.Name = "TabPage_b3"
        Me.TabPage_b3.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_b3.TabIndex = 4
        Me.TabPage_b3.Text = "   bIII - bIV   "
        '
        'Label_bIII
        '
        Me.Label_bIII.AutoSize = True
        Me.Label_bIII.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_bIII.Location = New System.Drawing.Point(15, 20)
        Me.Label_bIII.Name = "Label_bIII"
        Me.Label_bIII.Size = New System.Drawing.Size(116, 16)
        Me.Label_bIII.TabIndex = 34
        Me.Label_bIII.Text = "PROGETTAZIONE"
        '
        'fra_bIV
        '
        Me.fra_bIV.BackColor = System.Drawing.Color.Transparent
        Me.fra_bIV.Controls.Add(Me.QbIV_05)
        Me.fra_bIV.Controls.Add(Me.QbIV_04)
        Me.fra_bIV.Controls.Add(Me.QbIV_03)
        Me.fra_bIV.Controls.Add(Me.QbIV_02)
        Me.fra_bIV.Controls.Add(Me.QbIV_01)
        Me.fra_bIV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_bIV.ForeColor = System.Drawing.Color.Black
        Me.fra_bIV.Location = New System.Drawing.Point(10, 310)
        Me.fra_bIV.Name = "fra_bIV"
        Me.fra_bIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_bIV.Size = New System.Drawing.Size(670, 130)
        Me.fra_bIV.TabIndex = 33
        Me.fra_bIV.TabStop = False
        Me.fra_bIV.Text = "b.IV - PIANIFICAZIONE e PROGRAMMAZIONE"
        '
        'QbIV_05
        '
        Me.QbIV_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIV_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIV_05.ForeColor = System.Drawing.Color.Blue
        Me.QbIV_05.Location = New System.Drawing.Point(8, 88)
        Me.QbIV_05.MantieniAltezza = True
        Me.QbIV_05.Name = "QbIV_05"
        Me.QbIV_05.Size = New System.Drawing.Size(650, 34)
        Me.QbIV_05.TabIndex = 6
        Me.QbIV_05.Text = "QbIV.05  - Rilievi e controlli del terreno, analisi geoambientali di risorse e ri" & _
            "schi, studi di geologia applicata alla pianificazione urbanistico territoriale, " & _
            "ambientale e alla difesa del suolo."
        '
        'QbIV_04
        '
        Me.QbIV_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIV_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIV_04.ForeColor = System.Drawing.Color.Blue
        Me.QbIV_04.Location = New System.Drawing.Point(8, 70)
        Me.QbIV_04.MantieniAltezza = True
        Me.QbIV_04.Name = "QbIV_04"
        Me.QbIV_04.Size = New System.Drawing.Size(650, 18)
        Me.QbIV_04.TabIndex = 5
        Me.QbIV_04.Text = "QbIV.04  - Programmazione economica, territoriale, locale e rurale."
        '
        'QbIV_03
        '
        Me.QbIV_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIV_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIV_03.ForeColor = System.Drawing.Color.Blue
        Me.QbIV_03.Location = New System.Drawing.Point(8, 52)
        Me.QbIV_03.MantieniAltezza = True
        Me.QbIV_03.Name = "QbIV_03"
        Me.QbIV_03.Size = New System.Drawing.Size(650, 18)
        Me.QbIV_03.TabIndex = 4
        Me.QbIV_03.Text = "QbIV.03  - Piani aziendali agronomici, di concimazione, fertilizzazione, reflui e" & _
            " fitoiatrici."
        '
        'QbIV_02
        '
        Me.QbIV_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIV_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIV_02.ForeColor = System.Drawing.Color.Blue
        Me.QbIV_02.Location = New System.Drawing.Point(8, 34)
        Me.QbIV_02.MantieniAltezza = True
        Me.QbIV_02.Name = "QbIV_02"
        Me.QbIV_02.Size = New System.Drawing.Size(650, 18)
        Me.QbIV_02.TabIndex = 3
        Me.QbIV_02.Text = "QbIV.02  - Pianificazione forestale, paesaggistica, naturalistica e ambientale."
        '
        'QbIV_01
        '
        Me.QbIV_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIV_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIV_01.ForeColor = System.Drawing.Color.Blue
        Me.QbIV_01.Location = New System.Drawing.Point(8, 16)
        Me.QbIV_01.MantieniAltezza = True
        Me.QbIV_01.Name = "QbIV_01"
        Me.QbIV_01.Size = New System.Drawing.Size(650, 18)
        Me.QbIV_01.TabIndex = 2
        Me.QbIV_01.Text = "QbIV.01  - Pianificazione"
        '
        'fra_bIII
        '
        Me.fra_bIII.BackColor = System.Drawing.Color.Transparent
        Me.fra_bIII.Controls.Add(Me.QbIII_11)
        Me.fra_bIII.Controls.Add(Me.QbIII_10)
        Me.fra_bIII.Controls.Add(Me.QbIII_09)
        Me.fra_bIII.Controls.Add(Me.QbIII_07)
        Me.fra_bIII.Controls.Add(Me.QbIII_08)
        Me.fra_bIII.Controls.Add(Me.QbIII_06)
        Me.fra_bIII.Controls.Add(Me.QbIII_05)
        Me.fra_bIII.Controls.Add(Me.QbIII_04)
        Me.fra_bIII.Controls.Add(Me.QbIII_03)
        Me.fra_bIII.Controls.Add(Me.QbIII_02)
        Me.fra_bIII.Controls.Add(Me.QbIII_01)
        Me.fra_bIII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_bIII.ForeColor = System.Drawing.Color.Black
        Me.fra_bIII.Location = New System.Drawing.Point(10, 50)
        Me.fra_bIII.Name = "fra_bIII"
        Me.fra_bIII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_bIII.Size = New System.Drawing.Size(670, 255)
        Me.fra_bIII.TabIndex = 32
        Me.fra_bIII.TabStop = False
        Me.fra_bIII.Text = "b.III - PROGETTAZIONE ESECUTIVA"
        '
        'QbIII_11
        '
        Me.QbIII_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_11.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_11.Location = New System.Drawing.Point(8, 228)
        Me.QbIII_11.MantieniAltezza = True
        Me.QbIII_11.Name = "QbIII_11"
        Me.QbIII_11.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_11.TabIndex = 12
        Me.QbIII_11.Text = "QbIII.11  - Supporto al RUP: per la validazione del progetto."
        '
        'QbIII_10
        '
        Me.QbIII_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_10.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_10.Location = New System.Drawing.Point(8, 210)
        Me.QbIII_10.MantieniAltezza = True
        Me.QbIII_10.Name = "QbIII_10"
        Me.QbIII_10.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_10.TabIndex = 11
        Me.QbIII_10.Text = "QbIII.10  - Supporto al RUP: per la programmazione e progettazione apppalto."
        '
        'QbIII_09
        '
        Me.QbIII_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_09.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_09.Location = New System.Drawing.Point(8, 192)
        Me.QbIII_09.MantieniAltezza = True
        Me.QbIII_09.Name = "QbIII_09"
        Me.QbIII_09.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_09.TabIndex = 10
        Me.QbIII_09.Text = "QbIII.09  -Supporto al RUP: per la verifica della progettazione esecutiva."
        '
        'QbIII_07
        '
        Me.QbIII_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_07.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_07.Location = New System.Drawing.Point(8, 156)
        Me.QbIII_07.MantieniAltezza = True
        Me.QbIII_07.Name = "QbIII_07"
        Me.QbIII_07.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_07.TabIndex = 9
        Me.QbIII_07.Text = "QbIII.07  - Piano di sicurezza e coordinamento - Piano di sicurezza alimentare."
        '
        'QbIII_08
        '
        Me.QbIII_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_08.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_08.Location = New System.Drawing.Point(8, 174)
        Me.QbIII_08.MantieniAltezza = True
        Me.QbIII_08.Name = "QbIII_08"
        Me.QbIII_08.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_08.TabIndex = 8
        Me.QbIII_08.Text = "QbIII.08  - Supporto al RUP: per la supervisione e coordinamento della progettazi" & _
            "one esecutiva."
        '
        'QbIII_06
        '
        Me.QbIII_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_06.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_06.Location = New System.Drawing.Point(8, 138)
        Me.QbIII_06.MantieniAltezza = True
        Me.QbIII_06.Name = "QbIII_06"
        Me.QbIII_06.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_06.TabIndex = 7
        Me.QbIII_06.Text = "QbIII.06  - Progettazione integrale e coordinata- Integrazione delle prestazioni " & _
            "specialistiche ( art. 90, comma 7, d.lgs 163/2006)"
        '
        'QbIII_05
        '
        Me.QbIII_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_05.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_05.Location = New System.Drawing.Point(8, 120)
        Me.QbIII_05.MantieniAltezza = True
        Me.QbIII_05.Name = "QbIII_05"
        Me.QbIII_05.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_05.TabIndex = 6
        Me.QbIII_05.Text = "QbIII.05  - Piano di manutenzione dell'opera (art. 33, comma 1 lettera e), D.P.R." & _
            " 207/2010)"
        '
        'QbIII_04
        '
        Me.QbIII_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_04.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_04.Location = New System.Drawing.Point(8, 102)
        Me.QbIII_04.MantieniAltezza = True
        Me.QbIII_04.Name = "QbIII_04"
        Me.QbIII_04.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_04.TabIndex = 5
        Me.QbIII_04.Text = "QbIII.04  -Schema di contratto, capitolato speciale di appalto, cronoprogramma (a" & _
            "rt 33, comma 1 lettere l) h) , D.P.R. 207/2010)"
        '
        'QbIII_03
        '
        Me.QbIII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_03.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_03.Location = New System.Drawing.Point(8, 68)
        Me.QbIII_03.MantieniAltezza = True
        Me.QbIII_03.Name = "QbIII_03"
        Me.QbIII_03.Size = New System.Drawing.Size(650, 34)
        Me.QbIII_03.TabIndex = 4
        Me.QbIII_03.Text = resources.GetString("QbIII_03.Text")
        '
        'QbIII_02
        '
        Me.QbIII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_02.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_02.Location = New System.Drawing.Point(8, 50)
        Me.QbIII_02.MantieniAltezza = True
        Me.QbIII_02.Name = "QbIII_02"
        Me.QbIII_02.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_02.TabIndex = 3
        Me.QbIII_02.Text = "QbIII.02  - Particolari costruttivi e decorativi (art. 36, comma 1, lettera c), D." & _
            "P.R. 207/2010)."
        '
        'QbIII_01
        '
        Me.QbIII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_01.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_01.Location = New System.Drawing.Point(8, 16)
        Me.QbIII_01.MantieniAltezza = True
        Me.QbIII_01.Name = "QbIII_01"
        Me.QbIII_01.Size = New System.Drawing.Size(650, 34)
        Me.QbIII_01.TabIndex = 2
        Me.QbIII_01.Text = "QbIII.01  - Relazione generale e specialistiche, Elaborati grafici, Calcoli esecu" & _
            "tivi (art. 33 comma 1 lettere a), b), c), d), D.P.R. 207/2010)."
        '
        'TabPage_c
        '
        Me.TabPage_c.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_c.Controls.Add(Me.GroupBox1)
        Me.TabPage_c.Controls.Add(Me.fra_cII)
        Me.TabPage_c.Controls.Add(Me.fra_cI)
        Me.TabPage_c.Controls.Add(Me.Label_c)
        Me.TabPage_c.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_c.Name = "TabPage_c"
        Me.TabPage_c.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_c.TabIndex = 5
        Me.TabPage_c.Text = "   c"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1_addetti)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label2_addetti)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 470)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 80)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Consistenza Ufficio di direzione"
        '
        'Label1_addetti
        '
        Me.Label1_addetti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_addetti.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1_addetti.Location = New System.Drawing.Point(8, 22)
        Me.Label1_addetti.Name = "Label1_addetti"
        Me.Label1_addetti.Size = New System.Drawing.Size(432, 22)
        Me.Label1_addetti.TabIndex = 36
        Me.Label1_addetti.Text = "Addetti dell'ufficio di direzione con qualifica di direttore operativo:"
        Me.Label1_addetti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(446, 44)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(64, 22)
        Me.NumericUpDown2.TabIndex = 37
        '
        'Label2_addetti
        '
        Me.Label2_addetti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_addetti.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2_addetti.Location = New System.Drawing.Point(8, 44)
        Me.Label2_addetti.Name = "Label2_addetti"
        Me.Label2_addetti.Size = New System.Drawing.Size(432, 22)
        Me.Label2_addetti.TabIndex = 38
        Me.Label2_addetti.Text = "Addetti dell'ufficio di direzione con qualifica di ispettore di cantiere:"
        Me.Label2_addetti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(446, 16)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 22)
        Me.NumericUpDown1.TabIndex = 35
        '
        'fra_cII
        '
        Me.fra_cII.BackColor = System.Drawing.Color.Transparent
        Me.fra_cII.Controls.Add(Me.QcII_03)
        Me.fra_cII.Controls.Add(Me.QcII_02)
        Me.fra_cII.Controls.Add(Me.QcII_01)
        Me.fra_cII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_cII.ForeColor = System.Drawing.Color.Black
        Me.fra_cII.Location = New System.Drawing.Point(10, 350)
        Me.fra_cII.Name = "fra_cII"
        Me.fra_cII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_cII.Size = New System.Drawing.Size(670, 110)
        Me.fra_cII.TabIndex = 34
        Me.fra_cII.TabStop = False
        Me.fra_cII.Text = "c.II - MONITORAGGI"
        '
        'QcII_03
        '
        Me.QcII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcII_03.ForeColor = System.Drawing.Color.Blue
        Me.QcII_03.Location = New System.Drawing.Point(8, 52)
        Me.QcII_03.MantieniAltezza = True
        Me.QcII_03.Name = "QcII_03"
        Me.QcII_03.Size = New System.Drawing.Size(650, 57)
        Me.QcII_03.TabIndex = 4
        Me.QcII_03.Text = resources.GetString("QcII_03.Text")
        '
        'QcII_02
        '
        Me.QcII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcII_02.ForeColor = System.Drawing.Color.Blue
        Me.QcII_02.Location = New System.Drawing.Point(8, 34)
        Me.QcII_02.MantieniAltezza = True
        Me.QcII_02.Name = "QcII_02"
        Me.QcII_02.Size = New System.Drawing.Size(650, 18)
        Me.QcII_02.TabIndex = 3
        Me.QcII_02.Text = "QcII.02  - Ricerche, statistiche e analisi swot."
        '
        'QcII_01
        '
        Me.QcII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcII_01.ForeColor = System.Drawing.Color.Blue
        Me.QcII_01.Location = New System.Drawing.Point(8, 16)
        Me.QcII_01.MantieniAltezza = True
        Me.QcII_01.Name = "QcII_01"
        Me.QcII_01.Size = New System.Drawing.Size(650, 18)
        Me.QcII_01.TabIndex = 2
        Me.QcII_01.Text = "QcII.01  - Monitoraggi ambientali, naturalistici, fitoiatrici, faunistici, agrono" & _
            "mici, zootecnici."
        '
        'fra_cI
        '
        Me.fra_cI.BackColor = System.Drawing.Color.Transparent
        Me.fra_cI.Controls.Add(Me.QcI_12)
        Me.fra_cI.Controls.Add(Me.QcI_11)
        Me.fra_cI.Controls.Add(Me.QcI_10)
        Me.fra_cI.Controls.Add(Me.QcI_09)
        Me.fra_cI.Controls.Add(Me.QcI_13)
        Me.fra_cI.Controls.Add(Me.QcI_07)
        Me.fra_cI.Controls.Add(Me.QcI_08)
        Me.fra_cI.Controls.Add(Me.QcI_06)
        Me.fra_cI.Controls.Add(Me.QcI_05)
        Me.fra_cI.Controls.Add(Me.QcI_04)
        Me.fra_cI.Controls.Add(Me.QcI_03)
        Me.fra_cI.Controls.Add(Me.QcI_02)
        Me.fra_cI.Controls.Add(Me.QcI_01)
        Me.fra_cI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_cI.ForeColor = System.Drawing.Color.Black
        Me.fra_cI.Location = New System.Drawing.Point(10, 50)
        Me.fra_cI.Name = "fra_cI"
        Me.fra_cI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_cI.Size = New System.Drawing.Size(670, 290)
        Me.fra_cI.TabIndex = 33
        Me.fra_cI.TabStop = False
        Me.fra_cI.Text = "c.I - ESECUZIONE DEI LAVORI"
        '
        'QcI_12
        '
        Me.QcI_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_12.ForeColor = System.Drawing.Color.Blue
        Me.QcI_12.Location = New System.Drawing.Point(8, 246)
        Me.QcI_12.MantieniAltezza = True
        Me.QcI_12.Name = "QcI_12"
        Me.QcI_12.Size = New System.Drawing.Size(650, 18)
        Me.QcI_12.TabIndex = 16
        Me.QcI_12.Text = "QcI.12  - Coordinamento della sicurezza in esecuzione."
        '
        'QcI_11
        '
        Me.QcI_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_11.ForeColor = System.Drawing.Color.Blue
        Me.QcI_11.Location = New System.Drawing.Point(8, 228)
        Me.QcI_11.MantieniAltezza = True
        Me.QcI_11.Name = "QcI_11"
        Me.QcI_11.Size = New System.Drawing.Size(650, 18)
        Me.QcI_11.TabIndex = 15
        Me.QcI_11.Text = "QcI.11  - Certificato di regolare esecuzione ( art. 237, D.P.R. 207/2010)."
        '
        'QcI_10
        '
        Me.QcI_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_10.ForeColor = System.Drawing.Color.Blue
        Me.QcI_10.Location = New System.Drawing.Point(8, 210)
        Me.QcI_10.MantieniAltezza = True
        Me.QcI_10.Name = "QcI_10"
        Me.QcI_10.Size = New System.Drawing.Size(650, 18)
        Me.QcI_10.TabIndex = 14
        Me.QcI_10.Text = "QcI.10  - Contabilità dei lavori a corpo ( art. 185, D.P.R. 207/2010)."
        '
        'QcI_09
        '
        Me.QcI_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_09.ForeColor = System.Drawing.Color.Blue
        Me.QcI_09.Location = New System.Drawing.Point(8, 192)
        Me.QcI_09.MantieniAltezza = True
        Me.QcI_09.Name = "QcI_09"
        Me.QcI_09.Size = New System.Drawing.Size(650, 18)
        Me.QcI_09.TabIndex = 13
        Me.QcI_09.Text = "QcI.09  - Contabilità dei lavori a misura ( art. 185, D.P.R. 207/2010)."
        '
        'QcI_13
        '
        Me.QcI_13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_13.ForeColor = System.Drawing.Color.Blue
        Me.QcI_13.Location = New System.Drawing.Point(8, 264)
        Me.QcI_13.MantieniAltezza = True
        Me.QcI_13.Name = "QcI_13"
        Me.QcI_13.Size = New System.Drawing.Size(650, 18)
        Me.QcI_13.TabIndex = 12
        Me.QcI_13.Text = "QcI.13  - Supporto al RUP: per la supervisione e coordinamento della D.L. e della " & _
            "C.S.E.."
        '
        'QcI_07
        '
        Me.QcI_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_07.ForeColor = System.Drawing.Color.Blue
        Me.QcI_07.Location = New System.Drawing.Point(8, 156)
        Me.QcI_07.MantieniAltezza = True
        Me.QcI_07.Name = "QcI_07"
        Me.QcI_07.Size = New System.Drawing.Size(650, 18)
        Me.QcI_07.TabIndex = 9
        Me.QcI_07.Text = "QcI.07  - Variante delle quantità di progetto in corso d'opera ( art. 161, D.P.R." & _
            " 207/2010)."
        '
        'QcI_08
        '
        Me.QcI_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_08.ForeColor = System.Drawing.Color.Blue
        Me.QcI_08.Location = New System.Drawing.Point(8, 174)
        Me.QcI_08.MantieniAltezza = True
        Me.QcI_08.Name = "QcI_08"
        Me.QcI_08.Size = New System.Drawing.Size(650, 18)
        Me.QcI_08.TabIndex = 8
        Me.QcI_08.Text = "QcI.08  - Variante del progetto in corso d'opera ( art. 161, D.P.R. 207/2010)."
        '
        'QcI_06
        '
        Me.QcI_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_06.ForeColor = System.Drawing.Color.Blue
        Me.QcI_06.Location = New System.Drawing.Point(8, 138)
        Me.QcI_06.MantieniAltezza = True
        Me.QcI_06.Name = "QcI_06"
        Me.QcI_06.Size = New System.Drawing.Size(650, 18)
        Me.QcI_06.TabIndex = 7
        Me.QcI_06.Text = "QcI.06  - Ufficio della direzione lavori, per ogni addetto con qualifica di ispet" & _
            "tore di cantiere ( art. 159, d.lgs. 163/06)."
        '
        'QcI_05
        '
        Me.QcI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_05.ForeColor = System.Drawing.Color.Blue
        Me.QcI_05.Location = New System.Drawing.Point(8, 120)
        Me.QcI_05.MantieniAltezza = True
        Me.QcI_05.Name = "QcI_05"
        Me.QcI_05.Size = New System.Drawing.Size(650, 18)
        Me.QcI_05.TabIndex = 6
        Me.QcI_05.Text = "QcI.05  - Ufficio della direzione lavori, per ogni addetto con qualifica di diret" & _
            "tore operativo ( art. 149, d.lgs. 163/06)."
        '
        'QcI_04
        '
        Me.QcI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_04.ForeColor = System.Drawing.Color.Blue
        Me.QcI_04.Location = New System.Drawing.Point(8, 102)
        Me.QcI_04.MantieniAltezza = True
        Me.QcI_04.Name = "QcI_04"
        Me.QcI_04.Size = New System.Drawing.Size(650, 18)
        Me.QcI_04.TabIndex = 5
        Me.QcI_04.Text = "QcI.04  - Coordinamento e supervisione dell'ufficio di direzione lavori (art. 148," & _
            " comma 2, d.lgs. 163/2006)."
        '
        'QcI_03
        '
        Me.QcI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_03.ForeColor = System.Drawing.Color.Blue
        Me.QcI_03.Location = New System.Drawing.Point(8, 68)
        Me.QcI_03.MantieniAltezza = True
        Me.QcI_03.Name = "QcI_03"
        Me.QcI_03.Size = New System.Drawing.Size(650, 34)
        Me.QcI_03.TabIndex = 4
        Me.QcI_03.Text = "QcI.03  - Controllo aggiornamento elaborati di progetto, aggiornamento dei manual" & _
            "i d'uso e manutenzione ( art. 148, comma 4,  D.P.R. 207/2010)"
        '
        'QcI_02
        '
        Me.QcI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_02.ForeColor = System.Drawing.Color.Blue
        Me.QcI_02.Location = New System.Drawing.Point(8, 50)
        Me.QcI_02.MantieniAltezza = True
        Me.QcI_02.Name = "QcI_02"
        Me.QcI_02.Size = New System.Drawing.Size(650, 18)
        Me.QcI_02.TabIndex = 3
        Me.QcI_02.Text = "QcI.02  - Liquidazione ( art. 194, comma 1, D.P.R. 207/2010)."
        '
        'QcI_01
        '
        Me.QcI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_01.ForeColor = System.Drawing.Color.Blue
        Me.QcI_01.Location = New System.Drawing.Point(8, 16)
        Me.QcI_01.MantieniAltezza = True
        Me.QcI_01.Name = "QcI_01"
        Me.QcI_01.Size = New System.Drawing.Size(650, 34)
        Me.QcI_01.TabIndex = 2
        Me.QcI_01.Text = "QcI.01  - Direzione Lavori, assistenza al collaudo, prove d'officina ( art. 148, " & _
            "D.P.R. 207/2010)."
        '
        'Label_c
        '
        Me.Label_c.AutoSize = True
        Me.Label_c.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_c.Location = New System.Drawing.Point(15, 20)
        Me.Label_c.Name = "Label_c"
        Me.Label_c.Size = New System.Drawing.Size(152, 16)
        Me.Label_c.TabIndex = 23
        Me.Label_c.Text = "DIREZIONE ESECUTIVA"
        '
        'TabPage_d
        '
        Me.TabPage_d.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_d.Controls.Add(Me.fra_dI)
        Me.TabPage_d.Controls.Add(Me.Label_d)
        Me.TabPage_d.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_d.Name = "TabPage_d"
        Me.TabPage_d.Size = New System.Drawing.Size(692, 641)
        Me.TabPage_d.TabIndex = 6
        Me.TabPage_d.Text = "    d"
        '
        'fra_dI
        '
        Me.fra_dI.BackColor = System.Drawing.Color.Transparent
        Me.fra_dI.Controls.Add(Me.QdI_06)
        Me.fra_dI.Controls.Add(Me.QdI_05)
        Me.fra_dI.Controls.Add(Me.QdI_04)
        Me.fra_dI.Controls.Add(Me.QdI_03)
        Me.fra_dI.Controls.Add(Me.QdI_02)
        Me.fra_dI.Controls.Add(Me.QdI_01)
        Me.fra_dI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_dI.ForeColor = System.Drawing.Color.Black
        Me.fra_dI.Location = New System.Drawing.Point(10, 50)
        Me.fra_dI.Name = "fra_dI"
        Me.fra_dI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_dI.Size = New System.Drawing.Size(670, 130)
        Me.fra_dI.TabIndex = 26
        Me.fra_dI.TabStop = False
        Me.fra_dI.Text = "d.I - VERIFICHE e COLLAUDI"
        '
        'QdI_06
        '
        Me.QdI_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_06.ForeColor = System.Drawing.Color.Blue
        Me.QdI_06.Location = New System.Drawing.Point(8, 106)
        Me.QdI_06.MantieniAltezza = True
        Me.QdI_06.Name = "QdI_06"
        Me.QdI_06.Size = New System.Drawing.Size(650, 18)
        Me.QdI_06.TabIndex = 7
        Me.QdI_06.Text = "QdI.06  - Attestato di certificazione energetica (art 6 d.lgs. 311/2006) - Attesta" & _
            "to di collaudo e certificazione di qualità."
        '
        'QdI_05
        '
        Me.QdI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_05.ForeColor = System.Drawing.Color.Blue
        Me.QdI_05.Location = New System.Drawing.Point(8, 88)
        Me.QdI_05.MantieniAltezza = True
        Me.QdI_05.Name = "QdI_05"
        Me.QdI_05.Size = New System.Drawing.Size(650, 18)
        Me.QdI_05.TabIndex = 6
        Me.QdI_05.Text = "QdI.05  - Collaudo tecnico-funzionale degli impianti (d.m. 22/01/2008 n° 37)."
        '
        'QdI_04
        '
        Me.QdI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_04.ForeColor = System.Drawing.Color.Blue
        Me.QdI_04.Location = New System.Drawing.Point(8, 70)
        Me.QdI_04.MantieniAltezza = True
        Me.QdI_04.Name = "QdI_04"
        Me.QdI_04.Size = New System.Drawing.Size(650, 18)
        Me.QdI_04.TabIndex = 5
        Me.QdI_04.Text = "QdI.04  - Collaudo statico (Capitolo 9 d.m. 14/01/2008)."
        '
        'QdI_03
        '
        Me.QdI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_03.ForeColor = System.Drawing.Color.Blue
        Me.QdI_03.Location = New System.Drawing.Point(8, 52)
        Me.QdI_03.MantieniAltezza = True
        Me.QdI_03.Name = "QdI_03"
        Me.QdI_03.Size = New System.Drawing.Size(650, 18)
        Me.QdI_03.TabIndex = 4
        Me.QdI_03.Text = "QdI.03  - Liquidazioni, patrocini ed arbitrati."
        '
        'QdI_02
        '
        Me.QdI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_02.ForeColor = System.Drawing.Color.Blue
        Me.QdI_02.Location = New System.Drawing.Point(8, 34)
        Me.QdI_02.MantieniAltezza = True
        Me.QdI_02.Name = "QdI_02"
        Me.QdI_02.Size = New System.Drawing.Size(650, 18)
        Me.QdI_02.TabIndex = 3
        Me.QdI_02.Text = "QdI.02  - Revisione tecnico contabile ( Parte II , Titolo X, D.P.R. 207/2010)."
        '
        'QdI_01
        '
        Me.QdI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_01.ForeColor = System.Drawing.Color.Blue
        Me.QdI_01.Location = New System.Drawing.Point(8, 16)
        Me.QdI_01.MantieniAltezza = True
        Me.QdI_01.Name = "QdI_01"
        Me.QdI_01.Size = New System.Drawing.Size(650, 18)
        Me.QdI_01.TabIndex = 2
        Me.QdI_01.Text = "QdI.01  - Collaudo tecnico amministrativo ( Parte II , Titolo X, D.P.R. 207/2010)" & _
            "."
        '
        'Label_d
        '
        Me.Label_d.AutoSize = True
        Me.Label_d.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_d.Location = New System.Drawing.Point(15, 20)
        Me.Label_d.Name = "Label_d"
        Me.Label_d.Size = New System.Drawing.Size(158, 16)
        Me.Label_d.TabIndex = 24
        Me.Label_d.Text = "VERIFICHE E COLLAUDI"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(270, 690)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 74
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'PIA_5_C_FasiPrestazionali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(724, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "PIA_5_COMUNI_FasiPrestazionali"
        Me.Text = "FASI PRESTAZIONALI inerenti il LOTTO"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_a.ResumeLayout(False)
        Me.TabPage_a.PerformLayout()
        Me.fra_aV.ResumeLayout(False)
        Me.fra_aIV.ResumeLayout(False)
        Me.fra_aIII.ResumeLayout(False)
        Me.fra_aII.ResumeLayout(False)
        Me.fra_aI.ResumeLayout(False)
        Me.TabPage_b1.ResumeLayout(False)
        Me.TabPage_b1.PerformLayout()
        Me.fra_b1.ResumeLayout(False)
        Me.TabPage_b2.ResumeLayout(False)
        Me.TabPage_b2.PerformLayout()
        Me.fra_bII.ResumeLayout(False)
        Me.TabPage_b3.ResumeLayout(False)
        Me.TabPage_b3.PerformLayout()
        Me.fra_bIV.ResumeLayout(False)
        Me.fra_bIII.ResumeLayout(False)
        Me.TabPage_c.ResumeLayout(False)
        Me.TabPage_c.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_cII.ResumeLayout(False)
        Me.fra_cI.ResumeLayout(False)
        Me.TabPage_d.ResumeLayout(False)
        Me.TabPage_d.PerformLayout()
        Me.fra_dI.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
