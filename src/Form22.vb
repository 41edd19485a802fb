Public Class Form22

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click, RadioButton2.Click
        ' The chosen answer ("Da" or "Ne") goes back into Form10 and the dialog closes.
        Form10.ComboBox15.Text = CType(sender, RadioButton).Text
        Close()
    End Sub

    Private Sub Form22_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Form26.Close()
    End Sub

End Class
