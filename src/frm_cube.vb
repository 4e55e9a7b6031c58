''' <summary>
''' Shows cube recipes for one item category at a time in the txtcube text box. Four checkboxes
''' drive it and behave as a single-choice group: checking one unchecks the other three. Each of
''' those runs its own CheckedChanged handler, takes the Else branch and empties the text box. The
''' checked box's handler then rebuilds the text from scratch, and unchecking the active box leaves
''' the text box empty. Two picture boxes act as buttons: one opens the runestransform form and the
''' other closes this form.
''' </summary>
Public Class frm_cube
    Private Sub chk_helms_Checked(sender As System.Object, e As System.EventArgs) Handles chk_helms.CheckedChanged
        If chk_helms.Checked = True Then
            ' The other boxes are unchecked before any text is written because a box that was
            ' checked runs its Else branch and clears txtcube. Doing this after the appends would
            ' wipe the helm recipes. A box that is already unchecked raises no CheckedChanged, so
            ' at most one other handler fires here.
            chk_armours.Checked = False
            chk_shields.Checked = False
            chk_weapons.Checked = False
            ' The text is reset and then built by appending one recipe per line, each followed by
            ' a dashed separator. This keeps lines from the previous category out of the display.
            txtcube.Text = ""
            txtcube.Text += "[HEL] + [TP SCROLL] + Socketed Item = Remove Item From Sockets" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[RAL] + [THUL] + Perfect Sapphire + Normal Helmet = Socket Helmet of same type (Random Number of Sockets)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "3 Perfect Skulls + 1 Rare (unique) = Add a Socket (max of 1 Socket)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
        Else
            ' Reached when the user unchecks this box or when another box's handler unchecks it.
            ' In the second case, that other handler refills the text right after this clear.
            txtcube.Text = ""
        End If
    End Sub

    Private Sub chk_armours_Checked(sender As System.Object, e As System.EventArgs) Handles chk_armours.CheckedChanged
        If chk_armours.Checked = True Then
            ' Same ordering as the helms handler: clearing the other boxes first keeps their Else
            ' branches from erasing the armour list written below.
            chk_helms.Checked = False
            chk_shields.Checked = False
            chk_weapons.Checked = False
            txtcube.Text = ""
            ' The socket-removal recipe and the three-skulls recipe are written into all four
            ' lists, so a change to either must be repeated in every handler.
            txtcube.Text += "[HEL] + [TP SCROLL] + Socketed Item = Remove Item From Sockets" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[EL] + [Chipped Gem] + Low Quality Armour = Normal Quality Armour Of the Same Type" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[TAL] + [THUL] + Perfect Topaz + Normal Armour = Socket Armour of Same time (Random number of sockets)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "3 Perfect Skulls + 1 Rare (unique) = Add a Socket (max of 1 Socket)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[TAL] + [SHAEL] + Perfect Diamond + Normal Unique Armour = Exceptional Version of Armour" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
        Else
            txtcube.Text = ""
        End If
    End Sub

    Private Sub chk_shields_Checked(sender As System.Object, e As System.EventArgs) Handles chk_shields.CheckedChanged
        If chk_shields.Checked = True Then
            chk_helms.Checked = False
            chk_armours.Checked = False
            chk_weapons.Checked = False
            txtcube.Text = ""
            txtcube.Text += "[HEL] + [TP SCROLL] + Socketed Item = Remove Item From Sockets" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[TAL] + [AMN] + Perfect Ruby + Normal Sheild = Socket Shield of same type (Random Number of Sockets)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "3 Perfect Skulls + 1 Rare (unique) = Add a Socket (max of 1 Socket)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
        Else
            txtcube.Text = ""
        End If
    End Sub


    Private Sub chk_weapons_Checked(sender As System.Object, e As System.EventArgs) Handles chk_weapons.CheckedChanged
        If chk_weapons.Checked = True Then
            chk_helms.Checked = False
            chk_armours.Checked = False
            chk_shields.Checked = False
            txtcube.Text = ""
            txtcube.Text += "[HEL] + [TP SCROLL] + Socketed Item = Remove Item From Sockets" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[ELD] + [Chipped Gem] + Low Quality Weapon = Normal Quality Weapon Of the Same Type" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[RAL] + [AMN] + Perfect Amethyst + Normal Weapon = Socket Weapon of same type (Random Number of Sockets)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "3 Perfect Skulls + 1 Rare (unique) = Add a Socket (max of 1 Socket)" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            txtcube.Text += "[RAL] + [SOL] + Perfect Emerald + Normal Unique Weapon = Exceptional Version of Weapon" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
            ' The ladder marker line has no separator after it, so it reads as a heading for the
            ' one recipe on the next line.
            txtcube.Text += "*****LADDER ONLY*****" + Environment.NewLine
            txtcube.Text += "[LUM] + [PUL] + Perfect Emerald + Exceptional Unique Weapon = Elite Version Of Weapon" + Environment.NewLine
            txtcube.Text += "--------------------------" + Environment.NewLine
        Else
            txtcube.Text = ""
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' My.Forms returns the project's default instance, so repeated clicks while that form is
        ' open show the same runestransform window rather than new ones. Show is non-modal, so
        ' this form stays usable meanwhile.
        My.Forms.runestransform.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub frm_cube_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
