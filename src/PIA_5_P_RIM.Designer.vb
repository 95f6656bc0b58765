Partial Class PIA_5_P_RIM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MaggiorazioneVincolo = New System.Windows.Forms.CheckBox
        Me.tcDATI = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MaggBREGa6 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa5 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa4 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa3 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa2 = New BoxNumerico.BoxNumerico
        Me.MaggBREGa1 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa2 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa6 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa5 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa4 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa3 = New BoxNumerico.BoxNumerico
        Me.PiantaREGa1 = New BoxNumerico.BoxNumerico
        Me.MaggAREGa6 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa5 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa4 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa3 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa2 = New System.Windows.Forms.CheckBox
        Me.MaggAREGa1 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumeroAltriPiani = New BoxNumerico.BoxNumerico
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.MaggBIRRa6 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa5 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa4 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa3 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa2 = New BoxNumerico.BoxNumerico
        Me.MaggBIRRa1 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa6 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa5 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa4 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa3 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa2 = New BoxNumerico.BoxNumerico
        Me.PiantaIRRa1 = New BoxNumerico.BoxNumerico
        Me.MaggAIRRa1 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa2 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa3 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa4 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa5 = New System.Windows.Forms.CheckBox
        Me.MaggAIRRa6 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fraPIANTASEMPLICE = New System.Windows.Forms.GroupBox
        Me.MaggBREG6 = New BoxNumerico.BoxNumerico
        Me.MaggBREG5 = New BoxNumerico.BoxNumerico
        Me.MaggBREG4 = New BoxNumerico.BoxNumerico
        Me.MaggBREG3 = New BoxNumerico.BoxNumerico
        Me.MaggBREG2 = New BoxNumerico.BoxNumerico
        Me.MaggBREG1 = New BoxNumerico.BoxNumerico
        Me.PiantaREG2 = New BoxNumerico.BoxNumerico
        Me.PiantaREG6 = New BoxNumerico.BoxNumerico
        Me.PiantaREG5 = New BoxNumerico.BoxNumerico
        Me.PiantaREG4 = New BoxNumerico.BoxNumerico
        Me.PiantaREG3 = New BoxNumerico.BoxNumerico
        Me.PiantaREG1 = New BoxNumerico.BoxNumerico
        Me.MaggAREG6 = New System.Windows.Forms.CheckBox
        Me.MaggAREG5 = New System.Windows.Forms.CheckBox
        Me.MaggAREG4 = New System.Windows.Forms.CheckBox
        Me.MaggAREG3 = New System.Windows.Forms.CheckBox
        Me.MaggAREG2 = New System.Windows.Forms.CheckBox
        Me.MaggAREG1 = New System.Windows.Forms.CheckBox
        Me.lblPIANTE4 = New System.Windows.Forms.Label
        Me.lblPIANTE6 = New System.Windows.Forms.Label
        Me.lblPIANTE5 = New System.Windows.Forms.Label
        Me.lblPIANTE3 = New System.Windows.Forms.Label
        Me.fraSCALA = New System.Windows.Forms.GroupBox
        Me._lblSCALA_0 = New System.Windows.Forms.Label
        Me._lblSCALA_1 = New System.Windows.Forms.Label
        Me._lblSCALA_2 = New System.Windows.Forms.Label
        Me._lblSCALA_3 = New System.Windows.Forms.Label
        Me._lblSCALA_4 = New System.Windows.Forms.Label
        Me._lblSCALA_5 = New System.Windows.Forms.Label
        Me.fraPIANTACOMPLICATA = New System.Windows.Forms.GroupBox
        Me.MaggBIRR6 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR5 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR4 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR3 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR2 = New BoxNumerico.BoxNumerico
        Me.MaggBIRR1 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR6 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR5 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR4 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR3 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR2 = New BoxNumerico.BoxNumerico
        Me.PiantaIRR1 = New BoxNumerico.BoxNumerico
        Me.MaggAIRR1 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR2 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR3 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR4 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR5 = New System.Windows.Forms.CheckBox
        Me.MaggAIRR6 = New System.Windows.Forms.CheckBox
        Me.lblPIANTE9 = New System.Windows.Forms.Label
        Me.lblPIANTE11 = New System.Windows.Forms.Label
        Me.lblPIANTE12 = New System.Windows.Forms.Label
        Me.lblPIANTE10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.gbSezioniComplicate = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneASezioniIrRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBSezioniIRRegolare = New BoxNumerico.BoxNumerico
        Me.SezioniI = New BoxNumerico.BoxNumerico
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.gbSezioniRegolari = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.SezioniR = New BoxNumerico.BoxNumerico
        Me.MaggiorazioneASezioniRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBSezioniRegolare = New BoxNumerico.BoxNumerico
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MaggiorazioneAProspettiRegolare = New System.Windows.Forms.CheckBox
        Me.MaggiorazioneBProspettiIrregolare = New BoxNumerico.BoxNumerico
        Me.ProspettiR = New BoxNumerico.BoxNumerico
        Me.Label12 = New System.Windows.Forms.Label
        Me.nProspettiI = New BoxNumerico.BoxNumerico
        Me.MaggiorazioneBProspettiRegolare = New BoxNumerico.BoxNumerico
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.MaggiorazioneAProspettiIrregolare = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPROSPETTI7 = New System.Windows.Forms.Label
        Me.lblPROSPETTI1 = New System.Windows.Forms.Label
        Me.ProspettiI = New BoxNumerico.BoxNumerico
        Me.Label19 = New System.Windows.Forms.Label
        Me.nProspettiR = New BoxNumerico.BoxNumerico
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tcDATI.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraPIANTASEMPLICE.SuspendLayout()
        Me.fraSCALA.SuspendLayout()
        Me.fraPIANTACOMPLICATA.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbSezioniComplicate.SuspendLayout()
        Me.gbSezioniRegolari.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 616)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 78)
        Me.Panel1.TabIndex = 79
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(253, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 16)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "MAGGIORAZIONI"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(720, 17)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = " c  -  Rilievo di manufatti soggetti a vincolo (architettonico,archeologico,artist" & _
            "ico, storico)"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(720, 17)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = " b -  Rilievo aggiuntivo di impianti tecnologici complessi ( da parzializzare per s" & _
            "ingoli impianti in relazione alle specifiche situazioni)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(696, 17)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = " a  -  Rilievo aggiuntivo delle strutture"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(568, 92)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(176, 464)
        Me.GroupBox9.TabIndex = 100
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Percentuali singoli impianti"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 408)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label5"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox8.Controls.Add(Me.MaggiorazioneVincolo)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox8.Location = New System.Drawing.Point(568, 32)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 54)
        Me.GroupBox8.TabIndex = 99
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "MAGGIORAZIONE C"
        '
        'MaggiorazioneVincolo
        '
        Me.MaggiorazioneVincolo.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneVincolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneVincolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneVincolo.Location = New System.Drawing.Point(56, 32)
        Me.MaggiorazioneVincolo.Name = "MaggiorazioneVincolo"
        Me.MaggiorazioneVincolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneVincolo.Size = New System.Drawing.Size(17, 20)
        Me.MaggiorazioneVincolo.TabIndex = 54
        Me.MaggiorazioneVincolo.Text = "Check2"
        Me.MaggiorazioneVincolo.UseVisualStyleBackColor = False
        '
        'tcDATI
        '
        Me.tcDATI.Controls.Add(Me.TabPage1)
        Me.tcDATI.Controls.Add(Me.TabPage2)
        Me.tcDATI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcDATI.ItemSize = New System.Drawing.Size(48, 18)
        Me.tcDATI.Location = New System.Drawing.Point(16, 12)
        Me.tcDATI.Name = "tcDATI"
        Me.tcDATI.SelectedIndex = 0
        Me.tcDATI.Size = New System.Drawing.Size(536, 544)
        Me.tcDATI.TabIndex = 97
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(528, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PIANTE"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(8, 264)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(496, 248)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Altri PIANI"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.MaggBREGa6)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa5)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa4)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa3)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa2)
        Me.GroupBox5.Controls.Add(Me.MaggBREGa1)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa2)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa6)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa5)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa4)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa3)
        Me.GroupBox5.Controls.Add(Me.PiantaREGa1)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa6)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa5)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa4)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa3)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa2)
        Me.GroupBox5.Controls.Add(Me.MaggAREGa1)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox5.Location = New System.Drawing.Point(72, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(208, 216)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pianta di semplice disposizione e con ambienti in prevalenza regolari"
        '
        'MaggBREGa6
        '
        Me.MaggBREGa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa6.ConsentiZero = True
        Me.MaggBREGa6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa6.Location = New System.Drawing.Point(144, 184)
        Me.MaggBREGa6.MantieniColore = False
        Me.MaggBREGa6.Multiline = True
        Me.MaggBREGa6.Name = "MaggBREGa6"
        Me.MaggBREGa6.NumeroCifreDecimali = 2
        Me.MaggBREGa6.SempreDecimali = False
        Me.MaggBREGa6.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa6.TabIndex = 55
        Me.MaggBREGa6.Text = "0,00"
        Me.MaggBREGa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa6.Valore = 0
        Me.MaggBREGa6.ValoreMassimo = 30
        Me.MaggBREGa6.ValoreMinimo = 0
        '
        'MaggBREGa5
        '
        Me.MaggBREGa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa5.ConsentiZero = True
        Me.MaggBREGa5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa5.Location = New System.Drawing.Point(144, 160)
        Me.MaggBREGa5.MantieniColore = False
        Me.MaggBREGa5.Multiline = True
        Me.MaggBREGa5.Name = "MaggBREGa5"
        Me.MaggBREGa5.NumeroCifreDecimali = 2
        Me.MaggBREGa5.SempreDecimali = False
        Me.MaggBREGa5.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa5.TabIndex = 54
        Me.MaggBREGa5.Text = "0,00"
        Me.MaggBREGa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa5.Valore = 0
        Me.MaggBREGa5.ValoreMassimo = 30
        Me.MaggBREGa5.ValoreMinimo = 0
        '
        'MaggBREGa4
        '
        Me.MaggBREGa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa4.ConsentiZero = True
        Me.MaggBREGa4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa4.Location = New System.Drawing.Point(144, 136)
        Me.MaggBREGa4.MantieniColore = False
        Me.MaggBREGa4.Multiline = True
        Me.MaggBREGa4.Name = "MaggBREGa4"
        Me.MaggBREGa4.NumeroCifreDecimali = 2
        Me.MaggBREGa4.SempreDecimali = False
        Me.MaggBREGa4.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa4.TabIndex = 53
        Me.MaggBREGa4.Text = "0,00"
        Me.MaggBREGa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa4.Valore = 0
        Me.MaggBREGa4.ValoreMassimo = 30
        Me.MaggBREGa4.ValoreMinimo = 0
        '
        'MaggBREGa3
        '
        Me.MaggBREGa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa3.ConsentiZero = True
        Me.MaggBREGa3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa3.Location = New System.Drawing.Point(144, 112)
        Me.MaggBREGa3.MantieniColore = False
        Me.MaggBREGa3.Multiline = True
        Me.MaggBREGa3.Name = "MaggBREGa3"
        Me.MaggBREGa3.NumeroCifreDecimali = 2
        Me.MaggBREGa3.SempreDecimali = False
        Me.MaggBREGa3.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa3.TabIndex = 52
        Me.MaggBREGa3.Text = "0,00"
        Me.MaggBREGa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa3.Valore = 0
        Me.MaggBREGa3.ValoreMassimo = 30
        Me.MaggBREGa3.ValoreMinimo = 0
        '
        'MaggBREGa2
        '
        Me.MaggBREGa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa2.ConsentiZero = True
        Me.MaggBREGa2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa2.Location = New System.Drawing.Point(144, 88)
        Me.MaggBREGa2.MantieniColore = False
        Me.MaggBREGa2.Multiline = True
        Me.MaggBREGa2.Name = "MaggBREGa2"
        Me.MaggBREGa2.NumeroCifreDecimali = 2
        Me.MaggBREGa2.SempreDecimali = False
        Me.MaggBREGa2.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa2.TabIndex = 51
        Me.MaggBREGa2.Text = "0,00"
        Me.MaggBREGa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa2.Valore = 0
        Me.MaggBREGa2.ValoreMassimo = 30
        Me.MaggBREGa2.ValoreMinimo = 0
        '
        'MaggBREGa1
        '
        Me.MaggBREGa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREGa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREGa1.ConsentiZero = True
        Me.MaggBREGa1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREGa1.Location = New System.Drawing.Point(144, 64)
        Me.MaggBREGa1.MantieniColore = False
        Me.MaggBREGa1.Multiline = True
        Me.MaggBREGa1.Name = "MaggBREGa1"
        Me.MaggBREGa1.NumeroCifreDecimali = 2
        Me.MaggBREGa1.SempreDecimali = False
        Me.MaggBREGa1.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREGa1.TabIndex = 50
        Me.MaggBREGa1.Text = "0,00"
        Me.MaggBREGa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREGa1.Valore = 0
        Me.MaggBREGa1.ValoreMassimo = 30
        Me.MaggBREGa1.ValoreMinimo = 0
        '
        'PiantaREGa2
        '
        Me.PiantaREGa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa2.ConsentiZero = True
        Me.PiantaREGa2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa2.Location = New System.Drawing.Point(8, 88)
        Me.PiantaREGa2.MantieniColore = False
        Me.PiantaREGa2.Multiline = True
        Me.PiantaREGa2.Name = "PiantaREGa2"
        Me.PiantaREGa2.NumeroCifreDecimali = 2
        Me.PiantaREGa2.SempreDecimali = False
        Me.PiantaREGa2.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa2.TabIndex = 49
        Me.PiantaREGa2.Text = "0,00"
        Me.PiantaREGa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa2.Valore = 0
        Me.PiantaREGa2.ValoreMassimo = 99999
        Me.PiantaREGa2.ValoreMinimo = 0
        '
        'PiantaREGa6
        '
        Me.PiantaREGa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa6.ConsentiZero = True
        Me.PiantaREGa6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa6.Location = New System.Drawing.Point(8, 184)
        Me.PiantaREGa6.MantieniColore = False
        Me.PiantaREGa6.Multiline = True
        Me.PiantaREGa6.Name = "PiantaREGa6"
        Me.PiantaREGa6.NumeroCifreDecimali = 2
        Me.PiantaREGa6.SempreDecimali = False
        Me.PiantaREGa6.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa6.TabIndex = 48
        Me.PiantaREGa6.Text = "0,00"
        Me.PiantaREGa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa6.Valore = 0
        Me.PiantaREGa6.ValoreMassimo = 99999
        Me.PiantaREGa6.ValoreMinimo = 0
        '
        'PiantaREGa5
        '
        Me.PiantaREGa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa5.ConsentiZero = True
        Me.PiantaREGa5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa5.Location = New System.Drawing.Point(8, 160)
        Me.PiantaREGa5.MantieniColore = False
        Me.PiantaREGa5.Multiline = True
        Me.PiantaREGa5.Name = "PiantaREGa5"
        Me.PiantaREGa5.NumeroCifreDecimali = 2
        Me.PiantaREGa5.SempreDecimali = False
        Me.PiantaREGa5.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa5.TabIndex = 47
        Me.PiantaREGa5.Text = "0,00"
        Me.PiantaREGa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa5.Valore = 0
        Me.PiantaREGa5.ValoreMassimo = 99999
        Me.PiantaREGa5.ValoreMinimo = 0
        '
        'PiantaREGa4
        '
        Me.PiantaREGa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa4.ConsentiZero = True
        Me.PiantaREGa4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa4.Location = New System.Drawing.Point(8, 136)
        Me.PiantaREGa4.MantieniColore = False
        Me.PiantaREGa4.Multiline = True
        Me.PiantaREGa4.Name = "PiantaREGa4"
        Me.PiantaREGa4.NumeroCifreDecimali = 2
        Me.PiantaREGa4.SempreDecimali = False
        Me.PiantaREGa4.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa4.TabIndex = 46
        Me.PiantaREGa4.Text = "0,00"
        Me.PiantaREGa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa4.Valore = 0
        Me.PiantaREGa4.ValoreMassimo = 99999
        Me.PiantaREGa4.ValoreMinimo = 0
        '
        'PiantaREGa3
        '
        Me.PiantaREGa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa3.ConsentiZero = True
        Me.PiantaREGa3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa3.Location = New System.Drawing.Point(8, 112)
        Me.PiantaREGa3.MantieniColore = False
        Me.PiantaREGa3.Multiline = True
        Me.PiantaREGa3.Name = "PiantaREGa3"
        Me.PiantaREGa3.NumeroCifreDecimali = 2
        Me.PiantaREGa3.SempreDecimali = False
        Me.PiantaREGa3.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa3.TabIndex = 45
        Me.PiantaREGa3.Text = "0,00"
        Me.PiantaREGa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa3.Valore = 0
        Me.PiantaREGa3.ValoreMassimo = 99999
        Me.PiantaREGa3.ValoreMinimo = 0
        '
        'PiantaREGa1
        '
        Me.PiantaREGa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREGa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREGa1.ConsentiZero = True
        Me.PiantaREGa1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREGa1.Location = New System.Drawing.Point(8, 64)
        Me.PiantaREGa1.MantieniColore = False
        Me.PiantaREGa1.Multiline = True
        Me.PiantaREGa1.Name = "PiantaREGa1"
        Me.PiantaREGa1.NumeroCifreDecimali = 2
        Me.PiantaREGa1.SempreDecimali = False
        Me.PiantaREGa1.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREGa1.TabIndex = 44
        Me.PiantaREGa1.Text = "0,00"
        Me.PiantaREGa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREGa1.Valore = 0
        Me.PiantaREGa1.ValoreMassimo = 99999
        Me.PiantaREGa1.ValoreMinimo = 0
        '
        'MaggAREGa6
        '
        Me.MaggAREGa6.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa6.Location = New System.Drawing.Point(118, 184)
        Me.MaggAREGa6.Name = "MaggAREGa6"
        Me.MaggAREGa6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa6.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa6.TabIndex = 41
        Me.MaggAREGa6.Text = "Check1"
        Me.MaggAREGa6.UseVisualStyleBackColor = False
        '
        'MaggAREGa5
        '
        Me.MaggAREGa5.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa5.Location = New System.Drawing.Point(118, 160)
        Me.MaggAREGa5.Name = "MaggAREGa5"
        Me.MaggAREGa5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa5.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa5.TabIndex = 37
        Me.MaggAREGa5.Text = "Check1"
        Me.MaggAREGa5.UseVisualStyleBackColor = False
        '
        'MaggAREGa4
        '
        Me.MaggAREGa4.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa4.Location = New System.Drawing.Point(118, 136)
        Me.MaggAREGa4.Name = "MaggAREGa4"
        Me.MaggAREGa4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa4.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa4.TabIndex = 33
        Me.MaggAREGa4.Text = "Check1"
        Me.MaggAREGa4.UseVisualStyleBackColor = False
        '
        'MaggAREGa3
        '
        Me.MaggAREGa3.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa3.Location = New System.Drawing.Point(118, 112)
        Me.MaggAREGa3.Name = "MaggAREGa3"
        Me.MaggAREGa3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa3.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa3.TabIndex = 29
        Me.MaggAREGa3.Text = "Check1"
        Me.MaggAREGa3.UseVisualStyleBackColor = False
        '
        'MaggAREGa2
        '
        Me.MaggAREGa2.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa2.Location = New System.Drawing.Point(118, 88)
        Me.MaggAREGa2.Name = "MaggAREGa2"
        Me.MaggAREGa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa2.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa2.TabIndex = 25
        Me.MaggAREGa2.Text = "Check1"
        Me.MaggAREGa2.UseVisualStyleBackColor = False
        '
        'MaggAREGa1
        '
        Me.MaggAREGa1.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREGa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREGa1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREGa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREGa1.Location = New System.Drawing.Point(118, 64)
        Me.MaggAREGa1.Name = "MaggAREGa1"
        Me.MaggAREGa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREGa1.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREGa1.TabIndex = 21
        Me.MaggAREGa1.Text = "Check1"
        Me.MaggAREGa1.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(104, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "MAGGIORAZIONI"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Crimson
        Me.Label16.Location = New System.Drawing.Point(144, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(50, 17)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "b %"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Crimson
        Me.Label22.Location = New System.Drawing.Point(120, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(16, 17)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "a"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(8, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(97, 17)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "METRI QUADRI"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.NumeroAltriPiani)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(65, 216)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "SCALA"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(7, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(50, 22)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "1 : 10"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(7, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(50, 22)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "1 : 20"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(7, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(50, 22)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "1 : 50"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(7, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(50, 22)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "1 : 100"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(7, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(50, 22)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "1 : 200"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(7, 184)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(50, 22)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "1 : 500"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "n° Piani"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumeroAltriPiani
        '
        Me.NumeroAltriPiani.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumeroAltriPiani.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumeroAltriPiani.ConsentiZero = True
        Me.NumeroAltriPiani.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroAltriPiani.Location = New System.Drawing.Point(8, 32)
        Me.NumeroAltriPiani.MantieniColore = False
        Me.NumeroAltriPiani.Multiline = True
        Me.NumeroAltriPiani.Name = "NumeroAltriPiani"
        Me.NumeroAltriPiani.NumeroCifreDecimali = 0
        Me.NumeroAltriPiani.SempreDecimali = False
        Me.NumeroAltriPiani.Size = New System.Drawing.Size(40, 22)
        Me.NumeroAltriPiani.TabIndex = 87
        Me.NumeroAltriPiani.Text = "0"
        Me.NumeroAltriPiani.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumeroAltriPiani.Valore = 0
        Me.NumeroAltriPiani.ValoreMassimo = 100000
        Me.NumeroAltriPiani.ValoreMinimo = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa6)
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa5)
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa4)
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa3)
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa2)
        Me.GroupBox7.Controls.Add(Me.MaggBIRRa1)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa6)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa5)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa4)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa3)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa2)
        Me.GroupBox7.Controls.Add(Me.PiantaIRRa1)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa1)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa2)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa3)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa4)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa5)
        Me.GroupBox7.Controls.Add(Me.MaggAIRRa6)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox7.Location = New System.Drawing.Point(280, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(208, 216)
        Me.GroupBox7.TabIndex = 44
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Pianta complicata e con ambienti di varia forma e grandezza"
        '
        'MaggBIRRa6
        '
        Me.MaggBIRRa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa6.ConsentiZero = True
        Me.MaggBIRRa6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa6.Location = New System.Drawing.Point(144, 184)
        Me.MaggBIRRa6.MantieniColore = False
        Me.MaggBIRRa6.Multiline = True
        Me.MaggBIRRa6.Name = "MaggBIRRa6"
        Me.MaggBIRRa6.NumeroCifreDecimali = 2
        Me.MaggBIRRa6.SempreDecimali = False
        Me.MaggBIRRa6.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa6.TabIndex = 86
        Me.MaggBIRRa6.Text = "0,00"
        Me.MaggBIRRa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa6.Valore = 0
        Me.MaggBIRRa6.ValoreMassimo = 30
        Me.MaggBIRRa6.ValoreMinimo = 0
        '
        'MaggBIRRa5
        '
        Me.MaggBIRRa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa5.ConsentiZero = True
        Me.MaggBIRRa5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa5.Location = New System.Drawing.Point(144, 160)
        Me.MaggBIRRa5.MantieniColore = False
        Me.MaggBIRRa5.Multiline = True
        Me.MaggBIRRa5.Name = "MaggBIRRa5"
        Me.MaggBIRRa5.NumeroCifreDecimali = 2
        Me.MaggBIRRa5.SempreDecimali = False
        Me.MaggBIRRa5.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa5.TabIndex = 85
        Me.MaggBIRRa5.Text = "0,00"
        Me.MaggBIRRa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa5.Valore = 0
        Me.MaggBIRRa5.ValoreMassimo = 30
        Me.MaggBIRRa5.ValoreMinimo = 0
        '
        'MaggBIRRa4
        '
        Me.MaggBIRRa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa4.ConsentiZero = True
        Me.MaggBIRRa4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa4.Location = New System.Drawing.Point(144, 136)
        Me.MaggBIRRa4.MantieniColore = False
        Me.MaggBIRRa4.Multiline = True
        Me.MaggBIRRa4.Name = "MaggBIRRa4"
        Me.MaggBIRRa4.NumeroCifreDecimali = 2
        Me.MaggBIRRa4.SempreDecimali = False
        Me.MaggBIRRa4.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa4.TabIndex = 84
        Me.MaggBIRRa4.Text = "0,00"
        Me.MaggBIRRa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa4.Valore = 0
        Me.MaggBIRRa4.ValoreMassimo = 30
        Me.MaggBIRRa4.ValoreMinimo = 0
        '
        'MaggBIRRa3
        '
        Me.MaggBIRRa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa3.ConsentiZero = True
        Me.MaggBIRRa3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa3.Location = New System.Drawing.Point(144, 112)
        Me.MaggBIRRa3.MantieniColore = False
        Me.MaggBIRRa3.Multiline = True
        Me.MaggBIRRa3.Name = "MaggBIRRa3"
        Me.MaggBIRRa3.NumeroCifreDecimali = 2
        Me.MaggBIRRa3.SempreDecimali = False
        Me.MaggBIRRa3.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa3.TabIndex = 83
        Me.MaggBIRRa3.Text = "0,00"
        Me.MaggBIRRa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa3.Valore = 0
        Me.MaggBIRRa3.ValoreMassimo = 30
        Me.MaggBIRRa3.ValoreMinimo = 0
        '
        'MaggBIRRa2
        '
        Me.MaggBIRRa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa2.ConsentiZero = True
        Me.MaggBIRRa2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa2.Location = New System.Drawing.Point(144, 88)
        Me.MaggBIRRa2.MantieniColore = False
        Me.MaggBIRRa2.Multiline = True
        Me.MaggBIRRa2.Name = "MaggBIRRa2"
        Me.MaggBIRRa2.NumeroCifreDecimali = 2
        Me.MaggBIRRa2.SempreDecimali = False
        Me.MaggBIRRa2.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa2.TabIndex = 82
        Me.MaggBIRRa2.Text = "0,00"
        Me.MaggBIRRa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa2.Valore = 0
        Me.MaggBIRRa2.ValoreMassimo = 30
        Me.MaggBIRRa2.ValoreMinimo = 0
        '
        'MaggBIRRa1
        '
        Me.MaggBIRRa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRRa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRRa1.ConsentiZero = True
        Me.MaggBIRRa1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRRa1.Location = New System.Drawing.Point(144, 64)
        Me.MaggBIRRa1.MantieniColore = False
        Me.MaggBIRRa1.Multiline = True
        Me.MaggBIRRa1.Name = "MaggBIRRa1"
        Me.MaggBIRRa1.NumeroCifreDecimali = 2
        Me.MaggBIRRa1.SempreDecimali = False
        Me.MaggBIRRa1.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRRa1.TabIndex = 81
        Me.MaggBIRRa1.Text = "0,00"
        Me.MaggBIRRa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRRa1.Valore = 0
        Me.MaggBIRRa1.ValoreMassimo = 30
        Me.MaggBIRRa1.ValoreMinimo = 0
        '
        'PiantaIRRa6
        '
        Me.PiantaIRRa6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa6.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa6.ConsentiZero = True
        Me.PiantaIRRa6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa6.Location = New System.Drawing.Point(8, 184)
        Me.PiantaIRRa6.MantieniColore = False
        Me.PiantaIRRa6.Multiline = True
        Me.PiantaIRRa6.Name = "PiantaIRRa6"
        Me.PiantaIRRa6.NumeroCifreDecimali = 2
        Me.PiantaIRRa6.SempreDecimali = False
        Me.PiantaIRRa6.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa6.TabIndex = 80
        Me.PiantaIRRa6.Text = "0,00"
        Me.PiantaIRRa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa6.Valore = 0
        Me.PiantaIRRa6.ValoreMassimo = 99999
        Me.PiantaIRRa6.ValoreMinimo = 0
        '
        'PiantaIRRa5
        '
        Me.PiantaIRRa5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa5.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa5.ConsentiZero = True
        Me.PiantaIRRa5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa5.Location = New System.Drawing.Point(8, 160)
        Me.PiantaIRRa5.MantieniColore = False
        Me.PiantaIRRa5.Multiline = True
        Me.PiantaIRRa5.Name = "PiantaIRRa5"
        Me.PiantaIRRa5.NumeroCifreDecimali = 2
        Me.PiantaIRRa5.SempreDecimali = False
        Me.PiantaIRRa5.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa5.TabIndex = 79
        Me.PiantaIRRa5.Text = "0,00"
        Me.PiantaIRRa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa5.Valore = 0
        Me.PiantaIRRa5.ValoreMassimo = 99999
        Me.PiantaIRRa5.ValoreMinimo = 0
        '
        'PiantaIRRa4
        '
        Me.PiantaIRRa4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa4.ConsentiZero = True
        Me.PiantaIRRa4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa4.Location = New System.Drawing.Point(8, 136)
        Me.PiantaIRRa4.MantieniColore = False
        Me.PiantaIRRa4.Multiline = True
        Me.PiantaIRRa4.Name = "PiantaIRRa4"
        Me.PiantaIRRa4.NumeroCifreDecimali = 2
        Me.PiantaIRRa4.SempreDecimali = False
        Me.PiantaIRRa4.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa4.TabIndex = 78
        Me.PiantaIRRa4.Text = "0,00"
        Me.PiantaIRRa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa4.Valore = 0
        Me.PiantaIRRa4.ValoreMassimo = 99999
        Me.PiantaIRRa4.ValoreMinimo = 0
        '
        'PiantaIRRa3
        '
        Me.PiantaIRRa3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa3.ConsentiZero = True
        Me.PiantaIRRa3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa3.Location = New System.Drawing.Point(8, 112)
        Me.PiantaIRRa3.MantieniColore = False
        Me.PiantaIRRa3.Multiline = True
        Me.PiantaIRRa3.Name = "PiantaIRRa3"
        Me.PiantaIRRa3.NumeroCifreDecimali = 2
        Me.PiantaIRRa3.SempreDecimali = False
        Me.PiantaIRRa3.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa3.TabIndex = 77
        Me.PiantaIRRa3.Text = "0,00"
        Me.PiantaIRRa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa3.Valore = 0
        Me.PiantaIRRa3.ValoreMassimo = 99999
        Me.PiantaIRRa3.ValoreMinimo = 0
        '
        'PiantaIRRa2
        '
        Me.PiantaIRRa2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa2.ConsentiZero = True
        Me.PiantaIRRa2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa2.Location = New System.Drawing.Point(8, 88)
        Me.PiantaIRRa2.MantieniColore = False
        Me.PiantaIRRa2.Multiline = True
        Me.PiantaIRRa2.Name = "PiantaIRRa2"
        Me.PiantaIRRa2.NumeroCifreDecimali = 2
        Me.PiantaIRRa2.SempreDecimali = False
        Me.PiantaIRRa2.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa2.TabIndex = 76
        Me.PiantaIRRa2.Text = "0,00"
        Me.PiantaIRRa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa2.Valore = 0
        Me.PiantaIRRa2.ValoreMassimo = 99999
        Me.PiantaIRRa2.ValoreMinimo = 0
        '
        'PiantaIRRa1
        '
        Me.PiantaIRRa1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRRa1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRRa1.ConsentiZero = True
        Me.PiantaIRRa1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRRa1.Location = New System.Drawing.Point(8, 64)
        Me.PiantaIRRa1.MantieniColore = False
        Me.PiantaIRRa1.Multiline = True
        Me.PiantaIRRa1.Name = "PiantaIRRa1"
        Me.PiantaIRRa1.NumeroCifreDecimali = 2
        Me.PiantaIRRa1.SempreDecimali = False
        Me.PiantaIRRa1.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRRa1.TabIndex = 75
        Me.PiantaIRRa1.Text = "0,00"
        Me.PiantaIRRa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRRa1.Valore = 0
        Me.PiantaIRRa1.ValoreMassimo = 99999
        Me.PiantaIRRa1.ValoreMinimo = 0
        '
        'MaggAIRRa1
        '
        Me.MaggAIRRa1.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa1.Location = New System.Drawing.Point(120, 64)
        Me.MaggAIRRa1.Name = "MaggAIRRa1"
        Me.MaggAIRRa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa1.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa1.TabIndex = 52
        Me.MaggAIRRa1.Text = "Check1"
        Me.MaggAIRRa1.UseVisualStyleBackColor = False
        '
        'MaggAIRRa2
        '
        Me.MaggAIRRa2.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa2.Location = New System.Drawing.Point(120, 88)
        Me.MaggAIRRa2.Name = "MaggAIRRa2"
        Me.MaggAIRRa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa2.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa2.TabIndex = 56
        Me.MaggAIRRa2.Text = "Check1"
        Me.MaggAIRRa2.UseVisualStyleBackColor = False
        '
        'MaggAIRRa3
        '
        Me.MaggAIRRa3.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa3.Location = New System.Drawing.Point(120, 112)
        Me.MaggAIRRa3.Name = "MaggAIRRa3"
        Me.MaggAIRRa3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa3.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa3.TabIndex = 60
        Me.MaggAIRRa3.Text = "Check1"
        Me.MaggAIRRa3.UseVisualStyleBackColor = False
        '
        'MaggAIRRa4
        '
        Me.MaggAIRRa4.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa4.Location = New System.Drawing.Point(120, 136)
        Me.MaggAIRRa4.Name = "MaggAIRRa4"
        Me.MaggAIRRa4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa4.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa4.TabIndex = 64
        Me.MaggAIRRa4.Text = "Check1"
        Me.MaggAIRRa4.UseVisualStyleBackColor = False
        '
        'MaggAIRRa5
        '
        Me.MaggAIRRa5.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa5.Location = New System.Drawing.Point(120, 160)
        Me.MaggAIRRa5.Name = "MaggAIRRa5"
        Me.MaggAIRRa5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa5.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa5.TabIndex = 68
        Me.MaggAIRRa5.Text = "Check1"
        Me.MaggAIRRa5.UseVisualStyleBackColor = False
        '
        'MaggAIRRa6
        '
        Me.MaggAIRRa6.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRRa6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRRa6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRRa6.Location = New System.Drawing.Point(120, 184)
        Me.MaggAIRRa6.Name = "MaggAIRRa6"
        Me.MaggAIRRa6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRRa6.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRRa6.TabIndex = 72
        Me.MaggAIRRa6.Text = "Check1"
        Me.MaggAIRRa6.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(8, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(97, 17)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "METRI QUADRI"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Crimson
        Me.Label31.Location = New System.Drawing.Point(120, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(16, 17)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "a"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Crimson
        Me.Label32.Location = New System.Drawing.Point(144, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(50, 17)
        Me.Label32.TabIndex = 49
        Me.Label32.Text = "b %"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(104, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(100, 17)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "MAGGIORAZIONI"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.fraPIANTASEMPLICE)
        Me.GroupBox2.Controls.Add(Me.fraSCALA)
        Me.GroupBox2.Controls.Add(Me.fraPIANTACOMPLICATA)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(496, 248)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PIANO n° 1"
        '
        'fraPIANTASEMPLICE
        '
        Me.fraPIANTASEMPLICE.BackColor = System.Drawing.Color.Transparent
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG6)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG5)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG4)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG3)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG2)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggBREG1)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG2)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG6)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG5)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG4)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG3)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.PiantaREG1)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG6)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG5)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG4)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG3)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG2)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.MaggAREG1)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.lblPIANTE4)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.lblPIANTE6)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.lblPIANTE5)
        Me.fraPIANTASEMPLICE.Controls.Add(Me.lblPIANTE3)
        Me.fraPIANTASEMPLICE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPIANTASEMPLICE.ForeColor = System.Drawing.Color.DarkBlue
        Me.fraPIANTASEMPLICE.Location = New System.Drawing.Point(72, 24)
        Me.fraPIANTASEMPLICE.Name = "fraPIANTASEMPLICE"
        Me.fraPIANTASEMPLICE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPIANTASEMPLICE.Size = New System.Drawing.Size(208, 216)
        Me.fraPIANTASEMPLICE.TabIndex = 13
        Me.fraPIANTASEMPLICE.TabStop = False
        Me.fraPIANTASEMPLICE.Text = "Pianta di semplice disposizione e con ambienti in prevalenza regolari"
        '
        'MaggBREG6
        '
        Me.MaggBREG6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG6.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG6.ConsentiZero = True
        Me.MaggBREG6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG6.Location = New System.Drawing.Point(144, 184)
        Me.MaggBREG6.MantieniColore = False
        Me.MaggBREG6.Multiline = True
        Me.MaggBREG6.Name = "MaggBREG6"
        Me.MaggBREG6.NumeroCifreDecimali = 2
        Me.MaggBREG6.SempreDecimali = False
        Me.MaggBREG6.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG6.TabIndex = 55
        Me.MaggBREG6.Text = "0,00"
        Me.MaggBREG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG6.Valore = 0
        Me.MaggBREG6.ValoreMassimo = 30
        Me.MaggBREG6.ValoreMinimo = 0
        '
        'MaggBREG5
        '
        Me.MaggBREG5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG5.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG5.ConsentiZero = True
        Me.MaggBREG5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG5.Location = New System.Drawing.Point(144, 160)
        Me.MaggBREG5.MantieniColore = False
        Me.MaggBREG5.Multiline = True
        Me.MaggBREG5.Name = "MaggBREG5"
        Me.MaggBREG5.NumeroCifreDecimali = 2
        Me.MaggBREG5.SempreDecimali = False
        Me.MaggBREG5.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG5.TabIndex = 54
        Me.MaggBREG5.Text = "0,00"
        Me.MaggBREG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG5.Valore = 0
        Me.MaggBREG5.ValoreMassimo = 30
        Me.MaggBREG5.ValoreMinimo = 0
        '
        'MaggBREG4
        '
        Me.MaggBREG4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG4.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG4.ConsentiZero = True
        Me.MaggBREG4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG4.Location = New System.Drawing.Point(144, 136)
        Me.MaggBREG4.MantieniColore = False
        Me.MaggBREG4.Multiline = True
        Me.MaggBREG4.Name = "MaggBREG4"
        Me.MaggBREG4.NumeroCifreDecimali = 2
        Me.MaggBREG4.SempreDecimali = False
        Me.MaggBREG4.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG4.TabIndex = 53
        Me.MaggBREG4.Text = "0,00"
        Me.MaggBREG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG4.Valore = 0
        Me.MaggBREG4.ValoreMassimo = 30
        Me.MaggBREG4.ValoreMinimo = 0
        '
        'MaggBREG3
        '
        Me.MaggBREG3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG3.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG3.ConsentiZero = True
        Me.MaggBREG3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG3.Location = New System.Drawing.Point(144, 112)
        Me.MaggBREG3.MantieniColore = False
        Me.MaggBREG3.Multiline = True
        Me.MaggBREG3.Name = "MaggBREG3"
        Me.MaggBREG3.NumeroCifreDecimali = 2
        Me.MaggBREG3.SempreDecimali = False
        Me.MaggBREG3.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG3.TabIndex = 52
        Me.MaggBREG3.Text = "0,00"
        Me.MaggBREG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG3.Valore = 0
        Me.MaggBREG3.ValoreMassimo = 30
        Me.MaggBREG3.ValoreMinimo = 0
        '
        'MaggBREG2
        '
        Me.MaggBREG2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG2.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG2.ConsentiZero = True
        Me.MaggBREG2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG2.Location = New System.Drawing.Point(144, 88)
        Me.MaggBREG2.MantieniColore = False
        Me.MaggBREG2.Multiline = True
        Me.MaggBREG2.Name = "MaggBREG2"
        Me.MaggBREG2.NumeroCifreDecimali = 2
        Me.MaggBREG2.SempreDecimali = False
        Me.MaggBREG2.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG2.TabIndex = 51
        Me.MaggBREG2.Text = "0,00"
        Me.MaggBREG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG2.Valore = 0
        Me.MaggBREG2.ValoreMassimo = 30
        Me.MaggBREG2.ValoreMinimo = 0
        '
        'MaggBREG1
        '
        Me.MaggBREG1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBREG1.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBREG1.ConsentiZero = True
        Me.MaggBREG1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBREG1.Location = New System.Drawing.Point(144, 64)
        Me.MaggBREG1.MantieniColore = False
        Me.MaggBREG1.Multiline = True
        Me.MaggBREG1.Name = "MaggBREG1"
        Me.MaggBREG1.NumeroCifreDecimali = 2
        Me.MaggBREG1.SempreDecimali = False
        Me.MaggBREG1.Size = New System.Drawing.Size(50, 22)
        Me.MaggBREG1.TabIndex = 50
        Me.MaggBREG1.Text = "0,00"
        Me.MaggBREG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBREG1.Valore = 0
        Me.MaggBREG1.ValoreMassimo = 30
        Me.MaggBREG1.ValoreMinimo = 0
        '
        'PiantaREG2
        '
        Me.PiantaREG2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG2.ConsentiZero = True
        Me.PiantaREG2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG2.Location = New System.Drawing.Point(8, 88)
        Me.PiantaREG2.MantieniColore = False
        Me.PiantaREG2.Multiline = True
        Me.PiantaREG2.Name = "PiantaREG2"
        Me.PiantaREG2.NumeroCifreDecimali = 2
        Me.PiantaREG2.SempreDecimali = False
        Me.PiantaREG2.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG2.TabIndex = 49
        Me.PiantaREG2.Text = "0,00"
        Me.PiantaREG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG2.Valore = 0
        Me.PiantaREG2.ValoreMassimo = 99999
        Me.PiantaREG2.ValoreMinimo = 0
        '
        'PiantaREG6
        '
        Me.PiantaREG6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG6.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG6.ConsentiZero = True
        Me.PiantaREG6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG6.Location = New System.Drawing.Point(8, 184)
        Me.PiantaREG6.MantieniColore = False
        Me.PiantaREG6.Multiline = True
        Me.PiantaREG6.Name = "PiantaREG6"
        Me.PiantaREG6.NumeroCifreDecimali = 2
        Me.PiantaREG6.SempreDecimali = False
        Me.PiantaREG6.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG6.TabIndex = 48
        Me.PiantaREG6.Text = "0,00"
        Me.PiantaREG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG6.Valore = 0
        Me.PiantaREG6.ValoreMassimo = 99999
        Me.PiantaREG6.ValoreMinimo = 0
        '
        'PiantaREG5
        '
        Me.PiantaREG5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG5.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG5.ConsentiZero = True
        Me.PiantaREG5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG5.Location = New System.Drawing.Point(8, 160)
        Me.PiantaREG5.MantieniColore = False
        Me.PiantaREG5.Multiline = True
        Me.PiantaREG5.Name = "PiantaREG5"
        Me.PiantaREG5.NumeroCifreDecimali = 2
        Me.PiantaREG5.SempreDecimali = False
        Me.PiantaREG5.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG5.TabIndex = 47
        Me.PiantaREG5.Text = "0,00"
        Me.PiantaREG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG5.Valore = 0
        Me.PiantaREG5.ValoreMassimo = 99999
        Me.PiantaREG5.ValoreMinimo = 0
        '
        'PiantaREG4
        '
        Me.PiantaREG4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG4.ConsentiZero = True
        Me.PiantaREG4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG4.Location = New System.Drawing.Point(8, 136)
        Me.PiantaREG4.MantieniColore = False
        Me.PiantaREG4.Multiline = True
        Me.PiantaREG4.Name = "PiantaREG4"
        Me.PiantaREG4.NumeroCifreDecimali = 2
        Me.PiantaREG4.SempreDecimali = False
        Me.PiantaREG4.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG4.TabIndex = 46
        Me.PiantaREG4.Text = "0,00"
        Me.PiantaREG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG4.Valore = 0
        Me.PiantaREG4.ValoreMassimo = 99999
        Me.PiantaREG4.ValoreMinimo = 0
        '
        'PiantaREG3
        '
        Me.PiantaREG3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG3.ConsentiZero = True
        Me.PiantaREG3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG3.Location = New System.Drawing.Point(8, 112)
        Me.PiantaREG3.MantieniColore = False
        Me.PiantaREG3.Multiline = True
        Me.PiantaREG3.Name = "PiantaREG3"
        Me.PiantaREG3.NumeroCifreDecimali = 2
        Me.PiantaREG3.SempreDecimali = False
        Me.PiantaREG3.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG3.TabIndex = 45
        Me.PiantaREG3.Text = "0,00"
        Me.PiantaREG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG3.Valore = 0
        Me.PiantaREG3.ValoreMassimo = 99999
        Me.PiantaREG3.ValoreMinimo = 0
        '
        'PiantaREG1
        '
        Me.PiantaREG1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaREG1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaREG1.ConsentiZero = True
        Me.PiantaREG1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaREG1.Location = New System.Drawing.Point(8, 64)
        Me.PiantaREG1.MantieniColore = False
        Me.PiantaREG1.Multiline = True
        Me.PiantaREG1.Name = "PiantaREG1"
        Me.PiantaREG1.NumeroCifreDecimali = 2
        Me.PiantaREG1.SempreDecimali = False
        Me.PiantaREG1.Size = New System.Drawing.Size(90, 22)
        Me.PiantaREG1.TabIndex = 44
        Me.PiantaREG1.Text = "0,00"
        Me.PiantaREG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaREG1.Valore = 0
        Me.PiantaREG1.ValoreMassimo = 99999
        Me.PiantaREG1.ValoreMinimo = 0
        '
        'MaggAREG6
        '
        Me.MaggAREG6.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG6.Location = New System.Drawing.Point(118, 184)
        Me.MaggAREG6.Name = "MaggAREG6"
        Me.MaggAREG6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG6.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG6.TabIndex = 41
        Me.MaggAREG6.Text = "Check1"
        Me.MaggAREG6.UseVisualStyleBackColor = False
        '
        'MaggAREG5
        '
        Me.MaggAREG5.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG5.Location = New System.Drawing.Point(118, 160)
        Me.MaggAREG5.Name = "MaggAREG5"
        Me.MaggAREG5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG5.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG5.TabIndex = 37
        Me.MaggAREG5.Text = "Check1"
        Me.MaggAREG5.UseVisualStyleBackColor = False
        '
        'MaggAREG4
        '
        Me.MaggAREG4.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG4.Location = New System.Drawing.Point(118, 136)
        Me.MaggAREG4.Name = "MaggAREG4"
        Me.MaggAREG4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG4.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG4.TabIndex = 33
        Me.MaggAREG4.Text = "Check1"
        Me.MaggAREG4.UseVisualStyleBackColor = False
        '
        'MaggAREG3
        '
        Me.MaggAREG3.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG3.Location = New System.Drawing.Point(118, 112)
        Me.MaggAREG3.Name = "MaggAREG3"
        Me.MaggAREG3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG3.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG3.TabIndex = 29
        Me.MaggAREG3.Text = "Check1"
        Me.MaggAREG3.UseVisualStyleBackColor = False
        '
        'MaggAREG2
        '
        Me.MaggAREG2.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG2.Location = New System.Drawing.Point(118, 88)
        Me.MaggAREG2.Name = "MaggAREG2"
        Me.MaggAREG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG2.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG2.TabIndex = 25
        Me.MaggAREG2.Text = "Check1"
        Me.MaggAREG2.UseVisualStyleBackColor = False
        '
        'MaggAREG1
        '
        Me.MaggAREG1.BackColor = System.Drawing.Color.Transparent
        Me.MaggAREG1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAREG1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggAREG1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAREG1.Location = New System.Drawing.Point(118, 64)
        Me.MaggAREG1.Name = "MaggAREG1"
        Me.MaggAREG1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAREG1.Size = New System.Drawing.Size(18, 24)
        Me.MaggAREG1.TabIndex = 21
        Me.MaggAREG1.Text = "Check1"
        Me.MaggAREG1.UseVisualStyleBackColor = False
        '
        'lblPIANTE4
        '
        Me.lblPIANTE4.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE4.ForeColor = System.Drawing.Color.Navy
        Me.lblPIANTE4.Location = New System.Drawing.Point(104, 32)
        Me.lblPIANTE4.Name = "lblPIANTE4"
        Me.lblPIANTE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE4.Size = New System.Drawing.Size(100, 17)
        Me.lblPIANTE4.TabIndex = 16
        Me.lblPIANTE4.Text = "MAGGIORAZIONI"
        '
        'lblPIANTE6
        '
        Me.lblPIANTE6.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE6.ForeColor = System.Drawing.Color.Crimson
        Me.lblPIANTE6.Location = New System.Drawing.Point(144, 48)
        Me.lblPIANTE6.Name = "lblPIANTE6"
        Me.lblPIANTE6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE6.Size = New System.Drawing.Size(50, 17)
        Me.lblPIANTE6.TabIndex = 18
        Me.lblPIANTE6.Text = "b %"
        Me.lblPIANTE6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPIANTE5
        '
        Me.lblPIANTE5.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE5.ForeColor = System.Drawing.Color.Crimson
        Me.lblPIANTE5.Location = New System.Drawing.Point(120, 48)
        Me.lblPIANTE5.Name = "lblPIANTE5"
        Me.lblPIANTE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE5.Size = New System.Drawing.Size(16, 17)
        Me.lblPIANTE5.TabIndex = 17
        Me.lblPIANTE5.Text = "a"
        Me.lblPIANTE5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPIANTE3
        '
        Me.lblPIANTE3.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE3.ForeColor = System.Drawing.Color.Navy
        Me.lblPIANTE3.Location = New System.Drawing.Point(8, 32)
        Me.lblPIANTE3.Name = "lblPIANTE3"
        Me.lblPIANTE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE3.Size = New System.Drawing.Size(97, 17)
        Me.lblPIANTE3.TabIndex = 15
        Me.lblPIANTE3.Text = "METRI QUADRI"
        Me.lblPIANTE3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraSCALA
        '
        Me.fraSCALA.BackColor = System.Drawing.Color.Transparent
        Me.fraSCALA.Controls.Add(Me._lblSCALA_0)
        Me.fraSCALA.Controls.Add(Me._lblSCALA_1)
        Me.fraSCALA.Controls.Add(Me._lblSCALA_2)
        Me.fraSCALA.Controls.Add(Me._lblSCALA_3)
        Me.fraSCALA.Controls.Add(Me._lblSCALA_4)
        Me.fraSCALA.Controls.Add(Me._lblSCALA_5)
        Me.fraSCALA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSCALA.ForeColor = System.Drawing.Color.DarkBlue
        Me.fraSCALA.Location = New System.Drawing.Point(8, 24)
        Me.fraSCALA.Name = "fraSCALA"
        Me.fraSCALA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSCALA.Size = New System.Drawing.Size(65, 216)
        Me.fraSCALA.TabIndex = 5
        Me.fraSCALA.TabStop = False
        Me.fraSCALA.Text = "SCALA"
        '
        '_lblSCALA_0
        '
        Me._lblSCALA_0.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_0.Location = New System.Drawing.Point(7, 64)
        Me._lblSCALA_0.Name = "_lblSCALA_0"
        Me._lblSCALA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_0.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_0.TabIndex = 7
        Me._lblSCALA_0.Text = "1 : 10"
        Me._lblSCALA_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblSCALA_1
        '
        Me._lblSCALA_1.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_1.Location = New System.Drawing.Point(7, 88)
        Me._lblSCALA_1.Name = "_lblSCALA_1"
        Me._lblSCALA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_1.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_1.TabIndex = 8
        Me._lblSCALA_1.Text = "1 : 20"
        Me._lblSCALA_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblSCALA_2
        '
        Me._lblSCALA_2.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_2.Location = New System.Drawing.Point(7, 112)
        Me._lblSCALA_2.Name = "_lblSCALA_2"
        Me._lblSCALA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_2.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_2.TabIndex = 9
        Me._lblSCALA_2.Text = "1 : 50"
        Me._lblSCALA_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblSCALA_3
        '
        Me._lblSCALA_3.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_3.Location = New System.Drawing.Point(7, 136)
        Me._lblSCALA_3.Name = "_lblSCALA_3"
        Me._lblSCALA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_3.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_3.TabIndex = 10
        Me._lblSCALA_3.Text = "1 : 100"
        Me._lblSCALA_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblSCALA_4
        '
        Me._lblSCALA_4.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_4.Location = New System.Drawing.Point(7, 160)
        Me._lblSCALA_4.Name = "_lblSCALA_4"
        Me._lblSCALA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_4.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_4.TabIndex = 11
        Me._lblSCALA_4.Text = "1 : 200"
        Me._lblSCALA_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblSCALA_5
        '
        Me._lblSCALA_5.BackColor = System.Drawing.Color.Transparent
        Me._lblSCALA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSCALA_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSCALA_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblSCALA_5.Location = New System.Drawing.Point(7, 184)
        Me._lblSCALA_5.Name = "_lblSCALA_5"
        Me._lblSCALA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSCALA_5.Size = New System.Drawing.Size(50, 22)
        Me._lblSCALA_5.TabIndex = 12
        Me._lblSCALA_5.Text = "1 : 500"
        Me._lblSCALA_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraPIANTACOMPLICATA
        '
        Me.fraPIANTACOMPLICATA.BackColor = System.Drawing.Color.Transparent
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR6)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR5)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR4)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR3)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR2)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggBIRR1)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR6)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR5)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR4)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR3)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR2)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.PiantaIRR1)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR1)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR2)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR3)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR4)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR5)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.MaggAIRR6)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.lblPIANTE9)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.lblPIANTE11)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.lblPIANTE12)
        Me.fraPIANTACOMPLICATA.Controls.Add(Me.lblPIANTE10)
        Me.fraPIANTACOMPLICATA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPIANTACOMPLICATA.ForeColor = System.Drawing.Color.DarkBlue
        Me.fraPIANTACOMPLICATA.Location = New System.Drawing.Point(280, 24)
        Me.fraPIANTACOMPLICATA.Name = "fraPIANTACOMPLICATA"
        Me.fraPIANTACOMPLICATA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPIANTACOMPLICATA.Size = New System.Drawing.Size(208, 216)
        Me.fraPIANTACOMPLICATA.TabIndex = 44
        Me.fraPIANTACOMPLICATA.TabStop = False
        Me.fraPIANTACOMPLICATA.Text = "Pianta complicata e con ambienti di varia forma e grandezza"
        '
        'MaggBIRR6
        '
        Me.MaggBIRR6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR6.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR6.ConsentiZero = True
        Me.MaggBIRR6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR6.Location = New System.Drawing.Point(144, 184)
        Me.MaggBIRR6.MantieniColore = False
        Me.MaggBIRR6.Multiline = True
        Me.MaggBIRR6.Name = "MaggBIRR6"
        Me.MaggBIRR6.NumeroCifreDecimali = 2
        Me.MaggBIRR6.SempreDecimali = False
        Me.MaggBIRR6.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR6.TabIndex = 86
        Me.MaggBIRR6.Text = "0,00"
        Me.MaggBIRR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR6.Valore = 0
        Me.MaggBIRR6.ValoreMassimo = 30
        Me.MaggBIRR6.ValoreMinimo = 0
        '
        'MaggBIRR5
        '
        Me.MaggBIRR5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR5.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR5.ConsentiZero = True
        Me.MaggBIRR5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR5.Location = New System.Drawing.Point(144, 160)
        Me.MaggBIRR5.MantieniColore = False
        Me.MaggBIRR5.Multiline = True
        Me.MaggBIRR5.Name = "MaggBIRR5"
        Me.MaggBIRR5.NumeroCifreDecimali = 2
        Me.MaggBIRR5.SempreDecimali = False
        Me.MaggBIRR5.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR5.TabIndex = 85
        Me.MaggBIRR5.Text = "0,00"
        Me.MaggBIRR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR5.Valore = 0
        Me.MaggBIRR5.ValoreMassimo = 30
        Me.MaggBIRR5.ValoreMinimo = 0
        '
        'MaggBIRR4
        '
        Me.MaggBIRR4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR4.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR4.ConsentiZero = True
        Me.MaggBIRR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR4.Location = New System.Drawing.Point(144, 136)
        Me.MaggBIRR4.MantieniColore = False
        Me.MaggBIRR4.Multiline = True
        Me.MaggBIRR4.Name = "MaggBIRR4"
        Me.MaggBIRR4.NumeroCifreDecimali = 2
        Me.MaggBIRR4.SempreDecimali = False
        Me.MaggBIRR4.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR4.TabIndex = 84
        Me.MaggBIRR4.Text = "0,00"
        Me.MaggBIRR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR4.Valore = 0
        Me.MaggBIRR4.ValoreMassimo = 30
        Me.MaggBIRR4.ValoreMinimo = 0
        '
        'MaggBIRR3
        '
        Me.MaggBIRR3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR3.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR3.ConsentiZero = True
        Me.MaggBIRR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR3.Location = New System.Drawing.Point(144, 112)
        Me.MaggBIRR3.MantieniColore = False
        Me.MaggBIRR3.Multiline = True
        Me.MaggBIRR3.Name = "MaggBIRR3"
        Me.MaggBIRR3.NumeroCifreDecimali = 2
        Me.MaggBIRR3.SempreDecimali = False
        Me.MaggBIRR3.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR3.TabIndex = 83
        Me.MaggBIRR3.Text = "0,00"
        Me.MaggBIRR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR3.Valore = 0
        Me.MaggBIRR3.ValoreMassimo = 30
        Me.MaggBIRR3.ValoreMinimo = 0
        '
        'MaggBIRR2
        '
        Me.MaggBIRR2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR2.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR2.ConsentiZero = True
        Me.MaggBIRR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR2.Location = New System.Drawing.Point(144, 88)
        Me.MaggBIRR2.MantieniColore = False
        Me.MaggBIRR2.Multiline = True
        Me.MaggBIRR2.Name = "MaggBIRR2"
        Me.MaggBIRR2.NumeroCifreDecimali = 2
        Me.MaggBIRR2.SempreDecimali = False
        Me.MaggBIRR2.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR2.TabIndex = 82
        Me.MaggBIRR2.Text = "0,00"
        Me.MaggBIRR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR2.Valore = 0
        Me.MaggBIRR2.ValoreMassimo = 30
        Me.MaggBIRR2.ValoreMinimo = 0
        '
        'MaggBIRR1
        '
        Me.MaggBIRR1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggBIRR1.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggBIRR1.ConsentiZero = True
        Me.MaggBIRR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggBIRR1.Location = New System.Drawing.Point(144, 64)
        Me.MaggBIRR1.MantieniColore = False
        Me.MaggBIRR1.Multiline = True
        Me.MaggBIRR1.Name = "MaggBIRR1"
        Me.MaggBIRR1.NumeroCifreDecimali = 2
        Me.MaggBIRR1.SempreDecimali = False
        Me.MaggBIRR1.Size = New System.Drawing.Size(50, 22)
        Me.MaggBIRR1.TabIndex = 81
        Me.MaggBIRR1.Text = "0,00"
        Me.MaggBIRR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggBIRR1.Valore = 0
        Me.MaggBIRR1.ValoreMassimo = 30
        Me.MaggBIRR1.ValoreMinimo = 0
        '
        'PiantaIRR6
        '
        Me.PiantaIRR6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR6.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR6.ConsentiZero = True
        Me.PiantaIRR6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR6.Location = New System.Drawing.Point(8, 184)
        Me.PiantaIRR6.MantieniColore = False
        Me.PiantaIRR6.Multiline = True
        Me.PiantaIRR6.Name = "PiantaIRR6"
        Me.PiantaIRR6.NumeroCifreDecimali = 2
        Me.PiantaIRR6.SempreDecimali = False
        Me.PiantaIRR6.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR6.TabIndex = 80
        Me.PiantaIRR6.Text = "0,00"
        Me.PiantaIRR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR6.Valore = 0
        Me.PiantaIRR6.ValoreMassimo = 99999
        Me.PiantaIRR6.ValoreMinimo = 0
        '
        'PiantaIRR5
        '
        Me.PiantaIRR5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR5.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR5.ConsentiZero = True
        Me.PiantaIRR5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR5.Location = New System.Drawing.Point(8, 160)
        Me.PiantaIRR5.MantieniColore = False
        Me.PiantaIRR5.Multiline = True
        Me.PiantaIRR5.Name = "PiantaIRR5"
        Me.PiantaIRR5.NumeroCifreDecimali = 2
        Me.PiantaIRR5.SempreDecimali = False
        Me.PiantaIRR5.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR5.TabIndex = 79
        Me.PiantaIRR5.Text = "0,00"
        Me.PiantaIRR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR5.Valore = 0
        Me.PiantaIRR5.ValoreMassimo = 99999
        Me.PiantaIRR5.ValoreMinimo = 0
        '
        'PiantaIRR4
        '
        Me.PiantaIRR4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR4.ConsentiZero = True
        Me.PiantaIRR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR4.Location = New System.Drawing.Point(8, 136)
        Me.PiantaIRR4.MantieniColore = False
        Me.PiantaIRR4.Multiline = True
        Me.PiantaIRR4.Name = "PiantaIRR4"
        Me.PiantaIRR4.NumeroCifreDecimali = 2
        Me.PiantaIRR4.SempreDecimali = False
        Me.PiantaIRR4.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR4.TabIndex = 78
        Me.PiantaIRR4.Text = "0,00"
        Me.PiantaIRR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR4.Valore = 0
        Me.PiantaIRR4.ValoreMassimo = 99999
        Me.PiantaIRR4.ValoreMinimo = 0
        '
        'PiantaIRR3
        '
        Me.PiantaIRR3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR3.ConsentiZero = True
        Me.PiantaIRR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR3.Location = New System.Drawing.Point(8, 112)
        Me.PiantaIRR3.MantieniColore = False
        Me.PiantaIRR3.Multiline = True
        Me.PiantaIRR3.Name = "PiantaIRR3"
        Me.PiantaIRR3.NumeroCifreDecimali = 2
        Me.PiantaIRR3.SempreDecimali = False
        Me.PiantaIRR3.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR3.TabIndex = 77
        Me.PiantaIRR3.Text = "0,00"
        Me.PiantaIRR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR3.Valore = 0
        Me.PiantaIRR3.ValoreMassimo = 99999
        Me.PiantaIRR3.ValoreMinimo = 0
        '
        'PiantaIRR2
        '
        Me.PiantaIRR2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR2.ConsentiZero = True
        Me.PiantaIRR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR2.Location = New System.Drawing.Point(8, 88)
        Me.PiantaIRR2.MantieniColore = False
        Me.PiantaIRR2.Multiline = True
        Me.PiantaIRR2.Name = "PiantaIRR2"
        Me.PiantaIRR2.NumeroCifreDecimali = 2
        Me.PiantaIRR2.SempreDecimali = False
        Me.PiantaIRR2.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR2.TabIndex = 76
        Me.PiantaIRR2.Text = "0,00"
        Me.PiantaIRR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR2.Valore = 0
        Me.PiantaIRR2.ValoreMassimo = 99999
        Me.PiantaIRR2.ValoreMinimo = 0
        '
        'PiantaIRR1
        '
        Me.PiantaIRR1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PiantaIRR1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PiantaIRR1.ConsentiZero = True
        Me.PiantaIRR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiantaIRR1.Location = New System.Drawing.Point(8, 64)
        Me.PiantaIRR1.MantieniColore = False
        Me.PiantaIRR1.Multiline = True
        Me.PiantaIRR1.Name = "PiantaIRR1"
        Me.PiantaIRR1.NumeroCifreDecimali = 2
        Me.PiantaIRR1.SempreDecimali = False
        Me.PiantaIRR1.Size = New System.Drawing.Size(90, 22)
        Me.PiantaIRR1.TabIndex = 75
        Me.PiantaIRR1.Text = "0,00"
        Me.PiantaIRR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PiantaIRR1.Valore = 0
        Me.PiantaIRR1.ValoreMassimo = 99999
        Me.PiantaIRR1.ValoreMinimo = 0
        '
        'MaggAIRR1
        '
        Me.MaggAIRR1.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR1.Location = New System.Drawing.Point(120, 64)
        Me.MaggAIRR1.Name = "MaggAIRR1"
        Me.MaggAIRR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR1.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR1.TabIndex = 52
        Me.MaggAIRR1.Text = "Check1"
        Me.MaggAIRR1.UseVisualStyleBackColor = False
        '
        'MaggAIRR2
        '
        Me.MaggAIRR2.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR2.Location = New System.Drawing.Point(120, 88)
        Me.MaggAIRR2.Name = "MaggAIRR2"
        Me.MaggAIRR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR2.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR2.TabIndex = 56
        Me.MaggAIRR2.Text = "Check1"
        Me.MaggAIRR2.UseVisualStyleBackColor = False
        '
        'MaggAIRR3
        '
        Me.MaggAIRR3.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR3.Location = New System.Drawing.Point(120, 112)
        Me.MaggAIRR3.Name = "MaggAIRR3"
        Me.MaggAIRR3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR3.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR3.TabIndex = 60
        Me.MaggAIRR3.Text = "Check1"
        Me.MaggAIRR3.UseVisualStyleBackColor = False
        '
        'MaggAIRR4
        '
        Me.MaggAIRR4.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR4.Location = New System.Drawing.Point(120, 136)
        Me.MaggAIRR4.Name = "MaggAIRR4"
        Me.MaggAIRR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR4.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR4.TabIndex = 64
        Me.MaggAIRR4.Text = "Check1"
        Me.MaggAIRR4.UseVisualStyleBackColor = False
        '
        'MaggAIRR5
        '
        Me.MaggAIRR5.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR5.Location = New System.Drawing.Point(120, 160)
        Me.MaggAIRR5.Name = "MaggAIRR5"
        Me.MaggAIRR5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR5.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR5.TabIndex = 68
        Me.MaggAIRR5.Text = "Check1"
        Me.MaggAIRR5.UseVisualStyleBackColor = False
        '
        'MaggAIRR6
        '
        Me.MaggAIRR6.BackColor = System.Drawing.Color.Transparent
        Me.MaggAIRR6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggAIRR6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggAIRR6.Location = New System.Drawing.Point(120, 184)
        Me.MaggAIRR6.Name = "MaggAIRR6"
        Me.MaggAIRR6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggAIRR6.Size = New System.Drawing.Size(17, 20)
        Me.MaggAIRR6.TabIndex = 72
        Me.MaggAIRR6.Text = "Check1"
        Me.MaggAIRR6.UseVisualStyleBackColor = False
        '
        'lblPIANTE9
        '
        Me.lblPIANTE9.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE9.ForeColor = System.Drawing.Color.Navy
        Me.lblPIANTE9.Location = New System.Drawing.Point(8, 32)
        Me.lblPIANTE9.Name = "lblPIANTE9"
        Me.lblPIANTE9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE9.Size = New System.Drawing.Size(97, 17)
        Me.lblPIANTE9.TabIndex = 46
        Me.lblPIANTE9.Text = "METRI QUADRI"
        Me.lblPIANTE9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPIANTE11
        '
        Me.lblPIANTE11.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE11.ForeColor = System.Drawing.Color.Crimson
        Me.lblPIANTE11.Location = New System.Drawing.Point(120, 48)
        Me.lblPIANTE11.Name = "lblPIANTE11"
        Me.lblPIANTE11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE11.Size = New System.Drawing.Size(16, 17)
        Me.lblPIANTE11.TabIndex = 48
        Me.lblPIANTE11.Text = "a"
        Me.lblPIANTE11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPIANTE12
        '
        Me.lblPIANTE12.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE12.ForeColor = System.Drawing.Color.Crimson
        Me.lblPIANTE12.Location = New System.Drawing.Point(144, 48)
        Me.lblPIANTE12.Name = "lblPIANTE12"
        Me.lblPIANTE12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE12.Size = New System.Drawing.Size(50, 17)
        Me.lblPIANTE12.TabIndex = 49
        Me.lblPIANTE12.Text = "b %"
        Me.lblPIANTE12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPIANTE10
        '
        Me.lblPIANTE10.BackColor = System.Drawing.Color.Transparent
        Me.lblPIANTE10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIANTE10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIANTE10.ForeColor = System.Drawing.Color.Navy
        Me.lblPIANTE10.Location = New System.Drawing.Point(104, 32)
        Me.lblPIANTE10.Name = "lblPIANTE10"
        Me.lblPIANTE10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE10.Size = New System.Drawing.Size(100, 17)
        Me.lblPIANTE10.TabIndex = 47
        Me.lblPIANTE10.Text = "MAGGIORAZIONI"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(528, 518)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PROSPETTI e SEZIONI"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.gbSezioniComplicate)
        Me.GroupBox4.Controls.Add(Me.gbSezioniRegolari)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(16, 200)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(496, 264)
        Me.GroupBox4.TabIndex = 152
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sezioni"
        '
        'gbSezioniComplicate
        '
        Me.gbSezioniComplicate.BackColor = System.Drawing.Color.Transparent
        Me.gbSezioniComplicate.Controls.Add(Me.CheckBox2)
        Me.gbSezioniComplicate.Controls.Add(Me.MaggiorazioneASezioniIrRegolare)
        Me.gbSezioniComplicate.Controls.Add(Me.MaggiorazioneBSezioniIRRegolare)
        Me.gbSezioniComplicate.Controls.Add(Me.SezioniI)
        Me.gbSezioniComplicate.Controls.Add(Me.Label11)
        Me.gbSezioniComplicate.Controls.Add(Me.Label10)
        Me.gbSezioniComplicate.Controls.Add(Me.Label14)
        Me.gbSezioniComplicate.Controls.Add(Me.Label18)
        Me.gbSezioniComplicate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSezioniComplicate.Location = New System.Drawing.Point(24, 138)
        Me.gbSezioniComplicate.Name = "gbSezioniComplicate"
        Me.gbSezioniComplicate.Size = New System.Drawing.Size(448, 100)
        Me.gbSezioniComplicate.TabIndex = 153
        Me.gbSezioniComplicate.TabStop = False
        Me.gbSezioniComplicate.Text = "Complicate"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(20, 40)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 152
        '
        'MaggiorazioneASezioniIrRegolare
        '
        Me.MaggiorazioneASezioniIrRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneASezioniIrRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneASezioniIrRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneASezioniIrRegolare.Location = New System.Drawing.Point(336, 60)
        Me.MaggiorazioneASezioniIrRegolare.Name = "MaggiorazioneASezioniIrRegolare"
        Me.MaggiorazioneASezioniIrRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneASezioniIrRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneASezioniIrRegolare.TabIndex = 149
        Me.MaggiorazioneASezioniIrRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBSezioniIRRegolare
        '
        Me.MaggiorazioneBSezioniIRRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBSezioniIRRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBSezioniIRRegolare.ConsentiZero = True
        Me.MaggiorazioneBSezioniIRRegolare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBSezioniIRRegolare.Location = New System.Drawing.Point(352, 60)
        Me.MaggiorazioneBSezioniIRRegolare.MantieniColore = False
        Me.MaggiorazioneBSezioniIRRegolare.Multiline = True
        Me.MaggiorazioneBSezioniIRRegolare.Name = "MaggiorazioneBSezioniIRRegolare"
        Me.MaggiorazioneBSezioniIRRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBSezioniIRRegolare.SempreDecimali = False
        Me.MaggiorazioneBSezioniIRRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBSezioniIRRegolare.TabIndex = 151
        Me.MaggiorazioneBSezioniIRRegolare.Text = "0,00"
        Me.MaggiorazioneBSezioniIRRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBSezioniIRRegolare.Valore = 0
        Me.MaggiorazioneBSezioniIRRegolare.ValoreMassimo = 30
        Me.MaggiorazioneBSezioniIRRegolare.ValoreMinimo = 0
        '
        'SezioniI
        '
        Me.SezioniI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SezioniI.ColoreFocus = System.Drawing.Color.Ivory
        Me.SezioniI.ConsentiZero = True
        Me.SezioniI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SezioniI.Location = New System.Drawing.Point(220, 60)
        Me.SezioniI.MantieniColore = False
        Me.SezioniI.Multiline = True
        Me.SezioniI.Name = "SezioniI"
        Me.SezioniI.NumeroCifreDecimali = 2
        Me.SezioniI.SempreDecimali = False
        Me.SezioniI.Size = New System.Drawing.Size(90, 23)
        Me.SezioniI.TabIndex = 148
        Me.SezioniI.Text = "0,00"
        Me.SezioniI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SezioniI.Valore = 0
        Me.SezioniI.ValoreMassimo = 99999
        Me.SezioniI.ValoreMinimo = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(310, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "MAGGIORAZIONI"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(215, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 17)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "METRI CUBI"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Crimson
        Me.Label14.Location = New System.Drawing.Point(336, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(16, 17)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "a"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Crimson
        Me.Label18.Location = New System.Drawing.Point(352, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(40, 17)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = "b"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbSezioniRegolari
        '
        Me.gbSezioniRegolari.BackColor = System.Drawing.Color.Transparent
        Me.gbSezioniRegolari.Controls.Add(Me.CheckBox1)
        Me.gbSezioniRegolari.Controls.Add(Me.Label7)
        Me.gbSezioniRegolari.Controls.Add(Me.Label9)
        Me.gbSezioniRegolari.Controls.Add(Me.Label20)
        Me.gbSezioniRegolari.Controls.Add(Me.Label34)
        Me.gbSezioniRegolari.Controls.Add(Me.SezioniR)
        Me.gbSezioniRegolari.Controls.Add(Me.MaggiorazioneASezioniRegolare)
        Me.gbSezioniRegolari.Controls.Add(Me.MaggiorazioneBSezioniRegolare)
        Me.gbSezioniRegolari.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSezioniRegolari.Location = New System.Drawing.Point(24, 26)
        Me.gbSezioniRegolari.Name = "gbSezioniRegolari"
        Me.gbSezioniRegolari.Size = New System.Drawing.Size(448, 100)
        Me.gbSezioniRegolari.TabIndex = 152
        Me.gbSezioniRegolari.TabStop = False
        Me.gbSezioniRegolari.Text = "Semplici ed in prevalenza regolari"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(20, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 24)
        Me.CheckBox1.TabIndex = 151
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Crimson
        Me.Label7.Location = New System.Drawing.Point(352, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 150
        Me.Label7.Text = "b"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(336, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(16, 17)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "a"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(310, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 148
        Me.Label20.Text = "MAGGIORAZIONI"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(215, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(97, 17)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "METRI CUBI"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SezioniR
        '
        Me.SezioniR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SezioniR.ColoreFocus = System.Drawing.Color.Ivory
        Me.SezioniR.ConsentiZero = True
        Me.SezioniR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SezioniR.Location = New System.Drawing.Point(220, 60)
        Me.SezioniR.MantieniColore = False
        Me.SezioniR.Multiline = True
        Me.SezioniR.Name = "SezioniR"
        Me.SezioniR.NumeroCifreDecimali = 2
        Me.SezioniR.SempreDecimali = False
        Me.SezioniR.Size = New System.Drawing.Size(90, 23)
        Me.SezioniR.TabIndex = 140
        Me.SezioniR.Text = "0,00"
        Me.SezioniR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SezioniR.Valore = 0
        Me.SezioniR.ValoreMassimo = 99999
        Me.SezioniR.ValoreMinimo = 0
        '
        'MaggiorazioneASezioniRegolare
        '
        Me.MaggiorazioneASezioniRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneASezioniRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneASezioniRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneASezioniRegolare.Location = New System.Drawing.Point(336, 60)
        Me.MaggiorazioneASezioniRegolare.Name = "MaggiorazioneASezioniRegolare"
        Me.MaggiorazioneASezioniRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneASezioniRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneASezioniRegolare.TabIndex = 141
        Me.MaggiorazioneASezioniRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBSezioniRegolare
        '
        Me.MaggiorazioneBSezioniRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBSezioniRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBSezioniRegolare.ConsentiZero = True
        Me.MaggiorazioneBSezioniRegolare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBSezioniRegolare.Location = New System.Drawing.Point(352, 60)
        Me.MaggiorazioneBSezioniRegolare.MantieniColore = False
        Me.MaggiorazioneBSezioniRegolare.Multiline = True
        Me.MaggiorazioneBSezioniRegolare.Name = "MaggiorazioneBSezioniRegolare"
        Me.MaggiorazioneBSezioniRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBSezioniRegolare.SempreDecimali = False
        Me.MaggiorazioneBSezioniRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBSezioniRegolare.TabIndex = 144
        Me.MaggiorazioneBSezioniRegolare.Text = "0,00"
        Me.MaggiorazioneBSezioniRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBSezioniRegolare.Valore = 0
        Me.MaggiorazioneBSezioniRegolare.ValoreMassimo = 30
        Me.MaggiorazioneBSezioniRegolare.ValoreMinimo = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneAProspettiRegolare)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneBProspettiIrregolare)
        Me.GroupBox1.Controls.Add(Me.ProspettiR)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.nProspettiI)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneBProspettiRegolare)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneAProspettiIrregolare)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblPROSPETTI7)
        Me.GroupBox1.Controls.Add(Me.lblPROSPETTI1)
        Me.GroupBox1.Controls.Add(Me.ProspettiI)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.nProspettiR)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 176)
        Me.GroupBox1.TabIndex = 135
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Prospetti"
        '
        'MaggiorazioneAProspettiRegolare
        '
        Me.MaggiorazioneAProspettiRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneAProspettiRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneAProspettiRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneAProspettiRegolare.Location = New System.Drawing.Point(352, 80)
        Me.MaggiorazioneAProspettiRegolare.Name = "MaggiorazioneAProspettiRegolare"
        Me.MaggiorazioneAProspettiRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneAProspettiRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneAProspettiRegolare.TabIndex = 90
        Me.MaggiorazioneAProspettiRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBProspettiIrregolare
        '
        Me.MaggiorazioneBProspettiIrregolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBProspettiIrregolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBProspettiIrregolare.ConsentiZero = True
        Me.MaggiorazioneBProspettiIrregolare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBProspettiIrregolare.Location = New System.Drawing.Point(368, 112)
        Me.MaggiorazioneBProspettiIrregolare.MantieniColore = False
        Me.MaggiorazioneBProspettiIrregolare.Multiline = True
        Me.MaggiorazioneBProspettiIrregolare.Name = "MaggiorazioneBProspettiIrregolare"
        Me.MaggiorazioneBProspettiIrregolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBProspettiIrregolare.SempreDecimali = False
        Me.MaggiorazioneBProspettiIrregolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBProspettiIrregolare.TabIndex = 105
        Me.MaggiorazioneBProspettiIrregolare.Text = "0,00"
        Me.MaggiorazioneBProspettiIrregolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBProspettiIrregolare.Valore = 0
        Me.MaggiorazioneBProspettiIrregolare.ValoreMassimo = 30
        Me.MaggiorazioneBProspettiIrregolare.ValoreMinimo = 0
        '
        'ProspettiR
        '
        Me.ProspettiR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ProspettiR.ColoreFocus = System.Drawing.Color.Ivory
        Me.ProspettiR.ConsentiZero = True
        Me.ProspettiR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProspettiR.Location = New System.Drawing.Point(232, 80)
        Me.ProspettiR.MantieniColore = False
        Me.ProspettiR.Multiline = True
        Me.ProspettiR.Name = "ProspettiR"
        Me.ProspettiR.NumeroCifreDecimali = 2
        Me.ProspettiR.SempreDecimali = False
        Me.ProspettiR.Size = New System.Drawing.Size(90, 23)
        Me.ProspettiR.TabIndex = 93
        Me.ProspettiR.Text = "0,00"
        Me.ProspettiR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ProspettiR.Valore = 0
        Me.ProspettiR.ValoreMassimo = 99999
        Me.ProspettiR.ValoreMinimo = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Crimson
        Me.Label12.Location = New System.Drawing.Point(376, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(40, 17)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "b"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nProspettiI
        '
        Me.nProspettiI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nProspettiI.ColoreFocus = System.Drawing.Color.Ivory
        Me.nProspettiI.ConsentiZero = True
        Me.nProspettiI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nProspettiI.Location = New System.Drawing.Point(440, 112)
        Me.nProspettiI.MantieniColore = False
        Me.nProspettiI.Multiline = True
        Me.nProspettiI.Name = "nProspettiI"
        Me.nProspettiI.NumeroCifreDecimali = 0
        Me.nProspettiI.SempreDecimali = False
        Me.nProspettiI.Size = New System.Drawing.Size(40, 23)
        Me.nProspettiI.TabIndex = 107
        Me.nProspettiI.Text = "0"
        Me.nProspettiI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nProspettiI.Valore = 0
        Me.nProspettiI.ValoreMassimo = 1000000000000
        Me.nProspettiI.ValoreMinimo = 0
        '
        'MaggiorazioneBProspettiRegolare
        '
        Me.MaggiorazioneBProspettiRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBProspettiRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBProspettiRegolare.ConsentiZero = True
        Me.MaggiorazioneBProspettiRegolare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBProspettiRegolare.Location = New System.Drawing.Point(368, 80)
        Me.MaggiorazioneBProspettiRegolare.MantieniColore = False
        Me.MaggiorazioneBProspettiRegolare.Multiline = True
        Me.MaggiorazioneBProspettiRegolare.Name = "MaggiorazioneBProspettiRegolare"
        Me.MaggiorazioneBProspettiRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBProspettiRegolare.SempreDecimali = False
        Me.MaggiorazioneBProspettiRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBProspettiRegolare.TabIndex = 94
        Me.MaggiorazioneBProspettiRegolare.Text = "0,00"
        Me.MaggiorazioneBProspettiRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBProspettiRegolare.Valore = 0
        Me.MaggiorazioneBProspettiRegolare.ValoreMassimo = 30
        Me.MaggiorazioneBProspettiRegolare.ValoreMinimo = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(232, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 17)
        Me.Label17.TabIndex = 132
        Me.Label17.Text = "METRI QUADRI"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(440, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(32, 16)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "n° "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaggiorazioneAProspettiIrregolare
        '
        Me.MaggiorazioneAProspettiIrregolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneAProspettiIrregolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneAProspettiIrregolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneAProspettiIrregolare.Location = New System.Drawing.Point(352, 112)
        Me.MaggiorazioneAProspettiIrregolare.Name = "MaggiorazioneAProspettiIrregolare"
        Me.MaggiorazioneAProspettiIrregolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneAProspettiIrregolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneAProspettiIrregolare.TabIndex = 101
        Me.MaggiorazioneAProspettiIrregolare.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(352, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(16, 17)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "a"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPROSPETTI7
        '
        Me.lblPROSPETTI7.BackColor = System.Drawing.Color.Transparent
        Me.lblPROSPETTI7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPROSPETTI7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPROSPETTI7.ForeColor = System.Drawing.Color.Navy
        Me.lblPROSPETTI7.Location = New System.Drawing.Point(32, 104)
        Me.lblPROSPETTI7.Name = "lblPROSPETTI7"
        Me.lblPROSPETTI7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPROSPETTI7.Size = New System.Drawing.Size(184, 40)
        Me.lblPROSPETTI7.TabIndex = 94
        Me.lblPROSPETTI7.Text = "Complicati"
        Me.lblPROSPETTI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPROSPETTI1
        '
        Me.lblPROSPETTI1.BackColor = System.Drawing.Color.Transparent
        Me.lblPROSPETTI1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPROSPETTI1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPROSPETTI1.ForeColor = System.Drawing.Color.Navy
        Me.lblPROSPETTI1.Location = New System.Drawing.Point(16, 72)
        Me.lblPROSPETTI1.Name = "lblPROSPETTI1"
        Me.lblPROSPETTI1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPROSPETTI1.Size = New System.Drawing.Size(208, 40)
        Me.lblPROSPETTI1.TabIndex = 83
        Me.lblPROSPETTI1.Text = "Semplici ed in prevalenza regolari"
        Me.lblPROSPETTI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProspettiI
        '
        Me.ProspettiI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ProspettiI.ColoreFocus = System.Drawing.Color.Ivory
        Me.ProspettiI.ConsentiZero = True
        Me.ProspettiI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProspettiI.Location = New System.Drawing.Point(232, 112)
        Me.ProspettiI.MantieniColore = False
        Me.ProspettiI.Multiline = True
        Me.ProspettiI.Name = "ProspettiI"
        Me.ProspettiI.NumeroCifreDecimali = 2
        Me.ProspettiI.SempreDecimali = False
        Me.ProspettiI.Size = New System.Drawing.Size(90, 23)
        Me.ProspettiI.TabIndex = 104
        Me.ProspettiI.Text = "0,00"
        Me.ProspettiI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ProspettiI.Valore = 0
        Me.ProspettiI.ValoreMassimo = 99999
        Me.ProspettiI.ValoreMinimo = 0
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(328, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(100, 17)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "MAGGIORAZIONI"
        '
        'nProspettiR
        '
        Me.nProspettiR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nProspettiR.ColoreFocus = System.Drawing.Color.Ivory
        Me.nProspettiR.ConsentiZero = True
        Me.nProspettiR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nProspettiR.Location = New System.Drawing.Point(440, 80)
        Me.nProspettiR.MantieniColore = False
        Me.nProspettiR.Multiline = True
        Me.nProspettiR.Name = "nProspettiR"
        Me.nProspettiR.NumeroCifreDecimali = 0
        Me.nProspettiR.SempreDecimali = False
        Me.nProspettiR.Size = New System.Drawing.Size(40, 23)
        Me.nProspettiR.TabIndex = 134
        Me.nProspettiR.Text = "0"
        Me.nProspettiR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nProspettiR.Valore = 0
        Me.nProspettiR.ValoreMassimo = 1000000000000
        Me.nProspettiR.ValoreMinimo = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(68, 571)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 118
        '
        'cmdABBANDONA
        '
        Me.cmdABBANDONA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdABBANDONA.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdABBANDONA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdABBANDONA.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdABBANDONA.Location = New System.Drawing.Point(0, 0)
        Me.cmdABBANDONA.Name = "cmdABBANDONA"
        Me.cmdABBANDONA.Size = New System.Drawing.Size(140, 30)
        Me.cmdABBANDONA.TabIndex = 71
        Me.cmdABBANDONA.Text = "ABBANDONA"
        Me.cmdABBANDONA.UseVisualStyleBackColor = False
        '
        'cmdPROCEDI
        '
        Me.cmdPROCEDI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdPROCEDI.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdPROCEDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPROCEDI.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdPROCEDI.Location = New System.Drawing.Point(280, 0)
        Me.cmdPROCEDI.Name = "cmdPROCEDI"
        Me.cmdPROCEDI.Size = New System.Drawing.Size(140, 30)
        Me.cmdPROCEDI.TabIndex = 69
        Me.cmdPROCEDI.Text = "PROCEDI"
        Me.cmdPROCEDI.UseVisualStyleBackColor = False
        '
        'cmdHELP
        '
        Me.cmdHELP.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHELP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHELP.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHELP.Location = New System.Drawing.Point(140, 0)
        Me.cmdHELP.Name = "cmdHELP"
        Me.cmdHELP.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP.TabIndex = 70
        Me.cmdHELP.Text = "HELP"
        Me.cmdHELP.UseVisualStyleBackColor = False
        '
        'PIA_5_P_RIM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(760, 694)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.tcDATI)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_RIM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PRESTAZIONI RILIEVI DI MANUFATTI   "
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.tcDATI.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.fraPIANTASEMPLICE.ResumeLayout(False)
        Me.fraPIANTASEMPLICE.PerformLayout()
        Me.fraSCALA.ResumeLayout(False)
        Me.fraPIANTACOMPLICATA.ResumeLayout(False)
        Me.fraPIANTACOMPLICATA.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.gbSezioniComplicate.ResumeLayout(False)
        Me.gbSezioniComplicate.PerformLayout()
        Me.gbSezioniRegolari.ResumeLayout(False)
        Me.gbSezioniRegolari.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
