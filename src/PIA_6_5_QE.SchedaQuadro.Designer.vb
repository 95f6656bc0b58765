Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'III7_C4
        '
        Me.III7_C4.Text = "0,00"
        Me.III7_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.III7_C4.Valore = 0.0R
        Me.III7_C4.ValoreMassimo = 1.0E+12R
        Me.III7_C4.ValoreMinimo = 0.0R
        '
        'I8_C1
        '
        Me.I8_C1.BackColor = System.Drawing.Color.LightYellow
        Me.I8_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.I8_C1.ConsentiZero = True
        Me.I8_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I8_C1.ForeColor = System.Drawing.Color.Maroon
        Me.I8_C1.Location = New System.Drawing.Point(246, 72)
        Me.I8_C1.MantieniColore = False
        Me.I8_C1.Multiline = True
        Me.I8_C1.Name = "I8_C1"
        Me.I8_C1.NumeroCifreDecimali = 2
        Me.I8_C1.ReadOnly = True
        Me.I8_C1.SempreDecimali = False
        Me.I8_C1.Size = New System.Drawing.Size(100, 21)
        Me.I8_C1.TabIndex = 75
        Me.I8_C1.Text = "0,00"
        Me.I8_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I8_C1.Valore = 0.0R
        Me.I8_C1.ValoreMassimo = 1.0E+12R
        Me.I8_C1.ValoreMinimo = 0.0R
        '
        'I8_C2
        '
        Me.I8_C2.BackColor = System.Drawing.Color.LightYellow
        Me.I8_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.I8_C2.ConsentiZero = True
        Me.I8_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I8_C2.ForeColor = System.Drawing.Color.Maroon
        Me.I8_C2.Location = New System.Drawing.Point(353, 72)
        Me.I8_C2.MantieniColore = False
        Me.I8_C2.Multiline = True
        Me.I8_C2.Name = "I8_C2"
        Me.I8_C2.NumeroCifreDecimali = 2
        Me.I8_C2.ReadOnly = True
        Me.I8_C2.SempreDecimali = False
        Me.I8_C2.Size = New System.Drawing.Size(100, 21)
        Me.I8_C2.TabIndex = 77
        Me.I8_C2.Text = "0,00"
        Me.I8_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I8_C2.Valore = 0.0R
        Me.I8_C2.ValoreMassimo = 1.0E+12R
        Me.I8_C2.ValoreMinimo = 0.0R
        '
        'I8_C3
        '
        Me.I8_C3.BackColor = System.Drawing.Color.LightYellow
        Me.I8_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.I8_C3.ConsentiZero = True
        Me.I8_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I8_C3.ForeColor = System.Drawing.Color.Maroon
        Me.I8_C3.Location = New System.Drawing.Point(460, 72)
        Me.I8_C3.MantieniColore = False
        Me.I8_C3.Multiline = True
        Me.I8_C3.Name = "I8_C3"
        Me.I8_C3.NumeroCifreDecimali = 2
        Me.I8_C3.ReadOnly = True
        Me.I8_C3.SempreDecimali = False
        Me.I8_C3.Size = New System.Drawing.Size(100, 21)
        Me.I8_C3.TabIndex = 78
        Me.I8_C3.Text = "0,00"
        Me.I8_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I8_C3.Valore = 0.0R
        Me.I8_C3.ValoreMassimo = 1.0E+12R
        Me.I8_C3.ValoreMinimo = 0.0R
        '
        'I8_C4
        '
        Me.I8_C4.BackColor = System.Drawing.Color.LightYellow
        Me.I8_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.I8_C4.ConsentiZero = True
        Me.I8_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I8_C4.ForeColor = System.Drawing.Color.Maroon
        Me.I8_C4.Location = New System.Drawing.Point(567, 72)
        Me.I8_C4.MantieniColore = False
        Me.I8_C4.Multiline = True
        Me.I8_C4.Name = "I8_C4"
        Me.I8_C4.NumeroCifreDecimali = 2
        Me.I8_C4.ReadOnly = True
        Me.I8_C4.SempreDecimali = False
        Me.I8_C4.Size = New System.Drawing.Size(100, 21)
        Me.I8_C4.TabIndex = 79
        Me.I8_C4.Text = "0,00"
        Me.I8_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I8_C4.Valore = 0.0R
        Me.I8_C4.ValoreMassimo = 1.0E+12R
        Me.I8_C4.ValoreMinimo = 0.0R
        '
        'I10_C1
        '
        Me.I10_C1.BackColor = System.Drawing.Color.LightYellow
        Me.I10_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.I10_C1.ConsentiZero = True
        Me.I10_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10_C1.ForeColor = System.Drawing.Color.Maroon
        Me.I10_C1.Location = New System.Drawing.Point(246, 126)
        Me.I10_C1.MantieniColore = False
        Me.I10_C1.Multiline = True
        Me.I10_C1.Name = "I10_C1"
        Me.I10_C1.NumeroCifreDecimali = 2
        Me.I10_C1.ReadOnly = True
        Me.I10_C1.SempreDecimali = False
        Me.I10_C1.Size = New System.Drawing.Size(100, 21)
        Me.I10_C1.TabIndex = 80
        Me.I10_C1.Text = "0,00"
        Me.I10_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I10_C1.Valore = 0.0R
        Me.I10_C1.ValoreMassimo = 1.0E+12R
        Me.I10_C1.ValoreMinimo = 0.0R
        '
        'ONOR_R1_CA
        '
        Me.ONOR_R1_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R1_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R1_CA.ConsentiZero = True
        Me.ONOR_R1_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R1_CA.Location = New System.Drawing.Point(429, 153)
        Me.ONOR_R1_CA.MantieniColore = False
        Me.ONOR_R1_CA.Multiline = True
        Me.ONOR_R1_CA.Name = "ONOR_R1_CA"
        Me.ONOR_R1_CA.NumeroCifreDecimali = 2
        Me.ONOR_R1_CA.SempreDecimali = False
        Me.ONOR_R1_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R1_CA.TabIndex = 105
        Me.ONOR_R1_CA.Text = "20,00"
        Me.ONOR_R1_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R1_CA.Valore = 20.0R
        Me.ONOR_R1_CA.ValoreMassimo = 20.0R
        Me.ONOR_R1_CA.ValoreMinimo = 0.0R
        '
        'I10_C2
        '
        Me.I10_C2.BackColor = System.Drawing.Color.LightYellow
        Me.I10_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.I10_C2.ConsentiZero = True
        Me.I10_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10_C2.ForeColor = System.Drawing.Color.Maroon
        Me.I10_C2.Location = New System.Drawing.Point(353, 126)
        Me.I10_C2.MantieniColore = False
        Me.I10_C2.Multiline = True
        Me.I10_C2.Name = "I10_C2"
        Me.I10_C2.NumeroCifreDecimali = 2
        Me.I10_C2.ReadOnly = True
        Me.I10_C2.SempreDecimali = False
        Me.I10_C2.Size = New System.Drawing.Size(100, 21)
        Me.I10_C2.TabIndex = 82
        Me.I10_C2.Text = "0,00"
        Me.I10_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I10_C2.Valore = 0.0R
        Me.I10_C2.ValoreMassimo = 1.0E+12R
        Me.I10_C2.ValoreMinimo = 0.0R
        '
        'I10_C3
        '
        Me.I10_C3.BackColor = System.Drawing.Color.LightYellow
        Me.I10_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.I10_C3.ConsentiZero = True
        Me.I10_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10_C3.ForeColor = System.Drawing.Color.Maroon
        Me.I10_C3.Location = New System.Drawing.Point(460, 126)
        Me.I10_C3.MantieniColore = False
        Me.I10_C3.Multiline = True
        Me.I10_C3.Name = "I10_C3"
        Me.I10_C3.NumeroCifreDecimali = 2
        Me.I10_C3.ReadOnly = True
        Me.I10_C3.SempreDecimali = False
        Me.I10_C3.Size = New System.Drawing.Size(100, 21)
        Me.I10_C3.TabIndex = 83
        Me.I10_C3.Text = "0,00"
        Me.I10_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I10_C3.Valore = 0.0R
        Me.I10_C3.ValoreMassimo = 1.0E+12R
        Me.I10_C3.ValoreMinimo = 0.0R
        '
        'I10_C4
        '
        Me.I10_C4.BackColor = System.Drawing.Color.LightYellow
        Me.I10_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.I10_C4.ConsentiZero = True
        Me.I10_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10_C4.ForeColor = System.Drawing.Color.Maroon
        Me.I10_C4.Location = New System.Drawing.Point(567, 126)
        Me.I10_C4.MantieniColore = False
        Me.I10_C4.Multiline = True
        Me.I10_C4.Name = "I10_C4"
        Me.I10_C4.NumeroCifreDecimali = 2
        Me.I10_C4.ReadOnly = True
        Me.I10_C4.SempreDecimali = False
        Me.I10_C4.Size = New System.Drawing.Size(100, 21)
        Me.I10_C4.TabIndex = 84
        Me.I10_C4.Text = "0,00"
        Me.I10_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I10_C4.Valore = 0.0R
        Me.I10_C4.ValoreMassimo = 1.0E+12R
        Me.I10_C4.ValoreMinimo = 0.0R
        '
        'I12_C1
        '
        Me.I12_C1.BackColor = System.Drawing.Color.LightYellow
        Me.I12_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.I12_C1.ConsentiZero = True
        Me.I12_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I12_C1.ForeColor = System.Drawing.Color.Maroon
        Me.I12_C1.Location = New System.Drawing.Point(246, 180)
        Me.I12_C1.MantieniColore = False
        Me.I12_C1.Multiline = True
        Me.I12_C1.Name = "I12_C1"
        Me.I12_C1.NumeroCifreDecimali = 2
        Me.I12_C1.ReadOnly = True
        Me.I12_C1.SempreDecimali = False
        Me.I12_C1.Size = New System.Drawing.Size(100, 21)
        Me.I12_C1.TabIndex = 85
        Me.I12_C1.Text = "0,00"
        Me.I12_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I12_C1.Valore = 0.0R
        Me.I12_C1.ValoreMassimo = 1.0E+12R
        Me.I12_C1.ValoreMinimo = 0.0R
        '
        'ONOR_R1_O
        '
        Me.ONOR_R1_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R1_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R1_O.ConsentiZero = True
        Me.ONOR_R1_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R1_O.Location = New System.Drawing.Point(429, 99)
        Me.ONOR_R1_O.MantieniColore = False
        Me.ONOR_R1_O.Multiline = True
        Me.ONOR_R1_O.Name = "ONOR_R1_O"
        Me.ONOR_R1_O.NumeroCifreDecimali = 2
        Me.ONOR_R1_O.SempreDecimali = False
        Me.ONOR_R1_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R1_O.TabIndex = 100
        Me.ONOR_R1_O.Text = "20,00"
        Me.ONOR_R1_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R1_O.Valore = 20.0R
        Me.ONOR_R1_O.ValoreMassimo = 20.0R
        Me.ONOR_R1_O.ValoreMinimo = 0.0R
        '
        'I12_C2
        '
        Me.I12_C2.BackColor = System.Drawing.Color.LightYellow
        Me.I12_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.I12_C2.ConsentiZero = True
        Me.I12_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I12_C2.ForeColor = System.Drawing.Color.Maroon
        Me.I12_C2.Location = New System.Drawing.Point(353, 180)
        Me.I12_C2.MantieniColore = False
        Me.I12_C2.Multiline = True
        Me.I12_C2.Name = "I12_C2"
        Me.I12_C2.NumeroCifreDecimali = 2
        Me.I12_C2.ReadOnly = True
        Me.I12_C2.SempreDecimali = False
        Me.I12_C2.Size = New System.Drawing.Size(100, 21)
        Me.I12_C2.TabIndex = 87
        Me.I12_C2.Text = "0,00"
        Me.I12_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I12_C2.Valore = 0.0R
        Me.I12_C2.ValoreMassimo = 1.0E+12R
        Me.I12_C2.ValoreMinimo = 0.0R
        '
        'I12_C4
        '
        Me.I12_C4.BackColor = System.Drawing.Color.LightYellow
        Me.I12_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.I12_C4.ConsentiZero = True
        Me.I12_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I12_C4.ForeColor = System.Drawing.Color.Maroon
        Me.I12_C4.Location = New System.Drawing.Point(567, 180)
        Me.I12_C4.MantieniColore = False
        Me.I12_C4.Multiline = True
        Me.I12_C4.Name = "I12_C4"
        Me.I12_C4.NumeroCifreDecimali = 2
        Me.I12_C4.ReadOnly = True
        Me.I12_C4.SempreDecimali = False
        Me.I12_C4.Size = New System.Drawing.Size(100, 21)
        Me.I12_C4.TabIndex = 89
        Me.I12_C4.Text = "0,00"
        Me.I12_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I12_C4.Valore = 0.0R
        Me.I12_C4.ValoreMassimo = 1.0E+12R
        Me.I12_C4.ValoreMinimo = 0.0R
        '
        'I12_C3
        '
        Me.I12_C3.BackColor = System.Drawing.Color.LightYellow
        Me.I12_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.I12_C3.ConsentiZero = True
        Me.I12_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I12_C3.ForeColor = System.Drawing.Color.Maroon
        Me.I12_C3.Location = New System.Drawing.Point(460, 180)
        Me.I12_C3.MantieniColore = False
        Me.I12_C3.Multiline = True
        Me.I12_C3.Name = "I12_C3"
        Me.I12_C3.NumeroCifreDecimali = 2
        Me.I12_C3.ReadOnly = True
        Me.I12_C3.SempreDecimali = False
        Me.I12_C3.Size = New System.Drawing.Size(100, 21)
        Me.I12_C3.TabIndex = 88
        Me.I12_C3.Text = "0,00"
        Me.I12_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.I12_C3.Valore = 0.0R
        Me.I12_C3.ValoreMassimo = 1.0E+12R
        Me.I12_C3.ValoreMinimo = 0.0R
        '
        'TabPage4_QUADRO
        '
        Me.TabPage4_QUADRO.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4_QUADRO.Controls.Add(Me.Label68)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q1)
        Me.TabPage4_QUADRO.Controls.Add(Me.Label66)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q20)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q19)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q18)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q17)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q16)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q15)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q14)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q13)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q12)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q11)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q10)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q9)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q8)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q7)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q6)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q5)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q4)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q3)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_Q2)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I20)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I21)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I19)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P19)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I18)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P18)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I17)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I16)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P16)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I15)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P15)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I14)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P14)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I13)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I12)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I11)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I10)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I9)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I8)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I7)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I6)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I5)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I4)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I3)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P3)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I2)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_P2)
        Me.TabPage4_QUADRO.Controls.Add(Me.QE_I1)
        Me.TabPage4_QUADRO.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4_QUADRO.Name = "TabPage4_QUADRO"
        Me.TabPage4_QUADRO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4_QUADRO.Size = New System.Drawing.Size(714, 581)
        Me.TabPage4_QUADRO.TabIndex = 0
        Me.TabPage4_QUADRO.Text = "QUADRO ECONOMICO"
        Me.TabPage4_QUADRO.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.PowderBlue
        Me.Label68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Maroon
        Me.Label68.Location = New System.Drawing.Point(485, 6)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(50, 21)
        Me.Label68.TabIndex = 156
        Me.Label68.Text = "%"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QE_Q1
        '
        Me.QE_Q1.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q1.ForeColor = System.Drawing.Color.Maroon
        Me.QE_Q1.Location = New System.Drawing.Point(6, 6)
        Me.QE_Q1.Name = "QE_Q1"
        Me.QE_Q1.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q1.TabIndex = 155
        Me.QE_Q1.Text = "IMPORTO DEI LAVORI A BASE DI APPALTO"
        Me.QE_Q1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.PowderBlue
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(6, 546)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(470, 21)
        Me.Label66.TabIndex = 154
        Me.Label66.Text = "IMPORTO TOTALE FINANZIAMENTO"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QE_Q20
        '
        Me.QE_Q20.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q20.ForeColor = System.Drawing.Color.Maroon
        Me.QE_Q20.Location = New System.Drawing.Point(6, 519)
        Me.QE_Q20.Name = "QE_Q20"
        Me.QE_Q20.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q20.TabIndex = 153
        Me.QE_Q20.Text = "TOTALE SOMME A DISPOSIZIONE"
        Me.QE_Q20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QE_Q19
        '
        Me.QE_Q19.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q19.Location = New System.Drawing.Point(6, 492)
        Me.QE_Q19.Name = "QE_Q19"
        Me.QE_Q19.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q19.TabIndex = 152
        Me.QE_Q19.Text = "Spese per opere artistiche L. 717/49"
        Me.QE_Q19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q18
        '
        Me.QE_Q18.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q18.Location = New System.Drawing.Point(6, 465)
        Me.QE_Q18.Name = "QE_Q18"
        Me.QE_Q18.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q18.TabIndex = 151
        Me.QE_Q18.Text = "Fondo per accordi bonari art 12 D.P.R. 554"
        Me.QE_Q18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q17
        '
        Me.QE_Q17.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q17.Location = New System.Drawing.Point(6, 438)
        Me.QE_Q17.Name = "QE_Q17"
        Me.QE_Q17.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q17.TabIndex = 150
        Me.QE_Q17.Text = "Altri oneri"
        Me.QE_Q17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q16
        '
        Me.QE_Q16.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q16.Location = New System.Drawing.Point(6, 411)
        Me.QE_Q16.Name = "QE_Q16"
        Me.QE_Q16.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q16.TabIndex = 149
        Me.QE_Q16.Text = "I.V.A. su Contributi previdenziale e Spese tecniche"
        Me.QE_Q16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q15
        '
        Me.QE_Q15.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q15.Location = New System.Drawing.Point(6, 384)
        Me.QE_Q15.Name = "QE_Q15"
        Me.QE_Q15.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q15.TabIndex = 148
        Me.QE_Q15.Text = "Contributi previdenziale su Spese tecniche"
        Me.QE_Q15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q14
        '
        Me.QE_Q14.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q14.Location = New System.Drawing.Point(6, 357)
        Me.QE_Q14.Name = "QE_Q14"
        Me.QE_Q14.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q14.TabIndex = 147
        Me.QE_Q14.Text = "I.V.A. sui Lavori a base di appalto"
        Me.QE_Q14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q13
        '
        Me.QE_Q13.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q13.Location = New System.Drawing.Point(6, 330)
        Me.QE_Q13.Name = "QE_Q13"
        Me.QE_Q13.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q13.TabIndex = 146
        Me.QE_Q13.Text = "Spese tecniche"
        Me.QE_Q13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q12
        '
        Me.QE_Q12.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q12.Location = New System.Drawing.Point(6, 303)
        Me.QE_Q12.Name = "QE_Q12"
        Me.QE_Q12.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q12.TabIndex = 145
        Me.QE_Q12.Text = "Spese per prove e verifiche"
        Me.QE_Q12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q11
        '
        Me.QE_Q11.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q11.Location = New System.Drawing.Point(6, 276)
        Me.QE_Q11.Name = "QE_Q11"
        Me.QE_Q11.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q11.TabIndex = 144
        Me.QE_Q11.Text = "Spese per pubblicità"
        Me.QE_Q11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q10
        '
        Me.QE_Q10.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q10.Location = New System.Drawing.Point(6, 249)
        Me.QE_Q10.Name = "QE_Q10"
        Me.QE_Q10.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q10.TabIndex = 143
        Me.QE_Q10.Text = "Spese per gara"
        Me.QE_Q10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q9
        '
        Me.QE_Q9.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q9.Location = New System.Drawing.Point(6, 222)
        Me.QE_Q9.Name = "QE_Q9"
        Me.QE_Q9.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q9.TabIndex = 142
        Me.QE_Q9.Text = "Spese per commissioni giudicatrici"
        Me.QE_Q9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q8
        '
        Me.QE_Q8.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q8.Location = New System.Drawing.Point(6, 195)
        Me.QE_Q8.Name = "QE_Q8"
        Me.QE_Q8.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q8.TabIndex = 141
        Me.QE_Q8.Text = "Acquisizione aree e immobili"
        Me.QE_Q8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q7
        '
        Me.QE_Q7.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q7.Location = New System.Drawing.Point(6, 168)
        Me.QE_Q7.Name = "QE_Q7"
        Me.QE_Q7.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q7.TabIndex = 140
        Me.QE_Q7.Text = "Attività di consulenza o di supporto"
        Me.QE_Q7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q6
        '
        Me.QE_Q6.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q6.Location = New System.Drawing.Point(6, 141)
        Me.QE_Q6.Name = "QE_Q6"
        Me.QE_Q6.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q6.TabIndex = 139
        Me.QE_Q6.Text = "Allacciamenti ai pubblici servizi"
        Me.QE_Q6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q5
        '
        Me.QE_Q5.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q5.Location = New System.Drawing.Point(6, 114)
        Me.QE_Q5.Name = "QE_Q5"
        Me.QE_Q5.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q5.TabIndex = 138
        Me.QE_Q5.Text = "Rilievi, accertamenti, indagini"
        Me.QE_Q5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q4
        '
        Me.QE_Q4.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q4.Location = New System.Drawing.Point(6, 87)
        Me.QE_Q4.Name = "QE_Q4"
        Me.QE_Q4.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q4.TabIndex = 137
        Me.QE_Q4.Text = "Lavori in economia esclusi dall'appalto"
        Me.QE_Q4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q3
        '
        Me.QE_Q3.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q3.Location = New System.Drawing.Point(6, 60)
        Me.QE_Q3.Name = "QE_Q3"
        Me.QE_Q3.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q3.TabIndex = 136
        Me.QE_Q3.Text = "Incentivi art. 18 L 109/94"
        Me.QE_Q3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_Q2
        '
        Me.QE_Q2.BackColor = System.Drawing.Color.PowderBlue
        Me.QE_Q2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_Q2.Location = New System.Drawing.Point(6, 33)
        Me.QE_Q2.Name = "QE_Q2"
        Me.QE_Q2.Size = New System.Drawing.Size(470, 21)
        Me.QE_Q2.TabIndex = 135
        Me.QE_Q2.Text = "Imprevisti"
        Me.QE_Q2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QE_I20
        '
        Me.QE_I20.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I20.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I20.ConsentiZero = True
        Me.QE_I20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I20.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I20.Location = New System.Drawing.Point(541, 519)
        Me.QE_I20.MantieniColore = False
        Me.QE_I20.Multiline = True
        Me.QE_I20.Name = "QE_I20"
        Me.QE_I20.NumeroCifreDecimali = 2
        Me.QE_I20.ReadOnly = True
        Me.QE_I20.SempreDecimali = False
        Me.QE_I20.Size = New System.Drawing.Size(150, 21)
        Me.QE_I20.TabIndex = 61
        Me.QE_I20.Text = "0,00"
        Me.QE_I20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I20.Valore = 0.0R
        Me.QE_I20.ValoreMassimo = 1.0E+12R
        Me.QE_I20.ValoreMinimo = -1.0E+12R
        '
        'QE_I21
        '
        Me.QE_I21.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I21.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I21.ConsentiZero = True
        Me.QE_I21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I21.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I21.Location = New System.Drawing.Point(541, 546)
        Me.QE_I21.MantieniColore = False
        Me.QE_I21.Multiline = True
        Me.QE_I21.Name = "QE_I21"
        Me.QE_I21.NumeroCifreDecimali = 2
        Me.QE_I21.ReadOnly = True
        Me.QE_I21.SempreDecimali = False
        Me.QE_I21.Size = New System.Drawing.Size(150, 21)
        Me.QE_I21.TabIndex = 59
        Me.QE_I21.Text = "0,00"
        Me.QE_I21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I21.Valore = 0.0R
        Me.QE_I21.ValoreMassimo = 1.0E+12R
        Me.QE_I21.ValoreMinimo = -1.0E+12R
        '
        'QE_I19
        '
        Me.QE_I19.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I19.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I19.ConsentiZero = True
        Me.QE_I19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I19.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I19.Location = New System.Drawing.Point(540, 492)
        Me.QE_I19.MantieniColore = False
        Me.QE_I19.Multiline = True
        Me.QE_I19.Name = "QE_I19"
        Me.QE_I19.NumeroCifreDecimali = 2
        Me.QE_I19.ReadOnly = True
        Me.QE_I19.SempreDecimali = False
        Me.QE_I19.Size = New System.Drawing.Size(150, 21)
        Me.QE_I19.TabIndex = 56
        Me.QE_I19.Text = "0,00"
        Me.QE_I19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I19.Valore = 0.0R
        Me.QE_I19.ValoreMassimo = 1.0E+12R
        Me.QE_I19.ValoreMinimo = -1.0E+12R
        '
        'QE_P19
        '
        Me.QE_P19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P19.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P19.ConsentiZero = True
        Me.QE_P19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P19.Location = New System.Drawing.Point(485, 492)
        Me.QE_P19.MantieniColore = False
        Me.QE_P19.Multiline = True
        Me.QE_P19.Name = "QE_P19"
        Me.QE_P19.NumeroCifreDecimali = 3
        Me.QE_P19.SempreDecimali = True
        Me.QE_P19.Size = New System.Drawing.Size(50, 21)
        Me.QE_P19.TabIndex = 55
        Me.QE_P19.Text = "0,000"
        Me.QE_P19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P19.Valore = 0.0R
        Me.QE_P19.ValoreMassimo = 20.0R
        Me.QE_P19.ValoreMinimo = 0.0R
        '
        'QE_I18
        '
        Me.QE_I18.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I18.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I18.ConsentiZero = True
        Me.QE_I18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I18.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I18.Location = New System.Drawing.Point(540, 465)
        Me.QE_I18.MantieniColore = False
        Me.QE_I18.Multiline = True
        Me.QE_I18.Name = "QE_I18"
        Me.QE_I18.NumeroCifreDecimali = 2
        Me.QE_I18.ReadOnly = True
        Me.QE_I18.SempreDecimali = False
        Me.QE_I18.Size = New System.Drawing.Size(150, 21)
        Me.QE_I18.TabIndex = 53
        Me.QE_I18.Text = "0,00"
        Me.QE_I18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I18.Valore = 0.0R
        Me.QE_I18.ValoreMassimo = 1.0E+12R
        Me.QE_I18.ValoreMinimo = -1.0E+12R
        '
        'QE_P18
        '
        Me.QE_P18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P18.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P18.ConsentiZero = True
        Me.QE_P18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P18.Location = New System.Drawing.Point(485, 465)
        Me.QE_P18.MantieniColore = False
        Me.QE_P18.Multiline = True
        Me.QE_P18.Name = "QE_P18"
        Me.QE_P18.NumeroCifreDecimali = 3
        Me.QE_P18.SempreDecimali = True
        Me.QE_P18.Size = New System.Drawing.Size(50, 21)
        Me.QE_P18.TabIndex = 52
        Me.QE_P18.Text = "3,000"
        Me.QE_P18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P18.Valore = 3.0R
        Me.QE_P18.ValoreMassimo = 20.0R
        Me.QE_P18.ValoreMinimo = 0.0R
        '
        'QE_I17
        '
        Me.QE_I17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I17.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I17.ConsentiZero = True
        Me.QE_I17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I17.Location = New System.Drawing.Point(540, 438)
        Me.QE_I17.MantieniColore = False
        Me.QE_I17.Multiline = True
        Me.QE_I17.Name = "QE_I17"
        Me.QE_I17.NumeroCifreDecimali = 2
        Me.QE_I17.SempreDecimali = False
        Me.QE_I17.Size = New System.Drawing.Size(150, 21)
        Me.QE_I17.TabIndex = 50
        Me.QE_I17.Text = "0,00"
        Me.QE_I17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I17.Valore = 0.0R
        Me.QE_I17.ValoreMassimo = 1.0E+12R
        Me.QE_I17.ValoreMinimo = 0.0R
        '
        'QE_I16
        '
        Me.QE_I16.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I16.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I16.ConsentiZero = True
        Me.QE_I16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I16.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I16.Location = New System.Drawing.Point(540, 411)
        Me.QE_I16.MantieniColore = False
        Me.QE_I16.Multiline = True
        Me.QE_I16.Name = "QE_I16"
        Me.QE_I16.NumeroCifreDecimali = 2
        Me.QE_I16.ReadOnly = True
        Me.QE_I16.SempreDecimali = False
        Me.QE_I16.Size = New System.Drawing.Size(150, 21)
        Me.QE_I16.TabIndex = 47
        Me.QE_I16.Text = "0,00"
        Me.QE_I16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I16.Valore = 0.0R
        Me.QE_I16.ValoreMassimo = 1.0E+12R
        Me.QE_I16.ValoreMinimo = -1.0E+12R
        '
        'QE_P16
        '
        Me.QE_P16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P16.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P16.ConsentiZero = True
        Me.QE_P16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P16.Location = New System.Drawing.Point(485, 411)
        Me.QE_P16.MantieniColore = False
        Me.QE_P16.Multiline = True
        Me.QE_P16.Name = "QE_P16"
        Me.QE_P16.NumeroCifreDecimali = 3
        Me.QE_P16.SempreDecimali = True
        Me.QE_P16.Size = New System.Drawing.Size(50, 21)
        Me.QE_P16.TabIndex = 46
        Me.QE_P16.Text = "20,000"
        Me.QE_P16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P16.Valore = 20.0R
        Me.QE_P16.ValoreMassimo = 20.0R
        Me.QE_P16.ValoreMinimo = 0.0R
        '
        'QE_I15
        '
        Me.QE_I15.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I15.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I15.ConsentiZero = True
        Me.QE_I15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I15.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I15.Location = New System.Drawing.Point(540, 384)
        Me.QE_I15.MantieniColore = False
        Me.QE_I15.Multiline = True
        Me.QE_I15.Name = "QE_I15"
        Me.QE_I15.NumeroCifreDecimali = 2
        Me.QE_I15.ReadOnly = True
        Me.QE_I15.SempreDecimali = False
        Me.QE_I15.Size = New System.Drawing.Size(150, 21)
        Me.QE_I15.TabIndex = 44
        Me.QE_I15.Text = "0,00"
        Me.QE_I15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I15.Valore = 0.0R
        Me.QE_I15.ValoreMassimo = 1.0E+12R
        Me.QE_I15.ValoreMinimo = -1.0E+12R
        '
        'QE_P15
        '
        Me.QE_P15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P15.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P15.ConsentiZero = True
        Me.QE_P15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P15.Location = New System.Drawing.Point(485, 384)
        Me.QE_P15.MantieniColore = False
        Me.QE_P15.Multiline = True
        Me.QE_P15.Name = "QE_P15"
        Me.QE_P15.NumeroCifreDecimali = 3
        Me.QE_P15.SempreDecimali = True
        Me.QE_P15.Size = New System.Drawing.Size(50, 21)
        Me.QE_P15.TabIndex = 43
        Me.QE_P15.Text = "2,000"
        Me.QE_P15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P15.Valore = 2.0R
        Me.QE_P15.ValoreMassimo = 5.0R
        Me.QE_P15.ValoreMinimo = 0.0R
        '
        'QE_I14
        '
        Me.QE_I14.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I14.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I14.ConsentiZero = True
        Me.QE_I14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I14.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I14.Location = New System.Drawing.Point(540, 357)
        Me.QE_I14.MantieniColore = False
        Me.QE_I14.Multiline = True
        Me.QE_I14.Name = "QE_I14"
        Me.QE_I14.NumeroCifreDecimali = 2
        Me.QE_I14.ReadOnly = True
        Me.QE_I14.SempreDecimali = False
        Me.QE_I14.Size = New System.Drawing.Size(150, 21)
        Me.QE_I14.TabIndex = 41
        Me.QE_I14.Text = "0,00"
    End Sub

End Class
