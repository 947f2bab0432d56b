''' <summary>
''' Shows a month calendar as a grid of labels created at run time, with buttons that step by month
''' or by year. Load builds the grid and sets the month one below the current one, then calls the
''' month-forward handler so the first display is the current month. Each navigation handler updates
''' YrNum, MonthNum and StartDate, then calls UpDateDisplay, which places the day numbers from
''' StartDate's weekday column with Monday first. Clicking a day builds SelectedDate and shows it
''' through SwitchBack, and ButtonNum remembers the clicked label so its red text can be reset on
''' the next click.
''' </summary>
Public Class Form1
        Dim YrNum As Long, MonthNum As Long, DayNum As Long, MonthDays As Integer, StartNum As Integer, StartDate As Date, SelectedDate As Date, ButtonNum As Integer
        Dim CurMonth As Boolean
        ''' <summary>
        ''' Holds 43 slots, but the load loop fills only indexes 0 to 37, and every other method
        ''' stays inside that range.
        ''' </summary>
        Dim Cella(42) As Label

        Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim Colonna, Riga, GridCounter As Integer
            Colonna = 0
            GridCounter = 0

            For Riga = 0 To 5 Step 1
                For Colonna = 0 To 6 Step 1
                    Cella(GridCounter) = New Label
                    ' Cells are placed 56 pixels apart vertically and 77 apart horizontally, so
                    ' index 8 (row 1, column 1) lands at top 174, left 147.
                    Cella(GridCounter).Top = 56 * Riga + 118
                    Cella(GridCounter).Left = 77 * Colonna + 70
                    Cella(GridCounter).Size = New System.Drawing.Size(62, 42)
                    Cella(GridCounter).BorderStyle = BorderStyle.FixedSingle
                    Cella(GridCounter).Tag = GridCounter
                    Cella(GridCounter).TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(Cella(GridCounter))
                    AddHandler Cella(GridCounter).Click, AddressOf Cella_Click
                    GridCounter = GridCounter + 1
                    ' The last row starts at index 35, so after three cells the counter reaches 38
                    ' and the inner loop stops. Row 5 is the last row, so the outer loop ends
                    ' there too.
                    If GridCounter > 37 Then Exit For
                Next Colonna

            Next Riga
            Label1.Text = ""
            Label2.Text = ""

            YrNum = Now.Year
            DayNum = Now.Day
            ' Set one lower because the call below adds one. In January 0 becomes 1 without
            ' changing the year.
            MonthNum = Now.Month - 1
            ButtonNum = 1
            StartDate = Today
            Me.DateLabel.Text = "Oggi " & StartDate
            ButtMESEpiu_Click(Me.ButtMESEpiu, New EventArgs())   ' aggiungo +1 ad Mese in corso 

        End Sub

        Private Sub Cella_Click(sender As Object, e As EventArgs)
            ' The day/month/year string becomes a Date through VB's implicit conversion, which
            ' reads it by the current culture.
            SelectedDate = sender.Text & "/" & MonthNum & "/" & YrNum
            SwitchBack()
            sender.ForeColor = Color.Red
            ' Saved after SwitchBack, so the next click resets this label's colour rather than its
            ' own.
            ButtonNum = sender.tag

        End Sub

        Private Sub ButtMESEpiu_Click(sender As System.Object, e As System.EventArgs) Handles ButtMESEpiu.Click
        MonthNum += 1
        If MonthNum = 13 Then
            YrNum += 1
            MonthNum = 1
        End If
        StartDate = 1 & "/" & MonthNum & "/" & YrNum
        UpDateDisplay()

        End Sub
        Private Sub ButMESEmeno_Click(sender As System.Object, e As System.EventArgs) Handles ButMESEmeno.Click
        MonthNum -= 1
        If MonthNum = 0 Then
            YrNum -= 1
            MonthNum = 12

        End If
        StartDate = 1 & "/" & MonthNum & "/" & YrNum
        UpDateDisplay()
    End Sub
        Private Sub ButANNOmeno_Click(sender As System.Object, e As System.EventArgs) Handles ButANNOmeno.Click
            ' StartDate is always the 1st of the month, so AddYears keeps the month, and YrNum is
            ' resynced from it.
            StartDate = StartDate.AddYears(-1)
            YrNum = StartDate.Year
            UpDateDisplay()
        End Sub
        Private Sub ButANNOpiu_Click(sender As System.Object, e As System.EventArgs) Handles ButANNOpiu.Click
            StartDate = StartDate.AddYears(1)
            YrNum = StartDate.Year
            UpDateDisplay()
        End Sub
        Sub UpDateDisplay()
            Dim grid As Integer
            ' Gives 0 for Monday up to 6 for Sunday. A month starting on Wednesday gives 2, so day
            ' 1 goes in cell 2.
            StartNum = Weekday(StartDate,
            FirstDayOfWeek.Monday) - 1
            MonthDays = Date.DaysInMonth(YrNum, MonthNum)
            ' The leap-year note depends only on the shown year's February, not on the shown
            ' month.
            If Date.DaysInMonth(YrNum, 2) = 29 Then
                Label1.Text = "Bisestile"
            Else
                Label1.Text = ""
                End If
            If MonthNum = Now.Month And YrNum = Now.Year Then
                CurMonth = True
            Else
                CurMonth = False
            End If

            SelectedDateLabel.Text = StartDate.ToString("Y")

            ' These hides also cover the first and last day cells, but the third loop shows those
            ' two cells again.
            For grid = 0 To StartNum
                Cella(grid).Visible = False

            Next

            For grid = StartNum + MonthDays - 1 To 37
                Cella(grid).Visible = False

            Next
            For grid = StartNum To StartNum + MonthDays - 1
                Cella(grid).Visible = True
                Cella(grid).Text = grid - StartNum + 1
            If (CurMonth And grid - StartNum + 1 = Now.Day) Then
                Cella(grid).ForeColor = Color.DarkBlue
                Cella(grid).BackColor = Color.LightCyan
            Else
                ' The index mod 7 is the column, so 5 and 6 are Saturday and Sunday.
                If grid Mod 7 = 6 Or grid Mod 7 = 5 Then
                    Cella(grid).ForeColor = Color.DarkBlue
                    Cella(grid).BackColor = Color.LightGray
                    Else
                        Cella(grid).ForeColor = Color.DarkBlue
                        Cella(grid).BackColor = Color.White
                    End If

                End If

            Next
            Label2.Text = StartDate
        End Sub
        Sub SwitchBack()
            ' Returns the previously clicked label to the normal day colour before the new one
            ' turns red.
            Cella(ButtonNum).ForeColor = Color.DarkBlue
            SelectedDateLabel.Text = SelectedDate.ToLongDateString
            Label1.Text = "Tot Giorni = " & SelectedDate.DayOfYear.ToString
            Label2.Text = SelectedDate.DayOfWeek.ToString

        End Sub
    End Class
