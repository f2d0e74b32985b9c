' Sends double-clicks on a grid of labels to a second form, Form5, and tells it which cell was
' picked. Each handler is tied by its Handles clause to one label's DoubleClick event. It shows
' Form5 and then writes a fixed code such as "12-2" or "ET-3" into Form5.Label1. The handlers keep
' no state of their own; the only thing they share is Form5.Label1, which holds whichever code was
' written last. The codes take a prefix-hyphen-number form: prefixes 12 to 14 run up to 28, then
' each number steps across prefixes 15 to 25, C and ET. The label names follow no matching order,
' so these handlers are the only place where a label is tied to its code.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is Form52's own Label1, a separate control from the Form5.Label1 that every handler
    ''' below writes to. WithEvents lets a method attach to it through a Handles clause. The other
    ''' labels named in those clauses need the same kind of WithEvents declaration elsewhere in this
    ''' partial class, or the Handles clauses will not compile.
    ''' </summary>
    Friend WithEvents Label1 As Label

    ''' <summary>
    ''' Handles uses the event that the designer wires to this label, so renaming Label193 means
    ''' updating this clause. Moving this code to another label means changing only the label named
    ''' here, not the text written below.
    ''' </summary>
    Private Sub Label193_DoubleClick(sender As Object, e As EventArgs) Handles Label193.DoubleClick
        ' If Form5 is a form class, naming it directly reaches Visual Basic's default instance.
        ' Repeated double-clicks therefore reuse one window instead of opening a new one each
        ' time, and a closed instance is rebuilt on the next access.
        Form5.Show()
        ' The text is set after Show, so the form has already loaded before this runs. Any value
        ' Form5 puts in its Label1 while loading is replaced with "12-2" rather than overwriting
        ' it.
        Form5.Label1.Text = "12-2"
    End Sub

    ''' <summary>
    ''' Same two steps as the handler above, only the code differs. A double-click on Label250
    ''' leaves Form5 showing with Label1 reading "12-3".
    ''' </summary>
    Private Sub Label250_DoubleClick(sender As Object, e As EventArgs) Handles Label250.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-3"
    End Sub

    Private Sub Label248_DoubleClick(sender As Object, e As EventArgs) Handles Label248.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-4"
    End Sub

    Private Sub Label275_DoubleClick(sender As Object, e As EventArgs) Handles Label275.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-5"
    End Sub

    ''' <summary>
    ''' The label numbers fall by two while the codes rise by one (Label273 gives "12-6", Label271
    ''' gives "12-7"). This is a pattern in the names only, and nothing in the code depends on it.
    ''' </summary>
    Private Sub Label273_DoubleClick(sender As Object, e As EventArgs) Handles Label273.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-6"
    End Sub

    Private Sub Label271_DoubleClick(sender As Object, e As EventArgs) Handles Label271.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-7"
    End Sub

    Private Sub Label269_DoubleClick(sender As Object, e As EventArgs) Handles Label269.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-8"
    End Sub

    ''' <summary>
    ''' The label numbering jumps here (Label308 gives "12-9") while the code sequence carries on
    ''' unbroken, so neither can be worked out from the other.
    ''' </summary>
    Private Sub Label308_DoubleClick(sender As Object, e As EventArgs) Handles Label308.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-9"
    End Sub

    Private Sub Label306_DoubleClick(sender As Object, e As EventArgs) Handles Label306.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-10"
    End Sub

    Private Sub Label304_DoubleClick(sender As Object, e As EventArgs) Handles Label304.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-11"
    End Sub

    Private Sub Label302_DoubleClick(sender As Object, e As EventArgs) Handles Label302.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-12"
    End Sub

    ''' <summary>
    ''' Label291 maps to "12-13". Its single-click handler below is empty, so only the double-click
    ''' reaches Form5.
    ''' </summary>
    Private Sub Label291_DoubleClick(sender As Object, e As EventArgs) Handles Label291.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-13"
    End Sub

    ''' <summary>
    ''' A double-click on Label289 first raises Click, which goes to the empty handler below and
    ''' changes nothing, and then DoubleClick, which runs this code.
    ''' </summary>
    Private Sub Label289_DoubleClick(sender As Object, e As EventArgs) Handles Label289.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-14"
    End Sub

    ''' <summary>
    ''' A single click on a cell does nothing, like its neighbours; values go in by double-click.
    ''' </summary>
    Private Sub Label289_Click(sender As Object, e As EventArgs) Handles Label289.Click

    End Sub

    ''' <summary>
    ''' Continues the 12 series at "12-15" from Label287. Like the rest, it writes without checking
    ''' what Form5.Label1 held before.
    ''' </summary>
    Private Sub Label287_DoubleClick(sender As Object, e As EventArgs) Handles Label287.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-15"
    End Sub

    Private Sub Label285_DoubleClick(sender As Object, e As EventArgs) Handles Label285.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-16"
    End Sub

    ''' <summary>
    ''' Another jump in label numbers (Label356 gives "12-17"). The code only ever sets Text, so
    ''' Form5 must take whatever it does with the value from the label itself.
    ''' </summary>
    Private Sub Label356_DoubleClick(sender As Object, e As EventArgs) Handles Label356.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-17"
    End Sub

    Private Sub Label354_DoubleClick(sender As Object, e As EventArgs) Handles Label354.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-18"
    End Sub

    Private Sub Label352_DoubleClick(sender As Object, e As EventArgs) Handles Label352.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-19"
    End Sub

    Private Sub Label350_DoubleClick(sender As Object, e As EventArgs) Handles Label350.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-20"
    End Sub

    ''' <summary>
    ''' "12-21" comes from Label340. Writing the same code twice in a row gives the same text, so
    ''' nothing in Form5's Label1 changes.
    ''' </summary>
    Private Sub Label340_DoubleClick(sender As Object, e As EventArgs) Handles Label340.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-21"
    End Sub

    Private Sub Label338_DoubleClick(sender As Object, e As EventArgs) Handles Label338.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-22"
    End Sub

    Private Sub Label336_DoubleClick(sender As Object, e As EventArgs) Handles Label336.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-23"
    End Sub

    Private Sub Label334_DoubleClick(sender As Object, e As EventArgs) Handles Label334.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-24"
    End Sub

    ''' <summary>
    ''' "12-25" through "12-28" come from labels numbered 324 down to 318 in steps of two.
    ''' </summary>
    Private Sub Label324_DoubleClick(sender As Object, e As EventArgs) Handles Label324.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-25"
    End Sub

    Private Sub Label322_DoubleClick(sender As Object, e As EventArgs) Handles Label322.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-26"
    End Sub

    Private Sub Label320_DoubleClick(sender As Object, e As EventArgs) Handles Label320.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-27"
    End Sub

    ''' <summary>
    ''' Last handler in the 12 series, "12-28". The next handler starts the 13 series at 1.
    ''' </summary>
    Private Sub Label318_DoubleClick(sender As Object, e As EventArgs) Handles Label318.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "12-28"
    End Sub

    ''' <summary>
    ''' The 13 series starts at "13-1" from Label260. The prefix and the number are written as one
    ''' string, so Form5 gets no separate values.
    ''' </summary>
    Private Sub Label260_DoubleClick(sender As Object, e As EventArgs) Handles Label260.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-1"
    End Sub

    Private Sub Label258_DoubleClick(sender As Object, e As EventArgs) Handles Label258.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-2"
    End Sub

    Private Sub Label256_DoubleClick(sender As Object, e As EventArgs) Handles Label256.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-3"
    End Sub

    Private Sub Label253_DoubleClick(sender As Object, e As EventArgs) Handles Label253.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-4"
    End Sub

    ''' <summary>
    ''' "13-5" to "13-8" come from Label268 down to Label262, again falling by two.
    ''' </summary>
    Private Sub Label268_DoubleClick(sender As Object, e As EventArgs) Handles Label268.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-5"
    End Sub

    Private Sub Label266_DoubleClick(sender As Object, e As EventArgs) Handles Label266.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-6"
    End Sub

    Private Sub Label264_DoubleClick(sender As Object, e As EventArgs) Handles Label264.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-7"
    End Sub

    Private Sub Label262_DoubleClick(sender As Object, e As EventArgs) Handles Label262.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-8"
    End Sub

    ''' <summary>
    ''' Label300 gives "13-9". Only the code string changes from one handler to the next; the call
    ''' order stays Show then set Text.
    ''' </summary>
    Private Sub Label300_DoubleClick(sender As Object, e As EventArgs) Handles Label300.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-9"
    End Sub

    Private Sub Label298_DoubleClick(sender As Object, e As EventArgs) Handles Label298.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-10"
    End Sub

    Private Sub Label296_DoubleClick(sender As Object, e As EventArgs) Handles Label296.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-11"
    End Sub

    Private Sub Label294_DoubleClick(sender As Object, e As EventArgs) Handles Label294.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-12"
    End Sub

    Private Sub Label284_DoubleClick(sender As Object, e As EventArgs) Handles Label284.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-13"
    End Sub

    Private Sub Label282_DoubleClick(sender As Object, e As EventArgs) Handles Label282.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-14"
    End Sub

    Private Sub Label280_DoubleClick(sender As Object, e As EventArgs) Handles Label280.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-15"
    End Sub

    Private Sub Label278_DoubleClick(sender As Object, e As EventArgs) Handles Label278.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-16"
    End Sub

    ''' <summary>
    ''' "13-17" is written from Label349. Labels in this series are one below their 14-series
    ''' partners (Label348 gives "14-17").
    ''' </summary>
    Private Sub Label349_DoubleClick(sender As Object, e As EventArgs) Handles Label349.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-17"
    End Sub

    Private Sub Label347_DoubleClick(sender As Object, e As EventArgs) Handles Label347.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-18"
    End Sub

    Private Sub Label345_DoubleClick(sender As Object, e As EventArgs) Handles Label345.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-19"
    End Sub

    Private Sub Label343_DoubleClick(sender As Object, e As EventArgs) Handles Label343.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-20"
    End Sub

    Private Sub Label333_DoubleClick(sender As Object, e As EventArgs) Handles Label333.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-21"
    End Sub

    Private Sub Label331_DoubleClick(sender As Object, e As EventArgs) Handles Label331.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-22"
    End Sub

    Private Sub Label329_DoubleClick(sender As Object, e As EventArgs) Handles Label329.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-23"
    End Sub

    Private Sub Label327_DoubleClick(sender As Object, e As EventArgs) Handles Label327.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-24"
    End Sub

    ''' <summary>
    ''' Label317 gives "13-25", which starts the last run of four in the 13 series.
    ''' </summary>
    Private Sub Label317_DoubleClick(sender As Object, e As EventArgs) Handles Label317.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-25"
    End Sub

    Private Sub Label315_DoubleClick(sender As Object, e As EventArgs) Handles Label315.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-26"
    End Sub

    Private Sub Label313_DoubleClick(sender As Object, e As EventArgs) Handles Label313.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-27"
    End Sub

    ''' <summary>
    ''' "13-28" closes the 13 series. The 14 series repeats the same numbers 1 to 28.
    ''' </summary>
    Private Sub Label311_DoubleClick(sender As Object, e As EventArgs) Handles Label311.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "13-28"
    End Sub

    ''' <summary>
    ''' The 14 series starts with Label259 giving "14-1". This label sits one below Label260, which
    ''' gives "13-1".
    ''' </summary>
    Private Sub Label259_DoubleClick(sender As Object, e As EventArgs) Handles Label259.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-1"
    End Sub

    Private Sub Label257_DoubleClick(sender As Object, e As EventArgs) Handles Label257.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-2"
    End Sub

    Private Sub Label255_DoubleClick(sender As Object, e As EventArgs) Handles Label255.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-3"
    End Sub

    Private Sub Label252_DoubleClick(sender As Object, e As EventArgs) Handles Label252.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-4"
    End Sub

    Private Sub Label267_DoubleClick(sender As Object, e As EventArgs) Handles Label267.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-5"
    End Sub

    Private Sub Label265_DoubleClick(sender As Object, e As EventArgs) Handles Label265.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-6"
    End Sub

    Private Sub Label263_DoubleClick(sender As Object, e As EventArgs) Handles Label263.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-7"
    End Sub

    Private Sub Label261_DoubleClick(sender As Object, e As EventArgs) Handles Label261.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-8"
    End Sub

    ''' <summary>
    ''' Label299 gives "14-9". The same step-of-one offset holds from Label300, which gives "13-9".
    ''' </summary>
    Private Sub Label299_DoubleClick(sender As Object, e As EventArgs) Handles Label299.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-9"
    End Sub

    Private Sub Label297_DoubleClick(sender As Object, e As EventArgs) Handles Label297.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-10"
    End Sub

    Private Sub Label295_DoubleClick(sender As Object, e As EventArgs) Handles Label295.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-11"
    End Sub

    Private Sub Label293_DoubleClick(sender As Object, e As EventArgs) Handles Label293.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-12"
    End Sub

    Private Sub Label283_DoubleClick(sender As Object, e As EventArgs) Handles Label283.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-13"
    End Sub

    Private Sub Label281_DoubleClick(sender As Object, e As EventArgs) Handles Label281.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-14"
    End Sub

    Private Sub Label279_DoubleClick(sender As Object, e As EventArgs) Handles Label279.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-15"
    End Sub

    Private Sub Label277_DoubleClick(sender As Object, e As EventArgs) Handles Label277.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-16"
    End Sub

    ''' <summary>
    ''' "14-17" comes from Label348. Changing a code here leaves its 13-series partner unaffected,
    ''' since each handler holds its own string.
    ''' </summary>
    Private Sub Label348_DoubleClick(sender As Object, e As EventArgs) Handles Label348.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-17"
    End Sub

    Private Sub Label346_DoubleClick(sender As Object, e As EventArgs) Handles Label346.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-18"
    End Sub

    Private Sub Label344_DoubleClick(sender As Object, e As EventArgs) Handles Label344.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-19"
    End Sub

    Private Sub Label342_DoubleClick(sender As Object, e As EventArgs) Handles Label342.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-20"
    End Sub

    Private Sub Label332_DoubleClick(sender As Object, e As EventArgs) Handles Label332.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-21"
    End Sub

    Private Sub Label330_DoubleClick(sender As Object, e As EventArgs) Handles Label330.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-22"
    End Sub

    Private Sub Label328_DoubleClick(sender As Object, e As EventArgs) Handles Label328.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-23"
    End Sub

    Private Sub Label326_DoubleClick(sender As Object, e As EventArgs) Handles Label326.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-24"
    End Sub

    Private Sub Label316_DoubleClick(sender As Object, e As EventArgs) Handles Label316.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-25"
    End Sub

    Private Sub Label314_DoubleClick(sender As Object, e As EventArgs) Handles Label314.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-26"
    End Sub

    Private Sub Label312_DoubleClick(sender As Object, e As EventArgs) Handles Label312.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-27"
    End Sub

    ''' <summary>
    ''' Label310 gives "14-28", the last of the 14 series.
    ''' </summary>
    Private Sub Label310_DoubleClick(sender As Object, e As EventArgs) Handles Label310.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "14-28"
    End Sub

    ''' <summary>
    ''' From here the order turns. Each number is written across the prefixes 15 to 25, C and ET
    ''' before moving to the next number: "15-1", "16-1" and so on up to "ET-1", then "15-2".
    ''' </summary>
    Private Sub Label441_DoubleClick(sender As Object, e As EventArgs) Handles Label441.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-1"
    End Sub

    Private Sub Label437_DoubleClick(sender As Object, e As EventArgs) Handles Label437.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-1"
    End Sub

    Private Sub Label436_DoubleClick(sender As Object, e As EventArgs) Handles Label436.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-1"
    End Sub

    ''' <summary>
    ''' Label581 gives "18-1". Label numbers in this run jump between blocks (436 to 581), so the
    ''' name alone cannot tell where a label sits in the sequence.
    ''' </summary>
    Private Sub Label581_DoubleClick(sender As Object, e As EventArgs) Handles Label581.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-1"
    End Sub

    Private Sub Label580_DoubleClick(sender As Object, e As EventArgs) Handles Label580.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-1"
    End Sub

    Private Sub Label525_DoubleClick(sender As Object, e As EventArgs) Handles Label525.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-1"
    End Sub

    Private Sub Label521_DoubleClick(sender As Object, e As EventArgs) Handles Label521.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-1"
    End Sub

    Private Sub Label520_DoubleClick(sender As Object, e As EventArgs) Handles Label520.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-1"
    End Sub

    ''' <summary>
    ''' "23-1" from Label665. Prefixes 23, 24 and 25 come from labels in the 650s and 660s.
    ''' </summary>
    Private Sub Label665_DoubleClick(sender As Object, e As EventArgs) Handles Label665.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-1"
    End Sub

    Private Sub Label661_DoubleClick(sender As Object, e As EventArgs) Handles Label661.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-1"
    End Sub

    Private Sub Label660_DoubleClick(sender As Object, e As EventArgs) Handles Label660.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-1"
    End Sub

    ''' <summary>
    ''' A letter prefix instead of a number. Form5 gets "C-1" in the same prefix-hyphen-number form
    ''' as the numeric codes.
    ''' </summary>
    Private Sub Label693_DoubleClick(sender As Object, e As EventArgs) Handles Label693.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-1"
    End Sub

    ''' <summary>
    ''' "ET-1" is the last code for number 1. The next handler goes back to prefix 15 for number 2.
    ''' </summary>
    Private Sub Label721_DoubleClick(sender As Object, e As EventArgs) Handles Label721.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-1"
    End Sub

    ''' <summary>
    ''' Number 2 starts with Label440 giving "15-2", the label just below Label441, which gave
    ''' "15-1".
    ''' </summary>
    Private Sub Label440_DoubleClick(sender As Object, e As EventArgs) Handles Label440.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-2"
    End Sub

    Private Sub Label435_DoubleClick(sender As Object, e As EventArgs) Handles Label435.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-2"
    End Sub

    Private Sub Label434_DoubleClick(sender As Object, e As EventArgs) Handles Label434.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-2"
    End Sub

    Private Sub Label579_DoubleClick(sender As Object, e As EventArgs) Handles Label579.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-2"
    End Sub

    Private Sub Label578_DoubleClick(sender As Object, e As EventArgs) Handles Label578.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-2"
    End Sub

    Private Sub Label524_DoubleClick(sender As Object, e As EventArgs) Handles Label524.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-2"
    End Sub

    Private Sub Label519_DoubleClick(sender As Object, e As EventArgs) Handles Label519.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-2"
    End Sub

    Private Sub Label518_DoubleClick(sender As Object, e As EventArgs) Handles Label518.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-2"
    End Sub

    Private Sub Label664_DoubleClick(sender As Object, e As EventArgs) Handles Label664.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-2"
    End Sub

    Private Sub Label659_DoubleClick(sender As Object, e As EventArgs) Handles Label659.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-2"
    End Sub

    Private Sub Label658_DoubleClick(sender As Object, e As EventArgs) Handles Label658.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-2"
    End Sub

    Private Sub Label692_DoubleClick(sender As Object, e As EventArgs) Handles Label692.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-2"
    End Sub

    ''' <summary>
    ''' "ET-2" from Label720 ends number 2. Labels 721 down to 718 give ET-1 to ET-4.
    ''' </summary>
    Private Sub Label720_DoubleClick(sender As Object, e As EventArgs) Handles Label720.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-2"
    End Sub

    ''' <summary>
    ''' Number 3 runs from "15-3" (Label439) to "ET-3" (Label719), with the same two steps per
    ''' handler.
    ''' </summary>
    Private Sub Label439_DoubleClick(sender As Object, e As EventArgs) Handles Label439.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-3"
    End Sub

    Private Sub Label433_DoubleClick(sender As Object, e As EventArgs) Handles Label433.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-3"
    End Sub

    Private Sub Label432_DoubleClick(sender As Object, e As EventArgs) Handles Label432.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-3"
    End Sub

    Private Sub Label577_DoubleClick(sender As Object, e As EventArgs) Handles Label577.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-3"
    End Sub

    Private Sub Label576_DoubleClick(sender As Object, e As EventArgs) Handles Label576.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-3"
    End Sub

    Private Sub Label523_DoubleClick(sender As Object, e As EventArgs) Handles Label523.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-3"
    End Sub

    Private Sub Label517_DoubleClick(sender As Object, e As EventArgs) Handles Label517.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-3"
    End Sub

    Private Sub Label516_DoubleClick(sender As Object, e As EventArgs) Handles Label516.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-3"
    End Sub

    Private Sub Label663_DoubleClick(sender As Object, e As EventArgs) Handles Label663.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-3"
    End Sub

    Private Sub Label657_DoubleClick(sender As Object, e As EventArgs) Handles Label657.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-3"
    End Sub

    Private Sub Label656_DoubleClick(sender As Object, e As EventArgs) Handles Label656.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-3"
    End Sub

    Private Sub Label691_DoubleClick(sender As Object, e As EventArgs) Handles Label691.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-3"
    End Sub

    ''' <summary>
    ''' Label719 gives "ET-3". The next handler starts number 4 at prefix 15.
    ''' </summary>
    Private Sub Label719_DoubleClick(sender As Object, e As EventArgs) Handles Label719.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-3"
    End Sub

    ''' <summary>
    ''' Number 4 starts at "15-4" from Label438 and ends at "ET-4" from Label718.
    ''' </summary>
    Private Sub Label438_DoubleClick(sender As Object, e As EventArgs) Handles Label438.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-4"
    End Sub

    Private Sub Label431_DoubleClick(sender As Object, e As EventArgs) Handles Label431.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-4"
    End Sub

    Private Sub Label430_DoubleClick(sender As Object, e As EventArgs) Handles Label430.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-4"
    End Sub

    Private Sub Label575_DoubleClick(sender As Object, e As EventArgs) Handles Label575.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-4"
    End Sub

    Private Sub Label574_DoubleClick(sender As Object, e As EventArgs) Handles Label574.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-4"
    End Sub

    Private Sub Label522_DoubleClick(sender As Object, e As EventArgs) Handles Label522.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-4"
    End Sub

    Private Sub Label515_DoubleClick(sender As Object, e As EventArgs) Handles Label515.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-4"
    End Sub

    Private Sub Label514_DoubleClick(sender As Object, e As EventArgs) Handles Label514.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-4"
    End Sub

    Private Sub Label662_DoubleClick(sender As Object, e As EventArgs) Handles Label662.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-4"
    End Sub

    Private Sub Label655_DoubleClick(sender As Object, e As EventArgs) Handles Label655.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-4"
    End Sub

    Private Sub Label654_DoubleClick(sender As Object, e As EventArgs) Handles Label654.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-4"
    End Sub

    Private Sub Label690_DoubleClick(sender As Object, e As EventArgs) Handles Label690.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-4"
    End Sub

    Private Sub Label718_DoubleClick(sender As Object, e As EventArgs) Handles Label718.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-4"
    End Sub

    ''' <summary>
    ''' Number 5 starts with Label429 giving "15-5". The run reaches prefix 21 at the end of the
    ''' class.
    ''' </summary>
    Private Sub Label429_DoubleClick(sender As Object, e As EventArgs) Handles Label429.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "15-5"
    End Sub

    Private Sub Label425_DoubleClick(sender As Object, e As EventArgs) Handles Label425.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-5"
    End Sub

    Private Sub Label424_DoubleClick(sender As Object, e As EventArgs) Handles Label424.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-5"
    End Sub

    Private Sub Label573_DoubleClick(sender As Object, e As EventArgs) Handles Label573.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-5"
    End Sub

    Private Sub Label572_DoubleClick(sender As Object, e As EventArgs) Handles Label572.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-5"
    End Sub

    ''' <summary>
    ''' Label513 gives "20-5". As everywhere else, Form5 is shown before its Label1 is set.
    ''' </summary>
    Private Sub Label513_DoubleClick(sender As Object, e As EventArgs) Handles Label513.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-5"
    End Sub

    ''' <summary>
    ''' Label509 gives "21-5", the last code written from this part of the class.
    ''' </summary>
    Private Sub Label509_DoubleClick(sender As Object, e As EventArgs) Handles Label509.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-5"
    End Sub

End Class
