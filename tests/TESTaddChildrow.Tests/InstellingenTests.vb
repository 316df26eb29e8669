' J18 settings: a new werk and its folder, the folder dialog, deleting a werk after the question.
Public Class InstellingenTests

    <Fact>
    Public Sub NewWerkIsStoredWithItsFolder()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       Dim werk = NewWerk(folder)
                       Assert.Equal("Werk " & werk, Sql("SELECT Werkomschrijving FROM Werken WHERE Werknummer = @p0", werk).Rows(0)(0))
                       Assert.Contains(werk, Forms.FrmInstellingen.WerknummerComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Werknummer"))))
                       Dim entry = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProjectDirectorys.xml")).Elements("Project").Single(Function(p) p.Element("Werknummer").Value = werk)
                       Assert.Equal(folder, entry.Element("ProjectDirectory").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FolderDialogFillsTheProjectFolder()
        OnUiThread(Sub()
                       Dim folder = NewFolder()
                       Dim settings = Forms.FrmInstellingen
                       settings.Show()
                       settings.dlgKiesProjectmap.SelectedPath = folder
                       Click(settings.BtnKiesDirectory, DialogResult.OK)
                       Assert.Equal(folder, settings.TxtProjectDirectory.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub WerkIsDeletedOnlyAfterOk()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       Dim settings = Forms.FrmInstellingen
                       settings.Show()
                       settings.WerknummerComboBox.Text = werk
                       Assert.Equal({"DialogVerwijderWerknummer", "Werk " & werk & " is NIET verwijderd!"}, Click(settings.BtnVerwijderWerk, DialogResult.Cancel))
                       Assert.Equal(1, Sql("SELECT * FROM Werken WHERE Werknummer = @p0", werk).Rows.Count)
                       Assert.Equal({"DialogVerwijderWerknummer", "Werk " & werk & " is verwijderd!"}, Click(settings.BtnVerwijderWerk, DialogResult.OK))
                       Assert.Equal(0, Sql("SELECT * FROM Werken WHERE Werknummer = @p0", werk).Rows.Count)
                   End Sub)
    End Sub

End Class
