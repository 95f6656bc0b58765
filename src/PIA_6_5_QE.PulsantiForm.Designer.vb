Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_6_5_QE))
        Me.QE_I14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I14.Valore = 0.0R
        Me.QE_I14.ValoreMassimo = 1000000000000.0R
        Me.QE_I14.ValoreMinimo = -1000000000000.0R
        Me.QE_P14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P14.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P14.ConsentiZero = True
        Me.QE_P14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P14.Location = New System.Drawing.Point(485, 357)
        Me.QE_P14.MantieniColore = False
        Me.QE_P14.Multiline = True
        Me.QE_P14.Name = "QE_P14"
        Me.QE_P14.NumeroCifreDecimali = 3
        Me.QE_P14.SempreDecimali = True
        Me.QE_P14.Size = New System.Drawing.Size(50, 21)
        Me.QE_P14.TabIndex = 40
        Me.QE_P14.Text = "20,000"
        Me.QE_P14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P14.Valore = 20.0R
        Me.QE_P14.ValoreMassimo = 20.0R
        Me.QE_P14.ValoreMinimo = 0.0R
        Me.QE_I13.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I13.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I13.ConsentiZero = True
        Me.QE_I13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I13.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I13.Location = New System.Drawing.Point(540, 330)
        Me.QE_I13.MantieniColore = False
        Me.QE_I13.Multiline = True
        Me.QE_I13.Name = "QE_I13"
        Me.QE_I13.NumeroCifreDecimali = 2
        Me.QE_I13.ReadOnly = True
        Me.QE_I13.SempreDecimali = False
        Me.QE_I13.Size = New System.Drawing.Size(150, 21)
        Me.QE_I13.TabIndex = 38
        Me.QE_I13.Text = "0,00"
        Me.QE_I13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I13.Valore = 0.0R
        Me.QE_I13.ValoreMassimo = 1000000000000.0R
        Me.QE_I13.ValoreMinimo = 0.0R
        Me.QE_I12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I12.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I12.ConsentiZero = True
        Me.QE_I12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I12.Location = New System.Drawing.Point(541, 303)
        Me.QE_I12.MantieniColore = False
        Me.QE_I12.Multiline = True
        Me.QE_I12.Name = "QE_I12"
        Me.QE_I12.NumeroCifreDecimali = 2
        Me.QE_I12.SempreDecimali = False
        Me.QE_I12.Size = New System.Drawing.Size(150, 21)
        Me.QE_I12.TabIndex = 35
        Me.QE_I12.Text = "0,00"
        Me.QE_I12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I12.Valore = 0.0R
        Me.QE_I12.ValoreMassimo = 1000000000000.0R
        Me.QE_I12.ValoreMinimo = 0.0R
        Me.QE_I11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I11.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I11.ConsentiZero = True
        Me.QE_I11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I11.Location = New System.Drawing.Point(541, 276)
        Me.QE_I11.MantieniColore = False
        Me.QE_I11.Multiline = True
        Me.QE_I11.Name = "QE_I11"
        Me.QE_I11.NumeroCifreDecimali = 2
        Me.QE_I11.SempreDecimali = False
        Me.QE_I11.Size = New System.Drawing.Size(150, 21)
        Me.QE_I11.TabIndex = 32
        Me.QE_I11.Text = "0,00"
        Me.QE_I11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I11.Valore = 0.0R
        Me.QE_I11.ValoreMassimo = 1000000000000.0R
        Me.QE_I11.ValoreMinimo = 0.0R
        Me.QE_I10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I10.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I10.ConsentiZero = True
        Me.QE_I10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I10.Location = New System.Drawing.Point(541, 249)
        Me.QE_I10.MantieniColore = False
        Me.QE_I10.Multiline = True
        Me.QE_I10.Name = "QE_I10"
        Me.QE_I10.NumeroCifreDecimali = 2
        Me.QE_I10.SempreDecimali = False
        Me.QE_I10.Size = New System.Drawing.Size(150, 21)
        Me.QE_I10.TabIndex = 29
        Me.QE_I10.Text = "0,00"
        Me.QE_I10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I10.Valore = 0.0R
        Me.QE_I10.ValoreMassimo = 1000000000000.0R
        Me.QE_I10.ValoreMinimo = 0.0R
        Me.QE_I9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I9.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I9.ConsentiZero = True
        Me.QE_I9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I9.Location = New System.Drawing.Point(540, 222)
        Me.QE_I9.MantieniColore = False
        Me.QE_I9.Multiline = True
        Me.QE_I9.Name = "QE_I9"
        Me.QE_I9.NumeroCifreDecimali = 2
        Me.QE_I9.SempreDecimali = False
        Me.QE_I9.Size = New System.Drawing.Size(150, 21)
        Me.QE_I9.TabIndex = 26
        Me.QE_I9.Text = "0,00"
        Me.QE_I9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I9.Valore = 0.0R
        Me.QE_I9.ValoreMassimo = 1000000000000.0R
        Me.QE_I9.ValoreMinimo = 0.0R
        Me.QE_I8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I8.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I8.ConsentiZero = True
        Me.QE_I8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I8.Location = New System.Drawing.Point(540, 195)
        Me.QE_I8.MantieniColore = False
        Me.QE_I8.Multiline = True
        Me.QE_I8.Name = "QE_I8"
        Me.QE_I8.NumeroCifreDecimali = 2
        Me.QE_I8.SempreDecimali = False
        Me.QE_I8.Size = New System.Drawing.Size(150, 21)
        Me.QE_I8.TabIndex = 23
        Me.QE_I8.Text = "0,00"
        Me.QE_I8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I8.Valore = 0.0R
        Me.QE_I8.ValoreMassimo = 1000000000000.0R
        Me.QE_I8.ValoreMinimo = 0.0R
        Me.QE_I7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I7.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I7.ConsentiZero = True
        Me.QE_I7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I7.Location = New System.Drawing.Point(540, 168)
        Me.QE_I7.MantieniColore = False
        Me.QE_I7.Multiline = True
        Me.QE_I7.Name = "QE_I7"
        Me.QE_I7.NumeroCifreDecimali = 2
        Me.QE_I7.SempreDecimali = False
        Me.QE_I7.Size = New System.Drawing.Size(150, 21)
        Me.QE_I7.TabIndex = 20
        Me.QE_I7.Text = "0,00"
        Me.QE_I7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I7.Valore = 0.0R
        Me.QE_I7.ValoreMassimo = 1000000000000.0R
        Me.QE_I7.ValoreMinimo = 0.0R
        Me.QE_I6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I6.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I6.ConsentiZero = True
        Me.QE_I6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I6.Location = New System.Drawing.Point(540, 141)
        Me.QE_I6.MantieniColore = False
        Me.QE_I6.Multiline = True
        Me.QE_I6.Name = "QE_I6"
        Me.QE_I6.NumeroCifreDecimali = 2
        Me.QE_I6.SempreDecimali = False
        Me.QE_I6.Size = New System.Drawing.Size(150, 21)
        Me.QE_I6.TabIndex = 17
        Me.QE_I6.Text = "0,00"
        Me.QE_I6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I6.Valore = 0.0R
        Me.QE_I6.ValoreMassimo = 1000000000000.0R
        Me.QE_I6.ValoreMinimo = 0.0R
        Me.QE_I5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I5.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I5.ConsentiZero = True
        Me.QE_I5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I5.Location = New System.Drawing.Point(540, 114)
        Me.QE_I5.MantieniColore = False
        Me.QE_I5.Multiline = True
        Me.QE_I5.Name = "QE_I5"
        Me.QE_I5.NumeroCifreDecimali = 2
        Me.QE_I5.SempreDecimali = False
        Me.QE_I5.Size = New System.Drawing.Size(150, 21)
        Me.QE_I5.TabIndex = 14
        Me.QE_I5.Text = "0,00"
        Me.QE_I5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I5.Valore = 0.0R
        Me.QE_I5.ValoreMassimo = 1000000000000.0R
        Me.QE_I5.ValoreMinimo = 0.0R
        Me.QE_I4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I4.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I4.ConsentiZero = True
        Me.QE_I4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I4.Location = New System.Drawing.Point(540, 87)
        Me.QE_I4.MantieniColore = False
        Me.QE_I4.Multiline = True
        Me.QE_I4.Name = "QE_I4"
        Me.QE_I4.NumeroCifreDecimali = 2
        Me.QE_I4.SempreDecimali = False
        Me.QE_I4.Size = New System.Drawing.Size(150, 21)
        Me.QE_I4.TabIndex = 11
        Me.QE_I4.Text = "0,00"
        Me.QE_I4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I4.Valore = 0.0R
        Me.QE_I4.ValoreMassimo = 1000000000000.0R
        Me.QE_I4.ValoreMinimo = 0.0R
        Me.QE_I3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I3.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I3.ConsentiZero = True
        Me.QE_I3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I3.Location = New System.Drawing.Point(540, 60)
        Me.QE_I3.MantieniColore = False
        Me.QE_I3.Multiline = True
        Me.QE_I3.Name = "QE_I3"
        Me.QE_I3.NumeroCifreDecimali = 2
        Me.QE_I3.SempreDecimali = False
        Me.QE_I3.Size = New System.Drawing.Size(150, 21)
        Me.QE_I3.TabIndex = 8
        Me.QE_I3.Text = "0,00"
        Me.QE_I3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I3.Valore = 0.0R
        Me.QE_I3.ValoreMassimo = 1000000000000.0R
        Me.QE_I3.ValoreMinimo = 0.0R
        Me.QE_P3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P3.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P3.ConsentiZero = True
        Me.QE_P3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P3.Location = New System.Drawing.Point(485, 60)
        Me.QE_P3.MantieniColore = False
        Me.QE_P3.Multiline = True
        Me.QE_P3.Name = "QE_P3"
        Me.QE_P3.NumeroCifreDecimali = 3
        Me.QE_P3.SempreDecimali = True
        Me.QE_P3.Size = New System.Drawing.Size(50, 21)
        Me.QE_P3.TabIndex = 7
        Me.QE_P3.Text = "0,150"
        Me.QE_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P3.Valore = 0.15R
        Me.QE_P3.ValoreMassimo = 100.0R
        Me.QE_P3.ValoreMinimo = 0.0R
        Me.QE_I2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_I2.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I2.ConsentiZero = True
        Me.QE_I2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I2.Location = New System.Drawing.Point(540, 33)
        Me.QE_I2.MantieniColore = False
        Me.QE_I2.Multiline = True
        Me.QE_I2.Name = "QE_I2"
        Me.QE_I2.NumeroCifreDecimali = 2
        Me.QE_I2.SempreDecimali = False
        Me.QE_I2.Size = New System.Drawing.Size(150, 21)
        Me.QE_I2.TabIndex = 5
        Me.QE_I2.Text = "0,00"
        Me.QE_I2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I2.Valore = 0.0R
        Me.QE_I2.ValoreMassimo = 1000000000000.0R
        Me.QE_I2.ValoreMinimo = 0.0R
        Me.QE_P2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QE_P2.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_P2.ConsentiZero = True
        Me.QE_P2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_P2.Location = New System.Drawing.Point(485, 33)
        Me.QE_P2.MantieniColore = False
        Me.QE_P2.Multiline = True
        Me.QE_P2.Name = "QE_P2"
        Me.QE_P2.NumeroCifreDecimali = 3
        Me.QE_P2.SempreDecimali = True
        Me.QE_P2.Size = New System.Drawing.Size(50, 21)
        Me.QE_P2.TabIndex = 4
        Me.QE_P2.Text = "0,300"
        Me.QE_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_P2.Valore = 0.3R
        Me.QE_P2.ValoreMassimo = 100.0R
        Me.QE_P2.ValoreMinimo = 0.0R
        Me.QE_I1.BackColor = System.Drawing.Color.LightYellow
        Me.QE_I1.ColoreFocus = System.Drawing.Color.Ivory
        Me.QE_I1.ConsentiZero = True
        Me.QE_I1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QE_I1.ForeColor = System.Drawing.Color.Maroon
        Me.QE_I1.Location = New System.Drawing.Point(540, 6)
        Me.QE_I1.MantieniColore = False
        Me.QE_I1.Multiline = True
        Me.QE_I1.Name = "QE_I1"
        Me.QE_I1.NumeroCifreDecimali = 2
        Me.QE_I1.ReadOnly = True
        Me.QE_I1.SempreDecimali = False
        Me.QE_I1.Size = New System.Drawing.Size(150, 21)
        Me.QE_I1.TabIndex = 2
        Me.QE_I1.Text = "0,00"
        Me.QE_I1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QE_I1.Valore = 0.0R
        Me.QE_I1.ValoreMassimo = 1000000000000.0R
        Me.QE_I1.ValoreMinimo = 0.0R
        '
        'ESCI
        '
        Me.ESCI.BackColor = System.Drawing.Color.MistyRose
        Me.ESCI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = CType(resources.GetObject("ESCI.Image"), System.Drawing.Image)
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(530, 634)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(120, 43)
        Me.ESCI.TabIndex = 5
        Me.ESCI.Text = "        ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'CALCOLA
        '
        Me.CALCOLA.BackColor = System.Drawing.Color.PaleGreen
        Me.CALCOLA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALCOLA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CALCOLA.Location = New System.Drawing.Point(141, 631)
        Me.CALCOLA.Name = "CALCOLA"
        Me.CALCOLA.Size = New System.Drawing.Size(120, 43)
        Me.CALCOLA.TabIndex = 6
        Me.CALCOLA.Text = "CALCOLA"
        Me.CALCOLA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CALCOLA.UseVisualStyleBackColor = False
        '
        'BoxNumerico5
        '
        Me.BoxNumerico5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumerico5.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico5.ConsentiZero = True
        Me.BoxNumerico5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico5.Location = New System.Drawing.Point(584, 51)
        Me.BoxNumerico5.MantieniColore = False
        Me.BoxNumerico5.Multiline = True
        Me.BoxNumerico5.Name = "BoxNumerico5"
        Me.BoxNumerico5.NumeroCifreDecimali = 2
        Me.BoxNumerico5.SempreDecimali = False
        Me.BoxNumerico5.Size = New System.Drawing.Size(100, 21)
        Me.BoxNumerico5.TabIndex = 10
        Me.BoxNumerico5.Text = "0,00"
        Me.BoxNumerico5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BoxNumerico5.Valore = 0.0R
        Me.BoxNumerico5.ValoreMassimo = 1000000000000.0R
        Me.BoxNumerico5.ValoreMinimo = 0.0R
        '
        'BoxNumerico6
        '
        Me.BoxNumerico6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumerico6.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico6.ConsentiZero = True
        Me.BoxNumerico6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico6.Location = New System.Drawing.Point(477, 51)
        Me.BoxNumerico6.MantieniColore = False
        Me.BoxNumerico6.Multiline = True
        Me.BoxNumerico6.Name = "BoxNumerico6"
        Me.BoxNumerico6.NumeroCifreDecimali = 2
        Me.BoxNumerico6.SempreDecimali = False
        Me.BoxNumerico6.Size = New System.Drawing.Size(100, 21)
        Me.BoxNumerico6.TabIndex = 9
        Me.BoxNumerico6.Text = "0,00"
        Me.BoxNumerico6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BoxNumerico6.Valore = 0.0R
        Me.BoxNumerico6.ValoreMassimo = 1000000000000.0R
        Me.BoxNumerico6.ValoreMinimo = 0.0R
        '
        'BoxNumerico7
        '
        Me.BoxNumerico7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumerico7.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico7.ConsentiZero = True
        Me.BoxNumerico7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico7.Location = New System.Drawing.Point(370, 51)
        Me.BoxNumerico7.MantieniColore = False
        Me.BoxNumerico7.Multiline = True
        Me.BoxNumerico7.Name = "BoxNumerico7"
        Me.BoxNumerico7.NumeroCifreDecimali = 2
        Me.BoxNumerico7.SempreDecimali = False
        Me.BoxNumerico7.Size = New System.Drawing.Size(100, 21)
        Me.BoxNumerico7.TabIndex = 8
        Me.BoxNumerico7.Text = "0,00"
        Me.BoxNumerico7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BoxNumerico7.Valore = 0.0R
        Me.BoxNumerico7.ValoreMassimo = 1000000000000.0R
        Me.BoxNumerico7.ValoreMinimo = 0.0R
        '
        'BoxNumerico8
        '
        Me.BoxNumerico8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumerico8.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico8.ConsentiZero = True
        Me.BoxNumerico8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico8.Location = New System.Drawing.Point(263, 51)
        Me.BoxNumerico8.MantieniColore = False
        Me.BoxNumerico8.Multiline = True
        Me.BoxNumerico8.Name = "BoxNumerico8"
        Me.BoxNumerico8.NumeroCifreDecimali = 2
        Me.BoxNumerico8.SempreDecimali = False
        Me.BoxNumerico8.Size = New System.Drawing.Size(100, 21)
        Me.BoxNumerico8.TabIndex = 6
        Me.BoxNumerico8.Text = "0,00"
        Me.BoxNumerico8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BoxNumerico8.Valore = 0.0R
        Me.BoxNumerico8.ValoreMassimo = 1000000000000.0R
        Me.BoxNumerico8.ValoreMinimo = 0.0R
        '
        'STAMPA
        '
        Me.STAMPA.BackColor = System.Drawing.Color.Bisque
        Me.STAMPA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAMPA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.STAMPA.Location = New System.Drawing.Point(334, 634)
        Me.STAMPA.Name = "STAMPA"
        Me.STAMPA.Size = New System.Drawing.Size(120, 40)
        Me.STAMPA.TabIndex = 7
        Me.STAMPA.Text = "STAMPA"
        Me.STAMPA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.STAMPA.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label3.Location = New System.Drawing.Point(0, 685)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(790, 34)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "Fornire gli eventuali dati relativi alle caselle azzurro cielo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I d" & _
    "ati di quelle giallo chiaro sono calcolati dal programma."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_6_5_QE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(790, 719)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.STAMPA)
        Me.Controls.Add(Me.CALCOLA)
        Me.Controls.Add(Me.ESCI)
        Me.Controls.Add(Me.Schede)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pia_6_QE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QUADRO ECONOMICO DI PROGETTO"
        Me.Schede.ResumeLayout(False)
        Me.TabPage1_LAVORI.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2_CONTABILITÀ.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3_ALTRIONORARI.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4_QUADRO.ResumeLayout(False)
        Me.TabPage4_QUADRO.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
