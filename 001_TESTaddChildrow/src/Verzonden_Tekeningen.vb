' Shows which drawings were sent to which companies for the work number chosen on the login form.
' On load, Volg and VolgPositie are called, then the dataset tables are filled, with Tekeningen
' and Verzonden_Tekeningen filled through FillBy using that work number. Two buttons rebind the
' same grid in different ways. One filters the loaded Verzonden_Tekeningen rows in memory by
' company name. The other runs a stored procedure with the chosen sheet, name, date and status.
' Double-clicking a cell passes its text to Process.Start, so a file path in the cell opens with
' its associated program.
Imports System.Data.SqlClient
Public Class Verzonden_Tekeningen

    Private Sub Verzonden_Tekeningen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Volg(Me.DatumsBindingSource, Me.DocRegData2DataSet.Datums, Me.TekeningenBindingSource, "TekeningID")
        Volg(Me.StatusBindingSource, Me.DocRegData2DataSet.Status, Me.DatumsBindingSource, "DatumID")
        VolgPositie(Me)

        Me.StatusTableAdapter.Fill(Me.DocRegData2DataSet.Status)
        Me.DatumsTableAdapter.Fill(Me.DocRegData2DataSet.Datums)
        ' If no work number is selected on the login form, SelectedValue is Nothing and ToString
        ' throws, so the form fails to load.
        Dim Werk As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString()
        Me.TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Tekeningen, Werk)
        Me.BedrijvenTableAdapter.Fill(Me.DocRegData2DataSet.Bedrijven)

        Me.Verzonden_TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Verzonden_Tekeningen, Werk)

    End Sub

    Private Sub BtnFrmHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFrmHoofdmenu.Click
        'Huidige form onzichtbaar maken
        Me.Visible = False
        'Back to frmHoofdmenu
        FrmHoofdmenu.Visible = True


    End Sub

    Private Sub BtnVerzondenNaar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerzondenNaar.Click
        'Dit is een extra mogelijkheid om aan een datagridview te binden. Voor over het scherm slepen werkt dit prima, maar Bladnummer kan niet uit de tabel halen.

        Dim Bedrijfsnaam As String = BedrijfsnaamComboBox.Text

        Dim VerzondenTekeningen As New DataView(Me.DocRegData2DataSet.Tables("Verzonden_Tekeningen"))
        ' Single quotes are doubled so that a name such as O'Neil becomes 'O''Neil' and stays a
        ' valid RowFilter literal.
        VerzondenTekeningen.RowFilter = "Verzonden_Naar= " & "'" & Bedrijfsnaam.Replace("'", "''") & "'"

        Me.DGRVerzonden_Tekeningen.AutoGenerateColumns = True
        Me.DGRVerzonden_Tekeningen.DataSource = VerzondenTekeningen
        'Deze kolommen onzichtbaar maken
        Me.DGRVerzonden_Tekeningen.Columns.Item("Verzonden_ID").Visible = False
        ' Every row in this view has the same recipient, so that column is hidden here.
        Me.DGRVerzonden_Tekeningen.Columns.Item("Verzonden_Naar").Visible = False
        Me.DGRVerzonden_Tekeningen.Columns.Item("Werknummer").Visible = False


    End Sub

    Private Sub BtnOntvangenBedrijven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOntvangenBedrijven.Click
        'Dit is een extra mogelijkheid om aan een datagridview te binden. Bladnummer naar Bedrijven ontvangen tekening kan hier worden gedaan.

        Dim Bladnummer As String = CStr(BladnummerComboBox.SelectedValue)
        Dim Naam As String = NaamTextBox.Text
        Dim Datum As String = DatumComboBox.Text
        Dim StatusNaam As String = CStr(StatusNaamComboBox.SelectedValue)
        Dim Werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString()

        Dim connectionString As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
        Dim dbConnection As SqlConnection = New SqlConnection(connectionString)
        Dim dbCommand As SqlCommand = New SqlCommand("GetVerzondenNaarTekeningen2", dbConnection)
        dbCommand.CommandType = CommandType.StoredProcedure

        Dim DSTadapter As SqlDataAdapter
        Dim DSTdataset As DataSet
        Dim VerzondenTekeningen As DataView

        dbConnection.Open()

        With dbCommand
            'SQL command  Test_SQLEXPRESS_DOCREGDATA2ConnectionString
            .Parameters.AddWithValue("@Bladnummer", Bladnummer)
            .Parameters.AddWithValue("@Tekeningnaam", Naam)
            .Parameters.AddWithValue("@Datum", Datum)
            .Parameters.AddWithValue("@Status", StatusNaam)
            .Parameters.AddWithValue("@Werknummer", Werknummer)
            .ExecuteReader()
        End With

        dbConnection.Close()

        ' Fill opens the closed connection itself, runs the procedure again and closes the
        ' connection afterwards.
        DSTadapter = New SqlDataAdapter()
        DSTadapter.SelectCommand = dbCommand

        DSTdataset = New DataSet()
        DSTadapter.Fill(DSTdataset, "TekeningenVerzondenNaar")

        VerzondenTekeningen = New DataView(DSTdataset.Tables("TekeningenVerzondenNaar"))

        Me.DGRVerzonden_Tekeningen.AutoGenerateColumns = True
        Me.DGRVerzonden_Tekeningen.DataSource = VerzondenTekeningen
        'Deze kolommen onzichtbaar maken

        Me.DGRVerzonden_Tekeningen.Columns.Item("Verzonden_Naar").Visible = True
        Me.DGRVerzonden_Tekeningen.Columns.Item("Verzonden_ID").Visible = False
        Me.DGRVerzonden_Tekeningen.Columns.Item("Werknummer").Visible = False


    End Sub

    Private Sub DGRVerzonden_Tekeningen_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGRVerzonden_Tekeningen.CellContentDoubleClick
        Dim strFilenaamTekening As String

        Try
            ' This uses any double-clicked cell, not only a file-name column. A cell whose text is
            ' not a path raises an exception, and an empty cell with Value Nothing makes ToString
            ' throw; the Catch shows either as a message box.
            strFilenaamTekening = Me.DGRVerzonden_Tekeningen.CurrentCell.Value.ToString
            System.Diagnostics.Process.Start(strFilenaamTekening)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
