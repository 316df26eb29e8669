' Drawing list: FrmTekeningenlijst, its grid from Vullen_Tekeningenlijst7 and its two Excel exports.
Public Class TekeningenlijstTests

    ''' <summary>
    ''' One drawing makes one grid row, and each export is checked by finding expected lines in a
    ''' sheet of the saved workbook.
    ''' </summary>
    <Fact>
    Public Sub ListOfTheWerkIsShownAndExportedToExcel()
        OnUiThread(Sub()
                       Dim folder As String = Nothing
                       ' NewWerk fills folder, and both exports are expected to be saved in its
                       ' Tekeningenlijst subfolder.
                       Dim werk = NewWerk(folder)
                       ChooseWerk(werk)
                       Dim bedrijf = NewCompany("Lijst BV " & werk)
                       NewDrawing(bedrijf, "L1-" & werk, "Fundering", New Date(2026, 12, 14), "Voorlopig")
                       Press(Forms.FrmHoofdmenu.BtnTekeningenlijst)
                       Dim lijst = Forms.FrmTekeningenlijst
                       Dim row = lijst.TekeningenlijstDataGridView.Rows.Cast(Of DataGridViewRow).Single()
                       ' The first four cells hold company, sheet number, name and the date as
                       ' day-month-year text.
                       Assert.Equal({"Lijst BV " & werk, "L1-" & werk, "Fundering", "14-12-2026"}, Enumerable.Range(0, 4).Select(Function(i) CStr(row.Cells(i).Value)))

                       Click(lijst.BtnPrintTekeningenlijst)
                       ' Single fails unless exactly one file was written.
                       Dim saved = Directory.GetFiles(Path.Combine(folder, "Tekeningenlijst")).Single()
                       ' Blad1 is expected to hold the werk number, and Blad2 the sheet number and
                       ' the date.
                       Assert.Contains("5" & vbTab & "2" & vbTab & werk, SheetLines(saved, "Blad1"))
                       Assert.Contains("2" & vbTab & "2" & vbTab & "L1-" & werk, SheetLines(saved, "Blad2"))
                       Assert.Contains("2" & vbTab & "4" & vbTab & "14-12-2026", SheetLines(saved, "Blad2"))

                       ' Both exports name the file by werk, date and minute: the first is moved out of the way.
                       File.Delete(saved)
                       ' Button2 is the second export, and it is expected to put the date on
                       ' Blad1.
                       Click(lijst.Button2)
                       saved = Directory.GetFiles(Path.Combine(folder, "Tekeningenlijst")).Single()
                       Assert.Contains("10" & vbTab & "4" & vbTab & "14-12-2026", SheetLines(saved, "Blad1"))
                   End Sub)
    End Sub

End Class
