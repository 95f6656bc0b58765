<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_6_3_Mora
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ritardo = New BoxNumerico.BoxNumerico()
        Me.Interessi = New BoxNumerico.BoxNumerico()
        Me.Tasso = New BoxNumerico.BoxNumerico()
        Me.lblInteressi = New System.Windows.Forms.Label()
        Me.lblTASSO = New System.Windows.Forms.Label()
        Me.lblRITARDO = New System.Windows.Forms.Label()
        Me.fraINTERESSI = New System.Windows.Forms.GroupBox()
        Me.Interesse2 = New Opzione.opzione()
        Me.Interesse1 = New Opzione.opzione()
        Me.fraONORARIO = New System.Windows.Forms.GroupBox()
        Me.Onorario = New BoxNumerico.BoxNumerico()
        Me.fraFINE = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.fraINIZIO = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.cmdCALCOLA = New System.Windows.Forms.Button()
        Me.cmdESCI = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fraINTERESSI.SuspendLayout()
        Me.fraONORARIO.SuspendLayout()
        Me.fraFINE.SuspendLayout()
        Me.fraINIZIO.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(363, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(18, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ritardo
        '
        Me.Ritardo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ritardo.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ritardo.ConsentiZero = True
        Me.Ritardo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ritardo.ForeColor = System.Drawing.Color.Maroon
        Me.Ritardo.Location = New System.Drawing.Point(198, 35)
        Me.Ritardo.MantieniColore = False
        Me.Ritardo.Multiline = True
        Me.Ritardo.Name = "Ritardo"
        Me.Ritardo.NumeroCifreDecimali = 0
        Me.Ritardo.ReadOnly = True
        Me.Ritardo.SempreDecimali = False
        Me.Ritardo.Size = New System.Drawing.Size(162, 23)
        Me.Ritardo.TabIndex = 1
        Me.Ritardo.Text = "0"
        Me.Ritardo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ritardo.Valore = 0.0R
        Me.Ritardo.ValoreMassimo = 100000.0R
        Me.Ritardo.ValoreMinimo = 0.0R
        '
        'Interessi
        '
        Me.Interessi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Interessi.ColoreFocus = System.Drawing.Color.Ivory
        Me.Interessi.ConsentiZero = True
        Me.Interessi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Interessi.ForeColor = System.Drawing.Color.Maroon
        Me.Interessi.Location = New System.Drawing.Point(198, 115)
        Me.Interessi.MantieniColore = False
        Me.Interessi.Multiline = True
        Me.Interessi.Name = "Interessi"
        Me.Interessi.NumeroCifreDecimali = 2
        Me.Interessi.ReadOnly = True
        Me.Interessi.SempreDecimali = False
        Me.Interessi.Size = New System.Drawing.Size(162, 23)
        Me.Interessi.TabIndex = 6
        Me.Interessi.Text = "0,00"
        Me.Interessi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Interessi.Valore = 0.0R
        Me.Interessi.ValoreMassimo = 1.0E+12R
        Me.Interessi.ValoreMinimo = 0.0R
        '
        'Tasso
        '
        Me.Tasso.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Tasso.ColoreFocus = System.Drawing.Color.Ivory
        Me.Tasso.ConsentiZero = True
        Me.Tasso.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tasso.ForeColor = System.Drawing.Color.Maroon
        Me.Tasso.Location = New System.Drawing.Point(198, 75)
        Me.Tasso.MantieniColore = False
        Me.Tasso.Multiline = True
        Me.Tasso.Name = "Tasso"
        Me.Tasso.NumeroCifreDecimali = 2
        Me.Tasso.ReadOnly = True
        Me.Tasso.SempreDecimali = False
        Me.Tasso.Size = New System.Drawing.Size(162, 23)
        Me.Tasso.TabIndex = 3
        Me.Tasso.Text = "0,00"
        Me.Tasso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tasso.Valore = 0.0R
        Me.Tasso.ValoreMassimo = 10000.0R
        Me.Tasso.ValoreMinimo = 0.0R
        '
        'lblInteressi
        '
        Me.lblInteressi.BackColor = System.Drawing.Color.Transparent
        Me.lblInteressi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInteressi.ForeColor = System.Drawing.Color.Maroon
        Me.lblInteressi.Location = New System.Drawing.Point(24, 115)
        Me.lblInteressi.Name = "lblInteressi"
        Me.lblInteressi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInteressi.Size = New System.Drawing.Size(168, 23)
        Me.lblInteressi.TabIndex = 5
        Me.lblInteressi.Text = "INTERESSI DI MORA"
        Me.lblInteressi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTASSO
        '
        Me.lblTASSO.BackColor = System.Drawing.Color.Transparent
        Me.lblTASSO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTASSO.ForeColor = System.Drawing.Color.Maroon
        Me.lblTASSO.Location = New System.Drawing.Point(24, 75)
        Me.lblTASSO.Name = "lblTASSO"
        Me.lblTASSO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTASSO.Size = New System.Drawing.Size(168, 23)
        Me.lblTASSO.TabIndex = 2
        Me.lblTASSO.Text = "TASSO"
        Me.lblTASSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRITARDO
        '
        Me.lblRITARDO.BackColor = System.Drawing.Color.Transparent
        Me.lblRITARDO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRITARDO.ForeColor = System.Drawing.Color.Maroon
        Me.lblRITARDO.Location = New System.Drawing.Point(24, 35)
        Me.lblRITARDO.Name = "lblRITARDO"
        Me.lblRITARDO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRITARDO.Size = New System.Drawing.Size(168, 23)
        Me.lblRITARDO.TabIndex = 0
        Me.lblRITARDO.Text = "GIORNI di RITARDO"
        Me.lblRITARDO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraINTERESSI
        '
        Me.fraINTERESSI.BackColor = System.Drawing.Color.Transparent
        Me.fraINTERESSI.Controls.Add(Me.Interesse2)
        Me.fraINTERESSI.Controls.Add(Me.Interesse1)
        Me.fraINTERESSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraINTERESSI.Location = New System.Drawing.Point(139, 84)
        Me.fraINTERESSI.Name = "fraINTERESSI"
        Me.fraINTERESSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraINTERESSI.Size = New System.Drawing.Size(317, 47)
        Me.fraINTERESSI.TabIndex = 3
        Me.fraINTERESSI.TabStop = False
        Me.fraINTERESSI.Text = "INTERESSE"
        '
        'Interesse2
        '
        Me.Interesse2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Interesse2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Interesse2.ForeColor = System.Drawing.Color.Blue
        Me.Interesse2.Location = New System.Drawing.Point(218, 19)
        Me.Interesse2.Name = "Interesse2"
        Me.Interesse2.Size = New System.Drawing.Size(136, 18)
        Me.Interesse2.TabIndex = 1
        Me.Interesse2.Text = "COMPOSTO"
        '
        'Interesse1
        '
        Me.Interesse1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Interesse1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Interesse1.ForeColor = System.Drawing.Color.Blue
        Me.Interesse1.Location = New System.Drawing.Point(32, 19)
        Me.Interesse1.Name = "Interesse1"
        Me.Interesse1.Size = New System.Drawing.Size(160, 18)
        Me.Interesse1.TabIndex = 0
        Me.Interesse1.Text = "SEMPLICE"
        '
        'fraONORARIO
        '
        Me.fraONORARIO.BackColor = System.Drawing.Color.Transparent
        Me.fraONORARIO.Controls.Add(Me.Onorario)
        Me.fraONORARIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraONORARIO.Location = New System.Drawing.Point(10, 25)
        Me.fraONORARIO.Name = "fraONORARIO"
        Me.fraONORARIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraONORARIO.Size = New System.Drawing.Size(170, 50)
        Me.fraONORARIO.TabIndex = 0
        Me.fraONORARIO.TabStop = False
        Me.fraONORARIO.Text = "ONORARIO"
        '
        'Onorario
        '
        Me.Onorario.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Onorario.ColoreFocus = System.Drawing.Color.Ivory
        Me.Onorario.ConsentiZero = True
        Me.Onorario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Onorario.Location = New System.Drawing.Point(16, 19)
        Me.Onorario.MantieniColore = False
        Me.Onorario.Multiline = True
        Me.Onorario.Name = "Onorario"
        Me.Onorario.NumeroCifreDecimali = 2
        Me.Onorario.SempreDecimali = False
        Me.Onorario.Size = New System.Drawing.Size(144, 23)
        Me.Onorario.TabIndex = 0
        Me.Onorario.Text = "0,00"
        Me.Onorario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Onorario.Valore = 0.0R
        Me.Onorario.ValoreMassimo = 1.0E+12R
        Me.Onorario.ValoreMinimo = 0.0R
        '
        'fraFINE
        '
        Me.fraFINE.BackColor = System.Drawing.Color.Transparent
        Me.fraFINE.Controls.Add(Me.DateTimePicker2)
        Me.fraFINE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFINE.Location = New System.Drawing.Point(400, 25)
        Me.fraFINE.Name = "fraFINE"
        Me.fraFINE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFINE.Size = New System.Drawing.Size(200, 50)
        Me.fraFINE.TabIndex = 2
        Me.fraFINE.TabStop = False
        Me.fraFINE.Text = "DATA FINE MORA"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd-MMMM-yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(16, 19)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 0
        '
        'fraINIZIO
        '
        Me.fraINIZIO.BackColor = System.Drawing.Color.Transparent
        Me.fraINIZIO.Controls.Add(Me.DateTimePicker1)
        Me.fraINIZIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraINIZIO.Location = New System.Drawing.Point(190, 25)
        Me.fraINIZIO.Name = "fraINIZIO"
        Me.fraINIZIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraINIZIO.Size = New System.Drawing.Size(200, 50)
        Me.fraINIZIO.TabIndex = 1
        Me.fraINIZIO.TabStop = False
        Me.fraINIZIO.Text = "DATA INIZIO MORA"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.Beige
        Me.DateTimePicker1.CustomFormat = "dd-MMMM-yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(16, 19)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'cmdCALCOLA
        '
        Me.cmdCALCOLA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdCALCOLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCALCOLA.ForeColor = System.Drawing.Color.DarkBlue
        Me.cmdCALCOLA.Location = New System.Drawing.Point(483, 200)
        Me.cmdCALCOLA.Name = "cmdCALCOLA"
        Me.cmdCALCOLA.Size = New System.Drawing.Size(140, 30)
        Me.cmdCALCOLA.TabIndex = 5
        Me.cmdCALCOLA.Text = "CALCOLA"
        Me.cmdCALCOLA.UseVisualStyleBackColor = False
        '
        'cmdESCI
        '
        Me.cmdESCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdESCI.ForeColor = System.Drawing.Color.DarkViolet
        Me.cmdESCI.Location = New System.Drawing.Point(10, 200)
        Me.cmdESCI.Name = "cmdESCI"
        Me.cmdESCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdESCI.TabIndex = 2
        Me.cmdESCI.Text = "ESCI"
        Me.cmdESCI.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Ritardo)
        Me.Panel1.Controls.Add(Me.lblRITARDO)
        Me.Panel1.Controls.Add(Me.Interessi)
        Me.Panel1.Controls.Add(Me.lblTASSO)
        Me.Panel1.Controls.Add(Me.Tasso)
        Me.Panel1.Controls.Add(Me.lblInteressi)
        Me.Panel1.Location = New System.Drawing.Point(115, 247)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(388, 154)
        Me.Panel1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(384, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "RISULTATI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.fraINTERESSI)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.fraONORARIO)
        Me.Panel2.Controls.Add(Me.fraFINE)
        Me.Panel2.Controls.Add(Me.fraINIZIO)
        Me.Panel2.Location = New System.Drawing.Point(8, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(615, 146)
        Me.Panel2.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.Beige
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(611, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "DATI DA FORNIRE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_6_3_Mora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(630, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdCALCOLA)
        Me.Controls.Add(Me.cmdESCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_6_3_Mora"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PIA_6_3_Mora"
        Me.fraINTERESSI.ResumeLayout(False)
        Me.fraONORARIO.ResumeLayout(False)
        Me.fraONORARIO.PerformLayout()
        Me.fraFINE.ResumeLayout(False)
        Me.fraINIZIO.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents Ritardo As BoxNumerico.BoxNumerico
	Friend WithEvents Interessi As BoxNumerico.BoxNumerico
	Friend WithEvents Tasso As BoxNumerico.BoxNumerico
    Public WithEvents lblInteressi As System.Windows.Forms.Label
    Public WithEvents lblTASSO As System.Windows.Forms.Label
    Public WithEvents lblRITARDO As System.Windows.Forms.Label
    Public WithEvents fraINTERESSI As System.Windows.Forms.GroupBox
	Friend WithEvents Interesse2 As Opzione.opzione
	Friend WithEvents Interesse1 As Opzione.opzione
    Public WithEvents fraONORARIO As System.Windows.Forms.GroupBox
	Friend WithEvents Onorario As BoxNumerico.BoxNumerico
    Public WithEvents fraFINE As System.Windows.Forms.GroupBox
	Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Public WithEvents fraINIZIO As System.Windows.Forms.GroupBox
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
	Friend WithEvents cmdESCI As System.Windows.Forms.Button
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label3 As System.Windows.Forms.Label
#End Region
End Class
