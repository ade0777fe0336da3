''' <summary>
''' Shifts a typed day, month and year forward or back by a number of weeks plus days, and shows the
''' resulting date. Loading the form fills the start fields with today's date and sets the sign to
''' plus. Clicking Find runs every check, then either shows the result fields or shows the message
''' in Answer. Editing any input hides that message again.
''' </summary>
Public Class AdjFm

    Private Sub Find_Click(sender As Object, e As EventArgs) Handles Find.Click
        Dim OK As Boolean = True
        Dim DateString As String = DD1.Text + "/" + MM1.Text + "/" + YY1.Text
        Dim GoodDate As Date

        ' Read day first whatever the regional setting.
        If Date.TryParse(DateString, New Globalization.CultureInfo("en-GB"), Nothing, GoodDate) = False Then
            OK = False
            Answer.Text = "Sorry - there is an error in your date."
        End If

        ' Val of an empty or non-numeric field is 0, so a blank day or month fails here.
        If Val(DD1.Text) < 1 Or Val(DD1.Text) > 31 Or Val(MM1.Text) < 1 Or Val(MM1.Text) > 12 Then
            OK = False
            Answer.Text = "Sorry - there is an error in your date."
        End If

        ' A blank or single-space field passes, and Val turns it into 0, meaning no shift.
        If Not (IsNumeric(WkAdj.Text) Or WkAdj.Text = " " Or WkAdj.Text = "") Then
            OK = False
            Answer.Text = "Sorry - there is an error in your adjustment value."
        End If

        ' When several checks fail, each one overwrites Answer, so only the last failing message
        ' is shown.
        If Not (IsNumeric(DayAdj.Text) Or DayAdj.Text = " " Or DayAdj.Text = "") Then
            OK = False
            Answer.Text = "Sorry - there is an error in your adjustment value."
        End If

        If OK = True Then
            Dim Res As Date

            ' Any sign other than "+" subtracts; for example, 2 weeks and 3 days with "-" moves
            ' back 17 days.
            If AdjSign.Text = "+" Then
                Res = DateAdd("d", Val(WkAdj.Text) * 7 + Val(DayAdj.Text), GoodDate)
            Else
                Res = DateAdd("d", -1 * (Val(WkAdj.Text) * 7 + Val(DayAdj.Text)), GoodDate)
            End If

            DD2.Text = Format(Res, "dd")
            MM2.Text = Format(Res, "MM")
            YY2.Text = Format(Res, "yyyy")

            DD2.Visible = True
            MM2.Visible = True
            YY2.Visible = True
        Else
            Answer.Visible = True
        End If
    End Sub

    Private Sub FmLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Answer.Visible = False

        DD1.Text = Date.Now.ToString("dd")
        MM1.Text = Date.Now.ToString("MM")
        YY1.Text = Date.Now.ToString("yyyy")

        AdjSign.Text = "+"

    End Sub

    Private Sub Data_Change(sender As Object, e As EventArgs) Handles DD1.TextChanged, MM1.TextChanged, YY1.TextChanged, WkAdj.TextChanged, DayAdj.TextChanged, AdjSign.TextUpdate
        Answer.Visible = False
    End Sub

    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        ActiveForm.Close()
    End Sub
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        End
    End Sub
End Class
