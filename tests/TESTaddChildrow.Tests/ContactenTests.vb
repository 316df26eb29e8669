' J7 contacts: FrmContacten.
Public Class ContactenTests

    <Fact>
    Public Sub Explore()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim naam = "Contact BV " & werk
                       Dim id = NewCompany(naam)
                       Dim screen = Forms.FrmContacten
                       screen.Show()
                       screen.CmbNieuwcontact.SelectedValue = id
                       screen.TxtNieuwContact.Text = "Jan " & werk
                       screen.TxtMobielnummer.Text = "0612345678"
                       screen.TxtEmail.Text = "jan@example.com"
                       Console.WriteLine(String.Join("|", Click(screen.BtnOpslaan)))
                       Dim t = Sql("SELECT * FROM Contacten WHERE BedrijvenID = @p0", id)
                       Console.WriteLine(t.Rows.Count)
                       screen.BedrijfsnaamComboBox.SelectedIndex = screen.BedrijfsnaamComboBox.FindStringExact(naam)
                       Console.WriteLine("sel " & screen.BedrijfsnaamComboBox.Text & " / " & screen.ContactpersoonComboBox.Text & " / " & screen.E_mailTextBox.Text & " / " & screen.Mobiele_telefoonTextBox.Text)
                       screen.TxtNaamNieuw.Text = "Piet " & werk
                       screen.TxtEmailnieuw.Text = "piet@example.com"
                       screen.TxtMobielNieuw.Text = "0687654321"
                       Console.WriteLine(String.Join("|", Click(screen.BtnWijzigen)))
                       For Each r As DataRow In Sql("SELECT * FROM Contacten WHERE BedrijvenID = @p0", id).Rows
                           Console.WriteLine(String.Join(";", r.ItemArray))
                       Next
                       Console.WriteLine(String.Join("|", Click(screen.BtnVerwijderen)))
                       Console.WriteLine(Sql("SELECT * FROM Contacten WHERE BedrijvenID = @p0", id).Rows.Count)
                   End Sub)
    End Sub

End Class
