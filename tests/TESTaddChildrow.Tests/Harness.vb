' Test helpers: the SQL Server stand-in started once for the run on a new database made from the program's
' schema script, each test on its own UI thread (so it gets its own default form instances), and a timer that
' answers the message boxes and dialogs that a job opens.
Friend Module Harness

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
            ' A free port, so that a test run does not meet a stand-in that is already running.
            Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            probe.Start()
            Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
            probe.Stop()
            Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" ""{2}"" {3}", exe, db, schema, port))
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
                    Global.TESTaddChildrow.My.MySettings.Default(setting.Name.Substring(30)) = setting.ConnectionString.Replace(",14330;", "," & port & ";")
                End If
            Next
            ' The program has no screen for users: the first one is added as the README adds it, and a second.
            Sql("INSERT INTO Gebruikers (Gebruikersnaam, Wachtwoord, [E-mail]) VALUES ('beheerder', 'geheim', 'beheerder@example.com')")
            Sql("INSERT INTO Gebruikers (Gebruikersnaam, Wachtwoord, [E-mail]) VALUES ('tekenaar', 'potlood', 'tekenaar@example.com')")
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

    ' Runs action while each modal window it opens is answered in turn: a DialogResult is set on it, an
    ' Action(Of Form) does what the user does in it (and closes it); OK when no answer is left.
    ' Returns the message boxes' texts and the dialogs' names, in order.
    Public Function Answering(action As Action, ParamArray answers As Object()) As List(Of String)
        Dim seen As New List(Of String)
        Dim queue As New Queue(Of Object)(answers)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim open = Application.OpenForms.Cast(Of Form).ToList()
                                   answered.RemoveWhere(Function(w) Not w.Visible OrElse Not open.Contains(w))
                                   For Each window In open
                                       If window.Modal AndAlso window.Visible AndAlso answered.Add(window) Then
                                           Dim text = window.GetType().GetField("msgbox_text", flags)
                                           seen.Add(If(text Is Nothing, window.Name, CStr(text.GetValue(window))))
                                           Dim answer = If(queue.Count > 0, queue.Dequeue(), DialogResult.OK)
                                           ' Mono keeps a dialog's last DialogResult when it is shown again.
                                           window.DialogResult = DialogResult.None
                                           If TypeOf answer Is Action(Of Form) Then
                                               CType(answer, Action(Of Form))(window)
                                           Else
                                               window.DialogResult = CType(answer, DialogResult)
                                           End If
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
    Public Sub Press(control As Object)
        control.GetType().GetMethod("OnClick", flags, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub

    ' Clicks and answers what the click opens (see Answering).
    Public Function Click(control As Object, ParamArray answers As Object()) As List(Of String)
        Return Answering(Sub() Press(control), answers)
    End Function

    ' Calls one of a form's own event handlers by name.
    Public Function Handle(form As Object, handler As String, args As EventArgs, ParamArray answers As Object()) As List(Of String)
        Return Answering(Sub() form.GetType().GetMethod(handler, flags).Invoke(form, {form, args}), answers)
    End Function

    ' The program's default form instances (My.Forms) on this thread.
    Public ReadOnly Property Forms As Global.TESTaddChildrow.My.MyProject.MyForms
        Get
            Return Global.TESTaddChildrow.My.MyProject.Forms
        End Get
    End Property

    ' A new werk with its project folder, added on the Instellingen screen as the user adds one;
    ' returns its number. Werk numbers are kept the same length, as the login screen finds a werk's
    ' folder by a substring match.
    Public Function NewWerk(Optional ByRef folder As String = Nothing) As String
        Dim nummer = "W" & Guid.NewGuid().ToString("N").Substring(0, 8)
        folder = NewFolder()
        Dim settings = Forms.FrmInstellingen
        settings.Show()
        settings.TxtWerknummer.Text = nummer
        settings.TxtOmschrijving.Text = "Werk " & nummer
        settings.TxtPlaats.Text = "Utrecht"
        settings.TxtArchitect.Text = "Architectenbureau"
        settings.TxtConstructeur.Text = "Constructiebureau"
        settings.TxtProjectDirectory.Text = folder
        Click(settings.BtnDirectoryOpslaan)
        settings.Hide()
        Return nummer
    End Function

    ' Chooses the row with this value (or text) in a bound list as the user does: only where the list does
    ' not show it already.
    Public Sub Choose(list As ComboBox, value As Object)
        Dim row = list.Items.Cast(Of Object).First(Function(r) list.GetItemText(r) = CStr(value) OrElse list.ValueMember <> "" AndAlso CStr(CType(r, DataRowView)(list.ValueMember)) = CStr(value))
        If list.Text <> list.GetItemText(row) Then list.SelectedItem = row
    End Sub

    ' The value of the row that a bound list opens with.
    Public Function FirstRow(list As ComboBox) As Object
        Return CType(list.Items(0), DataRowView)(list.ValueMember)
    End Function

    ' The login screen shown with the werk chosen, as the other screens read it from there.
    Public Sub ChooseWerk(nummer As String)
        Dim login = Forms.FrmInlogscherm
        login.Show()
        Choose(login.CmbWerknummer, nummer)
    End Sub

    ' A new company, added through Bedrijven's Nieuw button and FrmBedrijf; returns its id.
    Public Function NewCompany(naam As String) As Integer
        Dim list = Forms.Bedrijven
        list.Show()
        Click(list.BtnNieuw, New Action(Of Form)(Sub(dialog)
                                                     Dim company = CType(dialog, Global.TESTaddChildrow.FrmBedrijf)
                                                     company.TxtBedrijfsNaam.Text = naam
                                                     company.TxtPlaats.Text = "Amersfoort"
                                                     Press(company.BtnOK)
                                                 End Sub))
        list.Hide()
        Return CInt(Sql("SELECT BedrijvenID FROM Bedrijven WHERE Bedrijfsnaam = @p0", naam).Rows(0)(0))
    End Function

    ' A new drawing of the chosen werk with its first date and status, added on FrmNieuweTekening.
    Public Function NewDrawing(bedrijvenID As Integer, bladnummer As String, naam As String, datum As Date, status As String) As Integer
        Dim screen = Forms.FrmNieuweTekening
        screen.Show()
        Choose(screen.BedrijfsnaamComboBoxNieuw, bedrijvenID)
        screen.TxtBladnummer.Text = bladnummer
        screen.TxtNaam.Text = naam
        screen.TxtTekenkastnr.Text = "7"
        screen.DateTimePickerNieuw.Value = datum
        screen.DtpBinnenkomstNieuw.Value = datum
        screen.CmbNieuweStatusTekening.SelectedItem = status
        Click(screen.BtnOpslaanNieuw)
        screen.Hide()
        Return CInt(Sql("SELECT TekeningID FROM Tekeningen WHERE Bladnummer = @p0", bladnummer).Rows(0)(0))
    End Function

    ' A new contact of a company with a mobile number and e-mail, added on FrmContacten; returns its messages.
    Public Function NewContact(bedrijf As String, naam As String) As List(Of String)
        Dim screen = Forms.FrmContacten
        screen.Show()
        Choose(screen.CmbNieuwcontact, bedrijf)
        screen.TxtNieuwContact.Text = naam
        screen.TxtMobielnummer.Text = "0612345678"
        screen.TxtEmail.Text = naam & "@example.com"
        Return Click(screen.BtnOpslaan)
    End Function

    ' Sends the drawings with these sheet numbers to a company in a letter on FrmVerzendbrief, as the user does:
    ' tick them, keep them, choose the addressee (and a return date), send, and answer the dialog with OK.
    Public Sub SendLetter(aan As Integer, retour As Date?, ParamArray bladnummers As String())
        Dim brief = Forms.FrmVerzendbrief
        brief.Show()
        For Each row As DataGridViewRow In brief.TekVanBedrijvenDataGridView.Rows
            If bladnummers.Contains(CStr(row.Cells("Bladnummer").Value)) Then row.Cells(0).Value = True
        Next
        Click(brief.BtnTekeningenOpslaan)
        Choose(brief.BedrijfsnaamComboBox1, aan)
        If retour.HasValue Then brief.DTPRetourdatum.Value = retour.Value
        Click(brief.BtnVerzendBrief, DialogResult.OK)
        For Each row As DataGridViewRow In brief.TekVanBedrijvenDataGridView.Rows
            row.Cells(0).Value = False
        Next
        Click(brief.BtnSelectieWissen)
        Click(brief.BtnRetourdatumwissen)
        brief.Hide()
    End Sub

    ' The texts of one column of a grid, row by row.
    Public Function Column(grid As DataGridView, name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToList()
    End Function

    ' The "row <TAB> column <TAB> value" lines of one sheet in an Excel stand-in workbook file.
    Public Function SheetLines(file As String, sheet As String) As List(Of String)
        Return IO.File.ReadAllLines(file).SkipWhile(Function(l) l <> "sheet" & vbTab & sheet).Skip(1).TakeWhile(Function(l) Not l.StartsWith("sheet" & vbTab)).ToList()
    End Function

End Module
