<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each job test runs in its own working folder with its own database (C:/plukscan/plukscan.mdb made
''' from plukscan.sql, with a few plots, work types, crates and scans of three pickers), starts the
''' program behind its licence check, and puts the user's stored settings back afterwards.
''' </summary>
Public MustInherit Class JobTest
    Implements IDisposable

    Private Shared ReadOnly StoredSections(,) As String = {{"plukscan", "instellingen"}, {"pword", "instpword"}}
    Private ReadOnly _stored As New List(Of String(,))
    Private ReadOnly _oldFolder As String = Directory.GetCurrentDirectory()
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "plukscantest" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        For i As Integer = 0 To StoredSections.GetUpperBound(0)
            _stored.Add(GetAllSettings(StoredSections(i, 0), StoredSections(i, 1)))
            DeleteStored(i)
        Next
        Directory.CreateDirectory(Path.Combine(Folder, "C:", "plukscan"))
        Directory.SetCurrentDirectory(Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "plukscan.sql")) &
            "INSERT INTO tabPerc_afd VALUES ('P01', 'Noord', 1.5), ('P02', 'Zuid', 2);" &
            "INSERT INTO tabwerk VALUES ('W01', 'Plukken', 1), ('W02', 'Snoeien', 0);" &
            "INSERT INTO tabfust VALUES ('F01', 'Kist', 300), ('F02', 'Bak', 20);" &
            "INSERT INTO plukscan (teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, rij_NR, aantalfust, recordmode) VALUES " &
            "(1, '2026-12-18 08:00:00', 'P01', 'W01', 7, 'F01', '12', 3, '1'), (2, '2026-12-18 08:30:00', 'P01', 'W01', 8, 'F01', '12', 2, '1')," &
            "(3, '2026-12-18 08:45:00', 'P02', 'W01', 9, 'F02', '3', 1, '1'), (4, '2026-12-18 09:00:00', 'P01', 'W01', 7, 'F01', '13', 3, '1')," &
            "(5, '2026-12-18 09:30:00', 'P02', 'W01', 8, 'F02', '4', 2, '1'), (6, '2026-12-18 10:30:00', 'P01', 'W01', 7, 'F01', '14', 3, '1');")
    End Sub

    Private Sub DeleteStored(ByVal i As Integer)
        If GetAllSettings(StoredSections(i, 0), StoredSections(i, 1)) IsNot Nothing Then DeleteSetting(StoredSections(i, 0), StoredSections(i, 1))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Directory.SetCurrentDirectory(_oldFolder)
        Directory.Delete(Folder, True)
        For i As Integer = 0 To StoredSections.GetUpperBound(0)
            DeleteStored(i)
            If _stored(i) IsNot Nothing Then
                For k As Integer = 0 To _stored(i).GetUpperBound(0)
                    SaveSetting(StoredSections(i, 0), StoredSections(i, 1), _stored(i)(k, 0), _stored(i)(k, 1))
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as its Startup event and application framework do: Mainplukscan, whose
    ''' registration dialog (up to 2026) is put off, then the main window.
    ''' </summary>
    Protected Function Start() As frmmain
        If Year(Now) <= 2026 Then
            Answer(AddressOf Mainplukscan, Sub(f) CType(f, frmregistratie).Butregistratieuitstellen.PerformClick())
        Else
            Mainplukscan()
        End If
        Dim main As frmmain = plukscan2011.My.MyProject.Forms.frmmain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs a job and answers the modal windows it opens, in order, as a user would; fails when a
    ''' window it expects does not open.
    ''' </summary>
    Private Shared answering As Integer

    Protected Shared Sub Answer(ByVal job As Action, ParamArray answers() As Action(Of Form))
        Dim handled As New HashSet(Of Form)
        Dim given As Integer = 0
        Dim timer As New Timer With {.Interval = 200}
        ' Only the innermost Answer replies, so that a job within a job gets its own windows.
        answering += 1
        Dim level As Integer = answering
        AddHandler timer.Tick, Sub()
                                   Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Modal AndAlso o.Visible AndAlso Not handled.Contains(o))
                                   If f Is Nothing OrElse given = answers.Length OrElse level <> answering Then Exit Sub
                                   handled.Add(f)
                                   given += 1
                                   answers(given - 1)(f)
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Dispose()
            answering -= 1
        End Try
        Assert.Equal(answers.Length, given)
    End Sub

    ''' <summary>Answers a message box with the given button, after checking that its text holds the given words.</summary>
    Protected Shared Function Reply(ByVal result As DialogResult, Optional ByVal words As String = "") As Action(Of Form)
        Return Sub(f)
                   Assert.Contains(words, CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                   f.DialogResult = result
               End Sub
    End Function

    ''' <summary>Presses a key in a control as the message loop hands it on: first to the control's own
    ''' pre-processing, then, where that leaves it, to the control's window procedure.</summary>
    Protected Shared Sub Press(ByVal control As Control, ByVal key As Keys)
        Dim message As Message = Message.Create(control.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If Not control.PreProcessMessage(message) Then Deliver(control, message)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a control with the left button at a point of its client area.</summary>
    Protected Shared Sub Click(ByVal control As Control, ByVal point As Drawing.Point)
        Dim position As New IntPtr(point.Y << 16 Or point.X)
        Deliver(control, Message.Create(control.Handle, &H201, New IntPtr(1), position))
        Deliver(control, Message.Create(control.Handle, &H202, IntPtr.Zero, position))
        Application.DoEvents()
    End Sub

    Private Shared Sub Deliver(ByVal control As Control, ByVal message As Message)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {message})
    End Sub

    Protected Shared Sub Execute(ByVal sql As String)
        Using connection As New SqliteConnection("Data Source=C:/plukscan/plukscan.mdb"), command As New SqliteCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Protected Shared Function Query(ByVal sql As String) As DataTable
        Using adapter As New SqliteDataAdapter(sql, "Data Source=C:/plukscan/plukscan.mdb")
            Dim table As New DataTable
            adapter.Fill(table)
            Return table
        End Using
    End Function
End Class
