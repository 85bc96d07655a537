' Shows an alarm dialog for one task row, announcing which start or end date or time has been
' reached. The caller must set Type and Row before showing the form, because Load reads both. Load
' fills the labels and text, enables the open buttons from the File and URL columns, and plays the
' task's sound, with a fallback sound. The open buttons hand the stored file path or URL to the
' shell, and OK closes the form.
Option Strict On
Imports ToDo.DateTimeUtility.DateUtil
Imports System.IO

Public Class frmAlarm

    ''' <summary>
    ''' Keys are Common's date/time constants, so a Type outside them makes the Load lookup throw.
    ''' </summary>
    Dim dicType As New Dictionary(Of Integer, String) From {{CN_FromD, "開始日"}, {CN_FromT, "開始時刻"}, _
                                                            {CN_ToD, "終了日"}, {CN_ToT, "終了時刻"}}

    Dim PRP_Type As Integer
    Dim PRP_Row As DataRow

    ''' <summary>
    ''' Write-only; read only by Load, so it must be set before the form is shown.
    ''' </summary>
    Friend WriteOnly Property Type() As Integer
        Set(value As Integer)
            PRP_Type = value
        End Set
    End Property
    Friend WriteOnly Property Row() As DataRow
        Set(value As DataRow)
            PRP_Row = value
        End Set
    End Property

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub frmAlarm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblStatus.Text = dicType(PRP_Type) & "になりました"
        lblTitle.Text = PRP_Row("Title").ToString

        txtDescription.Text = PRP_Row("Description").ToString

        ' When File is blank the file button keeps its designer state; otherwise it is enabled
        ' only if the path exists now.
        If Not PRP_Row("File").ToString.Trim.Equals(String.Empty) Then
            btnOpenFile.Enabled = File.Exists(PRP_Row("File").ToString)
        End If

        ' Only checks that a URL is present, not that it opens.
        btnOpenURL.Enabled = Not PRP_Row("URL").ToString.Trim.Equals(String.Empty)

        ' A blank AlarmFile plays nothing; Sound\Alarm.wav, resolved against the current
        ' directory, plays only when the task's own sound throws. Load reads the file here, so a
        ' missing sound throws also where Play reads it later on a thread of its own (Mono).
        If Not PRP_Row("AlarmFile").ToString.Trim.Equals(String.Empty) Then
            Try
                Using snd As New Media.SoundPlayer(PRP_Row("AlarmFile").ToString)
                    snd.Load()
                    snd.Play()
                End Using
            Catch ex As Exception
                Try
                    Using snd As New Media.SoundPlayer(Path.GetFullPath("Sound\Alarm.wav"))
                        snd.Load()
                        snd.Play()
                    End Using
                Catch ex2 As Exception
                    ' When both sounds fail, the failure is only logged and the alarm still shows;
                    ' the first exception is not recorded.
                    clsLog.WriteException(ex2, TraceEventType.Error, Now.ToString)
                End Try
            End Try
        End If
    End Sub

    ''' <summary>
    ''' フォームクロージング
    ''' </summary>
    Private Sub frmAlarm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Using snd As New Media.SoundPlayer
            snd.Stop()
        End Using
    End Sub

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpenFile.Click, btnOpenURL.Click
        Dim colStr As String = String.Empty
        Dim tgtStr As String = String.Empty

        ' Any sender other than the file button is treated as the URL button.
        If sender.Equals(btnOpenFile) Then
            colStr = "File" : tgtStr = "ファイル"
        Else
            colStr = "URL" : tgtStr = "URL"
        End If

        Try
            ' The shell opens the path or URL with its default handler; failures are shown to the
            ' user and logged.
            Process.Start(PRP_Row(colStr).ToString)
        Catch ex As Exception
            MsgBox(tgtStr & "を開くことができませんでした" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            clsLog.WriteException(ex, TraceEventType.Error, Now.ToString)
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
