<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class PIA_5_C_UlterioriDati
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
		'Form overrides dispose to clean up the component list.
		<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
			Try
				If Disposing Then
					If Not components Is Nothing Then
						components.Dispose()
					End If
				End If
			Finally
				MyBase.Dispose(Disposing)
			End Try
		End Sub
		'Required by the Windows Form Designer
		Private components As System.ComponentModel.IContainer
		Friend WithEvents cmdAbbandona As System.Windows.Forms.Button
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Public WithEvents Label6 As System.Windows.Forms.Label
        Public WithEvents Label5 As System.Windows.Forms.Label
        Public WithEvents Label4 As System.Windows.Forms.Label
        Public WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents BoxDifficoltà As BoxNumerico.BoxNumerico
        Public WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents BoxUrgenza As BoxNumerico.BoxNumerico
        Public WithEvents Label1 As System.Windows.Forms.Label
        Public WithEvents cmdHELP As System.Windows.Forms.Button
        Friend WithEvents cmdOK As System.Windows.Forms.Button
        Public WithEvents fraConvenzioneConCommittente As System.Windows.Forms.GroupBox
        Public WithEvents fraApplicazioneRiduzione As System.Windows.Forms.GroupBox
        Friend WithEvents optApplicazione3 As Opzione.opzione
		Friend WithEvents optApplicazione2 As Opzione.opzione
		Friend WithEvents optApplicazione1 As Opzione.opzione
        Public WithEvents fraRiduzione As System.Windows.Forms.GroupBox
        Friend WithEvents optRiduzione1 As Opzione.opzione
        Friend WithEvents optRiduzione2 As Opzione.opzione
        Friend WithEvents cdPercentualeRiduzione As BoxNumerico.BoxNumerico
        Public WithEvents lblPercentualediRiduzione As System.Windows.Forms.Label
        Public WithEvents lblSEgnoDiPercentuale As System.Windows.Forms.Label
        Public WithEvents fraAcconti As System.Windows.Forms.GroupBox
        Friend WithEvents cdACCONTIRICEVUTI As BoxNumerico.BoxNumerico
    
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdAbbandona = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BoxDifficoltà = New BoxNumerico.BoxNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.BoxUrgenza = New BoxNumerico.BoxNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.fraConvenzioneConCommittente = New System.Windows.Forms.GroupBox
        Me.fraApplicazioneRiduzione = New System.Windows.Forms.GroupBox
        Me.optApplicazione3 = New Opzione.opzione
        Me.optApplicazione2 = New Opzione.opzione
        Me.optApplicazione1 = New Opzione.opzione
        Me.fraRiduzione = New System.Windows.Forms.GroupBox
        Me.optRiduzione1 = New Opzione.opzione
        Me.optRiduzione2 = New Opzione.opzione
        Me.cdPercentualeRiduzione = New BoxNumerico.BoxNumerico
        Me.lblPercentualediRiduzione = New System.Windows.Forms.Label
        Me.lblSEgnoDiPercentuale = New System.Windows.Forms.Label
        Me.fraAcconti = New System.Windows.Forms.GroupBox
        Me.cdACCONTIRICEVUTI = New BoxNumerico.BoxNumerico
        Me.GroupBox1.SuspendLayout()
        Me.fraConvenzioneConCommittente.SuspendLayout()
        Me.fraApplicazioneRiduzione.SuspendLayout()
        Me.fraRiduzione.SuspendLayout()
        Me.fraAcconti.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdAbbandona
        '
        Me.cmdAbbandona.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAbbandona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbbandona.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdAbbandona.Location = New System.Drawing.Point(593, 78)
        Me.cmdAbbandona.Name = "cmdAbbandona"
        Me.cmdAbbandona.Size = New System.Drawing.Size(140, 30)
        Me.cmdAbbandona.TabIndex = 91
        Me.cmdAbbandona.Text = "ABBANDONA"
        Me.cmdAbbandona.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.BoxDifficoltà)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.BoxUrgenza)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(385, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 152)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Maggiorazioni riconosciute dal Committente"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(104, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(216, 16)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "(art. 17 Legge 143/49 :  max 50%)"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(104, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(232, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "(art. 2  Legge 143/49 :  norm 15%)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(104, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(256, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Speciale urgenza"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(104, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(256, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = " Particolari difficoltà D.L. (Sorveglianza)"
        '
        'BoxDifficoltà
        '
        Me.BoxDifficoltà.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxDifficoltà.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxDifficoltà.ConsentiZero = True
        Me.BoxDifficoltà.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxDifficoltà.Location = New System.Drawing.Point(8, 40)
        Me.BoxDifficoltà.MantieniColore = False
        Me.BoxDifficoltà.Multiline = True
        Me.BoxDifficoltà.Name = "BoxDifficoltà"
        Me.BoxDifficoltà.NumeroCifreDecimali = 2
        Me.BoxDifficoltà.SempreDecimali = False
        Me.BoxDifficoltà.Size = New System.Drawing.Size(64, 23)
        Me.BoxDifficoltà.TabIndex = 16
        Me.BoxDifficoltà.Text = "0,00"
        Me.BoxDifficoltà.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxDifficoltà.Valore = 0
        Me.BoxDifficoltà.ValoreMassimo = 50
        Me.BoxDifficoltà.ValoreMinimo = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(72, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(25, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxUrgenza
        '
        Me.BoxUrgenza.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxUrgenza.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxUrgenza.ConsentiZero = True
        Me.BoxUrgenza.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxUrgenza.Location = New System.Drawing.Point(8, 88)
        Me.BoxUrgenza.MantieniColore = False
        Me.BoxUrgenza.Multiline = True
        Me.BoxUrgenza.Name = "BoxUrgenza"
        Me.BoxUrgenza.NumeroCifreDecimali = 2
        Me.BoxUrgenza.SempreDecimali = False
        Me.BoxUrgenza.Size = New System.Drawing.Size(64, 23)
        Me.BoxUrgenza.TabIndex = 14
        Me.BoxUrgenza.Text = "0,00"
        Me.BoxUrgenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxUrgenza.Valore = 0
        Me.BoxUrgenza.ValoreMassimo = 500
        Me.BoxUrgenza.ValoreMinimo = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(72, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(25, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdHELP
        '
        Me.cmdHELP.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHELP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHELP.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHELP.Location = New System.Drawing.Point(593, 46)
        Me.cmdHELP.Name = "cmdHELP"
        Me.cmdHELP.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP.TabIndex = 89
        Me.cmdHELP.Text = "HELP"
        Me.cmdHELP.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(593, 14)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 88
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'fraConvenzioneConCommittente
        '
        Me.fraConvenzioneConCommittente.BackColor = System.Drawing.Color.AliceBlue
        Me.fraConvenzioneConCommittente.Controls.Add(Me.fraApplicazioneRiduzione)
        Me.fraConvenzioneConCommittente.Controls.Add(Me.fraRiduzione)
        Me.fraConvenzioneConCommittente.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraConvenzioneConCommittente.ForeColor = System.Drawing.Color.Navy
        Me.fraConvenzioneConCommittente.Location = New System.Drawing.Point(17, 14)
        Me.fraConvenzioneConCommittente.Name = "fraConvenzioneConCommittente"
        Me.fraConvenzioneConCommittente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraConvenzioneConCommittente.Size = New System.Drawing.Size(360, 256)
        Me.fraConvenzioneConCommittente.TabIndex = 87
        Me.fraConvenzioneConCommittente.TabStop = False
        Me.fraConvenzioneConCommittente.Text = "CONVENZIONE con il COMMITTENTE"
        '
        'fraApplicazioneRiduzione
        '
        Me.fraApplicazioneRiduzione.BackColor = System.Drawing.Color.Transparent
        Me.fraApplicazioneRiduzione.Controls.Add(Me.optApplicazione3)
        Me.fraApplicazioneRiduzione.Controls.Add(Me.optApplicazione2)
        Me.fraApplicazioneRiduzione.Controls.Add(Me.optApplicazione1)
        Me.fraApplicazioneRiduzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraApplicazioneRiduzione.ForeColor = System.Drawing.Color.Navy
        Me.fraApplicazioneRiduzione.Location = New System.Drawing.Point(12, 144)
        Me.fraApplicazioneRiduzione.Name = "fraApplicazioneRiduzione"
        Me.fraApplicazioneRiduzione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraApplicazioneRiduzione.Size = New System.Drawing.Size(336, 104)
        Me.fraApplicazioneRiduzione.TabIndex = 12
        Me.fraApplicazioneRiduzione.TabStop = False
        Me.fraApplicazioneRiduzione.Text = "Applicazione della riduzione "
        '
        'optApplicazione3
        '
        Me.optApplicazione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optApplicazione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optApplicazione3.ForeColor = System.Drawing.Color.Blue
        Me.optApplicazione3.Location = New System.Drawing.Point(8, 76)
        Me.optApplicazione3.Name = "optApplicazione3"
        Me.optApplicazione3.Size = New System.Drawing.Size(248, 24)
        Me.optApplicazione3.TabIndex = 18
        Me.optApplicazione3.Text = "solo su Compensi Accessori"
        '
        'optApplicazione2
        '
        Me.optApplicazione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optApplicazione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optApplicazione2.ForeColor = System.Drawing.Color.Blue
        Me.optApplicazione2.Location = New System.Drawing.Point(8, 50)
        Me.optApplicazione2.Name = "optApplicazione2"
        Me.optApplicazione2.Size = New System.Drawing.Size(248, 24)
        Me.optApplicazione2.TabIndex = 17
        Me.optApplicazione2.Text = "solo su Onorari"
        '
        'optApplicazione1
        '
        Me.optApplicazione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optApplicazione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optApplicazione1.ForeColor = System.Drawing.Color.Blue
        Me.optApplicazione1.Location = New System.Drawing.Point(8, 24)
        Me.optApplicazione1.Name = "optApplicazione1"
        Me.optApplicazione1.Size = New System.Drawing.Size(248, 24)
        Me.optApplicazione1.TabIndex = 16
        Me.optApplicazione1.Text = "su Onorari e Compensi Accessori"
        '
        'fraRiduzione
        '
        Me.fraRiduzione.BackColor = System.Drawing.Color.Transparent
        Me.fraRiduzione.Controls.Add(Me.optRiduzione1)
        Me.fraRiduzione.Controls.Add(Me.optRiduzione2)
        Me.fraRiduzione.Controls.Add(Me.cdPercentualeRiduzione)
        Me.fraRiduzione.Controls.Add(Me.lblPercentualediRiduzione)
        Me.fraRiduzione.Controls.Add(Me.lblSEgnoDiPercentuale)
        Me.fraRiduzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRiduzione.ForeColor = System.Drawing.Color.Navy
        Me.fraRiduzione.Location = New System.Drawing.Point(13, 26)
        Me.fraRiduzione.Name = "fraRiduzione"
        Me.fraRiduzione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRiduzione.Size = New System.Drawing.Size(335, 110)
        Me.fraRiduzione.TabIndex = 6
        Me.fraRiduzione.TabStop = False
        Me.fraRiduzione.Text = "Riduzione sulle competenze"
        '
        'optRiduzione1
        '
        Me.optRiduzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optRiduzione1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRiduzione1.ForeColor = System.Drawing.Color.Blue
        Me.optRiduzione1.Location = New System.Drawing.Point(16, 56)
        Me.optRiduzione1.Name = "optRiduzione1"
        Me.optRiduzione1.Size = New System.Drawing.Size(304, 24)
        Me.optRiduzione1.TabIndex = 14
        Me.optRiduzione1.Text = "Concordata"
        '
        'optRiduzione2
        '
        Me.optRiduzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optRiduzione2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRiduzione2.ForeColor = System.Drawing.Color.Blue
        Me.optRiduzione2.Location = New System.Drawing.Point(16, 82)
        Me.optRiduzione2.Name = "optRiduzione2"
        Me.optRiduzione2.Size = New System.Drawing.Size(304, 24)
        Me.optRiduzione2.TabIndex = 13
        Me.optRiduzione2.Text = "Ex art. 4 comma 12bis L. 155/89 ( max 20 %)"
        '
        'cdPercentualeRiduzione
        '
        Me.cdPercentualeRiduzione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdPercentualeRiduzione.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeRiduzione.ConsentiZero = True
        Me.cdPercentualeRiduzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeRiduzione.Location = New System.Drawing.Point(232, 24)
        Me.cdPercentualeRiduzione.MantieniColore = False
        Me.cdPercentualeRiduzione.Multiline = True
        Me.cdPercentualeRiduzione.Name = "cdPercentualeRiduzione"
        Me.cdPercentualeRiduzione.NumeroCifreDecimali = 2
        Me.cdPercentualeRiduzione.SempreDecimali = False
        Me.cdPercentualeRiduzione.Size = New System.Drawing.Size(64, 23)
        Me.cdPercentualeRiduzione.TabIndex = 12
        Me.cdPercentualeRiduzione.Text = "0,00"
        Me.cdPercentualeRiduzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentualeRiduzione.Valore = 0
        Me.cdPercentualeRiduzione.ValoreMassimo = 1.0E+12
        Me.cdPercentualeRiduzione.ValoreMinimo = -1.0E+12
        '
        'lblPercentualediRiduzione
        '
        Me.lblPercentualediRiduzione.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentualediRiduzione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentualediRiduzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentualediRiduzione.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblPercentualediRiduzione.Location = New System.Drawing.Point(22, 24)
        Me.lblPercentualediRiduzione.Name = "lblPercentualediRiduzione"
        Me.lblPercentualediRiduzione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentualediRiduzione.Size = New System.Drawing.Size(186, 23)
        Me.lblPercentualediRiduzione.TabIndex = 11
        Me.lblPercentualediRiduzione.Text = "Percentuale di Riduzione "
        '
        'lblSEgnoDiPercentuale
        '
        Me.lblSEgnoDiPercentuale.BackColor = System.Drawing.Color.Transparent
        Me.lblSEgnoDiPercentuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSEgnoDiPercentuale.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSEgnoDiPercentuale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSEgnoDiPercentuale.Location = New System.Drawing.Point(296, 24)
        Me.lblSEgnoDiPercentuale.Name = "lblSEgnoDiPercentuale"
        Me.lblSEgnoDiPercentuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSEgnoDiPercentuale.Size = New System.Drawing.Size(25, 23)
        Me.lblSEgnoDiPercentuale.TabIndex = 10
        Me.lblSEgnoDiPercentuale.Text = "%"
        Me.lblSEgnoDiPercentuale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraAcconti
        '
        Me.fraAcconti.BackColor = System.Drawing.Color.AliceBlue
        Me.fraAcconti.Controls.Add(Me.cdACCONTIRICEVUTI)
        Me.fraAcconti.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAcconti.ForeColor = System.Drawing.Color.Navy
        Me.fraAcconti.Location = New System.Drawing.Point(385, 14)
        Me.fraAcconti.Name = "fraAcconti"
        Me.fraAcconti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAcconti.Size = New System.Drawing.Size(176, 88)
        Me.fraAcconti.TabIndex = 86
        Me.fraAcconti.TabStop = False
        Me.fraAcconti.Text = "ACCONTI RICEVUTI"
        '
        'cdACCONTIRICEVUTI
        '
        Me.cdACCONTIRICEVUTI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdACCONTIRICEVUTI.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdACCONTIRICEVUTI.ConsentiZero = True
        Me.cdACCONTIRICEVUTI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdACCONTIRICEVUTI.Location = New System.Drawing.Point(8, 33)
        Me.cdACCONTIRICEVUTI.MantieniColore = False
        Me.cdACCONTIRICEVUTI.Multiline = True
        Me.cdACCONTIRICEVUTI.Name = "cdACCONTIRICEVUTI"
        Me.cdACCONTIRICEVUTI.NumeroCifreDecimali = 2
        Me.cdACCONTIRICEVUTI.SempreDecimali = False
        Me.cdACCONTIRICEVUTI.Size = New System.Drawing.Size(160, 23)
        Me.cdACCONTIRICEVUTI.TabIndex = 0
        Me.cdACCONTIRICEVUTI.Text = "0,00"
        Me.cdACCONTIRICEVUTI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdACCONTIRICEVUTI.Valore = 0
        Me.cdACCONTIRICEVUTI.ValoreMassimo = 1.0E+12
        Me.cdACCONTIRICEVUTI.ValoreMinimo = 0
        '
        'PIA_5_C_UlterioriDati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(770, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAbbandona)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdHELP)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraConvenzioneConCommittente)
        Me.Controls.Add(Me.fraAcconti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_Comuni_UlterioriDati"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ULTERIORI DATI DI PARCELLA"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.fraConvenzioneConCommittente.ResumeLayout(False)
        Me.fraApplicazioneRiduzione.ResumeLayout(False)
        Me.fraRiduzione.ResumeLayout(False)
        Me.fraRiduzione.PerformLayout()
        Me.fraAcconti.ResumeLayout(False)
        Me.fraAcconti.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
