<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_PES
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_PES))
        Me.lblinBasso = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rtfLOTTI = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblPESdati1 = New System.Windows.Forms.Label()
        Me.lblMaggiorazione2 = New System.Windows.Forms.Label()
        Me.N4 = New BoxNumerico.BoxNumerico()
        Me.N5 = New BoxNumerico.BoxNumerico()
        Me.N6 = New BoxNumerico.BoxNumerico()
        Me.N7 = New BoxNumerico.BoxNumerico()
        Me.N8 = New BoxNumerico.BoxNumerico()
        Me.N9 = New BoxNumerico.BoxNumerico()
        Me.ClasseCategoria1 = New ClasseCategoria.ClasseCategoria()
        Me.cboTariffa = New System.Windows.Forms.ComboBox()
        Me.lblTariffa = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTIPOdiPerizia1 = New System.Windows.Forms.Label()
        Me.lblTIPOdiPerizia2 = New System.Windows.Forms.Label()
        Me.lblTipoDiPerizia = New System.Windows.Forms.Label()
        Me.N1 = New BoxNumerico.BoxNumerico()
        Me.N2 = New BoxNumerico.BoxNumerico()
        Me.N3 = New BoxNumerico.BoxNumerico()
        Me.lblLOTTO = New System.Windows.Forms.Label()
        Me.ELIMINA = New System.Windows.Forms.Button()
        Me.SUCCESSIVO = New System.Windows.Forms.Button()
        Me.PRECEDENTE = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblinBasso
        '
        Me.lblinBasso.BackColor = System.Drawing.Color.Gold
        Me.lblinBasso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblinBasso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinBasso.ForeColor = System.Drawing.Color.Maroon
        Me.lblinBasso.Location = New System.Drawing.Point(0, 434)
        Me.lblinBasso.Name = "lblinBasso"
        Me.lblinBasso.Size = New System.Drawing.Size(930, 30)
        Me.lblinBasso.TabIndex = 74
        Me.lblinBasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.rtfLOTTI)
        Me.Panel3.Location = New System.Drawing.Point(557, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 416)
        Me.Panel3.TabIndex = 109
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 30)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Lotti inseriti nel calcolo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.rtfLOTTI.Size = New System.Drawing.Size(350, 373)
        Me.rtfLOTTI.TabIndex = 78
        Me.rtfLOTTI.Text = ""
        Me.rtfLOTTI.WordWrap = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.ClasseCategoria1)
        Me.Panel1.Controls.Add(Me.cboTariffa)
        Me.Panel1.Controls.Add(Me.lblTariffa)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.lblLOTTO)
        Me.Panel1.Controls.Add(Me.ELIMINA)
        Me.Panel1.Controls.Add(Me.SUCCESSIVO)
        Me.Panel1.Controls.Add(Me.PRECEDENTE)
        Me.Panel1.Location = New System.Drawing.Point(13, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 344)
        Me.Panel1.TabIndex = 108
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblPESdati1)
        Me.GroupBox2.Controls.Add(Me.lblMaggiorazione2)
        Me.GroupBox2.Controls.Add(Me.N4)
        Me.GroupBox2.Controls.Add(Me.N5)
        Me.GroupBox2.Controls.Add(Me.N6)
        Me.GroupBox2.Controls.Add(Me.N7)
        Me.GroupBox2.Controls.Add(Me.N8)
        Me.GroupBox2.Controls.Add(Me.N9)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(272, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 136)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Percentuali di Maggiorazioni"
        '
        'lblPESdati1
        '
        Me.lblPESdati1.BackColor = System.Drawing.Color.Transparent
        Me.lblPESdati1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPESdati1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPESdati1.ForeColor = System.Drawing.Color.Navy
        Me.lblPESdati1.Location = New System.Drawing.Point(20, 24)
        Me.lblPESdati1.Name = "lblPESdati1"
        Me.lblPESdati1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPESdati1.Size = New System.Drawing.Size(80, 16)
        Me.lblPESdati1.TabIndex = 34
        Me.lblPESdati1.Text = "DIFFICOLTA'"
        Me.lblPESdati1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaggiorazione2
        '
        Me.lblMaggiorazione2.BackColor = System.Drawing.Color.Transparent
        Me.lblMaggiorazione2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaggiorazione2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaggiorazione2.ForeColor = System.Drawing.Color.Navy
        Me.lblMaggiorazione2.Location = New System.Drawing.Point(116, 24)
        Me.lblMaggiorazione2.Name = "lblMaggiorazione2"
        Me.lblMaggiorazione2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaggiorazione2.Size = New System.Drawing.Size(80, 16)
        Me.lblMaggiorazione2.TabIndex = 35
        Me.lblMaggiorazione2.Text = "art. 26"
        Me.lblMaggiorazione2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N4
        '
        Me.N4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N4.ColoreFocus = System.Drawing.Color.Ivory
        Me.N4.ConsentiZero = True
        Me.N4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N4.Location = New System.Drawing.Point(20, 48)
        Me.N4.MantieniColore = False
        Me.N4.Multiline = True
        Me.N4.Name = "N4"
        Me.N4.NumeroCifreDecimali = 2
        Me.N4.SempreDecimali = False
        Me.N4.Size = New System.Drawing.Size(80, 22)
        Me.N4.TabIndex = 40
        Me.N4.Text = "0,00"
        Me.N4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N4.Valore = 0.0R
        Me.N4.ValoreMassimo = 25.0R
        Me.N4.ValoreMinimo = 0.0R
        '
        'N5
        '
        Me.N5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N5.ColoreFocus = System.Drawing.Color.Ivory
        Me.N5.ConsentiZero = True
        Me.N5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N5.Location = New System.Drawing.Point(20, 70)
        Me.N5.MantieniColore = False
        Me.N5.Multiline = True
        Me.N5.Name = "N5"
        Me.N5.NumeroCifreDecimali = 2
        Me.N5.SempreDecimali = False
        Me.N5.Size = New System.Drawing.Size(80, 22)
        Me.N5.TabIndex = 41
        Me.N5.Text = "0,00"
        Me.N5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N5.Valore = 0.0R
        Me.N5.ValoreMassimo = 25.0R
        Me.N5.ValoreMinimo = 0.0R
        '
        'N6
        '
        Me.N6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N6.ColoreFocus = System.Drawing.Color.Ivory
        Me.N6.ConsentiZero = True
        Me.N6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N6.Location = New System.Drawing.Point(20, 92)
        Me.N6.MantieniColore = False
        Me.N6.Multiline = True
        Me.N6.Name = "N6"
        Me.N6.NumeroCifreDecimali = 2
        Me.N6.SempreDecimali = False
        Me.N6.Size = New System.Drawing.Size(80, 22)
        Me.N6.TabIndex = 42
        Me.N6.Text = "0,00"
        Me.N6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N6.Valore = 0.0R
        Me.N6.ValoreMassimo = 25.0R
        Me.N6.ValoreMinimo = 0.0R
        '
        'N7
        '
        Me.N7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N7.ColoreFocus = System.Drawing.Color.Ivory
        Me.N7.ConsentiZero = True
        Me.N7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N7.Location = New System.Drawing.Point(116, 48)
        Me.N7.MantieniColore = False
        Me.N7.Multiline = True
        Me.N7.Name = "N7"
        Me.N7.NumeroCifreDecimali = 2
        Me.N7.SempreDecimali = False
        Me.N7.Size = New System.Drawing.Size(80, 22)
        Me.N7.TabIndex = 43
        Me.N7.Text = "0,00"
        Me.N7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N7.Valore = 0.0R
        Me.N7.ValoreMassimo = 200.0R
        Me.N7.ValoreMinimo = 0.0R
        '
        'N8
        '
        Me.N8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N8.ColoreFocus = System.Drawing.Color.Ivory
        Me.N8.ConsentiZero = True
        Me.N8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N8.Location = New System.Drawing.Point(116, 70)
        Me.N8.MantieniColore = False
        Me.N8.Multiline = True
        Me.N8.Name = "N8"
        Me.N8.NumeroCifreDecimali = 2
        Me.N8.SempreDecimali = False
        Me.N8.Size = New System.Drawing.Size(80, 22)
        Me.N8.TabIndex = 44
        Me.N8.Text = "0,00"
        Me.N8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N8.Valore = 0.0R
        Me.N8.ValoreMassimo = 200.0R
        Me.N8.ValoreMinimo = 0.0R
        '
        'N9
        '
        Me.N9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N9.ColoreFocus = System.Drawing.Color.Ivory
        Me.N9.ConsentiZero = True
        Me.N9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N9.Location = New System.Drawing.Point(116, 92)
        Me.N9.MantieniColore = False
        Me.N9.Multiline = True
        Me.N9.Name = "N9"
        Me.N9.NumeroCifreDecimali = 2
        Me.N9.SempreDecimali = False
        Me.N9.Size = New System.Drawing.Size(80, 22)
        Me.N9.TabIndex = 45
        Me.N9.Text = "0,00"
        Me.N9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N9.Valore = 0.0R
        Me.N9.ValoreMassimo = 200.0R
        Me.N9.ValoreMinimo = 0.0R
        '
        'ClasseCategoria1
        '
        Me.ClasseCategoria1.BackColor = System.Drawing.Color.Transparent
        Me.ClasseCategoria1.Categoria = "a"
        Me.ClasseCategoria1.Classe = "1"
        Me.ClasseCategoria1.ClasseCategoria = "1/a"
        Me.ClasseCategoria1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasseCategoria1.ForeColor = System.Drawing.Color.Navy
        Me.ClasseCategoria1.Location = New System.Drawing.Point(72, 32)
        Me.ClasseCategoria1.Name = "ClasseCategoria1"
        Me.ClasseCategoria1.Size = New System.Drawing.Size(384, 80)
        Me.ClasseCategoria1.TabIndex = 107
        '
        'cboTariffa
        '
        Me.cboTariffa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTariffa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTariffa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTariffa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTariffa.Location = New System.Drawing.Point(72, 136)
        Me.cboTariffa.Name = "cboTariffa"
        Me.cboTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTariffa.Size = New System.Drawing.Size(384, 22)
        Me.cboTariffa.TabIndex = 105
        '
        'lblTariffa
        '
        Me.lblTariffa.AutoSize = True
        Me.lblTariffa.BackColor = System.Drawing.Color.Transparent
        Me.lblTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTariffa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTariffa.ForeColor = System.Drawing.Color.Navy
        Me.lblTariffa.Location = New System.Drawing.Point(72, 120)
        Me.lblTariffa.Name = "lblTariffa"
        Me.lblTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTariffa.Size = New System.Drawing.Size(144, 16)
        Me.lblTariffa.TabIndex = 106
        Me.lblTariffa.Text = "PERIODO TARIFFARIO"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblTIPOdiPerizia1)
        Me.GroupBox1.Controls.Add(Me.lblTIPOdiPerizia2)
        Me.GroupBox1.Controls.Add(Me.lblTipoDiPerizia)
        Me.GroupBox1.Controls.Add(Me.N1)
        Me.GroupBox1.Controls.Add(Me.N2)
        Me.GroupBox1.Controls.Add(Me.N3)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(48, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 136)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PERIZIA"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(96, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "IMPORTO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTIPOdiPerizia1
        '
        Me.lblTIPOdiPerizia1.BackColor = System.Drawing.Color.Transparent
        Me.lblTIPOdiPerizia1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTIPOdiPerizia1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIPOdiPerizia1.ForeColor = System.Drawing.Color.Navy
        Me.lblTIPOdiPerizia1.Location = New System.Drawing.Point(8, 48)
        Me.lblTIPOdiPerizia1.Name = "lblTIPOdiPerizia1"
        Me.lblTIPOdiPerizia1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTIPOdiPerizia1.Size = New System.Drawing.Size(85, 22)
        Me.lblTIPOdiPerizia1.TabIndex = 36
        Me.lblTIPOdiPerizia1.Text = "SOMMARIA"
        Me.lblTIPOdiPerizia1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTIPOdiPerizia2
        '
        Me.lblTIPOdiPerizia2.BackColor = System.Drawing.Color.Transparent
        Me.lblTIPOdiPerizia2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTIPOdiPerizia2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIPOdiPerizia2.ForeColor = System.Drawing.Color.Navy
        Me.lblTIPOdiPerizia2.Location = New System.Drawing.Point(8, 70)
        Me.lblTIPOdiPerizia2.Name = "lblTIPOdiPerizia2"
        Me.lblTIPOdiPerizia2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTIPOdiPerizia2.Size = New System.Drawing.Size(85, 22)
        Me.lblTIPOdiPerizia2.TabIndex = 37
        Me.lblTIPOdiPerizia2.Text = "PARTICOLAR."
        Me.lblTIPOdiPerizia2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTipoDiPerizia
        '
        Me.lblTipoDiPerizia.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoDiPerizia.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTipoDiPerizia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoDiPerizia.ForeColor = System.Drawing.Color.Navy
        Me.lblTipoDiPerizia.Location = New System.Drawing.Point(8, 92)
        Me.lblTipoDiPerizia.Name = "lblTipoDiPerizia"
        Me.lblTipoDiPerizia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTipoDiPerizia.Size = New System.Drawing.Size(85, 22)
        Me.lblTipoDiPerizia.TabIndex = 38
        Me.lblTipoDiPerizia.Text = "ANALITICA"
        Me.lblTipoDiPerizia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N1.ColoreFocus = System.Drawing.Color.Ivory
        Me.N1.ConsentiZero = True
        Me.N1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N1.Location = New System.Drawing.Point(96, 48)
        Me.N1.MantieniColore = False
        Me.N1.Multiline = True
        Me.N1.Name = "N1"
        Me.N1.NumeroCifreDecimali = 2
        Me.N1.SempreDecimali = False
        Me.N1.Size = New System.Drawing.Size(110, 22)
        Me.N1.TabIndex = 28
        Me.N1.Text = "0,00"
        Me.N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N1.Valore = 0.0R
        Me.N1.ValoreMassimo = 1.0E+12R
        Me.N1.ValoreMinimo = 0.0R
        '
        'N2
        '
        Me.N2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N2.ColoreFocus = System.Drawing.Color.Ivory
        Me.N2.ConsentiZero = True
        Me.N2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N2.Location = New System.Drawing.Point(96, 70)
        Me.N2.MantieniColore = False
        Me.N2.Multiline = True
        Me.N2.Name = "N2"
        Me.N2.NumeroCifreDecimali = 2
        Me.N2.SempreDecimali = False
        Me.N2.Size = New System.Drawing.Size(110, 22)
        Me.N2.TabIndex = 29
        Me.N2.Text = "0,00"
        Me.N2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N2.Valore = 0.0R
        Me.N2.ValoreMassimo = 1.0E+12R
        Me.N2.ValoreMinimo = 0.0R
        '
        'N3
        '
        Me.N3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N3.ColoreFocus = System.Drawing.Color.Ivory
        Me.N3.ConsentiZero = True
        Me.N3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N3.Location = New System.Drawing.Point(96, 92)
        Me.N3.MantieniColore = False
        Me.N3.Multiline = True
        Me.N3.Name = "N3"
        Me.N3.NumeroCifreDecimali = 2
        Me.N3.SempreDecimali = False
        Me.N3.Size = New System.Drawing.Size(110, 22)
        Me.N3.TabIndex = 39
        Me.N3.Text = "0,00"
        Me.N3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N3.Valore = 0.0R
        Me.N3.ValoreMassimo = 1.0E+12R
        Me.N3.ValoreMinimo = 0.0R
        '
        'lblLOTTO
        '
        Me.lblLOTTO.BackColor = System.Drawing.Color.Silver
        Me.lblLOTTO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLOTTO.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLOTTO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOTTO.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblLOTTO.Location = New System.Drawing.Point(30, 0)
        Me.lblLOTTO.Name = "lblLOTTO"
        Me.lblLOTTO.Size = New System.Drawing.Size(468, 28)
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
        Me.ELIMINA.Location = New System.Drawing.Point(30, 316)
        Me.ELIMINA.Name = "ELIMINA"
        Me.ELIMINA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ELIMINA.Size = New System.Drawing.Size(468, 28)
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
        Me.SUCCESSIVO.Location = New System.Drawing.Point(498, 0)
        Me.SUCCESSIVO.Name = "SUCCESSIVO"
        Me.SUCCESSIVO.Size = New System.Drawing.Size(30, 344)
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
        Me.PRECEDENTE.Size = New System.Drawing.Size(30, 344)
        Me.PRECEDENTE.TabIndex = 98
        Me.PRECEDENTE.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(91, 371)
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
        'PIA_5_P_PES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(930, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblinBasso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_PES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI PERIZIE ESTIMATIVE"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblinBasso As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rtfLOTTI As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents lblPESdati1 As System.Windows.Forms.Label
    Public WithEvents lblMaggiorazione2 As System.Windows.Forms.Label
    Friend WithEvents N4 As BoxNumerico.BoxNumerico
    Friend WithEvents N5 As BoxNumerico.BoxNumerico
    Friend WithEvents N6 As BoxNumerico.BoxNumerico
    Friend WithEvents N7 As BoxNumerico.BoxNumerico
    Friend WithEvents N8 As BoxNumerico.BoxNumerico
    Friend WithEvents N9 As BoxNumerico.BoxNumerico
    Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
    Public WithEvents cboTariffa As System.Windows.Forms.ComboBox
    Public WithEvents lblTariffa As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblTIPOdiPerizia1 As System.Windows.Forms.Label
    Public WithEvents lblTIPOdiPerizia2 As System.Windows.Forms.Label
    Public WithEvents lblTipoDiPerizia As System.Windows.Forms.Label
    Friend WithEvents N1 As BoxNumerico.BoxNumerico
    Friend WithEvents N2 As BoxNumerico.BoxNumerico
    Friend WithEvents N3 As BoxNumerico.BoxNumerico
    Friend WithEvents lblLOTTO As System.Windows.Forms.Label
    Public WithEvents ELIMINA As System.Windows.Forms.Button
    Friend WithEvents SUCCESSIVO As System.Windows.Forms.Button
    Friend WithEvents PRECEDENTE As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
