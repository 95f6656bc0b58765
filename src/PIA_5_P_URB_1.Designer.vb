<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_URB_1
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.P_Integrazioni_4 = New BoxNumerico.BoxNumerico()
        Me.P_Integrazioni_3 = New BoxNumerico.BoxNumerico()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Rimborso_Spese = New BoxNumerico.BoxNumerico()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Compenso_Regolamento = New BoxNumerico.BoxNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.gbMaggiorazioni = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Integrazioni4 = New Scelta.Scelta()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Integrazioni3 = New Scelta.Scelta()
        Me.Integrazioni2 = New Scelta.Scelta()
        Me.Integrazioni1_c = New Scelta.Scelta()
        Me.Integrazioni1_b = New Scelta.Scelta()
        Me.Integrazioni1_a = New Scelta.Scelta()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.P_Integrazioni_2 = New BoxNumerico.BoxNumerico()
        Me.P_Integrazioni_1 = New BoxNumerico.BoxNumerico()
        Me.gbNUMERO_ABITANTI = New System.Windows.Forms.GroupBox()
        Me.Opzione3 = New Opzione.opzione()
        Me.NumeroAbitanti = New BoxNumerico.BoxNumerico()
        Me.Opzione1 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.gbPRESTAZIONI = New System.Windows.Forms.GroupBox()
        Me.Scelta2 = New Scelta.Scelta()
        Me.Scelta1 = New Scelta.Scelta()
        Me.fraSTC6 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lblSTCdati9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbMaggiorazioni.SuspendLayout()
        Me.gbNUMERO_ABITANTI.SuspendLayout()
        Me.gbPRESTAZIONI.SuspendLayout()
        Me.fraSTC6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'P_Integrazioni_4
        '
        Me.P_Integrazioni_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.P_Integrazioni_4.ColoreFocus = System.Drawing.Color.Ivory
        Me.P_Integrazioni_4.ConsentiZero = True
        Me.P_Integrazioni_4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Integrazioni_4.Location = New System.Drawing.Point(16, 200)
        Me.P_Integrazioni_4.MantieniColore = False
        Me.P_Integrazioni_4.Multiline = True
        Me.P_Integrazioni_4.Name = "P_Integrazioni_4"
        Me.P_Integrazioni_4.NumeroCifreDecimali = 2
        Me.P_Integrazioni_4.SempreDecimali = False
        Me.P_Integrazioni_4.Size = New System.Drawing.Size(72, 22)
        Me.P_Integrazioni_4.TabIndex = 28
        Me.P_Integrazioni_4.Text = "0,00"
        Me.P_Integrazioni_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.P_Integrazioni_4, "se diverso da zero il valore varia fra il 10% ed il 50%")
        Me.P_Integrazioni_4.Valore = 0.0R
        Me.P_Integrazioni_4.ValoreMassimo = 30.0R
        Me.P_Integrazioni_4.ValoreMinimo = 10.0R
        '
        'P_Integrazioni_3
        '
        Me.P_Integrazioni_3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.P_Integrazioni_3.ColoreFocus = System.Drawing.Color.Ivory
        Me.P_Integrazioni_3.ConsentiZero = True
        Me.P_Integrazioni_3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Integrazioni_3.Location = New System.Drawing.Point(16, 144)
        Me.P_Integrazioni_3.MantieniColore = False
        Me.P_Integrazioni_3.Multiline = True
        Me.P_Integrazioni_3.Name = "P_Integrazioni_3"
        Me.P_Integrazioni_3.NumeroCifreDecimali = 2
        Me.P_Integrazioni_3.SempreDecimali = False
        Me.P_Integrazioni_3.Size = New System.Drawing.Size(72, 22)
        Me.P_Integrazioni_3.TabIndex = 2
        Me.P_Integrazioni_3.Text = "0,00"
        Me.P_Integrazioni_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.P_Integrazioni_3, "se diverso da zero il valore varia fra il 10% ed il 50%")
        Me.P_Integrazioni_3.Valore = 0.0R
        Me.P_Integrazioni_3.ValoreMassimo = 30.0R
        Me.P_Integrazioni_3.ValoreMinimo = 10.0R
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Rimborso_Spese)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(23, 474)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(456, 50)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RIMBORSI SPESE"
        '
        'Rimborso_Spese
        '
        Me.Rimborso_Spese.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Rimborso_Spese.ColoreFocus = System.Drawing.Color.Ivory
        Me.Rimborso_Spese.ConsentiZero = True
        Me.Rimborso_Spese.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rimborso_Spese.Location = New System.Drawing.Point(300, 16)
        Me.Rimborso_Spese.MantieniColore = False
        Me.Rimborso_Spese.Multiline = True
        Me.Rimborso_Spese.Name = "Rimborso_Spese"
        Me.Rimborso_Spese.NumeroCifreDecimali = 2
        Me.Rimborso_Spese.SempreDecimali = False
        Me.Rimborso_Spese.Size = New System.Drawing.Size(128, 23)
        Me.Rimborso_Spese.TabIndex = 1
        Me.Rimborso_Spese.Text = "0,00"
        Me.Rimborso_Spese.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Rimborso_Spese.Valore = 0.0R
        Me.Rimborso_Spese.ValoreMassimo = 1000000000000.0R
        Me.Rimborso_Spese.ValoreMinimo = 0.0R
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(260, 23)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Per Documentazione tecnico-amministrativa."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Compenso_Regolamento)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(23, 424)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 50)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ULTERIORI INCARICHI"
        '
        'Compenso_Regolamento
        '
        Me.Compenso_Regolamento.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Compenso_Regolamento.ColoreFocus = System.Drawing.Color.Ivory
        Me.Compenso_Regolamento.ConsentiZero = True
        Me.Compenso_Regolamento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compenso_Regolamento.Location = New System.Drawing.Point(300, 16)
        Me.Compenso_Regolamento.MantieniColore = False
        Me.Compenso_Regolamento.Multiline = True
        Me.Compenso_Regolamento.Name = "Compenso_Regolamento"
        Me.Compenso_Regolamento.NumeroCifreDecimali = 2
        Me.Compenso_Regolamento.SempreDecimali = False
        Me.Compenso_Regolamento.Size = New System.Drawing.Size(128, 23)
        Me.Compenso_Regolamento.TabIndex = 1
        Me.Compenso_Regolamento.Text = "0,00"
        Me.Compenso_Regolamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Compenso_Regolamento.Valore = 0.0R
        Me.Compenso_Regolamento.ValoreMassimo = 1000000000000.0R
        Me.Compenso_Regolamento.ValoreMinimo = 0.0R
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Location = New System.Drawing.Point(16, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(260, 23)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Compenso per Regolamento edilizio"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbMaggiorazioni
        '
        Me.gbMaggiorazioni.BackColor = System.Drawing.Color.Transparent
        Me.gbMaggiorazioni.Controls.Add(Me.Label11)
        Me.gbMaggiorazioni.Controls.Add(Me.Label10)
        Me.gbMaggiorazioni.Controls.Add(Me.Label9)
        Me.gbMaggiorazioni.Controls.Add(Me.Label8)
        Me.gbMaggiorazioni.Controls.Add(Me.Label4)
        Me.gbMaggiorazioni.Controls.Add(Me.Label3)
        Me.gbMaggiorazioni.Controls.Add(Me.Label2)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni4)
        Me.gbMaggiorazioni.Controls.Add(Me.Label1)
        Me.gbMaggiorazioni.Controls.Add(Me.P_Integrazioni_4)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni3)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni2)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni1_c)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni1_b)
        Me.gbMaggiorazioni.Controls.Add(Me.Integrazioni1_a)
        Me.gbMaggiorazioni.Controls.Add(Me.Label7)
        Me.gbMaggiorazioni.Controls.Add(Me.Label6)
        Me.gbMaggiorazioni.Controls.Add(Me.Label5)
        Me.gbMaggiorazioni.Controls.Add(Me.P_Integrazioni_3)
        Me.gbMaggiorazioni.Controls.Add(Me.P_Integrazioni_2)
        Me.gbMaggiorazioni.Controls.Add(Me.P_Integrazioni_1)
        Me.gbMaggiorazioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMaggiorazioni.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbMaggiorazioni.Location = New System.Drawing.Point(23, 132)
        Me.gbMaggiorazioni.Name = "gbMaggiorazioni"
        Me.gbMaggiorazioni.Size = New System.Drawing.Size(456, 242)
        Me.gbMaggiorazioni.TabIndex = 10
        Me.gbMaggiorazioni.TabStop = False
        Me.gbMaggiorazioni.Text = "INTEGRAZIONI CONCORDATE CON IL COMMITTENTE"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Crimson
        Me.Label11.Location = New System.Drawing.Point(16, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 15)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "10-30%"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Crimson
        Me.Label10.Location = New System.Drawing.Point(16, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 15)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "10-30%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(16, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "5-20%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Crimson
        Me.Label8.Location = New System.Drawing.Point(16, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "10-30%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.IndianRed
        Me.Label4.Location = New System.Drawing.Point(8, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(432, 2)
        Me.Label4.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.IndianRed
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(432, 2)
        Me.Label3.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.IndianRed
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(432, 2)
        Me.Label2.TabIndex = 31
        '
        'Integrazioni4
        '
        Me.Integrazioni4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni4.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni4.Location = New System.Drawing.Point(112, 192)
        Me.Integrazioni4.MantieniAltezza = True
        Me.Integrazioni4.Name = "Integrazioni4"
        Me.Integrazioni4.Size = New System.Drawing.Size(320, 32)
        Me.Integrazioni4.TabIndex = 30
        Me.Integrazioni4.Text = "Previsione di incremento di popolazione superiore al 50% in 20 anni."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 22)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "% "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Integrazioni3
        '
        Me.Integrazioni3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni3.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni3.Location = New System.Drawing.Point(112, 144)
        Me.Integrazioni3.MantieniAltezza = True
        Me.Integrazioni3.Name = "Integrazioni3"
        Me.Integrazioni3.Size = New System.Drawing.Size(320, 32)
        Me.Integrazioni3.TabIndex = 27
        Me.Integrazioni3.Text = "Zona con complessità di problemi derivanti dalla particolare struttura economica, " & _
            "produttiva e di traffico."
        '
        'Integrazioni2
        '
        Me.Integrazioni2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni2.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni2.Location = New System.Drawing.Point(112, 88)
        Me.Integrazioni2.MantieniAltezza = True
        Me.Integrazioni2.Name = "Integrazioni2"
        Me.Integrazioni2.Size = New System.Drawing.Size(320, 45)
        Me.Integrazioni2.TabIndex = 26
        Me.Integrazioni2.Text = "Zona con complessità di problemi derivanti dalle caratteristiche orografiche, geol" & _
            "ogiche, e idrogeologiche del territorio."
        '
        'Integrazioni1_c
        '
        Me.Integrazioni1_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni1_c.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni1_c.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni1_c.Location = New System.Drawing.Point(112, 48)
        Me.Integrazioni1_c.MantieniAltezza = True
        Me.Integrazioni1_c.Name = "Integrazioni1_c"
        Me.Integrazioni1_c.Size = New System.Drawing.Size(320, 30)
        Me.Integrazioni1_c.TabIndex = 25
        Me.Integrazioni1_c.Text = "Zona soggetta a leggi sulle bellezze naturali e paseaggistiche."
        '
        'Integrazioni1_b
        '
        Me.Integrazioni1_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni1_b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni1_b.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni1_b.Location = New System.Drawing.Point(112, 32)
        Me.Integrazioni1_b.MantieniAltezza = True
        Me.Integrazioni1_b.Name = "Integrazioni1_b"
        Me.Integrazioni1_b.Size = New System.Drawing.Size(320, 16)
        Me.Integrazioni1_b.TabIndex = 24
        Me.Integrazioni1_b.Text = "Zona importante ai fini di Soggiorno e turismo."
        '
        'Integrazioni1_a
        '
        Me.Integrazioni1_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Integrazioni1_a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Integrazioni1_a.ForeColor = System.Drawing.Color.Blue
        Me.Integrazioni1_a.Location = New System.Drawing.Point(112, 16)
        Me.Integrazioni1_a.MantieniAltezza = True
        Me.Integrazioni1_a.Name = "Integrazioni1_a"
        Me.Integrazioni1_a.Size = New System.Drawing.Size(320, 16)
        Me.Integrazioni1_a.TabIndex = 23
        Me.Integrazioni1_a.Text = "Zona di particolare carattere storico artistico."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 22)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "% "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 22)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 22)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'P_Integrazioni_2
        '
        Me.P_Integrazioni_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.P_Integrazioni_2.ColoreFocus = System.Drawing.Color.Ivory
        Me.P_Integrazioni_2.ConsentiZero = True
        Me.P_Integrazioni_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Integrazioni_2.Location = New System.Drawing.Point(16, 96)
        Me.P_Integrazioni_2.MantieniColore = False
        Me.P_Integrazioni_2.Multiline = True
        Me.P_Integrazioni_2.Name = "P_Integrazioni_2"
        Me.P_Integrazioni_2.NumeroCifreDecimali = 2
        Me.P_Integrazioni_2.SempreDecimali = False
        Me.P_Integrazioni_2.Size = New System.Drawing.Size(72, 22)
        Me.P_Integrazioni_2.TabIndex = 1
        Me.P_Integrazioni_2.Text = "0,00"
        Me.P_Integrazioni_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.P_Integrazioni_2.Valore = 0.0R
        Me.P_Integrazioni_2.ValoreMassimo = 20.0R
        Me.P_Integrazioni_2.ValoreMinimo = 5.0R
        '
        'P_Integrazioni_1
        '
        Me.P_Integrazioni_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.P_Integrazioni_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.P_Integrazioni_1.ConsentiZero = True
        Me.P_Integrazioni_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Integrazioni_1.Location = New System.Drawing.Point(16, 24)
        Me.P_Integrazioni_1.MantieniColore = False
        Me.P_Integrazioni_1.Multiline = True
        Me.P_Integrazioni_1.Name = "P_Integrazioni_1"
        Me.P_Integrazioni_1.NumeroCifreDecimali = 2
        Me.P_Integrazioni_1.SempreDecimali = False
        Me.P_Integrazioni_1.Size = New System.Drawing.Size(72, 22)
        Me.P_Integrazioni_1.TabIndex = 0
        Me.P_Integrazioni_1.Text = "0,00"
        Me.P_Integrazioni_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.P_Integrazioni_1.Valore = 0.0R
        Me.P_Integrazioni_1.ValoreMassimo = 30.0R
        Me.P_Integrazioni_1.ValoreMinimo = 10.0R
        '
        'gbNUMERO_ABITANTI
        '
        Me.gbNUMERO_ABITANTI.BackColor = System.Drawing.Color.Transparent
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Opzione3)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.NumeroAbitanti)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Opzione1)
        Me.gbNUMERO_ABITANTI.Controls.Add(Me.Opzione2)
        Me.gbNUMERO_ABITANTI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNUMERO_ABITANTI.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbNUMERO_ABITANTI.Location = New System.Drawing.Point(23, 9)
        Me.gbNUMERO_ABITANTI.Name = "gbNUMERO_ABITANTI"
        Me.gbNUMERO_ABITANTI.Size = New System.Drawing.Size(456, 83)
        Me.gbNUMERO_ABITANTI.TabIndex = 8
        Me.gbNUMERO_ABITANTI.TabStop = False
        Me.gbNUMERO_ABITANTI.Text = "NUMERO DI ABITANTI"
        '
        'Opzione3
        '
        Me.Opzione3.BackColor = System.Drawing.Color.Transparent
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(176, 48)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(264, 32)
        Me.Opzione3.TabIndex = 22
        Me.Opzione3.Text = "Punta max di affluenza ultimo triennio per Stazione di Cura Soggiorno e Turismo."
        Me.Opzione3.UseVisualStyleBackColor = False
        '
        'NumeroAbitanti
        '
        Me.NumeroAbitanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumeroAbitanti.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumeroAbitanti.ConsentiZero = True
        Me.NumeroAbitanti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroAbitanti.Location = New System.Drawing.Point(24, 41)
        Me.NumeroAbitanti.MantieniColore = False
        Me.NumeroAbitanti.Multiline = True
        Me.NumeroAbitanti.Name = "NumeroAbitanti"
        Me.NumeroAbitanti.NumeroCifreDecimali = 0
        Me.NumeroAbitanti.SempreDecimali = False
        Me.NumeroAbitanti.Size = New System.Drawing.Size(132, 22)
        Me.NumeroAbitanti.TabIndex = 21
        Me.NumeroAbitanti.Text = "0"
        Me.NumeroAbitanti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumeroAbitanti.Valore = 0.0R
        Me.NumeroAbitanti.ValoreMassimo = 10000000.0R
        Me.NumeroAbitanti.ValoreMinimo = 1.0R
        '
        'Opzione1
        '
        Me.Opzione1.BackColor = System.Drawing.Color.Transparent
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(176, 12)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(264, 16)
        Me.Opzione1.TabIndex = 0
        Me.Opzione1.Text = "Alla data dell'incarico."
        Me.Opzione1.UseVisualStyleBackColor = False
        '
        'Opzione2
        '
        Me.Opzione2.BackColor = System.Drawing.Color.Transparent
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(176, 30)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(264, 16)
        Me.Opzione2.TabIndex = 1
        Me.Opzione2.Text = "Stimato per centro di nuova formazione."
        Me.Opzione2.UseVisualStyleBackColor = False
        '
        'gbPRESTAZIONI
        '
        Me.gbPRESTAZIONI.BackColor = System.Drawing.Color.Transparent
        Me.gbPRESTAZIONI.Controls.Add(Me.Scelta2)
        Me.gbPRESTAZIONI.Controls.Add(Me.Scelta1)
        Me.gbPRESTAZIONI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPRESTAZIONI.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbPRESTAZIONI.Location = New System.Drawing.Point(23, 92)
        Me.gbPRESTAZIONI.Name = "gbPRESTAZIONI"
        Me.gbPRESTAZIONI.Size = New System.Drawing.Size(456, 40)
        Me.gbPRESTAZIONI.TabIndex = 7
        Me.gbPRESTAZIONI.TabStop = False
        Me.gbPRESTAZIONI.Text = "PRESTAZIONI"
        '
        'Scelta2
        '
        Me.Scelta2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Scelta2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scelta2.ForeColor = System.Drawing.Color.Blue
        Me.Scelta2.Location = New System.Drawing.Point(208, 20)
        Me.Scelta2.MantieniAltezza = False
        Me.Scelta2.Name = "Scelta2"
        Me.Scelta2.Size = New System.Drawing.Size(160, 16)
        Me.Scelta2.TabIndex = 1
        Me.Scelta2.Text = "Progetto definitivo."
        '
        'Scelta1
        '
        Me.Scelta1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Scelta1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scelta1.ForeColor = System.Drawing.Color.Blue
        Me.Scelta1.Location = New System.Drawing.Point(16, 20)
        Me.Scelta1.MantieniAltezza = False
        Me.Scelta1.Name = "Scelta1"
        Me.Scelta1.Size = New System.Drawing.Size(160, 16)
        Me.Scelta1.TabIndex = 0
        Me.Scelta1.Text = "Progetto di massima."
        '
        'fraSTC6
        '
        Me.fraSTC6.BackColor = System.Drawing.Color.Transparent
        Me.fraSTC6.Controls.Add(Me.DateTimePicker1)
        Me.fraSTC6.Controls.Add(Me.lblSTCdati9)
        Me.fraSTC6.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC6.Location = New System.Drawing.Point(23, 374)
        Me.fraSTC6.Name = "fraSTC6"
        Me.fraSTC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC6.Size = New System.Drawing.Size(456, 50)
        Me.fraSTC6.TabIndex = 4
        Me.fraSTC6.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSkyBlue
        Me.DateTimePicker1.CustomFormat = "dd-MMMM - yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(264, 16)
        Me.DateTimePicker1.MaxDate = New Date(2003, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1979, 8, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(184, 22)
        Me.DateTimePicker1.TabIndex = 8
        Me.DateTimePicker1.Value = New Date(2003, 12, 31, 0, 0, 0, 0)
        '
        'lblSTCdati9
        '
        Me.lblSTCdati9.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTCdati9.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSTCdati9.Location = New System.Drawing.Point(14, 16)
        Me.lblSTCdati9.Name = "lblSTCdati9"
        Me.lblSTCdati9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati9.Size = New System.Drawing.Size(242, 22)
        Me.lblSTCdati9.TabIndex = 5
        Me.lblSTCdati9.Text = "DATA DI AFFIDAMENTO DELL'INCARICO"
        Me.lblSTCdati9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.gbNUMERO_ABITANTI)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.fraSTC6)
        Me.Panel1.Controls.Add(Me.gbMaggiorazioni)
        Me.Panel1.Controls.Add(Me.gbPRESTAZIONI)
        Me.Panel1.Location = New System.Drawing.Point(21, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(506, 536)
        Me.Panel1.TabIndex = 84
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(70, 562)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 118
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
        'PIA_5_P_URB_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(549, 604)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_URB_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PIANO REGOLATORE A LIVELLO COMUNALE 1/B"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbMaggiorazioni.ResumeLayout(False)
        Me.gbMaggiorazioni.PerformLayout()
        Me.gbNUMERO_ABITANTI.ResumeLayout(False)
        Me.gbNUMERO_ABITANTI.PerformLayout()
        Me.gbPRESTAZIONI.ResumeLayout(False)
        Me.fraSTC6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Rimborso_Spese As BoxNumerico.BoxNumerico
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Compenso_Regolamento As BoxNumerico.BoxNumerico
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents gbMaggiorazioni As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Integrazioni4 As Scelta.Scelta
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents P_Integrazioni_4 As BoxNumerico.BoxNumerico
    Friend WithEvents Integrazioni3 As Scelta.Scelta
    Friend WithEvents Integrazioni2 As Scelta.Scelta
    Friend WithEvents Integrazioni1_c As Scelta.Scelta
    Friend WithEvents Integrazioni1_b As Scelta.Scelta
    Friend WithEvents Integrazioni1_a As Scelta.Scelta
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents P_Integrazioni_3 As BoxNumerico.BoxNumerico
    Friend WithEvents P_Integrazioni_2 As BoxNumerico.BoxNumerico
    Friend WithEvents P_Integrazioni_1 As BoxNumerico.BoxNumerico
    Friend WithEvents gbNUMERO_ABITANTI As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents NumeroAbitanti As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents gbPRESTAZIONI As System.Windows.Forms.GroupBox
    Friend WithEvents Scelta2 As Scelta.Scelta
    Friend WithEvents Scelta1 As Scelta.Scelta
    Public WithEvents fraSTC6 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents lblSTCdati9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
