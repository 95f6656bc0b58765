<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_4_1_Percentuali
	Inherits System.Windows.Forms.Form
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.Label1 = New System.Windows.Forms.Label
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.cmdESCI = New System.Windows.Forms.Button
    Me.FraPERCENTUALE = New System.Windows.Forms.GroupBox
    Me.Percentuale2 = New System.Windows.Forms.TextBox
    Me.Percentuale1 = New System.Windows.Forms.TextBox
    Me.lblSULRESTANTEIMPORTO = New System.Windows.Forms.Label
    Me.lblSU5MLD = New System.Windows.Forms.Label
    Me.cmdCALCOLA = New System.Windows.Forms.Button
    Me.fraImportoE = New System.Windows.Forms.GroupBox
    Me.cdImporto = New BoxNumerico.BoxNumerico
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.ClasseCategoria1 = New ClasseCategoria.ClasseCategoria
    Me.cboTARIFFA = New System.Windows.Forms.ComboBox
    Me.llblPERIODOTARIFFARIO = New System.Windows.Forms.Label
    Me.TabPage2 = New System.Windows.Forms.TabPage
    Me.fraCRITERICALCOLO = New System.Windows.Forms.GroupBox
    Me.CriterioCA_2 = New Opzione.opzione
    Me.CriterioCA_1 = New Opzione.opzione
    Me.TabPage3 = New System.Windows.Forms.TabPage
    Me.Label2 = New System.Windows.Forms.Label
    Me.Panel1.SuspendLayout()
    Me.FraPERCENTUALE.SuspendLayout()
    Me.fraImportoE.SuspendLayout()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.TabPage2.SuspendLayout()
    Me.fraCRITERICALCOLO.SuspendLayout()
    Me.TabPage3.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Gold
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Maroon
    Me.Label1.Location = New System.Drawing.Point(0, 334)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(730, 24)
    Me.Label1.TabIndex = 75
    Me.Label1.Text = "Label1"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
    Me.Panel1.Controls.Add(Me.FraPERCENTUALE)
    Me.Panel1.Controls.Add(Me.cmdCALCOLA)
    Me.Panel1.Controls.Add(Me.fraImportoE)
    Me.Panel1.Location = New System.Drawing.Point(450, 35)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(270, 230)
    Me.Panel1.TabIndex = 74
    '
    'cmdESCI
    '
    Me.cmdESCI.BackColor = System.Drawing.Color.Gainsboro
    Me.cmdESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdESCI.ForeColor = System.Drawing.Color.DarkViolet
    Me.cmdESCI.Location = New System.Drawing.Point(516, 284)
    Me.cmdESCI.Name = "cmdESCI"
    Me.cmdESCI.Size = New System.Drawing.Size(140, 30)
    Me.cmdESCI.TabIndex = 67
    Me.cmdESCI.Text = "ESCI"
    Me.cmdESCI.UseVisualStyleBackColor = False
    '
    'FraPERCENTUALE
    '
    Me.FraPERCENTUALE.BackColor = System.Drawing.Color.AliceBlue
    Me.FraPERCENTUALE.Controls.Add(Me.Percentuale2)
    Me.FraPERCENTUALE.Controls.Add(Me.Percentuale1)
    Me.FraPERCENTUALE.Controls.Add(Me.lblSULRESTANTEIMPORTO)
    Me.FraPERCENTUALE.Controls.Add(Me.lblSU5MLD)
    Me.FraPERCENTUALE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FraPERCENTUALE.ForeColor = System.Drawing.Color.Maroon
    Me.FraPERCENTUALE.Location = New System.Drawing.Point(12, 120)
    Me.FraPERCENTUALE.Name = "FraPERCENTUALE"
    Me.FraPERCENTUALE.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.FraPERCENTUALE.Size = New System.Drawing.Size(250, 100)
    Me.FraPERCENTUALE.TabIndex = 43
    Me.FraPERCENTUALE.TabStop = False
    Me.FraPERCENTUALE.Text = "PERCENTUALE"
    '
    'Percentuale2
    '
    Me.Percentuale2.AcceptsReturn = True
    Me.Percentuale2.BackColor = System.Drawing.Color.LightSkyBlue
    Me.Percentuale2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Percentuale2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Percentuale2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Percentuale2.Location = New System.Drawing.Point(136, 64)
    Me.Percentuale2.MaxLength = 0
    Me.Percentuale2.Name = "Percentuale2"
    Me.Percentuale2.ReadOnly = True
    Me.Percentuale2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Percentuale2.Size = New System.Drawing.Size(96, 23)
    Me.Percentuale2.TabIndex = 31
    Me.Percentuale2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Percentuale1
    '
    Me.Percentuale1.AcceptsReturn = True
    Me.Percentuale1.BackColor = System.Drawing.Color.LightSkyBlue
    Me.Percentuale1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Percentuale1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Percentuale1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Percentuale1.Location = New System.Drawing.Point(136, 24)
    Me.Percentuale1.MaxLength = 0
    Me.Percentuale1.Name = "Percentuale1"
    Me.Percentuale1.ReadOnly = True
    Me.Percentuale1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Percentuale1.Size = New System.Drawing.Size(96, 23)
    Me.Percentuale1.TabIndex = 29
    Me.Percentuale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblSULRESTANTEIMPORTO
    '
    Me.lblSULRESTANTEIMPORTO.BackColor = System.Drawing.Color.Transparent
    Me.lblSULRESTANTEIMPORTO.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSULRESTANTEIMPORTO.ForeColor = System.Drawing.Color.Maroon
    Me.lblSULRESTANTEIMPORTO.Location = New System.Drawing.Point(11, 56)
    Me.lblSULRESTANTEIMPORTO.Name = "lblSULRESTANTEIMPORTO"
    Me.lblSULRESTANTEIMPORTO.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSULRESTANTEIMPORTO.Size = New System.Drawing.Size(100, 32)
    Me.lblSULRESTANTEIMPORTO.TabIndex = 30
    Me.lblSULRESTANTEIMPORTO.Text = "sul restante importo"
    Me.lblSULRESTANTEIMPORTO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSU5MLD
    '
    Me.lblSU5MLD.BackColor = System.Drawing.Color.Transparent
    Me.lblSU5MLD.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSU5MLD.ForeColor = System.Drawing.Color.Maroon
    Me.lblSU5MLD.Location = New System.Drawing.Point(16, 16)
    Me.lblSU5MLD.Name = "lblSU5MLD"
    Me.lblSU5MLD.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSU5MLD.Size = New System.Drawing.Size(100, 32)
    Me.lblSU5MLD.TabIndex = 28
    Me.lblSU5MLD.Text = "su 2.582.284,49"
    Me.lblSU5MLD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmdCALCOLA
    '
    Me.cmdCALCOLA.BackColor = System.Drawing.Color.Gainsboro
    Me.cmdCALCOLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdCALCOLA.ForeColor = System.Drawing.Color.DarkBlue
    Me.cmdCALCOLA.Location = New System.Drawing.Point(66, 80)
    Me.cmdCALCOLA.Name = "cmdCALCOLA"
    Me.cmdCALCOLA.Size = New System.Drawing.Size(140, 30)
    Me.cmdCALCOLA.TabIndex = 68
    Me.cmdCALCOLA.Text = "CALCOLA"
    Me.cmdCALCOLA.UseVisualStyleBackColor = False
    '
    'fraImportoE
    '
    Me.fraImportoE.BackColor = System.Drawing.Color.AliceBlue
    Me.fraImportoE.Controls.Add(Me.cdImporto)
    Me.fraImportoE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraImportoE.ForeColor = System.Drawing.Color.MediumBlue
    Me.fraImportoE.Location = New System.Drawing.Point(12, 16)
    Me.fraImportoE.Name = "fraImportoE"
    Me.fraImportoE.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraImportoE.Size = New System.Drawing.Size(250, 50)
    Me.fraImportoE.TabIndex = 42
    Me.fraImportoE.TabStop = False
    Me.fraImportoE.Text = "IMPORTO "
    '
    'cdImporto
    '
    Me.cdImporto.BackColor = System.Drawing.Color.LightSkyBlue
    Me.cdImporto.ColoreFocus = System.Drawing.Color.Ivory
    Me.cdImporto.ConsentiZero = True
    Me.cdImporto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cdImporto.Location = New System.Drawing.Point(48, 20)
    Me.cdImporto.MantieniColore = False
    Me.cdImporto.Multiline = True
    Me.cdImporto.Name = "cdImporto"
    Me.cdImporto.NumeroCifreDecimali = 2
    Me.cdImporto.SempreDecimali = False
    Me.cdImporto.Size = New System.Drawing.Size(144, 23)
    Me.cdImporto.TabIndex = 24
    Me.cdImporto.Text = "0,00"
    Me.cdImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.cdImporto.Valore = 0
    Me.cdImporto.ValoreMassimo = 1000000000000
    Me.cdImporto.ValoreMinimo = 0
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabControl1.ItemSize = New System.Drawing.Size(98, 19)
    Me.TabControl1.Location = New System.Drawing.Point(5, 14)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(430, 300)
    Me.TabControl1.TabIndex = 73
    '
    'TabPage1
    '
    Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
    Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TabPage1.Controls.Add(Me.ClasseCategoria1)
    Me.TabPage1.Controls.Add(Me.cboTARIFFA)
    Me.TabPage1.Controls.Add(Me.llblPERIODOTARIFFARIO)
    Me.TabPage1.Location = New System.Drawing.Point(4, 23)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Size = New System.Drawing.Size(422, 273)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Tabella A"
    '
    'ClasseCategoria1
    '
    Me.ClasseCategoria1.BackColor = System.Drawing.Color.Transparent
    Me.ClasseCategoria1.Categoria = "e"
    Me.ClasseCategoria1.Classe = "C"
    Me.ClasseCategoria1.ClasseCategoria = "C/e"
    Me.ClasseCategoria1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ClasseCategoria1.ForeColor = System.Drawing.Color.MediumBlue
    Me.ClasseCategoria1.Location = New System.Drawing.Point(15, 56)
    Me.ClasseCategoria1.Name = "ClasseCategoria1"
    Me.ClasseCategoria1.Size = New System.Drawing.Size(400, 168)
    Me.ClasseCategoria1.TabIndex = 9
    '
    'cboTARIFFA
    '
    Me.cboTARIFFA.BackColor = System.Drawing.Color.LightSkyBlue
    Me.cboTARIFFA.Cursor = System.Windows.Forms.Cursors.Default
    Me.cboTARIFFA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboTARIFFA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboTARIFFA.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cboTARIFFA.Items.AddRange(New Object() {"1 - Tariffa L. 143/49 - D.M. 1965 ( dal 18/03/65 al 18/12/71 )", "2 - Tariffa L. 143 - D.M. 1971 ( dal 19/12/71 al 05/05/76 )", "3 - Tariffa L. 143 - D.M. 1976 ( dal 06/05/76 al 18/07/81 )", "4 - Tariffa L. 143 - D.M. 1981 ( dal 19/07/81 al 30/06/87 )", "5 - Tariffa L. 143 - D.M. 1987 ( dopo lo 01/07/87 )", "6 - Tariffa D.M. 4-4-2001"})
    Me.cboTARIFFA.Location = New System.Drawing.Point(8, 24)
    Me.cboTARIFFA.Name = "cboTARIFFA"
    Me.cboTARIFFA.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cboTARIFFA.Size = New System.Drawing.Size(400, 21)
    Me.cboTARIFFA.TabIndex = 8
    '
    'llblPERIODOTARIFFARIO
    '
    Me.llblPERIODOTARIFFARIO.BackColor = System.Drawing.Color.Transparent
    Me.llblPERIODOTARIFFARIO.Cursor = System.Windows.Forms.Cursors.Default
    Me.llblPERIODOTARIFFARIO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.llblPERIODOTARIFFARIO.ForeColor = System.Drawing.Color.MediumBlue
    Me.llblPERIODOTARIFFARIO.Location = New System.Drawing.Point(152, 8)
    Me.llblPERIODOTARIFFARIO.Name = "llblPERIODOTARIFFARIO"
    Me.llblPERIODOTARIFFARIO.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.llblPERIODOTARIFFARIO.Size = New System.Drawing.Size(154, 15)
    Me.llblPERIODOTARIFFARIO.TabIndex = 7
    Me.llblPERIODOTARIFFARIO.Text = "PERIODO TARIFFARIO"
    '
    'TabPage2
    '
    Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
    Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TabPage2.Controls.Add(Me.fraCRITERICALCOLO)
    Me.TabPage2.Location = New System.Drawing.Point(4, 23)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Size = New System.Drawing.Size(422, 273)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Compensi Accessori"
    '
    'fraCRITERICALCOLO
    '
    Me.fraCRITERICALCOLO.BackColor = System.Drawing.Color.AliceBlue
    Me.fraCRITERICALCOLO.Controls.Add(Me.CriterioCA_2)
    Me.fraCRITERICALCOLO.Controls.Add(Me.CriterioCA_1)
    Me.fraCRITERICALCOLO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraCRITERICALCOLO.ForeColor = System.Drawing.Color.MediumBlue
    Me.fraCRITERICALCOLO.Location = New System.Drawing.Point(27, 79)
    Me.fraCRITERICALCOLO.Name = "fraCRITERICALCOLO"
    Me.fraCRITERICALCOLO.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraCRITERICALCOLO.Size = New System.Drawing.Size(368, 88)
    Me.fraCRITERICALCOLO.TabIndex = 35
    Me.fraCRITERICALCOLO.TabStop = False
    Me.fraCRITERICALCOLO.Text = "Criterio di calcolo"
    '
    'CriterioCA_2
    '
    Me.CriterioCA_2.ColoreEvidenza = System.Drawing.Color.Maroon
    Me.CriterioCA_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CriterioCA_2.ForeColor = System.Drawing.Color.Blue
    Me.CriterioCA_2.Location = New System.Drawing.Point(8, 56)
    Me.CriterioCA_2.Name = "CriterioCA_2"
    Me.CriterioCA_2.Size = New System.Drawing.Size(336, 24)
    Me.CriterioCA_2.TabIndex = 20
    Me.CriterioCA_2.Text = "Secondo  D.M.  4-4-2001"
    '
    'CriterioCA_1
    '
    Me.CriterioCA_1.ColoreEvidenza = System.Drawing.Color.Maroon
    Me.CriterioCA_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CriterioCA_1.ForeColor = System.Drawing.Color.Blue
    Me.CriterioCA_1.Location = New System.Drawing.Point(8, 24)
    Me.CriterioCA_1.Name = "CriterioCA_1"
    Me.CriterioCA_1.Size = New System.Drawing.Size(336, 24)
    Me.CriterioCA_1.TabIndex = 19
    Me.CriterioCA_1.Text = "Secondo File Personalizzato in CONFIGURAZIONE"
    '
    'TabPage3
    '
    Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
    Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TabPage3.Controls.Add(Me.Label2)
    Me.TabPage3.Location = New System.Drawing.Point(4, 23)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Size = New System.Drawing.Size(422, 273)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "D.M. 140/2012"
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(59, 101)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(300, 20)
    Me.Label2.TabIndex = 0
    Me.Label2.Text = "Compenso di liquidazione giudiziale "
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'PIA_4_1_Percentuali
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.SteelBlue
    Me.ClientSize = New System.Drawing.Size(730, 358)
    Me.ControlBox = False
    Me.Controls.Add(Me.cmdESCI)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.TabControl1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.HelpButton = True
    Me.Name = "PIA_4_1_Percentuali"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "CALCOLO PERCENTUALI"
    Me.Panel1.ResumeLayout(False)
    Me.FraPERCENTUALE.ResumeLayout(False)
    Me.FraPERCENTUALE.PerformLayout()
    Me.fraImportoE.ResumeLayout(False)
    Me.fraImportoE.PerformLayout()
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.TabPage2.ResumeLayout(False)
    Me.fraCRITERICALCOLO.ResumeLayout(False)
    Me.TabPage3.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents cmdESCI As System.Windows.Forms.Button
  Public WithEvents FraPERCENTUALE As System.Windows.Forms.GroupBox
  Public WithEvents Percentuale2 As System.Windows.Forms.TextBox
  Public WithEvents Percentuale1 As System.Windows.Forms.TextBox
  Public WithEvents lblSULRESTANTEIMPORTO As System.Windows.Forms.Label
  Public WithEvents lblSU5MLD As System.Windows.Forms.Label
  Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
  Public WithEvents fraImportoE As System.Windows.Forms.GroupBox
  Friend WithEvents cdImporto As BoxNumerico.BoxNumerico
  Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
  Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
  Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
  Public WithEvents cboTARIFFA As System.Windows.Forms.ComboBox
  Public WithEvents llblPERIODOTARIFFARIO As System.Windows.Forms.Label
  Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
  Public WithEvents fraCRITERICALCOLO As System.Windows.Forms.GroupBox
  Friend WithEvents CriterioCA_2 As Opzione.opzione
  Friend WithEvents CriterioCA_1 As Opzione.opzione
  Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
  Friend WithEvents Label2 As System.Windows.Forms.Label
#End Region
End Class
