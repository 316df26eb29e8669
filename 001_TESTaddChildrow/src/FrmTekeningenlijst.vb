' Shows the drawing list for the job number chosen on the login form, and exports it to Excel
' workbooks built from a template next to the executable. On load, a stored procedure fills a
' dataset table that is bound to the grid. One button saves a copy of the template with header
' fields filled in, then has SQL Server append the database rows to its second sheet through
' OPENROWSET. Another button writes the grid cells into the first sheet and leaves Excel open.
' Both exports save to a Tekeningenlijst folder under the project directory, which is created if
' it is missing, and release COM references through a shared helper.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Word
Imports System.IO


Public Class FrmTekeningenlijst

    'define global variables         
    Private strconnectionstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
    ''' <summary>
    ''' The grid fill and the Excel insert share this one connection, and each opens and closes it
    ''' around its own work.
    ''' </summary>
    Private objconnection As New SqlConnection(strconnectionstring)
    Public objdataAdapterlijst As New SqlDataAdapter
    Private objdataset As New DataSet


    Public Sub FrmTekeningenlijst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        vullen_tekeningenlijst()

    End Sub

    Public Sub vullen_tekeningenlijst()
        Dim objcommand As SqlCommand
        Dim strwerknummer As String

        ' Reset drops the previous table, so a repeated fill builds it again instead of adding the
        ' same rows a second time.
        objdataset.Reset()
        ' A job number must be selected on the login form, because its value becomes @Werknummer
        ' for the stored procedure.
        strwerknummer = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        objcommand = New SqlCommand("Vullen_Tekeningenlijst7", objconnection)
        objcommand.CommandType = CommandType.StoredProcedure
        objcommand.Parameters.AddWithValue("@Werknummer", strwerknummer)
        objdataAdapterlijst.SelectCommand = objcommand
        ' Fill opens the shared connection and closes it again, also when it fails.
        objdataAdapterlijst.Fill(objdataset, "Tekeningenlijst")
        TekeningenlijstDataGridView.AutoGenerateColumns = True
        TekeningenlijstDataGridView.DataSource = objdataset.Tables("Tekeningenlijst")


    End Sub

    Dim wb As Excel.Workbook

    'print tekeningenlijst in Excel 
    Sub BtnPrintTekeningenlijst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintTekeningenlijst.Click
        Dim app As New Excel.Application
        ' Adding with the template path creates a new unsaved workbook based on the template, and
        ' the template file itself is left unchanged.
        wb = app.Workbooks.Add(AppDomain.CurrentDomain.BaseDirectory + "\tekeningenlijst1.xls")

        Dim datum As String
        Dim tijd As String
        Dim dir As String
        Dim fn As String
        Dim Excelquery As String
        Dim cmdSpecial As SqlCommand
        Dim wsl As Excel.Worksheet = wb.Worksheets("Blad2")
        Dim blad As Excel.Worksheet = wb.Worksheets("Blad1")

        blad.Range("B3").Value = FrmInlogscherm.WerkomschrijvingTextBox.Text
        blad.Range("B4").Value = FrmInlogscherm.PlaatsTextBox.Text
        blad.Range("B5").Value = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

        blad.Range("E4").Value = FrmInlogscherm.ArchitectTextBox.Text
        blad.Range("E5").Value = FrmInlogscherm.ConstructeurTextBox.Text

        datum = My.Computer.Clock.LocalTime.Date

        ' Hour and minute are joined without padding, so 9:05 gives "9 5" in the file name.
        tijd = My.Computer.Clock.LocalTime.Hour & " " & My.Computer.Clock.LocalTime.Minute

        dir = FrmInlogscherm.txtProjectdir.Text + "\Tekeningenlijst\"

        fn = "Tekeninglijst " + FrmInlogscherm.CmbWerknummer.Text + " " + datum + " " + tijd + ".xls"

        If (System.IO.Directory.Exists(dir)) Then

            wb.SaveAs(dir + fn, , , , , , Excel.XlSaveAsAccessMode.xlExclusive, , , , , )

        Else

            System.IO.Directory.CreateDirectory(dir)
            wb.SaveAs(dir + fn, , , , , , Excel.XlSaveAsAccessMode.xlExclusive, , , , , )

        End If

        ' The workbook is closed and Excel quit before the insert below, so the saved file is on
        ' disk and no longer open in Excel when SQL Server reads it.
        wb.Close()
        releaseObject(wsl)
        releaseObject(blad)
        releaseObject(wb)
        app.Quit()
        releaseObject(app)


        cmdSpecial = New SqlCommand
        cmdSpecial.CommandType = CommandType.Text

        ' Single quotes in the path are doubled so the path stays inside the OPENROWSET string
        ' literal. HDR=Yes treats row 1 of blad2 as headers, the 14 selected columns map onto A to
        ' N, and INSERT…SELECT appends all rows of dbo.Tekeningenlijst.
        Excelquery = "insert into openrowset('microsoft.jet.oledb.4.0','excel 8.0;HDR=Yes;database=" + (dir + fn).Replace("'", "''") + "','select Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status FROM [blad2$A1:N2]')" + _
                               "Select Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status FROM dbo.Tekeningenlijst"

        objconnection.Open()

        Try
            With cmdSpecial
                .CommandText = Excelquery
                .Connection = objconnection
                ' The insert returns no result set, so the reader only serves to run the
                ' statement.
                .ExecuteReader()
            End With
            cmdSpecial = Nothing
        Finally
            objconnection.Close()
        End Try

    End Sub
    Sub BtnHoofdmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHoofdmenu.Click

        'Sluiten menu Tekeningenlijst,naar Hoofdmenu
        Me.Visible = False
        ' The form is hidden rather than closed, and Load does not run again, so the grid keeps
        ' its data when the form is shown again.
        FrmHoofdmenu.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim Bestand As Object
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWb As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWs As Excel.Worksheet
        Dim row, col As Integer
        Dim fn As String

        Bestand = System.Reflection.Missing.Value

        xlWb = xlApp.Workbooks.Add(AppDomain.CurrentDomain.BaseDirectory + "\tekeningenlijst1.xls")
        xlWs = xlWb.Sheets("Blad1")

            xlWs.Range("B3").Value = FrmInlogscherm.WerkomschrijvingTextBox.Text
            xlWs.Range("B4").Value = FrmInlogscherm.PlaatsTextBox.Text
            xlWs.Range("B5").Value = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString

            xlWs.Range("E4").Value = FrmInlogscherm.ArchitectTextBox.Text
            xlWs.Range("E5").Value = FrmInlogscherm.ConstructeurTextBox.Text

        ' Grid cell (col, row) goes to sheet row row+10 and column col+1, so for example row 2,
        ' column 3 lands in D12 and the data starts at A10, below the header cells.
        For row = 0 To TekeningenlijstDataGridView.RowCount - 1
            For col = 0 To TekeningenlijstDataGridView.ColumnCount - 1

                xlWs.Cells(row + 10, col + 1) = TekeningenlijstDataGridView.Item(col, row).Value.ToString

            Next
        Next
        xlWs.UsedRange.Columns.AutoFit()

        Dim datum As String
        Dim tijd As String
        Dim dir As String

        datum = My.Computer.Clock.LocalTime.Date

        tijd = My.Computer.Clock.LocalTime.Hour & " " & My.Computer.Clock.LocalTime.Minute

        dir = FrmInlogscherm.txtProjectdir.Text + "\Tekeningenlijst\"
        fn = "Tekeninglijst " + FrmInlogscherm.CmbWerknummer.Text + " " + datum + " " + tijd + ".xls"
        If (System.IO.Directory.Exists(dir)) Then
            ' Saving through the sheet writes the whole workbook to the path.
            xlWs.SaveAs(dir + fn)
        Else
            System.IO.Directory.CreateDirectory(dir)


            xlWs.SaveAs(dir + fn)
        End If

        ' Excel is made visible and left running for the user, and the releases below drop only
        ' this program's references.
        xlApp.Visible = True
        xlWs.Activate()

        releaseObject(xlApp)
        releaseObject(xlWb)
        releaseObject(xlWs)
    End Sub
    ''' <summary>
    ''' Releases a COM wrapper and forces a garbage collection on every call, including when the
    ''' release throws, whose exception is swallowed.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        'release objects and allocated memory
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
