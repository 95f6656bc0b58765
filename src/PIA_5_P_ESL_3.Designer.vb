<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_ESL_3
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Forms
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblInBasso = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PrestazioniLP = New System.Windows.Forms.Button()
        Me.LabelLP = New System.Windows.Forms.Label()
        Me.N1 = New BoxNumerico.BoxNumerico()
        Me.ClasseCategoria1 = New ClasseCategoria.ClasseCategoria()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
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
        Me.lblInBasso.Location = New System.Drawing.Point(0, 374)
        Me.lblInBasso.Name = "lblInBasso"
        Me.lblInBasso.Size = New System.Drawing.Size(560, 30)
        Me.lblInBasso.TabIndex = 85
        Me.lblInBasso.Text = "FORNIRE I DATI RELATIVI A IDEAZIONE E COORDINAMENTO GENERALE DELLA PROGETTAZIONE"
        Me.lblInBasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ClasseCategoria1)
        Me.Panel1.Location = New System.Drawing.Point(62, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 282)
        Me.Panel1.TabIndex = 103
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PrestazioniLP)
        Me.GroupBox1.Controls.Add(Me.LabelLP)
        Me.GroupBox1.Controls.Add(Me.N1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(26, 193)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 64)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IMPORTI"
        '
        'PrestazioniLP
        '
        Me.PrestazioniLP.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrestazioniLP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioniLP.ForeColor = System.Drawing.Color.Navy
        Me.PrestazioniLP.Location = New System.Drawing.Point(267, 25)
        Me.PrestazioniLP.Name = "PrestazioniLP"
        Me.PrestazioniLP.Size = New System.Drawing.Size(109, 23)
        Me.PrestazioniLP.TabIndex = 35
        Me.PrestazioniLP.Text = "PRESTAZIONI"
        Me.PrestazioniLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrestazioniLP.UseVisualStyleBackColor = False
        '
        'LabelLP
        '
        Me.LabelLP.BackColor = System.Drawing.Color.Transparent
        Me.LabelLP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelLP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLP.ForeColor = System.Drawing.Color.Navy
        Me.LabelLP.Location = New System.Drawing.Point(16, 25)
        Me.LabelLP.Name = "LabelLP"
        Me.LabelLP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLP.Size = New System.Drawing.Size(135, 23)
        Me.LabelLP.TabIndex = 33
        Me.LabelLP.Text = "LAVORI TOTALI DI PROGETTO"
        Me.LabelLP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.N1.ColoreFocus = System.Drawing.Color.Ivory
        Me.N1.ConsentiZero = True
        Me.N1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N1.Location = New System.Drawing.Point(155, 25)
        Me.N1.MantieniColore = False
        Me.N1.Multiline = True
        Me.N1.Name = "N1"
        Me.N1.NumeroCifreDecimali = 2
        Me.N1.SempreDecimali = False
        Me.N1.Size = New System.Drawing.Size(110, 23)
        Me.N1.TabIndex = 28
        Me.N1.Text = "0,00"
        Me.N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N1.Valore = 0.0R
        Me.N1.ValoreMassimo = 1.0E+12R
        Me.N1.ValoreMinimo = 0.0R
        '
        'ClasseCategoria1
        '
        Me.ClasseCategoria1.Categoria = "a"
        Me.ClasseCategoria1.Classe = "1"
        Me.ClasseCategoria1.ClasseCategoria = "1/a"
        Me.ClasseCategoria1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasseCategoria1.ForeColor = System.Drawing.Color.Navy
        Me.ClasseCategoria1.Location = New System.Drawing.Point(26, 25)
        Me.ClasseCategoria1.Name = "ClasseCategoria1"
        Me.ClasseCategoria1.Size = New System.Drawing.Size(383, 155)
        Me.ClasseCategoria1.TabIndex = 30
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(62, 318)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 104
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
        'PIA_5_P_ESL_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(560, 404)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblInBasso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_ESL_3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI ESECUZIONE LAVORI (D.M. 4-4-2001)"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInBasso As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrestazioniLP As System.Windows.Forms.Button
    Public WithEvents LabelLP As System.Windows.Forms.Label
    Friend WithEvents N1 As BoxNumerico.BoxNumerico
    Friend WithEvents ClasseCategoria1 As ClasseCategoria.ClasseCategoria
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
