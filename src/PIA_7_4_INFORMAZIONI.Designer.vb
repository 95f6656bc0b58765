<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class PIA_7_4_INFORMAZIONI
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
	
	Friend WithEvents fraSocieta As System.Windows.Forms.Panel
	Friend WithEvents Sito_Valvirex As System.Windows.Forms.LinkLabel
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lbSocieta1 As System.Windows.Forms.Label
	Public WithEvents lbSocieta6 As System.Windows.Forms.Label
	Public WithEvents lbSocieta3 As System.Windows.Forms.Label
	Public WithEvents fraPurgatorio As System.Windows.Forms.Panel
	Public WithEvents lblPurgatorio0 As System.Windows.Forms.Label
	Public WithEvents lblPurgatorio2 As System.Windows.Forms.Label
	Public WithEvents lblPurgatorio1 As System.Windows.Forms.Label
	Public WithEvents imgPIADEITOLOMEI As System.Windows.Forms.PictureBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Public WithEvents lblATTENZIONE1 As System.Windows.Forms.Label
	Public WithEvents lblATTENZIONE2 As System.Windows.Forms.Label
    Public WithEvents lblVersione As System.Windows.Forms.Label
    Protected Friend WithEvents Button1 As System.Windows.Forms.Button
	'Form esegue il metodo Dispose per pulire l'elenco dei componenti.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Richiesto da Progettazione Windows Form
	Private components As System.ComponentModel.IContainer
	
	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
	'Può essere modificata in Progettazione Windows Form.  Non modificarla
	'nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_7_4_INFORMAZIONI))
        Me.fraSocieta = New System.Windows.Forms.Panel()
        Me.Sito_Valvirex = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbSocieta1 = New System.Windows.Forms.Label()
        Me.lbSocieta6 = New System.Windows.Forms.Label()
        Me.lbSocieta3 = New System.Windows.Forms.Label()
        Me.fraPurgatorio = New System.Windows.Forms.Panel()
        Me.lblPurgatorio0 = New System.Windows.Forms.Label()
        Me.lblPurgatorio2 = New System.Windows.Forms.Label()
        Me.lblPurgatorio1 = New System.Windows.Forms.Label()
        Me.imgPIADEITOLOMEI = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblVersione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblATTENZIONE1 = New System.Windows.Forms.Label()
        Me.lblATTENZIONE2 = New System.Windows.Forms.Label()
        Me.fraSocieta.SuspendLayout()
        Me.fraPurgatorio.SuspendLayout()
        CType(Me.imgPIADEITOLOMEI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraSocieta
        '
        Me.fraSocieta.BackColor = System.Drawing.Color.Azure
        Me.fraSocieta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fraSocieta.Controls.Add(Me.Sito_Valvirex)
        Me.fraSocieta.Controls.Add(Me.Label2)
        Me.fraSocieta.Controls.Add(Me.lbSocieta1)
        Me.fraSocieta.Controls.Add(Me.lbSocieta6)
        Me.fraSocieta.Controls.Add(Me.lbSocieta3)
        Me.fraSocieta.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraSocieta.Font = New System.Drawing.Font("Book Antiqua", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSocieta.ForeColor = System.Drawing.Color.Black
        Me.fraSocieta.Location = New System.Drawing.Point(12, 13)
        Me.fraSocieta.Name = "fraSocieta"
        Me.fraSocieta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSocieta.Size = New System.Drawing.Size(220, 105)
        Me.fraSocieta.TabIndex = 8
        '
        'Sito_Valvirex
        '
        Me.Sito_Valvirex.BackColor = System.Drawing.Color.Transparent
        Me.Sito_Valvirex.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sito_Valvirex.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sito_Valvirex.LinkColor = System.Drawing.Color.MediumBlue
        Me.Sito_Valvirex.Location = New System.Drawing.Point(0, 60)
        Me.Sito_Valvirex.Name = "Sito_Valvirex"
        Me.Sito_Valvirex.Size = New System.Drawing.Size(220, 18)
        Me.Sito_Valvirex.TabIndex = 15
        Me.Sito_Valvirex.TabStop = True
        Me.Sito_Valvirex.Text = "www.studio-tecnico.example"
        Me.Sito_Valvirex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sito_Valvirex.VisitedLinkColor = System.Drawing.Color.Fuchsia
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(0, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "La Procedura è stata  realizzata dall'"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSocieta1
        '
        Me.lbSocieta1.BackColor = System.Drawing.Color.Transparent
        Me.lbSocieta1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSocieta1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSocieta1.ForeColor = System.Drawing.Color.Crimson
        Me.lbSocieta1.Location = New System.Drawing.Point(0, 22)
        Me.lbSocieta1.Name = "lbSocieta1"
        Me.lbSocieta1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSocieta1.Size = New System.Drawing.Size(220, 20)
        Me.lbSocieta1.TabIndex = 13
        Me.lbSocieta1.Text = "ing. Mario ROSSI"
        Me.lbSocieta1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbSocieta6
        '
        Me.lbSocieta6.BackColor = System.Drawing.Color.Transparent
        Me.lbSocieta6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSocieta6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSocieta6.ForeColor = System.Drawing.Color.MediumBlue
        Me.lbSocieta6.Location = New System.Drawing.Point(0, 78)
        Me.lbSocieta6.Name = "lbSocieta6"
        Me.lbSocieta6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSocieta6.Size = New System.Drawing.Size(220, 18)
        Me.lbSocieta6.TabIndex = 11
        Me.lbSocieta6.Text = "e-mail : info@studio-tecnico.example"
        Me.lbSocieta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSocieta3
        '
        Me.lbSocieta3.BackColor = System.Drawing.Color.Transparent
        Me.lbSocieta3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSocieta3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSocieta3.ForeColor = System.Drawing.Color.Navy
        Me.lbSocieta3.Location = New System.Drawing.Point(0, 45)
        Me.lbSocieta3.Name = "lbSocieta3"
        Me.lbSocieta3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSocieta3.Size = New System.Drawing.Size(220, 14)
        Me.lbSocieta3.TabIndex = 9
        Me.lbSocieta3.Text = "00000 CITTÀ (XX)"
        Me.lbSocieta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraPurgatorio
        '
        Me.fraPurgatorio.BackColor = System.Drawing.Color.Gainsboro
        Me.fraPurgatorio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fraPurgatorio.Controls.Add(Me.lblPurgatorio0)
        Me.fraPurgatorio.Controls.Add(Me.lblPurgatorio2)
        Me.fraPurgatorio.Controls.Add(Me.lblPurgatorio1)
        Me.fraPurgatorio.Controls.Add(Me.imgPIADEITOLOMEI)
        Me.fraPurgatorio.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraPurgatorio.ForeColor = System.Drawing.Color.Blue
        Me.fraPurgatorio.Location = New System.Drawing.Point(249, 13)
        Me.fraPurgatorio.Name = "fraPurgatorio"
        Me.fraPurgatorio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPurgatorio.Size = New System.Drawing.Size(236, 302)
        Me.fraPurgatorio.TabIndex = 25
        '
        'lblPurgatorio0
        '
        Me.lblPurgatorio0.BackColor = System.Drawing.Color.Transparent
        Me.lblPurgatorio0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPurgatorio0.Font = New System.Drawing.Font("Book Antiqua", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurgatorio0.ForeColor = System.Drawing.Color.Navy
        Me.lblPurgatorio0.Location = New System.Drawing.Point(92, 278)
        Me.lblPurgatorio0.Name = "lblPurgatorio0"
        Me.lblPurgatorio0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPurgatorio0.Size = New System.Drawing.Size(142, 20)
        Me.lblPurgatorio0.TabIndex = 14
        Me.lblPurgatorio0.Text = "(Purgatorio - canto V°)  "
        Me.lblPurgatorio0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPurgatorio2
        '
        Me.lblPurgatorio2.BackColor = System.Drawing.Color.Transparent
        Me.lblPurgatorio2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPurgatorio2.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurgatorio2.ForeColor = System.Drawing.Color.Crimson
        Me.lblPurgatorio2.Location = New System.Drawing.Point(23, 261)
        Me.lblPurgatorio2.Name = "lblPurgatorio2"
        Me.lblPurgatorio2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPurgatorio2.Size = New System.Drawing.Size(145, 16)
        Me.lblPurgatorio2.TabIndex = 3
        Me.lblPurgatorio2.Text = "DANTE  ALIGHIERI"
        Me.lblPurgatorio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPurgatorio1
        '
        Me.lblPurgatorio1.BackColor = System.Drawing.Color.Transparent
        Me.lblPurgatorio1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPurgatorio1.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurgatorio1.ForeColor = System.Drawing.Color.Navy
        Me.lblPurgatorio1.Location = New System.Drawing.Point(23, 246)
        Me.lblPurgatorio1.Name = "lblPurgatorio1"
        Me.lblPurgatorio1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPurgatorio1.Size = New System.Drawing.Size(202, 15)
        Me.lblPurgatorio1.TabIndex = 2
        Me.lblPurgatorio1.Text = """... ricordati di me che son la Pia ..."""
        Me.lblPurgatorio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgPIADEITOLOMEI
        '
        Me.imgPIADEITOLOMEI.BackColor = System.Drawing.Color.White
        Me.imgPIADEITOLOMEI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgPIADEITOLOMEI.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgPIADEITOLOMEI.Image = CType(resources.GetObject("imgPIADEITOLOMEI.Image"), System.Drawing.Image)
        Me.imgPIADEITOLOMEI.Location = New System.Drawing.Point(18, 5)
        Me.imgPIADEITOLOMEI.Name = "imgPIADEITOLOMEI"
        Me.imgPIADEITOLOMEI.Size = New System.Drawing.Size(202, 238)
        Me.imgPIADEITOLOMEI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgPIADEITOLOMEI.TabIndex = 16
        Me.imgPIADEITOLOMEI.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Azure
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblVersione)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(14, 125)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(220, 60)
        Me.Panel2.TabIndex = 26
        '
        'lblVersione
        '
        Me.lblVersione.BackColor = System.Drawing.Color.Navy
        Me.lblVersione.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersione.ForeColor = System.Drawing.Color.Gold
        Me.lblVersione.Location = New System.Drawing.Point(20, 25)
        Me.lblVersione.Name = "lblVersione"
        Me.lblVersione.Size = New System.Drawing.Size(180, 20)
        Me.lblVersione.TabIndex = 0
        Me.lblVersione.Text = "0.00.00"
        Me.lblVersione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(0, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Versione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkRed
        Me.Button1.Location = New System.Drawing.Point(271, 321)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 40)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Si ringraziano . . ."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Azure
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblATTENZIONE1)
        Me.Panel3.Controls.Add(Me.lblATTENZIONE2)
        Me.Panel3.Location = New System.Drawing.Point(14, 202)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 160)
        Me.Panel3.TabIndex = 31
        '
        'lblATTENZIONE1
        '
        Me.lblATTENZIONE1.BackColor = System.Drawing.Color.Transparent
        Me.lblATTENZIONE1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblATTENZIONE1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATTENZIONE1.ForeColor = System.Drawing.Color.Maroon
        Me.lblATTENZIONE1.Location = New System.Drawing.Point(6, 10)
        Me.lblATTENZIONE1.Name = "lblATTENZIONE1"
        Me.lblATTENZIONE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblATTENZIONE1.Size = New System.Drawing.Size(201, 48)
        Me.lblATTENZIONE1.TabIndex = 25
        Me.lblATTENZIONE1.Text = "LA PROCEDURA È TUTELATA DALLE LEGGI SUI DIRITTI D'AUTORE."
        Me.lblATTENZIONE1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblATTENZIONE2
        '
        Me.lblATTENZIONE2.BackColor = System.Drawing.Color.Transparent
        Me.lblATTENZIONE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblATTENZIONE2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATTENZIONE2.ForeColor = System.Drawing.Color.Maroon
        Me.lblATTENZIONE2.Location = New System.Drawing.Point(-1, 58)
        Me.lblATTENZIONE2.Name = "lblATTENZIONE2"
        Me.lblATTENZIONE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblATTENZIONE2.Size = New System.Drawing.Size(216, 84)
        Me.lblATTENZIONE2.TabIndex = 26
        Me.lblATTENZIONE2.Text = "LA RIPRODUZIONE, LA DISTRIBUZIONE E L'USO NON AUTORIZZATI DI TUTTA O DI PARTE DI" & _
            " ESSA SARANNO PERSEGUITI CIVILMENTE E PENALMENTE."
        Me.lblATTENZIONE2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PIA_7_4_INFORMAZIONI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(500, 368)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fraPurgatorio)
        Me.Controls.Add(Me.fraSocieta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PIA_7_4_INFORMAZIONI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INFORMAZIONI su PIA - Parcella Ingegneri  Architetti"
        Me.fraSocieta.ResumeLayout(False)
        Me.fraPurgatorio.ResumeLayout(False)
        Me.fraPurgatorio.PerformLayout()
        CType(Me.imgPIADEITOLOMEI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

End Sub
#End Region 
End Class
