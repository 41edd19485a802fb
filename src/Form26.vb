Public Class Form26

    Private Sub Form26_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        ' Mono disables this backdrop while the dialog in front of it is modal and ignores the
        ' dialog's Form26.Close(); it closes as soon as the modal loop enables it again.
        If Enabled Then Close()
    End Sub

End Class
