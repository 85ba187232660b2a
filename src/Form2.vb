''' <summary>
''' Lets the user pick one rendering of the current date and time and append it to Form1's text box.
''' Load fills the list, and the Enter key and double-click both reuse the select button's handler,
''' which closes the form only when the checkbox is ticked.
''' </summary>
Public Class Form2

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        If lstFormats.SelectedItem IsNot Nothing Then
            ' The leading space separates the inserted text from whatever the pad already holds.
            Form1.txtpad.AppendText(" " & lstFormats.SelectedItem.ToString)
        End If
        If chkCloseSelect.Checked = True Then
            Me.Close()

        End If

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Building the value from Now's parts drops the fractional seconds.
        Dim today As New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
        ' Returns the value rendered in every standard format pattern for the current culture.
        Dim formats() As String = today.GetDateTimeFormats
        lstFormats.Items.AddRange(formats)

    End Sub


    Private Sub lstFormats_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstFormats.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Reuses the select logic, including the optional close.
            btnSelect.PerformClick()

        End If
    End Sub

    Private Sub lstFormats_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFormats.MouseDoubleClick

        btnSelect.PerformClick()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()


    End Sub
End Class
