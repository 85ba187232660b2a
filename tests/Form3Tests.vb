' Search and Replace, opened from the status strip's Search.
Public Class Form3Tests
    Inherits EditorTest

    Private Function OpenSearch(ByVal text As String, ByVal find As String, Optional ByVal replace As String = "") As Form3
        ' Fills the text and the find and replace boxes through the search window that the program
        ' opens.
        editor.txtpad.Text = text
        editor.Search.PerformClick()
        Dim search = Forms().Form3
        search.txtFind.Text = find
        search.txtReplace.Text = replace
        Return search
    End Function

    <Fact>
    Sub FindNextSelectsTheNextMatchWithAndWithoutMatchCase()
        Dim search = OpenSearch("one One one", "one")
        ' Matching ignores case by default, so the first click finds "one" at 0 and the second
        ' finds "One" at 4.
        search.btnFindNext.PerformClick()
        Assert.Equal(0, editor.txtpad.SelectionStart)
        search.btnFindNext.PerformClick()
        Assert.Equal(4, editor.txtpad.SelectionStart)
        Assert.Equal("One", editor.txtpad.SelectedText)
        search.txtFind.Text = "One"
        search.chkMatchCase.Checked = True
        ' With case matched, no "One" comes after the selection at 4, so a question appears; No
        ' leaves the selection where it was.
        Answering(AddressOf search.btnFindNext.PerformClick, Reply("No"))
        Assert.Equal(4, editor.txtpad.SelectionStart)
    End Sub

    <Fact>
    Sub FindNextAtTheEndOffersToStartAgain()
        ' Matches lie at 0 and 8; the third click finds none after 8 and asks whether to start
        ' again.
        Dim search = OpenSearch("one two one", "one")
        search.btnFindNext.PerformClick()
        search.btnFindNext.PerformClick()
        Answering(AddressOf search.btnFindNext.PerformClick, Reply("No"))
        Assert.Equal(8, editor.txtpad.SelectionStart)
        Answering(AddressOf search.btnFindNext.PerformClick, Reply("Yes"))
        ' Yes restarts from the top and selects the match at 0, three characters long.
        Assert.Equal(0, editor.txtpad.SelectionStart)
        Assert.Equal(3, editor.txtpad.SelectionLength)
        search.btnFindNext.PerformClick()
        ' Shrinking the text below the last match position must still lead, after Yes, to the
        ' match at 0.
        editor.txtpad.Text = "one"
        Answering(AddressOf search.btnFindNext.PerformClick, Reply("Yes"))
        Assert.Equal(0, editor.txtpad.SelectionStart)
    End Sub

    <Fact>
    Sub ReplaceActsOnlyOnASelectedMatch()
        Dim search = OpenSearch("one two", "two", "2")
        ' The selection "one" is not a match for "two", so Replace changes nothing.
        editor.txtpad.Select(0, 3)
        search.btnReplace.PerformClick()
        Assert.Equal("one two", editor.txtpad.Text)
        search.btnFindNext.PerformClick()
        search.btnReplace.PerformClick()
        Assert.Equal("one 2", editor.txtpad.Text)
    End Sub

    <Fact>
    Sub ReplaceAllReplacesEveryMatchFromTheTopAndCountsThem()
        Dim search = OpenSearch("a b A b a", "a", "aa")
        ' The caret sits at the end, yet every match is expected to be replaced, counted from the
        ' top.
        editor.txtpad.Select(9, 0)
        Answering(AddressOf search.btnReplaceAll.PerformClick, Reply("OK"))
        ' "a", "A" and "a" make three matches; each becomes "aa", and since the replacement holds
        ' the search text, text already replaced must not be matched again.
        Assert.Equal("aa b aa b aa", editor.txtpad.Text)
        Assert.Equal("Find/Search and Replace - Replaced: 3 occurances", search.Text)
        search.txtFind.Text = ""
        ' An empty search text replaces nothing, yet one OK window is still expected.
        Answering(AddressOf search.btnReplaceAll.PerformClick, Reply("OK"))
        Assert.Equal("aa b aa b aa", editor.txtpad.Text)
    End Sub

    <Fact>
    Sub EnableAutoCompleteSwitchesSuggestionsThenCloseCloses()
        Dim search = OpenSearch("", "")
        ' The checkbox turns suggestions on and off for both boxes together.
        search.chkEnable.Checked = True
        Assert.Equal(AutoCompleteMode.Suggest, search.txtFind.AutoCompleteMode)
        Assert.Equal(AutoCompleteMode.Suggest, search.txtReplace.AutoCompleteMode)
        search.chkEnable.Checked = False
        Assert.Equal(AutoCompleteMode.None, search.txtFind.AutoCompleteMode)
        Assert.Equal(AutoCompleteMode.None, search.txtReplace.AutoCompleteMode)
        search.btnCancel.PerformClick()
        Assert.True(search.IsDisposed)
    End Sub
End Class
