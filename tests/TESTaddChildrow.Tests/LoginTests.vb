' Start and log in: the login screen as the program starts it.
Public Class LoginTests

    <Fact>
    Public Sub StartFillsTheListsAndShowsTheChosenWerkWithItsFolder()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       ' NewWerk hands back the folder that the login screen must show for this
                       ' werk.
                       Dim werk = NewWerk(folder)
                       Dim login = Forms.FrmInlogscherm
                       login.Show()
                       ' The user list is filled from Gebruikers, where the first run inserted
                       ' beheerder.
                       Assert.Contains("beheerder", login.GebruikersnaamComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Gebruikersnaam"))))
                       Choose(login.CmbWerknummer, werk)
                       ' Choosing the werk fills the description and architect from its Werken
                       ' row, and the folder from the project file.
                       Assert.Equal("Werk " & werk, login.WerkomschrijvingTextBox.Text)
                       Assert.Equal("Architectenbureau", login.ArchitectTextBox.Text)
                       Assert.Equal(folder, login.txtProjectdir.Text)
                   End Sub)
    End Sub

    ' The lists as they open, two rows or more in each: the first werk is chosen, with its own folder, and the
    ' first user logs in.
    <Fact>
    Public Sub FirstUserLogsInWithTheFirstWerkAndAWrongPasswordIsRefused()
        OnUiThread(Sub()
                       ' Two werken make sure the werk list opens with at least two rows, so the
                       ' first is chosen among others.
                       NewWerk()
                       NewWerk()
                       Dim forms = Global.TESTaddChildrow.My.MyProject.Forms
                       Dim login = forms.FrmInlogscherm
                       login.Show()
                       ' FirstRow reads the ValueMember of item 0, which is the werk that the list
                       ' opens with.
                       Dim eerste = CStr(FirstRow(login.CmbWerknummer))
                       Assert.Equal(eerste, login.CmbWerknummer.SelectedValue)
                       Dim entry = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProjectDirectorys.xml")).Elements("Project").Single(Function(p) p.Element("Werknummer").Value = eerste)
                       ' The folder must be that first werk's own entry, not the last one added.
                       Assert.Equal(entry.Element("ProjectDirectory").Value, login.txtProjectdir.Text)
                       ' No user is chosen, so the list's opening user logs in; this password does
                       ' not match that user's stored one.
                       login.txtwachtwoord.Text = "fout"
                       ' A wrong password gives one message and leaves the login screen shown.
                       Assert.Equal({"Onjuiste gebruikersnaam of wachtwoord. Probeer opnieuw!"}, Click(login.BtnLogin))
                       Assert.True(login.Visible)
                       login.txtwachtwoord.Text = "geheim"
                       ' The matching password opens no message box, hides the login screen and
                       ' shows the main menu.
                       Assert.Empty(Click(login.BtnLogin))
                       Assert.False(login.Visible)
                       Assert.True(forms.FrmHoofdmenu.Visible)
                   End Sub)
    End Sub

End Class
