Public Class clipboardview
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem IsNot Nothing Then
            My.Computer.Clipboard.SetText(ListBox1.SelectedItem.ToString)
        End If
    End Sub

    Private Sub clipboardview_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the user's close keeps this instance and its list alive; the form is only hidden.
        ' Any other close (application exit, shutdown, log off) goes ahead.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
        Me.Visible = False
    End Sub

    Private Sub clipboardview_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Left = Form1.Left + 20
        Me.Top = Form1.Top + 20
    End Sub
    Private Sub clipboardview_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Offsets are taken from the outer form size, which includes the borders and title bar.
        ListBox1.Width = Me.Width - 19
        ListBox1.Height = Me.Height - 60
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ListBox1.Items.Clear()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Empties the whole list once it holds more than 500 entries, but only when the selection
        ' changes.
        If ListBox1.Items.Count > 500 Then
            ListBox1.Items.Clear()
        End If
    End Sub
End Class
