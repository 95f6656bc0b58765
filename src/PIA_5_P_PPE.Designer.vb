<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_PPE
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraPPE3 = New System.Windows.Forms.GroupBox
        Me.ciFrazionamenti = New BoxNumerico.BoxNumerico
        Me.lblFrazionamenti = New System.Windows.Forms.Label
        Me.fraPPE2 = New System.Windows.Forms.GroupBox
        Me.ciFabbricatiInVerbali = New BoxNumerico.BoxNumerico
        Me.ciParticelleInVerbali = New BoxNumerico.BoxNumerico
        Me.ciVerbali = New BoxNumerico.BoxNumerico
        Me.lblVerbaliStati = New System.Windows.Forms.Label
        Me.lblFabbricatiVerbali = New System.Windows.Forms.Label
        Me.lblPartiteVerbali = New System.Windows.Forms.Label
        Me.fraPPE1 = New System.Windows.Forms.GroupBox
        Me.ciParticelle = New BoxNumerico.BoxNumerico
        Me.ciPartite = New BoxNumerico.BoxNumerico
        Me.lblParticellePiano = New System.Windows.Forms.Label
        Me.lblPartitePiano = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.fraPPE3.SuspendLayout()
        Me.fraPPE2.SuspendLayout()
        Me.fraPPE1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraPPE3
        '
        Me.fraPPE3.BackColor = System.Drawing.Color.Transparent
        Me.fraPPE3.Controls.Add(Me.ciFrazionamenti)
        Me.fraPPE3.Controls.Add(Me.lblFrazionamenti)
        Me.fraPPE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPPE3.Location = New System.Drawing.Point(20, 216)
        Me.fraPPE3.Name = "fraPPE3"
        Me.fraPPE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPPE3.Size = New System.Drawing.Size(458, 44)
        Me.fraPPE3.TabIndex = 4
        Me.fraPPE3.TabStop = False
        '
        'ciFrazionamenti
        '
        Me.ciFrazionamenti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciFrazionamenti.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciFrazionamenti.ConsentiZero = True
        Me.ciFrazionamenti.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciFrazionamenti.Location = New System.Drawing.Point(392, 16)
        Me.ciFrazionamenti.MantieniColore = False
        Me.ciFrazionamenti.Multiline = True
        Me.ciFrazionamenti.Name = "ciFrazionamenti"
        Me.ciFrazionamenti.NumeroCifreDecimali = 0
        Me.ciFrazionamenti.SempreDecimali = False
        Me.ciFrazionamenti.Size = New System.Drawing.Size(56, 23)
        Me.ciFrazionamenti.TabIndex = 20
        Me.ciFrazionamenti.Text = "0"
        Me.ciFrazionamenti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciFrazionamenti.Valore = 0
        Me.ciFrazionamenti.ValoreMassimo = 1.0E+12
        Me.ciFrazionamenti.ValoreMinimo = 0
        '
        'lblFrazionamenti
        '
        Me.lblFrazionamenti.BackColor = System.Drawing.Color.Transparent
        Me.lblFrazionamenti.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrazionamenti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrazionamenti.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblFrazionamenti.Location = New System.Drawing.Point(8, 19)
        Me.lblFrazionamenti.Name = "lblFrazionamenti"
        Me.lblFrazionamenti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrazionamenti.Size = New System.Drawing.Size(294, 17)
        Me.lblFrazionamenti.TabIndex = 7
        Me.lblFrazionamenti.Text = "Numero dei FRAZIONAMENTI"
        '
        'fraPPE2
        '
        Me.fraPPE2.BackColor = System.Drawing.Color.Transparent
        Me.fraPPE2.Controls.Add(Me.ciFabbricatiInVerbali)
        Me.fraPPE2.Controls.Add(Me.ciParticelleInVerbali)
        Me.fraPPE2.Controls.Add(Me.ciVerbali)
        Me.fraPPE2.Controls.Add(Me.lblVerbaliStati)
        Me.fraPPE2.Controls.Add(Me.lblFabbricatiVerbali)
        Me.fraPPE2.Controls.Add(Me.lblPartiteVerbali)
        Me.fraPPE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPPE2.Location = New System.Drawing.Point(20, 101)
        Me.fraPPE2.Name = "fraPPE2"
        Me.fraPPE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPPE2.Size = New System.Drawing.Size(458, 110)
        Me.fraPPE2.TabIndex = 3
        Me.fraPPE2.TabStop = False
        '
        'ciFabbricatiInVerbali
        '
        Me.ciFabbricatiInVerbali.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciFabbricatiInVerbali.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciFabbricatiInVerbali.ConsentiZero = True
        Me.ciFabbricatiInVerbali.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciFabbricatiInVerbali.Location = New System.Drawing.Point(392, 80)
        Me.ciFabbricatiInVerbali.MantieniColore = False
        Me.ciFabbricatiInVerbali.Multiline = True
        Me.ciFabbricatiInVerbali.Name = "ciFabbricatiInVerbali"
        Me.ciFabbricatiInVerbali.NumeroCifreDecimali = 0
        Me.ciFabbricatiInVerbali.SempreDecimali = False
        Me.ciFabbricatiInVerbali.Size = New System.Drawing.Size(56, 23)
        Me.ciFabbricatiInVerbali.TabIndex = 19
        Me.ciFabbricatiInVerbali.Text = "0"
        Me.ciFabbricatiInVerbali.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciFabbricatiInVerbali.Valore = 0
        Me.ciFabbricatiInVerbali.ValoreMassimo = 1.0E+12
        Me.ciFabbricatiInVerbali.ValoreMinimo = 0
        '
        'ciParticelleInVerbali
        '
        Me.ciParticelleInVerbali.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciParticelleInVerbali.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciParticelleInVerbali.ConsentiZero = True
        Me.ciParticelleInVerbali.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciParticelleInVerbali.Location = New System.Drawing.Point(392, 44)
        Me.ciParticelleInVerbali.MantieniColore = False
        Me.ciParticelleInVerbali.Multiline = True
        Me.ciParticelleInVerbali.Name = "ciParticelleInVerbali"
        Me.ciParticelleInVerbali.NumeroCifreDecimali = 0
        Me.ciParticelleInVerbali.SempreDecimali = False
        Me.ciParticelleInVerbali.Size = New System.Drawing.Size(56, 23)
        Me.ciParticelleInVerbali.TabIndex = 18
        Me.ciParticelleInVerbali.Text = "0"
        Me.ciParticelleInVerbali.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciParticelleInVerbali.Valore = 0
        Me.ciParticelleInVerbali.ValoreMassimo = 1.0E+12
        Me.ciParticelleInVerbali.ValoreMinimo = 0
        '
        'ciVerbali
        '
        Me.ciVerbali.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciVerbali.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciVerbali.ConsentiZero = True
        Me.ciVerbali.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciVerbali.Location = New System.Drawing.Point(392, 16)
        Me.ciVerbali.MantieniColore = False
        Me.ciVerbali.Multiline = True
        Me.ciVerbali.Name = "ciVerbali"
        Me.ciVerbali.NumeroCifreDecimali = 0
        Me.ciVerbali.SempreDecimali = False
        Me.ciVerbali.Size = New System.Drawing.Size(56, 23)
        Me.ciVerbali.TabIndex = 17
        Me.ciVerbali.Text = "0"
        Me.ciVerbali.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciVerbali.Valore = 0
        Me.ciVerbali.ValoreMassimo = 1.0E+12
        Me.ciVerbali.ValoreMinimo = 0
        '
        'lblVerbaliStati
        '
        Me.lblVerbaliStati.BackColor = System.Drawing.Color.Transparent
        Me.lblVerbaliStati.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerbaliStati.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerbaliStati.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblVerbaliStati.Location = New System.Drawing.Point(8, 20)
        Me.lblVerbaliStati.Name = "lblVerbaliStati"
        Me.lblVerbaliStati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerbaliStati.Size = New System.Drawing.Size(294, 19)
        Me.lblVerbaliStati.TabIndex = 15
        Me.lblVerbaliStati.Text = "Numero dei VERBALI di CONSISTENZA"
        '
        'lblFabbricatiVerbali
        '
        Me.lblFabbricatiVerbali.BackColor = System.Drawing.Color.Transparent
        Me.lblFabbricatiVerbali.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFabbricatiVerbali.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFabbricatiVerbali.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblFabbricatiVerbali.Location = New System.Drawing.Point(8, 85)
        Me.lblFabbricatiVerbali.Name = "lblFabbricatiVerbali"
        Me.lblFabbricatiVerbali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFabbricatiVerbali.Size = New System.Drawing.Size(294, 17)
        Me.lblFabbricatiVerbali.TabIndex = 9
        Me.lblFabbricatiVerbali.Text = "Numero FABBRICATI nei Verbali"
        '
        'lblPartiteVerbali
        '
        Me.lblPartiteVerbali.BackColor = System.Drawing.Color.Transparent
        Me.lblPartiteVerbali.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPartiteVerbali.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartiteVerbali.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblPartiteVerbali.Location = New System.Drawing.Point(8, 54)
        Me.lblPartiteVerbali.Name = "lblPartiteVerbali"
        Me.lblPartiteVerbali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPartiteVerbali.Size = New System.Drawing.Size(336, 17)
        Me.lblPartiteVerbali.TabIndex = 6
        Me.lblPartiteVerbali.Text = "Numero delle PARTICELLE CATASTALI nei Verbali"
        '
        'fraPPE1
        '
        Me.fraPPE1.BackColor = System.Drawing.Color.Transparent
        Me.fraPPE1.Controls.Add(Me.ciParticelle)
        Me.fraPPE1.Controls.Add(Me.ciPartite)
        Me.fraPPE1.Controls.Add(Me.lblParticellePiano)
        Me.fraPPE1.Controls.Add(Me.lblPartitePiano)
        Me.fraPPE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPPE1.Location = New System.Drawing.Point(20, 13)
        Me.fraPPE1.Name = "fraPPE1"
        Me.fraPPE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPPE1.Size = New System.Drawing.Size(458, 80)
        Me.fraPPE1.TabIndex = 2
        Me.fraPPE1.TabStop = False
        '
        'ciParticelle
        '
        Me.ciParticelle.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciParticelle.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciParticelle.ConsentiZero = True
        Me.ciParticelle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciParticelle.Location = New System.Drawing.Point(392, 48)
        Me.ciParticelle.MantieniColore = False
        Me.ciParticelle.Multiline = True
        Me.ciParticelle.Name = "ciParticelle"
        Me.ciParticelle.NumeroCifreDecimali = 0
        Me.ciParticelle.SempreDecimali = False
        Me.ciParticelle.Size = New System.Drawing.Size(56, 23)
        Me.ciParticelle.TabIndex = 14
        Me.ciParticelle.Text = "0"
        Me.ciParticelle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciParticelle.Valore = 0
        Me.ciParticelle.ValoreMassimo = 1.0E+12
        Me.ciParticelle.ValoreMinimo = 0
        '
        'ciPartite
        '
        Me.ciPartite.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciPartite.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciPartite.ConsentiZero = True
        Me.ciPartite.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciPartite.Location = New System.Drawing.Point(392, 17)
        Me.ciPartite.MantieniColore = False
        Me.ciPartite.Multiline = True
        Me.ciPartite.Name = "ciPartite"
        Me.ciPartite.NumeroCifreDecimali = 0
        Me.ciPartite.SempreDecimali = False
        Me.ciPartite.Size = New System.Drawing.Size(56, 23)
        Me.ciPartite.TabIndex = 13
        Me.ciPartite.Text = "0"
        Me.ciPartite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciPartite.Valore = 0
        Me.ciPartite.ValoreMassimo = 1.0E+12
        Me.ciPartite.ValoreMinimo = 0
        '
        'lblParticellePiano
        '
        Me.lblParticellePiano.BackColor = System.Drawing.Color.Transparent
        Me.lblParticellePiano.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblParticellePiano.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticellePiano.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblParticellePiano.Location = New System.Drawing.Point(8, 53)
        Me.lblParticellePiano.Name = "lblParticellePiano"
        Me.lblParticellePiano.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblParticellePiano.Size = New System.Drawing.Size(280, 20)
        Me.lblParticellePiano.TabIndex = 8
        Me.lblParticellePiano.Text = "Numero PARTICELLE CATASTALI"
        '
        'lblPartitePiano
        '
        Me.lblPartitePiano.BackColor = System.Drawing.Color.Transparent
        Me.lblPartitePiano.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPartitePiano.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartitePiano.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblPartitePiano.Location = New System.Drawing.Point(8, 24)
        Me.lblPartitePiano.Name = "lblPartitePiano"
        Me.lblPartitePiano.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPartitePiano.Size = New System.Drawing.Size(201, 20)
        Me.lblPartitePiano.TabIndex = 5
        Me.lblPartitePiano.Text = "Numero PARTITE CATASTALI"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.fraPPE3)
        Me.Panel1.Controls.Add(Me.fraPPE1)
        Me.Panel1.Controls.Add(Me.fraPPE2)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(502, 276)
        Me.Panel1.TabIndex = 84
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.cmdABBANDONA)
        Me.Panel3.Controls.Add(Me.cmdPROCEDI)
        Me.Panel3.Controls.Add(Me.cmdHELP)
        Me.Panel3.Location = New System.Drawing.Point(45, 309)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(420, 30)
        Me.Panel3.TabIndex = 162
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
        'PIA_5_P_PPE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(534, 370)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_PPE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PIANI PARTICELLARI DI ESPROPRIO e STATI DI CONSISTENZA"
        Me.fraPPE3.ResumeLayout(False)
        Me.fraPPE3.PerformLayout()
        Me.fraPPE2.ResumeLayout(False)
        Me.fraPPE2.PerformLayout()
        Me.fraPPE1.ResumeLayout(False)
        Me.fraPPE1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraPPE3 As System.Windows.Forms.GroupBox
    Friend WithEvents ciFrazionamenti As BoxNumerico.BoxNumerico
    Public WithEvents lblFrazionamenti As System.Windows.Forms.Label
    Public WithEvents fraPPE2 As System.Windows.Forms.GroupBox
    Friend WithEvents ciFabbricatiInVerbali As BoxNumerico.BoxNumerico
    Friend WithEvents ciParticelleInVerbali As BoxNumerico.BoxNumerico
    Friend WithEvents ciVerbali As BoxNumerico.BoxNumerico
    Public WithEvents lblVerbaliStati As System.Windows.Forms.Label
    Public WithEvents lblFabbricatiVerbali As System.Windows.Forms.Label
    Public WithEvents lblPartiteVerbali As System.Windows.Forms.Label
    Public WithEvents fraPPE1 As System.Windows.Forms.GroupBox
    Friend WithEvents ciParticelle As BoxNumerico.BoxNumerico
    Friend WithEvents ciPartite As BoxNumerico.BoxNumerico
    Public WithEvents lblParticellePiano As System.Windows.Forms.Label
    Public WithEvents lblPartitePiano As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
