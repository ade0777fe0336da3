Public Class YearFm
    Private Sub YearFm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Answer.Visible = False
    End Sub
    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click
        Dim DateString As String
        Dim TheDate As Date
        Dim ValidDate As Boolean = False
        Dim Found As New List(Of String)
        'Try the date in each year from 50 years back to 50 years ahead
        For TheYear As Integer = Year(Now) - 50 To Year(Now) + 50
            'Join the strings with separators
            DateString = DD.Text & "/" & MM.Text & "/" & TheYear
            'A year that lacks the date (29 February) is skipped
            If Date.TryParse(DateString, New Globalization.CultureInfo("en-GB"), Nothing, TheDate) Then
                ValidDate = True
                If TheDate.DayOfWeek.ToString() = Day.Text Then Found.Add(TheYear)
            End If
        Next
        ' Empty text reads as 0, so an empty date or month is rejected here.
        If Val(DD.Text) < 1 Or Val(DD.Text) > 31 Or Val(MM.Text) < 1 Or Val(MM.Text) > 12 Or Not ValidDate Then
            Answer.Text = "Sorry, that date is invalid."
        ElseIf Found.Count = 0 Then
            Answer.Text = "Sorry, in no year does that date fall on that day."
        Else
            Answer.Text = "The years are :- " & String.Join(", ", Found)
        End If
        Answer.Visible = True
    End Sub

    Private Sub Date_Changed(sender As Object, e As EventArgs) Handles Day.TextChanged, Day.DropDown, DD.TextChanged, DD.DropDown, MM.TextChanged, MM.DropDown
        Answer.Visible = False
    End Sub
    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        Form.ActiveForm.Close()
    End Sub
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
