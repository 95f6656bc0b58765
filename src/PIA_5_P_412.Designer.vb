<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_412
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    Public Sub New()
        MyBase.New()
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mRilievi = New BoxNumerico.BoxNumerico()
        Me.mStratografico = New BoxNumerico.BoxNumerico()
        Me.gbDiscrezione = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbMaggiorazioni = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mIncaricoParziale = New BoxNumerico.BoxNumerico()
        Me.mSpese = New BoxNumerico.BoxNumerico()
        Me.gbRelazioneCompleta = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Difficolta = New BoxNumerico.BoxNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Impianti = New BoxNumerico.BoxNumerico()
        Me.Locali = New BoxNumerico.BoxNumerico()
        Me.Volume = New BoxNumerico.BoxNumerico()
        Me.gbSOSTITUZIONE = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Focolare = New BoxNumerico.BoxNumerico()
        Me.gbTIPO = New System.Windows.Forms.GroupBox()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.fraSTC6 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lblSTCdati9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdABBANDONA = New System.Windows.Forms.Button()
        Me.cmdPROCEDI = New System.Windows.Forms.Button()
        Me.cmdHELP = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbDiscrezione.SuspendLayout()
        Me.gbMaggiorazioni.SuspendLayout()
        Me.gbRelazioneCompleta.SuspendLayout()
        Me.gbSOSTITUZIONE.SuspendLayout()
        Me.gbTIPO.SuspendLayout()
        Me.fraSTC6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mRilievi
        '
        Me.mRilievi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mRilievi.ColoreFocus = System.Drawing.Color.Ivory
        Me.mRilievi.ConsentiZero = True
        Me.mRilievi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mRilievi.Location = New System.Drawing.Point(16, 24)
        Me.mRilievi.MantieniColore = False
        Me.mRilievi.Multiline = True
        Me.mRilievi.Name = "mRilievi"
        Me.mRilievi.NumeroCifreDecimali = 2
        Me.mRilievi.SempreDecimali = False
        Me.mRilievi.Size = New System.Drawing.Size(112, 23)
        Me.mRilievi.TabIndex = 3
        Me.mRilievi.Text = "0,00"
        Me.mRilievi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.mRilievi, "Valutati alla data di affidamento incarico ")
        Me.mRilievi.Valore = 0.0R
        Me.mRilievi.ValoreMassimo = 100000000000.0R
        Me.mRilievi.ValoreMinimo = 0.0R
        '
        'mStratografico
        '
        Me.mStratografico.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mStratografico.ColoreFocus = System.Drawing.Color.Ivory
        Me.mStratografico.ConsentiZero = True
        Me.mStratografico.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mStratografico.Location = New System.Drawing.Point(16, 72)
        Me.mStratografico.MantieniColore = False
        Me.mStratografico.Multiline = True
        Me.mStratografico.Name = "mStratografico"
        Me.mStratografico.NumeroCifreDecimali = 2
        Me.mStratografico.SempreDecimali = False
        Me.mStratografico.Size = New System.Drawing.Size(72, 23)
        Me.mStratografico.TabIndex = 2
        Me.mStratografico.Text = "0,00"
        Me.mStratografico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.mStratografico, "se diverso da zero il valore varia fra il 10% ed il 50%")
        Me.mStratografico.Valore = 0.0R
        Me.mStratografico.ValoreMassimo = 50.0R
        Me.mStratografico.ValoreMinimo = 0.0R
        '
        'gbDiscrezione
        '
        Me.gbDiscrezione.BackColor = System.Drawing.Color.Transparent
        Me.gbDiscrezione.Controls.Add(Me.Label8)
        Me.gbDiscrezione.Controls.Add(Me.mRilievi)
        Me.gbDiscrezione.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDiscrezione.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbDiscrezione.Location = New System.Drawing.Point(21, 381)
        Me.gbDiscrezione.Name = "gbDiscrezione"
        Me.gbDiscrezione.Size = New System.Drawing.Size(550, 56)
        Me.gbDiscrezione.TabIndex = 11
        Me.gbDiscrezione.TabStop = False
        Me.gbDiscrezione.Text = "Compensi a discrezione"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(136, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(380, 22)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "  Per rilievi stato di fatto in ristrutturazioni e modifiche dell'impianto"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbMaggiorazioni
        '
        Me.gbMaggiorazioni.BackColor = System.Drawing.Color.Transparent
        Me.gbMaggiorazioni.Controls.Add(Me.Label7)
        Me.gbMaggiorazioni.Controls.Add(Me.Label6)
        Me.gbMaggiorazioni.Controls.Add(Me.Label5)
        Me.gbMaggiorazioni.Controls.Add(Me.mStratografico)
        Me.gbMaggiorazioni.Controls.Add(Me.mIncaricoParziale)
        Me.gbMaggiorazioni.Controls.Add(Me.mSpese)
        Me.gbMaggiorazioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMaggiorazioni.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbMaggiorazioni.Location = New System.Drawing.Point(21, 268)
        Me.gbMaggiorazioni.Name = "gbMaggiorazioni"
        Me.gbMaggiorazioni.Size = New System.Drawing.Size(550, 104)
        Me.gbMaggiorazioni.TabIndex = 10
        Me.gbMaggiorazioni.TabStop = False
        Me.gbMaggiorazioni.Text = "Maggiorazioni"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 22)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "%   - Per studio delle soluzioni stratografiche, se non fornite dal committente "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(448, 22)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "%   - Per incarico non esteso alla progettazione degli impianti"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(448, 22)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "%   - Forfettaria per spese ed oneri del professionista"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mIncaricoParziale
        '
        Me.mIncaricoParziale.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mIncaricoParziale.ColoreFocus = System.Drawing.Color.Ivory
        Me.mIncaricoParziale.ConsentiZero = True
        Me.mIncaricoParziale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mIncaricoParziale.Location = New System.Drawing.Point(16, 48)
        Me.mIncaricoParziale.MantieniColore = False
        Me.mIncaricoParziale.Multiline = True
        Me.mIncaricoParziale.Name = "mIncaricoParziale"
        Me.mIncaricoParziale.NumeroCifreDecimali = 2
        Me.mIncaricoParziale.SempreDecimali = False
        Me.mIncaricoParziale.Size = New System.Drawing.Size(72, 23)
        Me.mIncaricoParziale.TabIndex = 1
        Me.mIncaricoParziale.Text = "0,00"
        Me.mIncaricoParziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mIncaricoParziale.Valore = 0.0R
        Me.mIncaricoParziale.ValoreMassimo = 25.0R
        Me.mIncaricoParziale.ValoreMinimo = 0.0R
        '
        'mSpese
        '
        Me.mSpese.BackColor = System.Drawing.Color.LightSkyBlue
        Me.mSpese.ColoreFocus = System.Drawing.Color.Ivory
        Me.mSpese.ConsentiZero = True
        Me.mSpese.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSpese.Location = New System.Drawing.Point(16, 24)
        Me.mSpese.MantieniColore = False
        Me.mSpese.Multiline = True
        Me.mSpese.Name = "mSpese"
        Me.mSpese.NumeroCifreDecimali = 2
        Me.mSpese.SempreDecimali = False
        Me.mSpese.Size = New System.Drawing.Size(72, 23)
        Me.mSpese.TabIndex = 0
        Me.mSpese.Text = "0,00"
        Me.mSpese.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mSpese.Valore = 0.0R
        Me.mSpese.ValoreMassimo = 60.0R
        Me.mSpese.ValoreMinimo = 0.0R
        '
        'gbRelazioneCompleta
        '
        Me.gbRelazioneCompleta.BackColor = System.Drawing.Color.Transparent
        Me.gbRelazioneCompleta.Controls.Add(Me.Label9)
        Me.gbRelazioneCompleta.Controls.Add(Me.Difficolta)
        Me.gbRelazioneCompleta.Controls.Add(Me.Label3)
        Me.gbRelazioneCompleta.Controls.Add(Me.Label2)
        Me.gbRelazioneCompleta.Controls.Add(Me.Label1)
        Me.gbRelazioneCompleta.Controls.Add(Me.Impianti)
        Me.gbRelazioneCompleta.Controls.Add(Me.Locali)
        Me.gbRelazioneCompleta.Controls.Add(Me.Volume)
        Me.gbRelazioneCompleta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRelazioneCompleta.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbRelazioneCompleta.Location = New System.Drawing.Point(21, 131)
        Me.gbRelazioneCompleta.Name = "gbRelazioneCompleta"
        Me.gbRelazioneCompleta.Size = New System.Drawing.Size(550, 128)
        Me.gbRelazioneCompleta.TabIndex = 9
        Me.gbRelazioneCompleta.TabStop = False
        Me.gbRelazioneCompleta.Text = "Relazione Tecnica Completa"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(128, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 22)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Coefficente di difficoltà"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Difficolta
        '
        Me.Difficolta.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Difficolta.ColoreFocus = System.Drawing.Color.Ivory
        Me.Difficolta.ConsentiZero = True
        Me.Difficolta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difficolta.Location = New System.Drawing.Point(24, 92)
        Me.Difficolta.MantieniColore = False
        Me.Difficolta.Multiline = True
        Me.Difficolta.Name = "Difficolta"
        Me.Difficolta.NumeroCifreDecimali = 2
        Me.Difficolta.SempreDecimali = False
        Me.Difficolta.Size = New System.Drawing.Size(90, 23)
        Me.Difficolta.TabIndex = 21
        Me.Difficolta.Text = "1,00"
        Me.Difficolta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Difficolta.Valore = 1.0R
        Me.Difficolta.ValoreMassimo = 1.6000000238418579R
        Me.Difficolta.ValoreMinimo = 1.0R
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 22)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "VOLUME oggetto della relazione ex Legge 10/91 in metri cubi"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 22)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Numero dei LOCALI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 22)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Numero degli IMPIANTI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Impianti
        '
        Me.Impianti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Impianti.ColoreFocus = System.Drawing.Color.Ivory
        Me.Impianti.ConsentiZero = True
        Me.Impianti.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Impianti.Location = New System.Drawing.Point(24, 69)
        Me.Impianti.MantieniColore = False
        Me.Impianti.Multiline = True
        Me.Impianti.Name = "Impianti"
        Me.Impianti.NumeroCifreDecimali = 0
        Me.Impianti.SempreDecimali = False
        Me.Impianti.Size = New System.Drawing.Size(90, 23)
        Me.Impianti.TabIndex = 17
        Me.Impianti.Text = "1"
        Me.Impianti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Impianti.Valore = 1.0R
        Me.Impianti.ValoreMassimo = 1000000000000.0R
        Me.Impianti.ValoreMinimo = 1.0R
        '
        'Locali
        '
        Me.Locali.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Locali.ColoreFocus = System.Drawing.Color.Ivory
        Me.Locali.ConsentiZero = True
        Me.Locali.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locali.Location = New System.Drawing.Point(24, 46)
        Me.Locali.MantieniColore = False
        Me.Locali.Multiline = True
        Me.Locali.Name = "Locali"
        Me.Locali.NumeroCifreDecimali = 0
        Me.Locali.SempreDecimali = False
        Me.Locali.Size = New System.Drawing.Size(90, 23)
        Me.Locali.TabIndex = 17
        Me.Locali.Text = "1"
        Me.Locali.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Locali.Valore = 1.0R
        Me.Locali.ValoreMassimo = 1000000000000.0R
        Me.Locali.ValoreMinimo = 1.0R
        '
        'Volume
        '
        Me.Volume.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Volume.ColoreFocus = System.Drawing.Color.Ivory
        Me.Volume.ConsentiZero = True
        Me.Volume.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volume.Location = New System.Drawing.Point(24, 24)
        Me.Volume.MantieniColore = False
        Me.Volume.Multiline = True
        Me.Volume.Name = "Volume"
        Me.Volume.NumeroCifreDecimali = 2
        Me.Volume.SempreDecimali = False
        Me.Volume.Size = New System.Drawing.Size(90, 22)
        Me.Volume.TabIndex = 16
        Me.Volume.Text = "0,00"
        Me.Volume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Volume.Valore = 0.0R
        Me.Volume.ValoreMassimo = 1000000000000.0R
        Me.Volume.ValoreMinimo = 1.0R
        '
        'gbSOSTITUZIONE
        '
        Me.gbSOSTITUZIONE.BackColor = System.Drawing.Color.Transparent
        Me.gbSOSTITUZIONE.Controls.Add(Me.Label4)
        Me.gbSOSTITUZIONE.Controls.Add(Me.Focolare)
        Me.gbSOSTITUZIONE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSOSTITUZIONE.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbSOSTITUZIONE.Location = New System.Drawing.Point(21, 66)
        Me.gbSOSTITUZIONE.Name = "gbSOSTITUZIONE"
        Me.gbSOSTITUZIONE.Size = New System.Drawing.Size(550, 56)
        Me.gbSOSTITUZIONE.TabIndex = 8
        Me.gbSOSTITUZIONE.TabStop = False
        Me.gbSOSTITUZIONE.Text = "Semplice sostituzione del Generatore"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(160, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 22)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Potenzialità al focolare in watt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Focolare
        '
        Me.Focolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Focolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.Focolare.ConsentiZero = True
        Me.Focolare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Focolare.Location = New System.Drawing.Point(20, 24)
        Me.Focolare.MantieniColore = False
        Me.Focolare.Multiline = True
        Me.Focolare.Name = "Focolare"
        Me.Focolare.NumeroCifreDecimali = 2
        Me.Focolare.SempreDecimali = False
        Me.Focolare.Size = New System.Drawing.Size(132, 22)
        Me.Focolare.TabIndex = 21
        Me.Focolare.Text = "0,00"
        Me.Focolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Focolare.Valore = 0.0R
        Me.Focolare.ValoreMassimo = 1000000000000.0R
        Me.Focolare.ValoreMinimo = 1.0R
        '
        'gbTIPO
        '
        Me.gbTIPO.BackColor = System.Drawing.Color.Transparent
        Me.gbTIPO.Controls.Add(Me.Opzione2)
        Me.gbTIPO.Controls.Add(Me.Opzione1)
        Me.gbTIPO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTIPO.ForeColor = System.Drawing.Color.MediumBlue
        Me.gbTIPO.Location = New System.Drawing.Point(21, 10)
        Me.gbTIPO.Name = "gbTIPO"
        Me.gbTIPO.Size = New System.Drawing.Size(550, 47)
        Me.gbTIPO.TabIndex = 7
        Me.gbTIPO.TabStop = False
        Me.gbTIPO.Text = "TIPO di PRESTAZIONE"
        '
        'Opzione2
        '
        Me.Opzione2.BackColor = System.Drawing.Color.Transparent
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(248, 24)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(264, 20)
        Me.Opzione2.TabIndex = 1
        Me.Opzione2.Text = "Semplice Sostituzione del Generatore"
        Me.Opzione2.UseVisualStyleBackColor = False
        '
        'Opzione1
        '
        Me.Opzione1.BackColor = System.Drawing.Color.Transparent
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(16, 22)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(192, 20)
        Me.Opzione1.TabIndex = 0
        Me.Opzione1.Text = "Relazione tecnica completa"
        Me.Opzione1.UseVisualStyleBackColor = False
        '
        'fraSTC6
        '
        Me.fraSTC6.BackColor = System.Drawing.Color.Transparent
        Me.fraSTC6.Controls.Add(Me.DateTimePicker1)
        Me.fraSTC6.Controls.Add(Me.lblSTCdati9)
        Me.fraSTC6.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraSTC6.Location = New System.Drawing.Point(21, 446)
        Me.fraSTC6.Name = "fraSTC6"
        Me.fraSTC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSTC6.Size = New System.Drawing.Size(550, 60)
        Me.fraSTC6.TabIndex = 4
        Me.fraSTC6.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSkyBlue
        Me.DateTimePicker1.CustomFormat = "MMMM - yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(296, 24)
        Me.DateTimePicker1.MaxDate = New Date(2009, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1979, 8, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(176, 22)
        Me.DateTimePicker1.TabIndex = 8
        Me.DateTimePicker1.Value = New Date(2003, 12, 31, 0, 0, 0, 0)
        '
        'lblSTCdati9
        '
        Me.lblSTCdati9.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCdati9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSTCdati9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTCdati9.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSTCdati9.Location = New System.Drawing.Point(14, 24)
        Me.lblSTCdati9.Name = "lblSTCdati9"
        Me.lblSTCdati9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSTCdati9.Size = New System.Drawing.Size(258, 22)
        Me.lblSTCdati9.TabIndex = 5
        Me.lblSTCdati9.Text = "DATA DI AFFIDAMENTO DELL'INCARICO"
        Me.lblSTCdati9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(94, 556)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 83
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.gbDiscrezione)
        Me.Panel1.Controls.Add(Me.gbTIPO)
        Me.Panel1.Controls.Add(Me.gbMaggiorazioni)
        Me.Panel1.Controls.Add(Me.fraSTC6)
        Me.Panel1.Controls.Add(Me.gbRelazioneCompleta)
        Me.Panel1.Controls.Add(Me.gbSOSTITUZIONE)
        Me.Panel1.Location = New System.Drawing.Point(20, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(597, 520)
        Me.Panel1.TabIndex = 84
        '
        'PIA_5_P_412
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(637, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_412"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INPUT DATI PARCELLA PER PRESTAZIONI L. 10/91 e DPR 412/93"
        Me.gbDiscrezione.ResumeLayout(False)
        Me.gbDiscrezione.PerformLayout()
        Me.gbMaggiorazioni.ResumeLayout(False)
        Me.gbMaggiorazioni.PerformLayout()
        Me.gbRelazioneCompleta.ResumeLayout(False)
        Me.gbRelazioneCompleta.PerformLayout()
        Me.gbSOSTITUZIONE.ResumeLayout(False)
        Me.gbSOSTITUZIONE.PerformLayout()
        Me.gbTIPO.ResumeLayout(False)
        Me.fraSTC6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbDiscrezione As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mRilievi As BoxNumerico.BoxNumerico
    Friend WithEvents gbMaggiorazioni As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mStratografico As BoxNumerico.BoxNumerico
    Friend WithEvents mIncaricoParziale As BoxNumerico.BoxNumerico
    Friend WithEvents mSpese As BoxNumerico.BoxNumerico
    Friend WithEvents gbRelazioneCompleta As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Difficolta As BoxNumerico.BoxNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Impianti As BoxNumerico.BoxNumerico
    Friend WithEvents Locali As BoxNumerico.BoxNumerico
    Friend WithEvents Volume As BoxNumerico.BoxNumerico
    Friend WithEvents gbSOSTITUZIONE As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Focolare As BoxNumerico.BoxNumerico
    Friend WithEvents gbTIPO As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Public WithEvents fraSTC6 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents lblSTCdati9 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdABBANDONA As System.Windows.Forms.Button
    Friend WithEvents cmdPROCEDI As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region

End Class
