<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_3_5_CriteriCalcolo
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageGenerale = New System.Windows.Forms.TabPage
        Me.gbNumeroDecimali = New System.Windows.Forms.GroupBox
        Me.CasellaInteri2 = New BoxNumerico.BoxNumerico
        Me.CasellaInteri1 = New BoxNumerico.BoxNumerico
        Me.lblCRITERI1 = New System.Windows.Forms.Label
        Me.lblCRITERI2 = New System.Windows.Forms.Label
        Me.lblCRITERI4 = New System.Windows.Forms.Label
        Me.TabPageSTAMPA = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AltreStampe1 = New Scelta.Scelta
        Me.gbSpeseCommittente = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cdPercentualeAggiuntive1 = New BoxNumerico.BoxNumerico
        Me.chkSpese1 = New Scelta.Scelta
        Me.cdPercentualeAggiuntive2 = New BoxNumerico.BoxNumerico
        Me.chkSpese2 = New Scelta.Scelta
        Me.Label3 = New System.Windows.Forms.Label
        Me.cdPercentualeAggiuntive3 = New BoxNumerico.BoxNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkSpese3 = New Scelta.Scelta
        Me.chkSpese4 = New Scelta.Scelta
        Me.chkAggiuntive = New Scelta.Scelta
        Me.gbStampaParere = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tboxPresidente = New BoxTesto.BoxTesto.BoxTesto
        Me.lblQuotaFissa = New System.Windows.Forms.Label
        Me.cdQuotaFissa = New BoxNumerico.BoxNumerico
        Me.cdQuotaPercentuale = New BoxNumerico.BoxNumerico
        Me.lblCRITERI9 = New System.Windows.Forms.Label
        Me.lblQuotaPercentuale = New System.Windows.Forms.Label
        Me.lblPresidente = New System.Windows.Forms.Label
        Me.Parere = New Scelta.Scelta
        Me.TabPageCA = New System.Windows.Forms.TabPage
        Me.gbApplicazioneCA = New System.Windows.Forms.GroupBox
        Me.chkCA2 = New Scelta.Scelta
        Me.chkCA1 = New Scelta.Scelta
        Me.chkCA0 = New Scelta.Scelta
        Me.gbPercentualeCA = New System.Windows.Forms.GroupBox
        Me.GruppoImportoDiCalcoloCA = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ImportoDiCalcoloCA = New BoxNumerico.BoxNumerico
        Me.PercentualeCompensi = New BoxNumerico.BoxNumerico
        Me.optPercentuale4 = New Opzione.opzione
        Me.optPercentuale3 = New Opzione.opzione
        Me.optPercentuale2 = New Opzione.opzione
        Me.optPercentuale1 = New Opzione.opzione
        Me.lblPercentualeMax = New System.Windows.Forms.Label
        Me.gbResidenzaCA = New System.Windows.Forms.GroupBox
        Me.optResidenza3 = New Opzione.opzione
        Me.optResidenza2 = New Opzione.opzione
        Me.optResidenza1 = New Opzione.opzione
        Me.TabPageCalcolo = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Opzione4 = New Opzione.opzione
        Me.Opzione3 = New Opzione.opzione
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.RiduzioneTabC = New BoxNumerico.BoxNumerico
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Opzione2 = New Opzione.opzione
        Me.Opzione1 = New Opzione.opzione
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Opzione_Congiunto = New Opzione.opzione
        Me.Opzione_Separato = New Opzione.opzione
        Me.Procedi = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Opzione6 = New Opzione.opzione
        Me.Opzione5 = New Opzione.opzione
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TabControl1.SuspendLayout()
        Me.TabPageGenerale.SuspendLayout()
        Me.gbNumeroDecimali.SuspendLayout()
        Me.TabPageSTAMPA.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbSpeseCommittente.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gbStampaParere.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPageCA.SuspendLayout()
        Me.gbApplicazioneCA.SuspendLayout()
        Me.gbPercentualeCA.SuspendLayout()
        Me.GruppoImportoDiCalcoloCA.SuspendLayout()
        Me.gbResidenzaCA.SuspendLayout()
        Me.TabPageCalcolo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageGenerale)
        Me.TabControl1.Controls.Add(Me.TabPageSTAMPA)
        Me.TabControl1.Controls.Add(Me.TabPageCA)
        Me.TabControl1.Controls.Add(Me.TabPageCalcolo)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(22, 24)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(20, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(699, 386)
        Me.TabControl1.TabIndex = 9
        '
        'TabPageGenerale
        '
        Me.TabPageGenerale.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPageGenerale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageGenerale.Controls.Add(Me.gbNumeroDecimali)
        Me.TabPageGenerale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPageGenerale.Location = New System.Drawing.Point(4, 23)
        Me.TabPageGenerale.Name = "TabPageGenerale"
        Me.TabPageGenerale.Size = New System.Drawing.Size(691, 359)
        Me.TabPageGenerale.TabIndex = 0
        Me.TabPageGenerale.Text = "GENERALI "
        Me.TabPageGenerale.UseVisualStyleBackColor = True
        '
        'gbNumeroDecimali
        '
        Me.gbNumeroDecimali.BackColor = System.Drawing.Color.AliceBlue
        Me.gbNumeroDecimali.Controls.Add(Me.CasellaInteri2)
        Me.gbNumeroDecimali.Controls.Add(Me.CasellaInteri1)
        Me.gbNumeroDecimali.Controls.Add(Me.lblCRITERI1)
        Me.gbNumeroDecimali.Controls.Add(Me.lblCRITERI2)
        Me.gbNumeroDecimali.Controls.Add(Me.lblCRITERI4)
        Me.gbNumeroDecimali.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbNumeroDecimali.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNumeroDecimali.ForeColor = System.Drawing.Color.DarkBlue
        Me.gbNumeroDecimali.Location = New System.Drawing.Point(76, 131)
        Me.gbNumeroDecimali.Name = "gbNumeroDecimali"
        Me.gbNumeroDecimali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbNumeroDecimali.Size = New System.Drawing.Size(516, 98)
        Me.gbNumeroDecimali.TabIndex = 0
        Me.gbNumeroDecimali.TabStop = False
        Me.gbNumeroDecimali.Text = "NUMERO di DECIMALI UTILIZZATO PER LE PERCENTUALI "
        '
        'CasellaInteri2
        '
        Me.CasellaInteri2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaInteri2.ColoreFocus = System.Drawing.Color.Ivory
        Me.CasellaInteri2.ConsentiZero = True
        Me.CasellaInteri2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaInteri2.Location = New System.Drawing.Point(160, 56)
        Me.CasellaInteri2.MantieniColore = False
        Me.CasellaInteri2.Multiline = True
        Me.CasellaInteri2.Name = "CasellaInteri2"
        Me.CasellaInteri2.NumeroCifreDecimali = 0
        Me.CasellaInteri2.SempreDecimali = False
        Me.CasellaInteri2.Size = New System.Drawing.Size(32, 23)
        Me.CasellaInteri2.TabIndex = 1
        Me.CasellaInteri2.Text = "0"
        Me.CasellaInteri2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CasellaInteri2.Valore = 0
        Me.CasellaInteri2.ValoreMassimo = 12
        Me.CasellaInteri2.ValoreMinimo = 0
        '
        'CasellaInteri1
        '
        Me.CasellaInteri1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaInteri1.ColoreFocus = System.Drawing.Color.Ivory
        Me.CasellaInteri1.ConsentiZero = True
        Me.CasellaInteri1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaInteri1.Location = New System.Drawing.Point(160, 24)
        Me.CasellaInteri1.MantieniColore = False
        Me.CasellaInteri1.Multiline = True
        Me.CasellaInteri1.Name = "CasellaInteri1"
        Me.CasellaInteri1.NumeroCifreDecimali = 0
        Me.CasellaInteri1.SempreDecimali = False
        Me.CasellaInteri1.Size = New System.Drawing.Size(32, 23)
        Me.CasellaInteri1.TabIndex = 0
        Me.CasellaInteri1.Text = "0"
        Me.CasellaInteri1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CasellaInteri1.Valore = 0
        Me.CasellaInteri1.ValoreMassimo = 12
        Me.CasellaInteri1.ValoreMinimo = 0
        '
        'lblCRITERI1
        '
        Me.lblCRITERI1.BackColor = System.Drawing.Color.Transparent
        Me.lblCRITERI1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCRITERI1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRITERI1.ForeColor = System.Drawing.Color.Blue
        Me.lblCRITERI1.Location = New System.Drawing.Point(16, 30)
        Me.lblCRITERI1.Name = "lblCRITERI1"
        Me.lblCRITERI1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCRITERI1.Size = New System.Drawing.Size(144, 24)
        Me.lblCRITERI1.TabIndex = 2
        Me.lblCRITERI1.Text = "Tabelle A, C, F e similari"
        '
        'lblCRITERI2
        '
        Me.lblCRITERI2.BackColor = System.Drawing.Color.Transparent
        Me.lblCRITERI2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCRITERI2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRITERI2.ForeColor = System.Drawing.Color.Blue
        Me.lblCRITERI2.Location = New System.Drawing.Point(16, 64)
        Me.lblCRITERI2.Name = "lblCRITERI2"
        Me.lblCRITERI2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCRITERI2.Size = New System.Drawing.Size(120, 24)
        Me.lblCRITERI2.TabIndex = 3
        Me.lblCRITERI2.Text = "Compensi Accessori"
        '
        'lblCRITERI4
        '
        Me.lblCRITERI4.BackColor = System.Drawing.Color.Transparent
        Me.lblCRITERI4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCRITERI4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRITERI4.ForeColor = System.Drawing.Color.Crimson
        Me.lblCRITERI4.Location = New System.Drawing.Point(224, 24)
        Me.lblCRITERI4.Name = "lblCRITERI4"
        Me.lblCRITERI4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCRITERI4.Size = New System.Drawing.Size(268, 55)
        Me.lblCRITERI4.TabIndex = 4
        Me.lblCRITERI4.Text = "Porre 0 per far usare alla procedura il criterio automatico"
        Me.lblCRITERI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageSTAMPA
        '
        Me.TabPageSTAMPA.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPageSTAMPA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSTAMPA.Controls.Add(Me.GroupBox2)
        Me.TabPageSTAMPA.Controls.Add(Me.gbSpeseCommittente)
        Me.TabPageSTAMPA.Controls.Add(Me.gbStampaParere)
        Me.TabPageSTAMPA.Location = New System.Drawing.Point(4, 23)
        Me.TabPageSTAMPA.Name = "TabPageSTAMPA"
        Me.TabPageSTAMPA.Size = New System.Drawing.Size(691, 359)
        Me.TabPageSTAMPA.TabIndex = 1
        Me.TabPageSTAMPA.Text = "per la STAMPA"
        Me.TabPageSTAMPA.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Controls.Add(Me.AltreStampe1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox2.Location = New System.Drawing.Point(480, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 344)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ALTRE STAMPE"
        '
        'AltreStampe1
        '
        Me.AltreStampe1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.AltreStampe1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltreStampe1.ForeColor = System.Drawing.Color.Blue
        Me.AltreStampe1.Location = New System.Drawing.Point(16, 24)
        Me.AltreStampe1.MantieniAltezza = False
        Me.AltreStampe1.Name = "AltreStampe1"
        Me.AltreStampe1.Size = New System.Drawing.Size(144, 40)
        Me.AltreStampe1.TabIndex = 0
        Me.AltreStampe1.Text = "Lista delle Prestazioni Parziali"
        '
        'gbSpeseCommittente
        '
        Me.gbSpeseCommittente.BackColor = System.Drawing.Color.AliceBlue
        Me.gbSpeseCommittente.Controls.Add(Me.Panel2)
        Me.gbSpeseCommittente.Controls.Add(Me.chkAggiuntive)
        Me.gbSpeseCommittente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSpeseCommittente.ForeColor = System.Drawing.Color.DarkBlue
        Me.gbSpeseCommittente.Location = New System.Drawing.Point(25, 184)
        Me.gbSpeseCommittente.Name = "gbSpeseCommittente"
        Me.gbSpeseCommittente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbSpeseCommittente.Size = New System.Drawing.Size(447, 168)
        Me.gbSpeseCommittente.TabIndex = 4
        Me.gbSpeseCommittente.TabStop = False
        Me.gbSpeseCommittente.Text = "SPESE AGGIUNTIVE PER IL COMMITTENTE"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cdPercentualeAggiuntive1)
        Me.Panel2.Controls.Add(Me.chkSpese1)
        Me.Panel2.Controls.Add(Me.cdPercentualeAggiuntive2)
        Me.Panel2.Controls.Add(Me.chkSpese2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cdPercentualeAggiuntive3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.chkSpese3)
        Me.Panel2.Controls.Add(Me.chkSpese4)
        Me.Panel2.Location = New System.Drawing.Point(64, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(368, 128)
        Me.Panel2.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(242, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(20, 23)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cdPercentualeAggiuntive1
        '
        Me.cdPercentualeAggiuntive1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdPercentualeAggiuntive1.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeAggiuntive1.ConsentiZero = True
        Me.cdPercentualeAggiuntive1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeAggiuntive1.Location = New System.Drawing.Point(192, 8)
        Me.cdPercentualeAggiuntive1.MantieniColore = False
        Me.cdPercentualeAggiuntive1.Multiline = True
        Me.cdPercentualeAggiuntive1.Name = "cdPercentualeAggiuntive1"
        Me.cdPercentualeAggiuntive1.NumeroCifreDecimali = 2
        Me.cdPercentualeAggiuntive1.SempreDecimali = False
        Me.cdPercentualeAggiuntive1.Size = New System.Drawing.Size(50, 23)
        Me.cdPercentualeAggiuntive1.TabIndex = 2
        Me.cdPercentualeAggiuntive1.Text = "0,00"
        Me.cdPercentualeAggiuntive1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentualeAggiuntive1.Valore = 0
        Me.cdPercentualeAggiuntive1.ValoreMassimo = 20
        Me.cdPercentualeAggiuntive1.ValoreMinimo = 0
        '
        'chkSpese1
        '
        Me.chkSpese1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkSpese1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpese1.ForeColor = System.Drawing.Color.Blue
        Me.chkSpese1.Location = New System.Drawing.Point(16, 8)
        Me.chkSpese1.MantieniAltezza = False
        Me.chkSpese1.Name = "chkSpese1"
        Me.chkSpese1.Size = New System.Drawing.Size(140, 23)
        Me.chkSpese1.TabIndex = 1
        Me.chkSpese1.Text = "Contr. INARCASSA "
        '
        'cdPercentualeAggiuntive2
        '
        Me.cdPercentualeAggiuntive2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdPercentualeAggiuntive2.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeAggiuntive2.ConsentiZero = True
        Me.cdPercentualeAggiuntive2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeAggiuntive2.Location = New System.Drawing.Point(192, 36)
        Me.cdPercentualeAggiuntive2.MantieniColore = False
        Me.cdPercentualeAggiuntive2.Multiline = True
        Me.cdPercentualeAggiuntive2.Name = "cdPercentualeAggiuntive2"
        Me.cdPercentualeAggiuntive2.NumeroCifreDecimali = 2
        Me.cdPercentualeAggiuntive2.SempreDecimali = False
        Me.cdPercentualeAggiuntive2.Size = New System.Drawing.Size(50, 23)
        Me.cdPercentualeAggiuntive2.TabIndex = 4
        Me.cdPercentualeAggiuntive2.Text = "0,00"
        Me.cdPercentualeAggiuntive2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentualeAggiuntive2.Valore = 0
        Me.cdPercentualeAggiuntive2.ValoreMassimo = 20
        Me.cdPercentualeAggiuntive2.ValoreMinimo = 0
        '
        'chkSpese2
        '
        Me.chkSpese2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkSpese2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpese2.ForeColor = System.Drawing.Color.Blue
        Me.chkSpese2.Location = New System.Drawing.Point(16, 36)
        Me.chkSpese2.MantieniAltezza = False
        Me.chkSpese2.Name = "chkSpese2"
        Me.chkSpese2.Size = New System.Drawing.Size(100, 23)
        Me.chkSpese2.TabIndex = 3
        Me.chkSpese2.Text = "Contr. INPS "
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Crimson
        Me.Label3.Location = New System.Drawing.Point(242, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(20, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cdPercentualeAggiuntive3
        '
        Me.cdPercentualeAggiuntive3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdPercentualeAggiuntive3.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeAggiuntive3.ConsentiZero = True
        Me.cdPercentualeAggiuntive3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeAggiuntive3.Location = New System.Drawing.Point(192, 64)
        Me.cdPercentualeAggiuntive3.MantieniColore = False
        Me.cdPercentualeAggiuntive3.Multiline = True
        Me.cdPercentualeAggiuntive3.Name = "cdPercentualeAggiuntive3"
        Me.cdPercentualeAggiuntive3.NumeroCifreDecimali = 2
        Me.cdPercentualeAggiuntive3.SempreDecimali = False
        Me.cdPercentualeAggiuntive3.Size = New System.Drawing.Size(50, 23)
        Me.cdPercentualeAggiuntive3.TabIndex = 6
        Me.cdPercentualeAggiuntive3.Text = "0,00"
        Me.cdPercentualeAggiuntive3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdPercentualeAggiuntive3.Valore = 0
        Me.cdPercentualeAggiuntive3.ValoreMassimo = 30
        Me.cdPercentualeAggiuntive3.ValoreMinimo = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(242, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(20, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSpese3
        '
        Me.chkSpese3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkSpese3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpese3.ForeColor = System.Drawing.Color.Blue
        Me.chkSpese3.Location = New System.Drawing.Point(16, 64)
        Me.chkSpese3.MantieniAltezza = False
        Me.chkSpese3.Name = "chkSpese3"
        Me.chkSpese3.Size = New System.Drawing.Size(60, 23)
        Me.chkSpese3.TabIndex = 5
        Me.chkSpese3.Text = "I.V.A. "
        '
        'chkSpese4
        '
        Me.chkSpese4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkSpese4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpese4.ForeColor = System.Drawing.Color.Blue
        Me.chkSpese4.Location = New System.Drawing.Point(16, 92)
        Me.chkSpese4.MantieniAltezza = False
        Me.chkSpese4.Name = "chkSpese4"
        Me.chkSpese4.Size = New System.Drawing.Size(224, 23)
        Me.chkSpese4.TabIndex = 7
        Me.chkSpese4.Text = "Tassa Ordine per Rilascio Parere"
        '
        'chkAggiuntive
        '
        Me.chkAggiuntive.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkAggiuntive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAggiuntive.ForeColor = System.Drawing.Color.Blue
        Me.chkAggiuntive.Location = New System.Drawing.Point(16, 32)
        Me.chkAggiuntive.MantieniAltezza = False
        Me.chkAggiuntive.Name = "chkAggiuntive"
        Me.chkAggiuntive.Size = New System.Drawing.Size(48, 24)
        Me.chkAggiuntive.TabIndex = 0
        Me.chkAggiuntive.Text = "SI"
        '
        'gbStampaParere
        '
        Me.gbStampaParere.BackColor = System.Drawing.Color.AliceBlue
        Me.gbStampaParere.Controls.Add(Me.Panel1)
        Me.gbStampaParere.Controls.Add(Me.Parere)
        Me.gbStampaParere.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbStampaParere.ForeColor = System.Drawing.Color.DarkBlue
        Me.gbStampaParere.Location = New System.Drawing.Point(25, 8)
        Me.gbStampaParere.Name = "gbStampaParere"
        Me.gbStampaParere.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbStampaParere.Size = New System.Drawing.Size(447, 168)
        Me.gbStampaParere.TabIndex = 3
        Me.gbStampaParere.TabStop = False
        Me.gbStampaParere.Text = "PARERE CONGRUITÀ ORDINE PROFESSIONALE"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.tboxPresidente)
        Me.Panel1.Controls.Add(Me.lblQuotaFissa)
        Me.Panel1.Controls.Add(Me.cdQuotaFissa)
        Me.Panel1.Controls.Add(Me.cdQuotaPercentuale)
        Me.Panel1.Controls.Add(Me.lblCRITERI9)
        Me.Panel1.Controls.Add(Me.lblQuotaPercentuale)
        Me.Panel1.Controls.Add(Me.lblPresidente)
        Me.Panel1.Location = New System.Drawing.Point(64, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 128)
        Me.Panel1.TabIndex = 8
        '
        'tboxPresidente
        '
        Me.tboxPresidente.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tboxPresidente.ColoreFocus = System.Drawing.Color.Azure
        Me.tboxPresidente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxPresidente.Location = New System.Drawing.Point(16, 96)
        Me.tboxPresidente.MantieniColore = False
        Me.tboxPresidente.Multiline = True
        Me.tboxPresidente.Name = "tboxPresidente"
        Me.tboxPresidente.Prestazioni = ""
        Me.tboxPresidente.Size = New System.Drawing.Size(340, 24)
        Me.tboxPresidente.TabIndex = 8
        Me.tboxPresidente.Text = "Presidente"
        Me.tboxPresidente.TipoDiTesto = ""
        '
        'lblQuotaFissa
        '
        Me.lblQuotaFissa.BackColor = System.Drawing.Color.Transparent
        Me.lblQuotaFissa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuotaFissa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuotaFissa.ForeColor = System.Drawing.Color.Blue
        Me.lblQuotaFissa.Location = New System.Drawing.Point(16, 16)
        Me.lblQuotaFissa.Name = "lblQuotaFissa"
        Me.lblQuotaFissa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuotaFissa.Size = New System.Drawing.Size(96, 19)
        Me.lblQuotaFissa.TabIndex = 4
        Me.lblQuotaFissa.Text = "Quota fissa ( € )"
        Me.lblQuotaFissa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cdQuotaFissa
        '
        Me.cdQuotaFissa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdQuotaFissa.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdQuotaFissa.ConsentiZero = True
        Me.cdQuotaFissa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdQuotaFissa.Location = New System.Drawing.Point(24, 40)
        Me.cdQuotaFissa.MantieniColore = False
        Me.cdQuotaFissa.Multiline = True
        Me.cdQuotaFissa.Name = "cdQuotaFissa"
        Me.cdQuotaFissa.NumeroCifreDecimali = 2
        Me.cdQuotaFissa.SempreDecimali = False
        Me.cdQuotaFissa.Size = New System.Drawing.Size(80, 23)
        Me.cdQuotaFissa.TabIndex = 1
        Me.cdQuotaFissa.Text = "0,00"
        Me.cdQuotaFissa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdQuotaFissa.Valore = 0
        Me.cdQuotaFissa.ValoreMassimo = 5000
        Me.cdQuotaFissa.ValoreMinimo = 0
        '
        'cdQuotaPercentuale
        '
        Me.cdQuotaPercentuale.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdQuotaPercentuale.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdQuotaPercentuale.ConsentiZero = True
        Me.cdQuotaPercentuale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdQuotaPercentuale.Location = New System.Drawing.Point(152, 40)
        Me.cdQuotaPercentuale.MantieniColore = False
        Me.cdQuotaPercentuale.Multiline = True
        Me.cdQuotaPercentuale.Name = "cdQuotaPercentuale"
        Me.cdQuotaPercentuale.NumeroCifreDecimali = 2
        Me.cdQuotaPercentuale.SempreDecimali = False
        Me.cdQuotaPercentuale.Size = New System.Drawing.Size(50, 23)
        Me.cdQuotaPercentuale.TabIndex = 2
        Me.cdQuotaPercentuale.Text = "0,00"
        Me.cdQuotaPercentuale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdQuotaPercentuale.Valore = 0
        Me.cdQuotaPercentuale.ValoreMassimo = 20
        Me.cdQuotaPercentuale.ValoreMinimo = 0
        '
        'lblCRITERI9
        '
        Me.lblCRITERI9.BackColor = System.Drawing.Color.Transparent
        Me.lblCRITERI9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCRITERI9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRITERI9.ForeColor = System.Drawing.Color.Crimson
        Me.lblCRITERI9.Location = New System.Drawing.Point(202, 40)
        Me.lblCRITERI9.Name = "lblCRITERI9"
        Me.lblCRITERI9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCRITERI9.Size = New System.Drawing.Size(15, 23)
        Me.lblCRITERI9.TabIndex = 7
        Me.lblCRITERI9.Text = "%"
        Me.lblCRITERI9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuotaPercentuale
        '
        Me.lblQuotaPercentuale.BackColor = System.Drawing.Color.Transparent
        Me.lblQuotaPercentuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuotaPercentuale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuotaPercentuale.ForeColor = System.Drawing.Color.Blue
        Me.lblQuotaPercentuale.Location = New System.Drawing.Point(128, 16)
        Me.lblQuotaPercentuale.Name = "lblQuotaPercentuale"
        Me.lblQuotaPercentuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuotaPercentuale.Size = New System.Drawing.Size(93, 16)
        Me.lblQuotaPercentuale.TabIndex = 5
        Me.lblQuotaPercentuale.Text = "Quota Percent."
        Me.lblQuotaPercentuale.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPresidente
        '
        Me.lblPresidente.BackColor = System.Drawing.Color.Transparent
        Me.lblPresidente.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPresidente.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresidente.ForeColor = System.Drawing.Color.Blue
        Me.lblPresidente.Location = New System.Drawing.Point(16, 72)
        Me.lblPresidente.Name = "lblPresidente"
        Me.lblPresidente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPresidente.Size = New System.Drawing.Size(336, 19)
        Me.lblPresidente.TabIndex = 6
        Me.lblPresidente.Text = "Presidente dell'Ordine"
        Me.lblPresidente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Parere
        '
        Me.Parere.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Parere.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parere.ForeColor = System.Drawing.Color.Blue
        Me.Parere.Location = New System.Drawing.Point(16, 32)
        Me.Parere.MantieniAltezza = False
        Me.Parere.Name = "Parere"
        Me.Parere.Size = New System.Drawing.Size(48, 24)
        Me.Parere.TabIndex = 0
        Me.Parere.Text = "SI"
        '
        'TabPageCA
        '
        Me.TabPageCA.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPageCA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageCA.Controls.Add(Me.gbApplicazioneCA)
        Me.TabPageCA.Controls.Add(Me.gbPercentualeCA)
        Me.TabPageCA.Location = New System.Drawing.Point(4, 23)
        Me.TabPageCA.Name = "TabPageCA"
        Me.TabPageCA.Size = New System.Drawing.Size(691, 359)
        Me.TabPageCA.TabIndex = 2
        Me.TabPageCA.Text = "per i COMPENSI ACCESSORI"
        Me.TabPageCA.UseVisualStyleBackColor = True
        '
        'gbApplicazioneCA
        '
        Me.gbApplicazioneCA.BackColor = System.Drawing.Color.AliceBlue
        Me.gbApplicazioneCA.Controls.Add(Me.chkCA2)
        Me.gbApplicazioneCA.Controls.Add(Me.chkCA1)
        Me.gbApplicazioneCA.Controls.Add(Me.chkCA0)
        Me.gbApplicazioneCA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbApplicazioneCA.ForeColor = System.Drawing.Color.DarkBlue
        Me.gbApplicazioneCA.Location = New System.Drawing.Point(34, 240)
        Me.gbApplicazioneCA.Name = "gbApplicazioneCA"
        Me.gbApplicazioneCA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbApplicazioneCA.Size = New System.Drawing.Size(600, 104)
        Me.gbApplicazioneCA.TabIndex = 1
        Me.gbApplicazioneCA.TabStop = False
        Me.gbApplicazioneCA.Text = "APPLICAZIONE COMPENSI ACCESSORI ANCHE SU"
        '
        'chkCA2
        '
        Me.chkCA2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkCA2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCA2.ForeColor = System.Drawing.Color.Blue
        Me.chkCA2.Location = New System.Drawing.Point(16, 80)
        Me.chkCA2.MantieniAltezza = False
        Me.chkCA2.Name = "chkCA2"
        Me.chkCA2.Size = New System.Drawing.Size(560, 16)
        Me.chkCA2.TabIndex = 2
        Me.chkCA2.Text = "COMPENSO AGGIUNTIVO PROVE GEOTECNICHE"
        '
        'chkCA1
        '
        Me.chkCA1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkCA1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCA1.ForeColor = System.Drawing.Color.Blue
        Me.chkCA1.Location = New System.Drawing.Point(16, 50)
        Me.chkCA1.MantieniAltezza = False
        Me.chkCA1.Name = "chkCA1"
        Me.chkCA1.Size = New System.Drawing.Size(232, 16)
        Me.chkCA1.TabIndex = 1
        Me.chkCA1.Text = "SORVEGLIANZA"
        '
        'chkCA0
        '
        Me.chkCA0.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkCA0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCA0.ForeColor = System.Drawing.Color.Blue
        Me.chkCA0.Location = New System.Drawing.Point(16, 20)
        Me.chkCA0.MantieniAltezza = False
        Me.chkCA0.Name = "chkCA0"
        Me.chkCA0.Size = New System.Drawing.Size(256, 16)
        Me.chkCA0.TabIndex = 0
        Me.chkCA0.Text = "MAGGIORAZIONE INCARICO PARZIALE"
        '
        'gbPercentualeCA
        '
        Me.gbPercentualeCA.BackColor = System.Drawing.Color.AliceBlue
        Me.gbPercentualeCA.Controls.Add(Me.GruppoImportoDiCalcoloCA)
        Me.gbPercentualeCA.Controls.Add(Me.PercentualeCompensi)
        Me.gbPercentualeCA.Controls.Add(Me.optPercentuale4)
        Me.gbPercentualeCA.Controls.Add(Me.optPercentuale3)
        Me.gbPercentualeCA.Controls.Add(Me.optPercentuale2)
        Me.gbPercentualeCA.Controls.Add(Me.optPercentuale1)
        Me.gbPercentualeCA.Controls.Add(Me.lblPercentualeMax)
        Me.gbPercentualeCA.Controls.Add(Me.gbResidenzaCA)
        Me.gbPercentualeCA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPercentualeCA.ForeColor = System.Drawing.Color.DarkBlue
        Me.gbPercentualeCA.Location = New System.Drawing.Point(34, 8)
        Me.gbPercentualeCA.Name = "gbPercentualeCA"
        Me.gbPercentualeCA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbPercentualeCA.Size = New System.Drawing.Size(600, 221)
        Me.gbPercentualeCA.TabIndex = 0
        Me.gbPercentualeCA.TabStop = False
        Me.gbPercentualeCA.Text = "PERCENTUALE "
        '
        'GruppoImportoDiCalcoloCA
        '
        Me.GruppoImportoDiCalcoloCA.Controls.Add(Me.Label4)
        Me.GruppoImportoDiCalcoloCA.Controls.Add(Me.ImportoDiCalcoloCA)
        Me.GruppoImportoDiCalcoloCA.ForeColor = System.Drawing.Color.Crimson
        Me.GruppoImportoDiCalcoloCA.Location = New System.Drawing.Point(32, 88)
        Me.GruppoImportoDiCalcoloCA.Name = "GruppoImportoDiCalcoloCA"
        Me.GruppoImportoDiCalcoloCA.Size = New System.Drawing.Size(472, 48)
        Me.GruppoImportoDiCalcoloCA.TabIndex = 7
        Me.GruppoImportoDiCalcoloCA.TabStop = False
        Me.GruppoImportoDiCalcoloCA.Text = "IMPORTO SU CUI CALCOLARE LA PERCENTUALE"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(226, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 30)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Porre 0 se si desidera che l'importo sia calcolato con i criteri automatici inseri" & _
            "ti nella procedura."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImportoDiCalcoloCA
        '
        Me.ImportoDiCalcoloCA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ImportoDiCalcoloCA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ImportoDiCalcoloCA.ConsentiZero = True
        Me.ImportoDiCalcoloCA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportoDiCalcoloCA.Location = New System.Drawing.Point(32, 16)
        Me.ImportoDiCalcoloCA.MantieniColore = False
        Me.ImportoDiCalcoloCA.Multiline = True
        Me.ImportoDiCalcoloCA.Name = "ImportoDiCalcoloCA"
        Me.ImportoDiCalcoloCA.NumeroCifreDecimali = 2
        Me.ImportoDiCalcoloCA.SempreDecimali = False
        Me.ImportoDiCalcoloCA.Size = New System.Drawing.Size(184, 23)
        Me.ImportoDiCalcoloCA.TabIndex = 0
        Me.ImportoDiCalcoloCA.Text = "0,00"
        Me.ImportoDiCalcoloCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ImportoDiCalcoloCA.Valore = 0
        Me.ImportoDiCalcoloCA.ValoreMassimo = 1000000000000.0R
        Me.ImportoDiCalcoloCA.ValoreMinimo = 0
        '
        'PercentualeCompensi
        '
        Me.PercentualeCompensi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PercentualeCompensi.ColoreFocus = System.Drawing.Color.Ivory
        Me.PercentualeCompensi.ConsentiZero = True
        Me.PercentualeCompensi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentualeCompensi.Location = New System.Drawing.Point(258, 18)
        Me.PercentualeCompensi.MantieniColore = False
        Me.PercentualeCompensi.Multiline = True
        Me.PercentualeCompensi.Name = "PercentualeCompensi"
        Me.PercentualeCompensi.NumeroCifreDecimali = 10
        Me.PercentualeCompensi.SempreDecimali = False
        Me.PercentualeCompensi.Size = New System.Drawing.Size(150, 23)
        Me.PercentualeCompensi.TabIndex = 4
        Me.PercentualeCompensi.Text = "0,0000000000"
        Me.PercentualeCompensi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PercentualeCompensi.Valore = 0
        Me.PercentualeCompensi.ValoreMassimo = 60
        Me.PercentualeCompensi.ValoreMinimo = 0
        '
        'optPercentuale4
        '
        Me.optPercentuale4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optPercentuale4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPercentuale4.ForeColor = System.Drawing.Color.Blue
        Me.optPercentuale4.Location = New System.Drawing.Point(16, 144)
        Me.optPercentuale4.Name = "optPercentuale4"
        Me.optPercentuale4.Size = New System.Drawing.Size(576, 20)
        Me.optPercentuale4.TabIndex = 3
        Me.optPercentuale4.Text = "CRITERIO REGIONE CALABRIA PER ONORARI COLLAUDI TECNICI ED AMMINISTRATIVI"
        '
        'optPercentuale3
        '
        Me.optPercentuale3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optPercentuale3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPercentuale3.ForeColor = System.Drawing.Color.Blue
        Me.optPercentuale3.Location = New System.Drawing.Point(16, 66)
        Me.optPercentuale3.Name = "optPercentuale3"
        Me.optPercentuale3.Size = New System.Drawing.Size(300, 20)
        Me.optPercentuale3.TabIndex = 2
        Me.optPercentuale3.Text = "CALCOLATA secondo D.M. 4-4-01"
        '
        'optPercentuale2
        '
        Me.optPercentuale2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optPercentuale2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPercentuale2.ForeColor = System.Drawing.Color.Blue
        Me.optPercentuale2.Location = New System.Drawing.Point(16, 45)
        Me.optPercentuale2.Name = "optPercentuale2"
        Me.optPercentuale2.Size = New System.Drawing.Size(472, 20)
        Me.optPercentuale2.TabIndex = 1
        Me.optPercentuale2.Text = "CALCOLATA  secondo FILE PERSONALIZZATO (es. criterio CASMEZ)"
        '
        'optPercentuale1
        '
        Me.optPercentuale1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optPercentuale1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPercentuale1.ForeColor = System.Drawing.Color.Blue
        Me.optPercentuale1.Location = New System.Drawing.Point(16, 24)
        Me.optPercentuale1.Name = "optPercentuale1"
        Me.optPercentuale1.Size = New System.Drawing.Size(224, 20)
        Me.optPercentuale1.TabIndex = 0
        Me.optPercentuale1.Text = "ASSEGNATA per CONVENZIONE"
        '
        'lblPercentualeMax
        '
        Me.lblPercentualeMax.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentualeMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentualeMax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentualeMax.ForeColor = System.Drawing.Color.Crimson
        Me.lblPercentualeMax.Location = New System.Drawing.Point(414, 18)
        Me.lblPercentualeMax.Name = "lblPercentualeMax"
        Me.lblPercentualeMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentualeMax.Size = New System.Drawing.Size(64, 23)
        Me.lblPercentualeMax.TabIndex = 5
        Me.lblPercentualeMax.Text = "max 60 %"
        Me.lblPercentualeMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbResidenzaCA
        '
        Me.gbResidenzaCA.BackColor = System.Drawing.Color.Transparent
        Me.gbResidenzaCA.Controls.Add(Me.optResidenza3)
        Me.gbResidenzaCA.Controls.Add(Me.optResidenza2)
        Me.gbResidenzaCA.Controls.Add(Me.optResidenza1)
        Me.gbResidenzaCA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbResidenzaCA.ForeColor = System.Drawing.Color.Crimson
        Me.gbResidenzaCA.Location = New System.Drawing.Point(56, 168)
        Me.gbResidenzaCA.Name = "gbResidenzaCA"
        Me.gbResidenzaCA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbResidenzaCA.Size = New System.Drawing.Size(448, 40)
        Me.gbResidenzaCA.TabIndex = 6
        Me.gbResidenzaCA.TabStop = False
        Me.gbResidenzaCA.Text = "RESIDENZA COLLAUDATORE"
        '
        'optResidenza3
        '
        Me.optResidenza3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optResidenza3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optResidenza3.ForeColor = System.Drawing.Color.Blue
        Me.optResidenza3.Location = New System.Drawing.Point(304, 16)
        Me.optResidenza3.Name = "optResidenza3"
        Me.optResidenza3.Size = New System.Drawing.Size(140, 20)
        Me.optResidenza3.TabIndex = 2
        Me.optResidenza3.Text = "Entro 100 Km."
        '
        'optResidenza2
        '
        Me.optResidenza2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optResidenza2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optResidenza2.ForeColor = System.Drawing.Color.Blue
        Me.optResidenza2.Location = New System.Drawing.Point(160, 16)
        Me.optResidenza2.Name = "optResidenza2"
        Me.optResidenza2.Size = New System.Drawing.Size(140, 20)
        Me.optResidenza2.TabIndex = 1
        Me.optResidenza2.Text = "Oltre 100 Km."
        '
        'optResidenza1
        '
        Me.optResidenza1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optResidenza1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optResidenza1.ForeColor = System.Drawing.Color.Blue
        Me.optResidenza1.Location = New System.Drawing.Point(16, 16)
        Me.optResidenza1.Name = "optResidenza1"
        Me.optResidenza1.Size = New System.Drawing.Size(140, 20)
        Me.optResidenza1.TabIndex = 0
        Me.optResidenza1.Text = "Fuori Regione"
        '
        'TabPageCalcolo
        '
        Me.TabPageCalcolo.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPageCalcolo.Controls.Add(Me.GroupBox11)
        Me.TabPageCalcolo.Controls.Add(Me.GroupBox8)
        Me.TabPageCalcolo.Controls.Add(Me.GroupBox7)
        Me.TabPageCalcolo.Controls.Add(Me.GroupBox6)
        Me.TabPageCalcolo.ForeColor = System.Drawing.Color.Blue
        Me.TabPageCalcolo.Location = New System.Drawing.Point(4, 23)
        Me.TabPageCalcolo.Name = "TabPageCalcolo"
        Me.TabPageCalcolo.Size = New System.Drawing.Size(691, 359)
        Me.TabPageCalcolo.TabIndex = 3
        Me.TabPageCalcolo.Text = "per il CALCOLO"
        Me.TabPageCalcolo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 104)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PRESTAZIONE RILIEVO DEI MANUFATTI"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Opzione4)
        Me.GroupBox4.Controls.Add(Me.Opzione3)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 62)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IMPORTO di CALCOLO"
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(8, 36)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(159, 20)
        Me.Opzione4.TabIndex = 3
        Me.Opzione4.Text = "Lavori da eseguire"
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(8, 18)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(186, 20)
        Me.Opzione3.TabIndex = 2
        Me.Opzione3.Text = "Costo fabbricato esistente"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.RiduzioneTabC)
        Me.GroupBox8.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox8.Location = New System.Drawing.Point(20, 15)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(373, 48)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ONORARIO per Certificato Regolare Esecuzione"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(312, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Riduzione su Percentuali di Tabella C"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RiduzioneTabC
        '
        Me.RiduzioneTabC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RiduzioneTabC.ColoreFocus = System.Drawing.Color.Ivory
        Me.RiduzioneTabC.ConsentiZero = True
        Me.RiduzioneTabC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiduzioneTabC.Location = New System.Drawing.Point(226, 18)
        Me.RiduzioneTabC.MantieniColore = False
        Me.RiduzioneTabC.Multiline = True
        Me.RiduzioneTabC.Name = "RiduzioneTabC"
        Me.RiduzioneTabC.NumeroCifreDecimali = 2
        Me.RiduzioneTabC.SempreDecimali = False
        Me.RiduzioneTabC.Size = New System.Drawing.Size(80, 23)
        Me.RiduzioneTabC.TabIndex = 1
        Me.RiduzioneTabC.Text = "0,00"
        Me.RiduzioneTabC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RiduzioneTabC.Valore = 0
        Me.RiduzioneTabC.ValoreMassimo = 100
        Me.RiduzioneTabC.ValoreMinimo = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox7.Controls.Add(Me.GroupBox3)
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox7.Location = New System.Drawing.Point(20, 179)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(373, 96)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "ONORARIO PRESTAZIONI URBANISTICHE"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Opzione2)
        Me.GroupBox3.Controls.Add(Me.Opzione1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(342, 64)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ADEGUAMENTO PER SUPERFICIE (Piani Particolareggiati)"
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(8, 36)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(256, 20)
        Me.Opzione2.TabIndex = 3
        Me.Opzione2.Text = "Solo su onorario per superficie."
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(8, 18)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(256, 20)
        Me.Opzione1.TabIndex = 2
        Me.Opzione1.Text = "Su onorario totale."
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox6.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox6.Location = New System.Drawing.Point(20, 69)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(373, 104)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ONORARIO CONTABILITÀ LAVORI"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Opzione_Congiunto)
        Me.GroupBox5.Controls.Add(Me.Opzione_Separato)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(342, 62)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "IMPORTO di CALCOLO"
        '
        'Opzione_Congiunto
        '
        Me.Opzione_Congiunto.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione_Congiunto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione_Congiunto.ForeColor = System.Drawing.Color.Blue
        Me.Opzione_Congiunto.Location = New System.Drawing.Point(8, 36)
        Me.Opzione_Congiunto.Name = "Opzione_Congiunto"
        Me.Opzione_Congiunto.Size = New System.Drawing.Size(280, 20)
        Me.Opzione_Congiunto.TabIndex = 3
        Me.Opzione_Congiunto.Text = "Totale delle varie classi contabili."
        '
        'Opzione_Separato
        '
        Me.Opzione_Separato.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione_Separato.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione_Separato.ForeColor = System.Drawing.Color.Blue
        Me.Opzione_Separato.Location = New System.Drawing.Point(8, 18)
        Me.Opzione_Separato.Name = "Opzione_Separato"
        Me.Opzione_Separato.Size = New System.Drawing.Size(280, 20)
        Me.Opzione_Separato.TabIndex = 2
        Me.Opzione_Separato.Text = "Separato per le varie classi contabili."
        '
        'Procedi
        '
        Me.Procedi.BackColor = System.Drawing.Color.Gainsboro
        Me.Procedi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Procedi.ForeColor = System.Drawing.Color.DarkRed
        Me.Procedi.Location = New System.Drawing.Point(264, 416)
        Me.Procedi.Name = "Procedi"
        Me.Procedi.Size = New System.Drawing.Size(200, 36)
        Me.Procedi.TabIndex = 16
        Me.Procedi.Text = "PROCEDI"
        Me.Procedi.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox9.Location = New System.Drawing.Point(6, 140)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(263, 104)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "PIANO DI MANUTENZIONE DELL'OPERA"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Opzione6)
        Me.GroupBox10.Controls.Add(Me.Opzione5)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox10.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(215, 62)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "IMPORTO di CALCOLO"
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(8, 36)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(142, 20)
        Me.Opzione6.TabIndex = 3
        Me.Opzione6.Text = "Lavori da eseguire"
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(8, 18)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(111, 20)
        Me.Opzione5.TabIndex = 2
        Me.Opzione5.Text = "Intera Opera"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupBox11.Controls.Add(Me.GroupBox1)
        Me.GroupBox11.Controls.Add(Me.GroupBox9)
        Me.GroupBox11.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox11.Location = New System.Drawing.Point(399, 15)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(277, 260)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "D.M. 143/2013"
        '
        'PIA_3_5_CriteriCalcolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(746, 457)
        Me.ControlBox = False
        Me.Controls.Add(Me.Procedi)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_3_5_CriteriCalcolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGenerale.ResumeLayout(False)
        Me.gbNumeroDecimali.ResumeLayout(False)
        Me.gbNumeroDecimali.PerformLayout()
        Me.TabPageSTAMPA.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.gbSpeseCommittente.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.gbStampaParere.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPageCA.ResumeLayout(False)
        Me.gbApplicazioneCA.ResumeLayout(False)
        Me.gbPercentualeCA.ResumeLayout(False)
        Me.gbPercentualeCA.PerformLayout()
        Me.GruppoImportoDiCalcoloCA.ResumeLayout(False)
        Me.GruppoImportoDiCalcoloCA.PerformLayout()
        Me.gbResidenzaCA.ResumeLayout(False)
        Me.TabPageCalcolo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageGenerale As System.Windows.Forms.TabPage
    Public WithEvents gbNumeroDecimali As System.Windows.Forms.GroupBox
    Friend WithEvents CasellaInteri2 As BoxNumerico.BoxNumerico
    Friend WithEvents CasellaInteri1 As BoxNumerico.BoxNumerico
    Public WithEvents lblCRITERI1 As System.Windows.Forms.Label
    Public WithEvents lblCRITERI2 As System.Windows.Forms.Label
    Public WithEvents lblCRITERI4 As System.Windows.Forms.Label
    Friend WithEvents TabPageSTAMPA As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AltreStampe1 As Scelta.Scelta
    Public WithEvents gbSpeseCommittente As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cdPercentualeAggiuntive1 As BoxNumerico.BoxNumerico
    Friend WithEvents chkSpese1 As Scelta.Scelta
    Friend WithEvents cdPercentualeAggiuntive2 As BoxNumerico.BoxNumerico
    Friend WithEvents chkSpese2 As Scelta.Scelta
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cdPercentualeAggiuntive3 As BoxNumerico.BoxNumerico
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkSpese3 As Scelta.Scelta
    Friend WithEvents chkSpese4 As Scelta.Scelta
    Public WithEvents chkAggiuntive As Scelta.Scelta
    Public WithEvents gbStampaParere As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lblQuotaFissa As System.Windows.Forms.Label
    Friend WithEvents cdQuotaFissa As BoxNumerico.BoxNumerico
    Friend WithEvents cdQuotaPercentuale As BoxNumerico.BoxNumerico
    Public WithEvents lblCRITERI9 As System.Windows.Forms.Label
    Public WithEvents lblQuotaPercentuale As System.Windows.Forms.Label
    Public WithEvents lblPresidente As System.Windows.Forms.Label
    Public WithEvents Parere As Scelta.Scelta
    Friend WithEvents TabPageCA As System.Windows.Forms.TabPage
    Public WithEvents gbApplicazioneCA As System.Windows.Forms.GroupBox
    Friend WithEvents chkCA2 As Scelta.Scelta
    Friend WithEvents chkCA1 As Scelta.Scelta
    Friend WithEvents chkCA0 As Scelta.Scelta
    Public WithEvents gbPercentualeCA As System.Windows.Forms.GroupBox
    Friend WithEvents GruppoImportoDiCalcoloCA As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ImportoDiCalcoloCA As BoxNumerico.BoxNumerico
    Friend WithEvents PercentualeCompensi As BoxNumerico.BoxNumerico
    Friend WithEvents optPercentuale4 As Opzione.opzione
    Friend WithEvents optPercentuale3 As Opzione.opzione
    Friend WithEvents optPercentuale2 As Opzione.opzione
    Friend WithEvents optPercentuale1 As Opzione.opzione
    Public WithEvents lblPercentualeMax As System.Windows.Forms.Label
    Public WithEvents gbResidenzaCA As System.Windows.Forms.GroupBox
    Friend WithEvents optResidenza3 As Opzione.opzione
    Friend WithEvents optResidenza2 As Opzione.opzione
    Friend WithEvents optResidenza1 As Opzione.opzione
    Friend WithEvents TabPageCalcolo As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RiduzioneTabC As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione_Congiunto As Opzione.opzione
    Friend WithEvents Opzione_Separato As Opzione.opzione
    Friend WithEvents tboxPresidente As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Procedi As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
End Class
