Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ONOR_R4_O
        '
        Me.ONOR_R4_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R4_O.Location = New System.Drawing.Point(321, 73)
        Me.ONOR_R4_O.MantieniColore = False
        Me.ONOR_R4_O.Multiline = True
        Me.ONOR_R4_O.Name = "ONOR_R4_O"
        Me.ONOR_R4_O.NumeroCifreDecimali = 2
        Me.ONOR_R4_O.SempreDecimali = False
        Me.ONOR_R4_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R4_O.TabIndex = 148
        Me.ONOR_R4_O.Text = "0,00"
        Me.ONOR_R4_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R4_O.Valore = 0R
        Me.ONOR_R4_O.ValoreMassimo = 60.0R
        Me.ONOR_R4_O.ValoreMinimo = -1.0R
        '
        'ONOR_R3_O
        '
        Me.ONOR_R3_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R3_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R3_O.ConsentiZero = True
        Me.ONOR_R3_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R3_O.Location = New System.Drawing.Point(321, 46)
        Me.ONOR_R3_O.MantieniColore = False
        Me.ONOR_R3_O.Multiline = True
        Me.ONOR_R3_O.Name = "ONOR_R3_O"
        Me.ONOR_R3_O.NumeroCifreDecimali = 2
        Me.ONOR_R3_O.SempreDecimali = False
        Me.ONOR_R3_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R3_O.TabIndex = 147
        Me.ONOR_R3_O.Text = "0,00"
        Me.ONOR_R3_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R3_O.Valore = 0R
        Me.ONOR_R3_O.ValoreMassimo = 60.0R
        Me.ONOR_R3_O.ValoreMinimo = -1.0R
        '
        'ONOR_R2_O
        '
        Me.ONOR_R2_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R2_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R2_O.ConsentiZero = True
        Me.ONOR_R2_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R2_O.Location = New System.Drawing.Point(321, 19)
        Me.ONOR_R2_O.MantieniColore = False
        Me.ONOR_R2_O.Multiline = True
        Me.ONOR_R2_O.Name = "ONOR_R2_O"
        Me.ONOR_R2_O.NumeroCifreDecimali = 2
        Me.ONOR_R2_O.SempreDecimali = False
        Me.ONOR_R2_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R2_O.TabIndex = 146
        Me.ONOR_R2_O.Text = "0,00"
        Me.ONOR_R2_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R2_O.Valore = 0R
        Me.ONOR_R2_O.ValoreMassimo = 60.0R
        Me.ONOR_R2_O.ValoreMinimo = -1.0R
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.PowderBlue
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(437, -29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 21)
        Me.Label49.TabIndex = 145
        Me.Label49.Text = "Comp. Acc."
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.PowderBlue
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(10, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(189, 21)
        Me.Label39.TabIndex = 139
        Me.Label39.Text = "Supporto al R.U.P."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.PowderBlue
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(10, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(189, 21)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "Misure e contabilità dei Lavori"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.PowderBlue
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 73)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(189, 21)
        Me.Label37.TabIndex = 137
        Me.Label37.Text = "Collaudo statico"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.PowderBlue
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(189, 21)
        Me.Label36.TabIndex = 136
        Me.Label36.Text = "Collaudo amministrativo"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.PowderBlue
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(189, 21)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "Prestazioni inerenti la sicurezza"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ONOR_Perc_CA_1
        '
        Me.ONOR_Perc_CA_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_1.ConsentiZero = True
        Me.ONOR_Perc_CA_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_1.Location = New System.Drawing.Point(401, 19)
        Me.ONOR_Perc_CA_1.MantieniColore = False
        Me.ONOR_Perc_CA_1.Multiline = True
        Me.ONOR_Perc_CA_1.Name = "ONOR_Perc_CA_1"
        Me.ONOR_Perc_CA_1.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_1.SempreDecimali = False
        Me.ONOR_Perc_CA_1.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_1.TabIndex = 26
        Me.ONOR_Perc_CA_1.Text = "0,00"
        Me.ONOR_Perc_CA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_1.Valore = 0R
        Me.ONOR_Perc_CA_1.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_1.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_RUP
        '
        Me.ONOR_Perc_CA_RUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_RUP.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_RUP.ConsentiZero = True
        Me.ONOR_Perc_CA_RUP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_RUP.Location = New System.Drawing.Point(401, 127)
        Me.ONOR_Perc_CA_RUP.MantieniColore = False
        Me.ONOR_Perc_CA_RUP.Multiline = True
        Me.ONOR_Perc_CA_RUP.Name = "ONOR_Perc_CA_RUP"
        Me.ONOR_Perc_CA_RUP.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_RUP.SempreDecimali = False
        Me.ONOR_Perc_CA_RUP.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_RUP.TabIndex = 30
        Me.ONOR_Perc_CA_RUP.Text = "0,00"
        Me.ONOR_Perc_CA_RUP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_RUP.Valore = 0R
        Me.ONOR_Perc_CA_RUP.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_RUP.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_Cont
        '
        Me.ONOR_Perc_CA_Cont.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_Cont.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_Cont.ConsentiZero = True
        Me.ONOR_Perc_CA_Cont.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_Cont.ForeColor = System.Drawing.Color.Black
        Me.ONOR_Perc_CA_Cont.Location = New System.Drawing.Point(401, 100)
        Me.ONOR_Perc_CA_Cont.MantieniColore = False
        Me.ONOR_Perc_CA_Cont.Multiline = True
        Me.ONOR_Perc_CA_Cont.Name = "ONOR_Perc_CA_Cont"
        Me.ONOR_Perc_CA_Cont.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_Cont.SempreDecimali = False
        Me.ONOR_Perc_CA_Cont.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_Cont.TabIndex = 29
        Me.ONOR_Perc_CA_Cont.Text = "0,00"
        Me.ONOR_Perc_CA_Cont.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_Cont.Valore = 0R
        Me.ONOR_Perc_CA_Cont.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_Cont.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_CS
        '
        Me.ONOR_Perc_CA_CS.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_CS.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_CS.ConsentiZero = True
        Me.ONOR_Perc_CA_CS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_CS.Location = New System.Drawing.Point(401, 73)
        Me.ONOR_Perc_CA_CS.MantieniColore = False
        Me.ONOR_Perc_CA_CS.Multiline = True
        Me.ONOR_Perc_CA_CS.Name = "ONOR_Perc_CA_CS"
        Me.ONOR_Perc_CA_CS.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_CS.SempreDecimali = False
        Me.ONOR_Perc_CA_CS.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_CS.TabIndex = 28
        Me.ONOR_Perc_CA_CS.Text = "0,00"
        Me.ONOR_Perc_CA_CS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_CS.Valore = 0R
        Me.ONOR_Perc_CA_CS.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_CS.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_CA
        '
        Me.ONOR_Perc_CA_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_CA.ConsentiZero = True
        Me.ONOR_Perc_CA_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_CA.Location = New System.Drawing.Point(401, 46)
        Me.ONOR_Perc_CA_CA.MantieniColore = False
        Me.ONOR_Perc_CA_CA.Multiline = True
        Me.ONOR_Perc_CA_CA.Name = "ONOR_Perc_CA_CA"
        Me.ONOR_Perc_CA_CA.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_CA.SempreDecimali = False
        Me.ONOR_Perc_CA_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_CA.TabIndex = 27
        Me.ONOR_Perc_CA_CA.Text = "0,00"
        Me.ONOR_Perc_CA_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_CA.Valore = 0R
        Me.ONOR_Perc_CA_CA.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_CA.ValoreMinimo = -1.0R
        '
        'CA4
        '
        Me.CA4.BackColor = System.Drawing.Color.LightYellow
        Me.CA4.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA4.ConsentiZero = True
        Me.CA4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA4.ForeColor = System.Drawing.Color.Maroon
        Me.CA4.Location = New System.Drawing.Point(467, 100)
        Me.CA4.MantieniColore = False
        Me.CA4.Multiline = True
        Me.CA4.Name = "CA4"
        Me.CA4.NumeroCifreDecimali = 2
        Me.CA4.ReadOnly = True
        Me.CA4.SempreDecimali = False
        Me.CA4.Size = New System.Drawing.Size(90, 21)
        Me.CA4.TabIndex = 22
        Me.CA4.Text = "0,00"
        Me.CA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CA4.Valore = 0R
        Me.CA4.ValoreMassimo = 1000000000000.0R
        Me.CA4.ValoreMinimo = 0R
        '
        'ONOR_O1
        '
        Me.ONOR_O1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_O1.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O1.ConsentiZero = True
        Me.ONOR_O1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O1.Location = New System.Drawing.Point(225, 19)
        Me.ONOR_O1.MantieniColore = False
        Me.ONOR_O1.Multiline = True
        Me.ONOR_O1.Name = "ONOR_O1"
        Me.ONOR_O1.NumeroCifreDecimali = 2
        Me.ONOR_O1.SempreDecimali = False
        Me.ONOR_O1.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O1.TabIndex = 6
        Me.ONOR_O1.Text = "0,00"
        Me.ONOR_O1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O1.Valore = 0R
        Me.ONOR_O1.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O1.ValoreMinimo = 0R
        '
        'ONOR_O5
        '
        Me.ONOR_O5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_O5.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O5.ConsentiZero = True
        Me.ONOR_O5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O5.Location = New System.Drawing.Point(225, 127)
        Me.ONOR_O5.MantieniColore = False
        Me.ONOR_O5.Multiline = True
        Me.ONOR_O5.Name = "ONOR_O5"
        Me.ONOR_O5.NumeroCifreDecimali = 2
        Me.ONOR_O5.SempreDecimali = False
        Me.ONOR_O5.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O5.TabIndex = 23
        Me.ONOR_O5.Text = "0,00"
        Me.ONOR_O5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O5.Valore = 0R
        Me.ONOR_O5.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O5.ValoreMinimo = 0R
        '
        'ONOR_O4
        '
        Me.ONOR_O4.BackColor = System.Drawing.Color.LightYellow
        Me.ONOR_O4.ColoreFocus = System.Drawing.Color.Yellow
        Me.ONOR_O4.ConsentiZero = True
        Me.ONOR_O4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O4.ForeColor = System.Drawing.Color.Maroon
        Me.ONOR_O4.Location = New System.Drawing.Point(225, 100)
        Me.ONOR_O4.MantieniColore = False
        Me.ONOR_O4.Multiline = True
        Me.ONOR_O4.Name = "ONOR_O4"
        Me.ONOR_O4.NumeroCifreDecimali = 2
        Me.ONOR_O4.ReadOnly = True
        Me.ONOR_O4.SempreDecimali = False
        Me.ONOR_O4.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O4.TabIndex = 20
        Me.ONOR_O4.Text = "0,00"
        Me.ONOR_O4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O4.Valore = 0R
        Me.ONOR_O4.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O4.ValoreMinimo = 0R
        '
        'CA3
        '
        Me.CA3.BackColor = System.Drawing.Color.LightYellow
        Me.CA3.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA3.ConsentiZero = True
        Me.CA3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA3.ForeColor = System.Drawing.Color.Maroon
        Me.CA3.Location = New System.Drawing.Point(467, 73)
        Me.CA3.MantieniColore = False
        Me.CA3.Multiline = True
        Me.CA3.Name = "CA3"
        Me.CA3.NumeroCifreDecimali = 2
        Me.CA3.ReadOnly = True
        Me.CA3.SempreDecimali = False
        Me.CA3.Size = New System.Drawing.Size(90, 21)
        Me.CA3.TabIndex = 19
        Me.CA3.Text = "0,00"
        Me.CA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CA3.Valore = 0R
        Me.CA3.ValoreMassimo = 1000000000000.0R
        Me.CA3.ValoreMinimo = 0R
        '
        'CA1
        '
        Me.CA1.BackColor = System.Drawing.Color.LightYellow
        Me.CA1.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA1.ConsentiZero = True
        Me.CA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA1.ForeColor = System.Drawing.Color.Maroon
        Me.CA1.Location = New System.Drawing.Point(467, 19)
        Me.CA1.MantieniColore = False
        Me.CA1.Multiline = True
        Me.CA1.Name = "CA1"
        Me.CA1.NumeroCifreDecimali = 2
        Me.CA1.ReadOnly = True
        Me.CA1.SempreDecimali = False
        Me.CA1.Size = New System.Drawing.Size(90, 21)
        Me.CA1.TabIndex = 8
        Me.CA1.Text = "0,00"
        Me.CA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CA1.Valore = 0R
        Me.CA1.ValoreMassimo = 1000000000000.0R
        Me.CA1.ValoreMinimo = 0R
        '
        'CA5
        '
        Me.CA5.BackColor = System.Drawing.Color.LightYellow
        Me.CA5.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA5.ConsentiZero = True
        Me.CA5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA5.ForeColor = System.Drawing.Color.Maroon
        Me.CA5.Location = New System.Drawing.Point(467, 127)
        Me.CA5.MantieniColore = False
        Me.CA5.Multiline = True
        Me.CA5.Name = "CA5"
        Me.CA5.NumeroCifreDecimali = 2
        Me.CA5.ReadOnly = True
        Me.CA5.SempreDecimali = False
        Me.CA5.Size = New System.Drawing.Size(90, 21)
        Me.CA5.TabIndex = 25
        Me.CA5.Text = "0,00"
        Me.CA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CA5.Valore = 0R
        Me.CA5.ValoreMassimo = 1000000000000.0R
        Me.CA5.ValoreMinimo = 0R
        '
        'ONOR_O3
        '
        Me.ONOR_O3.BackColor = System.Drawing.Color.LightYellow
        Me.ONOR_O3.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O3.ConsentiZero = True
        Me.ONOR_O3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O3.ForeColor = System.Drawing.Color.Maroon
        Me.ONOR_O3.Location = New System.Drawing.Point(225, 73)
        Me.ONOR_O3.MantieniColore = False
        Me.ONOR_O3.Multiline = True
        Me.ONOR_O3.Name = "ONOR_O3"
        Me.ONOR_O3.NumeroCifreDecimali = 2
        Me.ONOR_O3.ReadOnly = True
        Me.ONOR_O3.SempreDecimali = False
        Me.ONOR_O3.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O3.TabIndex = 17
        Me.ONOR_O3.Text = "0,00"
        Me.ONOR_O3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O3.Valore = 0R
        Me.ONOR_O3.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O3.ValoreMinimo = 0R
        '
        'CA2
        '
        Me.CA2.BackColor = System.Drawing.Color.LightYellow
        Me.CA2.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA2.ConsentiZero = True
        Me.CA2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA2.ForeColor = System.Drawing.Color.Maroon
        Me.CA2.Location = New System.Drawing.Point(467, 46)
        Me.CA2.MantieniColore = False
        Me.CA2.Multiline = True
        Me.CA2.Name = "CA2"
        Me.CA2.NumeroCifreDecimali = 2
        Me.CA2.ReadOnly = True
        Me.CA2.SempreDecimali = False
        Me.CA2.Size = New System.Drawing.Size(90, 21)
        Me.CA2.TabIndex = 16
        Me.CA2.Text = "0,00"
        Me.CA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CA2.Valore = 0R
        Me.CA2.ValoreMassimo = 1000000000000.0R
        Me.CA2.ValoreMinimo = 0R
        '
        'ONOR_O2
        '
        Me.ONOR_O2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_O2.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O2.ConsentiZero = True
        Me.ONOR_O2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O2.Location = New System.Drawing.Point(225, 46)
        Me.ONOR_O2.MantieniColore = False
        Me.ONOR_O2.Multiline = True
        Me.ONOR_O2.Name = "ONOR_O2"
        Me.ONOR_O2.NumeroCifreDecimali = 2
        Me.ONOR_O2.SempreDecimali = False
        Me.ONOR_O2.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O2.TabIndex = 14
        Me.ONOR_O2.Text = "0,00"
        Me.ONOR_O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O2.Valore = 0R
        Me.ONOR_O2.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O2.ValoreMinimo = 0R
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.ONOR_Perc_CA_Altro)
        Me.GroupBox7.Controls.Add(Me.ONOR_O6)
        Me.GroupBox7.Controls.Add(Me.ONOR_O7)
        Me.GroupBox7.Controls.Add(Me.ONOR_CA7)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 215)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(639, 70)
        Me.GroupBox7.TabIndex = 35
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "non dipendenti dagli Importi dei Lavori"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.PowderBlue
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(10, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(189, 21)
        Me.Label41.TabIndex = 138
        Me.Label41.Text = "Altre prestazioni"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.PowderBlue
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(10, 14)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(189, 21)
        Me.Label40.TabIndex = 137
        Me.Label40.Text = "Rilievi"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ONOR_Perc_CA_Altro
        '
        Me.ONOR_Perc_CA_Altro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_Altro.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_Altro.ConsentiZero = True
        Me.ONOR_Perc_CA_Altro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_Altro.Location = New System.Drawing.Point(401, 41)
        Me.ONOR_Perc_CA_Altro.MantieniColore = False
        Me.ONOR_Perc_CA_Altro.Multiline = True
        Me.ONOR_Perc_CA_Altro.Name = "ONOR_Perc_CA_Altro"
        Me.ONOR_Perc_CA_Altro.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_Altro.SempreDecimali = False
        Me.ONOR_Perc_CA_Altro.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_Altro.TabIndex = 33
        Me.ONOR_Perc_CA_Altro.Text = "0,00"
        Me.ONOR_Perc_CA_Altro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_Altro.Valore = 0R
        Me.ONOR_Perc_CA_Altro.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_Altro.ValoreMinimo = -1.0R
        '
        'ONOR_O6
        '
        Me.ONOR_O6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_O6.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O6.ConsentiZero = True
        Me.ONOR_O6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O6.Location = New System.Drawing.Point(225, 14)
        Me.ONOR_O6.MantieniColore = False
        Me.ONOR_O6.Multiline = True
        Me.ONOR_O6.Name = "ONOR_O6"
        Me.ONOR_O6.NumeroCifreDecimali = 2
        Me.ONOR_O6.SempreDecimali = False
        Me.ONOR_O6.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O6.TabIndex = 26
        Me.ONOR_O6.Text = "0,00"
        Me.ONOR_O6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O6.Valore = 0R
        Me.ONOR_O6.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O6.ValoreMinimo = 0R
        '
        'ONOR_O7
        '
        Me.ONOR_O7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_O7.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_O7.ConsentiZero = True
        Me.ONOR_O7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_O7.Location = New System.Drawing.Point(225, 41)
        Me.ONOR_O7.MantieniColore = False
        Me.ONOR_O7.Multiline = True
        Me.ONOR_O7.Name = "ONOR_O7"
        Me.ONOR_O7.NumeroCifreDecimali = 2
        Me.ONOR_O7.SempreDecimali = False
        Me.ONOR_O7.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_O7.TabIndex = 29
        Me.ONOR_O7.Text = "0,00"
        Me.ONOR_O7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_O7.Valore = 0R
        Me.ONOR_O7.ValoreMassimo = 1000000000000.0R
        Me.ONOR_O7.ValoreMinimo = 0R
        '
        'ONOR_CA7
        '
        Me.ONOR_CA7.BackColor = System.Drawing.Color.LightYellow
        Me.ONOR_CA7.ColoreFocus = System.Drawing.Color.Yellow
        Me.ONOR_CA7.ConsentiZero = True
        Me.ONOR_CA7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_CA7.ForeColor = System.Drawing.Color.Maroon
        Me.ONOR_CA7.Location = New System.Drawing.Point(467, 41)
        Me.ONOR_CA7.MantieniColore = False
        Me.ONOR_CA7.Multiline = True
        Me.ONOR_CA7.Name = "ONOR_CA7"
        Me.ONOR_CA7.NumeroCifreDecimali = 2
        Me.ONOR_CA7.ReadOnly = True
        Me.ONOR_CA7.SempreDecimali = False
        Me.ONOR_CA7.Size = New System.Drawing.Size(90, 21)
        Me.ONOR_CA7.TabIndex = 31
        Me.ONOR_CA7.Text = "0,00"
        Me.ONOR_CA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_CA7.Valore = 0R
        Me.ONOR_CA7.ValoreMassimo = 1000000000000.0R
        Me.ONOR_CA7.ValoreMinimo = 0R
        '
        'ToTAltriCA
        '
        Me.ToTAltriCA.BackColor = System.Drawing.Color.LightYellow
        Me.ToTAltriCA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ToTAltriCA.ConsentiZero = True
        Me.ToTAltriCA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToTAltriCA.ForeColor = System.Drawing.Color.Maroon
        Me.ToTAltriCA.Location = New System.Drawing.Point(478, 291)
        Me.ToTAltriCA.MantieniColore = False
        Me.ToTAltriCA.Multiline = True
        Me.ToTAltriCA.Name = "ToTAltriCA"
        Me.ToTAltriCA.NumeroCifreDecimali = 2
        Me.ToTAltriCA.ReadOnly = True
        Me.ToTAltriCA.SempreDecimali = False
        Me.ToTAltriCA.Size = New System.Drawing.Size(90, 21)
        Me.ToTAltriCA.TabIndex = 34
        Me.ToTAltriCA.Text = "0,00"
        Me.ToTAltriCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToTAltriCA.Valore = 0R
        Me.ToTAltriCA.ValoreMassimo = 1000000000000.0R
        Me.ToTAltriCA.ValoreMinimo = 0R
        '
        'ToTAltriOnorari
        '
        Me.ToTAltriOnorari.BackColor = System.Drawing.Color.LightYellow
        Me.ToTAltriOnorari.ColoreFocus = System.Drawing.Color.Ivory
        Me.ToTAltriOnorari.ConsentiZero = True
        Me.ToTAltriOnorari.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToTAltriOnorari.ForeColor = System.Drawing.Color.Maroon
        Me.ToTAltriOnorari.Location = New System.Drawing.Point(239, 291)
        Me.ToTAltriOnorari.MantieniColore = False
        Me.ToTAltriOnorari.Multiline = True
        Me.ToTAltriOnorari.Name = "ToTAltriOnorari"
        Me.ToTAltriOnorari.NumeroCifreDecimali = 2
        Me.ToTAltriOnorari.ReadOnly = True
        Me.ToTAltriOnorari.SempreDecimali = False
        Me.ToTAltriOnorari.Size = New System.Drawing.Size(90, 21)
        Me.ToTAltriOnorari.TabIndex = 32
        Me.ToTAltriOnorari.Text = "0,00"
        Me.ToTAltriOnorari.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToTAltriOnorari.Valore = 0R
        Me.ToTAltriOnorari.ValoreMassimo = 1000000000000.0R
        Me.ToTAltriOnorari.ValoreMinimo = 0R
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CCC_4)
        Me.GroupBox4.Controls.Add(Me.CCC_3)
        Me.GroupBox4.Controls.Add(Me.CCC_2)
        Me.GroupBox4.Controls.Add(Me.CCC_1)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.III7_C1)
        Me.GroupBox4.Controls.Add(Me.III7_C2)
        Me.GroupBox4.Controls.Add(Me.III7_C3)
        Me.GroupBox4.Controls.Add(Me.III7_C4)
        Me.GroupBox4.Controls.Add(Me.I8_C1)
        Me.GroupBox4.Controls.Add(Me.I8_C2)
        Me.GroupBox4.Controls.Add(Me.I8_C3)
        Me.GroupBox4.Controls.Add(Me.I8_C4)
        Me.GroupBox4.Controls.Add(Me.I10_C1)
        Me.GroupBox4.Controls.Add(Me.ONOR_R1_CA)
        Me.GroupBox4.Controls.Add(Me.I10_C2)
        Me.GroupBox4.Controls.Add(Me.I10_C3)
        Me.GroupBox4.Controls.Add(Me.I10_C4)
        Me.GroupBox4.Controls.Add(Me.I12_C1)
        Me.GroupBox4.Controls.Add(Me.ONOR_R1_O)
        Me.GroupBox4.Controls.Add(Me.I12_C2)
        Me.GroupBox4.Controls.Add(Me.I12_C4)
        Me.GroupBox4.Controls.Add(Me.I12_C3)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(677, 220)
        Me.GroupBox4.TabIndex = 114
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Onorari e Compensi Prestazioni realizzazione Opere."
        '
        'CCC_4
        '
        Me.CCC_4.BackColor = System.Drawing.Color.LightYellow
        Me.CCC_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CCC_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCC_4.ForeColor = System.Drawing.Color.Maroon
        Me.CCC_4.Location = New System.Drawing.Point(567, 16)
        Me.CCC_4.Name = "CCC_4"
        Me.CCC_4.Size = New System.Drawing.Size(100, 21)
        Me.CCC_4.TabIndex = 144
        Me.CCC_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CCC_3
        '
        Me.CCC_3.BackColor = System.Drawing.Color.LightYellow
        Me.CCC_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CCC_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCC_3.ForeColor = System.Drawing.Color.Maroon
        Me.CCC_3.Location = New System.Drawing.Point(459, 16)
        Me.CCC_3.Name = "CCC_3"
        Me.CCC_3.Size = New System.Drawing.Size(100, 21)
        Me.CCC_3.TabIndex = 143
        Me.CCC_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CCC_2
        '
        Me.CCC_2.BackColor = System.Drawing.Color.LightYellow
        Me.CCC_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CCC_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCC_2.ForeColor = System.Drawing.Color.Maroon
        Me.CCC_2.Location = New System.Drawing.Point(353, 16)
        Me.CCC_2.Name = "CCC_2"
        Me.CCC_2.Size = New System.Drawing.Size(100, 21)
        Me.CCC_2.TabIndex = 142
        Me.CCC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CCC_1
        '
        Me.CCC_1.BackColor = System.Drawing.Color.LightYellow
        Me.CCC_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CCC_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCC_1.ForeColor = System.Drawing.Color.Maroon
        Me.CCC_1.Location = New System.Drawing.Point(247, 18)
        Me.CCC_1.Name = "CCC_1"
        Me.CCC_1.Size = New System.Drawing.Size(100, 21)
        Me.CCC_1.TabIndex = 141
        Me.CCC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.PowderBlue
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(6, 180)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(230, 21)
        Me.Label34.TabIndex = 140
        Me.Label34.Text = "Onorario totale eventualmente ridotto"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.PowderBlue
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(5, 126)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(230, 21)
        Me.Label33.TabIndex = 139
        Me.Label33.Text = "Compensi accessori"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.PowderBlue
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(6, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(230, 21)
        Me.Label32.TabIndex = 138
        Me.Label32.Text = "Onorario"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.PowderBlue
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 153)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(230, 21)
        Me.Label31.TabIndex = 137
        Me.Label31.Text = "% Riduzione su Compensi accessori"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.PowderBlue
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 99)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(230, 21)
        Me.Label30.TabIndex = 136
        Me.Label30.Text = "% Riduzione su Onorario"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.PowderBlue
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(230, 21)
        Me.Label29.TabIndex = 135
        Me.Label29.Text = "Importo dei Lavori a base di parcella"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.PowderBlue
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 21)
        Me.Label28.TabIndex = 134
        Me.Label28.Text = "Classe / Categoria"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'III7_C1
        '
        Me.III7_C1.BackColor = System.Drawing.Color.LightYellow
        Me.III7_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.III7_C1.ConsentiZero = True
        Me.III7_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.III7_C1.ForeColor = System.Drawing.Color.Maroon
        Me.III7_C1.Location = New System.Drawing.Point(246, 45)
        Me.III7_C1.MantieniColore = False
        Me.III7_C1.Multiline = True
        Me.III7_C1.Name = "III7_C1"
        Me.III7_C1.NumeroCifreDecimali = 2
        Me.III7_C1.ReadOnly = True
        Me.III7_C1.SempreDecimali = False
        Me.III7_C1.Size = New System.Drawing.Size(100, 21)
        Me.III7_C1.TabIndex = 129
        Me.III7_C1.Text = "0,00"
        Me.III7_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.III7_C1.Valore = 0R
        Me.III7_C1.ValoreMassimo = 1000000000000.0R
        Me.III7_C1.ValoreMinimo = 0R
        '
        'III7_C2
        '
        Me.III7_C2.BackColor = System.Drawing.Color.LightYellow
        Me.III7_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.III7_C2.ConsentiZero = True
        Me.III7_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.III7_C2.ForeColor = System.Drawing.Color.Maroon
        Me.III7_C2.Location = New System.Drawing.Point(353, 45)
        Me.III7_C2.MantieniColore = False
        Me.III7_C2.Multiline = True
        Me.III7_C2.Name = "III7_C2"
        Me.III7_C2.NumeroCifreDecimali = 2
        Me.III7_C2.ReadOnly = True
        Me.III7_C2.SempreDecimali = False
        Me.III7_C2.Size = New System.Drawing.Size(100, 21)
        Me.III7_C2.TabIndex = 131
        Me.III7_C2.Text = "0,00"
        Me.III7_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.III7_C2.Valore = 0R
        Me.III7_C2.ValoreMassimo = 1000000000000.0R
        Me.III7_C2.ValoreMinimo = 0R
        '
        'III7_C3
        '
        Me.III7_C3.BackColor = System.Drawing.Color.LightYellow
        Me.III7_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.III7_C3.ConsentiZero = True
        Me.III7_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.III7_C3.ForeColor = System.Drawing.Color.Maroon
        Me.III7_C3.Location = New System.Drawing.Point(460, 45)
        Me.III7_C3.MantieniColore = False
        Me.III7_C3.Multiline = True
        Me.III7_C3.Name = "III7_C3"
        Me.III7_C3.NumeroCifreDecimali = 2
        Me.III7_C3.ReadOnly = True
        Me.III7_C3.SempreDecimali = False
        Me.III7_C3.Size = New System.Drawing.Size(100, 21)
        Me.III7_C3.TabIndex = 132
        Me.III7_C3.Text = "0,00"
        Me.III7_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.III7_C3.Valore = 0R
        Me.III7_C3.ValoreMassimo = 1000000000000.0R
        Me.III7_C3.ValoreMinimo = 0R
        '
        'III7_C4
        '
        Me.III7_C4.BackColor = System.Drawing.Color.LightYellow
        Me.III7_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.III7_C4.ConsentiZero = True
        Me.III7_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.III7_C4.ForeColor = System.Drawing.Color.Maroon
        Me.III7_C4.Location = New System.Drawing.Point(567, 45)
        Me.III7_C4.MantieniColore = False
        Me.III7_C4.Multiline = True
        Me.III7_C4.Name = "III7_C4"
        Me.III7_C4.NumeroCifreDecimali = 2
        Me.III7_C4.ReadOnly = True
        Me.III7_C4.SempreDecimali = False
        Me.III7_C4.Size = New System.Drawing.Size(100, 21)
        Me.III7_C4.TabIndex = 133
    End Sub

End Class
