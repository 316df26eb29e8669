Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class Bedrijven
    Dim objdataset As New DataSet
    Private mobjBindingsource As New BindingSource
    Private Sub DataGridViewVerversen()
        ' The adapter opens and closes the connection itself during Fill.
        Dim connectionString As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
        Dim selectSQL As String = "SELECT BedrijvenID, Bedrijfsnaam, Plaats, Adres, [Postcode 1], Postbus, [Postcode 2], Telefoon, Fax" & _
                                 " from Bedrijven ORDER BY Bedrijfsnaam"
        selectSQL.ToString()
        Dim objAdapter As SqlDataAdapter = New SqlDataAdapter(selectSQL, connectionString)
        ' Fill adds rows to an existing table, so the table is emptied first; otherwise every
        ' refresh would append a second copy of the list.
        If objdataset.Tables.Contains("Bedrijventabel") Then
            objdataset.Tables("Bedrijventabel").Clear()
        End If
        objAdapter.Fill(objdataset, "Bedrijventabel")
        Me.mobjBindingsource.DataSource = objdataset.Tables("Bedrijventabel")
        ' The grid generates its columns when the data source is set, so BedrijvenID can only be
        ' hidden after this line. Hidden, it still carries the id that edit and delete read.
        Me.DgrBedrijven.DataSource = mobjBindingsource
        'Visibility verbergen van de primary key is nie'
        Me.DgrBedrijven.Columns("BedrijvenID").Visible = False
    End Sub
    'Voor inlaadmoment'
    Private Sub Bedrijven_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridViewVerversen()
    End Sub

    Private Sub BtnEerste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEerste.Click
        'Positie in de dataview'
        mobjBindingsource.MoveFirst()
    End Sub

    Private Sub Btnvorige_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnvorige.Click
        'Positie in de dataview'
        mobjBindingsource.MovePrevious()
    End Sub

    Private Sub BtnVolgende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVolgende.Click
        'Positie in de dataview'
        mobjBindingsource.MoveNext()
    End Sub

    Private Sub BtnLaatste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLaatste.Click
        'Positie in de dataview'
        mobjBindingsource.MoveLast()
    End Sub

    Private Sub BtnNieuw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNieuw.Click
        'Schermwaarden doorgeven aan bedrijvenscherm'
        FrmBedrijf.SchermTonen(0)
        ' The grid is only reloaded after OK, so a cancelled dialog keeps the current list and
        ' position.
        If FrmBedrijf.DialogResult = Windows.Forms.DialogResult.OK Then
            DataGridViewVerversen()
        End If
    End Sub

    Private Sub BtnWijzigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWijzigen.Click
        'Vergelijken of de rij die gekozen is, geen lege rij is'
        If IsNothing(DgrBedrijven.CurrentRow) = False Then
            FrmBedrijf.SchermTonen(CInt(DgrBedrijven.CurrentRow.Cells("BedrijvenID").Value))
            'Vergelijken of de gebruiker op 'ok' heeft gedrukt. 
            If FrmBedrijf.DialogResult = Windows.Forms.DialogResult.OK Then
                DataGridViewVerversen()
            End If
        End If
    End Sub
    Private Sub Bedrijfverwijderen()
        'Informatie meegeven aan Bedrijfscherm'
        Dim objCommand As New SqlClient.SqlCommand
        Dim BedrijfsId As Integer
        If IsNothing(DgrBedrijven.CurrentRow) = False Then
            'Kijken met welke klant met welke id je bezig bent -> je geeft de waarde terug die verkregen is uit je vorige klik(je kiest nl een klant uit een rij)'
            BedrijfsId = CInt(DgrBedrijven.CurrentRow.Cells("BedrijvenID").Value)
            Dim bericht As String = "Weet U zeker dat u deze klant wilt verwijderen?"
            If MsgBox(bericht, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            With objCommand

                'Zaken die voor de query nodig zijn'
                .Connection = New SqlClient.SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
                'Query van verwijderen in de sqlserver'
                .CommandText = "DELETE FROM Bedrijven Where BedrijvenID= " & CStr(BedrijfsId)
                .Connection.Open()
                .ExecuteNonQuery()
                .Connection.Dispose()
            End With

            'Verversen van de grid'
            DataGridViewVerversen()
        End If
    End Sub
    Private Sub BtnVerwijderen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerwijderen.Click
        'Verwijderingsected'
        Bedrijfverwijderen()
    End Sub

    Private Sub BtnContacten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnContacten.Click
        ' The form is hidden rather than closed, so it keeps its state when shown again.
        Me.Visible = False
        FrmContacten.Show()
    End Sub

    Private Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub

    Private Sub ContactenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ContactenBindingSource.EndEdit()
        Me.ContactenTableAdapter.Update(Me.DocRegData2DataSet.Contacten)
    End Sub
    Private Sub BtnZoek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZoek.Click

        Dim zoeknaam As String = Me.TxtZoek.Text

        Dim objView As New DataView
        objView.Table = objdataset.Tables(0)
        DgrBedrijven.AutoGenerateColumns = True
        ' From here on the grid shows this view instead of mobjBindingsource, and the navigation
        ' buttons still move mobjBindingsource until DataGridViewVerversen binds the grid again.
        DgrBedrijven.DataSource = objView
        ' Single quotes are doubled to fit inside the filter literal, so O'Neil becomes 'O''Neil'.
        ' An empty box gives '%%', which matches every non-null name.
        objView.RowFilter = "Bedrijfsnaam LIKE '%" & zoeknaam.Replace("'", "''") & "%'"

    End Sub

    Private Sub BtnPrintBedrijven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintBedrijven.Click
        Dim objMis As Object = Type.Missing
        Dim objApp As New Excel.Application
        Dim objBook As Excel.Workbook = objApp.Workbooks.Add(objMis) 'objMis toegevoegd als 'optional value'.
        ' This lookup only works when the new workbook's first sheet is named Blad1.
        Dim objSheet As Excel.Worksheet = CType(objBook.Sheets("Blad1"), Excel.Worksheet)

        'Hoofdings'
        objSheet.Range("A1:H1", objMis).Font.Bold = True
        'Headers'
        objSheet.Range("A1", objMis).Value = "Bedrijfsnaam"
        objSheet.Range("B1", objMis).Value = "Plaats"
        objSheet.Range("C1", objMis).Value = "Adres"
        objSheet.Range("D1", objMis).Value = "Postcode1"
        objSheet.Range("E1", objMis).Value = "Postbus"
        objSheet.Range("F1", objMis).Value = "Postcode2"
        objSheet.Range("G1", objMis).Value = "Telefoon"
        objSheet.Range("H1", objMis).Value = "Fax"

        ' Loopen door elke rij in DataGridView.'

        For i As Integer = 0 To DgrBedrijven.RowCount - 1
            For j As Integer = 1 To DgrBedrijven.ColumnCount - 1
                ' Row 1 holds the headers and Excel counts from 1; column 0 is the hidden BedrijvenID,
                ' so grid cell (0,1), the first Bedrijfsnaam, lands in A2.
                objSheet.Cells(i + 2, j) = DgrBedrijven.Item(j, i).Value.ToString
            Next
        Next

        ' Autofit runs after all values are written so the widths match the data.
        objSheet.UsedRange.Columns.AutoFit()

        Dim datumstr As String = CStr(My.Computer.Clock.LocalTime.Date)
        ' A space separates hour and minute because a colon is not allowed in Windows file names.
        ' 14:05 becomes "14 5", with no leading zero.
        Dim timestr As String = My.Computer.Clock.LocalTime.Hour & " " & My.Computer.Clock.LocalTime.Minute
        'Directorynaam moet gelijk zijn aan degene die in het frmInlogschermprogramma een waarde toegekend heeft aan txtProjectdir
        Dim directorystring As String = FrmInlogscherm.txtProjectdir.Text & "\Bedrijvenlijst\"
        Dim bestandsnaam As String = "Bedrijvenlijst " & datumstr & " " & timestr & ".xls"
        'Nu controleren of de directory waarmee we werken bestaat.
        If System.IO.Directory.Exists(directorystring) Then
            ' Format 56 is the Excel 97-2003 workbook format, matching the .xls extension.
            objSheet.SaveAs(directorystring & bestandsnaam, 56)
        Else
            ' The folder is created first so the save has a place to write.
            System.IO.Directory.CreateDirectory(directorystring)
            objSheet.SaveAs(directorystring & bestandsnaam, 56)
        End If

        objApp.Visible = True
        objSheet.Activate()


    End Sub
End Class
