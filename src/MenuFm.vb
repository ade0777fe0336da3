''' <summary>
''' Serves as the main menu: each button opens one of the tool forms through its Visual Basic
''' default instance, and Quit ends the application.
''' </summary>
Public Class MenuFm
    ''' <summary>
    ''' End stops the process at once, so no form's FormClosing or FormClosed handlers run.
    ''' </summary>
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub

    Private Sub FindDay_Click(sender As Object, e As EventArgs) Handles FindDay.Click
        ' Show is modeless, so the menu stays usable while the form is open; the clicked button is
        ' passed as the owner window.
        DayFm.Show(sender)
    End Sub

    Private Sub FindDate_Click(sender As Object, e As EventArgs) Handles FindDate.Click
        DateFm.Show(sender)
    End Sub

    Private Sub FindMonth_Click(sender As Object, e As EventArgs) Handles FindMonth.Click
        MonthFm.Show(sender)
    End Sub

    Private Sub FindYear_Click(sender As Object, e As EventArgs) Handles FindYear.Click
        YearFm.Show(sender)
    End Sub

    Private Sub Compare_Click(sender As Object, e As EventArgs) Handles Compare.Click
        CompFm.Show(sender)
    End Sub

    Private Sub Adjust_Click(sender As Object, e As EventArgs) Handles Adjust.Click
        AdjFm.Show(sender)
    End Sub
End Class
