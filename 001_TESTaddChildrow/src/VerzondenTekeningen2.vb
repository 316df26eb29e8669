Imports System.Data.SqlClient
Public Class VerzondenTekeningen2

    Private Sub BtnFrmHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFrmHoofdmenu.Click
        ' Hidden, not closed, so if this instance is shown again Load does not rerun and the
        ' drawings stay those of the first project.
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub

    Private Sub VerzondenTekeningen2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Volg(Me.FKDatumsTekeningenBindingSource, Me.DocRegData2DataSet.Datums, Me.FKTekeningenBedrijvenBindingSource, "TekeningID")
        Volg(Me.FKStatusDatumsBindingSource, Me.DocRegData2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        Volg(Me.StatusBindingSource, Me.DocRegData2DataSet.Status, Me.FKDatumsTekeningenBindingSource, "DatumID")
        VolgPositie(Me)
        Me.StatusTableAdapter.Fill(Me.Docregdata2DataSet.Status)
        Me.DatumsTableAdapter.Fill(Me.Docregdata2DataSet.Datums)

        ' A project must be chosen on the login form; with none, SelectedValue is Nothing and
        ' ToString throws.
        Dim werknr As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Me.TekeningenTableAdapter.FillBy(Me.Docregdata2DataSet.Tekeningen, werknr)
        Me.BedrijvenTableAdapter.Fill(Me.Docregdata2DataSet.Bedrijven)

    End Sub

    Private Sub BtnVerzondenNaar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerzondenNaar.Click
        Call Dataverversen()
    End Sub

    Private Sub Dataverversen()

        ' SelectedValue is an Object converted implicitly; with no company chosen it is Nothing
        ' and becomes 0, so @BedrID is sent as 0.
        Dim bedrijvenID As Integer
        Dim connectionstring = My.Settings.Docregdata2ConnectionString

        Dim conne As New SqlConnection(connectionstring)

        ''bedrijvenidID is de selected waarde uit de combobox dus een bedrijf wordt geselecteerd en die wordt gekoppeld aan id
        bedrijvenID = BedrijfsnaamComboBox.SelectedValue

        Dim Werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

        Dim cmdet As New SqlCommand
        cmdet.CommandText = "selectieverzonden2"
        cmdet.CommandType = CommandType.StoredProcedure
        cmdet.Connection = conne


        Try
            conne.Open()

            cmdet.Parameters.AddWithValue("@BedrID", bedrijvenID)

            cmdet.Parameters.AddWithValue("@Werknummer", Werknummer)

            cmdet.ExecuteReader()
        Finally
            conne.Close()
        End Try

        '*** get de gegevens en plaats ze in de dataschaduw grid (werking zie veel voorkomfrij formulier
        ' Dataadapter vul de tabel met geretourneerde gegevens van de commando

        Dim da = New SqlDataAdapter
        Dim tekeningen = New DataSet

        ' Fill runs the same command again with its parameters, opening and closing the connection
        ' itself since it is closed here.
        da.SelectCommand = cmdet  ' vl om te ontvagen
        da.Fill(tekeningen, "VerzondenTekeningen")  ' aantal regels
        DgrVerzondenTekeningen.DataSource = tekeningen.Tables("VerzondenTekeningen")  'value toekennen zie name bron stored procedure 

        DgrVerzondenTekeningen.AutoGenerateColumns = True
        ' The result must hold columns named Werknr and Verzonden naar, or Columns returns Nothing
        ' and this line throws.
        DgrVerzondenTekeningen.Columns("Werknr").Visible = False
        DgrVerzondenTekeningen.Columns("Verzonden naar").Visible = False


    End Sub

    Private Sub BtnOntvangenBedrijven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOntvangenBedrijven.Click
        Dim connectionstring = My.Settings.Docregdata2ConnectionString

        Dim conne As New SqlConnection(connectionstring)

        Dim Werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        Dim tekeningID As Integer

        tekeningID = NaamComboBox.SelectedValue

        ' These lists hold only the dates of the chosen drawing and the statuses of the chosen
        ' date; an empty list sends its ID as 0.
        Dim datumID As Integer = DatumComboBox.SelectedValue
        Dim StatusID As Integer = StatusNaamComboBox.SelectedValue

        Dim cmdet As New SqlCommand
        cmdet.CommandText = "GetVerzondenNaarTekeningen3"
        cmdet.CommandType = CommandType.StoredProcedure
        cmdet.Connection = conne

        Try
            conne.Open()

            ' ommand paramaters zijn hetzefde als de parameters in de query

            cmdet.Parameters.AddWithValue("@TekeningID", tekeningID)
            cmdet.Parameters.AddWithValue("@DatumID", datumID)
            cmdet.Parameters.AddWithValue("@StatusID", StatusID)
            cmdet.Parameters.AddWithValue("@Werknummer", Werknummer)
            cmdet.ExecuteReader()
        Finally
            conne.Close()
        End Try

        '*** get de gegevens en plaats ze in de dataschaduw grid (werking zie veel voorkomfrij formulier
        ' Dataadapter vul de tabel met geretourneerde gegevens van de commando

        Dim da = New SqlDataAdapter
        Dim ontvangenTekeningen = New DataSet

        da.SelectCommand = cmdet  ' vl om te ontvagen
        da.Fill(ontvangenTekeningen, "OntvangenBedrijven")  ' aantal regels
        DgrVerzondenTekeningen.DataSource = ontvangenTekeningen.Tables("OntvangenBedrijven")  'value toekennen zie name bron stored procedure 

        DgrVerzondenTekeningen.AutoGenerateColumns = True

    End Sub

End Class
