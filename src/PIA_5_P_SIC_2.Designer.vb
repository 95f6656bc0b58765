<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_SIC_2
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkPRESTAZIONI5 = New Scelta.Scelta()
        Me.chkPRESTAZIONI4 = New Scelta.Scelta()
        Me.chkPRESTAZIONI3 = New Scelta.Scelta()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkPRESTAZIONI2 = New Scelta.Scelta()
        Me.chkPRESTAZIONI1 = New Scelta.Scelta()
        Me.Txt_Incrementi2 = New System.Windows.Forms.TextBox()
        Me.Txt_Incrementi1 = New System.Windows.Forms.TextBox()
        Me.Txt_Maggiorazioni5 = New System.Windows.Forms.TextBox()
        Me.Txt_Maggiorazioni4 = New System.Windows.Forms.TextBox()
        Me.Txt_Maggiorazioni3 = New System.Windows.Forms.TextBox()
        Me.Txt_Maggiorazioni2 = New System.Windows.Forms.TextBox()
        Me.Txt_Maggiorazioni1 = New System.Windows.Forms.TextBox()
        Me.cmd_Incrementi_2 = New System.Windows.Forms.Button()
        Me.cmd_Incrementi_1 = New System.Windows.Forms.Button()
        Me.cmd_Maggiorazioni_5 = New System.Windows.Forms.Button()
        Me.cmd_Maggiorazioni_4 = New System.Windows.Forms.Button()
        Me.cmd_Maggiorazioni_3 = New System.Windows.Forms.Button()
        Me.cmd_Maggiorazioni_2 = New System.Windows.Forms.Button()
        Me.cmd_Maggiorazioni_1 = New System.Windows.Forms.Button()
        Me.Linea7 = New System.Windows.Forms.Label()
        Me.Linea2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gold
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(0, 450)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(492, 24)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Segnare le fasi eseguite e premere i relativi bottoni per dare le maggiorazioni e " & _
    "gli incrementi."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(176, 404)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 70
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(25, 365)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(392, 1)
        Me.Label6.TabIndex = 38
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(25, 298)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(392, 1)
        Me.Label5.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(25, 234)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(392, 1)
        Me.Label4.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(25, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(392, 1)
        Me.Label3.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(25, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(392, 1)
        Me.Label2.TabIndex = 34
        '
        'chkPRESTAZIONI5
        '
        Me.chkPRESTAZIONI5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkPRESTAZIONI5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPRESTAZIONI5.ForeColor = System.Drawing.Color.Blue
        Me.chkPRESTAZIONI5.Location = New System.Drawing.Point(33, 306)
        Me.chkPRESTAZIONI5.MantieniAltezza = False
        Me.chkPRESTAZIONI5.Name = "chkPRESTAZIONI5"
        Me.chkPRESTAZIONI5.Size = New System.Drawing.Size(376, 18)
        Me.chkPRESTAZIONI5.TabIndex = 33
        Me.chkPRESTAZIONI5.Text = "5 - COORDINATORE PER L' ESECUZIONE"
        '
        'chkPRESTAZIONI4
        '
        Me.chkPRESTAZIONI4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkPRESTAZIONI4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPRESTAZIONI4.ForeColor = System.Drawing.Color.Blue
        Me.chkPRESTAZIONI4.Location = New System.Drawing.Point(35, 242)
        Me.chkPRESTAZIONI4.MantieniAltezza = False
        Me.chkPRESTAZIONI4.Name = "chkPRESTAZIONI4"
        Me.chkPRESTAZIONI4.Size = New System.Drawing.Size(376, 18)
        Me.chkPRESTAZIONI4.TabIndex = 32
        Me.chkPRESTAZIONI4.Text = "4 - COORDINATORE PER LA PROGETTAZIONE"
        '
        'chkPRESTAZIONI3
        '
        Me.chkPRESTAZIONI3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkPRESTAZIONI3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPRESTAZIONI3.ForeColor = System.Drawing.Color.Blue
        Me.chkPRESTAZIONI3.Location = New System.Drawing.Point(33, 170)
        Me.chkPRESTAZIONI3.MantieniAltezza = False
        Me.chkPRESTAZIONI3.Name = "chkPRESTAZIONI3"
        Me.chkPRESTAZIONI3.Size = New System.Drawing.Size(384, 18)
        Me.chkPRESTAZIONI3.TabIndex = 31
        Me.chkPRESTAZIONI3.Text = "3 - RESPONSABILE DEI LAVORI IN FASE DI ESECUZIONE"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(417, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 344)
        Me.Label1.TabIndex = 30
        '
        'chkPRESTAZIONI2
        '
        Me.chkPRESTAZIONI2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkPRESTAZIONI2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPRESTAZIONI2.ForeColor = System.Drawing.Color.Blue
        Me.chkPRESTAZIONI2.Location = New System.Drawing.Point(33, 106)
        Me.chkPRESTAZIONI2.MantieniAltezza = False
        Me.chkPRESTAZIONI2.Name = "chkPRESTAZIONI2"
        Me.chkPRESTAZIONI2.Size = New System.Drawing.Size(376, 18)
        Me.chkPRESTAZIONI2.TabIndex = 29
        Me.chkPRESTAZIONI2.Text = "2 - RESPONSABILE DEI LAVORI IN FASE DI PROGETTO"
        '
        'chkPRESTAZIONI1
        '
        Me.chkPRESTAZIONI1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkPRESTAZIONI1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPRESTAZIONI1.ForeColor = System.Drawing.Color.Blue
        Me.chkPRESTAZIONI1.Location = New System.Drawing.Point(33, 34)
        Me.chkPRESTAZIONI1.MantieniAltezza = False
        Me.chkPRESTAZIONI1.Name = "chkPRESTAZIONI1"
        Me.chkPRESTAZIONI1.Size = New System.Drawing.Size(312, 18)
        Me.chkPRESTAZIONI1.TabIndex = 28
        Me.chkPRESTAZIONI1.Text = "1 - PRIME INDICAZIONI E PRESCRIZIONI"
        '
        'Txt_Incrementi2
        '
        Me.Txt_Incrementi2.AcceptsReturn = True
        Me.Txt_Incrementi2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Incrementi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Incrementi2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Incrementi2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Incrementi2.ForeColor = System.Drawing.Color.Black
        Me.Txt_Incrementi2.Location = New System.Drawing.Point(159, 330)
        Me.Txt_Incrementi2.MaxLength = 0
        Me.Txt_Incrementi2.Name = "Txt_Incrementi2"
        Me.Txt_Incrementi2.ReadOnly = True
        Me.Txt_Incrementi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Incrementi2.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Incrementi2.TabIndex = 17
        Me.Txt_Incrementi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Incrementi1
        '
        Me.Txt_Incrementi1.AcceptsReturn = True
        Me.Txt_Incrementi1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Incrementi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Incrementi1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Incrementi1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Incrementi1.ForeColor = System.Drawing.Color.Black
        Me.Txt_Incrementi1.Location = New System.Drawing.Point(159, 264)
        Me.Txt_Incrementi1.MaxLength = 0
        Me.Txt_Incrementi1.Name = "Txt_Incrementi1"
        Me.Txt_Incrementi1.ReadOnly = True
        Me.Txt_Incrementi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Incrementi1.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Incrementi1.TabIndex = 12
        Me.Txt_Incrementi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Maggiorazioni5
        '
        Me.Txt_Maggiorazioni5.AcceptsReturn = True
        Me.Txt_Maggiorazioni5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Maggiorazioni5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Maggiorazioni5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Maggiorazioni5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Maggiorazioni5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Maggiorazioni5.Location = New System.Drawing.Point(345, 330)
        Me.Txt_Maggiorazioni5.MaxLength = 0
        Me.Txt_Maggiorazioni5.Name = "Txt_Maggiorazioni5"
        Me.Txt_Maggiorazioni5.ReadOnly = True
        Me.Txt_Maggiorazioni5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Maggiorazioni5.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Maggiorazioni5.TabIndex = 18
        Me.Txt_Maggiorazioni5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Maggiorazioni4
        '
        Me.Txt_Maggiorazioni4.AcceptsReturn = True
        Me.Txt_Maggiorazioni4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Maggiorazioni4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Maggiorazioni4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Maggiorazioni4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Maggiorazioni4.ForeColor = System.Drawing.Color.Black
        Me.Txt_Maggiorazioni4.Location = New System.Drawing.Point(345, 266)
        Me.Txt_Maggiorazioni4.MaxLength = 0
        Me.Txt_Maggiorazioni4.Name = "Txt_Maggiorazioni4"
        Me.Txt_Maggiorazioni4.ReadOnly = True
        Me.Txt_Maggiorazioni4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Maggiorazioni4.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Maggiorazioni4.TabIndex = 13
        Me.Txt_Maggiorazioni4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Maggiorazioni3
        '
        Me.Txt_Maggiorazioni3.AcceptsReturn = True
        Me.Txt_Maggiorazioni3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Maggiorazioni3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Maggiorazioni3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Maggiorazioni3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Maggiorazioni3.ForeColor = System.Drawing.Color.Black
        Me.Txt_Maggiorazioni3.Location = New System.Drawing.Point(345, 194)
        Me.Txt_Maggiorazioni3.MaxLength = 0
        Me.Txt_Maggiorazioni3.Name = "Txt_Maggiorazioni3"
        Me.Txt_Maggiorazioni3.ReadOnly = True
        Me.Txt_Maggiorazioni3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Maggiorazioni3.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Maggiorazioni3.TabIndex = 8
        Me.Txt_Maggiorazioni3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Maggiorazioni2
        '
        Me.Txt_Maggiorazioni2.AcceptsReturn = True
        Me.Txt_Maggiorazioni2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Maggiorazioni2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Maggiorazioni2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Maggiorazioni2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Maggiorazioni2.ForeColor = System.Drawing.Color.Black
        Me.Txt_Maggiorazioni2.Location = New System.Drawing.Point(345, 130)
        Me.Txt_Maggiorazioni2.MaxLength = 0
        Me.Txt_Maggiorazioni2.Name = "Txt_Maggiorazioni2"
        Me.Txt_Maggiorazioni2.ReadOnly = True
        Me.Txt_Maggiorazioni2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Maggiorazioni2.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Maggiorazioni2.TabIndex = 5
        Me.Txt_Maggiorazioni2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Maggiorazioni1
        '
        Me.Txt_Maggiorazioni1.AcceptsReturn = True
        Me.Txt_Maggiorazioni1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt_Maggiorazioni1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Maggiorazioni1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Maggiorazioni1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Maggiorazioni1.ForeColor = System.Drawing.Color.Black
        Me.Txt_Maggiorazioni1.Location = New System.Drawing.Point(345, 66)
        Me.Txt_Maggiorazioni1.MaxLength = 0
        Me.Txt_Maggiorazioni1.Name = "Txt_Maggiorazioni1"
        Me.Txt_Maggiorazioni1.ReadOnly = True
        Me.Txt_Maggiorazioni1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Maggiorazioni1.Size = New System.Drawing.Size(37, 22)
        Me.Txt_Maggiorazioni1.TabIndex = 2
        Me.Txt_Maggiorazioni1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_Incrementi_2
        '
        Me.cmd_Incrementi_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmd_Incrementi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Incrementi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Incrementi_2.Location = New System.Drawing.Point(65, 330)
        Me.cmd_Incrementi_2.Name = "cmd_Incrementi_2"
        Me.cmd_Incrementi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Incrementi_2.Size = New System.Drawing.Size(88, 22)
        Me.cmd_Incrementi_2.TabIndex = 16
        Me.cmd_Incrementi_2.Text = "Incrementi"
        Me.cmd_Incrementi_2.UseVisualStyleBackColor = False
        '
        'cmd_Incrementi_1
        '
        Me.cmd_Incrementi_1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmd_Incrementi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Incrementi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Incrementi_1.Location = New System.Drawing.Point(65, 264)
        Me.cmd_Incrementi_1.Name = "cmd_Incrementi_1"
        Me.cmd_Incrementi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Incrementi_1.Size = New System.Drawing.Size(88, 22)
        Me.cmd_Incrementi_1.TabIndex = 11
        Me.cmd_Incrementi_1.Text = "Incrementi"
        Me.cmd_Incrementi_1.UseVisualStyleBackColor = False
        '
        'cmd_Maggiorazioni_5
        '
        Me.cmd_Maggiorazioni_5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmd_Maggiorazioni_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Maggiorazioni_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Maggiorazioni_5.Location = New System.Drawing.Point(233, 330)
        Me.cmd_Maggiorazioni_5.Name = "cmd_Maggiorazioni_5"
        Me.cmd_Maggiorazioni_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Maggiorazioni_5.Size = New System.Drawing.Size(106, 22)
        Me.cmd_Maggiorazioni_5.TabIndex = 19
        Me.cmd_Maggiorazioni_5.Text = "Maggiorazioni"
        Me.cmd_Maggiorazioni_5.UseVisualStyleBackColor = False
        '
        'cmd_Maggiorazioni_4
        '
        Me.cmd_Maggiorazioni_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmd_Maggiorazioni_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Maggiorazioni_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Maggiorazioni_4.Location = New System.Drawing.Point(233, 266)
        Me.cmd_Maggiorazioni_4.Name = "cmd_Maggiorazioni_4"
        Me.cmd_Maggiorazioni_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Maggiorazioni_4.Size = New System.Drawing.Size(106, 22)
        Me.cmd_Maggiorazioni_4.TabIndex = 14
        Me.cmd_Maggiorazioni_4.Text = "Maggiorazioni"
        Me.cmd_Maggiorazioni_4.UseVisualStyleBackColor = False
        '
        'cmd_Maggiorazioni_3
        '
        Me.cmd_Maggiorazioni_3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmd_Maggiorazioni_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Maggiorazioni_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Maggiorazioni_3.Location = New System.Drawing.Point(233, 194)
        Me.cmd_Maggiorazioni_3.Name = "cmd_Maggiorazioni_3"
        Me.cmd_Maggiorazioni_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Maggiorazioni_3.Size = New System.Drawing.Size(106, 22)
        Me.cmd_Maggiorazioni_3.TabIndex = 9
        Me.cmd_Maggiorazioni_3.Text = "Maggiorazioni"
        Me.cmd_Maggiorazioni_3.UseVisualStyleBackColor = False
        '
        'cmd_Maggiorazioni_2
        '
        Me.cmd_Maggiorazioni_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmd_Maggiorazioni_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Maggiorazioni_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Maggiorazioni_2.Location = New System.Drawing.Point(233, 130)
        Me.cmd_Maggiorazioni_2.Name = "cmd_Maggiorazioni_2"
        Me.cmd_Maggiorazioni_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Maggiorazioni_2.Size = New System.Drawing.Size(106, 22)
        Me.cmd_Maggiorazioni_2.TabIndex = 6
        Me.cmd_Maggiorazioni_2.Text = "Maggiorazioni"
        Me.cmd_Maggiorazioni_2.UseVisualStyleBackColor = False
        '
        'cmd_Maggiorazioni_1
        '
        Me.cmd_Maggiorazioni_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmd_Maggiorazioni_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Maggiorazioni_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Maggiorazioni_1.Location = New System.Drawing.Point(233, 66)
        Me.cmd_Maggiorazioni_1.Name = "cmd_Maggiorazioni_1"
        Me.cmd_Maggiorazioni_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Maggiorazioni_1.Size = New System.Drawing.Size(106, 22)
        Me.cmd_Maggiorazioni_1.TabIndex = 3
        Me.cmd_Maggiorazioni_1.Text = "Maggiorazioni"
        Me.cmd_Maggiorazioni_1.UseVisualStyleBackColor = False
        '
        'Linea7
        '
        Me.Linea7.BackColor = System.Drawing.Color.Red
        Me.Linea7.Location = New System.Drawing.Point(25, 26)
        Me.Linea7.Name = "Linea7"
        Me.Linea7.Size = New System.Drawing.Size(1, 344)
        Me.Linea7.TabIndex = 21
        '
        'Linea2
        '
        Me.Linea2.BackColor = System.Drawing.Color.Red
        Me.Linea2.Location = New System.Drawing.Point(25, 162)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.Size = New System.Drawing.Size(392, 1)
        Me.Linea2.TabIndex = 26
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.chkPRESTAZIONI1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Linea2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Linea7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmd_Maggiorazioni_1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmd_Maggiorazioni_2)
        Me.Panel1.Controls.Add(Me.chkPRESTAZIONI5)
        Me.Panel1.Controls.Add(Me.cmd_Maggiorazioni_3)
        Me.Panel1.Controls.Add(Me.chkPRESTAZIONI4)
        Me.Panel1.Controls.Add(Me.cmd_Maggiorazioni_4)
        Me.Panel1.Controls.Add(Me.chkPRESTAZIONI3)
        Me.Panel1.Controls.Add(Me.cmd_Maggiorazioni_5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmd_Incrementi_1)
        Me.Panel1.Controls.Add(Me.chkPRESTAZIONI2)
        Me.Panel1.Controls.Add(Me.cmd_Incrementi_2)
        Me.Panel1.Controls.Add(Me.Txt_Maggiorazioni1)
        Me.Panel1.Controls.Add(Me.Txt_Incrementi2)
        Me.Panel1.Controls.Add(Me.Txt_Maggiorazioni2)
        Me.Panel1.Controls.Add(Me.Txt_Incrementi1)
        Me.Panel1.Controls.Add(Me.Txt_Maggiorazioni3)
        Me.Panel1.Controls.Add(Me.Txt_Maggiorazioni5)
        Me.Panel1.Controls.Add(Me.Txt_Maggiorazioni4)
        Me.Panel1.Location = New System.Drawing.Point(23, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(447, 386)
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
        Me.Label8.Size = New System.Drawing.Size(443, 20)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "FASI o PRESTAZIONI PARZIALI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIA_5_P_SIC_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(492, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_SIC_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PARCELLA PER PRESTAZIONI SICUREZZA CANTIERI"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkPRESTAZIONI5 As Scelta.Scelta
    Friend WithEvents chkPRESTAZIONI4 As Scelta.Scelta
    Friend WithEvents chkPRESTAZIONI3 As Scelta.Scelta
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkPRESTAZIONI2 As Scelta.Scelta
    Friend WithEvents chkPRESTAZIONI1 As Scelta.Scelta
    Public WithEvents Txt_Incrementi2 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Incrementi1 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Maggiorazioni5 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Maggiorazioni4 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Maggiorazioni3 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Maggiorazioni2 As System.Windows.Forms.TextBox
    Public WithEvents Txt_Maggiorazioni1 As System.Windows.Forms.TextBox
    Public WithEvents cmd_Incrementi_2 As System.Windows.Forms.Button
    Public WithEvents cmd_Incrementi_1 As System.Windows.Forms.Button
    Public WithEvents cmd_Maggiorazioni_5 As System.Windows.Forms.Button
    Public WithEvents cmd_Maggiorazioni_4 As System.Windows.Forms.Button
    Public WithEvents cmd_Maggiorazioni_3 As System.Windows.Forms.Button
    Public WithEvents cmd_Maggiorazioni_2 As System.Windows.Forms.Button
    Public WithEvents cmd_Maggiorazioni_1 As System.Windows.Forms.Button
    Public WithEvents Linea7 As System.Windows.Forms.Label
    Public WithEvents Linea2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
