' Drawings (FrmTekeningen), new drawing and new revision (FrmNieuweTekening), change a drawing
' (frmWijzigenTekeningen).
Public Class TekeningenTests

    ''' <summary>
    ''' X is made while the other werk is chosen, so this werk's list should show only A and B.
    ''' Picking Eerste BV and pressing the company button narrows the list to A.
    ''' </summary>
    <Fact>
    Public Sub ShowsTheWerksDrawingsAndThoseOfTheChosenCompany()
        OnUiThread(Sub()
                       Dim werk = NewWerk(), ander = NewWerk()
                       Dim eerste = NewCompany("Eerste BV " & werk), tweede = NewCompany("Tweede BV " & werk)
                       ' Choosing the other werk first puts X under it, and the expected list
                       ' below leaves X out.
                       ChooseWerk(ander)
                       NewDrawing(eerste, "X-" & werk, "Elders", New Date(2026, 12, 1), "Voorlopig")
                       ChooseWerk(werk)
                       NewDrawing(eerste, "A-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
                       NewDrawing(tweede, "B-" & werk, "Gevel", New Date(2026, 12, 1), "Voorlopig")
                       Dim screen = Forms.FrmTekeningen
                       screen.Show()
                       ' This is a function rather than a list, so each call reads the grid as it
                       ' stands after the last reload. The sheet number sits in the column named
                       ' DataGridViewTextBoxColumn3.
                       Dim bladnummers = Function() screen.TekeningenDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn3").Value)).ToList()
                       ' The sheet numbers are sorted before comparing, so the grid's own order is
                       ' not part of this check.
                       Assert.Equal({"A-" & werk, "B-" & werk}, bladnummers().OrderBy(Function(b) b))
                       ' The company row is found by the name in cell 1; First throws if the
                       ' company is not in the grid.
                       screen.TekVanBedrijvenDataGridView.CurrentCell = screen.TekVanBedrijvenDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "Eerste BV " & werk).Cells(1)
                       Click(screen.BtnTekeningenBedrijf)
                       Assert.Equal({"A-" & werk}, bladnummers())
                   End Sub)
    End Sub

    ' The new drawing goes to the company that the list opens with.
    <Fact>
    Public Sub NewDrawingAndNewRevisionAreStoredAndTheListsReload()
        ' The drawing is filed under the first company the new-drawing list offers and then given
        ' a second date. The form's own datasets and those of FrmVerzendbrief and
        ' FrmTekeningenlijst are expected to show that date, and saving without a status is
        ' expected to be refused.
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       NewCompany("Teken BV " & werk)
                       NewCompany("Ander BV " & werk)
                       Dim screen = Forms.FrmNieuweTekening
                       screen.Show()
                       ' Which of the two new companies this is depends on the list's order, so
                       ' the rest of the test uses id rather than a name.
                       Dim id = CInt(FirstRow(screen.BedrijfsnaamComboBoxNieuw))
                       ' A drawing of a different werk is written straight to the table so that
                       ' the dataset check below can show the form loads only the chosen werk's
                       ' drawings.
                       Sql("INSERT INTO Tekeningen (BedrijvenID, Bladnummer, Naam, Werknummer) VALUES (@p0, @p1, N'Elders', @p2)", id, "X-" & werk, "Ander" & werk)
                       Dim tek = NewDrawing(id, "A-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
                       Dim stored = Sql("SELECT t.BedrijvenID, t.Naam, t.Werknummer, t.Tekenkastnr, d.Datum, s.StatusNaam FROM Tekeningen t JOIN Datums d ON d.TekeningID = t.TekeningID JOIN Status s ON s.DatumID = d.DatumID WHERE t.TekeningID = @p0", tek)
                       ' Besides the given values, the stored cabinet number is expected to be 7.
                       Assert.Equal({id, "Plattegrond", werk, 7, New Date(2026, 12, 1), "Voorlopig"}, stored.Rows.Cast(Of DataRow).Single().ItemArray)
                       Assert.Empty(screen.DocRegData2DataSet.Tekeningen.Select("Werknummer <> '" & werk & "'"))
                       screen.Show()
                       Choose(screen.BedrijfsnaamComboBoxBestaand, id)
                       Choose(screen.NaamComboBox, tek)
                       screen.DateTimePicker1.Value = New Date(2026, 12, 10)
                       screen.DtpBinnenkomstDatum.Value = New Date(2026, 12, 11)
                       screen.CmbNieuweStatusDatum.SelectedItem = "Definitief"
                       Click(screen.BtnDatumOpslaan)
                       ' Only the 10 Dec row is read back; its Binnenkomst holds the received date
                       ' and its status is the one chosen.
                       Dim revisie = Sql("SELECT d.Binnenkomst, s.StatusNaam FROM Datums d JOIN Status s ON s.DatumID = d.DatumID WHERE d.TekeningID = @p0 AND d.Datum = @p1", tek, New Date(2026, 12, 10))
                       Assert.Equal({New Date(2026, 12, 11), "Definitief"}, revisie.Rows.Cast(Of DataRow).Single().ItemArray)
                       ' Two Datums rows, 1 Dec and 10 Dec, show that the form's dataset was
                       ' reloaded after the save.
                       Assert.Equal(2, screen.DocRegData2DataSet.Tables("Datums").Select("TekeningID = " & tek).Length)
                       Assert.Equal(2, Forms.FrmVerzendbrief.objdatasetTekeningen.Tables("Tekeningenbedrijven").Select("TekeningID = " & tek).Length)
                       ' The list's first row is expected to show the newest date, written
                       ' day-month-year, with its status.
                       Dim lijst = CType(Forms.FrmTekeningenlijst.TekeningenlijstDataGridView.DataSource, DataTable).Rows(0)
                       Assert.Equal({"10-12-2026", "Definitief"}, {lijst("Datum2"), lijst("Status")})
                       ' Without a status neither button stores anything.
                       screen.CmbNieuweStatusDatum.SelectedItem = Nothing
                       ' Click's result holds the messages shown: a single message is expected,
                       ' and the count of date rows stays at two.
                       Assert.Equal({"Kies eerst een status."}, Click(screen.BtnDatumOpslaan))
                       Assert.Equal(2, Sql("SELECT * FROM Datums WHERE TekeningID = @p0", tek).Rows.Count)
                       ' A sheet number is filled in so that only the missing status can stop the
                       ' new drawing.
                       screen.TxtBladnummer.Text = "Z-" & werk
                       screen.CmbNieuweStatusTekening.SelectedItem = Nothing
                       Assert.Equal({"Kies eerst een status."}, Click(screen.BtnOpslaanNieuw))
                       Assert.Empty(Sql("SELECT * FROM Tekeningen WHERE Bladnummer = @p0", "Z-" & werk).Rows)
                   End Sub)
    End Sub

    ' frmWijzigenTekeningen with the second date of the company's second drawing chosen, after a company without
    ' drawings.
    Private Function ChangeScreen(werk As String, ByRef tek As Integer) As Global.TESTaddChildrow.frmWijzigenTekeningen
        ' leeg has no drawings. Choosing it before id makes the company box change, so the drawing
        ' list is filled afresh for id.
        Dim id = NewCompany("Wijzig BV " & werk), leeg = NewCompany("Leeg BV " & werk)
        ' This drawing is made first so that A becomes the company's second drawing.
        NewDrawing(id, "0-" & werk, "Voorblad", New Date(2026, 11, 1), "Voorlopig")
        tek = NewDrawing(id, "A-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
        Dim nieuw = Forms.FrmNieuweTekening
        ' The second date is added through FrmNieuweTekening without choosing a company, so it
        ' reaches tek through the drawing box alone.
        nieuw.Show()
        Choose(nieuw.NaamComboBox, tek)
        nieuw.CmbNieuweStatusDatum.SelectedItem = "Definitief"
        nieuw.DateTimePicker1.Value = New Date(2026, 12, 10)
        Click(nieuw.BtnDatumOpslaan)
        nieuw.Hide()
        Dim screen = Forms.frmWijzigenTekeningen
        screen.Show()
        Choose(screen.BedrijfsnaamComboBox, leeg)
        Choose(screen.BedrijfsnaamComboBox, id)
        Choose(screen.NaamComboBox, tek)
        Assert.Equal("A-" & werk, screen.BladnummerTextBox.Text)
        ' The highest DatumID of the drawing is the 10 Dec row added above, which the next check
        ' expects to show Definitief.
        Choose(screen.DatumComboBox, Sql("SELECT MAX(DatumID) FROM Datums WHERE TekeningID = @p0", tek).Rows(0)(0))
        Assert.Equal("Definitief", screen.StatusNaamComboBox.Text)
        Return screen
    End Function

    ''' <summary>
    ''' Rows are ordered by DatumID, so the first array is the 1 Dec date and the second the 10 Dec
    ''' one. Each array holds sheet, name, cabinet, date and status.
    ''' </summary>
    Private Function Stored(tek As Integer) As Object()()
        Return Sql("SELECT t.Bladnummer, t.Naam, t.Tekenkastnr, d.Datum, s.StatusNaam FROM Tekeningen t JOIN Datums d ON d.TekeningID = t.TekeningID JOIN Status s ON s.DatumID = d.DatumID WHERE t.TekeningID = @p0 ORDER BY d.DatumID", tek).Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray).ToArray()
    End Function

    ''' <summary>
    ''' Sheet, name and cabinet are expected on the drawing itself, so both date rows show them. The
    ''' new date and status land only on the chosen second date, leaving the 1 Dec Voorlopig row as
    ''' it was.
    ''' </summary>
    <Fact>
    Public Sub ChangesSheetNameCabinetDateAndStatusOfTheChosenDrawing()
        OnUiThread(Sub()
                       Dim werk = NewWerk(), tek As Integer
                       ChooseWerk(werk)
                       Dim screen = ChangeScreen(werk, tek)
                       screen.TxtwijzBladnummer.Text = "B-" & werk
                       screen.TxtWijzNaam.Text = "Doorsnede"
                       ' The cabinet is entered as text and expected back as the number 9.
                       screen.TxtWijzKastnr.Text = "9"
                       screen.TxtWijzDatum.Text = "15-12-2026"
                       screen.CmdWijzStatus.Text = "Vervallen"
                       ' A copy of the drawing under another werk is written straight to the table
                       ' before saving, so the reload after the save can be checked to hold only
                       ' this werk.
                       Sql("INSERT INTO Tekeningen (BedrijvenID, Bladnummer, Naam, Werknummer) SELECT BedrijvenID, @p1, Naam, N'Ander' FROM Tekeningen WHERE TekeningID = @p0", tek, "X-" & werk)
                       Click(screen.BtnWijzigGegevens)
                       Assert.Empty(screen.Docregdata2DataSet.Tekeningen.Select("Werknummer <> '" & werk & "'"))
                       Assert.Equal({New Object() {"B-" & werk, "Doorsnede", 9, New Date(2026, 12, 1), "Voorlopig"},
                                     New Object() {"B-" & werk, "Doorsnede", 9, New Date(2026, 12, 15), "Vervallen"}}, Stored(tek))
                   End Sub)
    End Sub

    <Fact>
    Public Sub EmptyBoxesLeaveTheDrawingAsItWas()
        OnUiThread(Sub()
                       Dim werk = NewWerk(), tek As Integer
                       ChooseWerk(werk)
                       Dim screen = ChangeScreen(werk, tek)
                       screen.TxtWijzNaam.Text = "Doorsnede"
                       ' A date that does not read as one stops the change before anything is stored.
                       screen.TxtWijzDatum.Text = "morgen"
                       Assert.Equal({"Ongeldige datum."}, Click(screen.BtnWijzigGegevens))
                       ' The name is still Plattegrond, so nothing was saved although the name box
                       ' was filled.
                       Assert.Equal("Plattegrond", Stored(tek)(0)(1))
                       ' With the date box blank, only the filled name box changes the drawing.
                       ' Sheet, cabinet 7, both dates and both statuses stay as they were.
                       screen.TxtWijzDatum.Text = ""
                       Click(screen.BtnWijzigGegevens)
                       Assert.Equal({New Object() {"A-" & werk, "Doorsnede", 7, New Date(2026, 12, 1), "Voorlopig"},
                                     New Object() {"A-" & werk, "Doorsnede", 7, New Date(2026, 12, 10), "Definitief"}}, Stored(tek))
                   End Sub)
    End Sub

End Class
