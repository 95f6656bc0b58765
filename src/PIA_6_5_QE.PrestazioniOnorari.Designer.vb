Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'Non modificare il codice seguente: si rischia di rendere instabile l'inizializzazione del relativo componente
        Me.PRE_PD_PI3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PI3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PI3.Location = New System.Drawing.Point(459, 154)
        Me.PRE_PD_PI3.MantieniColore = False
        Me.PRE_PD_PI3.MaxLength = 15
        Me.PRE_PD_PI3.Multiline = True
        Me.PRE_PD_PI3.Name = "PRE_PD_PI3"
        Me.PRE_PD_PI3.Prestazioni = "p+q+r1+r2+r3+r4"
        Me.PRE_PD_PI3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PI3.TabIndex = 152
        Me.PRE_PD_PI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PI3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PI3, """p+q+r1+r2+r3+r4""")
        '
        'PRE_PD_PI2
        '
        Me.PRE_PD_PI2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PI2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PI2.Location = New System.Drawing.Point(353, 154)
        Me.PRE_PD_PI2.MantieniColore = False
        Me.PRE_PD_PI2.MaxLength = 15
        Me.PRE_PD_PI2.Multiline = True
        Me.PRE_PD_PI2.Name = "PRE_PD_PI2"
        Me.PRE_PD_PI2.Prestazioni = "p+q+r1+r2+r3+r4"
        Me.PRE_PD_PI2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PI2.TabIndex = 151
        Me.PRE_PD_PI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PI2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PI2, """p+q+r1+r2+r3+r4""")
        '
        'PRE_PD_PI1
        '
        Me.PRE_PD_PI1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PI1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PI1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PI1.Location = New System.Drawing.Point(247, 154)
        Me.PRE_PD_PI1.MantieniColore = False
        Me.PRE_PD_PI1.MaxLength = 15
        Me.PRE_PD_PI1.Multiline = True
        Me.PRE_PD_PI1.Name = "PRE_PD_PI1"
        Me.PRE_PD_PI1.Prestazioni = "p+q+r1+r2+r3+r4"
        Me.PRE_PD_PI1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PI1.TabIndex = 150
        Me.PRE_PD_PI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PI1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PI1, """p+q+r1+r2+r3+r4""")
        '
        'PRE_PD_PB4
        '
        Me.PRE_PD_PB4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PB4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PB4.Location = New System.Drawing.Point(567, 127)
        Me.PRE_PD_PB4.MantieniColore = False
        Me.PRE_PD_PB4.MaxLength = 5
        Me.PRE_PD_PB4.Multiline = True
        Me.PRE_PD_PB4.Name = "PRE_PD_PB4"
        Me.PRE_PD_PB4.Prestazioni = "c+d+e"
        Me.PRE_PD_PB4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PB4.TabIndex = 149
        Me.PRE_PD_PB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PB4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PB4, """c+d+e""")
        '
        'PRE_PD_PB3
        '
        Me.PRE_PD_PB3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PB3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PB3.Location = New System.Drawing.Point(459, 127)
        Me.PRE_PD_PB3.MantieniColore = False
        Me.PRE_PD_PB3.MaxLength = 5
        Me.PRE_PD_PB3.Multiline = True
        Me.PRE_PD_PB3.Name = "PRE_PD_PB3"
        Me.PRE_PD_PB3.Prestazioni = "c+d+e"
        Me.PRE_PD_PB3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PB3.TabIndex = 148
        Me.PRE_PD_PB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PB3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PB3, """c+d+e""")
        '
        'PRE_PD_PB2
        '
        Me.PRE_PD_PB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PB2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PB2.Location = New System.Drawing.Point(353, 127)
        Me.PRE_PD_PB2.MantieniColore = False
        Me.PRE_PD_PB2.MaxLength = 5
        Me.PRE_PD_PB2.Multiline = True
        Me.PRE_PD_PB2.Name = "PRE_PD_PB2"
        Me.PRE_PD_PB2.Prestazioni = "c+d+e"
        Me.PRE_PD_PB2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PB2.TabIndex = 147
        Me.PRE_PD_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PB2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PB2, """c+d+e""")
        '
        'PRE_PD_PB1
        '
        Me.PRE_PD_PB1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PD_PB1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PD_PB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PD_PB1.Location = New System.Drawing.Point(247, 127)
        Me.PRE_PD_PB1.MantieniColore = False
        Me.PRE_PD_PB1.MaxLength = 5
        Me.PRE_PD_PB1.Multiline = True
        Me.PRE_PD_PB1.Name = "PRE_PD_PB1"
        Me.PRE_PD_PB1.Prestazioni = "c+d+e"
        Me.PRE_PD_PB1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PD_PB1.TabIndex = 146
        Me.PRE_PD_PB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PD_PB1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PD_PB1, """c+d+e""")
        '
        'PRE_PP_PI4
        '
        Me.PRE_PP_PI4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PI4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PI4.Location = New System.Drawing.Point(567, 100)
        Me.PRE_PP_PI4.MantieniColore = False
        Me.PRE_PP_PI4.MaxLength = 18
        Me.PRE_PP_PI4.Multiline = True
        Me.PRE_PP_PI4.Name = "PRE_PP_PI4"
        Me.PRE_PP_PI4.Prestazioni = "m+n+o1+o2+o3+o4+o5"
        Me.PRE_PP_PI4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PI4.TabIndex = 145
        Me.PRE_PP_PI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PI4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PI4, """m+n+o1+o2+o3+o4+o5""")
        '
        'PRE_PP_PI3
        '
        Me.PRE_PP_PI3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PI3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PI3.Location = New System.Drawing.Point(460, 100)
        Me.PRE_PP_PI3.MantieniColore = False
        Me.PRE_PP_PI3.MaxLength = 18
        Me.PRE_PP_PI3.Multiline = True
        Me.PRE_PP_PI3.Name = "PRE_PP_PI3"
        Me.PRE_PP_PI3.Prestazioni = "m+n+o1+o2+o3+o4+o5"
        Me.PRE_PP_PI3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PI3.TabIndex = 144
        Me.PRE_PP_PI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PI3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PI3, """m+n+o1+o2+o3+o4+o5""")
        '
        'PRE_PP_PI2
        '
        Me.PRE_PP_PI2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PI2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PI2.Location = New System.Drawing.Point(353, 100)
        Me.PRE_PP_PI2.MantieniColore = False
        Me.PRE_PP_PI2.MaxLength = 18
        Me.PRE_PP_PI2.Multiline = True
        Me.PRE_PP_PI2.Name = "PRE_PP_PI2"
        Me.PRE_PP_PI2.Prestazioni = "m+n+o1+o2+o3+o4+o5"
        Me.PRE_PP_PI2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PI2.TabIndex = 143
        Me.PRE_PP_PI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PI2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PI2, """m+n+o1+o2+o3+o4+o5""")
        '
        'PRE_PP_PI1
        '
        Me.PRE_PP_PI1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PI1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PI1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PI1.Location = New System.Drawing.Point(247, 100)
        Me.PRE_PP_PI1.MantieniColore = False
        Me.PRE_PP_PI1.MaxLength = 18
        Me.PRE_PP_PI1.Multiline = True
        Me.PRE_PP_PI1.Name = "PRE_PP_PI1"
        Me.PRE_PP_PI1.Prestazioni = "m+n+o1+o2+o3+o4+o5"
        Me.PRE_PP_PI1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PI1.TabIndex = 142
        Me.PRE_PP_PI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PI1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PI1, """m+n+o1+o2+o3+o4+o5""")
        '
        'PRE_PP_PB4
        '
        Me.PRE_PP_PB4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PB4.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PB4.Location = New System.Drawing.Point(567, 73)
        Me.PRE_PP_PB4.MantieniColore = False
        Me.PRE_PP_PB4.MaxLength = 3
        Me.PRE_PP_PB4.Multiline = True
        Me.PRE_PP_PB4.Name = "PRE_PP_PB4"
        Me.PRE_PP_PB4.Prestazioni = "a+b"
        Me.PRE_PP_PB4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PB4.TabIndex = 141
        Me.PRE_PP_PB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PB4.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PB4, """a+b""")
        '
        'PRE_PP_PB3
        '
        Me.PRE_PP_PB3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PB3.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PB3.Location = New System.Drawing.Point(460, 73)
        Me.PRE_PP_PB3.MantieniColore = False
        Me.PRE_PP_PB3.MaxLength = 3
        Me.PRE_PP_PB3.Multiline = True
        Me.PRE_PP_PB3.Name = "PRE_PP_PB3"
        Me.PRE_PP_PB3.Prestazioni = "a+b"
        Me.PRE_PP_PB3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PB3.TabIndex = 140
        Me.PRE_PP_PB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PB3.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PB3, """a+b""")
        '
        'PRE_PP_PB2
        '
        Me.PRE_PP_PB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PB2.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PB2.Location = New System.Drawing.Point(353, 73)
        Me.PRE_PP_PB2.MantieniColore = False
        Me.PRE_PP_PB2.MaxLength = 3
        Me.PRE_PP_PB2.Multiline = True
        Me.PRE_PP_PB2.Name = "PRE_PP_PB2"
        Me.PRE_PP_PB2.Prestazioni = "a+b"
        Me.PRE_PP_PB2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PB2.TabIndex = 139
        Me.PRE_PP_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PB2.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PB2, """a+b""")
        '
        'PRE_PP_PB1
        '
        Me.PRE_PP_PB1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRE_PP_PB1.ColoreFocus = System.Drawing.Color.Azure
        Me.PRE_PP_PB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_PP_PB1.Location = New System.Drawing.Point(246, 73)
        Me.PRE_PP_PB1.MantieniColore = False
        Me.PRE_PP_PB1.MaxLength = 3
        Me.PRE_PP_PB1.Multiline = True
        Me.PRE_PP_PB1.Name = "PRE_PP_PB1"
        Me.PRE_PP_PB1.Prestazioni = "a+b"
        Me.PRE_PP_PB1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_PP_PB1.TabIndex = 138
        Me.PRE_PP_PB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PRE_PP_PB1.TipoDiTesto = "PRESTAZIONI"
        Me.ToolTip1.SetToolTip(Me.PRE_PP_PB1, """a+b""")
        '
        'PRE_CC_4
        '
        Me.PRE_CC_4.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_CC_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRE_CC_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_CC_4.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_CC_4.Location = New System.Drawing.Point(567, 16)
        Me.PRE_CC_4.Name = "PRE_CC_4"
        Me.PRE_CC_4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_CC_4.TabIndex = 137
        Me.PRE_CC_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRE_CC_3
        '
        Me.PRE_CC_3.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_CC_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRE_CC_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_CC_3.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_CC_3.Location = New System.Drawing.Point(460, 16)
        Me.PRE_CC_3.Name = "PRE_CC_3"
        Me.PRE_CC_3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_CC_3.TabIndex = 136
        Me.PRE_CC_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRE_CC_2
        '
        Me.PRE_CC_2.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_CC_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRE_CC_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_CC_2.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_CC_2.Location = New System.Drawing.Point(353, 16)
        Me.PRE_CC_2.Name = "PRE_CC_2"
        Me.PRE_CC_2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_CC_2.TabIndex = 135
        Me.PRE_CC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRE_CC_1
        '
        Me.PRE_CC_1.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_CC_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRE_CC_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_CC_1.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_CC_1.Location = New System.Drawing.Point(247, 16)
        Me.PRE_CC_1.Name = "PRE_CC_1"
        Me.PRE_CC_1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_CC_1.TabIndex = 134
        Me.PRE_CC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.PowderBlue
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 262)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(230, 21)
        Me.Label24.TabIndex = 133
        Me.Label24.Text = "Direzione Lavori:      Prestazioni Integrative"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.PowderBlue
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 235)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(230, 21)
        Me.Label23.TabIndex = 132
        Me.Label23.Text = "Direzione Lavori:       Prestazioni Base"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.PowderBlue
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 21)
        Me.Label22.TabIndex = 131
        Me.Label22.Text = "Progetto Esecutivo:   Prestazioni integrative"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.PowderBlue
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(230, 21)
        Me.Label21.TabIndex = 130
        Me.Label21.Text = "Progetto Esecutivo:   Prestazioni base"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.PowderBlue
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(230, 21)
        Me.Label20.TabIndex = 129
        Me.Label20.Text = "Progetto Definitivo:    Prestazioni integrative"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.PowderBlue
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 21)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Progetto Definitivo:     Prestazioni base"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.PowderBlue
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 21)
        Me.Label18.TabIndex = 127
        Me.Label18.Text = "Progetto  Preliminare: Prestazioni integrative"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.PowderBlue
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 21)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "Progetto  Preliminare: Prestazioni base"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.PowderBlue
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 21)
        Me.Label16.TabIndex = 125
        Me.Label16.Text = "Importo dei Lavori a base di appalto"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.PowderBlue
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(230, 21)
        Me.Label15.TabIndex = 114
        Me.Label15.Text = "Classe / Categoria"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Bisque
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.Location = New System.Drawing.Point(3, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(671, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Fornire le prestazioni con una stringa del tipo a+b+... , con lettere e numeri  s" & _
    "econdo il D.M. 4-4-2001."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRE_II7_C1
        '
        Me.PRE_II7_C1.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C1.ConsentiZero = True
        Me.PRE_II7_C1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C1.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C1.Location = New System.Drawing.Point(246, 46)
        Me.PRE_II7_C1.MantieniColore = False
        Me.PRE_II7_C1.Multiline = True
        Me.PRE_II7_C1.Name = "PRE_II7_C1"
        Me.PRE_II7_C1.NumeroCifreDecimali = 2
        Me.PRE_II7_C1.ReadOnly = True
        Me.PRE_II7_C1.SempreDecimali = False
        Me.PRE_II7_C1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C1.TabIndex = 119
        Me.PRE_II7_C1.Text = "0,00"
        Me.PRE_II7_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C1.Valore = 0R
        Me.PRE_II7_C1.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C1.ValoreMinimo = 0R
        '
        'PRE_II7_C2
        '
        Me.PRE_II7_C2.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C2.ConsentiZero = True
        Me.PRE_II7_C2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C2.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C2.Location = New System.Drawing.Point(353, 46)
        Me.PRE_II7_C2.MantieniColore = False
        Me.PRE_II7_C2.Multiline = True
        Me.PRE_II7_C2.Name = "PRE_II7_C2"
        Me.PRE_II7_C2.NumeroCifreDecimali = 2
        Me.PRE_II7_C2.ReadOnly = True
        Me.PRE_II7_C2.SempreDecimali = False
        Me.PRE_II7_C2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C2.TabIndex = 121
        Me.PRE_II7_C2.Text = "0,00"
        Me.PRE_II7_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C2.Valore = 0R
        Me.PRE_II7_C2.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C2.ValoreMinimo = 0R
        '
        'PRE_II7_C3
        '
        Me.PRE_II7_C3.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C3.ConsentiZero = True
        Me.PRE_II7_C3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C3.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C3.Location = New System.Drawing.Point(460, 46)
        Me.PRE_II7_C3.MantieniColore = False
        Me.PRE_II7_C3.Multiline = True
        Me.PRE_II7_C3.Name = "PRE_II7_C3"
        Me.PRE_II7_C3.NumeroCifreDecimali = 2
        Me.PRE_II7_C3.ReadOnly = True
        Me.PRE_II7_C3.SempreDecimali = False
        Me.PRE_II7_C3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C3.TabIndex = 122
        Me.PRE_II7_C3.Text = "0,00"
        Me.PRE_II7_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C3.Valore = 0R
        Me.PRE_II7_C3.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C3.ValoreMinimo = 0R
        '
        'PRE_II7_C4
        '
        Me.PRE_II7_C4.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C4.ConsentiZero = True
        Me.PRE_II7_C4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C4.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C4.Location = New System.Drawing.Point(567, 46)
        Me.PRE_II7_C4.MantieniColore = False
        Me.PRE_II7_C4.Multiline = True
        Me.PRE_II7_C4.Name = "PRE_II7_C4"
        Me.PRE_II7_C4.NumeroCifreDecimali = 2
        Me.PRE_II7_C4.ReadOnly = True
        Me.PRE_II7_C4.SempreDecimali = False
        Me.PRE_II7_C4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C4.TabIndex = 123
        Me.PRE_II7_C4.Text = "0,00"
        Me.PRE_II7_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C4.Valore = 0R
        Me.PRE_II7_C4.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C4.ValoreMinimo = 0R
        '
        'TabPage3_ALTRIONORARI
        '
        Me.TabPage3_ALTRIONORARI.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3_ALTRIONORARI.Controls.Add(Me.GroupBox6)
        Me.TabPage3_ALTRIONORARI.Controls.Add(Me.GroupBox4)
        Me.TabPage3_ALTRIONORARI.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3_ALTRIONORARI.Name = "TabPage3_ALTRIONORARI"
        Me.TabPage3_ALTRIONORARI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3_ALTRIONORARI.Size = New System.Drawing.Size(714, 581)
        Me.TabPage3_ALTRIONORARI.TabIndex = 2
        Me.TabPage3_ALTRIONORARI.Text = "ONORARI"
        Me.TabPage3_ALTRIONORARI.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.ToTAltriCA)
        Me.GroupBox6.Controls.Add(Me.ToTAltriOnorari)
        Me.GroupBox6.Location = New System.Drawing.Point(20, 247)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(672, 318)
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Onorari e Spese tecniche per ulteriori prestazioni."
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.PowderBlue
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(574, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 21)
        Me.Label51.TabIndex = 147
        Me.Label51.Text = "% Rid."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.PowderBlue
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(336, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 21)
        Me.Label50.TabIndex = 146
        Me.Label50.Text = "% Rid."
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.PowderBlue
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(478, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(90, 21)
        Me.Label46.TabIndex = 145
        Me.Label46.Text = "Comp. Acc."
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.PowderBlue
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(412, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 21)
        Me.Label45.TabIndex = 144
        Me.Label45.Text = "% per C.A."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.PowderBlue
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(239, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 21)
        Me.Label44.TabIndex = 143
        Me.Label44.Text = "Onorario"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.PowderBlue
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(24, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(189, 21)
        Me.Label43.TabIndex = 142
        Me.Label43.Text = "Tipo di Onorario"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.PowderBlue
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(24, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(189, 21)
        Me.Label42.TabIndex = 141
        Me.Label42.Text = "Totale altre spese tecniche"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ONOR_R6_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R5_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R4_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R3_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R2_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R6_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R5_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R4_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R3_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R2_O)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_1)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_RUP)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_Cont)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_CS)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_CA)
        Me.GroupBox8.Controls.Add(Me.CA4)
        Me.GroupBox8.Controls.Add(Me.ONOR_O1)
        Me.GroupBox8.Controls.Add(Me.ONOR_O5)
        Me.GroupBox8.Controls.Add(Me.ONOR_O4)
        Me.GroupBox8.Controls.Add(Me.CA3)
        Me.GroupBox8.Controls.Add(Me.CA1)
        Me.GroupBox8.Controls.Add(Me.CA5)
        Me.GroupBox8.Controls.Add(Me.ONOR_O3)
        Me.GroupBox8.Controls.Add(Me.CA2)
        Me.GroupBox8.Controls.Add(Me.ONOR_O2)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 45)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(639, 164)
        Me.GroupBox8.TabIndex = 36
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "dipendenti dagli Importi dei Lavori"
        '
        'ONOR_R6_CA
        '
        Me.ONOR_R6_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R6_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R6_CA.ConsentiZero = True
        Me.ONOR_R6_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R6_CA.Location = New System.Drawing.Point(563, 127)
        Me.ONOR_R6_CA.MantieniColore = False
        Me.ONOR_R6_CA.Multiline = True
        Me.ONOR_R6_CA.Name = "ONOR_R6_CA"
        Me.ONOR_R6_CA.NumeroCifreDecimali = 2
        Me.ONOR_R6_CA.SempreDecimali = False
        Me.ONOR_R6_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R6_CA.TabIndex = 155
        Me.ONOR_R6_CA.Text = "0,00"
        Me.ONOR_R6_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R6_CA.Valore = 0R
        Me.ONOR_R6_CA.ValoreMassimo = 60.0R
        Me.ONOR_R6_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R5_CA
        '
        Me.ONOR_R5_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R5_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R5_CA.ConsentiZero = True
        Me.ONOR_R5_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R5_CA.Location = New System.Drawing.Point(563, 100)
        Me.ONOR_R5_CA.MantieniColore = False
        Me.ONOR_R5_CA.Multiline = True
        Me.ONOR_R5_CA.Name = "ONOR_R5_CA"
        Me.ONOR_R5_CA.NumeroCifreDecimali = 2
        Me.ONOR_R5_CA.SempreDecimali = False
        Me.ONOR_R5_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R5_CA.TabIndex = 154
        Me.ONOR_R5_CA.Text = "0,00"
        Me.ONOR_R5_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R5_CA.Valore = 0R
        Me.ONOR_R5_CA.ValoreMassimo = 60.0R
        Me.ONOR_R5_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R4_CA
        '
        Me.ONOR_R4_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R4_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R4_CA.ConsentiZero = True
        Me.ONOR_R4_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R4_CA.Location = New System.Drawing.Point(563, 73)
        Me.ONOR_R4_CA.MantieniColore = False
        Me.ONOR_R4_CA.Multiline = True
        Me.ONOR_R4_CA.Name = "ONOR_R4_CA"
        Me.ONOR_R4_CA.NumeroCifreDecimali = 2
        Me.ONOR_R4_CA.SempreDecimali = False
        Me.ONOR_R4_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R4_CA.TabIndex = 153
        Me.ONOR_R4_CA.Text = "0,00"
        Me.ONOR_R4_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R4_CA.Valore = 0R
        Me.ONOR_R4_CA.ValoreMassimo = 60.0R
        Me.ONOR_R4_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R3_CA
        '
        Me.ONOR_R3_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R3_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R3_CA.ConsentiZero = True
        Me.ONOR_R3_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R3_CA.Location = New System.Drawing.Point(563, 46)
        Me.ONOR_R3_CA.MantieniColore = False
        Me.ONOR_R3_CA.Multiline = True
        Me.ONOR_R3_CA.Name = "ONOR_R3_CA"
        Me.ONOR_R3_CA.NumeroCifreDecimali = 2
        Me.ONOR_R3_CA.SempreDecimali = False
        Me.ONOR_R3_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R3_CA.TabIndex = 152
        Me.ONOR_R3_CA.Text = "0,00"
        Me.ONOR_R3_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R3_CA.Valore = 0R
        Me.ONOR_R3_CA.ValoreMassimo = 60.0R
        Me.ONOR_R3_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R2_CA
        '
        Me.ONOR_R2_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R2_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R2_CA.ConsentiZero = True
        Me.ONOR_R2_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R2_CA.Location = New System.Drawing.Point(563, 19)
        Me.ONOR_R2_CA.MantieniColore = False
        Me.ONOR_R2_CA.Multiline = True
        Me.ONOR_R2_CA.Name = "ONOR_R2_CA"
        Me.ONOR_R2_CA.NumeroCifreDecimali = 2
        Me.ONOR_R2_CA.SempreDecimali = False
        Me.ONOR_R2_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R2_CA.TabIndex = 151
        Me.ONOR_R2_CA.Text = "0,00"
        Me.ONOR_R2_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R2_CA.Valore = 0R
        Me.ONOR_R2_CA.ValoreMassimo = 60.0R
        Me.ONOR_R2_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R6_O
        '
        Me.ONOR_R6_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R6_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R6_O.ConsentiZero = True
        Me.ONOR_R6_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R6_O.Location = New System.Drawing.Point(321, 127)
        Me.ONOR_R6_O.MantieniColore = False
        Me.ONOR_R6_O.Multiline = True
        Me.ONOR_R6_O.Name = "ONOR_R6_O"
        Me.ONOR_R6_O.NumeroCifreDecimali = 2
        Me.ONOR_R6_O.SempreDecimali = False
        Me.ONOR_R6_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R6_O.TabIndex = 150
        Me.ONOR_R6_O.Text = "0,00"
        Me.ONOR_R6_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R6_O.Valore = 0R
        Me.ONOR_R6_O.ValoreMassimo = 60.0R
        Me.ONOR_R6_O.ValoreMinimo = -1.0R
        '
        'ONOR_R5_O
        '
        Me.ONOR_R5_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R5_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R5_O.ConsentiZero = True
        Me.ONOR_R5_O.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R5_O.Location = New System.Drawing.Point(321, 100)
        Me.ONOR_R5_O.MantieniColore = False
        Me.ONOR_R5_O.Multiline = True
        Me.ONOR_R5_O.Name = "ONOR_R5_O"
        Me.ONOR_R5_O.NumeroCifreDecimali = 2
        Me.ONOR_R5_O.SempreDecimali = False
        Me.ONOR_R5_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R5_O.TabIndex = 149
        Me.ONOR_R5_O.Text = "0,00"
        Me.ONOR_R5_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R5_O.Valore = 0R
        Me.ONOR_R5_O.ValoreMassimo = 60.0R
        Me.ONOR_R5_O.ValoreMinimo = -1.0R
        '
        'ONOR_R4_O
        '
        Me.ONOR_R4_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R4_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R4_O.ConsentiZero = True
    End Sub
End Class
