<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_4_2_Contabilità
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_4_2_Contabilità))
        Me.AZZERA_LOTTI = New System.Windows.Forms.Button()
        Me.cdPercentualeCA = New BoxNumerico.BoxNumerico()
        Me.cdOnorarioConCompensi = New BoxNumerico.BoxNumerico()
        Me.cdOnorario = New BoxNumerico.BoxNumerico()
        Me.cdImportoTotale = New BoxNumerico.BoxNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCLASSECONTABILE = New System.Windows.Forms.ComboBox()
        Me.cboTIPOLOGIALAVORI = New System.Windows.Forms.ComboBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.cboPeriodoTariffario = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cdImportoLotto = New BoxNumerico.BoxNumerico()
        Me.label11 = New System.Windows.Forms.Label()
        Me.ELIMINA = New System.Windows.Forms.Button()
        Me.SUCCESSIVO = New System.Windows.Forms.Button()
        Me.PRECEDENTE = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdAvvertenza = New System.Windows.Forms.Button()
        Me.cmdESCI = New System.Windows.Forms.Button()
        Me.RiquadroLottiInseriti = New System.Windows.Forms.RichTextBox()
        Me.RiquadroOnorari = New System.Windows.Forms.RichTextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AZZERA_LOTTI
        '
        Me.AZZERA_LOTTI.BackColor = System.Drawing.Color.MistyRose
        Me.AZZERA_LOTTI.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AZZERA_LOTTI.ForeColor = System.Drawing.Color.SaddleBrown
        Me.AZZERA_LOTTI.Location = New System.Drawing.Point(17, 616)
        Me.AZZERA_LOTTI.Name = "AZZERA_LOTTI"
        Me.AZZERA_LOTTI.Size = New System.Drawing.Size(140, 30)
        Me.AZZERA_LOTTI.TabIndex = 120
        Me.AZZERA_LOTTI.Text = "Azzera Lotti"
        Me.AZZERA_LOTTI.UseVisualStyleBackColor = False
        '
        'cdPercentualeCA
        '
        Me.cdPercentualeCA.BackColor = System.Drawing.Color.Orange
        Me.cdPercentualeCA.ColoreFocus = System.Drawing.SystemColors.Control
        Me.cdPercentualeCA.ConsentiZero = True
        Me.cdPercentualeCA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeCA.Location = New System.Drawing.Point(291, 383)
        Me.cdPercentualeCA.MantieniColore = False
        Me.cdPercentualeCA.Multiline = True
        Me.cdPercentualeCA.Name = "cdPercentualeCA"
        Me.cdPercentualeCA.NumeroCifreDecimali = 2
        Me.cdPercentualeCA.ReadOnly = True
        Me.cdPercentualeCA.SempreDecimali = True
        Me.cdPercentualeCA.Size = New System.Drawing.Size(120, 23)
        Me.cdPercentualeCA.TabIndex = 119
        Me.cdPercentualeCA.Text = "0,00"
        Me.cdPercentualeCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentualeCA.Valore = 0.0R
        Me.cdPercentualeCA.ValoreMassimo = 1.0E+12R
        Me.cdPercentualeCA.ValoreMinimo = 0R
        '
        'cdOnorarioConCompensi
        '
        Me.cdOnorarioConCompensi.BackColor = System.Drawing.Color.Orange
        Me.cdOnorarioConCompensi.ColoreFocus = System.Drawing.SystemColors.Control
        Me.cdOnorarioConCompensi.ConsentiZero = True
        Me.cdOnorarioConCompensi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdOnorarioConCompensi.Location = New System.Drawing.Point(291, 408)
        Me.cdOnorarioConCompensi.MantieniColore = False
        Me.cdOnorarioConCompensi.Multiline = True
        Me.cdOnorarioConCompensi.Name = "cdOnorarioConCompensi"
        Me.cdOnorarioConCompensi.NumeroCifreDecimali = 2
        Me.cdOnorarioConCompensi.ReadOnly = True
        Me.cdOnorarioConCompensi.SempreDecimali = True
        Me.cdOnorarioConCompensi.Size = New System.Drawing.Size(120, 23)
        Me.cdOnorarioConCompensi.TabIndex = 117
        Me.cdOnorarioConCompensi.Text = "0,00"
        Me.cdOnorarioConCompensi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdOnorarioConCompensi.Valore = 0.0R
        Me.cdOnorarioConCompensi.ValoreMassimo = 1.0E+12R
        Me.cdOnorarioConCompensi.ValoreMinimo = 0R
        '
        'cdOnorario
        '
        Me.cdOnorario.BackColor = System.Drawing.Color.Orange
        Me.cdOnorario.ColoreFocus = System.Drawing.SystemColors.Control
        Me.cdOnorario.ConsentiZero = True
        Me.cdOnorario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdOnorario.Location = New System.Drawing.Point(291, 358)
        Me.cdOnorario.MantieniColore = False
        Me.cdOnorario.Multiline = True
        Me.cdOnorario.Name = "cdOnorario"
        Me.cdOnorario.NumeroCifreDecimali = 2
        Me.cdOnorario.ReadOnly = True
        Me.cdOnorario.SempreDecimali = True
        Me.cdOnorario.Size = New System.Drawing.Size(120, 23)
        Me.cdOnorario.TabIndex = 113
        Me.cdOnorario.Text = "0,00"
        Me.cdOnorario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdOnorario.Valore = 0.0R
        Me.cdOnorario.ValoreMassimo = 1.0E+12R
        Me.cdOnorario.ValoreMinimo = 0R
        '
        'cdImportoTotale
        '
        Me.cdImportoTotale.BackColor = System.Drawing.Color.Yellow
        Me.cdImportoTotale.ColoreFocus = System.Drawing.SystemColors.Control
        Me.cdImportoTotale.ConsentiZero = True
        Me.cdImportoTotale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoTotale.Location = New System.Drawing.Point(241, 316)
        Me.cdImportoTotale.MantieniColore = False
        Me.cdImportoTotale.Multiline = True
        Me.cdImportoTotale.Name = "cdImportoTotale"
        Me.cdImportoTotale.NumeroCifreDecimali = 2
        Me.cdImportoTotale.ReadOnly = True
        Me.cdImportoTotale.SempreDecimali = True
        Me.cdImportoTotale.Size = New System.Drawing.Size(150, 24)
        Me.cdImportoTotale.TabIndex = 109
        Me.cdImportoTotale.Text = "0,00"
        Me.cdImportoTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoTotale.Valore = 0.0R
        Me.cdImportoTotale.ValoreMassimo = 1.0E+12R
        Me.cdImportoTotale.ValoreMinimo = 0R
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(25, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(260, 23)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Percentuale Compensi Accessori"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(21, 408)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 23)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "ONORARIO con Compensi Acces."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Orange
        Me.Label7.Location = New System.Drawing.Point(16, 348)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(690, 4)
        Me.Label7.TabIndex = 115
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Orange
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(436, 360)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 72)
        Me.GroupBox3.TabIndex = 114
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Criteri di calcolo"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(248, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(248, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(21, 358)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 23)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "ONORARIO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(16, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(405, 19)
        Me.Label14.TabIndex = 111
        Me.Label14.Text = "Lotto contabile"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.ELIMINA)
        Me.Panel2.Controls.Add(Me.SUCCESSIVO)
        Me.Panel2.Controls.Add(Me.PRECEDENTE)
        Me.Panel2.Location = New System.Drawing.Point(16, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(405, 256)
        Me.Panel2.TabIndex = 110
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.cboCLASSECONTABILE)
        Me.GroupBox2.Controls.Add(Me.cboTIPOLOGIALAVORI)
        Me.GroupBox2.Controls.Add(Me.label12)
        Me.GroupBox2.Controls.Add(Me.cboPeriodoTariffario)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox2.Location = New System.Drawing.Point(40, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(325, 144)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PARAMETRI"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(8, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(208, 17)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "CLASSE CONTABILE"
        '
        'cboCLASSECONTABILE
        '
        Me.cboCLASSECONTABILE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboCLASSECONTABILE.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCLASSECONTABILE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCLASSECONTABILE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCLASSECONTABILE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCLASSECONTABILE.Items.AddRange(New Object() {"1  - LAVORI EDILI (o Classe I)", "2  - LAVORI non EDILI ( tutte le altre Classi )"})
        Me.cboCLASSECONTABILE.Location = New System.Drawing.Point(8, 74)
        Me.cboCLASSECONTABILE.Name = "cboCLASSECONTABILE"
        Me.cboCLASSECONTABILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCLASSECONTABILE.Size = New System.Drawing.Size(305, 22)
        Me.cboCLASSECONTABILE.TabIndex = 93
        '
        'cboTIPOLOGIALAVORI
        '
        Me.cboTIPOLOGIALAVORI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTIPOLOGIALAVORI.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTIPOLOGIALAVORI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTIPOLOGIALAVORI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTIPOLOGIALAVORI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTIPOLOGIALAVORI.Location = New System.Drawing.Point(8, 114)
        Me.cboTIPOLOGIALAVORI.Name = "cboTIPOLOGIALAVORI"
        Me.cboTIPOLOGIALAVORI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTIPOLOGIALAVORI.Size = New System.Drawing.Size(305, 22)
        Me.cboTIPOLOGIALAVORI.TabIndex = 2
        '
        'label12
        '
        Me.label12.BackColor = System.Drawing.Color.Transparent
        Me.label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label12.ForeColor = System.Drawing.Color.Navy
        Me.label12.Location = New System.Drawing.Point(8, 98)
        Me.label12.Name = "label12"
        Me.label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label12.Size = New System.Drawing.Size(208, 17)
        Me.label12.TabIndex = 4
        Me.label12.Text = "TIPOLOGIA DI LAVORI"
        '
        'cboPeriodoTariffario
        '
        Me.cboPeriodoTariffario.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboPeriodoTariffario.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPeriodoTariffario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriodoTariffario.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPeriodoTariffario.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPeriodoTariffario.Location = New System.Drawing.Point(8, 32)
        Me.cboPeriodoTariffario.Name = "cboPeriodoTariffario"
        Me.cboPeriodoTariffario.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPeriodoTariffario.Size = New System.Drawing.Size(305, 22)
        Me.cboPeriodoTariffario.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(208, 17)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "PERIODO TARIFFARIO"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cdImportoLotto)
        Me.GroupBox1.Controls.Add(Me.label11)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox1.Location = New System.Drawing.Point(40, 157)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 64)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IMPORTI"
        '
        'cdImportoLotto
        '
        Me.cdImportoLotto.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLotto.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLotto.ConsentiZero = True
        Me.cdImportoLotto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLotto.Location = New System.Drawing.Point(8, 32)
        Me.cdImportoLotto.MantieniColore = False
        Me.cdImportoLotto.Multiline = True
        Me.cdImportoLotto.Name = "cdImportoLotto"
        Me.cdImportoLotto.NumeroCifreDecimali = 2
        Me.cdImportoLotto.SempreDecimali = False
        Me.cdImportoLotto.Size = New System.Drawing.Size(176, 23)
        Me.cdImportoLotto.TabIndex = 0
        Me.cdImportoLotto.Text = "0,00"
        Me.cdImportoLotto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLotto.Valore = 0.0R
        Me.cdImportoLotto.ValoreMassimo = 1.0E+12R
        Me.cdImportoLotto.ValoreMinimo = 0R
        '
        'label11
        '
        Me.label11.BackColor = System.Drawing.Color.Transparent
        Me.label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label11.ForeColor = System.Drawing.Color.Navy
        Me.label11.Location = New System.Drawing.Point(8, 16)
        Me.label11.Name = "label11"
        Me.label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label11.Size = New System.Drawing.Size(208, 19)
        Me.label11.TabIndex = 5
        Me.label11.Text = "IMPORTO dei LAVORI nel LOTTO"
        Me.label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ELIMINA
        '
        Me.ELIMINA.BackColor = System.Drawing.Color.MistyRose
        Me.ELIMINA.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ELIMINA.Image = CType(resources.GetObject("ELIMINA.Image"), System.Drawing.Image)
        Me.ELIMINA.Location = New System.Drawing.Point(30, 228)
        Me.ELIMINA.Name = "ELIMINA"
        Me.ELIMINA.Size = New System.Drawing.Size(345, 28)
        Me.ELIMINA.TabIndex = 90
        Me.ELIMINA.UseVisualStyleBackColor = False
        '
        'SUCCESSIVO
        '
        Me.SUCCESSIVO.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SUCCESSIVO.Dock = System.Windows.Forms.DockStyle.Right
        Me.SUCCESSIVO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUCCESSIVO.ForeColor = System.Drawing.Color.Crimson
        Me.SUCCESSIVO.Image = CType(resources.GetObject("SUCCESSIVO.Image"), System.Drawing.Image)
        Me.SUCCESSIVO.Location = New System.Drawing.Point(375, 0)
        Me.SUCCESSIVO.Name = "SUCCESSIVO"
        Me.SUCCESSIVO.Size = New System.Drawing.Size(30, 256)
        Me.SUCCESSIVO.TabIndex = 86
        Me.SUCCESSIVO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SUCCESSIVO.UseVisualStyleBackColor = False
        '
        'PRECEDENTE
        '
        Me.PRECEDENTE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PRECEDENTE.Dock = System.Windows.Forms.DockStyle.Left
        Me.PRECEDENTE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRECEDENTE.ForeColor = System.Drawing.Color.Crimson
        Me.PRECEDENTE.Image = CType(resources.GetObject("PRECEDENTE.Image"), System.Drawing.Image)
        Me.PRECEDENTE.Location = New System.Drawing.Point(0, 0)
        Me.PRECEDENTE.Name = "PRECEDENTE"
        Me.PRECEDENTE.Size = New System.Drawing.Size(30, 256)
        Me.PRECEDENTE.TabIndex = 87
        Me.PRECEDENTE.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(17, 308)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 40)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "IMPORTO TOTALE dei LAVORI CONTABILIZZATI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdAvvertenza
        '
        Me.cmdAvvertenza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAvvertenza.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAvvertenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvvertenza.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdAvvertenza.Location = New System.Drawing.Point(201, 616)
        Me.cmdAvvertenza.Name = "cmdAvvertenza"
        Me.cmdAvvertenza.Size = New System.Drawing.Size(140, 30)
        Me.cmdAvvertenza.TabIndex = 104
        Me.cmdAvvertenza.Text = "HELP"
        Me.cmdAvvertenza.UseVisualStyleBackColor = False
        '
        'cmdESCI
        '
        Me.cmdESCI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdESCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdESCI.ForeColor = System.Drawing.Color.DarkViolet
        Me.cmdESCI.Location = New System.Drawing.Point(561, 616)
        Me.cmdESCI.Name = "cmdESCI"
        Me.cmdESCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdESCI.TabIndex = 103
        Me.cmdESCI.Text = "ESCI"
        Me.cmdESCI.UseVisualStyleBackColor = False
        '
        'RiquadroLottiInseriti
        '
        Me.RiquadroLottiInseriti.BackColor = System.Drawing.Color.Gainsboro
        Me.RiquadroLottiInseriti.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiquadroLottiInseriti.Location = New System.Drawing.Point(436, 37)
        Me.RiquadroLottiInseriti.Name = "RiquadroLottiInseriti"
        Me.RiquadroLottiInseriti.ReadOnly = True
        Me.RiquadroLottiInseriti.Size = New System.Drawing.Size(270, 299)
        Me.RiquadroLottiInseriti.TabIndex = 106
        Me.RiquadroLottiInseriti.Text = ""
        '
        'RiquadroOnorari
        '
        Me.RiquadroOnorari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RiquadroOnorari.BackColor = System.Drawing.Color.Gainsboro
        Me.RiquadroOnorari.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiquadroOnorari.ForeColor = System.Drawing.Color.DarkBlue
        Me.RiquadroOnorari.Location = New System.Drawing.Point(17, 440)
        Me.RiquadroOnorari.Name = "RiquadroOnorari"
        Me.RiquadroOnorari.ReadOnly = True
        Me.RiquadroOnorari.Size = New System.Drawing.Size(690, 160)
        Me.RiquadroOnorari.TabIndex = 107
        Me.RiquadroOnorari.Text = ""
        '
        'label10
        '
        Me.label10.BackColor = System.Drawing.Color.Transparent
        Me.label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.ForeColor = System.Drawing.Color.Yellow
        Me.label10.Location = New System.Drawing.Point(436, 21)
        Me.label10.Name = "label10"
        Me.label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label10.Size = New System.Drawing.Size(270, 19)
        Me.label10.TabIndex = 105
        Me.label10.Text = "Lotti inseriti nel calcolo"
        Me.label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PIA_4_2_Contabilità
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(722, 666)
        Me.ControlBox = False
        Me.Controls.Add(Me.AZZERA_LOTTI)
        Me.Controls.Add(Me.cdPercentualeCA)
        Me.Controls.Add(Me.cdOnorarioConCompensi)
        Me.Controls.Add(Me.cdOnorario)
        Me.Controls.Add(Me.cdImportoTotale)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdAvvertenza)
        Me.Controls.Add(Me.cmdESCI)
        Me.Controls.Add(Me.RiquadroLottiInseriti)
        Me.Controls.Add(Me.RiquadroOnorari)
        Me.Controls.Add(Me.label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_4_2_Contabilità"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ONORARIO PER MISURE e CONTABILITÀ LAVORI ( tabella E - Legge 143/49 )"
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AZZERA_LOTTI As System.Windows.Forms.Button
    Friend WithEvents cdPercentualeCA As BoxNumerico.BoxNumerico
    Friend WithEvents cdOnorarioConCompensi As BoxNumerico.BoxNumerico
    Friend WithEvents cdOnorario As BoxNumerico.BoxNumerico
    Friend WithEvents cdImportoTotale As BoxNumerico.BoxNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents cboCLASSECONTABILE As System.Windows.Forms.ComboBox
    Public WithEvents cboTIPOLOGIALAVORI As System.Windows.Forms.ComboBox
    Public WithEvents label12 As System.Windows.Forms.Label
    Public WithEvents cboPeriodoTariffario As System.Windows.Forms.ComboBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cdImportoLotto As BoxNumerico.BoxNumerico
    Public WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents ELIMINA As System.Windows.Forms.Button
    Friend WithEvents SUCCESSIVO As System.Windows.Forms.Button
    Friend WithEvents PRECEDENTE As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdAvvertenza As System.Windows.Forms.Button
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents RiquadroLottiInseriti As System.Windows.Forms.RichTextBox
    Friend WithEvents RiquadroOnorari As System.Windows.Forms.RichTextBox
    Public WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
