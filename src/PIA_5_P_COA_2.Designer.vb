<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PIA_5_P_COA_2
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
        Me.fraCONTRATTO = New System.Windows.Forms.GroupBox()
        Me.frame1_datigenerali = New System.Windows.Forms.GroupBox()
        Me.optRIPARTO2 = New Opzione.opzione()
        Me.optRIPARTO1 = New Opzione.opzione()
        Me.cboDecreti = New System.Windows.Forms.ComboBox()
        Me.lblCOA13 = New System.Windows.Forms.Label()
        Me.lblCOA01 = New System.Windows.Forms.Label()
        Me.fraImporti = New System.Windows.Forms.GroupBox()
        Me.cdImporto4 = New BoxNumerico.BoxNumerico()
        Me.cdImporto3 = New BoxNumerico.BoxNumerico()
        Me.cdImporto2 = New BoxNumerico.BoxNumerico()
        Me.cdImporto1 = New BoxNumerico.BoxNumerico()
        Me.lblCOA12 = New System.Windows.Forms.Label()
        Me.lblCOA10 = New System.Windows.Forms.Label()
        Me.lblCOA02 = New System.Windows.Forms.Label()
        Me.lblCOA03 = New System.Windows.Forms.Label()
        Me.fraMaggiorazioni = New System.Windows.Forms.GroupBox()
        Me.chkRedazioneGiudizi = New Scelta.Scelta()
        Me.cdMaggiorazioneOpereManutenzione = New BoxNumerico.BoxNumerico()
        Me.cdMaggiorazioneCorsoOpera = New BoxNumerico.BoxNumerico()
        Me.lblCOA04 = New System.Windows.Forms.Label()
        Me.lblCOA05 = New System.Windows.Forms.Label()
        Me.lblCOA06 = New System.Windows.Forms.Label()
        Me.lblCOA07 = New System.Windows.Forms.Label()
        Me.lblCOA08 = New System.Windows.Forms.Label()
        Me.lblCOA09 = New System.Windows.Forms.Label()
        Me.fraRevisione = New System.Windows.Forms.GroupBox()
        Me.ciNumeroPagine1 = New BoxNumerico.BoxNumerico()
        Me.ciNumeroPagine0 = New BoxNumerico.BoxNumerico()
        Me.optREVISIONECONTABILE2 = New Opzione.opzione()
        Me.optREVISIONECONTABILE1 = New Opzione.opzione()
        Me.chkDataPrestazione = New Scelta.Scelta()
        Me.lblFogli1 = New System.Windows.Forms.Label()
        Me.lblFogli0 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.fraCONTRATTO.SuspendLayout()
        Me.frame1_datigenerali.SuspendLayout()
        Me.fraImporti.SuspendLayout()
        Me.fraMaggiorazioni.SuspendLayout()
        Me.fraRevisione.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraCONTRATTO
        '
        Me.fraCONTRATTO.BackColor = System.Drawing.Color.AliceBlue
        Me.fraCONTRATTO.Controls.Add(Me.frame1_datigenerali)
        Me.fraCONTRATTO.Controls.Add(Me.fraImporti)
        Me.fraCONTRATTO.Controls.Add(Me.fraMaggiorazioni)
        Me.fraCONTRATTO.Controls.Add(Me.fraRevisione)
        Me.fraCONTRATTO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCONTRATTO.ForeColor = System.Drawing.Color.Crimson
        Me.fraCONTRATTO.Location = New System.Drawing.Point(10, 8)
        Me.fraCONTRATTO.Name = "fraCONTRATTO"
        Me.fraCONTRATTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCONTRATTO.Size = New System.Drawing.Size(500, 540)
        Me.fraCONTRATTO.TabIndex = 83
        Me.fraCONTRATTO.TabStop = False
        Me.fraCONTRATTO.Text = "CONTRATTO"
        '
        'frame1_datigenerali
        '
        Me.frame1_datigenerali.BackColor = System.Drawing.Color.Transparent
        Me.frame1_datigenerali.Controls.Add(Me.optRIPARTO2)
        Me.frame1_datigenerali.Controls.Add(Me.optRIPARTO1)
        Me.frame1_datigenerali.Controls.Add(Me.cboDecreti)
        Me.frame1_datigenerali.Controls.Add(Me.lblCOA13)
        Me.frame1_datigenerali.Controls.Add(Me.lblCOA01)
        Me.frame1_datigenerali.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame1_datigenerali.ForeColor = System.Drawing.Color.Blue
        Me.frame1_datigenerali.Location = New System.Drawing.Point(7, 20)
        Me.frame1_datigenerali.Name = "frame1_datigenerali"
        Me.frame1_datigenerali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame1_datigenerali.Size = New System.Drawing.Size(480, 100)
        Me.frame1_datigenerali.TabIndex = 13
        Me.frame1_datigenerali.TabStop = False
        Me.frame1_datigenerali.Text = "DATI GENERALI RELATIVI AL CONTRATTO"
        '
        'optRIPARTO2
        '
        Me.optRIPARTO2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optRIPARTO2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRIPARTO2.ForeColor = System.Drawing.Color.Blue
        Me.optRIPARTO2.Location = New System.Drawing.Point(120, 72)
        Me.optRIPARTO2.Name = "optRIPARTO2"
        Me.optRIPARTO2.Size = New System.Drawing.Size(264, 18)
        Me.optRIPARTO2.TabIndex = 20
        Me.optRIPARTO2.Text = "CON RIPARTO DELLE SPESE"
        '
        'optRIPARTO1
        '
        Me.optRIPARTO1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optRIPARTO1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRIPARTO1.ForeColor = System.Drawing.Color.Blue
        Me.optRIPARTO1.Location = New System.Drawing.Point(120, 48)
        Me.optRIPARTO1.Name = "optRIPARTO1"
        Me.optRIPARTO1.Size = New System.Drawing.Size(256, 24)
        Me.optRIPARTO1.TabIndex = 19
        Me.optRIPARTO1.Text = "SENZA RIPARTO DELLE SPESE"
        '
        'cboDecreti
        '
        Me.cboDecreti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboDecreti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDecreti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDecreti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDecreti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDecreti.Items.AddRange(New Object() {"D.M. 13-04-1976  dal   06/05/76  al  18/07/81", "D.M. 29-06-1981  dal   19/07/81  al  30/06/87", "D.M. 11-06-1987  dopo lo 01/07/87"})
        Me.cboDecreti.Location = New System.Drawing.Point(149, 18)
        Me.cboDecreti.Name = "cboDecreti"
        Me.cboDecreti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDecreti.Size = New System.Drawing.Size(287, 24)
        Me.cboDecreti.TabIndex = 14
        '
        'lblCOA13
        '
        Me.lblCOA13.AutoSize = True
        Me.lblCOA13.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA13.ForeColor = System.Drawing.Color.Blue
        Me.lblCOA13.Location = New System.Drawing.Point(32, 64)
        Me.lblCOA13.Name = "lblCOA13"
        Me.lblCOA13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA13.Size = New System.Drawing.Size(73, 15)
        Me.lblCOA13.TabIndex = 15
        Me.lblCOA13.Text = "COLLAUDO"
        '
        'lblCOA01
        '
        Me.lblCOA01.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA01.Location = New System.Drawing.Point(10, 18)
        Me.lblCOA01.Name = "lblCOA01"
        Me.lblCOA01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA01.Size = New System.Drawing.Size(138, 24)
        Me.lblCOA01.TabIndex = 17
        Me.lblCOA01.Text = "PERIODO TARIFFARIO"
        Me.lblCOA01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraImporti
        '
        Me.fraImporti.BackColor = System.Drawing.Color.Transparent
        Me.fraImporti.Controls.Add(Me.cdImporto4)
        Me.fraImporti.Controls.Add(Me.cdImporto3)
        Me.fraImporti.Controls.Add(Me.cdImporto2)
        Me.fraImporti.Controls.Add(Me.cdImporto1)
        Me.fraImporti.Controls.Add(Me.lblCOA12)
        Me.fraImporti.Controls.Add(Me.lblCOA10)
        Me.fraImporti.Controls.Add(Me.lblCOA02)
        Me.fraImporti.Controls.Add(Me.lblCOA03)
        Me.fraImporti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraImporti.ForeColor = System.Drawing.Color.Blue
        Me.fraImporti.Location = New System.Drawing.Point(8, 130)
        Me.fraImporti.Name = "fraImporti"
        Me.fraImporti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraImporti.Size = New System.Drawing.Size(480, 100)
        Me.fraImporti.TabIndex = 19
        Me.fraImporti.TabStop = False
        Me.fraImporti.Text = "IMPORTI DEI LAVORI COLLAUDATI"
        '
        'cdImporto4
        '
        Me.cdImporto4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImporto4.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImporto4.ConsentiZero = True
        Me.cdImporto4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImporto4.Location = New System.Drawing.Point(328, 64)
        Me.cdImporto4.MantieniColore = False
        Me.cdImporto4.Multiline = True
        Me.cdImporto4.Name = "cdImporto4"
        Me.cdImporto4.NumeroCifreDecimali = 2
        Me.cdImporto4.SempreDecimali = False
        Me.cdImporto4.Size = New System.Drawing.Size(128, 23)
        Me.cdImporto4.TabIndex = 35
        Me.cdImporto4.Text = "0,00"
        Me.cdImporto4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImporto4.Valore = 0.0R
        Me.cdImporto4.ValoreMassimo = 1000000000000.0R
        Me.cdImporto4.ValoreMinimo = 0.0R
        '
        'cdImporto3
        '
        Me.cdImporto3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImporto3.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImporto3.ConsentiZero = True
        Me.cdImporto3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImporto3.Location = New System.Drawing.Point(328, 39)
        Me.cdImporto3.MantieniColore = False
        Me.cdImporto3.Multiline = True
        Me.cdImporto3.Name = "cdImporto3"
        Me.cdImporto3.NumeroCifreDecimali = 2
        Me.cdImporto3.SempreDecimali = False
        Me.cdImporto3.Size = New System.Drawing.Size(128, 23)
        Me.cdImporto3.TabIndex = 34
        Me.cdImporto3.Text = "0,00"
        Me.cdImporto3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImporto3.Valore = 0.0R
        Me.cdImporto3.ValoreMassimo = 1000000000000.0R
        Me.cdImporto3.ValoreMinimo = 0.0R
        '
        'cdImporto2
        '
        Me.cdImporto2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImporto2.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImporto2.ConsentiZero = True
        Me.cdImporto2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImporto2.Location = New System.Drawing.Point(176, 64)
        Me.cdImporto2.MantieniColore = False
        Me.cdImporto2.Multiline = True
        Me.cdImporto2.Name = "cdImporto2"
        Me.cdImporto2.NumeroCifreDecimali = 2
        Me.cdImporto2.SempreDecimali = False
        Me.cdImporto2.Size = New System.Drawing.Size(128, 23)
        Me.cdImporto2.TabIndex = 33
        Me.cdImporto2.Text = "0,00"
        Me.cdImporto2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImporto2.Valore = 0.0R
        Me.cdImporto2.ValoreMassimo = 1000000000000.0R
        Me.cdImporto2.ValoreMinimo = 0.0R
        '
        'cdImporto1
        '
        Me.cdImporto1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImporto1.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImporto1.ConsentiZero = True
        Me.cdImporto1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImporto1.Location = New System.Drawing.Point(176, 40)
        Me.cdImporto1.MantieniColore = False
        Me.cdImporto1.Multiline = True
        Me.cdImporto1.Name = "cdImporto1"
        Me.cdImporto1.NumeroCifreDecimali = 2
        Me.cdImporto1.SempreDecimali = False
        Me.cdImporto1.Size = New System.Drawing.Size(128, 23)
        Me.cdImporto1.TabIndex = 32
        Me.cdImporto1.Text = "0,00"
        Me.cdImporto1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImporto1.Valore = 0.0R
        Me.cdImporto1.ValoreMassimo = 1000000000000.0R
        Me.cdImporto1.ValoreMinimo = 0.0R
        '
        'lblCOA12
        '
        Me.lblCOA12.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA12.Location = New System.Drawing.Point(328, 18)
        Me.lblCOA12.Name = "lblCOA12"
        Me.lblCOA12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA12.Size = New System.Drawing.Size(128, 14)
        Me.lblCOA12.TabIndex = 21
        Me.lblCOA12.Text = "RISERVE"
        Me.lblCOA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCOA10
        '
        Me.lblCOA10.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA10.Location = New System.Drawing.Point(176, 20)
        Me.lblCOA10.Name = "lblCOA10"
        Me.lblCOA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA10.Size = New System.Drawing.Size(128, 14)
        Me.lblCOA10.TabIndex = 20
        Me.lblCOA10.Text = "RICONOSCIUTI"
        Me.lblCOA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCOA02
        '
        Me.lblCOA02.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA02.Location = New System.Drawing.Point(12, 40)
        Me.lblCOA02.Name = "lblCOA02"
        Me.lblCOA02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA02.Size = New System.Drawing.Size(135, 23)
        Me.lblCOA02.TabIndex = 22
        Me.lblCOA02.Text = "OPERE E FORNITURE"
        Me.lblCOA02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOA03
        '
        Me.lblCOA03.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA03.Location = New System.Drawing.Point(12, 64)
        Me.lblCOA03.Name = "lblCOA03"
        Me.lblCOA03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA03.Size = New System.Drawing.Size(168, 23)
        Me.lblCOA03.TabIndex = 27
        Me.lblCOA03.Text = "LAVORI DI MANUTENZIONE"
        Me.lblCOA03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraMaggiorazioni
        '
        Me.fraMaggiorazioni.BackColor = System.Drawing.Color.Transparent
        Me.fraMaggiorazioni.Controls.Add(Me.chkRedazioneGiudizi)
        Me.fraMaggiorazioni.Controls.Add(Me.cdMaggiorazioneOpereManutenzione)
        Me.fraMaggiorazioni.Controls.Add(Me.cdMaggiorazioneCorsoOpera)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA04)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA05)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA06)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA07)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA08)
        Me.fraMaggiorazioni.Controls.Add(Me.lblCOA09)
        Me.fraMaggiorazioni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMaggiorazioni.ForeColor = System.Drawing.Color.Blue
        Me.fraMaggiorazioni.Location = New System.Drawing.Point(9, 232)
        Me.fraMaggiorazioni.Name = "fraMaggiorazioni"
        Me.fraMaggiorazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMaggiorazioni.Size = New System.Drawing.Size(475, 144)
        Me.fraMaggiorazioni.TabIndex = 32
        Me.fraMaggiorazioni.TabStop = False
        Me.fraMaggiorazioni.Text = "MAGGIORAZIONI"
        '
        'chkRedazioneGiudizi
        '
        Me.chkRedazioneGiudizi.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkRedazioneGiudizi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRedazioneGiudizi.ForeColor = System.Drawing.Color.Blue
        Me.chkRedazioneGiudizi.Location = New System.Drawing.Point(16, 104)
        Me.chkRedazioneGiudizi.MantieniAltezza = False
        Me.chkRedazioneGiudizi.Name = "chkRedazioneGiudizi"
        Me.chkRedazioneGiudizi.Size = New System.Drawing.Size(432, 36)
        Me.chkRedazioneGiudizi.TabIndex = 44
        Me.chkRedazioneGiudizi.Text = "MAGGIORAZIONE PER REDAZIONE RELAZIONI COMPLEMENTARI AGLI ATTI DI COLLAUDO"
        '
        'cdMaggiorazioneOpereManutenzione
        '
        Me.cdMaggiorazioneOpereManutenzione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazioneOpereManutenzione.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazioneOpereManutenzione.ConsentiZero = True
        Me.cdMaggiorazioneOpereManutenzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazioneOpereManutenzione.Location = New System.Drawing.Point(360, 56)
        Me.cdMaggiorazioneOpereManutenzione.MantieniColore = False
        Me.cdMaggiorazioneOpereManutenzione.Multiline = True
        Me.cdMaggiorazioneOpereManutenzione.Name = "cdMaggiorazioneOpereManutenzione"
        Me.cdMaggiorazioneOpereManutenzione.NumeroCifreDecimali = 2
        Me.cdMaggiorazioneOpereManutenzione.SempreDecimali = False
        Me.cdMaggiorazioneOpereManutenzione.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazioneOpereManutenzione.TabIndex = 43
        Me.cdMaggiorazioneOpereManutenzione.Text = "0,00"
        Me.cdMaggiorazioneOpereManutenzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazioneOpereManutenzione.Valore = 0.0R
        Me.cdMaggiorazioneOpereManutenzione.ValoreMassimo = 50.0R
        Me.cdMaggiorazioneOpereManutenzione.ValoreMinimo = 0.0R
        '
        'cdMaggiorazioneCorsoOpera
        '
        Me.cdMaggiorazioneCorsoOpera.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdMaggiorazioneCorsoOpera.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdMaggiorazioneCorsoOpera.ConsentiZero = True
        Me.cdMaggiorazioneCorsoOpera.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdMaggiorazioneCorsoOpera.Location = New System.Drawing.Point(360, 24)
        Me.cdMaggiorazioneCorsoOpera.MantieniColore = False
        Me.cdMaggiorazioneCorsoOpera.Multiline = True
        Me.cdMaggiorazioneCorsoOpera.Name = "cdMaggiorazioneCorsoOpera"
        Me.cdMaggiorazioneCorsoOpera.NumeroCifreDecimali = 2
        Me.cdMaggiorazioneCorsoOpera.SempreDecimali = False
        Me.cdMaggiorazioneCorsoOpera.Size = New System.Drawing.Size(72, 23)
        Me.cdMaggiorazioneCorsoOpera.TabIndex = 42
        Me.cdMaggiorazioneCorsoOpera.Text = "0,00"
        Me.cdMaggiorazioneCorsoOpera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdMaggiorazioneCorsoOpera.Valore = 0.0R
        Me.cdMaggiorazioneCorsoOpera.ValoreMassimo = 30.0R
        Me.cdMaggiorazioneCorsoOpera.ValoreMinimo = 15.0R
        '
        'lblCOA04
        '
        Me.lblCOA04.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA04.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA04.Location = New System.Drawing.Point(22, 24)
        Me.lblCOA04.Name = "lblCOA04"
        Me.lblCOA04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA04.Size = New System.Drawing.Size(333, 23)
        Me.lblCOA04.TabIndex = 33
        Me.lblCOA04.Text = "MAGGIORAZIONE PER COLLAUDO IN CORSO D'OPERA"
        Me.lblCOA04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOA05
        '
        Me.lblCOA05.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA05.ForeColor = System.Drawing.Color.Indigo
        Me.lblCOA05.Location = New System.Drawing.Point(23, 44)
        Me.lblCOA05.Name = "lblCOA05"
        Me.lblCOA05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA05.Size = New System.Drawing.Size(283, 19)
        Me.lblCOA05.TabIndex = 34
        Me.lblCOA05.Text = "durante esecuzione"
        '
        'lblCOA06
        '
        Me.lblCOA06.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCOA06.Location = New System.Drawing.Point(22, 56)
        Me.lblCOA06.Name = "lblCOA06"
        Me.lblCOA06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA06.Size = New System.Drawing.Size(306, 23)
        Me.lblCOA06.TabIndex = 37
        Me.lblCOA06.Text = "MAGGIORAZIONE PER LAVORI DI MANUTENZIONE"
        Me.lblCOA06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOA07
        '
        Me.lblCOA07.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA07.ForeColor = System.Drawing.Color.Indigo
        Me.lblCOA07.Location = New System.Drawing.Point(22, 76)
        Me.lblCOA07.Name = "lblCOA07"
        Me.lblCOA07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA07.Size = New System.Drawing.Size(282, 19)
        Me.lblCOA07.TabIndex = 38
        Me.lblCOA07.Text = "se applicabile :  da un min dello 0% ad un max del 50%"
        '
        'lblCOA08
        '
        Me.lblCOA08.AutoSize = True
        Me.lblCOA08.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA08.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA08.ForeColor = System.Drawing.Color.Blue
        Me.lblCOA08.Location = New System.Drawing.Point(436, 28)
        Me.lblCOA08.Name = "lblCOA08"
        Me.lblCOA08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA08.Size = New System.Drawing.Size(21, 18)
        Me.lblCOA08.TabIndex = 36
        Me.lblCOA08.Text = "%"
        '
        'lblCOA09
        '
        Me.lblCOA09.AutoSize = True
        Me.lblCOA09.BackColor = System.Drawing.Color.Transparent
        Me.lblCOA09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCOA09.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOA09.ForeColor = System.Drawing.Color.Blue
        Me.lblCOA09.Location = New System.Drawing.Point(439, 60)
        Me.lblCOA09.Name = "lblCOA09"
        Me.lblCOA09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCOA09.Size = New System.Drawing.Size(21, 18)
        Me.lblCOA09.TabIndex = 40
        Me.lblCOA09.Text = "%"
        '
        'fraRevisione
        '
        Me.fraRevisione.BackColor = System.Drawing.Color.Transparent
        Me.fraRevisione.Controls.Add(Me.ciNumeroPagine1)
        Me.fraRevisione.Controls.Add(Me.ciNumeroPagine0)
        Me.fraRevisione.Controls.Add(Me.optREVISIONECONTABILE2)
        Me.fraRevisione.Controls.Add(Me.optREVISIONECONTABILE1)
        Me.fraRevisione.Controls.Add(Me.chkDataPrestazione)
        Me.fraRevisione.Controls.Add(Me.lblFogli1)
        Me.fraRevisione.Controls.Add(Me.lblFogli0)
        Me.fraRevisione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRevisione.ForeColor = System.Drawing.Color.Blue
        Me.fraRevisione.Location = New System.Drawing.Point(8, 384)
        Me.fraRevisione.Name = "fraRevisione"
        Me.fraRevisione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRevisione.Size = New System.Drawing.Size(476, 136)
        Me.fraRevisione.TabIndex = 42
        Me.fraRevisione.TabStop = False
        Me.fraRevisione.Text = "DATI PER REVISIONE TECNICO CONTABILE"
        '
        'ciNumeroPagine1
        '
        Me.ciNumeroPagine1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciNumeroPagine1.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciNumeroPagine1.ConsentiZero = True
        Me.ciNumeroPagine1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciNumeroPagine1.Location = New System.Drawing.Point(392, 72)
        Me.ciNumeroPagine1.MantieniColore = False
        Me.ciNumeroPagine1.Multiline = True
        Me.ciNumeroPagine1.Name = "ciNumeroPagine1"
        Me.ciNumeroPagine1.NumeroCifreDecimali = 0
        Me.ciNumeroPagine1.SempreDecimali = False
        Me.ciNumeroPagine1.Size = New System.Drawing.Size(64, 23)
        Me.ciNumeroPagine1.TabIndex = 54
        Me.ciNumeroPagine1.Text = "0"
        Me.ciNumeroPagine1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciNumeroPagine1.Valore = 0.0R
        Me.ciNumeroPagine1.ValoreMassimo = 10000000.0R
        Me.ciNumeroPagine1.ValoreMinimo = 0.0R
        '
        'ciNumeroPagine0
        '
        Me.ciNumeroPagine0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ciNumeroPagine0.ColoreFocus = System.Drawing.Color.Ivory
        Me.ciNumeroPagine0.ConsentiZero = True
        Me.ciNumeroPagine0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ciNumeroPagine0.Location = New System.Drawing.Point(392, 48)
        Me.ciNumeroPagine0.MantieniColore = False
        Me.ciNumeroPagine0.Multiline = True
        Me.ciNumeroPagine0.Name = "ciNumeroPagine0"
        Me.ciNumeroPagine0.NumeroCifreDecimali = 0
        Me.ciNumeroPagine0.SempreDecimali = False
        Me.ciNumeroPagine0.Size = New System.Drawing.Size(64, 23)
        Me.ciNumeroPagine0.TabIndex = 53
        Me.ciNumeroPagine0.Text = "0"
        Me.ciNumeroPagine0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ciNumeroPagine0.Valore = 0.0R
        Me.ciNumeroPagine0.ValoreMassimo = 10000000.0R
        Me.ciNumeroPagine0.ValoreMinimo = 0.0R
        '
        'optREVISIONECONTABILE2
        '
        Me.optREVISIONECONTABILE2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optREVISIONECONTABILE2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optREVISIONECONTABILE2.ForeColor = System.Drawing.Color.Blue
        Me.optREVISIONECONTABILE2.Location = New System.Drawing.Point(16, 24)
        Me.optREVISIONECONTABILE2.Name = "optREVISIONECONTABILE2"
        Me.optREVISIONECONTABILE2.Size = New System.Drawing.Size(216, 18)
        Me.optREVISIONECONTABILE2.TabIndex = 52
        Me.optREVISIONECONTABILE2.Text = "Criterio D.M. 17321 18-09-1967"
        Me.optREVISIONECONTABILE2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optREVISIONECONTABILE1
        '
        Me.optREVISIONECONTABILE1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optREVISIONECONTABILE1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optREVISIONECONTABILE1.ForeColor = System.Drawing.Color.Blue
        Me.optREVISIONECONTABILE1.Location = New System.Drawing.Point(296, 24)
        Me.optREVISIONECONTABILE1.Name = "optREVISIONECONTABILE1"
        Me.optREVISIONECONTABILE1.Size = New System.Drawing.Size(150, 18)
        Me.optREVISIONECONTABILE1.TabIndex = 51
        Me.optREVISIONECONTABILE1.Text = "Criterio a Vacazione"
        '
        'chkDataPrestazione
        '
        Me.chkDataPrestazione.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.chkDataPrestazione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDataPrestazione.ForeColor = System.Drawing.Color.Blue
        Me.chkDataPrestazione.Location = New System.Drawing.Point(16, 104)
        Me.chkDataPrestazione.MantieniAltezza = False
        Me.chkDataPrestazione.Name = "chkDataPrestazione"
        Me.chkDataPrestazione.Size = New System.Drawing.Size(432, 24)
        Me.chkDataPrestazione.TabIndex = 50
        Me.chkDataPrestazione.Text = "Prestazione di collaudo eseguita dopo il 19-12-1997"
        '
        'lblFogli1
        '
        Me.lblFogli1.BackColor = System.Drawing.Color.Transparent
        Me.lblFogli1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFogli1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFogli1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFogli1.Location = New System.Drawing.Point(116, 72)
        Me.lblFogli1.Name = "lblFogli1"
        Me.lblFogli1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFogli1.Size = New System.Drawing.Size(262, 23)
        Me.lblFogli1.TabIndex = 47
        Me.lblFogli1.Text = "NUMERO PAGINE REGISTRO CONTABILITÁ"
        Me.lblFogli1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFogli0
        '
        Me.lblFogli0.BackColor = System.Drawing.Color.Transparent
        Me.lblFogli0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFogli0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFogli0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFogli0.Location = New System.Drawing.Point(9, 48)
        Me.lblFogli0.Name = "lblFogli0"
        Me.lblFogli0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFogli0.Size = New System.Drawing.Size(377, 23)
        Me.lblFogli0.TabIndex = 45
        Me.lblFogli0.Text = "NUMERO FACCIATE DEI DOCUMENTI CONTABILI REVISIONATI"
        Me.lblFogli0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(45, 554)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 84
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
        'PIA_5_P_COA_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(520, 594)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fraCONTRATTO)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_COA_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER COLLAUDO AMMINISTRATIVO"
        Me.fraCONTRATTO.ResumeLayout(False)
        Me.frame1_datigenerali.ResumeLayout(False)
        Me.frame1_datigenerali.PerformLayout()
        Me.fraImporti.ResumeLayout(False)
        Me.fraImporti.PerformLayout()
        Me.fraMaggiorazioni.ResumeLayout(False)
        Me.fraMaggiorazioni.PerformLayout()
        Me.fraRevisione.ResumeLayout(False)
        Me.fraRevisione.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraCONTRATTO As System.Windows.Forms.GroupBox
    Public WithEvents frame1_datigenerali As System.Windows.Forms.GroupBox
    Friend WithEvents optRIPARTO2 As Opzione.opzione
    Friend WithEvents optRIPARTO1 As Opzione.opzione
    Public WithEvents cboDecreti As System.Windows.Forms.ComboBox
    Public WithEvents lblCOA13 As System.Windows.Forms.Label
    Public WithEvents lblCOA01 As System.Windows.Forms.Label
    Public WithEvents fraImporti As System.Windows.Forms.GroupBox
    Friend WithEvents cdImporto4 As BoxNumerico.BoxNumerico
    Friend WithEvents cdImporto3 As BoxNumerico.BoxNumerico
    Friend WithEvents cdImporto2 As BoxNumerico.BoxNumerico
    Friend WithEvents cdImporto1 As BoxNumerico.BoxNumerico
    Public WithEvents lblCOA12 As System.Windows.Forms.Label
    Public WithEvents lblCOA10 As System.Windows.Forms.Label
    Public WithEvents lblCOA02 As System.Windows.Forms.Label
    Public WithEvents lblCOA03 As System.Windows.Forms.Label
    Public WithEvents fraMaggiorazioni As System.Windows.Forms.GroupBox
    Friend WithEvents chkRedazioneGiudizi As Scelta.Scelta
    Friend WithEvents cdMaggiorazioneOpereManutenzione As BoxNumerico.BoxNumerico
    Friend WithEvents cdMaggiorazioneCorsoOpera As BoxNumerico.BoxNumerico
    Public WithEvents lblCOA04 As System.Windows.Forms.Label
    Public WithEvents lblCOA05 As System.Windows.Forms.Label
    Public WithEvents lblCOA06 As System.Windows.Forms.Label
    Public WithEvents lblCOA07 As System.Windows.Forms.Label
    Public WithEvents lblCOA08 As System.Windows.Forms.Label
    Public WithEvents lblCOA09 As System.Windows.Forms.Label
    Public WithEvents fraRevisione As System.Windows.Forms.GroupBox
    Friend WithEvents ciNumeroPagine1 As BoxNumerico.BoxNumerico
    Friend WithEvents ciNumeroPagine0 As BoxNumerico.BoxNumerico
    Friend WithEvents optREVISIONECONTABILE2 As Opzione.opzione
    Friend WithEvents optREVISIONECONTABILE1 As Opzione.opzione
    Friend WithEvents chkDataPrestazione As Scelta.Scelta
    Public WithEvents lblFogli1 As System.Windows.Forms.Label
    Public WithEvents lblFogli0 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
End Class
