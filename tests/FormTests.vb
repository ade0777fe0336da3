''' <summary>
''' Tests drive each tool form as a user would, through the Ui helpers: Open shows the menu if
''' needed and clicks its button, and Find types values, clicks Find and returns the Answer text, or
''' "" if Answer is hidden. A form stays open for the whole test, so a later Find only changes the
''' controls it names, and every other control keeps its earlier value. Each check is also repeated
''' under another regional setting, which UnderSetting restores afterwards.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub EachButtonOpensItsForm()
        For Each pair In {"FindDay DayFm", "FindDate DateFm", "FindMonth MonthFm", "FindYear YearFm", "Compare CompFm", "Adjust AdjFm"}
            Dim names = pair.Split(" "c)
            Dim form = Open(names(0), names(1))
            Assert.NotNull(form)
            Assert.True(form.Visible)
        Next
    End Sub

    <Fact>
    Public Sub MenuButtonClosesToolFormAndMenuStays()
        Dim tool = Open("FindDay", "DayFm")
        Dim waited = Date.Now
        ' MenuBtn closes whichever form is active, so the tool form must be active first or the
        ' menu would close instead. The loop keeps activating the tool and pumping messages,
        ' giving up after 10 seconds.
        While Form.ActiveForm IsNot tool And Date.Now < waited.AddSeconds(10)
            tool.Activate()
            Application.DoEvents()
        End While
        Click(tool, "MenuBtn")
        Assert.True(tool.IsDisposed)
        Assert.True(Application.OpenForms("MenuFm").Visible)
    End Sub
End Class

Public Class DayTests
    <Fact>
    Public Sub FindsTheDayOrRejectsTheMonth()
        Dim form = Open("FindDay", "DayFm")
        ' The expected result shows in the Day control while Answer stays hidden, which is why
        ' Find returns "".
        Assert.Equal("", Find(form, "DD", "25", "MM", "12", "YY", "2026"))
        Assert.True(Ctl(form, "Day").Visible)
        Assert.Equal("Friday", Ctl(form, "Day").Text)
        ' Read day first, 1/2/2026 is 1 February, a Sunday; read month first, it would be 2
        ' January, a Friday.
        UnderSetting("en-US", Sub()
                                  Find(form, "DD", "1", "MM", "2", "YY", "2026")
                                  Assert.Equal("Sunday", Ctl(form, "Day").Text)
                              End Sub)

        ' DD and YY keep 1 and 2026 from the step before, so only the month 13 is wrong.
        Assert.Equal("Sorry, that date is invalid.", Find(form, "MM", "13"))
        Assert.False(Ctl(form, "Day").Visible)
    End Sub
End Class

Public Class DateTests
    <Fact>
    Public Sub ListsTheDatesOrRejectsTheYear()
        Dim form = Open("FindDate", "DateFm")
        Assert.Equal("The dates are :- 2, 9, 16, 23, 30", Find(form, "Day", "Monday", "MM", "3", "YY", "2026"))
        ' February 2026 has 28 days, so 29, 30 and 31 fail to parse and only four Sundays remain.
        UnderSetting("es-US", Sub() Assert.Equal("The dates are :- 1, 8, 15, 22", Find(form, "Day", "Sunday", "MM", "2", "YY", "2026")))
        ' An empty year reads as 0 through Val, so it is rejected.
        Assert.Equal("Sorry, that month or year is invalid.", Find(form, "YY", ""))
    End Sub
End Class

Public Class MonthTests
    <Fact>
    Public Sub ListsTheMonthsOrRejectsTheDate()
        Dim form = Open("FindMonth", "MonthFm")
        ' Both months fall on a Saturday on the 31st; months of 30 days or fewer fail to parse and
        ' are skipped.
        Assert.Equal("The months are :- January, October", Find(form, "Day", "Saturday", "DD", "31", "YY", "2026"))
        UnderSetting("en-US", Sub() Assert.Equal("The months are :- February, March, November", Find(form, "Day", "Sunday", "DD", "1", "YY", "2026")))
        Assert.Equal("Sorry, that date or year is invalid.", Find(form, "DD", "32"))
    End Sub
End Class

Public Class YearTests
    <Fact>
    Public Sub ListsTheYearsOrRejectsTheDate()
        Dim form = Open("FindYear", "YearFm")
        ' The expected years use the same 101-year range around the current year that the form
        ' searches.
        Dim years = Enumerable.Range(Date.Now.Year - 50, 101).Where(Function(y) New Date(y, 12, 25).DayOfWeek = DayOfWeek.Friday)
        Assert.Equal("The years are :- " & String.Join(", ", years), Find(form, "Day", "Friday", "DD", "25", "MM", "12"))
        UnderSetting("es-US", Sub() Assert.Equal("The years are :- " & String.Join(", ", years), Find(form)))
        ' 30 February parses in no year, so ValidDate stays False.
        Assert.Equal("Sorry, that date is invalid.", Find(form, "DD", "30", "MM", "2"))
    End Sub
End Class

Public Class CompareTests
    <Fact>
    Public Sub GivesDaysAndWeeksEitherWay()
        Dim form = Open("Compare", "CompFm")
        Dim answer = Find(form, "DD1", "1", "MM1", "1", "YY1", "2026", "DD2", "18", "MM2", "1", "YY2", "2026")
        Assert.Contains(" 17 Days", answer)
        Assert.Contains(" 2 weeks and  3 days.", answer)
        ' The first date stays 1/1/2026, so moving the second date 17 days earlier makes both
        ' counts negative.
        answer = Find(form, "DD2", "15", "MM2", "12", "YY2", "2025")
        Assert.Contains("-17 Days", answer)
        Assert.Contains("-2 weeks and -3 days.", answer)
        UnderSetting("en-US", Sub() Assert.Contains(" 28 Days", Find(form, "DD1", "1", "MM1", "2", "DD2", "1", "MM2", "3", "YY2", "2026")))
    End Sub

    <Fact>
    Public Sub SecondDateErrorShowsOverFirst()
        Dim form = Open("Compare", "CompFm")
        Assert.Equal("Sorry - there is an error in your second date.", Find(form, "DD1", "40", "MM1", "1", "YY1", "2026", "DD2", "1", "MM2", "13", "YY2", "2026"))
        ' DD1 is still 40, so once the second date is fixed, the first date's error shows.
        Assert.Equal("Sorry - there is an error in your first date.", Find(form, "MM2", "1"))
    End Sub
End Class

Public Class AdjustTests
    <Fact>
    Public Sub AddsOrSubtractsWeeksAndDays()
        Dim form = Open("Adjust", "AdjFm")
        Find(form, "DD1", "1", "MM1", "1", "YY1", "2026", "AdjSign", "+", "WkAdj", "2", "DayAdj", "3")
        Assert.Equal("18/01/2026", Ctl(form, "DD2").Text & "/" & Ctl(form, "MM2").Text & "/" & Ctl(form, "YY2").Text)
        Find(form, "AdjSign", "-")
        ' Subtracting the same 17 days from 1 January crosses back into the previous year.
        Assert.Equal("15/12/2025", Ctl(form, "DD2").Text & "/" & Ctl(form, "MM2").Text & "/" & Ctl(form, "YY2").Text)
        UnderSetting("en-US", Sub()
                                  Find(form, "DD1", "1", "MM1", "2", "AdjSign", "+", "WkAdj", "0", "DayAdj", "1")
                                  ' The result stays day first and zero-padded even under a
                                  ' month-first setting.
                                  Assert.Equal("02/02/2026", Ctl(form, "DD2").Text & "/" & Ctl(form, "MM2").Text & "/" & Ctl(form, "YY2").Text)
                              End Sub)
    End Sub

    <Fact>
    Public Sub RejectsABadAdjustment()
        Dim form = Open("Adjust", "AdjFm")
        Assert.Equal("Sorry - there is an error in your adjustment value.", Find(form, "DD1", "1", "MM1", "1", "YY1", "2026", "WkAdj", "x", "DayAdj", "3"))
    End Sub
End Class
