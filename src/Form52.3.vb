Imports System.Data.OleDb

Partial Public Class Form52
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the calendar for whichever pre-treatment option is checked. The GA and GAN rows are
    ''' reset to gray with empty dose text. Then the option's cells are marked red with a dose,
    ''' Label128 and the pre text are set, and a confirmation is shown.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click


        ' Each option has its own If, not ElseIf, so the checks run in the order 12, 11, 10, 9,
        ' 13. If more than one were checked at once, every matching block would run. The last
        ' one's GA, GAN, pre and Label128 values would stand, and E and P changes made by earlier
        ' blocks would stay.
        If RadioButton12.Checked = True Then

            ' Only this branch empties E1–E28 and P1–P28 and whitens the E cells. The other four
            ' branches reset the GA and GAN rows and at most E1 and P21, so earlier E and P contents
            ' stay in place, apart from the cells those branches set themselves.
            E1.Text = ""
            ' E1 is emptied just above, and E2 to E28 follow here, so the whole E row from 1 to 28
            ' holds empty text at this point. Only E1 gets text back later in this branch, so E2
            ' to E28 finish empty whenever this option runs.
            E2.Text = ""
            E3.Text = ""
            E4.Text = ""
            E5.Text = ""
            E6.Text = ""
            E7.Text = ""
            E8.Text = ""
            E9.Text = ""
            E10.Text = ""
            E11.Text = ""
            E12.Text = ""
            E13.Text = ""
            E14.Text = ""
            E15.Text = ""
            E16.Text = ""
            E17.Text = ""
            E18.Text = ""
            E19.Text = ""
            E20.Text = ""
            E21.Text = ""
            E22.Text = ""
            E23.Text = ""
            E24.Text = ""
            E25.Text = ""
            E26.Text = ""
            E27.Text = ""
            E28.Text = ""

            ' Whitening all 28 E cells undoes pink tints left by earlier selections, such as the
            ' one this branch puts back on E1 below.
            E1.BackColor = Color.White
            ' The tint is reset cell by cell from here to E28. Because the branch later sets E1
            ' back to LightPink, 27 of the 28 E cells end white and one ends pink when this option
            ' runs.
            E2.BackColor = Color.White
            E3.BackColor = Color.White
            E4.BackColor = Color.White
            E5.BackColor = Color.White
            E6.BackColor = Color.White
            E7.BackColor = Color.White
            E8.BackColor = Color.White
            E9.BackColor = Color.White
            E10.BackColor = Color.White
            E11.BackColor = Color.White
            E12.BackColor = Color.White
            E13.BackColor = Color.White
            E14.BackColor = Color.White
            E15.BackColor = Color.White
            E16.BackColor = Color.White
            E17.BackColor = Color.White
            E18.BackColor = Color.White
            E19.BackColor = Color.White
            E20.BackColor = Color.White
            E21.BackColor = Color.White
            E22.BackColor = Color.White
            E23.BackColor = Color.White
            E24.BackColor = Color.White
            E25.BackColor = Color.White
            E26.BackColor = Color.White
            E27.BackColor = Color.White
            E28.BackColor = Color.White

            ' The P row is cleared for text only, except P21, whose background is also reset after
            ' its text. P21 is the only P cell whose background any branch in this handler
            ' changes. The RadioButton10 branch tints it LightPink, so this whitening removes that
            ' tint when the user switches to this option.
            P1.Text = ""
            P2.Text = ""
            P3.Text = ""
            P4.Text = ""
            P5.Text = ""
            P6.Text = ""
            P7.Text = ""
            P8.Text = ""
            P9.Text = ""
            P10.Text = ""
            P11.Text = ""
            P12.Text = ""
            P13.Text = ""
            P14.Text = ""
            P15.Text = ""
            P16.Text = ""
            P17.Text = ""
            P18.Text = ""
            P19.Text = ""
            P20.Text = ""
            P21.Text = ""
            ' Resetting P21's tint in the middle of the text clears has the same effect as doing
            ' it before or after them, because each assignment touches a different property. It
            ' matches the RadioButton11, 9 and 13 branches, which also set P21 back to White.
            P21.BackColor = Color.White
            P22.Text = ""
            P23.Text = ""
            P24.Text = ""
            P25.Text = ""
            P26.Text = ""
            P27.Text = ""
            P28.Text = ""

            ' pre is cleared here and again below, then set to the protocol text at the end of the
            ' branch. posts ends empty in every branch.
            pre.Text = ""
            posts.Text = ""

            ' Every GA cell is reset as a trio: Tag "gray", the gray image and an empty GAD dose.
            ' In this handler a cell's Tag always names the colour of the image it is given, so a
            ' change to one should be matched by the other.
            GA1.Tag = "gray"
            ' The reset image is read from gray's Image property at click time, so every reset
            ' cell shows what gray holds when the button is clicked. The red marks below read
            ' red.Image the same way.
            GA1.Image = gray.Image
            GAD1.Text = ""
            GA2.Tag = "gray"
            GA2.Image = gray.Image
            GAD2.Text = ""
            GA3.Tag = "gray"
            GA3.Image = gray.Image
            GAD3.Text = ""
            GA4.Tag = "gray"
            GA4.Image = gray.Image
            GAD4.Text = ""
            GA5.Tag = "gray"
            GA5.Image = gray.Image
            GAD5.Text = ""
            GA6.Tag = "gray"
            GA6.Image = gray.Image
            GAD6.Text = ""
            GA7.Tag = "gray"
            GA7.Image = gray.Image
            GAD7.Text = ""
            GA8.Tag = "gray"
            GA8.Image = gray.Image
            GAD8.Text = ""
            GA9.Tag = "gray"
            GA9.Image = gray.Image
            GAD9.Text = ""
            GA10.Tag = "gray"
            GA10.Image = gray.Image
            GAD10.Text = ""
            GA11.Tag = "gray"
            GA11.Image = gray.Image
            GAD11.Text = ""
            GA12.Tag = "gray"
            GA12.Image = gray.Image
            GAD12.Text = ""
            GA13.Tag = "gray"
            GA13.Image = gray.Image
            GAD13.Text = ""
            GA14.Tag = "gray"
            GA14.Image = gray.Image
            GAD14.Text = ""
            GA15.Tag = "gray"
            GA15.Image = gray.Image
            GAD15.Text = ""
            GA16.Tag = "gray"
            GA16.Image = gray.Image
            GAD16.Text = ""
            GA17.Tag = "gray"
            GA17.Image = gray.Image
            GAD17.Text = ""
            GA18.Tag = "gray"
            GA18.Image = gray.Image
            GAD18.Text = ""
            GA19.Tag = "gray"
            GA19.Image = gray.Image
            GAD19.Text = ""
            GA20.Tag = "gray"
            GA20.Image = gray.Image
            GAD20.Text = ""
            GA21.Tag = "gray"
            GA21.Image = gray.Image
            GAD21.Text = ""
            GA22.Tag = "gray"
            GA22.Image = gray.Image
            GAD22.Text = ""
            GA23.Tag = "gray"
            GA23.Image = gray.Image
            GAD23.Text = ""
            GA24.Tag = "gray"
            GA24.Image = gray.Image
            GAD24.Text = ""
            GA25.Tag = "gray"
            GA25.Image = gray.Image
            GAD25.Text = ""
            GA26.Tag = "gray"
            GA26.Image = gray.Image
            GAD26.Text = ""
            GA27.Tag = "gray"
            GA27.Image = gray.Image
            GAD27.Text = ""
            GA28.Tag = "gray"
            GA28.Image = gray.Image
            ' The reset covers all 28 GA cells before any cell is marked. If the marking lines
            ' were moved above this block, the reset would overwrite them and the row would end
            ' fully gray with empty doses.
            GAD28.Text = ""


            ' The GAN row is reset the same way, with GAND as its dose text, even though this
            ' option marks no GAN cell. This way GAN marks left by an earlier selection do not
            ' remain.
            GAN1.Tag = "gray"
            ' Only the RadioButton13 branch ever turns GAN cells red, and only cells 24 to 26. So
            ' in this branch all 28 GAN cells finish gray with empty GAND text.
            GAN1.Image = gray.Image
            GAND1.Text = ""
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
            GAND2.Text = ""
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
            GAND3.Text = ""
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
            GAND4.Text = ""
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
            GAND5.Text = ""
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
            GAND6.Text = ""
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
            GAND7.Text = ""
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
            GAND8.Text = ""
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
            GAND9.Text = ""
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
            GAND10.Text = ""
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
            GAND11.Text = ""
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
            GAND12.Text = ""
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
            GAND13.Text = ""
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
            GAND14.Text = ""
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
            GAND15.Text = ""
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
            GAND16.Text = ""
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
            GAND17.Text = ""
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
            GAND18.Text = ""
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
            GAND19.Text = ""
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
            GAND20.Text = ""
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
            GAND21.Text = ""
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
            GAND22.Text = ""
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
            GAND23.Text = ""
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
            GAND24.Text = ""
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
            GAND25.Text = ""
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
            GAND26.Text = ""
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
            GAND27.Text = ""
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
            ' Both rows are now fully reset, with 56 gray cells and 56 empty dose texts. Every
            ' branch reaches this same state before it marks anything. That is why marks from one
            ' option never mix with another option's marks in the GA and GAN rows.
            GAND28.Text = ""

            pre.Text = ""
            posts.Text = ""
            ' Label128 gets the same "Fresh protocol" text in all five branches.
            Label128.Text = "Fresh protocol"


            ' Cells 21 to 28 get the 1mg dose and cells 1 to 13 get "?" as the dose. That makes 8
            ' + 13 = 21 GA cells red, while cells 14 to 20 stay gray from the reset above.
            GAD21.Text = "1mg"
            ' Trace for GA21: the reset left Tag "gray", the gray image and an empty GAD21. These
            ' lines replace all three, giving GAD21 "1mg", the red image and Tag "red". If any one
            ' of the three were dropped, the cell would be left half reset, for instance with a
            ' red image whose Tag still reads "gray".
            GA21.Image = red.Image
            GA21.Tag = "red"
            GAD22.Text = "1mg"
            GA22.Image = red.Image
            GA22.Tag = "red"
            GAD23.Text = "1mg"
            GA23.Image = red.Image
            GA23.Tag = "red"
            GAD24.Text = "1mg"
            GA24.Image = red.Image
            GA24.Tag = "red"
            GAD25.Text = "1mg"
            GA25.Image = red.Image
            GA25.Tag = "red"
            GAD26.Text = "1mg"
            GA26.Image = red.Image
            GA26.Tag = "red"
            GAD27.Text = "1mg"
            GA27.Image = red.Image
            GA27.Tag = "red"
            GAD28.Text = "1mg"
            GA28.Image = red.Image
            GA28.Tag = "red"

            ' The second run starts again at cell 1 and goes up to 13, giving those cells "?" in
            ' place of a dose. Across the row, the GAD texts end as 13 "?", 7 empty and 8 "1mg",
            ' which makes 28 in all.
            GAD1.Text = "?"
            GA1.Image = red.Image
            GA1.Tag = "red"
            GAD2.Text = "?"
            GA2.Image = red.Image
            GA2.Tag = "red"
            GAD3.Text = "?"
            GA3.Image = red.Image
            GA3.Tag = "red"
            GAD4.Text = "?"
            GA4.Image = red.Image
            GA4.Tag = "red"
            GAD5.Text = "?"
            GA5.Image = red.Image
            GA5.Tag = "red"
            GAD6.Text = "?"
            GA6.Image = red.Image
            GA6.Tag = "red"
            GAD7.Text = "?"
            GA7.Image = red.Image
            GA7.Tag = "red"
            GAD8.Text = "?"
            GA8.Image = red.Image
            GA8.Tag = "red"
            GAD9.Text = "?"
            GA9.Image = red.Image
            GA9.Tag = "red"
            GAD10.Text = "?"
            GA10.Image = red.Image
            GA10.Tag = "red"
            GAD11.Text = "?"
            GA11.Image = red.Image
            GA11.Tag = "red"
            GAD12.Text = "?"
            GA12.Image = red.Image
            GA12.Tag = "red"
            GAD13.Text = "?"
            GA13.Image = red.Image
            GA13.Tag = "red"
            ' E1 is flagged with "?" on a pink background. The RadioButton11 and RadioButton10
            ' branches set the same flag; the RadioButton9 and RadioButton13 branches do not.
            E1.Text = "?"
            ' LightPink is the only non-white background this handler gives any E cell, and only
            ' E1 receives it. The row was whitened earlier in this branch, so E1 is the single
            ' tinted E cell after this option runs.
            E1.BackColor = Color.LightPink
            ' pre is written last in this branch, and nothing later in the handler touches it
            ' unless another option is also checked. This is therefore the text pre holds when the
            ' confirmation appears.
            pre.Text = "Start by GnRH agonist on day 21"

        End If

        ' Marks the same GA cells and doses as the RadioButton12 branch (21–28 at 1mg, 1–13 as
        ' "?") and sets the same E1 flag. Only the pre text differs, and E1–E28 and P1–P28 are not
        ' cleared first; only P21's tint is.
        If RadioButton11.Checked = True Then

            ' This GA reset is identical, line for line, to the one in the RadioButton12 branch.
            ' There are five copies in all, one per branch. Any change to how a reset cell looks
            ' must be made in every copy, or the options will leave the row in different states.
            GA1.Tag = "gray"
            GA1.Image = gray.Image
            GAD1.Text = ""
            GA2.Tag = "gray"
            GA2.Image = gray.Image
            GAD2.Text = ""
            GA3.Tag = "gray"
            GA3.Image = gray.Image
            GAD3.Text = ""
            GA4.Tag = "gray"
            GA4.Image = gray.Image
            GAD4.Text = ""
            GA5.Tag = "gray"
            GA5.Image = gray.Image
            GAD5.Text = ""
            GA6.Tag = "gray"
            GA6.Image = gray.Image
            GAD6.Text = ""
            GA7.Tag = "gray"
            GA7.Image = gray.Image
            GAD7.Text = ""
            GA8.Tag = "gray"
            GA8.Image = gray.Image
            GAD8.Text = ""
            GA9.Tag = "gray"
            GA9.Image = gray.Image
            GAD9.Text = ""
            GA10.Tag = "gray"
            GA10.Image = gray.Image
            GAD10.Text = ""
            GA11.Tag = "gray"
            GA11.Image = gray.Image
            GAD11.Text = ""
            GA12.Tag = "gray"
            GA12.Image = gray.Image
            GAD12.Text = ""
            GA13.Tag = "gray"
            GA13.Image = gray.Image
            GAD13.Text = ""
            GA14.Tag = "gray"
            GA14.Image = gray.Image
            GAD14.Text = ""
            GA15.Tag = "gray"
            GA15.Image = gray.Image
            GAD15.Text = ""
            GA16.Tag = "gray"
            GA16.Image = gray.Image
            GAD16.Text = ""
            GA17.Tag = "gray"
            GA17.Image = gray.Image
            GAD17.Text = ""
            GA18.Tag = "gray"
            GA18.Image = gray.Image
            GAD18.Text = ""
            GA19.Tag = "gray"
            GA19.Image = gray.Image
            GAD19.Text = ""
            GA20.Tag = "gray"
            GA20.Image = gray.Image
            GAD20.Text = ""
            GA21.Tag = "gray"
            GA21.Image = gray.Image
            GAD21.Text = ""
            GA22.Tag = "gray"
            GA22.Image = gray.Image
            GAD22.Text = ""
            GA23.Tag = "gray"
            GA23.Image = gray.Image
            GAD23.Text = ""
            GA24.Tag = "gray"
            GA24.Image = gray.Image
            GAD24.Text = ""
            GA25.Tag = "gray"
            GA25.Image = gray.Image
            GAD25.Text = ""
            GA26.Tag = "gray"
            GA26.Image = gray.Image
            GAD26.Text = ""
            GA27.Tag = "gray"
            GA27.Image = gray.Image
            GAD27.Text = ""
            GA28.Tag = "gray"
            GA28.Image = gray.Image
            GAD28.Text = ""


            ' The GAN reset is repeated in full here. This branch marks no GAN cell, so the
            ' reset's only effect on that row is to clear the three red "250" cells the
            ' RadioButton13 branch may have left.
            GAN1.Tag = "gray"
            GAN1.Image = gray.Image
            GAND1.Text = ""
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
            GAND2.Text = ""
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
            GAND3.Text = ""
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
            GAND4.Text = ""
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
            GAND5.Text = ""
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
            GAND6.Text = ""
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
            GAND7.Text = ""
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
            GAND8.Text = ""
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
            GAND9.Text = ""
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
            GAND10.Text = ""
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
            GAND11.Text = ""
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
            GAND12.Text = ""
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
            GAND13.Text = ""
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
            GAND14.Text = ""
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
            GAND15.Text = ""
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
            GAND16.Text = ""
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
            GAND17.Text = ""
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
            GAND18.Text = ""
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
            GAND19.Text = ""
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
            GAND20.Text = ""
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
            GAND21.Text = ""
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
            GAND22.Text = ""
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
            GAND23.Text = ""
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
            GAND24.Text = ""
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
            GAND25.Text = ""
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
            GAND26.Text = ""
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
            GAND27.Text = ""
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
            GAND28.Text = ""

            pre.Text = ""
            posts.Text = ""
            Label128.Text = "Fresh protocol"
            ' pre is set here, before the marking, while the RadioButton12 branch sets it at the
            ' end. The marking lines below never touch pre, posts or Label128, so either position
            ' gives the same final text.
            pre.Text = "COCs for 25 days. Start GnRH on day 21"


            ' Images and dose text are set in this pass, and the matching "red" Tags only after
            ' cell 13. Nothing runs between the two passes, so the cells end in the same state as
            ' in the RadioButton12 branch. A cell added here needs its own Tag line further down
            ' as well.
            GAD21.Text = "1mg"
            GA21.Image = red.Image


            GAD22.Text = "1mg"
            GA22.Image = red.Image


            GAD23.Text = "1mg"
            GA23.Image = red.Image


            GAD24.Text = "1mg"
            GA24.Image = red.Image

            GAD25.Text = "1mg"
            GA25.Image = red.Image

            GAD26.Text = "1mg"
            GA26.Image = red.Image

            GAD27.Text = "1mg"
            GA27.Image = red.Image

            GAD28.Text = "1mg"
            GA28.Image = red.Image

            ' The "?" run for cells 1 to 13 mirrors the RadioButton12 branch. A change to this
            ' range must be made here, in the Tag list below, and in that branch, or the two
            ' options will no longer mark the same cells.
            GAD1.Text = "?"
            GA1.Image = red.Image

            GAD2.Text = "?"
            GA2.Image = red.Image

            GAD3.Text = "?"
            GA3.Image = red.Image

            GAD4.Text = "?"
            GA4.Image = red.Image

            GAD5.Text = "?"
            GA5.Image = red.Image

            GAD6.Text = "?"
            GA6.Image = red.Image

            GAD7.Text = "?"
            GA7.Image = red.Image

            GAD8.Text = "?"
            GA8.Image = red.Image

            GAD9.Text = "?"
            GA9.Image = red.Image

            GAD10.Text = "?"
            GA10.Image = red.Image

            GAD11.Text = "?"
            GA11.Image = red.Image

            GAD12.Text = "?"
            GA12.Image = red.Image

            GAD13.Text = "?"
            GA13.Image = red.Image

            ' These 21 Tags match the 21 images set to red above, cells 21–28 and then 1–13.
            GA21.Tag = "red"
            GA22.Tag = "red"
            GA23.Tag = "red"
            GA24.Tag = "red"
            GA25.Tag = "red"
            GA26.Tag = "red"
            GA27.Tag = "red"
            GA28.Tag = "red"
            ' The Tag list switches from cell 28 back to cell 1 here, in the same order as the
            ' image pass. The order itself has no effect, but keeping the lists parallel makes it
            ' easy to check that each red image has a red Tag.
            GA1.Tag = "red"
            GA2.Tag = "red"
            GA3.Tag = "red"
            GA4.Tag = "red"
            GA5.Tag = "red"
            GA6.Tag = "red"
            GA7.Tag = "red"
            GA8.Tag = "red"
            GA9.Tag = "red"
            GA10.Tag = "red"
            GA11.Tag = "red"
            GA12.Tag = "red"
            GA13.Tag = "red"

            ' E1's "?" text and pink tint are written regardless of what E1 held before. If an
            ' earlier click already flagged it, the result is the same, so repeated clicks leave
            ' one flag, not a doubled one.
            E1.Text = "?"
            E1.BackColor = Color.LightPink
            ' Whitening P21 removes the LightPink the RadioButton10 branch puts on it. Without
            ' this line, switching from that option to this one would leave a pink P21. P21's text
            ' is left as it was.
            P21.BackColor = Color.White

        End If

        ' This option marks no GA or GAN cell after the reset. It only tints P21 and flags E1, and
        ' the pre text names a check on day 21.
        If RadioButton10.Checked = True Then

            ' This is the same 28-cell GA reset as in the other branches. This option marks no GA
            ' cell afterwards, so its effect on the GA row is only to wipe red marks left by a
            ' previous selection, such as the 21 red cells from the RadioButton12 or RadioButton11
            ' branch.
            GA1.Tag = "gray"
            GA1.Image = gray.Image
            GAD1.Text = ""
            GA2.Tag = "gray"
            GA2.Image = gray.Image
            GAD2.Text = ""
            GA3.Tag = "gray"
            GA3.Image = gray.Image
            GAD3.Text = ""
            GA4.Tag = "gray"
            GA4.Image = gray.Image
            GAD4.Text = ""
            GA5.Tag = "gray"
            GA5.Image = gray.Image
            GAD5.Text = ""
            GA6.Tag = "gray"
            GA6.Image = gray.Image
            GAD6.Text = ""
            GA7.Tag = "gray"
            GA7.Image = gray.Image
            GAD7.Text = ""
            GA8.Tag = "gray"
            GA8.Image = gray.Image
            GAD8.Text = ""
            GA9.Tag = "gray"
            GA9.Image = gray.Image
            GAD9.Text = ""
            GA10.Tag = "gray"
            GA10.Image = gray.Image
            GAD10.Text = ""
            GA11.Tag = "gray"
            GA11.Image = gray.Image
            GAD11.Text = ""
            GA12.Tag = "gray"
            GA12.Image = gray.Image
            GAD12.Text = ""
            GA13.Tag = "gray"
            GA13.Image = gray.Image
            GAD13.Text = ""
            GA14.Tag = "gray"
            GA14.Image = gray.Image
            GAD14.Text = ""
            GA15.Tag = "gray"
            GA15.Image = gray.Image
            GAD15.Text = ""
            GA16.Tag = "gray"
            GA16.Image = gray.Image
            GAD16.Text = ""
            GA17.Tag = "gray"
            GA17.Image = gray.Image
            GAD17.Text = ""
            GA18.Tag = "gray"
            GA18.Image = gray.Image
            GAD18.Text = ""
            GA19.Tag = "gray"
            GA19.Image = gray.Image
            GAD19.Text = ""
            GA20.Tag = "gray"
            GA20.Image = gray.Image
            GAD20.Text = ""
            GA21.Tag = "gray"
            GA21.Image = gray.Image
            GAD21.Text = ""
            GA22.Tag = "gray"
            GA22.Image = gray.Image
            GAD22.Text = ""
            GA23.Tag = "gray"
            GA23.Image = gray.Image
            GAD23.Text = ""
            GA24.Tag = "gray"
            GA24.Image = gray.Image
            GAD24.Text = ""
            GA25.Tag = "gray"
            GA25.Image = gray.Image
            GAD25.Text = ""
            GA26.Tag = "gray"
            GA26.Image = gray.Image
            GAD26.Text = ""
            GA27.Tag = "gray"
            GA27.Image = gray.Image
            GAD27.Text = ""
            GA28.Tag = "gray"
            GA28.Image = gray.Image
            GAD28.Text = ""


            ' The GAN reset erases any "250" doses on GAN24 to GAN26 from the RadioButton13 branch
            ' and does not replace them.
            GAN1.Tag = "gray"
            GAN1.Image = gray.Image
            GAND1.Text = ""
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
            GAND2.Text = ""
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
            GAND3.Text = ""
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
            GAND4.Text = ""
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
            GAND5.Text = ""
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
            GAND6.Text = ""
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
            GAND7.Text = ""
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
            GAND8.Text = ""
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
            GAND9.Text = ""
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
            GAND10.Text = ""
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
            GAND11.Text = ""
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
            GAND12.Text = ""
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
            GAND13.Text = ""
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
            GAND14.Text = ""
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
            GAND15.Text = ""
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
            GAND16.Text = ""
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
            GAND17.Text = ""
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
            GAND18.Text = ""
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
            GAND19.Text = ""
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
            GAND20.Text = ""
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
            GAND21.Text = ""
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
            GAND22.Text = ""
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
            GAND23.Text = ""
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
            GAND24.Text = ""
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
            GAND25.Text = ""
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
            GAND26.Text = ""
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
            GAND27.Text = ""
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
            GAND28.Text = ""

            pre.Text = ""
            posts.Text = ""
            Label128.Text = "Fresh protocol"
            ' This is the only line in the handler that tints P21 pink. Each of the other four
            ' branches sets P21 back to White, so this tint lasts only until a different option is
            ' applied.
            P21.BackColor = Color.LightPink

            ' Together with the P21 tint above, this option leaves two LightPink cells, E1 and
            ' P21. The RadioButton12 and 11 branches leave only E1 tinted.
            E1.Text = "?"
            E1.BackColor = Color.LightPink
            ' E2 to E28 and the P row text are not cleared in this branch. Any text those cells
            ' held before the click stays next to this instruction.
            pre.Text = "Start by checking serum progesterone day 21"
        End If

        ' This option changes no calendar cell beyond the GA and GAN reset and clearing the E1 flag
        ' and P21 tint, and E1 is not flagged. The instruction is carried entirely by the pre text.
        If RadioButton9.Checked = True Then

            ' Trace after a RadioButton12 click: GA1 to GA13 read "?" and GA21 to GA28 read "1mg".
            ' This reset turns all 21 of those cells back to gray with empty GAD text, and nothing
            ' later in this branch marks them again.
            GA1.Tag = "gray"
            GA1.Image = gray.Image
            GAD1.Text = ""
            GA2.Tag = "gray"
            GA2.Image = gray.Image
            GAD2.Text = ""
            GA3.Tag = "gray"
            GA3.Image = gray.Image
            GAD3.Text = ""
            GA4.Tag = "gray"
            GA4.Image = gray.Image
            GAD4.Text = ""
            GA5.Tag = "gray"
            GA5.Image = gray.Image
            GAD5.Text = ""
            GA6.Tag = "gray"
            GA6.Image = gray.Image
            GAD6.Text = ""
            GA7.Tag = "gray"
            GA7.Image = gray.Image
            GAD7.Text = ""
            GA8.Tag = "gray"
            GA8.Image = gray.Image
            GAD8.Text = ""
            GA9.Tag = "gray"
            GA9.Image = gray.Image
            GAD9.Text = ""
            GA10.Tag = "gray"
            GA10.Image = gray.Image
            GAD10.Text = ""
            GA11.Tag = "gray"
            GA11.Image = gray.Image
            GAD11.Text = ""
            GA12.Tag = "gray"
            GA12.Image = gray.Image
            GAD12.Text = ""
            GA13.Tag = "gray"
            GA13.Image = gray.Image
            GAD13.Text = ""
            GA14.Tag = "gray"
            GA14.Image = gray.Image
            GAD14.Text = ""
            GA15.Tag = "gray"
            GA15.Image = gray.Image
            GAD15.Text = ""
            GA16.Tag = "gray"
            GA16.Image = gray.Image
            GAD16.Text = ""
            GA17.Tag = "gray"
            GA17.Image = gray.Image
            GAD17.Text = ""
            GA18.Tag = "gray"
            GA18.Image = gray.Image
            GAD18.Text = ""
            GA19.Tag = "gray"
            GA19.Image = gray.Image
            GAD19.Text = ""
            GA20.Tag = "gray"
            GA20.Image = gray.Image
            GAD20.Text = ""
            GA21.Tag = "gray"
            GA21.Image = gray.Image
            GAD21.Text = ""
            GA22.Tag = "gray"
            GA22.Image = gray.Image
            GAD22.Text = ""
            GA23.Tag = "gray"
            GA23.Image = gray.Image
            GAD23.Text = ""
            GA24.Tag = "gray"
            GA24.Image = gray.Image
            GAD24.Text = ""
            GA25.Tag = "gray"
            GA25.Image = gray.Image
            GAD25.Text = ""
            GA26.Tag = "gray"
            GA26.Image = gray.Image
            GAD26.Text = ""
            GA27.Tag = "gray"
            GA27.Image = gray.Image
            GAD27.Text = ""
            GA28.Tag = "gray"
            GA28.Image = gray.Image
            GAD28.Text = ""


            ' The GAN row is reset like the others. No GAN cell is given a dose in this branch, so
            ' all 28 end gray and empty.
            GAN1.Tag = "gray"
            GAN1.Image = gray.Image
            GAND1.Text = ""
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
            GAND2.Text = ""
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
            GAND3.Text = ""
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
            GAND4.Text = ""
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
            GAND5.Text = ""
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
            GAND6.Text = ""
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
            GAND7.Text = ""
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
            GAND8.Text = ""
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
            GAND9.Text = ""
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
            GAND10.Text = ""
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
            GAND11.Text = ""
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
            GAND12.Text = ""
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
            GAND13.Text = ""
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
            GAND14.Text = ""
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
            GAND15.Text = ""
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
            GAND16.Text = ""
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
            GAND17.Text = ""
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
            GAND18.Text = ""
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
            GAND19.Text = ""
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
            GAND20.Text = ""
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
            GAND21.Text = ""
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
            GAND22.Text = ""
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
            GAND23.Text = ""
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
            GAND24.Text = ""
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
            GAND25.Text = ""
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
            GAND26.Text = ""
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
            GAND27.Text = ""
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
            GAND28.Text = ""

            pre.Text = ""
            posts.Text = ""
            Label128.Text = "Fresh protocol"
            ' Clearing E1's text and setting it back to White undoes the "?" flag set by the
            ' RadioButton12, 11 or 10 branch. Only E1 is cleared, and E2 to E28 keep whatever they
            ' held.
            E1.Text = ""
            E1.BackColor = Color.White
            ' P21's background is reset to White, removing the pink the RadioButton10 branch gives
            ' it. P21's text is not touched.
            P21.BackColor = Color.White
            ' vbCrLf splits the instruction onto two lines in pre.
            pre.Text = "COCs for 21 days - perform ultrasound at day 14 of COCs and 1 week " & vbCrLf & "before IVF stimulation to confirm ovarian downregulation"

        End If


        ' Marks three GAN cells, 24 to 26, each with "250" as its GAND text. That is 3 cells for
        ' the 3 days of antagonist named in the pre text. No GA cell is marked in this branch.
        If RadioButton13.Checked = True Then

            ' This is the fifth copy of the GA reset. This branch marks no GA cell, so the GA row
            ' ends fully gray with empty doses, as in the RadioButton10 and 9 branches.
            GA1.Tag = "gray"
            GA1.Image = gray.Image
            GAD1.Text = ""
            GA2.Tag = "gray"
            GA2.Image = gray.Image
            GAD2.Text = ""
            GA3.Tag = "gray"
            GA3.Image = gray.Image
            GAD3.Text = ""
            GA4.Tag = "gray"
            GA4.Image = gray.Image
            GAD4.Text = ""
            GA5.Tag = "gray"
            GA5.Image = gray.Image
            GAD5.Text = ""
            GA6.Tag = "gray"
            GA6.Image = gray.Image
            GAD6.Text = ""
            GA7.Tag = "gray"
            GA7.Image = gray.Image
            GAD7.Text = ""
            GA8.Tag = "gray"
            GA8.Image = gray.Image
            GAD8.Text = ""
            GA9.Tag = "gray"
            GA9.Image = gray.Image
            GAD9.Text = ""
            GA10.Tag = "gray"
            GA10.Image = gray.Image
            GAD10.Text = ""
            GA11.Tag = "gray"
            GA11.Image = gray.Image
            GAD11.Text = ""
            GA12.Tag = "gray"
            GA12.Image = gray.Image
            GAD12.Text = ""
            GA13.Tag = "gray"
            GA13.Image = gray.Image
            GAD13.Text = ""
            GA14.Tag = "gray"
            GA14.Image = gray.Image
            GAD14.Text = ""
            GA15.Tag = "gray"
            GA15.Image = gray.Image
            GAD15.Text = ""
            GA16.Tag = "gray"
            GA16.Image = gray.Image
            GAD16.Text = ""
            GA17.Tag = "gray"
            GA17.Image = gray.Image
            GAD17.Text = ""
            GA18.Tag = "gray"
            GA18.Image = gray.Image
            GAD18.Text = ""
            GA19.Tag = "gray"
            GA19.Image = gray.Image
            GAD19.Text = ""
            GA20.Tag = "gray"
            GA20.Image = gray.Image
            GAD20.Text = ""
            GA21.Tag = "gray"
            GA21.Image = gray.Image
            GAD21.Text = ""
            GA22.Tag = "gray"
            GA22.Image = gray.Image
            GAD22.Text = ""
            GA23.Tag = "gray"
            GA23.Image = gray.Image
            GAD23.Text = ""
            GA24.Tag = "gray"
            GA24.Image = gray.Image
            GAD24.Text = ""
            GA25.Tag = "gray"
            GA25.Image = gray.Image
            GAD25.Text = ""
            GA26.Tag = "gray"
            GA26.Image = gray.Image
            GAD26.Text = ""
            GA27.Tag = "gray"
            GA27.Image = gray.Image
            GAD27.Text = ""
            GA28.Tag = "gray"
            GA28.Image = gray.Image
            GAD28.Text = ""


            ' The GAN row must be reset before GAN24 to GAN26 are marked below. In the reverse
            ' order the reset would overwrite the three red cells and this option would show no
            ' GAN marks.
            GAN1.Tag = "gray"
            GAN1.Image = gray.Image
            GAND1.Text = ""
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
            GAND2.Text = ""
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
            GAND3.Text = ""
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
            GAND4.Text = ""
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
            GAND5.Text = ""
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
            GAND6.Text = ""
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
            GAND7.Text = ""
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
            GAND8.Text = ""
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
            GAND9.Text = ""
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
            GAND10.Text = ""
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
            GAND11.Text = ""
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
            GAND12.Text = ""
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
            GAND13.Text = ""
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
            GAND14.Text = ""
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
            GAND15.Text = ""
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
            GAND16.Text = ""
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
            GAND17.Text = ""
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
            GAND18.Text = ""
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
            GAND19.Text = ""
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
            GAND20.Text = ""
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
            GAND21.Text = ""
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
            GAND22.Text = ""
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
            GAND23.Text = ""
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
            GAND24.Text = ""
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
            GAND25.Text = ""
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
            GAND26.Text = ""
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
            GAND27.Text = ""
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
            GAND28.Text = ""

            pre.Text = ""
            posts.Text = ""
            Label128.Text = "Fresh protocol"
            ' E1 and P21 are cleared the same way as in the RadioButton9 branch. E1 and P21 are
            ' the only E and P cells this handler tints, so after this option no E or P cell keeps
            ' a tint set here.
            E1.Text = ""
            E1.BackColor = Color.White
            P21.BackColor = Color.White

            ' Trace for GAN24: the reset above left Tag "gray", the gray image and an empty
            ' GAND24. These lines give it the red image, "250" and Tag "red". GAN25 and GAN26
            ' follow the same pattern, while GAN1 to GAN23 and GAN27 to GAN28 stay gray.
            GAN24.Image = red.Image
            ' The dose is the plain string "250" with no unit, while the GA row uses "1mg". These
            ' are literal texts, so any unit shown must be part of the literal itself.
            GAND24.Text = "250"
            GAN24.Tag = "red"
            GAN25.Image = red.Image
            GAND25.Text = "250"
            GAN25.Tag = "red"
            GAN26.Image = red.Image
            GAND26.Text = "250"
            GAN26.Tag = "red"

            ' The text is joined with & from two literals around vbCrLf, and the first literal
            ' ends in a space. RadioButton13 is the last check in the handler, so whenever it is
            ' checked this text is what pre keeps, even if earlier options also ran.
            pre.Text = "Start by GnRH antagonist for 3 days. " & vbCrLf & "Choose a stimulation protocol 6 days after starting GnRH antagonist"

        End If

        ' This sits outside every If, so it runs after all five checks on every click, whichever
        ' branch ran.
        MsgBox("Protocol is successfully added to patient calendar")

    End Sub

End Class
