' Settings: a new werk and its folder, the folder dialog, deleting a werk after the question.
Public Class InstellingenTests

    ' A second werk is added to the file beside the first, not in its place.
    <Fact>
    Public Sub NewWerkenAreStoredWithTheirFolders()
        OnUiThread(Sub()
                       Dim folder As String = Nothing, folder2 As String = Nothing
                       ' Each folder is passed ByRef and receives the project folder that NewWerk
                       ' made for that werk.
                       Dim werk = NewWerk(folder)
                       Dim werk2 = NewWerk(folder2)
                       Assert.Equal("Werk " & werk, Sql("SELECT Werkomschrijving FROM Werken WHERE Werknummer = @p0", werk).Rows(0)(0))
                       ' The settings screen's list is refilled and now contains the new werk.
                       Assert.Contains(werk, Forms.FrmInstellingen.WerknummerComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Werknummer"))))
                       ' ProjectDirectorys.xml lies beside the test binaries. Each Project element
                       ' pairs a Werknummer with its ProjectDirectory.
                       Dim projects = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProjectDirectorys.xml")).Elements("Project")
                       ' Single fails on zero or two matches, so each werk has exactly one entry
                       ' with its own folder.
                       Assert.Equal(folder, projects.Single(Function(p) p.Element("Werknummer").Value = werk).Element("ProjectDirectory").Value)
                       Assert.Equal(folder2, projects.Single(Function(p) p.Element("Werknummer").Value = werk2).Element("ProjectDirectory").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FolderDialogFillsTheProjectFolder()
        OnUiThread(Sub()
                       Dim folder = NewFolder()
                       Dim settings = Forms.FrmInstellingen
                       settings.Show()
                       ' The path is set before the dialog opens, so answering OK keeps it as the
                       ' choice. The click then copies it into the text box.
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
                       ' The werk is chosen by typing its number as the list's text.
                       settings.WerknummerComboBox.Text = werk
                       ' The dialog has no message text, so it is recorded by name. Cancel leads
                       ' to the NIET-verwijderd message, which gets the default OK.
                       Assert.Equal({"DialogVerwijderWerknummer", "Werk " & werk & " is NIET verwijderd!"}, Click(settings.BtnVerwijderWerk, DialogResult.Cancel))
                       Assert.Equal(1, Sql("SELECT * FROM Werken WHERE Werknummer = @p0", werk).Rows.Count)
                       Assert.Equal({"DialogVerwijderWerknummer", "Werk " & werk & " is verwijderd!"}, Click(settings.BtnVerwijderWerk, DialogResult.OK))
                       Assert.Equal(0, Sql("SELECT * FROM Werken WHERE Werknummer = @p0", werk).Rows.Count)
                       ' The screen's DataSet table has also dropped the row, not only the
                       ' database.
                       Assert.Empty(settings.DocRegData2DataSet.Werken.Select("Werknummer = '" & werk & "'"))
                   End Sub)
    End Sub

End Class
