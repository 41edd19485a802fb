Public Class Form23

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click, RadioButton2.Click
        ' Form10 opens this dialog from ComboBox13 for tall elements (Panel23 shown) and from
        ' ComboBox14 for the others; the choice goes back into that combo.
        If Form10.Panel23.Visible Then
            Form10.ComboBox13.Text = CType(sender, RadioButton).Text
        Else
            Form10.ComboBox14.Text = CType(sender, RadioButton).Text
        End If
        Close()
    End Sub

    Private Sub Form23_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Form26.Close()
    End Sub

End Class
