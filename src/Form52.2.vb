' Keeps a form's labels and picture boxes in step with the choices made in its controls, and fixes
' the window in place once it has first appeared. WndProc filters window messages: while Moveable
' is False, it grays the Move entry of the window menu and drops both caption drags and move
' commands. Form52_Shown records a bottom-right screen position in Corners and then sets Moveable
' to False, so the form can be moved only before that point. The two orientation handlers copy
' images between picture boxes, with cx.Image marking the chosen spot and none.Image blanking the
' others. The two length handlers write a value with a " cm" suffix into a label, and Button3
' copies label texts onto Form2 before showing it.
Partial Public Class Form52
    Inherits Form

    ''' <summary>
    ''' Keyed by corner name. Form52_Shown fills it with a single "BottomRight" entry; because Add
    ''' rejects a key that is already present, a second Add of that key would throw.
    ''' </summary>
    Private Corners As New Dictionary(Of String, System.Drawing.Point)

    ''' <summary>
    ''' Win32 EnableMenuItem from user32: it sets the enabled or grayed state of one menu item and
    ''' returns the item's previous state. WndProc uses it only on the window menu's Move command.
    ''' </summary>
    Private Declare Function EnableMenuItem Lib "user32.dll" (ByVal hMenu As IntPtr, ByVal uIDEnableItem As Integer, ByVal uEnable As Integer) As Integer

    ''' <summary>
    ''' Button3_Click reads the Text of these labels and copies each one onto the control of the
    ''' same name on Form2. A label renamed here must also be renamed in that handler.
    ''' </summary>
    Friend WithEvents email2 As System.Windows.Forms.Label
    Friend WithEvents Phone2 As System.Windows.Forms.Label
    Friend WithEvents DOB2 As System.Windows.Forms.Label
    Friend WithEvents age2 As System.Windows.Forms.Label
    Friend WithEvents names2 As System.Windows.Forms.Label
    Friend WithEvents address As System.Windows.Forms.Label
    Friend WithEvents email As System.Windows.Forms.Label
    Friend WithEvents phone As System.Windows.Forms.Label
    Friend WithEvents CN As System.Windows.Forms.Label
    Friend WithEvents DOB As System.Windows.Forms.Label
    Friend WithEvents age As System.Windows.Forms.Label
    Friend WithEvents names As System.Windows.Forms.Label
    Friend WithEvents Reserve As System.Windows.Forms.Label
    Friend WithEvents MLP As System.Windows.Forms.Label
    Friend WithEvents HSG As System.Windows.Forms.Label
    Friend WithEvents SA As System.Windows.Forms.Label
    Friend WithEvents diagnosis2 As System.Windows.Forms.Label
    Friend WithEvents diagnosis As System.Windows.Forms.Label
    ''' <summary>
    ''' These nine picture boxes are the possible positions that Corient_SelectedIndexChanged
    ''' chooses from. cx and none are never changed here; they only supply the marker image and the
    ''' blank image.
    ''' </summary>
    Friend WithEvents LP As System.Windows.Forms.PictureBox
    Friend WithEvents Left As System.Windows.Forms.PictureBox
    Friend WithEvents LA As System.Windows.Forms.PictureBox
    Friend WithEvents post As System.Windows.Forms.PictureBox
    Friend WithEvents mids As System.Windows.Forms.PictureBox
    Friend WithEvents Ant As System.Windows.Forms.PictureBox
    Friend WithEvents RP As System.Windows.Forms.PictureBox
    Friend WithEvents right As System.Windows.Forms.PictureBox
    Friend WithEvents RA As System.Windows.Forms.PictureBox
    Friend WithEvents none As System.Windows.Forms.PictureBox
    Friend WithEvents cx As System.Windows.Forms.PictureBox
    Friend WithEvents clength As System.Windows.Forms.Label
    Friend WithEvents ulength As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs for every message sent to the window, before default handling. The first check adjusts
    ''' the window menu while it opens, and the second decides whether the message reaches
    ''' MyBase.WndProc at all. Moveable is read on each call, so a change to it takes effect at the
    ''' next message.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)


        ' &H117 is WM_INITMENUPOPUP, sent just before a popup menu opens. WParam holds the menu
        ' handle; LParam holds the item position in its low word and a window-menu flag in its
        ' high word.
        If m.Msg = &H117 Then


            Dim menu As System.IntPtr = m.WParam
            Dim item As System.IntPtr = m.LParam

            ' Integer division by &H10000 shifts the high word down. An LParam of &H10000 gives 1
            ' (the window menu), and an LParam of 2 gives 0 (an ordinary popup), so only the
            ' window menu is touched.
            Dim high_order As Integer = item.ToInt32() \ &H10000

            If (high_order <> 0) Then
                ' This is the window menu
                Dim flags As Integer = &H0
                ' When flags stay at zero the Move item is enabled again each time the menu opens,
                ' so a form that becomes moveable gets a working Move entry back. Otherwise &H2 Or
                ' &H1 makes it both disabled and grayed.
                If Not Moveable Then
                    flags = flags Or &H2 Or &H1
                End If
                ' &HF010 is SC_MOVE, the Move command of the window menu. With no by-position flag
                ' in flags, the item is found by this command id rather than by its index.
                EnableMenuItem(menu, &HF010, flags)
            End If
        End If
        ' Leaving out the MyBase call drops the message entirely. When the form is not Moveable,
        ' two cases are dropped. The first is &HA1, a non-client left button press, with hit-test
        ' 2, which is the caption bar. The second is &H112, a system command, whose WParam masked
        ' with &HFFF0 equals SC_MOVE. The mask clears the low four bits that the system uses, so
        ' &HF012, sent for a caption drag, masks to &HF010 and is blocked too. Every other message
        ' passes through, including presses on the close button.
        If Moveable OrElse (Not (m.Msg = &HA1 AndAlso m.WParam.ToInt32() = 2) AndAlso Not (m.Msg = &H112 AndAlso (m.WParam.ToInt32() And &HFFF0) = &HF010)) Then
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Shown is raised the first time the form is displayed. That matters here because Corners.Add
    ''' would throw if "BottomRight" were added twice to the same instance.
    ''' </summary>
    Private Sub Form52_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The point uses the primary screen's working area (the area without the taskbar) minus
        ' the form's current size. A 1920x1040 working area and an 800x600 form give (1120, 440).
        ' Only Width and Height are used, so this point matches the primary screen's bottom-right
        ' corner only when the working area starts at (0, 0).
        Corners.Add("BottomRight", New System.Drawing.Point(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width, System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height))
        ' Set only after the form has appeared, so the window can still be placed or moved before
        ' it is shown. From here on, WndProc blocks moves.
        Moveable = False
    End Sub

    Private Sub RichTextBox270_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox271_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox272_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox273_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox274_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox275_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox276_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox277_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox278_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox279_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox280_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox281_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox294_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox294_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox295_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox296_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox296_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RichTextBox101_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RichTextBox102_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox103_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox104_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub RichTextBox113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox122_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RichTextBox125_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox126_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox127_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox128_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox129_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox130_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox131_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox134_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox135_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox136_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox138_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox140_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox143_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox143_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox144_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RichTextBox253_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox266_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox267_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox268_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox23_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox26_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox27_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox153_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox162_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox171_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox180_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox189_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox198_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox207_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox216_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox225_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox234_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox243_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox252_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub f11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub f3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label254_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label254.Click

    End Sub

    ''' <summary>
    ''' Copies each label's current Text onto the matching control of Form2, then shows Form2, so
    ''' the copied values reflect the state at the moment of the click. Clicking again overwrites
    ''' the values on Form2 with fresh ones.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.names.Text = names.Text
        Form2.names2.Text = names2.Text
        Form2.cn.Text = CN.Text
        Form2.age.Text = age.Text
        Form2.age2.Text = age2.Text
        Form2.DOB.Text = DOB.Text
        Form2.DOB2.Text = DOB2.Text
        Form2.address.Text = address.Text
        Form2.phone.Text = phone.Text
        Form2.phone2.Text = Phone2.Text
        Form2.email.Text = email.Text
        Form2.email2.Text = email2.Text
        Form2.diagnosis.Text = diagnosis.Text
        Form2.diagnosis2.Text = diagnosis2.Text
        Form2.Sa.Text = SA.Text
        Form2.hsg.Text = HSG.Text
        Form2.MLP.Text = MLP.Text
        Form2.reserve.Text = Reserve.Text
        Form2.lap.Text = lap.Text
        Form2.hyst.Text = hyst.Text

        ' Called after all the assignments, so Form2 already holds the copied values when it
        ' appears.
        Form2.Show()


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form55.Show()


    End Sub

    Private Sub cycle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cycle.ValueChanged


    End Sub

    ''' <summary>
    ''' Matches the selected text against four fixed strings and shows the matching preset image in
    ''' uterus. Any other text leaves the current image as it is. The strings are distinct, so at
    ''' most one If applies even though they are not chained with ElseIf.
    ''' </summary>
    Private Sub Uorient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uorient.SelectedIndexChanged

        If Uorient.Text = "Anteverted" Then
            uterus.Image = ante.Image

        End If
        If Uorient.Text = "Midway" Then
            uterus.Image = mid.Image
        End If
        If Uorient.Text = "Retroverted" Then
            uterus.Image = retro.Image
        End If
        ' "-" resets the display with the blank image from none rather than with Nothing.
        If Uorient.Text = "-" Then
            uterus.Image = none.Image
        End If


    End Sub

    ''' <summary>
    ''' Each recognised choice puts cx.Image into one of the nine position boxes and none.Image into
    ''' the other eight. This keeps the rule that at most one position shows the marker, whatever
    ''' was selected before. For example, "Right lateral" marks right and blanks LA, RA, post, Left,
    ''' mids, LP, RP and Ant. Text that matches no string leaves all nine boxes unchanged.
    ''' </summary>
    Private Sub Corient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corient.SelectedIndexChanged

        ' Every branch must assign all nine boxes. A branch that skipped one would leave a stale
        ' marker from an earlier choice next to the new one.
        If Corient.Text = "Anterior" Then
            Ant.Image = cx.Image
            Left.Image = none.Image
            right.Image = none.Image
            LA.Image = none.Image
            LP.Image = none.Image
            post.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            mids.Image = none.Image
        End If
        If Corient.Text = "Midway" Then
            mids.Image = cx.Image
            Left.Image = none.Image
            right.Image = none.Image
            LA.Image = none.Image
            LP.Image = none.Image
            post.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image

        End If
        If Corient.Text = "Posterior" Then
            post.Image = cx.Image
            Left.Image = none.Image
            right.Image = none.Image
            LA.Image = none.Image
            LP.Image = none.Image
            mids.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If

        If Corient.Text = "Left anterior" Then
            LA.Image = cx.Image
            Left.Image = none.Image
            right.Image = none.Image
            post.Image = none.Image
            LP.Image = none.Image
            mids.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If
        If Corient.Text = "Left lateral" Then
            Left.Image = cx.Image
            LA.Image = none.Image
            right.Image = none.Image
            post.Image = none.Image
            LP.Image = none.Image
            mids.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If
        If Corient.Text = "Left posterior" Then
            LP.Image = cx.Image
            LA.Image = none.Image
            right.Image = none.Image
            post.Image = none.Image
            Left.Image = none.Image
            mids.Image = none.Image
            RA.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If

        If Corient.Text = "Right anterior" Then
            RA.Image = cx.Image
            LA.Image = none.Image
            right.Image = none.Image
            post.Image = none.Image
            Left.Image = none.Image
            mids.Image = none.Image
            LP.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If
        If Corient.Text = "Right lateral" Then
            right.Image = cx.Image
            LA.Image = none.Image
            RA.Image = none.Image
            post.Image = none.Image
            Left.Image = none.Image
            mids.Image = none.Image
            LP.Image = none.Image
            RP.Image = none.Image
            Ant.Image = none.Image
        End If
        If Corient.Text = "Right posterior" Then
            RP.Image = cx.Image
            LA.Image = none.Image
            RA.Image = none.Image
            post.Image = none.Image
            Left.Image = none.Image
            mids.Image = none.Image
            LP.Image = none.Image
            right.Image = none.Image
            Ant.Image = none.Image
        End If

        ' "-" blanks all nine boxes, so no position shows the marker.
        If Corient.Text = "-" Then
            RP.Image = none.Image
            LA.Image = none.Image
            RA.Image = none.Image
            post.Image = none.Image
            Left.Image = none.Image
            mids.Image = none.Image
            LP.Image = none.Image
            right.Image = none.Image
            Ant.Image = none.Image
        End If
    End Sub

    ''' <summary>
    ''' Shows the value with a " cm" suffix only when it is above zero. A value of 8 displays as "8
    ''' cm", while 0 or any negative value blanks the label, so a zero length never appears as "0
    ''' cm".
    ''' </summary>
    Private Sub ulen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ulen.ValueChanged
        If (ulen.Value > 0) Then


            ulength.Text = ulen.Value & " cm"

        Else
            ' A single space is used to blank the label; an empty string is never assigned here.
            ulength.Text = " "
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as ulen_ValueChanged, but for clength. A value of 3 gives "3 cm", and 0
    ''' or less blanks the label with a single space.
    ''' </summary>
    Private Sub clen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clen.ValueChanged
        If (clen.Value > 0) Then


            clength.Text = clen.Value & " cm"

        Else
            clength.Text = " "
        End If
    End Sub
End Class
