' J1 start and J2 log in: the login screen as the program starts it.
Public Class LoginTests

    <Fact>
    Public Sub StartFillsTheListsAndShowsTheChosenWerkWithItsFolder()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       Dim werk = NewWerk(folder)
                       Dim login = Forms.FrmInlogscherm
                       login.Show()
                       Assert.Contains("beheerder", login.GebruikersnaamComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Gebruikersnaam"))))
                       login.CmbWerknummer.SelectedValue = werk
                       Assert.Equal("Werk " & werk, login.WerkomschrijvingTextBox.Text)
                       Assert.Equal("Architectenbureau", login.ArchitectTextBox.Text)
                       Assert.Equal(folder, login.txtProjectdir.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub KnownUserOpensTheMainMenuAndAWrongPasswordIsRefused()
        OnUiThread(Sub()
                       Dim forms = Global.TESTaddChildrow.My.MyProject.Forms
                       Dim login = forms.FrmInlogscherm
                       login.Show()
                       login.GebruikersnaamComboBox.Text = "beheerder"
                       login.txtwachtwoord.Text = "fout"
                       Assert.Equal({"Onjuiste gebruikersnaam of wachtwoord. Probeer opnieuw!"}, Click(login.BtnLogin))
                       Assert.True(login.Visible)
                       login.txtwachtwoord.Text = "geheim"
                       Assert.Empty(Click(login.BtnLogin))
                       Assert.False(login.Visible)
                       Assert.True(forms.FrmHoofdmenu.Visible)
                   End Sub)
    End Sub

End Class
