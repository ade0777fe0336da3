Public Class DateFm
    Private Sub DateFm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Answer.Visible = False
    End Sub
    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click
        Dim DateString As String
        Dim TheDate As Date
        Dim Found As New List(Of String)
        'Try each date of the month
        For TheDay As Integer = 1 To 31
            'Join the strings with separators
            DateString = TheDay & "/" & MM.Text & "/" & YY.Text
            'Keep the valid dates that fall on the chosen day, read day first whatever the regional setting
            If Date.TryParse(DateString, New Globalization.CultureInfo("en-GB"), Nothing, TheDate) Then
                If TheDate.DayOfWeek.ToString() = Day.Text Then Found.Add(TheDay)
            End If
        Next
        ' Empty text reads as 0, so an empty month or year is rejected here.
        If Val(MM.Text) < 1 Or Val(MM.Text) > 12 Or Val(YY.Text) < 1 Then
            Answer.Text = "Sorry, that month or year is invalid."
        ElseIf Found.Count = 0 Then
            Answer.Text = "Sorry, no date in that month falls on that day."
        Else
            Answer.Text = "The dates are :- " & String.Join(", ", Found)
        End If
        Answer.Visible = True
    End Sub

    Private Sub Date_Changed(sender As Object, e As EventArgs) Handles Day.TextChanged, Day.DropDown, MM.TextChanged, MM.DropDown, YY.TextChanged
        Answer.Visible = False
    End Sub
    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        Form.ActiveForm.Close()
    End Sub
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
