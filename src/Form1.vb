Imports System.IO

Public Class Form1
    Dim savedToFile As Boolean = False
    Dim savedFilename As String = ""
    Public searchString As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono gives a TextBox a default ContextMenu that hides ContextMenuStrip1; Windows has none.
        txtpad.ContextMenu = Nothing
    End Sub

    '==== New Doc ======
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' ====== If Document Has Been Modified =======
        If txtpad.Modified Then
            ' DialogResult here is the form's own property, not a local, so the values below are
            ' written as Windows.Forms.DialogResult to tell the enum apart from it.
            DialogResult = MessageBox.Show("Do you want to save it now?", " Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                ' PerformClick runs msMnuSave_Click at once, with its own file dialog. Modified is
                ' reset only if that dialog is confirmed and the write completes, and only then is
                ' the text cleared.
                msMnuSave.PerformClick()
                If Not txtpad.Modified Then txtpad.Clear()
                savedToFile = False

            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                ' No discards the edits. Cancel falls through both branches and leaves the text as
                ' it was.
                txtpad.Clear()
                savedToFile = False

            End If
            ' ====== If Document Hasn't Been Modified =========
        Else
            txtpad.Clear()
            savedToFile = False
        End If
    End Sub

    ' ======= OPEN ========
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If txtpad.Modified Then
            DialogResult = MessageBox.Show("The document has changed since it was last saved. Do you want to save it now?", " Save Document?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                msMnuSave.PerformClick()
                savedToFile = False
                ' Once saved, the text is unmodified, so Open runs again and shows its dialog.
                If Not txtpad.Modified Then ToolStripButton2.PerformClick()

            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                savedToFile = True
                Dim OpenFile As New OpenFileDialog
                OpenFile.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
                OpenFile.Title = "Select the Path and File of the Document."
                OpenFile.DefaultExt = ".txt"
                OpenFile.AddExtension = False

                If OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The True argument makes the reader detect the encoding from a byte order
                    ' mark, if the file has one.
                    Dim reader As New System.IO.StreamReader(OpenFile.FileName, True)

                    txtpad.Text = reader.ReadToEnd()
                    ' Loaded text becomes the saved baseline, so the next prompt fires only after
                    ' further edits.
                    txtpad.Modified = False
                    savedToFile = True
                    savedFilename = OpenFile.FileName

                    OpenFile.Dispose()
                    reader.Close()
                    reader.Dispose()
                End If
            End If

        Else
            savedToFile = True
            Dim OpenFile As New OpenFileDialog
            OpenFile.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
            OpenFile.Title = "Select the Path and File of the Document."
            OpenFile.DefaultExt = ".txt"
            OpenFile.AddExtension = False

            If OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim reader As New System.IO.StreamReader(OpenFile.FileName, True)
                txtpad.Text = reader.ReadToEnd()
                txtpad.Modified = False
                savedToFile = True
                savedFilename = OpenFile.FileName
                OpenFile.Dispose()
                reader.Close()
                reader.Dispose()

            End If
        End If
    End Sub

    ' === on Form Close or Exit Check if Changes Should be Saved ====
    Private Sub form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If txtpad.Modified Then
            ' === Test for File Modification ======
            DialogResult = MessageBox.Show("The document has been modified, do you want to save the changes?", "  Document Modified", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                ' Yes saves through the Save button's handler, then lets the close go on, unless
                ' the save was cancelled and the text is still modified.
                msMnuSave.PerformClick()
                e.Cancel = txtpad.Modified

            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                ' Leaving with e.Cancel still False lets the form close without saving.
                Exit Sub

            Else
                ' Cancel, or dismissing the message box, keeps the form and its text open.
                e.Cancel = True
            End If
        End If
    End Sub

    ' ===== SAVE ========
    Private Sub msMnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSave.Click
        'Use the SaveFileDialog to save files instead of FileSave
        Dim savedDlg As New SaveFileDialog
        ' This pre-fills the name box. With AddExtension off, the name is used exactly as typed
        ' and .txt is never appended.
        savedDlg.FileName = "*.txt"
        savedDlg.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        savedDlg.Title = "Select the Path and File to save the Document."
        savedDlg.DefaultExt = ".txt"
        savedDlg.AddExtension = False

        ' Save always asks for a path, even when savedFilename is already set. The writer opens
        ' with append False, so an existing file is overwritten.
        If savedDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Use the StreamWriter to write files instead of FileStream
            Dim writer As New System.IO.StreamWriter(savedDlg.FileName, False)

            'Use the StreamWriter Write method to write strings and additional info 
            writer.Write(txtpad.Text)

            'Flushes the file. Note that you can use WriteLine
            'to write one line at time.
            writer.Flush()

            'Reset savedToFile status
            savedToFile = True
            '... and savedFilename
            savedFilename = savedDlg.FileName
            'Dispose of the SaveDialogBox, Close and Dispose the
            'StreamWriter.
            savedDlg.Dispose()
            writer.Close()
            writer.Dispose()
            ' This is reset only after the write and close, so a failing write leaves the
            ' unsaved-changes prompt armed.
            txtpad.Modified = False

        End If
    End Sub

    ' ======= CUT ============
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.txtpad.Cut()
    End Sub


    ' ======= COPY =========
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Me.txtpad.Copy()
    End Sub

    ' ======= PASTE =========
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Me.txtpad.Paste()
    End Sub

    ' ====== Undo =======
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Me.txtpad.Undo()
    End Sub

    ' ====== Status Time/Date =========
    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        ' Form2 is the Visual Basic default instance, so repeated clicks bring up the same window.
        Form2.Show()
    End Sub

    ' ====== Text Left ========
    Private Sub msMnuLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuLeft.Click
        Me.txtpad.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        ' Exactly one alignment item stays checked. The Center and Right handlers keep the same
        ' rule.
        msMnuLeft.Checked = True
        msMnuCenter.Checked = False
        msMnuRight.Checked = False

    End Sub

    ' ====== Text Center ========
    Private Sub msMnuCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuCenter.Click
        Me.txtpad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        msMnuLeft.Checked = False
        msMnuCenter.Checked = True
        msMnuRight.Checked = False
    End Sub

    ' ====== Text Right ===========
    Private Sub msMnuRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuRight.Click
        Me.txtpad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        msMnuLeft.Checked = False
        msMnuCenter.Checked = False
        msMnuRight.Checked = True
    End Sub

    ' ======= Top Most ========
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' CheckOnClick is not set in the designer, so the toggle is done here, and TopMost follows
        ' the button's state.
        ToolStripButton9.Checked = Not ToolStripButton9.Checked
        Me.TopMost = ToolStripButton9.Checked
    End Sub

    ' ====== About Panel ===========
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Form4.Show()
    End Sub

    ' ======= Context Menu: cut ===========
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Me.txtpad.Cut()
    End Sub

    ' ======= Context Menu: Copy ===========
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Me.txtpad.Copy()
    End Sub

    ' ======= Context Menu: Paste ===========
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Me.txtpad.Paste()
    End Sub

    ' ======= Context Menu: UnDo ===========
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        Me.txtpad.Undo()
    End Sub

    ' ======= Select All ===========
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click

        Me.txtpad.SelectAll()
    End Sub
    ' ===== Select Deselect or None ========
    Private Sub SelectNoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectNoneToolStripMenuItem.Click
        Me.txtpad.DeselectAll()
    End Sub

    ' ====== Select Range ===========
    Private Sub SelectAtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAtToolStripMenuItem.Click
        ' InputBox returns an empty string on Cancel, and IsNumeric rejects it, so cancelling
        ' either prompt selects nothing.
        Dim Start As String = InputBox("Where do you want the selection to start?", " Selection Start", "0")
        If IsNumeric(Start) Then
            ' The default end is the text length, so accepting both defaults selects the whole
            ' text.
            Dim Length As String = InputBox("Where do you want the selection to end?", " Selection Stop", txtpad.TextLength)
            If IsNumeric(Length) Then
                ' The end position becomes a length through implicit string-to-number conversion.
                ' For example, a start of 5 and an end of 12 select 7 characters.
                Length = Length - Start
                ' An end before the start selects back to it, as Windows does; Mono refuses a
                ' negative length, so the two ends are given in order.
                If Length < 0 Then Start = Val(Start) + Val(Length) : Length = -Length
                Me.txtpad.Select(Start, Length)
            End If
        End If

    End Sub

    Private Sub Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Search.Click
        ' Form3 is the default instance, so repeated clicks reuse one search window.
        Form3.Show()

    End Sub
End Class
