''' <summary>
''' Main menu form that sends the user to the program's other screens and shows the current date and
''' time. Each navigation button hides this form and shows the default instance of another form
''' through My.Forms, so this menu only reappears if something makes it visible again. The about box
''' opens without hiding the menu. Two timers refresh separate labels from the local clock, one with
''' the long date and one with the short time. The exit button ends the whole application, not just
''' this form.
''' </summary>
Public Class FrmHoofdmenu

    Private Sub AboutDocRegToolStripMenuItem_Click(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) Handles AboutDocRegToolStripMenuItem.Click

        ' My.Forms hands back one shared default instance, which is recreated if it was closed, so
        ' repeated clicks show the same about box rather than new copies.
        My.Forms.AboutBox1.Visible = True

    End Sub

    Private Sub BtnBedrijven_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBedrijven.Click

        ' Hiding rather than closing keeps this form and its controls alive while the other screen
        ' is open.
        Me.Visible = False
        My.Forms.Bedrijven.Visible = True


    End Sub

    Private Sub BtnTekeningen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTekeningen.Click
        Me.Visible = False
        My.Forms.FrmTekeningen.Visible = True


    End Sub

  
    Private Sub BtnAfsluiten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAfsluiten.Click
        ' Application.Exit closes every open form, including those hidden by the buttons above.
        Application.Exit()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Only the date is written here; Timer2 keeps the time label current on its own schedule.
        LblDatum.Text = My.Computer.Clock.LocalTime.ToLongDateString

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        LblTijd.Text = My.Computer.Clock.LocalTime.ToShortTimeString
    End Sub

   
    Private Sub BtnVerzendbrief_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerzendbrief.Click
        Me.Visible = False
        My.Forms.FrmVerzendbrief.Visible = True
    End Sub

    Private Sub BtnNieuweTekening_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNieuweTekening.Click
        Me.Visible = False
        My.Forms.FrmNieuweTekening.Visible = True
    End Sub

    Private Sub BtnFrmVerzondenTekeningen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFrmVerzondenTekeningen.Click
        Me.Visible = False
        My.Forms.Verzonden_Tekeningen.Visible = True
    End Sub

    Private Sub BtnTekeningenlijst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTekeningenlijst.Click
        Me.Visible = False
        My.Forms.FrmTekeningenlijst.Visible = True
    End Sub

    Private Sub BtnFrmInstellingen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFrmInstellingen.Click
        Me.Visible = False
        My.Forms.FrmInstellingen.Visible = True
    End Sub

    Private Sub BtnContacten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnContacten.Click
        Me.Visible = False
        My.Forms.FrmContacten.Visible = True
    End Sub

    Private Sub BtnPlanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPlanning.Click
        Me.Visible = False
        My.Forms.frmBinnenkomst.Visible = True
    End Sub

    Private Sub BtnFrmVerzondenTekeningen2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFrmVerzondenTekeningen2.Click
        Me.Visible = False
        My.Forms.VerzondenTekeningen2.Visible = True
    End Sub

    Private Sub BtnFrmWijzigenTekeningen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFrmWijzigenTekeningen.Click
        Me.Visible = False
        My.Forms.frmWijzigenTekeningen.Visible = True
    End Sub
End Class
