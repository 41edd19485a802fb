''' <summary>
''' Drives the program's default forms the way a user would, following a project from Form7's
''' customer data through Form4's dimensions to Form5's kitchen slots and Form6's cut-list view.
''' Palette pictures are dropped on slots, and the tests check what gets written to and read back
''' from the project's Elementi folder. Every test shares the same Form1, Form5 and Form7 instances,
''' so each one closes Form5 before it ends, and the one that changes Form7's TextBox1 resets it.
''' The helpers raise protected control events through reflection and read colours off the screen.
''' </summary>
Public Class ProjectTests

    <Test>
    Public Sub NewProjectCreatesItsFoldersAndHandsTheValuesOn()
        ' Taken before the menu click, so the assertion shows that the menu makes this same
        ' default instance visible.
        Dim f7 = Forms.Form7
        Forms.Form1.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.PerformClick()
        Assert.That(f7.Visible AndAlso f7.MdiParent Is Forms.Form1)
        f7.TextBox11.Text = ""
        ' With an empty folder path, Button2 shows exactly one message box, which is answered OK,
        ' and Form7 stays open without creating a Form4.
        Assert.That(Ui.Run(Sub() f7.Button2.PerformClick(), DialogResult.OK), Has.Count.EqualTo(1))
        Assert.That(f7.Visible AndAlso Forms.Form1.MdiChildren.OfType(Of Form4)().Count = 0)

        ' The Kuhinja subfolder does not exist yet, so the Directory.Exists check below shows that
        ' Button2 creates the whole path along with Elementi.
        Dim folder = Path.Combine(Ui.NewFolder(), "Kuhinja")
        f7.TextBox11.Text = folder
        f7.TextBox12.Text = "Petar Petrovic"
        f7.TextBox13.Text = "Glavna 1"
        f7.TextBox14.Text = "011 123"
        f7.TextBox2.Text = "72"
        f7.Button2.PerformClick()
        Assert.That(Directory.Exists(folder & "\Elementi"))
        Assert.That(f7.Visible, [Is].False)
        Dim f4 = Forms.Form1.MdiChildren.OfType(Of Form4)().Single()
        Assert.That(f4.TextBox1.Text, [Is].EqualTo("72"))
        ' The order matches the Form2 controls checked at the end, so the value typed into box i
        ' should come back in the i-th control there. "1.8" parses only because Start sets the
        ' invariant culture.
        Dim entered = {"72", "58", "35", "10", "1.8", "3.8", "ABS 2 mm", "Iverica", "Hrast"}
        Dim boxes = {f4.TextBox1, f4.TextBox2, f4.TextBox3, f4.TextBox4, f4.TextBox5, f4.TextBox6, f4.TextBox7, f4.TextBox8, f4.TextBox9}
        For i = 0 To 8
            boxes(i).Text = entered(i)
        Next
        f4.Button1.PerformClick()
        ' Form4's confirm disposes Form4 itself and shows Form5 inside Form1 at the top left
        ' corner.
        Assert.That(f4.IsDisposed AndAlso Forms.Form5.Visible AndAlso Forms.Form5.MdiParent Is Forms.Form1)
        Assert.That(Forms.Form5.Location, [Is].EqualTo(New Point(0, 0)))
        ' Form2_Load of a new Form2 copies the customer and the dimensions from Form7.
        Assert.That(f7.IsDisposed, [Is].False)
        Forms.Form2.Close()
        Forms.Form1.KuhinjskiElementiToolStripMenuItem.PerformClick()
        Dim f2 = Forms.Form2
        Assert.That({f2.TextBox6.Text, f2.TextBox7.Text, f2.TextBox8.Text}, [Is].EqualTo({"Petar Petrovic", "Glavna 1", "011 123"}))
        Assert.That({f2.TextBox1.Text, f2.TextBox2.Text, f2.TextBox3.Text, f2.TextBox4.Text, f2.ComboBox1.Text, f2.ComboBox3.Text, f2.ComboBox4.Text, f2.ComboBox2.Text, f2.TextBox5.Text}, [Is].EqualTo(entered))
        f2.Close()
        CloseForm5()
    End Sub

    <Test>
    Public Sub PaletteDragPlacesAnElementThatShows()
        Dim f5 = OpenForm5(Ui.NewFolder())
        ' The drag loop belongs to Mono's internal XplatUI, so its PostMessage and Msg types are
        ' reached through reflection.
        Dim xplat = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
        Dim msg = xplat.Assembly.GetType("System.Windows.Forms.Msg")
        Dim n = 0
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        ' Mono's drag loop, run inside DoEvents where timers tick: the pointer moves onto a slot and the left button is let go there.
        AddHandler t.Tick, Sub()
                               n += 1
                               ' Each tick moves the pointer one pixel further down inside
                               ' PictureBox13. On the third tick the pointer is at (50, 3), and
                               ' message &H202, the left button going up, is posted to that slot.
                               Cursor.Position = f5.PictureBox13.PointToScreen(New Point(50, n))
                               If n = 3 Then xplat.GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {f5.PictureBox13.Handle, [Enum].ToObject(msg, &H202), IntPtr.Zero, IntPtr.Zero})
                           End Sub
        ' BeginInvoke queues the mouse move so that it runs inside the DoEvents below, where the
        ' drag loop and the timer's ticks can interleave.
        f5.BeginInvoke(Sub() Raise(f5.PictureBox2, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        Application.DoEvents()
        t.Dispose()
        ' The screen pixel at the slot's corner must match the palette bitmap's first pixel, which
        ' shows the dropped image is painted and not only assigned.
        Assert.That(OnScreen(f5.PictureBox13), [Is].EqualTo(CType(f5.PictureBox2.Image, Bitmap).GetPixel(0, 0)))
        Assert.That(f5.PictureBox13.Image, [Is].SameAs(f5.PictureBox2.Image))
        CloseForm5()
    End Sub

    <Test>
    Public Sub PlacedElementIsSavedAndLoadedAgain()
        Dim f5 = OpenForm5(Ui.NewFolder())
        Drop(f5.PictureBox4, f5.PictureBox5)
        Assert.That(f5.PictureBox4.Image, [Is].SameAs(f5.PictureBox5.Image))
        ' After the drop, Label42 reads "0", and both Button3 and the cut-list menu item become
        ' available.
        Assert.That(f5.Label42.Text = "0" AndAlso f5.Button3.Visible AndAlso Forms.Form1.IzradiKrojnuListuToolStripMenuItem.Enabled)
        ' Answering Yes to the unsaved-changes question writes the single placed element as
        ' EL_1.bmp, and no EL_2 file is created.
        Assert.That(Ui.Run(Sub() f5.Close(), DialogResult.Yes).Single(), Does.StartWith("Uneli ste izmene"))
        Dim dir = Forms.Form7.TextBox11.Text & "\Elementi\"
        Assert.That(File.Exists(dir & "EL_1.bmp") AndAlso Not File.Exists(dir & "EL_2.bmp"))

        f5 = OpenForm5(Forms.Form7.TextBox11.Text)
        ' Reopening the folder loads EL_1.bmp back at the 200x197 size of the PictureBox5 palette
        ' image.
        Assert.That(f5.PictureBox4.Image.Size, [Is].EqualTo(New Size(200, 197)))
        Assert.That(f5.Panel1.Width, [Is].EqualTo(805))
        Assert.That(f5.PictureBox10.Image, [Is].Null)
        Assert.That(f5.Label2.Text = "Ima" AndAlso f5.Button1.Visible AndAlso f5.Button3.Visible)
        CloseForm5()
    End Sub

    <Test>
    Public Sub RemovingElementsDeletesTheirFiles()
        ' Two saved elements are faked, each made of a bitmap and two .klf files, so the test can
        ' see which element each action deletes.
        Dim folder = Ui.NewFolder()
        Dim dir = folder & "/Elementi/"
        Directory.CreateDirectory(dir)
        For Each n In {"1", "2"}
            Using b As New Bitmap(100, 197)
                b.Save(dir & "EL_" & n & ".bmp", Imaging.ImageFormat.Bmp)
            End Using
            File.WriteAllText(dir & "PD_el_" & n & ".klf", "")
            File.WriteAllText(dir & "KL_el_" & n & ".klf", "")
        Next
        Dim f5 = OpenForm5(folder)
        ' A double-click on the first slot deletes the three files with suffix 1, and the suffix 2
        ' files stay.
        Raise(f5.PictureBox4, "OnDoubleClick", EventArgs.Empty)
        Assert.That(f5.PictureBox4.Image, [Is].Null)
        Assert.That(Directory.GetFiles(dir).Select(Function(x) Path.GetFileName(x)), [Is].EquivalentTo({"EL_2.bmp", "PD_el_2.klf", "KL_el_2.klf"}))
        ' A new element dropped on a slot with saved data throws that data away.
        Drop(f5.PictureBox10, f5.PictureBox5)
        ' The folder is empty after the drop, so PictureBox10 is the slot whose files are numbered
        ' 2.
        Assert.That(Directory.GetFiles(dir), [Is].Empty)
        Assert.That(f5.PictureBox10.Image, [Is].SameAs(f5.PictureBox5.Image))

        ' Deleting the model, confirmed with Yes, clears every picture in Panel1 and disables both
        ' the menu item and Button3.
        Ui.Run(Sub() Forms.Form1.ObrisiModelToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(f5.Panel1.Controls.OfType(Of PictureBox)().All(Function(p) p.Image Is Nothing))
        Assert.That(Forms.Form1.ObrisiModelToolStripMenuItem.Enabled OrElse f5.Button3.Visible, [Is].False)
        CloseForm5()
    End Sub

    <Test>
    Public Sub PngSaveWritesAPictureOfPanel1()
        Dim f5 = OpenForm5(Ui.NewFolder())
        Drop(f5.PictureBox4, f5.PictureBox2)
        Dim png = Path.Combine(Forms.Form7.TextBox11.Text, "kuhinja.png")
        ' The string answers the save file dialog, and OK closes the success message that follows.
        Dim shown = Ui.Run(Sub() Forms.Form1.SacuvajModelToolStripMenuItem.PerformClick(), png, DialogResult.OK)
        Assert.That(shown, [Is].EqualTo({"Slika kuhinjskih elemenata je uspesno sacuvana."}))
        Using b As New Bitmap(png)
            Assert.That(b.Size, [Is].EqualTo(f5.Panel1.Size))
            ' The PNG has Panel1's size, so a pixel at PictureBox4's panel coordinates must be
            ' that slot's image.
            Assert.That(b.GetPixel(f5.PictureBox4.Left, f5.PictureBox4.Top), [Is].EqualTo(CType(f5.PictureBox2.Image, Bitmap).GetPixel(0, 0)))
        End Using
        CloseForm5()
    End Sub

    <Test>
    Public Sub Form6GetsThePicturesAtTheSizesForm5Sets()
        Dim f5 = OpenForm5(Ui.NewFolder())
        Drop(f5.PictureBox4, f5.PictureBox2)      ' 100x197
        Drop(f5.PictureBox10, f5.PictureBox19)    ' tall, 100x450: clears the wall unit above
        Drop(f5.PictureBox11, f5.PictureBox44)    ' 100x300
        Drop(f5.PictureBox12, f5.PictureBox5)     ' 200x197
        Drop(f5.PictureBox18, f5.PictureBox49)    ' wall unit 120 wide
        Forms.Form1.IzradiKrojnuListuToolStripMenuItem.PerformClick()
        Dim f6 = Forms.Form6
        Assert.That(f6.Visible AndAlso Not f5.Visible)
        Assert.That(f6.PictureBox10.Image, [Is].SameAs(f5.PictureBox10.Image))
        ' Worked sizes: 100x197 becomes 54x103, 100x450 becomes 54x243, 100x300 becomes 54x150,
        ' and 200x197 becomes 108x103. Heights scale by different ratios, so only these pairs are
        ' asserted.
        Assert.That({f6.PictureBox4.Size, f6.PictureBox10.Size, f6.PictureBox11.Size, f6.PictureBox12.Size},
                    [Is].EqualTo({New Size(54, 103), New Size(54, 243), New Size(54, 150), New Size(108, 103)}))
        Assert.That(f6.PictureBox18.Width, [Is].EqualTo(54))
        ' Form6 lays them out in Form5's rows, a checkbox in front of each bottom element.
        Assert.That(f6.PictureBox10.Left = f6.PictureBox4.Right AndAlso f6.PictureBox10.Bottom = f6.PictureBox4.Bottom)
        ' A lower child index means the checkbox sits in front of the picture it overlaps, so it
        ' stays clickable.
        Assert.That(f6.PictureBox10.Bounds.Contains(f6.CheckBox2.Bounds) AndAlso f6.Controls.GetChildIndex(f6.CheckBox2) < f6.Controls.GetChildIndex(f6.PictureBox10))

        Forms.Form1.PrikazKuhinjeToolStripMenuItem.PerformClick()
        Assert.That(f5.Visible)
        ' Returning to the kitchen view has to repaint Form5. Dva's own background colour on
        ' screen shows it was drawn.
        Assert.That(OnScreen(f5.Dva).ToArgb(), [Is].EqualTo(f5.Dva.BackColor.ToArgb()))
        f6.Close()
        CloseForm5()
    End Sub

    <Test>
    Public Sub NewProjectStartsWithAnEmptyKitchen()
        Dim f5 = OpenForm5(Ui.NewFolder())
        ' This file is deleted before the new project starts, so its existence afterwards proves
        ' that Form5's save question rewrote it.
        Dim first = Forms.Form7.TextBox11.Text & "\Elementi\EL_1.bmp"
        Drop(f5.PictureBox4, f5.PictureBox2)
        Forms.Form1.IzradiKrojnuListuToolStripMenuItem.PerformClick()
        Dim f6 = Forms.Form6
        File.Delete(first)
        ' Form5's own question saves the old kitchen into the old folder.
        Ui.Run(Sub() Forms.Form1.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(f5.IsDisposed AndAlso f6.IsDisposed AndAlso File.Exists(first))
        Forms.Form7.TextBox11.Text = Ui.NewFolder()
        ' Same path as a user's new project: Form7 confirm, then Form4 confirm, which opens a
        ' fresh Form5 with nothing loaded from the new folder.
        Forms.Form7.Button2.PerformClick()
        Forms.Form1.MdiChildren.OfType(Of Form4)().Single().Button1.PerformClick()
        Assert.That(Forms.Form5.PictureBox4.Image, [Is].Null)
        CloseForm5()
    End Sub

    <Test>
    Public Sub CornerElementsAreRefusedForIKuhinja()
        Dim f5 = OpenForm5(Ui.NewFolder())
        ' TextBox1 on the shared Form7 carries the kitchen type that Sedam's click checks before
        ' opening the corner tab.
        Forms.Form7.TextBox1.Text = "I Kuhinja"
        Dim shown = Ui.Run(Sub() Raise(f5.Sedam, "OnClick", EventArgs.Empty), DialogResult.OK)
        Assert.That(shown.Single(), Does.StartWith("Ugaoni Kuhinjski Elementi nisu dostupni"))
        Assert.That(f5.TabControl1.SelectedIndex, [Is].EqualTo(0))
        Forms.Form7.TextBox1.Text = "L Kuhinja"
        Assert.That(Ui.Run(Sub() Raise(f5.Sedam, "OnClick", EventArgs.Empty)), [Is].Empty)
        Assert.That(f5.TabControl1.SelectedIndex = 5 AndAlso f5.Label7.Text = "Ugaoni Elementi")
        ' Form7 is shared across tests, so the kitchen type is cleared for the tests that follow.
        Forms.Form7.TextBox1.Text = ""
        CloseForm5()
    End Sub

    ''' <summary>Opens the kitchen view for a project folder as Form4's confirm does.</summary>
    Private Shared Function OpenForm5(folder As String) As Form5
        ' Stands in for Form7's Button2, which creates the Elementi folder, as the first test
        ' shows.
        Forms.Form7.TextBox11.Text = folder
        Directory.CreateDirectory(folder & "\Elementi")
        Forms.Form5.MdiParent = Forms.Form1
        Forms.Form5.Show()
        Return Forms.Form5
    End Function

    Private Shared Sub CloseForm5()
        ' Any message box shown while closing is answered No, including the unsaved-changes
        ' question.
        Ui.Run(Sub() Forms.Form5.Close(), DialogResult.No)
    End Sub

    ''' <summary>The colour the user sees at the top left of a control, once it is painted.</summary>
    Private Shared Function OnScreen(c As Control) As Color
        ' About 200 ms of message pumping lets pending paints reach the screen before the pixel is
        ' copied.
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Using b As New Bitmap(1, 1), g = Graphics.FromImage(b)
            g.CopyFromScreen(c.PointToScreen(Point.Empty), Point.Empty, b.Size)
            Return b.GetPixel(0, 0)
        End Using
    End Function

    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' Calls the protected On method on Control by name, so the control's handlers run without
        ' real mouse or keyboard input.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Drops a palette picture on a slot: its DragDrop handlers run as for a user's drop.</summary>
    Private Shared Sub Drop(target As PictureBox, source As PictureBox)
        ' The bitmap is offered under the Bitmap format with key state 0, point (0, 0), Copy or
        ' Move allowed, and Copy chosen, which is what the slot's DragDrop handlers read.
        Dim data As New DataObject(DataFormats.Bitmap, source.Image)
        Raise(target, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy Or DragDropEffects.Move, DragDropEffects.Copy))
    End Sub

End Class
