Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers of the tests: the program's default instances, and a user's keys, clicks and answers.
Friend Module Ui

    Function Forms() As Global.W_Notepad.My.MyProject.MyForms
        Return Global.W_Notepad.My.MyProject.Forms
    End Function

    ' An answer to a modal window: types into its first box that takes typing, if given, then
    ' clicks the named button.
    Function Reply(ByVal button As String, Optional ByVal typed As String = Nothing) As Action(Of Form)
        Return Sub(window)
                   Dim controls = window.Controls.Cast(Of Control)()
                   If typed IsNot Nothing Then
                       controls.First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = typed
                   End If
                   CType(controls.First(Function(c) TypeOf c Is Button AndAlso c.Text = button), Button).PerformClick()
               End Sub
    End Function

    ' Calls a control's own protected handler, as a key, a click or a message from the system does.
    Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As Object)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ' What a right-click sends to a control.
    Function ContextMenuMessage(ByVal target As Control) As Message
        Return Message.Create(target.Handle, &H7B, target.Handle, New IntPtr(-1))
    End Function
End Module

' Each test starts on a fresh main window, shown as the program shows it, and ends with the
' program's windows and its file gone.
Public MustInherit Class EditorTest
    Implements IDisposable

    Friend ReadOnly editor As Form1 = Forms().Form1
    Protected ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")

    Sub New()
        editor.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dim all = Forms()
        all.Form1 = Nothing
        all.Form2 = Nothing
        all.Form3 = Nothing
        all.Form4 = Nothing
        IO.File.Delete(file)
    End Sub

    ' Text as the user types it: setting Text alone leaves Modified False.
    Protected Sub Type(ByVal text As String)
        editor.txtpad.Text = text
        editor.txtpad.Modified = True
    End Sub

    ' Does what the user does, answering in order each modal window that it opens; a window
    ' beyond the answers is closed and fails the test.
    Protected Sub Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim extra As Integer = 0
        Dim answered As New List(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
                                       If window Is Nothing Then Return
                                       answered.Add(window)
                                       If pending.Count = 0 Then
                                           extra += 1
                                           window.Close()
                                       Else
                                           ' Answered once this Tick ends, so that the timer can
                                           ' answer a window that the answer opens in turn.
                                           Dim answer = pending.Dequeue()
                                           window.BeginInvoke(Sub() answer(window))
                                       End If
                                   End Sub
            timer.Start()
            action()
        End Using
        Assert.Equal(0, pending.Count)
        Assert.Equal(0, extra)
    End Sub
End Class
