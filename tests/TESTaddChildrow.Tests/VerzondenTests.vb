' Sent drawings: Verzonden_Tekeningen and VerzondenTekeningen2, over the rows the transmittal letter records.
Public Class VerzondenTests

    ''' <summary>
    ''' Two letters without return dates make three sent rows. The list then narrows to one
    ''' recipient, opens a row's letter file, and finally lists who received V1.
    ''' </summary>
    <Fact>
    Public Sub SentDrawingsPerRecipientAndTheRecipientsOfADrawing()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       Dim werk = NewWerk(folder)
                       ChooseWerk(werk)
                       Dim tekenaar = NewCompany("Tekenaar " & werk)
                       Dim aannemer = NewCompany("Aannemer " & werk)
                       Dim installateur = NewCompany("Installateur " & werk)
                       NewDrawing(tekenaar, "V1-" & werk, "Fundering", New Date(2026, 11, 2), "Voorlopig")
                       NewDrawing(tekenaar, "V2-" & werk, "Gevels", New Date(2026, 11, 3), "Definitief")
                       SendLetter(aannemer, Nothing, "V1-" & werk, "V2-" & werk)
                       SendLetter(installateur, Nothing, "V1-" & werk)
                       Dim screen = Forms.Verzonden_Tekeningen
                       screen.Show()
                       Dim grid = screen.DGRVerzonden_Tekeningen
                       ' The three rows are V1 and V2 to the aannemer plus V1 to the installateur.
                       Assert.Equal(3, grid.Rows.Count)
                       ' This screen's company boxes are chosen by name, not by id.
                       Choose(screen.BedrijfsnaamComboBox, "Installateur " & werk)
                       Click(screen.BtnVerzondenNaar)
                       Assert.Equal({"V1-" & werk}, Column(grid, "Bladnummer"))
                       ' The letter named in a row opens with the program for its file type; this machine has none, so
                       ' Process.Start finds the file and then fails, and the screen says why ("Access denied"; a missing file
                       ' gives "Cannot find").
                       Dim cell = grid.Rows(0).Cells("Bestandsnaam_verzendbrief")
                       ' The cell holds the path of the letter file, which must exist for the
                       ' Access denied case to arise.
                       Assert.True(File.Exists(CStr(cell.Value)))
                       grid.CurrentCell = cell
                       ' Handle calls the named event handler as a double-click on that cell
                       ' would, and its result holds the messages shown.
                       Assert.Equal({"Access denied"}, Handle(screen, "DGRVerzonden_Tekeningen_CellContentDoubleClick", New DataGridViewCellEventArgs(cell.ColumnIndex, 0)))
                       ' The owner is chosen first so that V1 can be picked from its drawings.
                       Choose(screen.BedrijfsnaamComboBox1, "Tekenaar " & werk)
                       Choose(screen.BladnummerComboBox, "V1-" & werk)
                       Click(screen.BtnOntvangenBedrijven)
                       ' The names are sorted because the grid's order is not checked here.
                       Assert.Equal({"Aannemer " & werk, "Installateur " & werk}, Column(grid, "Verzonden_Naar").OrderBy(Function(n) n))
                   End Sub)
    End Sub

    ''' <summary>
    ''' VerzondenTekeningen2 chooses companies and drawings by id and also shows the send and return
    ''' dates.
    ''' </summary>
    <Fact>
    Public Sub SentDrawingsToACompanyAndTheRecipientsOfADrawingDateAndStatus()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim tekenaar = NewCompany("Tekenaar " & werk)
                       Dim aannemer = NewCompany("Aannemer " & werk)
                       Dim installateur = NewCompany("Installateur " & werk)
                       Dim v1 = NewDrawing(tekenaar, "V1-" & werk, "Fundering", New Date(2026, 11, 2), "Voorlopig")
                       NewDrawing(tekenaar, "V2-" & werk, "Gevels", New Date(2026, 11, 3), "Definitief")
                       SendLetter(aannemer, New Date(2026, 12, 24), "V1-" & werk, "V2-" & werk)
                       SendLetter(installateur, Nothing, "V1-" & werk)
                       Dim screen = Forms.VerzondenTekeningen2
                       screen.Show()
                       Dim grid = screen.DgrVerzondenTekeningen
                       ' The aannemer received V1 and V2, so both are listed.
                       Choose(screen.BedrijfsnaamComboBox, aannemer)
                       Click(screen.BtnVerzondenNaar)
                       Assert.Equal({"V1-" & werk, "V2-" & werk}, Column(grid, "Bladnummer"))
                       Choose(screen.BedrijfsnaamComboBox1, tekenaar)
                       Choose(screen.NaamComboBox, v1)
                       Click(screen.BtnOntvangenBedrijven)
                       ' The column header on this screen is Verzonden naar, with a space.
                       Assert.Equal({"Aannemer " & werk, "Installateur " & werk}, Column(grid, "Verzonden naar"))
                       ' Both letters were sent during the test, so each send date is today.
                       Assert.Equal({Date.Today, Date.Today}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDate(r.Cells("Verzenddatum").Value)))
                       ' Only the aannemer's letter asked for a return, on 24 Dec, and the
                       ' aannemer's row is expected first.
                       Assert.Equal(New Date(2026, 12, 24), CDate(grid.Rows(0).Cells("Retour_gevraagd").Value))
                   End Sub)
    End Sub

End Class
