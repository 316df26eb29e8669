' Shows drawings for the work number chosen on the login form. On load it fills the Datums,
' Tekeningen and Bedrijven tables of the form's typed dataset, then runs a stored procedure and
' binds its result set to the grid. The procedure runs again whenever the date picker changes,
' using that date and the same work number. Both buttons hide this form and show another form
' instead of closing it.
Imports System.Data.SqlClient
Public Class frmBinnenkomst
    Private Sub frmBinnenkomst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Volg(Me.DatumsBindingSource, Me.DocRegData2DataSet.Datums, Me.TekeningenBindingSource, "TekeningID")
        Volg(Me.FKDatumsTekeningenBindingSource, Me.DocRegData2DataSet.Datums, Me.FKTekeningenBedrijvenBindingSource, "TekeningID")
        VolgPositie(Me)
        Me.DatumsTableAdapter.Fill(Me.Docregdata2DataSet.Datums)

        ' A selection is needed in the login combo, because a Nothing SelectedValue makes ToString
        ' throw.
        Dim werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Me.TekeningenTableAdapter.FillBy(Me.Docregdata2DataSet.Tekeningen, werknummer)

        Me.BedrijvenTableAdapter.Fill(Me.Docregdata2DataSet.Bedrijven)

        Call Inladen_Tekeningen_retourgevraagd()
    End Sub
    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        ' Hiding rather than closing keeps this form's loaded data for when it is shown again.
        Me.Visible = False
        FrmHoofdmenu.Visible = True

    End Sub
    Sub Inladen_Tekeningen_retourgevraagd()
        Dim conn As New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
        Dim datum_bin As Date = Dtpstanddatum.Value
        Dim werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Dim cmd As SqlCommand
        cmd = New SqlCommand("SelectieTekeningBinnenkomst2", conn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@Binnenkomst", datum_bin)
        cmd.Parameters.AddWithValue("@Werknummer", werknummer)
        Dim da As New SqlDataAdapter()
        da.SelectCommand = cmd
        Dim ds As DataSet = New DataSet()
        ' Fill opens and closes the connection itself. Each run builds a fresh DataSet, so the
        ' grid's earlier rows are replaced, not merged.
        da.Fill(ds, "Tekeningenbinnenkomst")
        DataGridView1.AutoGenerateColumns = True
        DataGridView1.DataSource = ds.Tables("Tekeningenbinnenkomst")
    End Sub

    Private Sub BtnfrmPlanning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnfrmPlanning.Click
        Me.Visible = False
        FrmPlanning.Visible = True
    End Sub

    Private Sub Dtpstanddatum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dtpstanddatum.ValueChanged
        Call Inladen_Tekeningen_retourgevraagd()
    End Sub
End Class
