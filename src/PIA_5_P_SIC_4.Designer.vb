<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_SIC_4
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
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Maggiorazione_l = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_i = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_h = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_g = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_f = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_e = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_d = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_c = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_b = New SettaAliquota.SettaAliquota()
        Me.Maggiorazione_a = New SettaAliquota.SettaAliquota()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(211, 401)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 69
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Maggiorazione_l
        '
        Me.Maggiorazione_l.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_l.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_l.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_l.ContrassegnoAliquota = "l"
        Me.Maggiorazione_l.DescrizionePrestazione = "Lavori di montaggio o smontaggio di elementi prefabbricati pesanti."
        Me.Maggiorazione_l.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_l.Location = New System.Drawing.Point(22, 334)
        Me.Maggiorazione_l.MantieniAltezza = False
        Me.Maggiorazione_l.Name = "Maggiorazione_l"
        Me.Maggiorazione_l.Settaggio = False
        Me.Maggiorazione_l.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_l.TabIndex = 30
        '
        'Maggiorazione_i
        '
        Me.Maggiorazione_i.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_i.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_i.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_i.ContrassegnoAliquota = "i"
        Me.Maggiorazione_i.DescrizionePrestazione = "Lavori comportanti l'impiego di esplosivi"
        Me.Maggiorazione_i.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_i.Location = New System.Drawing.Point(22, 310)
        Me.Maggiorazione_i.MantieniAltezza = False
        Me.Maggiorazione_i.Name = "Maggiorazione_i"
        Me.Maggiorazione_i.Settaggio = False
        Me.Maggiorazione_i.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_i.TabIndex = 29
        '
        'Maggiorazione_h
        '
        Me.Maggiorazione_h.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_h.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_h.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_h.ContrassegnoAliquota = "h"
        Me.Maggiorazione_h.DescrizionePrestazione = "Lavori in cassoni"
        Me.Maggiorazione_h.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_h.Location = New System.Drawing.Point(22, 286)
        Me.Maggiorazione_h.MantieniAltezza = False
        Me.Maggiorazione_h.Name = "Maggiorazione_h"
        Me.Maggiorazione_h.Settaggio = False
        Me.Maggiorazione_h.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_h.TabIndex = 28
        '
        'Maggiorazione_g
        '
        Me.Maggiorazione_g.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_g.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_g.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_g.ContrassegnoAliquota = "g"
        Me.Maggiorazione_g.DescrizionePrestazione = "Lavori subaquei"
        Me.Maggiorazione_g.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_g.Location = New System.Drawing.Point(22, 262)
        Me.Maggiorazione_g.MantieniAltezza = False
        Me.Maggiorazione_g.Name = "Maggiorazione_g"
        Me.Maggiorazione_g.Settaggio = False
        Me.Maggiorazione_g.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_g.TabIndex = 27
        '
        'Maggiorazione_f
        '
        Me.Maggiorazione_f.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_f.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_f.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_f.ContrassegnoAliquota = "f"
        Me.Maggiorazione_f.DescrizionePrestazione = "Lavori sotterranei"
        Me.Maggiorazione_f.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_f.Location = New System.Drawing.Point(22, 238)
        Me.Maggiorazione_f.MantieniAltezza = False
        Me.Maggiorazione_f.Name = "Maggiorazione_f"
        Me.Maggiorazione_f.Settaggio = False
        Me.Maggiorazione_f.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_f.TabIndex = 26
        '
        'Maggiorazione_e
        '
        Me.Maggiorazione_e.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_e.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_e.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_e.ContrassegnoAliquota = "e"
        Me.Maggiorazione_e.DescrizionePrestazione = "Lavori che espongono a rischio di annegamento"
        Me.Maggiorazione_e.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_e.Location = New System.Drawing.Point(22, 214)
        Me.Maggiorazione_e.MantieniAltezza = False
        Me.Maggiorazione_e.Name = "Maggiorazione_e"
        Me.Maggiorazione_e.Settaggio = False
        Me.Maggiorazione_e.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_e.TabIndex = 25
        '
        'Maggiorazione_d
        '
        Me.Maggiorazione_d.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_d.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_d.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_d.ContrassegnoAliquota = "d"
        Me.Maggiorazione_d.DescrizionePrestazione = "Lavori in prossimità di linee elettriche a conduttori nudi in tensione"
        Me.Maggiorazione_d.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_d.Location = New System.Drawing.Point(22, 190)
        Me.Maggiorazione_d.MantieniAltezza = False
        Me.Maggiorazione_d.Name = "Maggiorazione_d"
        Me.Maggiorazione_d.Settaggio = False
        Me.Maggiorazione_d.Size = New System.Drawing.Size(472, 24)
        Me.Maggiorazione_d.TabIndex = 24
        '
        'Maggiorazione_c
        '
        Me.Maggiorazione_c.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_c.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_c.ContrassegnoAliquota = "c"
        Me.Maggiorazione_c.DescrizionePrestazione = "Lavori in presenza di radiazioni ionizzanti che esiggono designazione di zone co" & _
    "ntrollate o sorvegliate e che richiedono specifiche misure ed interventi dei coo" & _
    "rdinatori"
        Me.Maggiorazione_c.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_c.Location = New System.Drawing.Point(22, 138)
        Me.Maggiorazione_c.MantieniAltezza = False
        Me.Maggiorazione_c.Name = "Maggiorazione_c"
        Me.Maggiorazione_c.Settaggio = False
        Me.Maggiorazione_c.Size = New System.Drawing.Size(472, 48)
        Me.Maggiorazione_c.TabIndex = 23
        '
        'Maggiorazione_b
        '
        Me.Maggiorazione_b.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_b.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_b.ContrassegnoAliquota = "b"
        Me.Maggiorazione_b.DescrizionePrestazione = "Lavori che espongono i lavoratori a sostanze chimiche o biologiche con particolar" & _
    "i rischi per la sicurezza e che richiedano specifiche misure ed interventi dei co" & _
    "ordinatori"
        Me.Maggiorazione_b.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_b.Location = New System.Drawing.Point(22, 82)
        Me.Maggiorazione_b.MantieniAltezza = False
        Me.Maggiorazione_b.Name = "Maggiorazione_b"
        Me.Maggiorazione_b.Settaggio = False
        Me.Maggiorazione_b.Size = New System.Drawing.Size(472, 48)
        Me.Maggiorazione_b.TabIndex = 22
        '
        'Maggiorazione_a
        '
        Me.Maggiorazione_a.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Maggiorazione_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Maggiorazione_a.ColoreIniziale = System.Drawing.Color.Empty
        Me.Maggiorazione_a.ContrassegnoAliquota = "a"
        Me.Maggiorazione_a.DescrizionePrestazione = "Lavori che comportano rischio di seppelimento o sprofondamento, di caduta dall'al" & _
    "to se aggravati dalla natura dell'attività e dei procedimenti o dalle condizioni" & _
    " ambientali in essere"
        Me.Maggiorazione_a.ForeColor = System.Drawing.Color.Blue
        Me.Maggiorazione_a.Location = New System.Drawing.Point(22, 26)
        Me.Maggiorazione_a.MantieniAltezza = False
        Me.Maggiorazione_a.Name = "Maggiorazione_a"
        Me.Maggiorazione_a.Settaggio = False
        Me.Maggiorazione_a.Size = New System.Drawing.Size(472, 48)
        Me.Maggiorazione_a.TabIndex = 21
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Maggiorazione_l)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Maggiorazione_i)
        Me.Panel1.Controls.Add(Me.Maggiorazione_a)
        Me.Panel1.Controls.Add(Me.Maggiorazione_h)
        Me.Panel1.Controls.Add(Me.Maggiorazione_b)
        Me.Panel1.Controls.Add(Me.Maggiorazione_g)
        Me.Panel1.Controls.Add(Me.Maggiorazione_c)
        Me.Panel1.Controls.Add(Me.Maggiorazione_f)
        Me.Panel1.Controls.Add(Me.Maggiorazione_d)
        Me.Panel1.Controls.Add(Me.Maggiorazione_e)
        Me.Panel1.Location = New System.Drawing.Point(13, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(521, 364)
        Me.Panel1.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(517, 20)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "MAGGIORAZIONI D.M. 4-4-01"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_5_P_SIC_4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(547, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_SIC_4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PARCELLA PER PRESTAZIONI SICUREZZA CANTIERI"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Maggiorazione_l As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_i As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_h As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_g As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_f As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_e As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_d As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_c As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_b As SettaAliquota.SettaAliquota
    Friend WithEvents Maggiorazione_a As SettaAliquota.SettaAliquota
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
