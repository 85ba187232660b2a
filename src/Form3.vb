Public Class Form3

    ' This is used to check the next occurance, 
    ' if the first search found the text
    Dim cursorPosition As Integer

    ' Used for the find and replace process
    ' and for match case
    Private Sub btnFindNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindNext.Click
        Try
            ' Check if we end up in the end of the file -
            ' We don't need to check for underflow - it can never go below zero.
            ' The text may have been shortened since the last search.
            Dim iSearchResult As Integer = Form1.txtpad.Text.IndexOf(txtFind.Text, Math.Min(cursorPosition, Form1.txtpad.TextLength), strCompare)

            If iSearchResult <> -1 Then

                Form1.txtpad.Focus()
                ' Select the text
                Form1.txtpad.Select(iSearchResult, txtFind.TextLength)

                ' The next search starts one character past this match's start, so overlapping
                ' matches are found: "aa" in "aaa" matches at 0, then 1.
                Form1.txtpad.ScrollToCaret()
                ' Next time we shall start from here
                cursorPosition = Form1.txtpad.SelectionStart + 1

            Else

                DialogResult = MessageBox.Show("Search cannot find: """ & txtFind.Text & """ - Do you want to start the search from the beginning?", " Text not found", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If DialogResult = DialogResult.Yes Then
                    ' Reset cursor and re-try.
                    cursorPosition = 0
                    Form1.txtpad.SelectionStart = 0
                    ' This re-enters this handler from position 0. If the text is absent
                    ' everywhere, each Yes asks again and nests another call.
                    btnFindNext.PerformClick()
                End If
            End If

            ' Keep the start position inside the text
            If cursorPosition > Form1.txtpad.TextLength Then cursorPosition = Form1.txtpad.TextLength

        Catch Ex As Exception

            MessageBox.Show(Ex.Message, Ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub btnReplace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        ' Replace acts only when the selection equals the find text under the current case rule,
        ' so it does nothing before a Find Next.
        If Form1.txtpad.SelectedText.Length > 0 AndAlso String.Equals(Form1.txtpad.SelectedText, txtFind.Text, strCompare) Then
            Form1.txtpad.SelectedText = txtReplace.Text
            Form1.txtpad.Focus()
        End If
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        Dim iSearchResult As Integer
        Dim iReplaceCount As Integer = 0

        ' Replace All always starts at the top, whatever the caret position.
        Form1.txtpad.SelectionStart = 0

        Do

            ' To keep the app. from hanging
            My.Application.DoEvents()
            ' The search resumes at the caret, which sits after the inserted text, so replacements
            ' are never re-scanned: replacing "a" with "aa" moves on past both characters. An empty
            ' find text would match at every position, so it counts as no match.
            iSearchResult = If(txtFind.TextLength = 0, -1, Form1.txtpad.Text.IndexOf(txtFind.Text, Form1.txtpad.SelectionStart, strCompare))
            If iSearchResult <> -1 Then
                Form1.txtpad.Select(iSearchResult, txtFind.TextLength)
                Form1.txtpad.ScrollToCaret()
                Form1.txtpad.SelectedText = txtReplace.Text
                iReplaceCount += 1
            ElseIf iReplaceCount = 0 Then
                ' The message boxes run on the last pass, when no match remains and the loop ends.
                MessageBox.Show("Your doument doesn't appear to have any accurances of: " & txtFind.Text, " None Found", MessageBoxButtons.OK, MessageBoxIcon.None)

            Else
                MessageBox.Show("Finished searching your document for: " & txtFind.Text & vbNewLine & vbNewLine & "Found and Replaced: " & iReplaceCount.ToString & " accurances.", " Finished Replace All", MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
            Text = "Find/Search and Replace - Replaced: " & iReplaceCount.ToString & " occurances"
        Loop While iSearchResult >= 0 AndAlso Not cancel

    End Sub

    ''' <summary>
    ''' Ignoring case is the default, matching the unchecked Match Case box.
    ''' </summary>
    Dim strCompare As StringComparison = StringComparison.OrdinalIgnoreCase
    ''' <summary>
    ''' Close sets this, and the Replace All loop reads it after DoEvents lets the click through.
    ''' </summary>
    Dim cancel As Boolean = False

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancel = True
        Me.Close()
    End Sub

    Private Sub chkEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnable.CheckedChanged
        If chkEnable.Checked Then
            ' Enable Autocomplete
            txtFind.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtFind.AutoCompleteMode = AutoCompleteMode.Suggest

            txtReplace.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtReplace.AutoCompleteMode = AutoCompleteMode.Suggest
        Else
            ' Turn off Autocomplete functionality
            txtFind.AutoCompleteSource = AutoCompleteSource.None
            txtFind.AutoCompleteMode = AutoCompleteMode.None

            txtReplace.AutoCompleteSource = AutoCompleteSource.None
            txtReplace.AutoCompleteMode = AutoCompleteMode.None
        End If
    End Sub

    Private Sub chkMatchCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMatchCase.CheckedChanged
        If chkMatchCase.Checked Then
            ' Match case 
            strCompare = StringComparison.Ordinal
        Else
            ' Don't match case 
            strCompare = StringComparison.OrdinalIgnoreCase
        End If
    End Sub
End Class
