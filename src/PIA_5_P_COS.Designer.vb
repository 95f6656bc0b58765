<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_COS
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_COS))
        Me.lblCOS = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.fraM5 = New System.Windows.Forms.GroupBox()
        Me.cdMaggiorazione5 = New BoxNumerico.BoxNumerico()
        Me.lblMaggiorazioni5 = New System.Windows.Forms.Label()
        Me.fraMaggiorazioni = New System.Windows.Forms.GroupBox()
        Me.fraM4 = New System.Windows.Forms.GroupBox()
        Me.cdMaggiorazione4 = New BoxNumerico.BoxNumerico()
        Me.lblMaggiorazioni4 = New System.Windows.Forms.Label()
        Me.fraM3 = New System.Windows.Forms.GroupBox()
        Me.cdMaggiorazione3 = New BoxNumerico.BoxNumerico()
        Me.lblMaggiorazioni3 = New System.Windows.Forms.Label()
        Me.fraM2 = New System.Windows.Forms.GroupBox()
        Me.cdMaggiorazione2 = New BoxNumerico.BoxNumerico()
        Me.lblMaggiorazioni2 = New System.Windows.Forms.Label()
        Me.fraM1 = New System.Windows.Forms.GroupBox()
        Me.cdMaggiorazione1 = New BoxNumerico.BoxNumerico()
        Me.lblMaggiorazioni1 = New System.Windows.Forms.Label()
        Me.fraImporti = New System.Windows.Forms.GroupBox()
        Me.cdImportoCollaudo = New BoxNumerico.BoxNumerico()
        Me.cboTariffa = New System.Windows.Forms.ComboBox()
        Me.lblPeriodoTariffarioOrdine = New System.Windows.Forms.Label()
        Me.lblImportoCollaudo = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.fraIMPORTICALCOLI = New System.Windows.Forms.GroupBox()
        Me.BoxTesto6 = New BoxTesto.BoxTesto.BoxTesto()
        Me.BoxTesto5 = New BoxTesto.BoxTesto.BoxTesto()
        Me.BoxTesto4 = New BoxTesto.BoxTesto.BoxTesto()
        Me.BoxTesto3 = New BoxTesto.BoxTesto.BoxTesto()
        Me.BoxTesto2 = New BoxTesto.BoxTesto.BoxTesto()
        Me.BoxTesto1 = New BoxTesto.BoxTesto.BoxTesto()
        Me.cdImportoClasse6 = New BoxNumerico.BoxNumerico()
        Me.cdImportoClasse5 = New BoxNumerico.BoxNumerico()
        Me.cdImportoClasse4 = New BoxNumerico.BoxNumerico()
        Me.cdImportoClasse2 = New BoxNumerico.BoxNumerico()
        Me.cdImportoClasse3 = New BoxNumerico.BoxNumerico()
        Me.cdImportoClasse1 = New BoxNumerico.BoxNumerico()
        Me.cboClasse6 = New System.Windows.Forms.ComboBox()
        Me.cboClasse5 = New System.Windows.Forms.ComboBox()
        Me.cboClasse4 = New System.Windows.Forms.ComboBox()
        Me.cboClasse3 = New System.Windows.Forms.ComboBox()
        Me.cboClasse2 = New System.Windows.Forms.ComboBox()
        Me.cboClasse1 = New System.Windows.Forms.ComboBox()
        Me.lblPeriodoTariffario = New System.Windows.Forms.Label()
        Me.lblImporto = New System.Windows.Forms.Label()
        Me.lblTestoClasse9 = New System.Windows.Forms.Label()
        Me.lblTestoClasse1 = New System.Windows.Forms.Label()
        Me.lblClasse9c = New System.Windows.Forms.Label()
        Me.lblClasse9b = New System.Windows.Forms.Label()
        Me.lblClasse9a = New System.Windows.Forms.Label()
        Me.lblClasse1g = New System.Windows.Forms.Label()
        Me.lblClasse1f = New System.Windows.Forms.Label()
        Me.lblClasse1a = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fraM5.SuspendLayout()
        Me.fraMaggiorazioni.SuspendLayout()
        Me.fraM4.SuspendLayout()
        Me.fraM3.SuspendLayout()
        Me.fraM2.SuspendLayout()
        Me.fraM1.SuspendLayout()
        Me.fraImporti.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.fraIMPORTICALCOLI.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCOS
        '
        Me.lblCOS.BackColor = System.Drawing.Color.Gold
        Me.lblCOS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblCOS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOS.ForeColor = System.Drawing.Color.Maroon
        Me.lblCOS.Location = New System.Drawing.Point(0, 484)
        Me.lblCOS.Name = "lblCOS"
        Me.lblCOS.Size = New System.Drawing.Size(777, 40)
        Me.lblCOS.TabIndex = 73
        Me.lblCOS.Text = "Se si desidera il calcolo dell'onorario per REVISIONE CALCOLO STABILITÁ occorre f" & _
            "ornire i relativi dati prima di premere il pulsante PROCEDI"
        Me.lblCOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(22, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(733, 408)
        Me.TabControl1.TabIndex = 82
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.fraImporti)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(725, 381)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "DATI GENERALI"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.fraMaggiorazioni)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(360, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 350)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MAGGIORAZIONI E RIDUZIONI"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fraM5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 260)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 70)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SU ONORARIO TOTALE"
        '
        'fraM5
        '
        Me.fraM5.BackColor = System.Drawing.Color.Transparent
        Me.fraM5.Controls.Add(Me.cdMaggiorazione5)
        Me.fraM5.Controls.Add(Me.lblMaggiorazioni5)
        Me.fraM5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraM5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraM5.Location = New System.Drawing.Point(8, 16)
        Me.fraM5.Name = "fraM5"
        Me.fraM5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraM5.Size = New System.Drawing.Size(305, 44)
        Me.fraM5.TabIndex = 10
        Me.fraM5.TabStop = False
        '
        'cdMaggiorazione5
        '
        Me.cdMaggiorazione5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazione5.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazione5.ConsentiZero = True
        Me.cdMaggiorazione5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazione5.Location = New System.Drawing.Point(8, 15)
        Me.cdMaggiorazione5.MantieniColore = False
        Me.cdMaggiorazione5.Multiline = True
        Me.cdMaggiorazione5.Name = "cdMaggiorazione5"
        Me.cdMaggiorazione5.NumeroCifreDecimali = 2
        Me.cdMaggiorazione5.SempreDecimali = False
        Me.cdMaggiorazione5.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazione5.TabIndex = 20
        Me.cdMaggiorazione5.Text = "0,00"
        Me.cdMaggiorazione5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazione5.Valore = 0.0R
        Me.cdMaggiorazione5.ValoreMassimo = 1000000000000.0R
        Me.cdMaggiorazione5.ValoreMinimo = -1000000000000.0R
        '
        'lblMaggiorazioni5
        '
        Me.lblMaggiorazioni5.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazioni5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazioni5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazioni5.ForeColor = System.Drawing.Color.Blue
        Me.lblMaggiorazioni5.Location = New System.Drawing.Point(107, 20)
        Me.lblMaggiorazioni5.Name = "lblMaggiorazioni5"
        Me.lblMaggiorazioni5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazioni5.Size = New System.Drawing.Size(94, 20)
        Me.lblMaggiorazioni5.TabIndex = 11
        '
        'fraMaggiorazioni
        '
        Me.fraMaggiorazioni.BackColor = System.Drawing.Color.Transparent
        Me.fraMaggiorazioni.Controls.Add(Me.fraM4)
        Me.fraMaggiorazioni.Controls.Add(Me.fraM3)
        Me.fraMaggiorazioni.Controls.Add(Me.fraM2)
        Me.fraMaggiorazioni.Controls.Add(Me.fraM1)
        Me.fraMaggiorazioni.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMaggiorazioni.ForeColor = System.Drawing.Color.Blue
        Me.fraMaggiorazioni.Location = New System.Drawing.Point(8, 26)
        Me.fraMaggiorazioni.Name = "fraMaggiorazioni"
        Me.fraMaggiorazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMaggiorazioni.Size = New System.Drawing.Size(320, 213)
        Me.fraMaggiorazioni.TabIndex = 24
        Me.fraMaggiorazioni.TabStop = False
        Me.fraMaggiorazioni.Text = "SU ONORARIO BASE"
        '
        'fraM4
        '
        Me.fraM4.BackColor = System.Drawing.Color.Transparent
        Me.fraM4.Controls.Add(Me.cdMaggiorazione4)
        Me.fraM4.Controls.Add(Me.lblMaggiorazioni4)
        Me.fraM4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraM4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraM4.Location = New System.Drawing.Point(8, 157)
        Me.fraM4.Name = "fraM4"
        Me.fraM4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraM4.Size = New System.Drawing.Size(305, 44)
        Me.fraM4.TabIndex = 8
        Me.fraM4.TabStop = False
        '
        'cdMaggiorazione4
        '
        Me.cdMaggiorazione4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazione4.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazione4.ConsentiZero = True
        Me.cdMaggiorazione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazione4.Location = New System.Drawing.Point(8, 15)
        Me.cdMaggiorazione4.MantieniColore = False
        Me.cdMaggiorazione4.Multiline = True
        Me.cdMaggiorazione4.Name = "cdMaggiorazione4"
        Me.cdMaggiorazione4.NumeroCifreDecimali = 2
        Me.cdMaggiorazione4.SempreDecimali = False
        Me.cdMaggiorazione4.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazione4.TabIndex = 19
        Me.cdMaggiorazione4.Text = "0,00"
        Me.cdMaggiorazione4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazione4.Valore = 0.0R
        Me.cdMaggiorazione4.ValoreMassimo = 1000000000000.0R
        Me.cdMaggiorazione4.ValoreMinimo = -1000000000000.0R
        '
        'lblMaggiorazioni4
        '
        Me.lblMaggiorazioni4.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazioni4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazioni4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazioni4.ForeColor = System.Drawing.Color.Blue
        Me.lblMaggiorazioni4.Location = New System.Drawing.Point(107, 20)
        Me.lblMaggiorazioni4.Name = "lblMaggiorazioni4"
        Me.lblMaggiorazioni4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazioni4.Size = New System.Drawing.Size(94, 20)
        Me.lblMaggiorazioni4.TabIndex = 9
        '
        'fraM3
        '
        Me.fraM3.BackColor = System.Drawing.Color.Transparent
        Me.fraM3.Controls.Add(Me.cdMaggiorazione3)
        Me.fraM3.Controls.Add(Me.lblMaggiorazioni3)
        Me.fraM3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraM3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraM3.Location = New System.Drawing.Point(8, 110)
        Me.fraM3.Name = "fraM3"
        Me.fraM3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraM3.Size = New System.Drawing.Size(305, 44)
        Me.fraM3.TabIndex = 6
        Me.fraM3.TabStop = False
        '
        'cdMaggiorazione3
        '
        Me.cdMaggiorazione3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazione3.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazione3.ConsentiZero = True
        Me.cdMaggiorazione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazione3.Location = New System.Drawing.Point(8, 15)
        Me.cdMaggiorazione3.MantieniColore = False
        Me.cdMaggiorazione3.Multiline = True
        Me.cdMaggiorazione3.Name = "cdMaggiorazione3"
        Me.cdMaggiorazione3.NumeroCifreDecimali = 2
        Me.cdMaggiorazione3.SempreDecimali = False
        Me.cdMaggiorazione3.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazione3.TabIndex = 18
        Me.cdMaggiorazione3.Text = "0,00"
        Me.cdMaggiorazione3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazione3.Valore = 0.0R
        Me.cdMaggiorazione3.ValoreMassimo = 1000000000000.0R
        Me.cdMaggiorazione3.ValoreMinimo = -1000000000000.0R
        '
        'lblMaggiorazioni3
        '
        Me.lblMaggiorazioni3.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazioni3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazioni3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazioni3.ForeColor = System.Drawing.Color.Blue
        Me.lblMaggiorazioni3.Location = New System.Drawing.Point(107, 20)
        Me.lblMaggiorazioni3.Name = "lblMaggiorazioni3"
        Me.lblMaggiorazioni3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazioni3.Size = New System.Drawing.Size(93, 20)
        Me.lblMaggiorazioni3.TabIndex = 7
        '
        'fraM2
        '
        Me.fraM2.BackColor = System.Drawing.Color.Transparent
        Me.fraM2.Controls.Add(Me.cdMaggiorazione2)
        Me.fraM2.Controls.Add(Me.lblMaggiorazioni2)
        Me.fraM2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraM2.Location = New System.Drawing.Point(8, 64)
        Me.fraM2.Name = "fraM2"
        Me.fraM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraM2.Size = New System.Drawing.Size(305, 44)
        Me.fraM2.TabIndex = 4
        Me.fraM2.TabStop = False
        '
        'cdMaggiorazione2
        '
        Me.cdMaggiorazione2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazione2.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazione2.ConsentiZero = True
        Me.cdMaggiorazione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazione2.Location = New System.Drawing.Point(8, 15)
        Me.cdMaggiorazione2.MantieniColore = False
        Me.cdMaggiorazione2.Multiline = True
        Me.cdMaggiorazione2.Name = "cdMaggiorazione2"
        Me.cdMaggiorazione2.NumeroCifreDecimali = 2
        Me.cdMaggiorazione2.SempreDecimali = False
        Me.cdMaggiorazione2.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazione2.TabIndex = 17
        Me.cdMaggiorazione2.Text = "0,00"
        Me.cdMaggiorazione2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazione2.Valore = 0.0R
        Me.cdMaggiorazione2.ValoreMassimo = 1000000000000.0R
        Me.cdMaggiorazione2.ValoreMinimo = -1000000000000.0R
        '
        'lblMaggiorazioni2
        '
        Me.lblMaggiorazioni2.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazioni2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazioni2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazioni2.ForeColor = System.Drawing.Color.Blue
        Me.lblMaggiorazioni2.Location = New System.Drawing.Point(107, 20)
        Me.lblMaggiorazioni2.Name = "lblMaggiorazioni2"
        Me.lblMaggiorazioni2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazioni2.Size = New System.Drawing.Size(94, 20)
        Me.lblMaggiorazioni2.TabIndex = 5
        '
        'fraM1
        '
        Me.fraM1.BackColor = System.Drawing.Color.Transparent
        Me.fraM1.Controls.Add(Me.cdMaggiorazione1)
        Me.fraM1.Controls.Add(Me.lblMaggiorazioni1)
        Me.fraM1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraM1.Location = New System.Drawing.Point(8, 17)
        Me.fraM1.Name = "fraM1"
        Me.fraM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraM1.Size = New System.Drawing.Size(305, 44)
        Me.fraM1.TabIndex = 2
        Me.fraM1.TabStop = False
        '
        'cdMaggiorazione1
        '
        Me.cdMaggiorazione1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazione1.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazione1.ConsentiZero = True
        Me.cdMaggiorazione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazione1.Location = New System.Drawing.Point(8, 15)
        Me.cdMaggiorazione1.MantieniColore = False
        Me.cdMaggiorazione1.Multiline = True
        Me.cdMaggiorazione1.Name = "cdMaggiorazione1"
        Me.cdMaggiorazione1.NumeroCifreDecimali = 2
        Me.cdMaggiorazione1.SempreDecimali = False
        Me.cdMaggiorazione1.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazione1.TabIndex = 4
        Me.cdMaggiorazione1.Text = "0,00"
        Me.cdMaggiorazione1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazione1.Valore = 0.0R
        Me.cdMaggiorazione1.ValoreMassimo = 1000000000000.0R
        Me.cdMaggiorazione1.ValoreMinimo = -1000000000000.0R
        '
        'lblMaggiorazioni1
        '
        Me.lblMaggiorazioni1.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazioni1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazioni1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazioni1.ForeColor = System.Drawing.Color.Blue
        Me.lblMaggiorazioni1.Location = New System.Drawing.Point(107, 20)
        Me.lblMaggiorazioni1.Name = "lblMaggiorazioni1"
        Me.lblMaggiorazioni1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazioni1.Size = New System.Drawing.Size(94, 20)
        Me.lblMaggiorazioni1.TabIndex = 3
        '
        'fraImporti
        '
        Me.fraImporti.BackColor = System.Drawing.Color.Transparent
        Me.fraImporti.Controls.Add(Me.cdImportoCollaudo)
        Me.fraImporti.Controls.Add(Me.cboTariffa)
        Me.fraImporti.Controls.Add(Me.lblPeriodoTariffarioOrdine)
        Me.fraImporti.Controls.Add(Me.lblImportoCollaudo)
        Me.fraImporti.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraImporti.ForeColor = System.Drawing.Color.Blue
        Me.fraImporti.Location = New System.Drawing.Point(8, 16)
        Me.fraImporti.Name = "fraImporti"
        Me.fraImporti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraImporti.Size = New System.Drawing.Size(340, 350)
        Me.fraImporti.TabIndex = 23
        Me.fraImporti.TabStop = False
        Me.fraImporti.Text = "STRUTTURE COLLAUDATE"
        '
        'cdImportoCollaudo
        '
        Me.cdImportoCollaudo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoCollaudo.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoCollaudo.ConsentiZero = True
        Me.cdImportoCollaudo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoCollaudo.Location = New System.Drawing.Point(48, 56)
        Me.cdImportoCollaudo.MantieniColore = False
        Me.cdImportoCollaudo.Multiline = True
        Me.cdImportoCollaudo.Name = "cdImportoCollaudo"
        Me.cdImportoCollaudo.NumeroCifreDecimali = 2
        Me.cdImportoCollaudo.SempreDecimali = False
        Me.cdImportoCollaudo.Size = New System.Drawing.Size(200, 23)
        Me.cdImportoCollaudo.TabIndex = 62
        Me.cdImportoCollaudo.Text = "0,00"
        Me.cdImportoCollaudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoCollaudo.Valore = 0.0R
        Me.cdImportoCollaudo.ValoreMassimo = 1000000000000.0R
        Me.cdImportoCollaudo.ValoreMinimo = 0.0R
        '
        'cboTariffa
        '
        Me.cboTariffa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTariffa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTariffa.Location = New System.Drawing.Point(16, 122)
        Me.cboTariffa.Name = "cboTariffa"
        Me.cboTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTariffa.Size = New System.Drawing.Size(272, 28)
        Me.cboTariffa.TabIndex = 14
        '
        'lblPeriodoTariffarioOrdine
        '
        Me.lblPeriodoTariffarioOrdine.BackColor = System.Drawing.Color.Transparent
        Me.lblPeriodoTariffarioOrdine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeriodoTariffarioOrdine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodoTariffarioOrdine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeriodoTariffarioOrdine.Location = New System.Drawing.Point(86, 97)
        Me.lblPeriodoTariffarioOrdine.Name = "lblPeriodoTariffarioOrdine"
        Me.lblPeriodoTariffarioOrdine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeriodoTariffarioOrdine.Size = New System.Drawing.Size(139, 19)
        Me.lblPeriodoTariffarioOrdine.TabIndex = 61
        Me.lblPeriodoTariffarioOrdine.Text = "Periodo  Tariffario"
        '
        'lblImportoCollaudo
        '
        Me.lblImportoCollaudo.BackColor = System.Drawing.Color.Transparent
        Me.lblImportoCollaudo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblImportoCollaudo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportoCollaudo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblImportoCollaudo.Location = New System.Drawing.Point(78, 29)
        Me.lblImportoCollaudo.Name = "lblImportoCollaudo"
        Me.lblImportoCollaudo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblImportoCollaudo.Size = New System.Drawing.Size(140, 19)
        Me.lblImportoCollaudo.TabIndex = 60
        Me.lblImportoCollaudo.Text = "Importo"
        Me.lblImportoCollaudo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.fraIMPORTICALCOLI)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(725, 381)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "REVISIONE CALCOLI STABILITÁ"
        '
        'fraIMPORTICALCOLI
        '
        Me.fraIMPORTICALCOLI.BackColor = System.Drawing.Color.AliceBlue
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto6)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto5)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto4)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto3)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto2)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.BoxTesto1)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse6)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse5)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse4)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse2)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse3)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cdImportoClasse1)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse6)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse5)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse4)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse3)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse2)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.cboClasse1)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblPeriodoTariffario)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblImporto)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblTestoClasse9)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblTestoClasse1)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse9c)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse9b)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse9a)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse1g)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse1f)
        Me.fraIMPORTICALCOLI.Controls.Add(Me.lblClasse1a)
        Me.fraIMPORTICALCOLI.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraIMPORTICALCOLI.ForeColor = System.Drawing.Color.Blue
        Me.fraIMPORTICALCOLI.Location = New System.Drawing.Point(12, 8)
        Me.fraIMPORTICALCOLI.Name = "fraIMPORTICALCOLI"
        Me.fraIMPORTICALCOLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraIMPORTICALCOLI.Size = New System.Drawing.Size(695, 360)
        Me.fraIMPORTICALCOLI.TabIndex = 26
        Me.fraIMPORTICALCOLI.TabStop = False
        Me.fraIMPORTICALCOLI.Text = "IMPORTI NELLE CLASSI"
        '
        'BoxTesto6
        '
        Me.BoxTesto6.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto6.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTesto6.Location = New System.Drawing.Point(40, 310)
        Me.BoxTesto6.MantieniColore = False
        Me.BoxTesto6.Multiline = True
        Me.BoxTesto6.Name = "BoxTesto6"
        Me.BoxTesto6.Prestazioni = ""
        Me.BoxTesto6.ReadOnly = True
        Me.BoxTesto6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto6.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto6.TabIndex = 77
        Me.BoxTesto6.Text = "Gallerie, opere sotterranee e subacquee, fondazioni speciali."
        Me.BoxTesto6.TipoDiTesto = ""
        '
        'BoxTesto5
        '
        Me.BoxTesto5.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto5.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTesto5.Location = New System.Drawing.Point(40, 265)
        Me.BoxTesto5.MantieniColore = False
        Me.BoxTesto5.Multiline = True
        Me.BoxTesto5.Name = "BoxTesto5"
        Me.BoxTesto5.Prestazioni = ""
        Me.BoxTesto5.ReadOnly = True
        Me.BoxTesto5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto5.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto5.TabIndex = 76
        Me.BoxTesto5.Text = "Dighe, conche. elevatori.  Ponti di ferro.  Opere  metalliche  di tipo speciale di " & _
            "notevole importanza costruttiva e richiedenti calcolazioni particolari."
        Me.BoxTesto5.TipoDiTesto = ""
        '
        'BoxTesto4
        '
        Me.BoxTesto4.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto4.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTesto4.Location = New System.Drawing.Point(40, 220)
        Me.BoxTesto4.MantieniColore = False
        Me.BoxTesto4.Multiline = True
        Me.BoxTesto4.Name = "BoxTesto4"
        Me.BoxTesto4.Prestazioni = ""
        Me.BoxTesto4.ReadOnly = True
        Me.BoxTesto4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto4.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto4.TabIndex = 75
        Me.BoxTesto4.Text = "Ponti di muratura o di legname, costruzioni ed edifici per opere idrauliche, stru" & _
            "tture in legno o metallo di tipo ordinari."
        Me.BoxTesto4.TipoDiTesto = ""
        '
        'BoxTesto3
        '
        Me.BoxTesto3.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto3.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTesto3.Location = New System.Drawing.Point(40, 150)
        Me.BoxTesto3.MantieniColore = False
        Me.BoxTesto3.Multiline = True
        Me.BoxTesto3.Name = "BoxTesto3"
        Me.BoxTesto3.Prestazioni = ""
        Me.BoxTesto3.ReadOnly = True
        Me.BoxTesto3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto3.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto3.TabIndex = 74
        Me.BoxTesto3.Text = "Strutture o parti di strutture in  cemento armato  richiedente speciale studio te" & _
            "cnico, ivi comprese le strutture antisismiche."
        Me.BoxTesto3.TipoDiTesto = ""
        '
        'BoxTesto2
        '
        Me.BoxTesto2.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto2.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTesto2.Location = New System.Drawing.Point(40, 105)
        Me.BoxTesto2.MantieniColore = False
        Me.BoxTesto2.Multiline = True
        Me.BoxTesto2.Name = "BoxTesto2"
        Me.BoxTesto2.Prestazioni = ""
        Me.BoxTesto2.ReadOnly = True
        Me.BoxTesto2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto2.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto2.TabIndex = 73
        Me.BoxTesto2.Text = "Struture o parti di strutture complesse in cemento armato."
        Me.BoxTesto2.TipoDiTesto = ""
        '
        'BoxTesto1
        '
        Me.BoxTesto1.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxTesto1.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxTesto1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.BoxTesto1.Location = New System.Drawing.Point(40, 60)
        Me.BoxTesto1.MantieniColore = False
        Me.BoxTesto1.Multiline = True
        Me.BoxTesto1.Name = "BoxTesto1"
        Me.BoxTesto1.Prestazioni = ""
        Me.BoxTesto1.ReadOnly = True
        Me.BoxTesto1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxTesto1.Size = New System.Drawing.Size(312, 40)
        Me.BoxTesto1.TabIndex = 72
        Me.BoxTesto1.Text = resources.GetString("BoxTesto1.Text")
        Me.BoxTesto1.TipoDiTesto = ""
        '
        'cdImportoClasse6
        '
        Me.cdImportoClasse6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse6.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse6.ConsentiZero = True
        Me.cdImportoClasse6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse6.Location = New System.Drawing.Point(376, 320)
        Me.cdImportoClasse6.MantieniColore = True
        Me.cdImportoClasse6.Multiline = True
        Me.cdImportoClasse6.Name = "cdImportoClasse6"
        Me.cdImportoClasse6.NumeroCifreDecimali = 2
        Me.cdImportoClasse6.SempreDecimali = False
        Me.cdImportoClasse6.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse6.TabIndex = 71
        Me.cdImportoClasse6.Text = "0,00"
        Me.cdImportoClasse6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse6.Valore = 0.0R
        Me.cdImportoClasse6.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse6.ValoreMinimo = 0.0R
        '
        'cdImportoClasse5
        '
        Me.cdImportoClasse5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse5.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse5.ConsentiZero = True
        Me.cdImportoClasse5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse5.Location = New System.Drawing.Point(376, 275)
        Me.cdImportoClasse5.MantieniColore = True
        Me.cdImportoClasse5.Multiline = True
        Me.cdImportoClasse5.Name = "cdImportoClasse5"
        Me.cdImportoClasse5.NumeroCifreDecimali = 2
        Me.cdImportoClasse5.SempreDecimali = False
        Me.cdImportoClasse5.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse5.TabIndex = 70
        Me.cdImportoClasse5.Text = "0,00"
        Me.cdImportoClasse5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse5.Valore = 0.0R
        Me.cdImportoClasse5.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse5.ValoreMinimo = 0.0R
        '
        'cdImportoClasse4
        '
        Me.cdImportoClasse4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse4.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse4.ConsentiZero = True
        Me.cdImportoClasse4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse4.Location = New System.Drawing.Point(376, 230)
        Me.cdImportoClasse4.MantieniColore = True
        Me.cdImportoClasse4.Multiline = True
        Me.cdImportoClasse4.Name = "cdImportoClasse4"
        Me.cdImportoClasse4.NumeroCifreDecimali = 2
        Me.cdImportoClasse4.SempreDecimali = False
        Me.cdImportoClasse4.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse4.TabIndex = 69
        Me.cdImportoClasse4.Text = "0,00"
        Me.cdImportoClasse4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse4.Valore = 0.0R
        Me.cdImportoClasse4.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse4.ValoreMinimo = 0.0R
        '
        'cdImportoClasse2
        '
        Me.cdImportoClasse2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse2.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse2.ConsentiZero = True
        Me.cdImportoClasse2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse2.Location = New System.Drawing.Point(376, 115)
        Me.cdImportoClasse2.MantieniColore = True
        Me.cdImportoClasse2.Multiline = True
        Me.cdImportoClasse2.Name = "cdImportoClasse2"
        Me.cdImportoClasse2.NumeroCifreDecimali = 2
        Me.cdImportoClasse2.SempreDecimali = False
        Me.cdImportoClasse2.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse2.TabIndex = 68
        Me.cdImportoClasse2.Text = "0,00"
        Me.cdImportoClasse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse2.Valore = 0.0R
        Me.cdImportoClasse2.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse2.ValoreMinimo = 0.0R
        '
        'cdImportoClasse3
        '
        Me.cdImportoClasse3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse3.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse3.ConsentiZero = True
        Me.cdImportoClasse3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse3.Location = New System.Drawing.Point(376, 160)
        Me.cdImportoClasse3.MantieniColore = True
        Me.cdImportoClasse3.Multiline = True
        Me.cdImportoClasse3.Name = "cdImportoClasse3"
        Me.cdImportoClasse3.NumeroCifreDecimali = 2
        Me.cdImportoClasse3.SempreDecimali = False
        Me.cdImportoClasse3.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse3.TabIndex = 67
        Me.cdImportoClasse3.Text = "0,00"
        Me.cdImportoClasse3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse3.Valore = 0.0R
        Me.cdImportoClasse3.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse3.ValoreMinimo = 0.0R
        '
        'cdImportoClasse1
        '
        Me.cdImportoClasse1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoClasse1.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoClasse1.ConsentiZero = True
        Me.cdImportoClasse1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoClasse1.Location = New System.Drawing.Point(376, 70)
        Me.cdImportoClasse1.MantieniColore = True
        Me.cdImportoClasse1.Multiline = True
        Me.cdImportoClasse1.Name = "cdImportoClasse1"
        Me.cdImportoClasse1.NumeroCifreDecimali = 2
        Me.cdImportoClasse1.SempreDecimali = False
        Me.cdImportoClasse1.Size = New System.Drawing.Size(144, 22)
        Me.cdImportoClasse1.TabIndex = 66
        Me.cdImportoClasse1.Text = "0,00"
        Me.cdImportoClasse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoClasse1.Valore = 0.0R
        Me.cdImportoClasse1.ValoreMassimo = 1000000000000.0R
        Me.cdImportoClasse1.ValoreMinimo = 0.0R
        '
        'cboClasse6
        '
        Me.cboClasse6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse6.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse6.Location = New System.Drawing.Point(534, 320)
        Me.cboClasse6.Name = "cboClasse6"
        Me.cboClasse6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse6.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse6.TabIndex = 51
        '
        'cboClasse5
        '
        Me.cboClasse5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse5.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse5.Location = New System.Drawing.Point(534, 275)
        Me.cboClasse5.Name = "cboClasse5"
        Me.cboClasse5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse5.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse5.TabIndex = 50
        '
        'cboClasse4
        '
        Me.cboClasse4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse4.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse4.Location = New System.Drawing.Point(534, 230)
        Me.cboClasse4.Name = "cboClasse4"
        Me.cboClasse4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse4.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse4.TabIndex = 49
        '
        'cboClasse3
        '
        Me.cboClasse3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse3.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse3.Location = New System.Drawing.Point(534, 160)
        Me.cboClasse3.Name = "cboClasse3"
        Me.cboClasse3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse3.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse3.TabIndex = 48
        '
        'cboClasse2
        '
        Me.cboClasse2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse2.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse2.Location = New System.Drawing.Point(534, 115)
        Me.cboClasse2.Name = "cboClasse2"
        Me.cboClasse2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse2.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse2.TabIndex = 47
        '
        'cboClasse1
        '
        Me.cboClasse1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse1.Items.AddRange(New Object() {"D.M. 11-giugno-1987", "D.M. 4-aprile-2001"})
        Me.cboClasse1.Location = New System.Drawing.Point(536, 72)
        Me.cboClasse1.Name = "cboClasse1"
        Me.cboClasse1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse1.Size = New System.Drawing.Size(140, 23)
        Me.cboClasse1.TabIndex = 46
        '
        'lblPeriodoTariffario
        '
        Me.lblPeriodoTariffario.BackColor = System.Drawing.Color.Transparent
        Me.lblPeriodoTariffario.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeriodoTariffario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodoTariffario.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeriodoTariffario.Location = New System.Drawing.Point(532, 40)
        Me.lblPeriodoTariffario.Name = "lblPeriodoTariffario"
        Me.lblPeriodoTariffario.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeriodoTariffario.Size = New System.Drawing.Size(140, 19)
        Me.lblPeriodoTariffario.TabIndex = 53
        Me.lblPeriodoTariffario.Text = "Periodo Tariffario"
        Me.lblPeriodoTariffario.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblImporto
        '
        Me.lblImporto.BackColor = System.Drawing.Color.Transparent
        Me.lblImporto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblImporto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblImporto.Location = New System.Drawing.Point(386, 40)
        Me.lblImporto.Name = "lblImporto"
        Me.lblImporto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblImporto.Size = New System.Drawing.Size(140, 19)
        Me.lblImporto.TabIndex = 52
        Me.lblImporto.Text = "Importo"
        Me.lblImporto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTestoClasse9
        '
        Me.lblTestoClasse9.BackColor = System.Drawing.Color.Transparent
        Me.lblTestoClasse9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestoClasse9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestoClasse9.ForeColor = System.Drawing.Color.Crimson
        Me.lblTestoClasse9.Location = New System.Drawing.Point(16, 200)
        Me.lblTestoClasse9.Name = "lblTestoClasse9"
        Me.lblTestoClasse9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestoClasse9.Size = New System.Drawing.Size(355, 19)
        Me.lblTestoClasse9.TabIndex = 34
        Me.lblTestoClasse9.Text = "PONTI , MANUFATTI ISOLATI, STRUTTURE SPECIALI"
        '
        'lblTestoClasse1
        '
        Me.lblTestoClasse1.BackColor = System.Drawing.Color.Transparent
        Me.lblTestoClasse1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestoClasse1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestoClasse1.ForeColor = System.Drawing.Color.Crimson
        Me.lblTestoClasse1.Location = New System.Drawing.Point(16, 24)
        Me.lblTestoClasse1.Name = "lblTestoClasse1"
        Me.lblTestoClasse1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestoClasse1.Size = New System.Drawing.Size(336, 32)
        Me.lblTestoClasse1.TabIndex = 32
        Me.lblTestoClasse1.Text = "COSTRUZIONI RURALI , INDUSTRIALI , CIVILI , ARTISTICHE E DECORATIVE"
        '
        'lblClasse9c
        '
        Me.lblClasse9c.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse9c.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse9c.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse9c.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse9c.Location = New System.Drawing.Point(16, 310)
        Me.lblClasse9c.Name = "lblClasse9c"
        Me.lblClasse9c.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse9c.Size = New System.Drawing.Size(24, 40)
        Me.lblClasse9c.TabIndex = 31
        Me.lblClasse9c.Text = "9c"
        Me.lblClasse9c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClasse9b
        '
        Me.lblClasse9b.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse9b.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse9b.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse9b.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse9b.Location = New System.Drawing.Point(6, 265)
        Me.lblClasse9b.Name = "lblClasse9b"
        Me.lblClasse9b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse9b.Size = New System.Drawing.Size(34, 40)
        Me.lblClasse9b.TabIndex = 30
        Me.lblClasse9b.Text = "9b"
        Me.lblClasse9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClasse9a
        '
        Me.lblClasse9a.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse9a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse9a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse9a.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse9a.Location = New System.Drawing.Point(16, 220)
        Me.lblClasse9a.Name = "lblClasse9a"
        Me.lblClasse9a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse9a.Size = New System.Drawing.Size(24, 40)
        Me.lblClasse9a.TabIndex = 29
        Me.lblClasse9a.Text = "9a"
        Me.lblClasse9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClasse1g
        '
        Me.lblClasse1g.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse1g.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse1g.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse1g.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse1g.Location = New System.Drawing.Point(9, 150)
        Me.lblClasse1g.Name = "lblClasse1g"
        Me.lblClasse1g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse1g.Size = New System.Drawing.Size(31, 40)
        Me.lblClasse1g.TabIndex = 28
        Me.lblClasse1g.Text = "1g"
        Me.lblClasse1g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClasse1f
        '
        Me.lblClasse1f.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse1f.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse1f.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse1f.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse1f.Location = New System.Drawing.Point(16, 105)
        Me.lblClasse1f.Name = "lblClasse1f"
        Me.lblClasse1f.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse1f.Size = New System.Drawing.Size(24, 40)
        Me.lblClasse1f.TabIndex = 27
        Me.lblClasse1f.Text = "1f"
        Me.lblClasse1f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClasse1a
        '
        Me.lblClasse1a.BackColor = System.Drawing.Color.Transparent
        Me.lblClasse1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse1a.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse1a.ForeColor = System.Drawing.Color.Blue
        Me.lblClasse1a.Location = New System.Drawing.Point(16, 60)
        Me.lblClasse1a.Name = "lblClasse1a"
        Me.lblClasse1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse1a.Size = New System.Drawing.Size(24, 40)
        Me.lblClasse1a.TabIndex = 26
        Me.lblClasse1a.Text = "1a"
        Me.lblClasse1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(160, 438)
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
        'PIA_5_P_COS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(777, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblCOS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_COS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER COLLAUDO STATICO"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fraM5.ResumeLayout(False)
        Me.fraM5.PerformLayout()
        Me.fraMaggiorazioni.ResumeLayout(False)
        Me.fraM4.ResumeLayout(False)
        Me.fraM4.PerformLayout()
        Me.fraM3.ResumeLayout(False)
        Me.fraM3.PerformLayout()
        Me.fraM2.ResumeLayout(False)
        Me.fraM2.PerformLayout()
        Me.fraM1.ResumeLayout(False)
        Me.fraM1.PerformLayout()
        Me.fraImporti.ResumeLayout(False)
        Me.fraImporti.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.fraIMPORTICALCOLI.ResumeLayout(False)
        Me.fraIMPORTICALCOLI.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents lblCOS As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents fraM5 As System.Windows.Forms.GroupBox
	Friend WithEvents cdMaggiorazione5 As BoxNumerico.BoxNumerico
    Public WithEvents lblMaggiorazioni5 As System.Windows.Forms.Label
    Public WithEvents fraMaggiorazioni As System.Windows.Forms.GroupBox
    Public WithEvents fraM4 As System.Windows.Forms.GroupBox
	Friend WithEvents cdMaggiorazione4 As BoxNumerico.BoxNumerico
    Public WithEvents lblMaggiorazioni4 As System.Windows.Forms.Label
    Public WithEvents fraM3 As System.Windows.Forms.GroupBox
	Friend WithEvents cdMaggiorazione3 As BoxNumerico.BoxNumerico
    Public WithEvents lblMaggiorazioni3 As System.Windows.Forms.Label
    Public WithEvents fraM2 As System.Windows.Forms.GroupBox
	Friend WithEvents cdMaggiorazione2 As BoxNumerico.BoxNumerico
    Public WithEvents lblMaggiorazioni2 As System.Windows.Forms.Label
    Public WithEvents fraM1 As System.Windows.Forms.GroupBox
	Friend WithEvents cdMaggiorazione1 As BoxNumerico.BoxNumerico
    Public WithEvents lblMaggiorazioni1 As System.Windows.Forms.Label
    Public WithEvents fraImporti As System.Windows.Forms.GroupBox
	Friend WithEvents cdImportoCollaudo As BoxNumerico.BoxNumerico
    Public WithEvents cboTariffa As System.Windows.Forms.ComboBox
    Public WithEvents lblPeriodoTariffarioOrdine As System.Windows.Forms.Label
    Public WithEvents lblImportoCollaudo As System.Windows.Forms.Label
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents fraIMPORTICALCOLI As System.Windows.Forms.GroupBox
	Friend WithEvents cdImportoClasse6 As BoxNumerico.BoxNumerico
	Friend WithEvents cdImportoClasse5 As BoxNumerico.BoxNumerico
	Friend WithEvents cdImportoClasse4 As BoxNumerico.BoxNumerico
	Friend WithEvents cdImportoClasse2 As BoxNumerico.BoxNumerico
	Friend WithEvents cdImportoClasse3 As BoxNumerico.BoxNumerico
	Friend WithEvents cdImportoClasse1 As BoxNumerico.BoxNumerico
    Public WithEvents cboClasse6 As System.Windows.Forms.ComboBox
    Public WithEvents cboClasse5 As System.Windows.Forms.ComboBox
    Public WithEvents cboClasse4 As System.Windows.Forms.ComboBox
    Public WithEvents cboClasse3 As System.Windows.Forms.ComboBox
    Public WithEvents cboClasse2 As System.Windows.Forms.ComboBox
    Public WithEvents cboClasse1 As System.Windows.Forms.ComboBox
    Public WithEvents lblPeriodoTariffario As System.Windows.Forms.Label
    Public WithEvents lblImporto As System.Windows.Forms.Label
    Public WithEvents lblTestoClasse9 As System.Windows.Forms.Label
    Public WithEvents lblTestoClasse1 As System.Windows.Forms.Label
    Public WithEvents lblClasse9c As System.Windows.Forms.Label
    Public WithEvents lblClasse9b As System.Windows.Forms.Label
    Public WithEvents lblClasse9a As System.Windows.Forms.Label
    Public WithEvents lblClasse1g As System.Windows.Forms.Label
    Public WithEvents lblClasse1f As System.Windows.Forms.Label
    Public WithEvents lblClasse1a As System.Windows.Forms.Label
    Friend WithEvents BoxTesto1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto6 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto5 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
#End Region
End Class
