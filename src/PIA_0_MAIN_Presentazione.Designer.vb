<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_0_MAIN_Presentazione
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_0_MAIN_Presentazione))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSaluto = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbNumeroVersione = New System.Windows.Forms.Label
        Me.Produttore = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Sito_Valvirex = New System.Windows.Forms.LinkLabel
        Me.lblProduttore = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblIndirizzo = New System.Windows.Forms.Label
        Me.lblTelefoni = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.lblAvviso = New System.Windows.Forms.Label
        Me.lbLicenza = New System.Windows.Forms.Label
        Me.lbVersione = New System.Windows.Forms.Label
        Me.lbUtente = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Produttore.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lbUtente)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblSaluto)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.lbNumeroVersione)
        Me.Panel1.Controls.Add(Me.Produttore)
        Me.Panel1.Controls.Add(Me.Logo)
        Me.Panel1.Controls.Add(Me.lblAvviso)
        Me.Panel1.Controls.Add(Me.lbLicenza)
        Me.Panel1.Controls.Add(Me.lbVersione)
        Me.Panel1.ForeColor = System.Drawing.Color.Navy
        Me.Panel1.Location = New System.Drawing.Point(35, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 403)
        Me.Panel1.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(175, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSaluto
        '
        Me.lblSaluto.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblSaluto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSaluto.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaluto.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSaluto.Location = New System.Drawing.Point(20, 296)
        Me.lblSaluto.Name = "lblSaluto"
        Me.lblSaluto.Size = New System.Drawing.Size(260, 48)
        Me.lblSaluto.TabIndex = 31
        Me.lblSaluto.Text = "ARRIVEDERCI"
        Me.lblSaluto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(141, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(312, 48)
        Me.Panel3.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(228, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "rchitetti"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(124, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 20)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "ngegneri"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(44, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "arcella"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(194, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 45)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(98, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 45)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "I"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(14, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 45)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "P"
        '
        'lbNumeroVersione
        '
        Me.lbNumeroVersione.BackColor = System.Drawing.Color.Transparent
        Me.lbNumeroVersione.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumeroVersione.ForeColor = System.Drawing.Color.Crimson
        Me.lbNumeroVersione.Location = New System.Drawing.Point(110, 250)
        Me.lbNumeroVersione.Name = "lbNumeroVersione"
        Me.lbNumeroVersione.Size = New System.Drawing.Size(66, 23)
        Me.lbNumeroVersione.TabIndex = 23
        Me.lbNumeroVersione.Text = "00.00"
        Me.lbNumeroVersione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Produttore
        '
        Me.Produttore.BackColor = System.Drawing.Color.Transparent
        Me.Produttore.BackgroundImage = CType(resources.GetObject("Produttore.BackgroundImage"), System.Drawing.Image)
        Me.Produttore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Produttore.Controls.Add(Me.Panel2)
        Me.Produttore.ForeColor = System.Drawing.Color.Crimson
        Me.Produttore.Location = New System.Drawing.Point(291, 234)
        Me.Produttore.Name = "Produttore"
        Me.Produttore.Size = New System.Drawing.Size(280, 150)
        Me.Produttore.TabIndex = 20
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Sito_Valvirex)
        Me.Panel2.Controls.Add(Me.lblProduttore)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblIndirizzo)
        Me.Panel2.Controls.Add(Me.lblTelefoni)
        Me.Panel2.Location = New System.Drawing.Point(15, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(250, 119)
        Me.Panel2.TabIndex = 16
        '
        'Sito_Valvirex
        '
        Me.Sito_Valvirex.ActiveLinkColor = System.Drawing.Color.Crimson
        Me.Sito_Valvirex.BackColor = System.Drawing.Color.Transparent
        Me.Sito_Valvirex.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sito_Valvirex.ForeColor = System.Drawing.Color.Maroon
        Me.Sito_Valvirex.LinkColor = System.Drawing.Color.Maroon
        Me.Sito_Valvirex.Location = New System.Drawing.Point(48, 88)
        Me.Sito_Valvirex.Name = "Sito_Valvirex"
        Me.Sito_Valvirex.Size = New System.Drawing.Size(160, 24)
        Me.Sito_Valvirex.TabIndex = 16
        Me.Sito_Valvirex.TabStop = True
        Me.Sito_Valvirex.Text = "www.valvirex.example"
        Me.Sito_Valvirex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sito_Valvirex.VisitedLinkColor = System.Drawing.Color.Fuchsia
        '
        'lblProduttore
        '
        Me.lblProduttore.BackColor = System.Drawing.Color.Transparent
        Me.lblProduttore.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProduttore.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduttore.ForeColor = System.Drawing.Color.Maroon
        Me.lblProduttore.Location = New System.Drawing.Point(12, 9)
        Me.lblProduttore.Name = "lblProduttore"
        Me.lblProduttore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProduttore.Size = New System.Drawing.Size(220, 24)
        Me.lblProduttore.TabIndex = 10
        Me.lblProduttore.Text = "VALVIREX"
        Me.lblProduttore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(220, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Viale ESEMPIO 1/A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIndirizzo
        '
        Me.lblIndirizzo.BackColor = System.Drawing.Color.Transparent
        Me.lblIndirizzo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIndirizzo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndirizzo.ForeColor = System.Drawing.Color.Maroon
        Me.lblIndirizzo.Location = New System.Drawing.Point(12, 65)
        Me.lblIndirizzo.Name = "lblIndirizzo"
        Me.lblIndirizzo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIndirizzo.Size = New System.Drawing.Size(220, 24)
        Me.lblIndirizzo.TabIndex = 11
        Me.lblIndirizzo.Text = "00000 CITTADINA (XX)"
        Me.lblIndirizzo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTelefoni
        '
        Me.lblTelefoni.BackColor = System.Drawing.Color.Transparent
        Me.lblTelefoni.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTelefoni.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefoni.ForeColor = System.Drawing.Color.Maroon
        Me.lblTelefoni.Location = New System.Drawing.Point(12, 49)
        Me.lblTelefoni.Name = "lblTelefoni"
        Me.lblTelefoni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelefoni.Size = New System.Drawing.Size(220, 17)
        Me.lblTelefoni.TabIndex = 12
        Me.lblTelefoni.Text = "tel. 0000 000000"
        Me.lblTelefoni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.Transparent
        Me.Logo.BackgroundImage = CType(resources.GetObject("Logo.BackgroundImage"), System.Drawing.Image)
        Me.Logo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Logo.ForeColor = System.Drawing.Color.Blue
        Me.Logo.Image = CType(resources.GetObject("Logo.Image"), System.Drawing.Image)
        Me.Logo.Location = New System.Drawing.Point(9, 84)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(285, 150)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.TabIndex = 16
        Me.Logo.TabStop = False
        '
        'lblAvviso
        '
        Me.lblAvviso.BackColor = System.Drawing.Color.Gold
        Me.lblAvviso.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAvviso.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvviso.ForeColor = System.Drawing.Color.Navy
        Me.lblAvviso.Location = New System.Drawing.Point(20, 344)
        Me.lblAvviso.Name = "lblAvviso"
        Me.lblAvviso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAvviso.Size = New System.Drawing.Size(260, 40)
        Me.lblAvviso.TabIndex = 18
        Me.lblAvviso.Text = "Auguriamo un piacevole e proficuo utilizzo della procedura."
        Me.lblAvviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbLicenza
        '
        Me.lbLicenza.BackColor = System.Drawing.Color.Transparent
        Me.lbLicenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbLicenza.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLicenza.ForeColor = System.Drawing.Color.Navy
        Me.lbLicenza.Location = New System.Drawing.Point(329, 92)
        Me.lbLicenza.Name = "lbLicenza"
        Me.lbLicenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLicenza.Size = New System.Drawing.Size(210, 112)
        Me.lbLicenza.TabIndex = 21
        Me.lbLicenza.Text = "Versione dimostrativa della versione 11." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Molte funzioni risultano disabilitate."
        Me.lbLicenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbVersione
        '
        Me.lbVersione.BackColor = System.Drawing.Color.Transparent
        Me.lbVersione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbVersione.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVersione.ForeColor = System.Drawing.Color.Navy
        Me.lbVersione.Location = New System.Drawing.Point(20, 250)
        Me.lbVersione.Name = "lbVersione"
        Me.lbVersione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbVersione.Size = New System.Drawing.Size(94, 23)
        Me.lbVersione.TabIndex = 19
        Me.lbVersione.Text = "Versione :"
        Me.lbVersione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbUtente
        '
        Me.lbUtente.AutoSize = True
        Me.lbUtente.Location = New System.Drawing.Point(480, 19)
        Me.lbUtente.Name = "lbUtente"
        Me.lbUtente.Size = New System.Drawing.Size(39, 13)
        Me.lbUtente.TabIndex = 33
        Me.lbUtente.Text = "Label9"
        Me.lbUtente.Visible = False
        '
        'PIA_0_MAIN_Presentazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "PIA_0_MAIN_Presentazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PIA_0_MAIN_Presentazione"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Produttore.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbNumeroVersione As System.Windows.Forms.Label
    Friend WithEvents Produttore As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Sito_Valvirex As System.Windows.Forms.LinkLabel
    Public WithEvents lblProduttore As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblIndirizzo As System.Windows.Forms.Label
    Public WithEvents lblTelefoni As System.Windows.Forms.Label
    Public WithEvents Logo As System.Windows.Forms.PictureBox
    Public WithEvents lblAvviso As System.Windows.Forms.Label
    Public WithEvents lbLicenza As System.Windows.Forms.Label
    Public WithEvents lbVersione As System.Windows.Forms.Label
    Friend WithEvents lblSaluto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbUtente As System.Windows.Forms.Label
End Class
