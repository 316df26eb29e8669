' Contacts: FrmContacten adds, changes and deletes the contacts of a company.
Public Class ContactenTests

    ' The contacts screen with one contact added to the company through its Opslaan button.
    Private Function WithContact(bedrijf As String, naam As String) As Global.TESTaddChildrow.FrmContacten
        ' NewContact returns the message boxes that its Opslaan click opened, so the add must show
        ' exactly one message, the confirmation.
        Assert.Equal({"Contactpersoon is toegevoegd!"}, NewContact(bedrijf, naam))
        ' This is the same default instance that NewContact filled, because both calls run on this
        ' test's own UI thread.
        Dim screen = Forms.FrmContacten
        ' NewContact picks the company only in CmbNieuwcontact. The upper list must also show it,
        ' so that the edit boxes hold this contact. Choose selects it only when the list does not
        ' already show it.
        Choose(screen.BedrijfsnaamComboBox, bedrijf)
        Return screen
    End Function

    <Fact>
    Public Sub AddChangeAndDeleteAContact()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim id = NewCompany("Contact BV " & werk)
                       ' A second company gets a contact with the same name and mobile number, so
                       ' a change must be made by company and not by name.
                       Dim ander = NewCompany("Ander BV " & werk)
                       NewContact("Ander BV " & werk, "Jan" & werk)
                       Dim screen = WithContact("Contact BV " & werk, "Jan" & werk)
                       Assert.Equal("Jan" & werk, screen.ContactpersoonComboBox.Text)
                       Assert.Equal("Jan" & werk & "@example.com", screen.E_mailTextBox.Text)
                       screen.TxtNaamNieuw.Text = "Piet" & werk
                       screen.TxtEmailnieuw.Text = "piet" & werk & "@example.com"
                       screen.TxtMobielNieuw.Text = "0687654321"
                       ' The Nieuw boxes hold the new values. Any box that Click is not given an
                       ' answer for is answered OK, and the one text seen is the change
                       ' confirmation.
                       Assert.Equal({"Contactpersoon is gewijzigd!"}, Click(screen.BtnWijzigen))
                       ' This company has one contact, so Rows(0) is the changed one. ItemArray
                       ' follows the SELECT column order.
                       Dim row = Sql("SELECT Contactpersoon, [Mobiele telefoon], [E-mail] FROM Contacten WHERE BedrijvenID = @p0", id).Rows(0)
                       Assert.Equal({"Piet" & werk, "0687654321", "piet" & werk & "@example.com"}, row.ItemArray.Cast(Of String))
                       Assert.Equal("Piet" & werk, screen.ContactpersoonComboBox.Text)
                       ' Only the chosen contact changes, not another one of the same name.
                       row = Sql("SELECT Contactpersoon, [Mobiele telefoon], [E-mail] FROM Contacten WHERE BedrijvenID = @p0", ander).Rows(0)
                       ' The other company's contact still has NewContact's values.
                       Assert.Equal({"Jan" & werk, "0612345678", "Jan" & werk & "@example.com"}, row.ItemArray.Cast(Of String))
                       Dim vraag = "Weet U zeker dat u deze klant wilt verwijderen?"
                       ' Answering No to the question records it as the only message and deletes
                       ' nothing, so the count stays 1.
                       Assert.Equal({vraag}, Click(screen.BtnVerwijderen, DialogResult.No))
                       Assert.Equal(1, Sql("SELECT * FROM Contacten WHERE BedrijvenID = @p0", id).Rows.Count)
                       ' Answering Yes shows the question and then the confirmation.
                       Assert.Equal({vraag, "Contactpersoon is verwijderd!"}, Click(screen.BtnVerwijderen, DialogResult.Yes))
                       Assert.Equal(0, Sql("SELECT * FROM Contacten WHERE BedrijvenID = @p0", id).Rows.Count)
                       ' The company had one contact, so the refilled list is empty.
                       Assert.Equal(0, screen.ContactpersoonComboBox.Items.Count)
                   End Sub)
    End Sub

    ' An empty box leaves its field as it was; Wijzigen and Verwijderen on a company without contacts change
    ' and delete nothing.
    <Fact>
    Public Sub EmptyBoxesLeaveTheirFieldsAndACompanyWithoutContactsKeepsTheOthers()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim id = NewCompany("Leeg BV " & werk)
                       NewCompany("Contact BV " & werk)
                       ' Leeg BV keeps no contacts, and Kees belongs to Contact BV.
                       Dim screen = WithContact("Contact BV " & werk, "Kees" & werk)
                       ' Only the e-mail box is filled. The name and mobile boxes stay empty, and
                       ' the row below shows they keep their old values.
                       screen.TxtEmailnieuw.Text = "nieuw" & werk & "@example.com"
                       Click(screen.BtnWijzigen)
                       ' Kees with the werk suffix is unique to this run, so selecting by name
                       ' finds one row.
                       Dim row = Sql("SELECT Contactpersoon, [Mobiele telefoon], [E-mail] FROM Contacten WHERE Contactpersoon = @p0", "Kees" & werk).Rows(0)
                       Assert.Equal({"Kees" & werk, "0612345678", "nieuw" & werk & "@example.com"}, row.ItemArray.Cast(Of String))
                       ' Switching to the company without contacts; a name is typed so that
                       ' Wijzigen has a value but no contact to write it to.
                       Choose(screen.BedrijfsnaamComboBox, "Leeg BV " & werk)
                       screen.TxtNaamNieuw.Text = "Niemand" & werk
                       Click(screen.BtnWijzigen)
                       ' Verwijderen here opens no message box at all, not even the question.
                       Assert.Empty(Click(screen.BtnVerwijderen))
                       ' Neither click on Leeg BV touched the contact of the other company.
                       Assert.Equal(1, Sql("SELECT * FROM Contacten WHERE Contactpersoon = @p0", "Kees" & werk).Rows.Count)
                   End Sub)
    End Sub

End Class
