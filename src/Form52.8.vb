' Gives a grid of picture-box markers a three-state click cycle, and lets labels open a detail
' form with an identifying code. Each marker handler reads the marker's Tag, moves gray to red,
' red to green, and green back to gray, and shows the image of the matching red, green or gray
' control, so the Tag string is the only record of a marker's state. A button captures a fixed
' region of the primary screen, shows it in PictureBox9, pastes it into RichTextBox27 through the
' clipboard, and switches tabs. Each label double-click shows the default Form5 instance and
' writes a code such as "11-5" into its Label1.
Imports System.Data.OleDb
Imports System.Math


Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cycles FSH27 by its Tag and sets the matching image at the same time, so the picture and the
    ''' Tag stay in step. Other code that reads a marker's state can therefore read the Tag alone.
    ''' </summary>
    Private Sub FSH27_Click(sender As Object, e As EventArgs) Handles FSH27.Click
        ' Tag is compared as text. If Tag holds anything other than "gray", "red" or "green", no
        ' branch matches and the click changes nothing, so each marker's Tag must start as one of
        ' these three words.
        If FSH27.Tag = "gray" Then
            FSH27.Image = red.Image
            FSH27.Tag = "red"
        ElseIf FSH27.Tag = "red" Then
            FSH27.Image = green.Image
            FSH27.Tag = "green"
        ElseIf FSH27.Tag = "green" Then
            FSH27.Image = gray.Image
            FSH27.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH28 keeps its own Tag, so clicking it never affects FSH27 or any other marker.
    ''' </summary>
    Private Sub FSH28_Click(sender As Object, e As EventArgs) Handles FSH28.Click
        If FSH28.Tag = "gray" Then
            FSH28.Image = red.Image
            FSH28.Tag = "red"
        ElseIf FSH28.Tag = "red" Then
            FSH28.Image = green.Image
            FSH28.Tag = "green"
        ElseIf FSH28.Tag = "green" Then
            FSH28.Image = gray.Image
            FSH28.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Example of the cycle on HCG1: starting from gray, the first click gives red, the second
    ''' green, and the third gray again. Every fourth click lands on the same state as the first.
    ''' </summary>
    Private Sub HCG1_Click(sender As Object, e As EventArgs) Handles HCG1.Click
        If HCG1.Tag = "gray" Then
            HCG1.Image = red.Image
            HCG1.Tag = "red"
        ElseIf HCG1.Tag = "red" Then
            HCG1.Image = green.Image
            HCG1.Tag = "green"
        ElseIf HCG1.Tag = "green" Then
            HCG1.Image = gray.Image
            HCG1.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG2 uses the same gray, red, green cycle. Its state is read only from its own Tag.
    ''' </summary>
    Private Sub HCG2_Click(sender As Object, e As EventArgs) Handles HCG2.Click
        If HCG2.Tag = "gray" Then
            HCG2.Image = red.Image
            HCG2.Tag = "red"
        ElseIf HCG2.Tag = "red" Then
            HCG2.Image = green.Image
            HCG2.Tag = "green"
        ElseIf HCG2.Tag = "green" Then
            HCG2.Image = gray.Image
            HCG2.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG3 follows the same cycle. Its images come from the shared red, green and gray controls,
    ''' so changing one of those controls changes what every marker shows from its next click on.
    ''' </summary>
    Private Sub HCG3_Click(sender As Object, e As EventArgs) Handles HCG3.Click
        If HCG3.Tag = "gray" Then
            HCG3.Image = red.Image
            HCG3.Tag = "red"
        ElseIf HCG3.Tag = "red" Then
            HCG3.Image = green.Image
            HCG3.Tag = "green"
        ElseIf HCG3.Tag = "green" Then
            HCG3.Image = gray.Image
            HCG3.Tag = "gray"
        End If
    End Sub
    Private Sub HCG4_Click(sender As Object, e As EventArgs) Handles HCG4.Click
        If HCG4.Tag = "gray" Then
            HCG4.Image = red.Image
            HCG4.Tag = "red"
        ElseIf HCG4.Tag = "red" Then
            HCG4.Image = green.Image
            HCG4.Tag = "green"
        ElseIf HCG4.Tag = "green" Then
            HCG4.Image = gray.Image
            HCG4.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG5 follows the same rule as HCG1: an unexpected Tag value makes the click do nothing.
    ''' </summary>
    Private Sub HCG5_Click(sender As Object, e As EventArgs) Handles HCG5.Click
        If HCG5.Tag = "gray" Then
            HCG5.Image = red.Image
            HCG5.Tag = "red"
        ElseIf HCG5.Tag = "red" Then
            HCG5.Image = green.Image
            HCG5.Tag = "green"
        ElseIf HCG5.Tag = "green" Then
            HCG5.Image = gray.Image
            HCG5.Tag = "gray"
        End If
    End Sub
    Private Sub HCG6_Click(sender As Object, e As EventArgs) Handles HCG6.Click
        If HCG6.Tag = "gray" Then
            HCG6.Image = red.Image
            HCG6.Tag = "red"
        ElseIf HCG6.Tag = "red" Then
            HCG6.Image = green.Image
            HCG6.Tag = "green"
        ElseIf HCG6.Tag = "green" Then
            HCG6.Image = gray.Image
            HCG6.Tag = "gray"
        End If
    End Sub
    Private Sub HCG7_Click(sender As Object, e As EventArgs) Handles HCG7.Click
        If HCG7.Tag = "gray" Then
            HCG7.Image = red.Image
            HCG7.Tag = "red"
        ElseIf HCG7.Tag = "red" Then
            HCG7.Image = green.Image
            HCG7.Tag = "green"
        ElseIf HCG7.Tag = "green" Then
            HCG7.Image = gray.Image
            HCG7.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG8 uses the same three-step cycle, and its Tag and image are updated together in each
    ''' branch.
    ''' </summary>
    Private Sub HCG8_Click(sender As Object, e As EventArgs) Handles HCG8.Click
        If HCG8.Tag = "gray" Then
            HCG8.Image = red.Image
            HCG8.Tag = "red"
        ElseIf HCG8.Tag = "red" Then
            HCG8.Image = green.Image
            HCG8.Tag = "green"
        ElseIf HCG8.Tag = "green" Then
            HCG8.Image = gray.Image
            HCG8.Tag = "gray"
        End If
    End Sub
    Private Sub HCG9_Click(sender As Object, e As EventArgs) Handles HCG9.Click
        If HCG9.Tag = "gray" Then
            HCG9.Image = red.Image
            HCG9.Tag = "red"
        ElseIf HCG9.Tag = "red" Then
            HCG9.Image = green.Image
            HCG9.Tag = "green"
        ElseIf HCG9.Tag = "green" Then
            HCG9.Image = gray.Image
            HCG9.Tag = "gray"
        End If
    End Sub
    Private Sub HCG10_Click(sender As Object, e As EventArgs) Handles HCG10.Click
        If HCG10.Tag = "gray" Then
            HCG10.Image = red.Image
            HCG10.Tag = "red"
        ElseIf HCG10.Tag = "red" Then
            HCG10.Image = green.Image
            HCG10.Tag = "green"
        ElseIf HCG10.Tag = "green" Then
            HCG10.Image = gray.Image
            HCG10.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG11 follows the cycle. Setting its Tag in the designer to red or green makes it start
    ''' partway through the sequence.
    ''' </summary>
    Private Sub HCG11_Click(sender As Object, e As EventArgs) Handles HCG11.Click
        If HCG11.Tag = "gray" Then
            HCG11.Image = red.Image
            HCG11.Tag = "red"
        ElseIf HCG11.Tag = "red" Then
            HCG11.Image = green.Image
            HCG11.Tag = "green"
        ElseIf HCG11.Tag = "green" Then
            HCG11.Image = gray.Image
            HCG11.Tag = "gray"
        End If
    End Sub
    Private Sub HCG12_Click(sender As Object, e As EventArgs) Handles HCG12.Click
        If HCG12.Tag = "gray" Then
            HCG12.Image = red.Image
            HCG12.Tag = "red"
        ElseIf HCG12.Tag = "red" Then
            HCG12.Image = green.Image
            HCG12.Tag = "green"
        ElseIf HCG12.Tag = "green" Then
            HCG12.Image = gray.Image
            HCG12.Tag = "gray"
        End If
    End Sub
    Private Sub HCG13_Click(sender As Object, e As EventArgs) Handles HCG13.Click
        If HCG13.Tag = "gray" Then
            HCG13.Image = red.Image
            HCG13.Tag = "red"
        ElseIf HCG13.Tag = "red" Then
            HCG13.Image = green.Image
            HCG13.Tag = "green"
        ElseIf HCG13.Tag = "green" Then
            HCG13.Image = gray.Image
            HCG13.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG14 uses the same cycle. Its state lives only in its Tag, independent of every other HCG
    ''' marker.
    ''' </summary>
    Private Sub HCG14_Click(sender As Object, e As EventArgs) Handles HCG14.Click
        If HCG14.Tag = "gray" Then
            HCG14.Image = red.Image
            HCG14.Tag = "red"
        ElseIf HCG14.Tag = "red" Then
            HCG14.Image = green.Image
            HCG14.Tag = "green"
        ElseIf HCG14.Tag = "green" Then
            HCG14.Image = gray.Image
            HCG14.Tag = "gray"
        End If
    End Sub
    Private Sub HCG15_Click(sender As Object, e As EventArgs) Handles HCG15.Click
        If HCG15.Tag = "gray" Then
            HCG15.Image = red.Image
            HCG15.Tag = "red"
        ElseIf HCG15.Tag = "red" Then
            HCG15.Image = green.Image
            HCG15.Tag = "green"
        ElseIf HCG15.Tag = "green" Then
            HCG15.Image = gray.Image
            HCG15.Tag = "gray"
        End If
    End Sub
    Private Sub HCG16_Click(sender As Object, e As EventArgs) Handles HCG16.Click
        If HCG16.Tag = "gray" Then
            HCG16.Image = red.Image
            HCG16.Tag = "red"
        ElseIf HCG16.Tag = "red" Then
            HCG16.Image = green.Image
            HCG16.Tag = "green"
        ElseIf HCG16.Tag = "green" Then
            HCG16.Image = gray.Image
            HCG16.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG17 follows the same gray, red, green order as all the markers above.
    ''' </summary>
    Private Sub HCG17_Click(sender As Object, e As EventArgs) Handles HCG17.Click
        If HCG17.Tag = "gray" Then
            HCG17.Image = red.Image
            HCG17.Tag = "red"
        ElseIf HCG17.Tag = "red" Then
            HCG17.Image = green.Image
            HCG17.Tag = "green"
        ElseIf HCG17.Tag = "green" Then
            HCG17.Image = gray.Image
            HCG17.Tag = "gray"
        End If
    End Sub
    Private Sub HCG18_Click(sender As Object, e As EventArgs) Handles HCG18.Click
        If HCG18.Tag = "gray" Then
            HCG18.Image = red.Image
            HCG18.Tag = "red"
        ElseIf HCG18.Tag = "red" Then
            HCG18.Image = green.Image
            HCG18.Tag = "green"
        ElseIf HCG18.Tag = "green" Then
            HCG18.Image = gray.Image
            HCG18.Tag = "gray"
        End If
    End Sub
    Private Sub HCG19_Click(sender As Object, e As EventArgs) Handles HCG19.Click
        If HCG19.Tag = "gray" Then
            HCG19.Image = red.Image
            HCG19.Tag = "red"
        ElseIf HCG19.Tag = "red" Then
            HCG19.Image = green.Image
            HCG19.Tag = "green"
        ElseIf HCG19.Tag = "green" Then
            HCG19.Image = gray.Image
            HCG19.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG20 follows the cycle, with each click moving it one step along.
    ''' </summary>
    Private Sub HCG20_Click(sender As Object, e As EventArgs) Handles HCG20.Click
        If HCG20.Tag = "gray" Then
            HCG20.Image = red.Image
            HCG20.Tag = "red"
        ElseIf HCG20.Tag = "red" Then
            HCG20.Image = green.Image
            HCG20.Tag = "green"
        ElseIf HCG20.Tag = "green" Then
            HCG20.Image = gray.Image
            HCG20.Tag = "gray"
        End If
    End Sub
    Private Sub HCG21_Click(sender As Object, e As EventArgs) Handles HCG21.Click
        If HCG21.Tag = "gray" Then
            HCG21.Image = red.Image
            HCG21.Tag = "red"
        ElseIf HCG21.Tag = "red" Then
            HCG21.Image = green.Image
            HCG21.Tag = "green"
        ElseIf HCG21.Tag = "green" Then
            HCG21.Image = gray.Image
            HCG21.Tag = "gray"
        End If
    End Sub
    Private Sub HCG22_Click(sender As Object, e As EventArgs) Handles HCG22.Click
        If HCG22.Tag = "gray" Then
            HCG22.Image = red.Image
            HCG22.Tag = "red"
        ElseIf HCG22.Tag = "red" Then
            HCG22.Image = green.Image
            HCG22.Tag = "green"
        ElseIf HCG22.Tag = "green" Then
            HCG22.Image = gray.Image
            HCG22.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG23 follows the same cycle, and a Tag outside the three words leaves it unchanged.
    ''' </summary>
    Private Sub HCG23_Click(sender As Object, e As EventArgs) Handles HCG23.Click
        If HCG23.Tag = "gray" Then
            HCG23.Image = red.Image
            HCG23.Tag = "red"
        ElseIf HCG23.Tag = "red" Then
            HCG23.Image = green.Image
            HCG23.Tag = "green"
        ElseIf HCG23.Tag = "green" Then
            HCG23.Image = gray.Image
            HCG23.Tag = "gray"
        End If
    End Sub
    Private Sub HCG24_Click(sender As Object, e As EventArgs) Handles HCG24.Click
        If HCG24.Tag = "gray" Then
            HCG24.Image = red.Image
            HCG24.Tag = "red"
        ElseIf HCG24.Tag = "red" Then
            HCG24.Image = green.Image
            HCG24.Tag = "green"
        ElseIf HCG24.Tag = "green" Then
            HCG24.Image = gray.Image
            HCG24.Tag = "gray"
        End If
    End Sub
    Private Sub HCG25_Click(sender As Object, e As EventArgs) Handles HCG25.Click
        If HCG25.Tag = "gray" Then
            HCG25.Image = red.Image
            HCG25.Tag = "red"
        ElseIf HCG25.Tag = "red" Then
            HCG25.Image = green.Image
            HCG25.Tag = "green"
        ElseIf HCG25.Tag = "green" Then
            HCG25.Image = gray.Image
            HCG25.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG26 follows the cycle. As everywhere, Image and Tag are set in the same branch.
    ''' </summary>
    Private Sub HCG26_Click(sender As Object, e As EventArgs) Handles HCG26.Click
        If HCG26.Tag = "gray" Then
            HCG26.Image = red.Image
            HCG26.Tag = "red"
        ElseIf HCG26.Tag = "red" Then
            HCG26.Image = green.Image
            HCG26.Tag = "green"
        ElseIf HCG26.Tag = "green" Then
            HCG26.Image = gray.Image
            HCG26.Tag = "gray"
        End If
    End Sub
    Private Sub HCG27_Click(sender As Object, e As EventArgs) Handles HCG27.Click
        If HCG27.Tag = "gray" Then
            HCG27.Image = red.Image
            HCG27.Tag = "red"
        ElseIf HCG27.Tag = "red" Then
            HCG27.Image = green.Image
            HCG27.Tag = "green"
        ElseIf HCG27.Tag = "green" Then
            HCG27.Image = gray.Image
            HCG27.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' HCG28 is the last marker and uses the same three-state cycle.
    ''' </summary>
    Private Sub HCG28_Click(sender As Object, e As EventArgs) Handles HCG28.Click
        If HCG28.Tag = "gray" Then
            HCG28.Image = red.Image
            HCG28.Tag = "red"
        ElseIf HCG28.Tag = "red" Then
            HCG28.Image = green.Image
            HCG28.Tag = "green"
        ElseIf HCG28.Tag = "green" Then
            HCG28.Image = gray.Image
            HCG28.Tag = "gray"
        End If
    End Sub
    ''' <summary>
    ''' Adds a screen capture to RichTextBox27 and also keeps it in PictureBox9. The steps run in
    ''' order: capture, swap the picture-box image, put the image on the clipboard, paste it, then
    ''' show the tab.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' The line break is appended before pasting, so each new capture starts on its own line
        ' after any earlier text or captures.
        RichTextBox27.AppendText(vbNewLine)
        Dim bounds = Screen.PrimaryScreen.Bounds
        ' The bitmap size is fixed at 1170 by 605 pixels whatever the screen resolution. Screen
        ' content beyond that area is cut off.
        Dim screenBitmap = New Bitmap(1170, 605, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim finalGraphics = Graphics.FromImage(screenBitmap)
        ' The whole screen is drawn into the bitmap at offset (-250, -220). Bitmap pixel (0,0)
        ' therefore shows screen pixel (bounds.X+250, bounds.Y+220). For a screen whose origin is
        ' at zero, the captured region spans x 250 to 1419 and y 220 to 824.
        finalGraphics.CopyFromScreen(bounds.X, bounds.Y, -250, -220, bounds.Size, CopyPixelOperation.SourceCopy)
        ' The Graphics object is disposed as soon as drawing ends, before the bitmap is used
        ' elsewhere.
        finalGraphics.Dispose()
        ' The old image is saved before the new one is assigned, so the PictureBox never holds a
        ' disposed image.
        Dim previousImage = PictureBox9.Image
        PictureBox9.Image = screenBitmap
        ' Disposing the previous capture releases its bitmap after each click. The check skips the
        ' first click, when the box has no image yet.
        If previousImage IsNot Nothing Then previousImage.Dispose()
        ' This replaces whatever the user had on the clipboard with the capture.
        Clipboard.SetImage(PictureBox9.Image)
        ' Paste inserts at the caret, or replaces any selected text in RichTextBox27 with the
        ' image.
        RichTextBox27.Paste()
        ' Resets the zoom to 100%, so the pasted capture appears at its actual pixel size.
        RichTextBox27.ZoomFactor = 1
        ' Tab indexes start at zero, so index 10 opens the eleventh tab.
        TabControl1.SelectTab(10)
    End Sub

    Private Sub Label191_Click(sender As Object, e As EventArgs) Handles Label191.Click

    End Sub

    ''' <summary>
    ''' Show is called before the text is set. If Form5 is already open, it is brought up again and
    ''' only its code changes.
    ''' </summary>
    Private Sub Label191_DoubleClick(sender As Object, e As EventArgs) Handles Label191.DoubleClick
        Form5.Show()
        ' The code comes from this handler, not from the label's number: Label191 gives "11-1",
        ' while Label247 gives "11-2".
        Form5.Label1.Text = "11-1"
    End Sub

    ''' <summary>
    ''' Labels are not numbered in step with their codes, so each code is written into its own
    ''' handler.
    ''' </summary>
    Private Sub Label247_DoubleClick(sender As Object, e As EventArgs) Handles Label247.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-2"
    End Sub

    Private Sub Label251_DoubleClick(sender As Object, e As EventArgs) Handles Label251.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-3"
    End Sub

    Private Sub Label249_DoubleClick(sender As Object, e As EventArgs) Handles Label249.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-4"
    End Sub

    Private Sub Label276_DoubleClick(sender As Object, e As EventArgs) Handles Label276.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-5"
    End Sub


    ''' <summary>
    ''' Label274 gives "11-6", a lower label number than Label276's "11-5".
    ''' </summary>
    Private Sub Label274_DoubleClick(sender As Object, e As EventArgs) Handles Label274.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-6"
    End Sub

    Private Sub Label272_DoubleClick(sender As Object, e As EventArgs) Handles Label272.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-7"
    End Sub

    Private Sub Label270_DoubleClick(sender As Object, e As EventArgs) Handles Label270.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-8"
    End Sub

    Private Sub Label309_DoubleClick(sender As Object, e As EventArgs) Handles Label309.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-9"
    End Sub

    Private Sub Label307_DoubleClick(sender As Object, e As EventArgs) Handles Label307.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-10"
    End Sub

    Private Sub Label305_DoubleClick(sender As Object, e As EventArgs) Handles Label305.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-11"
    End Sub

    Private Sub Label303_DoubleClick(sender As Object, e As EventArgs) Handles Label303.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-12"
    End Sub

    ''' <summary>
    ''' Label292 gives "11-13", the first code of this group of four labels.
    ''' </summary>
    Private Sub Label292_DoubleClick(sender As Object, e As EventArgs) Handles Label292.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-13"
    End Sub

    Private Sub Label290_DoubleClick(sender As Object, e As EventArgs) Handles Label290.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-14"
    End Sub

    Private Sub Label288_DoubleClick(sender As Object, e As EventArgs) Handles Label288.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-15"
    End Sub

    Private Sub Label286_DoubleClick(sender As Object, e As EventArgs) Handles Label286.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-16"
    End Sub

    Private Sub Label357_DoubleClick(sender As Object, e As EventArgs) Handles Label357.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-17"
    End Sub

    Private Sub Label355_DoubleClick(sender As Object, e As EventArgs) Handles Label355.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-18"
    End Sub

    Private Sub Label353_DoubleClick(sender As Object, e As EventArgs) Handles Label353.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-19"
    End Sub

    Private Sub Label351_DoubleClick(sender As Object, e As EventArgs) Handles Label351.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-20"
    End Sub

    ''' <summary>
    ''' Label341 gives "11-21". Each double-click overwrites the code left by an earlier one on the
    ''' same Form5 instance.
    ''' </summary>
    Private Sub Label341_DoubleClick(sender As Object, e As EventArgs) Handles Label341.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-21"
    End Sub

    Private Sub Label339_DoubleClick(sender As Object, e As EventArgs) Handles Label339.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-22"
    End Sub

    Private Sub Label337_DoubleClick(sender As Object, e As EventArgs) Handles Label337.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-23"
    End Sub

    Private Sub Label335_DoubleClick(sender As Object, e As EventArgs) Handles Label335.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-24"
    End Sub

    Private Sub Label325_DoubleClick(sender As Object, e As EventArgs) Handles Label325.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-25"
    End Sub

    Private Sub Label323_DoubleClick(sender As Object, e As EventArgs) Handles Label323.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-26"
    End Sub

    Private Sub Label321_DoubleClick(sender As Object, e As EventArgs) Handles Label321.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-27"
    End Sub

    ''' <summary>
    ''' Label319 gives "11-28", the last code with the 11 prefix.
    ''' </summary>
    Private Sub Label319_DoubleClick(sender As Object, e As EventArgs) Handles Label319.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "11-28"
    End Sub

    ''' <summary>
    ''' Label301 gives "12-1", the only code in this file with the 12 prefix.
    ''' </summary>
    Private Sub Label301_DoubleClick(sender As Object, e As EventArgs) Handles Label301.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-1"
    End Sub
End Class
