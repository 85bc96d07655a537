Option Strict On
Namespace DateTimeUtility
Public Class DateUtil

    ''' <summary>
    ''' 年月日を等値比較するユーティリティ
    ''' </summary>
    ''' <param name="Date1">比較対象1</param>
    ''' <param name="Date2">比較対象2</param>
    ''' <returns>Date1とDate2が等しい場合にTrue</returns>
    ''' <remarks>（時分秒は無視する）</remarks>
    Public Shared Function DateEqual(Date1 As Date, Date2 As Date) As Boolean
        Return Date1.ToString("yyyyMMdd").Equals(Date2.ToString("yyyyMMdd"))
    End Function

    ''' <summary>
    ''' 時分を等値比較するユーティリティ
    ''' </summary>
    ''' <param name="Time1">比較対象1</param>
    ''' <param name="Time2">比較対象2</param>
    ''' <returns>Time1とTime2が等しい場合にTrue</returns>
    ''' <remarks>（年月日、秒は無視する）</remarks>
    Public Shared Function TimeEqual(Time1 As DateTime, Time2 As DateTime) As Boolean
        ' HH is the 24-hour clock, so 01:05 and 13:05 differ, while 13:05:59 equals 13:05:00.
        Return Time1.ToString("HHmm").Equals(Time2.ToString("HHmm"))
    End Function

    ''' <summary>
    ''' 日時を等値比較するユーティリティ
    ''' </summary>
    ''' <param name="DT1">比較対象1</param>
    ''' <param name="DT2">比較対象2</param>
    ''' <returns>DT1とDT2が等しい場合にTrue</returns>
    ''' <remarks>（秒は無視する）</remarks>
    Public Shared Function DTEqual(DT1 As Date, DT2 As Date) As Boolean
        Return DT1.ToString("yyyyMMddHHmm").Equals(DT2.ToString("yyyyMMddHHmm"))
    End Function

    ''' <summary>
    ''' 日時を等値比較するユーティリティ
    ''' </summary>
    ''' <param name="Date1">比較対象1(Date)</param>
    ''' <param name="Time1">比較対象1(Time)</param>
    ''' <param name="DT2">比較対象2</param>
    ''' <returns>DT1とDT2が等しい場合にTrue</returns>
    ''' <remarks>（秒は無視する）</remarks>
    Public Shared Function DTEqual(Date1 As Date, Time1 As Date, DT2 As Date) As Boolean
        ' Takes the date from Date1 and hours and minutes from Time1, then compares to the minute.
        Return _
            JoinDateTime(Date1, Time1).ToString("yyyyMMddHHmm").Equals(DT2.ToString("yyyyMMddHHmm"))
    End Function

    Public Shared Function SetNullTime(Value As Date) As Date
        ' Drops the time of day: 14:37:25 on any day becomes midnight of that day.
        Return New Date(Value.Year, Value.Month, Value.Day)
    End Function

    Public Shared Function SetNullDate(Value As Date) As Date
        ' Keeps hours and minutes on 01/01/0001: 14:37:25 becomes 14:37:00.
        Return New Date(1, 1, 1, Value.Hour, Value.Minute, 0)
    End Function

    Public Shared Function JoinDateTime(dDate As Date, dTime As Date) As Date
        ' Seconds of dTime are always dropped; 14:37:25 joins as 14:37:00.
        Return New Date(dDate.Year, dDate.Month, dDate.Day, dTime.Hour, dTime.Minute, 0)
    End Function

    Public Shared Function DateStr(Value As Date) As String
        ' The short date of the current culture, which the RowFilter reads back with the data's
        ' locale (UseCurrentLocale).
        Return "#" & Value.ToString("d") & "#"
    End Function
End Class
End Namespace
