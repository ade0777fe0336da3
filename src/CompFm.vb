''' <summary>
''' Counts the days between two dates entered as separate day, month and year boxes, and also gives
''' the count as weeks plus leftover days. Loading fills the first date with today and hides the
''' answer. Any edit to the six date boxes hides the answer again until Find checks both dates and
''' writes either an error or the result. Menu closes the active form and Quit ends the program.
''' </summary>
Public Class CompFm

    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click

        Dim OK As Boolean = True
        Dim date1 As Date
        Dim date2 As Date
        Dim datestring As String
        Dim difference As Integer

        ' Each date is read day first whatever the regional setting.
        datestring = DD1.Text & "/" & MM1.Text & "/" & YY1.Text
        If Date.TryParse(datestring, New Globalization.CultureInfo("en-GB"), Nothing, date1) = False Then
            OK = False
            Answer.Text = "Sorry - there is an error in your first date."
        End If

        datestring = DD2.Text & "/" & MM2.Text & "/" & YY2.Text
        If Date.TryParse(datestring, New Globalization.CultureInfo("en-GB"), Nothing, date2) = False Then
            OK = False
            Answer.Text = "Sorry - there is an error in your second date."
        End If

        ' Both this range check and the date parse must pass. Each failure overwrites the
        ' message, so an error in the second date shows over one in the first.
        If Val(DD1.Text) < 1 Or Val(DD1.Text) > 31 Or Val(MM1.Text) < 1 Or Val(MM1.Text) > 12 Then
            OK = False
            Answer.Text = "Sorry - there is an error in your first date."
        End If

        If Val(DD2.Text) < 1 Or Val(DD2.Text) > 31 Or Val(MM2.Text) < 1 Or Val(MM2.Text) > 12 Then
            OK = False
            Answer.Text = "Sorry - there is an error in your second date."
        End If

        If OK = True Then

            ' The first date is subtracted from the second, so an earlier second date gives a
            ' negative count; parsed dates have no time part, so TotalDays is whole.
            difference = CInt(date2.Subtract(date1).TotalDays)

            Dim weeks As Integer
            Dim Days As Integer

            ' Integer division and Mod both keep the sign: 16 days gives 2 weeks and 2 days, while
            ' -10 gives -1 weeks and -3 days.
            weeks = difference \ 7
            Days = difference Mod 7

            Answer.Text = "The difference is :-" & vbCrLf
            Answer.Text = Answer.Text & "         " & Str(difference) & " Days" & vbCrLf
            Answer.Text = Answer.Text & "   or    " & Str(weeks) & " weeks and " & Str(Days) & " days."

        End If

        Answer.Visible = True

    End Sub

    Private Sub FmLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Answer.Visible = False
        DD1.Text = Date.Now.ToString("dd")
        MM1.Text = Date.Now.ToString("MM")
        YY1.Text = Date.Now.ToString("yyyy")

    End Sub

    Private Sub Data_Change(sender As Object, e As EventArgs) Handles YY1.TextChanged, MM2.TextChanged, YY2.TextChanged, MM1.TextChanged, DD1.TextChanged, DD2.TextChanged
        ' Hiding the answer on any edit keeps an old result from showing beside changed dates.
        Answer.Visible = False
    End Sub

    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        System.Windows.Forms.Form.ActiveForm.Close()

    End Sub

    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
