' Add Date/Time, opened from the status strip's Time/Date.
Public Class Form2Tests
    Inherits EditorTest

    Private Function OpenDates() As Form2
        ' Known text up front lets each appended date be checked against the whole text.
        editor.txtpad.Text = "Today:"
        editor.ToolStripStatusLabel1.PerformClick()
        Return Forms().Form2
    End Function

    <Fact>
    Sub SelectEnterAndDoubleClickAppendTheChosenDateThenCloseCloses()
        Dim dates = OpenDates()
        ' Today's long date must be one of the offered formats.
        Assert.Contains(Now.ToLongDateString(), dates.lstFormats.Items.Cast(Of String)())
        dates.lstFormats.SelectedIndex = 0
        ' Select, Enter and a double-click each append the chosen item after a space, so it ends
        ' up three times.
        Dim chosen = " " & dates.lstFormats.Items(0).ToString()
        dates.btnSelect.PerformClick()
        Raise(dates.lstFormats, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Raise(dates.lstFormats, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal("Today:" & chosen & chosen & chosen, editor.txtpad.Text)
        dates.Button1.PerformClick()
        Assert.True(dates.IsDisposed)
    End Sub

    <Fact>
    Sub SelectWithNothingChosenAppendsNothingAndCloseAfterSelectCloses()
        Dim dates = OpenDates()
        ' With nothing chosen, Select appends nothing and the window stays open; checking
        ' chkCloseSelect makes the next Select close it.
        dates.btnSelect.PerformClick()
        Assert.False(dates.IsDisposed)
        dates.chkCloseSelect.Checked = True
        dates.btnSelect.PerformClick()
        Assert.True(dates.IsDisposed)
        Assert.Equal("Today:", editor.txtpad.Text)
    End Sub
End Class
