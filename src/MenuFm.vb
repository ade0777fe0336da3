Public Class MenuFm
    ''' <summary>
    ''' End stops the application at once; open tool forms skip their normal closing events.
    ''' </summary>
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles FindDay.Click
        ' DayFm is the shared default instance, so repeated clicks reuse one form.
        DayFm.Show(sender)
    End Sub

    Private Sub FindDate_Click(sender As Object, e As EventArgs) Handles FindDate.Click
        DateFm.Show(sender)
    End Sub

    Private Sub FindMonth_Click(sender As Object, e As EventArgs) Handles FindMonth.Click
        MonthFm.Show(sender)
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, picks the button; this is Find Year.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        YearFm.Show(sender)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CompFm.Show(sender)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        AdjFm.Show(sender)
    End Sub
End Class
