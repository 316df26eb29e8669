' Transmittal letter: FrmVerzendbrief, its confirm dialog DialogSelectieTekeningen and the Word letter.
Public Class VerzendbriefTests

    ' A werk with a company with a contact and two drawings (B1-, B2- and the werk number) and another company with one (A1-),
    ' the letter screen opened from the main menu with the addressee as it opens. The grid rows go by sheet
    ' number: A1, B1, B2.
    Private Shared Function OpenLetter(ByRef werk As String, ByRef folder As String, ByRef bedrijf As Integer, Optional ByRef ander As Integer = 0) As Global.TESTaddChildrow.FrmVerzendbrief
        ' werk, folder and both company ids go back to the caller by reference. ander is optional
        ' because most callers only need bedrijf.
        werk = NewWerk(folder)
        ChooseWerk(werk)
        ander = NewCompany("Ander BV " & werk)
        bedrijf = NewCompany("Brief BV " & werk)
        ' The contact belongs to Brief BV, so a letter to bedrijf is expected to name it.
        NewContact("Brief BV " & werk, "Jan " & werk)
        NewDrawing(ander, "A1-" & werk, "Doorsnede", New Date(2026, 12, 3), "Voorlopig")
        NewDrawing(bedrijf, "B1-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
        NewDrawing(bedrijf, "B2-" & werk, "Gevel", New Date(2026, 12, 2), "Definitief")
        Press(Forms.FrmHoofdmenu.BtnVerzendbrief)
        Return Forms.FrmVerzendbrief
    End Function

    ' Ticks the grid rows and stores them for sending.
    Private Shared Sub Tick(brief As Global.TESTaddChildrow.FrmVerzendbrief, ParamArray rows As Integer())
        ' Indexes follow the sheet order A1, B1, B2, and the ticks are stored only when the save
        ' button is pressed after them.
        For Each r In rows
            brief.TekVanBedrijvenDataGridView.Rows(r).Cells(0).Value = True
        Next
        Click(brief.BtnTekeningenOpslaan)
    End Sub

    ' Makes the letter; the confirm dialog is answered with answer; returns the sheet numbers it listed.
    Private Shared Function MakeLetter(brief As Global.TESTaddChildrow.FrmVerzendbrief, answer As DialogResult, ParamArray more As Object()) As String
        Dim shown As String = Nothing
        ' The dialog handler comes first and the handlers in more follow it, so a caller can also
        ' answer a form that appears after the dialog.
        Click(brief.BtnVerzendBrief, New Object() {New Action(Of Form)(Sub(dialog)
                                                              ' The listed sheet text is read before the answer is
                                                              ' set, because setting DialogResult closes a modal
                                                              ' dialog.
                                                              shown = CType(dialog, Global.TESTaddChildrow.DialogSelectieTekeningen).TxtSelectieTekeningen.Text
                                                              dialog.DialogResult = answer
                                                          End Sub)}.Concat(more).ToArray())
        ' shown stays Nothing if no dialog was answered.
        Return shown
    End Function

    ''' <summary>
    ''' Row 1 is B1. The letter is expected to name the company, its contact, the werk and B1 with
    ''' its date and status, and to leave out B2 and any return line. B1 is expected to be recorded
    ''' in both sent tables with no return date.
    ''' </summary>
    <Fact>
    Public Sub TickedDrawingsMakeTheLetterAndAreRecordedAsSent()
        OnUiThread(Sub()
                       Dim werk As String = Nothing, folder As String = Nothing, bedrijf As Integer
                       Dim brief = OpenLetter(werk, folder, bedrijf)
                       ' Before any filter, the grid holds all three drawings of the werk.
                       Assert.Equal(3, brief.TekVanBedrijvenDataGridView.Rows.Count)
                       Choose(brief.BedrijfsnaamComboBox1, bedrijf)
                       ' The checked box is expected to mark the first of the two check options in
                       ' the letter.
                       brief.CheckBoxGecontroleerd.Checked = True
                       Tick(brief, 1)
                       Assert.Equal("B1-" & werk, MakeLetter(brief, DialogResult.OK))
                       ' Single fails unless exactly one letter file exists.
                       Dim text = File.ReadAllText(Directory.GetFiles(Path.Combine(folder, "Verzendbrieven")).Single())
                       Assert.Contains("Brief BV " & werk, text)
                       Assert.Contains("Jan " & werk, text)
                       Assert.Contains("Werknummer:" & vbTab & werk, text)
                       Assert.Contains("● Door ons gecontroleerd" & vbTab & vbTab & "O Ter Controle", text)
                       ' The date is written without a leading zero on the day.
                       Assert.Contains("B1-" & werk & vbTab & "Plattegrond" & vbTab & "1-12-2026" & vbTab & "Voorlopig", text)
                       Assert.DoesNotContain("B2-" & werk, text)
                       Assert.DoesNotContain("retour voor", text)
                       Assert.Contains("Met Vriendelijke groet,", text)
                       ' Verzonden_Tekeningen2 keys the recipient by company id, and
                       ' Retour_gevraagd is null because no return date was set.
                       Dim sent = Sql("SELECT t.Bladnummer, v.Retour_gevraagd FROM Verzonden_Tekeningen2 v JOIN Tekeningen t ON t.TekeningID = v.TekeningID WHERE v.Verzonden_naar = @p0", bedrijf)
                       Assert.Equal("B1-" & werk, sent.Rows.Cast(Of DataRow).Single()(0))
                       Assert.True(IsDBNull(sent.Rows(0)(1)))
                       ' Verzonden_Tekeningen is checked by werk and sheet text instead.
                       Assert.Equal(1, Sql("SELECT COUNT(*) FROM Verzonden_Tekeningen WHERE Werknummer = @p0 AND Tekening_Bladnummer = @p1", werk, "B1-" & werk).Rows(0)(0))
                   End Sub)
    End Sub

    ' Sent to the addressee that the list opens with, recorded in both tables.
    <Fact>
    Public Sub AReturnDateIsAskedInTheLetterUntilItIsWiped()
        ' B2 is ticked once and two letters follow. The second letter still lists B2, so the
        ' stored selection survives the first letter.
        OnUiThread(Sub()
                       Dim werk As String = Nothing, folder As String = Nothing, bedrijf As Integer
                       Dim brief = OpenLetter(werk, folder, bedrijf)
                       ' No addressee is chosen, so the one the list opens with is read to check
                       ' the stored rows.
                       Dim aan = CInt(FirstRow(brief.BedrijfsnaamComboBox1))
                       Tick(brief, 2)
                       ' The 15:30 time is expected to vanish: the letter shows 24-12-2026 and
                       ' Retour_gevraagd holds 24 Dec at midnight.
                       brief.DTPRetourdatum.Value = New Date(2026, 12, 24, 15, 30, 0)
                       MakeLetter(brief, DialogResult.OK)
                       ' After wiping, the second letter has no return line and its
                       ' Retour_gevraagd is null.
                       Click(brief.BtnRetourdatumwissen)
                       MakeLetter(brief, DialogResult.OK)
                       ' Sorting by file name is expected to put the first letter first.
                       Dim letters = Directory.GetFiles(Path.Combine(folder, "Verzendbrieven")).OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToList()
                       Assert.Contains("Door u gecontroleerde tekeningen gaarne retour voor: 24-12-2026" & vbLf, letters(0))
                       Assert.DoesNotContain("retour voor", letters(1))
                       Assert.All(letters, Sub(l) Assert.Contains("B2-" & werk & vbTab & "Gevel", l))
                       Dim asked = Sql("SELECT Retour_gevraagd FROM Verzonden_Tekeningen2 WHERE Verzonden_naar = @p0 AND Werknummer = @p1 ORDER BY Verzonden_ID", aan, werk).Rows
                       Assert.Equal(New Date(2026, 12, 24), asked(0)(0))
                       Assert.True(IsDBNull(asked(1)(0)))
                       ' Verzonden_Tekeningen stores the addressee as the combo box's text, once
                       ' per letter.
                       Assert.Equal(Enumerable.Repeat(brief.BedrijfsnaamComboBox1.Text, 2), Sql("SELECT Verzonden_Naar FROM Verzonden_Tekeningen WHERE Werknummer = @p0", werk).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                   End Sub)
    End Sub

    <Fact>
    Public Sub CancelInTheDialogOrSelectieWissenDropsTheSelection()
        ' Cancel in the dialog is expected to show the wiped-selection message and make no letter.
        ' The wipe button shows the same message and unticks every row.
        OnUiThread(Sub()
                       Dim werk As String = Nothing, folder As String = Nothing, bedrijf As Integer
                       Dim brief = OpenLetter(werk, folder, bedrijf)
                       Tick(brief, 1)
                       Dim gewist = "Tekeningen gewist!" & vbCrLf & "Selecteer tekeningen opnieuw!"
                       Dim seen As New List(Of String)
                       ' The second handler answers the message box that follows the cancel,
                       ' reading its text from the private field msgbox_text by reflection.
                       Assert.Equal("B1-" & werk, MakeLetter(brief, DialogResult.Cancel, New Action(Of Form)(Sub(box)
                                                                                                                  seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                                                                                                  box.DialogResult = DialogResult.OK
                                                                                                              End Sub)))
                       Assert.Equal({gewist}, seen)
                       ' No letter was made, so the letters folder does not exist at all.
                       Assert.False(Directory.Exists(Path.Combine(folder, "Verzendbrieven")))
                       Tick(brief, 2)
                       Assert.Equal({gewist}, Click(brief.BtnSelectieWissen))
                       ' Each tick cell must hold False, not an empty value.
                       Assert.All(brief.TekVanBedrijvenDataGridView.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(False, r.Cells(0).Value))
                       Tick(brief, 0, 1)
                       ' With rows 0 and 1 ticked, the dialog lists A1 and B1 joined by " ; ".
                       Assert.Equal("A1-" & werk & " ; B1-" & werk, MakeLetter(brief, DialogResult.Cancel))
                       ' Neither cancel recorded anything.
                       Assert.Equal(0, Sql("SELECT COUNT(*) FROM Verzonden_Tekeningen2 WHERE Werknummer = @p0", werk).Rows(0)(0))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DrawingsPerCompanyOrAll()
        OnUiThread(Sub()
                       Dim werk As String = Nothing, folder As String = Nothing, bedrijf, ander As Integer
                       Dim brief = OpenLetter(werk, folder, bedrijf, ander)
                       Dim sheets = Function() brief.TekVanBedrijvenDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Bladnummer").Value)).ToArray()
                       ' BedrijfsnaamComboBox filters the grid, while BedrijfsnaamComboBox1 is the
                       ' addressee.
                       Choose(brief.BedrijfsnaamComboBox, ander)
                       Click(brief.BtnTekeningenBedrijf)
                       Assert.Equal({"A1-" & werk}, sheets())
                       Click(brief.BtnAlleTekeningen)
                       Assert.Equal({"A1-" & werk, "B1-" & werk, "B2-" & werk}, sheets())
                       ' Button1 is expected to leave the full list as it is.
                       Click(brief.Button1)
                       Assert.Equal({"A1-" & werk, "B1-" & werk, "B2-" & werk}, sheets())
                       Click(brief.BtnAlleTekeningen)
                       Assert.Equal({"A1-" & werk, "B1-" & werk, "B2-" & werk}, sheets())
                   End Sub)
    End Sub

End Class
