''' <summary>
''' Converts a number typed in TextBox1 between mm, cm, dm and m, either as lengths (mode "Duzina")
''' or as areas (mode "Povrsina", whose unit labels end in Chr(178)), and shows the result in
''' TextBox2. ComboBox1 holds the source unit, ComboBox2 the target unit and ComboBox3 the mode.
''' Button1 to Button4 set the source combo, Button5 to Button8 set the target combo, and Button9
''' and Button10 set the mode. TextBox1_TextChanged and the SelectedIndexChanged handlers of
''' ComboBox1 and ComboBox2 run the same conversion table, so both typing and switching units
''' refresh the result. The mode is kept in two places that must stay in step: the conversion code
''' reads ComboBox3.Text, while the unit buttons read Button9.ForeColor, which this class sets only
''' in Button9_Click and Button10_Click.
''' </summary>
Public Class Form17

    ''' <summary>
    ''' Fills both unit lists with length units before any Text is set, because setting a combo's
    ''' Text to a listed item is what selects it and raises its SelectedIndexChanged handler.
    ''' </summary>
    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("mm")
        ComboBox1.Items.Add("cm")
        ComboBox1.Items.Add("dm")
        ComboBox1.Items.Add("m")


        ComboBox2.Items.Add("mm")
        ComboBox2.Items.Add("cm")
        ComboBox2.Items.Add("dm")
        ComboBox2.Items.Add("m")

        ' These two mode texts are the only ones the conversion handlers act on; the labels are
        ' compared exactly.
        ComboBox3.Items.Add("Duzina")
        ComboBox3.Items.Add("Povrsina")

        ' Sets the default pair, cm to m. TextBox1 is still empty, so the recalculation this
        ' raises only blanks TextBox2.
        ComboBox1.Text = "cm"
        ComboBox2.Text = "m"
        ' The mode is set last. This raises ComboBox3_SelectedIndexChanged, which rebuilds both
        ' lists, re-selects cm and m and highlights Button2 and Button8, so the start-up selection
        ' and the button colors agree.
        ComboBox3.Text = "Duzina"

        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Recomputes the result when the target unit changes, including when Button5 to Button8 set
    ''' ComboBox2.Text. The body is the same table as in TextBox1_TextChanged and
    ''' ComboBox1_SelectedIndexChanged, so any change to a factor has to be made in all three.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Only the exact texts "" and "0" blank the result; "0.0" or "." still go through the
        ' table and show 0.
        If TextBox1.Text = "" Or TextBox1.Text = "0" Then
            TextBox2.Text = ""

        Else

            ' Length mode: each of the four If blocks below tests one source unit, so at most one
            ' assignment runs. The factor is the power of ten between the units; for example, cm
            ' to m divides by 100, so 250 gives 2.5.
            If ComboBox3.Text = "Duzina" Then

                If ComboBox1.Text = "mm" And ComboBox2.Text = "mm" Then
                    ' Val reads the text with "." as the decimal point, the only separator the key
                    ' filter lets through, and a lone "." as 0.
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 1000
                End If

                If ComboBox1.Text = "cm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                ' dm to mm multiplies by 100, so 3 gives 300.
                If ComboBox1.Text = "dm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                End If

                If ComboBox1.Text = "m" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1000
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If

            ElseIf ComboBox3.Text = "Povrsina" Then

                ' Area mode compares against the squared labels that
                ' ComboBox3_SelectedIndexChanged puts in the lists. If a combo still holds a plain
                ' length label, no branch matches and TextBox2 keeps its previous text.
                If ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    ' Area factors are the squares of the length factors: mm² to cm² divides by
                    ' 10², so 450 gives 4.5.
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    ' mm² to m² divides by 10^6. The Double result becomes text through Visual
                    ' Basic's implicit conversion with the current culture, so 5 shows as 5E-06
                    ' rather than a fixed-point string.
                    TextBox2.Text = Val(TextBox1.Text) / 1000000
                End If

                If ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                End If

                If ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                If ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    ' m² to mm² multiplies by 10^6, so 2 gives 2000000.
                    TextBox2.Text = Val(TextBox1.Text) * 1000000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching mode rebuilds both unit lists so only units of the chosen kind can be selected,
    ''' then resets them to cm to m and highlights Button2 and Button8 to match.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Any mode text other than "Duzina" gets the area lists here, while the conversion
        ' handlers act only on the exact texts "Duzina" and "Povrsina".
        If ComboBox3.Text = "Duzina" Then
            ' Clearing first keeps length and area labels from mixing in one list. The area
            ' branches of the conversion table test exactly the labels added in the Else part
            ' below.
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            ComboBox1.Items.Add("mm")
            ComboBox1.Items.Add("cm")
            ComboBox1.Items.Add("dm")
            ComboBox1.Items.Add("m")

            ComboBox2.Items.Add("mm")
            ComboBox2.Items.Add("cm")
            ComboBox2.Items.Add("dm")
            ComboBox2.Items.Add("m")

            ' Uses the same default pair as form load, cm to m, which matches the Button2 and
            ' Button8 highlight set after the If.
            ComboBox1.Text = "cm"
            ComboBox2.Text = "m"

        Else
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            ComboBox1.Items.Add("mm" & Chr(178))
            ComboBox1.Items.Add("cm" & Chr(178))
            ComboBox1.Items.Add("dm" & Chr(178))
            ComboBox1.Items.Add("m" & Chr(178))

            ComboBox2.Items.Add("mm" & Chr(178))
            ComboBox2.Items.Add("cm" & Chr(178))
            ComboBox2.Items.Add("dm" & Chr(178))
            ComboBox2.Items.Add("m" & Chr(178))

            ' Area defaults are cm² to m², built the same way as the labels the area table tests.
            ComboBox1.Text = "cm" & Chr(178)
            ComboBox2.Text = "m" & Chr(178)
        End If
        ' Resets the source group to Button2 and the target group to Button8 in one pass, so in
        ' either mode the highlighted buttons match the defaults just set.
        For Each b As Button In {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8}
            b.BackColor = If(b Is Button2 Or b Is Button8, Color.DimGray, Color.Gainsboro)
            b.ForeColor = If(b Is Button2 Or b Is Button8, Color.White, Color.Black)
        Next
        ' Clears the input so that a number typed for one kind of unit is not reread as the other.
        ' Clearing TextBox1 also raises TextBox1_TextChanged, which blanks TextBox2 as well.
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    ''' <summary>
    ''' Clicking the input starts a fresh entry: the typed value and the shown result are both
    ''' dropped, and the TextChanged handler runs on the cleared text.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    ''' <summary>
    ''' Keystroke filter for the input box. Backspace always passes; any other character is
    ''' suppressed by setting Handled, unless it is a digit or ".".
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            ' More than one "." can be typed. Val then stops reading at the second one, so "1.2.3"
            ' converts as 1.2.
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    ''' <summary>
    ''' Main recalculation path. It runs on every change to the input text, including the clears
    ''' done by TextBox1_Click and by the mode change.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


        ' An empty input gives a blank result, so deleting the last digit clears TextBox2 instead
        ' of showing 0.
        If TextBox1.Text = "" Or TextBox1.Text = "0" Then
            TextBox2.Text = ""

        Else

            ' Each If block below belongs to one source unit in ComboBox1, and the pair of combo
            ' texts picks one factor. For example, m to cm multiplies by 100, so 1.75 gives 175.
            If ComboBox3.Text = "Duzina" Then

                If ComboBox1.Text = "mm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 1000
                End If

                If ComboBox1.Text = "cm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                If ComboBox1.Text = "dm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                End If

                If ComboBox1.Text = "m" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1000
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If

            ElseIf ComboBox3.Text = "Povrsina" Then

                ' Neighboring area units differ by a factor of 100, since each length step of 10
                ' is squared. For example, cm² to m² divides by 10000, so 25000 gives 2.5.
                If ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 1000000
                End If

                If ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                End If

                If ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                If ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1000000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Recomputes when the source unit changes, which also happens when Button1 to Button4 set
    ''' ComboBox1.Text to a listed unit.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If TextBox1.Text = "" Or TextBox1.Text = "0" Then
            TextBox2.Text = ""

        Else

            If ComboBox3.Text = "Duzina" Then

                If ComboBox1.Text = "mm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 1000
                End If

                If ComboBox1.Text = "cm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                ElseIf ComboBox1.Text = "cm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                If ComboBox1.Text = "dm" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) / 10
                End If


                ' m to mm multiplies by 1000, so 0.5 gives 500.
                If ComboBox1.Text = "m" And ComboBox2.Text = "mm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1000
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "cm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "dm" Then
                    TextBox2.Text = Val(TextBox1.Text) * 10
                ElseIf ComboBox1.Text = "m" And ComboBox2.Text = "m" Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If

            ElseIf ComboBox3.Text = "Povrsina" Then

                If ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                ElseIf ComboBox1.Text = "mm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 1000000
                End If

                If ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                ElseIf ComboBox1.Text = "cm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 10000
                End If

                If ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                ElseIf ComboBox1.Text = "dm" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) / 100
                End If

                ' m² to cm² multiplies by 10000, so 1.5 gives 15000.
                If ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "mm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1000000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "cm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 10000
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "dm" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 100
                ElseIf ComboBox1.Text = "m" & Chr(178) And ComboBox2.Text = "m" & Chr(178) Then
                    TextBox2.Text = Val(TextBox1.Text) * 1
                End If
            End If
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Selects mm as the target. The plain or squared label is chosen from Button9.ForeColor, which
    ''' Button9_Click sets to White and Button10_Click sets to Black, so the text matches the kind
    ''' of unit list the mode change built.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Button9.ForeColor = Color.White Then
            ComboBox2.Text = "mm"
        Else
            ComboBox2.Text = "mm" & Chr(178)
        End If

        ' Marks Button5 as the chosen target unit and resets the other three target buttons; the
        ' source buttons Button1 to Button4 keep their colors.
        Button5.BackColor = Color.DimGray
        Button6.BackColor = Color.Gainsboro
        Button7.BackColor = Color.Gainsboro
        Button8.BackColor = Color.Gainsboro

        Button5.ForeColor = Color.White
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button8.ForeColor = Color.Black

        ' Returns focus to the input so typing can continue right after the click.
        TextBox1.Focus()

    End Sub


    ''' <summary>
    ''' Source-side counterpart of Button5_Click: it sets ComboBox1 to mm or mm² by the same Button9
    ''' flag and highlights Button1 among Button1 to Button4.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button9.ForeColor = Color.White Then
            ComboBox1.Text = "mm"
        Else
            ComboBox1.Text = "mm" & Chr(178)
        End If


        Button1.BackColor = Color.DimGray
        Button2.BackColor = Color.Gainsboro
        Button3.BackColor = Color.Gainsboro
        Button4.BackColor = Color.Gainsboro

        Button1.ForeColor = Color.White
        Button2.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button4.ForeColor = Color.Black


        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Selects cm or cm² as the source. Setting ComboBox1.Text to a listed item selects it and so
    ''' reruns the conversion through ComboBox1_SelectedIndexChanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button9.ForeColor = Color.White Then
            ComboBox1.Text = "cm"
        Else
            ComboBox1.Text = "cm" & Chr(178)
        End If

        Button2.BackColor = Color.DimGray
        Button1.BackColor = Color.Gainsboro
        Button3.BackColor = Color.Gainsboro
        Button4.BackColor = Color.Gainsboro

        Button2.ForeColor = Color.White
        Button1.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets the target to cm or cm² and highlights Button6 among Button5 to Button8.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Button9.ForeColor = Color.White Then
            ComboBox2.Text = "cm"
        Else
            ComboBox2.Text = "cm" & Chr(178)
        End If

        Button6.BackColor = Color.DimGray
        Button5.BackColor = Color.Gainsboro
        Button7.BackColor = Color.Gainsboro
        Button8.BackColor = Color.Gainsboro

        Button6.ForeColor = Color.White
        Button5.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets the source to dm or dm² and highlights Button3 among the four source buttons.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button9.ForeColor = Color.White Then
            ComboBox1.Text = "dm"
        Else
            ComboBox1.Text = "dm" & Chr(178)
        End If

        Button3.BackColor = Color.DimGray
        Button2.BackColor = Color.Gainsboro
        Button1.BackColor = Color.Gainsboro
        Button4.BackColor = Color.Gainsboro

        Button3.ForeColor = Color.White
        Button2.ForeColor = Color.Black
        Button1.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets the target to dm or dm² and highlights Button7 among the four target buttons.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Button9.ForeColor = Color.White Then
            ComboBox2.Text = "dm"
        Else
            ComboBox2.Text = "dm" & Chr(178)
        End If

        Button7.BackColor = Color.DimGray
        Button6.BackColor = Color.Gainsboro
        Button5.BackColor = Color.Gainsboro
        Button8.BackColor = Color.Gainsboro

        Button7.ForeColor = Color.White
        Button6.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets the source to m or m² and highlights Button4 among the four source buttons.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button9.ForeColor = Color.White Then
            ComboBox1.Text = "m"
        Else
            ComboBox1.Text = "m" & Chr(178)
        End If

        Button4.BackColor = Color.DimGray
        Button2.BackColor = Color.Gainsboro
        Button3.BackColor = Color.Gainsboro
        Button1.BackColor = Color.Gainsboro

        Button4.ForeColor = Color.White
        Button2.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button1.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub


    ''' <summary>
    ''' Sets the target to m or m² and highlights Button8, the same button the mode change
    ''' highlights by default.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Button9.ForeColor = Color.White Then
            ComboBox2.Text = "m"
        Else
            ComboBox2.Text = "m" & Chr(178)
        End If



        Button8.BackColor = Color.DimGray
        Button6.BackColor = Color.Gainsboro
        Button7.BackColor = Color.Gainsboro
        Button5.BackColor = Color.Gainsboro

        Button8.ForeColor = Color.White
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Switches to length mode. When the selection of ComboBox3 actually changes, setting its Text
    ''' raises ComboBox3_SelectedIndexChanged, which rebuilds the unit lists, resets them to cm to m
    ''' and clears both text boxes.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ComboBox3.Text = "Duzina"
        Button9.BackColor = Color.DimGray
        Button10.BackColor = Color.Gainsboro

        ' A White ForeColor on Button9 is the flag Button1 to Button8 read to choose plain or
        ' squared labels, so it has to change together with ComboBox3.Text.
        Button9.ForeColor = Color.White
        Button10.ForeColor = Color.Black

        ' Relabels the unit buttons with plain units. Only the display changes, because each
        ' button handler sets its own combo text rather than reading its label.
        Button1.Text = "mm"
        Button2.Text = "cm"
        Button3.Text = "dm"
        Button4.Text = "m"
        Button5.Text = "mm"
        Button6.Text = "cm"
        Button7.Text = "dm"
        Button8.Text = "m"

        ' Only the two mm buttons get a new font: size 10 here and size 8 in Button10_Click.
        Button1.Font = New Font("Microsoft Sans Serif", 10)
        Button5.Font = New Font("Microsoft Sans Serif", 10)

        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Switches to area mode, mirroring Button9_Click. ComboBox3 selects "Povrsina", Button9 loses
    ''' the White flag so the unit buttons pick squared labels, and all eight unit buttons get
    ''' labels ending in Chr(178).
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ComboBox3.Text = "Povrsina"
        Button10.BackColor = Color.DimGray
        Button9.BackColor = Color.Gainsboro

        Button10.ForeColor = Color.White
        Button9.ForeColor = Color.Black

        Button1.Text = "mm" & Chr(178)
        Button2.Text = "cm" & Chr(178)
        Button3.Text = "dm" & Chr(178)
        Button4.Text = "m" & Chr(178)
        Button5.Text = "mm" & Chr(178)
        Button6.Text = "cm" & Chr(178)
        Button7.Text = "dm" & Chr(178)
        Button8.Text = "m" & Chr(178)

        ' Uses the smaller size 8 font for the mm² labels on Button1 and Button5 in area mode.
        Button1.Font = New Font("Microsoft Sans Serif", 8)
        Button5.Font = New Font("Microsoft Sans Serif", 8)
        TextBox1.Focus()


    End Sub
End Class
