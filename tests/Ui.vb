Imports System.Reflection

''' <summary>
''' Reaches the forms as the program joins them: raises a control's own events, so the
''' handlers wired with Handles run, and reads the members that the forms keep to themselves.
''' </summary>
Module Ui
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Sub Raise(Target As Object, EventName As String, e As EventArgs)
        Target.GetType().GetMethod("On" & EventName, Flags).Invoke(Target, {e})
        Application.DoEvents()
    End Sub

    Function Member(Target As Object, Name As String) As Object
        Dim T As Type = If(TypeOf Target Is Type, DirectCast(Target, Type), Target.GetType())
        Dim Obj As Object = If(TypeOf Target Is Type, Nothing, Target)
        Dim Prop As PropertyInfo = T.GetProperty(Name, Flags)
        If Prop IsNot Nothing Then Return Prop.GetValue(Obj)
        Do While T.GetField(Name, Flags) Is Nothing
            T = T.BaseType
        Loop
        Return T.GetField(Name, Flags).GetValue(Obj)
    End Function

    Sub SetMember(Target As Object, Name As String, Value As Object)
        Target.GetType().GetField(Name, Flags).SetValue(Target, Value)
    End Sub

    Function Started(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Find(Of T As Control)(Parent As Control, Name As String) As T
        Return DirectCast(Parent.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' Grabs Handle at (5, 6), moves the pointer to ScreenPoint and lets go; returns where the
    ''' form's corner belongs, under the grab point.
    ''' </summary>
    Function DragTo(Handle As Label, ScreenPoint As Point) As Point
        Raise(Handle, "MouseDown", Click(MouseButtons.Left, 5, 6))
        Cursor.Position = ScreenPoint
        Raise(Handle, "MouseMove", Click(MouseButtons.None))
        Raise(Handle, "MouseUp", Click(MouseButtons.Left))
        Return New Point(ScreenPoint.X - 5 - Handle.Left, ScreenPoint.Y - 6 - Handle.Top)
    End Function

    Function Click(Button As MouseButtons, Optional X As Integer = 1, Optional Y As Integer = 1) As MouseEventArgs
        Return New MouseEventArgs(Button, 1, X, Y, 0)
    End Function

    ''' <summary>
    ''' Runs Body and answers each modal window it opens, in turn, with the next of Answers. A
    ''' window with no answer left, one that an answer fails on and one left open for five
    ''' seconds are closed, so no test waits on a dialog.
    ''' </summary>
    Sub Answering(Body As Action, ParamArray Answers() As Action(Of Form))
        Dim Pending As New Queue(Of Action(Of Form))(Answers)
        Dim LastTop As Form = Nothing
        Dim Ticks As Integer = 0
        Dim Failed As Exception = Nothing
        Using Tmr As New Timer With {.Interval = 50}
            AddHandler Tmr.Tick,
                Sub()
                    Dim Top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    Ticks += 1
                    If Top Is LastTop Then
                        If Top IsNot Nothing AndAlso Ticks = 100 Then Top.Close()
                        Return
                    End If
                    LastTop = Top
                    Ticks = 0
                    If Top Is Nothing Then Return
                    Dim Answer As Action(Of Form) = If(Pending.Count > 0, Pending.Dequeue(), Sub(f) f.Close())
                    ' Answered after the tick returns, so the timer goes on under the answer's own dialogs.
                    Top.BeginInvoke(Sub()
                                        Try
                                            Answer(Top)
                                        Catch ex As Exception
                                            Failed = ex
                                            Top.Close()
                                        End Try
                                    End Sub)
                End Sub
            Tmr.Start()
            Body()
        End Using
        If Failed IsNot Nothing Then Throw Failed
        Assert.Empty(Pending)
    End Sub

    ''' <summary>The text of a message box, as Mono's MessageBox keeps it.</summary>
    Function MessageText(Box As Form) As String
        Return CStr(Member(Box, "msgbox_text"))
    End Function

    ''' <summary>An answer that hands a message box's text to Keep and closes the box.</summary>
    Function Noting(Keep As Action(Of String)) As Action(Of Form)
        Return Sub(Box)
                   Keep(MessageText(Box))
                   Box.Close()
               End Sub
    End Function
End Module
