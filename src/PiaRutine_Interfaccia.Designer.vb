<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PiaRutine_Interfaccia
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PiaRutine_Interfaccia))
        Me.gpProgrammi = New System.Windows.Forms.GroupBox()
        Me.gbEditor = New System.Windows.Forms.GroupBox()
        Me.bnfEDITOR = New BoxNomeFile.BoxNomeFile()
        Me.pbNotepad = New System.Windows.Forms.PictureBox()
        Me.gbWord = New System.Windows.Forms.GroupBox()
        Me.pbWord = New System.Windows.Forms.PictureBox()
        Me.bnfWORD = New BoxNomeFile.BoxNomeFile()
        Me.pnlFaccine = New System.Windows.Forms.Panel()
        Me.lblFaccinaRossa = New System.Windows.Forms.Label()
        Me.lblFaccinaVerde = New System.Windows.Forms.Label()
        Me.pbFaccinaRossa = New System.Windows.Forms.PictureBox()
        Me.pbFaccinaVerde = New System.Windows.Forms.PictureBox()
        Me.lblIstruzioni = New System.Windows.Forms.Label()
        Me.cmdESCI = New System.Windows.Forms.Button()
        Me.gpProgrammi.SuspendLayout()
        Me.gbEditor.SuspendLayout()
        CType(Me.pbNotepad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWord.SuspendLayout()
        CType(Me.pbWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFaccine.SuspendLayout()
        CType(Me.pbFaccinaRossa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFaccinaVerde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpProgrammi
        '
        Me.gpProgrammi.BackColor = System.Drawing.Color.AliceBlue
        Me.gpProgrammi.Controls.Add(Me.gbEditor)
        Me.gpProgrammi.Controls.Add(Me.gbWord)
        Me.gpProgrammi.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpProgrammi.ForeColor = System.Drawing.Color.MediumBlue
        Me.gpProgrammi.Location = New System.Drawing.Point(18, 12)
        Me.gpProgrammi.Name = "gpProgrammi"
        Me.gpProgrammi.Size = New System.Drawing.Size(650, 154)
        Me.gpProgrammi.TabIndex = 13
        Me.gpProgrammi.TabStop = False
        Me.gpProgrammi.Text = "PROGRAMMI NECESSARI ALL'UTILIZZO"
        '
        'gbEditor
        '
        Me.gbEditor.BackColor = System.Drawing.Color.AliceBlue
        Me.gbEditor.Controls.Add(Me.bnfEDITOR)
        Me.gbEditor.Controls.Add(Me.pbNotepad)
        Me.gbEditor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEditor.ForeColor = System.Drawing.Color.Black
        Me.gbEditor.Location = New System.Drawing.Point(20, 85)
        Me.gbEditor.Name = "gbEditor"
        Me.gbEditor.Size = New System.Drawing.Size(610, 60)
        Me.gbEditor.TabIndex = 10
        Me.gbEditor.TabStop = False
        Me.gbEditor.Text = "Per EDITARE i file ASCII utilizzati dalla Procedura"
        '
        'bnfEDITOR
        '
        Me.bnfEDITOR.AutoSize = True
        Me.bnfEDITOR.CartellaIniziale = "c:\"
        Me.bnfEDITOR.FileName = ""
        Me.bnfEDITOR.Filter = "File Programmi (*.EXE)|*.EXE"
        Me.bnfEDITOR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnfEDITOR.Location = New System.Drawing.Point(47, 24)
        Me.bnfEDITOR.Name = "bnfEDITOR"
        Me.bnfEDITOR.Size = New System.Drawing.Size(550, 22)
        Me.bnfEDITOR.TabIndex = 2
        '
        'pbNotepad
        '
        Me.pbNotepad.Image = CType(resources.GetObject("pbNotepad.Image"), System.Drawing.Image)
        Me.pbNotepad.Location = New System.Drawing.Point(16, 26)
        Me.pbNotepad.Name = "pbNotepad"
        Me.pbNotepad.Size = New System.Drawing.Size(16, 16)
        Me.pbNotepad.TabIndex = 3
        Me.pbNotepad.TabStop = False
        '
        'gbWord
        '
        Me.gbWord.BackColor = System.Drawing.Color.AliceBlue
        Me.gbWord.Controls.Add(Me.pbWord)
        Me.gbWord.Controls.Add(Me.bnfWORD)
        Me.gbWord.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbWord.ForeColor = System.Drawing.Color.Black
        Me.gbWord.Location = New System.Drawing.Point(20, 24)
        Me.gbWord.Name = "gbWord"
        Me.gbWord.Size = New System.Drawing.Size(610, 60)
        Me.gbWord.TabIndex = 9
        Me.gbWord.TabStop = False
        Me.gbWord.Text = "Per VISUALIZZARE e STAMPARE le RELAZIONI DI CALCOLO"
        '
        'pbWord
        '
        Me.pbWord.Image = CType(resources.GetObject("pbWord.Image"), System.Drawing.Image)
        Me.pbWord.Location = New System.Drawing.Point(16, 26)
        Me.pbWord.Name = "pbWord"
        Me.pbWord.Size = New System.Drawing.Size(16, 16)
        Me.pbWord.TabIndex = 2
        Me.pbWord.TabStop = False
        '
        'bnfWORD
        '
        Me.bnfWORD.AutoSize = True
        Me.bnfWORD.CartellaIniziale = "c:\"
        Me.bnfWORD.FileName = ""
        Me.bnfWORD.Filter = "File Programmi (*.EXE)|*.EXE"
        Me.bnfWORD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnfWORD.Location = New System.Drawing.Point(47, 24)
        Me.bnfWORD.Name = "bnfWORD"
        Me.bnfWORD.Size = New System.Drawing.Size(550, 22)
        Me.bnfWORD.TabIndex = 1
        '
        'pnlFaccine
        '
        Me.pnlFaccine.BackColor = System.Drawing.Color.LightGray
        Me.pnlFaccine.Controls.Add(Me.lblFaccinaRossa)
        Me.pnlFaccine.Controls.Add(Me.lblFaccinaVerde)
        Me.pnlFaccine.Controls.Add(Me.pbFaccinaRossa)
        Me.pnlFaccine.Controls.Add(Me.pbFaccinaVerde)
        Me.pnlFaccine.Location = New System.Drawing.Point(18, 176)
        Me.pnlFaccine.Name = "pnlFaccine"
        Me.pnlFaccine.Size = New System.Drawing.Size(240, 43)
        Me.pnlFaccine.TabIndex = 16
        '
        'lblFaccinaRossa
        '
        Me.lblFaccinaRossa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaccinaRossa.Location = New System.Drawing.Point(144, 14)
        Me.lblFaccinaRossa.Name = "lblFaccinaRossa"
        Me.lblFaccinaRossa.Size = New System.Drawing.Size(80, 16)
        Me.lblFaccinaRossa.TabIndex = 3
        Me.lblFaccinaRossa.Text = "Non trovato"
        '
        'lblFaccinaVerde
        '
        Me.lblFaccinaVerde.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaccinaVerde.Location = New System.Drawing.Point(40, 14)
        Me.lblFaccinaVerde.Name = "lblFaccinaVerde"
        Me.lblFaccinaVerde.Size = New System.Drawing.Size(56, 16)
        Me.lblFaccinaVerde.TabIndex = 2
        Me.lblFaccinaVerde.Text = "Trovato"
        '
        'pbFaccinaRossa
        '
        Me.pbFaccinaRossa.BackColor = System.Drawing.Color.Gainsboro
        Me.pbFaccinaRossa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbFaccinaRossa.Image = CType(resources.GetObject("pbFaccinaRossa.Image"), System.Drawing.Image)
        Me.pbFaccinaRossa.Location = New System.Drawing.Point(120, 14)
        Me.pbFaccinaRossa.Name = "pbFaccinaRossa"
        Me.pbFaccinaRossa.Size = New System.Drawing.Size(16, 16)
        Me.pbFaccinaRossa.TabIndex = 1
        Me.pbFaccinaRossa.TabStop = False
        '
        'pbFaccinaVerde
        '
        Me.pbFaccinaVerde.Image = CType(resources.GetObject("pbFaccinaVerde.Image"), System.Drawing.Image)
        Me.pbFaccinaVerde.Location = New System.Drawing.Point(16, 14)
        Me.pbFaccinaVerde.Name = "pbFaccinaVerde"
        Me.pbFaccinaVerde.Size = New System.Drawing.Size(16, 16)
        Me.pbFaccinaVerde.TabIndex = 0
        Me.pbFaccinaVerde.TabStop = False
        '
        'lblIstruzioni
        '
        Me.lblIstruzioni.BackColor = System.Drawing.Color.Gold
        Me.lblIstruzioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIstruzioni.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblIstruzioni.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIstruzioni.ForeColor = System.Drawing.Color.Maroon
        Me.lblIstruzioni.Location = New System.Drawing.Point(0, 230)
        Me.lblIstruzioni.Name = "lblIstruzioni"
        Me.lblIstruzioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIstruzioni.Size = New System.Drawing.Size(684, 32)
        Me.lblIstruzioni.TabIndex = 17
        Me.lblIstruzioni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdESCI
        '
        Me.cmdESCI.BackColor = System.Drawing.Color.LightGreen
        Me.cmdESCI.Image = CType(resources.GetObject("cmdESCI.Image"), System.Drawing.Image)
        Me.cmdESCI.Location = New System.Drawing.Point(607, 176)
        Me.cmdESCI.Name = "cmdESCI"
        Me.cmdESCI.Size = New System.Drawing.Size(61, 43)
        Me.cmdESCI.TabIndex = 1
        Me.cmdESCI.UseVisualStyleBackColor = False
        '
        'ProgrammiInterfaccia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(684, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblIstruzioni)
        Me.Controls.Add(Me.cmdESCI)
        Me.Controls.Add(Me.pnlFaccine)
        Me.Controls.Add(Me.gpProgrammi)
        Me.Name = "ProgrammiInterfaccia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PROGRAMMI CON CUI INTERFACCIARE LA PROCEDURA  "
        Me.gpProgrammi.ResumeLayout(False)
        Me.gbEditor.ResumeLayout(False)
        Me.gbEditor.PerformLayout()
        CType(Me.pbNotepad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWord.ResumeLayout(False)
        Me.gbWord.PerformLayout()
        CType(Me.pbWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFaccine.ResumeLayout(False)
        CType(Me.pbFaccinaRossa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFaccinaVerde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpProgrammi As System.Windows.Forms.GroupBox
    Friend WithEvents gbEditor As System.Windows.Forms.GroupBox
    Friend WithEvents pbNotepad As System.Windows.Forms.PictureBox
    Friend WithEvents gbWord As System.Windows.Forms.GroupBox
    Friend WithEvents pbWord As System.Windows.Forms.PictureBox
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents pnlFaccine As System.Windows.Forms.Panel
    Friend WithEvents lblFaccinaRossa As System.Windows.Forms.Label
    Friend WithEvents lblFaccinaVerde As System.Windows.Forms.Label
    Friend WithEvents pbFaccinaRossa As System.Windows.Forms.PictureBox
    Friend WithEvents pbFaccinaVerde As System.Windows.Forms.PictureBox
    Public WithEvents lblIstruzioni As System.Windows.Forms.Label
    Friend WithEvents bnfWORD As BoxNomeFile.BoxNomeFile
    Friend WithEvents bnfEDITOR As BoxNomeFile.BoxNomeFile
End Class
