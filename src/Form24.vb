''' <summary>
''' Help window for choosing the door count. It keeps no fields: the current page is the text of the
''' hidden Label6 ("1" to "11"), and the selected tab is whichever of Panel9, Panel10 or Panel11 has
''' BackColor Color.White.
''' </summary>
Public Class Form24
    ''' <summary>
    ''' Selects the Label4 tab ("Vertikalni Elementi"). It always returns to page 1, whichever page
    ''' the previous tab was on.
    ''' </summary>
    Public Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' The White back colour is the selection marker that Button1_Click and Button2_Click test.
        ' Exactly one of the three tab panels must be White. If none is, the arrows still change
        ' Label6 but leave the picture, text and dots untouched.
        Panel11.BackColor = Color.White
        ' Any colour other than Color.White counts as unselected, and Gainsboro is the idle-tab
        ' look. The arrow handlers test Panel9, then Panel10, then Panel11, and the first White
        ' panel in that order decides which pictures and texts are shown.
        Panel10.BackColor = Color.Gainsboro
        ' Panel9 must lose its White here above all, because it is tested first. If it stayed
        ' White, the arrows on this tab would step through PictureBox5 to PictureBox15 and the
        ' Donji texts, even though Panel11 looks selected.
        Panel9.BackColor = Color.Gainsboro
        ' Button1_Click and Button2_Click step from this value, so it must stay the plain text of
        ' a whole number from 1 to 11.
        Label6.Text = "1"
        ' The page pictures are taken from hidden PictureBoxes. This tab uses PictureBox27 to
        ' PictureBox34 and then PictureBox41 to PictureBox43. Panel12, Panel13 and Panel14 hold
        ' them at x = 391, to the right of the 374-pixel client area, and are never made visible.
        PictureBox1.Image = PictureBox27.Image
        ' Label1 holds the instruction sentence for the whole tab. Every Vertikalni page sets the
        ' same sentence again in both arrow handlers, so a change in wording has to be made in 23
        ' places: here, and in each of the eleven Panel11 branches of Button1_Click and of
        ' Button2_Click.
        Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
        ' Label5 holds the example for this page only. This picture and text must equal the page-1
        ' branch of the Panel11 case in both arrow handlers, because wrapping onto page 1 redraws
        ' it from there, and a mismatch would show two different versions of page 1.
        Label5.Text = "U ovom slucaju Broj Vrata je 1/1/1."
        ' All eleven page dots are reset here, because the tab being left could have any dot dark.
        ' Left to right, the dots for pages 1 to 11 are Panel4, Panel5, Panel6, Panel7, Panel15,
        ' Panel16, Panel17, Panel18, Panel19, Panel20 and Panel21. The Panel names do not follow
        ' page order.
        Panel4.BackColor = SystemColors.ControlDarkDark
        ' Panel5 is the page-2 dot. Paling it here matters when the previous tab was left on page
        ' 2, because the next forward step only touches Panel4, Panel5 and Panel6.
        Panel5.BackColor = SystemColors.ScrollBar
        Panel6.BackColor = SystemColors.ScrollBar
        Panel7.BackColor = SystemColors.ScrollBar
        Panel15.BackColor = SystemColors.ScrollBar
        Panel16.BackColor = SystemColors.ScrollBar
        ' Worked example: if the Gornji tab was left on page 7, Panel17 is dark. Without this
        ' line, stepping forward from page 1 would touch only Panel4, Panel5 and Panel6, and
        ' Panel17 would stay dark until page 6 or page 8 cleared it as a neighbour.
        Panel17.BackColor = SystemColors.ScrollBar
        Panel18.BackColor = SystemColors.ScrollBar
        Panel19.BackColor = SystemColors.ScrollBar
        Panel20.BackColor = SystemColors.ScrollBar
        ' Panel21 is the page-11 dot and is cleared last. The order of these eleven assignments
        ' does not matter, since each one sets a fixed colour and none of them reads another.
        Panel21.BackColor = SystemColors.ScrollBar
    End Sub
    ''' <summary>
    ''' Selects the Label2 tab ("Donji Elementi"), the lower elements. Its pages use PictureBox5 to
    ''' PictureBox15 from the hidden Panel12. It resets the page and all dots in the same way as
    ''' Label4_Click.
    ''' </summary>
    Public Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' This is the same three-panel assignment as in Label4_Click, with Panel9 as the White
        ' one. Because the arrow handlers test Panel9 first, this tab's pages are found even if
        ' Panel10 or Panel11 were still White.
        Panel9.BackColor = Color.White
        ' Panel10 goes back to the idle colour, so that the Gornji branch of the arrow handlers is
        ' not reached while this tab is selected.
        Panel10.BackColor = Color.Gainsboro
        Panel11.BackColor = Color.Gainsboro
        ' The counter always restarts at 1, whatever page the previous tab reached. The next
        ' right-arrow click computes "1" + 1 and shows page 2 of this tab.
        Label6.Text = "1"
        ' Donji page 1 is PictureBox5. This matches the Panel9 page-1 branch in both arrow
        ' handlers, so wrapping back to page 1 redraws the same picture.
        PictureBox1.Image = PictureBox5.Image
        Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
        ' This Donji page-1 example must stay word for word the same as the page-1 Donji text in
        ' both arrow handlers.
        Label5.Text = "U ovom slucaju Broj Vrata je 1."
        ' Panel4 is dark because the page has just been set to 1. The ten assignments after it
        ' pale every other dot, for the same reason as in Label4_Click.
        Panel4.BackColor = SystemColors.ControlDarkDark
        Panel5.BackColor = SystemColors.ScrollBar
        Panel6.BackColor = SystemColors.ScrollBar
        Panel7.BackColor = SystemColors.ScrollBar
        Panel15.BackColor = SystemColors.ScrollBar
        Panel16.BackColor = SystemColors.ScrollBar
        Panel17.BackColor = SystemColors.ScrollBar
        Panel18.BackColor = SystemColors.ScrollBar
        Panel19.BackColor = SystemColors.ScrollBar
        Panel20.BackColor = SystemColors.ScrollBar
        Panel21.BackColor = SystemColors.ScrollBar
    End Sub
    ''' <summary>
    ''' Selects the Label3 tab ("Gornji Elementi"), the upper elements. Its pages use PictureBox16
    ''' to PictureBox26 from the hidden Panel13. It resets the page and all dots in the same way as
    ''' Label4_Click.
    ''' </summary>
    Public Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Panel10 White selects Gornji. Because the arrow handlers test Panel9 before Panel10,
        ' Panel9 must be set back to Gainsboro on the next line, or the Donji pages would keep
        ' being shown.
        Panel10.BackColor = Color.White
        Panel9.BackColor = Color.Gainsboro
        Panel11.BackColor = Color.Gainsboro
        Label6.Text = "1"
        ' The Gornji pictures run from PictureBox16 on page 1 to PictureBox26 on page 11, so page
        ' n uses PictureBox(15 + n). For example, page 4 uses PictureBox19 in both arrow handlers.
        PictureBox1.Image = PictureBox16.Image
        ' This is the Gornji instruction sentence, repeated unchanged on every Gornji page of
        ' Button1_Click and Button2_Click.
        Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
        ' This is the Gornji page-1 example. It must match the Panel10 page-1 branch of both arrow
        ' handlers.
        Label5.Text = "U ovom slucaju Broj Vrata je 1."
        ' The dots are reset exactly as in the other two tab handlers: Panel4 dark, all ten others
        ' pale.
        Panel4.BackColor = SystemColors.ControlDarkDark
        Panel5.BackColor = SystemColors.ScrollBar
        Panel6.BackColor = SystemColors.ScrollBar
        Panel7.BackColor = SystemColors.ScrollBar
        Panel15.BackColor = SystemColors.ScrollBar
        Panel16.BackColor = SystemColors.ScrollBar
        Panel17.BackColor = SystemColors.ScrollBar
        Panel18.BackColor = SystemColors.ScrollBar
        Panel19.BackColor = SystemColors.ScrollBar
        Panel20.BackColor = SystemColors.ScrollBar
        Panel21.BackColor = SystemColors.ScrollBar
    End Sub
#Region "Panel11_MouseMove;Panel11_Click;Label4_MouseMove;PictureBox4_MouseMove;PictureBox4_Click"
    ''' <summary>
    ''' The panel, its label and its icon each raise their own Click, so all three forward to the
    ''' same handler. A click anywhere on the tab then selects it.
    ''' </summary>
    Private Sub Panel11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel11.Click
        ' The panel is passed as sender. Label4_Click reads neither sender nor e, so the result is
        ' the same as clicking the label itself.
        Label4_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The hover highlight is set from the panel, the label and the icon alike, because each raises
    ''' its own MouseMove. The other two tab labels are set back to black so that only one label is
    ''' highlighted at a time.
    ''' </summary>
    Private Sub Panel11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel11.MouseMove
        ' MenuHighlight only marks hover. It has no effect on selection, which the handlers read
        ' from the tab panels' BackColor alone.
        Label4.ForeColor = SystemColors.MenuHighlight
        ' The other two labels are set to black on every move, so moving straight from one tab to
        ' the next never leaves two labels highlighted.
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' The icon sits over the tab and takes the click itself, so without this forward a click on
    ''' the icon would not select the Vertikalni tab.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Label4_Click(sender, e)
    End Sub
#End Region
#Region "Panel10_MouseMove;Panel10_Click;Label3_MouseMove;PictureBox3_Click;"
    ''' <summary>
    ''' A click on the bare Gornji panel selects the tab, the same as a click on Label3.
    ''' </summary>
    Private Sub Panel10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel10.Click
        Label3_Click(sender, e)
    End Sub
    ''' <summary>
    ''' This is the Gornji counterpart of Panel11_MouseMove. Label3 is highlighted and the two other
    ''' tab labels go black.
    ''' </summary>
    Private Sub Panel10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel10.MouseMove
        Label3.ForeColor = SystemColors.MenuHighlight
        Label2.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' The Gornji icon forwards its click to the tab handler in the same way as PictureBox4 does.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Label3_Click(sender, e)
    End Sub
#End Region
#Region "Panel9_MouseMove;Panel9_Click;Label2_MouseMove;PictureBox2_Click;"
    ''' <summary>
    ''' A click on the bare Donji panel selects the tab through Label2_Click.
    ''' </summary>
    Private Sub Panel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel9.Click
        Label2_Click(sender, e)
    End Sub
    ''' <summary>
    ''' This is the Donji hover highlight, set from the panel. Label2_MouseMove and
    ''' PictureBox2_MouseMove do the same from the label and the icon.
    ''' </summary>
    Private Sub Panel9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel9.MouseMove
        Label2.ForeColor = SystemColors.MenuHighlight
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' The Donji icon forwards its click, so the whole tab area selects the tab.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Label2_Click(sender, e)
    End Sub
#End Region
    ''' <summary>
    ''' Next page. The table of pictures and texts here is repeated in Button2_Click. Both copies
    ''' must match, or a page would show different content depending on the direction it was reached
    ''' from.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Wraps past the last page: from 11 the next page is 1.
        If Label6.Text = "11" Then
            ' Assigning "1" directly, rather than adding, is what keeps the counter within 1 to
            ' 11. The page-1 branch below then clears Panel21, the dot of the page just left.
            Label6.Text = "1"
        Else
            ' With a String and an Integer, the VB + operator converts the text to a number and
            ' adds, so "10" becomes "11", not "101". This compiles only with Option Strict Off.
            ' Text that is not a number would throw InvalidCastException.
            Label6.Text += 1
        End If
        ' Only the tab panel whose colour equals Color.White is treated as selected. Color
        ' equality also compares how the colour was made, so an equal white built with
        ' Color.FromArgb would not match.
        If Panel9.BackColor = Color.White Then
            ' Page tests compare text, so Label6 must read exactly "1" to "11". The number 11
            ' converts back as "11", with no decimal part.
            If Label6.Text = "1" Then
                ' Each page darkens its own dot and clears only its two neighbours. This keeps a
                ' single dark dot only because every step moves exactly one place and tab clicks
                ' clear all eleven. A jump of more than one page would leave the old dot dark.
                Panel4.BackColor = SystemColors.ControlDarkDark
                ' Page 1 clears Panel21 because stepping forward from page 11 wraps to here.
                Panel21.BackColor = SystemColors.ScrollBar
                ' Panel5 is the page-2 dot. Clearing it matters only when page 1 is reached from
                ' page 2. The branch bodies are shared in form with Button2_Click, so the same
                ' three dot assignments appear in both.
                Panel5.BackColor = SystemColors.ScrollBar
                ' Donji page n shows PictureBox(4 + n): page 1 is PictureBox5 and page 11 is
                ' PictureBox15.
                PictureBox1.Image = PictureBox5.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "2" Then
                ' Page 2 darkens Panel5 and clears Panel4 (page 1) and Panel6 (page 3). Coming
                ' forward from page 1, Panel4 is the dot that must go pale.
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox6.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "3" Then
                ' Page 3 darkens Panel6 and clears Panel5 and Panel7, the dots on either side of
                ' it in the row.
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox7.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "4" Then
                ' Page 4's dot is Panel7 and page 5's is Panel15. So the neighbours cleared here
                ' are Panel6 and Panel15, not Panel8. This is where the names jump inside the row.
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox8.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "5" Then
                ' Page 5 darkens Panel15 and clears Panel7 (page 4) and Panel16 (page 6). This is
                ' the first page whose dot name does not follow on from its left neighbour's.
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox9.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "6" Then
                ' Trace forward from page 5: "5" + 1 gives "6". This branch darkens Panel16 and
                ' clears Panel15, so the dark dot moves one place to the right. Panel17 is already
                ' pale, and clearing it again changes nothing.
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox10.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' Only the picture and the Label5 example change from page to page. The Label1
                ' sentence is the same for all eleven Donji pages.
                Label5.Text = "U ovom slucaju Broj Vrata je 1A/1B."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox11.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A."
            ElseIf Label6.Text = "8" Then
                ' Page 8 darkens Panel18 and clears Panel17 and Panel19, its left and right
                ' neighbours.
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox12.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' From page 8 to page 10, the Donji example states 0 doors and adds a second line,
                ' joined with vbCrLf (carriage return plus line feed), so Label5 shows two lines
                ' here.
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox13.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "10" Then
                ' Page 10 clears Panel21, the page-11 dot. That matters when the user steps back
                ' from page 11.
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox14.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "11" Then
                ' Page 11 darkens Panel21, the last dot in the row.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                ' Page 11 clears Panel4 because stepping back from page 1 wraps to here.
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox15.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' This is the only Donji page whose first Label5 line has no door count. The
                ' second line is the same as on pages 8 to 10.
                Label5.Text = "U ovom slucaju ne razmatramo Broj Vrata." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            End If
        ElseIf Panel10.BackColor = Color.White Then
            ' The Gornji case uses the same eleven dots and the same dot steps as Donji. Only the
            ' pictures, PictureBox16 to PictureBox26, and the Label1 and Label5 texts differ.
            If Label6.Text = "1" Then
                Panel4.BackColor = SystemColors.ControlDarkDark
                Panel21.BackColor = SystemColors.ScrollBar
                Panel5.BackColor = SystemColors.ScrollBar
                ' Page 1 of Gornji is PictureBox16, the same picture Label3_Click shows, so
                ' wrapping and clicking the tab both give the same page 1.
                PictureBox1.Image = PictureBox16.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "2" Then
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox17.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' The slash-separated example here must match the Gornji page-2 text in
                ' Button2_Click, or page 2 would read differently when reached from page 3.
                Label5.Text = "U ovom slucaju Broj Vrata je 1/1."
            ElseIf Label6.Text = "3" Then
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox18.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "4" Then
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox19.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' Gornji pages 4 and 8 state 0 doors and add a second line naming Broj Polica,
                ' where the Donji pages name Broj Fioka.
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Polica izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "5" Then
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox20.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' Page 5 darkens Panel15, the dot after Panel7 in the row, as on the other tabs.
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "6" Then
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox21.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/1."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox22.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "8" Then
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox23.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Polica izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox24.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' This is the same "1A/1B" example that the Donji tab shows on page 6, but here it
                ' sits on page 9.
                Label5.Text = "U ovom slucaju Broj Vrata je 1A/1B."
            ElseIf Label6.Text = "10" Then
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox25.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A."
            ElseIf Label6.Text = "11" Then
                ' Page 11 also clears Panel4. A step back from page 1 lands here through the "11"
                ' wrap in Button2_Click.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox26.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            End If
        ElseIf Panel11.BackColor = Color.White Then
            ' This case is tested last, so it is reached only when neither Panel9 nor Panel10 is
            ' White.
            If Label6.Text = "1" Then
                Panel4.BackColor = SystemColors.ControlDarkDark
                Panel21.BackColor = SystemColors.ScrollBar
                Panel5.BackColor = SystemColors.ScrollBar
                ' Vertikalni page n uses PictureBox(26 + n) for pages 1 to 8 and PictureBox(32 +
                ' n) for pages 9 to 11. So page 8 is PictureBox34 and page 9 is PictureBox41.
                PictureBox1.Image = PictureBox27.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' Every Vertikalni example gives three slash-separated numbers, unlike the one- or
                ' two-part examples on the other two tabs.
                Label5.Text = "U ovom slucaju Broj Vrata je 1/1/1."
            ElseIf Label6.Text = "2" Then
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox28.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/1/1."
            ElseIf Label6.Text = "3" Then
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox29.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/2/2."
            ElseIf Label6.Text = "4" Then
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox30.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/0."
            ElseIf Label6.Text = "5" Then
                ' Page 5 darkens Panel15 and clears Panel7 and Panel16. These dot steps are
                ' identical across all three tabs.
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox31.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/0."
            ElseIf Label6.Text = "6" Then
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox32.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/1."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox33.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/1."
            ElseIf Label6.Text = "8" Then
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox34.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                ' Pages 9, 10 and 11 repeat the example texts of pages 6, 7 and 8 (1/0/1, 2/0/1,
                ' 2/0/2). Only the picture tells those pages apart.
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/2."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                ' The numbering jumps from PictureBox34 to PictureBox41 here. PictureBox35 to
                ' PictureBox40 are the arrow images, not pages.
                PictureBox1.Image = PictureBox41.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/1."
            ElseIf Label6.Text = "10" Then
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox42.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/1."
            ElseIf Label6.Text = "11" Then
                ' The last Vertikalni page is PictureBox43. The next forward step wraps to page 1
                ' and shows PictureBox27 again.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox43.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/2."
            End If
        End If
    End Sub
    ''' <summary>
    ''' The visible right arrow. Button1 is hidden and only its handler is used.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        ' Button1_Click receives PictureBox40 as sender but never reads it, so the page step and
        ' redraw are the same as for a Button1 click.
        Button1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Shows the hover image held in the hidden PictureBox38. No MouseLeave is handled, so the
    ''' normal image from PictureBox36 comes back only through Panel1_MouseMove.
    ''' </summary>
    Private Sub PictureBox40_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseMove
        ' Assigns the Image object that PictureBox38 holds. The hidden box keeps its image, so the
        ' hover swap can be repeated any number of times.
        PictureBox40.Image = PictureBox38.Image
    End Sub
    ''' <summary>
    ''' The visible left arrow. Button2 is hidden and only its handler is used.
    ''' </summary>
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        ' The left arrow forwards its click, with PictureBox39 as sender, which Button2_Click does
        ' not read.
        Button2_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Shows the hover image held in the hidden PictureBox37. The normal image from PictureBox35
    ''' comes back only through Panel1_MouseMove.
    ''' </summary>
    Private Sub PictureBox39_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseMove
        ' Like the right arrow, this stays on the hover image until the pointer reaches Panel1's
        ' bare background.
        PictureBox39.Image = PictureBox37.Image
    End Sub
    ''' <summary>
    ''' Previous page. It mirrors Button1_Click, differing only in the direction of the step.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Wraps before the first page: from 1 the previous page is 11.
        If Label6.Text = "1" Then
            ' "11" is assigned directly, so the page never reaches 0. The page-11 branch below
            ' then clears Panel4, the dot of page 1 just left.
            Label6.Text = "11"
        Else
            ' As in Button1_Click, -= converts the text to a number, so "11" becomes "10". The
            ' result is stored back as text.
            Label6.Text -= 1
        End If
        ' Trace back from page 6: "6" - 1 gives "5". The page-5 branch darkens Panel15 and clears
        ' Panel16, the dot just left. Panel7 is already pale.
        If Panel9.BackColor = Color.White Then
            If Label6.Text = "1" Then
                Panel4.BackColor = SystemColors.ControlDarkDark
                ' Page 1 clears Panel21 as well, so that both step directions leave a single dark
                ' dot.
                Panel21.BackColor = SystemColors.ScrollBar
                Panel5.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox5.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "2" Then
                ' Arriving at page 2 from page 3, Panel6 is the dot that must go pale. Panel4 is
                ' cleared here only for the forward direction.
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox6.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "3" Then
                ' Page 3 backward: Panel7 (page 4) was dark and is cleared here. Panel5 was
                ' already pale.
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox7.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "4" Then
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox8.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "5" Then
                ' Stepping back from page 6 lands here. Panel16 is the dot that goes pale.
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox9.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "6" Then
                ' Page 6 backward from page 7: Panel17 goes pale and Panel16 goes dark.
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox10.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A/1B."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox11.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A."
            ElseIf Label6.Text = "8" Then
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox12.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox13.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "10" Then
                ' Page 10 backward from page 11: Panel21 goes pale. That is the reason this branch
                ' clears Panel21 at all.
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox14.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "11" Then
                ' Reached either by stepping back from page 1 through the wrap, or forward in
                ' Button1_Click from page 10.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                ' Page 11 clears Panel4 because stepping back from page 1 wraps to here.
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox15.Image
                Label1.Text = "Broj Vrata kod Donjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju ne razmatramo Broj Vrata." & vbCrLf & "Broj Fioka izaberite u padajucem meniju ispod."
            End If
        ElseIf Panel10.BackColor = Color.White Then
            ' Stepping back from page 2 on the Gornji tab lands here. Panel5 goes pale and Panel4
            ' goes dark.
            If Label6.Text = "1" Then
                Panel4.BackColor = SystemColors.ControlDarkDark
                Panel21.BackColor = SystemColors.ScrollBar
                Panel5.BackColor = SystemColors.ScrollBar
                ' This is the same picture as in Label3_Click and the Gornji page-1 branch of
                ' Button1_Click.
                PictureBox1.Image = PictureBox16.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "2" Then
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox17.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/1."
            ElseIf Label6.Text = "3" Then
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox18.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            ElseIf Label6.Text = "4" Then
                ' Gornji page 4, reached backward from page 5: Panel15 goes pale and Panel7 goes
                ' dark.
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox19.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Polica izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "5" Then
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox20.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "6" Then
                ' Page 6 backward from page 7: the dark dot moves from Panel17 to Panel16.
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox21.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/1."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox22.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2."
            ElseIf Label6.Text = "8" Then
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox23.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 0." & vbCrLf & "Broj Polica izaberite u padajucem meniju ispod."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                ' Gornji page 9 shows PictureBox24, following the PictureBox(15 + n) pattern: 15 +
                ' 9 = 24.
                PictureBox1.Image = PictureBox24.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A/1B."
            ElseIf Label6.Text = "10" Then
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox25.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1A."
            ElseIf Label6.Text = "11" Then
                ' Gornji page 11, reached by wrapping back from page 1, shows PictureBox26 and
                ' clears Panel4.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox26.Image
                Label1.Text = "Broj Vrata kod Gornjih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1."
            End If
        ElseIf Panel11.BackColor = Color.White Then
            ' The Vertikalni case is reached only when Panel9 and Panel10 are not White, as in
            ' Button1_Click.
            If Label6.Text = "1" Then
                Panel4.BackColor = SystemColors.ControlDarkDark
                Panel21.BackColor = SystemColors.ScrollBar
                Panel5.BackColor = SystemColors.ScrollBar
                ' PictureBox27 is the same page-1 picture that Label4_Click shows.
                PictureBox1.Image = PictureBox27.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/1/1."
            ElseIf Label6.Text = "2" Then
                Panel5.BackColor = SystemColors.ControlDarkDark
                Panel4.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox28.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/1/1."
            ElseIf Label6.Text = "3" Then
                Panel6.BackColor = SystemColors.ControlDarkDark
                Panel5.BackColor = SystemColors.ScrollBar
                Panel7.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox29.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/2/2."
            ElseIf Label6.Text = "4" Then
                ' Page 4 backward from page 5: Panel15 goes pale and Panel7 goes dark.
                Panel7.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel6.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox30.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/0."
            ElseIf Label6.Text = "5" Then
                Panel15.BackColor = SystemColors.ControlDarkDark
                Panel7.BackColor = SystemColors.ScrollBar
                Panel16.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox31.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/0."
            ElseIf Label6.Text = "6" Then
                Panel16.BackColor = SystemColors.ControlDarkDark
                Panel15.BackColor = SystemColors.ScrollBar
                Panel17.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox32.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/1."
            ElseIf Label6.Text = "7" Then
                Panel17.BackColor = SystemColors.ControlDarkDark
                Panel16.BackColor = SystemColors.ScrollBar
                Panel18.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox33.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/1."
            ElseIf Label6.Text = "8" Then
                ' Vertikalni page 8 is PictureBox34, the last picture before the numbering jumps
                ' to PictureBox41.
                Panel18.BackColor = SystemColors.ControlDarkDark
                Panel17.BackColor = SystemColors.ScrollBar
                Panel19.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox34.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/2."
            ElseIf Label6.Text = "9" Then
                Panel19.BackColor = SystemColors.ControlDarkDark
                Panel18.BackColor = SystemColors.ScrollBar
                Panel20.BackColor = SystemColors.ScrollBar
                ' Page 9 uses PictureBox41, following the PictureBox(32 + n) rule: 32 + 9 = 41.
                PictureBox1.Image = PictureBox41.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 1/0/1."
            ElseIf Label6.Text = "10" Then
                Panel20.BackColor = SystemColors.ControlDarkDark
                Panel19.BackColor = SystemColors.ScrollBar
                Panel21.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox42.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/1."
            ElseIf Label6.Text = "11" Then
                ' Vertikalni page 11, reached by wrapping back from page 1, shows PictureBox43 and
                ' clears Panel4.
                Panel21.BackColor = SystemColors.ControlDarkDark
                Panel20.BackColor = SystemColors.ScrollBar
                Panel4.BackColor = SystemColors.ScrollBar
                PictureBox1.Image = PictureBox43.Image
                Label1.Text = "Broj Vrata kod Vertikalnih Kuhinjskih Elemenata bira se tako da se iz padajuceg menija odabere vec definisan broj."
                Label5.Text = "U ovom slucaju Broj Vrata je 2/0/2."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Panel1 fills the whole window, so moving over its bare background resets both arrow images
    ''' and all three tab labels. Child controls raise their own MouseMove instead of this one.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' Restores the normal arrow images from the hidden PictureBox35 and PictureBox36. No other
        ' handler shown restores them, so an arrow keeps its hover image until the pointer crosses
        ' Panel1's own background.
        PictureBox39.Image = PictureBox35.Image
        PictureBox40.Image = PictureBox36.Image
        ' All three tab labels go black, whichever was highlighted. Selection is unchanged,
        ' because it is kept in the panel colours.
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Moving over the Donji label highlights it and blacks out the other two, the same as moving
    ''' over Panel9.
    ''' </summary>
    Private Sub Label2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        Label2.ForeColor = SystemColors.MenuHighlight
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' The Donji icon repeats the label's hover, so the highlight stays on while the pointer
    ''' crosses the icon.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        Label2.ForeColor = SystemColors.MenuHighlight
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Panel3 is the title bar and covers Panel1 there, so it repeats the tab-label reset. The
    ''' arrow images are not reset here.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        ' Only the labels are reset here. An arrow image stays in its hover form even while the
        ' pointer is over the title bar.
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' PictureBox1 covers the middle of Panel1, so it repeats the tab-label reset. The arrow images
    ''' are not reset here.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Moving over the picture clears all three tab highlights, the same as Panel1_MouseMove
        ' without the arrow reset.
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        ' Gornji label hover: Label3 is highlighted and Label2 and Label4 go black.
        Label3.ForeColor = SystemColors.MenuHighlight
        Label2.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    Private Sub PictureBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        ' The Gornji icon repeats the same three assignments as Label3_MouseMove.
        Label3.ForeColor = SystemColors.MenuHighlight
        Label2.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
    End Sub
    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        ' Vertikalni label hover, identical to Panel11_MouseMove and PictureBox4_MouseMove.
        Label4.ForeColor = SystemColors.MenuHighlight
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub
    Private Sub PictureBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        ' The Vertikalni icon keeps Label4 highlighted while the pointer is over it.
        Label4.ForeColor = SystemColors.MenuHighlight
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Runs for every way of closing, including the Close() call in Form24_KeyDown.
    ''' </summary>
    Private Sub Form24_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Form26 is closed together with this window.
        Form26.Close()
        ' Setting TopMost to True and then straight back to False brings Form1 in front of other
        ' windows without leaving it permanently on top.
        Form1.TopMost = True
        ' The two assignments run back to back in one handler, so Form1 always ends with TopMost
        ' False, whatever it was before.
        Form1.TopMost = False
    End Sub

    ''' <summary>
    ''' KeyPreview is not set, so this form-level KeyDown fires only while the form itself holds the
    ''' key focus. Button1 and Button2, the only focusable controls, are hidden.
    ''' </summary>
    Private Sub Form24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only Escape is handled. Every other key leaves the form, the page and the tab unchanged.
        If e.KeyCode = Keys.Escape Then
            ' These three steps are the same as FormClosing's, in the same order, before Close()
            ' runs them again through that event.
            Form26.Close()
            Form1.TopMost = True
            ' TopMost goes back to False straight away, so Form1 is brought forward but not left
            ' on top.
            Form1.TopMost = False
            ' Close() raises FormClosing, which runs the Form26 and Form1 steps above a second
            ' time.
            Close()
        End If
    End Sub

    Private Sub Form24_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
