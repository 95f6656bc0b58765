<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_3_6_CriteriInput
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PeriziaB = New Opzione.opzione
        Me.PeriziaA = New Opzione.opzione
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Opzione_sututto = New Opzione.opzione
        Me.Opzione_SolosuEdili = New Opzione.opzione
        Me.Procedi = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(37, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(416, 274)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(408, 247)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PERIZIA DI VARIANTE"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PeriziaB)
        Me.GroupBox1.Controls.Add(Me.PeriziaA)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(34, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(340, 206)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(318, 32)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Importo Progetto Originario e Importo Colonna + del Quadro comparativo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(16, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(318, 32)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Importo Lavori Suppletivi e Lavori Variati in Perizia."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PeriziaB
        '
        Me.PeriziaB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PeriziaB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriziaB.ForeColor = System.Drawing.Color.Blue
        Me.PeriziaB.Location = New System.Drawing.Point(16, 112)
        Me.PeriziaB.Name = "PeriziaB"
        Me.PeriziaB.Size = New System.Drawing.Size(260, 24)
        Me.PeriziaB.TabIndex = 5
        Me.PeriziaB.Text = "Metodo B : Sugli Importi totali"
        '
        'PeriziaA
        '
        Me.PeriziaA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PeriziaA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriziaA.ForeColor = System.Drawing.Color.Blue
        Me.PeriziaA.Location = New System.Drawing.Point(14, 17)
        Me.PeriziaA.Name = "PeriziaA"
        Me.PeriziaA.Size = New System.Drawing.Size(260, 24)
        Me.PeriziaA.TabIndex = 4
        Me.PeriziaA.Text = "Metodo A : Sugli importi di perizia"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(408, 247)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "MAGGIORAZIONI CONTABILITÀ"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Opzione_sututto)
        Me.GroupBox4.Controls.Add(Me.Opzione_SolosuEdili)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(64, 93)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 60)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "MAGGIORAZIONI"
        '
        'Opzione_sututto
        '
        Me.Opzione_sututto.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione_sututto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione_sututto.ForeColor = System.Drawing.Color.Blue
        Me.Opzione_sututto.Location = New System.Drawing.Point(8, 36)
        Me.Opzione_sututto.Name = "Opzione_sututto"
        Me.Opzione_sututto.Size = New System.Drawing.Size(256, 18)
        Me.Opzione_sututto.TabIndex = 3
        Me.Opzione_sututto.Text = "Su tutte le classi."
        '
        'Opzione_SolosuEdili
        '
        Me.Opzione_SolosuEdili.BackColor = System.Drawing.Color.Transparent
        Me.Opzione_SolosuEdili.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione_SolosuEdili.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione_SolosuEdili.ForeColor = System.Drawing.Color.Blue
        Me.Opzione_SolosuEdili.Location = New System.Drawing.Point(8, 18)
        Me.Opzione_SolosuEdili.Name = "Opzione_SolosuEdili"
        Me.Opzione_SolosuEdili.Size = New System.Drawing.Size(256, 18)
        Me.Opzione_SolosuEdili.TabIndex = 2
        Me.Opzione_SolosuEdili.Text = "Solo su classe I (Lavori Edili)."
        Me.Opzione_SolosuEdili.UseVisualStyleBackColor = False
        '
        'Procedi
        '
        Me.Procedi.BackColor = System.Drawing.Color.Gainsboro
        Me.Procedi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Procedi.ForeColor = System.Drawing.Color.DarkRed
        Me.Procedi.Location = New System.Drawing.Point(140, 299)
        Me.Procedi.Name = "Procedi"
        Me.Procedi.Size = New System.Drawing.Size(200, 36)
        Me.Procedi.TabIndex = 16
        Me.Procedi.Text = "PROCEDI"
        Me.Procedi.UseVisualStyleBackColor = False
        '
        'PIA_3_5_CriteriInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(490, 347)
        Me.ControlBox = False
        Me.Controls.Add(Me.Procedi)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_3_5_CriteriInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRITERI PER L'INTRODUZIONE DATI"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PeriziaB As Opzione.opzione
    Friend WithEvents PeriziaA As Opzione.opzione
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione_sututto As Opzione.opzione
    Friend WithEvents Opzione_SolosuEdili As Opzione.opzione
    Friend WithEvents Procedi As System.Windows.Forms.Button
End Class
