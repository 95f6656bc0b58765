<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_INC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_INC))
        Me.lblInBasso = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ELIMINA = New System.Windows.Forms.Button()
        Me.SUCCESSIVO = New System.Windows.Forms.Button()
        Me.PRECEDENTE = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rtfLOTTI = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ClasseCategoria1 = New ClasseCategoria.ClasseCategoria()
        Me.cboTariffa = New System.Windows.Forms.ComboBox()
        Me.lblTariffa = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.N4 = New BoxNumerico.BoxNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.N1 = New BoxNumerico.BoxNumerico()
        Me.lblLOTTO = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInBasso
        '
        Me.lblInBasso.BackColor = System.Drawing.Color.Gold
        Me.lblInBasso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInBasso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInBasso.ForeColor = System.Drawing.Color.Maroon
        Me.lblInBasso.Location = New System.Drawing.Point(0, 434)
        Me.lblInBasso.Name = "lblInBasso"
        Me.lblInBasso.Size = New System.Drawing.Size(890, 30)
        Me.lblInBasso.TabIndex = 85
        Me.lblInBasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInBasso.UseMnemonic = False
        '
        'ELIMINA
        '
        Me.ELIMINA.BackColor = System.Drawing.Color.MistyRose
        Me.ELIMINA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ELIMINA.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ELIMINA.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ELIMINA.ForeColor = System.Drawing.Color.Navy
        Me.ELIMINA.Image = CType(resources.GetObject("ELIMINA.Image"), System.Drawing.Image)
        Me.ELIMINA.Location = New System.Drawing.Point(30, 340)
        Me.ELIMINA.Name = "ELIMINA"
        Me.ELIMINA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ELIMINA.Size = New System.Drawing.Size(420, 28)
        Me.ELIMINA.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.ELIMINA, "Premere per Eliminare il lotto")
        Me.ELIMINA.UseVisualStyleBackColor = False
        '
        'SUCCESSIVO
        '
        Me.SUCCESSIVO.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SUCCESSIVO.Dock = System.Windows.Forms.DockStyle.Right
        Me.SUCCESSIVO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUCCESSIVO.ForeColor = System.Drawing.Color.Crimson
        Me.SUCCESSIVO.Image = CType(resources.GetObject("SUCCESSIVO.Image"), System.Drawing.Image)
        Me.SUCCESSIVO.Location = New System.Drawing.Point(450, 0)
        Me.SUCCESSIVO.Name = "SUCCESSIVO"
        Me.SUCCESSIVO.Size = New System.Drawing.Size(30, 368)
        Me.SUCCESSIVO.TabIndex = 99
        Me.SUCCESSIVO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.SUCCESSIVO, "Premere per accettare i dati del lotto e scorrere i lotti in avanti.")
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
        Me.PRECEDENTE.Size = New System.Drawing.Size(30, 368)
        Me.PRECEDENTE.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.PRECEDENTE, "Premere per accettare i dati del lotto e scorrere i lotti all'indietro.")
        Me.PRECEDENTE.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.rtfLOTTI)
        Me.Panel3.Location = New System.Drawing.Point(516, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 408)
        Me.Panel3.TabIndex = 108
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 30)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Lotti inseriti nel calcolo"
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
        Me.rtfLOTTI.Size = New System.Drawing.Size(350, 365)
        Me.rtfLOTTI.TabIndex = 78
        Me.rtfLOTTI.Text = ""
        Me.rtfLOTTI.WordWrap = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.ClasseCategoria1)
        Me.Panel1.Controls.Add(Me.cboTariffa)
        Me.Panel1.Controls.Add(Me.lblTariffa)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.lblLOTTO)
        Me.Panel1.Controls.Add(Me.ELIMINA)
        Me.Panel1.Controls.Add(Me.SUCCESSIVO)
        Me.Panel1.Controls.Add(Me.PRECEDENTE)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 368)
        Me.Panel1.TabIndex = 106
        '
        'ClasseCategoria1
        '
        Me.ClasseCategoria1.BackColor = System.Drawing.Color.LightGray
        Me.ClasseCategoria1.Categoria = "a"
        Me.ClasseCategoria1.Classe = "1"
        Me.ClasseCategoria1.ClasseCategoria = "1/a"
        Me.ClasseCategoria1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasseCategoria1.ForeColor = System.Drawing.Color.Navy
        Me.ClasseCategoria1.Location = New System.Drawing.Point(48, 32)
        Me.ClasseCategoria1.Name = "ClasseCategoria1"
        Me.ClasseCategoria1.Size = New System.Drawing.Size(384, 160)
        Me.ClasseCategoria1.TabIndex = 107
        '
        'cboTariffa
        '
        Me.cboTariffa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTariffa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTariffa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTariffa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTariffa.Location = New System.Drawing.Point(48, 216)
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
        Me.lblTariffa.Location = New System.Drawing.Point(48, 200)
        Me.lblTariffa.Name = "lblTariffa"
        Me.lblTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTariffa.Size = New System.Drawing.Size(144, 16)
        Me.lblTariffa.TabIndex = 106
        Me.lblTariffa.Text = "PERIODO TARIFFARIO"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.N4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.N1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(48, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 88)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IMPORTI"
        '
        'N4
        '
        Me.N4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N4.ColoreFocus = System.Drawing.Color.Ivory
        Me.N4.ConsentiZero = True
        Me.N4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N4.Location = New System.Drawing.Point(148, 49)
        Me.N4.MantieniColore = False
        Me.N4.Multiline = True
        Me.N4.Name = "N4"
        Me.N4.NumeroCifreDecimali = 2
        Me.N4.SempreDecimali = False
        Me.N4.Size = New System.Drawing.Size(110, 23)
        Me.N4.TabIndex = 38
        Me.N4.Text = "0,00"
        Me.N4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N4.Valore = 0R
        Me.N4.ValoreMassimo = 1000000000000.0R
        Me.N4.ValoreMinimo = 0R
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(12, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(135, 22)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "LAVORI ESEGUITI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(12, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(135, 22)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "LAVORI DI PROGETTO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N1.ColoreFocus = System.Drawing.Color.Ivory
        Me.N1.ConsentiZero = True
        Me.N1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N1.Location = New System.Drawing.Point(148, 25)
        Me.N1.MantieniColore = False
        Me.N1.Multiline = True
        Me.N1.Name = "N1"
        Me.N1.NumeroCifreDecimali = 2
        Me.N1.SempreDecimali = False
        Me.N1.Size = New System.Drawing.Size(110, 23)
        Me.N1.TabIndex = 28
        Me.N1.Text = "0,00"
        Me.N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N1.Valore = 0R
        Me.N1.ValoreMassimo = 1000000000000.0R
        Me.N1.ValoreMinimo = 0R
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
        Me.lblLOTTO.Size = New System.Drawing.Size(420, 28)
        Me.lblLOTTO.TabIndex = 101
        Me.lblLOTTO.Text = "LOTTO"
        Me.lblLOTTO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(42, 390)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 109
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
        'PIA_5_P_INC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(890, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblInBasso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_INC"
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI INGEGNERE CAPO"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInBasso As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rtfLOTTI As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
    Public WithEvents cboTariffa As System.Windows.Forms.ComboBox
    Public WithEvents lblTariffa As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents N4 As BoxNumerico.BoxNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents N1 As BoxNumerico.BoxNumerico
    Friend WithEvents lblLOTTO As System.Windows.Forms.Label
    Public WithEvents ELIMINA As System.Windows.Forms.Button
    Friend WithEvents SUCCESSIVO As System.Windows.Forms.Button
    Friend WithEvents PRECEDENTE As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
