Imports System.Media
Imports ToDo.DateTimeUtility
Imports ToDo.XMLDatabase
Imports System.IO

Public Class frmEdit

    ''' <summary>
    ''' SetValues uses the mode to choose between blank controls and values from RowData.
    ''' RestoreData uses it to decide whether to build a new row and how to set AlarmFlag.
    ''' </summary>
    Friend Enum EditMode
        CreateNew = 1
        Edit = 2
    End Enum

    ''' <summary>
    ''' True from a Play click that started a sound until the next click; it chooses the branch in
    ''' btnPlay_Click and which icon the button shows.
    ''' </summary>
    Private Playing As Boolean = False

    ''' <summary>
    ''' Mode and RowData must be set before the form loads, because SetValues reads them in the Load
    ''' handler. In Edit mode a Nothing row fails at the first column read.
    ''' </summary>
    Private PRP_EditMode As EditMode = EditMode.CreateNew
    ''' <summary>
    ''' After a successful OK this holds the written row; in CreateNew mode it is a new row made by
    ''' RestoreData, not the one passed in.
    ''' </summary>
    Private PRP_RowData As DataRow = Nothing

    Friend WriteOnly Property Mode As EditMode
        Set(value As EditMode)
            PRP_EditMode = value
        End Set
    End Property
    Friend Property RowData As DataRow
        Get
            Return PRP_RowData
        End Get
        Set(value As DataRow)
            PRP_RowData = value
        End Set
    End Property

    ''' <summary>
    ''' Load イベント ハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetValues()
    End Sub

    ''' <summary>
    ''' 分類色指定ダブルクリック イベント ハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblCategory_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCategoryColor.DoubleClick
        ' Seeding the dialog with the current colour means Cancel leaves the label unchanged. The
        ' label text is what RestoreData stores as Category.
        cldCategory.Color = ColorTranslator.FromHtml(lblColorValue.Text)
        If cldCategory.ShowDialog() = DialogResult.OK Then
            lblColorValue.Text = ColorTranslator.ToHtml(cldCategory.Color)
            lblCategoryColor.BackColor = cldCategory.Color
        End If
    End Sub

    ''' <summary>
    ''' ファイル参照ボタンのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseFile.Click
        ' With text such as C:\Docs\a.txt, the dialog opens in C:\Docs with a.txt preselected;
        ' with blank text it opens in My Documents.
        If txtFileName.Text.Trim.Equals(String.Empty) Then
            ofdFile.InitialDirectory = FileIO.SpecialDirectories.MyDocuments
            ofdFile.FileName = String.Empty
        Else
            ofdFile.InitialDirectory = Path.GetDirectoryName(txtFileName.Text.Trim)
            ofdFile.FileName = Path.GetFileName(txtFileName.Text.Trim)
        End If
        If ofdFile.ShowDialog() = DialogResult.OK Then
            txtFileName.Text = ofdFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' ファイルクリアボタンのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClearFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFile.Click
        txtFileName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' アラームファイル参照ボタンのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBrowseAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseAlarm.Click
        If txtAlarmFile.Text.Trim.Equals(String.Empty) Then
            ' GetCurrentDirectory is the process working directory, so this default folder depends
            ' on where the program was started.
            ofdAlarm.InitialDirectory = Directory.GetCurrentDirectory & "\Sound"
            ofdAlarm.FileName = String.Empty
        Else
            ofdAlarm.InitialDirectory = Path.GetDirectoryName(txtAlarmFile.Text.Trim)
            ofdAlarm.FileName = Path.GetFileName(txtAlarmFile.Text.Trim)
        End If
        If ofdAlarm.ShowDialog() = DialogResult.OK Then
            txtAlarmFile.Text = ofdAlarm.FileName
        End If
    End Sub

    ''' <summary>
    ''' プレイボタンクリック イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click

        ' Unlike the browse handlers, this text is not trimmed. A missing or blank path makes the
        ' click do nothing, with no message.
        Dim strPlayFile As String = txtAlarmFile.Text
        If strPlayFile.Equals(String.Empty) Then Exit Sub
        If Not File.Exists(strPlayFile) Then Exit Sub

        Try
            If Not Playing Then
                Using player As New SoundPlayer(strPlayFile)
                    player.Play()
                End Using
                ' While a sound plays, browse and clear are disabled so the alarm file cannot
                ' change during the preview.
                btnBrowseAlarm.Enabled = False
                btnClearAlarmFile.Enabled = False
                btnPlay.Image = My.Resources._stop
                ' Playing is set last, so if the constructor or Play throws, the state and icon
                ' stay as before and the next click tries to play again.
                Playing = True
            Else
                Using player As New SoundPlayer
                    player.Stop()
                End Using
                btnBrowseAlarm.Enabled = True
                btnClearAlarmFile.Enabled = True
                btnPlay.Image = My.Resources.play
                Playing = False
            End If
        Catch ex As Exception
            ' The user sees the reason and the exception is also logged.
            MsgBox("ファイルを再生できません" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            Common.clsLog.WriteException(ex, TraceEventType.Error, Now.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' アラームファイルクリアボタンのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClearAlarmFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAlarmFile.Click
        txtAlarmFile.Text = String.Empty
    End Sub

    ''' <summary>
    ''' OKクリック イベント ハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure DataCheck has already shown the message and focused the offending control,
        ' and the dialog stays open.
        If DataCheck() Then
            RestoreData()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' 初期値セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetValues()
        Select Case PRP_EditMode
            Case EditMode.CreateNew
                txtTitle.Text = String.Empty
                lblColorValue.Text = "#FFFFFF"
                lblCategoryColor.BackColor = ColorTranslator.FromHtml("#FFFFFF")
                txtDescription.Text = String.Empty
                ' New items start with today's date and the current time in the pickers but
                ' unchecked, so nothing is stored unless the user ticks a picker.
                dtpFromD.Value = Today
                dtpFromD.Checked = False
                dtpFromT.Value = Now
                dtpFromT.Checked = False
                dtpToD.Value = Today
                dtpToD.Checked = False
                dtpToT.Value = Now
                dtpToT.Checked = False
                txtFileName.Text = String.Empty
                txtURL.Text = String.Empty
                chkAlarmFromD.Checked = False
                chkAlarmFromT.Checked = False
                chkAlarmToD.Checked = False
                chkAlarmToT.Checked = False
                txtAlarmFile.Text = String.Empty
                chkResetAlarm.Checked = False
                ' Resetting the alarm only makes sense for an existing row; RestoreData always
                ' sets AlarmFlag to 0 for new rows.
                chkResetAlarm.Enabled = False
            Case EditMode.Edit
                txtTitle.Text = PRP_RowData("Title").ToString
                lblColorValue.Text = PRP_RowData("Category").ToString
                lblCategoryColor.BackColor = ColorTranslator.FromHtml(lblColorValue.Text)
                txtDescription.Text = PRP_RowData("Description").ToString
                ' A DBNull column leaves the picker unchecked and keeps whatever value it already
                ' had; only non-null values are loaded.
                If IsDBNull(PRP_RowData("FromD")) Then
                    dtpFromD.Checked = False
                Else
                    dtpFromD.Checked = True
                    dtpFromD.Value = CDate(PRP_RowData("FromD"))
                End If
                If IsDBNull(PRP_RowData("FromT")) Then
                    dtpFromT.Checked = False
                Else
                    dtpFromT.Checked = True
                    ' The stored time value is shifted by 2000 years with DateAdd before it is put
                    ' into the picker; the ToT picker gets the same treatment.
                    dtpFromT.Value = DateAdd(DateInterval.Year, 2000, CDate(PRP_RowData("FromT")))
                End If
                If IsDBNull(PRP_RowData("ToD")) Then
                    dtpToD.Checked = False
                Else
                    dtpToD.Checked = True
                    dtpToD.Value = CDate(PRP_RowData("ToD"))
                End If
                If IsDBNull(PRP_RowData("ToT")) Then
                    dtpToT.Checked = False
                Else
                    dtpToT.Checked = True
                    dtpToT.Value = DateAdd(DateInterval.Year, 2000, CDate(PRP_RowData("ToT")))
                End If
                txtFileName.Text = PRP_RowData("File").ToString
                txtURL.Text = PRP_RowData("URL").ToString
                ' The Alarm column must hold integer text, because DBNull.ToString is empty and
                ' Integer.Parse throws on it. Each check box is then set by masking one CN_ flag
                ' out of the combined value.
                Dim Alarm As Integer = Integer.Parse(PRP_RowData("Alarm").ToString)
                chkAlarmFromD.Checked = (Alarm And CN_FromD) = CN_FromD
                chkAlarmFromT.Checked = (Alarm And CN_FromT) = CN_FromT
                chkAlarmToD.Checked = (Alarm And CN_ToD) = CN_ToD
                chkAlarmToT.Checked = (Alarm And CN_ToT) = CN_ToT
                txtAlarmFile.Text = PRP_RowData("AlarmFile").ToString
                chkResetAlarm.Checked = False
                chkResetAlarm.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' データチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DataCheck() As Boolean
        Dim MsgText As String
        Dim IsValid As Boolean = True
        MsgText = String.Empty
        Dim FocusCtrl As Control = Nothing
        Try
            ' The checks run in this order and each one jumps to NextStep, so the user is told
            ' only about the first failure.
            If txtTitle.Text.Trim.Equals(String.Empty) Then
                IsValid = False
                MsgText = "タイトル（必須）が未入力です"
                FocusCtrl = txtTitle
                GoTo NextStep
            End If
            If Not dtpFromD.Checked AndAlso dtpFromT.Checked Then
                IsValid = False
                MsgText = "開始日が未指定の場合は開始時刻は設定できません"
                FocusCtrl = dtpFromT
                GoTo NextStep
            End If
            If Not dtpToD.Checked AndAlso dtpToT.Checked Then
                IsValid = False
                MsgText = "終了日が未指定の場合は終了時刻は設定できません"
                FocusCtrl = dtpToT
                GoTo NextStep
            End If
            If dtpFromD.Checked AndAlso dtpToD.Checked AndAlso
                    Date.Compare(DateUtil.SetNullTime(dtpFromD.Value), DateUtil.SetNullTime(dtpToD.Value)) > 0 Then
                IsValid = False
                MsgText = "開始日は終了日以後には設定できません"
                FocusCtrl = dtpFromD
                GoTo NextStep
            End If
            ' Earlier checks reject a checked time without its date, so reaching here means both
            ' dates are checked. Times are compared only when the two dates are equal by
            ' DateUtil.DateEqual.
            If dtpFromT.Checked AndAlso dtpToT.Checked AndAlso
                DateUtil.DateEqual(dtpFromD.Value, dtpToD.Value) AndAlso
                    Date.Compare(DateUtil.SetNullDate(dtpFromT.Value), DateUtil.SetNullDate(dtpToT.Value)) > 0 Then
                IsValid = False
                MsgText = "開始時刻は終了時刻以後には設定できません"
                FocusCtrl = dtpFromT
                GoTo NextStep
            End If
            If chkAlarmFromD.Checked AndAlso Not dtpFromD.Checked Then
                IsValid = False
                MsgText = "開始日が未指定なのでアラームを設定できません"
                FocusCtrl = chkAlarmFromD
                GoTo NextStep
            End If
            If chkAlarmFromT.Checked AndAlso Not dtpFromT.Checked Then
                IsValid = False
                MsgText = "開始時刻が未指定なのでアラームを設定できません"
                FocusCtrl = chkAlarmFromT
                GoTo NextStep
            End If
            If chkAlarmToD.Checked AndAlso Not dtpToD.Checked Then
                IsValid = False
                MsgText = "終了日が未指定なのでアラームを設定できません"
                FocusCtrl = chkAlarmToD
                GoTo NextStep
            End If
            If chkAlarmToT.Checked AndAlso Not dtpToT.Checked Then
                IsValid = False
                MsgText = "終了時刻が未指定なのでアラームを設定できません"
                FocusCtrl = chkAlarmToT
                GoTo NextStep
            End If
            If Not txtURL.Text.Trim.Equals(String.Empty) AndAlso
                    Not txtURL.Text.StartsWith("http://", StringComparison.Ordinal) AndAlso
                    Not txtURL.Text.StartsWith("https://", StringComparison.Ordinal) Then
                IsValid = False
                MsgText = "URLにはhttp://～またはhttps://～以外は設定できません"
                FocusCtrl = txtURL
                GoTo NextStep
            End If
' Every failing check lands here; a clean pass falls through with IsValid still True.
NextStep:
        Catch ex As Exception

        End Try

        ' FocusCtrl is set on every path that clears IsValid.
        If Not IsValid Then
            MsgBox(MsgText, MsgBoxStyle.Exclamation, "チェックエラー")
            FocusCtrl.Focus()
        End If

        Return IsValid

    End Function

    ''' <summary>
    ''' コントロールの値を具象に戻す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RestoreData()

        If PRP_EditMode = EditMode.CreateNew Then
            Using MyDb As New XmlDb(CN_Path, CN_File, System.Text.Encoding.UTF8)
                Dim MyTable As DataTable = New DataTable("ToDo")
                MyDb.SelectAll(MyTable, "", "", Nothing)
                ' NewRow gives a detached row: it is not added to MyTable, and it reaches the
                ' caller only through RowData.
                PRP_RowData = MyTable.NewRow()
            End Using
        End If

        PRP_RowData("Title") = txtTitle.Text
        PRP_RowData("Category") = lblColorValue.Text
        PRP_RowData("Description") = txtDescription.Text
        If dtpFromD.Checked Then
            ' Dates go through SetNullTime and times through SetNullDate, matching how DataCheck
            ' compared them. An unchecked picker stores DBNull, which SetValues reads back as
            ' unchecked.
            PRP_RowData("FromD") = DateUtil.SetNullTime(dtpFromD.Value)
        Else
            PRP_RowData("FromD") = DBNull.Value
        End If
        If dtpFromT.Checked Then
            PRP_RowData("FromT") = DateUtil.SetNullDate(dtpFromT.Value)
        Else
            PRP_RowData("FromT") = DBNull.Value
        End If
        If dtpToD.Checked Then
            PRP_RowData("ToD") = DateUtil.SetNullTime(dtpToD.Value)
        Else
            PRP_RowData("ToD") = DBNull.Value
        End If
        If dtpToT.Checked Then
            PRP_RowData("ToT") = DateUtil.SetNullDate(dtpToT.Value)
        Else
            PRP_RowData("ToT") = DBNull.Value
        End If
        PRP_RowData("File") = txtFileName.Text
        PRP_RowData("URL") = txtURL.Text
        ' The alarm switches are ORed into one integer. For example, FromD and ToT checked give
        ' CN_FromD Or CN_ToT, and SetValues splits them back with And, which holds while each CN_
        ' constant is a separate bit.
        PRP_RowData("Alarm") = If(chkAlarmFromD.Checked, CN_FromD, 0) Or
                                If(chkAlarmFromT.Checked, CN_FromT, 0) Or
                                If(chkAlarmToD.Checked, CN_ToD, 0) Or
                                If(chkAlarmToT.Checked, CN_ToT, 0)
        PRP_RowData("AlarmFile") = txtAlarmFile.Text
        ' New rows always start with AlarmFlag 0. Edited rows keep their stored flag unless Reset
        ' Alarm is ticked.
        If PRP_EditMode = EditMode.CreateNew Then
            PRP_RowData("AlarmFlag") = 0
        Else
            If chkResetAlarm.Checked Then PRP_RowData("AlarmFlag") = 0
        End If

    End Sub

End Class
