<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_INF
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_INF))
        Me.lblInBasso = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.rtfLOTTI = New System.Windows.Forms.RichTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cboTariffa = New System.Windows.Forms.ComboBox
        Me.lblTariffa = New System.Windows.Forms.Label
        Me.lblClasse = New System.Windows.Forms.Label
        Me.cboClasse = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PrestazioniLS = New System.Windows.Forms.Button
        Me.PrestazioniLV = New System.Windows.Forms.Button
        Me.LabelLA = New System.Windows.Forms.Label
        Me.N5 = New BoxNumerico.BoxNumerico
        Me.N3 = New BoxNumerico.BoxNumerico
        Me.N2 = New BoxNumerico.BoxNumerico
        Me.LabelLV = New System.Windows.Forms.Label
        Me.LabelLS = New System.Windows.Forms.Label
        Me.PrestazioniLP = New System.Windows.Forms.Button
        Me.LabelLP = New System.Windows.Forms.Label
        Me.LabelLD = New System.Windows.Forms.Label
        Me.N4 = New BoxNumerico.BoxNumerico
        Me.PrestazioniLD = New System.Windows.Forms.Button
        Me.N1 = New BoxNumerico.BoxNumerico
        Me.lblLOTTO = New System.Windows.Forms.Label
        Me.ELIMINA = New System.Windows.Forms.Button
        Me.SUCCESSIVO = New System.Windows.Forms.Button
        Me.PRECEDENTE = New System.Windows.Forms.Button
        Me.lblClasseGeo = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInBasso
        '
        Me.lblInBasso.BackColor = System.Drawing.Color.Gold
        Me.lblInBasso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInBasso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInBasso.ForeColor = System.Drawing.Color.Maroon
        Me.lblInBasso.Location = New System.Drawing.Point(0, 474)
        Me.lblInBasso.Name = "lblInBasso"
        Me.lblInBasso.Size = New System.Drawing.Size(890, 30)
        Me.lblInBasso.TabIndex = 9
        Me.lblInBasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.rtfLOTTI)
        Me.Panel3.Location = New System.Drawing.Point(516, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 432)
        Me.Panel3.TabIndex = 106
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 35)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Lotti inseriti in parcella"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rtfLOTTI
        '
        Me.rtfLOTTI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtfLOTTI.BackColor = System.Drawing.Color.Gainsboro
        Me.rtfLOTTI.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfLOTTI.Location = New System.Drawing.Point(5, 35)
        Me.rtfLOTTI.Name = "rtfLOTTI"
        Me.rtfLOTTI.ReadOnly = True
        Me.rtfLOTTI.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtfLOTTI.Size = New System.Drawing.Size(350, 389)
        Me.rtfLOTTI.TabIndex = 78
        Me.rtfLOTTI.Text = ""
        Me.rtfLOTTI.WordWrap = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.cboTariffa)
        Me.Panel1.Controls.Add(Me.lblTariffa)
        Me.Panel1.Controls.Add(Me.lblClasse)
        Me.Panel1.Controls.Add(Me.cboClasse)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.lblLOTTO)
        Me.Panel1.Controls.Add(Me.ELIMINA)
        Me.Panel1.Controls.Add(Me.SUCCESSIVO)
        Me.Panel1.Controls.Add(Me.PRECEDENTE)
        Me.Panel1.Controls.Add(Me.lblClasseGeo)
        Me.Panel1.Location = New System.Drawing.Point(12, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(496, 376)
        Me.Panel1.TabIndex = 105
        '
        'cboTariffa
        '
        Me.cboTariffa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTariffa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTariffa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTariffa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTariffa.Location = New System.Drawing.Point(128, 112)
        Me.cboTariffa.Name = "cboTariffa"
        Me.cboTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTariffa.Size = New System.Drawing.Size(312, 22)
        Me.cboTariffa.TabIndex = 105
        '
        'lblTariffa
        '
        Me.lblTariffa.AutoSize = True
        Me.lblTariffa.BackColor = System.Drawing.Color.Transparent
        Me.lblTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTariffa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTariffa.ForeColor = System.Drawing.Color.Navy
        Me.lblTariffa.Location = New System.Drawing.Point(40, 88)
        Me.lblTariffa.Name = "lblTariffa"
        Me.lblTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTariffa.Size = New System.Drawing.Size(144, 16)
        Me.lblTariffa.TabIndex = 106
        Me.lblTariffa.Text = "PERIODO TARIFFARIO"
        '
        'lblClasse
        '
        Me.lblClasse.BackColor = System.Drawing.Color.Gainsboro
        Me.lblClasse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblClasse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasse.ForeColor = System.Drawing.Color.Crimson
        Me.lblClasse.Location = New System.Drawing.Point(248, 40)
        Me.lblClasse.Name = "lblClasse"
        Me.lblClasse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasse.Size = New System.Drawing.Size(192, 40)
        Me.lblClasse.TabIndex = 104
        '
        'cboClasse
        '
        Me.cboClasse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboClasse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClasse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClasse.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClasse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboClasse.Items.AddRange(New Object() {"1", "2"})
        Me.cboClasse.Location = New System.Drawing.Point(200, 40)
        Me.cboClasse.Name = "cboClasse"
        Me.cboClasse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboClasse.Size = New System.Drawing.Size(41, 31)
        Me.cboClasse.TabIndex = 103
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.PrestazioniLP)
        Me.GroupBox1.Controls.Add(Me.LabelLP)
        Me.GroupBox1.Controls.Add(Me.LabelLD)
        Me.GroupBox1.Controls.Add(Me.N4)
        Me.GroupBox1.Controls.Add(Me.PrestazioniLD)
        Me.GroupBox1.Controls.Add(Me.N1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(36, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 192)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IMPORTI"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.PrestazioniLS)
        Me.GroupBox2.Controls.Add(Me.PrestazioniLV)
        Me.GroupBox2.Controls.Add(Me.LabelLA)
        Me.GroupBox2.Controls.Add(Me.N5)
        Me.GroupBox2.Controls.Add(Me.N3)
        Me.GroupBox2.Controls.Add(Me.N2)
        Me.GroupBox2.Controls.Add(Me.LabelLV)
        Me.GroupBox2.Controls.Add(Me.LabelLS)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(408, 104)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Perizia"
        '
        'PrestazioniLS
        '
        Me.PrestazioniLS.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrestazioniLS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioniLS.ForeColor = System.Drawing.Color.Navy
        Me.PrestazioniLS.Location = New System.Drawing.Point(288, 48)
        Me.PrestazioniLS.Name = "PrestazioniLS"
        Me.PrestazioniLS.Size = New System.Drawing.Size(107, 23)
        Me.PrestazioniLS.TabIndex = 40
        Me.PrestazioniLS.Text = "PRESTAZIONI"
        Me.PrestazioniLS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrestazioniLS.UseVisualStyleBackColor = False
        '
        'PrestazioniLV
        '
        Me.PrestazioniLV.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrestazioniLV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioniLV.ForeColor = System.Drawing.Color.Navy
        Me.PrestazioniLV.Location = New System.Drawing.Point(288, 24)
        Me.PrestazioniLV.Name = "PrestazioniLV"
        Me.PrestazioniLV.Size = New System.Drawing.Size(107, 23)
        Me.PrestazioniLV.TabIndex = 41
        Me.PrestazioniLV.Text = "PRESTAZIONI"
        Me.PrestazioniLV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrestazioniLV.UseVisualStyleBackColor = False
        '
        'LabelLA
        '
        Me.LabelLA.BackColor = System.Drawing.Color.Transparent
        Me.LabelLA.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLA.ForeColor = System.Drawing.Color.Navy
        Me.LabelLA.Location = New System.Drawing.Point(0, 72)
        Me.LabelLA.Name = "LabelLA"
        Me.LabelLA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLA.Size = New System.Drawing.Size(168, 22)
        Me.LabelLA.TabIndex = 44
        Me.LabelLA.Text = "LAVORI SOPPRESSI"
        Me.LabelLA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N5
        '
        Me.N5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N5.ColoreFocus = System.Drawing.Color.Ivory
        Me.N5.ConsentiZero = True
        Me.N5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N5.Location = New System.Drawing.Point(176, 72)
        Me.N5.MantieniColore = False
        Me.N5.Multiline = True
        Me.N5.Name = "N5"
        Me.N5.NumeroCifreDecimali = 2
        Me.N5.SempreDecimali = False
        Me.N5.Size = New System.Drawing.Size(110, 23)
        Me.N5.TabIndex = 43
        Me.N5.Text = "0,00"
        Me.N5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N5.Valore = 0
        Me.N5.ValoreMassimo = 1000000000000.0
        Me.N5.ValoreMinimo = 0
        '
        'N3
        '
        Me.N3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N3.ColoreFocus = System.Drawing.Color.Ivory
        Me.N3.ConsentiZero = True
        Me.N3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N3.Location = New System.Drawing.Point(176, 24)
        Me.N3.MantieniColore = False
        Me.N3.Multiline = True
        Me.N3.Name = "N3"
        Me.N3.NumeroCifreDecimali = 2
        Me.N3.SempreDecimali = False
        Me.N3.Size = New System.Drawing.Size(110, 23)
        Me.N3.TabIndex = 39
        Me.N3.Text = "0,00"
        Me.N3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N3.Valore = 0
        Me.N3.ValoreMassimo = 1000000000000.0
        Me.N3.ValoreMinimo = 0
        '
        'N2
        '
        Me.N2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N2.ColoreFocus = System.Drawing.Color.Ivory
        Me.N2.ConsentiZero = True
        Me.N2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N2.Location = New System.Drawing.Point(176, 48)
        Me.N2.MantieniColore = False
        Me.N2.Multiline = True
        Me.N2.Name = "N2"
        Me.N2.NumeroCifreDecimali = 2
        Me.N2.SempreDecimali = False
        Me.N2.Size = New System.Drawing.Size(110, 23)
        Me.N2.TabIndex = 38
        Me.N2.Text = "0,00"
        Me.N2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N2.Valore = 0
        Me.N2.ValoreMassimo = 1000000000000.0
        Me.N2.ValoreMinimo = 0
        '
        'LabelLV
        '
        Me.LabelLV.BackColor = System.Drawing.Color.Transparent
        Me.LabelLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLV.ForeColor = System.Drawing.Color.Navy
        Me.LabelLV.Location = New System.Drawing.Point(0, 24)
        Me.LabelLV.Name = "LabelLV"
        Me.LabelLV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLV.Size = New System.Drawing.Size(168, 22)
        Me.LabelLV.TabIndex = 37
        Me.LabelLV.Text = "LAVORI VARIATI"
        Me.LabelLV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelLS
        '
        Me.LabelLS.BackColor = System.Drawing.Color.Transparent
        Me.LabelLS.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLS.ForeColor = System.Drawing.Color.Navy
        Me.LabelLS.Location = New System.Drawing.Point(0, 48)
        Me.LabelLS.Name = "LabelLS"
        Me.LabelLS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLS.Size = New System.Drawing.Size(168, 22)
        Me.LabelLS.TabIndex = 36
        Me.LabelLS.Text = "LAVORI SUPPLETIVI"
        Me.LabelLS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrestazioniLP
        '
        Me.PrestazioniLP.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrestazioniLP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioniLP.ForeColor = System.Drawing.Color.Navy
        Me.PrestazioniLP.Location = New System.Drawing.Point(296, 24)
        Me.PrestazioniLP.Name = "PrestazioniLP"
        Me.PrestazioniLP.Size = New System.Drawing.Size(107, 23)
        Me.PrestazioniLP.TabIndex = 35
        Me.PrestazioniLP.Text = "PRESTAZIONI"
        Me.PrestazioniLP.UseVisualStyleBackColor = False
        '
        'LabelLP
        '
        Me.LabelLP.BackColor = System.Drawing.Color.Transparent
        Me.LabelLP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLP.ForeColor = System.Drawing.Color.Navy
        Me.LabelLP.Location = New System.Drawing.Point(16, 24)
        Me.LabelLP.Name = "LabelLP"
        Me.LabelLP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLP.Size = New System.Drawing.Size(168, 22)
        Me.LabelLP.TabIndex = 33
        Me.LabelLP.Text = "LAVORI DI PROGETTO"
        Me.LabelLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelLD
        '
        Me.LabelLD.BackColor = System.Drawing.Color.Transparent
        Me.LabelLD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLD.ForeColor = System.Drawing.Color.Navy
        Me.LabelLD.Location = New System.Drawing.Point(16, 48)
        Me.LabelLD.Name = "LabelLD"
        Me.LabelLD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLD.Size = New System.Drawing.Size(168, 22)
        Me.LabelLD.TabIndex = 34
        Me.LabelLD.Text = "LAVORI DIRETTI"
        Me.LabelLD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N4
        '
        Me.N4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N4.ColoreFocus = System.Drawing.Color.Ivory
        Me.N4.ConsentiZero = True
        Me.N4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N4.Location = New System.Drawing.Point(184, 48)
        Me.N4.MantieniColore = False
        Me.N4.Multiline = True
        Me.N4.Name = "N4"
        Me.N4.NumeroCifreDecimali = 2
        Me.N4.SempreDecimali = False
        Me.N4.Size = New System.Drawing.Size(110, 23)
        Me.N4.TabIndex = 29
        Me.N4.Text = "0,00"
        Me.N4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N4.Valore = 0
        Me.N4.ValoreMassimo = 1000000000000.0
        Me.N4.ValoreMinimo = 0
        '
        'PrestazioniLD
        '
        Me.PrestazioniLD.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrestazioniLD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioniLD.ForeColor = System.Drawing.Color.Navy
        Me.PrestazioniLD.Location = New System.Drawing.Point(296, 48)
        Me.PrestazioniLD.Name = "PrestazioniLD"
        Me.PrestazioniLD.Size = New System.Drawing.Size(107, 23)
        Me.PrestazioniLD.TabIndex = 42
        Me.PrestazioniLD.Text = "PRESTAZIONI"
        Me.PrestazioniLD.UseVisualStyleBackColor = False
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N1.ColoreFocus = System.Drawing.Color.Ivory
        Me.N1.ConsentiZero = True
        Me.N1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N1.Location = New System.Drawing.Point(184, 24)
        Me.N1.MantieniColore = False
        Me.N1.Multiline = True
        Me.N1.Name = "N1"
        Me.N1.NumeroCifreDecimali = 2
        Me.N1.SempreDecimali = False
        Me.N1.Size = New System.Drawing.Size(110, 23)
        Me.N1.TabIndex = 28
        Me.N1.Text = "0,00"
        Me.N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N1.Valore = 0
        Me.N1.ValoreMassimo = 1000000000000.0
        Me.N1.ValoreMinimo = 0
        '
        'lblLOTTO
        '
        Me.lblLOTTO.BackColor = System.Drawing.Color.DarkGray
        Me.lblLOTTO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLOTTO.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLOTTO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOTTO.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblLOTTO.Location = New System.Drawing.Point(30, 0)
        Me.lblLOTTO.Name = "lblLOTTO"
        Me.lblLOTTO.Size = New System.Drawing.Size(436, 28)
        Me.lblLOTTO.TabIndex = 101
        Me.lblLOTTO.Text = "LOTTO"
        Me.lblLOTTO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELIMINA
        '
        Me.ELIMINA.BackColor = System.Drawing.Color.MistyRose
        Me.ELIMINA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ELIMINA.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ELIMINA.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ELIMINA.ForeColor = System.Drawing.Color.Navy
        Me.ELIMINA.Image = CType(resources.GetObject("ELIMINA.Image"), System.Drawing.Image)
        Me.ELIMINA.Location = New System.Drawing.Point(30, 348)
        Me.ELIMINA.Name = "ELIMINA"
        Me.ELIMINA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ELIMINA.Size = New System.Drawing.Size(436, 28)
        Me.ELIMINA.TabIndex = 100
        Me.ELIMINA.UseVisualStyleBackColor = False
        '
        'SUCCESSIVO
        '
        Me.SUCCESSIVO.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SUCCESSIVO.Dock = System.Windows.Forms.DockStyle.Right
        Me.SUCCESSIVO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUCCESSIVO.ForeColor = System.Drawing.Color.Crimson
        Me.SUCCESSIVO.Image = CType(resources.GetObject("SUCCESSIVO.Image"), System.Drawing.Image)
        Me.SUCCESSIVO.Location = New System.Drawing.Point(466, 0)
        Me.SUCCESSIVO.Name = "SUCCESSIVO"
        Me.SUCCESSIVO.Size = New System.Drawing.Size(30, 376)
        Me.SUCCESSIVO.TabIndex = 99
        Me.SUCCESSIVO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SUCCESSIVO.UseVisualStyleBackColor = False
        '
        'PRECEDENTE
        '
        Me.PRECEDENTE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRECEDENTE.Dock = System.Windows.Forms.DockStyle.Left
        Me.PRECEDENTE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRECEDENTE.ForeColor = System.Drawing.Color.Crimson
        Me.PRECEDENTE.Image = CType(resources.GetObject("PRECEDENTE.Image"), System.Drawing.Image)
        Me.PRECEDENTE.Location = New System.Drawing.Point(0, 0)
        Me.PRECEDENTE.Name = "PRECEDENTE"
        Me.PRECEDENTE.Size = New System.Drawing.Size(30, 376)
        Me.PRECEDENTE.TabIndex = 98
        Me.PRECEDENTE.UseVisualStyleBackColor = False
        '
        'lblClasseGeo
        '
        Me.lblClasseGeo.BackColor = System.Drawing.Color.Transparent
        Me.lblClasseGeo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClasseGeo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasseGeo.ForeColor = System.Drawing.Color.Navy
        Me.lblClasseGeo.Location = New System.Drawing.Point(40, 40)
        Me.lblClasseGeo.Name = "lblClasseGeo"
        Me.lblClasseGeo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClasseGeo.Size = New System.Drawing.Size(160, 16)
        Me.lblClasseGeo.TabIndex = 10
        Me.lblClasseGeo.Text = "CLASSE INFORMATICA"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(52, 423)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 107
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
        'PIA_5_P_INF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(890, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblInBasso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_INF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI INFORMATICHE"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInBasso As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rtfLOTTI As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents cboTariffa As System.Windows.Forms.ComboBox
    Public WithEvents lblTariffa As System.Windows.Forms.Label
    Public WithEvents lblClasse As System.Windows.Forms.Label
    Public WithEvents cboClasse As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PrestazioniLS As System.Windows.Forms.Button
    Friend WithEvents PrestazioniLV As System.Windows.Forms.Button
    Public WithEvents LabelLA As System.Windows.Forms.Label
    Friend WithEvents N5 As BoxNumerico.BoxNumerico
    Friend WithEvents N3 As BoxNumerico.BoxNumerico
    Friend WithEvents N2 As BoxNumerico.BoxNumerico
    Public WithEvents LabelLV As System.Windows.Forms.Label
    Friend WithEvents LabelLS As System.Windows.Forms.Label
    Friend WithEvents PrestazioniLP As System.Windows.Forms.Button
    Public WithEvents LabelLP As System.Windows.Forms.Label
    Public WithEvents LabelLD As System.Windows.Forms.Label
    Friend WithEvents N4 As BoxNumerico.BoxNumerico
    Friend WithEvents PrestazioniLD As System.Windows.Forms.Button
    Friend WithEvents N1 As BoxNumerico.BoxNumerico
    Friend WithEvents lblLOTTO As System.Windows.Forms.Label
    Public WithEvents ELIMINA As System.Windows.Forms.Button
    Friend WithEvents SUCCESSIVO As System.Windows.Forms.Button
    Friend WithEvents PRECEDENTE As System.Windows.Forms.Button
    Public WithEvents lblClasseGeo As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
