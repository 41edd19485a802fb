Public Class Form6

    ''' <summary>
    ''' Form5 sets only the sizes, so every size change lays the boxes out again in Form5's two
    ''' rows: the top row from the top, the bottom row on one baseline, each checkbox on its
    ''' bottom element.
    ''' </summary>
    Private Sub Form6_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout
        Dim Donji() As PictureBox = {PictureBox4, PictureBox10, PictureBox11, PictureBox12, PictureBox17, PictureBox26, PictureBox43}
        Dim Gornji() As PictureBox = {PictureBox13, PictureBox14, PictureBox15, PictureBox16, PictureBox18, PictureBox25, PictureBox42}
        Dim Kvacice() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox15}
        Dim x1 As Integer = 12
        Dim x2 As Integer = 12
        For i As Integer = 0 To 6
            Donji(i).Location = New Point(x1, 255 - Donji(i).Height)
            Kvacice(i).Location = New Point(x1 + 3, 255 - Kvacice(i).Height - 3)
            x1 += Donji(i).Width
            Gornji(i).Location = New Point(x2, 12)
            x2 += Gornji(i).Width
        Next
    End Sub

End Class
