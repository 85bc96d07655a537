Imports System.IO
Imports Calendar

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The calendar's jobs, through frmMain as Calendar.exe shows it. ReadHolidayConfig reads
''' Holidays.csv beside the running exe, which here is the test host, so each test writes the
''' file there and removes it again.
''' </summary>
Public Class CalendarTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for every test, so this path is built per test and Dispose
    ''' removes the file after each one.
    ''' </summary>
    Private ReadOnly CsvPath As String = Path.Combine(Application.StartupPath, "Holidays.csv")

    Private Sub WriteHolidays(ParamArray Rows() As String)
        ' Each row is written as year,month,day,name, using the Shift_JIS encoding.
        File.WriteAllLines(CsvPath, Rows, Text.Encoding.GetEncoding("Shift_JIS"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' File.Delete does not throw for a file that is already gone, so tests that delete the CSV
        ' themselves still dispose cleanly.
        File.Delete(CsvPath)
    End Sub

    Private Shared Function DayLabel(f As frmMain, Day As Integer) As Label
        ' Each direct child of TableLayoutPanel1 is cast to Label, so a child of any other type
        ' would throw here. The first lblDay label whose text equals the day wins, and Nothing is
        ' returned when no cell shows that day.
        For Each lbl As Label In f.Controls.Find("TableLayoutPanel1", False)(0).Controls
            If lbl.Name.StartsWith("lblDay") AndAlso lbl.Text = Day.ToString Then Return lbl
        Next
        Return Nothing
    End Function

    Private Shared Sub ShowMonth(f As frmMain, TheMonth As Integer)
        ' A left click on lblMonth moves forward one month, as MonthLabelRollsTheYearOverBothWays
        ' shows. This loop therefore reaches TheMonth in at most eleven clicks and can cross into
        ' next year.
        Do Until Find(Of Label)(f, "lblMonth").Text = TheMonth & "月"
            Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(MouseButtons.Left))
        Loop
    End Sub

    <Fact>
    Public Sub StartShowsThisMonthWithTodayWeekendsAndHolidays()
        ' The holiday is set to the 1st, or to the 2nd when today is the 1st, so its cell is never
        ' today's highlighted cell.
        Dim HolidayDay As Integer = If(Today.Day = 1, 2, 1)
        WriteHolidays(Today.Year & "," & Today.Month & "," & HolidayDay & ",テストの日")
        Using f As frmMain = Started(Of frmMain)()
            Assert.Equal(Today.Year & "年", Find(Of Label)(f, "lblYear").Text)
            Assert.Equal(Today.Month & "月", Find(Of Label)(f, "lblMonth").Text)
            Dim Tip As ToolTip = Member(f, "tipMain")
            For Day As Integer = 1 To Date.DaysInMonth(Today.Year, Today.Month)
                Dim lbl As Label = DayLabel(f, Day)
                ' The character right after "lblDay" is the column digit, 0 to 6.
                Dim Column As Integer = Integer.Parse(lbl.Name.Substring(6, 1))
                ' Weekday returns 1 for Sunday and 7 for Saturday, so subtracting one puts Sunday
                ' in column 0 and Saturday in column 6.
                Assert.Equal(Weekday(New Date(Today.Year, Today.Month, Day)) - 1, Column)
                If Day = Today.Day Then
                    Assert.Equal(Color.Navy, lbl.BackColor)
                    Assert.Equal(Color.White, lbl.ForeColor)
                ElseIf Day = HolidayDay Then
                    Assert.Equal(Color.Red, lbl.ForeColor)
                    Assert.Equal("テストの日", Tip.GetToolTip(lbl))
                Else
                    ' An ordinary day is red in column 0, blue in column 6 and black otherwise,
                    ' and it has no tooltip.
                    Assert.Equal(If(Column = 0, Color.Red, If(Column = 6, Color.Blue, Color.Black)), lbl.ForeColor)
                    Assert.Equal(String.Empty, Tip.GetToolTip(lbl))
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TodayKeepsNoHolidayTooltipFromTheMonthShownBefore()
        ' Every day of the months either side is a holiday, so one of them has a day in today's cell.
        Dim Rows As New List(Of String)
        For Each Side As Date In {Today.AddMonths(-1), Today.AddMonths(1)}
            For Day As Integer = 1 To Date.DaysInMonth(Side.Year, Side.Month)
                Rows.Add(Side.Year & "," & Side.Month & "," & Day & ",隣の月")
            Next
        Next
        WriteHolidays(Rows.ToArray())
        Using f As frmMain = Started(Of frmMain)()
            Dim Tip As ToolTip = Member(f, "tipMain")
            ' With Right, the month goes back one and then forward one. With Left, it goes forward
            ' one and then back one. In both cases the redraw of the current month must clear any
            ' tooltip the neighbouring month left on today's cell.
            For Each There As MouseButtons In {MouseButtons.Right, MouseButtons.Left}
                Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(There))
                Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(If(There = MouseButtons.Left, MouseButtons.Right, MouseButtons.Left)))
                Assert.Equal(String.Empty, Tip.GetToolTip(DayLabel(f, Today.Day)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub YearLabelLeftClickIsNextYearRightClickPrevious()
        Using f As frmMain = Started(Of frmMain)()
            Dim lblYear As Label = Find(Of Label)(f, "lblYear")
            Raise(lblYear, "MouseClick", Click(MouseButtons.Left))
            ' Left adds a year. The two right clicks that follow go from year +1 down to year -1,
            ' and the month does not change.
            Assert.Equal(Today.Year + 1 & "年", lblYear.Text)
            Raise(lblYear, "MouseClick", Click(MouseButtons.Right))
            Raise(lblYear, "MouseClick", Click(MouseButtons.Right))
            Assert.Equal(Today.Year - 1 & "年", lblYear.Text)
            Assert.Equal(Today.Month & "月", Find(Of Label)(f, "lblMonth").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MonthLabelRollsTheYearOverBothWays()
        Using f As frmMain = Started(Of frmMain)()
            Dim lblMonth As Label = Find(Of Label)(f, "lblMonth")
            ' ShowMonth moves forward to December of the current year. A left click from there
            ' must give January of next year, and a right click must come back to December of this
            ' year.
            ShowMonth(f, 12)
            Raise(lblMonth, "MouseClick", Click(MouseButtons.Left))
            Assert.Equal("1月", lblMonth.Text)
            Assert.Equal(Today.Year + 1 & "年", Find(Of Label)(f, "lblYear").Text)
            Raise(lblMonth, "MouseClick", Click(MouseButtons.Right))
            Assert.Equal("12月", lblMonth.Text)
            Assert.Equal(Today.Year & "年", Find(Of Label)(f, "lblYear").Text)
        End Using
    End Sub

    <Fact>
    Public Sub HolidaysAreReadUpToABadRowAndAMissingFileLeavesTheCalendar()
        ' A day listed for every year and again for the January shown shows the later row's name.
        WriteHolidays("0,1,1,元日", If(Today.Month = 1, Today.Year, Today.Year + 1) & ",1,1,今年の元日", "x,1,2,壊れた行", "0,1,3,読まれない日")
        Using f As frmMain = Started(Of frmMain)()
            ShowMonth(f, 1)
            Dim Tip As ToolTip = Member(f, "tipMain")
            ' Both 1/1 rows apply to the January shown, and the dated row comes later, so its name
            ' is the one that shows.
            Assert.Equal("今年の元日", Tip.GetToolTip(DayLabel(f, 1)))
            Assert.Equal(String.Empty, Tip.GetToolTip(DayLabel(f, 3)))
        End Using
        File.Delete(CsvPath)
        Using f As frmMain = Started(Of frmMain)()
            ' Every month has a 28th, so this checks that the calendar still draws when there is
            ' no file.
            Assert.NotNull(DayLabel(f, 28))
            Assert.Equal(0, DirectCast(Member(f, "tblHoliday"), DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ShippedHolidaysHoldEveryYearAndDatedRows()
        ' Each line of the shipped file must become exactly one row of tblHoliday, whether it is a
        ' year-0 row or a dated row.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Holidays.csv"), CsvPath, True)
        Using f As frmMain = Started(Of frmMain)()
            Assert.Equal(File.ReadAllLines(CsvPath).Length, DirectCast(Member(f, "tblHoliday"), DataTable).Rows.Count)
            Dim Tip As ToolTip = Member(f, "tipMain")
            Dim lblYear As Label = Find(Of Label)(f, "lblYear")
            ' Every month of 2026 and 2027 draws.
            Do Until lblYear.Text = "2026年" AndAlso Find(Of Label)(f, "lblMonth").Text = "1月"
                ' The loop clicks forward while the year is before 2026 and backward otherwise,
                ' until January 2026 shows. Val reads the leading number of a label such as
                ' "2026年".
                Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(If(Val(lblYear.Text) < 2026, MouseButtons.Left, MouseButtons.Right)))
            Loop
            ' Twelve forward clicks from January 2026 land on January 2027, where the 1st and the
            ' 11th are holidays and the 12th is not.
            For i As Integer = 1 To 12
                Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(MouseButtons.Left))
            Next
            Assert.Equal("2027年", lblYear.Text)
            Assert.Equal("元日", Tip.GetToolTip(DayLabel(f, 1)))
            Assert.Equal("成人の日", Tip.GetToolTip(DayLabel(f, 11)))
            Assert.Equal(String.Empty, Tip.GetToolTip(DayLabel(f, 12)))
            ' The last eleven clicks draw February through December 2027.
            For i As Integer = 1 To 11
                Raise(Find(Of Label)(f, "lblMonth"), "MouseClick", Click(MouseButtons.Left))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DragByTheHandleMovesTheWindowUntilRelease()
        Using f As frmMain = Started(Of frmMain)()
            Dim Handle As Label = Find(Of Label)(f, "lblDragHandle")
            Dim Moved As Point = DragTo(Handle, New Point(400, 300))
            ' The form must sit at the point returned by DragTo.
            Assert.Equal(Moved, f.Location)
            ' The cursor then moves with no button held, and the window must stay where the drag
            ' left it.
            Cursor.Position = New Point(500, 400)
            Raise(Handle, "MouseMove", Click(MouseButtons.None))
            Assert.Equal(Moved, f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub RightClickOnAWeekdayHeaderClosesAndTheNextStartIsWhereItWas()
        Dim Settings As Configuration.ApplicationSettingsBase =
            Member(GetType(frmMain).Assembly.GetType("Calendar.My.MySettings"), "Default")
        Dim f As frmMain = Started(Of frmMain)()
        f.Location = New Point(123, 45)
        ' A left click on a weekday header must leave the form open. A right click must close and
        ' dispose it.
        Raise(Find(Of Label)(f, "lblWed"), "MouseClick", Click(MouseButtons.Left))
        Assert.True(f.Visible)
        Raise(Find(Of Label)(f, "lblWed"), "MouseClick", Click(MouseButtons.Right))
        Assert.True(f.IsDisposed)
        ' Saving and reloading the settings shows that the location stored on close survives into
        ' a fresh read, and the next form starts at 123,45.
        Settings.Save()
        Settings.Reload()
        Using g As frmMain = Started(Of frmMain)()
            Assert.Equal(New Point(123, 45), g.Location)
        End Using
    End Sub

    <Fact>
    Public Sub TimerRedrawsTheChosenMonthAndTurnsToTodaysWhenTheDateChanges()
        Using f As frmMain = Started(Of frmMain)()
            Dim lblMonth As Label = Find(Of Label)(f, "lblMonth")
            Dim Timer As Timer = Member(f, "tmrMain")
            Raise(lblMonth, "MouseClick", Click(MouseButtons.Left))
            Dim Chosen As String = lblMonth.Text
            ' A tick on the same date keeps the month the user chose.
            Raise(Timer, "Tick", EventArgs.Empty)
            Assert.Equal(Chosen, lblMonth.Text)
            ' Setting LastTimeDay to yesterday makes the next tick treat the date as changed. The
            ' calendar then returns to today's month with today highlighted, and a further tick
            ' keeps it there.
            SetMember(f, "LastTimeDay", Today.AddDays(-1))
            Raise(Timer, "Tick", EventArgs.Empty)
            Assert.Equal(Today.Month & "月", lblMonth.Text)
            Raise(Timer, "Tick", EventArgs.Empty)
            Assert.Equal(Today.Month & "月", lblMonth.Text)
            Assert.Equal(Color.Navy, DayLabel(f, Today.Day).BackColor)
        End Using
    End Sub
End Class
