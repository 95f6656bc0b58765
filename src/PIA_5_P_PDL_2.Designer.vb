<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PIA_5_P_PDL_2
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

    'NOTA: la procedura che segue è richiesta da Progettaz. Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.PercentualeMaggiorazione = New BoxNumerico.BoxNumerico()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOK.Location = New System.Drawing.Point(166, 71)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(140, 30)
        Me.cmdOK.TabIndex = 68
        Me.cmdOK.Text = "PROCEDI"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'PercentualeMaggiorazione
        '
        Me.PercentualeMaggiorazione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PercentualeMaggiorazione.ColoreFocus = System.Drawing.Color.Ivory
        Me.PercentualeMaggiorazione.ConsentiZero = True
        Me.PercentualeMaggiorazione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentualeMaggiorazione.Location = New System.Drawing.Point(134, 23)
        Me.PercentualeMaggiorazione.MantieniColore = False
        Me.PercentualeMaggiorazione.Multiline = True
        Me.PercentualeMaggiorazione.Name = "PercentualeMaggiorazione"
        Me.PercentualeMaggiorazione.NumeroCifreDecimali = 2
        Me.PercentualeMaggiorazione.SempreDecimali = False
        Me.PercentualeMaggiorazione.Size = New System.Drawing.Size(192, 23)
        Me.PercentualeMaggiorazione.TabIndex = 67
        Me.PercentualeMaggiorazione.Text = "0,00"
        Me.PercentualeMaggiorazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PercentualeMaggiorazione.Valore = 0.0R
        Me.PercentualeMaggiorazione.ValoreMassimo = 100.0R
        Me.PercentualeMaggiorazione.ValoreMinimo = 0.0R
        '
        'PIA_5_P_PDL_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(460, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.PercentualeMaggiorazione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_PDL_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Percentuale di maggiorazione per speciale urgenza redazione perizia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents PercentualeMaggiorazione As BoxNumerico.BoxNumerico
End Class
