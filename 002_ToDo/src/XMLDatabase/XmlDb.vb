Option Strict On
Imports System.IO
Imports System.Text

Namespace XMLDatabase
''' <summary>
''' ToDoテーブルを1つのXMLファイルに保存するデータベース
''' </summary>
''' <remarks>The file holds its schema, so an empty table still loads with its columns. Every
''' caller passes "", "" and Nothing as the last three arguments, which are not used.</remarks>
Public Class XmlDb
    Implements IDisposable

    ''' <summary>
    ''' FilePath is built once from Folder and FileName. A relative Folder is resolved against the
    ''' current directory each time a stream opens, so changing the current directory later moves
    ''' the file this object reads and writes.
    ''' </summary>
    Private ReadOnly FilePath As String
    Private ReadOnly FileEncoding As Encoding

    ''' <summary>
    ''' 直前の失敗（Falseを返したときに設定）
    ''' </summary>
    Public Property Exception As Exception

    ''' <param name="Folder">フォルダ（カレントディレクトリからの相対）</param>
    ''' <param name="FileName">ファイル名</param>
    ''' <param name="FileEncoding">文字コード</param>
    Public Sub New(Folder As String, FileName As String, FileEncoding As Encoding)
        FilePath = Path.Combine(Folder, FileName)
        Me.FileEncoding = FileEncoding
    End Sub

    ''' <summary>
    ''' テーブル全体の読込（Tableは読み込んだテーブルに置き換わる）
    ''' </summary>
    Public Function SelectAll(ByRef Table As DataTable, Arg1 As String, Arg2 As String, Arg3 As Object) As Boolean
        Try
            ' The XML is read into a new table, and Table is replaced only after ReadXml succeeds.
            ' On any failure the caller's Table is left as it was, Exception holds the error, and
            ' the result is False.
            Dim NewTable As New DataTable
            Using Reader As New StreamReader(FilePath, FileEncoding)
                NewTable.ReadXml(Reader)
            End Using
            Table = NewTable
            Return True
        Catch ex As Exception
            Me.Exception = ex
            Return False
        End Try
    End Function

    ''' <summary>
    ''' テーブル全体の書込
    ''' </summary>
    Public Function SaveAll(Table As DataTable, Arg1 As String, Arg2 As String, Arg3 As Object) As Boolean
        Try
            ' Append is False, so the whole file is overwritten. WriteSchema stores the column
            ' definitions with the rows, which lets SelectAll rebuild typed columns even when
            ' there are no rows.
            Using Writer As New StreamWriter(FilePath, False, FileEncoding)
                Table.WriteXml(Writer, XmlWriteMode.WriteSchema)
            End Using
            Return True
        Catch ex As Exception
            Me.Exception = ex
            Return False
        End Try
    End Function

    ''' <summary>
    ''' キー列が一致する行に値を書き込んで保存
    ''' </summary>
    ''' <param name="Values">列名と値</param>
    ''' <param name="Keys">キー列名（値はValuesから取る）</param>
    Public Function UpdateRow(Values As Dictionary(Of String, Object), Keys As String(), Arg1 As String, Arg2 As String, Arg3 As Object) As Boolean
        Dim Table As DataTable = Nothing
        If Not SelectAll(Table, Arg1, Arg2, Arg3) Then Return False
        Try
            For Each Row As DataRow In Table.Rows
                ' A row matches when each key column equals the value under the same name in
                ' Values. Equals compares the boxed objects, so the type of the value must match
                ' the column: Integer 3 matches an Int32 column holding 3, but Long 3 does not. A
                ' key missing from Values throws and ends up in Exception.
                If Keys.All(Function(Key) Row(Key).Equals(Values(Key))) Then
                    ' Every matching row gets every entry of Values written to it, the key columns
                    ' included.
                    For Each Value As KeyValuePair(Of String, Object) In Values
                        Row(Value.Key) = Value.Value
                    Next
                End If
            Next
        Catch ex As Exception
            Me.Exception = ex
            Return False
        End Try
        ' The table is saved even when no row matched, which rewrites the file with the same rows.
        Return SaveAll(Table, Arg1, Arg2, Arg3)
    End Function

    ''' <summary>
    ''' There is nothing to release, because each call opens and closes its own stream.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
End Namespace
