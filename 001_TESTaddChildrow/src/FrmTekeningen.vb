Public Class FrmTekeningen
    Dim strGeselecteerdeBedrijven As String = ""
    Dim BedrID As Integer
    Dim TekeningID As Integer

    Private Sub TekeningenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TekeningenBindingSource.EndEdit()
        Me.TekeningenTableAdapter.Update(Me.DocRegData2DataSet.Tekeningen)

    End Sub

    Private Sub FrmTekeningen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BedrijvenTableAdapter.Fill(Me.DocRegData2DataSet.Bedrijven)

        Dim werknr As String = ""
        ' Requires a work number chosen on the login screen; the same value filters these drawings
        ' and the company lookup.
        werknr = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

        Me.TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Tekeningen, werknr)

    End Sub

    Private Sub BtnBedrijven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBedrijven.Click
        ' Hiding keeps this instance and its data, and Load does not run again when it is shown.
        Me.Visible = False
        Bedrijven.Show()
    End Sub


    Private Sub BtnTekeningenBedrijf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTekeningenBedrijf.Click
        'Het laten zien van de tekeningen van de geselecteerde bedrijven

        Dim bron As BindingSource
        Dim Connstr As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString

        'Maken van de connectie
        Dim Conn As New SqlClient.SqlConnection(Connstr)

        'Maken van het command object met de stored procedure die gebruikt gaat worden
        Dim Command As New SqlClient.SqlCommand("GetInfoTekeningen5", Conn)

        'Aangezien we een SP gaan aanroepen moet de CommandType ook S.P zijn
        Command.CommandType = CommandType.StoredProcedure

        'Opgeven van de ID van geselecteerde bedrijf in de datagridview tekVanBedrijven
        BedrID = TekVanBedrijvenDataGridView.CurrentRow.Cells(0).Value

        'Opgeven van werknr (uit combobox op inlogscherm)
        Dim werknr As String = ""
        werknr = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

        'OPGEVEN VAN WAARDEN VOOR OP TE GEVEN PARAMETERS IDV MOGELIJKE WAARDEN OP BASIS VAN SELECTIES IN CONTROLS OP DEZE FORM
        With Command
            ' BedrID is read from cell 0, the hidden BedrijvenID column, so reordering that grid's
            ' columns changes what is sent.
            .Parameters.AddWithValue("@BedrijvenID", BedrID)
            .Parameters.AddWithValue("@Werknummer", werknr)
        End With

        'Maken van een data adapter
        Dim Da As New SqlClient.SqlDataAdapter()
        ' The connection is never opened here; Fill opens and closes it itself.
        Da.SelectCommand = Command

        'Maken van een data set
        Dim ds As New DataSet()

        'Vullen van de data set(met het command obj)
        Da.Fill(ds, "Tekeningenbedrijven")

        bron = New BindingSource
        bron.DataSource = ds.Tables("Tekeningenbedrijven")

        ' The designer columns bind only Bladnummer and Naam, so auto-generation lets the grid add
        ' the other columns the procedure returns. Nothing in this form points the grid back at
        ' TekeningenBindingSource.
        TekeningenDataGridView.AutoGenerateColumns = True
        TekeningenDataGridView.DataSource = bron

    End Sub

    Private Sub Btn_Invoer_tekeningen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Invoer_Tekeningen.Click
        Me.Visible = False
        FrmNieuweTekening.Visible = True
    End Sub

    Private Sub BtnAfsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub
End Class
