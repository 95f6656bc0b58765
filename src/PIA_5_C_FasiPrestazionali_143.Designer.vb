Partial Class PIA_5_C_FasiPrestazionali_143
    Inherits System.Windows.Forms.Form

    'NOTA: il codice che segue è richiesto da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_C_FasiPrestazionali_143))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tabpage_a0 = New System.Windows.Forms.TabPage()
        Me.fra_a0 = New System.Windows.Forms.GroupBox()
        Me.Qa_0_07 = New Scelta.Scelta()
        Me.Qa_0_06 = New Scelta.Scelta()
        Me.Qa_0_05 = New Scelta.Scelta()
        Me.Qa_0_02 = New Scelta.Scelta()
        Me.Qa_0_04 = New Scelta.Scelta()
        Me.Qa_0_01 = New Scelta.Scelta()
        Me.Qa_0_03 = New Scelta.Scelta()
        Me.TabPage_a = New System.Windows.Forms.TabPage()
        Me.fra_APP = New System.Windows.Forms.GroupBox()
        Me.fra_aIV = New System.Windows.Forms.GroupBox()
        Me.QaIV_01 = New Scelta.Scelta()
        Me.fra_aIII = New System.Windows.Forms.GroupBox()
        Me.QaIII_03 = New Scelta.Scelta()
        Me.QaIII_02 = New Scelta.Scelta()
        Me.QaIII_01 = New Scelta.Scelta()
        Me.fra_aII = New System.Windows.Forms.GroupBox()
        Me.QaII_03 = New Scelta.Scelta()
        Me.QaII_02 = New Scelta.Scelta()
        Me.QaII_01 = New Scelta.Scelta()
        Me.fra_aI = New System.Windows.Forms.GroupBox()
        Me.QaI_03 = New Scelta.Scelta()
        Me.QaI_02 = New Scelta.Scelta()
        Me.QaI_01 = New Scelta.Scelta()
        Me.TabPage_b1 = New System.Windows.Forms.TabPage()
        Me.Label_bI = New System.Windows.Forms.Label()
        Me.fra_b1 = New System.Windows.Forms.GroupBox()
        Me.QbI_18 = New Scelta.Scelta()
        Me.QbI_03 = New Scelta.Scelta()
        Me.QbI_20 = New Scelta.Scelta()
        Me.QbI_19 = New Scelta.Scelta()
        Me.QbI_17 = New Scelta.Scelta()
        Me.QbI_15 = New Scelta.Scelta()
        Me.QbI_16 = New Scelta.Scelta()
        Me.QbI_14 = New Scelta.Scelta()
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
        Me.QbI_02 = New Scelta.Scelta()
        Me.QbI_01 = New Scelta.Scelta()
        Me.TabPage_b2 = New System.Windows.Forms.TabPage()
        Me.Label_bII = New System.Windows.Forms.Label()
        Me.fra_bII = New System.Windows.Forms.GroupBox()
        Me.QbII_07 = New Scelta.Scelta()
        Me.QbII_06 = New Scelta.Scelta()
        Me.QbII_05 = New Scelta.Scelta()
        Me.QbII_25 = New Scelta.Scelta()
        Me.QbII_27 = New Scelta.Scelta()
        Me.QbII_26 = New Scelta.Scelta()
        Me.QbII_24 = New Scelta.Scelta()
        Me.QbII_23 = New Scelta.Scelta()
        Me.QbII_22 = New Scelta.Scelta()
        Me.QbII_21 = New Scelta.Scelta()
        Me.QbII_04 = New Scelta.Scelta()
        Me.QbII_08 = New Scelta.Scelta()
        Me.QbII_09 = New Scelta.Scelta()
        Me.QbII_20 = New Scelta.Scelta()
        Me.QbII_19 = New Scelta.Scelta()
        Me.QbII_18 = New Scelta.Scelta()
        Me.QbII_10 = New Scelta.Scelta()
        Me.QbII_17 = New Scelta.Scelta()
        Me.QbII_16 = New Scelta.Scelta()
        Me.QbII_11 = New Scelta.Scelta()
        Me.QbII_12 = New Scelta.Scelta()
        Me.QbII_15 = New Scelta.Scelta()
        Me.QbII_14 = New Scelta.Scelta()
        Me.QbII_13 = New Scelta.Scelta()
        Me.QbII_03 = New Scelta.Scelta()
        Me.QbII_02 = New Scelta.Scelta()
        Me.QbII_01 = New Scelta.Scelta()
        Me.TabPage_b3 = New System.Windows.Forms.TabPage()
        Me.Label_bIII = New System.Windows.Forms.Label()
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
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1_addetti = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label2_addetti = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.fra_cI = New System.Windows.Forms.GroupBox()
        Me.QcI_05_01 = New Scelta.Scelta()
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
        Me.QdI_05 = New Scelta.Scelta()
        Me.QdI_04 = New Scelta.Scelta()
        Me.QdI_03 = New Scelta.Scelta()
        Me.QdI_02 = New Scelta.Scelta()
        Me.QdI_01 = New Scelta.Scelta()
        Me.Label_d = New System.Windows.Forms.Label()
        Me.TabPage_e = New System.Windows.Forms.TabPage()
        Me.fra_EI = New System.Windows.Forms.GroupBox()
        Me.QeI_02 = New Scelta.Scelta()
        Me.QeI_01 = New Scelta.Scelta()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.fra_a0_abitanti = New System.Windows.Forms.GroupBox()
        Me.bnNumeroAbitanti = New BoxNumerico.BoxNumerico()
        Me.TabControl1.SuspendLayout()
        Me.Tabpage_a0.SuspendLayout()
        Me.fra_a0.SuspendLayout()
        Me.TabPage_a.SuspendLayout()
        Me.fra_APP.SuspendLayout()
        Me.fra_aIV.SuspendLayout()
        Me.fra_aIII.SuspendLayout()
        Me.fra_aII.SuspendLayout()
        Me.fra_aI.SuspendLayout()
        Me.TabPage_b1.SuspendLayout()
        Me.fra_b1.SuspendLayout()
        Me.TabPage_b2.SuspendLayout()
        Me.fra_bII.SuspendLayout()
        Me.TabPage_b3.SuspendLayout()
        Me.fra_bIII.SuspendLayout()
        Me.TabPage_c.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra_cI.SuspendLayout()
        Me.TabPage_d.SuspendLayout()
        Me.fra_dI.SuspendLayout()
        Me.TabPage_e.SuspendLayout()
        Me.fra_EI.SuspendLayout()
        Me.fra_a0_abitanti.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tabpage_a0)
        Me.TabControl1.Controls.Add(Me.TabPage_a)
        Me.TabControl1.Controls.Add(Me.TabPage_b1)
        Me.TabControl1.Controls.Add(Me.TabPage_b2)
        Me.TabControl1.Controls.Add(Me.TabPage_b3)
        Me.TabControl1.Controls.Add(Me.TabPage_c)
        Me.TabControl1.Controls.Add(Me.TabPage_d)
        Me.TabControl1.Controls.Add(Me.TabPage_e)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(9, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(700, 782)
        Me.TabControl1.TabIndex = 73
        '
        'Tabpage_a0
        '
        Me.Tabpage_a0.BackColor = System.Drawing.Color.AliceBlue
        Me.Tabpage_a0.Controls.Add(Me.fra_a0_abitanti)
        Me.Tabpage_a0.Controls.Add(Me.fra_a0)
        Me.Tabpage_a0.Location = New System.Drawing.Point(4, 25)
        Me.Tabpage_a0.Name = "Tabpage_a0"
        Me.Tabpage_a0.Size = New System.Drawing.Size(692, 753)
        Me.Tabpage_a0.TabIndex = 8
        Me.Tabpage_a0.Text = " a.0"
        '
        'fra_a0
        '
        Me.fra_a0.Controls.Add(Me.Qa_0_07)
        Me.fra_a0.Controls.Add(Me.Qa_0_06)
        Me.fra_a0.Controls.Add(Me.Qa_0_05)
        Me.fra_a0.Controls.Add(Me.Qa_0_02)
        Me.fra_a0.Controls.Add(Me.Qa_0_04)
        Me.fra_a0.Controls.Add(Me.Qa_0_01)
        Me.fra_a0.Controls.Add(Me.Qa_0_03)
        Me.fra_a0.ForeColor = System.Drawing.Color.DarkRed
        Me.fra_a0.Location = New System.Drawing.Point(8, 10)
        Me.fra_a0.Name = "fra_a0"
        Me.fra_a0.Size = New System.Drawing.Size(669, 190)
        Me.fra_a0.TabIndex = 37
        Me.fra_a0.TabStop = False
        Me.fra_a0.Text = "PIANIFICAZIONE E PROGRAMMAZIONE - L. 17.08.1942 n. 1150"
        '
        'Qa_0_07
        '
        Me.Qa_0_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_07.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_07.Location = New System.Drawing.Point(6, 154)
        Me.Qa_0_07.MantieniAltezza = True
        Me.Qa_0_07.Name = "Qa_0_07"
        Me.Qa_0_07.Size = New System.Drawing.Size(630, 30)
        Me.Qa_0_07.TabIndex = 8
        Me.Qa_0_07.Text = "Qa.0.07  - Rilievi e controlli del terreno, analisi geoambientali di risorse e ris" & _
            "chi, studi di geologia applicata ai piani urbanistici esecutivi, ambientali e di " & _
            "difesa del suolo."
        '
        'Qa_0_06
        '
        Me.Qa_0_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_06.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_06.Location = New System.Drawing.Point(6, 134)
        Me.Qa_0_06.MantieniAltezza = True
        Me.Qa_0_06.Name = "Qa_0_06"
        Me.Qa_0_06.Size = New System.Drawing.Size(630, 17)
        Me.Qa_0_06.TabIndex = 7
        Me.Qa_0_06.Text = "Qa.0.06  - Piani urbanistici esecutivi, di sviluppo aziendale, di utilizzazione f" & _
            "orestale."
        '
        'Qa_0_05
        '
        Me.Qa_0_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_05.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_05.Location = New System.Drawing.Point(6, 114)
        Me.Qa_0_05.MantieniAltezza = True
        Me.Qa_0_05.Name = "Qa_0_05"
        Me.Qa_0_05.Size = New System.Drawing.Size(630, 17)
        Me.Qa_0_05.TabIndex = 5
        Me.Qa_0_05.Text = "Qa.0.05  - Programmazione economica, territoriale, locale e rurale."
        '
        'Qa_0_02
        '
        Me.Qa_0_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_02.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_02.Location = New System.Drawing.Point(6, 41)
        Me.Qa_0_02.MantieniAltezza = True
        Me.Qa_0_02.Name = "Qa_0_02"
        Me.Qa_0_02.Size = New System.Drawing.Size(630, 30)
        Me.Qa_0_02.TabIndex = 6
        Me.Qa_0_02.Text = "Qa.0.02  - Rilievi e controlli del terreno, analisi geoambientali di risorse e ris" & _
            "chi, studi di geologia applicata alla pianificazione urbanistico territoriale, a" & _
            "mbientale e alla difesa del suolo."
        '
        'Qa_0_04
        '
        Me.Qa_0_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_04.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_04.Location = New System.Drawing.Point(6, 94)
        Me.Qa_0_04.MantieniAltezza = True
        Me.Qa_0_04.Name = "Qa_0_04"
        Me.Qa_0_04.Size = New System.Drawing.Size(630, 17)
        Me.Qa_0_04.TabIndex = 4
        Me.Qa_0_04.Text = "Qa.0.04  - Piani aziendali agronomici, di concimazione, fertilizzazione, reflui e" & _
            " fitoiatrici."
        '
        'Qa_0_01
        '
        Me.Qa_0_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_01.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_01.Location = New System.Drawing.Point(6, 21)
        Me.Qa_0_01.MantieniAltezza = True
        Me.Qa_0_01.Name = "Qa_0_01"
        Me.Qa_0_01.Size = New System.Drawing.Size(630, 17)
        Me.Qa_0_01.TabIndex = 2
        Me.Qa_0_01.Text = "Qa.0.01  - Pianificazione urbanistica generale"
        '
        'Qa_0_03
        '
        Me.Qa_0_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Qa_0_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qa_0_03.ForeColor = System.Drawing.Color.Blue
        Me.Qa_0_03.Location = New System.Drawing.Point(6, 74)
        Me.Qa_0_03.MantieniAltezza = True
        Me.Qa_0_03.Name = "Qa_0_03"
        Me.Qa_0_03.Size = New System.Drawing.Size(630, 17)
        Me.Qa_0_03.TabIndex = 3
        Me.Qa_0_03.Text = "Qa.0.03  - Pianificazione forestale, paesaggistica, naturalistica e ambientale."
        '
        'TabPage_a
        '
        Me.TabPage_a.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_a.Controls.Add(Me.fra_APP)
        Me.TabPage_a.ForeColor = System.Drawing.Color.Black
        Me.TabPage_a.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_a.Name = "TabPage_a"
        Me.TabPage_a.Size = New System.Drawing.Size(692, 753)
        Me.TabPage_a.TabIndex = 0
        Me.TabPage_a.Text = "   a   "
        '
        'fra_APP
        '
        Me.fra_APP.Controls.Add(Me.fra_aIV)
        Me.fra_APP.Controls.Add(Me.fra_aIII)
        Me.fra_APP.Controls.Add(Me.fra_aII)
        Me.fra_APP.Controls.Add(Me.fra_aI)
        Me.fra_APP.ForeColor = System.Drawing.Color.DarkRed
        Me.fra_APP.Location = New System.Drawing.Point(8, 10)
        Me.fra_APP.Name = "fra_APP"
        Me.fra_APP.Size = New System.Drawing.Size(669, 370)
        Me.fra_APP.TabIndex = 35
        Me.fra_APP.TabStop = False
        Me.fra_APP.Text = "ATTIVITÀ PROPEDEUTICHE ALLA PROGETTAZIONE"
        '
        'fra_aIV
        '
        Me.fra_aIV.BackColor = System.Drawing.Color.Transparent
        Me.fra_aIV.Controls.Add(Me.QaIV_01)
        Me.fra_aIV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aIV.ForeColor = System.Drawing.Color.Black
        Me.fra_aIV.Location = New System.Drawing.Point(6, 325)
        Me.fra_aIV.Name = "fra_aIV"
        Me.fra_aIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aIV.Size = New System.Drawing.Size(650, 35)
        Me.fra_aIV.TabIndex = 26
        Me.fra_aIV.TabStop = False
        Me.fra_aIV.Text = "a.IV - PIANI ECONOMICI"
        '
        'QaIV_01
        '
        Me.QaIV_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIV_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIV_01.ForeColor = System.Drawing.Color.Blue
        Me.QaIV_01.Location = New System.Drawing.Point(8, 16)
        Me.QaIV_01.MantieniAltezza = True
        Me.QaIV_01.Name = "QaIV_01"
        Me.QaIV_01.Size = New System.Drawing.Size(630, 17)
        Me.QaIV_01.TabIndex = 2
        Me.QaIV_01.Text = "QaIV.01  - Piani economici, aziendali, business plan e di investimento (reg. CE 1" & _
            "698/2005 e s.m.i.)."
        '
        'fra_aIII
        '
        Me.fra_aIII.BackColor = System.Drawing.Color.Transparent
        Me.fra_aIII.Controls.Add(Me.QaIII_03)
        Me.fra_aIII.Controls.Add(Me.QaIII_02)
        Me.fra_aIII.Controls.Add(Me.QaIII_01)
        Me.fra_aIII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aIII.ForeColor = System.Drawing.Color.Black
        Me.fra_aIII.Location = New System.Drawing.Point(6, 195)
        Me.fra_aIII.Name = "fra_aIII"
        Me.fra_aIII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aIII.Size = New System.Drawing.Size(650, 124)
        Me.fra_aIII.TabIndex = 24
        Me.fra_aIII.TabStop = False
        Me.fra_aIII.Text = "a.III - RILIEVI, STUDI E ANALISI"
        '
        'QaIII_03
        '
        Me.QaIII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_03.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_03.Location = New System.Drawing.Point(6, 69)
        Me.QaIII_03.MantieniAltezza = True
        Me.QaIII_03.Name = "QaIII_03"
        Me.QaIII_03.Size = New System.Drawing.Size(630, 43)
        Me.QaIII_03.TabIndex = 4
        Me.QaIII_03.Text = resources.GetString("QaIII_03.Text")
        '
        'QaIII_02
        '
        Me.QaIII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_02.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_02.Location = New System.Drawing.Point(6, 49)
        Me.QaIII_02.MantieniAltezza = True
        Me.QaIII_02.Name = "QaIII_02"
        Me.QaIII_02.Size = New System.Drawing.Size(630, 17)
        Me.QaIII_02.TabIndex = 3
        Me.QaIII_02.Text = "QaIII.02  - Rilievo botanico a analisi vegetazionali dei popolamenti erbacei ed a" & _
            "rborei ed animali (d.Lgs 152/2006 - All. VI-VII)."
        '
        'QaIII_01
        '
        Me.QaIII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaIII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaIII_01.ForeColor = System.Drawing.Color.Blue
        Me.QaIII_01.Location = New System.Drawing.Point(8, 16)
        Me.QaIII_01.MantieniAltezza = True
        Me.QaIII_01.Name = "QaIII_01"
        Me.QaIII_01.Size = New System.Drawing.Size(630, 30)
        Me.QaIII_01.TabIndex = 2
        Me.QaIII_01.Text = "QaIII.01  - Rilievi, studi e classificazioni agronomiche, colturali, delle biomas" & _
            "se e delle attività produttive (d.Lgs 152/2006 - All. VI-VII)."
        '
        'fra_aII
        '
        Me.fra_aII.BackColor = System.Drawing.Color.Transparent
        Me.fra_aII.Controls.Add(Me.QaII_03)
        Me.fra_aII.Controls.Add(Me.QaII_02)
        Me.fra_aII.Controls.Add(Me.QaII_01)
        Me.fra_aII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aII.ForeColor = System.Drawing.Color.Black
        Me.fra_aII.Location = New System.Drawing.Point(6, 100)
        Me.fra_aII.Name = "fra_aII"
        Me.fra_aII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aII.Size = New System.Drawing.Size(650, 90)
        Me.fra_aII.TabIndex = 23
        Me.fra_aII.TabStop = False
        Me.fra_aII.Text = "a.II - STIME E VALUTAZIONI"
        '
        'QaII_03
        '
        Me.QaII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_03.ForeColor = System.Drawing.Color.Blue
        Me.QaII_03.Location = New System.Drawing.Point(8, 67)
        Me.QaII_03.MantieniAltezza = True
        Me.QaII_03.Name = "QaII_03"
        Me.QaII_03.Size = New System.Drawing.Size(630, 17)
        Me.QaII_03.TabIndex = 4
        Me.QaII_03.Text = "QaII.03  - Analitiche, integrate con specifiche e distinti, sullo stato e valore " & _
            "dei singoli componenti (D.P.R. 327/2001)."
        '
        'QaII_02
        '
        Me.QaII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_02.ForeColor = System.Drawing.Color.Blue
        Me.QaII_02.Location = New System.Drawing.Point(8, 34)
        Me.QaII_02.MantieniAltezza = True
        Me.QaII_02.Name = "QaII_02"
        Me.QaII_02.Size = New System.Drawing.Size(630, 30)
        Me.QaII_02.TabIndex = 3
        Me.QaII_02.Text = "QaII.02  - Particolaraggiate , complete di criteri da valutazione, relazione moti" & _
            "vata, descrizioni, computi e tipi (D.P.R. 327/2001)"
        '
        'QaII_01
        '
        Me.QaII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaII_01.ForeColor = System.Drawing.Color.Blue
        Me.QaII_01.Location = New System.Drawing.Point(8, 16)
        Me.QaII_01.MantieniAltezza = True
        Me.QaII_01.Name = "QaII_01"
        Me.QaII_01.Size = New System.Drawing.Size(630, 18)
        Me.QaII_01.TabIndex = 2
        Me.QaII_01.Text = "QaII.01  - Sintetiche, basate su elementi sintetici e globali, vani, metri cubi, " & _
            "etc. (D.P.R. 327/2001)"
        '
        'fra_aI
        '
        Me.fra_aI.BackColor = System.Drawing.Color.Transparent
        Me.fra_aI.Controls.Add(Me.QaI_03)
        Me.fra_aI.Controls.Add(Me.QaI_02)
        Me.fra_aI.Controls.Add(Me.QaI_01)
        Me.fra_aI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_aI.ForeColor = System.Drawing.Color.Black
        Me.fra_aI.Location = New System.Drawing.Point(6, 21)
        Me.fra_aI.Name = "fra_aI"
        Me.fra_aI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_aI.Size = New System.Drawing.Size(650, 75)
        Me.fra_aI.TabIndex = 16
        Me.fra_aI.TabStop = False
        Me.fra_aI.Text = "a.I - STUDI DI FATTIBILITÀ"
        '
        'QaI_03
        '
        Me.QaI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaI_03.ForeColor = System.Drawing.Color.Blue
        Me.QaI_03.Location = New System.Drawing.Point(8, 52)
        Me.QaI_03.MantieniAltezza = True
        Me.QaI_03.Name = "QaI_03"
        Me.QaI_03.Size = New System.Drawing.Size(630, 17)
        Me.QaI_03.TabIndex = 4
        Me.QaI_03.Text = "QaI.03  - Supporto al RUP: accertamenti e verifiche preliminari (art 10, comma 1," & _
            " lettere a), b), c) D.P.R. 207/2010)."
        '
        'QaI_02
        '
        Me.QaI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QaI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QaI_02.ForeColor = System.Drawing.Color.Blue
        Me.QaI_02.Location = New System.Drawing.Point(8, 34)
        Me.QaI_02.MantieniAltezza = True
        Me.QaI_02.Name = "QaI_02"
        Me.QaI_02.Size = New System.Drawing.Size(630, 18)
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
        Me.QaI_01.Size = New System.Drawing.Size(630, 18)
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
        Me.TabPage_b1.Size = New System.Drawing.Size(692, 753)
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
        Me.fra_b1.Controls.Add(Me.QbI_03)
        Me.fra_b1.Controls.Add(Me.QbI_20)
        Me.fra_b1.Controls.Add(Me.QbI_19)
        Me.fra_b1.Controls.Add(Me.QbI_17)
        Me.fra_b1.Controls.Add(Me.QbI_15)
        Me.fra_b1.Controls.Add(Me.QbI_16)
        Me.fra_b1.Controls.Add(Me.QbI_14)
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
        Me.fra_b1.Controls.Add(Me.QbI_02)
        Me.fra_b1.Controls.Add(Me.QbI_01)
        Me.fra_b1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_b1.ForeColor = System.Drawing.Color.Black
        Me.fra_b1.Location = New System.Drawing.Point(10, 50)
        Me.fra_b1.Name = "fra_b1"
        Me.fra_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_b1.Size = New System.Drawing.Size(670, 599)
        Me.fra_b1.TabIndex = 27
        Me.fra_b1.TabStop = False
        Me.fra_b1.Text = "b.I - PROGETTAZIONE PRELIMINARE"
        '
        'QbI_18
        '
        Me.QbI_18.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_18.ForeColor = System.Drawing.Color.Blue
        Me.QbI_18.Location = New System.Drawing.Point(8, 421)
        Me.QbI_18.MantieniAltezza = True
        Me.QbI_18.Name = "QbI_18"
        Me.QbI_18.Size = New System.Drawing.Size(650, 17)
        Me.QbI_18.TabIndex = 32
        Me.QbI_18.Text = "QbI.18  - Piano di monitoraggio ambientalentale ((art. 164, d.lgs. 163/2006 - art" & _
            ". 10 comma 3 allegato XXI)."
        '
        'QbI_03
        '
        Me.QbI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_03.ForeColor = System.Drawing.Color.Blue
        Me.QbI_03.Location = New System.Drawing.Point(8, 69)
        Me.QbI_03.MantieniAltezza = True
        Me.QbI_03.Name = "QbI_03"
        Me.QbI_03.Size = New System.Drawing.Size(650, 30)
        Me.QbI_03.TabIndex = 31
        Me.QbI_03.Text = "QbI.03  - Piano particellare preliminare delle aree o rilievo di massima degli im" & _
            "mobili (art. 17, comma 1, lettere i) D.P.R. 207/2010 - art. 242, comma 4, lerttr" & _
            "era c) D.P.R. 207/2010)."
        '
        'QbI_20
        '
        Me.QbI_20.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_20.ForeColor = System.Drawing.Color.Blue
        Me.QbI_20.Location = New System.Drawing.Point(8, 474)
        Me.QbI_20.MantieniAltezza = True
        Me.QbI_20.Name = "QbI_20"
        Me.QbI_20.Size = New System.Drawing.Size(650, 30)
        Me.QbI_20.TabIndex = 30
        Me.QbI_20.Text = "QbI.20  - Supporto al RUP: verifica della progettazione preliminare ( art. 49 D.P" & _
            ".R. 207/2010 - art 164 d.lgs. 163/2006 - art. 30, allegato XXI).."
        '
        'QbI_19
        '
        Me.QbI_19.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_19.ForeColor = System.Drawing.Color.Blue
        Me.QbI_19.Location = New System.Drawing.Point(8, 441)
        Me.QbI_19.MantieniAltezza = True
        Me.QbI_19.Name = "QbI_19"
        Me.QbI_19.Size = New System.Drawing.Size(650, 30)
        Me.QbI_19.TabIndex = 29
        Me.QbI_19.Text = "QbI.19  - Supporto al RUP: supervisione e coordinamento della progettazione prelim" & _
            "inare (art. 10, comma 1, lettere e), g), o), p), q) D.P.R. 207/2010).."
        '
        'QbI_17
        '
        Me.QbI_17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_17.ForeColor = System.Drawing.Color.Blue
        Me.QbI_17.Location = New System.Drawing.Point(8, 401)
        Me.QbI_17.MantieniAltezza = True
        Me.QbI_17.Name = "QbI_17"
        Me.QbI_17.Size = New System.Drawing.Size(650, 17)
        Me.QbI_17.TabIndex = 28
        Me.QbI_17.Text = "QbI.17  - Studi di prefattibilità ambientale (art. 17, comma 1, lettera c) D.P.R. " & _
            "207/2010)."
        '
        'QbI_15
        '
        Me.QbI_15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_15.ForeColor = System.Drawing.Color.Blue
        Me.QbI_15.Location = New System.Drawing.Point(8, 361)
        Me.QbI_15.MantieniAltezza = True
        Me.QbI_15.Name = "QbI_15"
        Me.QbI_15.Size = New System.Drawing.Size(650, 17)
        Me.QbI_15.TabIndex = 27
        Me.QbI_15.Text = "QbI.15  - Prime indicazioni di progettazione antincendio (d.m. 6/02/1982)."
        '
        'QbI_16
        '
        Me.QbI_16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_16.ForeColor = System.Drawing.Color.Blue
        Me.QbI_16.Location = New System.Drawing.Point(8, 381)
        Me.QbI_16.MantieniAltezza = True
        Me.QbI_16.Name = "QbI_16"
        Me.QbI_16.Size = New System.Drawing.Size(650, 17)
        Me.QbI_16.TabIndex = 26
        Me.QbI_16.Text = "QbI.16  - Prime indicazioni e prescrizioni per la stesura dei Piani di Sicurezza " & _
            "(art. 17, comma 1, lettera f) D.P.R. 207/2010)."
        '
        'QbI_14
        '
        Me.QbI_14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_14.ForeColor = System.Drawing.Color.Blue
        Me.QbI_14.Location = New System.Drawing.Point(8, 328)
        Me.QbI_14.MantieniAltezza = True
        Me.QbI_14.Name = "QbI_14"
        Me.QbI_14.Size = New System.Drawing.Size(650, 30)
        Me.QbI_14.TabIndex = 25
        Me.QbI_14.Text = "QbI.14  - Relazione tecnica sullo stato di consistenza degli immobili da ristrutt" & _
            "urare (art. 17, comma 3, lettera a), D.P.R. 207/2010)."
        '
        'QbI_13
        '
        Me.QbI_13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_13.ForeColor = System.Drawing.Color.Blue
        Me.QbI_13.Location = New System.Drawing.Point(8, 308)
        Me.QbI_13.MantieniAltezza = True
        Me.QbI_13.Name = "QbI_13"
        Me.QbI_13.Size = New System.Drawing.Size(650, 17)
        Me.QbI_13.TabIndex = 24
        Me.QbI_13.Text = "QbI.13  -  Studio di inserimento urbanistico (art. 164, d.lgs. 163/2006 - art. 1 " & _
            "comma 2, lettera l) allegato XXI)."
        '
        'QbI_12
        '
        Me.QbI_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_12.ForeColor = System.Drawing.Color.Blue
        Me.QbI_12.Location = New System.Drawing.Point(8, 288)
        Me.QbI_12.MantieniAltezza = True
        Me.QbI_12.Name = "QbI_12"
        Me.QbI_12.Size = New System.Drawing.Size(650, 17)
        Me.QbI_12.TabIndex = 23
        Me.QbI_12.Text = "QbI.12  -  Progettazione integrale e coordinata- Integrazione delle prestazioni s" & _
            "pecialistiche ( art. 90, comma 7, d.lgs 163/2006)."
        '
        'QbI_11
        '
        Me.QbI_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_11.ForeColor = System.Drawing.Color.Blue
        Me.QbI_11.Location = New System.Drawing.Point(8, 268)
        Me.QbI_11.MantieniAltezza = True
        Me.QbI_11.Name = "QbI_11"
        Me.QbI_11.Size = New System.Drawing.Size(650, 17)
        Me.QbI_11.TabIndex = 22
        Me.QbI_11.Text = "QbI.11  - Relazione geologica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_10
        '
        Me.QbI_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_10.ForeColor = System.Drawing.Color.Blue
        Me.QbI_10.Location = New System.Drawing.Point(8, 248)
        Me.QbI_10.MantieniAltezza = True
        Me.QbI_10.Name = "QbI_10"
        Me.QbI_10.Size = New System.Drawing.Size(650, 17)
        Me.QbI_10.TabIndex = 21
        Me.QbI_10.Text = "QbI.10  - Relazione archeologica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_09
        '
        Me.QbI_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_09.ForeColor = System.Drawing.Color.Blue
        Me.QbI_09.Location = New System.Drawing.Point(8, 228)
        Me.QbI_09.MantieniAltezza = True
        Me.QbI_09.Name = "QbI_09"
        Me.QbI_09.Size = New System.Drawing.Size(650, 17)
        Me.QbI_09.TabIndex = 20
        Me.QbI_09.Text = "QbI.09  - Relazione sismica e sulle strutture (art. 19, comma 1, D.P.R. 207/2010)" & _
            "."
        '
        'QbI_08
        '
        Me.QbI_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_08.ForeColor = System.Drawing.Color.Blue
        Me.QbI_08.Location = New System.Drawing.Point(8, 208)
        Me.QbI_08.MantieniAltezza = True
        Me.QbI_08.Name = "QbI_08"
        Me.QbI_08.Size = New System.Drawing.Size(650, 17)
        Me.QbI_08.TabIndex = 19
        Me.QbI_08.Text = "QbI.08  - Relazione idraulica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_07
        '
        Me.QbI_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_07.ForeColor = System.Drawing.Color.Blue
        Me.QbI_07.Location = New System.Drawing.Point(8, 188)
        Me.QbI_07.MantieniAltezza = True
        Me.QbI_07.Name = "QbI_07"
        Me.QbI_07.Size = New System.Drawing.Size(650, 17)
        Me.QbI_07.TabIndex = 18
        Me.QbI_07.Text = "QbI.07  - Relazione idrologica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_06
        '
        Me.QbI_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_06.ForeColor = System.Drawing.Color.Blue
        Me.QbI_06.Location = New System.Drawing.Point(8, 168)
        Me.QbI_06.MantieniAltezza = True
        Me.QbI_06.Name = "QbI_06"
        Me.QbI_06.Size = New System.Drawing.Size(650, 17)
        Me.QbI_06.TabIndex = 17
        Me.QbI_06.Text = "QbI.06  - Relazione geotecnica (art. 19, comma 1, D.P.R. 207/2010)."
        '
        'QbI_05
        '
        Me.QbI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_05.ForeColor = System.Drawing.Color.Blue
        Me.QbI_05.Location = New System.Drawing.Point(8, 135)
        Me.QbI_05.MantieniAltezza = True
        Me.QbI_05.Name = "QbI_05"
        Me.QbI_05.Size = New System.Drawing.Size(650, 30)
        Me.QbI_05.TabIndex = 5
        Me.QbI_05.Text = "QbI.05  - Capitolato speciale descrittivo e prestazionale, schema di contratto ( " & _
            "art. 17, comma 3, lettere b), c), D.P.R. 207/2010 - art 164 d.lgs. 163/2006 - ar" & _
            "t. 7, allegato XXI)."
        '
        'QbI_04
        '
        Me.QbI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_04.ForeColor = System.Drawing.Color.Blue
        Me.QbI_04.Location = New System.Drawing.Point(8, 102)
        Me.QbI_04.MantieniAltezza = True
        Me.QbI_04.Name = "QbI_04"
        Me.QbI_04.Size = New System.Drawing.Size(650, 30)
        Me.QbI_04.TabIndex = 4
        Me.QbI_04.Text = "QbI.04  - Piano economico e finanziario di massima ( art. 17, comma 4, D.P.R. 207" & _
            "/2010 - art. 164 d.lgs. 163/2006 - art. 1, comma 3 allegato XXI)."
        '
        'QbI_02
        '
        Me.QbI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbI_02.ForeColor = System.Drawing.Color.Blue
        Me.QbI_02.Location = New System.Drawing.Point(8, 49)
        Me.QbI_02.MantieniAltezza = True
        Me.QbI_02.Name = "QbI_02"
        Me.QbI_02.Size = New System.Drawing.Size(650, 17)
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
        Me.QbI_01.Size = New System.Drawing.Size(650, 30)
        Me.QbI_01.TabIndex = 2
        Me.QbI_01.Text = "QbI.01  - Relazione, planimetrie, elaborati grafici (art. 17, comma 1, lettere a)" & _
            ", b), e), D.P.R. 207/2010 - art. 242, comma 2, lettere a), b), C), d) D.P.R. 207" & _
            "/2010)."
        '
        'TabPage_b2
        '
        Me.TabPage_b2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_b2.Controls.Add(Me.Label_bII)
        Me.TabPage_b2.Controls.Add(Me.fra_bII)
        Me.TabPage_b2.ForeColor = System.Drawing.Color.Black
        Me.TabPage_b2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_b2.Name = "TabPage_b2"
        Me.TabPage_b2.Size = New System.Drawing.Size(692, 753)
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
        Me.fra_bII.Controls.Add(Me.QbII_07)
        Me.fra_bII.Controls.Add(Me.QbII_06)
        Me.fra_bII.Controls.Add(Me.QbII_05)
        Me.fra_bII.Controls.Add(Me.QbII_25)
        Me.fra_bII.Controls.Add(Me.QbII_27)
        Me.fra_bII.Controls.Add(Me.QbII_26)
        Me.fra_bII.Controls.Add(Me.QbII_24)
        Me.fra_bII.Controls.Add(Me.QbII_23)
        Me.fra_bII.Controls.Add(Me.QbII_22)
        Me.fra_bII.Controls.Add(Me.QbII_21)
        Me.fra_bII.Controls.Add(Me.QbII_04)
        Me.fra_bII.Controls.Add(Me.QbII_08)
        Me.fra_bII.Controls.Add(Me.QbII_09)
        Me.fra_bII.Controls.Add(Me.QbII_20)
        Me.fra_bII.Controls.Add(Me.QbII_19)
        Me.fra_bII.Controls.Add(Me.QbII_18)
        Me.fra_bII.Controls.Add(Me.QbII_10)
        Me.fra_bII.Controls.Add(Me.QbII_17)
        Me.fra_bII.Controls.Add(Me.QbII_16)
        Me.fra_bII.Controls.Add(Me.QbII_11)
        Me.fra_bII.Controls.Add(Me.QbII_12)
        Me.fra_bII.Controls.Add(Me.QbII_15)
        Me.fra_bII.Controls.Add(Me.QbII_14)
        Me.fra_bII.Controls.Add(Me.QbII_13)
        Me.fra_bII.Controls.Add(Me.QbII_03)
        Me.fra_bII.Controls.Add(Me.QbII_02)
        Me.fra_bII.Controls.Add(Me.QbII_01)
        Me.fra_bII.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_bII.ForeColor = System.Drawing.Color.Black
        Me.fra_bII.Location = New System.Drawing.Point(10, 40)
        Me.fra_bII.Name = "fra_bII"
        Me.fra_bII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_bII.Size = New System.Drawing.Size(670, 705)
        Me.fra_bII.TabIndex = 30
        Me.fra_bII.TabStop = False
        Me.fra_bII.Text = "b.II - PROGETTAZIONE DEFINITIVA"
        '
        'QbII_07
        '
        Me.QbII_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_07.ForeColor = System.Drawing.Color.Blue
        Me.QbII_07.Location = New System.Drawing.Point(8, 175)
        Me.QbII_07.MantieniAltezza = True
        Me.QbII_07.Name = "QbII_07"
        Me.QbII_07.Size = New System.Drawing.Size(650, 17)
        Me.QbII_07.TabIndex = 28
        Me.QbII_07.Text = "QbII.07  - Rilievi planoaltimetrici (art. 24, comma 2, lettera c), D.P.R. 207/201" & _
            "0)."
        '
        'QbII_06
        '
        Me.QbII_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_06.ForeColor = System.Drawing.Color.Blue
        Me.QbII_06.Location = New System.Drawing.Point(8, 155)
        Me.QbII_06.MantieniAltezza = True
        Me.QbII_06.Name = "QbII_06"
        Me.QbII_06.Size = New System.Drawing.Size(650, 17)
        Me.QbII_06.TabIndex = 27
        Me.QbII_06.Text = "QbII.06  - Studio di inserimento urbanistico (art. 24, comma 2, lettera c), D.P.R" & _
            ". 207/2010)."
        '
        'QbII_05
        '
        Me.QbII_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_05.ForeColor = System.Drawing.Color.Blue
        Me.QbII_05.Location = New System.Drawing.Point(8, 122)
        Me.QbII_05.MantieniAltezza = True
        Me.QbII_05.Name = "QbII_05"
        Me.QbII_05.Size = New System.Drawing.Size(650, 30)
        Me.QbII_05.TabIndex = 26
        Me.QbII_05.Text = "QbII.05  - Elenco prezzi unitari ed eventuale analisi. Computo metrico estimativo" & _
            ". Quadro economico (art. 24, comma 2, lettere l), m) e o)  D.P.R. 207/2010)."
        '
        'QbII_25
        '
        Me.QbII_25.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_25.ForeColor = System.Drawing.Color.Blue
        Me.QbII_25.Location = New System.Drawing.Point(6, 613)
        Me.QbII_25.MantieniAltezza = True
        Me.QbII_25.Name = "QbII_25"
        Me.QbII_25.Size = New System.Drawing.Size(650, 17)
        Me.QbII_25.TabIndex = 25
        Me.QbII_25.Text = "QbII.25  - Piano di monitoraggio ambientale (art. 164 D.Lgs 163/2006 - art. 10, c" & _
            "omma 3, allegato XXI)."
        '
        'QbII_27
        '
        Me.QbII_27.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_27.ForeColor = System.Drawing.Color.Blue
        Me.QbII_27.Location = New System.Drawing.Point(6, 667)
        Me.QbII_27.MantieniAltezza = True
        Me.QbII_27.Name = "QbII_27"
        Me.QbII_27.Size = New System.Drawing.Size(650, 30)
        Me.QbII_27.TabIndex = 24
        Me.QbII_27.Text = "QbII.27  - Supporto al RUP: verifica della progettazione definitiva (art. 49 D.P." & _
            "R. 207/2010 - art. 164, D.Lgs 163/2006 - art. 30, allegato XXI)."
        '
        'QbII_26
        '
        Me.QbII_26.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_26.ForeColor = System.Drawing.Color.Blue
        Me.QbII_26.Location = New System.Drawing.Point(6, 633)
        Me.QbII_26.MantieniAltezza = True
        Me.QbII_26.Name = "QbII_26"
        Me.QbII_26.Size = New System.Drawing.Size(650, 30)
        Me.QbII_26.TabIndex = 23
        Me.QbII_26.Text = "QbII.26  - Supporto al RUP: supervisione e coordinamento della progettazione defi" & _
            "nitiva ( art. 10, comma 1, lettere f), o), p), q), D.P.R. 207/2010)."
        '
        'QbII_24
        '
        Me.QbII_24.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_24.ForeColor = System.Drawing.Color.Blue
        Me.QbII_24.Location = New System.Drawing.Point(6, 593)
        Me.QbII_24.MantieniAltezza = True
        Me.QbII_24.Name = "QbII_24"
        Me.QbII_24.Size = New System.Drawing.Size(650, 17)
        Me.QbII_24.TabIndex = 22
        Me.QbII_24.Text = "QbII.24  - Studio di impatto ambientale o di fattibilità ambientale (VIA-VAS-AIA)" & _
            " - (art. 24, comma 2, lettera e) D.P.R. 207/2010)."
        '
        'QbII_23
        '
        Me.QbII_23.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_23.ForeColor = System.Drawing.Color.Blue
        Me.QbII_23.Location = New System.Drawing.Point(6, 560)
        Me.QbII_23.MantieniAltezza = True
        Me.QbII_23.Name = "QbII_23"
        Me.QbII_23.Size = New System.Drawing.Size(650, 30)
        Me.QbII_23.TabIndex = 21
        Me.QbII_23.Text = "QbII.23  - Aggiornamento delle prime indicazioni e prescrizioni per la redazione d" & _
            "el PSC (art. 24 comma 2, lettera n) D.P.R. 207/2010)."
        '
        'QbII_22
        '
        Me.QbII_22.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_22.ForeColor = System.Drawing.Color.Blue
        Me.QbII_22.Location = New System.Drawing.Point(6, 540)
        Me.QbII_22.MantieniAltezza = True
        Me.QbII_22.Name = "QbII_22"
        Me.QbII_22.Size = New System.Drawing.Size(650, 17)
        Me.QbII_22.TabIndex = 20
        Me.QbII_22.Text = "QbII.22  - Diagnosi energetica edifici esistenti ( ex Legge 10/91 e s.m.i.) degli " & _
            "edifici esistenti esclusi i rilievi e le indagini."
        '
        'QbII_21
        '
        Me.QbII_21.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_21.ForeColor = System.Drawing.Color.Blue
        Me.QbII_21.Location = New System.Drawing.Point(6, 520)
        Me.QbII_21.MantieniAltezza = True
        Me.QbII_21.Name = "QbII_21"
        Me.QbII_21.Size = New System.Drawing.Size(650, 17)
        Me.QbII_21.TabIndex = 19
        Me.QbII_21.Text = "QbII.21  - Relazione energetica. ( ex Legge 10/91 e s.m.i.)"
        '
        'QbII_04
        '
        Me.QbII_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_04.ForeColor = System.Drawing.Color.Blue
        Me.QbII_04.Location = New System.Drawing.Point(8, 102)
        Me.QbII_04.MantieniAltezza = True
        Me.QbII_04.Name = "QbII_04"
        Me.QbII_04.Size = New System.Drawing.Size(650, 17)
        Me.QbII_04.TabIndex = 18
        Me.QbII_04.Text = "QbII.04  - Piano particellare di esproprio (art. 24, comma 2, lettera g) D.P.R. 20" & _
            "7/2010)."
        '
        'QbII_08
        '
        Me.QbII_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_08.ForeColor = System.Drawing.Color.Blue
        Me.QbII_08.Location = New System.Drawing.Point(8, 195)
        Me.QbII_08.MantieniAltezza = True
        Me.QbII_08.Name = "QbII_08"
        Me.QbII_08.Size = New System.Drawing.Size(650, 30)
        Me.QbII_08.TabIndex = 17
        Me.QbII_08.Text = "QbII.08  - Schema di contratto. Capitolato speciale di appalto (art. 24 comma 3 D" & _
            ".P.R. 207/2010 - art. 164 D.Lgs 163/2006 - art. 8 allegato XXI)."
        '
        'QbII_09
        '
        Me.QbII_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_09.ForeColor = System.Drawing.Color.Blue
        Me.QbII_09.Location = New System.Drawing.Point(6, 228)
        Me.QbII_09.MantieniAltezza = True
        Me.QbII_09.Name = "QbII_09"
        Me.QbII_09.Size = New System.Drawing.Size(650, 17)
        Me.QbII_09.TabIndex = 16
        Me.QbII_09.Text = "QbII.09  - Relazione geotecnica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_20
        '
        Me.QbII_20.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_20.ForeColor = System.Drawing.Color.Blue
        Me.QbII_20.Location = New System.Drawing.Point(6, 500)
        Me.QbII_20.MantieniAltezza = True
        Me.QbII_20.Name = "QbII_20"
        Me.QbII_20.Size = New System.Drawing.Size(650, 17)
        Me.QbII_20.TabIndex = 15
        Me.QbII_20.Text = "QbII.20  - Elaborati e relazioni per requisiti acustici ( legge 447/95 - d.p.c.m. " & _
            "512/97)"
        '
        'QbII_19
        '
        Me.QbII_19.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_19.ForeColor = System.Drawing.Color.Blue
        Me.QbII_19.Location = New System.Drawing.Point(6, 480)
        Me.QbII_19.MantieniAltezza = True
        Me.QbII_19.Name = "QbII_19"
        Me.QbII_19.Size = New System.Drawing.Size(650, 17)
        Me.QbII_19.TabIndex = 14
        Me.QbII_19.Text = "QbII.19  - Relazione paesaggistica (  d.lgs- 42/2004)."
        '
        'QbII_18
        '
        Me.QbII_18.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_18.ForeColor = System.Drawing.Color.Blue
        Me.QbII_18.Location = New System.Drawing.Point(6, 460)
        Me.QbII_18.MantieniAltezza = True
        Me.QbII_18.Name = "QbII_18"
        Me.QbII_18.Size = New System.Drawing.Size(650, 17)
        Me.QbII_18.TabIndex = 13
        Me.QbII_18.Text = "QbII.18  - Elaborati di progettazione antincendio ( d.m.  16/02/1982)."
        '
        'QbII_10
        '
        Me.QbII_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_10.ForeColor = System.Drawing.Color.Blue
        Me.QbII_10.Location = New System.Drawing.Point(6, 248)
        Me.QbII_10.MantieniAltezza = True
        Me.QbII_10.Name = "QbII_10"
        Me.QbII_10.Size = New System.Drawing.Size(650, 17)
        Me.QbII_10.TabIndex = 12
        Me.QbII_10.Text = "QbII.10  - Relazione idrologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_17
        '
        Me.QbII_17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_17.ForeColor = System.Drawing.Color.Blue
        Me.QbII_17.Location = New System.Drawing.Point(6, 427)
        Me.QbII_17.MantieniAltezza = True
        Me.QbII_17.Name = "QbII_17"
        Me.QbII_17.Size = New System.Drawing.Size(650, 30)
        Me.QbII_17.TabIndex = 11
        Me.QbII_17.Text = "QbII.17  -  Progettazione integrale e coordinata- Integrazione delle prestazioni " & _
            "specialistiche ( art. 90, comma 7, d.lgs 163/2006 - art. 3 comma 1 lettera m) D.P" & _
            ".R. 207/2010)."
        '
        'QbII_16
        '
        Me.QbII_16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_16.ForeColor = System.Drawing.Color.Blue
        Me.QbII_16.Location = New System.Drawing.Point(6, 394)
        Me.QbII_16.MantieniAltezza = True
        Me.QbII_16.Name = "QbII_16"
        Me.QbII_16.Size = New System.Drawing.Size(650, 30)
        Me.QbII_16.TabIndex = 10
        Me.QbII_16.Text = "QbII.16  - Verifica sismica delle strutture esistenti e individuazione delle caren" & _
            "ze strutturali (art. 26, comma 1 D.P.R. 207/2010 - Norme Tecniche per le Costruz" & _
            "ioni)."
        '
        'QbII_11
        '
        Me.QbII_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_11.ForeColor = System.Drawing.Color.Blue
        Me.QbII_11.Location = New System.Drawing.Point(6, 268)
        Me.QbII_11.MantieniAltezza = True
        Me.QbII_11.Name = "QbII_11"
        Me.QbII_11.Size = New System.Drawing.Size(650, 17)
        Me.QbII_11.TabIndex = 9
        Me.QbII_11.Text = "QbII.11  - Relazione idraulica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_12
        '
        Me.QbII_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_12.ForeColor = System.Drawing.Color.Blue
        Me.QbII_12.Location = New System.Drawing.Point(6, 288)
        Me.QbII_12.MantieniAltezza = True
        Me.QbII_12.Name = "QbII_12"
        Me.QbII_12.Size = New System.Drawing.Size(650, 17)
        Me.QbII_12.TabIndex = 8
        Me.QbII_12.Text = "QbII.12  - Relazione sismica e sulle strutture (art. 26, comma 1, D.P.R. 207/2010)" & _
            "."
        '
        'QbII_15
        '
        Me.QbII_15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_15.ForeColor = System.Drawing.Color.Blue
        Me.QbII_15.Location = New System.Drawing.Point(6, 361)
        Me.QbII_15.MantieniAltezza = True
        Me.QbII_15.Name = "QbII_15"
        Me.QbII_15.Size = New System.Drawing.Size(650, 30)
        Me.QbII_15.TabIndex = 7
        Me.QbII_15.Text = "QbII.15  - Relazione sulle indagini dei materiali e delle strutture per edifici es" & _
            "istenti (art. 26, comma 1 D.P.R. 207/2010 - Norme Tecniche per le Costruzioni)."
        '
        'QbII_14
        '
        Me.QbII_14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_14.ForeColor = System.Drawing.Color.Blue
        Me.QbII_14.Location = New System.Drawing.Point(6, 328)
        Me.QbII_14.MantieniAltezza = True
        Me.QbII_14.Name = "QbII_14"
        Me.QbII_14.Size = New System.Drawing.Size(650, 30)
        Me.QbII_14.TabIndex = 6
        Me.QbII_14.Text = "QbII.14  - Analisi storico critica e relazione sulle strutture esistenti (art. 26" & _
            ", comma 1 D.P.R. 207/2010 e Norme Tecniche sulle Costruzioni)."
        '
        'QbII_13
        '
        Me.QbII_13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_13.ForeColor = System.Drawing.Color.Blue
        Me.QbII_13.Location = New System.Drawing.Point(8, 308)
        Me.QbII_13.MantieniAltezza = True
        Me.QbII_13.Name = "QbII_13"
        Me.QbII_13.Size = New System.Drawing.Size(650, 17)
        Me.QbII_13.TabIndex = 5
        Me.QbII_13.Text = "QbII.13  - Relazione geologica (art. 26, comma 1, D.P.R. 207/2010)."
        '
        'QbII_03
        '
        Me.QbII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_03.ForeColor = System.Drawing.Color.Blue
        Me.QbII_03.Location = New System.Drawing.Point(8, 82)
        Me.QbII_03.MantieniAltezza = True
        Me.QbII_03.Name = "QbII_03"
        Me.QbII_03.Size = New System.Drawing.Size(650, 17)
        Me.QbII_03.TabIndex = 4
        Me.QbII_03.Text = "QbII.03  - Disciplinare descrittivo e prestazionale (art. 24 comma 2, lettera g) " & _
            "D.P.R. 207/2010)."
        '
        'QbII_02
        '
        Me.QbII_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_02.ForeColor = System.Drawing.Color.Blue
        Me.QbII_02.Location = New System.Drawing.Point(8, 62)
        Me.QbII_02.MantieniAltezza = True
        Me.QbII_02.Name = "QbII_02"
        Me.QbII_02.Size = New System.Drawing.Size(650, 17)
        Me.QbII_02.TabIndex = 3
        Me.QbII_02.Text = "QbII.02  - Rilievo dei manufatti (art. 243, comma 1, lettere c) D.P.R. 207/2010 - " & _
            "art. 28 D.P.R. 207/2010)."
        '
        'QbII_01
        '
        Me.QbII_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbII_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbII_01.ForeColor = System.Drawing.Color.Blue
        Me.QbII_01.Location = New System.Drawing.Point(8, 16)
        Me.QbII_01.MantieniAltezza = True
        Me.QbII_01.Name = "QbII_01"
        Me.QbII_01.Size = New System.Drawing.Size(650, 43)
        Me.QbII_01.TabIndex = 2
        Me.QbII_01.Text = resources.GetString("QbII_01.Text")
        '
        'TabPage_b3
        '
        Me.TabPage_b3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_b3.Controls.Add(Me.Label_bIII)
        Me.TabPage_b3.Controls.Add(Me.fra_bIII)
        Me.TabPage_b3.ForeColor = System.Drawing.Color.Black
        Me.TabPage_b3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_b3.Name = "TabPage_b3"
        Me.TabPage_b3.Size = New System.Drawing.Size(692, 753)
        Me.TabPage_b3.TabIndex = 4
        Me.TabPage_b3.Text = "   bIII   "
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
        Me.fra_bIII.Size = New System.Drawing.Size(670, 320)
        Me.fra_bIII.TabIndex = 32
        Me.fra_bIII.TabStop = False
        Me.fra_bIII.Text = "b.III - PROGETTAZIONE ESECUTIVA"
        '
        'QbIII_11
        '
        Me.QbIII_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_11.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_11.Location = New System.Drawing.Point(6, 286)
        Me.QbIII_11.MantieniAltezza = True
        Me.QbIII_11.Name = "QbIII_11"
        Me.QbIII_11.Size = New System.Drawing.Size(650, 31)
        Me.QbIII_11.TabIndex = 12
        Me.QbIII_11.Text = "QbIII.11  - Supporto al RUP: per la validazione del progetto (art 55 D.P.R. 207/2" & _
            "010 - art 164 D.Lgs 163/2006 - art. 35 allegato XXI)."
        '
        'QbIII_10
        '
        Me.QbIII_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_10.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_10.Location = New System.Drawing.Point(6, 252)
        Me.QbIII_10.MantieniAltezza = True
        Me.QbIII_10.Name = "QbIII_10"
        Me.QbIII_10.Size = New System.Drawing.Size(650, 33)
        Me.QbIII_10.TabIndex = 11
        Me.QbIII_10.Text = "QbIII.10  - Supporto al RUP: per la programmazione e progettazione apppalto (art. " & _
            "10, comma 1, lettere h), i) m), s) D.P:R. 207/2010)."
        '
        'QbIII_09
        '
        Me.QbIII_09.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_09.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_09.Location = New System.Drawing.Point(8, 216)
        Me.QbIII_09.MantieniAltezza = True
        Me.QbIII_09.Name = "QbIII_09"
        Me.QbIII_09.Size = New System.Drawing.Size(650, 35)
        Me.QbIII_09.TabIndex = 10
        Me.QbIII_09.Text = "QbIII.09  -Supporto al RUP: per la verifica della progettazione esecutiva (art. 49" & _
            " D.P.R. 207/2010 - art. 164 D.Lgs 163/2006 - art. 30, allegato XXI)."
        '
        'QbIII_07
        '
        Me.QbIII_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_07.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_07.Location = New System.Drawing.Point(8, 162)
        Me.QbIII_07.MantieniAltezza = True
        Me.QbIII_07.Name = "QbIII_07"
        Me.QbIII_07.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_07.TabIndex = 9
        Me.QbIII_07.Text = "QbIII.07  - Piano di sicurezza e coordinamento (art 33 comma 1, lettera f) D.P.R." & _
            " 207/2010)."
        '
        'QbIII_08
        '
        Me.QbIII_08.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_08.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_08.Location = New System.Drawing.Point(8, 181)
        Me.QbIII_08.MantieniAltezza = True
        Me.QbIII_08.Name = "QbIII_08"
        Me.QbIII_08.Size = New System.Drawing.Size(650, 34)
        Me.QbIII_08.TabIndex = 8
        Me.QbIII_08.Text = "QbIII.08  - Supporto al RUP: per la supervisione e coordinamento della progettazi" & _
            "one esecutiva (art 10, comma 1, lettere f), o), p) D.P.R. 207/2010)"
        '
        'QbIII_06
        '
        Me.QbIII_06.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_06.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_06.Location = New System.Drawing.Point(8, 143)
        Me.QbIII_06.MantieniAltezza = True
        Me.QbIII_06.Name = "QbIII_06"
        Me.QbIII_06.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_06.TabIndex = 7
        Me.QbIII_06.Text = "QbIII.06  - Progettazione integrale e coordinata- Integrazione delle prestazioni s" & _
            "pecialistiche ( art. 90, comma 7, d.lgs 163/2006)"
        '
        'QbIII_05
        '
        Me.QbIII_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_05.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_05.Location = New System.Drawing.Point(8, 124)
        Me.QbIII_05.MantieniAltezza = True
        Me.QbIII_05.Name = "QbIII_05"
        Me.QbIII_05.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_05.TabIndex = 6
        Me.QbIII_05.Text = "QbIII.05  - Piano di manutenzione dell'opera (art. 33, comma 1 lettera e), D.P.R. " & _
            "207/2010)"
        '
        'QbIII_04
        '
        Me.QbIII_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_04.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_04.Location = New System.Drawing.Point(8, 105)
        Me.QbIII_04.MantieniAltezza = True
        Me.QbIII_04.Name = "QbIII_04"
        Me.QbIII_04.Size = New System.Drawing.Size(650, 18)
        Me.QbIII_04.TabIndex = 5
        Me.QbIII_04.Text = "QbIII.04  -Schema di contratto, capitolato speciale di appalto, cronoprogramma (" & _
            "art 33, comma 1 lettere l) h) , D.P.R. 207/2010)"
        '
        'QbIII_03
        '
        Me.QbIII_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QbIII_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QbIII_03.ForeColor = System.Drawing.Color.Blue
        Me.QbIII_03.Location = New System.Drawing.Point(8, 70)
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
        Me.QbIII_02.Location = New System.Drawing.Point(8, 51)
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
        Me.TabPage_c.Controls.Add(Me.fra_cI)
        Me.TabPage_c.Controls.Add(Me.Label_c)
        Me.TabPage_c.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_c.Name = "TabPage_c"
        Me.TabPage_c.Size = New System.Drawing.Size(692, 753)
        Me.TabPage_c.TabIndex = 5
        Me.TabPage_c.Text = "   c"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1_addetti)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label2_addetti)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 470)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 145)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Consistenza Ufficio di direzione"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(446, 72)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(64, 22)
        Me.NumericUpDown3.TabIndex = 40
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(432, 22)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Addetti dell'ufficio di direzione con qualifica di direttore operativo 'GEOLOGO':"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1_addetti
        '
        Me.Label1_addetti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_addetti.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1_addetti.Location = New System.Drawing.Point(8, 16)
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
        'fra_cI
        '
        Me.fra_cI.BackColor = System.Drawing.Color.Transparent
        Me.fra_cI.Controls.Add(Me.QcI_05_01)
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
        Me.fra_cI.Size = New System.Drawing.Size(670, 399)
        Me.fra_cI.TabIndex = 33
        Me.fra_cI.TabStop = False
        Me.fra_cI.Text = "c.I - ESECUZIONE DEI LAVORI"
        '
        'QcI_05_01
        '
        Me.QcI_05_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_05_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_05_01.ForeColor = System.Drawing.Color.Blue
        Me.QcI_05_01.Location = New System.Drawing.Point(6, 160)
        Me.QcI_05_01.MantieniAltezza = True
        Me.QcI_05_01.Name = "QcI_05_01"
        Me.QcI_05_01.Size = New System.Drawing.Size(650, 32)
        Me.QcI_05_01.TabIndex = 17
        Me.QcI_05_01.Text = "QcI.05.01  - Ufficio della direzione lavori, per ogni addetto con qualifica di di" & _
            "rettore operativo 'GEOLOGO' ( art. 149, D.P.R. 207/2010)."
        '
        'QcI_12
        '
        Me.QcI_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_12.ForeColor = System.Drawing.Color.Blue
        Me.QcI_12.Location = New System.Drawing.Point(6, 328)
        Me.QcI_12.MantieniAltezza = True
        Me.QcI_12.Name = "QcI_12"
        Me.QcI_12.Size = New System.Drawing.Size(650, 18)
        Me.QcI_12.TabIndex = 16
        Me.QcI_12.Text = "QcI.12  - Coordinamento della sicurezza in esecuzione. (art. 151, D.P.R. 207/2010)"
        '
        'QcI_11
        '
        Me.QcI_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_11.ForeColor = System.Drawing.Color.Blue
        Me.QcI_11.Location = New System.Drawing.Point(6, 306)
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
        Me.QcI_10.Location = New System.Drawing.Point(6, 284)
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
        Me.QcI_09.Location = New System.Drawing.Point(6, 262)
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
        Me.QcI_13.Location = New System.Drawing.Point(6, 350)
        Me.QcI_13.MantieniAltezza = True
        Me.QcI_13.Name = "QcI_13"
        Me.QcI_13.Size = New System.Drawing.Size(650, 38)
        Me.QcI_13.TabIndex = 12
        Me.QcI_13.Text = "QcI.13  - Supporto al RUP: per la supervisione e coordinamento della D.L. e della " & _
            "C.S.E. (art. 10, comma 1, lettere l), n), r), t), u), v), z), aa), bb), cc), D.P.R" & _
            ". 207/2010)."
        '
        'QcI_07
        '
        Me.QcI_07.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_07.ForeColor = System.Drawing.Color.Blue
        Me.QcI_07.Location = New System.Drawing.Point(6, 218)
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
        Me.QcI_08.Location = New System.Drawing.Point(6, 240)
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
        Me.QcI_06.Location = New System.Drawing.Point(6, 196)
        Me.QcI_06.MantieniAltezza = True
        Me.QcI_06.Name = "QcI_06"
        Me.QcI_06.Size = New System.Drawing.Size(650, 18)
        Me.QcI_06.TabIndex = 7
        Me.QcI_06.Text = "QcI.06  - Ufficio della direzione lavori, per ogni addetto con qualifica di ispet" & _
            "tore di cantiere ( art. 150, D.P.R. 207/2010).."
        '
        'QcI_05
        '
        Me.QcI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_05.ForeColor = System.Drawing.Color.Blue
        Me.QcI_05.Location = New System.Drawing.Point(6, 138)
        Me.QcI_05.MantieniAltezza = True
        Me.QcI_05.Name = "QcI_05"
        Me.QcI_05.Size = New System.Drawing.Size(650, 18)
        Me.QcI_05.TabIndex = 6
        Me.QcI_05.Text = "QcI.05  - Ufficio della direzione lavori, per ogni addetto con qualifica di diret" & _
            "tore operativo ( art. 149, D.P.R. 207/2010)."
        '
        'QcI_04
        '
        Me.QcI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_04.ForeColor = System.Drawing.Color.Blue
        Me.QcI_04.Location = New System.Drawing.Point(6, 116)
        Me.QcI_04.MantieniAltezza = True
        Me.QcI_04.Name = "QcI_04"
        Me.QcI_04.Size = New System.Drawing.Size(650, 18)
        Me.QcI_04.TabIndex = 5
        Me.QcI_04.Text = "QcI.04  - Coordinamento e supervisione dell'ufficio di direzione lavori (art. 148" & _
            ", comma 2, D.P.R. 207/2010)."
        '
        'QcI_03
        '
        Me.QcI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_03.ForeColor = System.Drawing.Color.Blue
        Me.QcI_03.Location = New System.Drawing.Point(6, 78)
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
        Me.QcI_02.Location = New System.Drawing.Point(8, 38)
        Me.QcI_02.MantieniAltezza = True
        Me.QcI_02.Name = "QcI_02"
        Me.QcI_02.Size = New System.Drawing.Size(650, 36)
        Me.QcI_02.TabIndex = 3
        Me.QcI_02.Text = "QcI.02  - Liquidazione ( art. 194, comma 1, D.P.R. 207/2010). - Rendicontazioni e " & _
            "liquidazione tecnico contabile (Reg. CE 1698/2005 e s.m.i.)"
        '
        'QcI_01
        '
        Me.QcI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QcI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcI_01.ForeColor = System.Drawing.Color.Blue
        Me.QcI_01.Location = New System.Drawing.Point(8, 16)
        Me.QcI_01.MantieniAltezza = True
        Me.QcI_01.Name = "QcI_01"
        Me.QcI_01.Size = New System.Drawing.Size(650, 18)
        Me.QcI_01.TabIndex = 2
        Me.QcI_01.Text = "QcI.01  - Direzione Lavori, assistenza al collaudo, prove d'accettazione ( art. 1" & _
            "48, D.P.R. 207/2010)."
        '
        'Label_c
        '
        Me.Label_c.AutoSize = True
        Me.Label_c.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_c.Location = New System.Drawing.Point(15, 20)
        Me.Label_c.Name = "Label_c"
        Me.Label_c.Size = New System.Drawing.Size(197, 16)
        Me.Label_c.TabIndex = 23
        Me.Label_c.Text = "DIREZIONE DELL'ESECUZIONE"
        '
        'TabPage_d
        '
        Me.TabPage_d.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_d.Controls.Add(Me.fra_dI)
        Me.TabPage_d.Controls.Add(Me.Label_d)
        Me.TabPage_d.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_d.Name = "TabPage_d"
        Me.TabPage_d.Size = New System.Drawing.Size(692, 753)
        Me.TabPage_d.TabIndex = 6
        Me.TabPage_d.Text = "    d"
        '
        'fra_dI
        '
        Me.fra_dI.BackColor = System.Drawing.Color.Transparent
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
        'QdI_05
        '
        Me.QdI_05.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_05.ForeColor = System.Drawing.Color.Blue
        Me.QdI_05.Location = New System.Drawing.Point(8, 106)
        Me.QdI_05.MantieniAltezza = True
        Me.QdI_05.Name = "QdI_05"
        Me.QdI_05.Size = New System.Drawing.Size(650, 18)
        Me.QdI_05.TabIndex = 7
        Me.QdI_05.Text = "QdI.05  - Attestato di certificazione energetica (art 6 d.lgs. 311/2006), esclusa " & _
            "diagnosi energetica."
        '
        'QdI_04
        '
        Me.QdI_04.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_04.ForeColor = System.Drawing.Color.Blue
        Me.QdI_04.Location = New System.Drawing.Point(8, 82)
        Me.QdI_04.MantieniAltezza = True
        Me.QdI_04.Name = "QdI_04"
        Me.QdI_04.Size = New System.Drawing.Size(650, 18)
        Me.QdI_04.TabIndex = 6
        Me.QdI_04.Text = "QdI.04  - Collaudo tecnico-funzionale degli impianti (d.m. 22/01/2008 n° 37)."
        '
        'QdI_03
        '
        Me.QdI_03.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QdI_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QdI_03.ForeColor = System.Drawing.Color.Blue
        Me.QdI_03.Location = New System.Drawing.Point(8, 58)
        Me.QdI_03.MantieniAltezza = True
        Me.QdI_03.Name = "QdI_03"
        Me.QdI_03.Size = New System.Drawing.Size(650, 18)
        Me.QdI_03.TabIndex = 5
        Me.QdI_03.Text = "QdI.03  - Collaudo statico (Capitolo 9 d.m. 14/01/2008)."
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
        'TabPage_e
        '
        Me.TabPage_e.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage_e.Controls.Add(Me.fra_EI)
        Me.TabPage_e.Controls.Add(Me.Label1)
        Me.TabPage_e.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_e.Name = "TabPage_e"
        Me.TabPage_e.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_e.Size = New System.Drawing.Size(692, 753)
        Me.TabPage_e.TabIndex = 7
        Me.TabPage_e.Text = "    e"
        '
        'fra_EI
        '
        Me.fra_EI.BackColor = System.Drawing.Color.Transparent
        Me.fra_EI.Controls.Add(Me.QeI_02)
        Me.fra_EI.Controls.Add(Me.QeI_01)
        Me.fra_EI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra_EI.ForeColor = System.Drawing.Color.Black
        Me.fra_EI.Location = New System.Drawing.Point(16, 53)
        Me.fra_EI.Name = "fra_EI"
        Me.fra_EI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra_EI.Size = New System.Drawing.Size(670, 114)
        Me.fra_EI.TabIndex = 27
        Me.fra_EI.TabStop = False
        Me.fra_EI.Text = "e.I - MONITORAGGI"
        '
        'QeI_02
        '
        Me.QeI_02.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QeI_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QeI_02.ForeColor = System.Drawing.Color.Blue
        Me.QeI_02.Location = New System.Drawing.Point(8, 54)
        Me.QeI_02.MantieniAltezza = True
        Me.QeI_02.Name = "QeI_02"
        Me.QeI_02.Size = New System.Drawing.Size(650, 43)
        Me.QeI_02.TabIndex = 3
        Me.QeI_02.Text = resources.GetString("QeI_02.Text")
        '
        'QeI_01
        '
        Me.QeI_01.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.QeI_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QeI_01.ForeColor = System.Drawing.Color.Blue
        Me.QeI_01.Location = New System.Drawing.Point(8, 16)
        Me.QeI_01.MantieniAltezza = True
        Me.QeI_01.Name = "QeI_01"
        Me.QeI_01.Size = New System.Drawing.Size(650, 32)
        Me.QeI_01.TabIndex = 2
        Me.QeI_01.Text = "QeI.01  - Monotoraggi ambientali, naturalistici, fitoiatrici, faunistici, agronom" & _
            "ici, zootecnici (artt. 18/28 Parte III all.1-All.7 d.Lgs.152/2006"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(19, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "MONITORAGGI"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(292, 802)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 74
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'fra_a0_abitanti
        '
        Me.fra_a0_abitanti.Controls.Add(Me.bnNumeroAbitanti)
        Me.fra_a0_abitanti.ForeColor = System.Drawing.Color.Black
        Me.fra_a0_abitanti.Location = New System.Drawing.Point(232, 233)
        Me.fra_a0_abitanti.Name = "fra_a0_abitanti"
        Me.fra_a0_abitanti.Size = New System.Drawing.Size(229, 59)
        Me.fra_a0_abitanti.TabIndex = 38
        Me.fra_a0_abitanti.TabStop = False
        Me.fra_a0_abitanti.Text = "Numero Abitanti"
        '
        'bnNumeroAbitanti
        '
        Me.bnNumeroAbitanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.bnNumeroAbitanti.ColoreFocus = System.Drawing.Color.Ivory
        Me.bnNumeroAbitanti.ConsentiZero = True
        Me.bnNumeroAbitanti.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnNumeroAbitanti.Location = New System.Drawing.Point(23, 24)
        Me.bnNumeroAbitanti.MantieniColore = False
        Me.bnNumeroAbitanti.Multiline = True
        Me.bnNumeroAbitanti.Name = "bnNumeroAbitanti"
        Me.bnNumeroAbitanti.NumeroCifreDecimali = 0
        Me.bnNumeroAbitanti.SempreDecimali = True
        Me.bnNumeroAbitanti.Size = New System.Drawing.Size(183, 25)
        Me.bnNumeroAbitanti.TabIndex = 0
        Me.bnNumeroAbitanti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.bnNumeroAbitanti.Valore = 0.0R
        Me.bnNumeroAbitanti.ValoreMassimo = 50000000.0R
        Me.bnNumeroAbitanti.ValoreMinimo = 0.0R
        '
        'PIA_5_C_FasiPrestazionali_143
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(724, 844)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "PIA_5_C_FasiPrestazionali_143"
        Me.Text = "FASI PRESTAZIONALI inerenti il LOTTO"
        Me.TabControl1.ResumeLayout(False)
        Me.Tabpage_a0.ResumeLayout(False)
        Me.fra_a0.ResumeLayout(False)
        Me.TabPage_a.ResumeLayout(False)
        Me.fra_APP.ResumeLayout(False)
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
        Me.fra_bIII.ResumeLayout(False)
        Me.TabPage_c.ResumeLayout(False)
        Me.TabPage_c.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra_cI.ResumeLayout(False)
        Me.TabPage_d.ResumeLayout(False)
        Me.TabPage_d.PerformLayout()
        Me.fra_dI.ResumeLayout(False)
        Me.TabPage_e.ResumeLayout(False)
        Me.TabPage_e.PerformLayout()
        Me.fra_EI.ResumeLayout(False)
        Me.fra_a0_abitanti.ResumeLayout(False)
        Me.fra_a0_abitanti.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
