Partial Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_6_2_Art18))
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdESCI = New System.Windows.Forms.Button()
        Me.tbCalcoloRipartizione = New System.Windows.Forms.TabControl()
        Me.tpCalcolo = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gbImporto = New System.Windows.Forms.GroupBox()
        Me.lbImportoLavori = New System.Windows.Forms.Label()
        Me.cdImportoLavori = New BoxNumerico.BoxNumerico()
        Me.gbComplessita = New System.Windows.Forms.GroupBox()
        Me.Complessita4 = New Opzione.opzione()
        Me.Complessita3 = New Opzione.opzione()
        Me.Complessita2 = New Opzione.opzione()
        Me.Complessita1 = New Opzione.opzione()
        Me.gbIncentivo = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cdImportoRipartito = New BoxNumerico.BoxNumerico()
        Me.lbIMPORTOINCENTIVO = New System.Windows.Forms.Label()
        Me.cdPercentualeIncentivo = New BoxNumerico.BoxNumerico()
        Me.lblPercentuale = New System.Windows.Forms.Label()
        Me.lbPERCENTUALEINCENTIVO = New System.Windows.Forms.Label()
        Me.cdImportoIncentivo = New BoxNumerico.BoxNumerico()
        Me.tpTecnici = New System.Windows.Forms.TabPage()
        Me.cmdHELP1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbTecnico1 = New System.Windows.Forms.GroupBox()
        Me.btNome1 = New System.Windows.Forms.ComboBox()
        Me.gbFasi1 = New System.Windows.Forms.GroupBox()
        Me.FaseE1 = New Scelta.Scelta()
        Me.FaseD1 = New Scelta.Scelta()
        Me.FaseC1 = New Scelta.Scelta()
        Me.FaseB1 = New Scelta.Scelta()
        Me.lbNome1 = New System.Windows.Forms.Label()
        Me.lbProfilo1 = New System.Windows.Forms.Label()
        Me.Profilo1 = New System.Windows.Forms.ComboBox()
        Me.Prestazione1 = New BoxNumerico.BoxNumerico()
        Me.Importo1 = New BoxNumerico.BoxNumerico()
        Me.lbImporto1 = New System.Windows.Forms.Label()
        Me.lbPrestazione1 = New System.Windows.Forms.Label()
        Me.gbTecnico2 = New System.Windows.Forms.GroupBox()
        Me.btNome2 = New System.Windows.Forms.ComboBox()
        Me.gbFasi2 = New System.Windows.Forms.GroupBox()
        Me.FaseE2 = New Scelta.Scelta()
        Me.FaseD2 = New Scelta.Scelta()
        Me.FaseC2 = New Scelta.Scelta()
        Me.FaseB2 = New Scelta.Scelta()
        Me.lbNome2 = New System.Windows.Forms.Label()
        Me.lbProfilo2 = New System.Windows.Forms.Label()
        Me.Profilo2 = New System.Windows.Forms.ComboBox()
        Me.Prestazione2 = New BoxNumerico.BoxNumerico()
        Me.Importo2 = New BoxNumerico.BoxNumerico()
        Me.lbImporto2 = New System.Windows.Forms.Label()
        Me.lbPrestazione2 = New System.Windows.Forms.Label()
        Me.gbTecnico3 = New System.Windows.Forms.GroupBox()
        Me.btNome3 = New System.Windows.Forms.ComboBox()
        Me.gbFasi3 = New System.Windows.Forms.GroupBox()
        Me.FaseE3 = New Scelta.Scelta()
        Me.FaseD3 = New Scelta.Scelta()
        Me.FaseC3 = New Scelta.Scelta()
        Me.FaseB3 = New Scelta.Scelta()
        Me.lbNome3 = New System.Windows.Forms.Label()
        Me.lbProfilo3 = New System.Windows.Forms.Label()
        Me.Profilo3 = New System.Windows.Forms.ComboBox()
        Me.Prestazione3 = New BoxNumerico.BoxNumerico()
        Me.Importo3 = New BoxNumerico.BoxNumerico()
        Me.lbImporto3 = New System.Windows.Forms.Label()
        Me.lbPrestazione3 = New System.Windows.Forms.Label()
        Me.gbTecnico4 = New System.Windows.Forms.GroupBox()
        Me.btNome4 = New System.Windows.Forms.ComboBox()
        Me.gbFasi4 = New System.Windows.Forms.GroupBox()
        Me.FaseE4 = New Scelta.Scelta()
        Me.FaseD4 = New Scelta.Scelta()
        Me.FaseC4 = New Scelta.Scelta()
        Me.FaseB4 = New Scelta.Scelta()
        Me.lbNome4 = New System.Windows.Forms.Label()
        Me.lbProfilo4 = New System.Windows.Forms.Label()
        Me.Profilo4 = New System.Windows.Forms.ComboBox()
        Me.Prestazione4 = New BoxNumerico.BoxNumerico()
        Me.Importo4 = New BoxNumerico.BoxNumerico()
        Me.lbImporto4 = New System.Windows.Forms.Label()
        Me.lbPrestazione4 = New System.Windows.Forms.Label()
        Me.gbTecnico5 = New System.Windows.Forms.GroupBox()
        Me.btNome5 = New System.Windows.Forms.ComboBox()
        Me.gbFasi5 = New System.Windows.Forms.GroupBox()
        Me.FaseE5 = New Scelta.Scelta()
        Me.FaseD5 = New Scelta.Scelta()
        Me.FaseC5 = New Scelta.Scelta()
        Me.faseB5 = New Scelta.Scelta()
        Me.lbPrestazione5 = New System.Windows.Forms.Label()
        Me.lbNome5 = New System.Windows.Forms.Label()
        Me.lbProfilo5 = New System.Windows.Forms.Label()
        Me.Profilo5 = New System.Windows.Forms.ComboBox()
        Me.Prestazione5 = New BoxNumerico.BoxNumerico()
        Me.Importo5 = New BoxNumerico.BoxNumerico()
        Me.lbImporto5 = New System.Windows.Forms.Label()
        Me.gbTecnico6 = New System.Windows.Forms.GroupBox()
        Me.btNome6 = New System.Windows.Forms.ComboBox()
        Me.gbFasi6 = New System.Windows.Forms.GroupBox()
        Me.FaseE6 = New Scelta.Scelta()
        Me.FaseD6 = New Scelta.Scelta()
        Me.FaseC6 = New Scelta.Scelta()
        Me.faseB6 = New Scelta.Scelta()
        Me.lbNome6 = New System.Windows.Forms.Label()
        Me.lbProfilo6 = New System.Windows.Forms.Label()
        Me.Profilo6 = New System.Windows.Forms.ComboBox()
        Me.Prestazione6 = New BoxNumerico.BoxNumerico()
        Me.Importo6 = New BoxNumerico.BoxNumerico()
        Me.lbImporto6 = New System.Windows.Forms.Label()
        Me.lbPrestazione6 = New System.Windows.Forms.Label()
        Me.gbTecnico7 = New System.Windows.Forms.GroupBox()
        Me.btNome7 = New System.Windows.Forms.ComboBox()
        Me.gbFasi7 = New System.Windows.Forms.GroupBox()
        Me.FaseE7 = New Scelta.Scelta()
        Me.FaseD7 = New Scelta.Scelta()
        Me.Fasec7 = New Scelta.Scelta()
        Me.FaseB7 = New Scelta.Scelta()
        Me.lbNome7 = New System.Windows.Forms.Label()
        Me.lbProfilo7 = New System.Windows.Forms.Label()
        Me.Profilo7 = New System.Windows.Forms.ComboBox()
        Me.Prestazione7 = New BoxNumerico.BoxNumerico()
        Me.Importo7 = New BoxNumerico.BoxNumerico()
        Me.lbImporto7 = New System.Windows.Forms.Label()
        Me.lbPrestazione7 = New System.Windows.Forms.Label()
        Me.gbTecnico8 = New System.Windows.Forms.GroupBox()
        Me.btNome8 = New System.Windows.Forms.ComboBox()
        Me.gbFasi8 = New System.Windows.Forms.GroupBox()
        Me.FaseE8 = New Scelta.Scelta()
        Me.FaseD8 = New Scelta.Scelta()
        Me.FaseC8 = New Scelta.Scelta()
        Me.faseB8 = New Scelta.Scelta()
        Me.lbNome8 = New System.Windows.Forms.Label()
        Me.lbProfilo8 = New System.Windows.Forms.Label()
        Me.Profilo8 = New System.Windows.Forms.ComboBox()
        Me.Prestazione8 = New BoxNumerico.BoxNumerico()
        Me.Importo8 = New BoxNumerico.BoxNumerico()
        Me.lbImporto8 = New System.Windows.Forms.Label()
        Me.lbPrestazione8 = New System.Windows.Forms.Label()
        Me.gbTecnico9 = New System.Windows.Forms.GroupBox()
        Me.btNome9 = New System.Windows.Forms.ComboBox()
        Me.gbFasi9 = New System.Windows.Forms.GroupBox()
        Me.FaseE9 = New Scelta.Scelta()
        Me.FaseD9 = New Scelta.Scelta()
        Me.FaseC9 = New Scelta.Scelta()
        Me.FaseB9 = New Scelta.Scelta()
        Me.lbNome9 = New System.Windows.Forms.Label()
        Me.lbProfilo9 = New System.Windows.Forms.Label()
        Me.Profilo9 = New System.Windows.Forms.ComboBox()
        Me.Prestazione9 = New BoxNumerico.BoxNumerico()
        Me.Importo9 = New BoxNumerico.BoxNumerico()
        Me.lbImporto9 = New System.Windows.Forms.Label()
        Me.lbPrestazione9 = New System.Windows.Forms.Label()
        Me.tpRipartizione = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fraFASE6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nTecnici6 = New BoxNumerico.BoxNumerico()
        Me.lblNumeroTecnici = New System.Windows.Forms.Label()
        Me.fraFASE5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SegnalaNoCollaudo = New Scelta.Scelta()
        Me.nTecnici5 = New BoxNumerico.BoxNumerico()
        Me.fraFASE4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nTecnici4 = New BoxNumerico.BoxNumerico()
        Me.fraFASE3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SegnalaNoPianoSicurezza = New Scelta.Scelta()
        Me.nTecnici3 = New BoxNumerico.BoxNumerico()
        Me.fraFASE2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nTecnici2 = New BoxNumerico.BoxNumerico()
        Me.fraFASE1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NomeRUP = New System.Windows.Forms.ComboBox()
        Me.lblNomeRUP = New System.Windows.Forms.Label()
        Me.nTecnici1 = New BoxNumerico.BoxNumerico()
        Me.cmdCALCOLA = New System.Windows.Forms.Button()
        Me.cmdRIPARTISCI = New System.Windows.Forms.Button()
        Me.tbCalcoloRipartizione.SuspendLayout()
        Me.tpCalcolo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbImporto.SuspendLayout()
        Me.gbComplessita.SuspendLayout()
        Me.gbIncentivo.SuspendLayout()
        Me.tpTecnici.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbTecnico1.SuspendLayout()
        Me.gbFasi1.SuspendLayout()
        Me.gbTecnico2.SuspendLayout()
        Me.gbFasi2.SuspendLayout()
        Me.gbTecnico3.SuspendLayout()
        Me.gbFasi3.SuspendLayout()
        Me.gbTecnico4.SuspendLayout()
        Me.gbFasi4.SuspendLayout()
        Me.gbTecnico5.SuspendLayout()
        Me.gbFasi5.SuspendLayout()
        Me.gbTecnico6.SuspendLayout()
        Me.gbFasi6.SuspendLayout()
        Me.gbTecnico7.SuspendLayout()
        Me.gbFasi7.SuspendLayout()
        Me.gbTecnico8.SuspendLayout()
        Me.gbFasi8.SuspendLayout()
        Me.gbTecnico9.SuspendLayout()
        Me.gbFasi9.SuspendLayout()
        Me.tpRipartizione.SuspendLayout()
        Me.fraFASE6.SuspendLayout()
        Me.fraFASE5.SuspendLayout()
        Me.fraFASE4.SuspendLayout()
        Me.fraFASE3.SuspendLayout()
        Me.fraFASE2.SuspendLayout()
        Me.fraFASE1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHelp.Location = New System.Drawing.Point(238, 562)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(140, 30)
        Me.cmdHelp.TabIndex = 69
        Me.cmdHelp.Text = "HELP"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdESCI
        '
        Me.cmdESCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdESCI.ForeColor = System.Drawing.Color.DarkViolet
        Me.cmdESCI.Location = New System.Drawing.Point(374, 562)
        Me.cmdESCI.Name = "cmdESCI"
        Me.cmdESCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdESCI.TabIndex = 68
        Me.cmdESCI.Text = "ESCI"
        Me.cmdESCI.UseVisualStyleBackColor = False
        '
        'tbCalcoloRipartizione
        '
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpCalcolo)
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpTecnici)
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpRipartizione)
        Me.tbCalcoloRipartizione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCalcoloRipartizione.Location = New System.Drawing.Point(14, 13)
        Me.tbCalcoloRipartizione.Name = "tbCalcoloRipartizione"
        Me.tbCalcoloRipartizione.SelectedIndex = 0
        Me.tbCalcoloRipartizione.Size = New System.Drawing.Size(712, 540)
        Me.tbCalcoloRipartizione.TabIndex = 67
        '
        'tpCalcolo
        '
        Me.tpCalcolo.BackColor = System.Drawing.Color.AliceBlue
        Me.tpCalcolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpCalcolo.Controls.Add(Me.Label9)
        Me.tpCalcolo.Controls.Add(Me.GroupBox1)
        Me.tpCalcolo.Controls.Add(Me.gbIncentivo)
        Me.tpCalcolo.ForeColor = System.Drawing.Color.Blue
        Me.tpCalcolo.Location = New System.Drawing.Point(4, 25)
        Me.tpCalcolo.Name = "tpCalcolo"
        Me.tpCalcolo.Size = New System.Drawing.Size(704, 511)
        Me.tpCalcolo.TabIndex = 0
        Me.tpCalcolo.Text = "CALCOLO"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 483)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(700, 24)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Per conoscere l'importo dell'incentivo per le fasi espletate occorre procedere al" & _
            "la ripartizione."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.gbImporto)
        Me.GroupBox1.Controls.Add(Me.gbComplessita)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(69, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 232)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPERA"
        '
        'gbImporto
        '
        Me.gbImporto.BackColor = System.Drawing.Color.Transparent
        Me.gbImporto.Controls.Add(Me.lbImportoLavori)
        Me.gbImporto.Controls.Add(Me.cdImportoLavori)
        Me.gbImporto.ForeColor = System.Drawing.Color.Maroon
        Me.gbImporto.Location = New System.Drawing.Point(16, 24)
        Me.gbImporto.Name = "gbImporto"
        Me.gbImporto.Size = New System.Drawing.Size(520, 64)
        Me.gbImporto.TabIndex = 41
        Me.gbImporto.TabStop = False
        Me.gbImporto.Text = "IMPORTO "
        '
        'lbImportoLavori
        '
        Me.lbImportoLavori.BackColor = System.Drawing.Color.Transparent
        Me.lbImportoLavori.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbImportoLavori.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImportoLavori.ForeColor = System.Drawing.Color.Blue
        Me.lbImportoLavori.Location = New System.Drawing.Point(8, 24)
        Me.lbImportoLavori.Name = "lbImportoLavori"
        Me.lbImportoLavori.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbImportoLavori.Size = New System.Drawing.Size(205, 23)
        Me.lbImportoLavori.TabIndex = 1
        Me.lbImportoLavori.Text = "IMPORTO dei LAVORI a base di gara "
        Me.lbImportoLavori.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cdImportoLavori
        '
        Me.cdImportoLavori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLavori.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLavori.ConsentiZero = True
        Me.cdImportoLavori.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLavori.Location = New System.Drawing.Point(256, 25)
        Me.cdImportoLavori.MantieniColore = False
        Me.cdImportoLavori.Multiline = True
        Me.cdImportoLavori.Name = "cdImportoLavori"
        Me.cdImportoLavori.NumeroCifreDecimali = 2
        Me.cdImportoLavori.SempreDecimali = False
        Me.cdImportoLavori.Size = New System.Drawing.Size(150, 23)
        Me.cdImportoLavori.TabIndex = 38
        Me.cdImportoLavori.Text = "0,00"
        Me.cdImportoLavori.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLavori.Valore = CType(0, Long)
        Me.cdImportoLavori.ValoreMassimo = CType(1000000000000, Long)
        Me.cdImportoLavori.ValoreMinimo = CType(0, Long)
        '
        'gbComplessita
        '
        Me.gbComplessita.BackColor = System.Drawing.Color.Transparent
        Me.gbComplessita.Controls.Add(Me.Complessita4)
        Me.gbComplessita.Controls.Add(Me.Complessita3)
        Me.gbComplessita.Controls.Add(Me.Complessita2)
        Me.gbComplessita.Controls.Add(Me.Complessita1)
        Me.gbComplessita.ForeColor = System.Drawing.Color.Maroon
        Me.gbComplessita.Location = New System.Drawing.Point(16, 96)
        Me.gbComplessita.Name = "gbComplessita"
        Me.gbComplessita.Size = New System.Drawing.Size(520, 120)
        Me.gbComplessita.TabIndex = 42
        Me.gbComplessita.TabStop = False
        Me.gbComplessita.Text = "COMPLESSITÁ "
        '
        'Complessita4
        '
        Me.Complessita4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita4.ForeColor = System.Drawing.Color.Blue
        Me.Complessita4.Location = New System.Drawing.Point(10, 86)
        Me.Complessita4.Name = "Complessita4"
        Me.Complessita4.Size = New System.Drawing.Size(500, 22)
        Me.Complessita4.TabIndex = 10
        Me.Complessita4.Text = "Progetto Costituito da più sottoprogetti specialistici o per stralci funzionali"
        '
        'Complessita3
        '
        Me.Complessita3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita3.ForeColor = System.Drawing.Color.Blue
        Me.Complessita3.Location = New System.Drawing.Point(10, 64)
        Me.Complessita3.Name = "Complessita3"
        Me.Complessita3.Size = New System.Drawing.Size(500, 22)
        Me.Complessita3.TabIndex = 9
        Me.Complessita3.Text = "Manutenzione ordinaria"
        '
        'Complessita2
        '
        Me.Complessita2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita2.ForeColor = System.Drawing.Color.Blue
        Me.Complessita2.Location = New System.Drawing.Point(10, 42)
        Me.Complessita2.Name = "Complessita2"
        Me.Complessita2.Size = New System.Drawing.Size(500, 22)
        Me.Complessita2.TabIndex = 8
        Me.Complessita2.Text = "Manutenzione straordinaria"
        '
        'Complessita1
        '
        Me.Complessita1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita1.ForeColor = System.Drawing.Color.Blue
        Me.Complessita1.Location = New System.Drawing.Point(10, 20)
        Me.Complessita1.Name = "Complessita1"
        Me.Complessita1.Size = New System.Drawing.Size(500, 22)
        Me.Complessita1.TabIndex = 7
        Me.Complessita1.Text = "Nuove Opere, ristrutturazioni, restauri e risanamenti conservativi"
        '
        'gbIncentivo
        '
        Me.gbIncentivo.BackColor = System.Drawing.Color.Transparent
        Me.gbIncentivo.Controls.Add(Me.Label8)
        Me.gbIncentivo.Controls.Add(Me.cdImportoRipartito)
        Me.gbIncentivo.Controls.Add(Me.lbIMPORTOINCENTIVO)
        Me.gbIncentivo.Controls.Add(Me.cdPercentualeIncentivo)
        Me.gbIncentivo.Controls.Add(Me.lblPercentuale)
        Me.gbIncentivo.Controls.Add(Me.lbPERCENTUALEINCENTIVO)
        Me.gbIncentivo.Controls.Add(Me.cdImportoIncentivo)
        Me.gbIncentivo.ForeColor = System.Drawing.Color.Blue
        Me.gbIncentivo.Location = New System.Drawing.Point(69, 286)
        Me.gbIncentivo.Name = "gbIncentivo"
        Me.gbIncentivo.Size = New System.Drawing.Size(552, 120)
        Me.gbIncentivo.TabIndex = 43
        Me.gbIncentivo.TabStop = False
        Me.gbIncentivo.Text = "INCENTIVO ECONOMICO"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(10, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(264, 23)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "INCENTIVO PER LE FASI ESPLETATE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdImportoRipartito
        '
        Me.cdImportoRipartito.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdImportoRipartito.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoRipartito.ConsentiZero = True
        Me.cdImportoRipartito.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoRipartito.Location = New System.Drawing.Point(300, 76)
        Me.cdImportoRipartito.MantieniColore = False
        Me.cdImportoRipartito.Multiline = True
        Me.cdImportoRipartito.Name = "cdImportoRipartito"
        Me.cdImportoRipartito.NumeroCifreDecimali = 2
        Me.cdImportoRipartito.ReadOnly = True
        Me.cdImportoRipartito.SempreDecimali = False
        Me.cdImportoRipartito.Size = New System.Drawing.Size(120, 23)
        Me.cdImportoRipartito.TabIndex = 42
        Me.cdImportoRipartito.Text = "0,00"
        Me.cdImportoRipartito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdImportoRipartito.Valore = CType(0, Long)
        Me.cdImportoRipartito.ValoreMassimo = CType(1000000000000, Long)
        Me.cdImportoRipartito.ValoreMinimo = CType(0, Long)
        '
        'lbIMPORTOINCENTIVO
        '
        Me.lbIMPORTOINCENTIVO.BackColor = System.Drawing.Color.Transparent
        Me.lbIMPORTOINCENTIVO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbIMPORTOINCENTIVO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIMPORTOINCENTIVO.ForeColor = System.Drawing.Color.Blue
        Me.lbIMPORTOINCENTIVO.Location = New System.Drawing.Point(10, 53)
        Me.lbIMPORTOINCENTIVO.Name = "lbIMPORTOINCENTIVO"
        Me.lbIMPORTOINCENTIVO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbIMPORTOINCENTIVO.Size = New System.Drawing.Size(264, 23)
        Me.lbIMPORTOINCENTIVO.TabIndex = 10
        Me.lbIMPORTOINCENTIVO.Text = "INCENTIVO PER TUTTE LE FASI"
        Me.lbIMPORTOINCENTIVO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdPercentualeIncentivo
        '
        Me.cdPercentualeIncentivo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdPercentualeIncentivo.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeIncentivo.ConsentiZero = True
        Me.cdPercentualeIncentivo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeIncentivo.Location = New System.Drawing.Point(350, 30)
        Me.cdPercentualeIncentivo.MantieniColore = False
        Me.cdPercentualeIncentivo.Multiline = True
        Me.cdPercentualeIncentivo.Name = "cdPercentualeIncentivo"
        Me.cdPercentualeIncentivo.NumeroCifreDecimali = 2
        Me.cdPercentualeIncentivo.ReadOnly = True
        Me.cdPercentualeIncentivo.SempreDecimali = False
        Me.cdPercentualeIncentivo.Size = New System.Drawing.Size(70, 23)
        Me.cdPercentualeIncentivo.TabIndex = 39
        Me.cdPercentualeIncentivo.Text = "0,00"
        Me.cdPercentualeIncentivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdPercentualeIncentivo.Valore = CType(0, Long)
        Me.cdPercentualeIncentivo.ValoreMassimo = CType(10, Long)
        Me.cdPercentualeIncentivo.ValoreMinimo = CType(0, Long)
        '
        'lblPercentuale
        '
        Me.lblPercentuale.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentuale.ForeColor = System.Drawing.Color.Black
        Me.lblPercentuale.Location = New System.Drawing.Point(420, 30)
        Me.lblPercentuale.Name = "lblPercentuale"
        Me.lblPercentuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentuale.Size = New System.Drawing.Size(23, 23)
        Me.lblPercentuale.TabIndex = 13
        Me.lblPercentuale.Text = "%"
        Me.lblPercentuale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbPERCENTUALEINCENTIVO
        '
        Me.lbPERCENTUALEINCENTIVO.BackColor = System.Drawing.Color.Transparent
        Me.lbPERCENTUALEINCENTIVO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPERCENTUALEINCENTIVO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPERCENTUALEINCENTIVO.ForeColor = System.Drawing.Color.Blue
        Me.lbPERCENTUALEINCENTIVO.Location = New System.Drawing.Point(10, 30)
        Me.lbPERCENTUALEINCENTIVO.Name = "lbPERCENTUALEINCENTIVO"
        Me.lbPERCENTUALEINCENTIVO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPERCENTUALEINCENTIVO.Size = New System.Drawing.Size(264, 23)
        Me.lbPERCENTUALEINCENTIVO.TabIndex = 8
        Me.lbPERCENTUALEINCENTIVO.Text = "PERCENTUALE"
        Me.lbPERCENTUALEINCENTIVO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdImportoIncentivo
        '
        Me.cdImportoIncentivo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdImportoIncentivo.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoIncentivo.ConsentiZero = True
        Me.cdImportoIncentivo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoIncentivo.Location = New System.Drawing.Point(300, 53)
        Me.cdImportoIncentivo.MantieniColore = False
        Me.cdImportoIncentivo.Multiline = True
        Me.cdImportoIncentivo.Name = "cdImportoIncentivo"
        Me.cdImportoIncentivo.NumeroCifreDecimali = 2
        Me.cdImportoIncentivo.ReadOnly = True
        Me.cdImportoIncentivo.SempreDecimali = False
        Me.cdImportoIncentivo.Size = New System.Drawing.Size(120, 23)
        Me.cdImportoIncentivo.TabIndex = 40
        Me.cdImportoIncentivo.Text = "0,00"
        Me.cdImportoIncentivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdImportoIncentivo.Valore = CType(0, Long)
        Me.cdImportoIncentivo.ValoreMassimo = CType(1000000000000, Long)
        Me.cdImportoIncentivo.ValoreMinimo = CType(0, Long)
        '
        'tpTecnici
        '
        Me.tpTecnici.AutoScroll = True
        Me.tpTecnici.BackColor = System.Drawing.Color.AliceBlue
        Me.tpTecnici.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpTecnici.Controls.Add(Me.cmdHELP1)
        Me.tpTecnici.Controls.Add(Me.Panel1)
        Me.tpTecnici.Location = New System.Drawing.Point(4, 25)
        Me.tpTecnici.Name = "tpTecnici"
        Me.tpTecnici.Size = New System.Drawing.Size(704, 511)
        Me.tpTecnici.TabIndex = 3
        Me.tpTecnici.Text = "Tecnici interessati alla ripartizione"
        '
        'cmdHELP1
        '
        Me.cmdHELP1.BackColor = System.Drawing.Color.Transparent
        Me.cmdHELP1.BackgroundImage = CType(resources.GetObject("cmdHELP1.BackgroundImage"), System.Drawing.Image)
        Me.cmdHELP1.ForeColor = System.Drawing.Color.Transparent
        Me.cmdHELP1.Location = New System.Drawing.Point(264, 456)
        Me.cmdHELP1.Name = "cmdHELP1"
        Me.cmdHELP1.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP1.TabIndex = 120
        Me.cmdHELP1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.gbTecnico1)
        Me.Panel1.Controls.Add(Me.gbTecnico2)
        Me.Panel1.Controls.Add(Me.gbTecnico3)
        Me.Panel1.Controls.Add(Me.gbTecnico4)
        Me.Panel1.Controls.Add(Me.gbTecnico5)
        Me.Panel1.Controls.Add(Me.gbTecnico6)
        Me.Panel1.Controls.Add(Me.gbTecnico7)
        Me.Panel1.Controls.Add(Me.gbTecnico8)
        Me.Panel1.Controls.Add(Me.gbTecnico9)
        Me.Panel1.Location = New System.Drawing.Point(12, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 422)
        Me.Panel1.TabIndex = 119
        '
        'gbTecnico1
        '
        Me.gbTecnico1.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico1.Controls.Add(Me.btNome1)
        Me.gbTecnico1.Controls.Add(Me.gbFasi1)
        Me.gbTecnico1.Controls.Add(Me.lbNome1)
        Me.gbTecnico1.Controls.Add(Me.lbProfilo1)
        Me.gbTecnico1.Controls.Add(Me.Profilo1)
        Me.gbTecnico1.Controls.Add(Me.Prestazione1)
        Me.gbTecnico1.Controls.Add(Me.Importo1)
        Me.gbTecnico1.Controls.Add(Me.lbImporto1)
        Me.gbTecnico1.Controls.Add(Me.lbPrestazione1)
        Me.gbTecnico1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico1.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico1.Location = New System.Drawing.Point(8, 8)
        Me.gbTecnico1.Name = "gbTecnico1"
        Me.gbTecnico1.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico1.TabIndex = 135
        Me.gbTecnico1.TabStop = False
        Me.gbTecnico1.Text = "TECNICO 1"
        '
        'btNome1
        '
        Me.btNome1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome1.Location = New System.Drawing.Point(190, 16)
        Me.btNome1.Name = "btNome1"
        Me.btNome1.Size = New System.Drawing.Size(450, 22)
        Me.btNome1.TabIndex = 118
        '
        'gbFasi1
        '
        Me.gbFasi1.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi1.Controls.Add(Me.FaseE1)
        Me.gbFasi1.Controls.Add(Me.FaseD1)
        Me.gbFasi1.Controls.Add(Me.FaseC1)
        Me.gbFasi1.Controls.Add(Me.FaseB1)
        Me.gbFasi1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi1.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi1.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi1.Name = "gbFasi1"
        Me.gbFasi1.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi1.TabIndex = 117
        Me.gbFasi1.TabStop = False
        Me.gbFasi1.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE1
        '
        Me.FaseE1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE1.ForeColor = System.Drawing.Color.Blue
        Me.FaseE1.Location = New System.Drawing.Point(468, 20)
        Me.FaseE1.MantieniAltezza = False
        Me.FaseE1.Name = "FaseE1"
        Me.FaseE1.Size = New System.Drawing.Size(150, 18)
        Me.FaseE1.TabIndex = 3
        Me.FaseE1.Text = "E - Collaudo"
        '
        'FaseD1
        '
        Me.FaseD1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD1.ForeColor = System.Drawing.Color.Blue
        Me.FaseD1.Location = New System.Drawing.Point(312, 20)
        Me.FaseD1.MantieniAltezza = False
        Me.FaseD1.Name = "FaseD1"
        Me.FaseD1.Size = New System.Drawing.Size(150, 18)
        Me.FaseD1.TabIndex = 2
        Me.FaseD1.Text = "D - Direzione Lavori"
        '
        'FaseC1
        '
        Me.FaseC1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC1.ForeColor = System.Drawing.Color.Blue
        Me.FaseC1.Location = New System.Drawing.Point(156, 20)
        Me.FaseC1.MantieniAltezza = False
        Me.FaseC1.Name = "FaseC1"
        Me.FaseC1.Size = New System.Drawing.Size(150, 18)
        Me.FaseC1.TabIndex = 1
        Me.FaseC1.Text = "C - Piano Sicurezza"
        '
        'FaseB1
        '
        Me.FaseB1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB1.ForeColor = System.Drawing.Color.Blue
        Me.FaseB1.Location = New System.Drawing.Point(6, 20)
        Me.FaseB1.MantieniAltezza = False
        Me.FaseB1.Name = "FaseB1"
        Me.FaseB1.Size = New System.Drawing.Size(150, 18)
        Me.FaseB1.TabIndex = 0
        Me.FaseB1.Text = "B - Progettazione"
        '
        'lbNome1
        '
        Me.lbNome1.BackColor = System.Drawing.Color.Transparent
        Me.lbNome1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome1.ForeColor = System.Drawing.Color.Brown
        Me.lbNome1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome1.Location = New System.Drawing.Point(10, 15)
        Me.lbNome1.Name = "lbNome1"
        Me.lbNome1.Size = New System.Drawing.Size(180, 22)
        Me.lbNome1.TabIndex = 101
        Me.lbNome1.Text = "NOME"
        Me.lbNome1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo1
        '
        Me.lbProfilo1.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo1.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo1.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo1.Name = "lbProfilo1"
        Me.lbProfilo1.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo1.TabIndex = 102
        Me.lbProfilo1.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo1
        '
        Me.Profilo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo1.ItemHeight = 13
        Me.Profilo1.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo1.Location = New System.Drawing.Point(190, 38)
        Me.Profilo1.Name = "Profilo1"
        Me.Profilo1.Size = New System.Drawing.Size(320, 21)
        Me.Profilo1.TabIndex = 103
        '
        'Prestazione1
        '
        Me.Prestazione1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione1.ConsentiZero = True
        Me.Prestazione1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione1.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione1.MantieniColore = False
        Me.Prestazione1.Multiline = True
        Me.Prestazione1.Name = "Prestazione1"
        Me.Prestazione1.NumeroCifreDecimali = 2
        Me.Prestazione1.SempreDecimali = False
        Me.Prestazione1.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione1.TabIndex = 113
        Me.Prestazione1.Text = "1,00"
        Me.Prestazione1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione1.Valore = CType(1, Long)
        Me.Prestazione1.ValoreMassimo = CType(1, Long)
        Me.Prestazione1.ValoreMinimo = CType(0, Long)
        '
        'Importo1
        '
        Me.Importo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo1.ConsentiZero = True
        Me.Importo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo1.Location = New System.Drawing.Point(510, 59)
        Me.Importo1.MantieniColore = False
        Me.Importo1.Multiline = True
        Me.Importo1.Name = "Importo1"
        Me.Importo1.NumeroCifreDecimali = 2
        Me.Importo1.SempreDecimali = False
        Me.Importo1.Size = New System.Drawing.Size(130, 22)
        Me.Importo1.TabIndex = 115
        Me.Importo1.Text = "0,00"
        Me.Importo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo1.Valore = CType(0, Long)
        Me.Importo1.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo1.ValoreMinimo = CType(0, Long)
        '
        'lbImporto1
        '
        Me.lbImporto1.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto1.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto1.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto1.Name = "lbImporto1"
        Me.lbImporto1.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto1.TabIndex = 114
        Me.lbImporto1.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione1
        '
        Me.lbPrestazione1.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione1.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione1.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione1.Name = "lbPrestazione1"
        Me.lbPrestazione1.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione1.TabIndex = 104
        Me.lbPrestazione1.Text = "PARTECIPAZIONE"
        Me.lbPrestazione1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico2
        '
        Me.gbTecnico2.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico2.Controls.Add(Me.btNome2)
        Me.gbTecnico2.Controls.Add(Me.gbFasi2)
        Me.gbTecnico2.Controls.Add(Me.lbNome2)
        Me.gbTecnico2.Controls.Add(Me.lbProfilo2)
        Me.gbTecnico2.Controls.Add(Me.Profilo2)
        Me.gbTecnico2.Controls.Add(Me.Prestazione2)
        Me.gbTecnico2.Controls.Add(Me.Importo2)
        Me.gbTecnico2.Controls.Add(Me.lbImporto2)
        Me.gbTecnico2.Controls.Add(Me.lbPrestazione2)
        Me.gbTecnico2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico2.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico2.Location = New System.Drawing.Point(8, 144)
        Me.gbTecnico2.Name = "gbTecnico2"
        Me.gbTecnico2.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico2.TabIndex = 136
        Me.gbTecnico2.TabStop = False
        Me.gbTecnico2.Text = "TECNICO 2"
        '
        'btNome2
        '
        Me.btNome2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome2.Location = New System.Drawing.Point(190, 16)
        Me.btNome2.Name = "btNome2"
        Me.btNome2.Size = New System.Drawing.Size(450, 22)
        Me.btNome2.TabIndex = 119
        '
        'gbFasi2
        '
        Me.gbFasi2.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi2.Controls.Add(Me.FaseE2)
        Me.gbFasi2.Controls.Add(Me.FaseD2)
        Me.gbFasi2.Controls.Add(Me.FaseC2)
        Me.gbFasi2.Controls.Add(Me.FaseB2)
        Me.gbFasi2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi2.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi2.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi2.Name = "gbFasi2"
        Me.gbFasi2.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi2.TabIndex = 118
        Me.gbFasi2.TabStop = False
        Me.gbFasi2.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE2
        '
        Me.FaseE2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE2.ForeColor = System.Drawing.Color.Blue
        Me.FaseE2.Location = New System.Drawing.Point(468, 20)
        Me.FaseE2.MantieniAltezza = False
        Me.FaseE2.Name = "FaseE2"
        Me.FaseE2.Size = New System.Drawing.Size(150, 18)
        Me.FaseE2.TabIndex = 3
        Me.FaseE2.Text = "E - Collaudo"
        '
        'FaseD2
        '
        Me.FaseD2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD2.ForeColor = System.Drawing.Color.Blue
        Me.FaseD2.Location = New System.Drawing.Point(312, 20)
        Me.FaseD2.MantieniAltezza = False
        Me.FaseD2.Name = "FaseD2"
        Me.FaseD2.Size = New System.Drawing.Size(150, 18)
        Me.FaseD2.TabIndex = 2
        Me.FaseD2.Text = "D - Direzione Lavori"
        '
        'FaseC2
        '
        Me.FaseC2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC2.ForeColor = System.Drawing.Color.Blue
        Me.FaseC2.Location = New System.Drawing.Point(156, 20)
        Me.FaseC2.MantieniAltezza = False
        Me.FaseC2.Name = "FaseC2"
        Me.FaseC2.Size = New System.Drawing.Size(150, 18)
        Me.FaseC2.TabIndex = 1
        Me.FaseC2.Text = "C - Piano Sicurezza"
        '
        'FaseB2
        '
        Me.FaseB2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB2.ForeColor = System.Drawing.Color.Blue
        Me.FaseB2.Location = New System.Drawing.Point(6, 20)
        Me.FaseB2.MantieniAltezza = False
        Me.FaseB2.Name = "FaseB2"
        Me.FaseB2.Size = New System.Drawing.Size(150, 18)
        Me.FaseB2.TabIndex = 0
        Me.FaseB2.Text = "B - Progettazione"
        '
        'lbNome2
        '
        Me.lbNome2.BackColor = System.Drawing.Color.Transparent
        Me.lbNome2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome2.ForeColor = System.Drawing.Color.Brown
        Me.lbNome2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome2.Location = New System.Drawing.Point(10, 15)
        Me.lbNome2.Name = "lbNome2"
        Me.lbNome2.Size = New System.Drawing.Size(180, 22)
        Me.lbNome2.TabIndex = 101
        Me.lbNome2.Text = "NOME"
        Me.lbNome2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo2
        '
        Me.lbProfilo2.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo2.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo2.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo2.Name = "lbProfilo2"
        Me.lbProfilo2.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo2.TabIndex = 102
        Me.lbProfilo2.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo2
        '
        Me.Profilo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo2.ItemHeight = 13
        Me.Profilo2.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo2.Location = New System.Drawing.Point(190, 38)
        Me.Profilo2.Name = "Profilo2"
        Me.Profilo2.Size = New System.Drawing.Size(320, 21)
        Me.Profilo2.TabIndex = 103
        '
        'Prestazione2
        '
        Me.Prestazione2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione2.ConsentiZero = True
        Me.Prestazione2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione2.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione2.MantieniColore = False
        Me.Prestazione2.Multiline = True
        Me.Prestazione2.Name = "Prestazione2"
        Me.Prestazione2.NumeroCifreDecimali = 2
        Me.Prestazione2.SempreDecimali = False
        Me.Prestazione2.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione2.TabIndex = 113
        Me.Prestazione2.Text = "1,00"
        Me.Prestazione2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione2.Valore = CType(1, Long)
        Me.Prestazione2.ValoreMassimo = CType(1, Long)
        Me.Prestazione2.ValoreMinimo = CType(0, Long)
        '
        'Importo2
        '
        Me.Importo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo2.ConsentiZero = True
        Me.Importo2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo2.Location = New System.Drawing.Point(510, 59)
        Me.Importo2.MantieniColore = False
        Me.Importo2.Multiline = True
        Me.Importo2.Name = "Importo2"
        Me.Importo2.NumeroCifreDecimali = 2
        Me.Importo2.SempreDecimali = False
        Me.Importo2.Size = New System.Drawing.Size(130, 22)
        Me.Importo2.TabIndex = 115
        Me.Importo2.Text = "0,00"
        Me.Importo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo2.Valore = CType(0, Long)
        Me.Importo2.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo2.ValoreMinimo = CType(0, Long)
        '
        'lbImporto2
        '
        Me.lbImporto2.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto2.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto2.Location = New System.Drawing.Point(320, 62)
        Me.lbImporto2.Name = "lbImporto2"
        Me.lbImporto2.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto2.TabIndex = 114
        Me.lbImporto2.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione2
        '
        Me.lbPrestazione2.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione2.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione2.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione2.Name = "lbPrestazione2"
        Me.lbPrestazione2.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione2.TabIndex = 104
        Me.lbPrestazione2.Text = "PARTECIPAZIONE"
        Me.lbPrestazione2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico3
        '
        Me.gbTecnico3.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico3.Controls.Add(Me.btNome3)
        Me.gbTecnico3.Controls.Add(Me.gbFasi3)
        Me.gbTecnico3.Controls.Add(Me.lbNome3)
        Me.gbTecnico3.Controls.Add(Me.lbProfilo3)
        Me.gbTecnico3.Controls.Add(Me.Profilo3)
        Me.gbTecnico3.Controls.Add(Me.Prestazione3)
        Me.gbTecnico3.Controls.Add(Me.Importo3)
        Me.gbTecnico3.Controls.Add(Me.lbImporto3)
        Me.gbTecnico3.Controls.Add(Me.lbPrestazione3)
        Me.gbTecnico3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico3.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico3.Location = New System.Drawing.Point(8, 280)
        Me.gbTecnico3.Name = "gbTecnico3"
        Me.gbTecnico3.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico3.TabIndex = 137
        Me.gbTecnico3.TabStop = False
        Me.gbTecnico3.Text = "TECNICO 3"
        '
        'btNome3
        '
        Me.btNome3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome3.Location = New System.Drawing.Point(190, 16)
        Me.btNome3.Name = "btNome3"
        Me.btNome3.Size = New System.Drawing.Size(450, 22)
        Me.btNome3.TabIndex = 120
        '
        'gbFasi3
        '
        Me.gbFasi3.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi3.Controls.Add(Me.FaseE3)
        Me.gbFasi3.Controls.Add(Me.FaseD3)
        Me.gbFasi3.Controls.Add(Me.FaseC3)
        Me.gbFasi3.Controls.Add(Me.FaseB3)
        Me.gbFasi3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi3.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi3.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi3.Name = "gbFasi3"
        Me.gbFasi3.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi3.TabIndex = 119
        Me.gbFasi3.TabStop = False
        Me.gbFasi3.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE3
        '
        Me.FaseE3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE3.ForeColor = System.Drawing.Color.Blue
        Me.FaseE3.Location = New System.Drawing.Point(468, 20)
        Me.FaseE3.MantieniAltezza = False
        Me.FaseE3.Name = "FaseE3"
        Me.FaseE3.Size = New System.Drawing.Size(150, 18)
        Me.FaseE3.TabIndex = 3
        Me.FaseE3.Text = "E - Collaudo"
        '
        'FaseD3
        '
        Me.FaseD3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD3.ForeColor = System.Drawing.Color.Blue
        Me.FaseD3.Location = New System.Drawing.Point(312, 20)
        Me.FaseD3.MantieniAltezza = False
        Me.FaseD3.Name = "FaseD3"
        Me.FaseD3.Size = New System.Drawing.Size(150, 18)
        Me.FaseD3.TabIndex = 2
        Me.FaseD3.Text = "D - Direzione Lavori"
        '
        'FaseC3
        '
        Me.FaseC3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC3.ForeColor = System.Drawing.Color.Blue
        Me.FaseC3.Location = New System.Drawing.Point(156, 20)
        Me.FaseC3.MantieniAltezza = False
        Me.FaseC3.Name = "FaseC3"
        Me.FaseC3.Size = New System.Drawing.Size(150, 18)
        Me.FaseC3.TabIndex = 1
        Me.FaseC3.Text = "C - Piano Sicurezza"
        '
        'FaseB3
        '
        Me.FaseB3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB3.ForeColor = System.Drawing.Color.Blue
        Me.FaseB3.Location = New System.Drawing.Point(6, 20)
        Me.FaseB3.MantieniAltezza = False
        Me.FaseB3.Name = "FaseB3"
        Me.FaseB3.Size = New System.Drawing.Size(150, 18)
        Me.FaseB3.TabIndex = 0
        Me.FaseB3.Text = "B - Progettazione"
        '
        'lbNome3
        '
        Me.lbNome3.BackColor = System.Drawing.Color.Transparent
        Me.lbNome3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome3.ForeColor = System.Drawing.Color.Brown
        Me.lbNome3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome3.Location = New System.Drawing.Point(10, 15)
        Me.lbNome3.Name = "lbNome3"
        Me.lbNome3.Size = New System.Drawing.Size(180, 22)
        Me.lbNome3.TabIndex = 101
        Me.lbNome3.Text = "NOME"
        Me.lbNome3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo3
        '
        Me.lbProfilo3.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo3.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo3.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo3.Name = "lbProfilo3"
        Me.lbProfilo3.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo3.TabIndex = 102
        Me.lbProfilo3.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo3
        '
        Me.Profilo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo3.ItemHeight = 13
        Me.Profilo3.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo3.Location = New System.Drawing.Point(190, 38)
        Me.Profilo3.Name = "Profilo3"
        Me.Profilo3.Size = New System.Drawing.Size(320, 21)
        Me.Profilo3.TabIndex = 103
        '
        'Prestazione3
        '
        Me.Prestazione3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione3.ConsentiZero = True
        Me.Prestazione3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione3.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione3.MantieniColore = False
        Me.Prestazione3.Multiline = True
        Me.Prestazione3.Name = "Prestazione3"
        Me.Prestazione3.NumeroCifreDecimali = 2
        Me.Prestazione3.SempreDecimali = False
        Me.Prestazione3.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione3.TabIndex = 113
        Me.Prestazione3.Text = "1,00"
        Me.Prestazione3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione3.Valore = CType(1, Long)
        Me.Prestazione3.ValoreMassimo = CType(1, Long)
        Me.Prestazione3.ValoreMinimo = CType(0, Long)
        '
        'Importo3
        '
        Me.Importo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo3.ConsentiZero = True
        Me.Importo3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo3.Location = New System.Drawing.Point(510, 59)
        Me.Importo3.MantieniColore = False
        Me.Importo3.Multiline = True
        Me.Importo3.Name = "Importo3"
        Me.Importo3.NumeroCifreDecimali = 2
        Me.Importo3.SempreDecimali = False
        Me.Importo3.Size = New System.Drawing.Size(130, 22)
        Me.Importo3.TabIndex = 115
        Me.Importo3.Text = "0,00"
        Me.Importo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo3.Valore = CType(0, Long)
        Me.Importo3.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo3.ValoreMinimo = CType(0, Long)
        '
        'lbImporto3
        '
        Me.lbImporto3.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto3.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto3.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto3.Name = "lbImporto3"
        Me.lbImporto3.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto3.TabIndex = 114
        Me.lbImporto3.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione3
        '
        Me.lbPrestazione3.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione3.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione3.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione3.Name = "lbPrestazione3"
        Me.lbPrestazione3.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione3.TabIndex = 104
        Me.lbPrestazione3.Text = "PARTECIPAZIONE"
        Me.lbPrestazione3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico4
        '
        Me.gbTecnico4.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico4.Controls.Add(Me.btNome4)
        Me.gbTecnico4.Controls.Add(Me.gbFasi4)
        Me.gbTecnico4.Controls.Add(Me.lbNome4)
        Me.gbTecnico4.Controls.Add(Me.lbProfilo4)
        Me.gbTecnico4.Controls.Add(Me.Profilo4)
        Me.gbTecnico4.Controls.Add(Me.Prestazione4)
        Me.gbTecnico4.Controls.Add(Me.Importo4)
        Me.gbTecnico4.Controls.Add(Me.lbImporto4)
        Me.gbTecnico4.Controls.Add(Me.lbPrestazione4)
        Me.gbTecnico4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico4.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico4.Location = New System.Drawing.Point(8, 416)
        Me.gbTecnico4.Name = "gbTecnico4"
        Me.gbTecnico4.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico4.TabIndex = 138
        Me.gbTecnico4.TabStop = False
        Me.gbTecnico4.Text = "TECNICO 4"
        '
        'btNome4
        '
        Me.btNome4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome4.Location = New System.Drawing.Point(190, 16)
        Me.btNome4.Name = "btNome4"
        Me.btNome4.Size = New System.Drawing.Size(450, 22)
        Me.btNome4.TabIndex = 121
        '
        'gbFasi4
        '
        Me.gbFasi4.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi4.Controls.Add(Me.FaseE4)
        Me.gbFasi4.Controls.Add(Me.FaseD4)
        Me.gbFasi4.Controls.Add(Me.FaseC4)
        Me.gbFasi4.Controls.Add(Me.FaseB4)
        Me.gbFasi4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi4.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi4.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi4.Name = "gbFasi4"
        Me.gbFasi4.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi4.TabIndex = 120
        Me.gbFasi4.TabStop = False
        Me.gbFasi4.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE4
        '
        Me.FaseE4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE4.ForeColor = System.Drawing.Color.Blue
        Me.FaseE4.Location = New System.Drawing.Point(468, 20)
        Me.FaseE4.MantieniAltezza = False
        Me.FaseE4.Name = "FaseE4"
        Me.FaseE4.Size = New System.Drawing.Size(150, 18)
        Me.FaseE4.TabIndex = 3
        Me.FaseE4.Text = "E - Collaudo"
        '
        'FaseD4
        '
        Me.FaseD4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD4.ForeColor = System.Drawing.Color.Blue
        Me.FaseD4.Location = New System.Drawing.Point(312, 20)
        Me.FaseD4.MantieniAltezza = False
        Me.FaseD4.Name = "FaseD4"
        Me.FaseD4.Size = New System.Drawing.Size(150, 18)
        Me.FaseD4.TabIndex = 2
        Me.FaseD4.Text = "D - Direzione Lavori"
        '
        'FaseC4
        '
        Me.FaseC4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC4.ForeColor = System.Drawing.Color.Blue
        Me.FaseC4.Location = New System.Drawing.Point(156, 20)
        Me.FaseC4.MantieniAltezza = False
        Me.FaseC4.Name = "FaseC4"
        Me.FaseC4.Size = New System.Drawing.Size(150, 18)
        Me.FaseC4.TabIndex = 1
        Me.FaseC4.Text = "C - Piano Sicurezza"
        '
        'FaseB4
        '
        Me.FaseB4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB4.ForeColor = System.Drawing.Color.Blue
        Me.FaseB4.Location = New System.Drawing.Point(6, 20)
        Me.FaseB4.MantieniAltezza = False
        Me.FaseB4.Name = "FaseB4"
        Me.FaseB4.Size = New System.Drawing.Size(150, 18)
        Me.FaseB4.TabIndex = 0
        Me.FaseB4.Text = "B - Progettazione"
        '
        'lbNome4
        '
        Me.lbNome4.BackColor = System.Drawing.Color.Transparent
        Me.lbNome4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome4.ForeColor = System.Drawing.Color.Brown
        Me.lbNome4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome4.Location = New System.Drawing.Point(10, 15)
        Me.lbNome4.Name = "lbNome4"
        Me.lbNome4.Size = New System.Drawing.Size(180, 22)
        Me.lbNome4.TabIndex = 101
        Me.lbNome4.Text = "NOME"
        Me.lbNome4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo4
        '
        Me.lbProfilo4.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo4.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo4.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo4.Name = "lbProfilo4"
        Me.lbProfilo4.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo4.TabIndex = 102
        Me.lbProfilo4.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo4
        '
        Me.Profilo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo4.ItemHeight = 13
        Me.Profilo4.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo4.Location = New System.Drawing.Point(190, 38)
        Me.Profilo4.Name = "Profilo4"
        Me.Profilo4.Size = New System.Drawing.Size(320, 21)
        Me.Profilo4.TabIndex = 103
        '
        'Prestazione4
        '
        Me.Prestazione4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione4.ConsentiZero = True
        Me.Prestazione4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione4.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione4.MantieniColore = False
        Me.Prestazione4.Multiline = True
        Me.Prestazione4.Name = "Prestazione4"
        Me.Prestazione4.NumeroCifreDecimali = 2
        Me.Prestazione4.SempreDecimali = False
        Me.Prestazione4.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione4.TabIndex = 113
        Me.Prestazione4.Text = "1,00"
        Me.Prestazione4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione4.Valore = CType(1, Long)
        Me.Prestazione4.ValoreMassimo = CType(1, Long)
        Me.Prestazione4.ValoreMinimo = CType(0, Long)
        '
        'Importo4
        '
        Me.Importo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo4.ConsentiZero = True
        Me.Importo4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo4.Location = New System.Drawing.Point(510, 59)
        Me.Importo4.MantieniColore = False
        Me.Importo4.Multiline = True
        Me.Importo4.Name = "Importo4"
        Me.Importo4.NumeroCifreDecimali = 2
        Me.Importo4.SempreDecimali = False
        Me.Importo4.Size = New System.Drawing.Size(130, 22)
        Me.Importo4.TabIndex = 115
        Me.Importo4.Text = "0,00"
        Me.Importo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo4.Valore = CType(0, Long)
        Me.Importo4.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo4.ValoreMinimo = CType(0, Long)
        '
        'lbImporto4
        '
        Me.lbImporto4.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto4.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto4.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto4.Name = "lbImporto4"
        Me.lbImporto4.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto4.TabIndex = 114
        Me.lbImporto4.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione4
        '
        Me.lbPrestazione4.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione4.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione4.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione4.Name = "lbPrestazione4"
        Me.lbPrestazione4.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione4.TabIndex = 104
        Me.lbPrestazione4.Text = "PARTECIPAZIONE"
        Me.lbPrestazione4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico5
        '
        Me.gbTecnico5.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico5.Controls.Add(Me.btNome5)
        Me.gbTecnico5.Controls.Add(Me.gbFasi5)
        Me.gbTecnico5.Controls.Add(Me.lbPrestazione5)
        Me.gbTecnico5.Controls.Add(Me.lbNome5)
        Me.gbTecnico5.Controls.Add(Me.lbProfilo5)
        Me.gbTecnico5.Controls.Add(Me.Profilo5)
        Me.gbTecnico5.Controls.Add(Me.Prestazione5)
        Me.gbTecnico5.Controls.Add(Me.Importo5)
        Me.gbTecnico5.Controls.Add(Me.lbImporto5)
        Me.gbTecnico5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico5.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico5.Location = New System.Drawing.Point(8, 560)
        Me.gbTecnico5.Name = "gbTecnico5"
        Me.gbTecnico5.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico5.TabIndex = 139
        Me.gbTecnico5.TabStop = False
        Me.gbTecnico5.Text = "TECNICO 5"
        '
        'btNome5
        '
        Me.btNome5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome5.Location = New System.Drawing.Point(190, 16)
        Me.btNome5.Name = "btNome5"
        Me.btNome5.Size = New System.Drawing.Size(450, 22)
        Me.btNome5.TabIndex = 125
        '
        'gbFasi5
        '
        Me.gbFasi5.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi5.Controls.Add(Me.FaseE5)
        Me.gbFasi5.Controls.Add(Me.FaseD5)
        Me.gbFasi5.Controls.Add(Me.FaseC5)
        Me.gbFasi5.Controls.Add(Me.faseB5)
        Me.gbFasi5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi5.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi5.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi5.Name = "gbFasi5"
        Me.gbFasi5.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi5.TabIndex = 124
        Me.gbFasi5.TabStop = False
        Me.gbFasi5.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE5
        '
        Me.FaseE5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE5.ForeColor = System.Drawing.Color.Blue
        Me.FaseE5.Location = New System.Drawing.Point(468, 20)
        Me.FaseE5.MantieniAltezza = False
        Me.FaseE5.Name = "FaseE5"
        Me.FaseE5.Size = New System.Drawing.Size(150, 18)
        Me.FaseE5.TabIndex = 3
        Me.FaseE5.Text = "E - Collaudo"
        '
        'FaseD5
        '
        Me.FaseD5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD5.ForeColor = System.Drawing.Color.Blue
        Me.FaseD5.Location = New System.Drawing.Point(312, 20)
        Me.FaseD5.MantieniAltezza = False
        Me.FaseD5.Name = "FaseD5"
        Me.FaseD5.Size = New System.Drawing.Size(150, 18)
        Me.FaseD5.TabIndex = 2
        Me.FaseD5.Text = "D - Direzione Lavori"
        '
        'FaseC5
        '
        Me.FaseC5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC5.ForeColor = System.Drawing.Color.Blue
        Me.FaseC5.Location = New System.Drawing.Point(156, 20)
        Me.FaseC5.MantieniAltezza = False
        Me.FaseC5.Name = "FaseC5"
        Me.FaseC5.Size = New System.Drawing.Size(150, 18)
        Me.FaseC5.TabIndex = 1
        Me.FaseC5.Text = "C - Piano Sicurezza"
        '
        'faseB5
        '
        Me.faseB5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB5.ForeColor = System.Drawing.Color.Blue
        Me.faseB5.Location = New System.Drawing.Point(6, 20)
        Me.faseB5.MantieniAltezza = False
        Me.faseB5.Name = "faseB5"
        Me.faseB5.Size = New System.Drawing.Size(150, 18)
        Me.faseB5.TabIndex = 0
        Me.faseB5.Text = "B - Progettazione"
        '
        'lbPrestazione5
        '
        Me.lbPrestazione5.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione5.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione5.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione5.Name = "lbPrestazione5"
        Me.lbPrestazione5.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione5.TabIndex = 123
        Me.lbPrestazione5.Text = "PARTECIPAZIONE"
        Me.lbPrestazione5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbNome5
        '
        Me.lbNome5.BackColor = System.Drawing.Color.Transparent
        Me.lbNome5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome5.ForeColor = System.Drawing.Color.Brown
        Me.lbNome5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome5.Location = New System.Drawing.Point(10, 15)
        Me.lbNome5.Name = "lbNome5"
        Me.lbNome5.Size = New System.Drawing.Size(180, 22)
        Me.lbNome5.TabIndex = 101
        Me.lbNome5.Text = "NOME"
        Me.lbNome5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo5
        '
        Me.lbProfilo5.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo5.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo5.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo5.Name = "lbProfilo5"
        Me.lbProfilo5.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo5.TabIndex = 102
        Me.lbProfilo5.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo5
        '
        Me.Profilo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo5.ItemHeight = 13
        Me.Profilo5.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo5.Location = New System.Drawing.Point(190, 38)
        Me.Profilo5.Name = "Profilo5"
        Me.Profilo5.Size = New System.Drawing.Size(320, 21)
        Me.Profilo5.TabIndex = 103
        '
        'Prestazione5
        '
        Me.Prestazione5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione5.ConsentiZero = True
        Me.Prestazione5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione5.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione5.MantieniColore = False
        Me.Prestazione5.Multiline = True
        Me.Prestazione5.Name = "Prestazione5"
        Me.Prestazione5.NumeroCifreDecimali = 2
        Me.Prestazione5.SempreDecimali = False
        Me.Prestazione5.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione5.TabIndex = 113
        Me.Prestazione5.Text = "1,00"
        Me.Prestazione5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione5.Valore = CType(1, Long)
        Me.Prestazione5.ValoreMassimo = CType(1, Long)
        Me.Prestazione5.ValoreMinimo = CType(0, Long)
        '
        'Importo5
        '
        Me.Importo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo5.ConsentiZero = True
        Me.Importo5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo5.Location = New System.Drawing.Point(510, 59)
        Me.Importo5.MantieniColore = False
        Me.Importo5.Multiline = True
        Me.Importo5.Name = "Importo5"
        Me.Importo5.NumeroCifreDecimali = 2
        Me.Importo5.SempreDecimali = False
        Me.Importo5.Size = New System.Drawing.Size(130, 22)
        Me.Importo5.TabIndex = 115
        Me.Importo5.Text = "0,00"
        Me.Importo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo5.Valore = CType(0, Long)
        Me.Importo5.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo5.ValoreMinimo = CType(0, Long)
        '
        'lbImporto5
        '
        Me.lbImporto5.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto5.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto5.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto5.Name = "lbImporto5"
        Me.lbImporto5.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto5.TabIndex = 114
        Me.lbImporto5.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbTecnico6
        '
        Me.gbTecnico6.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico6.Controls.Add(Me.btNome6)
        Me.gbTecnico6.Controls.Add(Me.gbFasi6)
        Me.gbTecnico6.Controls.Add(Me.lbNome6)
        Me.gbTecnico6.Controls.Add(Me.lbProfilo6)
        Me.gbTecnico6.Controls.Add(Me.Profilo6)
        Me.gbTecnico6.Controls.Add(Me.Prestazione6)
        Me.gbTecnico6.Controls.Add(Me.Importo6)
        Me.gbTecnico6.Controls.Add(Me.lbImporto6)
        Me.gbTecnico6.Controls.Add(Me.lbPrestazione6)
        Me.gbTecnico6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico6.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico6.Location = New System.Drawing.Point(8, 704)
        Me.gbTecnico6.Name = "gbTecnico6"
        Me.gbTecnico6.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico6.TabIndex = 140
        Me.gbTecnico6.TabStop = False
        Me.gbTecnico6.Text = "TECNICO 6"
        '
        'btNome6
        '
        Me.btNome6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome6.Location = New System.Drawing.Point(190, 16)
        Me.btNome6.Name = "btNome6"
        Me.btNome6.Size = New System.Drawing.Size(450, 22)
        Me.btNome6.TabIndex = 127
        '
        'gbFasi6
        '
        Me.gbFasi6.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi6.Controls.Add(Me.FaseE6)
        Me.gbFasi6.Controls.Add(Me.FaseD6)
        Me.gbFasi6.Controls.Add(Me.FaseC6)
        Me.gbFasi6.Controls.Add(Me.faseB6)
        Me.gbFasi6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi6.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi6.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi6.Name = "gbFasi6"
        Me.gbFasi6.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi6.TabIndex = 126
        Me.gbFasi6.TabStop = False
        Me.gbFasi6.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE6
        '
        Me.FaseE6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE6.ForeColor = System.Drawing.Color.Blue
        Me.FaseE6.Location = New System.Drawing.Point(468, 20)
        Me.FaseE6.MantieniAltezza = False
        Me.FaseE6.Name = "FaseE6"
        Me.FaseE6.Size = New System.Drawing.Size(150, 18)
        Me.FaseE6.TabIndex = 3
        Me.FaseE6.Text = "E - Collaudo"
        '
        'FaseD6
        '
        Me.FaseD6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD6.ForeColor = System.Drawing.Color.Blue
        Me.FaseD6.Location = New System.Drawing.Point(312, 20)
        Me.FaseD6.MantieniAltezza = False
        Me.FaseD6.Name = "FaseD6"
        Me.FaseD6.Size = New System.Drawing.Size(150, 18)
        Me.FaseD6.TabIndex = 2
        Me.FaseD6.Text = "D - Direzione Lavori"
        '
        'FaseC6
        '
        Me.FaseC6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC6.ForeColor = System.Drawing.Color.Blue
        Me.FaseC6.Location = New System.Drawing.Point(156, 20)
        Me.FaseC6.MantieniAltezza = False
        Me.FaseC6.Name = "FaseC6"
        Me.FaseC6.Size = New System.Drawing.Size(150, 18)
        Me.FaseC6.TabIndex = 1
        Me.FaseC6.Text = "C - Piano Sicurezza"
        '
        'faseB6
        '
        Me.faseB6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB6.ForeColor = System.Drawing.Color.Blue
        Me.faseB6.Location = New System.Drawing.Point(6, 20)
        Me.faseB6.MantieniAltezza = False
        Me.faseB6.Name = "faseB6"
        Me.faseB6.Size = New System.Drawing.Size(150, 18)
        Me.faseB6.TabIndex = 0
        Me.faseB6.Text = "B - Progettazione"
        '
        'lbNome6
        '
        Me.lbNome6.BackColor = System.Drawing.Color.Transparent
        Me.lbNome6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome6.ForeColor = System.Drawing.Color.Brown
        Me.lbNome6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome6.Location = New System.Drawing.Point(10, 15)
        Me.lbNome6.Name = "lbNome6"
        Me.lbNome6.Size = New System.Drawing.Size(180, 22)
        Me.lbNome6.TabIndex = 119
        Me.lbNome6.Text = "NOME"
        Me.lbNome6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo6
        '
        Me.lbProfilo6.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo6.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo6.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo6.Name = "lbProfilo6"
        Me.lbProfilo6.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo6.TabIndex = 120
        Me.lbProfilo6.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo6
        '
        Me.Profilo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo6.ItemHeight = 13
        Me.Profilo6.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo6.Location = New System.Drawing.Point(190, 38)
        Me.Profilo6.Name = "Profilo6"
        Me.Profilo6.Size = New System.Drawing.Size(320, 21)
        Me.Profilo6.TabIndex = 121
        '
        'Prestazione6
        '
        Me.Prestazione6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione6.ConsentiZero = True
        Me.Prestazione6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione6.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione6.MantieniColore = False
        Me.Prestazione6.Multiline = True
        Me.Prestazione6.Name = "Prestazione6"
        Me.Prestazione6.NumeroCifreDecimali = 2
        Me.Prestazione6.SempreDecimali = False
        Me.Prestazione6.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione6.TabIndex = 123
        Me.Prestazione6.Text = "1,00"
        Me.Prestazione6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione6.Valore = CType(1, Long)
        Me.Prestazione6.ValoreMassimo = CType(1, Long)
        Me.Prestazione6.ValoreMinimo = CType(0, Long)
        '
        'Importo6
        '
        Me.Importo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo6.ConsentiZero = True
        Me.Importo6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo6.Location = New System.Drawing.Point(510, 59)
        Me.Importo6.MantieniColore = False
        Me.Importo6.Multiline = True
        Me.Importo6.Name = "Importo6"
        Me.Importo6.NumeroCifreDecimali = 2
        Me.Importo6.SempreDecimali = False
        Me.Importo6.Size = New System.Drawing.Size(130, 22)
        Me.Importo6.TabIndex = 125
        Me.Importo6.Text = "0,00"
        Me.Importo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo6.Valore = CType(0, Long)
        Me.Importo6.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo6.ValoreMinimo = CType(0, Long)
        '
        'lbImporto6
        '
        Me.lbImporto6.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto6.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto6.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto6.Name = "lbImporto6"
        Me.lbImporto6.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto6.TabIndex = 124
        Me.lbImporto6.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione6
        '
        Me.lbPrestazione6.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione6.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione6.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione6.Name = "lbPrestazione6"
        Me.lbPrestazione6.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione6.TabIndex = 122
        Me.lbPrestazione6.Text = "PARTECIPAZIONE"
        Me.lbPrestazione6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico7
        '
        Me.gbTecnico7.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico7.Controls.Add(Me.btNome7)
        Me.gbTecnico7.Controls.Add(Me.gbFasi7)
        Me.gbTecnico7.Controls.Add(Me.lbNome7)
        Me.gbTecnico7.Controls.Add(Me.lbProfilo7)
        Me.gbTecnico7.Controls.Add(Me.Profilo7)
        Me.gbTecnico7.Controls.Add(Me.Prestazione7)
        Me.gbTecnico7.Controls.Add(Me.Importo7)
        Me.gbTecnico7.Controls.Add(Me.lbImporto7)
        Me.gbTecnico7.Controls.Add(Me.lbPrestazione7)
        Me.gbTecnico7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico7.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico7.Location = New System.Drawing.Point(8, 848)
        Me.gbTecnico7.Name = "gbTecnico7"
        Me.gbTecnico7.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico7.TabIndex = 141
        Me.gbTecnico7.TabStop = False
        Me.gbTecnico7.Text = "TECNICO 7"
        '
        'btNome7
        '
        Me.btNome7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome7.Location = New System.Drawing.Point(190, 16)
        Me.btNome7.Name = "btNome7"
        Me.btNome7.Size = New System.Drawing.Size(450, 22)
        Me.btNome7.TabIndex = 128
        '
        'gbFasi7
        '
        Me.gbFasi7.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi7.Controls.Add(Me.FaseE7)
        Me.gbFasi7.Controls.Add(Me.FaseD7)
        Me.gbFasi7.Controls.Add(Me.Fasec7)
        Me.gbFasi7.Controls.Add(Me.FaseB7)
        Me.gbFasi7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi7.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi7.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi7.Name = "gbFasi7"
        Me.gbFasi7.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi7.TabIndex = 127
        Me.gbFasi7.TabStop = False
        Me.gbFasi7.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE7
        '
        Me.FaseE7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE7.ForeColor = System.Drawing.Color.Blue
        Me.FaseE7.Location = New System.Drawing.Point(468, 20)
        Me.FaseE7.MantieniAltezza = False
        Me.FaseE7.Name = "FaseE7"
        Me.FaseE7.Size = New System.Drawing.Size(150, 18)
        Me.FaseE7.TabIndex = 3
        Me.FaseE7.Text = "E - Collaudo"
        '
        'FaseD7
        '
        Me.FaseD7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD7.ForeColor = System.Drawing.Color.Blue
        Me.FaseD7.Location = New System.Drawing.Point(312, 20)
        Me.FaseD7.MantieniAltezza = False
        Me.FaseD7.Name = "FaseD7"
        Me.FaseD7.Size = New System.Drawing.Size(150, 18)
        Me.FaseD7.TabIndex = 2
        Me.FaseD7.Text = "D - Direzione Lavori"
        '
        'Fasec7
        '
        Me.Fasec7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Fasec7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fasec7.ForeColor = System.Drawing.Color.Blue
        Me.Fasec7.Location = New System.Drawing.Point(156, 20)
        Me.Fasec7.MantieniAltezza = False
        Me.Fasec7.Name = "Fasec7"
        Me.Fasec7.Size = New System.Drawing.Size(150, 18)
        Me.Fasec7.TabIndex = 1
        Me.Fasec7.Text = "C - Piano Sicurezza"
        '
        'FaseB7
        '
        Me.FaseB7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB7.ForeColor = System.Drawing.Color.Blue
        Me.FaseB7.Location = New System.Drawing.Point(6, 20)
        Me.FaseB7.MantieniAltezza = False
        Me.FaseB7.Name = "FaseB7"
        Me.FaseB7.Size = New System.Drawing.Size(150, 18)
        Me.FaseB7.TabIndex = 0
        Me.FaseB7.Text = "B - Progettazione"
        '
        'lbNome7
        '
        Me.lbNome7.BackColor = System.Drawing.Color.Transparent
        Me.lbNome7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome7.ForeColor = System.Drawing.Color.Brown
        Me.lbNome7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome7.Location = New System.Drawing.Point(10, 15)
        Me.lbNome7.Name = "lbNome7"
        Me.lbNome7.Size = New System.Drawing.Size(180, 22)
        Me.lbNome7.TabIndex = 120
        Me.lbNome7.Text = "NOME"
        Me.lbNome7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo7
        '
        Me.lbProfilo7.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo7.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo7.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo7.Name = "lbProfilo7"
        Me.lbProfilo7.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo7.TabIndex = 102
        Me.lbProfilo7.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo7
        '
        Me.Profilo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo7.ItemHeight = 13
        Me.Profilo7.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo7.Location = New System.Drawing.Point(190, 38)
        Me.Profilo7.Name = "Profilo7"
        Me.Profilo7.Size = New System.Drawing.Size(320, 21)
        Me.Profilo7.TabIndex = 103
        '
        'Prestazione7
        '
        Me.Prestazione7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione7.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione7.ConsentiZero = True
        Me.Prestazione7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione7.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione7.MantieniColore = False
        Me.Prestazione7.Multiline = True
        Me.Prestazione7.Name = "Prestazione7"
        Me.Prestazione7.NumeroCifreDecimali = 2
        Me.Prestazione7.SempreDecimali = False
        Me.Prestazione7.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione7.TabIndex = 113
        Me.Prestazione7.Text = "1,00"
        Me.Prestazione7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione7.Valore = CType(1, Long)
        Me.Prestazione7.ValoreMassimo = CType(1, Long)
        Me.Prestazione7.ValoreMinimo = CType(0, Long)
        '
        'Importo7
        '
        Me.Importo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo7.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo7.ConsentiZero = True
        Me.Importo7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo7.Location = New System.Drawing.Point(510, 59)
        Me.Importo7.MantieniColore = False
        Me.Importo7.Multiline = True
        Me.Importo7.Name = "Importo7"
        Me.Importo7.NumeroCifreDecimali = 2
        Me.Importo7.SempreDecimali = False
        Me.Importo7.Size = New System.Drawing.Size(130, 22)
        Me.Importo7.TabIndex = 115
        Me.Importo7.Text = "0,00"
        Me.Importo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo7.Valore = CType(0, Long)
        Me.Importo7.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo7.ValoreMinimo = CType(0, Long)
        '
        'lbImporto7
        '
        Me.lbImporto7.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto7.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto7.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto7.Name = "lbImporto7"
        Me.lbImporto7.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto7.TabIndex = 114
        Me.lbImporto7.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione7
        '
        Me.lbPrestazione7.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione7.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione7.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione7.Name = "lbPrestazione7"
        Me.lbPrestazione7.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione7.TabIndex = 104
        Me.lbPrestazione7.Text = "PARTECIPAZIONE"
        Me.lbPrestazione7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico8
        '
        Me.gbTecnico8.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico8.Controls.Add(Me.btNome8)
        Me.gbTecnico8.Controls.Add(Me.gbFasi8)
        Me.gbTecnico8.Controls.Add(Me.lbNome8)
        Me.gbTecnico8.Controls.Add(Me.lbProfilo8)
        Me.gbTecnico8.Controls.Add(Me.Profilo8)
        Me.gbTecnico8.Controls.Add(Me.Prestazione8)
        Me.gbTecnico8.Controls.Add(Me.Importo8)
        Me.gbTecnico8.Controls.Add(Me.lbImporto8)
        Me.gbTecnico8.Controls.Add(Me.lbPrestazione8)
        Me.gbTecnico8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico8.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico8.Location = New System.Drawing.Point(8, 992)
        Me.gbTecnico8.Name = "gbTecnico8"
        Me.gbTecnico8.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico8.TabIndex = 142
        Me.gbTecnico8.TabStop = False
        Me.gbTecnico8.Text = "TECNICO 8"
        '
        'btNome8
        '
        Me.btNome8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome8.Location = New System.Drawing.Point(190, 16)
        Me.btNome8.Name = "btNome8"
        Me.btNome8.Size = New System.Drawing.Size(450, 22)
        Me.btNome8.TabIndex = 129
        '
        'gbFasi8
        '
        Me.gbFasi8.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi8.Controls.Add(Me.FaseE8)
        Me.gbFasi8.Controls.Add(Me.FaseD8)
        Me.gbFasi8.Controls.Add(Me.FaseC8)
        Me.gbFasi8.Controls.Add(Me.faseB8)
        Me.gbFasi8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi8.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi8.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi8.Name = "gbFasi8"
        Me.gbFasi8.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi8.TabIndex = 128
        Me.gbFasi8.TabStop = False
        Me.gbFasi8.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE8
        '
        Me.FaseE8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE8.ForeColor = System.Drawing.Color.Blue
        Me.FaseE8.Location = New System.Drawing.Point(468, 20)
        Me.FaseE8.MantieniAltezza = False
        Me.FaseE8.Name = "FaseE8"
        Me.FaseE8.Size = New System.Drawing.Size(150, 18)
        Me.FaseE8.TabIndex = 3
        Me.FaseE8.Text = "E - Collaudo"
        '
        'FaseD8
        '
        Me.FaseD8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD8.ForeColor = System.Drawing.Color.Blue
        Me.FaseD8.Location = New System.Drawing.Point(312, 20)
        Me.FaseD8.MantieniAltezza = False
        Me.FaseD8.Name = "FaseD8"
        Me.FaseD8.Size = New System.Drawing.Size(150, 18)
        Me.FaseD8.TabIndex = 2
        Me.FaseD8.Text = "D - Direzione Lavori"
        '
        'FaseC8
        '
        Me.FaseC8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC8.ForeColor = System.Drawing.Color.Blue
        Me.FaseC8.Location = New System.Drawing.Point(156, 20)
        Me.FaseC8.MantieniAltezza = False
        Me.FaseC8.Name = "FaseC8"
        Me.FaseC8.Size = New System.Drawing.Size(150, 18)
        Me.FaseC8.TabIndex = 1
        Me.FaseC8.Text = "C - Piano Sicurezza"
        '
        'faseB8
        '
        Me.faseB8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB8.ForeColor = System.Drawing.Color.Blue
        Me.faseB8.Location = New System.Drawing.Point(6, 20)
        Me.faseB8.MantieniAltezza = False
        Me.faseB8.Name = "faseB8"
        Me.faseB8.Size = New System.Drawing.Size(150, 18)
        Me.faseB8.TabIndex = 0
        Me.faseB8.Text = "B - Progettazione"
        '
        'lbNome8
        '
        Me.lbNome8.BackColor = System.Drawing.Color.Transparent
        Me.lbNome8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome8.ForeColor = System.Drawing.Color.Brown
        Me.lbNome8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome8.Location = New System.Drawing.Point(10, 15)
        Me.lbNome8.Name = "lbNome8"
        Me.lbNome8.Size = New System.Drawing.Size(180, 22)
        Me.lbNome8.TabIndex = 101
        Me.lbNome8.Text = "NOME"
        Me.lbNome8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo8
        '
        Me.lbProfilo8.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo8.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo8.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo8.Name = "lbProfilo8"
        Me.lbProfilo8.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo8.TabIndex = 102
        Me.lbProfilo8.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo8
        '
        Me.Profilo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo8.ItemHeight = 13
        Me.Profilo8.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo8.Location = New System.Drawing.Point(190, 38)
        Me.Profilo8.Name = "Profilo8"
        Me.Profilo8.Size = New System.Drawing.Size(320, 21)
        Me.Profilo8.TabIndex = 103
        '
        'Prestazione8
        '
        Me.Prestazione8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione8.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione8.ConsentiZero = True
        Me.Prestazione8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione8.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione8.MantieniColore = False
        Me.Prestazione8.Multiline = True
        Me.Prestazione8.Name = "Prestazione8"
        Me.Prestazione8.NumeroCifreDecimali = 2
        Me.Prestazione8.SempreDecimali = False
        Me.Prestazione8.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione8.TabIndex = 113
        Me.Prestazione8.Text = "1,00"
        Me.Prestazione8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione8.Valore = CType(1, Long)
        Me.Prestazione8.ValoreMassimo = CType(1, Long)
        Me.Prestazione8.ValoreMinimo = CType(0, Long)
        '
        'Importo8
        '
        Me.Importo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo8.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo8.ConsentiZero = True
        Me.Importo8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo8.Location = New System.Drawing.Point(510, 59)
        Me.Importo8.MantieniColore = False
        Me.Importo8.Multiline = True
        Me.Importo8.Name = "Importo8"
        Me.Importo8.NumeroCifreDecimali = 2
        Me.Importo8.SempreDecimali = False
        Me.Importo8.Size = New System.Drawing.Size(130, 22)
        Me.Importo8.TabIndex = 115
        Me.Importo8.Text = "0,00"
        Me.Importo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo8.Valore = CType(0, Long)
        Me.Importo8.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo8.ValoreMinimo = CType(0, Long)
        '
        'lbImporto8
        '
        Me.lbImporto8.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto8.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto8.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto8.Name = "lbImporto8"
        Me.lbImporto8.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto8.TabIndex = 114
        Me.lbImporto8.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione8
        '
        Me.lbPrestazione8.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione8.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione8.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione8.Name = "lbPrestazione8"
        Me.lbPrestazione8.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione8.TabIndex = 104
        Me.lbPrestazione8.Text = "PARTECIPAZIONE"
        Me.lbPrestazione8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico9
        '
        Me.gbTecnico9.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico9.Controls.Add(Me.btNome9)
        Me.gbTecnico9.Controls.Add(Me.gbFasi9)
        Me.gbTecnico9.Controls.Add(Me.lbNome9)
        Me.gbTecnico9.Controls.Add(Me.lbProfilo9)
        Me.gbTecnico9.Controls.Add(Me.Profilo9)
        Me.gbTecnico9.Controls.Add(Me.Prestazione9)
        Me.gbTecnico9.Controls.Add(Me.Importo9)
        Me.gbTecnico9.Controls.Add(Me.lbImporto9)
        Me.gbTecnico9.Controls.Add(Me.lbPrestazione9)
        Me.gbTecnico9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico9.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico9.Location = New System.Drawing.Point(8, 1128)
        Me.gbTecnico9.Name = "gbTecnico9"
        Me.gbTecnico9.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico9.TabIndex = 134
        Me.gbTecnico9.TabStop = False
        Me.gbTecnico9.Text = "TECNICO 9"
        '
        'btNome9
        '
        Me.btNome9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome9.Location = New System.Drawing.Point(190, 16)
        Me.btNome9.Name = "btNome9"
        Me.btNome9.Size = New System.Drawing.Size(450, 22)
        Me.btNome9.TabIndex = 130
        '
        'gbFasi9
        '
        Me.gbFasi9.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi9.Controls.Add(Me.FaseE9)
        Me.gbFasi9.Controls.Add(Me.FaseD9)
        Me.gbFasi9.Controls.Add(Me.FaseC9)
        Me.gbFasi9.Controls.Add(Me.FaseB9)
        Me.gbFasi9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi9.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi9.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi9.Name = "gbFasi9"
        Me.gbFasi9.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi9.TabIndex = 129
        Me.gbFasi9.TabStop = False
        Me.gbFasi9.Text = "OPERATIVO NELLE FASI"
        '
        'FaseE9
        '
        Me.FaseE9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE9.ForeColor = System.Drawing.Color.Blue
        Me.FaseE9.Location = New System.Drawing.Point(468, 20)
        Me.FaseE9.MantieniAltezza = False
        Me.FaseE9.Name = "FaseE9"
        Me.FaseE9.Size = New System.Drawing.Size(150, 18)
        Me.FaseE9.TabIndex = 3
        Me.FaseE9.Text = "E - Collaudo"
        '
        'FaseD9
        '
        Me.FaseD9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD9.ForeColor = System.Drawing.Color.Blue
        Me.FaseD9.Location = New System.Drawing.Point(312, 20)
        Me.FaseD9.MantieniAltezza = False
        Me.FaseD9.Name = "FaseD9"
        Me.FaseD9.Size = New System.Drawing.Size(150, 18)
        Me.FaseD9.TabIndex = 2
        Me.FaseD9.Text = "D - Direzione Lavori"
        '
        'FaseC9
        '
        Me.FaseC9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC9.ForeColor = System.Drawing.Color.Blue
        Me.FaseC9.Location = New System.Drawing.Point(156, 20)
        Me.FaseC9.MantieniAltezza = False
        Me.FaseC9.Name = "FaseC9"
        Me.FaseC9.Size = New System.Drawing.Size(150, 18)
        Me.FaseC9.TabIndex = 1
        Me.FaseC9.Text = "C - Piano Sicurezza"
        '
        'FaseB9
        '
        Me.FaseB9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB9.ForeColor = System.Drawing.Color.Blue
        Me.FaseB9.Location = New System.Drawing.Point(6, 20)
        Me.FaseB9.MantieniAltezza = False
        Me.FaseB9.Name = "FaseB9"
        Me.FaseB9.Size = New System.Drawing.Size(150, 18)
        Me.FaseB9.TabIndex = 0
        Me.FaseB9.Text = "B - Progettazione"
        '
        'lbNome9
        '
        Me.lbNome9.BackColor = System.Drawing.Color.Transparent
        Me.lbNome9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome9.ForeColor = System.Drawing.Color.Brown
        Me.lbNome9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome9.Location = New System.Drawing.Point(10, 15)
        Me.lbNome9.Name = "lbNome9"
        Me.lbNome9.Size = New System.Drawing.Size(180, 22)
        Me.lbNome9.TabIndex = 101
        Me.lbNome9.Text = "NOME"
        Me.lbNome9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo9
        '
        Me.lbProfilo9.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo9.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo9.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo9.Name = "lbProfilo9"
        Me.lbProfilo9.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo9.TabIndex = 102
        Me.lbProfilo9.Text = "PROFILO PROFESSIONALE"
        Me.lbProfilo9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo9
        '
        Me.Profilo9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo9.ItemHeight = 13
        Me.Profilo9.Items.AddRange(New Object() {"PROGETTISTA - DIRETTORE dei LAVORI - COLLAUDATORE.", "COLLABORATORE CAPO TECNICO.", "COLLABORATORE ASSISTENTE TECNICO.", "COLLABORATORE DISEGNATORE."})
        Me.Profilo9.Location = New System.Drawing.Point(190, 38)
        Me.Profilo9.Name = "Profilo9"
        Me.Profilo9.Size = New System.Drawing.Size(320, 21)
        Me.Profilo9.TabIndex = 103
        '
        'Prestazione9
        '
        Me.Prestazione9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione9.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione9.ConsentiZero = True
        Me.Prestazione9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione9.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione9.MantieniColore = False
        Me.Prestazione9.Multiline = True
        Me.Prestazione9.Name = "Prestazione9"
        Me.Prestazione9.NumeroCifreDecimali = 2
        Me.Prestazione9.SempreDecimali = False
        Me.Prestazione9.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione9.TabIndex = 113
        Me.Prestazione9.Text = "1,00"
        Me.Prestazione9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione9.Valore = CType(1, Long)
        Me.Prestazione9.ValoreMassimo = CType(1, Long)
        Me.Prestazione9.ValoreMinimo = CType(0, Long)
        '
        'Importo9
        '
        Me.Importo9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo9.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo9.ConsentiZero = True
        Me.Importo9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo9.Location = New System.Drawing.Point(510, 59)
        Me.Importo9.MantieniColore = False
        Me.Importo9.Multiline = True
        Me.Importo9.Name = "Importo9"
        Me.Importo9.NumeroCifreDecimali = 2
        Me.Importo9.SempreDecimali = False
        Me.Importo9.Size = New System.Drawing.Size(130, 22)
        Me.Importo9.TabIndex = 115
        Me.Importo9.Text = "0,00"
        Me.Importo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo9.Valore = CType(0, Long)
        Me.Importo9.ValoreMassimo = CType(100000000000000, Long)
        Me.Importo9.ValoreMinimo = CType(0, Long)
        '
        'lbImporto9
        '
        Me.lbImporto9.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto9.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto9.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto9.Name = "lbImporto9"
        Me.lbImporto9.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto9.TabIndex = 114
        Me.lbImporto9.Text = "IMPORTO SU CUI HA OPERATO"
        Me.lbImporto9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione9
        '
        Me.lbPrestazione9.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione9.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione9.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione9.Name = "lbPrestazione9"
        Me.lbPrestazione9.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione9.TabIndex = 104
        Me.lbPrestazione9.Text = "PARTECIPAZIONE"
        Me.lbPrestazione9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpRipartizione
        '
        Me.tpRipartizione.BackColor = System.Drawing.Color.AliceBlue
        Me.tpRipartizione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpRipartizione.Controls.Add(Me.Label1)
        Me.tpRipartizione.Controls.Add(Me.fraFASE6)
        Me.tpRipartizione.Controls.Add(Me.fraFASE5)
        Me.tpRipartizione.Controls.Add(Me.fraFASE4)
        Me.tpRipartizione.Controls.Add(Me.fraFASE3)
        Me.tpRipartizione.Controls.Add(Me.fraFASE2)
        Me.tpRipartizione.Controls.Add(Me.fraFASE1)
        Me.tpRipartizione.ForeColor = System.Drawing.Color.Blue
        Me.tpRipartizione.Location = New System.Drawing.Point(4, 25)
        Me.tpRipartizione.Name = "tpRipartizione"
        Me.tpRipartizione.Size = New System.Drawing.Size(704, 511)
        Me.tpRipartizione.TabIndex = 1
        Me.tpRipartizione.Text = "RIPARTIZIONE"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 72)
        Me.Label1.TabIndex = 36
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraFASE6
        '
        Me.fraFASE6.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE6.Controls.Add(Me.Label7)
        Me.fraFASE6.Controls.Add(Me.nTecnici6)
        Me.fraFASE6.Controls.Add(Me.lblNumeroTecnici)
        Me.fraFASE6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE6.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE6.Location = New System.Drawing.Point(16, 432)
        Me.fraFASE6.Name = "fraFASE6"
        Me.fraFASE6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE6.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE6.TabIndex = 31
        Me.fraFASE6.TabStop = False
        Me.fraFASE6.Text = " Fase F - Altri componenti dell'ufficio che hanno contribuito al progetto senza so" & _
            "ttoscrivere gli elaborati"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(590, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 14)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "n° Tecnici"
        '
        'nTecnici6
        '
        Me.nTecnici6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nTecnici6.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici6.ConsentiZero = True
        Me.nTecnici6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici6.Location = New System.Drawing.Point(600, 28)
        Me.nTecnici6.MantieniColore = False
        Me.nTecnici6.Multiline = True
        Me.nTecnici6.Name = "nTecnici6"
        Me.nTecnici6.NumeroCifreDecimali = 0
        Me.nTecnici6.SempreDecimali = False
        Me.nTecnici6.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici6.TabIndex = 48
        Me.nTecnici6.Text = "0"
        Me.nTecnici6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici6.Valore = CType(0, Long)
        Me.nTecnici6.ValoreMassimo = CType(30, Long)
        Me.nTecnici6.ValoreMinimo = CType(0, Long)
        '
        'lblNumeroTecnici
        '
        Me.lblNumeroTecnici.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroTecnici.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumeroTecnici.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTecnici.ForeColor = System.Drawing.Color.Blue
        Me.lblNumeroTecnici.Location = New System.Drawing.Point(408, 28)
        Me.lblNumeroTecnici.Name = "lblNumeroTecnici"
        Me.lblNumeroTecnici.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumeroTecnici.Size = New System.Drawing.Size(192, 23)
        Me.lblNumeroTecnici.TabIndex = 33
        Me.lblNumeroTecnici.Text = "Numero Componenti Ufficio"
        Me.lblNumeroTecnici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraFASE5
        '
        Me.fraFASE5.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE5.Controls.Add(Me.Label6)
        Me.fraFASE5.Controls.Add(Me.SegnalaNoCollaudo)
        Me.fraFASE5.Controls.Add(Me.nTecnici5)
        Me.fraFASE5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE5.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE5.Location = New System.Drawing.Point(16, 368)
        Me.fraFASE5.Name = "fraFASE5"
        Me.fraFASE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE5.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE5.TabIndex = 27
        Me.fraFASE5.TabStop = False
        Me.fraFASE5.Text = " Fase E - Incaricati del collaudo e loro Tecnici Collaboratori"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(590, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "n° Tecnici"
        '
        'SegnalaNoCollaudo
        '
        Me.SegnalaNoCollaudo.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SegnalaNoCollaudo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SegnalaNoCollaudo.ForeColor = System.Drawing.Color.Blue
        Me.SegnalaNoCollaudo.Location = New System.Drawing.Point(48, 16)
        Me.SegnalaNoCollaudo.MantieniAltezza = False
        Me.SegnalaNoCollaudo.Name = "SegnalaNoCollaudo"
        Me.SegnalaNoCollaudo.Size = New System.Drawing.Size(536, 32)
        Me.SegnalaNoCollaudo.TabIndex = 47
        Me.SegnalaNoCollaudo.Text = "Segnala che le prestazioni non risultano eseguite in quanto il certificato di col" & _
            "laudo è sostituito da certificato regolare esecuzione"
        '
        'nTecnici5
        '
        Me.nTecnici5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici5.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici5.ConsentiZero = True
        Me.nTecnici5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici5.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici5.MantieniColore = False
        Me.nTecnici5.Multiline = True
        Me.nTecnici5.Name = "nTecnici5"
        Me.nTecnici5.NumeroCifreDecimali = 0
        Me.nTecnici5.ReadOnly = True
        Me.nTecnici5.SempreDecimali = False
        Me.nTecnici5.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici5.TabIndex = 46
        Me.nTecnici5.Text = "0"
        Me.nTecnici5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici5.Valore = CType(0, Long)
        Me.nTecnici5.ValoreMassimo = CType(100, Long)
        Me.nTecnici5.ValoreMinimo = CType(0, Long)
        '
        'fraFASE4
        '
        Me.fraFASE4.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE4.Controls.Add(Me.Label5)
        Me.fraFASE4.Controls.Add(Me.nTecnici4)
        Me.fraFASE4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fraFASE4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE4.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE4.Location = New System.Drawing.Point(16, 296)
        Me.fraFASE4.Name = "fraFASE4"
        Me.fraFASE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE4.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE4.TabIndex = 24
        Me.fraFASE4.TabStop = False
        Me.fraFASE4.Text = " Fase D - Incaricati della direzione lavori e loro Tecnici Collaboratori"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(590, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "n° Tecnici"
        '
        'nTecnici4
        '
        Me.nTecnici4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici4.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici4.ConsentiZero = True
        Me.nTecnici4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici4.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici4.MantieniColore = False
        Me.nTecnici4.Multiline = True
        Me.nTecnici4.Name = "nTecnici4"
        Me.nTecnici4.NumeroCifreDecimali = 0
        Me.nTecnici4.ReadOnly = True
        Me.nTecnici4.SempreDecimali = False
        Me.nTecnici4.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici4.TabIndex = 44
        Me.nTecnici4.Text = "0"
        Me.nTecnici4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici4.Valore = CType(0, Long)
        Me.nTecnici4.ValoreMassimo = CType(100, Long)
        Me.nTecnici4.ValoreMinimo = CType(0, Long)
        '
        'fraFASE3
        '
        Me.fraFASE3.BackColor = System.Drawing.Color.AliceBlue
        Me.fraFASE3.Controls.Add(Me.Label4)
        Me.fraFASE3.Controls.Add(Me.SegnalaNoPianoSicurezza)
        Me.fraFASE3.Controls.Add(Me.nTecnici3)
        Me.fraFASE3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE3.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE3.Location = New System.Drawing.Point(16, 224)
        Me.fraFASE3.Name = "fraFASE3"
        Me.fraFASE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE3.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE3.TabIndex = 20
        Me.fraFASE3.TabStop = False
        Me.fraFASE3.Text = " Fase C - Incaricati redazione piano sicurezza e loro Tecnici Collaboratori"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(590, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 14)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "n° Tecnici"
        '
        'SegnalaNoPianoSicurezza
        '
        Me.SegnalaNoPianoSicurezza.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SegnalaNoPianoSicurezza.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SegnalaNoPianoSicurezza.ForeColor = System.Drawing.Color.Blue
        Me.SegnalaNoPianoSicurezza.Location = New System.Drawing.Point(48, 16)
        Me.SegnalaNoPianoSicurezza.MantieniAltezza = False
        Me.SegnalaNoPianoSicurezza.Name = "SegnalaNoPianoSicurezza"
        Me.SegnalaNoPianoSicurezza.Size = New System.Drawing.Size(528, 32)
        Me.SegnalaNoPianoSicurezza.TabIndex = 43
        Me.SegnalaNoPianoSicurezza.Text = "Segnala che le prestazioni non risultano eseguite in quanto il piano di sicurezza" & _
            " e coordinamento è sostituito dal piano di sicurezza sostitutivo"
        '
        'nTecnici3
        '
        Me.nTecnici3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici3.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici3.ConsentiZero = True
        Me.nTecnici3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici3.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici3.MantieniColore = False
        Me.nTecnici3.Multiline = True
        Me.nTecnici3.Name = "nTecnici3"
        Me.nTecnici3.NumeroCifreDecimali = 0
        Me.nTecnici3.ReadOnly = True
        Me.nTecnici3.SempreDecimali = False
        Me.nTecnici3.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici3.TabIndex = 42
        Me.nTecnici3.Text = "0"
        Me.nTecnici3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici3.Valore = CType(0, Long)
        Me.nTecnici3.ValoreMassimo = CType(100, Long)
        Me.nTecnici3.ValoreMinimo = CType(0, Long)
        '
        'fraFASE2
        '
        Me.fraFASE2.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE2.Controls.Add(Me.Label2)
        Me.fraFASE2.Controls.Add(Me.nTecnici2)
        Me.fraFASE2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE2.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE2.Location = New System.Drawing.Point(16, 152)
        Me.fraFASE2.Name = "fraFASE2"
        Me.fraFASE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE2.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE2.TabIndex = 17
        Me.fraFASE2.TabStop = False
        Me.fraFASE2.Text = " Fase B - Incaricati della Progettazione e loro Tecnici Collaboratori"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(590, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 14)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "n° Tecnici"
        '
        'nTecnici2
        '
        Me.nTecnici2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici2.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici2.ConsentiZero = True
        Me.nTecnici2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici2.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici2.MantieniColore = False
        Me.nTecnici2.Multiline = True
        Me.nTecnici2.Name = "nTecnici2"
        Me.nTecnici2.NumeroCifreDecimali = 0
        Me.nTecnici2.ReadOnly = True
        Me.nTecnici2.SempreDecimali = False
        Me.nTecnici2.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici2.TabIndex = 40
        Me.nTecnici2.Text = "0"
        Me.nTecnici2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici2.Valore = CType(0, Long)
        Me.nTecnici2.ValoreMassimo = CType(100, Long)
        Me.nTecnici2.ValoreMinimo = CType(0, Long)
        '
        'fraFASE1
        '
        Me.fraFASE1.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE1.Controls.Add(Me.Label3)
        Me.fraFASE1.Controls.Add(Me.NomeRUP)
        Me.fraFASE1.Controls.Add(Me.lblNomeRUP)
        Me.fraFASE1.Controls.Add(Me.nTecnici1)
        Me.fraFASE1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE1.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE1.Location = New System.Drawing.Point(16, 88)
        Me.fraFASE1.Name = "fraFASE1"
        Me.fraFASE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE1.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE1.TabIndex = 15
        Me.fraFASE1.TabStop = False
        Me.fraFASE1.Text = " Fase A - Responsabile Unico del Procedimento"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(590, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "n° Tecnici"
        '
        'NomeRUP
        '
        Me.NomeRUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NomeRUP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeRUP.Location = New System.Drawing.Point(88, 24)
        Me.NomeRUP.Name = "NomeRUP"
        Me.NomeRUP.Size = New System.Drawing.Size(504, 22)
        Me.NomeRUP.TabIndex = 119
        '
        'lblNomeRUP
        '
        Me.lblNomeRUP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeRUP.Location = New System.Drawing.Point(16, 24)
        Me.lblNomeRUP.Name = "lblNomeRUP"
        Me.lblNomeRUP.Size = New System.Drawing.Size(64, 20)
        Me.lblNomeRUP.TabIndex = 41
        Me.lblNomeRUP.Text = "Nome"
        Me.lblNomeRUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nTecnici1
        '
        Me.nTecnici1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici1.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici1.ConsentiZero = True
        Me.nTecnici1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici1.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici1.MantieniColore = False
        Me.nTecnici1.Multiline = True
        Me.nTecnici1.Name = "nTecnici1"
        Me.nTecnici1.NumeroCifreDecimali = 0
        Me.nTecnici1.ReadOnly = True
        Me.nTecnici1.SempreDecimali = False
        Me.nTecnici1.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici1.TabIndex = 38
        Me.nTecnici1.Text = "0"
        Me.nTecnici1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici1.Valore = CType(0, Long)
        Me.nTecnici1.ValoreMassimo = CType(1, Long)
        Me.nTecnici1.ValoreMinimo = CType(0, Long)
        '
        'cmdCALCOLA
        '
        Me.cmdCALCOLA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdCALCOLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCALCOLA.ForeColor = System.Drawing.Color.DarkBlue
        Me.cmdCALCOLA.Location = New System.Drawing.Point(98, 562)
        Me.cmdCALCOLA.Name = "cmdCALCOLA"
        Me.cmdCALCOLA.Size = New System.Drawing.Size(140, 30)
        Me.cmdCALCOLA.TabIndex = 71
        Me.cmdCALCOLA.Text = "CALCOLA"
        Me.cmdCALCOLA.UseVisualStyleBackColor = False
        '
        'cmdRIPARTISCI
        '
        Me.cmdRIPARTISCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdRIPARTISCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRIPARTISCI.ForeColor = System.Drawing.Color.Crimson
        Me.cmdRIPARTISCI.Location = New System.Drawing.Point(514, 562)
        Me.cmdRIPARTISCI.Name = "cmdRIPARTISCI"
        Me.cmdRIPARTISCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdRIPARTISCI.TabIndex = 70
        Me.cmdRIPARTISCI.Text = "RIPARTISCI"
        Me.cmdRIPARTISCI.UseVisualStyleBackColor = False
        '
        'PIA_6_2_Art18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(740, 604)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdESCI)
        Me.Controls.Add(Me.tbCalcoloRipartizione)
        Me.Controls.Add(Me.cmdCALCOLA)
        Me.Controls.Add(Me.cmdRIPARTISCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_6_2_Art18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALCOLO e RIPARTIZIONE INCENTIVO ECONOMICO (ex art. 18 L. 109/94)  secondo D.M" & _
            ". GIUSTIZIA 134 20-4-2000"
        Me.tbCalcoloRipartizione.ResumeLayout(False)
        Me.tpCalcolo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbImporto.ResumeLayout(False)
        Me.gbImporto.PerformLayout()
        Me.gbComplessita.ResumeLayout(False)
        Me.gbIncentivo.ResumeLayout(False)
        Me.gbIncentivo.PerformLayout()
        Me.tpTecnici.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gbTecnico1.ResumeLayout(False)
        Me.gbTecnico1.PerformLayout()
        Me.gbFasi1.ResumeLayout(False)
        Me.gbTecnico2.ResumeLayout(False)
        Me.gbTecnico2.PerformLayout()
        Me.gbFasi2.ResumeLayout(False)
        Me.gbTecnico3.ResumeLayout(False)
        Me.gbTecnico3.PerformLayout()
        Me.gbFasi3.ResumeLayout(False)
        Me.gbTecnico4.ResumeLayout(False)
        Me.gbTecnico4.PerformLayout()
        Me.gbFasi4.ResumeLayout(False)
        Me.gbTecnico5.ResumeLayout(False)
        Me.gbTecnico5.PerformLayout()
        Me.gbFasi5.ResumeLayout(False)
        Me.gbTecnico6.ResumeLayout(False)
        Me.gbTecnico6.PerformLayout()
        Me.gbFasi6.ResumeLayout(False)
        Me.gbTecnico7.ResumeLayout(False)
        Me.gbTecnico7.PerformLayout()
        Me.gbFasi7.ResumeLayout(False)
        Me.gbTecnico8.ResumeLayout(False)
        Me.gbTecnico8.PerformLayout()
        Me.gbFasi8.ResumeLayout(False)
        Me.gbTecnico9.ResumeLayout(False)
        Me.gbTecnico9.PerformLayout()
        Me.gbFasi9.ResumeLayout(False)
        Me.tpRipartizione.ResumeLayout(False)
        Me.fraFASE6.ResumeLayout(False)
        Me.fraFASE6.PerformLayout()
        Me.fraFASE5.ResumeLayout(False)
        Me.fraFASE5.PerformLayout()
        Me.fraFASE4.ResumeLayout(False)
        Me.fraFASE4.PerformLayout()
        Me.fraFASE3.ResumeLayout(False)
        Me.fraFASE3.PerformLayout()
        Me.fraFASE2.ResumeLayout(False)
        Me.fraFASE2.PerformLayout()
        Me.fraFASE1.ResumeLayout(False)
        Me.fraFASE1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
