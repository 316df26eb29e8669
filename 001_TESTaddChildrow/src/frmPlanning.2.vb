' Sets up a planning form. On load it fills the Status, Datums, Bedrijven and Tekeningen tables of
' a shared dataset, and Tekeningen is filtered by the work number selected on the login form. The
' stand-per button sends the picker date and that work number to a stored procedure and shows the
' result rows in a grid.
Imports System.Data.SqlClient

Public Class frmPlanning

    Private Sub frmPlanning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StatusTableAdapter.Fill(Me.Docregdata2DataSet.Status)
        Me.DatumsTableAdapter.Fill(Me.Docregdata2DataSet.Datums)
        ' If nothing is selected in the login form's combo box, SelectedValue is Nothing and
        ' ToString throws.
        Dim werknummer = frmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Me.TekeningenTableAdapter.FillBy(Me.Docregdata2DataSet.Tekeningen, werknummer)
        Me.BedrijvenTableAdapter.Fill(Me.Docregdata2DataSet.Bedrijven)
    End Sub

    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        ' The form is hidden rather than closed, so its filled tables are still there when it is
        ' shown again.
        Me.Visible = False
        frmHoofdmenu.Visible = True
    End Sub
    Sub Inladen_Tekeningen_retourgevraagd()
        ' Define Connection & New DataAdapter
        Dim cnConnection As New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)

        Dim Binnenkomst As Date = Dtpstanddatum.Value

        Dim werknummer = frmInlogscherm.CmbWerknummer.SelectedValue.ToString

        ' Define Command Type (Stored Procedure))
        Dim cmStoredprocedure As New SqlCommand("SelectieTekeningBinnenkomst2", cnConnection)
        cmStoredprocedure.CommandType = CommandType.StoredProcedure

        ' Define Parameter Stored Procedure
        cmStoredprocedure.Parameters.AddWithValue("@Binnenkomst", Binnenkomst)
        cmStoredprocedure.Parameters.AddWithValue("@Werknummer", werknummer)

        Dim adapter As New SqlDataAdapter
        adapter.SelectCommand = cmStoredprocedure
        Dim dsBinnenkomst As New DataSet()
        adapter.Fill(dsBinnenkomst, "Tekeningenbinnenkomst")

        ' Connection with DataGrid 
        DataGridView1.AutoGenerateColumns = True
        ' Each click binds a new DataSet, and the columns are generated from whatever the
        ' procedure returns.
        DataGridView1.DataSource = (dsBinnenkomst.Tables("Tekeningenbinnenkomst"))
    End Sub


    Private Sub BtnStandPer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStandPer.Click
        Inladen_Tekeningen_retourgevraagd()
    End Sub

    Private Sub BtnfrmPlanning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnfrmPlanning.Click
        Me.Visible = False
        frmPlanning2.Visible = True
    End Sub
End Class
