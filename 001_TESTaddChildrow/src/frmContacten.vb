' Manages contact persons belonging to companies, with add, edit and delete actions and navigation
' to other forms. Adding goes through the typed dataset and its table adapter. Editing and
' deleting send their own parameterized SQL straight to the database. Every change ends by
' refilling the Contacten table, so the dataset the form reads from matches what the database now
' holds.
Imports System.Data.SqlClient.SqlConnection
Imports System.Data
Imports System.Data.SqlClient
Public Class FrmContacten

    Private Sub FrmContacten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VolgPositie(Me)
        ' Both tables are loaded here: contacts for the list of existing people, and companies for
        ' the company choice when adding a contact.
        Me.ContactenTableAdapter.Fill(Me.DocRegData2DataSet.Contacten)
        Me.BedrijvenTableAdapter.Fill(Me.DocRegData2DataSet.Bedrijven)

    End Sub

    Private Sub BtnVerwijderen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerwijderen.Click
        Dim idsnummer As Integer
        Dim cmddelete As New SqlCommand

        ' With no contact selected, nothing is asked or deleted.
        If Not IsNothing(ContactpersoonComboBox.SelectedValue) Then
            ' The selected value is taken as the ContactenID key and converted implicitly to
            ' Integer.
            idsnummer = ContactpersoonComboBox.SelectedValue


            Dim bericht As String = "Weet U zeker dat u deze klant wilt verwijderen?"
            ' Any answer other than Yes leaves the database and the dataset untouched.
            If MsgBox(bericht, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            With cmddelete
                .Connection = New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
                .CommandText = "DELETE FROM Contacten Where ContactenID= @ContactenID"
                .Parameters.AddWithValue("@ContactenID", idsnummer)

                .Connection.Open()

                .ExecuteNonQuery()
                .Connection.Dispose()
            End With
            ' The row is removed in the database itself, not in the dataset, so the Fill that
            ' follows is what makes it disappear from the loaded Contacten table.
            Me.ContactenTableAdapter.Update(DocRegData2DataSet.Contacten)
            Me.ContactenTableAdapter.Fill(DocRegData2DataSet.Contacten)
            MsgBox("Contactpersoon is verwijderd!")

        End If
    End Sub


    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        ' Hiding this form instead of closing it keeps its state, so it can be shown again by
        ' setting Visible.
        Me.Visible = False
        FrmHoofdmenu.Visible = True

    End Sub

    Private Sub BtnBedrijven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBedrijven.Click
        Me.Visible = False
        Bedrijven.Visible = True
    End Sub

    Private Sub BtnOpslaan_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpslaan.Click
        ' The chosen company's value becomes the new contact's BedrijvenID foreign key.
        Dim bedrijvenID As Integer = Me.CmbNieuwcontact.SelectedValue
        Dim contactpersoon As String = Me.TxtNieuwContact.Text
        Dim telefoon As String = Me.TxtMobielnummer.Text
        Dim email As String = Me.TxtEmail.Text

        ' Column names must match the dataset schema exactly, including the space and hyphen. An
        ' unknown name makes the indexer throw.
        Dim nieuweRij As DataRow = DocRegData2DataSet.Tables("Contacten").NewRow
        nieuweRij("Contactpersoon") = contactpersoon
        nieuweRij("BedrijvenID") = bedrijvenID
        nieuweRij("Mobiele Telefoon") = telefoon
        nieuweRij("e-mail") = email


        DocRegData2DataSet.Tables("Contacten").Rows.Add(nieuweRij)

        ' Update writes the newly added row to the database, and Fill then reloads the table from
        ' the database.
        Me.ContactenTableAdapter.Update(DocRegData2DataSet.Contacten)
        Me.ContactenTableAdapter.Fill(DocRegData2DataSet.Contacten)
        MsgBox("Contactpersoon is toegevoegd!")
    End Sub

    ''' <summary>
    ''' Each field with a new value triggers its own UPDATE on the selected contact. Empty fields
    ''' leave their column unchanged. One command object is reused, gaining a parameter per step,
    ''' and each statement opens and disposes its own connection.
    ''' </summary>
    Private Sub BtnWijzigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWijzigen.Click
        Dim naamnieuw As String
        Dim nieuwemobiel As String
        Dim nieuwemail As String
        naamnieuw = Me.TxtNaamNieuw.Text

        Dim cmd As New SqlCommand
        ' With no contact selected, the key becomes DBNull. A comparison with NULL is not true in
        ' SQL, so the UPDATEs change no row.
        cmd.Parameters.AddWithValue("@ContactenID", If(Me.ContactpersoonComboBox.SelectedValue, DBNull.Value))


        'Dit voer uit als er iets in "naam nieuw stond"
        If Me.TxtNaamNieuw.Text <> "" Then
            With cmd
                .CommandType = CommandType.Text
                ' The match is on ContactenID, so only the selected contact gets the new name.
                .CommandText = "Update Contacten SET Contactpersoon = @Naamnieuw Where ContactenID = @ContactenID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@naamNieuw", naamnieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            End With
        Else

        End If

        'Dit voer uit als er en mail nieuw werd ingevningen
        If Me.TxtEmailnieuw.Text <> "" Then
            nieuwemail = Me.TxtEmailnieuw.Text
            With cmd
                .CommandType = CommandType.Text
                .CommandText = "Update Contacten SET [E-mail] = @Emailnieuw Where ContactenID = @ContactenID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("Emailnieuw", nieuwemail)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            End With
        Else

        End If

        If Me.TxtMobielNieuw.Text <> "" Then
            nieuwemobiel = Me.TxtMobielNieuw.Text


            With cmd
                .CommandType = CommandType.Text
                .CommandText = "Update Contacten SET [Mobiele telefoon]=@mobielnieuw Where ContactenID=@ContactenID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@Mobielnieuw", nieuwemobiel)

                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            End With
        Else

        End If
        ' The UPDATEs went straight to the database, so this Fill is what brings the new values
        ' into the dataset.
        Me.ContactenTableAdapter.Update(DocRegData2DataSet.Contacten)
        Me.ContactenTableAdapter.Fill(DocRegData2DataSet.Contacten)
        MsgBox("Contactpersoon is gewijzigd!")

    End Sub
End Class
