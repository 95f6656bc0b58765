<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_3_3_DatiUtente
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbNome = New System.Windows.Forms.GroupBox
        Me.CasellaTesto1 = New BoxTesto.BoxTesto.BoxTesto
        Me.Label2 = New System.Windows.Forms.Label
        Me.gbDATIFISCALI = New System.Windows.Forms.GroupBox
        Me.CasellaTesto10 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto9 = New BoxTesto.BoxTesto.BoxTesto
        Me.lblFcodicef = New System.Windows.Forms.Label
        Me.lblFiva = New System.Windows.Forms.Label
        Me.gbORDINE = New System.Windows.Forms.GroupBox
        Me.CasellaTesto13 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto12 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto11 = New BoxTesto.BoxTesto.BoxTesto
        Me.lblOdataiscr = New System.Windows.Forms.Label
        Me.lblOniscriz = New System.Windows.Forms.Label
        Me.lblOordine = New System.Windows.Forms.Label
        Me.gbRECAPITO = New System.Windows.Forms.GroupBox
        Me.CasellaTEsto8 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto7 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto6 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto5 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto4 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto3 = New BoxTesto.BoxTesto.BoxTesto
        Me.CasellaTesto2 = New BoxTesto.BoxTesto.BoxTesto
        Me.lblRemail = New System.Windows.Forms.Label
        Me.lblRfax = New System.Windows.Forms.Label
        Me.lblRtelefono = New System.Windows.Forms.Label
        Me.lblRprovincia = New System.Windows.Forms.Label
        Me.lblRCitta = New System.Windows.Forms.Label
        Me.lblRcap = New System.Windows.Forms.Label
        Me.lblRIndirizzo = New System.Windows.Forms.Label
        Me.gbPROFESSIONE = New System.Windows.Forms.GroupBox
        Me.optProfessione2 = New Opzione.opzione
        Me.optProfessione1 = New Opzione.opzione
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Utilizzatore = New System.Windows.Forms.GroupBox
        Me.Opzione2Utilizzatore = New Opzione.opzione
        Me.Opzione1Utilizzatore = New Opzione.opzione
        Me.DATI_PROFESSIONISTA = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.gbNome.SuspendLayout()
        Me.gbDATIFISCALI.SuspendLayout()
        Me.gbORDINE.SuspendLayout()
        Me.gbRECAPITO.SuspendLayout()
        Me.gbPROFESSIONE.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Utilizzatore.SuspendLayout()
        Me.DATI_PROFESSIONISTA.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(0, 544)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(690, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Se si inserisce la Città, la procedurà porrà in automatico anche la data alla fin" & _
            "e della parcella. "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbNome
        '
        Me.gbNome.BackColor = System.Drawing.Color.AliceBlue
        Me.gbNome.Controls.Add(Me.CasellaTesto1)
        Me.gbNome.Controls.Add(Me.Label2)
        Me.gbNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNome.ForeColor = System.Drawing.Color.Blue
        Me.gbNome.Location = New System.Drawing.Point(11, 19)
        Me.gbNome.Name = "gbNome"
        Me.gbNome.Size = New System.Drawing.Size(580, 40)
        Me.gbNome.TabIndex = 9
        Me.gbNome.TabStop = False
        Me.gbNome.Text = "INTESTAZIONE"
        '
        'CasellaTesto1
        '
        Me.CasellaTesto1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto1.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto1.Location = New System.Drawing.Point(160, 15)
        Me.CasellaTesto1.MantieniColore = False
        Me.CasellaTesto1.Multiline = True
        Me.CasellaTesto1.Name = "CasellaTesto1"
        Me.CasellaTesto1.Prestazioni = ""
        Me.CasellaTesto1.Size = New System.Drawing.Size(400, 20)
        Me.CasellaTesto1.TabIndex = 15
        Me.CasellaTesto1.TipoDiTesto = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(134, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Cognome e nome"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbDATIFISCALI
        '
        Me.gbDATIFISCALI.BackColor = System.Drawing.Color.AliceBlue
        Me.gbDATIFISCALI.Controls.Add(Me.CasellaTesto10)
        Me.gbDATIFISCALI.Controls.Add(Me.CasellaTesto9)
        Me.gbDATIFISCALI.Controls.Add(Me.lblFcodicef)
        Me.gbDATIFISCALI.Controls.Add(Me.lblFiva)
        Me.gbDATIFISCALI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDATIFISCALI.ForeColor = System.Drawing.Color.Blue
        Me.gbDATIFISCALI.Location = New System.Drawing.Point(11, 231)
        Me.gbDATIFISCALI.Name = "gbDATIFISCALI"
        Me.gbDATIFISCALI.Size = New System.Drawing.Size(580, 60)
        Me.gbDATIFISCALI.TabIndex = 11
        Me.gbDATIFISCALI.TabStop = False
        Me.gbDATIFISCALI.Text = "DATI FISCALI"
        '
        'CasellaTesto10
        '
        Me.CasellaTesto10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto10.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto10.Location = New System.Drawing.Point(160, 35)
        Me.CasellaTesto10.MantieniColore = False
        Me.CasellaTesto10.Multiline = True
        Me.CasellaTesto10.Name = "CasellaTesto10"
        Me.CasellaTesto10.Prestazioni = ""
        Me.CasellaTesto10.Size = New System.Drawing.Size(200, 20)
        Me.CasellaTesto10.TabIndex = 22
        Me.CasellaTesto10.TipoDiTesto = ""
        '
        'CasellaTesto9
        '
        Me.CasellaTesto9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto9.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto9.Location = New System.Drawing.Point(160, 15)
        Me.CasellaTesto9.MantieniColore = False
        Me.CasellaTesto9.Multiline = True
        Me.CasellaTesto9.Name = "CasellaTesto9"
        Me.CasellaTesto9.Prestazioni = ""
        Me.CasellaTesto9.Size = New System.Drawing.Size(200, 20)
        Me.CasellaTesto9.TabIndex = 21
        Me.CasellaTesto9.TipoDiTesto = ""
        '
        'lblFcodicef
        '
        Me.lblFcodicef.BackColor = System.Drawing.Color.Transparent
        Me.lblFcodicef.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFcodicef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFcodicef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFcodicef.Location = New System.Drawing.Point(16, 15)
        Me.lblFcodicef.Name = "lblFcodicef"
        Me.lblFcodicef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFcodicef.Size = New System.Drawing.Size(134, 20)
        Me.lblFcodicef.TabIndex = 2
        Me.lblFcodicef.Text = "Codice Fiscale"
        Me.lblFcodicef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFiva
        '
        Me.lblFiva.BackColor = System.Drawing.Color.Transparent
        Me.lblFiva.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFiva.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFiva.Location = New System.Drawing.Point(16, 35)
        Me.lblFiva.Name = "lblFiva"
        Me.lblFiva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFiva.Size = New System.Drawing.Size(134, 20)
        Me.lblFiva.TabIndex = 3
        Me.lblFiva.Text = "PARTITA  I.V.A."
        Me.lblFiva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbORDINE
        '
        Me.gbORDINE.BackColor = System.Drawing.Color.AliceBlue
        Me.gbORDINE.Controls.Add(Me.CasellaTesto13)
        Me.gbORDINE.Controls.Add(Me.CasellaTesto12)
        Me.gbORDINE.Controls.Add(Me.CasellaTesto11)
        Me.gbORDINE.Controls.Add(Me.lblOdataiscr)
        Me.gbORDINE.Controls.Add(Me.lblOniscriz)
        Me.gbORDINE.Controls.Add(Me.lblOordine)
        Me.gbORDINE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbORDINE.ForeColor = System.Drawing.Color.Blue
        Me.gbORDINE.Location = New System.Drawing.Point(11, 300)
        Me.gbORDINE.Name = "gbORDINE"
        Me.gbORDINE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbORDINE.Size = New System.Drawing.Size(392, 80)
        Me.gbORDINE.TabIndex = 12
        Me.gbORDINE.TabStop = False
        Me.gbORDINE.Text = "ORDINE DI APPARTENENZA"
        '
        'CasellaTesto13
        '
        Me.CasellaTesto13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto13.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto13.Location = New System.Drawing.Point(160, 55)
        Me.CasellaTesto13.MantieniColore = False
        Me.CasellaTesto13.Multiline = True
        Me.CasellaTesto13.Name = "CasellaTesto13"
        Me.CasellaTesto13.Prestazioni = ""
        Me.CasellaTesto13.Size = New System.Drawing.Size(220, 20)
        Me.CasellaTesto13.TabIndex = 23
        Me.CasellaTesto13.TipoDiTesto = ""
        '
        'CasellaTesto12
        '
        Me.CasellaTesto12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto12.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto12.Location = New System.Drawing.Point(160, 35)
        Me.CasellaTesto12.MantieniColore = False
        Me.CasellaTesto12.Multiline = True
        Me.CasellaTesto12.Name = "CasellaTesto12"
        Me.CasellaTesto12.Prestazioni = ""
        Me.CasellaTesto12.Size = New System.Drawing.Size(80, 20)
        Me.CasellaTesto12.TabIndex = 22
        Me.CasellaTesto12.TipoDiTesto = ""
        '
        'CasellaTesto11
        '
        Me.CasellaTesto11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto11.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto11.Location = New System.Drawing.Point(160, 15)
        Me.CasellaTesto11.MantieniColore = False
        Me.CasellaTesto11.Multiline = True
        Me.CasellaTesto11.Name = "CasellaTesto11"
        Me.CasellaTesto11.Prestazioni = ""
        Me.CasellaTesto11.Size = New System.Drawing.Size(220, 20)
        Me.CasellaTesto11.TabIndex = 21
        Me.CasellaTesto11.TipoDiTesto = ""
        '
        'lblOdataiscr
        '
        Me.lblOdataiscr.BackColor = System.Drawing.Color.Transparent
        Me.lblOdataiscr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOdataiscr.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdataiscr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOdataiscr.Location = New System.Drawing.Point(8, 55)
        Me.lblOdataiscr.Name = "lblOdataiscr"
        Me.lblOdataiscr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOdataiscr.Size = New System.Drawing.Size(142, 20)
        Me.lblOdataiscr.TabIndex = 5
        Me.lblOdataiscr.Text = "Data di iscrizione"
        Me.lblOdataiscr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOniscriz
        '
        Me.lblOniscriz.BackColor = System.Drawing.Color.Transparent
        Me.lblOniscriz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOniscriz.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOniscriz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOniscriz.Location = New System.Drawing.Point(8, 35)
        Me.lblOniscriz.Name = "lblOniscriz"
        Me.lblOniscriz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOniscriz.Size = New System.Drawing.Size(142, 20)
        Me.lblOniscriz.TabIndex = 4
        Me.lblOniscriz.Text = "N° di Iscrizione"
        Me.lblOniscriz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOordine
        '
        Me.lblOordine.BackColor = System.Drawing.Color.Transparent
        Me.lblOordine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOordine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOordine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOordine.Location = New System.Drawing.Point(8, 15)
        Me.lblOordine.Name = "lblOordine"
        Me.lblOordine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOordine.Size = New System.Drawing.Size(142, 20)
        Me.lblOordine.TabIndex = 3
        Me.lblOordine.Text = "Provincia"
        Me.lblOordine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbRECAPITO
        '
        Me.gbRECAPITO.BackColor = System.Drawing.Color.AliceBlue
        Me.gbRECAPITO.Controls.Add(Me.CasellaTEsto8)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto7)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto6)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto5)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto4)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto3)
        Me.gbRECAPITO.Controls.Add(Me.CasellaTesto2)
        Me.gbRECAPITO.Controls.Add(Me.lblRemail)
        Me.gbRECAPITO.Controls.Add(Me.lblRfax)
        Me.gbRECAPITO.Controls.Add(Me.lblRtelefono)
        Me.gbRECAPITO.Controls.Add(Me.lblRprovincia)
        Me.gbRECAPITO.Controls.Add(Me.lblRCitta)
        Me.gbRECAPITO.Controls.Add(Me.lblRcap)
        Me.gbRECAPITO.Controls.Add(Me.lblRIndirizzo)
        Me.gbRECAPITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRECAPITO.ForeColor = System.Drawing.Color.Blue
        Me.gbRECAPITO.Location = New System.Drawing.Point(11, 65)
        Me.gbRECAPITO.Name = "gbRECAPITO"
        Me.gbRECAPITO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbRECAPITO.Size = New System.Drawing.Size(580, 160)
        Me.gbRECAPITO.TabIndex = 10
        Me.gbRECAPITO.TabStop = False
        Me.gbRECAPITO.Text = "RECAPITI"
        '
        'CasellaTEsto8
        '
        Me.CasellaTEsto8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTEsto8.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTEsto8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTEsto8.Location = New System.Drawing.Point(160, 135)
        Me.CasellaTEsto8.MantieniColore = False
        Me.CasellaTEsto8.Multiline = True
        Me.CasellaTEsto8.Name = "CasellaTEsto8"
        Me.CasellaTEsto8.Prestazioni = ""
        Me.CasellaTEsto8.Size = New System.Drawing.Size(400, 20)
        Me.CasellaTEsto8.TabIndex = 22
        Me.CasellaTEsto8.TipoDiTesto = ""
        '
        'CasellaTesto7
        '
        Me.CasellaTesto7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto7.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto7.Location = New System.Drawing.Point(160, 115)
        Me.CasellaTesto7.MantieniColore = False
        Me.CasellaTesto7.Multiline = True
        Me.CasellaTesto7.Name = "CasellaTesto7"
        Me.CasellaTesto7.Prestazioni = ""
        Me.CasellaTesto7.Size = New System.Drawing.Size(130, 20)
        Me.CasellaTesto7.TabIndex = 21
        Me.CasellaTesto7.TipoDiTesto = ""
        '
        'CasellaTesto6
        '
        Me.CasellaTesto6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto6.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto6.Location = New System.Drawing.Point(160, 95)
        Me.CasellaTesto6.MantieniColore = False
        Me.CasellaTesto6.Multiline = True
        Me.CasellaTesto6.Name = "CasellaTesto6"
        Me.CasellaTesto6.Prestazioni = ""
        Me.CasellaTesto6.Size = New System.Drawing.Size(130, 20)
        Me.CasellaTesto6.TabIndex = 20
        Me.CasellaTesto6.TipoDiTesto = ""
        '
        'CasellaTesto5
        '
        Me.CasellaTesto5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto5.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto5.Location = New System.Drawing.Point(160, 75)
        Me.CasellaTesto5.MantieniColore = False
        Me.CasellaTesto5.Multiline = True
        Me.CasellaTesto5.Name = "CasellaTesto5"
        Me.CasellaTesto5.Prestazioni = ""
        Me.CasellaTesto5.Size = New System.Drawing.Size(40, 20)
        Me.CasellaTesto5.TabIndex = 19
        Me.CasellaTesto5.TipoDiTesto = ""
        '
        'CasellaTesto4
        '
        Me.CasellaTesto4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto4.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto4.Location = New System.Drawing.Point(160, 55)
        Me.CasellaTesto4.MantieniColore = False
        Me.CasellaTesto4.Multiline = True
        Me.CasellaTesto4.Name = "CasellaTesto4"
        Me.CasellaTesto4.Prestazioni = ""
        Me.CasellaTesto4.Size = New System.Drawing.Size(400, 20)
        Me.CasellaTesto4.TabIndex = 18
        Me.CasellaTesto4.TipoDiTesto = ""
        '
        'CasellaTesto3
        '
        Me.CasellaTesto3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto3.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto3.Location = New System.Drawing.Point(160, 35)
        Me.CasellaTesto3.MantieniColore = False
        Me.CasellaTesto3.Multiline = True
        Me.CasellaTesto3.Name = "CasellaTesto3"
        Me.CasellaTesto3.Prestazioni = ""
        Me.CasellaTesto3.Size = New System.Drawing.Size(70, 20)
        Me.CasellaTesto3.TabIndex = 17
        Me.CasellaTesto3.TipoDiTesto = ""
        '
        'CasellaTesto2
        '
        Me.CasellaTesto2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CasellaTesto2.ColoreFocus = System.Drawing.Color.Azure
        Me.CasellaTesto2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasellaTesto2.Location = New System.Drawing.Point(160, 15)
        Me.CasellaTesto2.MantieniColore = False
        Me.CasellaTesto2.Multiline = True
        Me.CasellaTesto2.Name = "CasellaTesto2"
        Me.CasellaTesto2.Prestazioni = ""
        Me.CasellaTesto2.Size = New System.Drawing.Size(400, 20)
        Me.CasellaTesto2.TabIndex = 16
        Me.CasellaTesto2.TipoDiTesto = ""
        '
        'lblRemail
        '
        Me.lblRemail.BackColor = System.Drawing.Color.Transparent
        Me.lblRemail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRemail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRemail.Location = New System.Drawing.Point(16, 135)
        Me.lblRemail.Name = "lblRemail"
        Me.lblRemail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRemail.Size = New System.Drawing.Size(134, 20)
        Me.lblRemail.TabIndex = 13
        Me.lblRemail.Text = "E-MAIL"
        Me.lblRemail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRfax
        '
        Me.lblRfax.BackColor = System.Drawing.Color.Transparent
        Me.lblRfax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRfax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRfax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRfax.Location = New System.Drawing.Point(10, 115)
        Me.lblRfax.Name = "lblRfax"
        Me.lblRfax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRfax.Size = New System.Drawing.Size(134, 20)
        Me.lblRfax.TabIndex = 12
        Me.lblRfax.Text = "FAX "
        Me.lblRfax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRtelefono
        '
        Me.lblRtelefono.BackColor = System.Drawing.Color.Transparent
        Me.lblRtelefono.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRtelefono.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRtelefono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRtelefono.Location = New System.Drawing.Point(10, 95)
        Me.lblRtelefono.Name = "lblRtelefono"
        Me.lblRtelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRtelefono.Size = New System.Drawing.Size(134, 20)
        Me.lblRtelefono.TabIndex = 11
        Me.lblRtelefono.Text = "Tel."
        Me.lblRtelefono.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRprovincia
        '
        Me.lblRprovincia.BackColor = System.Drawing.Color.Transparent
        Me.lblRprovincia.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRprovincia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRprovincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRprovincia.Location = New System.Drawing.Point(10, 75)
        Me.lblRprovincia.Name = "lblRprovincia"
        Me.lblRprovincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRprovincia.Size = New System.Drawing.Size(134, 20)
        Me.lblRprovincia.TabIndex = 10
        Me.lblRprovincia.Text = "Provincia"
        Me.lblRprovincia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCitta
        '
        Me.lblRCitta.BackColor = System.Drawing.Color.Transparent
        Me.lblRCitta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRCitta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCitta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRCitta.Location = New System.Drawing.Point(10, 55)
        Me.lblRCitta.Name = "lblRCitta"
        Me.lblRCitta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRCitta.Size = New System.Drawing.Size(134, 20)
        Me.lblRCitta.TabIndex = 9
        Me.lblRCitta.Text = "Citta'"
        Me.lblRCitta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRcap
        '
        Me.lblRcap.BackColor = System.Drawing.Color.Transparent
        Me.lblRcap.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRcap.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRcap.Location = New System.Drawing.Point(10, 35)
        Me.lblRcap.Name = "lblRcap"
        Me.lblRcap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRcap.Size = New System.Drawing.Size(134, 20)
        Me.lblRcap.TabIndex = 8
        Me.lblRcap.Text = "Cap"
        Me.lblRcap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRIndirizzo
        '
        Me.lblRIndirizzo.BackColor = System.Drawing.Color.Transparent
        Me.lblRIndirizzo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRIndirizzo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRIndirizzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRIndirizzo.Location = New System.Drawing.Point(10, 15)
        Me.lblRIndirizzo.Name = "lblRIndirizzo"
        Me.lblRIndirizzo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRIndirizzo.Size = New System.Drawing.Size(134, 20)
        Me.lblRIndirizzo.TabIndex = 7
        Me.lblRIndirizzo.Text = "Indirizzo"
        Me.lblRIndirizzo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbPROFESSIONE
        '
        Me.gbPROFESSIONE.BackColor = System.Drawing.Color.AliceBlue
        Me.gbPROFESSIONE.Controls.Add(Me.optProfessione2)
        Me.gbPROFESSIONE.Controls.Add(Me.optProfessione1)
        Me.gbPROFESSIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPROFESSIONE.ForeColor = System.Drawing.Color.Blue
        Me.gbPROFESSIONE.Location = New System.Drawing.Point(429, 300)
        Me.gbPROFESSIONE.Name = "gbPROFESSIONE"
        Me.gbPROFESSIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbPROFESSIONE.Size = New System.Drawing.Size(171, 80)
        Me.gbPROFESSIONE.TabIndex = 13
        Me.gbPROFESSIONE.TabStop = False
        Me.gbPROFESSIONE.Text = "PROFESSIONE"
        '
        'optProfessione2
        '
        Me.optProfessione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optProfessione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProfessione2.ForeColor = System.Drawing.Color.Blue
        Me.optProfessione2.Location = New System.Drawing.Point(40, 20)
        Me.optProfessione2.Name = "optProfessione2"
        Me.optProfessione2.Size = New System.Drawing.Size(120, 24)
        Me.optProfessione2.TabIndex = 0
        Me.optProfessione2.Text = "ARCHITETTO"
        '
        'optProfessione1
        '
        Me.optProfessione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optProfessione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProfessione1.ForeColor = System.Drawing.Color.Blue
        Me.optProfessione1.Location = New System.Drawing.Point(40, 44)
        Me.optProfessione1.Name = "optProfessione1"
        Me.optProfessione1.Size = New System.Drawing.Size(120, 24)
        Me.optProfessione1.TabIndex = 1
        Me.optProfessione1.Text = "INGEGNERE"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Utilizzatore)
        Me.Panel1.Controls.Add(Me.DATI_PROFESSIONISTA)
        Me.Panel1.Location = New System.Drawing.Point(25, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 486)
        Me.Panel1.TabIndex = 14
        '
        'Utilizzatore
        '
        Me.Utilizzatore.Controls.Add(Me.Opzione2Utilizzatore)
        Me.Utilizzatore.Controls.Add(Me.Opzione1Utilizzatore)
        Me.Utilizzatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Utilizzatore.Location = New System.Drawing.Point(116, 13)
        Me.Utilizzatore.Name = "Utilizzatore"
        Me.Utilizzatore.Size = New System.Drawing.Size(405, 50)
        Me.Utilizzatore.TabIndex = 17
        Me.Utilizzatore.TabStop = False
        Me.Utilizzatore.Text = "UTILIZZATORE"
        '
        'Opzione2Utilizzatore
        '
        Me.Opzione2Utilizzatore.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2Utilizzatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2Utilizzatore.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2Utilizzatore.Location = New System.Drawing.Point(306, 17)
        Me.Opzione2Utilizzatore.Name = "Opzione2Utilizzatore"
        Me.Opzione2Utilizzatore.Size = New System.Drawing.Size(65, 24)
        Me.Opzione2Utilizzatore.TabIndex = 2
        Me.Opzione2Utilizzatore.Text = "ENTE"
        '
        'Opzione1Utilizzatore
        '
        Me.Opzione1Utilizzatore.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1Utilizzatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1Utilizzatore.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1Utilizzatore.Location = New System.Drawing.Point(19, 17)
        Me.Opzione1Utilizzatore.Name = "Opzione1Utilizzatore"
        Me.Opzione1Utilizzatore.Size = New System.Drawing.Size(242, 24)
        Me.Opzione1Utilizzatore.TabIndex = 1
        Me.Opzione1Utilizzatore.Text = "SINGOLO PROFESSIONISTA"
        '
        'DATI_PROFESSIONISTA
        '
        Me.DATI_PROFESSIONISTA.Controls.Add(Me.gbNome)
        Me.DATI_PROFESSIONISTA.Controls.Add(Me.gbPROFESSIONE)
        Me.DATI_PROFESSIONISTA.Controls.Add(Me.gbRECAPITO)
        Me.DATI_PROFESSIONISTA.Controls.Add(Me.gbORDINE)
        Me.DATI_PROFESSIONISTA.Controls.Add(Me.gbDATIFISCALI)
        Me.DATI_PROFESSIONISTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATI_PROFESSIONISTA.Location = New System.Drawing.Point(15, 80)
        Me.DATI_PROFESSIONISTA.Name = "DATI_PROFESSIONISTA"
        Me.DATI_PROFESSIONISTA.Size = New System.Drawing.Size(606, 394)
        Me.DATI_PROFESSIONISTA.TabIndex = 16
        Me.DATI_PROFESSIONISTA.TabStop = False
        Me.DATI_PROFESSIONISTA.Text = "DATI DEL PROFESSIONISTA"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkRed
        Me.Button1.Location = New System.Drawing.Point(262, 504)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 36)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "PROCEDI"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PIA_3_3_DatiUtente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(690, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_3_1_DatiUtente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATI DELL'UTILIZZATORE"
        Me.gbNome.ResumeLayout(False)
        Me.gbNome.PerformLayout()
        Me.gbDATIFISCALI.ResumeLayout(False)
        Me.gbDATIFISCALI.PerformLayout()
        Me.gbORDINE.ResumeLayout(False)
        Me.gbORDINE.PerformLayout()
        Me.gbRECAPITO.ResumeLayout(False)
        Me.gbRECAPITO.PerformLayout()
        Me.gbPROFESSIONE.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Utilizzatore.ResumeLayout(False)
        Me.DATI_PROFESSIONISTA.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbNome As System.Windows.Forms.GroupBox
    Friend WithEvents gbDATIFISCALI As System.Windows.Forms.GroupBox
    Public WithEvents lblFcodicef As System.Windows.Forms.Label
    Public WithEvents lblFiva As System.Windows.Forms.Label
    Public WithEvents gbORDINE As System.Windows.Forms.GroupBox
    Public WithEvents lblOdataiscr As System.Windows.Forms.Label
    Public WithEvents lblOniscriz As System.Windows.Forms.Label
    Public WithEvents lblOordine As System.Windows.Forms.Label
    Public WithEvents gbRECAPITO As System.Windows.Forms.GroupBox
    Public WithEvents lblRemail As System.Windows.Forms.Label
    Public WithEvents lblRfax As System.Windows.Forms.Label
    Public WithEvents lblRtelefono As System.Windows.Forms.Label
    Public WithEvents lblRprovincia As System.Windows.Forms.Label
    Public WithEvents lblRCitta As System.Windows.Forms.Label
    Public WithEvents lblRcap As System.Windows.Forms.Label
    Public WithEvents lblRIndirizzo As System.Windows.Forms.Label
    Public WithEvents gbPROFESSIONE As System.Windows.Forms.GroupBox
    Friend WithEvents optProfessione2 As Opzione.opzione
    Public WithEvents optProfessione1 As Opzione.opzione
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CasellaTesto1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTEsto8 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto7 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto6 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto5 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto10 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto9 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto13 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto12 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents CasellaTesto11 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DATI_PROFESSIONISTA As System.Windows.Forms.GroupBox
    Friend WithEvents Utilizzatore As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione2Utilizzatore As Opzione.opzione
    Friend WithEvents Opzione1Utilizzatore As Opzione.opzione
End Class
