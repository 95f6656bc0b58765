<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_URB_2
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_URB_2))
        Me.gbPRESTAZIONI = New System.Windows.Forms.GroupBox()
        Me.Scelta2 = New Scelta.Scelta()
        Me.Scelta1 = New Scelta.Scelta()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Riduzione = New Scelta.Scelta()
        Me.gbMaggiorazioni = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Maggiorazione_2 = New BoxNumerico.BoxNumerico()
        Me.Maggiorazione_1 = New BoxNumerico.BoxNumerico()
        Me.gbNUMERO_ABITANTI = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VolumetriaP = New BoxNumerico.BoxNumerico()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VolumetriaE = New BoxNumerico.BoxNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Superfice = New BoxNumerico.BoxNumerico()
        Me.fraSTC6 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lblSTCdati9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.gbPRESTAZIONI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbMaggiorazioni.SuspendLayout()
        Me.gbNUMERO_ABITANTI.SuspendLayout()
        Me.fraSTC6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPRESTAZIONI
        '
        Me.gbPRESTAZIONI.BackColor = System.Drawing.Color.AliceBlue
        Me.gbPRESTAZIONI.Controls.Add(Me.Scelta2)
        Me.gbPRESTAZIONI.Controls.Add(Me.Scelta1)
        Me.gbPRESTAZIONI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPRESTAZIONI.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbPRESTAZIONI.Location = New System.Drawing.Point(26, 129)
        Me.gbPRESTAZIONI.Name = "gbPRESTAZIONI"
        Me.gbPRESTAZIONI.Size = New System.Drawing.Size(456, 47)
        Me.gbPRESTAZIONI.TabIndex = 12
        Me.gbPRESTAZIONI.TabStop = False
        Me.gbPRESTAZIONI.Text = "PRESTAZIONI"
        '
        'Scelta2
        '
        Me.Scelta2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Scelta2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scelta2.ForeColor = System.Drawing.Color.Blue
        Me.Scelta2.Location = New System.Drawing.Point(208, 20)
        Me.Scelta2.MantieniAltezza = False
        Me.Scelta2.Name = "Scelta2"
        Me.Scelta2.Size = New System.Drawing.Size(160, 16)
        Me.Scelta2.TabIndex = 1
        Me.Scelta2.Text = "Progetto definitivo."
        '
        'Scelta1
        '
        Me.Scelta1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Scelta1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scelta1.ForeColor = System.Drawing.Color.Blue
        Me.Scelta1.Location = New System.Drawing.Point(16, 20)
        Me.Scelta1.MantieniAltezza = False
        Me.Scelta1.Name = "Scelta1"
        Me.Scelta1.Size = New System.Drawing.Size(160, 16)
        Me.Scelta1.TabIndex = 0
        Me.Scelta1.Text = "Progetto di massima."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.Riduzione)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(26, 353)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 56)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RIDUZIONI"
        '
        'Riduzione
        '
        Me.Riduzione.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Riduzione.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Riduzione.ForeColor = System.Drawing.Color.MediumBlue
        Me.Riduzione.Location = New System.Drawing.Point(32, 16)
        Me.Riduzione.MantieniAltezza = True
        Me.Riduzione.Name = "Riduzione"
        Me.Riduzione.Size = New System.Drawing.Size(352, 32)
        Me.Riduzione.TabIndex = 23
        Me.Riduzione.Text = "Il Piano è redatto dallo stesso compilatore del P.R.G."
        '
        'gbMaggiorazioni
        '
        Me.gbMaggiorazioni.BackColor = System.Drawing.Color.AliceBlue
        Me.gbMaggiorazioni.Controls.Add(Me.Label3)
        Me.gbMaggiorazioni.Controls.Add(Me.Label1)
        Me.gbMaggiorazioni.Controls.Add(Me.Label9)
        Me.gbMaggiorazioni.Controls.Add(Me.Label8)
        Me.gbMaggiorazioni.Controls.Add(Me.Label2)
        Me.gbMaggiorazioni.Controls.Add(Me.Label6)
        Me.gbMaggiorazioni.Controls.Add(Me.Label5)
        Me.gbMaggiorazioni.Controls.Add(Me.Maggiorazione_2)
        Me.gbMaggiorazioni.Controls.Add(Me.Maggiorazione_1)
        Me.gbMaggiorazioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMaggiorazioni.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbMaggiorazioni.Location = New System.Drawing.Point(26, 185)
        Me.gbMaggiorazioni.Name = "gbMaggiorazioni"
        Me.gbMaggiorazioni.Size = New System.Drawing.Size(456, 160)
        Me.gbMaggiorazioni.TabIndex = 10
        Me.gbMaggiorazioni.TabStop = False
        Me.gbMaggiorazioni.Text = "MAGGIORAZIONI CONCORDATE CON IL COMMITTENTE"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(112, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(312, 32)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Il piano comprende zone di ristrutturazione viaria ed edilizia."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(104, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 56)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(16, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "0-50%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Crimson
        Me.Label8.Location = New System.Drawing.Point(16, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "0-20%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.IndianRed
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(432, 2)
        Me.Label2.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 22)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 22)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Maggiorazione_2
        '
        Me.Maggiorazione_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Maggiorazione_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Maggiorazione_2.ConsentiZero = True
        Me.Maggiorazione_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maggiorazione_2.Location = New System.Drawing.Point(16, 112)
        Me.Maggiorazione_2.MantieniColore = False
        Me.Maggiorazione_2.Multiline = True
        Me.Maggiorazione_2.Name = "Maggiorazione_2"
        Me.Maggiorazione_2.NumeroCifreDecimali = 2
        Me.Maggiorazione_2.SempreDecimali = False
        Me.Maggiorazione_2.Size = New System.Drawing.Size(72, 22)
        Me.Maggiorazione_2.TabIndex = 1
        Me.Maggiorazione_2.Text = "0,00"
        Me.Maggiorazione_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Maggiorazione_2.Valore = 0.0R
        Me.Maggiorazione_2.ValoreMassimo = 50.0R
        Me.Maggiorazione_2.ValoreMinimo = 0.0R
        '
        'Maggiorazione_1
        '
        Me.Maggiorazione_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Maggiorazione_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Maggiorazione_1.ConsentiZero = True
        Me.Maggiorazione_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maggiorazione_1.Location = New System.Drawing.Point(16, 40)
        Me.Maggiorazione_1.MantieniColore = False
        Me.Maggiorazione_1.Multiline = True
        Me.Maggiorazione_1.Name = "Maggiorazione_1"
        Me.Maggiorazione_1.NumeroCifreDecimali = 2
        Me.Maggiorazione_1.SempreDecimali = False
        Me.Maggiorazione_1.Size = New System.Drawing.Size(72, 22)
        Me.Maggiorazione_1.TabIndex = 0
        Me.Maggiorazione_1.Text = "0,00"
        Me.Maggiorazione_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Maggiorazione_1.Valore = 0.0R
        Me.Maggiorazione_1.ValoreMassimo = 20.0R
        Me.Maggiorazione_1.ValoreMinimo = 0.0R
        '
        'gbNUMERO_ABITANTI
        '
        Me.gbNUMERO_ABITANTI.BackColor = System.Drawing.Color.AliceBlue
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Label14)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.VolumetriaP)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Label13)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.VolumetriaE)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Label12)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Superfice)
        Me.gbNUMERO_ABITANTI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNUMERO_ABITANTI.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbNUMERO_ABITANTI.Location = New System.Drawing.Point(26, 17)
        Me.gbNUMERO_ABITANTI.Name = "gbNUMERO_ABITANTI"
        Me.gbNUMERO_ABITANTI.Size = New System.Drawing.Size(456, 104)
        Me.gbNUMERO_ABITANTI.TabIndex = 8
        Me.gbNUMERO_ABITANTI.TabStop = False
        Me.gbNUMERO_ABITANTI.Text = "DATI GEOMETRICI"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(136, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 22)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Volumetria di progetto in mc"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VolumetriaP
        '
        Me.VolumetriaP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.VolumetriaP.ColoreFocus = System.Drawing.Color.Ivory
        Me.VolumetriaP.ConsentiZero = True
        Me.VolumetriaP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumetriaP.Location = New System.Drawing.Point(24, 64)
        Me.VolumetriaP.MantieniColore = False
        Me.VolumetriaP.Multiline = True
        Me.VolumetriaP.Name = "VolumetriaP"
        Me.VolumetriaP.NumeroCifreDecimali = 2
        Me.VolumetriaP.SempreDecimali = False
        Me.VolumetriaP.Size = New System.Drawing.Size(100, 22)
        Me.VolumetriaP.TabIndex = 25
        Me.VolumetriaP.Text = "0,00"
        Me.VolumetriaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VolumetriaP.Valore = 0.0R
        Me.VolumetriaP.ValoreMassimo = 1000000000.0R
        Me.VolumetriaP.ValoreMinimo = 1.0R
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(136, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(264, 22)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Volumetra esistente in mc"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VolumetriaE
        '
        Me.VolumetriaE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.VolumetriaE.ColoreFocus = System.Drawing.Color.Ivory
        Me.VolumetriaE.ConsentiZero = True
        Me.VolumetriaE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumetriaE.Location = New System.Drawing.Point(24, 42)
        Me.VolumetriaE.MantieniColore = False
        Me.VolumetriaE.Multiline = True
        Me.VolumetriaE.Name = "VolumetriaE"
        Me.VolumetriaE.NumeroCifreDecimali = 2
        Me.VolumetriaE.SempreDecimali = False
        Me.VolumetriaE.Size = New System.Drawing.Size(100, 22)
        Me.VolumetriaE.TabIndex = 23
        Me.VolumetriaE.Text = "0,00"
        Me.VolumetriaE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VolumetriaE.Valore = 0.0R
        Me.VolumetriaE.ValoreMassimo = 1000000000.0R
        Me.VolumetriaE.ValoreMinimo = 1.0R
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(136, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(264, 22)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Superficie in ettari considerata dal piano."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Superfice
        '
        Me.Superfice.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Superfice.ColoreFocus = System.Drawing.Color.Ivory
        Me.Superfice.ConsentiZero = True
        Me.Superfice.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Superfice.Location = New System.Drawing.Point(24, 20)
        Me.Superfice.MantieniColore = False
        Me.Superfice.Multiline = True
        Me.Superfice.Name = "Superfice"
        Me.Superfice.NumeroCifreDecimali = 2
        Me.Superfice.SempreDecimali = False
        Me.Superfice.Size = New System.Drawing.Size(100, 22)
        Me.Superfice.TabIndex = 21
        Me.Superfice.Text = "0,00"
        Me.Superfice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Superfice.Valore = 0.0R
        Me.Superfice.ValoreMassimo = 1000000000.0R
        Me.Superfice.ValoreMinimo = 1.0R
        '
        'fraSTC6
        '
        Me.fraSTC6.BackColor = System.Drawing.Color.AliceBlue
        Me.fraSTC6.Controls.Add(Me.DateTimePicker1)
        Me.fraSTC6.Controls.Add(Me.lblSTCdati9)
        Me.fraSTC6.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC6.Location = New System.Drawing.Point(26, 417)
        Me.fraSTC6.Name = "fraSTC6"
        Me.fraSTC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC6.Size = New System.Drawing.Size(456, 60)
        Me.fraSTC6.TabIndex = 4
        Me.fraSTC6.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSkyBlue
        Me.DateTimePicker1.CustomFormat = "dd-MMMM - yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(192, 16)
        Me.DateTimePicker1.MaxDate = New Date(2003, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1979, 8, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(184, 22)
        Me.DateTimePicker1.TabIndex = 8
        Me.DateTimePicker1.Value = New Date(2003, 12, 31, 0, 0, 0, 0)
        '
        'lblSTCdati9
        '
        Me.lblSTCdati9.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTCdati9.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSTCdati9.Location = New System.Drawing.Point(14, 16)
        Me.lblSTCdati9.Name = "lblSTCdati9"
        Me.lblSTCdati9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati9.Size = New System.Drawing.Size(170, 32)
        Me.lblSTCdati9.TabIndex = 5
        Me.lblSTCdati9.Text = "DATA DI AFFIDAMENTO DELL'INCARICO"
        Me.lblSTCdati9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.gbPRESTAZIONI)
        Me.Panel1.Controls.Add(Me.gbNUMERO_ABITANTI)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.fraSTC6)
        Me.Panel1.Controls.Add(Me.gbMaggiorazioni)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(513, 499)
        Me.Panel1.TabIndex = 84
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(52, 517)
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
        'PIA_5_P_URB_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(545, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_URB_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PIANO PARTICOLAREGGIATO e DI ZONA  2/A"
        Me.gbPRESTAZIONI.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbMaggiorazioni.ResumeLayout(False)
        Me.gbMaggiorazioni.PerformLayout()
        Me.gbNUMERO_ABITANTI.ResumeLayout(False)
        Me.gbNUMERO_ABITANTI.PerformLayout()
        Me.fraSTC6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPRESTAZIONI As System.Windows.Forms.GroupBox
    Friend WithEvents Scelta2 As Scelta.Scelta
    Friend WithEvents Scelta1 As Scelta.Scelta
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Riduzione As Scelta.Scelta
    Friend WithEvents gbMaggiorazioni As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Maggiorazione_2 As BoxNumerico.BoxNumerico
    Friend WithEvents Maggiorazione_1 As BoxNumerico.BoxNumerico
    Friend WithEvents gbNUMERO_ABITANTI As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents VolumetriaP As BoxNumerico.BoxNumerico
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents VolumetriaE As BoxNumerico.BoxNumerico
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Superfice As BoxNumerico.BoxNumerico
    Public WithEvents fraSTC6 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents lblSTCdati9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
