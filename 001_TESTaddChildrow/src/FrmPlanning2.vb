' Loads the drawings that have been asked to be returned, using a stored procedure filtered by the
' date in DateTimePicker1 and the work number chosen on FrmInlogscherm, and shows them in
' DataGridView1. The list loads when the form opens and again each time that date changes. The
' input button walks the grid, takes the ticked rows and calls a second stored procedure once per
' ticked row, using the return date from DateTimePicker2. It then reloads the grid. The
' connection, adapter and dataset are shared fields, so the input button depends on the load
' routine having created them first.
Imports System.Data.SqlClient
Public Class FrmPlanning2
    Dim con As SqlConnection
    Dim da As SqlDataAdapter
    Dim ds As New DataSet
    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub

    Sub Inladen_Tekeningen_retourgevraagd()
        ' Each load builds a new connection. Fill opens and closes it by itself when it is closed.
        con = New SqlClient.SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
        Dim Standdatum As DateTime
        Dim Werknummer As String
        Standdatum = DateTimePicker1.Value
        Werknummer = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Dim cmd As New SqlClient.SqlCommand("SelectieTekeningRetourgevraagd2", con)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@Standdatum", Standdatum)
        cmd.Parameters.AddWithValue("@Werknummer", Werknummer)
        da = New SqlClient.SqlDataAdapter()
        da.SelectCommand = cmd
        ' Clearing first stops repeated loads from adding rows from earlier dates to the same
        ' table.
        ds.Clear()
        da.Fill(ds, "TekeningenRetourVraag")
        DataGridView1.AutoGenerateColumns = True
        ' The lowercase "v" still finds the table filled above, because the DataSet matches table
        ' names without regard to case when only one table fits.
        DataGridView1.DataSource = ds.Tables("TekeningenRetourvraag")
    End Sub

    Private Sub FrmPlanning2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inladen_Tekeningen_retourgevraagd()
    End Sub


    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Inladen_Tekeningen_retourgevraagd()
    End Sub

    Private Sub BtnInvoerbinnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInvoerbinnen.Click
        Dim arLVerzond_naar As New ArrayList
        Dim arLBladnummer As New ArrayList
        Dim arLNaam As New ArrayList
        Dim arLDatum As New ArrayList
        Dim arLStatus As New ArrayList
        Dim arLSelectie As New ArrayList
        Dim Bladnummer As String
        Dim teller As Integer = 0
        Dim ArraySize As Integer
        Dim Verzond_naar, Naam, Datum, Status As String
        Dim Selectie As String
        Dim Cmd As SqlCommand

        Selectie = ""
        Verzond_naar = ""
        Bladnummer = ""
        Naam = ""
        Datum = ""
        Status = ""

        ' Cell 0 is read as the tick box, and cells 1 to 6 are read by position. The grid's column
        ' order, which comes from the procedure's result set, must therefore keep this sequence.
        For teller = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Rows(teller).Cells(0).Value = True Then
                Verzond_naar = DataGridView1.Rows(teller).Cells(1).Value.ToString
                Bladnummer = DataGridView1.Rows(teller).Cells(2).Value.ToString
                Naam = DataGridView1.Rows(teller).Cells(3).Value.ToString
                Datum = DataGridView1.Rows(teller).Cells(4).Value.ToString
                Status = DataGridView1.Rows(teller).Cells(5).Value.ToString
                Selectie = CStr(DataGridView1.Rows(teller).Cells(6).Value)
                'Opgeslagen in een array (van vorm "1TZK4394500")
                arLVerzond_naar.Add(Verzond_naar)
                arLBladnummer.Add(Bladnummer)
                arLNaam.Add(Naam)
                arLDatum.Add(Datum)
                arLStatus.Add(Status)
                arLSelectie.Add(Selectie)
            End If
        Next teller

        ' con is only assigned in the load routine, so this code relies on that routine having
        ' run.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ArraySize = arLBladnummer.Count

        Cmd = New SqlClient.SqlCommand("UpdateVerzonden", con)
        Cmd.CommandType = CommandType.StoredProcedure
        da.UpdateCommand = Cmd
        ' One command is reused for every ticked row. For example, three ticked rows give three
        ' executions, and the parameters are cleared after each one so the names are not added
        ' twice.
        For teller = 0 To ArraySize - 1
            Cmd.Parameters.AddWithValue("@Verzonden_naar", arLVerzond_naar(teller))
            Cmd.Parameters.AddWithValue("@Retourdatum", DateTimePicker2.Value.Date)
            Cmd.Parameters.AddWithValue("@Bladnummer", arLBladnummer(teller))
            Cmd.Parameters.AddWithValue("@Naam", arLNaam(teller))
            ' The date was turned into text from the grid, so CDate parses it back using the
            ' current culture settings.
            Cmd.Parameters.AddWithValue("@Datum", CDate(arLDatum(teller)))
            Cmd.Parameters.AddWithValue("@Status", arLStatus(teller))
            Cmd.ExecuteNonQuery()
            Cmd.Parameters.Clear()
        Next teller
        ' AcceptChanges marks every row as unchanged, so Update finds no pending row changes to
        ' send. The database writes are done only by the loop above.
        ds.Tables("TekeningenRetourVraag").AcceptChanges()
        da.Update(ds, "TekeningenRetourVraag")
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        ' Reloading shows the list as the database now stands after the updates.
        Inladen_Tekeningen_retourgevraagd()
    End Sub

End Class
