<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PIA_5_P_AGP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_5_P_AGP))
        Me.lblInBasso = New System.Windows.Forms.Label()
        Me.llblPERIODOTARIFFARIO = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ClasseCategoria1 = New ClasseCategoria.ClasseCategoria()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.N1 = New BoxNumerico.BoxNumerico()
        Me.N2 = New BoxNumerico.BoxNumerico()
        Me.lblImporto1 = New System.Windows.Forms.Label()
        Me.lblImporto2 = New System.Windows.Forms.Label()
        Me.lblLOTTO = New System.Windows.Forms.Label()
        Me.ELIMINA = New System.Windows.Forms.Button()
        Me.SUCCESSIVO = New System.Windows.Forms.Button()
        Me.PRECEDENTE = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rtfLOTTI = New System.Windows.Forms.RichTextBox()
        Me.fraMaggiorazione = New System.Windows.Forms.GroupBox()
        Me.optMaggiorazioni2 = New Opzione.opzione()
        Me.optMaggiorazioni1 = New Opzione.opzione()
        Me.cboTariffa = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.fraMaggiorazione.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInBasso
        '
        Me.lblInBasso.BackColor = System.Drawing.Color.Gold
        Me.lblInBasso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInBasso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInBasso.ForeColor = System.Drawing.Color.Maroon
        Me.lblInBasso.Location = New System.Drawing.Point(0, 584)
        Me.lblInBasso.Name = "lblInBasso"
        Me.lblInBasso.Size = New System.Drawing.Size(920, 30)
        Me.lblInBasso.TabIndex = 68
        Me.lblInBasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'llblPERIODOTARIFFARIO
        '
        Me.llblPERIODOTARIFFARIO.BackColor = System.Drawing.Color.Transparent
        Me.llblPERIODOTARIFFARIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.llblPERIODOTARIFFARIO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblPERIODOTARIFFARIO.ForeColor = System.Drawing.Color.Yellow
        Me.llblPERIODOTARIFFARIO.Location = New System.Drawing.Point(31, 8)
        Me.llblPERIODOTARIFFARIO.Name = "llblPERIODOTARIFFARIO"
        Me.llblPERIODOTARIFFARIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.llblPERIODOTARIFFARIO.Size = New System.Drawing.Size(480, 15)
        Me.llblPERIODOTARIFFARIO.TabIndex = 114
        Me.llblPERIODOTARIFFARIO.Text = "PERIODO TARIFFARIO"
        Me.llblPERIODOTARIFFARIO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(47, 528)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 111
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.ClasseCategoria1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.lblLOTTO)
        Me.Panel1.Controls.Add(Me.ELIMINA)
        Me.Panel1.Controls.Add(Me.SUCCESSIVO)
        Me.Panel1.Controls.Add(Me.PRECEDENTE)
        Me.Panel1.Location = New System.Drawing.Point(23, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 320)
        Me.Panel1.TabIndex = 112
        '
        'ClasseCategoria1
        '
        Me.ClasseCategoria1.BackColor = System.Drawing.Color.Transparent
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.N1)
        Me.GroupBox1.Controls.Add(Me.N2)
        Me.GroupBox1.Controls.Add(Me.lblImporto1)
        Me.GroupBox1.Controls.Add(Me.lblImporto2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(48, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 88)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IMPORTO AGGIORNATO"
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N1.ColoreFocus = System.Drawing.Color.Ivory
        Me.N1.ConsentiZero = True
        Me.N1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N1.Location = New System.Drawing.Point(210, 24)
        Me.N1.MantieniColore = False
        Me.N1.Multiline = True
        Me.N1.Name = "N1"
        Me.N1.NumeroCifreDecimali = 2
        Me.N1.SempreDecimali = False
        Me.N1.Size = New System.Drawing.Size(120, 23)
        Me.N1.TabIndex = 28
        Me.N1.Text = "0,00"
        Me.N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N1.Valore = 0R
        Me.N1.ValoreMassimo = 1000000000000.0R
        Me.N1.ValoreMinimo = 0R
        '
        'N2
        '
        Me.N2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N2.ColoreFocus = System.Drawing.Color.Ivory
        Me.N2.ConsentiZero = True
        Me.N2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N2.Location = New System.Drawing.Point(210, 47)
        Me.N2.MantieniColore = False
        Me.N2.Multiline = True
        Me.N2.Name = "N2"
        Me.N2.NumeroCifreDecimali = 2
        Me.N2.SempreDecimali = False
        Me.N2.Size = New System.Drawing.Size(120, 23)
        Me.N2.TabIndex = 29
        Me.N2.Text = "0,00"
        Me.N2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N2.Valore = 0R
        Me.N2.ValoreMassimo = 1000000000000.0R
        Me.N2.ValoreMinimo = 0R
        '
        'lblImporto1
        '
        Me.lblImporto1.BackColor = System.Drawing.Color.Transparent
        Me.lblImporto1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblImporto1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporto1.ForeColor = System.Drawing.Color.Navy
        Me.lblImporto1.Location = New System.Drawing.Point(16, 24)
        Me.lblImporto1.Name = "lblImporto1"
        Me.lblImporto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblImporto1.Size = New System.Drawing.Size(180, 23)
        Me.lblImporto1.TabIndex = 22
        Me.lblImporto1.Text = "senza nuove analisi"
        Me.lblImporto1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblImporto2
        '
        Me.lblImporto2.BackColor = System.Drawing.Color.Transparent
        Me.lblImporto2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblImporto2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporto2.ForeColor = System.Drawing.Color.Navy
        Me.lblImporto2.Location = New System.Drawing.Point(16, 47)
        Me.lblImporto2.Name = "lblImporto2"
        Me.lblImporto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblImporto2.Size = New System.Drawing.Size(180, 23)
        Me.lblImporto2.TabIndex = 20
        Me.lblImporto2.Text = " con    nuove analisi "
        Me.lblImporto2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lblLOTTO.Size = New System.Drawing.Size(418, 28)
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
        Me.ELIMINA.Location = New System.Drawing.Point(30, 292)
        Me.ELIMINA.Name = "ELIMINA"
        Me.ELIMINA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ELIMINA.Size = New System.Drawing.Size(418, 28)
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
        Me.SUCCESSIVO.Location = New System.Drawing.Point(448, 0)
        Me.SUCCESSIVO.Name = "SUCCESSIVO"
        Me.SUCCESSIVO.Size = New System.Drawing.Size(32, 320)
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
        Me.PRECEDENTE.Size = New System.Drawing.Size(30, 320)
        Me.PRECEDENTE.TabIndex = 98
        Me.PRECEDENTE.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.rtfLOTTI)
        Me.Panel3.Location = New System.Drawing.Point(535, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 536)
        Me.Panel3.TabIndex = 113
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
        Me.rtfLOTTI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtfLOTTI.BackColor = System.Drawing.Color.Gainsboro
        Me.rtfLOTTI.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfLOTTI.Location = New System.Drawing.Point(8, 36)
        Me.rtfLOTTI.Name = "rtfLOTTI"
        Me.rtfLOTTI.ReadOnly = True
        Me.rtfLOTTI.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtfLOTTI.Size = New System.Drawing.Size(344, 494)
        Me.rtfLOTTI.TabIndex = 78
        Me.rtfLOTTI.Text = ""
        Me.rtfLOTTI.WordWrap = False
        '
        'fraMaggiorazione
        '
        Me.fraMaggiorazione.BackColor = System.Drawing.Color.AliceBlue
        Me.fraMaggiorazione.Controls.Add(Me.optMaggiorazioni2)
        Me.fraMaggiorazione.Controls.Add(Me.optMaggiorazioni1)
        Me.fraMaggiorazione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMaggiorazione.ForeColor = System.Drawing.Color.Navy
        Me.fraMaggiorazione.Location = New System.Drawing.Point(23, 416)
        Me.fraMaggiorazione.Name = "fraMaggiorazione"
        Me.fraMaggiorazione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMaggiorazione.Size = New System.Drawing.Size(480, 85)
        Me.fraMaggiorazione.TabIndex = 109
        Me.fraMaggiorazione.TabStop = False
        Me.fraMaggiorazione.Text = "AGGIORNAMENTO ESEGUITO DA"
        '
        'optMaggiorazioni2
        '
        Me.optMaggiorazioni2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optMaggiorazioni2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMaggiorazioni2.ForeColor = System.Drawing.Color.Blue
        Me.optMaggiorazioni2.Location = New System.Drawing.Point(16, 48)
        Me.optMaggiorazioni2.Name = "optMaggiorazioni2"
        Me.optMaggiorazioni2.Size = New System.Drawing.Size(450, 24)
        Me.optMaggiorazioni2.TabIndex = 10
        Me.optMaggiorazioni2.Text = "DA  PROFESSIONISTA DIVERSO DAL PROGETTISTA"
        '
        'optMaggiorazioni1
        '
        Me.optMaggiorazioni1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optMaggiorazioni1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMaggiorazioni1.ForeColor = System.Drawing.Color.Blue
        Me.optMaggiorazioni1.Location = New System.Drawing.Point(16, 24)
        Me.optMaggiorazioni1.Name = "optMaggiorazioni1"
        Me.optMaggiorazioni1.Size = New System.Drawing.Size(450, 24)
        Me.optMaggiorazioni1.TabIndex = 9
        Me.optMaggiorazioni1.Text = "STESSO PROGETTISTA"
        '
        'cboTariffa
        '
        Me.cboTariffa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTariffa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTariffa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTariffa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTariffa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTariffa.Location = New System.Drawing.Point(23, 32)
        Me.cboTariffa.Name = "cboTariffa"
        Me.cboTariffa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTariffa.Size = New System.Drawing.Size(480, 22)
        Me.cboTariffa.TabIndex = 110
        '
        'PIA_5_P_AGP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(920, 614)
        Me.ControlBox = False
        Me.Controls.Add(Me.llblPERIODOTARIFFARIO)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.fraMaggiorazione)
        Me.Controls.Add(Me.cboTariffa)
        Me.Controls.Add(Me.lblInBasso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_AGP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT  DATI PARCELLA PER AGGIORNAMENTO PREZZI"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.fraMaggiorazione.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInBasso As System.Windows.Forms.Label
    Public WithEvents llblPERIODOTARIFFARIO As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents N1 As BoxNumerico.BoxNumerico
    Friend WithEvents N2 As BoxNumerico.BoxNumerico
    Public WithEvents lblImporto1 As System.Windows.Forms.Label
    Public WithEvents lblImporto2 As System.Windows.Forms.Label
    Friend WithEvents lblLOTTO As System.Windows.Forms.Label
    Public WithEvents ELIMINA As System.Windows.Forms.Button
    Friend WithEvents SUCCESSIVO As System.Windows.Forms.Button
    Friend WithEvents PRECEDENTE As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rtfLOTTI As System.Windows.Forms.RichTextBox
    Public WithEvents fraMaggiorazione As System.Windows.Forms.GroupBox
    Public WithEvents optMaggiorazioni2 As Opzione.opzione
    Public WithEvents optMaggiorazioni1 As Opzione.opzione
    Public WithEvents cboTariffa As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
