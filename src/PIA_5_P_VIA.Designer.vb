<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_VIA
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
        Me.Caratteristiche1 = New System.Windows.Forms.GroupBox()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.Caratteristiche7 = New System.Windows.Forms.GroupBox()
        Me.Opzione14 = New Opzione.opzione()
        Me.Opzione13 = New Opzione.opzione()
        Me.Caratteristiche6 = New System.Windows.Forms.GroupBox()
        Me.Opzione12 = New Opzione.opzione()
        Me.Opzione11 = New Opzione.opzione()
        Me.Caratteristiche5 = New System.Windows.Forms.GroupBox()
        Me.Opzione10 = New Opzione.opzione()
        Me.Opzione9 = New Opzione.opzione()
        Me.Caratteristiche4 = New System.Windows.Forms.GroupBox()
        Me.Opzione8 = New Opzione.opzione()
        Me.Opzione7 = New Opzione.opzione()
        Me.Caratteristiche3 = New System.Windows.Forms.GroupBox()
        Me.Opzione6 = New Opzione.opzione()
        Me.Opzione5 = New Opzione.opzione()
        Me.Caratteristiche2 = New System.Windows.Forms.GroupBox()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.cdImportoLavori = New BoxNumerico.BoxNumerico()
        Me._lblImportoOpere_0 = New System.Windows.Forms.Label()
        Me.Studio3 = New Opzione.opzione()
        Me.Studio2 = New Opzione.opzione()
        Me.Studio1 = New Opzione.opzione()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.Caratteristiche1.SuspendLayout()
        Me.Caratteristiche7.SuspendLayout()
        Me.Caratteristiche6.SuspendLayout()
        Me.Caratteristiche5.SuspendLayout()
        Me.Caratteristiche4.SuspendLayout()
        Me.Caratteristiche3.SuspendLayout()
        Me.Caratteristiche2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Caratteristiche1
        '
        Me.Caratteristiche1.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche1.Controls.Add(Me.Opzione2)
        Me.Caratteristiche1.Controls.Add(Me.Opzione1)
        Me.Caratteristiche1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche1.Location = New System.Drawing.Point(31, 40)
        Me.Caratteristiche1.Name = "Caratteristiche1"
        Me.Caratteristiche1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche1.Size = New System.Drawing.Size(522, 45)
        Me.Caratteristiche1.TabIndex = 22
        Me.Caratteristiche1.TabStop = False
        Me.Caratteristiche1.Text = "Opere"
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(264, 20)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(240, 18)
        Me.Opzione2.TabIndex = 6
        Me.Opzione2.Text = "Puntuali"
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(10, 20)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(220, 18)
        Me.Opzione1.TabIndex = 5
        Me.Opzione1.Text = "Estese"
        '
        'Caratteristiche7
        '
        Me.Caratteristiche7.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche7.Controls.Add(Me.Opzione14)
        Me.Caratteristiche7.Controls.Add(Me.Opzione13)
        Me.Caratteristiche7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche7.Location = New System.Drawing.Point(33, 395)
        Me.Caratteristiche7.Name = "Caratteristiche7"
        Me.Caratteristiche7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche7.Size = New System.Drawing.Size(520, 45)
        Me.Caratteristiche7.TabIndex = 28
        Me.Caratteristiche7.TabStop = False
        Me.Caratteristiche7.Text = "Analisi costi benefici"
        '
        'Opzione14
        '
        Me.Opzione14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione14.ForeColor = System.Drawing.Color.Blue
        Me.Opzione14.Location = New System.Drawing.Point(264, 20)
        Me.Opzione14.Name = "Opzione14"
        Me.Opzione14.Size = New System.Drawing.Size(240, 18)
        Me.Opzione14.TabIndex = 18
        Me.Opzione14.Text = "Analisi sommaria od assente"
        '
        'Opzione13
        '
        Me.Opzione13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione13.ForeColor = System.Drawing.Color.Blue
        Me.Opzione13.Location = New System.Drawing.Point(10, 20)
        Me.Opzione13.Name = "Opzione13"
        Me.Opzione13.Size = New System.Drawing.Size(220, 18)
        Me.Opzione13.TabIndex = 17
        Me.Opzione13.Text = "Analisi completa"
        '
        'Caratteristiche6
        '
        Me.Caratteristiche6.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche6.Controls.Add(Me.Opzione12)
        Me.Caratteristiche6.Controls.Add(Me.Opzione11)
        Me.Caratteristiche6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche6.Location = New System.Drawing.Point(33, 315)
        Me.Caratteristiche6.Name = "Caratteristiche6"
        Me.Caratteristiche6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche6.Size = New System.Drawing.Size(520, 70)
        Me.Caratteristiche6.TabIndex = 27
        Me.Caratteristiche6.TabStop = False
        Me.Caratteristiche6.Text = "Alternative"
        '
        'Opzione12
        '
        Me.Opzione12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione12.ForeColor = System.Drawing.Color.Blue
        Me.Opzione12.Location = New System.Drawing.Point(10, 40)
        Me.Opzione12.Name = "Opzione12"
        Me.Opzione12.Size = New System.Drawing.Size(480, 18)
        Me.Opzione12.TabIndex = 16
        Me.Opzione12.Text = "Assenza di alternative"
        '
        'Opzione11
        '
        Me.Opzione11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione11.ForeColor = System.Drawing.Color.Blue
        Me.Opzione11.Location = New System.Drawing.Point(10, 20)
        Me.Opzione11.Name = "Opzione11"
        Me.Opzione11.Size = New System.Drawing.Size(480, 18)
        Me.Opzione11.TabIndex = 15
        Me.Opzione11.Text = "Presenza di almeno un'alternativa progettuale realizzabile"
        '
        'Caratteristiche5
        '
        Me.Caratteristiche5.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche5.Controls.Add(Me.Opzione10)
        Me.Caratteristiche5.Controls.Add(Me.Opzione9)
        Me.Caratteristiche5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche5.Location = New System.Drawing.Point(33, 265)
        Me.Caratteristiche5.Name = "Caratteristiche5"
        Me.Caratteristiche5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche5.Size = New System.Drawing.Size(520, 45)
        Me.Caratteristiche5.TabIndex = 26
        Me.Caratteristiche5.TabStop = False
        Me.Caratteristiche5.Text = "Cartografia"
        '
        'Opzione10
        '
        Me.Opzione10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione10.ForeColor = System.Drawing.Color.Blue
        Me.Opzione10.Location = New System.Drawing.Point(264, 20)
        Me.Opzione10.Name = "Opzione10"
        Me.Opzione10.Size = New System.Drawing.Size(240, 18)
        Me.Opzione10.TabIndex = 14
        Me.Opzione10.Text = "Cartografia numerica ed uso di GIS"
        '
        'Opzione9
        '
        Me.Opzione9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione9.ForeColor = System.Drawing.Color.Blue
        Me.Opzione9.Location = New System.Drawing.Point(10, 20)
        Me.Opzione9.Name = "Opzione9"
        Me.Opzione9.Size = New System.Drawing.Size(220, 18)
        Me.Opzione9.TabIndex = 13
        Me.Opzione9.Text = "Cartografia Tradizionale"
        '
        'Caratteristiche4
        '
        Me.Caratteristiche4.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche4.Controls.Add(Me.Opzione8)
        Me.Caratteristiche4.Controls.Add(Me.Opzione7)
        Me.Caratteristiche4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche4.Location = New System.Drawing.Point(31, 190)
        Me.Caratteristiche4.Name = "Caratteristiche4"
        Me.Caratteristiche4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche4.Size = New System.Drawing.Size(522, 70)
        Me.Caratteristiche4.TabIndex = 25
        Me.Caratteristiche4.TabStop = False
        Me.Caratteristiche4.Text = "Livello di analisi ( strumenti utilizzati )"
        '
        'Opzione8
        '
        Me.Opzione8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione8.ForeColor = System.Drawing.Color.Blue
        Me.Opzione8.Location = New System.Drawing.Point(10, 40)
        Me.Opzione8.Name = "Opzione8"
        Me.Opzione8.Size = New System.Drawing.Size(480, 18)
        Me.Opzione8.TabIndex = 12
        Me.Opzione8.Text = "Metodi analitico numerici ( utilizzo di modelli di simulazione )"
        '
        'Opzione7
        '
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(10, 20)
        Me.Opzione7.Name = "Opzione7"
        Me.Opzione7.Size = New System.Drawing.Size(480, 18)
        Me.Opzione7.TabIndex = 11
        Me.Opzione7.Text = "Metodi empirico/descrittivi"
        '
        'Caratteristiche3
        '
        Me.Caratteristiche3.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche3.Controls.Add(Me.Opzione6)
        Me.Caratteristiche3.Controls.Add(Me.Opzione5)
        Me.Caratteristiche3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche3.Location = New System.Drawing.Point(31, 140)
        Me.Caratteristiche3.Name = "Caratteristiche3"
        Me.Caratteristiche3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche3.Size = New System.Drawing.Size(522, 45)
        Me.Caratteristiche3.TabIndex = 24
        Me.Caratteristiche3.TabStop = False
        Me.Caratteristiche3.Text = "Componenti ambientali"
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(264, 20)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(240, 18)
        Me.Opzione6.TabIndex = 10
        Me.Opzione6.Text = "3 componenti/impatti prevalenti"
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(10, 20)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(220, 18)
        Me.Opzione5.TabIndex = 9
        Me.Opzione5.Text = "Tutte quelle previste dal DPCM"
        '
        'Caratteristiche2
        '
        Me.Caratteristiche2.BackColor = System.Drawing.Color.Transparent
        Me.Caratteristiche2.Controls.Add(Me.Opzione4)
        Me.Caratteristiche2.Controls.Add(Me.Opzione3)
        Me.Caratteristiche2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caratteristiche2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Caratteristiche2.Location = New System.Drawing.Point(31, 90)
        Me.Caratteristiche2.Name = "Caratteristiche2"
        Me.Caratteristiche2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caratteristiche2.Size = New System.Drawing.Size(522, 45)
        Me.Caratteristiche2.TabIndex = 23
        Me.Caratteristiche2.TabStop = False
        Me.Caratteristiche2.Text = "Intervento"
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(264, 20)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(240, 18)
        Me.Opzione4.TabIndex = 8
        Me.Opzione4.Text = "Nuove costruzioni"
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(10, 20)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(220, 18)
        Me.Opzione3.TabIndex = 7
        Me.Opzione3.Text = "Ampliamento/Modificazioni"
        '
        'cdImportoLavori
        '
        Me.cdImportoLavori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLavori.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLavori.ConsentiZero = True
        Me.cdImportoLavori.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLavori.Location = New System.Drawing.Point(403, 32)
        Me.cdImportoLavori.MantieniColore = False
        Me.cdImportoLavori.Multiline = True
        Me.cdImportoLavori.Name = "cdImportoLavori"
        Me.cdImportoLavori.NumeroCifreDecimali = 2
        Me.cdImportoLavori.SempreDecimali = False
        Me.cdImportoLavori.Size = New System.Drawing.Size(120, 23)
        Me.cdImportoLavori.TabIndex = 22
        Me.cdImportoLavori.Text = "0,00"
        Me.cdImportoLavori.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLavori.Valore = 0R
        Me.cdImportoLavori.ValoreMassimo = 1000000000000.0R
        Me.cdImportoLavori.ValoreMinimo = 0R
        '
        '_lblImportoOpere_0
        '
        Me._lblImportoOpere_0.BackColor = System.Drawing.Color.Transparent
        Me._lblImportoOpere_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblImportoOpere_0.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblImportoOpere_0.ForeColor = System.Drawing.Color.Blue
        Me._lblImportoOpere_0.Location = New System.Drawing.Point(62, 32)
        Me._lblImportoOpere_0.Name = "_lblImportoOpere_0"
        Me._lblImportoOpere_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblImportoOpere_0.Size = New System.Drawing.Size(277, 17)
        Me._lblImportoOpere_0.TabIndex = 21
        Me._lblImportoOpere_0.Text = "Importo complessivo delle opere "
        '
        'Studio3
        '
        Me.Studio3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Studio3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studio3.ForeColor = System.Drawing.Color.Blue
        Me.Studio3.Location = New System.Drawing.Point(400, 31)
        Me.Studio3.Name = "Studio3"
        Me.Studio3.Size = New System.Drawing.Size(152, 18)
        Me.Studio3.TabIndex = 4
        Me.Studio3.Text = "Fattibilità ambientale"
        '
        'Studio2
        '
        Me.Studio2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Studio2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studio2.ForeColor = System.Drawing.Color.Blue
        Me.Studio2.Location = New System.Drawing.Point(224, 31)
        Me.Studio2.Name = "Studio2"
        Me.Studio2.Size = New System.Drawing.Size(160, 18)
        Me.Studio2.TabIndex = 3
        Me.Studio2.Text = "Impatto ambientale"
        '
        'Studio1
        '
        Me.Studio1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Studio1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studio1.ForeColor = System.Drawing.Color.Blue
        Me.Studio1.Location = New System.Drawing.Point(32, 31)
        Me.Studio1.Name = "Studio1"
        Me.Studio1.Size = New System.Drawing.Size(176, 18)
        Me.Studio1.TabIndex = 2
        Me.Studio1.Text = "Prefattibilità ambientale"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Studio3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Studio2)
        Me.Panel1.Controls.Add(Me.Studio1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(589, 56)
        Me.Panel1.TabIndex = 87
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(585, 20)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "TIPOLOGIA DELLO STUDIO"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.cdImportoLavori)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me._lblImportoOpere_0)
        Me.Panel2.Location = New System.Drawing.Point(12, 87)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(589, 67)
        Me.Panel2.TabIndex = 88
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Beige
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(585, 20)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "IMPORTO OPERE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Caratteristiche1)
        Me.Panel4.Controls.Add(Me.Caratteristiche7)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Caratteristiche6)
        Me.Panel4.Controls.Add(Me.Caratteristiche2)
        Me.Panel4.Controls.Add(Me.Caratteristiche5)
        Me.Panel4.Controls.Add(Me.Caratteristiche3)
        Me.Panel4.Controls.Add(Me.Caratteristiche4)
        Me.Panel4.Location = New System.Drawing.Point(12, 182)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(589, 457)
        Me.Panel4.TabIndex = 89
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Beige
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(585, 20)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "CARATTERISTICHE DELLO STUDIO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.cmdABBANDONA)
        Me.Panel3.Controls.Add(Me.cmdPROCEDI)
        Me.Panel3.Controls.Add(Me.cmdHELP)
        Me.Panel3.Location = New System.Drawing.Point(100, 652)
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
        'PIA_5_P_VIA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(622, 694)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_VIA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA per STUDI DI IMPATTO AMBIENTALE"
        Me.Caratteristiche1.ResumeLayout(False)
        Me.Caratteristiche7.ResumeLayout(False)
        Me.Caratteristiche6.ResumeLayout(False)
        Me.Caratteristiche5.ResumeLayout(False)
        Me.Caratteristiche4.ResumeLayout(False)
        Me.Caratteristiche3.ResumeLayout(False)
        Me.Caratteristiche2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Caratteristiche1 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Public WithEvents Caratteristiche7 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione14 As Opzione.opzione
    Friend WithEvents Opzione13 As Opzione.opzione
    Public WithEvents Caratteristiche6 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione12 As Opzione.opzione
    Friend WithEvents Opzione11 As Opzione.opzione
    Public WithEvents Caratteristiche5 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione10 As Opzione.opzione
    Friend WithEvents Opzione9 As Opzione.opzione
    Public WithEvents Caratteristiche4 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione8 As Opzione.opzione
    Friend WithEvents Opzione7 As Opzione.opzione
    Public WithEvents Caratteristiche3 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Public WithEvents Caratteristiche2 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents cdImportoLavori As BoxNumerico.BoxNumerico
    Public WithEvents _lblImportoOpere_0 As System.Windows.Forms.Label
    Friend WithEvents Studio3 As Opzione.opzione
    Friend WithEvents Studio2 As Opzione.opzione
    Friend WithEvents Studio1 As Opzione.opzione
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
