Partial Public NotInheritable Class PIA_5_C_Prestazioni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.gbFASE_P1 = New System.Windows.Forms.GroupBox
        Me.fraESLBASE3 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_f = New SettaAliquota.SettaAliquota
        Me.Prestazione_ESL_h = New SettaAliquota.SettaAliquota
        Me.Prestazione_ESL_i = New Scelta.Scelta
        Me.Prestazione_ESL_g = New Scelta.Scelta
        Me.fraESLBASE2 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_e = New Scelta.Scelta
        Me.Prestazione_ESL_d = New Scelta.Scelta
        Me.Prestazione_ESL_c = New Scelta.Scelta
        Me.fraESLBASE1 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_b = New Scelta.Scelta
        Me.Prestazione_ESL_a = New Scelta.Scelta
        Me.gbFASE_E1 = New System.Windows.Forms.GroupBox
        Me.fraESLBASE4 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_l1 = New Scelta.Scelta
        Me.Prestazione_ESL_l = New Scelta.Scelta
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.gbFASE_P2 = New System.Windows.Forms.GroupBox
        Me.fraESLINTEGRATIVE1 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_o2 = New Scelta.Scelta
        Me.Prestazione_ESL_o5 = New Scelta.Scelta
        Me.Prestazione_ESL_o3 = New Scelta.Scelta
        Me.Prestazione_ESL_o4 = New Scelta.Scelta
        Me.Prestazione_ESL_o1 = New Scelta.Scelta
        Me.Prestazione_ESL_n = New Scelta.Scelta
        Me.Prestazione_ESL_m = New Scelta.Scelta
        Me.fraESLINTEGRATIVE2 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_r4 = New Scelta.Scelta
        Me.Prestazione_ESL_q = New Scelta.Scelta
        Me.Prestazione_ESL_r1 = New Scelta.Scelta
        Me.Prestazione_ESL_r2 = New Scelta.Scelta
        Me.Prestazione_ESL_r3 = New Scelta.Scelta
        Me.Prestazione_ESL_p = New Scelta.Scelta
        Me.fraESLINTEGRATIVE3 = New System.Windows.Forms.GroupBox
        Me.Prestazione_ESL_s = New Scelta.Scelta
        Me.gbFASE_E2 = New System.Windows.Forms.GroupBox
        Me.fraESLINTEGRATIVE4 = New System.Windows.Forms.GroupBox
        Me.NumeroAddetti = New BoxNumerico.BoxNumerico
        Me.Prestazione_ESL_l4 = New Scelta.Scelta
        Me.Prestazione_ESL_l3 = New Scelta.Scelta
        Me.Prestazione_ESL_l2 = New Scelta.Scelta
        Me.lblIntegrative = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.gbFASE_E3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Prestazione_PDL_l = New Scelta.Scelta
        Me.Prestazione_PDL_g = New Scelta.Scelta
        Me.Prestazione_PDL_h = New Scelta.Scelta
        Me.Prestazione_PDL_i = New Scelta.Scelta
        Me.gbFASE_P3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Prestazione_PDL_b = New Scelta.Scelta
        Me.Prestazione_PDL_a = New Scelta.Scelta
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Prestazione_PDL_e = New Scelta.Scelta
        Me.Prestazione_PDL_d = New Scelta.Scelta
        Me.Prestazione_PDL_c = New Scelta.Scelta
        Me.Prestazione_PDL_f = New Scelta.Scelta
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.gbFASE_E4 = New System.Windows.Forms.GroupBox
        Me.Prestazione_INF_12 = New Scelta.Scelta
        Me.Prestazione_INF_10 = New Scelta.Scelta
        Me.Prestazione_INF_8 = New Scelta.Scelta
        Me.Prestazione_INF_9 = New Scelta.Scelta
        Me.Prestazione_INF_11 = New Scelta.Scelta
        Me.gbFASE_P4 = New System.Windows.Forms.GroupBox
        Me.Prestazione_INF_4 = New Scelta.Scelta
        Me.Prestazione_INF_3 = New Scelta.Scelta
        Me.Prestazione_INF_2 = New Scelta.Scelta
        Me.Prestazione_INF_1 = New Scelta.Scelta
        Me.Prestazione_INF_6 = New Scelta.Scelta
        Me.Prestazione_INF_5 = New Scelta.Scelta
        Me.Prestazione_INF_7 = New Scelta.Scelta
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.gbFASE_E5 = New System.Windows.Forms.GroupBox
        Me.Prestazione_GEO_f = New SettaAliquota.SettaAliquota
        Me.Prestazione_GEO_e = New SettaAliquota.SettaAliquota
        Me.gbFASE_P5 = New System.Windows.Forms.GroupBox
        Me.Prestazione_GEO_d = New SettaAliquota.SettaAliquota
        Me.Prestazione_GEO_c = New SettaAliquota.SettaAliquota
        Me.Prestazione_GEO_b = New SettaAliquota.SettaAliquota
        Me.Prestazione_GEO_a = New SettaAliquota.SettaAliquota
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.gbContabilita = New System.Windows.Forms.GroupBox
        Me.TipoDiLavori = New System.Windows.Forms.GroupBox
        Me.Lavori_Tipo4 = New Opzione.opzione
        Me.Lavori_Tipo2 = New Opzione.opzione
        Me.Lavori_Tipo3 = New Opzione.opzione
        Me.Lavori_Tipo1 = New Opzione.opzione
        Me.PrestazioneContabilità = New Scelta.Scelta
        Me.cmdOK = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbFASE_P1.SuspendLayout()
        Me.fraESLBASE3.SuspendLayout()
        Me.fraESLBASE2.SuspendLayout()
        Me.fraESLBASE1.SuspendLayout()
        Me.gbFASE_E1.SuspendLayout()
        Me.fraESLBASE4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbFASE_P2.SuspendLayout()
        Me.fraESLINTEGRATIVE1.SuspendLayout()
        Me.fraESLINTEGRATIVE2.SuspendLayout()
        Me.fraESLINTEGRATIVE3.SuspendLayout()
        Me.gbFASE_E2.SuspendLayout()
        Me.fraESLINTEGRATIVE4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.gbFASE_E3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbFASE_P3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.gbFASE_E4.SuspendLayout()
        Me.gbFASE_P4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.gbFASE_E5.SuspendLayout()
        Me.gbFASE_P5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.gbContabilita.SuspendLayout()
        Me.TipoDiLavori.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(9, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(585, 532)
        Me.TabControl1.TabIndex = 73
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.gbFASE_P1)
        Me.TabPage1.Controls.Add(Me.gbFASE_E1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(577, 503)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   BASE   "
        '
        'gbFASE_P1
        '
        Me.gbFASE_P1.BackColor = System.Drawing.Color.AliceBlue
        Me.gbFASE_P1.Controls.Add(Me.fraESLBASE3)
        Me.gbFASE_P1.Controls.Add(Me.fraESLBASE2)
        Me.gbFASE_P1.Controls.Add(Me.fraESLBASE1)
        Me.gbFASE_P1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_P1.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_P1.Location = New System.Drawing.Point(8, 63)
        Me.gbFASE_P1.Name = "gbFASE_P1"
        Me.gbFASE_P1.Size = New System.Drawing.Size(560, 280)
        Me.gbFASE_P1.TabIndex = 21
        Me.gbFASE_P1.TabStop = False
        Me.gbFASE_P1.Text = "FASE PROGETTUALE"
        '
        'fraESLBASE3
        '
        Me.fraESLBASE3.BackColor = System.Drawing.Color.Transparent
        Me.fraESLBASE3.Controls.Add(Me.Prestazione_ESL_f)
        Me.fraESLBASE3.Controls.Add(Me.Prestazione_ESL_h)
        Me.fraESLBASE3.Controls.Add(Me.Prestazione_ESL_i)
        Me.fraESLBASE3.Controls.Add(Me.Prestazione_ESL_g)
        Me.fraESLBASE3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLBASE3.ForeColor = System.Drawing.Color.DarkBlue
        Me.fraESLBASE3.Location = New System.Drawing.Point(12, 156)
        Me.fraESLBASE3.Name = "fraESLBASE3"
        Me.fraESLBASE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLBASE3.Size = New System.Drawing.Size(540, 114)
        Me.fraESLBASE3.TabIndex = 18
        Me.fraESLBASE3.TabStop = False
        Me.fraESLBASE3.Text = "PROGETTO ESECUTIVO"
        '
        'Prestazione_ESL_f
        '
        Me.Prestazione_ESL_f.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_ESL_f.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_f.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_ESL_f.ContrassegnoAliquota = "f"
        Me.Prestazione_ESL_f.DescrizionePrestazione = "Relazione generale e specialistiche, elaborati grafici, calcoli esecutivi"
        Me.Prestazione_ESL_f.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_f.MantieniAltezza = False
        Me.Prestazione_ESL_f.Name = "Prestazione_ESL_f"
        Me.Prestazione_ESL_f.Settaggio = False
        Me.Prestazione_ESL_f.Size = New System.Drawing.Size(520, 18)
        Me.Prestazione_ESL_f.TabIndex = 19
        '
        'Prestazione_ESL_h
        '
        Me.Prestazione_ESL_h.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_ESL_h.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_h.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_ESL_h.ContrassegnoAliquota = "h"
        Me.Prestazione_ESL_h.DescrizionePrestazione = "- Computo metrico estimativo definitivo, quadro economico, elenco prezzi ed event" & _
            "uale analisi, quadro dell'incidenza percentuale della quantità di manodopera"
        Me.Prestazione_ESL_h.Location = New System.Drawing.Point(8, 48)
        Me.Prestazione_ESL_h.MantieniAltezza = False
        Me.Prestazione_ESL_h.Name = "Prestazione_ESL_h"
        Me.Prestazione_ESL_h.Settaggio = False
        Me.Prestazione_ESL_h.Size = New System.Drawing.Size(520, 40)
        Me.Prestazione_ESL_h.TabIndex = 13
        '
        'Prestazione_ESL_i
        '
        Me.Prestazione_ESL_i.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_i.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_i.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_i.Location = New System.Drawing.Point(8, 88)
        Me.Prestazione_ESL_i.MantieniAltezza = False
        Me.Prestazione_ESL_i.Name = "Prestazione_ESL_i"
        Me.Prestazione_ESL_i.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_i.TabIndex = 12
        Me.Prestazione_ESL_i.Text = "i   - Schema di contratto, capitolato speciale d'appalto, cronoprogramma"
        '
        'Prestazione_ESL_g
        '
        Me.Prestazione_ESL_g.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_g.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_g.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_g.Location = New System.Drawing.Point(8, 32)
        Me.Prestazione_ESL_g.MantieniAltezza = False
        Me.Prestazione_ESL_g.Name = "Prestazione_ESL_g"
        Me.Prestazione_ESL_g.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_g.TabIndex = 10
        Me.Prestazione_ESL_g.Text = "g  - Particolari costruttivi e decorativi."
        '
        'fraESLBASE2
        '
        Me.fraESLBASE2.BackColor = System.Drawing.Color.Transparent
        Me.fraESLBASE2.Controls.Add(Me.Prestazione_ESL_e)
        Me.fraESLBASE2.Controls.Add(Me.Prestazione_ESL_d)
        Me.fraESLBASE2.Controls.Add(Me.Prestazione_ESL_c)
        Me.fraESLBASE2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLBASE2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraESLBASE2.Location = New System.Drawing.Point(12, 80)
        Me.fraESLBASE2.Name = "fraESLBASE2"
        Me.fraESLBASE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLBASE2.Size = New System.Drawing.Size(540, 70)
        Me.fraESLBASE2.TabIndex = 17
        Me.fraESLBASE2.TabStop = False
        Me.fraESLBASE2.Text = "PROGETTO DEFINITIVO"
        '
        'Prestazione_ESL_e
        '
        Me.Prestazione_ESL_e.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_e.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_e.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_e.Location = New System.Drawing.Point(8, 48)
        Me.Prestazione_ESL_e.MantieniAltezza = False
        Me.Prestazione_ESL_e.Name = "Prestazione_ESL_e"
        Me.Prestazione_ESL_e.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_e.TabIndex = 0
        Me.Prestazione_ESL_e.Text = " e  - Computo metrico estimativo, Quadro economico"
        '
        'Prestazione_ESL_d
        '
        Me.Prestazione_ESL_d.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_d.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_d.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_d.Location = New System.Drawing.Point(8, 32)
        Me.Prestazione_ESL_d.MantieniAltezza = False
        Me.Prestazione_ESL_d.Name = "Prestazione_ESL_d"
        Me.Prestazione_ESL_d.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_d.TabIndex = 6
        Me.Prestazione_ESL_d.Text = " d  - Disciplinare elementi tecnici"
        '
        'Prestazione_ESL_c
        '
        Me.Prestazione_ESL_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_c.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_c.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_c.MantieniAltezza = False
        Me.Prestazione_ESL_c.Name = "Prestazione_ESL_c"
        Me.Prestazione_ESL_c.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_c.TabIndex = 5
        Me.Prestazione_ESL_c.Text = " c  - Relazione illustrativa, elaborati grafici per ottenere autorizzazioni"
        '
        'fraESLBASE1
        '
        Me.fraESLBASE1.BackColor = System.Drawing.Color.Transparent
        Me.fraESLBASE1.Controls.Add(Me.Prestazione_ESL_b)
        Me.fraESLBASE1.Controls.Add(Me.Prestazione_ESL_a)
        Me.fraESLBASE1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLBASE1.ForeColor = System.Drawing.Color.Blue
        Me.fraESLBASE1.Location = New System.Drawing.Point(12, 20)
        Me.fraESLBASE1.Name = "fraESLBASE1"
        Me.fraESLBASE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLBASE1.Size = New System.Drawing.Size(540, 55)
        Me.fraESLBASE1.TabIndex = 16
        Me.fraESLBASE1.TabStop = False
        Me.fraESLBASE1.Text = "PROGETTO PRELIMINARE"
        '
        'Prestazione_ESL_b
        '
        Me.Prestazione_ESL_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_b.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_b.Location = New System.Drawing.Point(8, 32)
        Me.Prestazione_ESL_b.MantieniAltezza = False
        Me.Prestazione_ESL_b.Name = "Prestazione_ESL_b"
        Me.Prestazione_ESL_b.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_b.TabIndex = 3
        Me.Prestazione_ESL_b.Text = " b  - Calcolo sommario spesa"
        '
        'Prestazione_ESL_a
        '
        Me.Prestazione_ESL_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_a.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_a.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_a.MantieniAltezza = False
        Me.Prestazione_ESL_a.Name = "Prestazione_ESL_a"
        Me.Prestazione_ESL_a.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_a.TabIndex = 2
        Me.Prestazione_ESL_a.Text = " a  - Relazioni, planimetrie, schemi grafici"
        '
        'gbFASE_E1
        '
        Me.gbFASE_E1.BackColor = System.Drawing.Color.AliceBlue
        Me.gbFASE_E1.Controls.Add(Me.fraESLBASE4)
        Me.gbFASE_E1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_E1.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_E1.Location = New System.Drawing.Point(8, 350)
        Me.gbFASE_E1.Name = "gbFASE_E1"
        Me.gbFASE_E1.Size = New System.Drawing.Size(560, 90)
        Me.gbFASE_E1.TabIndex = 20
        Me.gbFASE_E1.TabStop = False
        Me.gbFASE_E1.Text = "FASE ESECUTIVA"
        '
        'fraESLBASE4
        '
        Me.fraESLBASE4.BackColor = System.Drawing.Color.Transparent
        Me.fraESLBASE4.Controls.Add(Me.Prestazione_ESL_l1)
        Me.fraESLBASE4.Controls.Add(Me.Prestazione_ESL_l)
        Me.fraESLBASE4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLBASE4.ForeColor = System.Drawing.Color.Maroon
        Me.fraESLBASE4.Location = New System.Drawing.Point(12, 20)
        Me.fraESLBASE4.Name = "fraESLBASE4"
        Me.fraESLBASE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLBASE4.Size = New System.Drawing.Size(540, 60)
        Me.fraESLBASE4.TabIndex = 19
        Me.fraESLBASE4.TabStop = False
        Me.fraESLBASE4.Text = "DIREZIONE DEI LAVORI"
        '
        'Prestazione_ESL_l1
        '
        Me.Prestazione_ESL_l1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_l1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_l1.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_l1.Location = New System.Drawing.Point(8, 32)
        Me.Prestazione_ESL_l1.MantieniAltezza = False
        Me.Prestazione_ESL_l1.Name = "Prestazione_ESL_l1"
        Me.Prestazione_ESL_l1.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_l1.TabIndex = 12
        Me.Prestazione_ESL_l1.Text = " l1 - Liquidazione."
        '
        'Prestazione_ESL_l
        '
        Me.Prestazione_ESL_l.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_l.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_l.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_l.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_l.MantieniAltezza = False
        Me.Prestazione_ESL_l.Name = "Prestazione_ESL_l"
        Me.Prestazione_ESL_l.Size = New System.Drawing.Size(500, 18)
        Me.Prestazione_ESL_l.TabIndex = 11
        Me.Prestazione_ESL_l.Text = " l   - Direzione Lavori, assistenza al collaudo, prove d'officina"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.gbFASE_P2)
        Me.TabPage2.Controls.Add(Me.gbFASE_E2)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(577, 503)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " INTEGRATIVE "
        '
        'gbFASE_P2
        '
        Me.gbFASE_P2.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_P2.Controls.Add(Me.fraESLINTEGRATIVE1)
        Me.gbFASE_P2.Controls.Add(Me.fraESLINTEGRATIVE2)
        Me.gbFASE_P2.Controls.Add(Me.fraESLINTEGRATIVE3)
        Me.gbFASE_P2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_P2.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_P2.Location = New System.Drawing.Point(8, 8)
        Me.gbFASE_P2.Name = "gbFASE_P2"
        Me.gbFASE_P2.Size = New System.Drawing.Size(560, 350)
        Me.gbFASE_P2.TabIndex = 29
        Me.gbFASE_P2.TabStop = False
        Me.gbFASE_P2.Text = "FASE PROGETTUALE"
        '
        'fraESLINTEGRATIVE1
        '
        Me.fraESLINTEGRATIVE1.BackColor = System.Drawing.Color.Transparent
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_o2)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_o5)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_o3)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_o4)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_o1)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_n)
        Me.fraESLINTEGRATIVE1.Controls.Add(Me.Prestazione_ESL_m)
        Me.fraESLINTEGRATIVE1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLINTEGRATIVE1.ForeColor = System.Drawing.Color.Blue
        Me.fraESLINTEGRATIVE1.Location = New System.Drawing.Point(12, 20)
        Me.fraESLINTEGRATIVE1.Name = "fraESLINTEGRATIVE1"
        Me.fraESLINTEGRATIVE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLINTEGRATIVE1.Size = New System.Drawing.Size(540, 135)
        Me.fraESLINTEGRATIVE1.TabIndex = 24
        Me.fraESLINTEGRATIVE1.TabStop = False
        Me.fraESLINTEGRATIVE1.Text = "PROGETTO PRELIMINARE"
        '
        'Prestazione_ESL_o2
        '
        Me.Prestazione_ESL_o2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_o2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_o2.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_o2.Location = New System.Drawing.Point(8, 64)
        Me.Prestazione_ESL_o2.MantieniAltezza = False
        Me.Prestazione_ESL_o2.Name = "Prestazione_ESL_o2"
        Me.Prestazione_ESL_o2.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_o2.TabIndex = 15
        Me.Prestazione_ESL_o2.Text = "o2 - Relazione di indagine idrogeologica"
        '
        'Prestazione_ESL_o5
        '
        Me.Prestazione_ESL_o5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_o5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_o5.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_o5.Location = New System.Drawing.Point(8, 112)
        Me.Prestazione_ESL_o5.MantieniAltezza = False
        Me.Prestazione_ESL_o5.Name = "Prestazione_ESL_o5"
        Me.Prestazione_ESL_o5.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_o5.TabIndex = 14
        Me.Prestazione_ESL_o5.Text = "o5 - Relazione di indagine archeologica"
        '
        'Prestazione_ESL_o3
        '
        Me.Prestazione_ESL_o3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_o3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_o3.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_o3.Location = New System.Drawing.Point(8, 80)
        Me.Prestazione_ESL_o3.MantieniAltezza = False
        Me.Prestazione_ESL_o3.Name = "Prestazione_ESL_o3"
        Me.Prestazione_ESL_o3.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_o3.TabIndex = 13
        Me.Prestazione_ESL_o3.Text = "o3 - Relazione di indagine idraulica"
        '
        'Prestazione_ESL_o4
        '
        Me.Prestazione_ESL_o4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_o4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_o4.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_o4.Location = New System.Drawing.Point(8, 96)
        Me.Prestazione_ESL_o4.MantieniAltezza = False
        Me.Prestazione_ESL_o4.Name = "Prestazione_ESL_o4"
        Me.Prestazione_ESL_o4.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_o4.TabIndex = 12
        Me.Prestazione_ESL_o4.Text = "o4 - Relazione di indagine sismica"
        '
        'Prestazione_ESL_o1
        '
        Me.Prestazione_ESL_o1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_o1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_o1.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_o1.Location = New System.Drawing.Point(8, 48)
        Me.Prestazione_ESL_o1.MantieniAltezza = False
        Me.Prestazione_ESL_o1.Name = "Prestazione_ESL_o1"
        Me.Prestazione_ESL_o1.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_o1.TabIndex = 10
        Me.Prestazione_ESL_o1.Text = "o1 - Relazione di indagine geotecnica"
        '
        'Prestazione_ESL_n
        '
        Me.Prestazione_ESL_n.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_n.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_n.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_n.Location = New System.Drawing.Point(8, 32)
        Me.Prestazione_ESL_n.MantieniAltezza = False
        Me.Prestazione_ESL_n.Name = "Prestazione_ESL_n"
        Me.Prestazione_ESL_n.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_n.TabIndex = 9
        Me.Prestazione_ESL_n.Text = "n   - Capitolato speciale e prestazionale"
        '
        'Prestazione_ESL_m
        '
        Me.Prestazione_ESL_m.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_m.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_m.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_m.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_m.MantieniAltezza = False
        Me.Prestazione_ESL_m.Name = "Prestazione_ESL_m"
        Me.Prestazione_ESL_m.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_m.TabIndex = 8
        Me.Prestazione_ESL_m.Text = "m  - Piano economico e finanziario di massima"
        '
        'fraESLINTEGRATIVE2
        '
        Me.fraESLINTEGRATIVE2.BackColor = System.Drawing.Color.Transparent
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_r4)
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_q)
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_r1)
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_r2)
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_r3)
        Me.fraESLINTEGRATIVE2.Controls.Add(Me.Prestazione_ESL_p)
        Me.fraESLINTEGRATIVE2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLINTEGRATIVE2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraESLINTEGRATIVE2.Location = New System.Drawing.Point(12, 160)
        Me.fraESLINTEGRATIVE2.Name = "fraESLINTEGRATIVE2"
        Me.fraESLINTEGRATIVE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLINTEGRATIVE2.Size = New System.Drawing.Size(540, 140)
        Me.fraESLINTEGRATIVE2.TabIndex = 25
        Me.fraESLINTEGRATIVE2.TabStop = False
        Me.fraESLINTEGRATIVE2.Text = "PROGETTO DEFINITIVO"
        '
        'Prestazione_ESL_r4
        '
        Me.Prestazione_ESL_r4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_r4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_r4.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_r4.Location = New System.Drawing.Point(8, 116)
        Me.Prestazione_ESL_r4.MantieniAltezza = False
        Me.Prestazione_ESL_r4.Name = "Prestazione_ESL_r4"
        Me.Prestazione_ESL_r4.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_r4.TabIndex = 19
        Me.Prestazione_ESL_r4.Text = "r4 -  Relazione di indagine sismica"
        '
        'Prestazione_ESL_q
        '
        Me.Prestazione_ESL_q.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_q.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_q.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_q.Location = New System.Drawing.Point(8, 36)
        Me.Prestazione_ESL_q.MantieniAltezza = False
        Me.Prestazione_ESL_q.Name = "Prestazione_ESL_q"
        Me.Prestazione_ESL_q.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_q.TabIndex = 18
        Me.Prestazione_ESL_q.Text = "q  -  Schema di contratto, capitolato speciale d'appalto"
        '
        'Prestazione_ESL_r1
        '
        Me.Prestazione_ESL_r1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_r1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_r1.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_r1.Location = New System.Drawing.Point(8, 56)
        Me.Prestazione_ESL_r1.MantieniAltezza = False
        Me.Prestazione_ESL_r1.Name = "Prestazione_ESL_r1"
        Me.Prestazione_ESL_r1.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_r1.TabIndex = 17
        Me.Prestazione_ESL_r1.Text = "r1 -  Relazione di indagine geotecnica"
        '
        'Prestazione_ESL_r2
        '
        Me.Prestazione_ESL_r2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_r2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_r2.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_r2.Location = New System.Drawing.Point(8, 76)
        Me.Prestazione_ESL_r2.MantieniAltezza = False
        Me.Prestazione_ESL_r2.Name = "Prestazione_ESL_r2"
        Me.Prestazione_ESL_r2.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_r2.TabIndex = 16
        Me.Prestazione_ESL_r2.Text = "r2 -  Relazione di indagine idrologica"
        '
        'Prestazione_ESL_r3
        '
        Me.Prestazione_ESL_r3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_r3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_r3.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_r3.Location = New System.Drawing.Point(8, 96)
        Me.Prestazione_ESL_r3.MantieniAltezza = False
        Me.Prestazione_ESL_r3.Name = "Prestazione_ESL_r3"
        Me.Prestazione_ESL_r3.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_r3.TabIndex = 15
        Me.Prestazione_ESL_r3.Text = "r3 -  Relazione di indagine idraulica"
        '
        'Prestazione_ESL_p
        '
        Me.Prestazione_ESL_p.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_p.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_p.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_p.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_p.MantieniAltezza = False
        Me.Prestazione_ESL_p.Name = "Prestazione_ESL_p"
        Me.Prestazione_ESL_p.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_p.TabIndex = 14
        Me.Prestazione_ESL_p.Text = "p  -  Studio di inserimento urbanistico"
        '
        'fraESLINTEGRATIVE3
        '
        Me.fraESLINTEGRATIVE3.BackColor = System.Drawing.Color.Transparent
        Me.fraESLINTEGRATIVE3.Controls.Add(Me.Prestazione_ESL_s)
        Me.fraESLINTEGRATIVE3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLINTEGRATIVE3.ForeColor = System.Drawing.Color.DarkBlue
        Me.fraESLINTEGRATIVE3.Location = New System.Drawing.Point(12, 306)
        Me.fraESLINTEGRATIVE3.Name = "fraESLINTEGRATIVE3"
        Me.fraESLINTEGRATIVE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLINTEGRATIVE3.Size = New System.Drawing.Size(540, 38)
        Me.fraESLINTEGRATIVE3.TabIndex = 26
        Me.fraESLINTEGRATIVE3.TabStop = False
        Me.fraESLINTEGRATIVE3.Text = "PROGETTO ESECUTIVO"
        '
        'Prestazione_ESL_s
        '
        Me.Prestazione_ESL_s.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_s.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_s.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_s.MantieniAltezza = False
        Me.Prestazione_ESL_s.Name = "Prestazione_ESL_s"
        Me.Prestazione_ESL_s.Size = New System.Drawing.Size(520, 16)
        Me.Prestazione_ESL_s.TabIndex = 15
        Me.Prestazione_ESL_s.Text = "s  - Piano di manutenzione dell'opera"
        '
        'gbFASE_E2
        '
        Me.gbFASE_E2.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_E2.Controls.Add(Me.fraESLINTEGRATIVE4)
        Me.gbFASE_E2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_E2.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_E2.Location = New System.Drawing.Point(8, 364)
        Me.gbFASE_E2.Name = "gbFASE_E2"
        Me.gbFASE_E2.Size = New System.Drawing.Size(560, 136)
        Me.gbFASE_E2.TabIndex = 28
        Me.gbFASE_E2.TabStop = False
        Me.gbFASE_E2.Text = "FASE ESECUTIVA"
        '
        'fraESLINTEGRATIVE4
        '
        Me.fraESLINTEGRATIVE4.BackColor = System.Drawing.Color.Transparent
        Me.fraESLINTEGRATIVE4.Controls.Add(Me.NumeroAddetti)
        Me.fraESLINTEGRATIVE4.Controls.Add(Me.Prestazione_ESL_l4)
        Me.fraESLINTEGRATIVE4.Controls.Add(Me.Prestazione_ESL_l3)
        Me.fraESLINTEGRATIVE4.Controls.Add(Me.Prestazione_ESL_l2)
        Me.fraESLINTEGRATIVE4.Controls.Add(Me.lblIntegrative)
        Me.fraESLINTEGRATIVE4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraESLINTEGRATIVE4.ForeColor = System.Drawing.Color.Maroon
        Me.fraESLINTEGRATIVE4.Location = New System.Drawing.Point(12, 20)
        Me.fraESLINTEGRATIVE4.Name = "fraESLINTEGRATIVE4"
        Me.fraESLINTEGRATIVE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraESLINTEGRATIVE4.Size = New System.Drawing.Size(540, 110)
        Me.fraESLINTEGRATIVE4.TabIndex = 27
        Me.fraESLINTEGRATIVE4.TabStop = False
        Me.fraESLINTEGRATIVE4.Text = "DIREZIONE DEI LAVORI"
        '
        'NumeroAddetti
        '
        Me.NumeroAddetti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumeroAddetti.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumeroAddetti.ConsentiZero = True
        Me.NumeroAddetti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroAddetti.Location = New System.Drawing.Point(280, 85)
        Me.NumeroAddetti.MantieniColore = False
        Me.NumeroAddetti.Multiline = True
        Me.NumeroAddetti.Name = "NumeroAddetti"
        Me.NumeroAddetti.NumeroCifreDecimali = 0
        Me.NumeroAddetti.SempreDecimali = False
        Me.NumeroAddetti.Size = New System.Drawing.Size(64, 22)
        Me.NumeroAddetti.TabIndex = 23
        Me.NumeroAddetti.Text = "1"
        Me.NumeroAddetti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumeroAddetti.Valore = 1
        Me.NumeroAddetti.ValoreMassimo = 100
        Me.NumeroAddetti.ValoreMinimo = 1
        '
        'Prestazione_ESL_l4
        '
        Me.Prestazione_ESL_l4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_l4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_l4.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_l4.Location = New System.Drawing.Point(8, 56)
        Me.Prestazione_ESL_l4.MantieniAltezza = False
        Me.Prestazione_ESL_l4.Name = "Prestazione_ESL_l4"
        Me.Prestazione_ESL_l4.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_l4.TabIndex = 22
        Me.Prestazione_ESL_l4.Text = "l4 - Ufficio della direzione lavori, per ogni addetto con qualifica di direttore " & _
            "operativo"
        '
        'Prestazione_ESL_l3
        '
        Me.Prestazione_ESL_l3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_l3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_l3.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_l3.Location = New System.Drawing.Point(8, 36)
        Me.Prestazione_ESL_l3.MantieniAltezza = False
        Me.Prestazione_ESL_l3.Name = "Prestazione_ESL_l3"
        Me.Prestazione_ESL_l3.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_l3.TabIndex = 21
        Me.Prestazione_ESL_l3.Text = "l3 - Coordinamento e supervisione dell'ufficio di direzione lavori"
        '
        'Prestazione_ESL_l2
        '
        Me.Prestazione_ESL_l2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_ESL_l2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_ESL_l2.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_ESL_l2.Location = New System.Drawing.Point(8, 16)
        Me.Prestazione_ESL_l2.MantieniAltezza = False
        Me.Prestazione_ESL_l2.Name = "Prestazione_ESL_l2"
        Me.Prestazione_ESL_l2.Size = New System.Drawing.Size(520, 20)
        Me.Prestazione_ESL_l2.TabIndex = 20
        Me.Prestazione_ESL_l2.Text = "l2 - Controllo aggiornamento elaborati di progetto e dei manuali d'uso e manutenz" & _
            "ione"
        '
        'lblIntegrative
        '
        Me.lblIntegrative.BackColor = System.Drawing.Color.Transparent
        Me.lblIntegrative.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntegrative.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIntegrative.Location = New System.Drawing.Point(168, 85)
        Me.lblIntegrative.Name = "lblIntegrative"
        Me.lblIntegrative.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntegrative.Size = New System.Drawing.Size(112, 22)
        Me.lblIntegrative.TabIndex = 19
        Me.lblIntegrative.Text = "Numero addetti"
        Me.lblIntegrative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3.Controls.Add(Me.gbFASE_E3)
        Me.TabPage3.Controls.Add(Me.gbFASE_P3)
        Me.TabPage3.ForeColor = System.Drawing.Color.Black
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(577, 503)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "   BASE   "
        '
        'gbFASE_E3
        '
        Me.gbFASE_E3.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_E3.Controls.Add(Me.GroupBox1)
        Me.gbFASE_E3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_E3.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_E3.Location = New System.Drawing.Point(96, 290)
        Me.gbFASE_E3.Name = "gbFASE_E3"
        Me.gbFASE_E3.Size = New System.Drawing.Size(384, 168)
        Me.gbFASE_E3.TabIndex = 23
        Me.gbFASE_E3.TabStop = False
        Me.gbFASE_E3.Text = "FASE ESECUTIVA"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Prestazione_PDL_l)
        Me.GroupBox1.Controls.Add(Me.Prestazione_PDL_g)
        Me.GroupBox1.Controls.Add(Me.Prestazione_PDL_h)
        Me.GroupBox1.Controls.Add(Me.Prestazione_PDL_i)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(10, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(360, 128)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DIREZIONE DEI LAVORI"
        '
        'Prestazione_PDL_l
        '
        Me.Prestazione_PDL_l.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_l.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_l.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_l.Location = New System.Drawing.Point(16, 96)
        Me.Prestazione_PDL_l.MantieniAltezza = False
        Me.Prestazione_PDL_l.Name = "Prestazione_PDL_l"
        Me.Prestazione_PDL_l.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_l.TabIndex = 11
        Me.Prestazione_PDL_l.Text = " l   - Liquidazione"
        '
        'Prestazione_PDL_g
        '
        Me.Prestazione_PDL_g.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_g.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_g.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_g.Location = New System.Drawing.Point(16, 24)
        Me.Prestazione_PDL_g.MantieniAltezza = False
        Me.Prestazione_PDL_g.Name = "Prestazione_PDL_g"
        Me.Prestazione_PDL_g.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_g.TabIndex = 10
        Me.Prestazione_PDL_g.Text = " g  - Direzione Lavori"
        '
        'Prestazione_PDL_h
        '
        Me.Prestazione_PDL_h.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_h.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_h.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_h.Location = New System.Drawing.Point(16, 48)
        Me.Prestazione_PDL_h.MantieniAltezza = False
        Me.Prestazione_PDL_h.Name = "Prestazione_PDL_h"
        Me.Prestazione_PDL_h.Size = New System.Drawing.Size(300, 24)
        Me.Prestazione_PDL_h.TabIndex = 11
        Me.Prestazione_PDL_h.Text = " h  - Prove di officina"
        '
        'Prestazione_PDL_i
        '
        Me.Prestazione_PDL_i.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_i.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_i.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_i.Location = New System.Drawing.Point(16, 72)
        Me.Prestazione_PDL_i.MantieniAltezza = False
        Me.Prestazione_PDL_i.Name = "Prestazione_PDL_i"
        Me.Prestazione_PDL_i.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_i.TabIndex = 12
        Me.Prestazione_PDL_i.Text = " i   - Assistenza al collaudo"
        '
        'gbFASE_P3
        '
        Me.gbFASE_P3.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_P3.Controls.Add(Me.GroupBox4)
        Me.gbFASE_P3.Controls.Add(Me.GroupBox5)
        Me.gbFASE_P3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_P3.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_P3.Location = New System.Drawing.Point(96, 44)
        Me.gbFASE_P3.Name = "gbFASE_P3"
        Me.gbFASE_P3.Size = New System.Drawing.Size(384, 216)
        Me.gbFASE_P3.TabIndex = 22
        Me.gbFASE_P3.TabStop = False
        Me.gbFASE_P3.Text = "FASE PROGETTUALE"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Prestazione_PDL_b)
        Me.GroupBox4.Controls.Add(Me.Prestazione_PDL_a)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(10, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(360, 64)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PROGETTO DI MASSIMA"
        '
        'Prestazione_PDL_b
        '
        Me.Prestazione_PDL_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_b.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_b.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_b.Location = New System.Drawing.Point(16, 34)
        Me.Prestazione_PDL_b.MantieniAltezza = False
        Me.Prestazione_PDL_b.Name = "Prestazione_PDL_b"
        Me.Prestazione_PDL_b.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_b.TabIndex = 3
        Me.Prestazione_PDL_b.Text = " b  - Preventivo sommario"
        '
        'Prestazione_PDL_a
        '
        Me.Prestazione_PDL_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_a.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_a.Location = New System.Drawing.Point(16, 16)
        Me.Prestazione_PDL_a.MantieniAltezza = False
        Me.Prestazione_PDL_a.Name = "Prestazione_PDL_a"
        Me.Prestazione_PDL_a.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_a.TabIndex = 2
        Me.Prestazione_PDL_a.Text = " a  - Progetto di massima"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Prestazione_PDL_e)
        Me.GroupBox5.Controls.Add(Me.Prestazione_PDL_d)
        Me.GroupBox5.Controls.Add(Me.Prestazione_PDL_c)
        Me.GroupBox5.Controls.Add(Me.Prestazione_PDL_f)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(360, 105)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PROGETTO ESECUTIVO"
        '
        'Prestazione_PDL_e
        '
        Me.Prestazione_PDL_e.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_e.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_e.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_e.Location = New System.Drawing.Point(16, 52)
        Me.Prestazione_PDL_e.MantieniAltezza = False
        Me.Prestazione_PDL_e.Name = "Prestazione_PDL_e"
        Me.Prestazione_PDL_e.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_e.TabIndex = 7
        Me.Prestazione_PDL_e.Text = "  e  - Particolari costruttivi e decorativi"
        '
        'Prestazione_PDL_d
        '
        Me.Prestazione_PDL_d.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_d.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_d.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_d.Location = New System.Drawing.Point(16, 34)
        Me.Prestazione_PDL_d.MantieniAltezza = False
        Me.Prestazione_PDL_d.Name = "Prestazione_PDL_d"
        Me.Prestazione_PDL_d.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_d.TabIndex = 6
        Me.Prestazione_PDL_d.Text = "  d  - Preventivo particolareggiato"
        '
        'Prestazione_PDL_c
        '
        Me.Prestazione_PDL_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_c.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_c.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_c.Location = New System.Drawing.Point(16, 16)
        Me.Prestazione_PDL_c.MantieniAltezza = False
        Me.Prestazione_PDL_c.Name = "Prestazione_PDL_c"
        Me.Prestazione_PDL_c.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_c.TabIndex = 5
        Me.Prestazione_PDL_c.Text = "  c  - Progetto esecutivo"
        '
        'Prestazione_PDL_f
        '
        Me.Prestazione_PDL_f.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_PDL_f.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_PDL_f.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_PDL_f.Location = New System.Drawing.Point(16, 70)
        Me.Prestazione_PDL_f.MantieniAltezza = False
        Me.Prestazione_PDL_f.Name = "Prestazione_PDL_f"
        Me.Prestazione_PDL_f.Size = New System.Drawing.Size(300, 18)
        Me.Prestazione_PDL_f.TabIndex = 9
        Me.Prestazione_PDL_f.Text = "  f   - Capitolati e contratti"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4.Controls.Add(Me.gbFASE_E4)
        Me.TabPage4.Controls.Add(Me.gbFASE_P4)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(577, 503)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "   BASE   "
        '
        'gbFASE_E4
        '
        Me.gbFASE_E4.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_E4.Controls.Add(Me.Prestazione_INF_12)
        Me.gbFASE_E4.Controls.Add(Me.Prestazione_INF_10)
        Me.gbFASE_E4.Controls.Add(Me.Prestazione_INF_8)
        Me.gbFASE_E4.Controls.Add(Me.Prestazione_INF_9)
        Me.gbFASE_E4.Controls.Add(Me.Prestazione_INF_11)
        Me.gbFASE_E4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_E4.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_E4.Location = New System.Drawing.Point(108, 283)
        Me.gbFASE_E4.Name = "gbFASE_E4"
        Me.gbFASE_E4.Size = New System.Drawing.Size(360, 136)
        Me.gbFASE_E4.TabIndex = 15
        Me.gbFASE_E4.TabStop = False
        Me.gbFASE_E4.Text = "FASE ESECUTIVA"
        '
        'Prestazione_INF_12
        '
        Me.Prestazione_INF_12.BackColor = System.Drawing.Color.Transparent
        Me.Prestazione_INF_12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_12.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_12.Location = New System.Drawing.Point(8, 104)
        Me.Prestazione_INF_12.MantieniAltezza = False
        Me.Prestazione_INF_12.Name = "Prestazione_INF_12"
        Me.Prestazione_INF_12.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_12.TabIndex = 11
        Me.Prestazione_INF_12.Text = "Liquidazione"
        Me.Prestazione_INF_12.UseVisualStyleBackColor = False
        '
        'Prestazione_INF_10
        '
        Me.Prestazione_INF_10.BackColor = System.Drawing.Color.Transparent
        Me.Prestazione_INF_10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_10.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_10.Location = New System.Drawing.Point(8, 64)
        Me.Prestazione_INF_10.MantieniAltezza = False
        Me.Prestazione_INF_10.Name = "Prestazione_INF_10"
        Me.Prestazione_INF_10.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_10.TabIndex = 9
        Me.Prestazione_INF_10.Text = "Formazione"
        Me.Prestazione_INF_10.UseVisualStyleBackColor = False
        '
        'Prestazione_INF_8
        '
        Me.Prestazione_INF_8.BackColor = System.Drawing.Color.Transparent
        Me.Prestazione_INF_8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_8.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_8.Location = New System.Drawing.Point(8, 24)
        Me.Prestazione_INF_8.MantieniAltezza = False
        Me.Prestazione_INF_8.Name = "Prestazione_INF_8"
        Me.Prestazione_INF_8.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_8.TabIndex = 7
        Me.Prestazione_INF_8.Text = "Direzione Lavori"
        Me.Prestazione_INF_8.UseVisualStyleBackColor = False
        '
        'Prestazione_INF_9
        '
        Me.Prestazione_INF_9.BackColor = System.Drawing.Color.Transparent
        Me.Prestazione_INF_9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_9.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_9.Location = New System.Drawing.Point(8, 44)
        Me.Prestazione_INF_9.MantieniAltezza = False
        Me.Prestazione_INF_9.Name = "Prestazione_INF_9"
        Me.Prestazione_INF_9.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_9.TabIndex = 8
        Me.Prestazione_INF_9.Text = "Installazione"
        Me.Prestazione_INF_9.UseVisualStyleBackColor = False
        '
        'Prestazione_INF_11
        '
        Me.Prestazione_INF_11.BackColor = System.Drawing.Color.Transparent
        Me.Prestazione_INF_11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_11.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_11.Location = New System.Drawing.Point(8, 84)
        Me.Prestazione_INF_11.MantieniAltezza = False
        Me.Prestazione_INF_11.Name = "Prestazione_INF_11"
        Me.Prestazione_INF_11.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_11.TabIndex = 10
        Me.Prestazione_INF_11.Text = "Assistenza al Collaudo"
        Me.Prestazione_INF_11.UseVisualStyleBackColor = False
        '
        'gbFASE_P4
        '
        Me.gbFASE_P4.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_4)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_3)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_2)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_1)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_6)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_5)
        Me.gbFASE_P4.Controls.Add(Me.Prestazione_INF_7)
        Me.gbFASE_P4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_P4.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_P4.Location = New System.Drawing.Point(108, 83)
        Me.gbFASE_P4.Name = "gbFASE_P4"
        Me.gbFASE_P4.Size = New System.Drawing.Size(360, 176)
        Me.gbFASE_P4.TabIndex = 14
        Me.gbFASE_P4.TabStop = False
        Me.gbFASE_P4.Text = "FASE PROGETTUALE"
        '
        'Prestazione_INF_4
        '
        Me.Prestazione_INF_4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_4.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_4.Location = New System.Drawing.Point(8, 84)
        Me.Prestazione_INF_4.MantieniAltezza = False
        Me.Prestazione_INF_4.Name = "Prestazione_INF_4"
        Me.Prestazione_INF_4.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_4.TabIndex = 3
        Me.Prestazione_INF_4.Text = "Capitolati e Contratti"
        '
        'Prestazione_INF_3
        '
        Me.Prestazione_INF_3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_3.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_3.Location = New System.Drawing.Point(8, 64)
        Me.Prestazione_INF_3.MantieniAltezza = False
        Me.Prestazione_INF_3.Name = "Prestazione_INF_3"
        Me.Prestazione_INF_3.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_3.TabIndex = 2
        Me.Prestazione_INF_3.Text = "Preventivo di massima. "
        '
        'Prestazione_INF_2
        '
        Me.Prestazione_INF_2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_2.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_2.Location = New System.Drawing.Point(8, 44)
        Me.Prestazione_INF_2.MantieniAltezza = False
        Me.Prestazione_INF_2.Name = "Prestazione_INF_2"
        Me.Prestazione_INF_2.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_2.TabIndex = 1
        Me.Prestazione_INF_2.Text = "Analisi Organizzativa"
        '
        'Prestazione_INF_1
        '
        Me.Prestazione_INF_1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_1.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_1.Location = New System.Drawing.Point(8, 24)
        Me.Prestazione_INF_1.MantieniAltezza = False
        Me.Prestazione_INF_1.Name = "Prestazione_INF_1"
        Me.Prestazione_INF_1.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_1.TabIndex = 0
        Me.Prestazione_INF_1.Text = "Progetto di massima. Studio di fattibilità"
        '
        'Prestazione_INF_6
        '
        Me.Prestazione_INF_6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_6.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_6.Location = New System.Drawing.Point(8, 124)
        Me.Prestazione_INF_6.MantieniAltezza = False
        Me.Prestazione_INF_6.Name = "Prestazione_INF_6"
        Me.Prestazione_INF_6.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_6.TabIndex = 5
        Me.Prestazione_INF_6.Text = "Analisi Tecnica"
        '
        'Prestazione_INF_5
        '
        Me.Prestazione_INF_5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_5.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_5.Location = New System.Drawing.Point(8, 104)
        Me.Prestazione_INF_5.MantieniAltezza = False
        Me.Prestazione_INF_5.Name = "Prestazione_INF_5"
        Me.Prestazione_INF_5.Size = New System.Drawing.Size(305, 20)
        Me.Prestazione_INF_5.TabIndex = 4
        Me.Prestazione_INF_5.Text = "Analisi Funzionale"
        '
        'Prestazione_INF_7
        '
        Me.Prestazione_INF_7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_INF_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione_INF_7.ForeColor = System.Drawing.Color.Blue
        Me.Prestazione_INF_7.Location = New System.Drawing.Point(8, 144)
        Me.Prestazione_INF_7.MantieniAltezza = False
        Me.Prestazione_INF_7.Name = "Prestazione_INF_7"
        Me.Prestazione_INF_7.Size = New System.Drawing.Size(190, 20)
        Me.Prestazione_INF_7.TabIndex = 6
        Me.Prestazione_INF_7.Text = "Sviluppo"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage5.Controls.Add(Me.gbFASE_E5)
        Me.TabPage5.Controls.Add(Me.gbFASE_P5)
        Me.TabPage5.ForeColor = System.Drawing.Color.Black
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(577, 503)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "   BASE   "
        '
        'gbFASE_E5
        '
        Me.gbFASE_E5.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_E5.Controls.Add(Me.Prestazione_GEO_f)
        Me.gbFASE_E5.Controls.Add(Me.Prestazione_GEO_e)
        Me.gbFASE_E5.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_E5.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_E5.Location = New System.Drawing.Point(18, 302)
        Me.gbFASE_E5.Name = "gbFASE_E5"
        Me.gbFASE_E5.Size = New System.Drawing.Size(540, 93)
        Me.gbFASE_E5.TabIndex = 92
        Me.gbFASE_E5.TabStop = False
        Me.gbFASE_E5.Text = "FASE ESECUTIVA"
        '
        'Prestazione_GEO_f
        '
        Me.Prestazione_GEO_f.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_f.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_f.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_f.ContrassegnoAliquota = "f"
        Me.Prestazione_GEO_f.DescrizionePrestazione = "Assistenza al collaudo ed alle operazioni di liquidazione dei lavori."
        Me.Prestazione_GEO_f.Location = New System.Drawing.Point(8, 56)
        Me.Prestazione_GEO_f.MantieniAltezza = False
        Me.Prestazione_GEO_f.Name = "Prestazione_GEO_f"
        Me.Prestazione_GEO_f.Settaggio = False
        Me.Prestazione_GEO_f.Size = New System.Drawing.Size(520, 24)
        Me.Prestazione_GEO_f.TabIndex = 92
        '
        'Prestazione_GEO_e
        '
        Me.Prestazione_GEO_e.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_e.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_e.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_e.ContrassegnoAliquota = "e"
        Me.Prestazione_GEO_e.DescrizionePrestazione = "Consulenza ed assistenza geotecnica in fase di realizzazione dell'opera."
        Me.Prestazione_GEO_e.Location = New System.Drawing.Point(8, 24)
        Me.Prestazione_GEO_e.MantieniAltezza = False
        Me.Prestazione_GEO_e.Name = "Prestazione_GEO_e"
        Me.Prestazione_GEO_e.Settaggio = False
        Me.Prestazione_GEO_e.Size = New System.Drawing.Size(520, 24)
        Me.Prestazione_GEO_e.TabIndex = 91
        '
        'gbFASE_P5
        '
        Me.gbFASE_P5.BackColor = System.Drawing.Color.Transparent
        Me.gbFASE_P5.Controls.Add(Me.Prestazione_GEO_d)
        Me.gbFASE_P5.Controls.Add(Me.Prestazione_GEO_c)
        Me.gbFASE_P5.Controls.Add(Me.Prestazione_GEO_b)
        Me.gbFASE_P5.Controls.Add(Me.Prestazione_GEO_a)
        Me.gbFASE_P5.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFASE_P5.ForeColor = System.Drawing.Color.Crimson
        Me.gbFASE_P5.Location = New System.Drawing.Point(18, 107)
        Me.gbFASE_P5.Name = "gbFASE_P5"
        Me.gbFASE_P5.Size = New System.Drawing.Size(540, 176)
        Me.gbFASE_P5.TabIndex = 91
        Me.gbFASE_P5.TabStop = False
        Me.gbFASE_P5.Text = "FASE PROGETTUALE"
        '
        'Prestazione_GEO_d
        '
        Me.Prestazione_GEO_d.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_d.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_d.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_d.ContrassegnoAliquota = "d"
        Me.Prestazione_GEO_d.DescrizionePrestazione = "Redazione della relazione geotecnica con relativi allegati."
        Me.Prestazione_GEO_d.Location = New System.Drawing.Point(8, 140)
        Me.Prestazione_GEO_d.MantieniAltezza = False
        Me.Prestazione_GEO_d.Name = "Prestazione_GEO_d"
        Me.Prestazione_GEO_d.Settaggio = False
        Me.Prestazione_GEO_d.Size = New System.Drawing.Size(520, 24)
        Me.Prestazione_GEO_d.TabIndex = 102
        '
        'Prestazione_GEO_c
        '
        Me.Prestazione_GEO_c.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_c.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_c.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_c.ContrassegnoAliquota = "c"
        Me.Prestazione_GEO_c.DescrizionePrestazione = "Esame delle possibili soluzioni per la costruenda opera e calcolazioni geotecnich" & _
            "e relative alla soluzione in definitiva prescelta."
        Me.Prestazione_GEO_c.Location = New System.Drawing.Point(8, 92)
        Me.Prestazione_GEO_c.MantieniAltezza = False
        Me.Prestazione_GEO_c.Name = "Prestazione_GEO_c"
        Me.Prestazione_GEO_c.Settaggio = False
        Me.Prestazione_GEO_c.Size = New System.Drawing.Size(520, 48)
        Me.Prestazione_GEO_c.TabIndex = 101
        '
        'Prestazione_GEO_b
        '
        Me.Prestazione_GEO_b.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_b.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_b.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_b.ContrassegnoAliquota = "b"
        Me.Prestazione_GEO_b.DescrizionePrestazione = "Supervisione nello svolgimento del programma di indagini e prove.  "
        Me.Prestazione_GEO_b.Location = New System.Drawing.Point(8, 68)
        Me.Prestazione_GEO_b.MantieniAltezza = False
        Me.Prestazione_GEO_b.Name = "Prestazione_GEO_b"
        Me.Prestazione_GEO_b.Settaggio = False
        Me.Prestazione_GEO_b.Size = New System.Drawing.Size(520, 24)
        Me.Prestazione_GEO_b.TabIndex = 100
        '
        'Prestazione_GEO_a
        '
        Me.Prestazione_GEO_a.Checkstate = System.Windows.Forms.CheckState.Unchecked
        Me.Prestazione_GEO_a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Prestazione_GEO_a.ColoreIniziale = System.Drawing.Color.Blue
        Me.Prestazione_GEO_a.ContrassegnoAliquota = "a"
        Me.Prestazione_GEO_a.DescrizionePrestazione = "Individuazione dei problemi geotecnici.  Compilazione del programma di indagini e" & _
            " prove. Redazione del relativo preventivo e del Capitolato Speciale di Appalto."
        Me.Prestazione_GEO_a.Location = New System.Drawing.Point(8, 20)
        Me.Prestazione_GEO_a.MantieniAltezza = False
        Me.Prestazione_GEO_a.Name = "Prestazione_GEO_a"
        Me.Prestazione_GEO_a.Settaggio = False
        Me.Prestazione_GEO_a.Size = New System.Drawing.Size(520, 48)
        Me.Prestazione_GEO_a.TabIndex = 99
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.gbContabilita)
        Me.TabPage6.ForeColor = System.Drawing.Color.Black
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(577, 503)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = " AGGIUNTIVE in D.L.  "
        '
        'gbContabilita
        '
        Me.gbContabilita.BackColor = System.Drawing.Color.Transparent
        Me.gbContabilita.Controls.Add(Me.TipoDiLavori)
        Me.gbContabilita.Controls.Add(Me.PrestazioneContabilità)
        Me.gbContabilita.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbContabilita.ForeColor = System.Drawing.Color.Crimson
        Me.gbContabilita.Location = New System.Drawing.Point(64, 153)
        Me.gbContabilita.Name = "gbContabilita"
        Me.gbContabilita.Size = New System.Drawing.Size(444, 192)
        Me.gbContabilita.TabIndex = 79
        Me.gbContabilita.TabStop = False
        Me.gbContabilita.Text = "CONTABILITÀ LAVORI"
        '
        'TipoDiLavori
        '
        Me.TipoDiLavori.BackColor = System.Drawing.Color.Transparent
        Me.TipoDiLavori.Controls.Add(Me.Lavori_Tipo4)
        Me.TipoDiLavori.Controls.Add(Me.Lavori_Tipo2)
        Me.TipoDiLavori.Controls.Add(Me.Lavori_Tipo3)
        Me.TipoDiLavori.Controls.Add(Me.Lavori_Tipo1)
        Me.TipoDiLavori.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoDiLavori.ForeColor = System.Drawing.Color.Maroon
        Me.TipoDiLavori.Location = New System.Drawing.Point(82, 64)
        Me.TipoDiLavori.Name = "TipoDiLavori"
        Me.TipoDiLavori.Size = New System.Drawing.Size(280, 112)
        Me.TipoDiLavori.TabIndex = 78
        Me.TipoDiLavori.TabStop = False
        Me.TipoDiLavori.Text = "TIPOLOGIA CONTABILE DEI LAVORI"
        '
        'Lavori_Tipo4
        '
        Me.Lavori_Tipo4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Lavori_Tipo4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lavori_Tipo4.ForeColor = System.Drawing.Color.Blue
        Me.Lavori_Tipo4.Location = New System.Drawing.Point(8, 84)
        Me.Lavori_Tipo4.Name = "Lavori_Tipo4"
        Me.Lavori_Tipo4.Size = New System.Drawing.Size(250, 18)
        Me.Lavori_Tipo4.TabIndex = 15
        Me.Lavori_Tipo4.Text = "ORDINARIE MANUTENZIONI"
        '
        'Lavori_Tipo2
        '
        Me.Lavori_Tipo2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Lavori_Tipo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lavori_Tipo2.ForeColor = System.Drawing.Color.Blue
        Me.Lavori_Tipo2.Location = New System.Drawing.Point(8, 44)
        Me.Lavori_Tipo2.Name = "Lavori_Tipo2"
        Me.Lavori_Tipo2.Size = New System.Drawing.Size(250, 18)
        Me.Lavori_Tipo2.TabIndex = 14
        Me.Lavori_Tipo2.Text = "RIPARAZIONI E TRASFORMAZIONI"
        '
        'Lavori_Tipo3
        '
        Me.Lavori_Tipo3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Lavori_Tipo3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lavori_Tipo3.ForeColor = System.Drawing.Color.Blue
        Me.Lavori_Tipo3.Location = New System.Drawing.Point(8, 64)
        Me.Lavori_Tipo3.Name = "Lavori_Tipo3"
        Me.Lavori_Tipo3.Size = New System.Drawing.Size(250, 18)
        Me.Lavori_Tipo3.TabIndex = 13
        Me.Lavori_Tipo3.Text = "AGGIUNTE ED AMPLIAMENTI"
        '
        'Lavori_Tipo1
        '
        Me.Lavori_Tipo1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Lavori_Tipo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lavori_Tipo1.ForeColor = System.Drawing.Color.Blue
        Me.Lavori_Tipo1.Location = New System.Drawing.Point(8, 24)
        Me.Lavori_Tipo1.Name = "Lavori_Tipo1"
        Me.Lavori_Tipo1.Size = New System.Drawing.Size(250, 18)
        Me.Lavori_Tipo1.TabIndex = 12
        Me.Lavori_Tipo1.Text = "LAVORI NORMALI"
        '
        'PrestazioneContabilità
        '
        Me.PrestazioneContabilità.BackColor = System.Drawing.Color.Transparent
        Me.PrestazioneContabilità.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PrestazioneContabilità.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrestazioneContabilità.ForeColor = System.Drawing.Color.Blue
        Me.PrestazioneContabilità.Location = New System.Drawing.Point(24, 24)
        Me.PrestazioneContabilità.MantieniAltezza = False
        Me.PrestazioneContabilità.Name = "PrestazioneContabilità"
        Me.PrestazioneContabilità.Size = New System.Drawing.Size(400, 32)
        Me.PrestazioneContabilità.TabIndex = 71
        Me.PrestazioneContabilità.Text = "MISURE e CONTABILITÀ LAVORI"
        Me.PrestazioneContabilità.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(231, 547)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 74
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'PIA_5_C_Prestazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(602, 586)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "PIA_5_COMUNI_Prestazioni"
        Me.Text = "PRESTAZIONI eseguite nel LOTTO"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gbFASE_P1.ResumeLayout(False)
        Me.fraESLBASE3.ResumeLayout(False)
        Me.fraESLBASE2.ResumeLayout(False)
        Me.fraESLBASE1.ResumeLayout(False)
        Me.gbFASE_E1.ResumeLayout(False)
        Me.fraESLBASE4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.gbFASE_P2.ResumeLayout(False)
        Me.fraESLINTEGRATIVE1.ResumeLayout(False)
        Me.fraESLINTEGRATIVE2.ResumeLayout(False)
        Me.fraESLINTEGRATIVE3.ResumeLayout(False)
        Me.gbFASE_E2.ResumeLayout(False)
        Me.fraESLINTEGRATIVE4.ResumeLayout(False)
        Me.fraESLINTEGRATIVE4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.gbFASE_E3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbFASE_P3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.gbFASE_E4.ResumeLayout(False)
        Me.gbFASE_P4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.gbFASE_E5.ResumeLayout(False)
        Me.gbFASE_P5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.gbContabilita.ResumeLayout(False)
        Me.TipoDiLavori.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
