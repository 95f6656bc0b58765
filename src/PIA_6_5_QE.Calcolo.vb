' Collects the data of a multi-section calculation form, computes it, and saves it to a
' user-chosen .QE file. Pressing CALCOLA runs CalcoloGenerale, which runs its steps in a fixed
' order. The first step fills the LAV_I5 and LAV_I7 totals that the later steps read, and the
' later steps copy those totals and the class codes into the prestazioni, onorari and quadro
' economico sections. The form's controls are the only state the steps share, so they rely on that
' call order. ESCI writes every input field to QE.TMP in fixed records, then loops a save dialog
' until the data is saved or discarded.
Partial Public NotInheritable Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The number of records, their order and the number of fields in each make up the saved file's
    ''' layout, so adding or reordering a field changes what every new .QE file contains.
    ''' </summary>
    Private Sub ESCI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ESCI.Click
        Dim fSaveFileDialog As New SaveFileDialog

        'SETTAGGIO E APERTURA FILE TEMPORANEO

        Dim iNumFile As Integer = FreeFile()
        Dim sNomeFile As String = gsCartellaPia & "QE\QE.TMP"
        Dim sNomeFileDestinazione As String
        FileOpen(iNumFile, sNomeFile, OpenMode.Output)

        'SCRITTURA FILE TEMPORANEO

        WriteLine(iNumFile, LAV_C_1.Text, LAV_C_2.Text, LAV_C_3.Text, LAV_C_4.Text)
        WriteLine(iNumFile, LAV_I2_C1.Valore, LAV_I2_C2.Valore, LAV_I2_C3.Valore, LAV_I2_C4.Valore)
        WriteLine(iNumFile, LAV_I3_C1.Valore, LAV_I3_C2.Valore, LAV_I3_C3.Valore, LAV_I3_C4.Valore)
        WriteLine(iNumFile, LAV_I4_C1.Valore, LAV_I4_C2.Valore, LAV_I4_C3.Valore, LAV_I4_C4.Valore)
        WriteLine(iNumFile, LAV_I6_C1.Valore, LAV_I6_C2.Valore, LAV_I6_C3.Valore, LAV_I6_C4.Valore)
        WriteLine(iNumFile, LAV_LavoroVero1.Checked, LAV_LavoroVero2.Checked, LAV_LavoroVero3.Checked, LAV_LavoroVero4.Checked)
        WriteLine(iNumFile, LAV_MC1.Checked, LAV_MC2.Checked, LAV_MC3.Checked, LAV_MC4.Checked)
        WriteLine(iNumFile, LAV_CS_1.Checked, LAV_CS_2.Checked, LAV_CS_3.Checked, LAV_CS_4.Checked)

        ' For each of PP, PD, PE and DL, a PB record and a PI record across the four columns, then
        ' a two-field PRE_TLC record.
        WriteLine(iNumFile, PRE_PP_PB1.Text, PRE_PP_PB2.Text, PRE_PP_PB3.Text, PRE_PP_PB4.Text)
        WriteLine(iNumFile, PRE_PP_PI1.Text, PRE_PP_PI2.Text, PRE_PP_PI3.Text, PRE_PP_PI4.Text)
        WriteLine(iNumFile, PRE_PD_PB1.Text, PRE_PD_PB2.Text, PRE_PD_PB3.Text, PRE_PD_PB4.Text)
        WriteLine(iNumFile, PRE_PD_PI1.Text, PRE_PD_PI2.Text, PRE_PD_PI3.Text, PRE_PD_PI4.Text)
        WriteLine(iNumFile, PRE_PE_PB1.Text, PRE_PE_PB2.Text, PRE_PE_PB3.Text, PRE_PE_PB4.Text)
        WriteLine(iNumFile, PRE_PE_PI1.Text, PRE_PE_PI2.Text, PRE_PE_PI3.Text, PRE_PE_PI4.Text)
        WriteLine(iNumFile, PRE_DL_PB1.Text, PRE_DL_PB2.Text, PRE_DL_PB3.Text, PRE_DL_PB4.Text)
        WriteLine(iNumFile, PRE_DL_PI1.Text, PRE_DL_PI2.Text, PRE_DL_PI3.Text, PRE_DL_PI4.Text)
        WriteLine(iNumFile, PRE_TLC1.Text, PRE_TLC2.Text)

        ' Each onorari value goes in a record of its own.
        WriteLine(iNumFile, ONOR_R1_O.Valore)
        WriteLine(iNumFile, ONOR_R1_CA.Valore)
        WriteLine(iNumFile, ONOR_O1.Valore)
        WriteLine(iNumFile, ONOR_O2.Valore)
        WriteLine(iNumFile, ONOR_O3.Valore)
        WriteLine(iNumFile, ONOR_O4.Valore)
        WriteLine(iNumFile, ONOR_O5.Valore)
        WriteLine(iNumFile, ONOR_O7.Valore)

        ' These quadro economico records have 2, 2, 9, 3, 1 and 2 fields in turn.
        WriteLine(iNumFile, QE_P2.Valore, QE_I2.Valore)
        WriteLine(iNumFile, QE_P3.Valore, QE_I3.Valore)
        WriteLine(iNumFile, QE_I4.Valore, QE_I5.Valore, QE_I6.Valore, QE_I7.Valore, QE_I8.Valore, QE_I9.Valore, QE_I10.Valore, QE_I11.Valore, QE_I12.Valore)
        WriteLine(iNumFile, QE_P14.Valore, QE_P15.Valore, QE_P16.Valore)
        WriteLine(iNumFile, QE_I17.Valore)
        WriteLine(iNumFile, QE_P18.Valore, QE_P19.Valore)

        ' The file is closed so its contents are complete on disk before File.Copy reads it below.
        FileClose(iNumFile)

        'SALVATAGGIO DEL FILE

        CType(objForm, PIA_0_MAIN).LbMain.Text = "Indicare il file in cui salvare i dati del quadro."


        ' The dialog is shown again after any result other than OK, or after a Cancel that is not
        ' confirmed with Yes. The only ways out are saving or confirming the discard.
        While (True)

            System.IO.Directory.SetCurrentDirectory(gsCartellaPia & "QE")
            fSaveFileDialog.InitialDirectory = gsCartellaPia & "QE\"
            fSaveFileDialog.Filter = "File *.QE|*.QE"
            fSaveFileDialog.DefaultExt = "QE"
            Dim sAppoggio As String

            ' With no existing quadro the dialog proposes a default name; otherwise it proposes
            ' the file already in use.
            If mQuadroEsistente = "" Then
                sAppoggio = gsCartellaPia & "QE\QUADRO n° .QE"
            Else
                sAppoggio = mQuadroEsistente
            End If
            ' The file dialogs give "/" as separator under Mono, the program builds names with "\".
            Dim lPos As Integer = Math.Max(InStrRev(sAppoggio, "\", -1, CompareMethod.Text), InStrRev(sAppoggio, "/", -1, CompareMethod.Text))
            ' Keeps the text after the last separator and drops the last three characters. For
            ' "D:\X\Q1.QE", lPos is 5 and the length is 10-3-5=2, which gives "Q1". With no
            ' separator lPos is 0 and the whole name loses its last three characters. DefaultExt
            ' adds the extension back.
            fSaveFileDialog.FileName = Mid(sAppoggio, lPos + 1, sAppoggio.Length - 3 - lPos)

            Dim fDialResult As DialogResult = fSaveFileDialog.ShowDialog()

            If fDialResult = System.Windows.Forms.DialogResult.OK Then
                sNomeFileDestinazione = fSaveFileDialog.FileName
                fSaveFileDialog.Dispose()
                ' Overwrite is True, so choosing an existing file replaces it. The temporary file
                ' is deleted only after the copy succeeds.
                System.IO.File.Copy(sNomeFile, sNomeFileDestinazione, True)
                System.IO.File.Delete(sNomeFile)
                Me.Close()
                Exit While

            ElseIf fDialResult = System.Windows.Forms.DialogResult.Cancel Then

                ' A Yes discards the temporary data and closes the form without saving.
                If Domanda(5) = System.Windows.Forms.DialogResult.Yes Then
                    System.IO.File.Delete(sNomeFile)
                    Me.Close()
                    Exit While
                End If
            End If

        End While
        ' Runs after either exit from the loop, following Me.Close.
        Me.Visible = False

    End Sub

    Private Sub CALCOLA_Click(sender As System.Object, e As System.EventArgs) Handles CALCOLA.Click
        Me.Schede.SelectedIndex = 3          'apre la scheda degli onorari
        CalcoloGenerale()                    'esegue il CALCOLO 
    End Sub

    ''' <summary>
    ''' Each fee calculation reads LAV_I5 values, so CalcoloLavori_InQuadroLavori must stay first.
    ''' The transfers to the quadro economico come after all the fee steps, with
    ''' Aggiorna_QuadroEconomico last.
    ''' </summary>
    Private Sub CalcoloGenerale()

        CalcoloLavori_InQuadroLavori()

        Trasferisce_DatiLavori_inQuadroPrestazioni()
        TrasferisciLavoriContabili_InQuadroPrestazioni()

        Trasferisce_DatiLavori_inQuadroOnorari()
        CalcoloOnorari_ESL()
        CalcoloOnorario_Sicurezza()
        CalcoloOnorario_CollaudoAmministrativo()
        CalcoloOnorario_CollaudoStatico()
        CalcoloOnorario_Contabilità()
        CalcoloOnorario_SupportoRUP()
        Calcolo_TotaleAltriOnorari()
        TrasferisciLavori_AQuadroEconomico()
        TrasferisciOnorari_AQuadroEconomico()
        Aggiorna_QuadroEconomico()

    End Sub

    ''' <summary>
    ''' In each column, I5 is the sum of rows I2, I3, I4 and I6, and I7 equals I5 only when that
    ''' column's LavoroVero box is checked, otherwise 0. For example, 100+20+0+5 gives I5=125, and
    ''' I7 is 0 if the box is unchecked.
    ''' </summary>
    Private Sub CalcoloLavori_InQuadroLavori()

        LAV_I5_C1.Valore = LAV_I2_C1.Valore + LAV_I3_C1.Valore + LAV_I4_C1.Valore + LAV_I6_C1.Valore
        LAV_I5_C2.Valore = LAV_I2_C2.Valore + LAV_I3_C2.Valore + LAV_I4_C2.Valore + LAV_I6_C2.Valore
        LAV_I5_C3.Valore = LAV_I2_C3.Valore + LAV_I3_C3.Valore + LAV_I4_C3.Valore + LAV_I6_C3.Valore
        LAV_I5_C4.Valore = LAV_I2_C4.Valore + LAV_I3_C4.Valore + LAV_I4_C4.Valore + LAV_I6_C4.Valore

        If LAV_LavoroVero1.Checked = True Then
            LAV_I7_C1.Valore = LAV_I5_C1.Valore
        Else
            LAV_I7_C1.Valore = 0
        End If

        If LAV_LavoroVero2.Checked = True Then
            LAV_I7_C2.Valore = LAV_I5_C2.Valore
        Else
            LAV_I7_C2.Valore = 0
        End If

        If LAV_LavoroVero3.Checked = True Then
            LAV_I7_C3.Valore = LAV_I5_C3.Valore
        Else
            LAV_I7_C3.Valore = 0
        End If

        If LAV_LavoroVero4.Checked = True Then
            LAV_I7_C4.Valore = LAV_I5_C4.Valore
        Else
            LAV_I7_C4.Valore = 0
        End If

    End Sub

    ''' <summary>
    ''' Copies the four class codes and I5 totals into the prestazioni section so it shows the
    ''' current lavori figures.
    ''' </summary>
    Private Sub Trasferisce_DatiLavori_inQuadroPrestazioni()

        'lavori classi

        PRE_CC_1.Text = LAV_C_1.Text
        PRE_CC_2.Text = LAV_C_2.Text
        PRE_CC_3.Text = LAV_C_3.Text
        PRE_CC_4.Text = LAV_C_4.Text

        'lavori importo

        PRE_II7_C1.Valore = LAV_I5_C1.Valore
        PRE_II7_C2.Valore = LAV_I5_C2.Valore
        PRE_II7_C3.Valore = LAV_I5_C3.Valore
        PRE_II7_C4.Valore = LAV_I5_C4.Valore

    End Sub


    ''' <summary>
    ''' Copies the same class codes and I5 totals into the onorari section.
    ''' </summary>
    Private Sub Trasferisce_DatiLavori_inQuadroOnorari()

        'lavori classi

        CCC_1.Text = LAV_C_1.Text
        CCC_2.Text = LAV_C_2.Text
        CCC_3.Text = LAV_C_3.Text
        CCC_4.Text = LAV_C_4.Text

        'lavori importo

        III7_C1.Valore = LAV_I5_C1.Valore
        III7_C2.Valore = LAV_I5_C2.Valore
        III7_C3.Valore = LAV_I5_C3.Valore
        III7_C4.Valore = LAV_I5_C4.Valore

    End Sub

    ''' <summary>
    ''' Sorts the I5 totals of columns whose MC box is checked into two sums by the first character
    ''' of the class code: "1" goes to the first sum and any other character to the second. A column
    ''' is skipped if its class is empty or its total is 0. For example, class "1…" with 200 and
    ''' class "3…" with 300, both checked, give ILC1=200 and ILC2=300.
    ''' </summary>
    Private Sub TrasferisciLavoriContabili_InQuadroPrestazioni()

        'in Quadro Prestazioni tabella 2
        Dim dPrimoLavori As New Double
        Dim dSecondoLavori As New Double

        dPrimoLavori = 0
        dSecondoLavori = 0

        'trasferisce i lavori che appartengono alle categorie selezionate nella colonna lavori contabili 

        'categoria 1
        If LAV_C_1.Text <> "" Then

            If LAV_I5_C1.Valore <> 0 Then

                If LAV_MC1.Checked Then

                    ' The non-empty check above ensures Substring has at least one character to
                    ' take.
                    Dim sAppoggio As String = LAV_C_1.Text.Substring(0, 1)

                    If sAppoggio = "1" Then

                        dPrimoLavori += LAV_I5_C1.Valore

                    Else

                        dSecondoLavori += LAV_I5_C1.Valore

                    End If

                End If

            End If

        End If

        'categoria 2
        If LAV_C_2.Text <> "" Then

            If LAV_I5_C2.Valore <> 0 Then

                If LAV_MC2.Checked Then

                    Dim sAppoggio As String = LAV_C_2.Text.Substring(0, 1)

                    If sAppoggio = "1" Then

                        dPrimoLavori += LAV_I5_C2.Valore

                    Else

                        dSecondoLavori += LAV_I5_C2.Valore

                    End If

                End If

            End If

        End If

        'categoria 3
        If LAV_C_3.Text <> "" Then

            If LAV_I5_C3.Valore <> 0 Then

                If LAV_MC3.Checked Then

                    Dim sAppoggio As String = LAV_C_3.Text.Substring(0, 1)

                    If sAppoggio = "1" Then

                        dPrimoLavori += LAV_I5_C3.Valore

                    Else

                        dSecondoLavori += LAV_I5_C3.Valore

                    End If

                End If

            End If

        End If

        'categoria 4
        If LAV_C_4.Text <> "" Then

            If LAV_I5_C4.Valore <> 0 Then

                If LAV_MC4.Checked Then

                    Dim sAppoggio As String = LAV_C_4.Text.Substring(0, 1)

                    If sAppoggio = "1" Then

                        dPrimoLavori += LAV_I5_C4.Valore

                    Else

                        dSecondoLavori += LAV_I5_C4.Valore

                    End If

                End If

            End If

        End If

        ' Both sums start at 0, so with no qualifying column both fields are set to 0.
        PRE_ILC1.Valore = dPrimoLavori      'importo primo categoria lavori contabili
        PRE_ILC2.Valore = dSecondoLavori    'importo secondo categoria lavori contabili

    End Sub

    ''' <summary>
    ''' Per column, I8 is the fee returned by OnorarioClasse for that class, total and set of PB/PI
    ''' texts. I10 applies one accessory percentage, chosen from the combined amount of the
    ''' LavoroVero columns, to each I8. I12 reduces I8 by the ONOR_R1_O percent and I10 by the
    ''' ONOR_R1_CA percent, then adds them.
    ''' </summary>
    Private Sub CalcoloOnorari_ESL()

        Dim dAliq As New Double
        Dim dImporto As Double
        Dim sAppColonna1 As Boolean
        Dim sAppoggio1, sAppoggio2 As Double
        sAppColonna1 = True
        sAppoggio1 = 0.0
        sAppoggio2 = 0.0

        'onorario classe
        I8_C1.Valore = OnorarioClasse(LAV_C_1.Text, LAV_I5_C1.Valore, PRE_PP_PB1.Text, PRE_PP_PI1.Text, PRE_PD_PB1.Text, PRE_PD_PI1.Text, PRE_PE_PB1.Text, PRE_PE_PI1.Text, PRE_DL_PB1.Text, PRE_DL_PI1.Text)
        I8_C2.Valore = OnorarioClasse(LAV_C_2.Text, LAV_I5_C2.Valore, PRE_PP_PB2.Text, PRE_PP_PI2.Text, PRE_PD_PB2.Text, PRE_PD_PI2.Text, PRE_PE_PB2.Text, PRE_PE_PI2.Text, PRE_DL_PB2.Text, PRE_DL_PI2.Text)
        I8_C3.Valore = OnorarioClasse(LAV_C_3.Text, LAV_I5_C3.Valore, PRE_PP_PB3.Text, PRE_PP_PI3.Text, PRE_PD_PB3.Text, PRE_PD_PI3.Text, PRE_PE_PB3.Text, PRE_PE_PI3.Text, PRE_DL_PB3.Text, PRE_DL_PI3.Text)
        I8_C4.Valore = OnorarioClasse(LAV_C_4.Text, LAV_I5_C4.Valore, PRE_PP_PB4.Text, PRE_PP_PI4.Text, PRE_PD_PB4.Text, PRE_PD_PI4.Text, PRE_PE_PB4.Text, PRE_PE_PI4.Text, PRE_DL_PB4.Text, PRE_DL_PI4.Text)

        'onorario generale
        dAliq = 0.0
        dImporto = 0.0

        ' Only columns marked LavoroVero count toward the amount that sets the accessory
        ' percentage.
        If LAV_LavoroVero1.Checked Then
            dImporto += LAV_I5_C1.Valore
        End If

        If LAV_LavoroVero2.Checked Then
            dImporto += LAV_I5_C2.Valore
        End If

        If LAV_LavoroVero3.Checked Then
            dImporto += LAV_I5_C3.Valore
        End If

        If LAV_LavoroVero4.Checked Then
            dImporto += LAV_I5_C4.Valore
        End If
        ' These shared globals are reset on every calculation, just before the percentage is
        ' requested.
        gcaTipoDiPercentuale = "NUOVA TARIFFA"
        gcaImportoCalcoloCA = 0

        dAliq = PercentualeCompensiAccessori(dImporto)

        ' With I8=1000 and dAliq=25, I10 becomes 250.
        I10_C1.Valore = I8_C1.Valore * dAliq / 100
        I10_C2.Valore = I8_C2.Valore * dAliq / 100
        I10_C3.Valore = I8_C3.Valore * dAliq / 100
        I10_C4.Valore = I8_C4.Valore * dAliq / 100

        ' Continuing that example with R1_O=10 and R1_CA=20, I12 = 1000·0.9 + 250·0.8 = 1100.
        I12_C1.Valore = I8_C1.Valore * (1 - (ONOR_R1_O.Valore / 100)) + I10_C1.Valore * (1 - (ONOR_R1_CA.Valore / 100))
        I12_C2.Valore = I8_C2.Valore * (1 - (ONOR_R1_O.Valore / 100)) + I10_C2.Valore * (1 - (ONOR_R1_CA.Valore / 100))
        I12_C3.Valore = I8_C3.Valore * (1 - (ONOR_R1_O.Valore / 100)) + I10_C3.Valore * (1 - (ONOR_R1_CA.Valore / 100))
        I12_C4.Valore = I8_C4.Valore * (1 - (ONOR_R1_O.Valore / 100)) + I10_C4.Valore * (1 - (ONOR_R1_CA.Valore / 100))

    End Sub


End Class
