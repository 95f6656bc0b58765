' Collects the extra parcel data (reduction percentage and type, how the reduction applies,
' advances received, difficulty, urgency) after the caller fills it in through the write-only
' properties. On OK the values go into the gct globals and are appended as one line to the working
' file named by NomeFile. The user is then asked where to save, and the working file is moved
' there or, after confirmation, deleted.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO

Public NotInheritable Class PIA_5_C_UlterioriDati
    Inherits System.Windows.Forms.Form
    Public objForm As Object = My.Forms.PIA_0_MAIN

    Public WriteOnly Property Acconto() As Double
        Set(ByVal Value As Double)
            cdACCONTIRICEVUTI.Valore = Value
        End Set
    End Property

    Public WriteOnly Property PercDiRiduzione() As Double
        Set(ByVal Value As Double)
            cdPercentualeRiduzione.Valore = Value
        End Set
    End Property

    Public WriteOnly Property TipoDiRiduzione() As String
        Set(ByVal Value As String)
            ' Any value other than "CONCORDATA" selects the second option, which OK saves back as
            ' "".
            If Value = "CONCORDATA" Then
                optRiduzione1.Checked = True
            Else
                optRiduzione2.Checked = True
            End If
        End Set
    End Property

    Public WriteOnly Property TipoDiApplicazione() As Integer
        Set(ByVal Value As Integer)
            ' Values outside 1 to 3 leave the option buttons as they are.
            If Value = 1 Then
                optApplicazione1.Checked = True
            End If
            If Value = 2 Then
                optApplicazione2.Checked = True
            End If
            If Value = 3 Then
                optApplicazione3.Checked = True
            End If
        End Set
    End Property

    Public WriteOnly Property NomeFile() As String
        Set(ByVal Value As String)
            mNomeDelFile = Value
        End Set
    End Property

    Public WriteOnly Property Difficoltà() As Double
        Set(ByVal Value As Double)
            ' Load sets Enabled from gsParcella, so the value is only kept if the box is enabled
            ' when the property is set.
            If BoxDifficoltà.Enabled Then
                BoxDifficoltà.Valore = Value
            Else
                BoxDifficoltà.Valore = 0#
            End If
        End Set
    End Property

    Public WriteOnly Property Urgenza() As Double
        Set(ByVal Value As Double)
            If BoxUrgenza.Enabled Then
                BoxUrgenza.Valore = Value
            Else
                BoxUrgenza.Valore = 0#
            End If
        End Set
    End Property
    Private mNomeDelFile As String


    Private Sub Pia5Convenzione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CentraTitoloForm(Me, False)

        ' The parcel type decides which extra factors apply: urgency is off for INC, PLU and SUP,
        ' and difficulty is on only for GEO, INF, PDL and ESL.
        Select Case gsParcella
            Case "INC", "PLU", "SUP"
                BoxUrgenza.Enabled = False
            Case Else
                BoxUrgenza.Enabled = True
        End Select

        Select Case gsParcella
            Case "GEO", "INF", "PDL", "ESL"
                BoxDifficoltà.Enabled = True
            Case Else
                BoxDifficoltà.Enabled = False
        End Select

        If gsParcella = "140" Then
            fraConvenzioneConCommittente.Visible = False
            GroupBox1.Visible = False
        End If
    End Sub


    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Dim lFile As Integer, mNewFile As String, lt As Int32, mScelta As DialogResult
        Dim Salvataggio As New SaveFileDialog

        If optRiduzione1.Checked = True Then
            gctTipoDiRiduzione = "CONCORDATA"
        Else
            gctTipoDiRiduzione = ""
        End If
        ' If no option is checked, gctApplicazioneRiduzione keeps its previous value.
        If optApplicazione1.Checked = True Then
            gctApplicazioneRiduzione = 1
        End If
        If optApplicazione2.Checked = True Then
            gctApplicazioneRiduzione = 2
        End If
        If optApplicazione3.Checked = True Then
            gctApplicazioneRiduzione = 3
        End If
        gctAccontiRicevuti = cdACCONTIRICEVUTI.Valore
        gctPercentualeRiduzione = cdPercentualeRiduzione.Valore
        ' This tests Visible, not the Enabled state set in Load; a hidden box writes zero.
        If BoxDifficoltà.Visible Then
            gctDifficoltà = BoxDifficoltà.Valore
        Else
            gctDifficoltà = 0#
        End If
        If BoxUrgenza.Visible Then
            gctUrgenza = BoxUrgenza.Valore
        Else
            gctUrgenza = 0#
        End If
        lFile = FreeFile()
        ' Append mode adds the line after the data already written to the working file.
        FileOpen(lFile, mNomeDelFile, OpenMode.Append)
        ' WriteLine writes the values comma-separated with strings quoted, in the order the reader
        ' must follow.
        WriteLine(lFile, gctPercentualeRiduzione, gctAccontiRicevuti, gctTipoDiRiduzione, gctApplicazioneRiduzione, gctDifficoltà, gctUrgenza)
        FileClose(lFile)

        CType(objForm, PIA_0_MAIN).LbMain.Text = "Indicare il file in cui salvare i dati della parcella."

SalvaAnCOra:
        ' Throws if the parcel folder does not exist.
        System.IO.Directory.SetCurrentDirectory(gsCartellaParcelle & gsParcella)
        Salvataggio.InitialDirectory = gsCartellaParcelle & gsParcella & "\"
        Salvataggio.Filter = "File *." & gsParcella & "|*." & gsParcella
        Salvataggio.DefaultExt = gsParcella

        ' A new parcel always starts from the default name "DATI PARCELLA" plus the type
        ' extension.
        If gNuovaParcella = True Then
            gsFileDatiParcella = gsCartellaParcelle & gsParcella & "\" & "DATI PARCELLA." & gsParcella
        End If

        ' The file dialogs give "/" as separator under Mono, the program builds names with "\".
        lt = Math.Max(InStrRev(gsFileDatiParcella, "\", -1, CompareMethod.Text), InStrRev(gsFileDatiParcella, "/", -1, CompareMethod.Text))
        ' This strips the folder and the last four characters. For "C:\P\GEO\DATI PARCELLA.GEO"
        ' (26 characters), lt is 9 and the count is 26-4-9=13, giving "DATI PARCELLA".
        Salvataggio.FileName = Mid(gsFileDatiParcella, lt + 1, gsFileDatiParcella.Length - 4 - lt)
        mScelta = Salvataggio.ShowDialog

        If mScelta = DialogResult.OK Then
            mNewFile = Salvataggio.FileName
            Salvataggio.Dispose()
            ' Copy with overwrite, then delete, acts as a move that replaces an existing target.
            System.IO.File.Copy(mNomeDelFile, mNewFile, True)
            System.IO.File.Delete(mNomeDelFile)
            Me.Close()
            Exit Sub
        ElseIf mScelta = DialogResult.Cancel Then
            If Domanda(5) = DialogResult.Yes Then
                System.IO.File.Delete(mNomeDelFile)
                Me.Close()
                Exit Sub
            End If
        End If
        ' Any other dialog result, or a refusal of Domanda(5), shows the save dialog again.
        GoTo SalvaAnCOra
    End Sub


    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHELP.Click
        vediHELP(Me, 21, False)
    End Sub

    Private Sub cmdAbbandona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbbandona.Click
        ' Only hides the form. Nothing is written and the working file is left untouched.
        Me.Visible = False
    End Sub
End Class
