<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_C_ScelteVarie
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.cmdAbbandona = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.TextAvvertenza = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.Opzione4)
        Me.Panel1.Controls.Add(Me.Opzione3)
        Me.Panel1.Controls.Add(Me.Opzione1)
        Me.Panel1.Controls.Add(Me.Opzione2)
        Me.Panel1.Location = New System.Drawing.Point(33, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 144)
        Me.Panel1.TabIndex = 88
        '
        'Opzione4
        '
        Me.Opzione4.BackColor = System.Drawing.Color.Transparent
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(16, 104)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(352, 32)
        Me.Opzione4.TabIndex = 3
        Me.Opzione4.Text = "NO"
        Me.Opzione4.UseVisualStyleBackColor = False
        '
        'Opzione3
        '
        Me.Opzione3.BackColor = System.Drawing.Color.Transparent
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(16, 72)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(352, 32)
        Me.Opzione3.TabIndex = 2
        Me.Opzione3.Text = "NO"
        Me.Opzione3.UseVisualStyleBackColor = False
        '
        'Opzione1
        '
        Me.Opzione1.BackColor = System.Drawing.Color.Transparent
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(16, 8)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(352, 32)
        Me.Opzione1.TabIndex = 0
        Me.Opzione1.Text = "SI"
        Me.Opzione1.UseVisualStyleBackColor = False
        '
        'Opzione2
        '
        Me.Opzione2.BackColor = System.Drawing.Color.Transparent
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(16, 40)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(352, 32)
        Me.Opzione2.TabIndex = 1
        Me.Opzione2.Text = "NO"
        Me.Opzione2.UseVisualStyleBackColor = False
        '
        'cmdAbbandona
        '
        Me.cmdAbbandona.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAbbandona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbbandona.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdAbbandona.Location = New System.Drawing.Point(75, 165)
        Me.cmdAbbandona.Name = "cmdAbbandona"
        Me.cmdAbbandona.Size = New System.Drawing.Size(140, 30)
        Me.cmdAbbandona.TabIndex = 87
        Me.cmdAbbandona.Text = "ABBANDONA"
        Me.cmdAbbandona.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(227, 165)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 86
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'TextAvvertenza
        '
        Me.TextAvvertenza.BackColor = System.Drawing.Color.Gold
        Me.TextAvvertenza.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextAvvertenza.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAvvertenza.ForeColor = System.Drawing.Color.Maroon
        Me.TextAvvertenza.Location = New System.Drawing.Point(0, 209)
        Me.TextAvvertenza.Multiline = True
        Me.TextAvvertenza.Name = "TextAvvertenza"
        Me.TextAvvertenza.Size = New System.Drawing.Size(450, 25)
        Me.TextAvvertenza.TabIndex = 89
        Me.TextAvvertenza.Text = "Segnala se la prestazione è stata eseguita"
        Me.TextAvvertenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PIA_5_C_ScelteVarie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(450, 234)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextAvvertenza)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdAbbandona)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_COMUNI_ScelteVarie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "È COLLEGABILE AD ALTRA PARCELLA di ESECUZIONE DI OPERE?"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents cmdAbbandona As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents TextAvvertenza As System.Windows.Forms.TextBox
End Class
