Public Class Form20

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Adds the entered part as a new row of Form10's cut list.
        Dim it As New ListViewItem(TextBox1.Text & " x " & TextBox11.Text)
        it.SubItems.AddRange(New String() {TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text})
        Form10.ListView1.Items.Add(it)
        Form10.MinimizeBox = True
        Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Writes the fields back into the row that was selected for editing.
        Dim it As ListViewItem = Form10.ListView1.SelectedItems(0)
        Dim polja() As TextBox = {TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
        it.Text = TextBox1.Text & " x " & TextBox11.Text
        For i As Integer = 1 To 9
            it.SubItems(i).Text = polja(i - 1).Text
        Next
        Form10.MinimizeBox = True
        Close()
    End Sub

End Class
