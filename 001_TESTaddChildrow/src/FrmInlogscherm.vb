Imports System.Xml
Imports System.Data.SqlClient
Imports System.Xml.Linq

Public Class FrmInlogscherm

    Private Sub BtnLogin_Click(sender As System.Object, e As System.EventArgs) Handles BtnLogin.Click
        Dim Connstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
        'Aanmaken van Connectie
        Dim conn As SqlConnection = New SqlConnection(Connstring)
        'Geopende connectie
        conn.Open()
        Try
        'Aanmaken van de Command
        Using Accountcmd As SqlCommand = conn.CreateCommand()
        ' Sql command aanmaken
        Accountcmd.CommandType = CommandType.StoredProcedure 'Declareren dat het een Stored Procedures is.
        Accountcmd.CommandText = "Goedgekeurde_gebruiker" 'Stored Procedure die uitgevoerd zal worden.
        ' Stockeren returnwaarde naar de resultaat
        Dim prmResult As SqlParameter = Accountcmd.Parameters.Add("@OK", SqlDbType.Int)
        ' The procedure's RETURN value lands here, so ExecuteNonQuery is enough and no result set
        ' is read.
        prmResult.Direction = ParameterDirection.ReturnValue
        'Parameters meegeven van de stored procedure
        Accountcmd.Parameters.AddWithValue("@gebruikersnaam", GebruikersnaamComboBox.Text)
        Accountcmd.Parameters.AddWithValue("@paswoord", txtwachtwoord.Text)
        'uitvoering van de stored procedure.
        Accountcmd.ExecuteNonQuery()
        'Initialiseren en vullen Variable adhv. de return waarde van de stored procedure.
        Dim return_code As Byte = CByte(Accountcmd.Parameters("@OK").Value)

        ' Only return code 1 opens the main menu. Any other code shows the error message.
        If return_code = 1 Then
            ' Gevalideerd.
            Me.Visible = False
            FrmHoofdmenu.Visible = True
        Else
            ' Error message tonen in een messagebox.
            MsgBox("Onjuiste gebruikersnaam of wachtwoord. Probeer opnieuw!")
        End If
        End Using
        Finally
        'Sluiten van connectie
        conn.Close()
        End Try

    End Sub

    Private Sub FrmInlogscherm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        VolgPositie(Me)
        ' Werken must be filled before SelectieDirectory runs so CmbWerknummer has a Werknummer to
        ' look up.
        WerkenTableAdapter.Fill(Me.DocRegData2DataSet.Werken)

        Me.GebruikersTableAdapter.Fill(Me.DocRegData2DataSet.Gebruikers)
        Call SelectieDirectory()

    End Sub

    Sub SelectieDirectory()

        'Onderstaand stuk zou beter kunnen mits indexering op het werknummer mogelijk ware.
        'Laad een XDocument.
        Dim xml As XDocument = XDocument.Load(AppDomain.CurrentDomain.BaseDirectory & "\Projectdirectorys.xml")
        'Vraag diegene waarvan het werknummer de waarde van de cmbWerknummer bevat
        'Vraag daarna de Projectdirectory
        Dim query = From Dir In xml...<Project> Where Dir.<Werknummer>.Value.Contains(CmbWerknummer.Text) Select Dir.<ProjectDirectory>.Value
        ' Contains is a substring test, so "12" also matches "123". The last match wins, and with
        ' no match the previous folder text stays.
        For Each element As String In query
            txtProjectdir.Text = (element.ToString)
        Next

    End Sub

    ''' <summary>
    ''' This also fires when the binding first fills the list, so the folder follows every selection
    ''' change.
    ''' </summary>
    Private Sub CmbWerknummer_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles CmbWerknummer.SelectedValueChanged
        Call SelectieDirectory()
    End Sub
End Class
