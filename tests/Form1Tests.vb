' Drives the real Form1 as the program does: Show() runs its Load, buttons are pressed and day
' cells clicked. Every expectation comes from DateTime.Today. Run in the it-IT culture.
Public Class Form1Tests
    Private ReadOnly Today As Date = Date.Today
    Private ReadOnly First As New Date(Date.Today.Year, Date.Today.Month, 1)

    Private Function Open() As Calendario_Alsavex.Form1
        Dim f As New Calendario_Alsavex.Form1()
        f.Show()
        Return f
    End Function

    Private Function Cell(f As Form, index As Integer) As Label
        ' Day cells are the labels whose Tag holds an integer index; labels without a Tag are
        ' skipped, and Single throws if no label or more than one label carries the index.
        Return f.Controls.OfType(Of Label)().Single(Function(l) l.Tag IsNot Nothing AndAlso CInt(l.Tag) = index)
    End Function

    Private Function DayCell(f As Form, month As Date, day As Integer) As Label
        ' Shifts DayOfWeek so Monday is column 0 and Sunday is column 6; for a month starting on
        ' Wednesday, (3 + 6) Mod 7 = 2, so day 10 is cell 2 + 9 = 11.
        Return Cell(f, (month.DayOfWeek + 6) Mod 7 + day - 1)
    End Function

    Private Sub Press(f As Form, name As String)
        ' Controls looks the button up by its Name, so a renamed button makes this lookup come
        ' back empty and the test fail.
        CType(f.Controls(name), Button).PerformClick()
    End Sub

    Private Sub ClickDay(f As Form, month As Date, day As Integer)
        ' Label has no PerformClick and OnClick is Protected, so it is invoked through reflection
        ' to raise the cell's Click handlers as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(DayCell(f, month, day), {EventArgs.Empty})
    End Sub

    ' The month drawn: its title and 1st, day 1 in its weekday's column (Monday first), only its
    ' days shown, today LightCyan, weekends LightGray and other days White.
    Private Sub AssertMonth(f As Form, month As Date)
        Assert.Equal(month.ToString("Y"), f.Controls("SelectedDateLabel").Text)
        Assert.Equal(month.ToShortDateString(), f.Controls("Label2").Text)
        Dim column = (month.DayOfWeek + 6) Mod 7
        Dim days = Date.DaysInMonth(month.Year, month.Month)
        ' The largest index a day can need is column 6 plus 30, which is 36, so cell 37 is always
        ' expected hidden.
        For i = 0 To 37
            Dim c = Cell(f, i)
            Dim day = i - column + 1
            Assert.Equal(day >= 1 And day <= days, c.Visible)
            If Not c.Visible Then Continue For
            Assert.Equal(CStr(day), c.Text)
            Assert.Equal(Color.DarkBlue, c.ForeColor)
            ' Today is tested before the weekend, so today falling on a Saturday or Sunday is
            ' still expected LightCyan.
            If month.AddDays(day - 1) = Today Then
                Assert.Equal(Color.LightCyan, c.BackColor)
            ElseIf i Mod 7 >= 5 Then
                Assert.Equal(Color.LightGray, c.BackColor)
            Else
                Assert.Equal(Color.White, c.BackColor)
            End If
        Next
    End Sub

    Private Sub AssertLeap(f As Form, year As Integer)
        Assert.Equal(If(Date.IsLeapYear(year), "Bisestile", ""), f.Controls("Label1").Text)
    End Sub

    <Fact>
    Public Sub StartShowsTheCurrentMonth()
        Using f = Open()
            AssertMonth(f, First)
            Assert.Equal(Color.LightCyan, DayCell(f, First, Today.Day).BackColor)
            Assert.Equal("Oggi " & Today.ToShortDateString(), f.Controls("DateLabel").Text)
            AssertLeap(f, Today.Year)
        End Using
    End Sub

    <Fact>
    Public Sub MesePiuStepsAYearOfMonthsThroughDecember()
        Using f = Open()
            For k = 1 To 12
                Press(f, "ButtMESEpiu")
                ' Stepping from the 1st with AddMonths keeps day 1, so the expected title and
                ' layout match each month shown.
                AssertMonth(f, First.AddMonths(k))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MeseMenoStepsAYearOfMonthsBackThroughJanuary()
        Using f = Open()
            For k = 1 To 12
                Press(f, "ButMESEmeno")
                AssertMonth(f, First.AddMonths(-k))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnnoPiuStepsFourYearsAndTellsTheLeapYear()
        Using f = Open()
            For k = 1 To 4
                Press(f, "ButANNOpiu")
                AssertMonth(f, First.AddYears(k))
                AssertLeap(f, Today.Year + k)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnnoMenoStepsAYearBack()
        Using f = Open()
            Press(f, "ButANNOmeno")
            AssertMonth(f, First.AddYears(-1))
        End Using
    End Sub

    <Fact>
    Public Sub ClickingADayTellsItsDateAndMarksItRed()
        Using f = Open()
            ' Picks a day other than today, using the 2nd when today is the 1st, so the red mark
            ' must move off it.
            Dim other = If(Today.Day = 1, 2, 1)
            ClickDay(f, First, other)
            ClickDay(f, First, Today.Day)
            ' The earlier clicked day has to fall back to DarkBlue once another day is clicked.
            Assert.Equal(Color.DarkBlue, DayCell(f, First, other).ForeColor)
            Assert.Equal(Color.Red, DayCell(f, First, Today.Day).ForeColor)
            Assert.Equal(Today.ToLongDateString(), f.Controls("SelectedDateLabel").Text)
            Assert.Equal("Tot Giorni = " & Today.DayOfYear, f.Controls("Label1").Text)
            Assert.Equal(Today.DayOfWeek.ToString(), f.Controls("Label2").Text)
            ' Clicked again, the same day stays red.
            ClickDay(f, First, Today.Day)
            Assert.Equal(Color.Red, DayCell(f, First, Today.Day).ForeColor)
            ' After a year step the click reads the year shown.
            Press(f, "ButANNOpiu")
            ' The cell is located with next year's month, because the weekday of the 1st, and so
            ' the layout, changes with the year.
            ClickDay(f, First.AddYears(1), 1)
            Assert.Equal(First.AddYears(1).ToLongDateString(), f.Controls("SelectedDateLabel").Text)
        End Using
    End Sub
End Class
