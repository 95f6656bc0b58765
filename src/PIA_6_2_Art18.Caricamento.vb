' Sets up a form that works out an incentive for each phase and later splits it among technicians.
' On load it reads technician names from TECNICI.PER into the shared name list, fills the name
' combo boxes, sets default choices and hides the result area and the distribute button. Changing
' tab switches which command buttons are shown. Entering the amount field or clicking a complexity
' option hides the shown result, so a figure from earlier inputs is not left on screen.
Imports PiaModuloRutine


Partial Public NotInheritable Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    Public WithEvents fraFASE6 As System.Windows.Forms.GroupBox
    Public WithEvents lblNumeroTecnici As System.Windows.Forms.Label
    Public WithEvents fraFASE5 As System.Windows.Forms.GroupBox
    Public WithEvents SegnalaNoCollaudo As Scelta.Scelta
    Public WithEvents fraFASE4 As System.Windows.Forms.GroupBox
    Public WithEvents fraFASE3 As System.Windows.Forms.GroupBox
    Public WithEvents SegnalaNoPianoSicurezza As Scelta.Scelta
    Public WithEvents fraFASE2 As System.Windows.Forms.GroupBox
    Public WithEvents fraFASE1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRIPARTISCI As System.Windows.Forms.Button

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Riga As String

        CentraTitoloForm(Me, False)

        NumeroTecniciLista = 0
        Dim file As Integer = FreeFile()
        Try
            ' The file is read from the program folder held in gsCartellaPia, one name per Input
            ' call, into NomeTecnicoLista, with NumeroTecniciLista counting the entries.
            FileOpen(file, gsCartellaPia & "TECNICI.PER", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
            Input(file, NomeTecnicoLista(1))
            While Not EOF(file)
                NumeroTecniciLista = NumeroTecniciLista + 1
                Input(file, NomeTecnicoLista(NumeroTecniciLista))
            End While
            FileClose(file)
        Catch ex As Exception
            ' On any read or open error the file is closed, ErroreIO reports it, and the whole
            ' load stops. The combo boxes stay empty and none of the defaults below are set.
            FileClose(file)
            ErroreIO(1, "TECNICI.PER", ex.Message)
            Exit Sub
        End Try

        ' Slot 0 is blanked so every combo box starts with an empty entry, letting a name be left
        ' unchosen. The loop runs from 0 to the count inclusive: with 3 technicians each box gets
        ' 4 items, the first one blank.
        NomeTecnicoLista(0) = ""
        For I As Integer = 0 To NumeroTecniciLista
            NomeRUP.Items.Add(NomeTecnicoLista(I))
            btNome1.Items.Add(NomeTecnicoLista(I))
            btNome2.Items.Add(NomeTecnicoLista(I))
            btNome3.Items.Add(NomeTecnicoLista(I))
            btNome4.Items.Add(NomeTecnicoLista(I))
            btNome5.Items.Add(NomeTecnicoLista(I))
            btNome6.Items.Add(NomeTecnicoLista(I))
            btNome7.Items.Add(NomeTecnicoLista(I))
            btNome8.Items.Add(NomeTecnicoLista(I))
            btNome9.Items.Add(NomeTecnicoLista(I))
        Next I

        ' The first complexity option is selected, and the incentive box stays hidden until a
        ' calculation fills it.
        Complessita1.Checked = True
        gbIncentivo.Visible = False

        Profilo1.SelectedIndex = 0
        Profilo2.SelectedIndex = 0
        Profilo3.SelectedIndex = 0
        Profilo4.SelectedIndex = 0
        Profilo5.SelectedIndex = 0
        Profilo6.SelectedIndex = 0
        Profilo7.SelectedIndex = 0
        Profilo8.SelectedIndex = 0
        Profilo9.SelectedIndex = 0

        ' The button layout matches the calculation tab, which is the page in use when the form
        ' opens.
        cmdCALCOLA.Visible = True
        cmdRIPARTISCI.Visible = False
        Riga = "   Il programma calcola l'incentivo per ogni fase che presenta un numero di tecnici diverso da zero.     " & vbLf & _
                "   Per fornire tale numero relativo alla fase A basta inserire il nome del Responsabile del Procedimento." & vbLf & _
                "   Per quello relativo alle fasi B, C, D ed E occorre fornire i dati richiesti nel riquadro Tecnici interessati alla ripartizione." & vbLf & _
                "   Per quello relativo alla fase F basta inserirlo direttamente nell'apposita casella."
        Label1.Text = Riga
        Label9.Visible = False


        'collega gli oggetti grafici a elenchi utili
        NomeTecnico(0) = btNome1
        NomeTecnico(1) = btNome2
        NomeTecnico(2) = btNome3
        NomeTecnico(3) = btNome4
        NomeTecnico(4) = btNome5
        NomeTecnico(5) = btNome6
        NomeTecnico(6) = btNome7
        NomeTecnico(7) = btNome8
        NomeTecnico(8) = btNome9
        ' All nine name combo boxes share the ListaDisponibile click handler. NomeTecnico index 0
        ' to 8 maps to btNome1 to btNome9.
        AddHandler NomeTecnico(0).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(1).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(2).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(3).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(4).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(5).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(6).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(7).Click, AddressOf ListaDisponibile
        AddHandler NomeTecnico(8).Click, AddressOf ListaDisponibile
        Importo1.ValoreMassimo = 0.0#
        Importo2.ValoreMassimo = 0.0#
        Importo3.ValoreMassimo = 0.0#
        Importo4.ValoreMassimo = 0.0#
        Importo5.ValoreMassimo = 0.0#
        Importo6.ValoreMassimo = 0.0#
        Importo7.ValoreMassimo = 0.0#
        Importo8.ValoreMassimo = 0.0#
        Importo9.ValoreMassimo = 0.0#
        'BLOCCO DELLE COSE CHE ANCORA NON SONO PRONTE

        tpTecnici.Enabled = False
        tpRipartizione.Enabled = False

    End Sub

    Private Sub tbCalcoloRipartizione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCalcoloRipartizione.SelectedIndexChanged
        ' Focus() tries to move input focus and returns whether it succeeded, so this is an
        ' action, not a test. The pages are tried in order: calculation, distribution,
        ' technicians. The first page that accepts focus sets the buttons. If none does, the
        ' buttons stay as they were.
        If tpCalcolo.Focus Then
            cmdCALCOLA.Visible = True
            cmdRIPARTISCI.Visible = False
            cmdESCI.Visible = True
            cmdHelp.Visible = True
            Exit Sub
        End If
        If tpRipartizione.Focus Then
            cmdCALCOLA.Visible = False
            cmdRIPARTISCI.Visible = True
            cmdESCI.Visible = True
            cmdHelp.Visible = True
            Exit Sub
        End If

        ' On the technicians page the exit and help buttons are hidden as well, not only the
        ' command buttons.
        If tpTecnici.Focus Then
            cmdCALCOLA.Visible = False
            cmdRIPARTISCI.Visible = False
            cmdESCI.Visible = False
            cmdHelp.Visible = False
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Also hides Label9 together with the incentive box, so both return to the state set on load
    ''' until a new calculation runs.
    ''' </summary>
    Private Sub CancellaQuadroCalcolo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdImportoLavori.Enter, Complessita4.Click, Complessita3.Click, Complessita2.Click, Complessita1.Click
        gbIncentivo.Visible = False
        Label9.Visible = False
        Exit Sub
    End Sub

End Class
