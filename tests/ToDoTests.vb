Imports System.IO
Imports ToDo
Imports ToDo.XMLDatabase

''' <summary>
''' The ToDo program's jobs, through frmMain, frmEdit and frmAlarm as ToDo.exe joins them. Each
''' test runs in its own current directory, holding a copy of the shipped Data/ToDo.xml.
''' </summary>
Public Class ToDoTests
    Implements IDisposable

    ''' <summary>
    ''' Home is restored in Dispose. Work is a new random folder under the temp path, unique to each
    ''' test.
    ''' </summary>
    Private ReadOnly Home As String = Directory.GetCurrentDirectory()
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Work, "Data"))
        File.Copy(Path.Combine(ExeFolder, "Data", "ToDo.xml"), Path.Combine(Work, "Data", "ToDo.xml"))
        Directory.SetCurrentDirectory(Work)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied to a list first, so disposing forms does not change the collection
        ' while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' The current directory is moved off Work before the folder and everything in it are
        ' deleted.
        Directory.SetCurrentDirectory(Home)
        Directory.Delete(Work, True)
    End Sub

    Private Shared Function Stored() As DataTable
        Dim Table As DataTable = Nothing
        ' This uses the same relative path and UTF-8 encoding as the tests' writes. A failed read
        ' fails the test here instead of returning an empty table.
        Using Db As New XmlDb("Data", "ToDo.xml", Text.Encoding.UTF8)
            Assert.True(Db.SelectAll(Table, "", "", Nothing))
        End Using
        Return Table
    End Function

    Private Shared Sub Store(Table As DataTable)
        Using Db As New XmlDb("Data", "ToDo.xml", Text.Encoding.UTF8)
            Assert.True(Db.SaveAll(Table, "", "", Nothing))
        End Using
    End Sub

    ''' <summary>Adds a task as frmEdit.RestoreData stores one: dates at midnight, times on 0001/01/01.</summary>
    Private Shared Function AddTask(Table As DataTable, ID As Integer, Title As String, ToD As Date?,
                                    Optional FromD As Date? = Nothing, Optional Category As String = "#FFFFFF",
                                    Optional Alarm As Integer = 0, Optional AlarmFlag As Integer = 0) As DataRow
        Dim Row As DataRow = Table.NewRow()
        Row("ID") = ID : Row("Title") = Title : Row("Category") = Category : Row("Description") = Title & "の説明"
        ' The date goes to FromD or ToD at midnight and the time to FromT or ToT on 0001/01/01
        ' with seconds dropped. For example, 14:37:52 is stored as 14:37:00. A Nothing date leaves
        ' both columns unset.
        If FromD.HasValue Then Row("FromD") = FromD.Value.Date : Row("FromT") = New Date(1, 1, 1, FromD.Value.Hour, FromD.Value.Minute, 0)
        If ToD.HasValue Then Row("ToD") = ToD.Value.Date : Row("ToT") = New Date(1, 1, 1, ToD.Value.Hour, ToD.Value.Minute, 0)
        Row("File") = "" : Row("URL") = "" : Row("Alarm") = Alarm : Row("AlarmFile") = "" : Row("AlarmFlag") = AlarmFlag
        Table.Rows.Add(Row)
        Return Row
    End Function

    Private Shared Function Titles(f As frmMain, Grid As String) As String()
        ' Cell index 2 holds the title.
        Return Find(Of DataGridView)(f, Grid).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value.ToString).ToArray()
    End Function

    Private Shared Sub Tick(f As frmMain)
        ' The main timer's Tick handler is raised directly, so the test does not wait for the
        ' timer's interval.
        Raise(Member(f, "tmrMain"), "Tick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub NewTaskIsCheckedThenSavedWithTheNextIdAndShown()
        Dim Table As DataTable = Stored()
        ' With ID 4 already stored, the next ID must be 5.
        AddTask(Table, 4, "既存", Today.AddDays(30))
        Store(Table)
        Dim Message As String = Nothing
        Using f As frmMain = Started(Of frmMain)()
            ' After the menu click, the handlers follow the order in which the dialogs appear.
            ' First comes the edit dialog's OK with no title, then the message that raises, then
            ' the same dialog filled in with a title and today's end date.
            Answering(Sub() DirectCast(Member(f, "mniNew"), ToolStripMenuItem).PerformClick(),
                      Sub(Edit) Find(Of Button)(Edit, "btnOK").PerformClick(),
                      Noting(Sub(Said) Message = Said),
                      Sub(Edit)
                          Find(Of TextBox)(Edit, "txtTitle").Text = "新しい用事"
                          Find(Of DateTimePicker)(Edit, "dtpToD").Checked = True
                          Find(Of Button)(Edit, "btnOK").PerformClick()
                      End Sub)
            Assert.Equal("タイトル（必須）が未入力です", Message)
            Dim Saved As DataRow = Stored().Select("Title = '新しい用事'").Single()
            Assert.Equal(5, Saved("ID"))
            Assert.Equal(Today, Saved("ToD"))
            ' The new task is checked in dgvToday only after a tick.
            Tick(f)
            Assert.Equal({"新しい用事"}, Titles(f, "dgvToday"))
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsEachTaskInItsTabsAndColourWithTheClock()
        Dim Table As DataTable = Stored()
        AddTask(Table, 1, "今日のこと", Today, Category:="#FF8080")
        AddTask(Table, 2, "明日のこと", Today.AddDays(1))
        ' This task both starts and ends tomorrow, yet it must not appear in dgvTomorrow. It
        ' counts only toward the seven rows of dgvAll.
        AddTask(Table, 3, "明日だけのこと", Today.AddDays(1), FromD:=Today.AddDays(1))
        AddTask(Table, 4, "近日中のこと", Today.AddDays(7))
        ' An end date 7 days ahead is "soon" and 8 days ahead is "someday". A task with no end
        ' date also goes to someday and is listed first there.
        AddTask(Table, 5, "将来のこと", Today.AddDays(8))
        AddTask(Table, 6, "期限なし", Nothing)
        AddTask(Table, 7, "やり残し", Today.AddDays(-1))
        Store(Table)
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' A culture that puts the day first and has its own date separator shows the same tabs.
            For Each Shown As Globalization.CultureInfo In {Culture, New Globalization.CultureInfo("de-DE")}
                Threading.Thread.CurrentThread.CurrentCulture = Shown
                Using f As frmMain = Started(Of frmMain)()
                    Assert.Equal({"今日のこと"}, Titles(f, "dgvToday"))
                    Assert.Equal({"明日のこと"}, Titles(f, "dgvTomorrow"))
                    Assert.Equal({"近日中のこと"}, Titles(f, "dgvSoon"))
                    Assert.Equal({"期限なし", "将来のこと"}, Titles(f, "dgvSomeday"))
                    Assert.Equal({"やり残し"}, Titles(f, "dgvLeft"))
                    Assert.Equal(7, Titles(f, "dgvAll").Length)
                    ' The Category value is the row's background colour. The default "#FFFFFF"
                    ' gives white.
                    Assert.Equal(ColorTranslator.FromHtml("#FF8080"), Find(Of DataGridView)(f, "dgvToday").Rows(0).DefaultCellStyle.BackColor)
                    Assert.Equal(Color.White, Find(Of DataGridView)(f, "dgvLeft").Rows(0).DefaultCellStyle.BackColor)
                    Tick(f)
                    ' In a custom format, "/" is replaced by the current culture's date separator,
                    ' so under de-DE the expected text has dots between the date parts.
                    Assert.Equal(Now.ToString("yyyy/MM/dd HH:mm"), Find(Of Label)(f, "lblNow").Text)
                End Using
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub AMissingOrBrokenDataFileShowsTheMessageAndCloses()
        For Each Broken As String In {Nothing, "<NewDataSet><ToDo>"}
            ' Nothing deletes the file. The other case writes XML that ends unclosed.
            If Broken Is Nothing Then File.Delete("Data/ToDo.xml") Else File.WriteAllText("Data/ToDo.xml", Broken)
            Dim Message As String = Nothing
            Dim f As frmMain = Nothing
            Answering(Sub() f = Started(Of frmMain)(),
                      Noting(Sub(Said) Message = Said))
            ' Queued window messages are run before the message text and the disposed form are
            ' checked.
            Application.DoEvents()
            Assert.StartsWith("データの読込が失敗しました", Message)
            Assert.True(f.IsDisposed)
            ' Shown turns the timer on after Close; the program's loop ends there, the test host's does not.
            DirectCast(Member(f, "tmrMain"), Timer).Stop()
        Next
    End Sub

    <Fact>
    Public Sub EditFillsTheDialogFromTheRowAndWritesItBackById()
        Dim Table As DataTable = Stored()
        AddTask(Table, 2, "そのまま", Today.AddDays(3))
        ' Alarm 4 with AlarmFlag 4 is an end-day alarm that has already fired. The dialog must
        ' show it as a ticked chkAlarmToD.
        AddTask(Table, 3, "古い題名", Today.AddDays(3), Alarm:=4, AlarmFlag:=4)
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            Dim Grid As DataGridView = Find(Of DataGridView)(f, "dgvAll")
            Dim Row As Integer = Array.IndexOf(Titles(f, "dgvAll"), "古い題名")
            ' Double-clicking the title cell of the row selects the task that mniEdit then opens.
            Raise(Grid, "CellMouseDoubleClick", New DataGridViewCellMouseEventArgs(2, Row, 1, 1, Click(MouseButtons.Left)))
            Answering(Sub() DirectCast(Member(f, "mniEdit"), ToolStripMenuItem).PerformClick(),
                      Sub(Edit)
                          Assert.Equal("古い題名", Find(Of TextBox)(Edit, "txtTitle").Text)
                          Assert.True(Find(Of CheckBox)(Edit, "chkAlarmToD").Checked)
                          Assert.Equal(Today.AddDays(3), Find(Of DateTimePicker)(Edit, "dtpToD").Value.Date)
                          Find(Of TextBox)(Edit, "txtTitle").Text = "新しい題名"
                          ' Ticking chkResetAlarm must bring the stored AlarmFlag back to 0, while
                          ' ID 2 stays as it was.
                          Find(Of CheckBox)(Edit, "chkResetAlarm").Checked = True
                          Find(Of Button)(Edit, "btnOK").PerformClick()
                      End Sub)
            Dim Saved As DataTable = Stored()
            Assert.Equal("新しい題名", Saved.Select("ID = 3").Single()("Title"))
            Assert.Equal(0, Saved.Select("ID = 3").Single()("AlarmFlag"))
            Assert.Equal("そのまま", Saved.Select("ID = 2").Single()("Title"))
            Tick(f)
            ' Both end three days ahead, so both appear in dgvSoon. The titles are sorted because
            ' the grid order is not asserted.
            Assert.Equal({"そのまま", "新しい題名"}, Titles(f, "dgvSoon").OrderBy(Function(t) t).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAsksAndOnYesRemovesTheTask()
        Dim Table As DataTable = Stored()
        AddTask(Table, 1, "消す用事", Today)
        AddTask(Table, 2, "残る用事", Today)
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            Dim Row As Integer = Array.IndexOf(Titles(f, "dgvToday"), "消す用事")
            Raise(Find(Of DataGridView)(f, "dgvToday"), "CellMouseDoubleClick", New DataGridViewCellMouseEventArgs(2, Row, 1, 1, Click(MouseButtons.Left)))
            Dim Message As String = Nothing
            ' On No, ID 1 must still be in the file. On Yes, it must be gone. Both times the
            ' question names the task inside 「」.
            For Each Answer As DialogResult In {DialogResult.No, DialogResult.Yes}
                Answering(Sub() DirectCast(Member(f, "mniDelete"), ToolStripMenuItem).PerformClick(),
                          Sub(Box)
                              Message = MessageText(Box)
                              Box.DialogResult = Answer
                          End Sub)
                Assert.Contains("「消す用事」", Message)
                Assert.Equal(Answer = DialogResult.No, Stored().Select("ID = 1").Any())
            Next
            Tick(f)
            Assert.Equal({"残る用事"}, Titles(f, "dgvToday"))
            Assert.Equal({"残る用事"}, Titles(f, "dgvAll"))
        End Using
    End Sub

    <Fact>
    Public Sub AnArmedAlarmOpensItsNoticeOnceAndItsFiredBitsAreSaved()
        Dim Table As DataTable = Stored()
        ' The tests use the Alarm bits as 1 start day, 2 start time, 4 end day and 8 end time.
        ' This task starts and ends today, so both day alarms are due, and 1 Or 4 gives 5.
        Dim Task As DataRow = AddTask(Table, 1, "一日の用事", Today, FromD:=Today, Alarm:=1 Or 4)
        ' A non-empty File and URL enable both open buttons. AlarmsFireOnTheirOwnDayOrMinuteOnly
        ' stores them empty and expects the buttons disabled.
        Task("File") = Path.GetFullPath("Data/ToDo.xml")
        Task("URL") = "https://example.com/"
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            Tick(f)
            Dim Notice As frmAlarm = Application.OpenForms.OfType(Of frmAlarm).Single()
            Assert.Equal("開始日になりました", Find(Of Label)(Notice, "lblStatus").Text)
            Assert.Equal("一日の用事", Find(Of Label)(Notice, "lblTitle").Text)
            ' Drawn looks at the screen pixels, because a label's Text can be set without anything
            ' being painted.
            Assert.True(Drawn(Find(Of Label)(Notice, "lblTitle")), "the title is not drawn")
            Assert.Equal("一日の用事の説明", Find(Of TextBox)(Notice, "txtDescription").Text)
            Assert.True(Find(Of Button)(Notice, "btnOpenFile").Enabled)
            Assert.True(Find(Of Button)(Notice, "btnOpenURL").Enabled)
            ' The fired bits are saved while the notice is still open.
            Assert.Equal(1 Or 4, Stored().Rows(0)("AlarmFlag"))
            Find(Of Button)(Notice, "btnOK").PerformClick()
            Application.DoEvents()
            ' After OK, a tick must not open the notice again, because the saved flags mark both
            ' alarms as fired.
            Tick(f)
            Assert.Empty(Application.OpenForms.OfType(Of frmAlarm))
        End Using
    End Sub

    ''' <summary>Whether a dark pixel of Shown's text reaches the screen within two seconds.</summary>
    Private Shared Function Drawn(Shown As Control) As Boolean
        ' There are up to 40 tries 50 ms apart, about two seconds. Each try copies the control's
        ' screen area and scans its pixels. For index i, i Mod Width is x and i \ Width is y. Any
        ' pixel with brightness below 0.5 counts as text, so the control must be on screen and not
        ' covered.
        Using Shot As New Bitmap(Shown.Width, Shown.Height), Screen As Graphics = Graphics.FromImage(Shot)
            For Wait As Integer = 1 To 40
                Application.DoEvents()
                Threading.Thread.Sleep(50)
                Screen.CopyFromScreen(Shown.PointToScreen(Point.Empty), Point.Empty, Shot.Size)
                For i As Integer = 0 To Shot.Width * Shot.Height - 1
                    If Shot.GetPixel(i Mod Shot.Width, i \ Shot.Width).GetBrightness() < 0.5 Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Public Sub AlarmsFireOnTheirOwnDayOrMinuteOnly()
        ' Times are stored without seconds and compared by minute. Waiting until the second is 50
        ' or less keeps the minute of Now from rolling over between storing and the tick.
        Do While Now.Second > 50
            Threading.Thread.Sleep(1000)
        Loop
        Dim Table As DataTable = Stored()
        ' Only alarms due on their own day or minute may fire. Task 1 fires on its start time.
        ' Task 2 fires on its end time this minute. Task 3's start day was yesterday and its end
        ' day is tomorrow, so neither alarm fires. Task 4 already carries flag 4.
        AddTask(Table, 1, "開始時刻", Today.AddDays(5), FromD:=Now, Alarm:=2)
        AddTask(Table, 2, "終了時刻", Now, Alarm:=8)
        AddTask(Table, 3, "別の日", Today.AddDays(1), FromD:=Today.AddDays(-1), Alarm:=1 Or 4)
        AddTask(Table, 4, "発生済み", Today, Alarm:=4, AlarmFlag:=4)
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            Tick(f)
            Dim Notice As frmAlarm = Application.OpenForms.OfType(Of frmAlarm).Single()
            Assert.Equal("開始時刻になりました", Find(Of Label)(Notice, "lblStatus").Text)
            Assert.False(Find(Of Button)(Notice, "btnOpenFile").Enabled)
            Assert.False(Find(Of Button)(Notice, "btnOpenURL").Enabled)
            ' Rows keep their stored order. Both due alarms are saved as fired even though a
            ' single notice form is open, showing the start-time status.
            Assert.Equal({2, 8, 0, 4}, Stored().Rows.Cast(Of DataRow).Select(Function(r) CInt(r("AlarmFlag"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub NextIdIsOneOnAnEmptyTableThenTheLargestPlusOne()
        Using f As frmMain = Started(Of frmMain)()
            ' GetNextID is private, so it is found and called through reflection.
            Dim NextId As Reflection.MethodInfo = GetType(frmMain).GetMethod("GetNextID", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' The table starts empty, so the result is 1.
            Assert.Equal(1, NextId.Invoke(f, Nothing))
            Dim Table As DataTable = Member(f, "ToDoData")
            AddTask(Table, 1, "a", Nothing) : AddTask(Table, 7, "b", Nothing) : AddTask(Table, 4, "c", Nothing)
            ' The IDs 1, 7 and 4 are not in order, and the result is 8, so the next ID comes from
            ' the largest ID, not from the last row or the row count.
            Assert.Equal(8, NextId.Invoke(f, Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub EachDataCheckStopsOkWithItsMessage()
        ' Each entry adds one invalid setting on top of a title and maps it to the message OK must
        ' show. A title of a single space counts as missing. The "" entry is the valid setup and
        ' must close the dialog with OK and no message.
        Dim Cases As New Dictionary(Of String, Action(Of frmEdit)) From {
            {"タイトル（必須）が未入力です", Sub(e) Find(Of TextBox)(e, "txtTitle").Text = " "},
            {"開始日が未指定の場合は開始時刻は設定できません", Sub(e) Find(Of DateTimePicker)(e, "dtpFromT").Checked = True},
            {"終了日が未指定の場合は終了時刻は設定できません", Sub(e) Find(Of DateTimePicker)(e, "dtpToT").Checked = True},
            {"開始日は終了日以後には設定できません", Sub(e) Dates(e, Today.AddDays(1), Today)},
            {"開始時刻は終了時刻以後には設定できません",
                Sub(e)
                    Dates(e, Today, Today)
                    ' On the same day, a start time of 10:00 against an end time of 9:59 fails.
                    ' The valid case shows that 9:00 against 9:00 passes, so only a start strictly
                    ' after the end is refused.
                    Times(e, #1/1/2001 10:00#, #1/1/2001 9:59#)
                End Sub},
            {"開始日が未指定なのでアラームを設定できません", Sub(e) Find(Of CheckBox)(e, "chkAlarmFromD").Checked = True},
            {"開始時刻が未指定なのでアラームを設定できません",
                Sub(e)
                    Dates(e, Today, Today)
                    ' Ticking a time alarm is refused while its time picker is unchecked, even
                    ' when both dates are set.
                    Find(Of CheckBox)(e, "chkAlarmFromT").Checked = True
                End Sub},
            {"終了日が未指定なのでアラームを設定できません", Sub(e) Find(Of CheckBox)(e, "chkAlarmToD").Checked = True},
            {"終了時刻が未指定なのでアラームを設定できません",
                Sub(e)
                    Dates(e, Today, Today)
                    Find(Of CheckBox)(e, "chkAlarmToT").Checked = True
                End Sub},
            {"URLにはhttp://～またはhttps://～以外は設定できません", Sub(e) Find(Of TextBox)(e, "txtURL").Text = "ftp://example.com/"},
            {"", Sub(e)
                     Dates(e, Today, Today)
                     Times(e, #1/1/2001 9:00#, #1/1/2001 9:00#)
                     Find(Of TextBox)(e, "txtURL").Text = "http://example.com/"
                 End Sub}}
        For Each Check As KeyValuePair(Of String, Action(Of frmEdit)) In Cases
            Using Edit As New frmEdit
                Edit.Show()
                Find(Of TextBox)(Edit, "txtTitle").Text = "題名"
                Check.Value.Invoke(Edit)
                Dim Message As String = ""
                Answering(Sub() Find(Of Button)(Edit, "btnOK").PerformClick(),
                          If(Check.Key = "", {}, {Noting(Sub(Said) Message = Said)}))
                Assert.Equal(Check.Key, Message)
                ' A failed check leaves DialogResult as None, so the dialog stays open.
                Assert.Equal(If(Check.Key = "", DialogResult.OK, DialogResult.None), Edit.DialogResult)
            End Using
        Next
    End Sub

    Private Shared Sub Dates(e As frmEdit, FromD As Date, ToD As Date)
        ' Each picker's value is set and the picker is also ticked, so the date counts as given.
        Find(Of DateTimePicker)(e, "dtpFromD").Value = FromD : Find(Of DateTimePicker)(e, "dtpFromD").Checked = True
        Find(Of DateTimePicker)(e, "dtpToD").Value = ToD : Find(Of DateTimePicker)(e, "dtpToD").Checked = True
    End Sub

    Private Shared Sub Times(e As frmEdit, FromT As Date, ToT As Date)
        Find(Of DateTimePicker)(e, "dtpFromT").Value = FromT : Find(Of DateTimePicker)(e, "dtpFromT").Checked = True
        Find(Of DateTimePicker)(e, "dtpToT").Value = ToT : Find(Of DateTimePicker)(e, "dtpToT").Checked = True
    End Sub

    <Fact>
    Public Sub FoldAndExpandTheWindow()
        Using f As frmMain = Started(Of frmMain)()
            Dim Stretch As Label = Find(Of Label)(f, "lblStretch")
            Dim Tip As ToolTip = Member(f, "tipMain")
            ' One click folds the window to 30 px high, with the restore tooltip and an image. A
            ' second click restores 275 px and the fold tooltip.
            Raise(Stretch, "Click", EventArgs.Empty)
            Assert.Equal(30, f.Height)
            Assert.Equal("元に戻す", Tip.GetToolTip(Stretch))
            Assert.NotNull(Stretch.Image)
            Raise(Stretch, "Click", EventArgs.Empty)
            Assert.Equal(275, f.Height)
            Assert.Equal("おりたたみ", Tip.GetToolTip(Stretch))
        End Using
    End Sub

    <Fact>
    Public Sub DragQuitAndTheNextStartIsWhereItWas()
        Dim Settings As Configuration.ApplicationSettingsBase =
            Member(GetType(frmMain).Assembly.GetType("ToDo.My.MySettings"), "Default")
        Dim f As frmMain = Started(Of frmMain)()
        Dim Moved As Point = DragTo(Find(Of Label)(f, "lblDragHandle"), New Point(600, 200))
        Assert.Equal(Moved, f.Location)
        ' Quit must dispose the form. Saving and reloading the settings then shows that the
        ' dragged location was kept for the next start.
        DirectCast(Member(f, "mniQuit"), ToolStripMenuItem).PerformClick()
        Assert.True(f.IsDisposed)
        Settings.Save()
        Settings.Reload()
        Using g As frmMain = Started(Of frmMain)()
            Assert.Equal(Moved, g.Location)
        End Using
    End Sub

    ''' <summary>ToDo.exe's folder, where the build puts ToDo.chm and Sound/Alarm.wav.</summary>
    Private Shared ReadOnly ExeFolder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>What Body writes through clsLog, read back from the log file.</summary>
    Private Shared Function LoggedBy(Body As Action) As String
        Dim Log As Logging.Log = Member(GetType(frmMain).Assembly.GetType("ToDo.Common"), "clsLog")
        Dim LogFile As String = Log.DefaultFileLogWriter.FullLogFileName
        ' The log's length before Body runs is recorded, so only the bytes appended by Body are
        ' read back. The length is 0 when there is no file yet.
        Dim Before As Long = If(File.Exists(LogFile), New FileInfo(LogFile).Length, 0)
        Body()
        Log.DefaultFileLogWriter.Flush()
        If Not File.Exists(LogFile) Then Return ""
        ' FileShare.ReadWrite lets the file be read while the log writer still has it open.
        Using Stream As New FileStream(LogFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Stream.Seek(Before, SeekOrigin.Begin)
            Return New StreamReader(Stream).ReadToEnd()
        End Using
    End Function

    ''' <summary>Clicks Button and returns the message box it opens, with what was logged.</summary>
    Private Shared Function Failure(Button As Control) As String()
        Dim Message As String = Nothing
        ' Raise is used rather than PerformClick so that a Label, such as lblHelp, works as well
        ' as a Button.
        Dim Logged As String = LoggedBy(Sub() Answering(Sub() Raise(Button, "Click", EventArgs.Empty),
                                                         Noting(Sub(Said) Message = Said)))
        Return {Message, Logged}
    End Function

    <Fact>
    Public Sub HelpAndTheNoticesOpenButtonsShowTheirErrorAndLogIt()
        File.Copy(Path.Combine(ExeFolder, "ToDo.chm"), "ToDo.chm")
        ' The copied help file must begin with the four ASCII bytes ITSF before it is used.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(File.ReadAllBytes("ToDo.chm"), 0, 4))
        Dim Table As DataTable = Stored()
        Dim Task As DataRow = AddTask(Table, 1, "開く用事", Today, Alarm:=4)
        Task("File") = Path.GetFullPath("ToDo.chm")
        Task("URL") = "https://example.com/"
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            Tick(f)
            Dim Notice As frmAlarm = Application.OpenForms.OfType(Of frmAlarm).Single()
            For Each Check In {({Find(Of Label)(f, "lblHelp"), "ヘルプファイルを開けませんでした"}),
                               ({Find(Of Button)(Notice, "btnOpenFile"), "ファイルを開くことができませんでした"}),
                               ({Find(Of Button)(Notice, "btnOpenURL"), "URLを開くことができませんでした"})}
                ' The message is the prefix, then CRLF, then a detail. The log must hold a
                ' tab-delimited Error entry with the same detail, which starts at the prefix
                ' length plus 2, just past the CRLF.
                Dim Result As String() = Failure(Check(0))
                Assert.StartsWith(Check(1) & vbCrLf, Result(0))
                Assert.Contains(vbTab & "Error" & vbTab, Result(1))
                Assert.Contains(Result(0).Substring(Check(1).Length + 2), Result(1))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AMissingAlarmSoundFallsBackToSoundAlarmWav()
        Directory.CreateDirectory("Sound")
        File.Copy(Path.Combine(ExeFolder, "Sound", "Alarm.wav"), Path.Combine("Sound", "Alarm.wav"))
        Dim Table As DataTable = Stored()
        ' The configured sound file does not exist, but Sound/Alarm.wav is present in the working
        ' folder.
        AddTask(Table, 1, "鳴る用事", Today, Alarm:=4).Item("AlarmFile") = Path.GetFullPath("ない音.wav")
        Store(Table)
        Using f As frmMain = Started(Of frmMain)()
            ' The missing sound must log nothing, and one notice must still open.
            Assert.Equal("", LoggedBy(Sub() Tick(f)))
            Assert.Single(Application.OpenForms.OfType(Of frmAlarm))
        End Using
    End Sub

    <Fact>
    Public Sub AnErrorReachesTheLogFileWhileToDoRuns()
        Dim Table As DataTable = Stored()
        ' There is no Sound folder in Work, so both the configured file and the Sound/Alarm.wav
        ' fallback are missing.
        AddTask(Table, 1, "鳴らない用事", Today, Alarm:=4).Item("AlarmFile") = Path.GetFullPath("ない音.wav")
        Store(Table)
        Dim LogFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ToDo")
        Dim Expected As String = Path.Combine(Work, "Sound", "Alarm.wav")
        Using ToDoExe As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(ExeFolder, "ToDo.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Work})
            Try
                Dim Found As Boolean = False
                For Wait As Integer = 1 To 60
                    Threading.Thread.Sleep(500)
                    Found = Directory.Exists(LogFolder) AndAlso Directory.GetFiles(LogFolder, "ToDo.log", SearchOption.AllDirectories).Any(
                        Function(Log) ReadShared(Log).Contains(Expected))
                    If Found Then Exit For
                Next
                Assert.True(Found, "no log entry for " & Expected)
            Finally
                ' The process is killed whether or not the entry was found.
                ToDoExe.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function ReadShared(FileName As String) As String
        ' The log is opened with ReadWrite sharing because the running program may still be
        ' writing to it.
        Using Reader As New StreamReader(New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return Reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub EditDialogColourBrowseClearAndPlay()
        Directory.CreateDirectory("Sound")
        File.Copy(Path.Combine(ExeFolder, "Sound", "Alarm.wav"), Path.Combine("Sound", "Alarm.wav"))
        Using Edit As New frmEdit
            Edit.Show()
            Answering(Sub() Raise(Find(Of Label)(Edit, "lblCategoryColor"), "DoubleClick", EventArgs.Empty),
                      Sub(Dialog)
                          ' The handler sets the colour on the dialog's owner and answers OK. RGB
                          ' 255,128,0 then appears as "#FF8000": FF, 80, 00.
                          DirectCast(Member(Dialog, "owner"), ColorDialog).Color = Color.FromArgb(255, 128, 0)
                          Dialog.DialogResult = DialogResult.OK
                      End Sub)
            Assert.Equal("#FF8000", Find(Of Label)(Edit, "lblColorValue").Text)
            Assert.Equal(Color.FromArgb(255, 128, 0), Find(Of Label)(Edit, "lblCategoryColor").BackColor)
            ' Each browser opens where the code says; a name typed there is taken from that folder.
            Dim Choose As Action(Of Form) =
                Sub(Dialog)
                    Dim Browser As FileDialog = Member(Dialog, "owner")
                    ' A browser that opens with no file name gets Alarm.wav typed in, so the name
                    ' resolves in the folder the browser opened in. A browser that already has a
                    ' name keeps it.
                    If Browser.FileName = "" Then Member(Browser, "fileNameComboBox").Text = "Alarm.wav"
                    DirectCast(Member(Browser, "openSaveButton"), Button).PerformClick()
                End Sub
            Dim AlarmFile As TextBox = Find(Of TextBox)(Edit, "txtAlarmFile")
            Answering(Sub() Raise(Find(Of Button)(Edit, "btnBrowseAlarm"), "Click", EventArgs.Empty), Choose)
            ' The path keeps the code's backslash before Sound, which MONO_IOMAP reads as a separator.
            Assert.Equal(Path.GetFullPath(Path.Combine("Sound", "Alarm.wav")), AlarmFile.Text.Replace("\", "/"))
            Dim FileName As TextBox = Find(Of TextBox)(Edit, "txtFileName")
            FileName.Text = Path.GetFullPath(Path.Combine("Data", "ToDo.xml"))
            ' txtFileName already holds the data file's full path, so the browser must return that
            ' same path.
            Answering(Sub() Raise(Find(Of Button)(Edit, "btnBrowseFile"), "Click", EventArgs.Empty), Choose)
            Assert.Equal(Path.GetFullPath(Path.Combine("Data", "ToDo.xml")), FileName.Text)
            Raise(Find(Of Button)(Edit, "btnClearFile"), "Click", EventArgs.Empty)
            Assert.Equal("", FileName.Text)
            Dim Browse As Button = Find(Of Button)(Edit, "btnBrowseAlarm")
            ' The first Play disables browsing and the second Play enables it again.
            Raise(Find(Of Button)(Edit, "btnPlay"), "Click", EventArgs.Empty)
            Assert.False(Browse.Enabled)
            Raise(Find(Of Button)(Edit, "btnPlay"), "Click", EventArgs.Empty)
            Assert.True(Browse.Enabled)
            Raise(Find(Of Button)(Edit, "btnClearAlarmFile"), "Click", EventArgs.Empty)
            Assert.Equal("", AlarmFile.Text)
        End Using
    End Sub
End Class
