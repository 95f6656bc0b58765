<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class PIA_5_C_Intestazione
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdAbbandona = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.lblPrestazione = New System.Windows.Forms.Label()
        Me.lblIntestazione0 = New System.Windows.Forms.Label()
        Me.linLinea1 = New System.Windows.Forms.Label()
        Me.lblIntestazione4 = New System.Windows.Forms.Label()
        Me.lblIntestazione3 = New System.Windows.Forms.Label()
        Me.lblIntestazione1 = New System.Windows.Forms.Label()
        Me.lblIntestazione2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIntestazione1 = New BoxTesto.BoxTesto.BoxTesto()
        Me.txtIntestazione2 = New BoxTesto.BoxTesto.BoxTesto()
        Me.txtIntestazione3 = New BoxTesto.BoxTesto.BoxTesto()
        Me.txtIntestazione4 = New BoxTesto.BoxTesto.BoxTesto()
        Me.SuspendLayout()
        '
        'cmdAbbandona
        '
        Me.cmdAbbandona.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAbbandona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbbandona.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdAbbandona.Location = New System.Drawing.Point(128, 508)
        Me.cmdAbbandona.Name = "cmdAbbandona"
        Me.cmdAbbandona.Size = New System.Drawing.Size(141, 29)
        Me.cmdAbbandona.TabIndex = 99
        Me.cmdAbbandona.Text = "ABBANDONA"
        Me.cmdAbbandona.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(290, 508)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(141, 29)
        Me.cmdOK.TabIndex = 87
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'lblPrestazione
        '
        Me.lblPrestazione.BackColor = System.Drawing.Color.Transparent
        Me.lblPrestazione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrestazione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrestazione.ForeColor = System.Drawing.Color.Yellow
        Me.lblPrestazione.Location = New System.Drawing.Point(18, 38)
        Me.lblPrestazione.Name = "lblPrestazione"
        Me.lblPrestazione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrestazione.Size = New System.Drawing.Size(519, 15)
        Me.lblPrestazione.TabIndex = 93
        Me.lblPrestazione.Text = "Prestazione"
        Me.lblPrestazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntestazione0
        '
        Me.lblIntestazione0.BackColor = System.Drawing.Color.Transparent
        Me.lblIntestazione0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntestazione0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntestazione0.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblIntestazione0.Location = New System.Drawing.Point(18, 18)
        Me.lblIntestazione0.Name = "lblIntestazione0"
        Me.lblIntestazione0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntestazione0.Size = New System.Drawing.Size(519, 18)
        Me.lblIntestazione0.TabIndex = 92
        Me.lblIntestazione0.Text = "TIPOLOGIA PRESTAZIONALE"
        Me.lblIntestazione0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'linLinea1
        '
        Me.linLinea1.BackColor = System.Drawing.Color.Gold
        Me.linLinea1.Location = New System.Drawing.Point(18, 65)
        Me.linLinea1.Name = "linLinea1"
        Me.linLinea1.Size = New System.Drawing.Size(520, 3)
        Me.linLinea1.TabIndex = 94
        '
        'lblIntestazione4
        '
        Me.lblIntestazione4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblIntestazione4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntestazione4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntestazione4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntestazione4.ForeColor = System.Drawing.Color.Navy
        Me.lblIntestazione4.Location = New System.Drawing.Point(28, 314)
        Me.lblIntestazione4.Name = "lblIntestazione4"
        Me.lblIntestazione4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntestazione4.Size = New System.Drawing.Size(500, 21)
        Me.lblIntestazione4.TabIndex = 91
        Me.lblIntestazione4.Text = "NOTE"
        Me.lblIntestazione4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntestazione3
        '
        Me.lblIntestazione3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblIntestazione3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntestazione3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntestazione3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntestazione3.ForeColor = System.Drawing.Color.Navy
        Me.lblIntestazione3.Location = New System.Drawing.Point(28, 229)
        Me.lblIntestazione3.Name = "lblIntestazione3"
        Me.lblIntestazione3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntestazione3.Size = New System.Drawing.Size(500, 21)
        Me.lblIntestazione3.TabIndex = 90
        Me.lblIntestazione3.Text = "DOCUMENTAZIONE D'INCARICO (Delibera, lettera, contratto, ...)"
        Me.lblIntestazione3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntestazione1
        '
        Me.lblIntestazione1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblIntestazione1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntestazione1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntestazione1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntestazione1.ForeColor = System.Drawing.Color.Navy
        Me.lblIntestazione1.Location = New System.Drawing.Point(28, 76)
        Me.lblIntestazione1.Name = "lblIntestazione1"
        Me.lblIntestazione1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntestazione1.Size = New System.Drawing.Size(500, 21)
        Me.lblIntestazione1.TabIndex = 89
        Me.lblIntestazione1.Text = "COMMITTENTE"
        Me.lblIntestazione1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIntestazione2
        '
        Me.lblIntestazione2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblIntestazione2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIntestazione2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntestazione2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntestazione2.ForeColor = System.Drawing.Color.Navy
        Me.lblIntestazione2.Location = New System.Drawing.Point(28, 144)
        Me.lblIntestazione2.Name = "lblIntestazione2"
        Me.lblIntestazione2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntestazione2.Size = New System.Drawing.Size(500, 21)
        Me.lblIntestazione2.TabIndex = 88
        Me.lblIntestazione2.Text = "OGGETTO"
        Me.lblIntestazione2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(18, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(522, 3)
        Me.Label1.TabIndex = 100
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(18, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(3, 430)
        Me.Label2.TabIndex = 101
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(537, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(3, 430)
        Me.Label3.TabIndex = 102
        '
        'txtIntestazione1
        '
        Me.txtIntestazione1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtIntestazione1.ColoreFocus = System.Drawing.Color.Azure
        Me.txtIntestazione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntestazione1.Location = New System.Drawing.Point(28, 97)
        Me.txtIntestazione1.MantieniColore = False
        Me.txtIntestazione1.Multiline = True
        Me.txtIntestazione1.Name = "txtIntestazione1"
        Me.txtIntestazione1.Prestazioni = ""
        Me.txtIntestazione1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntestazione1.Size = New System.Drawing.Size(500, 40)
        Me.txtIntestazione1.TabIndex = 104
        Me.txtIntestazione1.TipoDiTesto = ""
        '
        'txtIntestazione2
        '
        Me.txtIntestazione2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtIntestazione2.ColoreFocus = System.Drawing.Color.Azure
        Me.txtIntestazione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntestazione2.Location = New System.Drawing.Point(28, 165)
        Me.txtIntestazione2.MantieniColore = False
        Me.txtIntestazione2.Multiline = True
        Me.txtIntestazione2.Name = "txtIntestazione2"
        Me.txtIntestazione2.Prestazioni = ""
        Me.txtIntestazione2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntestazione2.Size = New System.Drawing.Size(500, 60)
        Me.txtIntestazione2.TabIndex = 105
        Me.txtIntestazione2.TipoDiTesto = ""
        '
        'txtIntestazione3
        '
        Me.txtIntestazione3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtIntestazione3.ColoreFocus = System.Drawing.Color.Azure
        Me.txtIntestazione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntestazione3.Location = New System.Drawing.Point(28, 250)
        Me.txtIntestazione3.MantieniColore = False
        Me.txtIntestazione3.Multiline = True
        Me.txtIntestazione3.Name = "txtIntestazione3"
        Me.txtIntestazione3.Prestazioni = ""
        Me.txtIntestazione3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntestazione3.Size = New System.Drawing.Size(500, 60)
        Me.txtIntestazione3.TabIndex = 106
        Me.txtIntestazione3.TipoDiTesto = ""
        '
        'txtIntestazione4
        '
        Me.txtIntestazione4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtIntestazione4.ColoreFocus = System.Drawing.Color.Azure
        Me.txtIntestazione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntestazione4.Location = New System.Drawing.Point(28, 335)
        Me.txtIntestazione4.MantieniColore = False
        Me.txtIntestazione4.Multiline = True
        Me.txtIntestazione4.Name = "txtIntestazione4"
        Me.txtIntestazione4.Prestazioni = ""
        Me.txtIntestazione4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntestazione4.Size = New System.Drawing.Size(500, 150)
        Me.txtIntestazione4.TabIndex = 107
        Me.txtIntestazione4.TipoDiTesto = ""
        '
        'PIA_5_COMUNI_Intestazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(558, 549)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtIntestazione4)
        Me.Controls.Add(Me.txtIntestazione3)
        Me.Controls.Add(Me.txtIntestazione2)
        Me.Controls.Add(Me.txtIntestazione1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAbbandona)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblPrestazione)
        Me.Controls.Add(Me.lblIntestazione0)
        Me.Controls.Add(Me.linLinea1)
        Me.Controls.Add(Me.lblIntestazione4)
        Me.Controls.Add(Me.lblIntestazione3)
        Me.Controls.Add(Me.lblIntestazione1)
        Me.Controls.Add(Me.lblIntestazione2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_COMUNI_Intestazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATI INTESTAZIONE PARCELLA"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAbbandona As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblPrestazione As System.Windows.Forms.Label
    Public WithEvents lblIntestazione0 As System.Windows.Forms.Label
    Public WithEvents linLinea1 As System.Windows.Forms.Label
    Public WithEvents lblIntestazione4 As System.Windows.Forms.Label
    Public WithEvents lblIntestazione3 As System.Windows.Forms.Label
    Public WithEvents lblIntestazione1 As System.Windows.Forms.Label
    Public WithEvents lblIntestazione2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtIntestazione1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents txtIntestazione2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents txtIntestazione3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents txtIntestazione4 As BoxTesto.BoxTesto.BoxTesto
End Class
