Public Class Form1
    Private lastText As String

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim copied = My.Computer.Clipboard.GetText
        If My.Computer.Clipboard.ContainsText AndAlso copied <> lastText Then
            lastText = copied
            clipboardview.ListBox1.Items.Add(copied)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        clipboardview.Show()
        clipboardview.WindowState = FormWindowState.Normal
    End Sub
End Class
