' Form52 is a Windows Forms form whose methods here are all DoubleClick handlers on its controls.
' Every handler does the same two things: bring up Form5 and write a fixed short code into Form5's
' Label1. Handlers differ only in which control triggers them and which string they write.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form5 is used through its type name, which Visual Basic resolves to the project's default
    ''' form instance, so every handler in this class works on one shared Form5 object instead of
    ''' creating its own. Show is modeless, so the handler returns at once and Form52 stays usable
    ''' while Form5 is open.
    ''' </summary>
    Private Sub Label508_DoubleClick(sender As Object, e As EventArgs) Handles Label508.DoubleClick
        ' Calling Show on a Form5 that is already visible does not open a second window, so
        ' repeated double-clicks keep reusing the same one. If the default instance was closed,
        ' and so disposed, referencing Form5 again creates a new instance. Its Label1 starts at
        ' its designed text until the next line replaces it.
        Form5.Show()
        ' The assignment replaces Label1's text rather than adding to it. Double-clicking Label508
        ' leaves "22-5", and double-clicking Label653 afterwards changes it to "23-5". Only the
        ' most recent choice is kept, and nothing in this class reads the value back.
        Form5.Label1.Text = "22-5"
    End Sub

    ''' <summary>
    ''' The number in a control's name does not predict the code it writes. Label653 writes "23-5",
    ''' while Label649, a lower number, writes "24-5". To change what a label sends, find its
    ''' handler by the string rather than working it out from the label number.
    ''' </summary>
    Private Sub Label653_DoubleClick(sender As Object, e As EventArgs) Handles Label653.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-5"
    End Sub

    ''' <summary>
    ''' This method runs only because Label649 is named in its Handles clause. That clause requires
    ''' Label649 to be a WithEvents field of this class, so renaming the control without updating
    ''' the clause stops the project from compiling.
    ''' </summary>
    Private Sub Label649_DoubleClick(sender As Object, e As EventArgs) Handles Label649.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-5"
    End Sub

    ''' <summary>
    ''' Codes have the shape prefix, hyphen, suffix. In this run the suffix stays 5 while the prefix
    ''' steps 22, 23, 24, 25, so the number after the hyphen marks the group a handler belongs to.
    ''' </summary>
    Private Sub Label648_DoubleClick(sender As Object, e As EventArgs) Handles Label648.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-5"
    End Sub

    ''' <summary>
    ''' The prefix is not always numeric. Label689 writes "C-5" with a one-letter prefix, and the
    ''' next handler writes "ET-5" with two letters, so the part before the hyphen cannot be read as
    ''' a number for every value set here.
    ''' </summary>
    Private Sub Label689_DoubleClick(sender As Object, e As EventArgs) Handles Label689.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-5"
    End Sub

    ''' <summary>
    ''' Label717 ends the group with suffix 5; the next handler restarts at prefix 15 with suffix 6.
    ''' From there on, each group lists its prefixes in the same order: 15 through 25, then C, then
    ''' ET.
    ''' </summary>
    Private Sub Label717_DoubleClick(sender As Object, e As EventArgs) Handles Label717.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-5"
    End Sub

    ''' <summary>
    ''' A single click on Label428 runs nothing in this class, because only DoubleClick is handled.
    ''' The sender and e arguments are not consulted: the Handles clause already ties this method to
    ''' one control, and the string is written directly into the body.
    ''' </summary>
    Private Sub Label428_DoubleClick(sender As Object, e As EventArgs) Handles Label428.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-6"
    End Sub

    ''' <summary>
    ''' These handlers run on the UI thread as part of the form's message loop. That is why they can
    ''' call Show and set Form5.Label1.Text directly without marshalling through Invoke.
    ''' </summary>
    Private Sub Label423_DoubleClick(sender As Object, e As EventArgs) Handles Label423.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-6"
    End Sub

    ''' <summary>
    ''' The same two statements repeat in every handler with only the literal changing. A change to
    ''' how Form5 is opened, for example switching to ShowDialog, would have to be made in each
    ''' handler separately.
    ''' </summary>
    Private Sub Label422_DoubleClick(sender As Object, e As EventArgs) Handles Label422.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-6"
    End Sub

    Private Sub Label571_DoubleClick(sender As Object, e As EventArgs) Handles Label571.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-6"
    End Sub

    Private Sub Label570_DoubleClick(sender As Object, e As EventArgs) Handles Label570.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-6"
    End Sub

    Private Sub Label512_DoubleClick(sender As Object, e As EventArgs) Handles Label512.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-6"
    End Sub

    Private Sub Label507_DoubleClick(sender As Object, e As EventArgs) Handles Label507.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-6"
    End Sub

    Private Sub Label506_DoubleClick(sender As Object, e As EventArgs) Handles Label506.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-6"
    End Sub

    Private Sub Label652_DoubleClick(sender As Object, e As EventArgs) Handles Label652.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-6"
    End Sub

    Private Sub Label647_DoubleClick(sender As Object, e As EventArgs) Handles Label647.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-6"
    End Sub

    Private Sub Label646_DoubleClick(sender As Object, e As EventArgs) Handles Label646.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-6"
    End Sub

    ''' <summary>
    ''' Label688 writes "C-6". The C codes sit on labels whose numbers fall by one per group:
    ''' Label689 for suffix 5, Label688 for 6, and so on down to Label679 for 15. The step checks
    ''' out, since 689 minus 679 equals 15 minus 5.
    ''' </summary>
    Private Sub Label688_DoubleClick(sender As Object, e As EventArgs) Handles Label688.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-6"
    End Sub

    Private Sub Label716_DoubleClick(sender As Object, e As EventArgs) Handles Label716.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-6"
    End Sub

    ''' <summary>
    ''' The prefix-15 codes show the opposite case. Their labels run 428, 427, 426, then jump to 417
    ''' for suffix 9 and 416 for 10, then to 405 for 13. No formula over label numbers reaches every
    ''' handler, so each mapping lives only in its own method.
    ''' </summary>
    Private Sub Label427_DoubleClick(sender As Object, e As EventArgs) Handles Label427.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-7"
    End Sub

    Private Sub Label421_DoubleClick(sender As Object, e As EventArgs) Handles Label421.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-7"
    End Sub

    Private Sub Label420_DoubleClick(sender As Object, e As EventArgs) Handles Label420.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-7"
    End Sub

    Private Sub Label569_DoubleClick(sender As Object, e As EventArgs) Handles Label569.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-7"
    End Sub

    Private Sub Label568_DoubleClick(sender As Object, e As EventArgs) Handles Label568.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-7"
    End Sub

    Private Sub Label511_DoubleClick(sender As Object, e As EventArgs) Handles Label511.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-7"
    End Sub

    Private Sub Label505_DoubleClick(sender As Object, e As EventArgs) Handles Label505.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-7"
    End Sub

    Private Sub Label504_DoubleClick(sender As Object, e As EventArgs) Handles Label504.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-7"
    End Sub

    Private Sub Label651_DoubleClick(sender As Object, e As EventArgs) Handles Label651.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-7"
    End Sub

    Private Sub Label645_DoubleClick(sender As Object, e As EventArgs) Handles Label645.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-7"
    End Sub

    Private Sub Label644_DoubleClick(sender As Object, e As EventArgs) Handles Label644.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-7"
    End Sub

    ''' <summary>
    ''' Label687 writes "C-7". Only the text crosses over to Form5, so if two handlers wrote the
    ''' same string, Form5 could not tell which label was double-clicked. As written, each string in
    ''' this class occurs exactly once.
    ''' </summary>
    Private Sub Label687_DoubleClick(sender As Object, e As EventArgs) Handles Label687.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-7"
    End Sub

    Private Sub Label715_DoubleClick(sender As Object, e As EventArgs) Handles Label715.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-7"
    End Sub

    ''' <summary>
    ''' "15-8" begins the suffix-8 group. The handlers are grouped by ascending suffix, which makes
    ''' a label's handler easy to find next to others sharing its suffix. Visual Basic itself does
    ''' not depend on the order of methods in the class.
    ''' </summary>
    Private Sub Label426_DoubleClick(sender As Object, e As EventArgs) Handles Label426.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-8"
    End Sub

    Private Sub Label419_DoubleClick(sender As Object, e As EventArgs) Handles Label419.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-8"
    End Sub

    Private Sub Label418_DoubleClick(sender As Object, e As EventArgs) Handles Label418.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-8"
    End Sub

    Private Sub Label567_DoubleClick(sender As Object, e As EventArgs) Handles Label567.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-8"
    End Sub

    Private Sub Label566_DoubleClick(sender As Object, e As EventArgs) Handles Label566.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-8"
    End Sub

    Private Sub Label510_DoubleClick(sender As Object, e As EventArgs) Handles Label510.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-8"
    End Sub

    Private Sub Label503_DoubleClick(sender As Object, e As EventArgs) Handles Label503.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-8"
    End Sub

    Private Sub Label502_DoubleClick(sender As Object, e As EventArgs) Handles Label502.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-8"
    End Sub

    Private Sub Label650_DoubleClick(sender As Object, e As EventArgs) Handles Label650.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-8"
    End Sub

    Private Sub Label643_DoubleClick(sender As Object, e As EventArgs) Handles Label643.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-8"
    End Sub

    Private Sub Label642_DoubleClick(sender As Object, e As EventArgs) Handles Label642.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-8"
    End Sub

    Private Sub Label686_DoubleClick(sender As Object, e As EventArgs) Handles Label686.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-8"
    End Sub

    ''' <summary>
    ''' This handler is bound to a control named ET8 rather than a numbered label; the Handles
    ''' clause, not the method name, decides the trigger. It writes "ET-8", matching the ET codes
    ''' that Label717 and Label715 write for suffixes 5 and 7.
    ''' </summary>
    Private Sub ET8_DoubleClick(sender As Object, e As EventArgs) Handles ET8.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-8"
    End Sub

    ''' <summary>
    ''' Show runs before the text is set, so Form5 is brought up in every case, including when its
    ''' default instance has to be created first. The assignment then lands on the same instance
    ''' that was just shown.
    ''' </summary>
    Private Sub Label417_DoubleClick(sender As Object, e As EventArgs) Handles Label417.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-9"
    End Sub

    Private Sub Label413_DoubleClick(sender As Object, e As EventArgs) Handles Label413.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-9"
    End Sub

    Private Sub Label412_DoubleClick(sender As Object, e As EventArgs) Handles Label412.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-9"
    End Sub

    Private Sub Label565_DoubleClick(sender As Object, e As EventArgs) Handles Label565.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-9"
    End Sub

    Private Sub Label564_DoubleClick(sender As Object, e As EventArgs) Handles Label564.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-9"
    End Sub

    Private Sub Label501_DoubleClick(sender As Object, e As EventArgs) Handles Label501.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-9"
    End Sub

    Private Sub Label497_DoubleClick(sender As Object, e As EventArgs) Handles Label497.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-9"
    End Sub

    Private Sub Label496_DoubleClick(sender As Object, e As EventArgs) Handles Label496.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-9"
    End Sub

    Private Sub Label641_DoubleClick(sender As Object, e As EventArgs) Handles Label641.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-9"
    End Sub

    Private Sub Label637_DoubleClick(sender As Object, e As EventArgs) Handles Label637.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-9"
    End Sub

    Private Sub Label636_DoubleClick(sender As Object, e As EventArgs) Handles Label636.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-9"
    End Sub

    Private Sub Label685_DoubleClick(sender As Object, e As EventArgs) Handles Label685.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-9"
    End Sub

    ''' <summary>
    ''' ET9 is another directly named control, like ET8 and ET10. Renaming any of them means
    ''' updating the Handles clause, because the method name alone does not bind the event.
    ''' </summary>
    Private Sub ET9_DoubleClick(sender As Object, e As EventArgs) Handles ET9.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-9"
    End Sub

    ''' <summary>
    ''' From suffix 10 the part after the hyphen has two digits, so code lengths vary: "15-9" has
    ''' four characters and "15-10" has five. Across this class, Label1.Text ranges from three
    ''' characters ("C-5") to five ("ET-10"), so no value here has a fixed width.
    ''' </summary>
    Private Sub Label416_DoubleClick(sender As Object, e As EventArgs) Handles Label416.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-10"
    End Sub

    Private Sub Label411_DoubleClick(sender As Object, e As EventArgs) Handles Label411.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-10"
    End Sub

    Private Sub Label410_DoubleClick(sender As Object, e As EventArgs) Handles Label410.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-10"
    End Sub

    Private Sub Label563_DoubleClick(sender As Object, e As EventArgs) Handles Label563.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-10"
    End Sub

    Private Sub Label562_DoubleClick(sender As Object, e As EventArgs) Handles Label562.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-10"
    End Sub

    Private Sub Label500_DoubleClick(sender As Object, e As EventArgs) Handles Label500.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-10"
    End Sub

    Private Sub Label495_DoubleClick(sender As Object, e As EventArgs) Handles Label495.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-10"
    End Sub

    Private Sub Label494_DoubleClick(sender As Object, e As EventArgs) Handles Label494.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-10"
    End Sub

    Private Sub Label640_DoubleClick(sender As Object, e As EventArgs) Handles Label640.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-10"
    End Sub

    Private Sub Label635_DoubleClick(sender As Object, e As EventArgs) Handles Label635.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-10"
    End Sub

    Private Sub Label634_DoubleClick(sender As Object, e As EventArgs) Handles Label634.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-10"
    End Sub

    Private Sub Label684_DoubleClick(sender As Object, e As EventArgs) Handles Label684.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-10"
    End Sub

    ''' <summary>
    ''' ET10 is the last of the three ET-named controls. From suffix 11 onward, the ET codes come
    ''' from numbered labels again.
    ''' </summary>
    Private Sub ET10_DoubleClick(sender As Object, e As EventArgs) Handles ET10.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-10"
    End Sub

    Private Sub Label415_DoubleClick(sender As Object, e As EventArgs) Handles Label415.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-11"
    End Sub

    Private Sub Label409_DoubleClick(sender As Object, e As EventArgs) Handles Label409.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-11"
    End Sub

    Private Sub Label408_DoubleClick(sender As Object, e As EventArgs) Handles Label408.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-11"
    End Sub

    Private Sub Label561_DoubleClick(sender As Object, e As EventArgs) Handles Label561.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-11"
    End Sub

    Private Sub Label560_DoubleClick(sender As Object, e As EventArgs) Handles Label560.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-11"
    End Sub

    Private Sub Label499_DoubleClick(sender As Object, e As EventArgs) Handles Label499.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-11"
    End Sub

    Private Sub Label493_DoubleClick(sender As Object, e As EventArgs) Handles Label493.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-11"
    End Sub

    Private Sub Label492_DoubleClick(sender As Object, e As EventArgs) Handles Label492.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-11"
    End Sub

    Private Sub Label639_DoubleClick(sender As Object, e As EventArgs) Handles Label639.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-11"
    End Sub

    Private Sub Label633_DoubleClick(sender As Object, e As EventArgs) Handles Label633.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-11"
    End Sub

    Private Sub Label632_DoubleClick(sender As Object, e As EventArgs) Handles Label632.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-11"
    End Sub

    Private Sub Label683_DoubleClick(sender As Object, e As EventArgs) Handles Label683.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-11"
    End Sub

    ''' <summary>
    ''' Label711 writes "ET-11". For every numbered ET label in this class, the label number plus
    ''' the suffix equals 722. For example, 717 + 5 gives "ET-5" and 707 + 15 gives "ET-15", while
    ''' suffixes 8 to 10 use the ET-named controls instead.
    ''' </summary>
    Private Sub Label711_DoubleClick(sender As Object, e As EventArgs) Handles Label711.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-11"
    End Sub

    Private Sub Label414_DoubleClick(sender As Object, e As EventArgs) Handles Label414.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-12"
    End Sub

    Private Sub Label407_DoubleClick(sender As Object, e As EventArgs) Handles Label407.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-12"
    End Sub

    Private Sub Label406_DoubleClick(sender As Object, e As EventArgs) Handles Label406.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-12"
    End Sub

    Private Sub Label559_DoubleClick(sender As Object, e As EventArgs) Handles Label559.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-12"
    End Sub

    Private Sub Label558_DoubleClick(sender As Object, e As EventArgs) Handles Label558.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-12"
    End Sub

    Private Sub Label498_DoubleClick(sender As Object, e As EventArgs) Handles Label498.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-12"
    End Sub

    Private Sub Label491_DoubleClick(sender As Object, e As EventArgs) Handles Label491.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-12"
    End Sub

    Private Sub Label490_DoubleClick(sender As Object, e As EventArgs) Handles Label490.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-12"
    End Sub

    Private Sub Label638_DoubleClick(sender As Object, e As EventArgs) Handles Label638.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-12"
    End Sub

    Private Sub Label631_DoubleClick(sender As Object, e As EventArgs) Handles Label631.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-12"
    End Sub

    Private Sub Label630_DoubleClick(sender As Object, e As EventArgs) Handles Label630.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-12"
    End Sub

    Private Sub Label682_DoubleClick(sender As Object, e As EventArgs) Handles Label682.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-12"
    End Sub

    Private Sub Label710_DoubleClick(sender As Object, e As EventArgs) Handles Label710.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-12"
    End Sub

    Private Sub Label405_DoubleClick(sender As Object, e As EventArgs) Handles Label405.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-13"
    End Sub

    Private Sub Label401_DoubleClick(sender As Object, e As EventArgs) Handles Label401.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-13"
    End Sub

    ''' <summary>
    ''' Label400 writes "17-13". No handler checks what Form5 currently shows, so double-clicking
    ''' the same label twice writes the same string twice and leaves Label1 unchanged.
    ''' </summary>
    Private Sub Label400_DoubleClick(sender As Object, e As EventArgs) Handles Label400.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-13"
    End Sub

    Private Sub Label557_DoubleClick(sender As Object, e As EventArgs) Handles Label557.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-13"
    End Sub

    Private Sub Label556_DoubleClick(sender As Object, e As EventArgs) Handles Label556.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-13"
    End Sub

    Private Sub Label489_DoubleClick(sender As Object, e As EventArgs) Handles Label489.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-13"
    End Sub

    Private Sub Label485_DoubleClick(sender As Object, e As EventArgs) Handles Label485.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-13"
    End Sub

    Private Sub Label484_DoubleClick(sender As Object, e As EventArgs) Handles Label484.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-13"
    End Sub

    Private Sub Label629_DoubleClick(sender As Object, e As EventArgs) Handles Label629.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-13"
    End Sub

    Private Sub Label625_DoubleClick(sender As Object, e As EventArgs) Handles Label625.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-13"
    End Sub

    Private Sub Label624_DoubleClick(sender As Object, e As EventArgs) Handles Label624.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-13"
    End Sub

    Private Sub Label681_DoubleClick(sender As Object, e As EventArgs) Handles Label681.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-13"
    End Sub

    ''' <summary>
    ''' Label709 writes "ET-13". Form5 is a default instance reachable from anywhere in the project,
    ''' so any other assignment to Form5.Label1.Text can replace a code written here. The value
    ''' shown is whichever assignment ran last.
    ''' </summary>
    Private Sub Label709_DoubleClick(sender As Object, e As EventArgs) Handles Label709.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-13"
    End Sub

    Private Sub Label404_DoubleClick(sender As Object, e As EventArgs) Handles Label404.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-14"
    End Sub

    Private Sub Label399_DoubleClick(sender As Object, e As EventArgs) Handles Label399.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-14"
    End Sub

    ''' <summary>
    ''' Each handler is Private, so it is reached only through its event binding or from inside this
    ''' class.
    ''' </summary>
    Private Sub Label398_DoubleClick(sender As Object, e As EventArgs) Handles Label398.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-14"
    End Sub

    Private Sub Label555_DoubleClick(sender As Object, e As EventArgs) Handles Label555.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-14"
    End Sub

    Private Sub Label554_DoubleClick(sender As Object, e As EventArgs) Handles Label554.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-14"
    End Sub

    Private Sub Label488_DoubleClick(sender As Object, e As EventArgs) Handles Label488.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-14"
    End Sub

    Private Sub Label483_DoubleClick(sender As Object, e As EventArgs) Handles Label483.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-14"
    End Sub

    Private Sub Label482_DoubleClick(sender As Object, e As EventArgs) Handles Label482.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-14"
    End Sub

    Private Sub Label628_DoubleClick(sender As Object, e As EventArgs) Handles Label628.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-14"
    End Sub

    Private Sub Label623_DoubleClick(sender As Object, e As EventArgs) Handles Label623.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-14"
    End Sub

    Private Sub Label622_DoubleClick(sender As Object, e As EventArgs) Handles Label622.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-14"
    End Sub

    Private Sub Label680_DoubleClick(sender As Object, e As EventArgs) Handles Label680.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-14"
    End Sub

    Private Sub Label708_DoubleClick(sender As Object, e As EventArgs) Handles Label708.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-14"
    End Sub

    ''' <summary>
    ''' "15-15" has equal numbers on both sides of the hyphen. Order still matters: Label402 writes
    ''' "15-16" and Label397 writes "16-15", which are two different codes.
    ''' </summary>
    Private Sub Label403_DoubleClick(sender As Object, e As EventArgs) Handles Label403.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-15"
    End Sub

    Private Sub Label397_DoubleClick(sender As Object, e As EventArgs) Handles Label397.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-15"
    End Sub

    Private Sub Label396_DoubleClick(sender As Object, e As EventArgs) Handles Label396.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-15"
    End Sub

    Private Sub Label553_DoubleClick(sender As Object, e As EventArgs) Handles Label553.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-15"
    End Sub

    Private Sub Label552_DoubleClick(sender As Object, e As EventArgs) Handles Label552.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-15"
    End Sub

    Private Sub Label487_DoubleClick(sender As Object, e As EventArgs) Handles Label487.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-15"
    End Sub

    Private Sub Label481_DoubleClick(sender As Object, e As EventArgs) Handles Label481.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-15"
    End Sub

    Private Sub Label480_DoubleClick(sender As Object, e As EventArgs) Handles Label480.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-15"
    End Sub

    Private Sub Label627_DoubleClick(sender As Object, e As EventArgs) Handles Label627.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-15"
    End Sub

    Private Sub Label621_DoubleClick(sender As Object, e As EventArgs) Handles Label621.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-15"
    End Sub

    Private Sub Label620_DoubleClick(sender As Object, e As EventArgs) Handles Label620.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-15"
    End Sub

    Private Sub Label679_DoubleClick(sender As Object, e As EventArgs) Handles Label679.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-15"
    End Sub

    Private Sub Label707_DoubleClick(sender As Object, e As EventArgs) Handles Label707.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-15"
    End Sub

    ''' <summary>
    ''' Label402 opens the suffix-16 group, which in this class runs from prefix 15 to prefix 20 and
    ''' has no C or ET entry.
    ''' </summary>
    Private Sub Label402_DoubleClick(sender As Object, e As EventArgs) Handles Label402.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-16"
    End Sub

    Private Sub Label395_DoubleClick(sender As Object, e As EventArgs) Handles Label395.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-16"
    End Sub

    Private Sub Label394_DoubleClick(sender As Object, e As EventArgs) Handles Label394.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-16"
    End Sub

    Private Sub Label551_DoubleClick(sender As Object, e As EventArgs) Handles Label551.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-16"
    End Sub

    Private Sub Label550_DoubleClick(sender As Object, e As EventArgs) Handles Label550.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-16"
    End Sub

    ''' <summary>
    ''' Label486 writes "20-16" and is the last handler in the class. A new label follows the same
    ''' shape: a Private Sub whose Handles clause names the control's DoubleClick, a call to
    ''' Form5.Show, then the string assignment to Form5.Label1.Text.
    ''' </summary>
    Private Sub Label486_DoubleClick(sender As Object, e As EventArgs) Handles Label486.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-16"
    End Sub

End Class
