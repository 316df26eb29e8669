' Lets the user pick drawings for the current work number from a grid, builds a Word cover letter
' that lists them, saves it under the project folder and records every sent drawing in the
' database. Load fills the lookup tables and the grid. BtnTekeningenOpslaan copies the checked
' grid rows into form-level ArrayLists. BtnVerzendBrief shows that selection in a dialog and,
' unless it is cancelled, Geleidebrief writes the letter and the database rows. The lists keep
' their contents across clicks until the dialog is cancelled or BtnSelectieWissen runs, so saving
' the same checked rows twice lists them twice.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports TESTaddChildrow.Docregdata2DataSet


Public Class FrmVerzendbrief

    ''' <summary>
    ''' Marker texts for the four checkboxes; Geleidebrief fills them just before writing them into
    ''' the letter.
    ''' </summary>
    Dim strTerInformatie As String = ""
    Dim strTerControle As String = ""
    Dim strGecontroleerd As String = ""
    Dim strVoorUitvoering As String = ""
    ''' <summary>
    ''' Geleidebrief repoints orange at one paragraph after another while it builds the letter in
    ''' oDoc.
    ''' </summary>
    Dim oWord As Word.Application
    Dim oDoc As Word.Document
    Dim orange As Word.Range

    Dim oword2 As Word.Application
    Dim odoc2 As Word.Document
    Dim rangetekeningen As Word.Range

    'Declareer array lists
    Dim arraylist_Tekeningen As New ArrayList
    ''' <summary>
    ''' Index i of each Verzonden list belongs to the same selected grid row. arraylist_Tekeningen
    ''' instead holds four flat entries per row (bladnummer, naam, datum, status), which is the
    ''' order Geleidebrief writes them into the table.
    ''' </summary>
    Dim arraylist_Verzonden_TekID As New ArrayList
    Dim arraylist_Verzonden_DatumID As New ArrayList
    Dim arraylist_Verzonden_StatusID As New ArrayList
    Dim arraylist_Verzonden_Naam As New ArrayList
    Dim arraylist_Verzonden_Bladnummer As New ArrayList
    Dim arraylist_Verzonden_Datum As New ArrayList
    Dim arraylist_Verzonden_Status As New ArrayList

    Dim strVerzonden_Bladnummers As String = "" '- Voor dialogbox "Verzonden tekeningen"

    Dim tblTekeningen As Word.Table

    ''' <summary>
    ''' 1900-01-01 is the "no return date" value; the checks compare against 1902, so any date the
    ''' picker sets after 1902 counts as a return date. Day and month are both 01, so the literal
    ''' reads the same in day-month and month-day cultures.
    ''' </summary>
    Dim retourdatum As Date = "01-01-1900"
    Dim sqldatenull As System.Data.SqlTypes.SqlDateTime
    Dim objcommandVerzonden As SqlCommand
    ''' <summary>
    ''' x holds the number of selected bladnummers from the last dialog, so later clears know how
    ''' many entries of array1 to wipe.
    ''' </summary>
    Dim x As Integer
    Dim array1(x) As String
    ''' <summary>
    ''' Read once, when the form instance is created. vullen_datagridview and Button1 use this
    ''' snapshot, while Load, refill_datasetTable and Geleidebrief read the combo again each time.
    ''' </summary>
    Dim werknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
    Dim strconnectionstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
    ''' <summary>
    ''' Shared by every adapter fill of the grid; the inserts in Geleidebrief open their own
    ''' connection instead.
    ''' </summary>
    Public objconnection As New SqlConnection(strconnectionstring)
    Public objdataAdapter As New SqlDataAdapter
    Public objdatasetTekeningen As New DataSet
    Public objbindingsource As New BindingSource
    Public dvTekeningen As DataView

    ''' <summary>
    ''' Fills the typed lookup tables behind the company and contact combos, then loads the grid.
    ''' </summary>
    Private Sub FrmVerzendbrief_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VolgPositie(Me)
        Me.ContactenTableAdapter.Fill(Me.DocRegData2DataSet.Contacten)
        Me.BedrijvenTableAdapter.Fill(Me.DocRegData2DataSet.Bedrijven)

        Dim strWerknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        ' This typed Tekeningen table is filtered by work number. The grid itself comes from the
        ' untyped objdatasetTekeningen that vullen_datagridview fills.
        Me.TekeningenTableAdapter.FillBy(Me.DocRegData2DataSet.Tekeningen, strWerknummer)
        vullen_datagridview()
    End Sub

    'Deze sub bij 1ste laden form en bij refresh
    Public Sub vullen_datagridview()

        ' The procedure must return the columns hidden below and keep the cell order that
        ' BtnTekeningenOpslaan reads by index (0 checkbox, 2 TekeningID, 3 bladnummer, 4 naam, 5
        ' datum, 6 DatumID, 7 status, 8 StatusID).
        Dim objsqlcommand As New SqlCommand("GetBladnummerNaamTekening5", objconnection) 'Query: alle gewenste gegevens visualiseren in datagridview
        objsqlcommand.CommandType = CommandType.StoredProcedure
        objsqlcommand.Parameters.AddWithValue("@Werknummer", werknummer)
        objdataAdapter.SelectCommand = objsqlcommand
        ' Clear removes the rows but keeps the table schema, so the next Fill refreshes
        ' "Tekeningenbedrijven" instead of adding the same rows again.
        objdatasetTekeningen.Clear()
        ' Fill opens the shared connection and closes it again, also when it fails.
        objdataAdapter.Fill(objdatasetTekeningen, "Tekeningenbedrijven")
        objbindingsource.DataSource = objdatasetTekeningen.Tables("Tekeningenbedrijven")
        TekVanBedrijvenDataGridView.AutoGenerateColumns = True
        TekVanBedrijvenDataGridView.DataSource = objbindingsource
        ' Columns is looked up by name; if the procedure stops returning one of these columns, the
        ' lookup gives Nothing and setting Visible throws.
        TekVanBedrijvenDataGridView.Columns("BedrijvenID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("TekeningID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("DatumID").Visible = False   '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("StatusID").Visible = False   '- Deze kolom niet tonen in datagrid
    End Sub

    ''' <summary>
    ''' Reloads the full table first so the filter runs on current data.
    ''' </summary>
    Private Sub BtnTekeningenBedrijf_Click(sender As System.Object, e As System.EventArgs) Handles BtnTekeningenBedrijf.Click
        vullen_datagridview()
        Dim strBedrijf1 As String = CStr(BedrijfsnaamComboBox.SelectedValue)
        Dim dv As DataView = New DataView(objdatasetTekeningen.Tables("Tekeningenbedrijven"))
        ' For a selected company with ID 5 the filter becomes "BedrijvenID=5". With nothing
        ' selected the expression ends in "=" and is not a valid filter.
        dv.RowFilter = "BedrijvenID=" & strBedrijf1 '- Door deze dim wordt het bedrijf zichtbaar dat is geselecteerd bij "BedrijfsnaamComboBox"
        TekVanBedrijvenDataGridView.AutoGenerateColumns = True
        ' The grid is bound to this DataView directly, so objbindingsource still points at the
        ' unfiltered table.
        TekVanBedrijvenDataGridView.DataSource = dv
        TekVanBedrijvenDataGridView.Columns("BedrijvenID").Visible = False  '- Deze kolom niet tonen 
        TekVanBedrijvenDataGridView.Columns("TekeningID").Visible = False  '- Deze kolom niet tonen
    End Sub

    'Deze sub na het invullen van de tekeningen in form <Nieuwe tekening>
    Public Sub refill_datasetTable()
        ' Reset drops the tables and their schema, unlike Clear in vullen_datagridview, so Fill
        ' rebuilds the table from whatever columns GetBladnummerNaamTekening4 returns.
        objdatasetTekeningen.Reset()

        Dim objsqlcommand As New SqlCommand("GetBladnummerNaamTekening4", objconnection) 'Query: alle gewenste gegevens visualiseren in datagridview
        objsqlcommand.CommandType = CommandType.StoredProcedure
        Dim strWerknummer As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString
        objsqlcommand.Parameters.AddWithValue("@Werknummer", strWerknummer)
        objdataAdapter.SelectCommand = objsqlcommand
        objdataAdapter.Fill(objdatasetTekeningen, "Tekeningenbedrijven")
        objbindingsource.DataSource = objdatasetTekeningen.Tables("Tekeningenbedrijven")
        TekVanBedrijvenDataGridView.AutoGenerateColumns = True
        TekVanBedrijvenDataGridView.DataSource = objbindingsource
        TekVanBedrijvenDataGridView.Columns("BedrijvenID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("TekeningID").Visible = False  '- Deze kolom niet tonen in datagrid
    End Sub

    ''' <summary>
    ''' Shows every row already loaded in the table without querying the database again.
    ''' </summary>
    Private Sub BtnAlleTekeningen_Click(sender As System.Object, e As System.EventArgs) Handles BtnAlleTekeningen.Click
        Dim dv As New DataView(objdatasetTekeningen.Tables("Tekeningenbedrijven"))
        TekVanBedrijvenDataGridView.AutoGenerateColumns = True
        TekVanBedrijvenDataGridView.DataSource = dv
        TekVanBedrijvenDataGridView.Columns("BedrijvenID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("TekeningID").Visible = False  '- Deze kolom niet tonen in datagrid
    End Sub

    Private Sub BtnTekeningenOpslaan_Click(sender As System.Object, e As System.EventArgs) Handles BtnTekeningenOpslaan.Click
        Dim strSelectie_BladnrTeken As String = ""
        Dim strSelectie_BladnrTeken_Text As String = ""
        Dim strSelectie_TekeningNaam As String = ""
        Dim strSelectie_TekeningDatum As String = ""
        Dim strSelectie_TekeningStatus As String = ""
        Dim strSelectie_TekeningID As String = ""
        Dim strSelectie_DatumID As String = ""
        Dim strSelectie_StatusID As String = ""
        Dim arraylist_Bladnr_opgeslagen As New ArrayList
        Dim pos1 As Integer = 0
        ' Last row index. The loop visits every grid row, including rows hidden by no filter
        ' because the grid only holds rows of its current source.
        Dim aantalrijen As Integer = TekVanBedrijvenDataGridView.RowCount - 1
        For pos1 = pos1 To aantalrijen
            ' Column 0 is the checkbox; only checked rows are copied. The cell values are Object,
            ' so the comparison and CStr rely on late-bound conversion.
            If TekVanBedrijvenDataGridView.Rows(pos1).Cells(0).Value = True Then
                strSelectie_TekeningID = CStr(TekVanBedrijvenDataGridView.Rows(pos1).Cells(2).Value) 'Tekening_ID
                strSelectie_BladnrTeken = TekVanBedrijvenDataGridView.Rows(pos1).Cells(3).Value.ToString 'Bladnrtekening
                strSelectie_TekeningNaam = TekVanBedrijvenDataGridView.Rows(pos1).Cells(4).Value.ToString
                strSelectie_TekeningDatum = TekVanBedrijvenDataGridView.Rows(pos1).Cells(5).Value.ToString
                strSelectie_DatumID = TekVanBedrijvenDataGridView.Rows(pos1).Cells(6).Value.ToString
                strSelectie_TekeningStatus = TekVanBedrijvenDataGridView.Rows(pos1).Cells(7).Value.ToString 'Tekeningstatus
                strSelectie_StatusID = TekVanBedrijvenDataGridView.Rows(pos1).Cells(8).Value.ToString '- StatusID van de rij
                ' Four entries per row, in the order of the table columns in Geleidebrief. The
                ' date goes in as a Date, so Word later receives its string form in the current
                ' culture.
                arraylist_Tekeningen.Add(strSelectie_BladnrTeken)
                arraylist_Tekeningen.Add(strSelectie_TekeningNaam)
                arraylist_Tekeningen.Add(CDate(strSelectie_TekeningDatum))
                arraylist_Tekeningen.Add(strSelectie_TekeningStatus)

                ' Appends rather than replaces, so each click adds the checked rows again at the
                ' same index in all seven lists.
                arraylist_Verzonden_TekID.Add(strSelectie_TekeningID)
                arraylist_Verzonden_DatumID.Add(strSelectie_DatumID)
                arraylist_Verzonden_StatusID.Add(strSelectie_StatusID)
                arraylist_Verzonden_Naam.Add(strSelectie_TekeningNaam)
                arraylist_Verzonden_Bladnummer.Add(strSelectie_BladnrTeken)
                arraylist_Verzonden_Datum.Add(strSelectie_TekeningDatum)
                arraylist_Verzonden_Status.Add(strSelectie_TekeningStatus)
            End If
        Next
    End Sub

    Private Sub Dialogbox_opgeslagen_tekeningen()
        x = arraylist_Verzonden_Bladnummer.Count
        ' ToArray with a String type returns a String array, which String.Join needs. Array1 is
        ' replaced by this new array of length x.
        array1 = arraylist_Verzonden_Bladnummer.ToArray(GetType(String))
        ' For bladnummers "A01" and "A02" the dialog shows "A01 ; A02".
        strVerzonden_Bladnummers = String.Join(" ; ", array1) '- Dit zijn de waarden die in de Dialogbox komen te staan
        DialogSelectieTekeningen.TxtSelectieTekeningen.Text = strVerzonden_Bladnummers
        DialogSelectieTekeningen.ShowDialog()
        ' Closing the modal dialog with its window button also gives Cancel. Any other result goes
        ' on to build and send the letter.
        Dim resultaatdialoog As DialogResult = DialogSelectieTekeningen.DialogResult
        If resultaatdialoog = DialogResult.Cancel Then
            '- Deze arraylists leegmaken!!!
            arraylist_Tekeningen.Clear()
            arraylist_Verzonden_Naam.Clear()
            arraylist_Verzonden_Bladnummer.Clear()
            arraylist_Verzonden_Datum.Clear()
            arraylist_Verzonden_Status.Clear()
            arraylist_Verzonden_TekID.Clear()
            arraylist_Verzonden_DatumID.Clear()
            arraylist_Verzonden_StatusID.Clear()
            Array.Clear(array1, 0, x)
            MsgBox("Tekeningen gewist!" & Chr(13) & Chr(10) & "Selecteer tekeningen opnieuw!")
        Else
            Call Geleidebrief()
        End If
    End Sub

    ''' <summary>
    ''' The sending flow starts here; the selection must already have been saved with
    ''' BtnTekeningenOpslaan.
    ''' </summary>
    Private Sub BtnVerzendBrief_Click(sender As System.Object, e As System.EventArgs) Handles BtnVerzendBrief.Click
        Call Dialogbox_opgeslagen_tekeningen()
    End Sub

    ''' <summary>
    ''' Builds the letter paragraph by paragraph. Each step takes paragraph n by its index, and the
    ''' InsertParagraphAfter calls create paragraph n+1, so inserting or removing one of them shifts
    ''' every later index. Then the drawings table, the closing text, the save under a free file
    ''' name and the two database passes follow.
    ''' </summary>
    Private Sub Geleidebrief()
        ' Starts a late-bound Word instance and shows it, so the user watches the letter being
        ' built.
        oWord = CreateObject("Word.Application")
        oWord.Visible = True
        ' Documents.Add uses the file as a template: a new document based on it is created and the
        ' template file stays unchanged.
        oDoc = oWord.Documents.Add("C:\Documents and Settings\Gebruiker\My Documents\Verzendbrieven\testbrief2.doc")
        ' Add paragraph with company name.
        orange = oDoc.Range(oDoc.Paragraphs(1).Range.Start, oDoc.Paragraphs(1).Range.End)
        orange.Text = BedrijfsnaamComboBox1.Text

        'Bedrijfsnaam invullen in doc
        orange.InsertParagraphAfter()
        ' Paragraph 2 exists because InsertParagraphAfter on paragraph 1 added it.
        orange = oDoc.Range(oDoc.Paragraphs(2).Range.Start, oDoc.Paragraphs(2).Range.End)
        orange.Text = ContactpersoonComboBox.Text '- Invoegen contactpersoon achter bedrijfsnaam
        orange.InsertParagraphAfter()

        'plaats invullen in doc
        orange = oDoc.Range(oDoc.Paragraphs(3).Range.Start, oDoc.Paragraphs(3).Range.End)
        orange.Text = AdresTextBox.Text '- Invoegen adres of postbus achter contactpersoon
        orange.InsertParagraphAfter()
        orange = oDoc.Range(oDoc.Paragraphs(4).Range.Start, oDoc.Paragraphs(4).Range.End)
        orange.Text = PostcodeTextBox.Text & " " & PlaatsTextBox1.Text
        ' These four inserts after paragraph 4 create paragraphs 5 to 8; 5 to 7 stay blank and the
        ' date goes in 8.
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()

        'Hierna komt de datum, naam reviewer en e-mail
        orange = oDoc.Range(oDoc.Paragraphs(8).Range.Start, oDoc.Paragraphs(8).Range.End)
        ' The date appears in its default string form for the current culture.
        orange.Text = "Datum:" & Chr(9) & Chr(9) & Chr(9) & My.Computer.Clock.LocalTime.Date
        orange.InsertParagraphAfter()
        orange = oDoc.Range(oDoc.Paragraphs(9).Range.Start, oDoc.Paragraphs(9).Range.End)
        orange.Text = "E-mail:" & Chr(9) & Chr(9) & Chr(9) & FrmInlogscherm.E_mailTextBox.Text
        ' Creates paragraphs 10 and 11: 10 stays blank, 11 takes the work description.
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()

        'Werkom . en Werknummer
        orange = oDoc.Range(oDoc.Paragraphs(11).Range.Start, oDoc.Paragraphs(11).Range.End)
        orange.Bold = True
        orange.Font.Size = 12
        orange.Text = "Werk:" & Chr(9) & Chr(9) & Chr(9) & FrmInlogscherm.WerkomschrijvingTextBox.Text
        orange.InsertParagraphAfter()

        orange = oDoc.Range(oDoc.Paragraphs(12).Range.Start, oDoc.Paragraphs(12).Range.End)
        orange.Text = "Werknummer:" & Chr(9) & FrmInlogscherm.CmbWerknummer.SelectedValue.ToString '- werknummer ophalen uit combobox in inlogscherm
        ' Seven inserts after paragraph 12 create 13 to 19; 13 stays blank and 14 and 15 take the
        ' checkbox lines.
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()

        'Reviewing . en Gegevens delen
        If CheckBoxTerInformatie.Checked = True Then
            strTerInformatie = "● Ter Informatie"
        Else
            strTerInformatie = "O Ter Informatie"
        End If

        If CheckBox1TerControle.Checked = True Then
            strTerControle = "● Ter Controle"
        Else
            strTerControle = "O Ter Controle"
        End If

        If CheckBoxGecontroleerd.Checked = True Then
            strGecontroleerd = "● Door ons gecontroleerd"
        Else
            strGecontroleerd = "O Door ons gecontroleerd"
        End If

        If CheckBoxVoorUitvoering.Checked = True Then
            strVoorUitvoering = "● Voor Uitvoering"
        Else
            strVoorUitvoering = "O Voor Uitvoering"
        End If

        orange = oDoc.Range(oDoc.Paragraphs(14).Range.Start, oDoc.Paragraphs(14).Range.End)
        orange.Bold = False
        orange.Font.Size = 10
        orange.Text = strGecontroleerd & Chr(9) & Chr(9) & strTerControle
        orange.InsertParagraphAfter()
        orange = oDoc.Range(oDoc.Paragraphs(15).Range.Start, oDoc.Paragraphs(15).Range.End)
        orange.Bold = False
        orange.Font.Size = 10
        orange.Text = strTerInformatie & Chr(9) & Chr(9) & Chr(9) & strVoorUitvoering
        orange.InsertParagraphAfter()
        ' Creates paragraphs 16 and 17; 17 holds either the return-date line or the table.
        orange.InsertParagraphAfter()

        Dim rangeretourdatum As Word.Range
        ' The string literal is converted to a Date for the comparison. With the default 1900
        ' value no line is written and the table goes into paragraph 17. With a set date the text
        ' takes 17, and the table moves to 19 after two more inserts.
        If retourdatum > "01-01-1902" Then
            orange = oDoc.Range(oDoc.Paragraphs(17).Range.Start, oDoc.Paragraphs(17).Range.End)
            orange.Bold = True
            orange.Font.Size = 10
            orange.Text = "Door u gecontroleerde tekeningen gaarne retour voor: " & retourdatum
            orange.InsertParagraphAfter()
            orange.InsertParagraphAfter()
            rangeretourdatum = oDoc.Range(oDoc.Paragraphs(19).Range.Start, oDoc.Paragraphs(19).Range.End)
        Else
            rangeretourdatum = oDoc.Range(oDoc.Paragraphs(17).Range.Start, oDoc.Paragraphs(17).Range.End)
        End If

        ' Three more empty paragraphs after the range orange last pointed at, so text room remains
        ' after the table position.
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()
        orange.InsertParagraphAfter()

        'Hier begint het tekeningen gedeelte
        Dim TekeningArraylistUBound As Integer = arraylist_Tekeningen.Count
        ' The list always holds four entries per row, so the division is exact. For example, 12
        ' entries give 3 rows, plus 1 header row, for a table of 4 rows.
        Dim nRows As Integer = TekeningArraylistUBound / 4
        ' Tables.Add replaces the contents of the chosen paragraph range with the table.
        tblTekeningen = oWord.ActiveDocument.Tables.Add(rangeretourdatum, nRows + 1, 4)
        tblTekeningen.Range.Font.Size = 11
        ' Column widths are in points.
        tblTekeningen.Columns(1).Width = 60
        tblTekeningen.Columns(2).Width = 250
        tblTekeningen.Columns(3).Width = 80
        tblTekeningen.Columns(4).Width = 80

        tblTekeningen.Cell(1, 1).Range.Bold = True ' Zet 1e zin in bedrijf Bold
        tblTekeningen.Cell(1, 2).Range.Bold = True
        tblTekeningen.Cell(1, 3).Range.Bold = True
        tblTekeningen.Cell(1, 4).Range.Bold = True
        tblTekeningen.Cell(1, 1).Range.Text = "Bladnr."
        tblTekeningen.Cell(1, 2).Range.Text = "Omschrijving"
        tblTekeningen.Cell(1, 3).Range.Text = "Datum"
        tblTekeningen.Cell(1, 4).Range.Text = "Status"

        ' tcellpositie1 is the column and tcellpositie2 the row, starting below the header. Entry
        ' index 5 lands in row 3, column 2: the naam of the second drawing.
        Dim tcellpositie0 As Integer = 0
        Dim tcellpositie1 As Integer = 1
        Dim tcellpositie2 As Integer = 2
        For tcellpositie0 = tcellpositie0 To TekeningArraylistUBound - 1
            tblTekeningen.Cell(tcellpositie2, tcellpositie1).Range.Bold = False
            tblTekeningen.Cell(tcellpositie2, tcellpositie1).Range.Font.Size = 10
            tblTekeningen.Cell(tcellpositie2, tcellpositie1).Range.Text = arraylist_Tekeningen(tcellpositie0)
            tcellpositie1 = tcellpositie1 + 1
            ' After column 4 the walk wraps to column 1 of the next row.
            If tcellpositie1 = 5 Then
                tcellpositie1 = 1
                tcellpositie2 = tcellpositie2 + 1
            End If
        Next

        'Brief afsluiten
        orange = oDoc.Range(oDoc.Paragraphs.Last.Range.Start, oDoc.Paragraphs.Last.Range.End)
        orange.Bold = False
        orange.Font.Size = 10
        orange.Text = TxtBoxBegeleidendschrijven.Text & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10)
        orange = oDoc.Range(oDoc.Paragraphs.Last.Range.Start, oDoc.Paragraphs.Last.Range.End)
        orange.Text = "Met Vriendelijke groet," & Chr(13) & Chr(10) & Chr(13) & Chr(10) & FrmInlogscherm.GebruikersnaamComboBox.SelectedValue.ToString & Chr(13) & Chr(10) & FrmInlogscherm.FunctieTextBox.Text

        ' The file name has the form projectdir\Verzendbrieven\<company> <date> <n>.doc, with the
        ' date in the culture's default short format.
        Dim directory_name As String = FrmInlogscherm.txtProjectdir.Text & "\Verzendbrieven" & "\"
        Dim name_bedrijf As String = BedrijfsnaamComboBox1.Text & " "
        Dim zoekdatum As String = My.Computer.Clock.LocalTime.Date
        ' This local x shadows the field x, so the count kept for Array.Clear is not touched.
        Dim x As Integer = 0
        Dim newfilename As String = ""
        Dim extension As String = ".doc"
        newfilename = directory_name & name_bedrijf & zoekdatum & " " & x & extension

        If Directory.Exists(directory_name) = False Then
            Directory.CreateDirectory(directory_name)
        End If
        Dim rootdir As New DirectoryInfo(FrmInlogscherm.txtProjectdir.Text & "\Verzendbrieven")
        ' GetUpperBound(0) + 1 is the number of files; an empty folder gives -1 + 1 = 0.
        Dim aantalbestanden As Integer = rootdir.GetFiles.GetUpperBound(0) + 1
        ' Trace: if only "... 0.doc" exists, x=0 keeps suffix 0, x=1 finds suffix 0 taken and
        ' switches to suffix 1, and x=2 finds suffix 1 free and keeps it.
        For x = 0 To aantalbestanden
            If File.Exists(newfilename) Then
                newfilename = directory_name & name_bedrijf & zoekdatum & " " & x & extension
            Else
                newfilename = newfilename
            End If
        Next

        If Directory.Exists(directory_name) Then
            ' SaveAs gets the full path, so the file lands in the project folder whatever Word's
            ' current folder is.
            oWord.ActiveDocument.SaveAs(newfilename)
        Else
            Directory.CreateDirectory(directory_name)
            oWord.ActiveDocument.SaveAs(newfilename)
        End If
        Dim connectionstring As String = My.Settings.Test_sqlexpress_docregdata2ConnectionString
        ' A separate connection from objconnection. Each loop pass opens it, runs the procedure
        ' and closes it again.
        Dim connection As SqlConnection = New SqlConnection(connectionstring)
        objcommandVerzonden = New SqlCommand("NieuweRijVerzonden_Tekeningen2", connection)
        objcommandVerzonden.CommandType = CommandType.StoredProcedure

        ' One call per selected drawing; with no selection both loops run zero times.
        Dim rijen As Integer = arraylist_Verzonden_Naam.Count
        Dim i As Integer = 0
        Dim String_Werknummer_Verzonden As String = FrmInlogscherm.CmbWerknummer.SelectedValue.ToString  '- Getallen, ook null-waarden

        For i = i To rijen - 1
            connection.Open()

            With objcommandVerzonden
                .Parameters.AddWithValue("@Werknummer", String_Werknummer_Verzonden)
                ' Values come from index i of the parallel lists. The date text stored at
                ' selection time is turned back into a Date here.
                .Parameters.AddWithValue("@Tekening_bladnummer", arraylist_Verzonden_Bladnummer.Item(i))
                .Parameters.AddWithValue("@Tekening_naam", arraylist_Verzonden_Naam.Item(i))                '- tekeningnaam
                .Parameters.AddWithValue("@Tekening_datum", CDate(arraylist_Verzonden_Datum.Item(i)))                '- tekeningdatum
                .Parameters.AddWithValue("@Tekening_status", arraylist_Verzonden_Status.Item(i)) '- tekening status
                .Parameters.AddWithValue("@VerzendDatum", My.Computer.Clock.LocalTime.Date)
                .Parameters.AddWithValue("@Verzonden_Naar", BedrijfsnaamComboBox1.Text)
                .Parameters.AddWithValue("@Bestandsnaam_verzendbrief", newfilename)
                If retourdatum > "01-01-1902" Then
                    .Parameters.AddWithValue("@Retour_gevraagd", retourdatum)
                Else
                    ' SqlDateTime.Null makes the procedure receive a database NULL instead of the
                    ' 1900 value.
                    sqldatenull = System.Data.SqlTypes.SqlDateTime.Null
                    .Parameters.AddWithValue("@Retour_gevraagd", sqldatenull)
                End If
                ' ExecuteReader runs the procedure; the returned reader is never read, and closing
                ' the connection below ends it before the next Open.
                .ExecuteReader()
            End With

            connection.Close()
            ' Without this the next pass would add the same parameter names a second time.
            objcommandVerzonden.Parameters.Clear()
        Next

        ' The second procedure stores the IDs of each drawing instead of its texts.
        Dim command As New SqlCommand("NieuweRijVerzonden_Tekeningen3", connection)
        command.CommandType = CommandType.StoredProcedure

        For i = 0 To rijen - 1
            connection.Open()

            With command
                .Parameters.AddWithValue("@Werknummer", String_Werknummer_Verzonden)
                .Parameters.AddWithValue("@TekeningID", arraylist_Verzonden_TekID.Item(i))     '- getal
                .Parameters.AddWithValue("@DatumID", arraylist_Verzonden_DatumID.Item(i))      '- getal
                .Parameters.AddWithValue("@StatusID", arraylist_Verzonden_StatusID.Item(i))    '- getal
                .Parameters.AddWithValue("@VerzendDatum", My.Computer.Clock.LocalTime.Date)
                ' Passes the company's selected value, where the first procedure received the
                ' displayed company name.
                .Parameters.AddWithValue("@Verzonden_Naar", BedrijfsnaamComboBox1.SelectedValue)
                .Parameters.AddWithValue("@Bestandsnaam_verzendbrief", newfilename)
                If retourdatum > "01-01-1902" Then
                    .Parameters.AddWithValue("@Retour_gevraagd", retourdatum)
                Else
                    sqldatenull = System.Data.SqlTypes.SqlDateTime.Null
                    .Parameters.AddWithValue("@Retour_gevraagd", sqldatenull)
                End If
                .ExecuteReader()
            End With

            connection.Close()
            command.Parameters.Clear()
        Next

        '- Tabel vullen
        Verzonden_Tekeningen.Verzonden_TekeningenTableAdapter.Update(Me.DocRegData2DataSet.Verzonden_Tekeningen)
        ' Refresh repaints the grid; it does not reload its data.
        Verzonden_Tekeningen.DGRVerzonden_Tekeningen.Refresh()

    End Sub

    Private Sub BtnHoofdmenu_Click(sender As System.Object, e As System.EventArgs) Handles BtnHoofdmenu.Click
        ' Hiding rather than closing keeps this form's selection lists and return date for when it
        ' is shown again.
        Me.Visible = False
        FrmHoofdmenu.Visible = True
    End Sub

    Private Sub BtnFrmNieuweTekening_Click(sender As System.Object, e As System.EventArgs) Handles BtnFrmNieuweTekening.Click
        Me.Visible = False
        FrmNieuweTekening.Visible = True
    End Sub

    Private Sub DTPRetourdatum_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DTPRetourdatum.ValueChanged
        ' Only the date part is kept, so a later comparison with the 1902 limit ignores the time.
        retourdatum = DTPRetourdatum.Value.Date
    End Sub

    Private Sub BtnRetourdatumwissen_Click(sender As System.Object, e As System.EventArgs) Handles BtnRetourdatumwissen.Click
        ' Resets to the "no return date" value; the picker itself keeps showing its last date.
        retourdatum = "01-01-1900"
    End Sub

    Private Sub BtnSelectieWissen_Click(sender As System.Object, e As System.EventArgs) Handles BtnSelectieWissen.Click
        '- Deze arraylists leegmaken!!!
        arraylist_Tekeningen.Clear()
        arraylist_Verzonden_Naam.Clear()
        arraylist_Verzonden_Bladnummer.Clear()
        arraylist_Verzonden_Datum.Clear()
        arraylist_Verzonden_Status.Clear()
        arraylist_Verzonden_TekID.Clear()
        arraylist_Verzonden_DatumID.Clear()
        arraylist_Verzonden_StatusID.Clear()
        ' x is the count from the last dialog. If the dialog never ran, x is 0 and nothing is
        ' cleared.
        Array.Clear(array1, 0, x)
        MsgBox("Tekeningen gewist!" & Chr(13) & Chr(10) & "Selecteer tekeningen opnieuw!")
        '- Alle vinkjes in TekVanBedrijvenDataGridView wissen
        Dim pos As Integer = 0
        Dim aantalrows As Integer = TekVanBedrijvenDataGridView.RowCount - 1
        ' Unchecks column 0 on every row the grid currently holds.
        For pos = pos To aantalrows
            TekVanBedrijvenDataGridView.Rows(pos).Cells(0).Value = False
        Next
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Loads every drawing of the work number into a separate "AlleTekeningen" table, leaving
        ' "Tekeningenbedrijven" as it is.
        Dim objsqlcommand As New SqlCommand("AlleTekeningen", objconnection) 'Query: alle tekeningen visualiseren in datagridview
        objsqlcommand.CommandType = CommandType.StoredProcedure
        objsqlcommand.Connection = objconnection
        objsqlcommand.Parameters.AddWithValue("@Werknummer", werknummer)
        objdataAdapter.SelectCommand = objsqlcommand
        ' Clearing an existing table before Fill replaces its rows instead of adding a second
        ' copy.
        If objdatasetTekeningen.Tables.Contains("AlleTekeningen") Then
            objdatasetTekeningen.Tables("AlleTekeningen").Clear()
        End If
        objdataAdapter.Fill(objdatasetTekeningen, "AlleTekeningen")
        ' The binding source now points at this table, while BtnAlleTekeningen and the company
        ' filter still read "Tekeningenbedrijven".
        objbindingsource.DataSource = objdatasetTekeningen.Tables("AlleTekeningen")
        TekVanBedrijvenDataGridView.AutoGenerateColumns = True
        TekVanBedrijvenDataGridView.DataSource = objbindingsource
        TekVanBedrijvenDataGridView.Columns("BedrijvenID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("TekeningID").Visible = False  '- Deze kolom niet tonen in datagrid
        TekVanBedrijvenDataGridView.Columns("DatumID").Visible = False  '- Deze kolom niet tonen in datagrid

    End Sub

End Class
