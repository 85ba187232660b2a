' The editor's jobs, through its toolbar, its status strip and the text's context menu.
Public Class Form1Tests
    Inherits EditorTest

    <Fact>
    Sub NewClearsUnmodifiedText()
        ' Setting Text directly leaves Modified False, so New must clear it without asking; any
        ' modal window here would be closed as extra and fail the test.
        editor.txtpad.Text = "as opened"
        Answering(AddressOf editor.ToolStripButton1.PerformClick)
        Assert.Equal("", editor.txtpad.Text)
    End Sub

    <Fact>
    Sub NewAsksFirstWhenTheTextIsModified()
        Type("draft")
        ' Cancel must leave the draft as typed, and only the one question may appear.
        Answering(AddressOf editor.ToolStripButton1.PerformClick, Reply("Cancel"))
        Assert.Equal("draft", editor.txtpad.Text)
        ' Yes leads to a save window before anything is cleared: the replies must come in that
        ' order, the question first, then the window whose typing box takes the path.
        Answering(AddressOf editor.ToolStripButton1.PerformClick, Reply("Yes"), Reply("Save", file))
        Assert.Equal("draft", IO.File.ReadAllText(file))
        Assert.Equal("", editor.txtpad.Text)
        ' Type marks the text modified again, so the question returns; No discards the draft
        ' without a save window.
        Type("second draft")
        Answering(AddressOf editor.ToolStripButton1.PerformClick, Reply("No"))
        Assert.Equal("", editor.txtpad.Text)
    End Sub

    <Fact>
    Sub OpenReadsTheChosenFile()
        IO.File.WriteAllText(file, "from disk")
        ' The open window's first typing box gets the path, then its Open button is clicked.
        Answering(AddressOf editor.ToolStripButton2.PerformClick, Reply("Open", file))
        Assert.Equal("from disk", editor.txtpad.Text)
        ' Text loaded from disk must not count as an edit.
        Assert.False(editor.txtpad.Modified)
    End Sub

    <Fact>
    Sub OpenAsksFirstWhenTheTextIsModified()
        Type("draft")
        Answering(AddressOf editor.ToolStripButton2.PerformClick, Reply("Cancel"))
        Assert.Equal("draft", editor.txtpad.Text)
        ' Yes saves the draft first, and only then comes the open window, which reads back the
        ' file just written.
        Answering(AddressOf editor.ToolStripButton2.PerformClick, Reply("Yes"), Reply("Save", file), Reply("Open", file))
        Assert.Equal("draft", IO.File.ReadAllText(file))
        Assert.False(editor.txtpad.Modified)
        Type("second draft")
        ' The unsaved second draft is dropped, and the file still holds the first one.
        Answering(AddressOf editor.ToolStripButton2.PerformClick, Reply("No"), Reply("Open", file))
        Assert.Equal("draft", editor.txtpad.Text)
    End Sub

    <Fact>
    Sub SaveOverwritesTheChosenFile()
        ' The older text is 24 characters against 8 new ones, so a save that wrote over the file
        ' without truncating it would leave 16 old characters behind.
        IO.File.WriteAllText(file, "an older and longer text")
        Type("new text")
        ' An OK window is expected after the save window; if it never came, its reply would stay
        ' pending and fail the test.
        Answering(AddressOf editor.msMnuSave.PerformClick, Reply("Save", file), Reply("OK"))
        Assert.Equal("new text", IO.File.ReadAllText(file))
        Assert.False(editor.txtpad.Modified)
    End Sub

    <Fact>
    Sub ClosingModifiedTextAsksFirst()
        Type("draft")
        ' Cancel keeps the editor open and shown.
        Answering(AddressOf editor.Close, Reply("Cancel"))
        Assert.True(editor.Visible)
        ' No closes and disposes the editor without writing the file.
        Answering(AddressOf editor.Close, Reply("No"))
        Assert.True(editor.IsDisposed)
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Sub ClosingWithYesSavesThenCloses()
        Type("draft")
        ' Cancelling the save window that Yes opens must also cancel the closing.
        Answering(AddressOf editor.Close, Reply("Yes"), Reply("Cancel"))
        Assert.True(editor.Visible)
        Answering(AddressOf editor.Close, Reply("Yes"), Reply("Save", file))
        Assert.Equal("draft", IO.File.ReadAllText(file))
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Sub CutCopyPasteAndUndoFromTheToolbarAndTheContextMenu()
        Dim pad = editor.txtpad
        pad.Text = "hello world"
        pad.Select(0, 6)
        ' Selecting 0 to 6 takes "hello " with its space, so cutting leaves "world";
        ' ToolStripButton7 is expected to undo that cut.
        editor.ToolStripButton4.PerformClick()
        Assert.Equal("world", pad.Text)
        editor.ToolStripButton7.PerformClick()
        Assert.Equal("hello world", pad.Text)
        pad.Select(6, 5)
        editor.ToolStripButton5.PerformClick()
        pad.Select(11, 0)
        ' The caret sits at 11, the end, with nothing selected, so pasting appends the copied
        ' "world".
        editor.ToolStripButton6.PerformClick()
        Assert.Equal("hello worldworld", pad.Text)

        pad.Select(0, 6)
        editor.CutToolStripMenuItem.PerformClick()
        Assert.Equal("worldworld", pad.Text)
        editor.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("hello worldworld", pad.Text)
        pad.Select(0, 5)
        editor.CopyToolStripMenuItem.PerformClick()
        ' 16 is the end of "hello worldworld", so the copied "hello" goes on the end.
        pad.Select(16, 0)
        editor.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("hello worldworldhello", pad.Text)
    End Sub

    <Fact>
    Sub SelectAllThenSelectNone()
        editor.txtpad.Text = "hello world"
        editor.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal("hello world", editor.txtpad.SelectedText)
        editor.SelectNoneToolStripMenuItem.PerformClick()
        Assert.Equal(0, editor.txtpad.SelectionLength)
    End Sub

    <Fact>
    Sub RightClickShowsTheMenuWhoseSelectAtSelectsFromStartToEnd()
        editor.txtpad.Text = "hello world"
        ' Sends the text box a context-menu message directly, as a right-click would, and expects
        ' ContextMenuStrip1 to show.
        Raise(editor.txtpad, "WndProc", ContextMenuMessage(editor.txtpad))
        Assert.True(editor.ContextMenuStrip1.Visible)
        ' The two answers are a start and an end index: 2 and 4 give "ll", and 5 then 1 give
        ' "ello", so either order selects the same span.
        Answering(AddressOf editor.SelectAtToolStripMenuItem.PerformClick, Reply("OK", "2"), Reply("OK", "4"))
        Assert.Equal("ll", editor.txtpad.SelectedText)
        Answering(AddressOf editor.SelectAtToolStripMenuItem.PerformClick, Reply("OK", "5"), Reply("OK", "1"))
        Assert.Equal("ello", editor.txtpad.SelectedText)
    End Sub

    <Fact>
    Sub SelectAtWithANonNumberSelectsNothing()
        editor.txtpad.Text = "hello world"
        ' A start that isn't a number ends it after one box; a second window would be extra and
        ' fail the test.
        Answering(AddressOf editor.SelectAtToolStripMenuItem.PerformClick, Reply("OK", "start"))
        Answering(AddressOf editor.SelectAtToolStripMenuItem.PerformClick, Reply("OK", "2"), Reply("OK", "end"))
        Assert.Equal(0, editor.txtpad.SelectionLength)
    End Sub

    <Fact>
    Sub EachAlignmentAlignsTheTextAndIsTheOnlyOneChecked()
        Dim items = {editor.msMnuLeft, editor.msMnuCenter, editor.msMnuRight}
        Dim alignments = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}
        ' Right first, so that each click changes the alignment from the one before.
        For i = 2 To 0 Step -1
            items(i).PerformClick()
            Assert.Equal(alignments(i), editor.txtpad.TextAlign)
            ' Exactly one item, the one just clicked, may be checked.
            Assert.Equal({items(i)}, items.Where(Function(item) item.Checked))
        Next
    End Sub

    <Fact>
    Sub ShowOnKeepsTheWindowOnTopWhileChecked()
        ' Each click toggles the check, and TopMost follows it.
        editor.ToolStripButton9.PerformClick()
        Assert.True(editor.ToolStripButton9.Checked)
        Assert.True(editor.TopMost)
        editor.ToolStripButton9.PerformClick()
        Assert.False(editor.ToolStripButton9.Checked)
        Assert.False(editor.TopMost)
    End Sub

    <Fact>
    Sub AboutOpensForm4AndItsCloseClosesIt()
        editor.ToolStripButton8.PerformClick()
        ' The about window is the program's default Form4 instance, so the test reads it from
        ' Forms().
        Dim about = Forms().Form4
        Assert.True(about.Visible)
        Assert.Equal("About", about.Text)
        about.btnClose.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
