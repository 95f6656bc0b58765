<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_COA_1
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

    ' NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    ' Può essere modificata in Progettazione Windows Form.  
    ' Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraDATIGENERALI = New System.Windows.Forms.GroupBox()
        Me.chk554 = New Scelta.Scelta()
        Me.chkCollaudatore = New Scelta.Scelta()
        Me.chkATERP = New Scelta.Scelta()
        Me.ciNumeroContratti = New BoxNumerico.BoxNumerico()
        Me.cboCommissione = New System.Windows.Forms.ComboBox()
        Me.cboTipo = New System.Windows.Forms.ComboBox()
        Me.lblCOA11 = New System.Windows.Forms.Label()
        Me.lblCOA00 = New System.Windows.Forms.Label()
        Me.lblCommissione = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.fraDATIGENERALI.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraDATIGENERALI
        '
        Me.fraDATIGENERALI.BackColor = System.Drawing.Color.AliceBlue
        Me.fraDATIGENERALI.Controls.Add(Me.chk554)
        Me.fraDATIGENERALI.Controls.Add(Me.chkCollaudatore)
        Me.fraDATIGENERALI.Controls.Add(Me.chkATERP)
        Me.fraDATIGENERALI.Controls.Add(Me.ciNumeroContratti)
        Me.fraDATIGENERALI.Controls.Add(Me.cboCommissione)
        Me.fraDATIGENERALI.Controls.Add(Me.cboTipo)
        Me.fraDATIGENERALI.Controls.Add(Me.lblCOA11)
        Me.fraDATIGENERALI.Controls.Add(Me.lblCOA00)
        Me.fraDATIGENERALI.Controls.Add(Me.lblCommissione)
        Me.fraDATIGENERALI.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDATIGENERALI.ForeColor = System.Drawing.Color.Navy
        Me.fraDATIGENERALI.Location = New System.Drawing.Point(18, 15)
        Me.fraDATIGENERALI.Name = "fraDATIGENERALI"
        Me.fraDATIGENERALI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDATIGENERALI.Size = New System.Drawing.Size(474, 258)
        Me.fraDATIGENERALI.TabIndex = 82
        Me.fraDATIGENERALI.TabStop = False
        Me.fraDATIGENERALI.Text = "DATI GENERALI DI PARCELLA"
        '
        'chk554
        '
        Me.chk554.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chk554.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk554.ForeColor = System.Drawing.Color.Blue
        Me.chk554.Location = New System.Drawing.Point(16, 216)
        Me.chk554.MantieniAltezza = False
        Me.chk554.Name = "chk554"
        Me.chk554.Size = New System.Drawing.Size(440, 32)
        Me.chk554.TabIndex = 14
        Me.chk554.Text = "APPLICA DPR 554"
        '
        'chkCollaudatore
        '
        Me.chkCollaudatore.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkCollaudatore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCollaudatore.ForeColor = System.Drawing.Color.Blue
        Me.chkCollaudatore.Location = New System.Drawing.Point(16, 176)
        Me.chkCollaudatore.MantieniAltezza = False
        Me.chkCollaudatore.Name = "chkCollaudatore"
        Me.chkCollaudatore.Size = New System.Drawing.Size(440, 32)
        Me.chkCollaudatore.TabIndex = 13
        Me.chkCollaudatore.Text = "COMMISSIONE di COLLAUDO COMPOSTA INTERAMENTE da FUNZIONARI dello STATO in ATTIVITÀ"
        '
        'chkATERP
        '
        Me.chkATERP.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkATERP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkATERP.ForeColor = System.Drawing.Color.Blue
        Me.chkATERP.Location = New System.Drawing.Point(16, 128)
        Me.chkATERP.MantieniAltezza = False
        Me.chkATERP.Name = "chkATERP"
        Me.chkATERP.Size = New System.Drawing.Size(440, 40)
        Me.chkATERP.TabIndex = 12
        Me.chkATERP.Text = "LAVORI DI EDILIZIA ECONOMICA E POPOLARE"
        '
        'ciNumeroContratti
        '
        Me.ciNumeroContratti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciNumeroContratti.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciNumeroContratti.ConsentiZero = True
        Me.ciNumeroContratti.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciNumeroContratti.Location = New System.Drawing.Point(192, 104)
        Me.ciNumeroContratti.MantieniColore = False
        Me.ciNumeroContratti.Multiline = True
        Me.ciNumeroContratti.Name = "ciNumeroContratti"
        Me.ciNumeroContratti.NumeroCifreDecimali = 0
        Me.ciNumeroContratti.SempreDecimali = False
        Me.ciNumeroContratti.Size = New System.Drawing.Size(64, 23)
        Me.ciNumeroContratti.TabIndex = 11
        Me.ciNumeroContratti.Text = "1"
        Me.ciNumeroContratti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciNumeroContratti.Valore = 1.0R
        Me.ciNumeroContratti.ValoreMassimo = 20.0R
        Me.ciNumeroContratti.ValoreMinimo = 1.0R
        '
        'cboCommissione
        '
        Me.cboCommissione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboCommissione.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCommissione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCommissione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCommissione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCommissione.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboCommissione.Location = New System.Drawing.Point(288, 70)
        Me.cboCommissione.Name = "cboCommissione"
        Me.cboCommissione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCommissione.Size = New System.Drawing.Size(49, 23)
        Me.cboCommissione.TabIndex = 6
        '
        'cboTipo
        '
        Me.cboTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipo.Items.AddRange(New Object() {"1 - COLLAUDO AMMINISTRATIVO", "2 - CERTIFICATO REGOLARE ESECUZIONE"})
        Me.cboTipo.Location = New System.Drawing.Point(166, 25)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipo.Size = New System.Drawing.Size(296, 24)
        Me.cboTipo.TabIndex = 4
        '
        'lblCOA11
        '
        Me.lblCOA11.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA11.ForeColor = System.Drawing.Color.Navy
        Me.lblCOA11.Location = New System.Drawing.Point(12, 104)
        Me.lblCOA11.Name = "lblCOA11"
        Me.lblCOA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA11.Size = New System.Drawing.Size(174, 23)
        Me.lblCOA11.TabIndex = 7
        Me.lblCOA11.Text = "NUMERO DEI CONTRATTI"
        Me.lblCOA11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOA00
        '
        Me.lblCOA00.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA00.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA00.ForeColor = System.Drawing.Color.Navy
        Me.lblCOA00.Location = New System.Drawing.Point(12, 25)
        Me.lblCOA00.Name = "lblCOA00"
        Me.lblCOA00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA00.Size = New System.Drawing.Size(158, 24)
        Me.lblCOA00.TabIndex = 3
        Me.lblCOA00.Text = "TIPOLOGIA DI COLLAUDO"
        Me.lblCOA00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommissione
        '
        Me.lblCommissione.BackColor = System.Drawing.Color.Transparent
        Me.lblCommissione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCommissione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommissione.ForeColor = System.Drawing.Color.Navy
        Me.lblCommissione.Location = New System.Drawing.Point(12, 70)
        Me.lblCommissione.Name = "lblCommissione"
        Me.lblCommissione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCommissione.Size = New System.Drawing.Size(295, 23)
        Me.lblCommissione.TabIndex = 5
        Me.lblCommissione.Text = "COMMISSIONE DI COLLAUDO : Numero membri"
        Me.lblCommissione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(43, 292)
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
        'PIA_5_P_COA_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(510, 334)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fraDATIGENERALI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_COA_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER COLLAUDO AMMINISTRATIVO"
        Me.fraDATIGENERALI.ResumeLayout(False)
        Me.fraDATIGENERALI.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraDATIGENERALI As System.Windows.Forms.GroupBox
    Friend WithEvents chk554 As Scelta.Scelta
    Friend WithEvents chkCollaudatore As Scelta.Scelta
    Friend WithEvents chkATERP As Scelta.Scelta
    Friend WithEvents ciNumeroContratti As BoxNumerico.BoxNumerico
    Public WithEvents cboCommissione As System.Windows.Forms.ComboBox
    Public WithEvents cboTipo As System.Windows.Forms.ComboBox
    Public WithEvents lblCOA11 As System.Windows.Forms.Label
    Public WithEvents lblCOA00 As System.Windows.Forms.Label
    Public WithEvents lblCommissione As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
