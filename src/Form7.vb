Public Class Form7

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox11.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox11.Text = "" Then
            MsgBox("Izaberite folder projekta.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Form5 writes its files into Elementi; an existing folder reopens the saved project.
        System.IO.Directory.CreateDirectory(TextBox11.Text & "\Elementi")
        Me.Hide()
        Dim Form4 As New Form4
        Form4.MdiParent = Form1
        Form4.Show()
        Form4.Location = New Point(0, 0)
    End Sub

    Private Sub Form7_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every form reads this default instance, so closing it by hand only hides it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
