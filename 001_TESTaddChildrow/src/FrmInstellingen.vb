Imports System.IO

Public Class FrmInstellingen

    Private cn As New SqlClient.SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
    Private cmd As SqlClient.SqlCommand
    Private da As SqlClient.SqlDataAdapter
    Private ds As DataSet
    Private cmdVerwijderwerk As New SqlClient.SqlCommand
    Public ProjectDirectoryXml As System.Xml.Linq.XElement

    Public Sub FrmInstellingen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VolgPositie(Me)
        Me.GebruikersTableAdapter.Fill(Me.DocRegData2DataSet.Gebruikers)
        Me.WerkenTableAdapter1.Fill(Me.DocRegData2DataSet.Werken)

    End Sub
    
    Private Sub BtnFrmHoofdmenu_Click(sender As System.Object, e As System.EventArgs) Handles BtnFrmHoofdmenu.Click
        'Toont formulier FrmHoofdmenu en verbergt huidig formulier
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub
    'Maak xml bestand aan en voegt eerste project en projectdirectory toe
    Sub MaakXmlBestand()

        ProjectDirectoryXml = <ProjectDirectorys>
                                  <Project><Werknummer><%= TxtWerknummer.Text %></Werknummer>
                                      <ProjectDirectory><%= TxtProjectDirectory.Text %></ProjectDirectory>
                                  </Project>
                              </ProjectDirectorys>
        ' Passing False overwrites any existing file, so this is only called when the file is not
        ' found.
        My.Computer.FileSystem.WriteAllText(AppDomain.CurrentDomain.BaseDirectory + "\ProjectDirectorys.xml", ProjectDirectoryXml.ToString, False)
    End Sub
    'Voegt project en projectdirectory toe
    Private Sub VoegtoeXmlbestand()
        ' The whole file is loaded, the new Project element is appended under the root element and
        ' the file is saved again.
        ProjectDirectoryXml = System.Xml.Linq.XElement.Load(AppDomain.CurrentDomain.BaseDirectory + "\ProjectDirectorys.xml")
        Dim DirectoryNode =
           <Project><Werknummer><%= TxtWerknummer.Text %></Werknummer>
               <ProjectDirectory><%= TxtProjectDirectory.Text %></ProjectDirectory>
           </Project>
        ProjectDirectoryXml.Add(DirectoryNode)
        ProjectDirectoryXml.Save(AppDomain.CurrentDomain.BaseDirectory + "\ProjectDirectorys.xml")
    End Sub

    ''' <summary>
    ''' The folder is written to the XML file before the row goes to the database, so an exception
    ''' from Update still leaves the XML entry in place.
    ''' </summary>
    Private Sub BtnDirectoryOpslaan_Click(sender As System.Object, e As System.EventArgs) Handles BtnDirectoryOpslaan.Click
        'Controleerd eerst of ProjectDirectorys.xml bestand nog bestaat
        'Zo niet dan wordt deze aangemaakt met de methode MaakXmlbestand
        If Not IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory + "\ProjectDirectorys.xml") Then
            MaakXmlBestand()
            'Zo wel dan gaat de code naar de methode VoegtoeXmlbestand
        Else
            VoegtoeXmlbestand()
        End If
        'declareren variabelen
        Dim werknr, arch, con, omschr, plaats As String
        'Werknummer staat in een textbox
        werknr = TxtWerknummer.Text
        omschr = TxtOmschrijving.Text
        plaats = TxtPlaats.Text
        arch = TxtArchitect.Text
        con = TxtConstructeur.Text
        Dim WerkRij As DataRow 'Werkrij wordt aangemaakt
        WerkRij = DocRegData2DataSet.Tables("Werken").NewRow 'Werkrij krijgt alle velden van de tabel Werken
        'records in werkrij worden gevuld met de user inputs mbt het nieuwe werknummer
        WerkRij.Item("Werknummer") = werknr
        WerkRij.Item("Werkomschrijving") = omschr
        WerkRij.Item("Plaats") = plaats
        WerkRij.Item("Architect") = arch
        WerkRij.Item("Constructeur") = con
        DocRegData2DataSet.Tables("Werken").Rows.Add(WerkRij) 'werkrij wordt toegevoegd aan de lokaal aangemaakte werken tabel in het Docregdata2Dataset
        ' The added row is sent to the database as an insert.
        WerkenTableAdapter1.Update(DocRegData2DataSet.Werken) 'Wijzigingen worden naar de database geschreven
        ' ClearBeforeFill is True, so the table is reloaded and the combobox shows the database
        ' contents.
        WerkenTableAdapter1.Fill(DocRegData2DataSet.Werken) 'Tabel Werken wordt opnieuw gevuld vanuit de database
        MsgBox("Nieuw werk is toegevoegd!")
    End Sub

    Private Sub BtnKiesDirectory_Click(sender As System.Object, e As System.EventArgs) Handles BtnKiesDirectory.Click
        'Toont dialoog om folder te selecteren
        With Me.dlgKiesProjectmap
            .Description = "Kies Projectmap"
            .ShowNewFolderButton = True
            .ShowDialog()
            ' SelectedPath is copied whichever button closes the dialog; after Cancel it keeps the
            ' previous selection.
            Me.TxtProjectDirectory.Text = .SelectedPath
        End With
    End Sub

    Private Sub BtnVerwijderWerk_Click(sender As System.Object, e As System.EventArgs) Handles BtnVerwijderWerk.Click
        'Zet user input in een variabele
        Dim werknummer = WerknummerComboBox.Text
        'Stelt de opdracht in die het werk met het gekozen werknummer verwijdert
        With cmdVerwijderwerk
            .CommandText = "Verwijderen_Data_Werk"
            .CommandType = CommandType.StoredProcedure
            .Connection = cn
            ' cmdVerwijderwerk is a field reused on every click, so without Clear each click would
            ' add another @Werknummer parameter.
            .Parameters.Clear()
            .Parameters.AddWithValue("@Werknummer", werknummer)
        End With
        'Toont een dialoog ter bevestiging van verwijderen om onbedoeld records te verwijderen
        Dialog_Verwijderen_werk()
    End Sub
    Private Sub Dialog_Verwijderen_werk()
        ' The command is already prepared; it only runs when the dialog returns OK.
        DialogVerwijderWerknummer.ShowDialog()
        'Als user input = ok dan wordt het volgende uitgevoerd
        If DialogVerwijderWerknummer.DialogResult = Windows.Forms.DialogResult.OK Then
            cn.Open()
            Try
                cmdVerwijderwerk.ExecuteNonQuery()
            Finally
                cn.Close()
            End Try
            MsgBox("Werk " & WerknummerComboBox.Text & " is verwijderd!")
            Me.WerkenTableAdapter1.Fill(Me.DocRegData2DataSet.Werken) 'Tabel Werken wordt opnieuw gevuld vanuit de database
        Else
            MsgBox("Werk " & WerknummerComboBox.Text & " is NIET verwijderd!")
        End If
    End Sub
End Class
