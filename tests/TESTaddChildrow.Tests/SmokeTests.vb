' scratch
Public Class SmokeTests
    <Fact>
    Public Sub DataThroughScreens()
        OnUiThread(Sub()
                       Dim werk = NewWerk()
                       ChooseWerk(werk)
                       Dim id = NewCompany("Smoke BV " & werk)
                       Dim tek = NewDrawing(id, "S-" & werk, "Plattegrond", New Date(2026, 12, 1), "Voorlopig")
                       Assert.True(tek > 0)
                   End Sub)
    End Sub
End Class
