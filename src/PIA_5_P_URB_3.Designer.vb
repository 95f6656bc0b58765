<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_P_URB_3
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Disagio_2 = New BoxNumerico.BoxNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.OreAIC_2 = New BoxNumerico.BoxNumerico
        Me.Label7 = New System.Windows.Forms.Label
        Me.OreAIL_2 = New BoxNumerico.BoxNumerico
        Me.Label8 = New System.Windows.Forms.Label
        Me.OrePRO_2 = New BoxNumerico.BoxNumerico
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Disagio_1 = New BoxNumerico.BoxNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.OreAIC_1 = New BoxNumerico.BoxNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.OreAIL_1 = New BoxNumerico.BoxNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.OrePro_1 = New BoxNumerico.BoxNumerico
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Causale_1 = New BoxTesto.BoxTesto.BoxTesto
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Causale_2 = New BoxTesto.BoxTesto.BoxTesto
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(267, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "max 50%"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(339, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 22)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Incremento per disagio"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Disagio_2
        '
        Me.Disagio_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Disagio_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Disagio_2.ConsentiZero = True
        Me.Disagio_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disagio_2.Location = New System.Drawing.Point(267, 111)
        Me.Disagio_2.MantieniColore = False
        Me.Disagio_2.Multiline = True
        Me.Disagio_2.Name = "Disagio_2"
        Me.Disagio_2.NumeroCifreDecimali = 2
        Me.Disagio_2.SempreDecimali = False
        Me.Disagio_2.Size = New System.Drawing.Size(64, 22)
        Me.Disagio_2.TabIndex = 12
        Me.Disagio_2.Text = "0,00"
        Me.Disagio_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Disagio_2.Valore = 0.0R
        Me.Disagio_2.ValoreMassimo = 50.0R
        Me.Disagio_2.ValoreMinimo = 0.0R
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Causale"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(339, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 22)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Ore Aiuti di concetto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OreAIC_2
        '
        Me.OreAIC_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OreAIC_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.OreAIC_2.ConsentiZero = True
        Me.OreAIC_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OreAIC_2.Location = New System.Drawing.Point(267, 84)
        Me.OreAIC_2.MantieniColore = False
        Me.OreAIC_2.Multiline = True
        Me.OreAIC_2.Name = "OreAIC_2"
        Me.OreAIC_2.NumeroCifreDecimali = 2
        Me.OreAIC_2.SempreDecimali = False
        Me.OreAIC_2.Size = New System.Drawing.Size(64, 22)
        Me.OreAIC_2.TabIndex = 6
        Me.OreAIC_2.Text = "0,00"
        Me.OreAIC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OreAIC_2.Valore = 0.0R
        Me.OreAIC_2.ValoreMassimo = 100000.0R
        Me.OreAIC_2.ValoreMinimo = 0.0R
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(339, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 22)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Ore Aiuti Laureati"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OreAIL_2
        '
        Me.OreAIL_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OreAIL_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.OreAIL_2.ConsentiZero = True
        Me.OreAIL_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OreAIL_2.Location = New System.Drawing.Point(267, 62)
        Me.OreAIL_2.MantieniColore = False
        Me.OreAIL_2.Multiline = True
        Me.OreAIL_2.Name = "OreAIL_2"
        Me.OreAIL_2.NumeroCifreDecimali = 2
        Me.OreAIL_2.SempreDecimali = False
        Me.OreAIL_2.Size = New System.Drawing.Size(64, 22)
        Me.OreAIL_2.TabIndex = 4
        Me.OreAIL_2.Text = "0,00"
        Me.OreAIL_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OreAIL_2.Valore = 0.0R
        Me.OreAIL_2.ValoreMassimo = 100000.0R
        Me.OreAIL_2.ValoreMinimo = 0.0R
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(339, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 22)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Ore Professionista"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OrePRO_2
        '
        Me.OrePRO_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OrePRO_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.OrePRO_2.ConsentiZero = True
        Me.OrePRO_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrePRO_2.Location = New System.Drawing.Point(267, 40)
        Me.OrePRO_2.MantieniColore = False
        Me.OrePRO_2.Multiline = True
        Me.OrePRO_2.Name = "OrePRO_2"
        Me.OrePRO_2.NumeroCifreDecimali = 2
        Me.OrePRO_2.SempreDecimali = False
        Me.OrePRO_2.Size = New System.Drawing.Size(64, 22)
        Me.OrePRO_2.TabIndex = 2
        Me.OrePRO_2.Text = "0,00"
        Me.OrePRO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OrePRO_2.Valore = 0.0R
        Me.OrePRO_2.ValoreMassimo = 100000.0R
        Me.OrePRO_2.ValoreMinimo = 0.0R
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(267, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 12)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "max 50%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(339, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 22)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Incremento per disagio"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Disagio_1
        '
        Me.Disagio_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Disagio_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Disagio_1.ConsentiZero = True
        Me.Disagio_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disagio_1.Location = New System.Drawing.Point(267, 111)
        Me.Disagio_1.MantieniColore = False
        Me.Disagio_1.Multiline = True
        Me.Disagio_1.Name = "Disagio_1"
        Me.Disagio_1.NumeroCifreDecimali = 2
        Me.Disagio_1.SempreDecimali = False
        Me.Disagio_1.Size = New System.Drawing.Size(64, 22)
        Me.Disagio_1.TabIndex = 9
        Me.Disagio_1.Text = "0,00"
        Me.Disagio_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Disagio_1.Valore = 0.0R
        Me.Disagio_1.ValoreMassimo = 50.0R
        Me.Disagio_1.ValoreMinimo = 0.0R
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Causale"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(339, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 22)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Ore Aiuti di concetto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OreAIC_1
        '
        Me.OreAIC_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OreAIC_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.OreAIC_1.ConsentiZero = True
        Me.OreAIC_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OreAIC_1.Location = New System.Drawing.Point(267, 84)
        Me.OreAIC_1.MantieniColore = False
        Me.OreAIC_1.Multiline = True
        Me.OreAIC_1.Name = "OreAIC_1"
        Me.OreAIC_1.NumeroCifreDecimali = 2
        Me.OreAIC_1.SempreDecimali = False
        Me.OreAIC_1.Size = New System.Drawing.Size(64, 22)
        Me.OreAIC_1.TabIndex = 6
        Me.OreAIC_1.Text = "0,00"
        Me.OreAIC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OreAIC_1.Valore = 0.0R
        Me.OreAIC_1.ValoreMassimo = 100000.0R
        Me.OreAIC_1.ValoreMinimo = 0.0R
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(339, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 22)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Ore Aiuti Laureati"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OreAIL_1
        '
        Me.OreAIL_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OreAIL_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.OreAIL_1.ConsentiZero = True
        Me.OreAIL_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OreAIL_1.Location = New System.Drawing.Point(267, 62)
        Me.OreAIL_1.MantieniColore = False
        Me.OreAIL_1.Multiline = True
        Me.OreAIL_1.Name = "OreAIL_1"
        Me.OreAIL_1.NumeroCifreDecimali = 2
        Me.OreAIL_1.SempreDecimali = False
        Me.OreAIL_1.Size = New System.Drawing.Size(64, 22)
        Me.OreAIL_1.TabIndex = 4
        Me.OreAIL_1.Text = "0,00"
        Me.OreAIL_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OreAIL_1.Valore = 0.0R
        Me.OreAIL_1.ValoreMassimo = 100000.0R
        Me.OreAIL_1.ValoreMinimo = 0.0R
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(339, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Ore Professionista"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OrePro_1
        '
        Me.OrePro_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OrePro_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.OrePro_1.ConsentiZero = True
        Me.OrePro_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrePro_1.Location = New System.Drawing.Point(267, 40)
        Me.OrePro_1.MantieniColore = False
        Me.OrePro_1.Multiline = True
        Me.OrePro_1.Name = "OrePro_1"
        Me.OrePro_1.NumeroCifreDecimali = 2
        Me.OrePro_1.SempreDecimali = False
        Me.OrePro_1.Size = New System.Drawing.Size(64, 22)
        Me.OrePro_1.TabIndex = 2
        Me.OrePro_1.Text = "0,00"
        Me.OrePro_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OrePro_1.Valore = 0.0R
        Me.OrePro_1.ValoreMassimo = 100000.0R
        Me.OrePro_1.ValoreMinimo = 0.0R
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Causale_1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Disagio_1)
        Me.Panel1.Controls.Add(Me.OrePro_1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.OreAIC_1)
        Me.Panel1.Controls.Add(Me.OreAIL_1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(14, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(514, 172)
        Me.Panel1.TabIndex = 87
        '
        'Causale_1
        '
        Me.Causale_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Causale_1.ColoreFocus = System.Drawing.Color.PowderBlue
        Me.Causale_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Causale_1.Location = New System.Drawing.Point(3, 40)
        Me.Causale_1.MantieniColore = False
        Me.Causale_1.Multiline = True
        Me.Causale_1.Name = "Causale_1"
        Me.Causale_1.Prestazioni = ""
        Me.Causale_1.Size = New System.Drawing.Size(240, 112)
        Me.Causale_1.TabIndex = 43
        Me.Causale_1.TipoDiTesto = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Beige
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(510, 20)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Compenso 1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Causale_2)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Disagio_2)
        Me.Panel3.Controls.Add(Me.OrePRO_2)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.OreAIC_2)
        Me.Panel3.Controls.Add(Me.OreAIL_2)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(14, 190)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(514, 170)
        Me.Panel3.TabIndex = 88
        '
        'Causale_2
        '
        Me.Causale_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Causale_2.ColoreFocus = System.Drawing.Color.PowderBlue
        Me.Causale_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Causale_2.Location = New System.Drawing.Point(3, 40)
        Me.Causale_2.MantieniColore = False
        Me.Causale_2.Multiline = True
        Me.Causale_2.Name = "Causale_2"
        Me.Causale_2.Prestazioni = ""
        Me.Causale_2.Size = New System.Drawing.Size(240, 112)
        Me.Causale_2.TabIndex = 43
        Me.Causale_2.TipoDiTesto = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Beige
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(510, 20)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Compenso 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(66, 378)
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
        'PIA_5_P_URB_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(549, 420)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_URB_3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COMPENSI A TEMPO (non conglobati)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Disagio_2 As BoxNumerico.BoxNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OreAIC_2 As BoxNumerico.BoxNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OreAIL_2 As BoxNumerico.BoxNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OrePRO_2 As BoxNumerico.BoxNumerico
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Disagio_1 As BoxNumerico.BoxNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OreAIC_1 As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OreAIL_1 As BoxNumerico.BoxNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OrePro_1 As BoxNumerico.BoxNumerico
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Causale_1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Causale_2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
