'Drives the program's forms as a user does: through the menu's buttons and each form's controls.
Public Module Ui
    Public Function Ctl(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Sub Click(form As Form, name As String)
        CType(Ctl(form, name), Button).PerformClick()
    End Sub

    'Opens a tool form with the menu's button, starting the menu first if it is not open.
    Public Function Open(button As String, name As String) As Form
        Dim menu As Form = Application.OpenForms("MenuFm")
        If menu Is Nothing Then
            menu = New MenuFm()
            menu.Show()
        End If
        Click(menu, button)
        Return Application.OpenForms(name)
    End Function

    'Types each name/value pair into its control, clicks Find and returns the Answer if it shows.
    Public Function Find(form As Form, ParamArray entries() As String) As String
        For i As Integer = 0 To entries.Length - 1 Step 2
            Ctl(form, entries(i)).Text = entries(i + 1)
        Next
        Click(form, "Find")
        Return If(Ctl(form, "Answer").Visible, Ctl(form, "Answer").Text, "")
    End Function

    'Runs the steps under another regional setting, such as a month-first "en-US", as a user's machine may have.
    Public Sub UnderSetting(culture As String, steps As Action)
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Try
            steps()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub
End Module
