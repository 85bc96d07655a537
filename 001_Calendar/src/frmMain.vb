''' <summary>
''' Shows one month as a grid of day labels (seven columns, six rows), colouring weekends, holidays
''' and today. On load it restores the saved window position, reads holidays from a CSV file into an
''' in-memory table and draws the current month. Every redraw goes through DispDays, which asks
''' GetHolidays for that month's holidays. The year and month clicks and the timer change the shared
''' chosen year and month fields before redrawing, a drag label moves the window, and closing saves
''' the position.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Filled once by ReadHolidayConfig; rows with Year 0 match every year in GetHolidays' filter.
    ''' </summary>
    Dim tblHoliday As New DataTable("Holidays")
    ''' <summary>
    ''' The chosen year and month are shared by the click handlers and the timer; a month is always
    ''' drawn from day 1, so the day never goes out of range.
    ''' </summary>
    Dim intDsgYear As Integer = Year(Today)
    Dim intDsgMonth As Integer = Month(Today)
    ''' <summary>
    ''' Date seen at the previous tick, compared with Today to notice that midnight has passed.
    ''' </summary>
    Dim LastTimeDay As Date = Today

    Dim Dragging As Boolean = False
    ''' <summary>
    ''' Cursor offset inside the drag label at the moment of the press, so the window keeps the same
    ''' grip point while it moves.
    ''' </summary>
    Dim ClickedPos As Point = Nothing

    Sub New()
        ' These values are never used for moving, because Dragging only turns True in MouseDown,
        ' which sets ClickedPos first.
        ClickedPos.X = -1
        ClickedPos.Y = -1
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.Location
        ' DispDays filters on the columns that ReadHolidayConfig adds, so the table must be read
        ' first.
        Call ReadHolidayConfig()
        Call DispDays(Today)
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.Location = Me.Location
    End Sub

    Private Sub tmrMain_Tick(sender As Object, e As EventArgs) Handles tmrMain.Tick
        ' The timer fires every 30 s. When the date changes, today's month becomes the chosen
        ' month and the highlight moves; otherwise it redraws the chosen month.
        If (LastTimeDay <> Today) Then
            intDsgYear = Year(Today)
            intDsgMonth = Month(Today)
        End If
        Call DispDays(New Date(intDsgYear, intDsgMonth, 1))
        ' Updated after the redraw so the next tick compares against the current day.
        LastTimeDay = Today
    End Sub

    Private Sub lblDragHandle_MouseDown(sender As Object, e As MouseEventArgs) Handles lblDragHandle.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Dragging = True
            ClickedPos = e.Location
        End If
    End Sub

    Private Sub lblDragHandle_MouseLeave(sender As Object, e As EventArgs) Handles lblDragHandle.MouseLeave
        ' Leaving the label also ends the drag, so a quick move off it stops the window from
        ' following.
        Dragging = False
    End Sub

    Private Sub lblDragHandle_MouseMove(sender As Object, e As MouseEventArgs) Handles lblDragHandle.MouseMove
        If (Dragging) Then
            ' Window position is the screen cursor minus the grip offset minus the label's
            ' Location; with the label at (10,5), a press at (20,8) and the cursor at (500,300),
            ' Left becomes 470 and Top 287.
            Me.Left = MousePosition.X - ClickedPos.X - lblDragHandle.Location.X
            Me.Top = MousePosition.Y - ClickedPos.Y - lblDragHandle.Location.Y
        End If
    End Sub

    Private Sub lblDragHandle_MouseUp(sender As Object, e As MouseEventArgs) Handles lblDragHandle.MouseUp
        Dragging = False
    End Sub

    Private Sub lblYear_MouseClick(sender As Object, e As MouseEventArgs) Handles lblYear.MouseClick
        ' A left click moves to the next year and any other button to the previous one, keeping
        ' the month.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            intDsgYear = intDsgYear + 1
        Else
            intDsgYear = intDsgYear - 1
        End If
        Call DispDays(New Date(intDsgYear, intDsgMonth, 1))
    End Sub

    Private Sub lblMonth_MouseClick(sender As Object, e As MouseEventArgs) Handles lblMonth.MouseClick
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Wraps across years, so a left click on December gives January of the next year and a
            ' right click on January gives December of the previous year.
            If (intDsgMonth = 12) Then
                intDsgYear = intDsgYear + 1
                intDsgMonth = 1
            Else
                intDsgMonth = intDsgMonth + 1
            End If
        Else
            If (intDsgMonth = 1) Then
                intDsgYear = intDsgYear - 1
                intDsgMonth = 12
            Else
                intDsgMonth = intDsgMonth - 1
            End If
        End If
        Call DispDays(New Date(intDsgYear, intDsgMonth, 1))
    End Sub

    Private Sub lblHeader_MouseClick(sender As Object, e As MouseEventArgs) Handles lblSun.MouseClick, lblMon.MouseClick, lblTue.MouseClick, lblWed.MouseClick, _
                                                                                            lblThu.MouseClick, lblFri.MouseClick, lblSat.MouseClick
        ' A right click on any weekday header closes the form, and FormClosed then stores the
        ' location.
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            Me.Close()
        End If
    End Sub

    Private Sub ReadHolidayConfig()
        ' A missing file or a short or non-numeric row ends loading; rows already added stay, and
        ' the calendar then colours only weekends and today.
        Try
            tblHoliday.Columns.Add("Year", GetType(Integer))
            tblHoliday.Columns.Add("Month", GetType(Integer))
            tblHoliday.Columns.Add("Day", GetType(Integer))
            tblHoliday.Columns.Add("Name", GetType(String))
            ' Each record in the file is year, month, day and name, decoded as Shift_JIS.
            Using Parser As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                Application.StartupPath & "\Holidays.csv", System.Text.Encoding.GetEncoding("Shift_JIS"))
                Parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                Parser.SetDelimiters(",")
                While Not Parser.EndOfData
                    Dim Line() As String = Parser.ReadFields()
                    Dim newRow As DataRow = tblHoliday.NewRow()
                    newRow("Year") = Integer.Parse(Line(0))
                    newRow("Month") = Integer.Parse(Line(1))
                    newRow("Day") = Integer.Parse(Line(2))
                    newRow("Name") = Line(3)
                    tblHoliday.Rows.Add(newRow)
                End While
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetHolidays(Year As Integer, Month As Integer) As Dictionary(Of Integer, String)
        Dim HolidayNameList As New Dictionary(Of Integer, String)

        ' For month 5 the filter reads "(Year=<year> OR Year=0) AND Month=5", so yearly holidays
        ' stored with Year 0 are included.
        tblHoliday.DefaultView.RowFilter = "(Year=" + Year.ToString + " OR Year=0) AND Month=" + Month.ToString

        Dim tblTemp As DataTable = tblHoliday.DefaultView.ToTable
        Dim dr As DataRow
        Dim day As Integer

        For Each dr In tblTemp.Rows
            day = Integer.Parse(dr("Day").ToString)
            ' If the CSV lists the same day twice for this month, the later row's name is kept.
            HolidayNameList.Item(day) = dr("Name").ToString
        Next

        Return HolidayNameList
    End Function

    Private Sub DispDays(TheDay As Date)
        Dim intYear As Integer = Year(TheDay)
        Dim intMonth As Integer = Month(TheDay)

        lblYear.Text = intYear.ToString + "年"
        lblMonth.Text = intMonth.ToString + "月"

        Dim FirstWdayNum As Integer
        Dim FirstDay As Date = New Date(intYear, intMonth, 1)
        ' Weekday gives 1 for Sunday, so FirstWdayNum runs from 0 to 6 and equals the number of
        ' blank cells before day 1.
        FirstWdayNum = Weekday(FirstDay, FirstDayOfWeek.Sunday) - 1

        Dim ThisMonthDays As Integer = DateTime.DaysInMonth(intYear, intMonth)

        Dim HolidayList As Dictionary(Of Integer, String) = GetHolidays(intYear, intMonth)

        ' Set days
        Dim intWeek As Integer = 0
        Do
            Dim intWday As Integer = 0
            Do
                ' Labels are named by column then row, so lblDay25 is the Tuesday cell of the
                ' sixth row; the search includes nested containers.
                Dim lblDay As Label = Controls.Find("lblDay" + intWday.ToString + intWeek.ToString, True)(0)
                ' If the month starts on a Wednesday, FirstWdayNum is 3: cell (0,0) gives -2 and
                ' stays blank, cell (3,0) gives 1, and cell (0,1) gives 5.
                Dim DayNum As Integer = intWeek * 7 + intWday - FirstWdayNum + 1
                ' Six rows of seven cells fit any month, even a 31-day month starting on Saturday
                ' (6 blanks plus 31 days is 37 cells).
                If (DayNum < 1 OrElse ThisMonthDays < DayNum) Then
                    lblDay.Text = String.Empty
                    lblDay.BackColor = Color.Transparent
                    tipMain.SetToolTip(lblDay, String.Empty)
                Else
                    lblDay.Text = DayNum.ToString
                    tipMain.SetToolTip(lblDay, String.Empty)
                    ' Today's highlight is checked first, so it hides any holiday colour and
                    ' tooltip for that day.
                    If (intYear = Year(Today) AndAlso intMonth = Month(Today) AndAlso DayNum = DateAndTime.Day(Today)) Then
                        lblDay.BackColor = Color.Navy
                        lblDay.ForeColor = Color.White
                    Else
                        lblDay.BackColor = Color.Transparent
                        ' A holiday gets red text and its name as a tooltip; otherwise the Sunday
                        ' column is red and the Saturday column blue.
                        If (HolidayList.Keys.Contains(DayNum)) Then
                            lblDay.ForeColor = Color.Red
                            tipMain.SetToolTip(lblDay, HolidayList.Item(DayNum))
                        Else
                            If (intWday = 0) Then
                                lblDay.ForeColor = Color.Red
                            ElseIf (intWday = 6) Then
                                lblDay.ForeColor = Color.Blue
                            Else
                                lblDay.ForeColor = Color.Black
                            End If
                        End If
                    End If
                End If
                intWday = intWday + 1
            Loop While intWday <= 6
            intWeek = intWeek + 1
        Loop While intWeek <= 5

    End Sub

End Class
