Public Class DayFm
    Private Sub DayFm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Day.Visible = False
        Answer.Visible = False
    End Sub
    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click
        Dim DateString As String
        Dim TheDate As Date
        Dim ResultOK As Boolean
        Day.Visible = False
        Answer.Visible = False
        ResultOK = False
        'Join the strings with separators
        DateString = DD.Text + "/" + MM.Text + "/" + YY.Text
        'Check that this is valid date, read day first whatever the regional setting, and convert it
        If Date.TryParse(DateString, New Globalization.CultureInfo("en-GB"), Nothing, TheDate) Then
            'Format and show it
            Me.Day.Text = Format(TheDate, "dddd")
            Me.Day.Visible = True
            ResultOK = True
        End If
        If Not ResultOK Then
            Me.Answer.Visible = True
            Me.Answer.Text = "Sorry, that date is invalid."
        End If
        ' Overrides a date the parse accepted: month text outside 1 to 12 is rejected, including
        ' empty text, which Val reads as 0.
        If Val(MM.Text) < 1 Or Val(MM.Text) > 12 Then
            Answer.Text = "Sorry, that date is invalid."
            Answer.Visible = True
            Day.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' DropDown is handled too, so opening either list hides a stale answer.
    ''' </summary>
    Private Sub Date_Changed(sender As Object, e As EventArgs) Handles YY.TextChanged, MM.TextChanged, MM.DropDown, DD.DropDown, DD.TextChanged
        Answer.Visible = False
        Day.Visible = False
    End Sub
    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        Form.ActiveForm.Close()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising form closing events.
    ''' </summary>
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
