Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LAV_I5_C1
        '
        Me.LAV_I5_C1.MantieniColore = False
        Me.LAV_I5_C1.Multiline = True
        Me.LAV_I5_C1.Name = "LAV_I5_C1"
        Me.LAV_I5_C1.NumeroCifreDecimali = 2
        Me.LAV_I5_C1.ReadOnly = True
        Me.LAV_I5_C1.SempreDecimali = False
        Me.LAV_I5_C1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I5_C1.TabIndex = 16
        Me.LAV_I5_C1.Text = "0,00"
        Me.LAV_I5_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I5_C1.Valore = 0R
        Me.LAV_I5_C1.ValoreMassimo = 1000000000000.0R
        Me.LAV_I5_C1.ValoreMinimo = 0R
        '
        'LAV_I5_C2
        '
        Me.LAV_I5_C2.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I5_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I5_C2.ConsentiZero = True
        Me.LAV_I5_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I5_C2.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I5_C2.Location = New System.Drawing.Point(353, 154)
        Me.LAV_I5_C2.MantieniColore = False
        Me.LAV_I5_C2.Multiline = True
        Me.LAV_I5_C2.Name = "LAV_I5_C2"
        Me.LAV_I5_C2.NumeroCifreDecimali = 2
        Me.LAV_I5_C2.ReadOnly = True
        Me.LAV_I5_C2.SempreDecimali = False
        Me.LAV_I5_C2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I5_C2.TabIndex = 18
        Me.LAV_I5_C2.Text = "0,00"
        Me.LAV_I5_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I5_C2.Valore = 0R
        Me.LAV_I5_C2.ValoreMassimo = 1000000000000.0R
        Me.LAV_I5_C2.ValoreMinimo = 0R
        '
        'LAV_I5_C3
        '
        Me.LAV_I5_C3.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I5_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I5_C3.ConsentiZero = True
        Me.LAV_I5_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I5_C3.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I5_C3.Location = New System.Drawing.Point(459, 154)
        Me.LAV_I5_C3.MantieniColore = False
        Me.LAV_I5_C3.Multiline = True
        Me.LAV_I5_C3.Name = "LAV_I5_C3"
        Me.LAV_I5_C3.NumeroCifreDecimali = 2
        Me.LAV_I5_C3.ReadOnly = True
        Me.LAV_I5_C3.SempreDecimali = False
        Me.LAV_I5_C3.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I5_C3.TabIndex = 19
        Me.LAV_I5_C3.Text = "0,00"
        Me.LAV_I5_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I5_C3.Valore = 0R
        Me.LAV_I5_C3.ValoreMassimo = 1000000000000.0R
        Me.LAV_I5_C3.ValoreMinimo = 0R
        '
        'LAV_I5_C4
        '
        Me.LAV_I5_C4.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I5_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I5_C4.ConsentiZero = True
        Me.LAV_I5_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I5_C4.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I5_C4.Location = New System.Drawing.Point(565, 154)
        Me.LAV_I5_C4.MantieniColore = False
        Me.LAV_I5_C4.Multiline = True
        Me.LAV_I5_C4.Name = "LAV_I5_C4"
        Me.LAV_I5_C4.NumeroCifreDecimali = 2
        Me.LAV_I5_C4.ReadOnly = True
        Me.LAV_I5_C4.SempreDecimali = False
        Me.LAV_I5_C4.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I5_C4.TabIndex = 20
        Me.LAV_I5_C4.Text = "0,00"
        Me.LAV_I5_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I5_C4.Valore = 0R
        Me.LAV_I5_C4.ValoreMassimo = 1000000000000.0R
        Me.LAV_I5_C4.ValoreMinimo = 0R
        '
        'LAV_I6_C1
        '
        Me.LAV_I6_C1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I6_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I6_C1.ConsentiZero = True
        Me.LAV_I6_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I6_C1.Location = New System.Drawing.Point(246, 127)
        Me.LAV_I6_C1.MantieniColore = False
        Me.LAV_I6_C1.Multiline = True
        Me.LAV_I6_C1.Name = "LAV_I6_C1"
        Me.LAV_I6_C1.NumeroCifreDecimali = 2
        Me.LAV_I6_C1.SempreDecimali = False
        Me.LAV_I6_C1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I6_C1.TabIndex = 21
        Me.LAV_I6_C1.Text = "0,00"
        Me.LAV_I6_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I6_C1.Valore = 0R
        Me.LAV_I6_C1.ValoreMassimo = 1000000000000.0R
        Me.LAV_I6_C1.ValoreMinimo = 0R
        '
        'LAV_I6_C2
        '
        Me.LAV_I6_C2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I6_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I6_C2.ConsentiZero = True
        Me.LAV_I6_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I6_C2.Location = New System.Drawing.Point(353, 127)
        Me.LAV_I6_C2.MantieniColore = False
        Me.LAV_I6_C2.Multiline = True
        Me.LAV_I6_C2.Name = "LAV_I6_C2"
        Me.LAV_I6_C2.NumeroCifreDecimali = 2
        Me.LAV_I6_C2.SempreDecimali = False
        Me.LAV_I6_C2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I6_C2.TabIndex = 23
        Me.LAV_I6_C2.Text = "0,00"
        Me.LAV_I6_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I6_C2.Valore = 0R
        Me.LAV_I6_C2.ValoreMassimo = 1000000000000.0R
        Me.LAV_I6_C2.ValoreMinimo = 0R
        '
        'LAV_I6_C3
        '
        Me.LAV_I6_C3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I6_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I6_C3.ConsentiZero = True
        Me.LAV_I6_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I6_C3.Location = New System.Drawing.Point(460, 127)
        Me.LAV_I6_C3.MantieniColore = False
        Me.LAV_I6_C3.Multiline = True
        Me.LAV_I6_C3.Name = "LAV_I6_C3"
        Me.LAV_I6_C3.NumeroCifreDecimali = 2
        Me.LAV_I6_C3.SempreDecimali = False
        Me.LAV_I6_C3.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I6_C3.TabIndex = 24
        Me.LAV_I6_C3.Text = "0,00"
        Me.LAV_I6_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I6_C3.Valore = 0R
        Me.LAV_I6_C3.ValoreMassimo = 1000000000000.0R
        Me.LAV_I6_C3.ValoreMinimo = 0R
        '
        'LAV_I6_C4
        '
        Me.LAV_I6_C4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LAV_I6_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I6_C4.ConsentiZero = True
        Me.LAV_I6_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I6_C4.Location = New System.Drawing.Point(567, 127)
        Me.LAV_I6_C4.MantieniColore = False
        Me.LAV_I6_C4.Multiline = True
        Me.LAV_I6_C4.Name = "LAV_I6_C4"
        Me.LAV_I6_C4.NumeroCifreDecimali = 2
        Me.LAV_I6_C4.SempreDecimali = False
        Me.LAV_I6_C4.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I6_C4.TabIndex = 25
        Me.LAV_I6_C4.Text = "0,00"
        Me.LAV_I6_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I6_C4.Valore = 0R
        Me.LAV_I6_C4.ValoreMassimo = 1000000000000.0R
        Me.LAV_I6_C4.ValoreMinimo = 0R
        '
        'LAV_I7_C1
        '
        Me.LAV_I7_C1.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I7_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I7_C1.ConsentiZero = True
        Me.LAV_I7_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I7_C1.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I7_C1.Location = New System.Drawing.Point(246, 284)
        Me.LAV_I7_C1.MantieniColore = False
        Me.LAV_I7_C1.Multiline = True
        Me.LAV_I7_C1.Name = "LAV_I7_C1"
        Me.LAV_I7_C1.NumeroCifreDecimali = 2
        Me.LAV_I7_C1.ReadOnly = True
        Me.LAV_I7_C1.SempreDecimali = False
        Me.LAV_I7_C1.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I7_C1.TabIndex = 26
        Me.LAV_I7_C1.Text = "0,00"
        Me.LAV_I7_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I7_C1.Valore = 0R
        Me.LAV_I7_C1.ValoreMassimo = 1000000000000.0R
        Me.LAV_I7_C1.ValoreMinimo = 0R
        '
        'LAV_I7_C2
        '
        Me.LAV_I7_C2.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I7_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I7_C2.ConsentiZero = True
        Me.LAV_I7_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I7_C2.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I7_C2.Location = New System.Drawing.Point(353, 284)
        Me.LAV_I7_C2.MantieniColore = False
        Me.LAV_I7_C2.Multiline = True
        Me.LAV_I7_C2.Name = "LAV_I7_C2"
        Me.LAV_I7_C2.NumeroCifreDecimali = 2
        Me.LAV_I7_C2.ReadOnly = True
        Me.LAV_I7_C2.SempreDecimali = False
        Me.LAV_I7_C2.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I7_C2.TabIndex = 28
        Me.LAV_I7_C2.Text = "0,00"
        Me.LAV_I7_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I7_C2.Valore = 0R
        Me.LAV_I7_C2.ValoreMassimo = 1000000000000.0R
        Me.LAV_I7_C2.ValoreMinimo = 0R
        '
        'LAV_I7_C3
        '
        Me.LAV_I7_C3.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I7_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I7_C3.ConsentiZero = True
        Me.LAV_I7_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I7_C3.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I7_C3.Location = New System.Drawing.Point(460, 284)
        Me.LAV_I7_C3.MantieniColore = False
        Me.LAV_I7_C3.Multiline = True
        Me.LAV_I7_C3.Name = "LAV_I7_C3"
        Me.LAV_I7_C3.NumeroCifreDecimali = 2
        Me.LAV_I7_C3.ReadOnly = True
        Me.LAV_I7_C3.SempreDecimali = False
        Me.LAV_I7_C3.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I7_C3.TabIndex = 29
        Me.LAV_I7_C3.Text = "0,00"
        Me.LAV_I7_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I7_C3.Valore = 0R
        Me.LAV_I7_C3.ValoreMassimo = 1000000000000.0R
        Me.LAV_I7_C3.ValoreMinimo = 0R
        '
        'LAV_I7_C4
        '
        Me.LAV_I7_C4.BackColor = System.Drawing.Color.LightYellow
        Me.LAV_I7_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.LAV_I7_C4.ConsentiZero = True
        Me.LAV_I7_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAV_I7_C4.ForeColor = System.Drawing.Color.Maroon
        Me.LAV_I7_C4.Location = New System.Drawing.Point(567, 284)
        Me.LAV_I7_C4.MantieniColore = False
        Me.LAV_I7_C4.Multiline = True
        Me.LAV_I7_C4.Name = "LAV_I7_C4"
        Me.LAV_I7_C4.NumeroCifreDecimali = 2
        Me.LAV_I7_C4.ReadOnly = True
        Me.LAV_I7_C4.SempreDecimali = False
        Me.LAV_I7_C4.Size = New System.Drawing.Size(100, 21)
        Me.LAV_I7_C4.TabIndex = 30
        Me.LAV_I7_C4.Text = "0,00"
        Me.LAV_I7_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LAV_I7_C4.Valore = 0R
        Me.LAV_I7_C4.ValoreMassimo = 1000000000000.0R
        Me.LAV_I7_C4.ValoreMinimo = 0R
        '
        'TabPage2_CONTABILITÀ
        '
        Me.TabPage2_CONTABILITÀ.Controls.Add(Me.Lbl_Prestazioni)
        Me.TabPage2_CONTABILITÀ.Controls.Add(Me.GroupBox5)
        Me.TabPage2_CONTABILITÀ.Controls.Add(Me.GroupBox3)
        Me.TabPage2_CONTABILITÀ.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2_CONTABILITÀ.Name = "TabPage2_CONTABILITÀ"
        Me.TabPage2_CONTABILITÀ.Size = New System.Drawing.Size(714, 581)
        Me.TabPage2_CONTABILITÀ.TabIndex = 3
        Me.TabPage2_CONTABILITÀ.Text = "PRESTAZIONI"
        Me.TabPage2_CONTABILITÀ.UseVisualStyleBackColor = True
        '
        'Lbl_Prestazioni
        '
        Me.Lbl_Prestazioni.BackColor = System.Drawing.Color.LightCyan
        Me.Lbl_Prestazioni.Location = New System.Drawing.Point(29, 458)
        Me.Lbl_Prestazioni.Name = "Lbl_Prestazioni"
        Me.Lbl_Prestazioni.Size = New System.Drawing.Size(660, 100)
        Me.Lbl_Prestazioni.TabIndex = 114
        Me.Lbl_Prestazioni.Text = "Label52"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PRE_TLC1)
        Me.GroupBox5.Controls.Add(Me.PRE_TLC2)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.PRE_ILC2)
        Me.GroupBox5.Controls.Add(Me.PRE_ILC1)
        Me.GroupBox5.Location = New System.Drawing.Point(22, 338)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(674, 106)
        Me.GroupBox5.TabIndex = 113
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Prestazione di misure e contabilizzazione Lavori"
        '
        'PRE_TLC1
        '
        Me.PRE_TLC1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_TLC1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_TLC1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_TLC1.Location = New System.Drawing.Point(246, 73)
        Me.PRE_TLC1.MantieniColore = False
        Me.PRE_TLC1.MaxLength = 1
        Me.PRE_TLC1.Multiline = True
        Me.PRE_TLC1.Name = "PRE_TLC1"
        Me.PRE_TLC1.Prestazioni = ""
        Me.PRE_TLC1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_TLC1.TabIndex = 120
        Me.PRE_TLC1.Text = "0"
        Me.PRE_TLC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_TLC1.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.PRE_TLC1, "Classe/Categoria")
        '
        'PRE_TLC2
        '
        Me.PRE_TLC2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_TLC2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_TLC2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_TLC2.Location = New System.Drawing.Point(353, 73)
        Me.PRE_TLC2.MantieniColore = False
        Me.PRE_TLC2.MaxLength = 1
        Me.PRE_TLC2.Multiline = True
        Me.PRE_TLC2.Name = "PRE_TLC2"
        Me.PRE_TLC2.Prestazioni = ""
        Me.PRE_TLC2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_TLC2.TabIndex = 119
        Me.PRE_TLC2.Text = "0"
        Me.PRE_TLC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_TLC2.TipoDiTesto = ""
        Me.ToolTip1.SetToolTip(Me.PRE_TLC2, "Classe/Categoria")
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightYellow
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(353, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 21)
        Me.Label48.TabIndex = 118
        Me.Label48.Text = "2"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightYellow
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(246, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 21)
        Me.Label47.TabIndex = 116
        Me.Label47.Text = "1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.PowderBlue
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(230, 21)
        Me.Label27.TabIndex = 117
        Me.Label27.Text = "Tipologia di Lavori"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.PowderBlue
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(230, 21)
        Me.Label26.TabIndex = 116
        Me.Label26.Text = "Importo Lavori contabilizzati"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.PowderBlue
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(230, 21)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Classe Contabile"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(478, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 88)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipologia di Lavori"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 65)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "0  -  no contabilità" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1  -  lavori normali" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2  -  riparazioni e trasfo" & _
            "rmazioni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3  -  aggiunte ed ampliamenti" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4  -  ordinarie manutenzioni"
        '
        'PRE_ILC2
        '
        Me.PRE_ILC2.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_ILC2.ColoreFocus = System.Drawing.Color.Yellow
        Me.PRE_ILC2.ConsentiZero = True
        Me.PRE_ILC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_ILC2.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_ILC2.Location = New System.Drawing.Point(353, 46)
        Me.PRE_ILC2.MantieniColore = False
        Me.PRE_ILC2.Multiline = True
        Me.PRE_ILC2.Name = "PRE_ILC2"
        Me.PRE_ILC2.NumeroCifreDecimali = 2
        Me.PRE_ILC2.ReadOnly = True
        Me.PRE_ILC2.SempreDecimali = False
        Me.PRE_ILC2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_ILC2.TabIndex = 60
        Me.PRE_ILC2.Text = "0,00"
        Me.PRE_ILC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_ILC2.Valore = 0R
        Me.PRE_ILC2.ValoreMassimo = 1000000000000.0R
        Me.PRE_ILC2.ValoreMinimo = 0R
        '
        'PRE_ILC1
        '
        Me.PRE_ILC1.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_ILC1.ColoreFocus = System.Drawing.Color.Yellow
        Me.PRE_ILC1.ConsentiZero = True
        Me.PRE_ILC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_ILC1.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_ILC1.Location = New System.Drawing.Point(246, 46)
        Me.PRE_ILC1.MantieniColore = False
        Me.PRE_ILC1.Multiline = True
        Me.PRE_ILC1.Name = "PRE_ILC1"
        Me.PRE_ILC1.NumeroCifreDecimali = 2
        Me.PRE_ILC1.ReadOnly = True
        Me.PRE_ILC1.SempreDecimali = False
        Me.PRE_ILC1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_ILC1.TabIndex = 58
        Me.PRE_ILC1.Text = "0,00"
        Me.PRE_ILC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_ILC1.Valore = 0R
        Me.PRE_ILC1.ValoreMassimo = 1000000000000.0R
        Me.PRE_ILC1.ValoreMinimo = 0R
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PI4)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PI3)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PI2)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PI1)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PB4)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PB3)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PB2)
        Me.GroupBox3.Controls.Add(Me.PRE_DL_PB1)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PI4)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PI3)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PI2)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PI1)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PB4)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PB3)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PB2)
        Me.GroupBox3.Controls.Add(Me.PRE_PE_PB1)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PI4)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PI3)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PI2)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PI1)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PB4)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PB3)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PB2)
        Me.GroupBox3.Controls.Add(Me.PRE_PD_PB1)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PI4)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PI3)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PI2)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PI1)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PB4)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PB3)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PB2)
        Me.GroupBox3.Controls.Add(Me.PRE_PP_PB1)
        Me.GroupBox3.Controls.Add(Me.PRE_CC_4)
        Me.GroupBox3.Controls.Add(Me.PRE_CC_3)
        Me.GroupBox3.Controls.Add(Me.PRE_CC_2)
        Me.GroupBox3.Controls.Add(Me.PRE_CC_1)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.PRE_II7_C1)
        Me.GroupBox3.Controls.Add(Me.PRE_II7_C2)
        Me.GroupBox3.Controls.Add(Me.PRE_II7_C3)
        Me.GroupBox3.Controls.Add(Me.PRE_II7_C4)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(677, 312)
        Me.GroupBox3.TabIndex = 112
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Prestazione per realizzazione opere"
        '
        'PRE_DL_PI4
        '
        Me.PRE_DL_PI4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PI4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PI4.Location = New System.Drawing.Point(565, 262)
        Me.PRE_DL_PI4.MantieniColore = False
        Me.PRE_DL_PI4.MaxLength = 8
        Me.PRE_DL_PI4.Multiline = True
        Me.PRE_DL_PI4.Name = "PRE_DL_PI4"
        Me.PRE_DL_PI4.Prestazioni = "l2+l3+l4"
        Me.PRE_DL_PI4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PI4.TabIndex = 169
        Me.PRE_DL_PI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PI4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PI4, """l2+l3+l4""")
        '
        'PRE_DL_PI3
        '
        Me.PRE_DL_PI3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PI3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PI3.Location = New System.Drawing.Point(459, 262)
        Me.PRE_DL_PI3.MantieniColore = False
        Me.PRE_DL_PI3.MaxLength = 8
        Me.PRE_DL_PI3.Multiline = True
        Me.PRE_DL_PI3.Name = "PRE_DL_PI3"
        Me.PRE_DL_PI3.Prestazioni = "l2+l3+l4"
        Me.PRE_DL_PI3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PI3.TabIndex = 168
        Me.PRE_DL_PI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PI3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PI3, """l2+l3+l4""")
        '
        'PRE_DL_PI2
        '
        Me.PRE_DL_PI2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PI2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PI2.Location = New System.Drawing.Point(353, 262)
        Me.PRE_DL_PI2.MantieniColore = False
        Me.PRE_DL_PI2.MaxLength = 8
        Me.PRE_DL_PI2.Multiline = True
        Me.PRE_DL_PI2.Name = "PRE_DL_PI2"
        Me.PRE_DL_PI2.Prestazioni = "l2+l3+l4"
        Me.PRE_DL_PI2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PI2.TabIndex = 167
        Me.PRE_DL_PI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PI2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PI2, """l2+l3+l4""")
        '
        'PRE_DL_PI1
        '
        Me.PRE_DL_PI1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PI1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PI1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PI1.Location = New System.Drawing.Point(246, 262)
        Me.PRE_DL_PI1.MantieniColore = False
        Me.PRE_DL_PI1.MaxLength = 8
        Me.PRE_DL_PI1.Multiline = True
        Me.PRE_DL_PI1.Name = "PRE_DL_PI1"
        Me.PRE_DL_PI1.Prestazioni = "l2+l3+l4"
        Me.PRE_DL_PI1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PI1.TabIndex = 166
        Me.PRE_DL_PI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PI1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PI1, """l2+l3+l4""")
        '
        'PRE_DL_PB4
        '
        Me.PRE_DL_PB4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PB4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PB4.Location = New System.Drawing.Point(567, 235)
        Me.PRE_DL_PB4.MantieniColore = False
        Me.PRE_DL_PB4.MaxLength = 4
        Me.PRE_DL_PB4.Multiline = True
        Me.PRE_DL_PB4.Name = "PRE_DL_PB4"
        Me.PRE_DL_PB4.Prestazioni = "l+l1"
        Me.PRE_DL_PB4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PB4.TabIndex = 165
        Me.PRE_DL_PB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PB4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PB4, """l+l1""")
        '
        'PRE_DL_PB3
        '
        Me.PRE_DL_PB3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PB3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PB3.Location = New System.Drawing.Point(459, 235)
        Me.PRE_DL_PB3.MantieniColore = False
        Me.PRE_DL_PB3.MaxLength = 4
        Me.PRE_DL_PB3.Multiline = True
        Me.PRE_DL_PB3.Name = "PRE_DL_PB3"
        Me.PRE_DL_PB3.Prestazioni = "l+l1"
        Me.PRE_DL_PB3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PB3.TabIndex = 164
        Me.PRE_DL_PB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PB3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PB3, """l+l1""")
        '
        'PRE_DL_PB2
        '
        Me.PRE_DL_PB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PB2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PB2.Location = New System.Drawing.Point(353, 235)
        Me.PRE_DL_PB2.MantieniColore = False
        Me.PRE_DL_PB2.MaxLength = 4
        Me.PRE_DL_PB2.Multiline = True
        Me.PRE_DL_PB2.Name = "PRE_DL_PB2"
        Me.PRE_DL_PB2.Prestazioni = "l+l1"
        Me.PRE_DL_PB2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PB2.TabIndex = 163
        Me.PRE_DL_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PB2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PB2, """l+l1""")
        '
        'PRE_DL_PB1
        '
        Me.PRE_DL_PB1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_DL_PB1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_DL_PB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_DL_PB1.Location = New System.Drawing.Point(246, 235)
        Me.PRE_DL_PB1.MantieniColore = False
        Me.PRE_DL_PB1.MaxLength = 4
        Me.PRE_DL_PB1.Multiline = True
        Me.PRE_DL_PB1.Name = "PRE_DL_PB1"
        Me.PRE_DL_PB1.Prestazioni = "l+l1"
        Me.PRE_DL_PB1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_DL_PB1.TabIndex = 162
        Me.PRE_DL_PB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_DL_PB1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_DL_PB1, """l+l1""")
        '
        'PRE_PE_PI4
        '
        Me.PRE_PE_PI4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PI4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PI4.Location = New System.Drawing.Point(567, 208)
        Me.PRE_PE_PI4.MantieniColore = False
        Me.PRE_PE_PI4.MaxLength = 1
        Me.PRE_PE_PI4.Multiline = True
        Me.PRE_PE_PI4.Name = "PRE_PE_PI4"
        Me.PRE_PE_PI4.Prestazioni = "s"
        Me.PRE_PE_PI4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PI4.TabIndex = 161
        Me.PRE_PE_PI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PI4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PI4, """s""")
        '
        'PRE_PE_PI3
        '
        Me.PRE_PE_PI3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PI3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PI3.Location = New System.Drawing.Point(459, 208)
        Me.PRE_PE_PI3.MantieniColore = False
        Me.PRE_PE_PI3.MaxLength = 1
        Me.PRE_PE_PI3.Multiline = True
        Me.PRE_PE_PI3.Name = "PRE_PE_PI3"
        Me.PRE_PE_PI3.Prestazioni = "s"
        Me.PRE_PE_PI3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PI3.TabIndex = 160
        Me.PRE_PE_PI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PI3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PI3, """s""")
        '
        'PRE_PE_PI2
        '
        Me.PRE_PE_PI2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PI2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PI2.Location = New System.Drawing.Point(353, 208)
        Me.PRE_PE_PI2.MantieniColore = False
        Me.PRE_PE_PI2.MaxLength = 1
        Me.PRE_PE_PI2.Multiline = True
        Me.PRE_PE_PI2.Name = "PRE_PE_PI2"
        Me.PRE_PE_PI2.Prestazioni = "s"
        Me.PRE_PE_PI2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PI2.TabIndex = 159
        Me.PRE_PE_PI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PI2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PI2, """s""")
        '
        'PRE_PE_PI1
        '
        Me.PRE_PE_PI1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PI1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PI1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PI1.Location = New System.Drawing.Point(246, 208)
        Me.PRE_PE_PI1.MantieniColore = False
        Me.PRE_PE_PI1.MaxLength = 1
        Me.PRE_PE_PI1.Multiline = True
        Me.PRE_PE_PI1.Name = "PRE_PE_PI1"
        Me.PRE_PE_PI1.Prestazioni = "s"
        Me.PRE_PE_PI1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PI1.TabIndex = 158
        Me.PRE_PE_PI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PI1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PI1, """s""")
        '
        'PRE_PE_PB4
        '
        Me.PRE_PE_PB4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PB4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PB4.Location = New System.Drawing.Point(567, 181)
        Me.PRE_PE_PB4.MantieniColore = False
        Me.PRE_PE_PB4.MaxLength = 7
        Me.PRE_PE_PB4.Multiline = True
        Me.PRE_PE_PB4.Name = "PRE_PE_PB4"
        Me.PRE_PE_PB4.Prestazioni = "f+g+h+i"
        Me.PRE_PE_PB4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PB4.TabIndex = 157
        Me.PRE_PE_PB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PB4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PB4, """f+g+h+i""")
        '
        'PRE_PE_PB3
        '
        Me.PRE_PE_PB3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PB3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PB3.Location = New System.Drawing.Point(459, 181)
        Me.PRE_PE_PB3.MantieniColore = False
        Me.PRE_PE_PB3.MaxLength = 7
        Me.PRE_PE_PB3.Multiline = True
        Me.PRE_PE_PB3.Name = "PRE_PE_PB3"
        Me.PRE_PE_PB3.Prestazioni = "f+g+h+i"
        Me.PRE_PE_PB3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PB3.TabIndex = 156
        Me.PRE_PE_PB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PB3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PB3, """f+g+h+i""")
        '
        'PRE_PE_PB2
        '
        Me.PRE_PE_PB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PB2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PB2.Location = New System.Drawing.Point(353, 181)
        Me.PRE_PE_PB2.MantieniColore = False
        Me.PRE_PE_PB2.MaxLength = 7
        Me.PRE_PE_PB2.Multiline = True
        Me.PRE_PE_PB2.Name = "PRE_PE_PB2"
        Me.PRE_PE_PB2.Prestazioni = "f+g+h+i"
        Me.PRE_PE_PB2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PB2.TabIndex = 155
        Me.PRE_PE_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PB2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PB2, """f+g+h+i""")
        '
        'PRE_PE_PB1
        '
        Me.PRE_PE_PB1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PE_PB1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PE_PB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PE_PB1.Location = New System.Drawing.Point(247, 181)
        Me.PRE_PE_PB1.MantieniColore = False
        Me.PRE_PE_PB1.MaxLength = 7
        Me.PRE_PE_PB1.Multiline = True
        Me.PRE_PE_PB1.Name = "PRE_PE_PB1"
        Me.PRE_PE_PB1.Prestazioni = "f+g+h+i"
        Me.PRE_PE_PB1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PE_PB1.TabIndex = 154
        Me.PRE_PE_PB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PE_PB1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PE_PB1, """f+g+h+i""")
        '
        'PRE_PD_PI4
        '
        Me.PRE_PD_PI4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PI4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PI4.Location = New System.Drawing.Point(567, 154)
        Me.PRE_PD_PI4.MantieniColore = False
        Me.PRE_PD_PI4.MaxLength = 15
        Me.PRE_PD_PI4.Multiline = True
        Me.PRE_PD_PI4.Name = "PRE_PD_PI4"
        Me.PRE_PD_PI4.Prestazioni = "p+q+r1+r2+r3+r4"
        Me.PRE_PD_PI4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PI4.TabIndex = 153
        Me.PRE_PD_PI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PI4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PI4, """p+q+r1+r2+r3+r4""")
    End Sub

End Class
