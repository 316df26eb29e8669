' J8 drawings, J9 new drawing and revision, J10 change a drawing.
Public Class TekeningenTests

    <Fact>
    Public Sub Explore()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim naam = "Teken BV " & werk
                       Dim id = NewCompany(naam)
                       Dim tek = NewDrawing(id, "A-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
                       For Each r As DataRow In Sql("SELECT t.*, d.Datum, d.Binnenkomst, s.StatusNaam FROM Tekeningen t JOIN Datums d ON d.TekeningID = t.TekeningID JOIN Status s ON s.DatumID = d.DatumID WHERE t.Werknummer = @p0", werk).Rows
                           Console.WriteLine(String.Join(";", r.ItemArray))
                       Next
                       ' revision
                       Dim screen = Forms.FrmNieuweTekening
                       screen.Show()
                       screen.BedrijfsnaamComboBoxBestaand.SelectedValue = id
                       Console.WriteLine("naam items " & screen.NaamComboBox.Items.Count & " sel " & CStr(screen.NaamComboBox.SelectedValue))
                       screen.NaamComboBox.SelectedValue = tek
                       screen.DateTimePicker1.Value = New Date(2026, 12, 10)
                       screen.DtpBinnenkomstDatum.Value = New Date(2026, 12, 11)
                       screen.CmbNieuweStatusDatum.SelectedItem = "Definitief"
                       Console.WriteLine(String.Join("|", Click(screen.BtnDatumOpslaan)))
                       For Each r As DataRow In Sql("SELECT d.*, s.StatusNaam FROM Datums d JOIN Status s ON s.DatumID = d.DatumID WHERE d.TekeningID = @p0", tek).Rows
                           Console.WriteLine(String.Join(";", r.ItemArray))
                       Next
                       screen.Hide()
                       ' list
                       Dim lijst = Forms.FrmTekeningen
                       lijst.Show()
                       Console.WriteLine("tek rows " & lijst.TekeningenDataGridView.Rows.Count)
                       For Each row As DataGridViewRow In lijst.TekVanBedrijvenDataGridView.Rows
                           If CStr(row.Cells(1).Value) = naam Then lijst.TekVanBedrijvenDataGridView.CurrentCell = row.Cells(1)
                       Next
                       Console.WriteLine(String.Join("|", Click(lijst.BtnTekeningenBedrijf)))
                       Console.WriteLine("tek rows " & lijst.TekeningenDataGridView.Rows.Count & " cols " & lijst.TekeningenDataGridView.Columns.Count)
                       lijst.Hide()
                       ' change
                       Dim w = Forms.frmWijzigenTekeningen
                       w.Show()
                       w.BedrijfsnaamComboBox.SelectedValue = id
                       w.NaamComboBox.SelectedValue = tek
                       Console.WriteLine("dat " & w.DatumComboBox.Items.Count & " st " & w.StatusNaamComboBox.Items.Count & " " & w.StatusNaamComboBox.Text)
                       w.TxtwijzBladnummer.Text = "B-" & werk
                       w.TxtWijzNaam.Text = "Doorsnede"
                       w.TxtWijzKastnr.Text = "9"
                       w.TxtWijzDatum.Text = "15-12-2026"
                       w.CmdWijzStatus.Text = "Vervallen"
                       Console.WriteLine(String.Join("|", Click(w.BtnWijzigGegevens)))
                       For Each r As DataRow In Sql("SELECT t.*, d.Datum, d.Binnenkomst, s.StatusNaam FROM Tekeningen t JOIN Datums d ON d.TekeningID = t.TekeningID JOIN Status s ON s.DatumID = d.DatumID WHERE t.Werknummer = @p0", werk).Rows
                           Console.WriteLine(String.Join(";", r.ItemArray))
                       Next
                   End Sub)
    End Sub

End Class
