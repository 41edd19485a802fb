' Saves the pictures of fourteen picture-box slots to numbered BMP files, tracks which slot was
' last right-clicked, and clears or resets the whole set of slots. Slots 1 to 7 are PictureBox4,
' 10, 11, 12, 17, 26 and 43, and slots 8 to 14 are PictureBox13, 14, 15, 16, 18, 25 and 42; the
' save routine, the mouse-down handlers and the delete dispatcher all use this same numbering.
' Label2 carries the chosen slot number as text from a right-click to the delete menu command, and
' "0" means no slot is chosen. Every file path is Form7.TextBox11 text plus the Elementi
' subfolder, so that text must hold a folder path before any save or delete runs. A combo box
' separately switches the tab page by category name.
Partial Public Class Form5
    ' Image.Save(path) hands the path to GDI+ as it stands, which reads "\" as a folder separator only
    ' on Windows; the file itself is written by System.IO, as every other file of the project is.
    ' A slot without a picture fails in Save, before any file is written.
    Private Sub SacuvajBmp(ByVal slika As Bitmap, ByVal putanja As String)
        ' The whole image is encoded into memory first, so the target file is touched only after
        ' encoding has succeeded and a failed encode never leaves a partly written file.
        Dim tok As New System.IO.MemoryStream
        slika.Save(tok, System.Drawing.Imaging.ImageFormat.Bmp)
        ' WriteAllBytes creates the file or replaces an existing one. The Elementi folder must
        ' already exist, because nothing here creates it.
        System.IO.File.WriteAllBytes(putanja, tok.ToArray())
    End Sub

    ''' <summary>
    ''' Writes each slot picture to EL_1.bmp through EL_14.bmp in the Elementi folder, one block per
    ''' slot in slot order. Each block copies the box image into a new Bitmap, removes the old file,
    ''' writes the copy through SacuvajBmp and disposes the copy. The box keeps showing its own
    ''' image because only the copy is disposed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Any failing statement is skipped and the next one runs, so one bad slot never stops the
        ' later slots and no error reaches the user. For an empty box the Bitmap constructor fails
        ' and EL_n stays Nothing. The existence check and delete still run, so that slot ends with
        ' no file at all rather than its old one.
        On Error Resume Next

        '---------------------------------------------------------------------------------------------------------------------
        'Model DEL i CIL-a:
        '---------------------------------------------------------------------------------------------------------------------

        'MODEL 1:

        'Slika:

        Dim EL_1 As Bitmap = New Bitmap(PictureBox4.Image)
        ' The old file is removed before the new one is written. With a folder text of C:\K, this
        ' block targets C:\K\Elementi\EL_1.bmp.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_1.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_1.bmp")
        End If
        SacuvajBmp(EL_1, Form7.TextBox11.Text + "\Elementi\EL_1.bmp")
        ' Disposing the copy frees its GDI+ resources right away instead of waiting for garbage
        ' collection, while PictureBox4 keeps its own image.
        EL_1.Dispose()

        'MODEL 2:

        'Slika:

        Dim EL_2 As Bitmap = New Bitmap(PictureBox10.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_2.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_2.bmp")
        End If
        SacuvajBmp(EL_2, Form7.TextBox11.Text + "\Elementi\EL_2.bmp")
        EL_2.Dispose()

        'MODEL 3:

        'Slika:

        Dim EL_3 As Bitmap = New Bitmap(PictureBox11.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_3.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_3.bmp")
        End If
        SacuvajBmp(EL_3, Form7.TextBox11.Text + "\Elementi\EL_3.bmp")
        EL_3.Dispose()

        'MODEL 4:

        'Slika:

        Dim EL_4 As Bitmap = New Bitmap(PictureBox12.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_4.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_4.bmp")
        End If
        SacuvajBmp(EL_4, Form7.TextBox11.Text + "\Elementi\EL_4.bmp")
        EL_4.Dispose()

        'MODEL 5:

        'Slika:

        Dim EL_5 As Bitmap = New Bitmap(PictureBox17.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_5.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_5.bmp")
        End If
        SacuvajBmp(EL_5, Form7.TextBox11.Text + "\Elementi\EL_5.bmp")
        EL_5.Dispose()

        'MODEL 6:

        'Slika:

        Dim EL_6 As Bitmap = New Bitmap(PictureBox26.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_6.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_6.bmp")
        End If
        SacuvajBmp(EL_6, Form7.TextBox11.Text + "\Elementi\EL_6.bmp")
        EL_6.Dispose()


        'MODEL 7:

        'Slika:

        Dim EL_7 As Bitmap = New Bitmap(PictureBox43.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_7.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_7.bmp")
        End If
        SacuvajBmp(EL_7, Form7.TextBox11.Text + "\Elementi\EL_7.bmp")
        EL_7.Dispose()

        'MODEL 1:

        'Slika:

        Dim EL_8 As Bitmap = New Bitmap(PictureBox13.Image)
        ' EL_8 to EL_14 save the second row. Each of its boxes gets the width of the first-row box
        ' in the same position when the layout is reset, so EL_8 pairs with EL_1 and so on.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_8.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_8.bmp")
        End If
        SacuvajBmp(EL_8, Form7.TextBox11.Text + "\Elementi\EL_8.bmp")
        EL_8.Dispose()

        'MODEL 2:

        'Slika:

        Dim EL_9 As Bitmap = New Bitmap(PictureBox14.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_9.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_9.bmp")
        End If
        SacuvajBmp(EL_9, Form7.TextBox11.Text + "\Elementi\EL_9.bmp")
        EL_9.Dispose()

        'MODEL 3:

        'Slika:
        Dim EL_10 As Bitmap = New Bitmap(PictureBox15.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_10.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_10.bmp")
        End If
        SacuvajBmp(EL_10, Form7.TextBox11.Text + "\Elementi\EL_10.bmp")
        EL_10.Dispose()

        'MODEL 4:

        'Slika:
        Dim EL_11 As Bitmap = New Bitmap(PictureBox16.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_11.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_11.bmp")
        End If
        SacuvajBmp(EL_11, Form7.TextBox11.Text + "\Elementi\EL_11.bmp")
        EL_11.Dispose()

        'MODEL 5:

        'Slika:
        Dim EL_12 As Bitmap = New Bitmap(PictureBox18.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_12.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_12.bmp")
        End If
        SacuvajBmp(EL_12, Form7.TextBox11.Text + "\Elementi\EL_12.bmp")
        EL_12.Dispose()

        'MODEL 6:

        'Slika:

        Dim EL_13 As Bitmap = New Bitmap(PictureBox25.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_13.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_13.bmp")
        End If
        SacuvajBmp(EL_13, Form7.TextBox11.Text + "\Elementi\EL_13.bmp")
        EL_13.Dispose()


        'MODEL 7:

        'Slika:

        Dim EL_14 As Bitmap = New Bitmap(PictureBox42.Image)
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_14.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_14.bmp")
        End If
        SacuvajBmp(EL_14, Form7.TextBox11.Text + "\Elementi\EL_14.bmp")
        EL_14.Dispose()

    End Sub

    ''' <summary>
    ''' A right-click on a box that holds an image selects slot 1 in Label2 and enables the delete
    ''' item. Any other button, or a click on an empty box, sets Label2 to "0" and disables the
    ''' item, so the delete command can act only on a slot that had a picture when it was clicked.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown

        If Not IsNothing(PictureBox4.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "1"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub


    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

    End Sub


    ''' <summary>
    ''' Runs the double-click handler of the box whose slot number is in Label2, but only after the
    ''' user answers Yes. Answering No leaves Label2 unchanged, so the same slot is still chosen if
    ''' the item is clicked again.
    ''' </summary>
    Private Sub ObrisiIzabraniModelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrisiIzabraniModelToolStripMenuItem.Click
        'Brisanje slike sa PictureBox-a: (desni klik = slide1)

        If MsgBox("Da li ste sigurni da zelite da obrisete izabrani Element? Brisanjem Elemenata brisu se svi podaci vezani za njega!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' Label2 texts "1" to "14" reach the same boxes as in the save routine; for example
            ' "9" reaches PictureBox14. A text of "0", or any other text, matches no branch and
            ' nothing is removed. Each branch resets Label2 to "0", so a repeated click does
            ' nothing until a box is right-clicked again.
            If Label2.Text = "1" Then

                PictureBox4_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "2" Then

                PictureBox10_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "3" Then

                PictureBox11_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "4" Then

                PictureBox12_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "5" Then

                PictureBox17_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "6" Then

                PictureBox26_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "7" Then

                ' Slots 7 and 14 call PictureBox43_DoubleClick and PictureBox42_DoubleClick, whose
                ' names have no trailing 1, unlike the other twelve slots.
                PictureBox43_DoubleClick(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "8" Then

                PictureBox13_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "9" Then

                PictureBox14_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "10" Then

                PictureBox15_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "11" Then

                PictureBox16_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "12" Then

                PictureBox18_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "13" Then

                PictureBox25_DoubleClick1(sender, e)
                Label2.Text = "0"

            ElseIf Label2.Text = "14" Then

                PictureBox42_DoubleClick(sender, e)
                Label2.Text = "0"

            End If


        End If

    End Sub

    ''' <summary>
    ''' After confirmation, empties the picture boxes in Panel1 and runs all fourteen slot
    ''' double-click handlers in slot order. It then puts both rows back into their starting layout
    ''' and sets the buttons and menu items for an empty set of slots.
    ''' </summary>
    Public Sub Obrisi2DPrikazToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Obrisi2DPrikazToolStripMenuItem.Click


        If MsgBox("Da li ste sigurni da zelite da obrisete 2D Prikaz Kuhinje? Brisanjem Elemenata brisu se svi uneti podaci!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' OfType walks only the direct children of Panel1. Their images are cleared before the
            ' double-click handlers below run, so those boxes are already empty when the handlers
            ' see them.
            For Each pb As PictureBox In Panel1.Controls.OfType(Of PictureBox)()
                pb.Image = Nothing
            Next

            PictureBox4_DoubleClick1(sender, e)
            PictureBox10_DoubleClick1(sender, e)
            PictureBox11_DoubleClick1(sender, e)
            PictureBox12_DoubleClick1(sender, e)
            PictureBox17_DoubleClick1(sender, e)
            PictureBox26_DoubleClick1(sender, e)
            PictureBox43_DoubleClick(sender, e)
            PictureBox13_DoubleClick1(sender, e)
            PictureBox14_DoubleClick1(sender, e)
            PictureBox15_DoubleClick1(sender, e)
            PictureBox16_DoubleClick1(sender, e)
            PictureBox18_DoubleClick1(sender, e)
            PictureBox25_DoubleClick1(sender, e)
            PictureBox42_DoubleClick(sender, e)


            ' The first row sits at the bottom of the panel. With Panel1.Height 600 each top is
            ' 399, and the 197-pixel height set below makes the boxes end at 596, four pixels
            ' above the panel edge.
            PictureBox4.Top = Panel1.Height - 201
            PictureBox10.Top = Panel1.Height - 201
            PictureBox11.Top = Panel1.Height - 201
            PictureBox12.Top = Panel1.Height - 201
            PictureBox17.Top = Panel1.Height - 201
            PictureBox26.Top = Panel1.Height - 201
            PictureBox43.Top = Panel1.Height - 201

            ' Each box starts where the previous one ends, so the row keeps its current widths
            ' with no gaps. With widths of 100, the lefts run 5, 105, 205 and so on up to 605 for
            ' PictureBox43.
            PictureBox4.Left = 5
            PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
            PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
            PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
            PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
            PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
            PictureBox43.Left = PictureBox26.Left + PictureBox26.Width

            ' Height is set after the Top values, and those tops assume the 197-pixel height.
            ' Changing one of the two numbers without the other moves the row off the bottom edge
            ' or past it.
            PictureBox4.Visible = True
            PictureBox10.Visible = True
            PictureBox11.Visible = True
            PictureBox12.Visible = True
            PictureBox17.Visible = True
            PictureBox26.Visible = True
            PictureBox43.Visible = True

            PictureBox4.Height = 197
            PictureBox10.Height = 197
            PictureBox11.Height = 197
            PictureBox12.Height = 197
            PictureBox17.Height = 197
            PictureBox26.Height = 197
            PictureBox43.Height = 197

            '-------------------------------------------------------------------------------------------------------

            PictureBox13.Width = PictureBox4.Width
            PictureBox14.Width = PictureBox10.Width
            PictureBox15.Width = PictureBox11.Width
            PictureBox16.Width = PictureBox12.Width
            PictureBox18.Width = PictureBox17.Width
            PictureBox25.Width = PictureBox26.Width
            PictureBox42.Width = PictureBox43.Width

            ' The second-row widths were just copied from the first row, and the lefts are chained
            ' from 5 in the same way, so each column lines up. The Top of the second-row boxes is
            ' not set here and stays where it was.
            PictureBox13.Left = 5
            PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
            PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
            PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
            PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
            PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
            PictureBox42.Left = PictureBox25.Left + PictureBox25.Width

            PictureBox13.Visible = True
            PictureBox14.Visible = True
            PictureBox15.Visible = True
            PictureBox16.Visible = True
            PictureBox18.Visible = True
            PictureBox25.Visible = True
            PictureBox42.Visible = True

            PictureBox13.Height = 197
            PictureBox14.Height = 197
            PictureBox15.Height = 197
            PictureBox16.Height = 197
            PictureBox18.Height = 197
            PictureBox25.Height = 197
            PictureBox42.Height = 197

            ' Both branches hide Button3 and Button1 and disable the same five menu items, three
            ' of them on Form1. The only difference is that Button2 is shown when Form7.TextBox11
            ' holds a folder path and stays hidden when it is empty.
            If Form7.TextBox11.Text = "" Then
                Button3.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
                Form1.SacuvajModelToolStripMenuItem.Enabled = False
                Form1.ObrisiModelToolStripMenuItem.Enabled = False
                OcistiSveToolStripMenuItem.Enabled = False
                Obrisi2DPrikazToolStripMenuItem.Enabled = False

            Else
                Button3.Visible = False
                Button1.Visible = False
                Button2.Visible = True
                Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
                Form1.SacuvajModelToolStripMenuItem.Enabled = False
                Form1.ObrisiModelToolStripMenuItem.Enabled = False
                OcistiSveToolStripMenuItem.Enabled = False
                Obrisi2DPrikazToolStripMenuItem.Enabled = False
            End If

            ' Clears any slot chosen before the reset. The delete dispatcher then matches no
            ' branch until a box is right-clicked again.
            Label2.Text = "0"

        End If


    End Sub


    ''' <summary>
    ''' Same selection rule as PictureBox4, recording slot 2; the first-row boxes carry slots 1 to 7
    ''' from left to right.
    ''' </summary>
    Private Sub PictureBox10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown

        If Not IsNothing(PictureBox10.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "2"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 3 for PictureBox11.
    ''' </summary>
    Private Sub PictureBox11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        If Not IsNothing(PictureBox11.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "3"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 4 for PictureBox12.
    ''' </summary>
    Private Sub PictureBox12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        If Not IsNothing(PictureBox12.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "4"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 5 for PictureBox17.
    ''' </summary>
    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        If Not IsNothing(PictureBox17.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "5"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 6 for PictureBox26.
    ''' </summary>
    Private Sub PictureBox26_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseDown
        If Not IsNothing(PictureBox26.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "6"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Runs when something is dropped on PictureBox43, which is slot 7. If PD_el_7.klf exists, it
    ''' removes that file together with KL_el_7.klf and EL_7.bmp and writes "0" into Label42.
    ''' </summary>
    Private Sub PictureBox43_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox43.DragDrop

        ' File.Delete does nothing for a path that does not exist, so a missing KL or BMP file
        ' does not stop the other deletes. Without PD_el_7.klf, none of the three files is
        ' removed. There is no On Error here, so an I/O failure such as a locked file raises an
        ' exception from this handler.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\PD_el_7.klf") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_7.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_7.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_7.bmp")
            Label42.Text = "0"

        End If

    End Sub
    ''' <summary>
    ''' Same selection rule, recording slot 7 for PictureBox43, the last box of the first row.
    ''' </summary>
    Private Sub PictureBox43_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox43.MouseDown
        If Not IsNothing(PictureBox43.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "7"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 8 for PictureBox13. The second-row boxes carry slots 8
    ''' to 14 from left to right.
    ''' </summary>
    Private Sub PictureBox13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        If Not IsNothing(PictureBox13.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "8"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 9 for PictureBox14.
    ''' </summary>
    Private Sub PictureBox14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        If Not IsNothing(PictureBox14.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "9"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 10 for PictureBox15. Label2 holds the text "10", and the
    ''' dispatcher compares it as a whole string.
    ''' </summary>
    Private Sub PictureBox15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        If Not IsNothing(PictureBox15.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "10"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 11 for PictureBox16.
    ''' </summary>
    Private Sub PictureBox16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        If Not IsNothing(PictureBox16.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "11"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 12 for PictureBox18.
    ''' </summary>
    Private Sub PictureBox18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseDown
        If Not IsNothing(PictureBox18.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "12"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 13 for PictureBox25.
    ''' </summary>
    Private Sub PictureBox25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseDown
        If Not IsNothing(PictureBox25.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "13"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Same selection rule, recording slot 14 for PictureBox42, the last box of the second row.
    ''' </summary>
    Private Sub PictureBox42_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseDown
        If Not IsNothing(PictureBox42.Image) AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            Label2.Text = "14"
            ObrisiIzabraniModelToolStripMenuItem.Enabled = True
        Else
            ObrisiIzabraniModelToolStripMenuItem.Enabled = False
            Label2.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Maps eight category texts to tab pages 0 to 7 in the order listed; for example "Ugradni
    ''' Kuhinjski Elementi" selects tab 4. A text that matches none of them leaves the current tab
    ''' as it is.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Each comparison needs the whole text to match exactly, so an item text in ComboBox1 that
        ' differs from these strings selects no tab. The tab order in TabControl1 must follow the
        ' same order as these eight branches.
        If ComboBox1.Text = "Donji Kuhinjski Elementi - Uski" Then
            TabControl1.SelectedIndex = 0
        ElseIf ComboBox1.Text = "Donji Kuhinjski Elementi - Siroki" Then
            TabControl1.SelectedIndex = 1
        ElseIf ComboBox1.Text = "Viseci Kuhinjski Elementi - Uski" Then
            TabControl1.SelectedIndex = 2
        ElseIf ComboBox1.Text = "Viseci Kuhinjski Elementi - Siroki" Then
            TabControl1.SelectedIndex = 3
        ElseIf ComboBox1.Text = "Ugradni Kuhinjski Elementi" Then
            TabControl1.SelectedIndex = 4
        ElseIf ComboBox1.Text = "Ugaoni Kuhinjski Elementi" Then
            TabControl1.SelectedIndex = 5
        ElseIf ComboBox1.Text = "Visoki Kuhinjski Elementi" Then
            TabControl1.SelectedIndex = 6
        ElseIf ComboBox1.Text = "Elektricni uredjaji" Then
            TabControl1.SelectedIndex = 7
        End If


    End Sub

End Class
