Public Class MonthFm
    Private Sub MonthFm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Answer.Visible = False
    End Sub
    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click
        Dim DateString As String
        Dim TheDate As Date
        Dim Found As New List(Of String)
        'Try the date in each month of the year
        For TheMonth As Integer = 1 To 12
            'Join the strings with separators
            DateString = DD.Text & "/" & TheMonth & "/" & YY.Text
            'A month that lacks the date is no date, so it is skipped
            If Date.TryParse(DateString, New Globalization.CultureInfo("en-GB"), Nothing, TheDate) Then
                If TheDate.DayOfWeek.ToString() = Day.Text Then Found.Add(MonthName(TheMonth))
            End If
        Next
        ' Empty text reads as 0, so an empty date or year is rejected here.
        If Val(DD.Text) < 1 Or Val(DD.Text) > 31 Or Val(YY.Text) < 1 Then
            Answer.Text = "Sorry, that date or year is invalid."
        ElseIf Found.Count = 0 Then
            Answer.Text = "Sorry, in no month of that year does that date fall on that day."
        Else
            Answer.Text = "The months are :- " & String.Join(", ", Found)
        End If
        Answer.Visible = True
    End Sub

    Private Sub Date_Changed(sender As Object, e As EventArgs) Handles Day.TextChanged, Day.DropDown, DD.TextChanged, DD.DropDown, YY.TextChanged
        Answer.Visible = False
    End Sub
    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        Form.ActiveForm.Close()
    End Sub
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
