' Main menu: its buttons and the screens' Hoofdmenu buttons, the date and time labels, the About box, Afsluiten.
Public Class MenuTests

    <Fact>
    Public Sub EachMenuButtonShowsItsScreenAndItsHoofdmenuButtonComesBack()
        OnUiThread(Sub()
                       ChooseWerk(NewWerk())
                       Dim menu = Forms.FrmHoofdmenu
                       ' Each main menu button is paired with the default form that it should
                       ' show.
                       Dim routes As New Dictionary(Of Button, Form) From {
                           {menu.BtnBedrijven, Forms.Bedrijven}, {menu.BtnTekeningen, Forms.FrmTekeningen},
                           {menu.BtnVerzendbrief, Forms.FrmVerzendbrief}, {menu.BtnNieuweTekening, Forms.FrmNieuweTekening},
                           {menu.BtnFrmVerzondenTekeningen, Forms.Verzonden_Tekeningen}, {menu.BtnTekeningenlijst, Forms.FrmTekeningenlijst},
                           {menu.BtnFrmInstellingen, Forms.FrmInstellingen}, {menu.BtnContacten, Forms.frmContacten},
                           {menu.BtnPlanning, Forms.frmBinnenkomst}, {menu.BtnFrmVerzondenTekeningen2, Forms.VerzondenTekeningen2},
                           {menu.BtnFrmWijzigenTekeningen, Forms.frmWijzigenTekeningen}}
                       For Each route In routes
                           menu.Show()
                           Click(route.Key)
                           ' The name argument reports which route failed.
                           Assert.False(menu.Visible, route.Key.Name)
                           Assert.True(route.Value.Visible, route.Value.Name)
                           ' A screen names its return button either BtnHoofdmenu or
                           ' BtnFrmHoofdmenu; Single requires exactly one of these among all
                           ' nested controls.
                           Click(route.Value.Controls.Find("BtnHoofdmenu", True).Concat(route.Value.Controls.Find("BtnFrmHoofdmenu", True)).Single())
                           Assert.False(route.Value.Visible, route.Value.Name)
                           Assert.True(menu.Visible, route.Value.Name)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub DateAndTimeLabelsTickAndAboutOpensBesideTheMenu()
        OnUiThread(Sub()
                       Dim menu = Forms.FrmHoofdmenu
                       Dim start = Now
                       menu.Show()
                       ' Messages are pumped for 1.5 seconds so the menu's timer ticks and fills
                       ' the labels, and Sleep keeps the loop from spinning.
                       While Now < start.AddSeconds(1.5)
                           Application.DoEvents()
                           Threading.Thread.Sleep(20)
                       End While
                       Assert.Equal(Today.ToLongDateString, menu.LblDatum.Text)
                       ' The minute may change during the wait, so the time at start or at the end
                       ' is accepted.
                       Assert.Contains(menu.LblTijd.Text, {start.ToShortTimeString, Now.ToShortTimeString})
                       Click(menu.AboutDocRegToolStripMenuItem)
                       ' The About box is still visible after Click returns, so it was not shown
                       ' as a modal dialog, which the default OK answer would have closed.
                       Assert.True(Forms.AboutBox1.Visible)
                       Assert.StartsWith("Versie ", Forms.AboutBox1.LabelVersion.Text)
                       Assert.True(menu.Visible)
                   End Sub)
    End Sub

    ' Application.Exit closes and disposes every open form, hidden ones too; here the runner goes on.
    <Fact>
    Public Sub AfsluitenClosesEveryForm()
        OnUiThread(Sub()
                       Dim login = Forms.FrmInlogscherm
                       login.Show()
                       ' The login screen is left open but hidden, to show that hidden forms are
                       ' closed too.
                       login.Hide()
                       Dim menu = Forms.FrmHoofdmenu
                       menu.Show()
                       Click(menu.BtnAfsluiten)
                       ' Afsluiten disposed the shown menu and the hidden login screen alike.
                       Assert.True(menu.IsDisposed)
                       Assert.True(login.IsDisposed)
                   End Sub)
    End Sub

End Class
