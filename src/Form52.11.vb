Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The label number does not follow grid position. In column 16, Label479 is row 21, Label478
    ''' is row 22 and Label626 is row 23. The code text in each handler is therefore the only link
    ''' between a label and its cell, and it cannot be worked out from the label name for the
    ''' numbered rows. If a label is moved to another cell without changing its text here, that cell
    ''' reports the wrong code.
    ''' </summary>
    Private Sub Label479_DoubleClick(sender As Object, e As EventArgs) Handles Label479.DoubleClick
        ' Form5 is named by its type, which in Visual Basic means the project's default instance
        ' of that form. Every handler here therefore shows and relabels the same single window
        ' rather than opening one per cell. If that window has been closed and disposed, the next
        ' access to Form5 creates a fresh default instance, so the text is set on whichever
        ' instance is current at that moment.
        Form5.Show()
        ' The cell reaches Form5 only as this text, with no separate row or column value. The text
        ' has the row first, a hyphen, then the column: "21-16" is row 21 in column 16. Each
        ' double-click overwrites the label, so after several clicks the window shows only the
        ' code of the cell clicked last.
        Form5.Label1.Text = "21-16"
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so the code is written into each method rather than taken from
    ''' the label that raised the event, and that is why every label has its own handler. Rows 21
    ''' and 22 here are consecutive labels, 479 and 478. Every later column keeps that pairing, for
    ''' example Label473 and Label472 in column 17.
    ''' </summary>
    Private Sub Label478_DoubleClick(sender As Object, e As EventArgs) Handles Label478.DoubleClick
        ' Show is called in every handler because any cell may be the first one double-clicked,
        ' and Form5 has to be made visible whichever one it is.
        Form5.Show()
        ' The text is set after Show, so if Show has just brought up a newly created default
        ' instance, this assignment lands on that same instance.
        Form5.Label1.Text = "22-16"
    End Sub

    ''' <summary>
    ''' Row 23 here is Label626, seven above Label619 for row 24. The three lower rows of a column
    ''' are therefore not three consecutive labels, even though rows 24 and 25 are.
    ''' </summary>
    Private Sub Label626_DoubleClick(sender As Object, e As EventArgs) Handles Label626.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-16"
    End Sub

    ''' <summary>
    ''' Row 24 is row 21 plus 140: 479 + 140 = 619. The same offset holds in the later columns, for
    ''' example 473 + 140 = 613 in column 17 and 447 + 140 = 587 in column 26.
    ''' </summary>
    Private Sub Label619_DoubleClick(sender As Object, e As EventArgs) Handles Label619.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-16"
    End Sub

    ''' <summary>
    ''' Row 25 is row 22 plus 140, so 478 + 140 = 618. In each column from 16 to 26 it is one below
    ''' row 24.
    ''' </summary>
    Private Sub Label618_DoubleClick(sender As Object, e As EventArgs) Handles Label618.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-16"
    End Sub

    ''' <summary>
    ''' Procedure rows use a letter code where a row number would go, so the part before the hyphen
    ''' is not always numeric. "C-16" and "ET-16" sit in column 16 beside the numbered rows 21 to
    ''' 25. Any reader of this text that parses the first part as a number would fail on these rows.
    ''' In the columns shown, the C cell of column n is Label(694 − n). For example, 694 − 16 = 678
    ''' here, and 694 − 26 = 668 for column 26.
    ''' </summary>
    Private Sub Label678_DoubleClick(sender As Object, e As EventArgs) Handles Label678.DoubleClick
        ' The C and ET labels of a column differ by 28 in every column shown, because their rules
        ' are 694 − n and 722 − n; here 706 − 678 = 28.
        Form5.Show()
        Form5.Label1.Text = "C-16"
    End Sub

    ''' <summary>
    ''' The ET cell of column n is Label(722 − n), so the label number falls as the column rises.
    ''' For example, 722 − 16 = 706 here, 722 − 17 = 705 for column 17, and 722 − 26 = 696 for
    ''' column 26. Only the C and ET rows follow a single rule like this. The numbered rows do not.
    ''' </summary>
    Private Sub Label706_DoubleClick(sender As Object, e As EventArgs) Handles Label706.DoubleClick
        ' The ET code has two letters, so the part before the hyphen varies in length: "ET-16" has
        ' five characters and "C-16" has four. A reader that takes fixed positions instead of
        ' splitting at the hyphen would misread one of them.
        Form5.Show()
        Form5.Label1.Text = "ET-16"
    End Sub

    ''' <summary>
    ''' Column 17 starts a full run of rows in a fixed order: 15 through 25, then C, then ET. That
    ''' gives thirteen handlers per column, eleven numbered rows plus the two procedure rows. Each
    ''' following column repeats the same order.
    ''' </summary>
    Private Sub Label393_DoubleClick(sender As Object, e As EventArgs) Handles Label393.DoubleClick
        ' Row 15 steps down by one label per column inside blocks of four columns and drops by 12
        ' between blocks. It runs 393, 392, 391 and 390 for columns 17 to 20, then 393 − 12 = 381
        ' for column 21.
        Form5.Show()
        Form5.Label1.Text = "15-17"
    End Sub

    Private Sub Label389_DoubleClick(sender As Object, e As EventArgs) Handles Label389.DoubleClick
        ' Rows 16 and 17 of a column are consecutive labels with the higher number on row 16, here
        ' 389 and 388. Each falls by two per column within a block: 389, 387, 385 and 383 for
        ' columns 17 to 20.
        Form5.Show()
        Form5.Label1.Text = "16-17"
    End Sub

    Private Sub Label388_DoubleClick(sender As Object, e As EventArgs) Handles Label388.DoubleClick
        ' Row 17 is row 16 minus one in every column from 17 to 27, for example 361 − 1 = 360 in
        ' column 27.
        Form5.Show()
        Form5.Label1.Text = "17-17"
    End Sub

    ''' <summary>
    ''' Rows 18 and 19 pair consecutive labels within a column, the higher number for row 18. Here
    ''' Label549 is "18-17" and Label548 is "19-17", and one column over they are Label547 and
    ''' Label546.
    ''' </summary>
    Private Sub Label549_DoubleClick(sender As Object, e As EventArgs) Handles Label549.DoubleClick
        ' Across columns 17 to 27 the row 18 label is 583 − 2n, so it is 583 − 34 = 549 here and
        ' 583 − 54 = 529 for column 27. Unlike rows 15 to 17, it has no larger drop between blocks
        ' of columns.
        Form5.Show()
        Form5.Label1.Text = "18-17"
    End Sub

    Private Sub Label548_DoubleClick(sender As Object, e As EventArgs) Handles Label548.DoubleClick
        ' Row 19 is 582 − 2n, one below row 18: 582 − 34 = 548 for column 17.
        Form5.Show()
        Form5.Label1.Text = "19-17"
    End Sub

    Private Sub Label477_DoubleClick(sender As Object, e As EventArgs) Handles Label477.DoubleClick
        ' Row 20 is row 15 plus 84 in each column shown: 393 + 84 = 477 here, and 369 + 84 = 453
        ' for column 25.
        Form5.Show()
        Form5.Label1.Text = "20-17"
    End Sub

    Private Sub Label473_DoubleClick(sender As Object, e As EventArgs) Handles Label473.DoubleClick
        ' Row 21 is row 16 plus 84, so 389 + 84 = 473. Rows 20 to 22 therefore copy the block
        ' shape of rows 15 to 17, including the drop of 12 at column 21, where row 21 is 473 − 12
        ' = 461.
        Form5.Show()
        Form5.Label1.Text = "21-17"
    End Sub

    Private Sub Label472_DoubleClick(sender As Object, e As EventArgs) Handles Label472.DoubleClick
        ' Row 22 is row 17 plus 84: 388 + 84 = 472.
        Form5.Show()
        Form5.Label1.Text = "22-17"
    End Sub

    Private Sub Label617_DoubleClick(sender As Object, e As EventArgs) Handles Label617.DoubleClick
        ' Row 23 is row 20 plus 140, so 477 + 140 = 617. This column's row 23 label can be traced
        ' from row 15 as 393 + 84 + 140.
        Form5.Show()
        Form5.Label1.Text = "23-17"
    End Sub

    Private Sub Label613_DoubleClick(sender As Object, e As EventArgs) Handles Label613.DoubleClick
        ' Row 24 is 613, which is 473 + 140 from row 21. Like row 21, it falls by two per column
        ' within a block: 613, 611, 609 and 607 for columns 17 to 20.
        Form5.Show()
        Form5.Label1.Text = "24-17"
    End Sub

    Private Sub Label612_DoubleClick(sender As Object, e As EventArgs) Handles Label612.DoubleClick
        ' Row 25 is row 17 plus both offsets: 388 + 84 + 140 = 612.
        Form5.Show()
        Form5.Label1.Text = "25-17"
    End Sub

    Private Sub Label677_DoubleClick(sender As Object, e As EventArgs) Handles Label677.DoubleClick
        ' The C label for column 17 is 694 − 17 = 677, one below column 16's Label678. The C row
        ' never has the larger drop between blocks that rows 15 to 17 show.
        Form5.Show()
        Form5.Label1.Text = "C-17"
    End Sub

    Private Sub Label705_DoubleClick(sender As Object, e As EventArgs) Handles Label705.DoubleClick
        ' The ET label is 722 − 17 = 705. This is the last of the thirteen handlers for column 17,
        ' and the next handler begins column 18 at row 15 again.
        Form5.Show()
        Form5.Label1.Text = "ET-17"
    End Sub

    ''' <summary>
    ''' Column 18 begins here. Only the number after the hyphen changes from the block above;
    ''' "15-17" becomes "15-18" while the row part stays 15. Label numbers also run in bands by row.
    ''' Rows 15 to 17 use the 360s to 390s, rows 18 and 19 the 520s to 540s, rows 20 to 22 the 440s
    ''' to 470s, and rows 23 to 25 the 580s to 610s. Within a band, the number usually drops as the
    ''' column rises, though not always by one.
    ''' </summary>
    Private Sub Label392_DoubleClick(sender As Object, e As EventArgs) Handles Label392.DoubleClick
        ' Column 18 is column 17 minus one on rows 15, 20, 23, C and ET, and minus two on rows 16
        ' to 19, 21, 22, 24 and 25. So row 15 is 393 − 1 = 392 here and row 16 is 389 − 2 = 387.
        Form5.Show()
        Form5.Label1.Text = "15-18"
    End Sub

    Private Sub Label387_DoubleClick(sender As Object, e As EventArgs) Handles Label387.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-18"
    End Sub

    Private Sub Label386_DoubleClick(sender As Object, e As EventArgs) Handles Label386.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-18"
    End Sub

    Private Sub Label547_DoubleClick(sender As Object, e As EventArgs) Handles Label547.DoubleClick
        ' Row 18 for column 18 is 583 − 36 = 547, two below column 17's 549.
        Form5.Show()
        Form5.Label1.Text = "18-18"
    End Sub

    Private Sub Label546_DoubleClick(sender As Object, e As EventArgs) Handles Label546.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-18"
    End Sub

    Private Sub Label476_DoubleClick(sender As Object, e As EventArgs) Handles Label476.DoubleClick
        Form5.Show()
        ' Row 20 for column 18 is 392 + 84 = 476, and row 23 below it is 476 + 140 = 616.
        Form5.Label1.Text = "20-18"
    End Sub

    Private Sub Label471_DoubleClick(sender As Object, e As EventArgs) Handles Label471.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-18"
    End Sub

    Private Sub Label470_DoubleClick(sender As Object, e As EventArgs) Handles Label470.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-18"
    End Sub

    Private Sub Label616_DoubleClick(sender As Object, e As EventArgs) Handles Label616.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-18"
    End Sub

    Private Sub Label611_DoubleClick(sender As Object, e As EventArgs) Handles Label611.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-18"
    End Sub

    Private Sub Label610_DoubleClick(sender As Object, e As EventArgs) Handles Label610.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-18"
    End Sub

    Private Sub Label676_DoubleClick(sender As Object, e As EventArgs) Handles Label676.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-18"
    End Sub

    Private Sub Label704_DoubleClick(sender As Object, e As EventArgs) Handles Label704.DoubleClick
        ' The procedure rows of column 18 are 694 − 18 = 676 and 722 − 18 = 704, each one below
        ' column 17's pair.
        Form5.Show()
        Form5.Label1.Text = "ET-18"
    End Sub

    Private Sub Label391_DoubleClick(sender As Object, e As EventArgs) Handles Label391.DoubleClick
        ' Column 19 repeats the same step from column 18: row 15 is 392 − 1 = 391 and row 16 is
        ' 387 − 2 = 385.
        Form5.Show()
        Form5.Label1.Text = "15-19"
    End Sub

    Private Sub Label385_DoubleClick(sender As Object, e As EventArgs) Handles Label385.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-19"
    End Sub

    Private Sub Label384_DoubleClick(sender As Object, e As EventArgs) Handles Label384.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-19"
    End Sub

    Private Sub Label545_DoubleClick(sender As Object, e As EventArgs) Handles Label545.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-19"
    End Sub

    Private Sub Label544_DoubleClick(sender As Object, e As EventArgs) Handles Label544.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-19"
    End Sub

    Private Sub Label475_DoubleClick(sender As Object, e As EventArgs) Handles Label475.DoubleClick
        ' Row 20 for column 19 is 391 + 84 = 475, so this label can be derived from the row 15
        ' label of the same column.
        Form5.Show()
        Form5.Label1.Text = "20-19"
    End Sub

    Private Sub Label469_DoubleClick(sender As Object, e As EventArgs) Handles Label469.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-19"
    End Sub

    Private Sub Label468_DoubleClick(sender As Object, e As EventArgs) Handles Label468.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-19"
    End Sub

    Private Sub Label615_DoubleClick(sender As Object, e As EventArgs) Handles Label615.DoubleClick
        ' Row 23 for column 19 is 475 + 140 = 615.
        Form5.Show()
        Form5.Label1.Text = "23-19"
    End Sub

    Private Sub Label609_DoubleClick(sender As Object, e As EventArgs) Handles Label609.DoubleClick
        ' Row 24 for column 19 is row 21 plus 140: 469 + 140 = 609.
        Form5.Show()
        Form5.Label1.Text = "24-19"
    End Sub

    Private Sub Label608_DoubleClick(sender As Object, e As EventArgs) Handles Label608.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-19"
    End Sub

    Private Sub Label675_DoubleClick(sender As Object, e As EventArgs) Handles Label675.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-19"
    End Sub

    Private Sub Label703_DoubleClick(sender As Object, e As EventArgs) Handles Label703.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-19"
    End Sub

    Private Sub Label390_DoubleClick(sender As Object, e As EventArgs) Handles Label390.DoubleClick
        ' Column 20 closes the block that began at column 17, so its labels are the lowest of that
        ' block on each row, for example 390 on row 15 and 382 on row 17.
        Form5.Show()
        Form5.Label1.Text = "15-20"
    End Sub

    Private Sub Label383_DoubleClick(sender As Object, e As EventArgs) Handles Label383.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-20"
    End Sub

    Private Sub Label382_DoubleClick(sender As Object, e As EventArgs) Handles Label382.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-20"
    End Sub

    Private Sub Label543_DoubleClick(sender As Object, e As EventArgs) Handles Label543.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-20"
    End Sub

    Private Sub Label542_DoubleClick(sender As Object, e As EventArgs) Handles Label542.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-20"
    End Sub

    Private Sub Label474_DoubleClick(sender As Object, e As EventArgs) Handles Label474.DoubleClick
        ' Row 20 for column 20 is 390 + 84 = 474. The next column's row 20 is 465, a drop of nine
        ' like row 15.
        Form5.Show()
        Form5.Label1.Text = "20-20"
    End Sub

    Private Sub Label467_DoubleClick(sender As Object, e As EventArgs) Handles Label467.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-20"
    End Sub

    Private Sub Label466_DoubleClick(sender As Object, e As EventArgs) Handles Label466.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-20"
    End Sub

    Private Sub Label614_DoubleClick(sender As Object, e As EventArgs) Handles Label614.DoubleClick
        ' Row 23 for column 20 is 474 + 140 = 614.
        Form5.Show()
        Form5.Label1.Text = "23-20"
    End Sub

    Private Sub Label607_DoubleClick(sender As Object, e As EventArgs) Handles Label607.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-20"
    End Sub

    Private Sub Label606_DoubleClick(sender As Object, e As EventArgs) Handles Label606.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-20"
    End Sub

    Private Sub Label674_DoubleClick(sender As Object, e As EventArgs) Handles Label674.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-20"
    End Sub

    Private Sub Label702_DoubleClick(sender As Object, e As EventArgs) Handles Label702.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-20"
    End Sub

    ''' <summary>
    ''' From column 21 the row 15 label jumps from Label390 to Label381, and rows 16 and 17 jump
    ''' from Label382 to Label377. A step of one between neighbouring columns cannot be assumed when
    ''' finding the label for a cell.
    ''' </summary>
    Private Sub Label381_DoubleClick(sender As Object, e As EventArgs) Handles Label381.DoubleClick
        ' The same jump appears on rows 20 to 25, because those rows are rows 15 to 17 plus fixed
        ' offsets. Row 20 goes from 474 to 465, which is 381 + 84, and row 23 goes from 614 to
        ' 605, which is 465 + 140. Rows 18, 19, C and ET continue without a jump.
        Form5.Show()
        Form5.Label1.Text = "15-21"
    End Sub

    Private Sub Label377_DoubleClick(sender As Object, e As EventArgs) Handles Label377.DoubleClick
        ' Rows 16 and 17 drop by six at this block boundary, from 383 to 377 and from 382 to 376,
        ' rather than by two.
        Form5.Show()
        Form5.Label1.Text = "16-21"
    End Sub

    Private Sub Label376_DoubleClick(sender As Object, e As EventArgs) Handles Label376.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-21"
    End Sub

    Private Sub Label541_DoubleClick(sender As Object, e As EventArgs) Handles Label541.DoubleClick
        ' Row 18 continues the 583 − 2n rule across the boundary: 583 − 42 = 541.
        Form5.Show()
        Form5.Label1.Text = "18-21"
    End Sub

    Private Sub Label540_DoubleClick(sender As Object, e As EventArgs) Handles Label540.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-21"
    End Sub

    Private Sub Label465_DoubleClick(sender As Object, e As EventArgs) Handles Label465.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-21"
    End Sub

    Private Sub Label461_DoubleClick(sender As Object, e As EventArgs) Handles Label461.DoubleClick
        ' Row 21 for column 21 is 377 + 84 = 461, the same value reached by 473 − 12 from column
        ' 17.
        Form5.Show()
        Form5.Label1.Text = "21-21"
    End Sub

    Private Sub Label460_DoubleClick(sender As Object, e As EventArgs) Handles Label460.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-21"
    End Sub

    Private Sub Label605_DoubleClick(sender As Object, e As EventArgs) Handles Label605.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-21"
    End Sub

    Private Sub Label601_DoubleClick(sender As Object, e As EventArgs) Handles Label601.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-21"
    End Sub

    Private Sub Label600_DoubleClick(sender As Object, e As EventArgs) Handles Label600.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-21"
    End Sub

    Private Sub Label673_DoubleClick(sender As Object, e As EventArgs) Handles Label673.DoubleClick
        ' Both procedure rows cross the block boundary by one, 674 to 673 for C and 702 to 701 for
        ' ET, matching 694 − 21 and 722 − 21.
        Form5.Show()
        Form5.Label1.Text = "C-21"
    End Sub

    Private Sub Label701_DoubleClick(sender As Object, e As EventArgs) Handles Label701.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-21"
    End Sub

    Private Sub Label380_DoubleClick(sender As Object, e As EventArgs) Handles Label380.DoubleClick
        ' Column 22 steps from column 21 by one or two, as inside the first block: row 15 is 381 −
        ' 1 = 380 and row 16 is 377 − 2 = 375.
        Form5.Show()
        Form5.Label1.Text = "15-22"
    End Sub

    Private Sub Label375_DoubleClick(sender As Object, e As EventArgs) Handles Label375.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-22"
    End Sub

    Private Sub Label374_DoubleClick(sender As Object, e As EventArgs) Handles Label374.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-22"
    End Sub

    Private Sub Label539_DoubleClick(sender As Object, e As EventArgs) Handles Label539.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-22"
    End Sub

    Private Sub Label538_DoubleClick(sender As Object, e As EventArgs) Handles Label538.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-22"
    End Sub

    Private Sub Label464_DoubleClick(sender As Object, e As EventArgs) Handles Label464.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-22"
    End Sub

    Private Sub Label459_DoubleClick(sender As Object, e As EventArgs) Handles Label459.DoubleClick
        ' Row 21 for column 22 is 375 + 84 = 459, and row 24 below it is 459 + 140 = 599.
        Form5.Show()
        Form5.Label1.Text = "21-22"
    End Sub

    Private Sub Label458_DoubleClick(sender As Object, e As EventArgs) Handles Label458.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-22"
    End Sub

    Private Sub Label604_DoubleClick(sender As Object, e As EventArgs) Handles Label604.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-22"
    End Sub

    Private Sub Label599_DoubleClick(sender As Object, e As EventArgs) Handles Label599.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-22"
    End Sub

    Private Sub Label598_DoubleClick(sender As Object, e As EventArgs) Handles Label598.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-22"
    End Sub

    Private Sub Label672_DoubleClick(sender As Object, e As EventArgs) Handles Label672.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-22"
    End Sub

    Private Sub Label700_DoubleClick(sender As Object, e As EventArgs) Handles Label700.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-22"
    End Sub

    Private Sub Label379_DoubleClick(sender As Object, e As EventArgs) Handles Label379.DoubleClick
        ' Column 23 holds the third place in the second block. Each of its labels on rows 15 to 17
        ' and 20 to 25 is therefore 12 below the same row in column 19; row 15 is 391 − 12 = 379.
        Form5.Show()
        Form5.Label1.Text = "15-23"
    End Sub

    Private Sub Label373_DoubleClick(sender As Object, e As EventArgs) Handles Label373.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-23"
    End Sub

    Private Sub Label372_DoubleClick(sender As Object, e As EventArgs) Handles Label372.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-23"
    End Sub

    Private Sub Label537_DoubleClick(sender As Object, e As EventArgs) Handles Label537.DoubleClick
        ' Row 18 for column 23 is 583 − 46 = 537. That is 8 below column 19's 545 rather than 12,
        ' because row 18 has no block drop.
        Form5.Show()
        Form5.Label1.Text = "18-23"
    End Sub

    Private Sub Label536_DoubleClick(sender As Object, e As EventArgs) Handles Label536.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-23"
    End Sub

    Private Sub Label463_DoubleClick(sender As Object, e As EventArgs) Handles Label463.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "20-23"
    End Sub

    Private Sub Label457_DoubleClick(sender As Object, e As EventArgs) Handles Label457.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-23"
    End Sub

    Private Sub Label456_DoubleClick(sender As Object, e As EventArgs) Handles Label456.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-23"
    End Sub

    Private Sub Label603_DoubleClick(sender As Object, e As EventArgs) Handles Label603.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-23"
    End Sub

    Private Sub Label597_DoubleClick(sender As Object, e As EventArgs) Handles Label597.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-23"
    End Sub

    Private Sub Label596_DoubleClick(sender As Object, e As EventArgs) Handles Label596.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-23"
    End Sub

    Private Sub Label671_DoubleClick(sender As Object, e As EventArgs) Handles Label671.DoubleClick
        ' C for column 23 is 694 − 23 = 671 and ET is 722 − 23 = 699.
        Form5.Show()
        Form5.Label1.Text = "C-23"
    End Sub

    Private Sub Label699_DoubleClick(sender As Object, e As EventArgs) Handles Label699.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-23"
    End Sub

    Private Sub Label378_DoubleClick(sender As Object, e As EventArgs) Handles Label378.DoubleClick
        ' On each row that has block drops, column 24 is 12 below column 20: 390 − 12 = 378 for
        ' row 15 and 382 − 12 = 370 for row 17.
        Form5.Show()
        Form5.Label1.Text = "15-24"
    End Sub

    Private Sub Label371_DoubleClick(sender As Object, e As EventArgs) Handles Label371.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-24"
    End Sub

    Private Sub Label370_DoubleClick(sender As Object, e As EventArgs) Handles Label370.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-24"
    End Sub

    Private Sub Label535_DoubleClick(sender As Object, e As EventArgs) Handles Label535.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-24"
    End Sub

    Private Sub Label534_DoubleClick(sender As Object, e As EventArgs) Handles Label534.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-24"
    End Sub

    Private Sub Label462_DoubleClick(sender As Object, e As EventArgs) Handles Label462.DoubleClick
        ' Row 20 for column 24 is 378 + 84 = 462.
        Form5.Show()
        Form5.Label1.Text = "20-24"
    End Sub

    Private Sub Label455_DoubleClick(sender As Object, e As EventArgs) Handles Label455.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-24"
    End Sub

    Private Sub Label454_DoubleClick(sender As Object, e As EventArgs) Handles Label454.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-24"
    End Sub

    Private Sub Label602_DoubleClick(sender As Object, e As EventArgs) Handles Label602.DoubleClick
        ' Row 23 for column 24 is 462 + 140 = 602, and the next column's row 23 drops by nine to
        ' 593.
        Form5.Show()
        Form5.Label1.Text = "23-24"
    End Sub

    Private Sub Label595_DoubleClick(sender As Object, e As EventArgs) Handles Label595.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-24"
    End Sub

    Private Sub Label594_DoubleClick(sender As Object, e As EventArgs) Handles Label594.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-24"
    End Sub

    Private Sub Label670_DoubleClick(sender As Object, e As EventArgs) Handles Label670.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-24"
    End Sub

    Private Sub Label698_DoubleClick(sender As Object, e As EventArgs) Handles Label698.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-24"
    End Sub

    Private Sub Label369_DoubleClick(sender As Object, e As EventArgs) Handles Label369.DoubleClick
        ' Column 25 starts a third block. Row 15 drops by nine, from 378 to 369, and rows 16 and
        ' 17 drop by six, from 371 to 365 and from 370 to 364.
        Form5.Show()
        Form5.Label1.Text = "15-25"
    End Sub

    Private Sub Label365_DoubleClick(sender As Object, e As EventArgs) Handles Label365.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-25"
    End Sub

    Private Sub Label364_DoubleClick(sender As Object, e As EventArgs) Handles Label364.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-25"
    End Sub

    Private Sub Label533_DoubleClick(sender As Object, e As EventArgs) Handles Label533.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-25"
    End Sub

    Private Sub Label532_DoubleClick(sender As Object, e As EventArgs) Handles Label532.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-25"
    End Sub

    Private Sub Label453_DoubleClick(sender As Object, e As EventArgs) Handles Label453.DoubleClick
        ' Row 20 for column 25 is 369 + 84 = 453, which is 477 − 24, two block drops of 12 below
        ' column 17.
        Form5.Show()
        Form5.Label1.Text = "20-25"
    End Sub

    Private Sub Label449_DoubleClick(sender As Object, e As EventArgs) Handles Label449.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-25"
    End Sub

    Private Sub Label448_DoubleClick(sender As Object, e As EventArgs) Handles Label448.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-25"
    End Sub

    Private Sub Label593_DoubleClick(sender As Object, e As EventArgs) Handles Label593.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-25"
    End Sub

    Private Sub Label589_DoubleClick(sender As Object, e As EventArgs) Handles Label589.DoubleClick
        ' Row 24 for column 25 is 449 + 140 = 589.
        Form5.Show()
        Form5.Label1.Text = "24-25"
    End Sub

    Private Sub Label588_DoubleClick(sender As Object, e As EventArgs) Handles Label588.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "25-25"
    End Sub

    Private Sub Label669_DoubleClick(sender As Object, e As EventArgs) Handles Label669.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-25"
    End Sub

    Private Sub Label697_DoubleClick(sender As Object, e As EventArgs) Handles Label697.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-25"
    End Sub

    Private Sub Label368_DoubleClick(sender As Object, e As EventArgs) Handles Label368.DoubleClick
        ' Column 26 is one step into the third block: 369 − 1 = 368 on row 15 and 365 − 2 = 363 on
        ' row 16.
        Form5.Show()
        Form5.Label1.Text = "15-26"
    End Sub

    Private Sub Label363_DoubleClick(sender As Object, e As EventArgs) Handles Label363.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-26"
    End Sub

    Private Sub Label362_DoubleClick(sender As Object, e As EventArgs) Handles Label362.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-26"
    End Sub

    Private Sub Label531_DoubleClick(sender As Object, e As EventArgs) Handles Label531.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "18-26"
    End Sub

    Private Sub Label530_DoubleClick(sender As Object, e As EventArgs) Handles Label530.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "19-26"
    End Sub

    Private Sub Label452_DoubleClick(sender As Object, e As EventArgs) Handles Label452.DoubleClick
        ' Row 20 for column 26 is 368 + 84 = 452, and row 23 is 452 + 140 = 592.
        Form5.Show()
        Form5.Label1.Text = "20-26"
    End Sub

    Private Sub Label447_DoubleClick(sender As Object, e As EventArgs) Handles Label447.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "21-26"
    End Sub

    Private Sub Label446_DoubleClick(sender As Object, e As EventArgs) Handles Label446.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "22-26"
    End Sub

    Private Sub Label592_DoubleClick(sender As Object, e As EventArgs) Handles Label592.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "23-26"
    End Sub

    Private Sub Label587_DoubleClick(sender As Object, e As EventArgs) Handles Label587.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "24-26"
    End Sub

    Private Sub Label586_DoubleClick(sender As Object, e As EventArgs) Handles Label586.DoubleClick
        ' Row 25 for column 26 is 362 + 84 + 140 = 586.
        Form5.Show()
        Form5.Label1.Text = "25-26"
    End Sub

    Private Sub Label668_DoubleClick(sender As Object, e As EventArgs) Handles Label668.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "C-26"
    End Sub

    Private Sub Label696_DoubleClick(sender As Object, e As EventArgs) Handles Label696.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "ET-26"
    End Sub

    Private Sub Label367_DoubleClick(sender As Object, e As EventArgs) Handles Label367.DoubleClick
        ' Column 27 uses 367, 361 and 360 for rows 15 to 17, again one or two below column 26.
        Form5.Show()
        Form5.Label1.Text = "15-27"
    End Sub

    Private Sub Label361_DoubleClick(sender As Object, e As EventArgs) Handles Label361.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "16-27"
    End Sub

    Private Sub Label360_DoubleClick(sender As Object, e As EventArgs) Handles Label360.DoubleClick
        Form5.Show()
        Form5.Label1.Text = "17-27"
    End Sub

    Private Sub Label529_DoubleClick(sender As Object, e As EventArgs) Handles Label529.DoubleClick
        ' Row 18 for column 27 is 583 − 54 = 529, and row 19 is 582 − 54 = 528.
        Form5.Show()
        Form5.Label1.Text = "18-27"
    End Sub

    Private Sub Label528_DoubleClick(sender As Object, e As EventArgs) Handles Label528.DoubleClick
        ' As in every handler here, nothing on Form52 itself is changed; the only effects are on
        ' Form5's window and its label.
        Form5.Show()
        Form5.Label1.Text = "19-27"
    End Sub
End Class
