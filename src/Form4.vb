''' <summary>
''' Edits nine of Form7's text fields through a copy: Load fills this form's boxes from Form7, and
''' Button1 writes them back under the same out-of-order pairing (TextBox3 with Form7.TextBox9,
''' TextBox7 with TextBox22), so both lists must change together. Button1 then shows Form5 inside
''' Form1, places it at the origin after Show, and closes itself.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Form7.TextBox2.Text
        TextBox2.Text = Form7.TextBox3.Text
        TextBox3.Text = Form7.TextBox9.Text
        TextBox4.Text = Form7.TextBox8.Text
        TextBox5.Text = Form7.TextBox5.Text
        TextBox6.Text = Form7.TextBox4.Text
        TextBox7.Text = Form7.TextBox22.Text
        TextBox8.Text = Form7.TextBox6.Text
        TextBox9.Text = Form7.TextBox10.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form7.TextBox2.Text = TextBox1.Text
        Form7.TextBox3.Text = TextBox2.Text
        Form7.TextBox9.Text = TextBox3.Text
        Form7.TextBox8.Text = TextBox4.Text
        Form7.TextBox5.Text = TextBox5.Text
        Form7.TextBox4.Text = TextBox6.Text
        Form7.TextBox22.Text = TextBox7.Text
        Form7.TextBox6.Text = TextBox8.Text
        Form7.TextBox10.Text = TextBox9.Text
        Form5.MdiParent = Form1
        Form5.Show()
        Form5.Location = New Point(0, 0)
        Me.Close()
    End Sub

End Class
