' Incoming drawings (frmBinnenkomst), planning of returns (FrmPlanning, FrmPlanning2).
Public Class PlanningTests

    ''' <summary>
    ''' The drawings are dated 2 Nov (B1) and 1 Dec (B2). The grid is expected to list those dated
    ''' up to the picker's date. Moving the picker to 20 Nov keeps only B1, and moving it to 1 Nov,
    ''' before both dates, empties the grid.
    ''' </summary>
    <Fact>
    Public Sub IncomingDrawingsAsOfTheDateAndOnToPlanning()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim bedrijf = NewCompany("Binnen BV " & werk)
                       NewDrawing(bedrijf, "B1-" & werk, "Fundering", New Date(2026, 11, 2), "Voorlopig")
                       NewDrawing(bedrijf, "B2-" & werk, "Gevels", New Date(2026, 12, 1), "Definitief")
                       Dim screen = Forms.frmBinnenkomst
                       screen.Show()
                       ' With the picker untouched, both drawings are listed, B1 before B2.
                       Assert.Equal({"B1-" & werk, "B2-" & werk}, Column(screen.DataGridView1, "Bladnummer"))
                       ' The time of 09:30 is part of the value, yet 2 Nov still falls before it
                       ' and 1 Dec after it.
                       screen.Dtpstanddatum.Value = New Date(2026, 11, 20, 9, 30, 0)
                       Assert.Equal({"B1-" & werk}, Column(screen.DataGridView1, "Bladnummer"))
                       screen.Dtpstanddatum.Value = New Date(2026, 11, 1)
                       Assert.Empty(Column(screen.DataGridView1, "Bladnummer"))
                       ' The planning button is expected to hide this screen and show FrmPlanning
                       ' in its place.
                       Click(screen.BtnfrmPlanning)
                       Assert.False(screen.Visible)
                       Assert.True(Forms.FrmPlanning.Visible)
                   End Sub)
    End Sub

    ' Drawings sent with a return date to the werk's companies: V1 and V2 to the aannemer by the 20th, V1 to the
    ' installateur by the 25th, and V3 without a return date.
    Private Shared Sub SendForReturn(werk As String)
        ' The tekenaar owns all three drawings, while the aannemer and installateur only receive
        ' them, so the planning grids show the receiving company's name.
        Dim tekenaar = NewCompany("Tekenaar " & werk)
        Dim aannemer = NewCompany("Aannemer " & werk)
        Dim installateur = NewCompany("Installateur " & werk)
        NewDrawing(tekenaar, "V1-" & werk, "Fundering", New Date(2026, 11, 2), "Voorlopig")
        NewDrawing(tekenaar, "V2-" & werk, "Gevels", New Date(2026, 11, 3), "Definitief")
        NewDrawing(tekenaar, "V3-" & werk, "Daken", New Date(2026, 11, 4), "Definitief")
        ' These three letters make four sent rows. Three carry a return date (20, 20 and 25 Dec)
        ' and V3's carries none, which is why the planning grids list at most three rows.
        SendLetter(aannemer, New Date(2026, 12, 20), "V1-" & werk, "V2-" & werk)
        SendLetter(installateur, New Date(2026, 12, 25), "V1-" & werk)
        SendLetter(aannemer, Nothing, "V3-" & werk)
    End Sub

    ' Ticks the grid rows of these sheet numbers sent to this company.
    Private Shared Sub Tick(grid As DataGridView, bladnummer As String, aan As String, bedrijfColumn As String, bladColumn As String)
        ' Both the sheet number and the company must match because V1 goes to two companies. Every
        ' matching row is ticked; if none match, nothing is ticked and nothing fails here. Column
        ' 0 is the tick-box column.
        For Each row As DataGridViewRow In grid.Rows
            If CStr(row.Cells(bladColumn).Value) = bladnummer AndAlso CStr(row.Cells(bedrijfColumn).Value) = aan Then row.Cells(0).Value = True
        Next
    End Sub

    <Fact>
    Public Sub ReturnsAskedAsOfTheDateAndTickedRowsComeBack()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       SendForReturn(werk)
                       Dim screen = Forms.FrmPlanning
                       screen.Show()
                       ' 1 Dec lies before both return dates, so nothing is due yet.
                       screen.DateTimePicker1.Value = New Date(2026, 12, 1)
                       Dim grid = screen.DataGridView1
                       Assert.Empty(Column(grid, "Bladnummer"))
                       ' 22 Dec 10:00 covers the 20 Dec returns of V1 and V2 to the aannemer, but
                       ' not the installateur's 25 Dec return.
                       screen.DateTimePicker1.Value = New Date(2026, 12, 22, 10, 0, 0)
                       Assert.Equal({"V1-" & werk, "V2-" & werk}, Column(grid, "Bladnummer"))
                       ' By 31 Dec all three returns are due, so V1 appears twice, once for each
                       ' receiving company.
                       screen.DateTimePicker1.Value = New Date(2026, 12, 31)
                       Assert.Equal({"V1-" & werk, "V2-" & werk, "V1-" & werk}, Column(grid, "Bladnummer"))
                       ' Only the installateur's V1 row is ticked; the aannemer's V1 row stays
                       ' unticked.
                       Tick(grid, "V1-" & werk, "Installateur " & werk, "Bedrijfsnaam", "Bladnummer")
                       ' The received date carries a time of 15:00, but the stored Retour_binnen
                       ' is expected to equal 23 Dec at midnight.
                       screen.DateTimePicker2.Value = New Date(2026, 12, 23, 15, 0, 0)
                       ' Recording the ticked row is expected to drop it from the grid, leaving
                       ' the aannemer's two rows.
                       Click(screen.BtnInvoerbinnen)
                       Assert.Equal({"Aannemer " & werk, "Aannemer " & werk}, Column(grid, "Bedrijfsnaam"))
                       ' The check reads the database itself: exactly one row of this werk has
                       ' Retour_binnen filled, and it belongs to the installateur.
                       Dim back = Sql("SELECT b.Bedrijfsnaam, v.Retour_binnen FROM Verzonden_Tekeningen2 v JOIN Bedrijven b ON b.BedrijvenID = v.Verzonden_naar WHERE v.Werknummer = @p0 AND v.Retour_binnen IS NOT NULL", werk)
                       Assert.Equal("Installateur " & werk, back.Rows.Cast(Of DataRow).Single()(0))
                       Assert.Equal(New Date(2026, 12, 23), CDate(back.Rows(0)(1)))
                   End Sub)
    End Sub

    ''' <summary>
    ''' FrmPlanning2 works on Verzonden_Tekeningen, where the company is stored by name in
    ''' Verzonden_Naar and the sheet in Tekening_Bladnummer, so Tick is given those column names
    ''' here.
    ''' </summary>
    <Fact>
    Public Sub Planning2ListsTheReturnsAndRecordsTheTickedRows()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       SendForReturn(werk)
                       Dim screen = Forms.FrmPlanning2
                       screen.Show()
                       ' Midnight on 22 Dec already covers the 20 Dec returns.
                       screen.DateTimePicker1.Value = New Date(2026, 12, 22)
                       Dim grid = screen.DataGridView1
                       Assert.Equal({"V1-" & werk, "V2-" & werk}, Column(grid, "Tekening_Bladnummer"))
                       screen.DateTimePicker1.Value = New Date(2026, 12, 31)
                       Assert.Equal(3, grid.Rows.Count)
                       ' Here the aannemer's V2 row is ticked, so the two V1 rows remain
                       ' afterwards.
                       Tick(grid, "V2-" & werk, "Aannemer " & werk, "Verzonden_Naar", "Tekening_Bladnummer")
                       ' As on FrmPlanning, the 08:00 time is expected to be dropped, leaving 21
                       ' Dec.
                       screen.DateTimePicker2.Value = New Date(2026, 12, 21, 8, 0, 0)
                       Click(screen.BtnInvoerbinnen)
                       Assert.Equal({"V1-" & werk, "V1-" & werk}, Column(grid, "Tekening_Bladnummer"))
                       Dim back = Sql("SELECT Tekening_Bladnummer, Verzonden_Naar, Retour_binnen FROM Verzonden_Tekeningen WHERE Werknummer = @p0 AND Retour_binnen IS NOT NULL", werk)
                       Assert.Equal("V2-" & werk, back.Rows.Cast(Of DataRow).Single()(0))
                       Assert.Equal(New Date(2026, 12, 21), CDate(back.Rows(0)(2)))
                   End Sub)
    End Sub

End Class
