Imports BoxNumerico
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_373
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.fraSTC6 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.lblSTCdati9 = New System.Windows.Forms.Label
        Me.fraSTC2 = New System.Windows.Forms.GroupBox
        Me.cdPercentuale = New BoxNumerico.BoxNumerico
        Me.ciVolte = New BoxNumerico.BoxNumerico
        Me.cdVolumeRipetute = New BoxNumerico.BoxNumerico
        Me.lblSTCdati5 = New System.Windows.Forms.Label
        Me.lblciVolte = New System.Windows.Forms.Label
        Me.lblcdPercentuale = New System.Windows.Forms.Label
        Me.fraSTC1 = New System.Windows.Forms.GroupBox
        Me.cdVolume = New BoxNumerico.BoxNumerico
        Me.lblSTCdati4 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2.SuspendLayout()
        Me.fraSTC6.SuspendLayout()
        Me.fraSTC2.SuspendLayout()
        Me.fraSTC1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(60, 346)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 84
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
        'fraSTC6
        '
        Me.fraSTC6.BackColor = System.Drawing.Color.Transparent
        Me.fraSTC6.Controls.Add(Me.DateTimePicker1)
        Me.fraSTC6.Controls.Add(Me.lblSTCdati9)
        Me.fraSTC6.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC6.Location = New System.Drawing.Point(14, 229)
        Me.fraSTC6.Name = "fraSTC6"
        Me.fraSTC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC6.Size = New System.Drawing.Size(482, 60)
        Me.fraSTC6.TabIndex = 4
        Me.fraSTC6.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSkyBlue
        Me.DateTimePicker1.CustomFormat = "MMMM - yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(272, 24)
        Me.DateTimePicker1.MaxDate = New Date(2010, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1979, 8, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(176, 22)
        Me.DateTimePicker1.TabIndex = 8
        Me.DateTimePicker1.Value = New Date(2003, 12, 31, 0, 0, 0, 0)
        '
        'lblSTCdati9
        '
        Me.lblSTCdati9.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTCdati9.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSTCdati9.Location = New System.Drawing.Point(14, 24)
        Me.lblSTCdati9.Name = "lblSTCdati9"
        Me.lblSTCdati9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati9.Size = New System.Drawing.Size(258, 22)
        Me.lblSTCdati9.TabIndex = 5
        Me.lblSTCdati9.Text = "DATA DI AFFIDAMENTO DELL'INCARICO"
        Me.lblSTCdati9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraSTC2
        '
        Me.fraSTC2.BackColor = System.Drawing.Color.Transparent
        Me.fraSTC2.Controls.Add(Me.cdPercentuale)
        Me.fraSTC2.Controls.Add(Me.ciVolte)
        Me.fraSTC2.Controls.Add(Me.cdVolumeRipetute)
        Me.fraSTC2.Controls.Add(Me.lblSTCdati5)
        Me.fraSTC2.Controls.Add(Me.lblciVolte)
        Me.fraSTC2.Controls.Add(Me.lblcdPercentuale)
        Me.fraSTC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSTC2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC2.Location = New System.Drawing.Point(14, 105)
        Me.fraSTC2.Name = "fraSTC2"
        Me.fraSTC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC2.Size = New System.Drawing.Size(482, 116)
        Me.fraSTC2.TabIndex = 3
        Me.fraSTC2.TabStop = False
        Me.fraSTC2.Text = "VOLUME OPERE RIPETUTE"
        '
        'cdPercentuale
        '
        Me.cdPercentuale.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdPercentuale.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentuale.ConsentiZero = True
        Me.cdPercentuale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentuale.Location = New System.Drawing.Point(16, 88)
        Me.cdPercentuale.MantieniColore = False
        Me.cdPercentuale.Multiline = True
        Me.cdPercentuale.Name = "cdPercentuale"
        Me.cdPercentuale.NumeroCifreDecimali = 2
        Me.cdPercentuale.SempreDecimali = False
        Me.cdPercentuale.Size = New System.Drawing.Size(90, 22)
        Me.cdPercentuale.TabIndex = 19
        Me.cdPercentuale.Text = "0,00"
        Me.cdPercentuale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentuale.Valore = 0
        Me.cdPercentuale.ValoreMassimo = 50
        Me.cdPercentuale.ValoreMinimo = 20
        '
        'ciVolte
        '
        Me.ciVolte.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciVolte.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciVolte.ConsentiZero = True
        Me.ciVolte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciVolte.Location = New System.Drawing.Point(16, 56)
        Me.ciVolte.MantieniColore = False
        Me.ciVolte.Multiline = True
        Me.ciVolte.Name = "ciVolte"
        Me.ciVolte.NumeroCifreDecimali = 0
        Me.ciVolte.SempreDecimali = False
        Me.ciVolte.Size = New System.Drawing.Size(90, 22)
        Me.ciVolte.TabIndex = 18
        Me.ciVolte.Text = "0"
        Me.ciVolte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciVolte.Valore = 0
        Me.ciVolte.ValoreMassimo = 10000
        Me.ciVolte.ValoreMinimo = 2
        '
        'cdVolumeRipetute
        '
        Me.cdVolumeRipetute.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdVolumeRipetute.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdVolumeRipetute.ConsentiZero = True
        Me.cdVolumeRipetute.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdVolumeRipetute.Location = New System.Drawing.Point(16, 24)
        Me.cdVolumeRipetute.MantieniColore = False
        Me.cdVolumeRipetute.Multiline = True
        Me.cdVolumeRipetute.Name = "cdVolumeRipetute"
        Me.cdVolumeRipetute.NumeroCifreDecimali = 2
        Me.cdVolumeRipetute.SempreDecimali = False
        Me.cdVolumeRipetute.Size = New System.Drawing.Size(90, 22)
        Me.cdVolumeRipetute.TabIndex = 17
        Me.cdVolumeRipetute.Text = "0,00"
        Me.cdVolumeRipetute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdVolumeRipetute.Valore = 0
        Me.cdVolumeRipetute.ValoreMassimo = 1000000000000
        Me.cdVolumeRipetute.ValoreMinimo = 0
        '
        'lblSTCdati5
        '
        Me.lblSTCdati5.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati5.ForeColor = System.Drawing.Color.Blue
        Me.lblSTCdati5.Location = New System.Drawing.Point(114, 27)
        Me.lblSTCdati5.Name = "lblSTCdati5"
        Me.lblSTCdati5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati5.Size = New System.Drawing.Size(300, 19)
        Me.lblSTCdati5.TabIndex = 9
        Me.lblSTCdati5.Text = "metri cubi da ripetere "
        '
        'lblciVolte
        '
        Me.lblciVolte.BackColor = System.Drawing.Color.Transparent
        Me.lblciVolte.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblciVolte.ForeColor = System.Drawing.Color.Blue
        Me.lblciVolte.Location = New System.Drawing.Point(114, 57)
        Me.lblciVolte.Name = "lblciVolte"
        Me.lblciVolte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblciVolte.Size = New System.Drawing.Size(300, 19)
        Me.lblciVolte.TabIndex = 10
        Me.lblciVolte.Text = "Numero di Ripetizioni"
        '
        'lblcdPercentuale
        '
        Me.lblcdPercentuale.BackColor = System.Drawing.Color.Transparent
        Me.lblcdPercentuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcdPercentuale.ForeColor = System.Drawing.Color.Blue
        Me.lblcdPercentuale.Location = New System.Drawing.Point(114, 88)
        Me.lblcdPercentuale.Name = "lblcdPercentuale"
        Me.lblcdPercentuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcdPercentuale.Size = New System.Drawing.Size(342, 19)
        Me.lblcdPercentuale.TabIndex = 12
        Me.lblcdPercentuale.Text = "Percentuale di Riduzione dell'Onorario [ 20%-50%]"
        '
        'fraSTC1
        '
        Me.fraSTC1.BackColor = System.Drawing.Color.Transparent
        Me.fraSTC1.Controls.Add(Me.cdVolume)
        Me.fraSTC1.Controls.Add(Me.lblSTCdati4)
        Me.fraSTC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSTC1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC1.Location = New System.Drawing.Point(14, 23)
        Me.fraSTC1.Name = "fraSTC1"
        Me.fraSTC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC1.Size = New System.Drawing.Size(482, 63)
        Me.fraSTC1.TabIndex = 1
        Me.fraSTC1.TabStop = False
        Me.fraSTC1.Text = "VOLUME OPERE NON RIPETUTE"
        '
        'cdVolume
        '
        Me.cdVolume.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdVolume.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdVolume.ConsentiZero = True
        Me.cdVolume.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdVolume.Location = New System.Drawing.Point(14, 26)
        Me.cdVolume.MantieniColore = False
        Me.cdVolume.Multiline = True
        Me.cdVolume.Name = "cdVolume"
        Me.cdVolume.NumeroCifreDecimali = 2
        Me.cdVolume.SempreDecimali = False
        Me.cdVolume.Size = New System.Drawing.Size(90, 22)
        Me.cdVolume.TabIndex = 16
        Me.cdVolume.Text = "0,00"
        Me.cdVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdVolume.Valore = 0
        Me.cdVolume.ValoreMassimo = 1000000000000
        Me.cdVolume.ValoreMinimo = 0
        '
        'lblSTCdati4
        '
        Me.lblSTCdati4.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati4.ForeColor = System.Drawing.Color.Blue
        Me.lblSTCdati4.Location = New System.Drawing.Point(114, 27)
        Me.lblSTCdati4.Name = "lblSTCdati4"
        Me.lblSTCdati4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati4.Size = New System.Drawing.Size(300, 17)
        Me.lblSTCdati4.TabIndex = 2
        Me.lblSTCdati4.Text = "metri cubi totali"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.fraSTC6)
        Me.Panel1.Controls.Add(Me.fraSTC1)
        Me.Panel1.Controls.Add(Me.fraSTC2)
        Me.Panel1.Location = New System.Drawing.Point(13, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(514, 317)
        Me.Panel1.TabIndex = 85
        '
        'PIA_5_P_373
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(540, 395)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_373"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI L. 373/76       "
        Me.Panel2.ResumeLayout(False)
        Me.fraSTC6.ResumeLayout(False)
        Me.fraSTC2.ResumeLayout(False)
        Me.fraSTC2.PerformLayout()
        Me.fraSTC1.ResumeLayout(False)
        Me.fraSTC1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
    Public WithEvents fraSTC6 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents lblSTCdati9 As System.Windows.Forms.Label
    Public WithEvents fraSTC2 As System.Windows.Forms.GroupBox
    Friend WithEvents cdPercentuale As BoxNumerico.BoxNumerico
    Friend WithEvents ciVolte As BoxNumerico.BoxNumerico
    Friend WithEvents cdVolumeRipetute As BoxNumerico.BoxNumerico
    Public WithEvents lblSTCdati5 As System.Windows.Forms.Label
    Public WithEvents lblciVolte As System.Windows.Forms.Label
    Public WithEvents lblcdPercentuale As System.Windows.Forms.Label
    Public WithEvents fraSTC1 As System.Windows.Forms.GroupBox
    Friend WithEvents cdVolume As BoxNumerico.BoxNumerico
    Public WithEvents lblSTCdati4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
