' Test helpers: the SQL Server stand-in started once for the run on a new database made from the program's
' schema script, each test on its own UI thread (so it gets its own default form instances), and a timer that
' answers the message boxes and dialogs that a job opens.
Public Module Harness

    Private server As Process
    Private ReadOnly serverLock As New Object
    Private ReadOnly flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance

    Public ReadOnly Property RepoRoot As String
        Get
            Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While Not Directory.Exists(Path.Combine(dir.FullName, "001_TESTaddChildrow"))
                dir = dir.Parent
            End While
            Return dir.FullName
        End Get
    End Property

    ' A scratch folder that the test uses as the werk's project folder.
    Public Function NewFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "docreg-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    Public Sub StartServer()
        SyncLock serverLock
            If server IsNot Nothing Then Return
            Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerStandIn.exe")
            Dim db = Path.Combine(NewFolder(), "docregdata2.db")
            Dim schema = Path.Combine(RepoRoot, "001_TESTaddChildrow", "src", "Database", "Docregdata2.sql")
            Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" ""{2}"" 14330", exe, db, schema))
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            server = Process.Start(info)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() server.Kill()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() server.Kill()
            server.StandardOutput.ReadLine()
            ' Mono reads settings from the entry program's config file, here the test runner's: the
            ' program's own connection strings are taken from its config file beside the tests.
            Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TESTaddChildrow.exe"))
            For Each setting As Configuration.ConnectionStringSettings In config.ConnectionStrings.ConnectionStrings
                If setting.Name.StartsWith("TESTaddChildrow.My.MySettings.") Then
                    Global.TESTaddChildrow.My.MySettings.Default(setting.Name.Substring(30)) = setting.ConnectionString
                End If
            Next
            ' The program has no screen for users: the first one is added as the README adds it.
            Sql("INSERT INTO Gebruikers (Gebruikersnaam, Wachtwoord, [E-mail]) VALUES ('beheerder', 'geheim', 'beheerder@example.com')")
        End SyncLock
    End Sub

    ' Runs SQL against the test database and returns the first table it selects, if any.
    Public Function Sql(text As String, ParamArray values As Object()) As DataTable
        Using conn As New SqlConnection(Global.TESTaddChildrow.My.MySettings.Default.Docregdata2ConnectionString)
            Dim cmd As New SqlCommand(text, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            Call New SqlDataAdapter(cmd).Fill(table)
            Return table
        End Using
    End Function

    ' Runs a test body on a new STA thread and rethrows what it threw.
    Public Sub OnUiThread(body As Action)
        StartServer()
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Runs action while each modal window it opens is answered with the next answer (OK when none is left).
    ' Returns the message boxes' texts and the dialogs' names, in order.
    Public Function Answering(action As Action, ParamArray answers As DialogResult()) As List(Of String)
        Dim seen As New List(Of String)
        Dim queue As New Queue(Of DialogResult)(answers)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each window In Application.OpenForms.Cast(Of Form).ToList()
                                       If window.Modal AndAlso window.Visible AndAlso window.DialogResult = DialogResult.None Then
                                           Dim text = window.GetType().GetField("msgbox_text", flags)
                                           seen.Add(If(text Is Nothing, window.Name, CStr(text.GetValue(window))))
                                           window.DialogResult = If(queue.Count > 0, queue.Dequeue(), DialogResult.OK)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' Clicks a button (or menu item) as the user would, whether or not its form is shown.
    Public Function Click(control As Object, ParamArray answers As DialogResult()) As List(Of String)
        Return Answering(Sub() control.GetType().GetMethod("OnClick", flags, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty}), answers)
    End Function

    ' Calls one of a form's own event handlers by name.
    Public Function Handle(form As Object, handler As String, args As EventArgs, ParamArray answers As DialogResult()) As List(Of String)
        Return Answering(Sub() form.GetType().GetMethod(handler, flags).Invoke(form, {form, args}), answers)
    End Function

End Module
