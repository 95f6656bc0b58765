''' <summary>
''' Drives the program's modal windows from a test: each expected window type gets an action, run
''' on the UI thread by a timer once that window is open (while the code under test waits in
''' ShowDialog). Any message box is read into Messaggi and closed, so none is left open.
''' </summary>
Public Module Finestre
    Private ReadOnly Attese As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents Orologio As Timer
    Private InAzione As Boolean
    ''' <summary>The windows whose action is running; one that pumps messages lets the timer tick meanwhile.</summary>
    Private ReadOnly InUso As New List(Of Form)
    Public ReadOnly Messaggi As New List(Of String)
    ''' <summary>
    ''' The first exception an action threw since Azzera. Its window, and every modal window opened
    ''' after it, is closed, so that the test goes on and fails instead of waiting for ever.
    ''' </summary>
    Public Errore As Exception

    ''' <summary>Queues an action for the next open window of type T.</summary>
    Public Sub Prevedi(Of T As Form)(ByVal Azione As Action(Of T))
        SyncLock Attese
            Attese.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Azione(DirectCast(f, T))))
        End SyncLock
    End Sub

    ''' <summary>
    ''' Queues the answer to the next file dialog (Mono draws it as a form of its own, DialogForm):
    ''' the file name is typed and the dialog confirmed, or, with Nothing, the dialog is cancelled.
    ''' </summary>
    Public Sub PrevediFile(ByVal NomeFile As String)
        Dim Privato = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        SyncLock Attese
            Attese.Add(New KeyValuePair(Of Type, Action(Of Form))(Nothing,
                Sub(f)
                    Dim Dialogo = f.GetType().GetField("owner", Privato).GetValue(f)
                    Dim Campo = Function(Nome As String) GetType(FileDialog).GetField(Nome, Privato).GetValue(Dialogo)
                    ' The dialog reads the folder on a thread that reports back to the window: let it
                    ' finish first, or it reports to a closed window and the process ends.
                    Dim Vfs As Object = Campo("vfs")
                    Dim Lettura As Reflection.FieldInfo = Vfs.GetType().GetField("worker", Privato)
                    Do
                        Application.DoEvents()
                        Dim Lettore As Threading.Thread = CType(Lettura.GetValue(Vfs), Threading.Thread)
                        If Lettore Is Nothing OrElse Not Lettore.IsAlive Then Exit Do
                        Threading.Thread.Sleep(10)
                    Loop
                    Application.DoEvents()
                    If NomeFile Is Nothing Then
                        CType(Campo("cancelButton"), Button).PerformClick()
                    Else
                        CType(Campo("fileNameComboBox"), ComboBox).Text = NomeFile
                        CType(Campo("openSaveButton"), Button).PerformClick()
                    End If
                End Sub))
        End SyncLock
    End Sub

    ''' <summary>Forgets what was queued and read, before a test starts, and starts watching the windows.</summary>
    Public Sub Azzera()
        SyncLock Attese
            Attese.Clear()
        End SyncLock
        Messaggi.Clear()
        Errore = Nothing
        If Orologio Is Nothing Then
            Orologio = New Timer With {.Interval = 50}
            Orologio.Start()
        End If
    End Sub

    ''' <summary>True when every queued action has run.</summary>
    Public ReadOnly Property TutteEseguite() As Boolean
        Get
            Return Attese.Count = 0 AndAlso Errore Is Nothing
        End Get
    End Property

    ''' <summary>
    ''' Mono enables the windows a modal window's ShowDialog disabled only when that window closes,
    ''' not when it hides itself (the program's Me.Visible = False), which ends ShowDialog too:
    ''' they are enabled again then, as Windows does.
    ''' </summary>
    Private Sub Nascosta(ByVal sender As Object, ByVal e As EventArgs)
        Dim Disabilitate = GetType(Form).GetField("disabled_by_showdialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Disabilitate IsNot Nothing AndAlso Not CType(sender, Form).Visible Then
            For Each f As Form In CType(Disabilitate.GetValue(sender), ArrayList)
                f.Enabled = True
            Next
        End If
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        Dim Aperte As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso Not f.IsDisposed Then Aperte.Add(f)
        Next
        For i As Integer = Aperte.Count - 1 To 0 Step -1
            Dim f As Form = Aperte(i)
            If f.GetType().Name.Contains("MessageBox") Then
                ' Mono's message box paints its text: read it from the form's string fields.
                Dim Testo As String = f.Text
                For Each Campo In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    If Campo.FieldType Is GetType(String) Then Testo &= " " & CStr(Campo.GetValue(f))
                Next
                Messaggi.Add(Testo)
                f.Close()
                Exit Sub
            End If
            If Errore IsNot Nothing AndAlso f.Modal Then f.Close() : Exit Sub
            Dim Azione As Action(Of Form) = Nothing
            SyncLock Attese
                ' A window whose DialogResult is set is closing, though still shown until its
                ' ShowDialog returns: the next action belongs to the window that comes after it.
                If Not InAzione AndAlso Attese.Count > 0 AndAlso f.Modal AndAlso f.DialogResult = DialogResult.None AndAlso Not InUso.Contains(f) AndAlso
                   (Attese(0).Key Is f.GetType() OrElse (Attese(0).Key Is Nothing AndAlso f.GetType().Name = "DialogForm")) Then
                    Azione = Attese(0).Value
                    Attese.RemoveAt(0)
                End If
            End SyncLock
            If Azione IsNot Nothing Then
                RemoveHandler f.VisibleChanged, AddressOf Nascosta
                AddHandler f.VisibleChanged, AddressOf Nascosta
                ' Run outside the Tick handler: a timer does not tick again while its handler runs.
                InAzione = True
                ' InAzione only holds back the next one until this one starts, so a window that
                ' this one opens can be answered too.
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    InAzione = False
                                                    InUso.Add(f)
                                                    Try
                                                        Azione(f)
                                                    Catch ex As Exception
                                                        If Errore Is Nothing Then Errore = ex
                                                        f.Close()
                                                    Finally
                                                        InUso.Remove(f)
                                                    End Try
                                                End Sub))
                Exit Sub
            End If
        Next
    End Sub
End Module
