<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_6_1_Lettera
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
        Me.fraParcellaPrecedente = New System.Windows.Forms.Panel()
        Me.ctData = New BoxTesto.BoxTesto.BoxTesto()
        Me.ctNumero = New BoxTesto.BoxTesto.BoxTesto()
        Me.lblDATA = New System.Windows.Forms.Label()
        Me.lblNumero = New System.Windows.Forms.Label()
        Me.cboRiferimento = New System.Windows.Forms.ComboBox()
        Me.txtDOCUMENTAZIONE = New System.Windows.Forms.TextBox()
        Me.optStato3 = New Opzione.opzione()
        Me.optStato2 = New Opzione.opzione()
        Me.optStato1 = New Opzione.opzione()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ctOrdine = New BoxTesto.BoxTesto.BoxTesto()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PARCELLA_RIFERIMENTO = New BoxNomeFile.BoxNomeFile()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fraParcellaPrecedente.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraParcellaPrecedente
        '
        Me.fraParcellaPrecedente.BackColor = System.Drawing.Color.Transparent
        Me.fraParcellaPrecedente.CausesValidation = False
        Me.fraParcellaPrecedente.Controls.Add(Me.ctData)
        Me.fraParcellaPrecedente.Controls.Add(Me.ctNumero)
        Me.fraParcellaPrecedente.Controls.Add(Me.lblDATA)
        Me.fraParcellaPrecedente.Controls.Add(Me.lblNumero)
        Me.fraParcellaPrecedente.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraParcellaPrecedente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraParcellaPrecedente.Location = New System.Drawing.Point(150, 23)
        Me.fraParcellaPrecedente.Name = "fraParcellaPrecedente"
        Me.fraParcellaPrecedente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraParcellaPrecedente.Size = New System.Drawing.Size(368, 40)
        Me.fraParcellaPrecedente.TabIndex = 29
        '
        'ctData
        '
        Me.ctData.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ctData.ColoreFocus = System.Drawing.Color.Azure
        Me.ctData.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctData.Location = New System.Drawing.Point(240, 8)
        Me.ctData.MantieniColore = False
        Me.ctData.Multiline = True
        Me.ctData.Name = "ctData"
        Me.ctData.Prestazioni = ""
        Me.ctData.Size = New System.Drawing.Size(110, 24)
        Me.ctData.TabIndex = 67
        Me.ctData.TipoDiTesto = ""
        '
        'ctNumero
        '
        Me.ctNumero.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ctNumero.ColoreFocus = System.Drawing.Color.Azure
        Me.ctNumero.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctNumero.Location = New System.Drawing.Point(90, 8)
        Me.ctNumero.MantieniColore = False
        Me.ctNumero.Multiline = True
        Me.ctNumero.Name = "ctNumero"
        Me.ctNumero.Prestazioni = ""
        Me.ctNumero.Size = New System.Drawing.Size(90, 24)
        Me.ctNumero.TabIndex = 66
        Me.ctNumero.TipoDiTesto = ""
        '
        'lblDATA
        '
        Me.lblDATA.BackColor = System.Drawing.Color.Transparent
        Me.lblDATA.CausesValidation = False
        Me.lblDATA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDATA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDATA.ForeColor = System.Drawing.Color.Navy
        Me.lblDATA.Location = New System.Drawing.Point(188, 8)
        Me.lblDATA.Name = "lblDATA"
        Me.lblDATA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDATA.Size = New System.Drawing.Size(40, 24)
        Me.lblDATA.TabIndex = 32
        Me.lblDATA.Text = "Data"
        Me.lblDATA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumero
        '
        Me.lblNumero.BackColor = System.Drawing.Color.Transparent
        Me.lblNumero.CausesValidation = False
        Me.lblNumero.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumero.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.ForeColor = System.Drawing.Color.Navy
        Me.lblNumero.Location = New System.Drawing.Point(23, 8)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumero.Size = New System.Drawing.Size(56, 24)
        Me.lblNumero.TabIndex = 30
        Me.lblNumero.Text = "Numero"
        Me.lblNumero.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboRiferimento
        '
        Me.cboRiferimento.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboRiferimento.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboRiferimento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRiferimento.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRiferimento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboRiferimento.Items.AddRange(New Object() {"SI", "NO"})
        Me.cboRiferimento.Location = New System.Drawing.Point(55, 31)
        Me.cboRiferimento.Name = "cboRiferimento"
        Me.cboRiferimento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboRiferimento.Size = New System.Drawing.Size(56, 27)
        Me.cboRiferimento.TabIndex = 28
        '
        'txtDOCUMENTAZIONE
        '
        Me.txtDOCUMENTAZIONE.AcceptsReturn = True
        Me.txtDOCUMENTAZIONE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtDOCUMENTAZIONE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDOCUMENTAZIONE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOCUMENTAZIONE.Location = New System.Drawing.Point(22, 23)
        Me.txtDOCUMENTAZIONE.MaxLength = 0
        Me.txtDOCUMENTAZIONE.Multiline = True
        Me.txtDOCUMENTAZIONE.Name = "txtDOCUMENTAZIONE"
        Me.txtDOCUMENTAZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDOCUMENTAZIONE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDOCUMENTAZIONE.Size = New System.Drawing.Size(540, 136)
        Me.txtDOCUMENTAZIONE.TabIndex = 24
        '
        'optStato3
        '
        Me.optStato3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optStato3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStato3.ForeColor = System.Drawing.Color.Blue
        Me.optStato3.Location = New System.Drawing.Point(379, 31)
        Me.optStato3.Name = "optStato3"
        Me.optStato3.Size = New System.Drawing.Size(112, 22)
        Me.optStato3.TabIndex = 7
        Me.optStato3.Text = "Dipendente"
        '
        'optStato2
        '
        Me.optStato2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optStato2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStato2.ForeColor = System.Drawing.Color.Blue
        Me.optStato2.Location = New System.Drawing.Point(259, 31)
        Me.optStato2.Name = "optStato2"
        Me.optStato2.Size = New System.Drawing.Size(96, 22)
        Me.optStato2.TabIndex = 6
        Me.optStato2.Text = "Docente"
        '
        'optStato1
        '
        Me.optStato1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optStato1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStato1.ForeColor = System.Drawing.Color.Blue
        Me.optStato1.Location = New System.Drawing.Point(77, 31)
        Me.optStato1.Name = "optStato1"
        Me.optStato1.Size = New System.Drawing.Size(158, 22)
        Me.optStato1.TabIndex = 5
        Me.optStato1.Text = "Libero professionista"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(373, 456)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(150, 30)
        Me.cmdOK.TabIndex = 77
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdABBANDONA
        '
        Me.cmdABBANDONA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdABBANDONA.CausesValidation = False
        Me.cmdABBANDONA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdABBANDONA.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdABBANDONA.Location = New System.Drawing.Point(69, 455)
        Me.cmdABBANDONA.Name = "cmdABBANDONA"
        Me.cmdABBANDONA.Size = New System.Drawing.Size(150, 30)
        Me.cmdABBANDONA.TabIndex = 79
        Me.cmdABBANDONA.Text = "ABBANDONA"
        Me.cmdABBANDONA.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ctOrdine)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(12, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 52)
        Me.Panel1.TabIndex = 80
        '
        'ctOrdine
        '
        Me.ctOrdine.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ctOrdine.ColoreFocus = System.Drawing.Color.Azure
        Me.ctOrdine.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctOrdine.Location = New System.Drawing.Point(175, 23)
        Me.ctOrdine.MantieniColore = False
        Me.ctOrdine.Multiline = True
        Me.ctOrdine.Name = "ctOrdine"
        Me.ctOrdine.Prestazioni = ""
        Me.ctOrdine.Size = New System.Drawing.Size(230, 24)
        Me.ctOrdine.TabIndex = 65
        Me.ctOrdine.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ctOrdine.TipoDiTesto = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(576, 20)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "ORDINE di"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PARCELLA_RIFERIMENTO)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(12, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 61)
        Me.Panel2.TabIndex = 81
        '
        'PARCELLA_RIFERIMENTO
        '
        Me.PARCELLA_RIFERIMENTO.AutoSize = True
        Me.PARCELLA_RIFERIMENTO.CartellaIniziale = "c:\"
        Me.PARCELLA_RIFERIMENTO.FileName = ""
        Me.PARCELLA_RIFERIMENTO.Filter = "File Programmi (*.EXE;*.COM)|*.EXE;*.COM|Tutti i file (*.*)|*.*"
        Me.PARCELLA_RIFERIMENTO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PARCELLA_RIFERIMENTO.Location = New System.Drawing.Point(7, 24)
        Me.PARCELLA_RIFERIMENTO.Name = "PARCELLA_RIFERIMENTO"
        Me.PARCELLA_RIFERIMENTO.Size = New System.Drawing.Size(550, 30)
        Me.PARCELLA_RIFERIMENTO.TabIndex = 85
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Beige
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 20)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "FILE DATI della PARCELLA cui la LETTERA si riferisce"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.fraParcellaPrecedente)
        Me.Panel3.Controls.Add(Me.cboRiferimento)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(12, 132)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(580, 69)
        Me.Panel3.TabIndex = 82
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Beige
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(576, 20)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "RIFERIMENTI ad altra PARCELLA già LIQUIDATA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.optStato3)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.optStato2)
        Me.Panel4.Controls.Add(Me.optStato1)
        Me.Panel4.Location = New System.Drawing.Point(12, 207)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(580, 60)
        Me.Panel4.TabIndex = 83
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Beige
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(576, 20)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "STATO PROFESSIONALE del RICHIEDENTE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.txtDOCUMENTAZIONE)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(12, 273)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(580, 166)
        Me.Panel5.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Beige
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(576, 20)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "DOCUMENTAZIONE ALLEGATA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_6_1_Lettera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(610, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdABBANDONA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_6_1_Lettera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LETTERA DI RICHIESTA LIQUIDAZIONE PARCELLA ALL'ORDINE PROVINCIALE"
        Me.fraParcellaPrecedente.ResumeLayout(False)
        Me.fraParcellaPrecedente.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraParcellaPrecedente As System.Windows.Forms.Panel
    Public WithEvents lblDATA As System.Windows.Forms.Label
    Public WithEvents lblNumero As System.Windows.Forms.Label
    Public WithEvents cboRiferimento As System.Windows.Forms.ComboBox
    Public WithEvents txtDOCUMENTAZIONE As System.Windows.Forms.TextBox
    Friend WithEvents optStato3 As Opzione.opzione
    Friend WithEvents optStato2 As Opzione.opzione
    Friend WithEvents optStato1 As Opzione.opzione
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ctNumero As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents ctOrdine As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents ctData As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PARCELLA_RIFERIMENTO As BoxNomeFile.BoxNomeFile
End Class
