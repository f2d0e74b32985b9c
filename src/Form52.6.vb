' Turns each GAN and HMG control on this form into a three-state toggle that moves one step per
' click. A handler keeps the control's current state as a word in its Tag and shows that state by
' taking the Image of the matching red, green or gray control, so those three controls are the
' image source for every toggle. The cycle runs from gray to red, from red to green, and from
' green back to gray, and each step rewrites the Image and the Tag together so they stay in step.
' No handler reads another toggle's state. Each handler runs only through its Handles clause, when
' its own control is clicked.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves GAN5 one step. Traced from a Tag of "gray": the first check matches and sets red's
    ''' Image and the Tag "red". A second click takes the second branch to "green", and a third
    ''' click returns to "gray". Three clicks therefore bring the control back to where it began.
    ''' </summary>
    Private Sub GAN5_Click(sender As Object, e As EventArgs) Handles GAN5.Click
        ' The Tag is the only record of state, and the Image is never inspected. If code changed
        ' one without the other, the next click would still pick its step from the Tag alone.
        If GAN5.Tag = "gray" Then
            GAN5.Image = red.Image
            GAN5.Tag = "red"
            ' Leaving here matters because the checks run in sequence. Without it, the freshly
            ' written "red" would match the next check and "green" the one after. A single click
            ' would then run gray, red, green, gray and end where it started with no visible
            ' change.
            Exit Sub
        End If
        ' This check is reached only when the Tag was not "gray", because the gray branch exits
        ' before this test.
        If GAN5.Tag = "red" Then
            GAN5.Image = green.Image
            GAN5.Tag = "green"
            Exit Sub
        End If
        ' This is the last of the three states, and the order of the checks follows the order of
        ' the cycle. If the Tag holds none of the three words, no branch matches and the click
        ' leaves both the Tag and the Image as they were. The cycle therefore only starts once the
        ' Tag holds one of these words.
        If GAN5.Tag = "green" Then
            GAN5.Image = gray.Image
            GAN5.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' GAN6 runs the same gray, red, green cycle as GAN5, and only the control it reads and writes
    ''' differs. Any change to the cycle has to be repeated in every handler in this file for the
    ''' toggles to keep behaving alike.
    ''' </summary>
    Private Sub GAN6_Click(sender As Object, e As EventArgs) Handles GAN6.Click
        If GAN6.Tag = "gray" Then
            GAN6.Image = red.Image
            GAN6.Tag = "red"
            Exit Sub
        End If
        If GAN6.Tag = "red" Then
            GAN6.Image = green.Image
            GAN6.Tag = "green"
            Exit Sub
        End If
        If GAN6.Tag = "green" Then
            GAN6.Image = gray.Image
            GAN6.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Traced from a Tag of "green": the gray and red checks fail, and the third check sets gray's
    ''' Image and the Tag "gray". The next click then starts the cycle over at red.
    ''' </summary>
    Private Sub GAN7_Click(sender As Object, e As EventArgs) Handles GAN7.Click
        If GAN7.Tag = "gray" Then
            GAN7.Image = red.Image
            GAN7.Tag = "red"
            Exit Sub
        End If
        If GAN7.Tag = "red" Then
            GAN7.Image = green.Image
            GAN7.Tag = "green"
            Exit Sub
        End If
        If GAN7.Tag = "green" Then
            GAN7.Image = gray.Image
            GAN7.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The handler names GAN8 directly instead of using sender. The control it changes is fixed by
    ''' this code, not by whichever control raised the event. If the handler were attached to
    ''' another control's Click as well, clicking that control would still move GAN8.
    ''' </summary>
    Private Sub GAN8_Click(sender As Object, e As EventArgs) Handles GAN8.Click
        If GAN8.Tag = "gray" Then
            GAN8.Image = red.Image
            GAN8.Tag = "red"
            Exit Sub
        End If
        If GAN8.Tag = "red" Then
            GAN8.Image = green.Image
            GAN8.Tag = "green"
            Exit Sub
        End If
        If GAN8.Tag = "green" Then
            GAN8.Image = gray.Image
            GAN8.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Traced from a Tag of "red": the first check fails, and the second sets green's Image and the
    ''' Tag "green" before exiting. The green check is therefore never reached on this click.
    ''' </summary>
    Private Sub GAN9_Click(sender As Object, e As EventArgs) Handles GAN9.Click
        If GAN9.Tag = "gray" Then
            GAN9.Image = red.Image
            GAN9.Tag = "red"
            Exit Sub
        End If
        If GAN9.Tag = "red" Then
            GAN9.Image = green.Image
            GAN9.Tag = "green"
            Exit Sub
        End If
        If GAN9.Tag = "green" Then
            GAN9.Image = gray.Image
            GAN9.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN10_Click(sender As Object, e As EventArgs) Handles GAN10.Click
        If GAN10.Tag = "gray" Then
            GAN10.Image = red.Image
            GAN10.Tag = "red"
            Exit Sub
        End If
        If GAN10.Tag = "red" Then
            GAN10.Image = green.Image
            GAN10.Tag = "green"
            Exit Sub
        End If
        If GAN10.Tag = "green" Then
            GAN10.Image = gray.Image
            GAN10.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The red, green and gray controls are read on every click. If one of them has no image
    ''' loaded, GAN11 shows no image at that step, while its Tag still advances normally.
    ''' </summary>
    Private Sub GAN11_Click(sender As Object, e As EventArgs) Handles GAN11.Click
        If GAN11.Tag = "gray" Then
            GAN11.Image = red.Image
            GAN11.Tag = "red"
            Exit Sub
        End If
        If GAN11.Tag = "red" Then
            GAN11.Image = green.Image
            GAN11.Tag = "green"
            Exit Sub
        End If
        If GAN11.Tag = "green" Then
            GAN11.Image = gray.Image
            GAN11.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN12_Click(sender As Object, e As EventArgs) Handles GAN12.Click
        If GAN12.Tag = "gray" Then
            GAN12.Image = red.Image
            GAN12.Tag = "red"
            Exit Sub
        End If
        If GAN12.Tag = "red" Then
            GAN12.Image = green.Image
            GAN12.Tag = "green"
            Exit Sub
        End If
        If GAN12.Tag = "green" Then
            GAN12.Image = gray.Image
            GAN12.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clicking GAN13 touches only GAN13's own Tag and Image. Any number of toggles can therefore
    ''' sit at different steps at the same time, and clicking one never disturbs another.
    ''' </summary>
    Private Sub GAN13_Click(sender As Object, e As EventArgs) Handles GAN13.Click
        If GAN13.Tag = "gray" Then
            GAN13.Image = red.Image
            GAN13.Tag = "red"
            Exit Sub
        End If
        If GAN13.Tag = "red" Then
            GAN13.Image = green.Image
            GAN13.Tag = "green"
            Exit Sub
        End If
        If GAN13.Tag = "green" Then
            GAN13.Image = gray.Image
            GAN13.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN14_Click(sender As Object, e As EventArgs) Handles GAN14.Click
        If GAN14.Tag = "gray" Then
            GAN14.Image = red.Image
            GAN14.Tag = "red"
            Exit Sub
        End If
        If GAN14.Tag = "red" Then
            GAN14.Image = green.Image
            GAN14.Tag = "green"
            Exit Sub
        End If
        If GAN14.Tag = "green" Then
            GAN14.Image = gray.Image
            GAN14.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN15_Click(sender As Object, e As EventArgs) Handles GAN15.Click
        If GAN15.Tag = "gray" Then
            GAN15.Image = red.Image
            GAN15.Tag = "red"
            Exit Sub
        End If
        If GAN15.Tag = "red" Then
            GAN15.Image = green.Image
            GAN15.Tag = "green"
            Exit Sub
        End If
        If GAN15.Tag = "green" Then
            GAN15.Image = gray.Image
            GAN15.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The step reached depends only on the start and the number of clicks taken modulo three.
    ''' Starting from "gray", seven clicks leave GAN16 at "red", since 7 mod 3 is 1, one step past
    ''' gray.
    ''' </summary>
    Private Sub GAN16_Click(sender As Object, e As EventArgs) Handles GAN16.Click
        If GAN16.Tag = "gray" Then
            GAN16.Image = red.Image
            GAN16.Tag = "red"
            Exit Sub
        End If
        If GAN16.Tag = "red" Then
            GAN16.Image = green.Image
            GAN16.Tag = "green"
            Exit Sub
        End If
        If GAN16.Tag = "green" Then
            GAN16.Image = gray.Image
            GAN16.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN17_Click(sender As Object, e As EventArgs) Handles GAN17.Click
        If GAN17.Tag = "gray" Then
            GAN17.Image = red.Image
            GAN17.Tag = "red"
            Exit Sub
        End If
        If GAN17.Tag = "red" Then
            GAN17.Image = green.Image
            GAN17.Tag = "green"
            Exit Sub
        End If
        If GAN17.Tag = "green" Then
            GAN17.Image = gray.Image
            GAN17.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN18_Click(sender As Object, e As EventArgs) Handles GAN18.Click
        If GAN18.Tag = "gray" Then
            GAN18.Image = red.Image
            GAN18.Tag = "red"
            Exit Sub
        End If
        If GAN18.Tag = "red" Then
            GAN18.Image = green.Image
            GAN18.Tag = "green"
            Exit Sub
        End If
        If GAN18.Tag = "green" Then
            GAN18.Image = gray.Image
            GAN18.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Tag is typed as Object, and comparing it with a string literal uses late binding. This file
    ''' compiles only with Option Strict Off, because Option Strict On rejects an Object operand for
    ''' the = operator.
    ''' </summary>
    Private Sub GAN19_Click(sender As Object, e As EventArgs) Handles GAN19.Click
        If GAN19.Tag = "gray" Then
            GAN19.Image = red.Image
            GAN19.Tag = "red"
            Exit Sub
        End If
        If GAN19.Tag = "red" Then
            GAN19.Image = green.Image
            GAN19.Tag = "green"
            Exit Sub
        End If
        If GAN19.Tag = "green" Then
            GAN19.Image = gray.Image
            GAN19.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN20_Click(sender As Object, e As EventArgs) Handles GAN20.Click
        If GAN20.Tag = "gray" Then
            GAN20.Image = red.Image
            GAN20.Tag = "red"
            Exit Sub
        End If
        If GAN20.Tag = "red" Then
            GAN20.Image = green.Image
            GAN20.Tag = "green"
            Exit Sub
        End If
        If GAN20.Tag = "green" Then
            GAN20.Image = gray.Image
            GAN20.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to TabPage5's Click event but has no body. Clicking that page runs no
    ''' code and changes no toggle's state.
    ''' </summary>
    Private Sub TabPage5_Click(sender As Object, e As EventArgs) Handles TabPage5.Click

    End Sub

    ''' <summary>
    ''' Each check reads GAN21.Tag again rather than a saved copy. That is why the Exit Sub in each
    ''' branch is needed to stop a value written in one branch from matching the next.
    ''' </summary>
    Private Sub GAN21_Click(sender As Object, e As EventArgs) Handles GAN21.Click
        If GAN21.Tag = "gray" Then
            GAN21.Image = red.Image
            GAN21.Tag = "red"
            Exit Sub
        End If
        If GAN21.Tag = "red" Then
            GAN21.Image = green.Image
            GAN21.Tag = "green"
            Exit Sub
        End If
        If GAN21.Tag = "green" Then
            GAN21.Image = gray.Image
            GAN21.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN22_Click(sender As Object, e As EventArgs) Handles GAN22.Click
        If GAN22.Tag = "gray" Then
            GAN22.Image = red.Image
            GAN22.Tag = "red"
            Exit Sub
        End If
        If GAN22.Tag = "red" Then
            GAN22.Image = green.Image
            GAN22.Tag = "green"
            Exit Sub
        End If
        If GAN22.Tag = "green" Then
            GAN22.Image = gray.Image
            GAN22.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The three Tag words match the three source control names by explicit branches only. No
    ''' string is turned into a control. Renaming the red, green or gray controls means editing each
    ''' branch that uses them, while the Tag words can stay as they are.
    ''' </summary>
    Private Sub GAN23_Click(sender As Object, e As EventArgs) Handles GAN23.Click
        If GAN23.Tag = "gray" Then
            GAN23.Image = red.Image
            GAN23.Tag = "red"
            Exit Sub
        End If
        If GAN23.Tag = "red" Then
            GAN23.Image = green.Image
            GAN23.Tag = "green"
            Exit Sub
        End If
        If GAN23.Tag = "green" Then
            GAN23.Image = gray.Image
            GAN23.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click events one after another on the form's thread. Two quick clicks
    ''' on GAN24 therefore advance it two whole steps, never just one and never a half step.
    ''' </summary>
    Private Sub GAN24_Click(sender As Object, e As EventArgs) Handles GAN24.Click
        If GAN24.Tag = "gray" Then
            GAN24.Image = red.Image
            GAN24.Tag = "red"
            Exit Sub
        End If
        If GAN24.Tag = "red" Then
            GAN24.Image = green.Image
            GAN24.Tag = "green"
            Exit Sub
        End If
        If GAN24.Tag = "green" Then
            GAN24.Image = gray.Image
            GAN24.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN25_Click(sender As Object, e As EventArgs) Handles GAN25.Click
        If GAN25.Tag = "gray" Then
            GAN25.Image = red.Image
            GAN25.Tag = "red"
            Exit Sub
        End If
        If GAN25.Tag = "red" Then
            GAN25.Image = green.Image
            GAN25.Tag = "green"
            Exit Sub
        End If
        If GAN25.Tag = "green" Then
            GAN25.Image = gray.Image
            GAN25.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' After a click, GAN26.Tag always names the image just assigned, provided it held one of the
    ''' three words beforehand. Each branch writes a matching pair, for example green's Image with
    ''' the Tag "green".
    ''' </summary>
    Private Sub GAN26_Click(sender As Object, e As EventArgs) Handles GAN26.Click
        If GAN26.Tag = "gray" Then
            GAN26.Image = red.Image
            GAN26.Tag = "red"
            Exit Sub
        End If
        If GAN26.Tag = "red" Then
            GAN26.Image = green.Image
            GAN26.Tag = "green"
            Exit Sub
        End If
        If GAN26.Tag = "green" Then
            GAN26.Image = gray.Image
            GAN26.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN27_Click(sender As Object, e As EventArgs) Handles GAN27.Click
        If GAN27.Tag = "gray" Then
            GAN27.Image = red.Image
            GAN27.Tag = "red"
            Exit Sub
        End If
        If GAN27.Tag = "red" Then
            GAN27.Image = green.Image
            GAN27.Tag = "green"
            Exit Sub
        End If
        If GAN27.Tag = "green" Then
            GAN27.Image = gray.Image
            GAN27.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GAN28_Click(sender As Object, e As EventArgs) Handles GAN28.Click
        If GAN28.Tag = "gray" Then
            GAN28.Image = red.Image
            GAN28.Tag = "red"
            Exit Sub
        End If
        If GAN28.Tag = "red" Then
            GAN28.Image = green.Image
            GAN28.Tag = "green"
            Exit Sub
        End If
        If GAN28.Tag = "green" Then
            GAN28.Image = gray.Image
            GAN28.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The HMG controls use the same three Tag words and the same red, green and gray sources as
    ''' the GAN controls. A given Tag value means the same step in both groups.
    ''' </summary>
    Private Sub HMG1_Click(sender As Object, e As EventArgs) Handles HMG1.Click
        If HMG1.Tag = "gray" Then
            HMG1.Image = red.Image
            HMG1.Tag = "red"
            Exit Sub
        End If
        If HMG1.Tag = "red" Then
            HMG1.Image = green.Image
            HMG1.Tag = "green"
            Exit Sub
        End If
        If HMG1.Tag = "green" Then
            HMG1.Image = gray.Image
            HMG1.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG2_Click(sender As Object, e As EventArgs) Handles HMG2.Click
        If HMG2.Tag = "gray" Then
            HMG2.Image = red.Image
            HMG2.Tag = "red"
            Exit Sub
        End If
        If HMG2.Tag = "red" Then
            HMG2.Image = green.Image
            HMG2.Tag = "green"
            Exit Sub
        End If
        If HMG2.Tag = "green" Then
            HMG2.Image = gray.Image
            HMG2.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG3_Click(sender As Object, e As EventArgs) Handles HMG3.Click
        If HMG3.Tag = "gray" Then
            HMG3.Image = red.Image
            HMG3.Tag = "red"
            Exit Sub
        End If
        If HMG3.Tag = "red" Then
            HMG3.Image = green.Image
            HMG3.Tag = "green"
            Exit Sub
        End If
        If HMG3.Tag = "green" Then
            HMG3.Image = gray.Image
            HMG3.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Traced from an unchanged "gray" Tag, two clicks pass through "red" to "green". A third click
    ''' wraps HMG4 to "gray", matching the GAN toggles click for click.
    ''' </summary>
    Private Sub HMG4_Click(sender As Object, e As EventArgs) Handles HMG4.Click
        If HMG4.Tag = "gray" Then
            HMG4.Image = red.Image
            HMG4.Tag = "red"
            Exit Sub
        End If
        If HMG4.Tag = "red" Then
            HMG4.Image = green.Image
            HMG4.Tag = "green"
            Exit Sub
        End If
        If HMG4.Tag = "green" Then
            HMG4.Image = gray.Image
            HMG4.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG5_Click(sender As Object, e As EventArgs) Handles HMG5.Click
        If HMG5.Tag = "gray" Then
            HMG5.Image = red.Image
            HMG5.Tag = "red"
            Exit Sub
        End If
        If HMG5.Tag = "red" Then
            HMG5.Image = green.Image
            HMG5.Tag = "green"
            Exit Sub
        End If
        If HMG5.Tag = "green" Then
            HMG5.Image = gray.Image
            HMG5.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG6_Click(sender As Object, e As EventArgs) Handles HMG6.Click
        If HMG6.Tag = "gray" Then
            HMG6.Image = red.Image
            HMG6.Tag = "red"
            Exit Sub
        End If
        If HMG6.Tag = "red" Then
            HMG6.Image = green.Image
            HMG6.Tag = "green"
            Exit Sub
        End If
        If HMG6.Tag = "green" Then
            HMG6.Image = gray.Image
            HMG6.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' To learn HMG7's step, read its Tag word. The Image only mirrors one of the three source
    ''' controls and carries no word of its own.
    ''' </summary>
    Private Sub HMG7_Click(sender As Object, e As EventArgs) Handles HMG7.Click
        If HMG7.Tag = "gray" Then
            HMG7.Image = red.Image
            HMG7.Tag = "red"
            Exit Sub
        End If
        If HMG7.Tag = "red" Then
            HMG7.Image = green.Image
            HMG7.Tag = "green"
            Exit Sub
        End If
        If HMG7.Tag = "green" Then
            HMG7.Image = gray.Image
            HMG7.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG8_Click(sender As Object, e As EventArgs) Handles HMG8.Click
        If HMG8.Tag = "gray" Then
            HMG8.Image = red.Image
            HMG8.Tag = "red"
            Exit Sub
        End If
        If HMG8.Tag = "red" Then
            HMG8.Image = green.Image
            HMG8.Tag = "green"
            Exit Sub
        End If
        If HMG8.Tag = "green" Then
            HMG8.Image = gray.Image
            HMG8.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG9_Click(sender As Object, e As EventArgs) Handles HMG9.Click
        If HMG9.Tag = "gray" Then
            HMG9.Image = red.Image
            HMG9.Tag = "red"
            Exit Sub
        End If
        If HMG9.Tag = "red" Then
            HMG9.Image = green.Image
            HMG9.Tag = "green"
            Exit Sub
        End If
        If HMG9.Tag = "green" Then
            HMG9.Image = gray.Image
            HMG9.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG10_Click(sender As Object, e As EventArgs) Handles HMG10.Click
        If HMG10.Tag = "gray" Then
            HMG10.Image = red.Image
            HMG10.Tag = "red"
            Exit Sub
        End If
        If HMG10.Tag = "red" Then
            HMG10.Image = green.Image
            HMG10.Tag = "green"
            Exit Sub
        End If
        If HMG10.Tag = "green" Then
            HMG10.Image = gray.Image
            HMG10.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' A Tag spelled differently from "gray", "red" or "green" matches no branch. HMG11 would then
    ''' stay frozen on whatever Image it already shows, however often it is clicked.
    ''' </summary>
    Private Sub HMG11_Click(sender As Object, e As EventArgs) Handles HMG11.Click
        If HMG11.Tag = "gray" Then
            HMG11.Image = red.Image
            HMG11.Tag = "red"
            Exit Sub
        End If
        If HMG11.Tag = "red" Then
            HMG11.Image = green.Image
            HMG11.Tag = "green"
            Exit Sub
        End If
        If HMG11.Tag = "green" Then
            HMG11.Image = gray.Image
            HMG11.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG12_Click(sender As Object, e As EventArgs) Handles HMG12.Click
        If HMG12.Tag = "gray" Then
            HMG12.Image = red.Image
            HMG12.Tag = "red"
            Exit Sub
        End If
        If HMG12.Tag = "red" Then
            HMG12.Image = green.Image
            HMG12.Tag = "green"
            Exit Sub
        End If
        If HMG12.Tag = "green" Then
            HMG12.Image = gray.Image
            HMG12.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG13_Click(sender As Object, e As EventArgs) Handles HMG13.Click
        If HMG13.Tag = "gray" Then
            HMG13.Image = red.Image
            HMG13.Tag = "red"
            Exit Sub
        End If
        If HMG13.Tag = "red" Then
            HMG13.Image = green.Image
            HMG13.Tag = "green"
            Exit Sub
        End If
        If HMG13.Tag = "green" Then
            HMG13.Image = gray.Image
            HMG13.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub HMG14_Click(sender As Object, e As EventArgs) Handles HMG14.Click
        If HMG14.Tag = "gray" Then
            HMG14.Image = red.Image
            HMG14.Tag = "red"
            Exit Sub
        End If
        If HMG14.Tag = "red" Then
            HMG14.Image = green.Image
            HMG14.Tag = "green"
            Exit Sub
        End If
        If HMG14.Tag = "green" Then
            HMG14.Image = gray.Image
            HMG14.Tag = "gray"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' HMG15 is the last toggle handled here. Like the others, it needs a valid starting Tag, moves
    ''' by exactly one step per click, and returns to its starting state after every third click.
    ''' </summary>
    Private Sub HMG15_Click(sender As Object, e As EventArgs) Handles HMG15.Click
        If HMG15.Tag = "gray" Then
            HMG15.Image = red.Image
            HMG15.Tag = "red"
            Exit Sub
        End If
        If HMG15.Tag = "red" Then
            HMG15.Image = green.Image
            HMG15.Tag = "green"
            Exit Sub
        End If
        If HMG15.Tag = "green" Then
            HMG15.Image = gray.Image
            HMG15.Tag = "gray"
            Exit Sub
        End If
    End Sub


End Class
