' Companies, add or change a company, company list to Excel: the Bedrijven screen and FrmBedrijf.
Public Class BedrijvenTests

    ''' <summary>
    ''' Eight hex characters of a new GUID, so that names made in one test don't collide with
    ''' companies that other tests or earlier runs left in the shared database; the tests find their
    ''' rows by this token, not by position.
    ''' </summary>
    Private Shared Function Token() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Reads the Bedrijfsnaam cell of every grid row in display order, so the assertions check
    ''' sorting and filtering as the user sees them.
    ''' </summary>
    Private Shared Function GridNames(list As Global.TESTaddChildrow.Bedrijven) As List(Of String)
        Return list.DgrBedrijven.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Bedrijfsnaam").Value)).ToList()
    End Function

    Private Shared Sub ChooseRow(list As Global.TESTaddChildrow.Bedrijven, naam As String)
        ' A name that is not in the grid gives index -1, and Rows(-1) throws, so the test stops at
        ' this line instead of acting on a wrong row.
        list.DgrBedrijven.CurrentCell = list.DgrBedrijven.Rows(GridNames(list).IndexOf(naam)).Cells("Bedrijfsnaam")
    End Sub

    ' What the user does in FrmBedrijf, as an answer for Click.
    Private Shared Function InDialog(action As Action(Of Global.TESTaddChildrow.FrmBedrijf)) As Action(Of Form)
        ' The dialog arrives as a plain Form; the cast throws InvalidCastException if the button
        ' opened some other form, which fails the test.
        Return Sub(dialog) action(CType(dialog, Global.TESTaddChildrow.FrmBedrijf))
    End Function

    <Fact>
    Public Sub ListIsSortedByNameMovesFiltersAndDeletesTheChosenCompany()
        OnUiThread(Sub()
                       Dim tok = Token()
                       For Each naam In {"Charlie", "Alfa", "Bravo"}
                           ' The companies are made in the order Charlie, Alfa, Bravo, so an
                           ' alphabetical grid cannot come from insertion order.
                           NewCompany("J4 " & tok & " " & naam)
                       Next
                       ' A fourth company with a different token, which the search on tok must
                       ' leave out.
                       NewCompany("J4 " & Token())
                       Dim list = Forms.Bedrijven
                       list.Show()
                       Dim names = GridNames(list)
                       ' Only names holding tok are compared, because the grid also lists
                       ' companies from other tests; the expected order is alphabetical.
                       Assert.Equal({"J4 " & tok & " Alfa", "J4 " & tok & " Bravo", "J4 " & tok & " Charlie"}, names.Where(Function(n) n.Contains(tok)))
                       ' Navigation: last row, one back, then first row and one forward, which
                       ' must land on index 1.
                       Click(list.BtnLaatste)
                       Assert.Equal(names.Count - 1, list.DgrBedrijven.CurrentRow.Index)
                       Click(list.Btnvorige)
                       Assert.Equal(names.Count - 2, list.DgrBedrijven.CurrentRow.Index)
                       Click(list.BtnEerste)
                       Click(list.BtnVolgende)
                       Assert.Equal(1, list.DgrBedrijven.CurrentRow.Index)
                       list.TxtZoek.Text = tok
                       Click(list.BtnZoek)
                       Assert.Equal({"J4 " & tok & " Alfa", "J4 " & tok & " Bravo", "J4 " & tok & " Charlie"}, GridNames(list))
                       ChooseRow(list, "J4 " & tok & " Bravo")
                       Dim vraag = "Weet U zeker dat u deze klant wilt verwijderen?"
                       ' The test expects Click to report exactly the one confirmation question;
                       ' answering No must leave the row in the table.
                       Assert.Equal({vraag}, Click(list.BtnVerwijderen, DialogResult.No))
                       Assert.Equal(1, Sql("SELECT * FROM Bedrijven WHERE Bedrijfsnaam = @p0", "J4 " & tok & " Bravo").Rows.Count)
                       ' Yes removes the company from the database and from the grid, while its
                       ' two neighbours stay.
                       Assert.Equal({vraag}, Click(list.BtnVerwijderen, DialogResult.Yes))
                       Assert.Equal(0, Sql("SELECT * FROM Bedrijven WHERE Bedrijfsnaam = @p0", "J4 " & tok & " Bravo").Rows.Count)
                       Assert.Equal({"J4 " & tok & " Alfa", "J4 " & tok & " Charlie"}, GridNames(list).Where(Function(n) n.Contains(tok)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ZoekMatchesANameWithAQuoteAndAnEmptyBoxShowsAll()
        OnUiThread(Sub()
                       Dim naam = "O'Neil " & Token()
                       NewCompany(naam)
                       Dim list = Forms.Bedrijven
                       list.Show()
                       ' The search text drops the first letter and so starts with the quote: it
                       ' must match part of a name and must not break the query.
                       list.TxtZoek.Text = naam.Substring(1)
                       Click(list.BtnZoek)
                       Assert.Equal({naam}, GridNames(list))
                       list.TxtZoek.Text = ""
                       Click(list.BtnZoek)
                       ' An empty search box must show as many rows as the whole table holds.
                       Assert.Equal(Sql("SELECT * FROM Bedrijven").Rows.Count, GridNames(list).Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub NieuwInsertsAndWijzigenUpdatesTheChosenCompany()
        OnUiThread(Sub()
                       Dim eerste = "J5 " & Token()
                       Dim tweede = "J5 " & Token()
                       Dim id = NewCompany(eerste)
                       Dim list = Forms.Bedrijven
                       list.Show()
                       Dim opened As String = Nothing
                       ' BtnNieuw must open an empty dialog; ID, name and place are joined, so any
                       ' leftover text makes the string non-empty.
                       Click(list.BtnNieuw, InDialog(Sub(d)
                                                         opened = d.TxtBedrijvenID.Text & d.TxtBedrijfsNaam.Text & d.TxtPlaats.Text
                                                         d.TxtBedrijfsNaam.Text = tweede
                                                         d.TxtPlaats.Text = "Zwolle"
                                                         d.TxtTelefoon.Text = "038-1234567"
                                                         Press(d.BtnOK)
                                                     End Sub))
                       Assert.Equal("", opened)
                       Assert.Equal(1, Sql("SELECT * FROM Bedrijven WHERE Bedrijfsnaam = @p0 AND Plaats = 'Zwolle' AND Telefoon = '038-1234567'", tweede).Rows.Count)
                       Assert.Contains(tweede, GridNames(list))
                       ChooseRow(list, eerste)
                       Click(list.BtnWijzigen, InDialog(Sub(d)
                                                            ' The test expects the dialog to show the chosen
                                                            ' company's data, with Plaats Amersfoort and an
                                                            ' empty Telefoon as NewCompany left them.
                                                            opened = d.TxtBedrijvenID.Text & "|" & d.TxtBedrijfsNaam.Text & "|" & d.TxtPlaats.Text & "|" & d.TxtTelefoon.Text
                                                            d.TxtPlaats.Text = "Deventer"
                                                            Press(d.BtnOK)
                                                        End Sub))
                       Assert.Equal(id & "|" & eerste & "|Amersfoort|", opened)
                       Assert.Equal("Deventer", Sql("SELECT Plaats FROM Bedrijven WHERE BedrijvenID = @p0", id).Rows(0)(0))
                       ' The grid row shows the new place too, so the list must be refreshed after
                       ' the dialog closes.
                       Assert.Equal("Deventer", list.DgrBedrijven.Rows(GridNames(list).IndexOf(eerste)).Cells("Plaats").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AnnulerenInTheDialogChangesNothing()
        OnUiThread(Sub()
                       Dim naam = "J5 " & Token()
                       Dim id = NewCompany(naam)
                       Dim list = Forms.Bedrijven
                       list.Show()
                       Dim count = Sql("SELECT * FROM Bedrijven").Rows.Count
                       ChooseRow(list, naam)
                       ' Annuleren after editing the place, and after typing a name for a new
                       ' company, must leave both that row and the row count unchanged.
                       Click(list.BtnWijzigen, InDialog(Sub(d)
                                                            d.TxtPlaats.Text = "Deventer"
                                                            Press(d.BtnAnnuleren)
                                                        End Sub))
                       Click(list.BtnNieuw, InDialog(Sub(d)
                                                         d.TxtBedrijfsNaam.Text = naam & " kopie"
                                                         Press(d.BtnAnnuleren)
                                                     End Sub))
                       Assert.Equal("Amersfoort", Sql("SELECT Plaats FROM Bedrijven WHERE BedrijvenID = @p0", id).Rows(0)(0))
                       Assert.Equal(count, Sql("SELECT * FROM Bedrijven").Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PrintBedrijvenWritesTheListedCompaniesToAWorkbookInTheProjectFolder()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       ' The test relies on NewWerk setting folder, and choosing that project
                       ' decides where the workbook is written.
                       ChooseWerk(NewWerk(folder))
                       Dim tok = Token()
                       NewCompany("J6 " & tok & " Bravo")
                       NewCompany("J6 " & tok & " Alfa")
                       Dim list = Forms.Bedrijven
                       list.Show()
                       list.TxtZoek.Text = tok
                       Click(list.BtnZoek)
                       ' The file name holds the date, hour and minute, which can change during
                       ' the click, so the names for the times before and after are both accepted.
                       Dim before = Now
                       Click(list.BtnPrintBedrijven)
                       Dim names = {before, Now}.Select(Function(t) "Bedrijvenlijst " & CStr(t.Date) & " " & t.Hour & " " & t.Minute & ".xls")
                       ' Single needs exactly one file in the Bedrijvenlijst subfolder, so the
                       ' project folder must be new to this test.
                       Dim file = Directory.GetFiles(Path.Combine(folder, "Bedrijvenlijst")).Single()
                       Assert.Contains(Path.GetFileName(file), names)
                       ' Each expected line is row, column and text joined by tabs, with the eight
                       ' headings in row 1.
                       Dim cells = {"Bedrijfsnaam", "Plaats", "Adres", "Postcode1", "Postbus", "Postcode2", "Telefoon", "Fax"}.Select(Function(h, i) "1" & vbTab & (i + 1) & vbTab & h).ToList()
                       ' Data rows list only columns 1 and 2 because the other fields of these
                       ' companies are expected to be empty; Alfa comes first though it was made
                       ' later, so the export must follow the sorted, filtered grid.
                       cells.AddRange({"2" & vbTab & "1" & vbTab & "J6 " & tok & " Alfa", "2" & vbTab & "2" & vbTab & "Amersfoort",
                                       "3" & vbTab & "1" & vbTab & "J6 " & tok & " Bravo", "3" & vbTab & "2" & vbTab & "Amersfoort"})
                       Assert.Equal(cells, SheetLines(file, "Blad1"))
                   End Sub)
    End Sub

    ' The TableAdapters' optimistic concurrency: a company changed since it was read is not overwritten.
    <Fact>
    Public Sub UpdateOfACompanyChangedSinceItWasReadFails()
        OnUiThread(Sub()
                       Dim id = NewCompany("Gelijktijdig BV " & Guid.NewGuid().ToString("N").Substring(0, 8))
                       Dim adapter As New Global.TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
                       Dim data As New Global.TESTaddChildrow.Docregdata2DataSet
                       ' Fill reads the row first; the UPDATE through Sql then changes it without
                       ' the DataSet knowing.
                       adapter.Fill(data.Bedrijven)
                       Sql("UPDATE Bedrijven SET Plaats = 'Zwolle' WHERE BedrijvenID = @p0", id)
                       data.Bedrijven.FindByBedrijvenID(id).Plaats = "Delft"
                       ' The adapter's UPDATE checks the original values it read, matches no row
                       ' after the outside change, and so throws DBConcurrencyException.
                       Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(data.Bedrijven))
                       ' The outside change survives; Delft was never written.
                       Assert.Equal("Zwolle", Sql("SELECT Plaats FROM Bedrijven WHERE BedrijvenID = @p0", id).Rows(0)(0))
                   End Sub)
    End Sub

End Class
