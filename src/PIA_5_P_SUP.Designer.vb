<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_SUP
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.QuotaRiconosciutaRUP = New BoxNumerico.BoxNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AliquoteI6 = New Scelta.Scelta
        Me.AliquoteI5 = New Scelta.Scelta
        Me.AliquoteI4 = New Scelta.Scelta
        Me.AliquoteI3 = New Scelta.Scelta
        Me.AliquoteI2 = New Scelta.Scelta
        Me.AliquoteI1 = New Scelta.Scelta
        Me.cdImportoLavoriEseguiti = New BoxNumerico.BoxNumerico
        Me.cdImportoLavori = New BoxNumerico.BoxNumerico
        Me.lblSUP2 = New System.Windows.Forms.Label
        Me.lblSUP1 = New System.Windows.Forms.Label
        Me.cdOnorario = New BoxNumerico.BoxNumerico
        Me.AttivitaE = New System.Windows.Forms.GroupBox
        Me.AliquoteE6 = New Scelta.Scelta
        Me.AliquoteE5 = New Scelta.Scelta
        Me.AliquoteE4 = New Scelta.Scelta
        Me.AliquoteE3 = New Scelta.Scelta
        Me.AliquoteE2 = New Scelta.Scelta
        Me.AliquoteE1 = New Scelta.Scelta
        Me.lblSUP6 = New System.Windows.Forms.Label
        Me.lblSUP5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdABBANDONA = New System.Windows.Forms.Button
        Me.cmdPROCEDI = New System.Windows.Forms.Button
        Me.cmdHELP = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.AttivitaE.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(591, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 14)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "%"
        '
        'QuotaRiconosciutaRUP
        '
        Me.QuotaRiconosciutaRUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QuotaRiconosciutaRUP.ColoreFocus = System.Drawing.Color.Ivory
        Me.QuotaRiconosciutaRUP.ConsentiZero = True
        Me.QuotaRiconosciutaRUP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotaRiconosciutaRUP.Location = New System.Drawing.Point(531, 95)
        Me.QuotaRiconosciutaRUP.MantieniColore = False
        Me.QuotaRiconosciutaRUP.Multiline = True
        Me.QuotaRiconosciutaRUP.Name = "QuotaRiconosciutaRUP"
        Me.QuotaRiconosciutaRUP.NumeroCifreDecimali = 2
        Me.QuotaRiconosciutaRUP.SempreDecimali = False
        Me.QuotaRiconosciutaRUP.Size = New System.Drawing.Size(58, 18)
        Me.QuotaRiconosciutaRUP.TabIndex = 32
        Me.QuotaRiconosciutaRUP.Text = "7,00"
        Me.QuotaRiconosciutaRUP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QuotaRiconosciutaRUP.Valore = 7
        Me.QuotaRiconosciutaRUP.ValoreMassimo = 100
        Me.QuotaRiconosciutaRUP.ValoreMinimo = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(456, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 18)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Quota percentuale riconosciuta al RUP"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.AliquoteI6)
        Me.GroupBox1.Controls.Add(Me.AliquoteI5)
        Me.GroupBox1.Controls.Add(Me.AliquoteI4)
        Me.GroupBox1.Controls.Add(Me.AliquoteI3)
        Me.GroupBox1.Controls.Add(Me.AliquoteI2)
        Me.GroupBox1.Controls.Add(Me.AliquoteI1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(26, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(416, 176)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Attività di tabella B6"
        '
        'AliquoteI6
        '
        Me.AliquoteI6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI6.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI6.Location = New System.Drawing.Point(8, 144)
        Me.AliquoteI6.MantieniAltezza = False
        Me.AliquoteI6.Name = "AliquoteI6"
        Me.AliquoteI6.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI6.TabIndex = 13
        Me.AliquoteI6.Text = "Validazione Progetto"
        '
        'AliquoteI5
        '
        Me.AliquoteI5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI5.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI5.Location = New System.Drawing.Point(8, 120)
        Me.AliquoteI5.MantieniAltezza = False
        Me.AliquoteI5.Name = "AliquoteI5"
        Me.AliquoteI5.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI5.TabIndex = 12
        Me.AliquoteI5.Text = "Funzioni Amministrative"
        '
        'AliquoteI4
        '
        Me.AliquoteI4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI4.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI4.Location = New System.Drawing.Point(8, 96)
        Me.AliquoteI4.MantieniAltezza = False
        Me.AliquoteI4.Name = "AliquoteI4"
        Me.AliquoteI4.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI4.TabIndex = 11
        Me.AliquoteI4.Text = "Supervisione alla Sicurezza"
        '
        'AliquoteI3
        '
        Me.AliquoteI3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI3.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI3.Location = New System.Drawing.Point(8, 72)
        Me.AliquoteI3.MantieniAltezza = False
        Me.AliquoteI3.Name = "AliquoteI3"
        Me.AliquoteI3.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI3.TabIndex = 10
        Me.AliquoteI3.Text = "Supervisione alla Direzione Lavori"
        '
        'AliquoteI2
        '
        Me.AliquoteI2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI2.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI2.Location = New System.Drawing.Point(8, 48)
        Me.AliquoteI2.MantieniAltezza = False
        Me.AliquoteI2.Name = "AliquoteI2"
        Me.AliquoteI2.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI2.TabIndex = 9
        Me.AliquoteI2.Text = "Supervisione, coordinamento e verifica alla progettazione"
        '
        'AliquoteI1
        '
        Me.AliquoteI1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteI1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteI1.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteI1.Location = New System.Drawing.Point(8, 24)
        Me.AliquoteI1.MantieniAltezza = False
        Me.AliquoteI1.Name = "AliquoteI1"
        Me.AliquoteI1.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteI1.TabIndex = 8
        Me.AliquoteI1.Text = "Preprogetto e fattibilità intervento"
        '
        'cdImportoLavoriEseguiti
        '
        Me.cdImportoLavoriEseguiti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLavoriEseguiti.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLavoriEseguiti.ConsentiZero = True
        Me.cdImportoLavoriEseguiti.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLavoriEseguiti.Location = New System.Drawing.Point(542, 28)
        Me.cdImportoLavoriEseguiti.MantieniColore = False
        Me.cdImportoLavoriEseguiti.Multiline = True
        Me.cdImportoLavoriEseguiti.Name = "cdImportoLavoriEseguiti"
        Me.cdImportoLavoriEseguiti.NumeroCifreDecimali = 2
        Me.cdImportoLavoriEseguiti.SempreDecimali = False
        Me.cdImportoLavoriEseguiti.Size = New System.Drawing.Size(112, 23)
        Me.cdImportoLavoriEseguiti.TabIndex = 23
        Me.cdImportoLavoriEseguiti.Text = "0,00"
        Me.cdImportoLavoriEseguiti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLavoriEseguiti.Valore = 0
        Me.cdImportoLavoriEseguiti.ValoreMassimo = 1000000000000.0R
        Me.cdImportoLavoriEseguiti.ValoreMinimo = 0
        '
        'cdImportoLavori
        '
        Me.cdImportoLavori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLavori.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLavori.ConsentiZero = True
        Me.cdImportoLavori.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLavori.Location = New System.Drawing.Point(266, 28)
        Me.cdImportoLavori.MantieniColore = False
        Me.cdImportoLavori.Multiline = True
        Me.cdImportoLavori.Name = "cdImportoLavori"
        Me.cdImportoLavori.NumeroCifreDecimali = 2
        Me.cdImportoLavori.SempreDecimali = False
        Me.cdImportoLavori.Size = New System.Drawing.Size(112, 23)
        Me.cdImportoLavori.TabIndex = 22
        Me.cdImportoLavori.Text = "0,00"
        Me.cdImportoLavori.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLavori.Valore = 0
        Me.cdImportoLavori.ValoreMassimo = 1000000000000.0R
        Me.cdImportoLavori.ValoreMinimo = 0
        '
        'lblSUP2
        '
        Me.lblSUP2.BackColor = System.Drawing.Color.Transparent
        Me.lblSUP2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSUP2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUP2.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSUP2.Location = New System.Drawing.Point(398, 28)
        Me.lblSUP2.Name = "lblSUP2"
        Me.lblSUP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSUP2.Size = New System.Drawing.Size(136, 23)
        Me.lblSUP2.TabIndex = 21
        Me.lblSUP2.Text = "Lavori già ESEGUITI "
        Me.lblSUP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSUP1
        '
        Me.lblSUP1.BackColor = System.Drawing.Color.Transparent
        Me.lblSUP1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSUP1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUP1.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSUP1.Location = New System.Drawing.Point(36, 28)
        Me.lblSUP1.Name = "lblSUP1"
        Me.lblSUP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSUP1.Size = New System.Drawing.Size(230, 23)
        Me.lblSUP1.TabIndex = 20
        Me.lblSUP1.Text = "Lavori di PROGETTO (a base di gara) "
        Me.lblSUP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cdOnorario
        '
        Me.cdOnorario.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdOnorario.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdOnorario.ConsentiZero = True
        Me.cdOnorario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdOnorario.Location = New System.Drawing.Point(513, 81)
        Me.cdOnorario.MantieniColore = False
        Me.cdOnorario.Multiline = True
        Me.cdOnorario.Name = "cdOnorario"
        Me.cdOnorario.NumeroCifreDecimali = 2
        Me.cdOnorario.SempreDecimali = False
        Me.cdOnorario.Size = New System.Drawing.Size(112, 23)
        Me.cdOnorario.TabIndex = 30
        Me.cdOnorario.Text = "0,00"
        Me.cdOnorario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdOnorario.Valore = 0
        Me.cdOnorario.ValoreMassimo = 1000000000000.0R
        Me.cdOnorario.ValoreMinimo = 0
        '
        'AttivitaE
        '
        Me.AttivitaE.BackColor = System.Drawing.Color.Transparent
        Me.AttivitaE.Controls.Add(Me.AliquoteE6)
        Me.AttivitaE.Controls.Add(Me.AliquoteE5)
        Me.AttivitaE.Controls.Add(Me.AliquoteE4)
        Me.AttivitaE.Controls.Add(Me.AliquoteE3)
        Me.AttivitaE.Controls.Add(Me.AliquoteE2)
        Me.AttivitaE.Controls.Add(Me.AliquoteE1)
        Me.AttivitaE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttivitaE.ForeColor = System.Drawing.Color.MediumBlue
        Me.AttivitaE.Location = New System.Drawing.Point(45, 31)
        Me.AttivitaE.Name = "AttivitaE"
        Me.AttivitaE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AttivitaE.Size = New System.Drawing.Size(415, 167)
        Me.AttivitaE.TabIndex = 29
        Me.AttivitaE.TabStop = False
        Me.AttivitaE.Text = "Attività di tabella B6"
        '
        'AliquoteE6
        '
        Me.AliquoteE6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE6.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE6.Location = New System.Drawing.Point(8, 136)
        Me.AliquoteE6.MantieniAltezza = False
        Me.AliquoteE6.Name = "AliquoteE6"
        Me.AliquoteE6.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE6.TabIndex = 13
        Me.AliquoteE6.Text = "Validazione Progetto"
        '
        'AliquoteE5
        '
        Me.AliquoteE5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE5.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE5.Location = New System.Drawing.Point(8, 112)
        Me.AliquoteE5.MantieniAltezza = False
        Me.AliquoteE5.Name = "AliquoteE5"
        Me.AliquoteE5.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE5.TabIndex = 12
        Me.AliquoteE5.Text = "Funzioni Amministrative"
        '
        'AliquoteE4
        '
        Me.AliquoteE4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE4.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE4.Location = New System.Drawing.Point(8, 88)
        Me.AliquoteE4.MantieniAltezza = False
        Me.AliquoteE4.Name = "AliquoteE4"
        Me.AliquoteE4.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE4.TabIndex = 11
        Me.AliquoteE4.Text = "Supervisione alla Sicurezza"
        '
        'AliquoteE3
        '
        Me.AliquoteE3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE3.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE3.Location = New System.Drawing.Point(8, 64)
        Me.AliquoteE3.MantieniAltezza = False
        Me.AliquoteE3.Name = "AliquoteE3"
        Me.AliquoteE3.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE3.TabIndex = 10
        Me.AliquoteE3.Text = "Supervisione alla Direzione Lavori"
        '
        'AliquoteE2
        '
        Me.AliquoteE2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE2.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE2.Location = New System.Drawing.Point(8, 40)
        Me.AliquoteE2.MantieniAltezza = False
        Me.AliquoteE2.Name = "AliquoteE2"
        Me.AliquoteE2.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE2.TabIndex = 9
        Me.AliquoteE2.Text = "Supervisione, coordinamento e verifica alla progettazione"
        '
        'AliquoteE1
        '
        Me.AliquoteE1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AliquoteE1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliquoteE1.ForeColor = System.Drawing.Color.Blue
        Me.AliquoteE1.Location = New System.Drawing.Point(8, 16)
        Me.AliquoteE1.MantieniAltezza = False
        Me.AliquoteE1.Name = "AliquoteE1"
        Me.AliquoteE1.Size = New System.Drawing.Size(400, 24)
        Me.AliquoteE1.TabIndex = 8
        Me.AliquoteE1.Text = "Preprogetto e fattibilità intervento"
        '
        'lblSUP6
        '
        Me.lblSUP6.BackColor = System.Drawing.Color.Transparent
        Me.lblSUP6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSUP6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUP6.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSUP6.Location = New System.Drawing.Point(489, 113)
        Me.lblSUP6.Name = "lblSUP6"
        Me.lblSUP6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSUP6.Size = New System.Drawing.Size(167, 36)
        Me.lblSUP6.TabIndex = 23
        Me.lblSUP6.Text = "( al netto di spese e compensi accessori )"
        Me.lblSUP6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSUP5
        '
        Me.lblSUP5.BackColor = System.Drawing.Color.Transparent
        Me.lblSUP5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSUP5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUP5.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSUP5.Location = New System.Drawing.Point(497, 41)
        Me.lblSUP5.Name = "lblSUP5"
        Me.lblSUP5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSUP5.Size = New System.Drawing.Size(153, 30)
        Me.lblSUP5.TabIndex = 22
        Me.lblSUP5.Text = "Importo dell' Onorario per Progettazione e Direzione Lavori"
        Me.lblSUP5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cdImportoLavoriEseguiti)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cdImportoLavori)
        Me.Panel1.Controls.Add(Me.lblSUP1)
        Me.Panel1.Controls.Add(Me.lblSUP2)
        Me.Panel1.Location = New System.Drawing.Point(17, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 58)
        Me.Panel1.TabIndex = 87
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(700, 20)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "IMPORTI DEI LAVORI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.cdOnorario)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.AttivitaE)
        Me.Panel2.Controls.Add(Me.lblSUP6)
        Me.Panel2.Controls.Add(Me.lblSUP5)
        Me.Panel2.Location = New System.Drawing.Point(17, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(704, 232)
        Me.Panel2.TabIndex = 88
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Beige
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(700, 20)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "PRESTAZIONI SVOLTE DA PROFESSIONISTA ESTERNO (Parcella)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.QuotaRiconosciutaRUP)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(17, 339)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(704, 214)
        Me.Panel4.TabIndex = 89
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Beige
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(700, 20)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "PRESTAZIONI SVOLTE ALL'INTERNO DELL'AMMINISTRAZIONE (Nota)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.cmdABBANDONA)
        Me.Panel3.Controls.Add(Me.cmdPROCEDI)
        Me.Panel3.Controls.Add(Me.cmdHELP)
        Me.Panel3.Location = New System.Drawing.Point(172, 580)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(420, 30)
        Me.Panel3.TabIndex = 162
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
        'PIA_5_P_SUP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(738, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_SUP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.GroupBox1.ResumeLayout(False)
        Me.AttivitaE.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AliquoteI6 As Scelta.Scelta
    Friend WithEvents AliquoteI5 As Scelta.Scelta
    Friend WithEvents AliquoteI4 As Scelta.Scelta
    Friend WithEvents AliquoteI3 As Scelta.Scelta
    Friend WithEvents AliquoteI2 As Scelta.Scelta
    Friend WithEvents AliquoteI1 As Scelta.Scelta
    Friend WithEvents cdImportoLavoriEseguiti As BoxNumerico.BoxNumerico
    Friend WithEvents cdImportoLavori As BoxNumerico.BoxNumerico
    Public WithEvents lblSUP2 As System.Windows.Forms.Label
    Public WithEvents lblSUP1 As System.Windows.Forms.Label
    Friend WithEvents cdOnorario As BoxNumerico.BoxNumerico
    Public WithEvents AttivitaE As System.Windows.Forms.GroupBox
    Friend WithEvents AliquoteE6 As Scelta.Scelta
    Friend WithEvents AliquoteE5 As Scelta.Scelta
    Friend WithEvents AliquoteE4 As Scelta.Scelta
    Friend WithEvents AliquoteE3 As Scelta.Scelta
    Friend WithEvents AliquoteE2 As Scelta.Scelta
    Friend WithEvents AliquoteE1 As Scelta.Scelta
    Public WithEvents lblSUP6 As System.Windows.Forms.Label
    Public WithEvents lblSUP5 As System.Windows.Forms.Label
    Friend WithEvents QuotaRiconosciutaRUP As BoxNumerico.BoxNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
