''' <summary>
''' A plain calculator: the first number and the operation wait in prvi and operacija until "=" or
''' the next operation computes them. Each computed operation is added to ListBox1, the history list
''' that Form1 shows, hides and clears.
''' </summary>
Public Class Form13

    Dim prvi As Double
    Dim operacija As String = ""
    Dim noviBroj As Boolean = True

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click
        If noviBroj Then
            TextBox1.Text = "0"
            noviBroj = False
        End If
        If sender.Text = "." Then
            If TextBox1.Text.Contains(".") = False Then TextBox1.Text &= "."
        ElseIf TextBox1.Text = "0" Then
            TextBox1.Text = sender.Text
        Else
            TextBox1.Text &= sender.Text
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click, Button13.Click, Button14.Click, Button15.Click
        If operacija <> "" And noviBroj = False Then Izracunaj()
        prvi = Val(TextBox1.Text)
        operacija = sender.Text
        noviBroj = True
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If operacija <> "" Then Izracunaj()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        TextBox1.Text = "0"
        prvi = 0
        operacija = ""
        noviBroj = True
    End Sub

    Private Sub Izracunaj()
        Dim drugi As Double = Val(TextBox1.Text)
        Dim rezultat As Double
        Select Case operacija
            Case "+" : rezultat = prvi + drugi
            Case "-" : rezultat = prvi - drugi
            Case "*" : rezultat = prvi * drugi
            Case "/" : rezultat = prvi / drugi
        End Select
        ' The numbers are written with "." whatever the culture, since Val reads them back.
        TextBox1.Text = rezultat.ToString(Globalization.CultureInfo.InvariantCulture)
        ListBox1.Items.Add(prvi.ToString(Globalization.CultureInfo.InvariantCulture) & " " & operacija & " " & drugi.ToString(Globalization.CultureInfo.InvariantCulture) & " = " & TextBox1.Text)
        operacija = ""
        noviBroj = True
    End Sub

End Class
