' Adds new drawing records, and new date and status records, to the database through stored
' procedures, then reloads the typed dataset tables so the bound controls show the inserted rows.
' Load fills the lookup tables, loads only the drawings for the work number chosen on
' FrmInlogscherm, and fills both status combo boxes from the four status fields. Each save handler
' opens its own connection and chains its procedures: the ID returned by one ExecuteScalar becomes
' a parameter of the next. After saving, the handlers also ask FrmVerzendbrief and
' FrmTekeningenlijst to reload.
Imports System.Data.SqlClient

Public Class FrmNieuweTekening

    ''' <summary>
    ''' BtnDatumOpslaan_Click builds its connection from this field, while BtnOpslaanNieuw_Click
    ''' declares a local with the same name and the same setting.
    ''' </summary>
    Dim strconnectionstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
    Private objconnection2 As New SqlConnection(strconnectionstring)
    Private objdataAdapterlijst As New SqlDataAdapter
    Private objdataset As New DataSet

    Dim strStatusVoorlopig As String = "Voorlopig"
    Dim strStatusDefinitief As String = "Definitief"
    Dim strStatusVoorUitvoering As String = "Voor Uitvoering"
    Dim strStatusVervallen As String = "Vervallen"

    ''' <summary>
    ''' Validate and EndEdit push the row still being edited into the Bedrijven table first;
    ''' otherwise Update would not write that pending edit to the database.
    ''' </summary>
    Private Sub BedrijvenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.BedrijvenBindingSource.EndEdit()
        Me.BedrijvenTableAdapter.Update(Me.DocRegData2DataSet.Bedrijven)

    End Sub

    ''' <summary>
    ''' The Volg calls run before any table is filled. FrmInlogscherm.CmbWerknummer must have a
    ''' selected value, or ToString throws a NullReferenceException.
    ''' </summary>
    Private Sub FrmNieuweTekening_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Volg(Me.FKDatumsTekeningenBindingSource, Me.DocRegData2DataSet.Datums, Me.FKTekeningenBedrijvenBindingSource, "TekeningID")
        Volg(Me.FKStatusDatumsBindingSource, Me.DocRegData2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        Volg(Me.FKStatusDatumsBindingSource1, Me.DocRegData2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        Volg(Me.StatusBindingSource, Me.DocRegData2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        VolgPositie(Me)
        Me.StatusTableAdapter.Fill(Me.DocRegData2DataSet.Status)
        Me.DatumsTableAdapter.Fill(Me.DocRegData2DataSet.Datums)
        'in de tekeningenbindingsource worden de tekeningen van het gekozen werknummer geladen
        Dim strWerknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Me.TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Tekeningen, strWerknummer)
        Me.BedrijvenTableAdapter.Fill(Me.DocRegData2DataSet.Bedrijven)

        'statuskeuzes
        CmbNieuweStatusTekening.Items.Add(strStatusVoorlopig)
        ' Both combo boxes get the same four values in the same order.
        CmbNieuweStatusTekening.Items.Add(strStatusDefinitief)
        CmbNieuweStatusTekening.Items.Add(strStatusVoorUitvoering)
        CmbNieuweStatusTekening.Items.Add(strStatusVervallen)

        CmbNieuweStatusDatum.Items.Add(strStatusVoorlopig)
        CmbNieuweStatusDatum.Items.Add(strStatusDefinitief)
        CmbNieuweStatusDatum.Items.Add(strStatusVoorUitvoering)
        CmbNieuweStatusDatum.Items.Add(strStatusVervallen)

    End Sub


    ''' <summary>
    ''' Adds a date to an existing drawing, then adds that date's status. The new date ID returned
    ''' by the first procedure is passed to the second procedure.
    ''' </summary>
    Public Sub BtnDatumOpslaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDatumOpslaan.Click


        Dim IDNieuweTekeningsdatum As Integer
        Dim StrNieuweStatusDatum As String

        Dim connection3 As New SqlConnection(strconnectionstring)
        Dim Datumscommand As New SqlCommand("NieuweDatumTekening2", connection3)

        Dim IntTekeningID As Integer

        ' SelectedValue is converted implicitly to Integer and is read before the status check
        ' below.
        IntTekeningID = Me.NaamComboBox.SelectedValue
        ' This check returns before the connection is opened, so leaving here needs no cleanup.
        If Me.CmbNieuweStatusDatum.SelectedItem Is Nothing Then
            MessageBox.Show("Kies eerst een status.")
            Exit Sub
        End If
        connection3.Open()
        ' Finally closes the connection even if a procedure throws. The exception then propagates,
        ' so the refresh of the other forms after End Try runs only when both inserts succeed.
        Try

        With Datumscommand

            .CommandType = CommandType.StoredProcedure
            .Parameters.AddWithValue("@TekeningID", IntTekeningID)
            .Parameters.AddWithValue("@Datum", DateTimePicker1.Value)
            .Parameters.AddWithValue("@Binnenkomst", DtpBinnenkomstDatum.Value)

        End With
        ' ExecuteScalar returns the first column of the first row. For example, if the procedure
        ' returns 57, the status row is inserted with @DatumID 57.
        IDNieuweTekeningsdatum = Datumscommand.ExecuteScalar

        Dim Statuscommand As New SqlCommand("NieuweStatusNieuweTekening", connection3)

        With Statuscommand

            .CommandType = CommandType.StoredProcedure
            StrNieuweStatusDatum = Me.CmbNieuweStatusDatum.SelectedItem

            .Parameters.AddWithValue("@DatumID", IDNieuweTekeningsdatum)
            .Parameters.AddWithValue("@Statusnaam", StrNieuweStatusDatum.ToString)
        End With

        Statuscommand.ExecuteReader()

        'datumsdataset update/fill
        Me.DatumsTableAdapter.Update(Me.DocRegData2DataSet.Datums)
        Me.DatumsTableAdapter.Fill(Me.DocRegData2DataSet.Datums)
        Me.StatusTableAdapter.Update(Me.DocRegData2DataSet.Status)
        Me.StatusTableAdapter.Fill(Me.DocRegData2DataSet.Status)
        Finally
            connection3.Close()
        End Try

        'update/fill verzendbrievendatasettables
        FrmVerzendbrief.refill_datasetTable()

        FrmTekeningenlijst.vullen_tekeningenlijst()


    End Sub

    ''' <summary>
    ''' Three procedures run in sequence: the new drawing ID feeds the date insert, and the new date
    ''' ID feeds the status insert.
    ''' </summary>
    Private Sub BtnOpslaanNieuw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpslaanNieuw.Click

        'toevoegen nieuwe tekening (incl. nieuwe datum) aan database
        Dim strNieuweStatusTekening As String

        Dim strconnectionstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString()
        Dim connection3 As New SqlConnection(strconnectionstring)

        Dim TekeningCommand As New SqlCommand("Nieuwe_Tekening_Tabel_tekeningen", connection3) 'invoer nieuwe tekening

        TekeningCommand.CommandType = CommandType.StoredProcedure

        Dim IntNieuweTekeningID As Integer
        Dim IntNieuweDatumTekeningID As Integer

        ' The company ID is read before the status check, as an implicit Integer conversion of
        ' SelectedValue.
        Dim IntBedrijvenID As Integer = Me.BedrijfsnaamComboBoxNieuw.SelectedValue

        If Me.CmbNieuweStatusTekening.SelectedItem Is Nothing Then
            MessageBox.Show("Kies eerst een status.")
            Exit Sub
        End If

        connection3.Open()
        Try

        With TekeningCommand
            .Parameters.AddWithValue("@BedrijvenID", IntBedrijvenID)
            .Parameters.AddWithValue("@Bladnummer", Me.TxtBladnummer.Text)
            .Parameters.AddWithValue("@Naam", Me.TxtNaam.Text)
            ' This is the same work number Load used in FillBy, so the refill at 171 includes the
            ' new drawing.
            .Parameters.AddWithValue("@Werknummer", FrmInlogscherm.CmbWerknummer.SelectedValue.ToString)
            .Parameters.AddWithValue("@Tekenkastnr", Me.TxtTekenkastnr.Text)
        End With
        IntNieuweTekeningID = TekeningCommand.ExecuteScalar

        Dim DatumCommand As New SqlCommand("NieuweDatumNieuweTekening2", connection3) 'bij nieuwe tekening horende datum opslaan in database

        DatumCommand.CommandType = CommandType.StoredProcedure

        With DatumCommand
            .Parameters.AddWithValue("@TekeningID", IntNieuweTekeningID)
            .Parameters.AddWithValue("@Datum", DateTimePickerNieuw.Value)
            .Parameters.AddWithValue("@Binnenkomst", DtpBinnenkomstNieuw.Value)

        End With

        IntNieuweDatumTekeningID = DatumCommand.ExecuteScalar

        Dim StatusCommand As New SqlCommand("NieuweStatusNieuweTekening", connection3)

        StatusCommand.CommandType = CommandType.StoredProcedure

        strNieuweStatusTekening = Me.CmbNieuweStatusTekening.SelectedItem

        With StatusCommand
            .Parameters.AddWithValue("@DatumID", IntNieuweDatumTekeningID)
            .Parameters.AddWithValue("@Statusnaam", strNieuweStatusTekening.ToString)
        End With

        StatusCommand.ExecuteReader()


        ' Tekeningen is updated through FrmTekeningen's adapter but refilled through this form's
        ' adapter, filtered by work number.
        FrmTekeningen.TekeningenTableAdapter.Update(Me.DocRegData2DataSet.Tekeningen)
        Me.TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Tekeningen, FrmInlogscherm.CmbWerknummer.SelectedValue.ToString)
        Me.DatumsTableAdapter.Update(Me.DocRegData2DataSet.Datums)
        Me.DatumsTableAdapter.Fill(Me.DocRegData2DataSet.Datums)
        Me.StatusTableAdapter.Update(Me.DocRegData2DataSet.Status)
        Me.StatusTableAdapter.Fill(Me.DocRegData2DataSet.Status)

        Finally
            connection3.Close()
        End Try

        'clearen en heruitlezen database van datagridview verzendbrieven
        FrmVerzendbrief.objdatasetTekeningen.Clear()
        FrmVerzendbrief.vullen_datagridview() 'vullen datagridview verzendbrief frm

        FrmTekeningenlijst.vullen_tekeningenlijst()


    End Sub

    ''' <summary>
    ''' Hiding the form keeps it and its loaded data intact, so showing it again does not run Load
    ''' again.
    ''' </summary>
    Private Sub BtnVerzendbrief_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerzendbrief.Click

        Me.Visible = False
        FrmVerzendbrief.Visible = True

    End Sub

    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub
End Class
