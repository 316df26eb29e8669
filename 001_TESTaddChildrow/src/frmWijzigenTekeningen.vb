' Lets the user change a drawing's sheet number, name and cabinet number, plus one linked date and
' one status, by writing each filled-in field straight to the SQL database. Load calls Volg and
' VolgPositie and then fills the Status, Datums, Tekeningen and Bedrijven tables. Tekeningen is
' filtered by the werknummer selected on the login form. The change button checks the date first,
' then runs up to five separate parameterized UPDATE commands, each on its own connection. It then
' saves and reloads the form's dataset tables and asks the drawing-list and Verzendbrief forms to
' refill themselves.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math


Public Class frmWijzigenTekeningen

    Private Sub frmWijzigenTekeningen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Volg(Me.FKDatumsTekeningenBindingSource, Me.Docregdata2DataSet.Datums, Me.FKTekeningenBedrijvenBindingSource, "TekeningID")
        Volg(Me.FKStatusDatumsBindingSource, Me.Docregdata2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        VolgPositie(Me)
        Me.StatusTableAdapter.Fill(Me.Docregdata2DataSet.Status)
        Me.DatumsTableAdapter.Fill(Me.Docregdata2DataSet.Datums)
        ' This needs a werknummer selected on the login form: if SelectedValue is Nothing,
        ' ToString throws before any table is filled.
        Dim WerknummerStr As [String] = (FrmInlogscherm.CmbWerknummer.SelectedValue.ToString)
        Me.TekeningenTableAdapter.FillBy(Me.Docregdata2DataSet.Tekeningen, WerknummerStr)
        Me.BedrijvenTableAdapter.Fill(Me.Docregdata2DataSet.Bedrijven)
    End Sub

    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        ' The form is only hidden, so its controls and dataset keep their state for the next time
        ' it is shown.
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub

    Private Sub BtnWijzigGegevens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWijzigGegevens.Click
        ' CType turns an empty selection (Nothing) into 0, so that UPDATE would target ID 0
        ' instead of failing.
        Dim GeselecteerdeTekeningenID = CType(NaamComboBox.SelectedValue, Integer)
        Dim GeselecteerdeDatumID = CType(DatumComboBox.SelectedValue, Integer)
        Dim GeselecteerdeStatusID = CType(StatusNaamComboBox.SelectedValue, Integer)

        Dim Bladnummernieuw As String = TxtwijzBladnummer.Text
        Dim Naamnieuw As String = TxtWijzNaam.Text
        Dim Kastnrnieuw As String = TxtWijzKastnr.Text
        Dim Statusnieuw As String = CmdWijzStatus.Text
        Dim Datumcontrole As Date
        ' The date is checked before any command runs, so a bad date stops the method with nothing
        ' written. An empty date box skips both the check and the date update.
        If TxtWijzDatum.Text <> "" AndAlso Not Date.TryParse(TxtWijzDatum.Text, Datumcontrole) Then
            MessageBox.Show("Ongeldige datum.")
            Exit Sub
        End If

        Dim SqlCmdTekningnieuwebladnummer As New SqlCommand()
        Dim SqlCmdTekeningennieuwenaam As New SqlCommand()
        Dim SqlCmdTekeningennieuwekastnr As New SqlCommand()
        Dim SqlCmdDatumsnieuw As New SqlCommand()
        Dim SqlCmdStatusnieuw As New SqlCommand()

        With SqlCmdTekningnieuwebladnummer
            ' An empty box means "leave unchanged": only non-empty fields produce an UPDATE, so
            ' any subset of the five fields can be changed in one click.
            If TxtwijzBladnummer.Text <> "" Then
                .CommandType = CommandType.Text
                .CommandText = "Update Tekeningen SET Bladnummer = @BladnrNieuw Where TekeningID = @TekeningID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                ' With named parameters, SqlClient matches values by name, so the order of
                ' AddWithValue calls does not have to follow the SQL text.
                .Parameters.AddWithValue("@TekeningID", GeselecteerdeTekeningenID)
                .Parameters.AddWithValue("@BladnrNieuw", Bladnummernieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            Else
            End If
        End With

        With SqlCmdTekeningennieuwenaam
            If TxtWijzNaam.Text <> "" Then
                .CommandType = CommandType.Text
                .CommandText = "Update Tekeningen SET Naam = @NaamNieuw Where TekeningID = @TekeningID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@TekeningID", GeselecteerdeTekeningenID)
                .Parameters.AddWithValue("@NaamNieuw", Naamnieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            Else
            End If
        End With

        With SqlCmdTekeningennieuwekastnr
            If TxtWijzKastnr.Text <> "" Then
                .CommandType = CommandType.Text
                .CommandText = "Update Tekeningen SET Tekenkastnr = @TekenkastnrNieuw Where TekeningID = @TekeningID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@TekeningID", GeselecteerdeTekeningenID)
                .Parameters.AddWithValue("@TekenkastnrNieuw", Kastnrnieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            Else
            End If
        End With

        With SqlCmdDatumsnieuw
            If TxtWijzDatum.Text <> "" Then
                ' Read in the current culture at the start, before any update ran.
                Dim Datumnieuw As Date = Datumcontrole
                .CommandType = CommandType.Text
                .CommandText = "Update Datums SET Datum = @DatumNieuw Where DatumID = @DatumID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@DatumID", GeselecteerdeDatumID)
                ' The value is passed as a Date rather than as the typed text, so the server gets
                ' a typed date and does not parse a string.
                .Parameters.AddWithValue("@DatumNieuw", Datumnieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            Else
            End If
        End With

        With SqlCmdStatusnieuw
            ' This renames the Status row itself (Statusnaam on StatusID). It does not change
            ' which status the selected date points to.
            If CmdWijzStatus.Text <> "" Then
                .CommandType = CommandType.Text
                .CommandText = "Update Status SET Statusnaam = @StatusNieuw Where StatusID = @StatusID"
                .Connection = New SqlConnection(My.Settings.Docregdata2ConnectionString)
                .Parameters.AddWithValue("@StatusID", GeselecteerdeStatusID)
                .Parameters.AddWithValue("@StatusNieuw", Statusnieuw)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            Else
            End If
        End With

        ' Update first writes pending edits from the bound fields, such as the editable kastnr
        ' box. Fill then reloads the database state, so swapping the two would discard those
        ' edits. The reload uses the same werknummer filter as FillBy in Load.
        Me.TekeningenTableAdapter.Update(Me.Docregdata2DataSet.Tekeningen)
        Me.TekeningenTableAdapter.FillBy(Me.Docregdata2DataSet.Tekeningen, FrmInlogscherm.CmbWerknummer.SelectedValue.ToString)
        ' Datums and Status follow the same save-then-reload order as Tekeningen, so the date and
        ' status boxes show the values just written by the UPDATE commands.
        Me.DatumsTableAdapter.Update(Me.Docregdata2DataSet.Datums)
        Me.DatumsTableAdapter.Fill(Me.Docregdata2DataSet.Datums)
        Me.StatusTableAdapter.Update(Me.Docregdata2DataSet.Status)
        Me.StatusTableAdapter.Fill(Me.Docregdata2DataSet.Status)

        ' The drawing-list form is refilled so it shows the new names and numbers without being
        ' reopened.
        FrmTekeningenlijst.vullen_tekeningenlijst()

        ' The Verzendbrief dataset is emptied before vullen_datagridview is called, so its grid is
        ' rebuilt from an empty table.
        FrmVerzendbrief.objdatasetTekeningen.Clear()
        FrmVerzendbrief.vullen_datagridview()


    End Sub

End Class
