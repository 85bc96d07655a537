Imports ToDo.XMLDatabase
Imports ToDo.DateTimeUtility
''' <summary>
''' ToDoアプリのメインフォーム
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' ウインドウサイズ定数
    ''' </summary>
    Private Const CN_OpHeight As Integer = 275
    ''' <summary>
    ''' 30 leaves only the title row; 275 above matches the designer's client height.
    ''' </summary>
    Private Const CN_ClHeight As Integer = 30

    ''' <summary>
    ''' ウインドウ状態
    ''' </summary>
    Private Enum WinSize As Integer
        ''' <summary>
        ''' Fold pairs with CN_ClHeight and Expand with CN_OpHeight in lblStretch_Click; the form
        ''' starts in Expand.
        ''' </summary>
        Fold = 0
        Expand = 1
    End Enum

    ''' <summary>
    ''' カレントデータ
    ''' </summary>
    Dim ToDoData As DataTable

    ''' <summary>
    ''' カレントウインドウ状態
    ''' </summary>
    Dim WinStat As WinSize = WinSize.Expand

    ''' <summary>
    ''' ドラッグ中
    ''' </summary>
    Dim Dragging As Boolean = False

    ''' <summary>
    ''' マウスクリック位置
    ''' </summary>
    Dim ClickedPos As New Point With {.X = -1, .Y = -1}

    ''' <summary>
    ''' 即時終了フラグ
    ''' </summary>
    Dim ExFlag As Boolean = False

    Dim TargetRow As DataRow = Nothing


    ''' <summary>
    ''' 初期化
    ''' </summary>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        InitForm()
        ReadData()
        If Not ExFlag Then
            DispData()
        End If
    End Sub

    ''' <summary>
    ''' ウインドウ起動後処理
    ''' </summary>
    Private Sub frmMain_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        '致命的エラーの時即時終了
        If ExFlag Then
            ' A load failure only sets ExFlag during Load, and the form is closed here once it has
            ' been shown.
            Close()
        End If
        tmrMain.Enabled = True
    End Sub

    ''' <summary>
    ''' フォームの終了
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stores the window position so that InitForm can restore it on the next start.
        My.Settings.Location = Me.Location

    End Sub

    ''' <summary>
    ''' ヘルプ
    ''' </summary>
    Private Sub lblHelp_Click(sender As Object, e As EventArgs) Handles lblHelp.Click
        ' The help file is looked up in the current working directory, which is not necessarily
        ' the directory of the executable.
        Dim Path As String = IO.Directory.GetCurrentDirectory & "\ToDo.chm"
        Try
            System.Diagnostics.Process.Start(Path)
        Catch ex As Exception
            MsgBox("ヘルプファイルを開けませんでした" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            clsLog.WriteException(ex, TraceEventType.Error, Now().ToString)
        End Try
    End Sub

    ''' <summary>
    ''' 伸縮ボタンクリック
    ''' </summary>
    Private Sub lblStretch_Click(sender As Object, e As System.EventArgs) Handles lblStretch.Click
        Select Case WinStat
            Case WinSize.Expand
                ' Each click toggles between the two heights and swaps the icon and tooltip, so
                ' WinStat must always match the height actually applied.
                Me.Height = CN_ClHeight
                WinStat = WinSize.Fold
                lblStretch.Image = My.Resources.expand
                tipMain.SetToolTip(lblStretch, "元に戻す")
            Case WinSize.Fold
                Me.Height = CN_OpHeight
                WinStat = WinSize.Expand
                lblStretch.Image = My.Resources.fold
                tipMain.SetToolTip(lblStretch, "おりたたみ")
        End Select
    End Sub

    ''' <summary>
    ''' ドラッグハンドルマウスダウンイベント
    ''' </summary>
    Private Sub lblDragHandle_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblDragHandle.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dragging = True
            ' e.Location is relative to the drag label, so MouseMove can keep that same point
            ' under the cursor.
            ClickedPos = e.Location
        End If
    End Sub
    ''' <summary>
    ''' ドラッグハンドルマウスリーブ
    ''' </summary>
    Private Sub lblDragHandle_MouseLeave(sender As Object, e As System.EventArgs) Handles lblDragHandle.MouseLeave
        ' Leaving the label ends the drag, so a fast move that escapes the label stops moving the
        ' form.
        Dragging = False
    End Sub

    ''' <summary>
    ''' ドラッグハンドルマウスムーブイベント
    ''' </summary>
    Private Sub lblDragHandle_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblDragHandle.MouseMove
        If Dragging Then
            ' Example: with the cursor at screen X 500, a grab point 10 pixels into the label and
            ' the label at X 40, Left becomes 450.
            Me.Left = Windows.Forms.Control.MousePosition.X - ClickedPos.X - lblDragHandle.Location.X
            Me.Top = System.Windows.Forms.Control.MousePosition.Y - ClickedPos.Y - lblDragHandle.Location.Y
        End If
    End Sub

    ''' <summary>
    ''' ドラッグハンドルマウスアップイベント
    ''' </summary>
    Private Sub lblDragHandle_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblDragHandle.MouseUp
        Dragging = False
    End Sub

    ''' <summary>
    ''' 定期処理
    ''' </summary>
    Private Sub tmrMain_Tick(sender As Object, e As System.EventArgs) Handles tmrMain.Tick
        '現在時刻の表示
        lblNow.Text = Now().ToString("yyyy/MM/dd HH:mm")
        '一覧表示の更新
        DispData()
        'アラーム処理
        CheckAlarm()
    End Sub

    ''' <summary>
    ''' マウスダブルクリックイベント
    ''' </summary>
    Private Sub DGV_CellMouseDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvToday.CellMouseDoubleClick, dgvTomorrow.CellMouseDoubleClick, dgvSoon.CellMouseDoubleClick, dgvSomeday.CellMouseDoubleClick, dgvLeft.CellMouseDoubleClick, dgvAll.CellMouseDoubleClick
        ' Double-clicks on header cells (index -1) and with buttons other than the left one are
        ' ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        Dim MyDGV As DataGridView = sender
        '行選択 
        ToDoData.DefaultView.RowFilter = "ID=" & MyDGV.Rows(e.RowIndex).Cells(0).Value.ToString()
        ' ToTable builds a new table, so TargetRow is a detached copy of the row rather than the
        ' live row.
        TargetRow = ToDoData.DefaultView.ToTable().Rows(0)

        ctmDGV.Show(System.Windows.Forms.Control.MousePosition)
    End Sub

    ''' <summary>
    ''' 新規
    ''' </summary>
    Private Sub mniNew_Click(sender As System.Object, e As System.EventArgs) Handles mniNew.Click
        ' The timer is stopped so that ticks do not rebind the grids or raise alarms while the
        ' modal dialog is open.
        tmrMain.Enabled = False
        frmEdit.Mode = frmEdit.EditMode.CreateNew
        If frmEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim NewRow As DataRow = ToDoData.NewRow
            NewRow.ItemArray = frmEdit.RowData.ItemArray
            ' Whatever ID the dialog produced is replaced with one past the current maximum.
            NewRow("ID") = GetNextID()
            ToDoData.Rows.Add(NewRow)
            SaveData()
        End If
        ' Disposing the default instance makes the next access create a fresh dialog.
        frmEdit.Dispose()
        tmrMain.Enabled = True
    End Sub

    ''' <summary>
    ''' 終了
    ''' </summary>
    Private Sub mniQuit_Click(sender As Object, e As EventArgs) Handles mniQuit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 編集
    ''' </summary>
    Private Sub mniEdit_Click(sender As System.Object, e As System.EventArgs) Handles mniEdit.Click
        tmrMain.Enabled = False
        frmEdit.Mode = frmEdit.EditMode.Edit
        frmEdit.RowData = TargetRow
        If frmEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '編集したデータをテーブル定義に変換
            Dim TrData As New Dictionary(Of String, Object)

            For Each col As DataColumn In ToDoData.Columns
                ' Values are taken by column name, so the dictionary keys match the table
                ' definition regardless of column order.
                TrData.Add(col.ColumnName, frmEdit.RowData(col.ColumnName))
            Next
            'ファイル更新
            Using MyXmlDb As New XmlDb(CN_Path, CN_File, System.Text.Encoding.UTF8)
                MyXmlDb.UpdateRow(TrData, {"ID"}, "", "", Nothing)
            End Using
            'データの再読込！
            ReadData()

        End If
        frmEdit.Dispose()
        tmrMain.Enabled = True
    End Sub


    ''' <summary>
    ''' 削除
    ''' </summary>
    Private Sub mniDelete_Click(sender As System.Object, e As System.EventArgs) Handles mniDelete.Click
        ' DefaultButton2 makes No the default answer.
        Dim Str As String = "以下の予定を削除しますか？" & vbCrLf & "「" & TargetRow("Title").ToString & "」"
        Dim ans As MsgBoxResult = MsgBox(Str, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "削除確認")
        If ans.Equals(MsgBoxResult.Yes) Then
            'メインデータから削除
            For Each RC As DataRow In ToDoData.Rows
                ' Exit For leaves the loop right after Remove, before the enumerator moves on over
                ' the changed collection.
                If RC("ID").Equals(TargetRow("ID")) Then
                    ToDoData.Rows.Remove(RC)
                    Exit For
                End If
            Next
            'ファイル更新
            SaveData()
        End If
    End Sub

    ''' <summary>
    ''' フォームの初期化
    ''' </summary>
    Private Sub InitForm()
        '位置の復元
        Me.Location = My.Settings.Location
        'tabのサイズ
        tbcMain.SizeMode = TabSizeMode.Fixed
        ' Fixed mode gives every tab the same 65x20 header regardless of its caption.
        tbcMain.ItemSize = New Size(65, 20)
        'DGV 
        dgvToday.AutoGenerateColumns = False
        ' With auto-generation off, each grid shows only its designer columns, and the code reads
        ' ID from cell 0 and the colour from cell 1.
        dgvTomorrow.AutoGenerateColumns = False
        dgvSoon.AutoGenerateColumns = False
        dgvSomeday.AutoGenerateColumns = False
        dgvLeft.AutoGenerateColumns = False
        dgvAll.AutoGenerateColumns = False
    End Sub


    ''' <summary>
    ''' データの読込
    ''' </summary>
    Private Sub ReadData()
        'ファイルの読込
        Using MyXmlDb As New XmlDb(CN_Path, CN_File, System.Text.Encoding.UTF8)
            'データの読込
            If Not MyXmlDb.SelectAll(ToDoData, "", "", Nothing) Then
                MsgBox("データの読込が失敗しました" & vbCrLf & MyXmlDb.Exception.Message, MsgBoxStyle.Exclamation)
                clsLog.WriteException(New Exception(MyXmlDb.Exception.Message), TraceEventType.Critical, Now().ToString)
                'メインフォームを終了する
                ExFlag = True
            End If
        End Using
    End Sub

    ''' <summary>
    ''' データの保存
    ''' </summary>
    Private Sub SaveData()
        Using MyXmlDb As New XmlDb(CN_Path, CN_File, System.Text.Encoding.UTF8)
            'データの書込
            If Not MyXmlDb.SaveAll(ToDoData, "", "", Nothing) Then
                MsgBox("データの書込が失敗しました" & vbCrLf & MyXmlDb.Exception.Message, MsgBoxStyle.Exclamation)
                clsLog.WriteException(New Exception(MyXmlDb.Exception.Message), TraceEventType.Error, Now().ToString)
                Exit Sub
            End If
        End Using
    End Sub

    ''' <summary>
    ''' データの表示
    ''' </summary>
    Private Sub DispData()
        ' Every grid is unbound first, so a rebuild, including one on each tick, starts from empty
        ' grids and any selection is reset.
        dgvToday.DataSource = Nothing
        dgvTomorrow.DataSource = Nothing
        dgvSoon.DataSource = Nothing
        dgvSomeday.DataSource = Nothing
        dgvLeft.DataSource = Nothing
        dgvAll.DataSource = Nothing

        ' When no data was loaded, ExFlag is set so that the form closes.
        If IsNothing(ToDoData) Then
            MsgBox("データがありません", MsgBoxStyle.Exclamation)
            clsLog.WriteException(New Exception("データが空"), TraceEventType.Critical, Now().ToString)
            ExFlag = True
            Exit Sub
        End If

        Dim RowData As DataTable
        Dim TomorrowDay As Date
        Dim SoonDay As Date

        'データセットの複写
        Dim DData As DataTable = ToDoData.Copy()
        DData.DefaultView.RowFilter = ""
        DData.DefaultView.Sort = "ToD, ToT"

        'すべて
        RowData = DData.DefaultView.ToTable
        dgvAll.DataSource = RowData
        SetRowColor(dgvAll)
        '今日
        DData.DefaultView.RowFilter = "ToD = '" & DateUtil.DateStr(Today()) & "'"
        RowData = DData.DefaultView.ToTable
        dgvToday.DataSource = RowData
        SetRowColor(dgvToday)
        '明日
        TomorrowDay = DateUtil.SetNullTime(DateAdd(DateInterval.Day, 1, Today()))
        ' Rows due tomorrow, but only those with no start date or one before tomorrow; tasks that
        ' start tomorrow appear only in All and Someday-style buckets that match them.
        DData.DefaultView.RowFilter = "ToD = '" & DateUtil.DateStr(TomorrowDay) & "' " & _
                                      "AND (FromD IS NULL OR FromD < '" & DateUtil.DateStr(TomorrowDay) & "')"

        RowData = DData.DefaultView.ToTable
        dgvTomorrow.DataSource = RowData
        SetRowColor(dgvTomorrow)
        '近日中
        SoonDay = DateUtil.SetNullTime(DateAdd(DateInterval.Day, My.Settings.SoonDays, Today()))
        DData.DefaultView.RowFilter = "ToD > '" & DateUtil.DateStr(TomorrowDay) & "' AND ToD <= '" & DateUtil.DateStr(SoonDay) & "' " & _
                                      "AND (FromD IS NULL OR FromD < '" & DateUtil.DateStr(TomorrowDay) & "')"
        RowData = DData.DefaultView.ToTable
        dgvSoon.DataSource = RowData
        SetRowColor(dgvSoon)
        '将来
        DData.DefaultView.RowFilter = "ToD > '" & DateUtil.DateStr(SoonDay) & "' OR ToD IS NULL "
        RowData = DData.DefaultView.ToTable
        dgvSomeday.DataSource = RowData
        SetRowColor(dgvSomeday)
        'やり残し
        DData.DefaultView.RowFilter = "ToD < '" & DateUtil.DateStr(Today()) & "' "
        RowData = DData.DefaultView.ToTable
        dgvLeft.DataSource = RowData
        SetRowColor(dgvLeft)

    End Sub

    ''' <summary>
    ''' 分類色をセルの背景色に設定
    ''' </summary>
    ''' <param name="objDGV">対象DataGridView</param>
    Private Sub SetRowColor(ByRef objDGV As DataGridView)
        For Each row As DataGridViewRow In objDGV.Rows
            ' Cell 1 holds the category colour as an HTML colour string; selected rows keep the
            ' same background so the colour stays visible.
            Dim CateColor As Color = ColorTranslator.FromHtml(row.Cells(1).Value.ToString)
            row.DefaultCellStyle.BackColor = CateColor
            row.DefaultCellStyle.SelectionBackColor = CateColor
            row.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
        Next
    End Sub

    ''' <summary>
    ''' アラーム判定処理
    ''' </summary>
    Private Sub CheckAlarm()
        ' Flag records whether any alarm fired, so that the file is written at most once per scan.
        Dim Flag As Boolean = False
        Dim Alarm As Integer
        Dim AFlag As Integer
        '1回処理するためタイミング処理を停止
        tmrMain.Enabled = False
        For Each row As DataRow In ToDoData.Rows
            ' Alarm is a bitmask of the alarm timings to watch, and AlarmFlag holds the bits
            ' already fired; both must parse as integers.
            Alarm = Integer.Parse(row("Alarm").ToString)
            AFlag = Integer.Parse(row("AlarmFlag").ToString)
            '開始日
            If (Alarm And CN_FromD) = CN_FromD AndAlso _
                (AFlag And CN_FromD) <> CN_FromD AndAlso _
                DateUtil.DateEqual(row("FromD"), Today()) Then
                ' An alarm fires when its bit is set in Alarm, not yet set in AlarmFlag, and the
                ' date matches today, so each timing fires at most once per row.
                Call ShowAlarm(CN_FromD, row)
                ' The fired bit is ORed into the row's current AlarmFlag, so bits fired earlier in
                ' this tick are kept.
                row("AlarmFlag") = row("AlarmFlag") Or CN_FromD
                Flag = True
            End If
            '開始日時
            If (Alarm And CN_FromT) = CN_FromT AndAlso _
                (AFlag And CN_FromT) <> CN_FromT AndAlso _
                 DateUtil.DTEqual(row("FromD"), row("FromT"), Now()) Then
                ' The start timing compares the combined FromD and FromT against the current time
                ' rather than the date alone.
                Call ShowAlarm(CN_FromT, row)
                row("AlarmFlag") = row("AlarmFlag") Or CN_FromT
                Flag = True
            End If
            '終了日
            If (Alarm And CN_ToD) = CN_ToD AndAlso _
                (AFlag And CN_ToD) <> CN_ToD AndAlso _
                DateUtil.DateEqual(row("ToD"), Today()) Then
                ' Same one-time rule as above, applied to the due date.
                Call ShowAlarm(CN_ToD, row)
                row("AlarmFlag") = row("AlarmFlag") Or CN_ToD
                Flag = True
            End If
            '終了日時
            If (Alarm And CN_ToT) = CN_ToT AndAlso _
                (AFlag And CN_ToT) <> CN_ToT AndAlso _
                DateUtil.DTEqual(row("ToD"), row("ToT"), Now()) Then
                ' Same one-time rule as above, applied to the combined due date and time.
                Call ShowAlarm(CN_ToT, row)
                row("AlarmFlag") = row("AlarmFlag") Or CN_ToT
                Flag = True
            End If
        Next

        '更新があった場合
        If Flag Then
            ' Persists the updated AlarmFlag values so that fired alarms stay fired across
            ' restarts.
            SaveData()
        End If
        'タイミングの再開
        tmrMain.Enabled = True
    End Sub

    ''' <summary>
    ''' アラームダイアログの表示
    ''' </summary>
    Private Sub ShowAlarm(Type As Integer, Row As DataRow)
        ' Type and Row are set on the shared default instance before it is shown modeless and
        ' owned by this form, so the scan does not wait for it.
        frmAlarm.Type = Type
        frmAlarm.Row = Row
        frmAlarm.Show(Me)
    End Sub


    ''' <summary>
    ''' 次使用可能なIDの取得
    ''' </summary>
    Private Function GetNextID() As Integer
        Dim Max_ID As Integer = 0
        ' An empty table starts numbering at 1.
        If ToDoData.Rows.Count = 0 Then
            Max_ID = 1
        Else
            ToDoData.DefaultView.RowFilter = ""
            ToDoData.DefaultView.Sort = "ID DESC"
            ' Example: with IDs 1, 3 and 7, the descending sort puts 7 first and 8 is returned.
            ' This also clears any filter left by a double-click.
            Max_ID = Integer.Parse(ToDoData.DefaultView.ToTable.Rows(0)("ID").ToString) + 1
        End If

        Return Max_ID
    End Function

    ''' <summary>
    ''' データを作る
    ''' </summary>
    Private Sub MakeData()
        ' Builds the table schema: Alarm and AlarmFlag are integer bitmasks, and the date and time
        ' parts are stored in separate Date columns.
        Dim dt As New DataTable
        dt.TableName = "ToDo"
        dt.Columns.Add("ID", GetType(Integer)) 'ID
        dt.Columns.Add("Title", GetType(String)) 'タイトル
        dt.Columns.Add("Category", GetType(String)) '分類色
        dt.Columns.Add("Description", GetType(String)) '説明
        dt.Columns.Add("FromD", GetType(Date)) '開始日
        dt.Columns.Add("FromT", GetType(Date)) '開始時刻
        dt.Columns.Add("ToD", GetType(Date)) '終了日
        dt.Columns.Add("ToT", GetType(Date)) '終了時刻
        dt.Columns.Add("File", GetType(String)) '関連ファイル
        dt.Columns.Add("URL", GetType(String)) '関連サイトURL
        dt.Columns.Add("Alarm", GetType(Integer)) 'アラームタイミング
        dt.Columns.Add("AlarmFile", GetType(String)) '音声ファイル名
        dt.Columns.Add("AlarmFlag", GetType(Integer)) 'アラーム発生済みフラグ

        ' A single sample row with alarms off and no alarms fired yet.
        Dim RC As DataRow = dt.NewRow
        RC("ID") = 1
        RC("Title") = "やることその1"
        RC("Category") = "FF8080"
        RC("Description") = "説明いろいろあいうえお"
        RC("FromD") = #5/10/2015#
        RC("FromT") = #10:00#
        RC("ToD") = #5/15/2015#
        RC("ToT") = #8:00 PM#
        RC("File") = ""
        RC("URL") = ""
        RC("Alarm") = 0
        RC("AlarmFile") = ""
        RC("AlarmFlag") = 0
        dt.Rows.Add(RC)

        Using MyXmlDb As New XmlDb(CN_Path, CN_File, System.Text.Encoding.UTF8)
            ' SaveAll writes this one-row table to the store as its whole content.
            MyXmlDb.SaveAll(dt, "", "", Nothing)
        End Using

    End Sub


End Class
