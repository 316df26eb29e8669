' J1 start and J2 log in: the login screen as the program starts it.
Public Class LoginTests

    <Fact>
    Public Sub StartFillsWerkenAndGebruikersAndShowsTheProjectFolder()
        OnUiThread(Sub()
                       Sql("INSERT INTO Werken (Werknummer, Werkomschrijving, Plaats) VALUES ('J1-01', 'Kantoor', 'Utrecht')")
                       Dim login = Global.TESTaddChildrow.My.MyProject.Forms.FrmInlogscherm
                       login.Show()
                       Assert.Contains("beheerder", login.GebruikersnaamComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Gebruikersnaam"))))
                       Assert.Contains("J1-01", login.CmbWerknummer.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Werknummer"))))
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
