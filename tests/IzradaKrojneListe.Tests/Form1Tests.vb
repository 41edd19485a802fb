''' <summary>Form1's own jobs: notes, the calculator, converter and calendar in Panel4, its drag, closing.</summary>
Public Class Form1Tests

    <Test>
    Public Sub NoteIsSavedOpenedAndDeletedInTheProjectFolder()
        Dim f1 = Forms.Form1
        Dim folder As String = Ui.NewFolder()
        ' The note lives in Form7's project folder, a new empty one here, so the file checks start
        ' from nothing.
        Forms.Form7.TextBox11.Text = folder
        f1.BeleskeToolStripMenuItem.PerformClick()
        ' Opening grows Panel1 to 314 and gives PictureBox1 PictureBox3's image; closing brings
        ' back 28 and PictureBox2's image.
        Assert.That(f1.Panel1.Height, [Is].EqualTo(314))
        Assert.That(f1.PictureBox1.Image, [Is].SameAs(f1.PictureBox3.Image))
        f1.rtb1.Text = "Kupiti sarke" & vbCrLf & "Cena 1200"
        ' ToolStripButton10 saves, 9 empties the box and 12 reads the note back, so the restored
        ' text must come from the file.
        f1.ToolStripButton10.PerformClick()
        f1.ToolStripButton9.PerformClick()
        Assert.That(f1.rtb1.Text, [Is].Empty)
        f1.ToolStripButton12.PerformClick()
        Assert.That(f1.rtb1.Text, [Is].EqualTo("Kupiti sarke" & vbCrLf & "Cena 1200"))
        ' A click on the header closes the panel again.
        Raise(f1.Label1, "OnClick", EventArgs.Empty)
        Assert.That(f1.Panel1.Height, [Is].EqualTo(28))
        Assert.That(f1.PictureBox1.Image, [Is].SameAs(f1.PictureBox2.Image))

        ' Deleting asks first: Yes removes the file, and the second delete finds nothing and only
        ' says the note is already empty.
        Ui.Run(Sub() f1.ToolStripButton13.PerformClick(), DialogResult.Yes, DialogResult.OK)
        Assert.That(Directory.GetFiles(folder), [Is].Empty)
        Dim shown = Ui.Run(Sub() f1.ToolStripButton13.PerformClick(), DialogResult.OK)
        Assert.That(shown, [Is].EqualTo({"Beleska je vec prazna."}))
        Assert.That(Directory.GetFiles(folder), [Is].Empty)
        ' Opening with no saved note leaves the box as it is.
        f1.rtb1.Text = "x"
        f1.ToolStripButton12.PerformClick()
        Assert.That(f1.rtb1.Text, [Is].EqualTo("x"))
        ' With no project folder the note is neither saved, opened nor deleted.
        Forms.Form7.TextBox11.Text = ""
        Dim refused = Ui.Run(Sub()
                                 f1.ToolStripButton10.PerformClick()
                                 f1.ToolStripButton12.PerformClick()
                                 f1.ToolStripButton13.PerformClick()
                             End Sub)
        ' Save, open and delete each give the same refusal once, three in all.
        Assert.That(refused, [Is].EqualTo(Enumerable.Repeat("Izaberite folder projekta.", 3)))
        f1.rtb1.Text = ""
    End Sub

    <Test>
    Public Sub NotePrintsAllPagesInTrial()
        Dim f1 = Forms.Form1
        ' 150 lines fill three pages, and in the trial state the preview opens without any
        ' message.
        f1.rtb1.Text = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(i) "Red " & i))
        Dim previewed As Printing.PrintDocument = Nothing
        Dim shown = Ui.Run(Sub() f1.ToolStripButton11.PerformClick(),
                           New Action(Of Form)(Sub(f)
                                                   previewed = CType(f, PrintPreviewDialog).Document
                                                   f.Close()
                                               End Sub))
        Assert.That(shown, [Is].Empty)
        Assert.That(previewed, [Is].SameAs(f1.PrintDocument3))
        ' A second job after the preview prints the whole text again.
        Dim controller As New Printing.PreviewPrintController()
        previewed.PrintController = controller
        previewed.Print()
        previewed.PrintController = Nothing
        Assert.That(controller.GetPreviewPageInfo().Length, [Is].EqualTo(3))
        f1.rtb1.Text = ""
    End Sub

    <Test>
    Public Sub CalculatorComputesAndItsHistoryIsShownAndCleared()
        Dim f1 = Forms.Form1
        f1.OtvoriToolStripMenuItem1.PerformClick()
        Assert.That(f1.Panel4.Visible And f1.ToolStrip3.Visible)
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form13}))
        ' Press clicks Form13's buttons by their text: 12.5 × 2 = 25.
        Press("12.5*2=")
        Assert.That(Forms.Form13.TextBox1.Text, [Is].EqualTo("25"))
        ' An operation after a number computes the pending one first.
        Press("-5/4=")
        Assert.That(Forms.Form13.TextBox1.Text, [Is].EqualTo("5"))
        Assert.That(Forms.Form13.ListBox1.Items.Cast(Of String)(), [Is].EqualTo({"12.5 * 2 = 25", "25 - 5 = 20", "20 / 4 = 5"}))
        ' C drops the pending 7 + and shows 0, and the later 3= has no operation to record, so the
        ' history stays at three lines.
        Press("7+C")
        Assert.That(Forms.Form13.TextBox1.Text, [Is].EqualTo("0"))
        Press("3=")
        Assert.That(Forms.Form13.ListBox1.Items.Count, [Is].EqualTo(3))

        ' The history button shows ListBox1 and the clear button and checks the menu item; the
        ' menu item later hides all three again.
        f1.ToolStripistorija.PerformClick()
        Assert.That(Forms.Form13.ListBox1.Visible And f1.IstorijaToolStripMenuItem.Checked And f1.ToolStripocisti.Visible)
        f1.ToolStripocisti.PerformClick()
        Assert.That(Forms.Form13.ListBox1.Items, [Is].Empty)
        f1.IstorijaToolStripMenuItem.PerformClick()
        Assert.That(Forms.Form13.ListBox1.Visible Or f1.IstorijaToolStripMenuItem.Checked Or f1.ToolStripocisti.Visible, [Is].False)
        ClosePanel4()
    End Sub

    <Test>
    Public Sub ConverterAndCalendarTakePanel7InTurn()
        Dim f1 = Forms.Form1
        f1.KonverterToolStripMenuItem.PerformClick()
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form17}))
        Assert.That(f1.Label2.Text, [Is].EqualTo("Konverter"))
        Assert.That(f1.ToolStripKalkulator.Visible And f1.ToolStrip3.Visible And f1.Panel4.Visible)
        Assert.That(f1.ToolStripistorija.Visible Or f1.ToolStripocisti.Visible Or f1.ToolStripKonverter.Visible Or f1.IstorijaToolStripMenuItem.Enabled, [Is].False)
        Application.DoEvents() ' Form17 shows in Panel7 on its first opening and converts.
        Forms.Form17.TextBox1.Text = "250"
        ' In the default cm and m units, 250 gives 2.5.
        Assert.That(Forms.Form17.Location = Point.Empty And Forms.Form17.TextBox2.Text = "2.5")
        ' A decimal point typed first reads as 0, also when a unit is picked next.
        Forms.Form17.TextBox1.Text = "."
        Forms.Form17.Button1.PerformClick()
        Assert.That(Forms.Form17.TextBox2.Text, [Is].EqualTo("0"))
        Forms.Form17.TextBox1.Text = ".5"
        Assert.That(Forms.Form17.TextBox2.Text, [Is].EqualTo("0.0005"))
        ' Switching mode resets the units to cm and m, and the highlight goes with them.
        Forms.Form17.Button10.PerformClick()
        ' Button1 keeps the Gainsboro highlight, while Button2 and Button8 go back to DimGray.
        Assert.That({Forms.Form17.Button1, Forms.Form17.Button2, Forms.Form17.Button8}.Select(Function(b) b.BackColor), [Is].EqualTo({Color.Gainsboro, Color.DimGray, Color.DimGray}))

        f1.KalendarToolStripMenuItem.PerformClick()
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form25}))
        Assert.That(f1.ToolStrip3.Visible, [Is].False)

        ' The calendar hid ToolStrip3; the converter shows it again and closes the calendar.
        f1.ToolStripKonverter.PerformClick()
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form17}))
        Assert.That(f1.ToolStrip3.Visible)
        f1.ToolStripKalkulator.PerformClick()
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form13}))
        Assert.That(f1.IstorijaToolStripMenuItem.Enabled)
        f1.KalendarToolStripMenuItem.PerformClick()
        ' ToolStripButton3 closes the calendar and brings back the calculator, with ToolStrip3 and
        ' the Kalkulator title.
        f1.ToolStripButton3.PerformClick()
        Assert.That(f1.Panel7.Controls.Cast(Of Control)(), [Is].EqualTo({Forms.Form13}))
        Assert.That(f1.ToolStrip3.Visible And f1.Label2.Text = "Kalkulator")
        ClosePanel4()
    End Sub

    <Test>
    Public Sub Panel4FollowsTheMouseWhenItsHeaderIsDragged()
        Dim f1 = Forms.Form1
        Dim start As Point = f1.Panel4.Location
        For Each header As Control In {f1.PictureBox7, f1.Label2}
            Dim x As Integer = f1.Panel4.Left
            ' The press is at x 30 within the header, and moving to x 45 shifts the panel by the
            ' 15 pixel difference; the y change from 10 to 14 leaves Top as it is.
            Raise(header, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 10, 0))
            Raise(header, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 14, 0))
            Assert.That(f1.Panel4.Location, [Is].EqualTo(New Point(x + 15, start.Y)))
            ' The header moved with the panel, so the same cursor is now 30 pixels into it.
            Raise(header, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 14, 0))
            Assert.That(f1.Panel4.Left, [Is].EqualTo(x + 15))
        Next
        ' The panel is put back where it started.
        f1.Panel4.Location = start
    End Sub

    <Test>
    Public Sub ZatvoriProgramClosesForm1()
        Dim reasons As New List(Of CloseReason)
        ' The handler records the reason and cancels the close, so the test sees one UserClosing
        ' close while Form1 stays open.
        Dim keep As FormClosingEventHandler = Sub(s, e)
                                                  reasons.Add(e.CloseReason)
                                                  e.Cancel = True
                                              End Sub
        AddHandler Forms.Form1.FormClosing, keep
        Try
            Ui.Run(Sub() Forms.Form1.ZatvoriProgramToolStripMenuItem1.PerformClick())
        Finally
            ' The handler is removed in Finally so Form1 can close normally later.
            RemoveHandler Forms.Form1.FormClosing, keep
        End Try
        Assert.That(reasons, [Is].EqualTo({CloseReason.UserClosing}))
        Assert.That(Forms.Form1.Visible)
    End Sub

    Private Sub Press(keys As String)
        For Each k As Char In keys
            ' Single throws unless exactly one button has that character as its text.
            Forms.Form13.Controls.OfType(Of Button)().Single(Function(b) b.Text = k).PerformClick()
        Next
    End Sub

    Private Sub ClosePanel4()
        ' Reached by reflection because the handler is not Public, with Nothing as sender.
        GetType(Form1).GetMethod("PictureBox14_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.Form1, {Nothing, EventArgs.Empty})
    End Sub

    Private Sub Raise(c As Control, method As String, e As EventArgs)
        ' Invokes Control's protected On method by reflection, which raises the event to its
        ' subscribed handlers as a real click or mouse action would.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

End Class
