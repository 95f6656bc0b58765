<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_4_3_Inarsind
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ESCI = New System.Windows.Forms.Button()
        Me.CALCOLA = New System.Windows.Forms.Button()
        Me.grpImporto = New System.Windows.Forms.GroupBox()
        Me.cdImporto = New BoxNumerico.BoxNumerico()
        Me.grpTipo = New System.Windows.Forms.GroupBox()
        Me.TipoDiStruttura = New System.Windows.Forms.ComboBox()
        Me.grpCalibrazione = New System.Windows.Forms.GroupBox()
        Me.SettaAliquota5 = New SettaAliquota.SettaAliquota()
        Me.SettaAliquota4 = New SettaAliquota.SettaAliquota()
        Me.SettaAliquota3 = New SettaAliquota.SettaAliquota()
        Me.SettaAliquota2 = New SettaAliquota.SettaAliquota()
        Me.SettaAliquota1 = New SettaAliquota.SettaAliquota()
        Me.grpOnorario = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Onorario = New BoxNumerico.BoxNumerico()
        Me.Percentuale = New BoxNumerico.BoxNumerico()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.grpImporto.SuspendLayout()
        Me.grpTipo.SuspendLayout()
        Me.grpCalibrazione.SuspendLayout()
        Me.grpOnorario.SuspendLayout()
        Me.SuspendLayout()
        '
        'ESCI
        '
        Me.ESCI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ESCI.BackColor = System.Drawing.Color.Gainsboro
        Me.ESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.ForeColor = System.Drawing.Color.DarkViolet
        Me.ESCI.Location = New System.Drawing.Point(411, 302)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(140, 30)
        Me.ESCI.TabIndex = 104
        Me.ESCI.Text = "ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'CALCOLA
        '
        Me.CALCOLA.BackColor = System.Drawing.Color.Gainsboro
        Me.CALCOLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALCOLA.ForeColor = System.Drawing.Color.DarkBlue
        Me.CALCOLA.Location = New System.Drawing.Point(12, 302)
        Me.CALCOLA.Name = "CALCOLA"
        Me.CALCOLA.Size = New System.Drawing.Size(140, 30)
        Me.CALCOLA.TabIndex = 105
        Me.CALCOLA.Text = "CALCOLA"
        Me.CALCOLA.UseVisualStyleBackColor = False
        '
        'grpImporto
        '
        Me.grpImporto.BackColor = System.Drawing.Color.AliceBlue
        Me.grpImporto.Controls.Add(Me.cdImporto)
        Me.grpImporto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpImporto.ForeColor = System.Drawing.Color.MediumBlue
        Me.grpImporto.Location = New System.Drawing.Point(12, 10)
        Me.grpImporto.Name = "grpImporto"
        Me.grpImporto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpImporto.Size = New System.Drawing.Size(345, 60)
        Me.grpImporto.TabIndex = 106
        Me.grpImporto.TabStop = False
        Me.grpImporto.Text = "IMPORTO COMPLESSIVO DELL'OPERA"
        '
        'cdImporto
        '
        Me.cdImporto.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImporto.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImporto.ConsentiZero = True
        Me.cdImporto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImporto.Location = New System.Drawing.Point(75, 24)
        Me.cdImporto.MantieniColore = False
        Me.cdImporto.Multiline = True
        Me.cdImporto.Name = "cdImporto"
        Me.cdImporto.NumeroCifreDecimali = 2
        Me.cdImporto.SempreDecimali = False
        Me.cdImporto.Size = New System.Drawing.Size(144, 23)
        Me.cdImporto.TabIndex = 24
        Me.cdImporto.Text = "0,00"
        Me.cdImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImporto.Valore = 0.0R
        Me.cdImporto.ValoreMassimo = 1.0E+12R
        Me.cdImporto.ValoreMinimo = 0.0R
        '
        'grpTipo
        '
        Me.grpTipo.BackColor = System.Drawing.Color.AliceBlue
        Me.grpTipo.Controls.Add(Me.TipoDiStruttura)
        Me.grpTipo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTipo.Location = New System.Drawing.Point(12, 80)
        Me.grpTipo.Name = "grpTipo"
        Me.grpTipo.Size = New System.Drawing.Size(345, 60)
        Me.grpTipo.TabIndex = 107
        Me.grpTipo.TabStop = False
        Me.grpTipo.Text = "TIPO DI STRUTTURA"
        '
        'TipoDiStruttura
        '
        Me.TipoDiStruttura.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TipoDiStruttura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoDiStruttura.FormattingEnabled = True
        Me.TipoDiStruttura.Items.AddRange(New Object() {"EDIFICI CIVILI o INDUSTRIALI", "PONTI DIGHE E INFRASTRUTTURE PUNTUALI", "INFRASTRUTTURE A RETE ( STRADE, ACQUEDOTTI, FOGNATURE, ..)"})
        Me.TipoDiStruttura.Location = New System.Drawing.Point(6, 19)
        Me.TipoDiStruttura.Name = "TipoDiStruttura"
        Me.TipoDiStruttura.Size = New System.Drawing.Size(333, 22)
        Me.TipoDiStruttura.TabIndex = 0
        '
        'grpCalibrazione
        '
        Me.grpCalibrazione.BackColor = System.Drawing.Color.AliceBlue
        Me.grpCalibrazione.Controls.Add(Me.SettaAliquota5)
        Me.grpCalibrazione.Controls.Add(Me.SettaAliquota4)
        Me.grpCalibrazione.Controls.Add(Me.SettaAliquota3)
        Me.grpCalibrazione.Controls.Add(Me.SettaAliquota2)
        Me.grpCalibrazione.Controls.Add(Me.SettaAliquota1)
        Me.grpCalibrazione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCalibrazione.Location = New System.Drawing.Point(12, 150)
        Me.grpCalibrazione.Name = "grpCalibrazione"
        Me.grpCalibrazione.Size = New System.Drawing.Size(345, 146)
        Me.grpCalibrazione.TabIndex = 108
        Me.grpCalibrazione.TabStop = False
        Me.grpCalibrazione.Text = "ELEMENTI di CALIBRAZIONE"
        '
        'SettaAliquota5
        '
        Me.SettaAliquota5.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.SettaAliquota5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SettaAliquota5.ColoreIniziale = System.Drawing.Color.Blue
        Me.SettaAliquota5.ContrassegnoAliquota = ""
        Me.SettaAliquota5.DescrizionePrestazione = "Ripetizione"
        Me.SettaAliquota5.Location = New System.Drawing.Point(6, 121)
        Me.SettaAliquota5.MantieniAltezza = False
        Me.SettaAliquota5.Name = "SettaAliquota5"
        Me.SettaAliquota5.Settaggio = False
        Me.SettaAliquota5.Size = New System.Drawing.Size(283, 19)
        Me.SettaAliquota5.TabIndex = 4
        '
        'SettaAliquota4
        '
        Me.SettaAliquota4.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.SettaAliquota4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SettaAliquota4.ColoreIniziale = System.Drawing.Color.Blue
        Me.SettaAliquota4.ContrassegnoAliquota = ""
        Me.SettaAliquota4.DescrizionePrestazione = "Urgenza"
        Me.SettaAliquota4.Location = New System.Drawing.Point(6, 96)
        Me.SettaAliquota4.MantieniAltezza = False
        Me.SettaAliquota4.Name = "SettaAliquota4"
        Me.SettaAliquota4.Settaggio = False
        Me.SettaAliquota4.Size = New System.Drawing.Size(283, 19)
        Me.SettaAliquota4.TabIndex = 3
        '
        'SettaAliquota3
        '
        Me.SettaAliquota3.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.SettaAliquota3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SettaAliquota3.ColoreIniziale = System.Drawing.Color.Blue
        Me.SettaAliquota3.ContrassegnoAliquota = ""
        Me.SettaAliquota3.DescrizionePrestazione = "Interni"
        Me.SettaAliquota3.Location = New System.Drawing.Point(6, 71)
        Me.SettaAliquota3.MantieniAltezza = False
        Me.SettaAliquota3.Name = "SettaAliquota3"
        Me.SettaAliquota3.Settaggio = False
        Me.SettaAliquota3.Size = New System.Drawing.Size(283, 19)
        Me.SettaAliquota3.TabIndex = 2
        '
        'SettaAliquota2
        '
        Me.SettaAliquota2.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.SettaAliquota2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SettaAliquota2.ColoreIniziale = System.Drawing.Color.Blue
        Me.SettaAliquota2.ContrassegnoAliquota = ""
        Me.SettaAliquota2.DescrizionePrestazione = "Ricostruzione, trasformazione o estensione"
        Me.SettaAliquota2.Location = New System.Drawing.Point(6, 46)
        Me.SettaAliquota2.MantieniAltezza = False
        Me.SettaAliquota2.Name = "SettaAliquota2"
        Me.SettaAliquota2.Settaggio = False
        Me.SettaAliquota2.Size = New System.Drawing.Size(283, 19)
        Me.SettaAliquota2.TabIndex = 1
        '
        'SettaAliquota1
        '
        Me.SettaAliquota1.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.SettaAliquota1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SettaAliquota1.ColoreIniziale = System.Drawing.Color.Blue
        Me.SettaAliquota1.ContrassegnoAliquota = ""
        Me.SettaAliquota1.DescrizionePrestazione = "Zona Sismica"
        Me.SettaAliquota1.Location = New System.Drawing.Point(6, 21)
        Me.SettaAliquota1.MantieniAltezza = False
        Me.SettaAliquota1.Name = "SettaAliquota1"
        Me.SettaAliquota1.Settaggio = False
        Me.SettaAliquota1.Size = New System.Drawing.Size(149, 19)
        Me.SettaAliquota1.TabIndex = 0
        '
        'grpOnorario
        '
        Me.grpOnorario.BackColor = System.Drawing.Color.Ivory
        Me.grpOnorario.Controls.Add(Me.Label2)
        Me.grpOnorario.Controls.Add(Me.Label1)
        Me.grpOnorario.Controls.Add(Me.Onorario)
        Me.grpOnorario.Controls.Add(Me.Percentuale)
        Me.grpOnorario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpOnorario.ForeColor = System.Drawing.Color.Black
        Me.grpOnorario.Location = New System.Drawing.Point(363, 12)
        Me.grpOnorario.Name = "grpOnorario"
        Me.grpOnorario.Size = New System.Drawing.Size(198, 284)
        Me.grpOnorario.TabIndex = 109
        Me.grpOnorario.TabStop = False
        Me.grpOnorario.Text = "ONORARIO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Onorario"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Percentuale"
        '
        'Onorario
        '
        Me.Onorario.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Onorario.ColoreFocus = System.Drawing.Color.Ivory
        Me.Onorario.ConsentiZero = True
        Me.Onorario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Onorario.Location = New System.Drawing.Point(19, 168)
        Me.Onorario.MantieniColore = False
        Me.Onorario.Multiline = True
        Me.Onorario.Name = "Onorario"
        Me.Onorario.NumeroCifreDecimali = 2
        Me.Onorario.ReadOnly = True
        Me.Onorario.SempreDecimali = False
        Me.Onorario.Size = New System.Drawing.Size(144, 23)
        Me.Onorario.TabIndex = 26
        Me.Onorario.Text = "0,00"
        Me.Onorario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Onorario.Valore = 0.0R
        Me.Onorario.ValoreMassimo = 1.0E+12R
        Me.Onorario.ValoreMinimo = 0.0R
        '
        'Percentuale
        '
        Me.Percentuale.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Percentuale.ColoreFocus = System.Drawing.Color.Ivory
        Me.Percentuale.ConsentiZero = True
        Me.Percentuale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percentuale.Location = New System.Drawing.Point(19, 105)
        Me.Percentuale.MantieniColore = False
        Me.Percentuale.Multiline = True
        Me.Percentuale.Name = "Percentuale"
        Me.Percentuale.NumeroCifreDecimali = 2
        Me.Percentuale.ReadOnly = True
        Me.Percentuale.SempreDecimali = False
        Me.Percentuale.Size = New System.Drawing.Size(144, 23)
        Me.Percentuale.TabIndex = 25
        Me.Percentuale.Text = "0,00"
        Me.Percentuale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Percentuale.Valore = 0.0R
        Me.Percentuale.ValoreMassimo = 1.0E+12R
        Me.Percentuale.ValoreMinimo = 0.0R
        '
        'cmdHELP
        '
        Me.cmdHELP.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHELP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHELP.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHELP.Location = New System.Drawing.Point(217, 302)
        Me.cmdHELP.Name = "cmdHELP"
        Me.cmdHELP.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP.TabIndex = 110
        Me.cmdHELP.Text = "HELP"
        Me.cmdHELP.UseVisualStyleBackColor = False
        '
        'PIA_4_3_Inarsind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(563, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdHELP)
        Me.Controls.Add(Me.grpOnorario)
        Me.Controls.Add(Me.grpCalibrazione)
        Me.Controls.Add(Me.grpTipo)
        Me.Controls.Add(Me.grpImporto)
        Me.Controls.Add(Me.CALCOLA)
        Me.Controls.Add(Me.ESCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_4_3_Inarsind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "METODO INARSIND"
        Me.grpImporto.ResumeLayout(False)
        Me.grpImporto.PerformLayout()
        Me.grpTipo.ResumeLayout(False)
        Me.grpCalibrazione.ResumeLayout(False)
        Me.grpOnorario.ResumeLayout(False)
        Me.grpOnorario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents CALCOLA As System.Windows.Forms.Button
    Public WithEvents grpImporto As System.Windows.Forms.GroupBox
    Friend WithEvents cdImporto As BoxNumerico.BoxNumerico
    Friend WithEvents grpTipo As System.Windows.Forms.GroupBox
    Friend WithEvents TipoDiStruttura As System.Windows.Forms.ComboBox
    Friend WithEvents grpCalibrazione As System.Windows.Forms.GroupBox
    Friend WithEvents SettaAliquota2 As SettaAliquota.SettaAliquota
    Friend WithEvents SettaAliquota1 As SettaAliquota.SettaAliquota
    Friend WithEvents SettaAliquota5 As SettaAliquota.SettaAliquota
    Friend WithEvents SettaAliquota4 As SettaAliquota.SettaAliquota
    Friend WithEvents SettaAliquota3 As SettaAliquota.SettaAliquota
    Friend WithEvents grpOnorario As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Onorario As BoxNumerico.BoxNumerico
    Friend WithEvents Percentuale As BoxNumerico.BoxNumerico
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
