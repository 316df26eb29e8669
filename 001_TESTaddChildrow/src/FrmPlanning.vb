' Shows drawings whose return was requested, as selected by the stored procedure
' SelectieTekeningRetourgevraagd3 for the date in DateTimePicker1 and the work number chosen on
' the login form, and lets the user tick rows and record them as returned. Loading runs on form
' load and again whenever the date changes, so the shared connection and adapter exist before the
' button handler uses them. The button handler gathers the ticked rows, calls UpdateVerzonden2
' once per row on the shared connection, then discards grid edits and reloads the list.
Imports System.Data.SqlClient

Public Class FrmPlanning

    ''' <summary>
    ''' Shared with the button handler, which reuses the connection and adapter created by the most
    ''' recent load.
    ''' </summary>
    Dim con As SqlConnection
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' One DataSet is kept for the form's lifetime, and each load clears and refills it.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub BtnHoofdmenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click

        Me.Visible = False
        FrmHoofdmenu.Visible = True

    End Sub

    Sub Inladen_Tekeningen_retourgevraagd()

        Dim cmd As SqlCommand
        con = New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)

        Dim Standdatum As Date = DateTimePicker1.Value
        ' Requires a selection in the login form's combo box, since ToString is called on
        ' SelectedValue.
        Dim Werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

        cmd = New SqlCommand("SelectieTekeningRetourgevraagd3", con)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@Standdatum", Standdatum)
        cmd.Parameters.AddWithValue("@Werknummer", Werknummer)

        da = New SqlDataAdapter
        da.SelectCommand = cmd
        ' Emptying the rows first keeps repeated loads after date changes from piling up duplicate
        ' rows.
        ds.Clear()
        ' Fill opens the closed connection itself and closes it again afterwards, which is why the
        ' button handler checks State before opening it.
        da.Fill(ds, "TekeningenRetourVraag")

        Me.DataGridView1.AutoGenerateColumns = True
        Me.DataGridView1.DataSource = (ds.Tables("TekeningenRetourvraag"))

        'Alléén de kolommen tonen die in de view te zien zijn
        Me.DataGridView1.Columns("BedrijvenID").Visible = False 'om BedrijvenId te zien moet datagridview zover naar rechts
        Me.DataGridView1.Columns("TekeningID").Visible = False
        Me.DataGridView1.Columns("DatumID").Visible = False
        Me.DataGridView1.Columns("StatusID").Visible = False

    End Sub

    Private Sub FrmPlanning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Inladen_Tekeningen_retourgevraagd()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        Inladen_Tekeningen_retourgevraagd()

    End Sub

    Private Sub BtnInvoerbinnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInvoerbinnen.Click

        Dim Alle_Verzonden_naar As ArrayList = New ArrayList
        Dim Alle_Bedrijfsnaam As ArrayList = New ArrayList
        Dim Alle_Alle_Informatie As ArrayList = New ArrayList
        Dim Alle_Tekeningnummer As ArrayList = New ArrayList
        Dim Alle_TekeningID As ArrayList = New ArrayList
        Dim Alle_Status As ArrayList = New ArrayList
        Dim Alle_DatumID As ArrayList = New ArrayList
        Dim Alle_StatusID As ArrayList = New ArrayList
        Dim Alle_Verzenddatum As ArrayList = New ArrayList
        Dim Ruimte As Integer = 0
        Dim Aantal As Integer
        Dim Verzonden_naar As String
        Dim Tekeningnummer As String = ""
        Dim TekeningID As String = ""
        Dim Status As String = ""
        Dim StatusID As String = ""
        Dim Verzenddatum As String = ""
        Dim Retourdatum As Date
        Dim Bedrijfsnaam As String = ""
        Dim DatumID As String = ""
        Dim Creatie_datum As Date
        Dim Uitspraak_datum As Date
        Dim Einde_Periode As Date
        Dim Revisie As String = ""
        Dim cmd As SqlCommand

        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Verzonden_naar = DataGridView1.Rows(i).Cells(1).Value.ToString
                Tekeningnummer = DataGridView1.Rows(i).Cells(3).Value.ToString
                DatumID = DataGridView1.Rows(i).Cells(7).Value.ToString
                StatusID = DataGridView1.Rows(i).Cells(9).Value.ToString
                ' The value is read as text and turned back into a Date with CDate before it is
                ' stored for @Verzenddatum.
                Verzenddatum = CStr(DataGridView1.Rows(i).Cells(12).Value)
                Alle_Verzonden_naar.Add(Verzonden_naar)
                Alle_Tekeningnummer.Add(Tekeningnummer)
                Alle_DatumID.Add(DatumID)
                Alle_StatusID.Add(StatusID)
                'CDate toegevoegd
                Alle_Verzenddatum.Add(CDate(Verzenddatum))

            End If
        Next i

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' For example, if two rows are ticked, Aantal is 2 and the procedure runs twice, with i at
        ' 0 and 1 indexing the same position in each list.
        Aantal = Alle_Tekeningnummer.Count

        cmd = New SqlCommand("UpdateVerzonden2", con)
        cmd.CommandType = CommandType.StoredProcedure
        da.UpdateCommand = cmd


        For i = 0 To Aantal - 1

            cmd.Parameters.AddWithValue("@Verzonden_naar", Alle_Verzonden_naar(i))
            ' Every ticked row gets the same return date, the date part of DateTimePicker2 without
            ' its time.
            cmd.Parameters.AddWithValue("@Retourdatum", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@TekeningID", Alle_Tekeningnummer.Item(i))
            cmd.Parameters.AddWithValue("@DatumID", Alle_DatumID.Item(i))
            cmd.Parameters.AddWithValue("@StatusID", Alle_StatusID.Item(i))
            cmd.Parameters.AddWithValue("@Verzenddatum", Alle_Verzenddatum.Item(i))
            cmd.ExecuteNonQuery()
            ' Clearing lets the same command be reused, because the next AddWithValue would
            ' otherwise add a second parameter with the same name.
            cmd.Parameters.Clear()

        Next i

        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        ' Cell edits cannot be saved through UpdateVerzonden2, and the reload below drops them anyway.
        ds.RejectChanges()
        da.Update(ds, "TekeningenRetourVraag")
        ' Reloading refills the grid from the database, so the rows just updated show their stored
        ' state.
        Inladen_Tekeningen_retourgevraagd()

    End Sub
End Class
