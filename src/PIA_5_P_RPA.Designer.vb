Partial Class PIA_5_P_RPA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Scala6 = New System.Windows.Forms.ComboBox()
        Me.Scala5 = New System.Windows.Forms.ComboBox()
        Me.Scala4 = New System.Windows.Forms.ComboBox()
        Me.Scala3 = New System.Windows.Forms.ComboBox()
        Me.Scala2 = New System.Windows.Forms.ComboBox()
        Me.Scala1 = New System.Windows.Forms.ComboBox()
        Me.mA6 = New BoxNumerico.BoxNumerico()
        Me.mA5 = New BoxNumerico.BoxNumerico()
        Me.mA4 = New BoxNumerico.BoxNumerico()
        Me.mA3 = New BoxNumerico.BoxNumerico()
        Me.mA2 = New BoxNumerico.BoxNumerico()
        Me.mA1 = New BoxNumerico.BoxNumerico()
        Me.Ettari6 = New BoxNumerico.BoxNumerico()
        Me.Ettari5 = New BoxNumerico.BoxNumerico()
        Me.Ettari4 = New BoxNumerico.BoxNumerico()
        Me.Ettari3 = New BoxNumerico.BoxNumerico()
        Me.Ettari2 = New BoxNumerico.BoxNumerico()
        Me.Ettari1 = New BoxNumerico.BoxNumerico()
        Me.lblSCALE = New System.Windows.Forms.Label()
        Me.mC6 = New System.Windows.Forms.CheckBox()
        Me.mB5 = New System.Windows.Forms.CheckBox()
        Me.mC3 = New System.Windows.Forms.CheckBox()
        Me.mC5 = New System.Windows.Forms.CheckBox()
        Me.mC4 = New System.Windows.Forms.CheckBox()
        Me.mE2 = New System.Windows.Forms.CheckBox()
        Me.mD5 = New System.Windows.Forms.CheckBox()
        Me.mC2 = New System.Windows.Forms.CheckBox()
        Me.mD3 = New System.Windows.Forms.CheckBox()
        Me.lblc = New System.Windows.Forms.Label()
        Me.mC1 = New System.Windows.Forms.CheckBox()
        Me.mD4 = New System.Windows.Forms.CheckBox()
        Me.lblb = New System.Windows.Forms.Label()
        Me.mB6 = New System.Windows.Forms.CheckBox()
        Me.mF6 = New System.Windows.Forms.CheckBox()
        Me.mE6 = New System.Windows.Forms.CheckBox()
        Me.mB2 = New System.Windows.Forms.CheckBox()
        Me.mF5 = New System.Windows.Forms.CheckBox()
        Me.lble = New System.Windows.Forms.Label()
        Me.lbla = New System.Windows.Forms.Label()
        Me.mB4 = New System.Windows.Forms.CheckBox()
        Me.lblMAGGIORAZIONI = New System.Windows.Forms.Label()
        Me.mB3 = New System.Windows.Forms.CheckBox()
        Me.mE5 = New System.Windows.Forms.CheckBox()
        Me.MB1 = New System.Windows.Forms.CheckBox()
        Me.mF1 = New System.Windows.Forms.CheckBox()
        Me.mF3 = New System.Windows.Forms.CheckBox()
        Me.mD1 = New System.Windows.Forms.CheckBox()
        Me.mD2 = New System.Windows.Forms.CheckBox()
        Me.mE4 = New System.Windows.Forms.CheckBox()
        Me.lblETTARI = New System.Windows.Forms.Label()
        Me.mE3 = New System.Windows.Forms.CheckBox()
        Me.lblf = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.mD6 = New System.Windows.Forms.CheckBox()
        Me.mF4 = New System.Windows.Forms.CheckBox()
        Me.mF2 = New System.Windows.Forms.CheckBox()
        Me.mE1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.KM1 = New BoxNumerico.BoxNumerico()
        Me.KM2 = New BoxNumerico.BoxNumerico()
        Me.lblRPA11 = New System.Windows.Forms.Label()
        Me.lblRPA1 = New System.Windows.Forms.Label()
        Me.lblRPA3 = New System.Windows.Forms.Label()
        Me.lblRPA2 = New System.Windows.Forms.Label()
        Me.LbKM = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.L3 = New BoxNumerico.BoxNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nSezioni15 = New BoxNumerico.BoxNumerico()
        Me.nSezioni16 = New BoxNumerico.BoxNumerico()
        Me.nSezioni17 = New BoxNumerico.BoxNumerico()
        Me.nSezioni18 = New BoxNumerico.BoxNumerico()
        Me.nSezioni7 = New BoxNumerico.BoxNumerico()
        Me.nSezioni12 = New BoxNumerico.BoxNumerico()
        Me.nSezioni11 = New BoxNumerico.BoxNumerico()
        Me.nSezioni10 = New BoxNumerico.BoxNumerico()
        Me.nSezioni9 = New BoxNumerico.BoxNumerico()
        Me.nSezioni8 = New BoxNumerico.BoxNumerico()
        Me.nSezioni13 = New BoxNumerico.BoxNumerico()
        Me.nSezioni14 = New BoxNumerico.BoxNumerico()
        Me.nSezioni2 = New BoxNumerico.BoxNumerico()
        Me.nSezioni3 = New BoxNumerico.BoxNumerico()
        Me.nSezioni4 = New BoxNumerico.BoxNumerico()
        Me.nSezioni5 = New BoxNumerico.BoxNumerico()
        Me.nSezioni6 = New BoxNumerico.BoxNumerico()
        Me.nSezioni1 = New BoxNumerico.BoxNumerico()
        Me.L1 = New BoxNumerico.BoxNumerico()
        Me.L2 = New BoxNumerico.BoxNumerico()
        Me.L4 = New BoxNumerico.BoxNumerico()
        Me.L5 = New BoxNumerico.BoxNumerico()
        Me.L6 = New BoxNumerico.BoxNumerico()
        Me.L7 = New BoxNumerico.BoxNumerico()
        Me.L8 = New BoxNumerico.BoxNumerico()
        Me.L9 = New BoxNumerico.BoxNumerico()
        Me.L10 = New BoxNumerico.BoxNumerico()
        Me.L11 = New BoxNumerico.BoxNumerico()
        Me.L12 = New BoxNumerico.BoxNumerico()
        Me.L13 = New BoxNumerico.BoxNumerico()
        Me.L14 = New BoxNumerico.BoxNumerico()
        Me.L15 = New BoxNumerico.BoxNumerico()
        Me.L16 = New BoxNumerico.BoxNumerico()
        Me.L17 = New BoxNumerico.BoxNumerico()
        Me.L18 = New BoxNumerico.BoxNumerico()
        Me.lbNsezioni1 = New System.Windows.Forms.Label()
        Me.lbLarghezza = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Capisaldi = New BoxNumerico.BoxNumerico()
        Me.lblRPA10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gold
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(0, 340)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(500, 144)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Label12"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(10, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(480, 256)
        Me.TabControl1.TabIndex = 86
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Scala6)
        Me.TabPage1.Controls.Add(Me.Scala5)
        Me.TabPage1.Controls.Add(Me.Scala4)
        Me.TabPage1.Controls.Add(Me.Scala3)
        Me.TabPage1.Controls.Add(Me.Scala2)
        Me.TabPage1.Controls.Add(Me.Scala1)
        Me.TabPage1.Controls.Add(Me.mA6)
        Me.TabPage1.Controls.Add(Me.mA5)
        Me.TabPage1.Controls.Add(Me.mA4)
        Me.TabPage1.Controls.Add(Me.mA3)
        Me.TabPage1.Controls.Add(Me.mA2)
        Me.TabPage1.Controls.Add(Me.mA1)
        Me.TabPage1.Controls.Add(Me.Ettari6)
        Me.TabPage1.Controls.Add(Me.Ettari5)
        Me.TabPage1.Controls.Add(Me.Ettari4)
        Me.TabPage1.Controls.Add(Me.Ettari3)
        Me.TabPage1.Controls.Add(Me.Ettari2)
        Me.TabPage1.Controls.Add(Me.Ettari1)
        Me.TabPage1.Controls.Add(Me.lblSCALE)
        Me.TabPage1.Controls.Add(Me.mC6)
        Me.TabPage1.Controls.Add(Me.mB5)
        Me.TabPage1.Controls.Add(Me.mC3)
        Me.TabPage1.Controls.Add(Me.mC5)
        Me.TabPage1.Controls.Add(Me.mC4)
        Me.TabPage1.Controls.Add(Me.mE2)
        Me.TabPage1.Controls.Add(Me.mD5)
        Me.TabPage1.Controls.Add(Me.mC2)
        Me.TabPage1.Controls.Add(Me.mD3)
        Me.TabPage1.Controls.Add(Me.lblc)
        Me.TabPage1.Controls.Add(Me.mC1)
        Me.TabPage1.Controls.Add(Me.mD4)
        Me.TabPage1.Controls.Add(Me.lblb)
        Me.TabPage1.Controls.Add(Me.mB6)
        Me.TabPage1.Controls.Add(Me.mF6)
        Me.TabPage1.Controls.Add(Me.mE6)
        Me.TabPage1.Controls.Add(Me.mB2)
        Me.TabPage1.Controls.Add(Me.mF5)
        Me.TabPage1.Controls.Add(Me.lble)
        Me.TabPage1.Controls.Add(Me.lbla)
        Me.TabPage1.Controls.Add(Me.mB4)
        Me.TabPage1.Controls.Add(Me.lblMAGGIORAZIONI)
        Me.TabPage1.Controls.Add(Me.mB3)
        Me.TabPage1.Controls.Add(Me.mE5)
        Me.TabPage1.Controls.Add(Me.MB1)
        Me.TabPage1.Controls.Add(Me.mF1)
        Me.TabPage1.Controls.Add(Me.mF3)
        Me.TabPage1.Controls.Add(Me.mD1)
        Me.TabPage1.Controls.Add(Me.mD2)
        Me.TabPage1.Controls.Add(Me.mE4)
        Me.TabPage1.Controls.Add(Me.lblETTARI)
        Me.TabPage1.Controls.Add(Me.mE3)
        Me.TabPage1.Controls.Add(Me.lblf)
        Me.TabPage1.Controls.Add(Me.lbld)
        Me.TabPage1.Controls.Add(Me.mD6)
        Me.TabPage1.Controls.Add(Me.mF4)
        Me.TabPage1.Controls.Add(Me.mF2)
        Me.TabPage1.Controls.Add(Me.mE1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(472, 229)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "RILIEVI PLANO-ALTIMETRICI"
        '
        'Scala6
        '
        Me.Scala6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala6.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala6.Location = New System.Drawing.Point(36, 182)
        Me.Scala6.Name = "Scala6"
        Me.Scala6.Size = New System.Drawing.Size(96, 22)
        Me.Scala6.TabIndex = 80
        '
        'Scala5
        '
        Me.Scala5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala5.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala5.Location = New System.Drawing.Point(36, 158)
        Me.Scala5.Name = "Scala5"
        Me.Scala5.Size = New System.Drawing.Size(96, 22)
        Me.Scala5.TabIndex = 79
        '
        'Scala4
        '
        Me.Scala4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala4.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala4.Location = New System.Drawing.Point(36, 134)
        Me.Scala4.Name = "Scala4"
        Me.Scala4.Size = New System.Drawing.Size(96, 22)
        Me.Scala4.TabIndex = 78
        '
        'Scala3
        '
        Me.Scala3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala3.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala3.Location = New System.Drawing.Point(36, 110)
        Me.Scala3.Name = "Scala3"
        Me.Scala3.Size = New System.Drawing.Size(96, 22)
        Me.Scala3.TabIndex = 77
        '
        'Scala2
        '
        Me.Scala2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala2.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala2.Location = New System.Drawing.Point(36, 86)
        Me.Scala2.Name = "Scala2"
        Me.Scala2.Size = New System.Drawing.Size(96, 22)
        Me.Scala2.TabIndex = 76
        '
        'Scala1
        '
        Me.Scala1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Scala1.Items.AddRange(New Object() {"", "1:      200", "1:      500", "1:   1.000", "1:   2.000", "1:   5.000", "1: 10.000"})
        Me.Scala1.Location = New System.Drawing.Point(36, 62)
        Me.Scala1.Name = "Scala1"
        Me.Scala1.Size = New System.Drawing.Size(96, 22)
        Me.Scala1.TabIndex = 75
        '
        'mA6
        '
        Me.mA6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA6.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA6.ConsentiZero = True
        Me.mA6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA6.Location = New System.Drawing.Point(252, 182)
        Me.mA6.MantieniColore = False
        Me.mA6.Multiline = True
        Me.mA6.Name = "mA6"
        Me.mA6.NumeroCifreDecimali = 2
        Me.mA6.SempreDecimali = False
        Me.mA6.Size = New System.Drawing.Size(60, 23)
        Me.mA6.TabIndex = 74
        Me.mA6.Text = "3,00"
        Me.mA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA6.Valore = 3
        Me.mA6.ValoreMassimo = 1000000000000
        Me.mA6.ValoreMinimo = 3
        '
        'mA5
        '
        Me.mA5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA5.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA5.ConsentiZero = True
        Me.mA5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA5.Location = New System.Drawing.Point(252, 158)
        Me.mA5.MantieniColore = False
        Me.mA5.Multiline = True
        Me.mA5.Name = "mA5"
        Me.mA5.NumeroCifreDecimali = 2
        Me.mA5.SempreDecimali = False
        Me.mA5.Size = New System.Drawing.Size(60, 23)
        Me.mA5.TabIndex = 73
        Me.mA5.Text = "3,00"
        Me.mA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA5.Valore = 3
        Me.mA5.ValoreMassimo = 1000000000000
        Me.mA5.ValoreMinimo = 3
        '
        'mA4
        '
        Me.mA4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA4.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA4.ConsentiZero = True
        Me.mA4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA4.Location = New System.Drawing.Point(252, 134)
        Me.mA4.MantieniColore = False
        Me.mA4.Multiline = True
        Me.mA4.Name = "mA4"
        Me.mA4.NumeroCifreDecimali = 2
        Me.mA4.SempreDecimali = False
        Me.mA4.Size = New System.Drawing.Size(60, 23)
        Me.mA4.TabIndex = 72
        Me.mA4.Text = "3,00"
        Me.mA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA4.Valore = 3
        Me.mA4.ValoreMassimo = 1000000000000
        Me.mA4.ValoreMinimo = 3
        '
        'mA3
        '
        Me.mA3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA3.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA3.ConsentiZero = True
        Me.mA3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA3.Location = New System.Drawing.Point(252, 110)
        Me.mA3.MantieniColore = False
        Me.mA3.Multiline = True
        Me.mA3.Name = "mA3"
        Me.mA3.NumeroCifreDecimali = 2
        Me.mA3.SempreDecimali = False
        Me.mA3.Size = New System.Drawing.Size(60, 23)
        Me.mA3.TabIndex = 71
        Me.mA3.Text = "3,00"
        Me.mA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA3.Valore = 3
        Me.mA3.ValoreMassimo = 1000000000000
        Me.mA3.ValoreMinimo = 3
        '
        'mA2
        '
        Me.mA2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA2.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA2.ConsentiZero = True
        Me.mA2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA2.Location = New System.Drawing.Point(252, 86)
        Me.mA2.MantieniColore = False
        Me.mA2.Multiline = True
        Me.mA2.Name = "mA2"
        Me.mA2.NumeroCifreDecimali = 2
        Me.mA2.SempreDecimali = False
        Me.mA2.Size = New System.Drawing.Size(60, 23)
        Me.mA2.TabIndex = 70
        Me.mA2.Text = "3,00"
        Me.mA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA2.Valore = 3
        Me.mA2.ValoreMassimo = 1000000000000
        Me.mA2.ValoreMinimo = 3
        '
        'mA1
        '
        Me.mA1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mA1.ColoreFocus = System.Drawing.Color.Ivory
        Me.mA1.ConsentiZero = True
        Me.mA1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mA1.Location = New System.Drawing.Point(252, 62)
        Me.mA1.MantieniColore = False
        Me.mA1.Multiline = True
        Me.mA1.Name = "mA1"
        Me.mA1.NumeroCifreDecimali = 2
        Me.mA1.SempreDecimali = False
        Me.mA1.Size = New System.Drawing.Size(60, 23)
        Me.mA1.TabIndex = 69
        Me.mA1.Text = "3,00"
        Me.mA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mA1.Valore = 3
        Me.mA1.ValoreMassimo = 1000000000000
        Me.mA1.ValoreMinimo = 3
        '
        'Ettari6
        '
        Me.Ettari6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari6.ConsentiZero = True
        Me.Ettari6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari6.Location = New System.Drawing.Point(140, 182)
        Me.Ettari6.MantieniColore = False
        Me.Ettari6.Multiline = True
        Me.Ettari6.Name = "Ettari6"
        Me.Ettari6.NumeroCifreDecimali = 2
        Me.Ettari6.SempreDecimali = False
        Me.Ettari6.Size = New System.Drawing.Size(100, 23)
        Me.Ettari6.TabIndex = 68
        Me.Ettari6.Text = "0,00"
        Me.Ettari6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari6.Valore = 0
        Me.Ettari6.ValoreMassimo = 1000000000000
        Me.Ettari6.ValoreMinimo = 0
        '
        'Ettari5
        '
        Me.Ettari5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari5.ConsentiZero = True
        Me.Ettari5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari5.Location = New System.Drawing.Point(140, 158)
        Me.Ettari5.MantieniColore = False
        Me.Ettari5.Multiline = True
        Me.Ettari5.Name = "Ettari5"
        Me.Ettari5.NumeroCifreDecimali = 2
        Me.Ettari5.SempreDecimali = False
        Me.Ettari5.Size = New System.Drawing.Size(100, 23)
        Me.Ettari5.TabIndex = 67
        Me.Ettari5.Text = "0,00"
        Me.Ettari5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari5.Valore = 0
        Me.Ettari5.ValoreMassimo = 1000000000000
        Me.Ettari5.ValoreMinimo = 0
        '
        'Ettari4
        '
        Me.Ettari4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari4.ConsentiZero = True
        Me.Ettari4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari4.Location = New System.Drawing.Point(140, 134)
        Me.Ettari4.MantieniColore = False
        Me.Ettari4.Multiline = True
        Me.Ettari4.Name = "Ettari4"
        Me.Ettari4.NumeroCifreDecimali = 2
        Me.Ettari4.SempreDecimali = False
        Me.Ettari4.Size = New System.Drawing.Size(100, 23)
        Me.Ettari4.TabIndex = 66
        Me.Ettari4.Text = "0,00"
        Me.Ettari4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari4.Valore = 0
        Me.Ettari4.ValoreMassimo = 1000000000000
        Me.Ettari4.ValoreMinimo = 0
        '
        'Ettari3
        '
        Me.Ettari3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari3.ConsentiZero = True
        Me.Ettari3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari3.Location = New System.Drawing.Point(140, 110)
        Me.Ettari3.MantieniColore = False
        Me.Ettari3.Multiline = True
        Me.Ettari3.Name = "Ettari3"
        Me.Ettari3.NumeroCifreDecimali = 2
        Me.Ettari3.SempreDecimali = False
        Me.Ettari3.Size = New System.Drawing.Size(100, 23)
        Me.Ettari3.TabIndex = 65
        Me.Ettari3.Text = "0,00"
        Me.Ettari3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari3.Valore = 0
        Me.Ettari3.ValoreMassimo = 1000000000000
        Me.Ettari3.ValoreMinimo = 0
        '
        'Ettari2
        '
        Me.Ettari2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari2.ConsentiZero = True
        Me.Ettari2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari2.Location = New System.Drawing.Point(140, 86)
        Me.Ettari2.MantieniColore = False
        Me.Ettari2.Multiline = True
        Me.Ettari2.Name = "Ettari2"
        Me.Ettari2.NumeroCifreDecimali = 2
        Me.Ettari2.SempreDecimali = False
        Me.Ettari2.Size = New System.Drawing.Size(100, 23)
        Me.Ettari2.TabIndex = 64
        Me.Ettari2.Text = "0,00"
        Me.Ettari2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari2.Valore = 0
        Me.Ettari2.ValoreMassimo = 1000000000000
        Me.Ettari2.ValoreMinimo = 0
        '
        'Ettari1
        '
        Me.Ettari1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ettari1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ettari1.ConsentiZero = True
        Me.Ettari1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ettari1.Location = New System.Drawing.Point(140, 62)
        Me.Ettari1.MantieniColore = False
        Me.Ettari1.Multiline = True
        Me.Ettari1.Name = "Ettari1"
        Me.Ettari1.NumeroCifreDecimali = 2
        Me.Ettari1.SempreDecimali = False
        Me.Ettari1.Size = New System.Drawing.Size(100, 23)
        Me.Ettari1.TabIndex = 63
        Me.Ettari1.Text = "0,00"
        Me.Ettari1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ettari1.Valore = 0
        Me.Ettari1.ValoreMassimo = 1000000000000
        Me.Ettari1.ValoreMinimo = 0
        '
        'lblSCALE
        '
        Me.lblSCALE.BackColor = System.Drawing.Color.Transparent
        Me.lblSCALE.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCALE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSCALE.ForeColor = System.Drawing.Color.Navy
        Me.lblSCALE.Location = New System.Drawing.Point(60, 46)
        Me.lblSCALE.Name = "lblSCALE"
        Me.lblSCALE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCALE.Size = New System.Drawing.Size(59, 17)
        Me.lblSCALE.TabIndex = 5
        Me.lblSCALE.Text = "SCALA"
        Me.lblSCALE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mC6
        '
        Me.mC6.BackColor = System.Drawing.Color.Transparent
        Me.mC6.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC6.Location = New System.Drawing.Point(348, 182)
        Me.mC6.Name = "mC6"
        Me.mC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC6.Size = New System.Drawing.Size(24, 24)
        Me.mC6.TabIndex = 60
        Me.mC6.UseVisualStyleBackColor = False
        '
        'mB5
        '
        Me.mB5.BackColor = System.Drawing.Color.Transparent
        Me.mB5.Cursor = System.Windows.Forms.Cursors.Default
        Me.mB5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mB5.Location = New System.Drawing.Point(324, 158)
        Me.mB5.Name = "mB5"
        Me.mB5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mB5.Size = New System.Drawing.Size(15, 24)
        Me.mB5.TabIndex = 51
        Me.mB5.UseVisualStyleBackColor = False
        '
        'mC3
        '
        Me.mC3.BackColor = System.Drawing.Color.Transparent
        Me.mC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC3.Location = New System.Drawing.Point(348, 110)
        Me.mC3.Name = "mC3"
        Me.mC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC3.Size = New System.Drawing.Size(24, 24)
        Me.mC3.TabIndex = 38
        Me.mC3.UseVisualStyleBackColor = False
        '
        'mC5
        '
        Me.mC5.BackColor = System.Drawing.Color.Transparent
        Me.mC5.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC5.Location = New System.Drawing.Point(348, 158)
        Me.mC5.Name = "mC5"
        Me.mC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC5.Size = New System.Drawing.Size(24, 24)
        Me.mC5.TabIndex = 52
        Me.mC5.UseVisualStyleBackColor = False
        '
        'mC4
        '
        Me.mC4.BackColor = System.Drawing.Color.Transparent
        Me.mC4.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC4.Location = New System.Drawing.Point(348, 134)
        Me.mC4.Name = "mC4"
        Me.mC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC4.Size = New System.Drawing.Size(24, 24)
        Me.mC4.TabIndex = 45
        Me.mC4.UseVisualStyleBackColor = False
        '
        'mE2
        '
        Me.mE2.BackColor = System.Drawing.Color.Transparent
        Me.mE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE2.Location = New System.Drawing.Point(396, 86)
        Me.mE2.Name = "mE2"
        Me.mE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE2.Size = New System.Drawing.Size(24, 24)
        Me.mE2.TabIndex = 33
        Me.mE2.UseVisualStyleBackColor = False
        '
        'mD5
        '
        Me.mD5.BackColor = System.Drawing.Color.Transparent
        Me.mD5.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD5.Location = New System.Drawing.Point(372, 158)
        Me.mD5.Name = "mD5"
        Me.mD5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD5.Size = New System.Drawing.Size(23, 23)
        Me.mD5.TabIndex = 53
        Me.mD5.UseVisualStyleBackColor = False
        '
        'mC2
        '
        Me.mC2.BackColor = System.Drawing.Color.Transparent
        Me.mC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC2.Location = New System.Drawing.Point(348, 86)
        Me.mC2.Name = "mC2"
        Me.mC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC2.Size = New System.Drawing.Size(24, 24)
        Me.mC2.TabIndex = 31
        Me.mC2.UseVisualStyleBackColor = False
        '
        'mD3
        '
        Me.mD3.BackColor = System.Drawing.Color.Transparent
        Me.mD3.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD3.Location = New System.Drawing.Point(372, 110)
        Me.mD3.Name = "mD3"
        Me.mD3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD3.Size = New System.Drawing.Size(24, 24)
        Me.mD3.TabIndex = 39
        Me.mD3.UseVisualStyleBackColor = False
        '
        'lblc
        '
        Me.lblc.BackColor = System.Drawing.Color.Transparent
        Me.lblc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblc.ForeColor = System.Drawing.Color.Crimson
        Me.lblc.Location = New System.Drawing.Point(348, 46)
        Me.lblc.Name = "lblc"
        Me.lblc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblc.Size = New System.Drawing.Size(8, 16)
        Me.lblc.TabIndex = 17
        Me.lblc.Text = "c"
        Me.lblc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mC1
        '
        Me.mC1.BackColor = System.Drawing.Color.Transparent
        Me.mC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.mC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mC1.Location = New System.Drawing.Point(348, 62)
        Me.mC1.Name = "mC1"
        Me.mC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mC1.Size = New System.Drawing.Size(24, 24)
        Me.mC1.TabIndex = 24
        Me.mC1.UseVisualStyleBackColor = False
        '
        'mD4
        '
        Me.mD4.BackColor = System.Drawing.Color.Transparent
        Me.mD4.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD4.Location = New System.Drawing.Point(372, 134)
        Me.mD4.Name = "mD4"
        Me.mD4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD4.Size = New System.Drawing.Size(24, 24)
        Me.mD4.TabIndex = 46
        Me.mD4.UseVisualStyleBackColor = False
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.Transparent
        Me.lblb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Crimson
        Me.lblb.Location = New System.Drawing.Point(324, 46)
        Me.lblb.Name = "lblb"
        Me.lblb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblb.Size = New System.Drawing.Size(8, 16)
        Me.lblb.TabIndex = 16
        Me.lblb.Text = "b"
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mB6
        '
        Me.mB6.BackColor = System.Drawing.Color.Transparent
        Me.mB6.Cursor = System.Windows.Forms.Cursors.Default
        Me.mB6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mB6.Location = New System.Drawing.Point(324, 182)
        Me.mB6.Name = "mB6"
        Me.mB6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mB6.Size = New System.Drawing.Size(16, 24)
        Me.mB6.TabIndex = 59
        Me.mB6.UseVisualStyleBackColor = False
        '
        'mF6
        '
        Me.mF6.BackColor = System.Drawing.Color.Transparent
        Me.mF6.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF6.Location = New System.Drawing.Point(420, 182)
        Me.mF6.Name = "mF6"
        Me.mF6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF6.Size = New System.Drawing.Size(24, 24)
        Me.mF6.TabIndex = 62
        Me.mF6.UseVisualStyleBackColor = False
        '
        'mE6
        '
        Me.mE6.BackColor = System.Drawing.Color.Transparent
        Me.mE6.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE6.Location = New System.Drawing.Point(396, 182)
        Me.mE6.Name = "mE6"
        Me.mE6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE6.Size = New System.Drawing.Size(24, 24)
        Me.mE6.TabIndex = 57
        Me.mE6.UseVisualStyleBackColor = False
        '
        'mB2
        '
        Me.mB2.BackColor = System.Drawing.Color.Transparent
        Me.mB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mB2.Location = New System.Drawing.Point(324, 86)
        Me.mB2.Name = "mB2"
        Me.mB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mB2.Size = New System.Drawing.Size(15, 24)
        Me.mB2.TabIndex = 30
        Me.mB2.UseVisualStyleBackColor = False
        '
        'mF5
        '
        Me.mF5.BackColor = System.Drawing.Color.Transparent
        Me.mF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF5.Location = New System.Drawing.Point(420, 158)
        Me.mF5.Name = "mF5"
        Me.mF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF5.Size = New System.Drawing.Size(23, 23)
        Me.mF5.TabIndex = 55
        Me.mF5.UseVisualStyleBackColor = False
        '
        'lble
        '
        Me.lble.BackColor = System.Drawing.Color.Transparent
        Me.lble.Cursor = System.Windows.Forms.Cursors.Default
        Me.lble.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble.ForeColor = System.Drawing.Color.Crimson
        Me.lble.Location = New System.Drawing.Point(396, 46)
        Me.lble.Name = "lble"
        Me.lble.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lble.Size = New System.Drawing.Size(8, 16)
        Me.lble.TabIndex = 19
        Me.lble.Text = "e"
        Me.lble.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbla
        '
        Me.lbla.BackColor = System.Drawing.Color.Transparent
        Me.lbla.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbla.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla.ForeColor = System.Drawing.Color.Crimson
        Me.lbla.Location = New System.Drawing.Point(276, 46)
        Me.lbla.Name = "lbla"
        Me.lbla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbla.Size = New System.Drawing.Size(8, 16)
        Me.lbla.TabIndex = 15
        Me.lbla.Text = "a"
        Me.lbla.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mB4
        '
        Me.mB4.BackColor = System.Drawing.Color.Transparent
        Me.mB4.Cursor = System.Windows.Forms.Cursors.Default
        Me.mB4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mB4.Location = New System.Drawing.Point(324, 134)
        Me.mB4.Name = "mB4"
        Me.mB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mB4.Size = New System.Drawing.Size(15, 24)
        Me.mB4.TabIndex = 44
        Me.mB4.UseVisualStyleBackColor = False
        '
        'lblMAGGIORAZIONI
        '
        Me.lblMAGGIORAZIONI.BackColor = System.Drawing.Color.Transparent
        Me.lblMAGGIORAZIONI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMAGGIORAZIONI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMAGGIORAZIONI.ForeColor = System.Drawing.Color.Navy
        Me.lblMAGGIORAZIONI.Location = New System.Drawing.Point(252, 22)
        Me.lblMAGGIORAZIONI.Name = "lblMAGGIORAZIONI"
        Me.lblMAGGIORAZIONI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMAGGIORAZIONI.Size = New System.Drawing.Size(176, 17)
        Me.lblMAGGIORAZIONI.TabIndex = 14
        Me.lblMAGGIORAZIONI.Text = "MAGGIORAZIONI"
        Me.lblMAGGIORAZIONI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mB3
        '
        Me.mB3.BackColor = System.Drawing.Color.Transparent
        Me.mB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.mB3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mB3.Location = New System.Drawing.Point(324, 110)
        Me.mB3.Name = "mB3"
        Me.mB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mB3.Size = New System.Drawing.Size(15, 24)
        Me.mB3.TabIndex = 37
        Me.mB3.UseVisualStyleBackColor = False
        '
        'mE5
        '
        Me.mE5.BackColor = System.Drawing.Color.Transparent
        Me.mE5.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE5.Location = New System.Drawing.Point(396, 158)
        Me.mE5.Name = "mE5"
        Me.mE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE5.Size = New System.Drawing.Size(24, 24)
        Me.mE5.TabIndex = 54
        Me.mE5.UseVisualStyleBackColor = False
        '
        'MB1
        '
        Me.MB1.BackColor = System.Drawing.Color.Transparent
        Me.MB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MB1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MB1.Location = New System.Drawing.Point(324, 62)
        Me.MB1.Name = "MB1"
        Me.MB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MB1.Size = New System.Drawing.Size(16, 24)
        Me.MB1.TabIndex = 23
        Me.MB1.UseVisualStyleBackColor = False
        '
        'mF1
        '
        Me.mF1.BackColor = System.Drawing.Color.Transparent
        Me.mF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF1.Location = New System.Drawing.Point(420, 62)
        Me.mF1.Name = "mF1"
        Me.mF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF1.Size = New System.Drawing.Size(24, 24)
        Me.mF1.TabIndex = 27
        Me.mF1.UseVisualStyleBackColor = False
        '
        'mF3
        '
        Me.mF3.BackColor = System.Drawing.Color.Transparent
        Me.mF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF3.Location = New System.Drawing.Point(420, 110)
        Me.mF3.Name = "mF3"
        Me.mF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF3.Size = New System.Drawing.Size(24, 24)
        Me.mF3.TabIndex = 41
        Me.mF3.UseVisualStyleBackColor = False
        '
        'mD1
        '
        Me.mD1.BackColor = System.Drawing.Color.Transparent
        Me.mD1.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD1.Location = New System.Drawing.Point(372, 62)
        Me.mD1.Name = "mD1"
        Me.mD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD1.Size = New System.Drawing.Size(24, 24)
        Me.mD1.TabIndex = 25
        Me.mD1.UseVisualStyleBackColor = False
        '
        'mD2
        '
        Me.mD2.BackColor = System.Drawing.Color.Transparent
        Me.mD2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD2.Location = New System.Drawing.Point(372, 86)
        Me.mD2.Name = "mD2"
        Me.mD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD2.Size = New System.Drawing.Size(24, 24)
        Me.mD2.TabIndex = 32
        Me.mD2.UseVisualStyleBackColor = False
        '
        'mE4
        '
        Me.mE4.BackColor = System.Drawing.Color.Transparent
        Me.mE4.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE4.Location = New System.Drawing.Point(396, 134)
        Me.mE4.Name = "mE4"
        Me.mE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE4.Size = New System.Drawing.Size(24, 24)
        Me.mE4.TabIndex = 47
        Me.mE4.UseVisualStyleBackColor = False
        '
        'lblETTARI
        '
        Me.lblETTARI.BackColor = System.Drawing.Color.Transparent
        Me.lblETTARI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblETTARI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETTARI.ForeColor = System.Drawing.Color.Navy
        Me.lblETTARI.Location = New System.Drawing.Point(140, 46)
        Me.lblETTARI.Name = "lblETTARI"
        Me.lblETTARI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblETTARI.Size = New System.Drawing.Size(97, 17)
        Me.lblETTARI.TabIndex = 13
        Me.lblETTARI.Text = "ETTARI"
        Me.lblETTARI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mE3
        '
        Me.mE3.BackColor = System.Drawing.Color.Transparent
        Me.mE3.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE3.Location = New System.Drawing.Point(396, 110)
        Me.mE3.Name = "mE3"
        Me.mE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE3.Size = New System.Drawing.Size(24, 24)
        Me.mE3.TabIndex = 40
        Me.mE3.UseVisualStyleBackColor = False
        '
        'lblf
        '
        Me.lblf.BackColor = System.Drawing.Color.Transparent
        Me.lblf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblf.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf.ForeColor = System.Drawing.Color.Crimson
        Me.lblf.Location = New System.Drawing.Point(420, 46)
        Me.lblf.Name = "lblf"
        Me.lblf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblf.Size = New System.Drawing.Size(8, 16)
        Me.lblf.TabIndex = 20
        Me.lblf.Text = "f"
        Me.lblf.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.Transparent
        Me.lbld.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbld.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld.ForeColor = System.Drawing.Color.Crimson
        Me.lbld.Location = New System.Drawing.Point(372, 46)
        Me.lbld.Name = "lbld"
        Me.lbld.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbld.Size = New System.Drawing.Size(8, 16)
        Me.lbld.TabIndex = 18
        Me.lbld.Text = "d"
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mD6
        '
        Me.mD6.BackColor = System.Drawing.Color.Transparent
        Me.mD6.Cursor = System.Windows.Forms.Cursors.Default
        Me.mD6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mD6.Location = New System.Drawing.Point(372, 182)
        Me.mD6.Name = "mD6"
        Me.mD6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mD6.Size = New System.Drawing.Size(24, 24)
        Me.mD6.TabIndex = 61
        Me.mD6.UseVisualStyleBackColor = False
        '
        'mF4
        '
        Me.mF4.BackColor = System.Drawing.Color.Transparent
        Me.mF4.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF4.Location = New System.Drawing.Point(420, 134)
        Me.mF4.Name = "mF4"
        Me.mF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF4.Size = New System.Drawing.Size(24, 24)
        Me.mF4.TabIndex = 48
        Me.mF4.UseVisualStyleBackColor = False
        '
        'mF2
        '
        Me.mF2.BackColor = System.Drawing.Color.Transparent
        Me.mF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mF2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mF2.Location = New System.Drawing.Point(420, 86)
        Me.mF2.Name = "mF2"
        Me.mF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mF2.Size = New System.Drawing.Size(24, 24)
        Me.mF2.TabIndex = 34
        Me.mF2.UseVisualStyleBackColor = False
        '
        'mE1
        '
        Me.mE1.BackColor = System.Drawing.Color.Transparent
        Me.mE1.Cursor = System.Windows.Forms.Cursors.Default
        Me.mE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mE1.Location = New System.Drawing.Point(396, 62)
        Me.mE1.Name = "mE1"
        Me.mE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mE1.Size = New System.Drawing.Size(24, 24)
        Me.mE1.TabIndex = 26
        Me.mE1.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.KM1)
        Me.TabPage2.Controls.Add(Me.KM2)
        Me.TabPage2.Controls.Add(Me.lblRPA11)
        Me.TabPage2.Controls.Add(Me.lblRPA1)
        Me.TabPage2.Controls.Add(Me.lblRPA3)
        Me.TabPage2.Controls.Add(Me.lblRPA2)
        Me.TabPage2.Controls.Add(Me.LbKM)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(472, 229)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PROFILI"
        '
        'KM1
        '
        Me.KM1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.KM1.ColoreFocus = System.Drawing.Color.Ivory
        Me.KM1.ConsentiZero = True
        Me.KM1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KM1.Location = New System.Drawing.Point(272, 80)
        Me.KM1.MantieniColore = False
        Me.KM1.Multiline = True
        Me.KM1.Name = "KM1"
        Me.KM1.NumeroCifreDecimali = 2
        Me.KM1.SempreDecimali = False
        Me.KM1.Size = New System.Drawing.Size(96, 23)
        Me.KM1.TabIndex = 91
        Me.KM1.Text = "0,00"
        Me.KM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KM1.Valore = 0
        Me.KM1.ValoreMassimo = 1000000000000
        Me.KM1.ValoreMinimo = 0
        '
        'KM2
        '
        Me.KM2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.KM2.ColoreFocus = System.Drawing.Color.Ivory
        Me.KM2.ConsentiZero = True
        Me.KM2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KM2.Location = New System.Drawing.Point(270, 133)
        Me.KM2.MantieniColore = False
        Me.KM2.Multiline = True
        Me.KM2.Name = "KM2"
        Me.KM2.NumeroCifreDecimali = 2
        Me.KM2.SempreDecimali = False
        Me.KM2.Size = New System.Drawing.Size(100, 23)
        Me.KM2.TabIndex = 90
        Me.KM2.Text = "0,00"
        Me.KM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KM2.Valore = 0
        Me.KM2.ValoreMassimo = 10
        Me.KM2.ValoreMinimo = 0
        '
        'lblRPA11
        '
        Me.lblRPA11.BackColor = System.Drawing.Color.Transparent
        Me.lblRPA11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRPA11.ForeColor = System.Drawing.Color.Navy
        Me.lblRPA11.Location = New System.Drawing.Point(95, 145)
        Me.lblRPA11.Name = "lblRPA11"
        Me.lblRPA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRPA11.Size = New System.Drawing.Size(170, 17)
        Me.lblRPA11.TabIndex = 85
        Me.lblRPA11.Text = "Scala 1:500 (altezze)"
        '
        'lblRPA1
        '
        Me.lblRPA1.BackColor = System.Drawing.Color.Transparent
        Me.lblRPA1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRPA1.ForeColor = System.Drawing.Color.Navy
        Me.lblRPA1.Location = New System.Drawing.Point(95, 95)
        Me.lblRPA1.Name = "lblRPA1"
        Me.lblRPA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRPA1.Size = New System.Drawing.Size(170, 17)
        Me.lblRPA1.TabIndex = 83
        Me.lblRPA1.Text = "Scala  1:200 (altezze)"
        '
        'lblRPA3
        '
        Me.lblRPA3.BackColor = System.Drawing.Color.Transparent
        Me.lblRPA3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRPA3.ForeColor = System.Drawing.Color.Navy
        Me.lblRPA3.Location = New System.Drawing.Point(95, 130)
        Me.lblRPA3.Name = "lblRPA3"
        Me.lblRPA3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRPA3.Size = New System.Drawing.Size(170, 17)
        Me.lblRPA3.TabIndex = 84
        Me.lblRPA3.Text = "Scala 1:5.000 (lunghezze)"
        '
        'lblRPA2
        '
        Me.lblRPA2.BackColor = System.Drawing.Color.Transparent
        Me.lblRPA2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRPA2.ForeColor = System.Drawing.Color.Navy
        Me.lblRPA2.Location = New System.Drawing.Point(95, 80)
        Me.lblRPA2.Name = "lblRPA2"
        Me.lblRPA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRPA2.Size = New System.Drawing.Size(170, 18)
        Me.lblRPA2.TabIndex = 82
        Me.lblRPA2.Text = "Scala  1:2.000 (lunghezze)    "
        '
        'LbKM
        '
        Me.LbKM.BackColor = System.Drawing.Color.Transparent
        Me.LbKM.Cursor = System.Windows.Forms.Cursors.Default
        Me.LbKM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbKM.ForeColor = System.Drawing.Color.Navy
        Me.LbKM.Location = New System.Drawing.Point(272, 56)
        Me.LbKM.Name = "LbKM"
        Me.LbKM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LbKM.Size = New System.Drawing.Size(97, 17)
        Me.LbKM.TabIndex = 86
        Me.LbKM.Text = "Km."
        Me.LbKM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.L3)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.nSezioni15)
        Me.TabPage3.Controls.Add(Me.nSezioni16)
        Me.TabPage3.Controls.Add(Me.nSezioni17)
        Me.TabPage3.Controls.Add(Me.nSezioni18)
        Me.TabPage3.Controls.Add(Me.nSezioni7)
        Me.TabPage3.Controls.Add(Me.nSezioni12)
        Me.TabPage3.Controls.Add(Me.nSezioni11)
        Me.TabPage3.Controls.Add(Me.nSezioni10)
        Me.TabPage3.Controls.Add(Me.nSezioni9)
        Me.TabPage3.Controls.Add(Me.nSezioni8)
        Me.TabPage3.Controls.Add(Me.nSezioni13)
        Me.TabPage3.Controls.Add(Me.nSezioni14)
        Me.TabPage3.Controls.Add(Me.nSezioni2)
        Me.TabPage3.Controls.Add(Me.nSezioni3)
        Me.TabPage3.Controls.Add(Me.nSezioni4)
        Me.TabPage3.Controls.Add(Me.nSezioni5)
        Me.TabPage3.Controls.Add(Me.nSezioni6)
        Me.TabPage3.Controls.Add(Me.nSezioni1)
        Me.TabPage3.Controls.Add(Me.L1)
        Me.TabPage3.Controls.Add(Me.L2)
        Me.TabPage3.Controls.Add(Me.L4)
        Me.TabPage3.Controls.Add(Me.L5)
        Me.TabPage3.Controls.Add(Me.L6)
        Me.TabPage3.Controls.Add(Me.L7)
        Me.TabPage3.Controls.Add(Me.L8)
        Me.TabPage3.Controls.Add(Me.L9)
        Me.TabPage3.Controls.Add(Me.L10)
        Me.TabPage3.Controls.Add(Me.L11)
        Me.TabPage3.Controls.Add(Me.L12)
        Me.TabPage3.Controls.Add(Me.L13)
        Me.TabPage3.Controls.Add(Me.L14)
        Me.TabPage3.Controls.Add(Me.L15)
        Me.TabPage3.Controls.Add(Me.L16)
        Me.TabPage3.Controls.Add(Me.L17)
        Me.TabPage3.Controls.Add(Me.L18)
        Me.TabPage3.Controls.Add(Me.lbNsezioni1)
        Me.TabPage3.Controls.Add(Me.lbLarghezza)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(472, 229)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "SEZIONI"
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L3.ColoreFocus = System.Drawing.Color.Ivory
        Me.L3.ConsentiZero = True
        Me.L3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(36, 107)
        Me.L3.MantieniColore = False
        Me.L3.Multiline = True
        Me.L3.Name = "L3"
        Me.L3.NumeroCifreDecimali = 2
        Me.L3.SempreDecimali = False
        Me.L3.Size = New System.Drawing.Size(80, 23)
        Me.L3.TabIndex = 207
        Me.L3.Text = "0,00"
        Me.L3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L3.Valore = 0
        Me.L3.ValoreMassimo = 500
        Me.L3.ValoreMinimo = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(396, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(40, 24)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "n° sezioni"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(308, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(80, 32)
        Me.Label11.TabIndex = 205
        Me.Label11.Text = "Larghezza [ml.]"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(260, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 24)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "n° sezioni"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(172, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(80, 32)
        Me.Label2.TabIndex = 203
        Me.Label2.Text = "Larghezza [ml.]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nSezioni15
        '
        Me.nSezioni15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni15.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni15.ConsentiZero = True
        Me.nSezioni15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni15.Location = New System.Drawing.Point(388, 107)
        Me.nSezioni15.MantieniColore = False
        Me.nSezioni15.Multiline = True
        Me.nSezioni15.Name = "nSezioni15"
        Me.nSezioni15.NumeroCifreDecimali = 0
        Me.nSezioni15.SempreDecimali = False
        Me.nSezioni15.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni15.TabIndex = 202
        Me.nSezioni15.Text = "0"
        Me.nSezioni15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni15.Valore = 0
        Me.nSezioni15.ValoreMassimo = 100000
        Me.nSezioni15.ValoreMinimo = 0
        '
        'nSezioni16
        '
        Me.nSezioni16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni16.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni16.ConsentiZero = True
        Me.nSezioni16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni16.Location = New System.Drawing.Point(388, 131)
        Me.nSezioni16.MantieniColore = False
        Me.nSezioni16.Multiline = True
        Me.nSezioni16.Name = "nSezioni16"
        Me.nSezioni16.NumeroCifreDecimali = 0
        Me.nSezioni16.SempreDecimali = False
        Me.nSezioni16.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni16.TabIndex = 201
        Me.nSezioni16.Text = "0"
        Me.nSezioni16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni16.Valore = 0
        Me.nSezioni16.ValoreMassimo = 100000
        Me.nSezioni16.ValoreMinimo = 0
        '
        'nSezioni17
        '
        Me.nSezioni17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni17.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni17.ConsentiZero = True
        Me.nSezioni17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni17.Location = New System.Drawing.Point(388, 155)
        Me.nSezioni17.MantieniColore = False
        Me.nSezioni17.Multiline = True
        Me.nSezioni17.Name = "nSezioni17"
        Me.nSezioni17.NumeroCifreDecimali = 0
        Me.nSezioni17.SempreDecimali = False
        Me.nSezioni17.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni17.TabIndex = 200
        Me.nSezioni17.Text = "0"
        Me.nSezioni17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni17.Valore = 0
        Me.nSezioni17.ValoreMassimo = 100000
        Me.nSezioni17.ValoreMinimo = 0
        '
        'nSezioni18
        '
        Me.nSezioni18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni18.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni18.ConsentiZero = True
        Me.nSezioni18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni18.Location = New System.Drawing.Point(388, 179)
        Me.nSezioni18.MantieniColore = False
        Me.nSezioni18.Multiline = True
        Me.nSezioni18.Name = "nSezioni18"
        Me.nSezioni18.NumeroCifreDecimali = 0
        Me.nSezioni18.SempreDecimali = False
        Me.nSezioni18.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni18.TabIndex = 199
        Me.nSezioni18.Text = "0"
        Me.nSezioni18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni18.Valore = 0
        Me.nSezioni18.ValoreMassimo = 100000
        Me.nSezioni18.ValoreMinimo = 0
        '
        'nSezioni7
        '
        Me.nSezioni7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni7.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni7.ConsentiZero = True
        Me.nSezioni7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni7.Location = New System.Drawing.Point(252, 59)
        Me.nSezioni7.MantieniColore = False
        Me.nSezioni7.Multiline = True
        Me.nSezioni7.Name = "nSezioni7"
        Me.nSezioni7.NumeroCifreDecimali = 0
        Me.nSezioni7.SempreDecimali = False
        Me.nSezioni7.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni7.TabIndex = 198
        Me.nSezioni7.Text = "0"
        Me.nSezioni7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni7.Valore = 0
        Me.nSezioni7.ValoreMassimo = 100000
        Me.nSezioni7.ValoreMinimo = 0
        '
        'nSezioni12
        '
        Me.nSezioni12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni12.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni12.ConsentiZero = True
        Me.nSezioni12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni12.Location = New System.Drawing.Point(252, 179)
        Me.nSezioni12.MantieniColore = False
        Me.nSezioni12.Multiline = True
        Me.nSezioni12.Name = "nSezioni12"
        Me.nSezioni12.NumeroCifreDecimali = 0
        Me.nSezioni12.SempreDecimali = False
        Me.nSezioni12.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni12.TabIndex = 197
        Me.nSezioni12.Text = "0"
        Me.nSezioni12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni12.Valore = 0
        Me.nSezioni12.ValoreMassimo = 100000
        Me.nSezioni12.ValoreMinimo = 0
        '
        'nSezioni11
        '
        Me.nSezioni11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni11.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni11.ConsentiZero = True
        Me.nSezioni11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni11.Location = New System.Drawing.Point(252, 155)
        Me.nSezioni11.MantieniColore = False
        Me.nSezioni11.Multiline = True
        Me.nSezioni11.Name = "nSezioni11"
        Me.nSezioni11.NumeroCifreDecimali = 0
        Me.nSezioni11.SempreDecimali = False
        Me.nSezioni11.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni11.TabIndex = 196
        Me.nSezioni11.Text = "0"
        Me.nSezioni11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni11.Valore = 0
        Me.nSezioni11.ValoreMassimo = 100000
        Me.nSezioni11.ValoreMinimo = 0
        '
        'nSezioni10
        '
        Me.nSezioni10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni10.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni10.ConsentiZero = True
        Me.nSezioni10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni10.Location = New System.Drawing.Point(252, 131)
        Me.nSezioni10.MantieniColore = False
        Me.nSezioni10.Multiline = True
        Me.nSezioni10.Name = "nSezioni10"
        Me.nSezioni10.NumeroCifreDecimali = 0
        Me.nSezioni10.SempreDecimali = False
        Me.nSezioni10.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni10.TabIndex = 195
        Me.nSezioni10.Text = "0"
        Me.nSezioni10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni10.Valore = 0
        Me.nSezioni10.ValoreMassimo = 100000
        Me.nSezioni10.ValoreMinimo = 0
        '
        'nSezioni9
        '
        Me.nSezioni9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni9.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni9.ConsentiZero = True
        Me.nSezioni9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni9.Location = New System.Drawing.Point(252, 107)
        Me.nSezioni9.MantieniColore = False
        Me.nSezioni9.Multiline = True
        Me.nSezioni9.Name = "nSezioni9"
        Me.nSezioni9.NumeroCifreDecimali = 0
        Me.nSezioni9.SempreDecimali = False
        Me.nSezioni9.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni9.TabIndex = 194
        Me.nSezioni9.Text = "0"
        Me.nSezioni9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni9.Valore = 0
        Me.nSezioni9.ValoreMassimo = 100000
        Me.nSezioni9.ValoreMinimo = 0
        '
        'nSezioni8
        '
        Me.nSezioni8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni8.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni8.ConsentiZero = True
        Me.nSezioni8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni8.Location = New System.Drawing.Point(252, 83)
        Me.nSezioni8.MantieniColore = False
        Me.nSezioni8.Multiline = True
        Me.nSezioni8.Name = "nSezioni8"
        Me.nSezioni8.NumeroCifreDecimali = 0
        Me.nSezioni8.SempreDecimali = False
        Me.nSezioni8.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni8.TabIndex = 193
        Me.nSezioni8.Text = "0"
        Me.nSezioni8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni8.Valore = 0
        Me.nSezioni8.ValoreMassimo = 100000
        Me.nSezioni8.ValoreMinimo = 0
        '
        'nSezioni13
        '
        Me.nSezioni13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni13.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni13.ConsentiZero = True
        Me.nSezioni13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni13.Location = New System.Drawing.Point(388, 59)
        Me.nSezioni13.MantieniColore = False
        Me.nSezioni13.Multiline = True
        Me.nSezioni13.Name = "nSezioni13"
        Me.nSezioni13.NumeroCifreDecimali = 0
        Me.nSezioni13.SempreDecimali = False
        Me.nSezioni13.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni13.TabIndex = 192
        Me.nSezioni13.Text = "0"
        Me.nSezioni13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni13.Valore = 0
        Me.nSezioni13.ValoreMassimo = 100000
        Me.nSezioni13.ValoreMinimo = 0
        '
        'nSezioni14
        '
        Me.nSezioni14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni14.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni14.ConsentiZero = True
        Me.nSezioni14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni14.Location = New System.Drawing.Point(388, 83)
        Me.nSezioni14.MantieniColore = False
        Me.nSezioni14.Multiline = True
        Me.nSezioni14.Name = "nSezioni14"
        Me.nSezioni14.NumeroCifreDecimali = 0
        Me.nSezioni14.SempreDecimali = False
        Me.nSezioni14.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni14.TabIndex = 191
        Me.nSezioni14.Text = "0"
        Me.nSezioni14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni14.Valore = 0
        Me.nSezioni14.ValoreMassimo = 100000
        Me.nSezioni14.ValoreMinimo = 0
        '
        'nSezioni2
        '
        Me.nSezioni2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni2.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni2.ConsentiZero = True
        Me.nSezioni2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni2.Location = New System.Drawing.Point(116, 83)
        Me.nSezioni2.MantieniColore = False
        Me.nSezioni2.Multiline = True
        Me.nSezioni2.Name = "nSezioni2"
        Me.nSezioni2.NumeroCifreDecimali = 0
        Me.nSezioni2.SempreDecimali = False
        Me.nSezioni2.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni2.TabIndex = 190
        Me.nSezioni2.Text = "0"
        Me.nSezioni2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni2.Valore = 0
        Me.nSezioni2.ValoreMassimo = 100000
        Me.nSezioni2.ValoreMinimo = 0
        '
        'nSezioni3
        '
        Me.nSezioni3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni3.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni3.ConsentiZero = True
        Me.nSezioni3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni3.Location = New System.Drawing.Point(116, 107)
        Me.nSezioni3.MantieniColore = False
        Me.nSezioni3.Multiline = True
        Me.nSezioni3.Name = "nSezioni3"
        Me.nSezioni3.NumeroCifreDecimali = 0
        Me.nSezioni3.SempreDecimali = False
        Me.nSezioni3.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni3.TabIndex = 189
        Me.nSezioni3.Text = "0"
        Me.nSezioni3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni3.Valore = 0
        Me.nSezioni3.ValoreMassimo = 100000
        Me.nSezioni3.ValoreMinimo = 0
        '
        'nSezioni4
        '
        Me.nSezioni4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni4.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni4.ConsentiZero = True
        Me.nSezioni4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni4.Location = New System.Drawing.Point(116, 131)
        Me.nSezioni4.MantieniColore = False
        Me.nSezioni4.Multiline = True
        Me.nSezioni4.Name = "nSezioni4"
        Me.nSezioni4.NumeroCifreDecimali = 0
        Me.nSezioni4.SempreDecimali = False
        Me.nSezioni4.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni4.TabIndex = 188
        Me.nSezioni4.Text = "0"
        Me.nSezioni4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni4.Valore = 0
        Me.nSezioni4.ValoreMassimo = 100000
        Me.nSezioni4.ValoreMinimo = 0
        '
        'nSezioni5
        '
        Me.nSezioni5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni5.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni5.ConsentiZero = True
        Me.nSezioni5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni5.Location = New System.Drawing.Point(116, 155)
        Me.nSezioni5.MantieniColore = False
        Me.nSezioni5.Multiline = True
        Me.nSezioni5.Name = "nSezioni5"
        Me.nSezioni5.NumeroCifreDecimali = 0
        Me.nSezioni5.SempreDecimali = False
        Me.nSezioni5.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni5.TabIndex = 187
        Me.nSezioni5.Text = "0"
        Me.nSezioni5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni5.Valore = 0
        Me.nSezioni5.ValoreMassimo = 100000
        Me.nSezioni5.ValoreMinimo = 0
        '
        'nSezioni6
        '
        Me.nSezioni6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni6.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni6.ConsentiZero = True
        Me.nSezioni6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni6.Location = New System.Drawing.Point(116, 179)
        Me.nSezioni6.MantieniColore = False
        Me.nSezioni6.Multiline = True
        Me.nSezioni6.Name = "nSezioni6"
        Me.nSezioni6.NumeroCifreDecimali = 0
        Me.nSezioni6.SempreDecimali = False
        Me.nSezioni6.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni6.TabIndex = 186
        Me.nSezioni6.Text = "0"
        Me.nSezioni6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni6.Valore = 0
        Me.nSezioni6.ValoreMassimo = 100000
        Me.nSezioni6.ValoreMinimo = 0
        '
        'nSezioni1
        '
        Me.nSezioni1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nSezioni1.ColoreFocus = System.Drawing.Color.Ivory
        Me.nSezioni1.ConsentiZero = True
        Me.nSezioni1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nSezioni1.Location = New System.Drawing.Point(116, 59)
        Me.nSezioni1.MantieniColore = False
        Me.nSezioni1.Multiline = True
        Me.nSezioni1.Name = "nSezioni1"
        Me.nSezioni1.NumeroCifreDecimali = 0
        Me.nSezioni1.SempreDecimali = False
        Me.nSezioni1.Size = New System.Drawing.Size(56, 23)
        Me.nSezioni1.TabIndex = 185
        Me.nSezioni1.Text = "0"
        Me.nSezioni1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nSezioni1.Valore = 0
        Me.nSezioni1.ValoreMassimo = 100000
        Me.nSezioni1.ValoreMinimo = 0
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L1.ColoreFocus = System.Drawing.Color.Ivory
        Me.L1.ConsentiZero = True
        Me.L1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(36, 59)
        Me.L1.MantieniColore = False
        Me.L1.Multiline = True
        Me.L1.Name = "L1"
        Me.L1.NumeroCifreDecimali = 2
        Me.L1.SempreDecimali = False
        Me.L1.Size = New System.Drawing.Size(80, 23)
        Me.L1.TabIndex = 184
        Me.L1.Text = "0,00"
        Me.L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L1.Valore = 0
        Me.L1.ValoreMassimo = 500
        Me.L1.ValoreMinimo = 0
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L2.ColoreFocus = System.Drawing.Color.Ivory
        Me.L2.ConsentiZero = True
        Me.L2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(36, 83)
        Me.L2.MantieniColore = False
        Me.L2.Multiline = True
        Me.L2.Name = "L2"
        Me.L2.NumeroCifreDecimali = 2
        Me.L2.SempreDecimali = False
        Me.L2.Size = New System.Drawing.Size(80, 23)
        Me.L2.TabIndex = 183
        Me.L2.Text = "0,00"
        Me.L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L2.Valore = 0
        Me.L2.ValoreMassimo = 500
        Me.L2.ValoreMinimo = 0
        '
        'L4
        '
        Me.L4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L4.ColoreFocus = System.Drawing.Color.Ivory
        Me.L4.ConsentiZero = True
        Me.L4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(36, 131)
        Me.L4.MantieniColore = False
        Me.L4.Multiline = True
        Me.L4.Name = "L4"
        Me.L4.NumeroCifreDecimali = 2
        Me.L4.SempreDecimali = False
        Me.L4.Size = New System.Drawing.Size(80, 23)
        Me.L4.TabIndex = 182
        Me.L4.Text = "0,00"
        Me.L4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L4.Valore = 0
        Me.L4.ValoreMassimo = 500
        Me.L4.ValoreMinimo = 0
        '
        'L5
        '
        Me.L5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L5.ColoreFocus = System.Drawing.Color.Ivory
        Me.L5.ConsentiZero = True
        Me.L5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(36, 155)
        Me.L5.MantieniColore = False
        Me.L5.Multiline = True
        Me.L5.Name = "L5"
        Me.L5.NumeroCifreDecimali = 2
        Me.L5.SempreDecimali = False
        Me.L5.Size = New System.Drawing.Size(80, 23)
        Me.L5.TabIndex = 181
        Me.L5.Text = "0,00"
        Me.L5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L5.Valore = 0
        Me.L5.ValoreMassimo = 500
        Me.L5.ValoreMinimo = 0
        '
        'L6
        '
        Me.L6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L6.ColoreFocus = System.Drawing.Color.Ivory
        Me.L6.ConsentiZero = True
        Me.L6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(36, 179)
        Me.L6.MantieniColore = False
        Me.L6.Multiline = True
        Me.L6.Name = "L6"
        Me.L6.NumeroCifreDecimali = 2
        Me.L6.SempreDecimali = False
        Me.L6.Size = New System.Drawing.Size(80, 23)
        Me.L6.TabIndex = 180
        Me.L6.Text = "0,00"
        Me.L6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L6.Valore = 0
        Me.L6.ValoreMassimo = 500
        Me.L6.ValoreMinimo = 0
        '
        'L7
        '
        Me.L7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L7.ColoreFocus = System.Drawing.Color.Ivory
        Me.L7.ConsentiZero = True
        Me.L7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.Location = New System.Drawing.Point(172, 59)
        Me.L7.MantieniColore = False
        Me.L7.Multiline = True
        Me.L7.Name = "L7"
        Me.L7.NumeroCifreDecimali = 2
        Me.L7.SempreDecimali = False
        Me.L7.Size = New System.Drawing.Size(80, 23)
        Me.L7.TabIndex = 179
        Me.L7.Text = "0,00"
        Me.L7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L7.Valore = 0
        Me.L7.ValoreMassimo = 500
        Me.L7.ValoreMinimo = 0
        '
        'L8
        '
        Me.L8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L8.ColoreFocus = System.Drawing.Color.Ivory
        Me.L8.ConsentiZero = True
        Me.L8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.Location = New System.Drawing.Point(172, 83)
        Me.L8.MantieniColore = False
        Me.L8.Multiline = True
        Me.L8.Name = "L8"
        Me.L8.NumeroCifreDecimali = 2
        Me.L8.SempreDecimali = False
        Me.L8.Size = New System.Drawing.Size(80, 23)
        Me.L8.TabIndex = 178
        Me.L8.Text = "0,00"
        Me.L8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L8.Valore = 0
        Me.L8.ValoreMassimo = 500
        Me.L8.ValoreMinimo = 0
        '
        'L9
        '
        Me.L9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L9.ColoreFocus = System.Drawing.Color.Ivory
        Me.L9.ConsentiZero = True
        Me.L9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.Location = New System.Drawing.Point(172, 107)
        Me.L9.MantieniColore = False
        Me.L9.Multiline = True
        Me.L9.Name = "L9"
        Me.L9.NumeroCifreDecimali = 2
        Me.L9.SempreDecimali = False
        Me.L9.Size = New System.Drawing.Size(80, 23)
        Me.L9.TabIndex = 177
        Me.L9.Text = "0,00"
        Me.L9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L9.Valore = 0
        Me.L9.ValoreMassimo = 500
        Me.L9.ValoreMinimo = 0
        '
        'L10
        '
        Me.L10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L10.ColoreFocus = System.Drawing.Color.Ivory
        Me.L10.ConsentiZero = True
        Me.L10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L10.Location = New System.Drawing.Point(172, 131)
        Me.L10.MantieniColore = False
        Me.L10.Multiline = True
        Me.L10.Name = "L10"
        Me.L10.NumeroCifreDecimali = 2
        Me.L10.SempreDecimali = False
        Me.L10.Size = New System.Drawing.Size(80, 23)
        Me.L10.TabIndex = 176
        Me.L10.Text = "0,00"
        Me.L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L10.Valore = 0
        Me.L10.ValoreMassimo = 500
        Me.L10.ValoreMinimo = 0
        '
        'L11
        '
        Me.L11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L11.ColoreFocus = System.Drawing.Color.Ivory
        Me.L11.ConsentiZero = True
        Me.L11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L11.Location = New System.Drawing.Point(172, 155)
        Me.L11.MantieniColore = False
        Me.L11.Multiline = True
        Me.L11.Name = "L11"
        Me.L11.NumeroCifreDecimali = 2
        Me.L11.SempreDecimali = False
        Me.L11.Size = New System.Drawing.Size(80, 23)
        Me.L11.TabIndex = 175
        Me.L11.Text = "0,00"
        Me.L11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L11.Valore = 0
        Me.L11.ValoreMassimo = 500
        Me.L11.ValoreMinimo = 0
        '
        'L12
        '
        Me.L12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L12.ColoreFocus = System.Drawing.Color.Ivory
        Me.L12.ConsentiZero = True
        Me.L12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L12.Location = New System.Drawing.Point(172, 179)
        Me.L12.MantieniColore = False
        Me.L12.Multiline = True
        Me.L12.Name = "L12"
        Me.L12.NumeroCifreDecimali = 2
        Me.L12.SempreDecimali = False
        Me.L12.Size = New System.Drawing.Size(80, 23)
        Me.L12.TabIndex = 174
        Me.L12.Text = "0,00"
        Me.L12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L12.Valore = 0
        Me.L12.ValoreMassimo = 500
        Me.L12.ValoreMinimo = 0
        '
        'L13
        '
        Me.L13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L13.ColoreFocus = System.Drawing.Color.Ivory
        Me.L13.ConsentiZero = True
        Me.L13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L13.Location = New System.Drawing.Point(308, 59)
        Me.L13.MantieniColore = False
        Me.L13.Multiline = True
        Me.L13.Name = "L13"
        Me.L13.NumeroCifreDecimali = 2
        Me.L13.SempreDecimali = False
        Me.L13.Size = New System.Drawing.Size(80, 23)
        Me.L13.TabIndex = 173
        Me.L13.Text = "0,00"
        Me.L13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L13.Valore = 0
        Me.L13.ValoreMassimo = 500
        Me.L13.ValoreMinimo = 0
        '
        'L14
        '
        Me.L14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L14.ColoreFocus = System.Drawing.Color.Ivory
        Me.L14.ConsentiZero = True
        Me.L14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L14.Location = New System.Drawing.Point(308, 83)
        Me.L14.MantieniColore = False
        Me.L14.Multiline = True
        Me.L14.Name = "L14"
        Me.L14.NumeroCifreDecimali = 2
        Me.L14.SempreDecimali = False
        Me.L14.Size = New System.Drawing.Size(80, 23)
        Me.L14.TabIndex = 172
        Me.L14.Text = "0,00"
        Me.L14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L14.Valore = 0
        Me.L14.ValoreMassimo = 500
        Me.L14.ValoreMinimo = 0
        '
        'L15
        '
        Me.L15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L15.ColoreFocus = System.Drawing.Color.Ivory
        Me.L15.ConsentiZero = True
        Me.L15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L15.Location = New System.Drawing.Point(308, 107)
        Me.L15.MantieniColore = False
        Me.L15.Multiline = True
        Me.L15.Name = "L15"
        Me.L15.NumeroCifreDecimali = 2
        Me.L15.SempreDecimali = False
        Me.L15.Size = New System.Drawing.Size(80, 23)
        Me.L15.TabIndex = 171
        Me.L15.Text = "0,00"
        Me.L15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L15.Valore = 0
        Me.L15.ValoreMassimo = 500
        Me.L15.ValoreMinimo = 0
        '
        'L16
        '
        Me.L16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L16.ColoreFocus = System.Drawing.Color.Ivory
        Me.L16.ConsentiZero = True
        Me.L16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L16.Location = New System.Drawing.Point(308, 131)
        Me.L16.MantieniColore = False
        Me.L16.Multiline = True
        Me.L16.Name = "L16"
        Me.L16.NumeroCifreDecimali = 2
        Me.L16.SempreDecimali = False
        Me.L16.Size = New System.Drawing.Size(80, 23)
        Me.L16.TabIndex = 170
        Me.L16.Text = "0,00"
        Me.L16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L16.Valore = 0
        Me.L16.ValoreMassimo = 500
        Me.L16.ValoreMinimo = 0
        '
        'L17
        '
        Me.L17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L17.ColoreFocus = System.Drawing.Color.Ivory
        Me.L17.ConsentiZero = True
        Me.L17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L17.Location = New System.Drawing.Point(308, 155)
        Me.L17.MantieniColore = False
        Me.L17.Multiline = True
        Me.L17.Name = "L17"
        Me.L17.NumeroCifreDecimali = 2
        Me.L17.SempreDecimali = False
        Me.L17.Size = New System.Drawing.Size(80, 23)
        Me.L17.TabIndex = 169
        Me.L17.Text = "0,00"
        Me.L17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L17.Valore = 0
        Me.L17.ValoreMassimo = 500
        Me.L17.ValoreMinimo = 0
        '
        'L18
        '
        Me.L18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.L18.ColoreFocus = System.Drawing.Color.Ivory
        Me.L18.ConsentiZero = True
        Me.L18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L18.Location = New System.Drawing.Point(308, 179)
        Me.L18.MantieniColore = False
        Me.L18.Multiline = True
        Me.L18.Name = "L18"
        Me.L18.NumeroCifreDecimali = 2
        Me.L18.SempreDecimali = False
        Me.L18.Size = New System.Drawing.Size(80, 23)
        Me.L18.TabIndex = 168
        Me.L18.Text = "0,00"
        Me.L18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.L18.Valore = 0
        Me.L18.ValoreMassimo = 500
        Me.L18.ValoreMinimo = 0
        '
        'lbNsezioni1
        '
        Me.lbNsezioni1.BackColor = System.Drawing.Color.Transparent
        Me.lbNsezioni1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbNsezioni1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNsezioni1.ForeColor = System.Drawing.Color.Navy
        Me.lbNsezioni1.Location = New System.Drawing.Point(124, 27)
        Me.lbNsezioni1.Name = "lbNsezioni1"
        Me.lbNsezioni1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbNsezioni1.Size = New System.Drawing.Size(40, 24)
        Me.lbNsezioni1.TabIndex = 126
        Me.lbNsezioni1.Text = "n° sezioni"
        Me.lbNsezioni1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbLarghezza
        '
        Me.lbLarghezza.BackColor = System.Drawing.Color.Transparent
        Me.lbLarghezza.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbLarghezza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLarghezza.ForeColor = System.Drawing.Color.Navy
        Me.lbLarghezza.Location = New System.Drawing.Point(36, 27)
        Me.lbLarghezza.Name = "lbLarghezza"
        Me.lbLarghezza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLarghezza.Size = New System.Drawing.Size(80, 32)
        Me.lbLarghezza.TabIndex = 125
        Me.lbLarghezza.Text = "Larghezza [ml.]"
        Me.lbLarghezza.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.Capisaldi)
        Me.TabPage4.Controls.Add(Me.lblRPA10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(472, 229)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "CAPISALDI"
        '
        'Capisaldi
        '
        Me.Capisaldi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Capisaldi.ColoreFocus = System.Drawing.Color.Ivory
        Me.Capisaldi.ConsentiZero = True
        Me.Capisaldi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capisaldi.Location = New System.Drawing.Point(216, 80)
        Me.Capisaldi.MantieniColore = False
        Me.Capisaldi.Multiline = True
        Me.Capisaldi.Name = "Capisaldi"
        Me.Capisaldi.NumeroCifreDecimali = 0
        Me.Capisaldi.SempreDecimali = False
        Me.Capisaldi.Size = New System.Drawing.Size(96, 23)
        Me.Capisaldi.TabIndex = 132
        Me.Capisaldi.Text = "0"
        Me.Capisaldi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Capisaldi.Valore = 0
        Me.Capisaldi.ValoreMassimo = 1000000
        Me.Capisaldi.ValoreMinimo = 0
        '
        'lblRPA10
        '
        Me.lblRPA10.BackColor = System.Drawing.Color.Transparent
        Me.lblRPA10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRPA10.ForeColor = System.Drawing.Color.Navy
        Me.lblRPA10.Location = New System.Drawing.Point(136, 88)
        Me.lblRPA10.Name = "lblRPA10"
        Me.lblRPA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRPA10.Size = New System.Drawing.Size(80, 17)
        Me.lblRPA10.TabIndex = 127
        Me.lblRPA10.Text = "n°di punti"
        Me.lblRPA10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(40, 284)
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
        'PIA_5_P_RPA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(500, 484)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_RPA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PRESTAZIONI RILIEVI PLANO-ALTIMETRICI"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
