Public Class Form8

    Public Sub Button5_Click_1(sender As Object, e As EventArgs)

    End Sub

    Public Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

End Class
