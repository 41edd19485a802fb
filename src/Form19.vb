''' <summary>
''' Edits the row selected in Form16's list (Button1) or appends a new row (Button2) using the four
''' text boxes. Both paths then call Ukupno, which re-sums column 3 into Form16's total, marks the
''' list unsaved and closes this dialog. TextBox4 accepts only digits, dots and backspace.
''' </summary>
Public Class Form19

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox4.Text = "" Then MsgBox("Unesite Ukupnu cenu!", MsgBoxStyle.Exclamation) : Exit Sub
        ' Writes the fields back into the row Form16 opened for editing.
        Dim LV As ListViewItem = Form16.ListView1.SelectedItems(0)
        LV.Text = TextBox1.Text
        LV.SubItems(1).Text = TextBox2.Text
        LV.SubItems(2).Text = TextBox3.Text
        LV.SubItems(3).Text = TextBox4.Text
        Ukupno()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox4.Text = "" Then MsgBox("Unesite Ukupnu cenu!", MsgBoxStyle.Exclamation) : Exit Sub
        Dim lvItem As New ListViewItem(TextBox1.Text)
        lvItem.SubItems.Add(TextBox2.Text)
        lvItem.SubItems.Add(TextBox3.Text)
        lvItem.SubItems.Add(TextBox4.Text)
        Form16.ListView1.Items.Add(lvItem)
        Ukupno()
    End Sub

    Private Sub Ukupno()
        ' Label7 is summed from column 3 as Form16 does, and Label1 "0" marks the list unsaved.
        Dim total As Double = 0
        For Each item As ListViewItem In Form16.ListView1.Items
            ' Each column-3 text is converted to Double implicitly, so rows "12.5" and "3" give a
            ' total of 15.5.
            total += item.SubItems(3).Text
        Next
        Form16.Label7.Text = total
        Form16.Label1.Text = "0"
        Me.Close()
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Backspace always passes, and any other key is kept only if it is a digit or ".".
        If e.KeyChar <> ChrW(Keys.Back) Then e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
    End Sub

End Class
