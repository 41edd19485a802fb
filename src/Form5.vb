' Lets the user drag element pictures from tab-page picture boxes onto picture boxes in Panel1,
' showing placeholder images in empty Panel1 boxes while a drag is under way. Load fills the
' category list and reads up to fourteen EL_n.bmp files from the Elementi folder under
' Form7.TextBox11's path into boxes it lays out as two rows. It then sizes Panel1 around those
' rows and wires the drag handlers: tab-page boxes become drag sources and Panel1 boxes become
' drop targets. PBs_MouseMove starts a drag and records the source in Source, while PBs_DragEnter
' and PBs_DragOver pick the cursor effect. Closing can run Button4_Click and leaves four Form1
' menu items disabled.
Partial Public Class Form5
    ''' <summary>
    ''' Holds the box the most recent drag started from; nothing here clears it after the drag ends,
    ''' so it keeps pointing at the last source.
    ''' </summary>
    Private Source As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Load enables this item and Obrisi2DPrikazToolStripMenuItem only when at least one picture
    ''' loaded and the folder path is not empty.
    ''' </summary>
    Friend WithEvents OcistiSveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Together with PictureBox4, these boxes and PictureBox42/43 receive the fourteen EL_n.bmp
    ''' pictures in Load.
    ''' </summary>
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Its text serves as a flag: Load sets it to "Ima" whenever a picture loads and tests it at
    ''' the end to choose which buttons and menu items to offer.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Obrisi2DPrikazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its image is the placeholder that PBs_DragEnter copies into empty Panel1 boxes.
    ''' </summary>
    Friend WithEvents prevucislika As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' The close is never cancelled here, because e.Cancel is left untouched, so the window closes
    ''' whatever the user answers.
    ''' </summary>
    Private Sub Form5_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any text other than "1" in Label42 leads to the Yes/No prompt before closing.
        If Label42.Text = "1" Then
            Form1.SacuvajModelToolStripMenuItem.Enabled = False
            Form1.ObrisiModelToolStripMenuItem.Enabled = False
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
            Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
        Else
            If MsgBox("Uneli ste izmene pri projektovanju kuhinje. Sacuvajte izmene?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Button4_Click runs synchronously before the close continues, receiving this
                ' handler's sender and its FormClosingEventArgs as the click's event data.
                Call Button4_Click(sender, e)
                Form1.SacuvajModelToolStripMenuItem.Enabled = False
                Form1.ObrisiModelToolStripMenuItem.Enabled = False
                Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
                Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
            Else
                Form1.SacuvajModelToolStripMenuItem.Enabled = False
                Form1.ObrisiModelToolStripMenuItem.Enabled = False
                Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
                Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
            End If
            Form1.SacuvajModelToolStripMenuItem.Enabled = False
            Form1.ObrisiModelToolStripMenuItem.Enabled = False
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
            Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
        End If
        ' Whichever branch ran, these four Form1 items end up disabled; Load enables them again
        ' only when pictures were found.
        Form1.SacuvajModelToolStripMenuItem.Enabled = False
        Form1.ObrisiModelToolStripMenuItem.Enabled = False
        Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
        Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
    End Sub

    Private Sub Form5_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave
    End Sub

    Private Sub Form5_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Runs before any of the sizing and loading below, with Load's own sender and event data.
        Call Jedan_Click(sender, e)
        ' The top row is bottom-aligned against this fixed height further down: a box 195 pixels
        ' tall gets Top = 452 - 195 - 1 = 256.
        Panel1.Height = 452
        ' Keeps TabControl1 one pixel taller than TabControl2.
        TabControl1.Height = TabControl2.Height + 1
        Dim Sirina1, Sirina As Integer


        ComboBox1.Items.Add("Donji Kuhinjski Elementi - Uski")
        ComboBox1.Items.Add("Donji Kuhinjski Elementi - Siroki")
        ComboBox1.Items.Add("Viseci Kuhinjski Elementi - Uski")
        ComboBox1.Items.Add("Viseci Kuhinjski Elementi - Siroki")
        ComboBox1.Items.Add("Ugradni Kuhinjski Elementi")
        ComboBox1.Items.Add("Ugaoni Kuhinjski Elementi")
        ComboBox1.Items.Add("Visoki Kuhinjski Elementi")
        ComboBox1.Items.Add("Elektricni uredjaji")

        ' This text exactly matches the first of the eight entries added above.
        ComboBox1.Text = "Donji Kuhinjski Elementi - Uski"




        ' From here to the end of Load, a failing statement is skipped and execution continues
        ' with the next one. As a result, a missing folder, a locked file or an unreadable bitmap
        ' never stops the form from opening. The identical statements before each later block only
        ' re-arm the same mode.
        On Error Resume Next
        ' Each of the fourteen blocks follows this pattern: EL_n.bmp goes into one fixed box (EL_1
        ' into PictureBox4, EL_2 into PictureBox10, and so on to EL_14 into PictureBox42), and a
        ' file that does not exist leaves that box empty.
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_1.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_1.bmp", FileMode.Open)

            ' Copying the decoded image into a new Bitmap detaches it from the stream, which GDI+
            ' otherwise needs to keep open for the image's lifetime. That copy is what allows the
            ' stream to be closed on the next line.
            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()

            PictureBox4.Image = bmp2

            ' Marks that at least one element picture was loaded (a file that cannot be read leaves
            ' bmp2 empty). Read at the end of Load.
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox4.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_2.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_2.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox10.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox10.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_3.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_3.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox11.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox11.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_4.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_4.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox12.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox12.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_5.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_5.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox17.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox17.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_6.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_6.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox26.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox26.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_7.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_7.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox43.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox43.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_8.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_8.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox13.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox13.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_9.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_9.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox14.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox14.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_10.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_10.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox15.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox15.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_11.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_11.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox16.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox16.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_12.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_12.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox18.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox18.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_13.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_13.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox25.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox25.Image = Nothing
        End If

        On Error Resume Next
        If File.Exists(Form7.TextBox11.Text + "\Elementi\EL_14.bmp") Then
            Dim iFS As FileStream = New FileStream(Form7.TextBox11.Text + "\Elementi\EL_14.bmp", FileMode.Open)

            Dim bmp2 As Bitmap = New Bitmap(Image.FromStream(iFS))
            iFS.Close()
            PictureBox42.Image = bmp2
            If bmp2 IsNot Nothing Then Label2.Text = "Ima"
        Else
            PictureBox42.Image = Nothing
        End If

        PictureBox4.Left = 5
        ' The top row sits one pixel above the panel's lower edge and is packed left to right from
        ' x = 5. Each Left is the previous box's Left plus its width, so boxes 100 and 80 wide put
        ' PictureBox10 at 105 and PictureBox11 at 185.
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1

        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width

        ' Each bottom-row box takes the width of a top-row partner (13 with 4, 14 with 10, 15 with
        ' 11, 16 with 12, 18 with 17, 25 with 26, 42 with 43), so the columns of the two rows line
        ' up. The Top of the bottom-row boxes is not changed here.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width

        ' The bottom row starts at the same 5 pixel margin, so partner boxes share their Left as
        ' well as their width.
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width

        ' The panel width is the wider of the two rows plus 5, matching the 5 pixel left margin,
        ' measured once the loaded pictures have set the widths. For example, rows summing to 600
        ' and 620 give a width of 625.
        Sirina1 = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Sirina = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If Sirina <= Sirina1 Then
            Panel1.Width = Sirina1
        Else
            Panel1.Width = Sirina
        End If

        ' Only the top row is raised in the z-order, so where boxes overlap, those pictures are
        ' drawn over Panel1's other children.
        PictureBox4.BringToFront()
        PictureBox10.BringToFront()
        PictureBox11.BringToFront()
        PictureBox12.BringToFront()
        PictureBox17.BringToFront()
        PictureBox26.BringToFront()
        PictureBox43.BringToFront()


        ' Boxes on the tab pages act as drag sources. MouseMove can start a drag, and DragEnter
        ' and DragOver set the cursor effect while a drag passes over them. AllowDrop must be True
        ' for a box to raise drag events at all. Each AddHandler attaches one more handler, so
        ' running this code twice would make every handler fire twice.
        For Each pb As PictureBox In TabPage1.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage2.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage3.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        ' Panel1's boxes are the drop targets. They get no MouseMove, so a picture already in
        ' Panel1 cannot start a drag from there. They also get no DragEnter, so the placeholder
        ' logic runs only while the pointer is over tab-page boxes.
        For Each pb As PictureBox In Panel1.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.DragDrop, AddressOf PBs_DragDrop
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage4.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage5.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage6.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next

        For Each pb As PictureBox In TabPage7.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next
        For Each pb As PictureBox In TabPage8.Controls.OfType(Of PictureBox)()
            pb.AllowDrop = True
            AddHandler pb.MouseMove, AddressOf PBs_MouseMove
            AddHandler pb.DragEnter, AddressOf PBs_DragEnter
            AddHandler pb.DragOver, AddressOf PBs_DragOver
        Next


        ' Label2 becomes "Ima" above only when a picture was loaded during this Load. Together
        ' with a non-empty folder path, that flag decides what the window and Form1 offer.
        If (Label2.Text = "Ima") And (Form7.TextBox11.Text <> "") Then

            Button3.Visible = True
            Button2.Visible = True
            Button1.Visible = True

            Form1.PrikazKuhinjeToolStripMenuItem.Enabled = True
            Form1.KakoSeKoristiToolStripMenuItem.Enabled = True
            Form1.SacuvajModelToolStripMenuItem.Enabled = True
            Form1.ObrisiModelToolStripMenuItem.Enabled = True
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = True

            OcistiSveToolStripMenuItem.Enabled = True
            Obrisi2DPrikazToolStripMenuItem.Enabled = True

        Else
            ' Without pictures or without a path, only Button2 stays visible and three of the
            ' items FormClosing disables are disabled. PrikazKuhinje and KakoSeKoristi stay
            ' enabled in both branches.
            Button3.Visible = False
            Button2.Visible = True
            Button1.Visible = False

            Form1.PrikazKuhinjeToolStripMenuItem.Enabled = True
            Form1.KakoSeKoristiToolStripMenuItem.Enabled = True
            Form1.SacuvajModelToolStripMenuItem.Enabled = False
            Form1.ObrisiModelToolStripMenuItem.Enabled = False
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False

            OcistiSveToolStripMenuItem.Enabled = False
            Obrisi2DPrikazToolStripMenuItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the button is held, but DoDragDrop does not return until
    ''' the drag is dropped or cancelled, so one press starts one drag.
    ''' </summary>
    Private Sub PBs_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim PB As PictureBox = CType(sender, PictureBox)
        ' A box without an image, or a move without the left button pressed, does nothing.
        If Not IsNothing(PB.Image) AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Source = PB  'to have information in the drop event about which objeckt is draged
            ' The Image goes under DataFormats.Bitmap, which the drag handlers ask for (Mono offers a bare
            ' Image only as "System.Drawing.Bitmap"). Only Copy and Move are offered to targets.
            PB.DoDragDrop(New DataObject(DataFormats.Bitmap, PB.Image), DragDropEffects.Copy Or DragDropEffects.Move)

            ' This loop runs only after DoDragDrop has returned, whatever the drop did. Every
            ' Panel1 box exactly 195 pixels tall is emptied then, whether its image was a
            ' placeholder from PBs_DragEnter or a loaded picture. Boxes of any other height keep
            ' what they show.
            For Each Picture In Panel1.Controls.OfType(Of PictureBox)()

                If Picture.Height = 195 Then
                    Picture.Image = Nothing
                End If

            Next
        End If

    End Sub

    ''' <summary>
    ''' Raised when a drag enters a tab-page box, the source box included, since every tab-page box
    ''' has AllowDrop set.
    ''' </summary>
    Private Sub PBs_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        'Test DataFormat for what you want. If someone is dragging text for example we don't want


        If e.Data.GetDataPresent(DataFormats.Bitmap) Then 'to change a Picture 

            ' Ctrl is read from the current keyboard state at the moment of entry, not from
            ' e.KeyState.
            If My.Computer.Keyboard.CtrlKeyDown Then
                e.Effect = DragDropEffects.Copy 'this will show a "+" on a cursor


            Else
                e.Effect = DragDropEffects.Move 'this will show a "actuall picture" on a cursor
                ' Without Ctrl, Panel1 is prepared for the drop: boxes holding an image lose their
                ' border, and empty ones are given prevucislika's picture. Once filled, a box
                ' counts as holding an image on every later entry, so from then on it only loses
                ' its border.
                For Each Picture In Panel1.Controls.OfType(Of PictureBox)()
                    If Not IsNothing(Picture.Image) Then
                        Picture.BorderStyle = BorderStyle.None
                    Else
                        Picture.Image = prevucislika.Image
                    End If
                Next
            End If
        Else
            ' Anything other than bitmap data, such as dragged text or files, gets the no-drop
            ' cursor.
            e.Effect = DragDropEffects.None
        End If

    End Sub


    ''' <summary>
    ''' DragOver fires repeatedly while a drag moves over a tab-page or Panel1 box, so the effect
    ''' set here takes over from PBs_DragEnter's as soon as the pointer moves. In this handler Ctrl
    ''' gives Move and no Ctrl gives Copy. Both are among the effects PBs_MouseMove allows.
    ''' </summary>
    Private Sub PBs_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            If My.Computer.Keyboard.CtrlKeyDown Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.Copy
            End If
        Else
            ' For Panel1 boxes, which have no DragEnter handler, this handler alone sets the
            ' effect. A None here therefore means PBs_DragDrop is not raised when the mouse is
            ' released over them.
            e.Effect = DragDropEffects.None
        End If
    End Sub

End Class
