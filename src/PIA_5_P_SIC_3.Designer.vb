<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_SIC_3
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
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Incremento_c = New SettaAliquota.SettaAliquota
        Me.Incremento_b = New SettaAliquota.SettaAliquota
        Me.Incremento_a = New SettaAliquota.SettaAliquota
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(207, 168)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 70
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Incremento_c
        '
        Me.Incremento_c.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Incremento_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Incremento_c.ColoreIniziale = System.Drawing.Color.Empty
        Me.Incremento_c.ContrassegnoAliquota = "c"
        Me.Incremento_c.DescrizionePrestazione = "Incremento per coordinamento ed organizzazione attività ed informazione ( art. 51/" & _
            "c )"
        Me.Incremento_c.ForeColor = System.Drawing.Color.Blue
        Me.Incremento_c.Location = New System.Drawing.Point(32, 87)
        Me.Incremento_c.MantieniAltezza = False
        Me.Incremento_c.Name = "Incremento_c"
        Me.Incremento_c.Settaggio = False
        Me.Incremento_c.Size = New System.Drawing.Size(472, 32)
        Me.Incremento_c.TabIndex = 9
        '
        'Incremento_b
        '
        Me.Incremento_b.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Incremento_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Incremento_b.ColoreIniziale = System.Drawing.Color.Empty
        Me.Incremento_b.ContrassegnoAliquota = "b"
        Me.Incremento_b.DescrizionePrestazione = "Incremento per adeguamento del Piano e del Fascicolo ( art. 5/1/b )"
        Me.Incremento_b.ForeColor = System.Drawing.Color.Blue
        Me.Incremento_b.Location = New System.Drawing.Point(32, 55)
        Me.Incremento_b.MantieniAltezza = False
        Me.Incremento_b.Name = "Incremento_b"
        Me.Incremento_b.Settaggio = False
        Me.Incremento_b.Size = New System.Drawing.Size(472, 24)
        Me.Incremento_b.TabIndex = 8
        '
        'Incremento_a
        '
        Me.Incremento_a.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Incremento_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Incremento_a.ColoreIniziale = System.Drawing.Color.Empty
        Me.Incremento_a.ContrassegnoAliquota = "a"
        Me.Incremento_a.DescrizionePrestazione = " Edifici soggetti a vincolo"
        Me.Incremento_a.ForeColor = System.Drawing.Color.Blue
        Me.Incremento_a.Location = New System.Drawing.Point(32, 23)
        Me.Incremento_a.MantieniAltezza = False
        Me.Incremento_a.Name = "Incremento_a"
        Me.Incremento_a.Settaggio = False
        Me.Incremento_a.Size = New System.Drawing.Size(472, 24)
        Me.Incremento_a.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Incremento_c)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Incremento_b)
        Me.Panel1.Controls.Add(Me.Incremento_a)
        Me.Panel1.Location = New System.Drawing.Point(15, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 128)
        Me.Panel1.TabIndex = 71
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(530, 20)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "INCREMENTI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_5_P_SIC_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(565, 214)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_SIC_3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PARCELLA PER PRESTAZIONI SICUREZZA CANTIERI"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Incremento_c As SettaAliquota.SettaAliquota
    Friend WithEvents Incremento_b As SettaAliquota.SettaAliquota
    Friend WithEvents Incremento_a As SettaAliquota.SettaAliquota
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
