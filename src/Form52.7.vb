Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cycles this marker one step per click: gray to red, red to green, green back to gray. The
    ''' Tag string holds the stored state and the Image only mirrors it, so each branch sets both.
    ''' Setting one without the other would leave the picture and the saved state disagreeing. Every
    ''' HMG and FSH handler in this form repeats this pattern for its own control.
    ''' </summary>
    Private Sub HMG16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG16.Click
        ' Tag is an Object, so comparing it to a string relies on late-bound comparison under
        ' Option Strict Off. A Tag of Nothing, or any text other than "gray", "red" or "green",
        ' matches no branch. The click then changes nothing, so each marker must already hold one
        ' of those three tags.
        If HMG16.Tag = "gray" Then
            ' The gray, red and green controls supply the images for every marker in both series.
            ' If their Image is not set, the marker is given no picture while its Tag still
            ' advances.
            HMG16.Image = red.Image
            ' The Tag is written after the Image, so by the time the state reads "red" the marker
            ' already shows the red picture.
            HMG16.Tag = "red"
        ElseIf HMG16.Tag = "red" Then
            ' Because the chain uses ElseIf, the "red" test is not reached in the same click that
            ' just set the Tag to "red", so one click moves exactly one step.
            HMG16.Image = green.Image
            ' With three separate If blocks instead of ElseIf, a gray marker would pass through
            ' red and green and land back on gray within a single click, looking unchanged.
            HMG16.Tag = "green"
        ElseIf HMG16.Tag = "green" Then
            ' Green wraps back to gray instead of stopping, so the cycle has no end state.
            ' Starting from gray, clicks one, two and three give red, green and gray.
            HMG16.Image = gray.Image
            ' After n clicks from gray the state follows n mod 3, where 0 is gray, 1 is red and 2
            ' is green. Seven clicks give 7 mod 3 = 1, so the marker shows red.
            HMG16.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Same cycle as HMG16, applied to HMG17. The Handles clause and every reference in the body
    ''' must name the same control; otherwise a click on one marker changes another.
    ''' </summary>
    Private Sub HMG17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG17.Click
        ' Each test compares the whole Tag text exactly. A Tag of "gray " with a trailing space
        ' fails all three tests, and so does "Gray" under the default binary Option Compare.
        If HMG17.Tag = "gray" Then
            HMG17.Image = red.Image
            HMG17.Tag = "red"
        ElseIf HMG17.Tag = "red" Then
            ' A marker that starts at red skips gray on its first pass: clicks one, two and three
            ' give green, gray and red.
            HMG17.Image = green.Image
            HMG17.Tag = "green"
        ElseIf HMG17.Tag = "green" Then
            ' A numeric Tag would make the late-bound test try to read "gray" as a number and
            ' throw, instead of falling through, so the Tag must hold text.
            HMG17.Image = gray.Image
            HMG17.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' HMG18 reads and writes only its own Tag and Image plus the three source images. Clicking it
    ''' leaves HMG16, HMG17 and every FSH marker unchanged.
    ''' </summary>
    Private Sub HMG18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG18.Click
        ' A Tag set to "green" before the first click makes that click turn HMG18 gray, not red,
        ' because the chain starts from whatever state the Tag holds.
        If HMG18.Tag = "gray" Then
            HMG18.Image = red.Image
            HMG18.Tag = "red"
        ElseIf HMG18.Tag = "red" Then
            HMG18.Image = green.Image
            HMG18.Tag = "green"
        ElseIf HMG18.Tag = "green" Then
            HMG18.Image = gray.Image
            HMG18.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause compiles only while HMG19 is a WithEvents field of Form52. Renaming or
    ''' deleting the control in the designer breaks this line.
    ''' </summary>
    Private Sub HMG19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG19.Click
        ' WinForms raises Click on the UI thread one event at a time, so the test and the two
        ' writes for HMG19 never interleave with another click.
        If HMG19.Tag = "gray" Then
            HMG19.Image = red.Image
            HMG19.Tag = "red"
        ElseIf HMG19.Tag = "red" Then
            HMG19.Image = green.Image
            HMG19.Tag = "green"
        ElseIf HMG19.Tag = "green" Then
            HMG19.Image = gray.Image
            HMG19.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Five clicks on HMG20 from gray give 5 mod 3 = 2, which leaves it green.
    ''' </summary>
    Private Sub HMG20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG20.Click
        If HMG20.Tag = "gray" Then
            HMG20.Image = red.Image
            HMG20.Tag = "red"
        ElseIf HMG20.Tag = "red" Then
            HMG20.Image = green.Image
            HMG20.Tag = "green"
        ElseIf HMG20.Tag = "green" Then
            HMG20.Image = gray.Image
            HMG20.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The tests run in the order gray, red, green. A Tag holds one value, so at most one branch
    ''' runs for HMG21 per click.
    ''' </summary>
    Private Sub HMG21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG21.Click
        If HMG21.Tag = "gray" Then
            HMG21.Image = red.Image
            HMG21.Tag = "red"
        ElseIf HMG21.Tag = "red" Then
            HMG21.Image = green.Image
            HMG21.Tag = "green"
        ElseIf HMG21.Tag = "green" Then
            HMG21.Image = gray.Image
            HMG21.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Starting from red, two clicks turn HMG22 green and then gray, and a third click returns it
    ''' to red.
    ''' </summary>
    Private Sub HMG22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG22.Click
        If HMG22.Tag = "gray" Then
            HMG22.Image = red.Image
            HMG22.Tag = "red"
        ElseIf HMG22.Tag = "red" Then
            HMG22.Image = green.Image
            HMG22.Tag = "green"
        ElseIf HMG22.Tag = "green" Then
            HMG22.Image = gray.Image
            HMG22.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Only the Tag decides the next step. If HMG23's Image were changed elsewhere without its Tag,
    ''' the next click would still follow the Tag and then overwrite the picture.
    ''' </summary>
    Private Sub HMG23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG23.Click
        If HMG23.Tag = "gray" Then
            HMG23.Image = red.Image
            HMG23.Tag = "red"
        ElseIf HMG23.Tag = "red" Then
            HMG23.Image = green.Image
            HMG23.Tag = "green"
        ElseIf HMG23.Tag = "green" Then
            HMG23.Image = gray.Image
            HMG23.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The handler offers no direct reset. Bringing HMG24 back to gray takes one click from green
    ''' or two from red.
    ''' </summary>
    Private Sub HMG24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG24.Click
        If HMG24.Tag = "gray" Then
            HMG24.Image = red.Image
            HMG24.Tag = "red"
        ElseIf HMG24.Tag = "red" Then
            HMG24.Image = green.Image
            HMG24.Tag = "green"
        ElseIf HMG24.Tag = "green" Then
            HMG24.Image = gray.Image
            HMG24.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The three branches differ only in which source control's Image is copied and which name is
    ''' stored. The order gray, red, green fixes which colour follows which.
    ''' </summary>
    Private Sub HMG25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG25.Click
        If HMG25.Tag = "gray" Then
            HMG25.Image = red.Image
            HMG25.Tag = "red"
        ElseIf HMG25.Tag = "red" Then
            HMG25.Image = green.Image
            HMG25.Tag = "green"
        ElseIf HMG25.Tag = "green" Then
            HMG25.Image = gray.Image
            HMG25.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Three clicks on HMG26 return it to the state it started in, whatever that state was, because
    ''' the cycle has exactly three members.
    ''' </summary>
    Private Sub HMG26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG26.Click
        If HMG26.Tag = "gray" Then
            HMG26.Image = red.Image
            HMG26.Tag = "red"
        ElseIf HMG26.Tag = "red" Then
            HMG26.Image = green.Image
            HMG26.Tag = "green"
        ElseIf HMG26.Tag = "green" Then
            HMG26.Image = gray.Image
            HMG26.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' A Tag of Nothing on HMG27 fails every comparison without raising an error, so the marker
    ''' stays inert until a valid name is stored.
    ''' </summary>
    Private Sub HMG27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG27.Click
        If HMG27.Tag = "gray" Then
            HMG27.Image = red.Image
            HMG27.Tag = "red"
        ElseIf HMG27.Tag = "red" Then
            HMG27.Image = green.Image
            HMG27.Tag = "green"
        ElseIf HMG27.Tag = "green" Then
            HMG27.Image = gray.Image
            HMG27.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' HMG28 uses the same state names as the FSH handlers below, so a state read from any marker
    ''' in either series means the same colour.
    ''' </summary>
    Private Sub HMG28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HMG28.Click
        If HMG28.Tag = "gray" Then
            HMG28.Image = red.Image
            HMG28.Tag = "red"
        ElseIf HMG28.Tag = "red" Then
            HMG28.Image = green.Image
            HMG28.Tag = "green"
        ElseIf HMG28.Tag = "green" Then
            HMG28.Image = gray.Image
            HMG28.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The FSH series uses the same three states, names and image sources as the HMG series. Any
    ''' change to the cycle order or the state names has to be made in every handler of both series,
    ''' or markers in the two series stop agreeing.
    ''' </summary>
    Private Sub FSH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH1.Click
        ' FSH markers compare the same lowercase strings as HMG markers, so a Tag copied from an
        ' HMG marker is also a valid FSH state.
        If FSH1.Tag = "gray" Then
            FSH1.Image = red.Image
            FSH1.Tag = "red"
        ElseIf FSH1.Tag = "red" Then
            FSH1.Image = green.Image
            FSH1.Tag = "green"
        ElseIf FSH1.Tag = "green" Then
            FSH1.Image = gray.Image
            FSH1.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH2 starts its cycle from whatever Tag it holds. If it starts red, four clicks give 4 mod 3
    ''' = 1 step past red twice over, which is green.
    ''' </summary>
    Private Sub FSH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH2.Click
        If FSH2.Tag = "gray" Then
            FSH2.Image = red.Image
            FSH2.Tag = "red"
        ElseIf FSH2.Tag = "red" Then
            FSH2.Image = green.Image
            FSH2.Tag = "green"
        ElseIf FSH2.Tag = "green" Then
            FSH2.Image = gray.Image
            FSH2.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Clicking FSH3 never reads or writes the sender argument. The control is named directly, so
    ''' the handler acts on FSH3 even if the Handles clause listed another control.
    ''' </summary>
    Private Sub FSH3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH3.Click
        If FSH3.Tag = "gray" Then
            FSH3.Image = red.Image
            FSH3.Tag = "red"
        ElseIf FSH3.Tag = "red" Then
            FSH3.Image = green.Image
            FSH3.Tag = "green"
        ElseIf FSH3.Tag = "green" Then
            FSH3.Image = gray.Image
            FSH3.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Each branch on FSH4 writes exactly two properties. Any extra state added later must be
    ''' written in all three branches to stay in step.
    ''' </summary>
    Private Sub FSH4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH4.Click
        If FSH4.Tag = "gray" Then
            FSH4.Image = red.Image
            FSH4.Tag = "red"
        ElseIf FSH4.Tag = "red" Then
            FSH4.Image = green.Image
            FSH4.Tag = "green"
        ElseIf FSH4.Tag = "green" Then
            FSH4.Image = gray.Image
            FSH4.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Starting gray, FSH5 shows red after one click, green after two and gray after three.
    ''' </summary>
    Private Sub FSH5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH5.Click
        If FSH5.Tag = "gray" Then
            FSH5.Image = red.Image
            FSH5.Tag = "red"
        ElseIf FSH5.Tag = "red" Then
            FSH5.Image = green.Image
            FSH5.Tag = "green"
        ElseIf FSH5.Tag = "green" Then
            FSH5.Image = gray.Image
            FSH5.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Because Image and Tag are set on the same marker in one branch, a repaint after this handler
    ''' returns shows a picture that matches the stored name.
    ''' </summary>
    Private Sub FSH6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH6.Click
        If FSH6.Tag = "gray" Then
            FSH6.Image = red.Image
            FSH6.Tag = "red"
        ElseIf FSH6.Tag = "red" Then
            FSH6.Image = green.Image
            FSH6.Tag = "green"
        ElseIf FSH6.Tag = "green" Then
            FSH6.Image = gray.Image
            FSH6.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH7 changes only when its Tag is one of the three names. A designer-set Tag in another
    ''' language or spelling leaves it unresponsive.
    ''' </summary>
    Private Sub FSH7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH7.Click
        If FSH7.Tag = "gray" Then
            FSH7.Image = red.Image
            FSH7.Tag = "red"
        ElseIf FSH7.Tag = "red" Then
            FSH7.Image = green.Image
            FSH7.Tag = "green"
        ElseIf FSH7.Tag = "green" Then
            FSH7.Image = gray.Image
            FSH7.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Two clicks from green leave FSH8 red: the first wraps it to gray and the second moves it to
    ''' red.
    ''' </summary>
    Private Sub FSH8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH8.Click
        If FSH8.Tag = "gray" Then
            FSH8.Image = red.Image
            FSH8.Tag = "red"
        ElseIf FSH8.Tag = "red" Then
            FSH8.Image = green.Image
            FSH8.Tag = "green"
        ElseIf FSH8.Tag = "green" Then
            FSH8.Image = gray.Image
            FSH8.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The branch for FSH9 is chosen by the Tag before any write happens, so the new value assigned
    ''' inside a branch cannot select a second branch.
    ''' </summary>
    Private Sub FSH9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH9.Click
        If FSH9.Tag = "gray" Then
            FSH9.Image = red.Image
            FSH9.Tag = "red"
        ElseIf FSH9.Tag = "red" Then
            FSH9.Image = green.Image
            FSH9.Tag = "green"
        ElseIf FSH9.Tag = "green" Then
            FSH9.Image = gray.Image
            FSH9.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH10 shares no variables with other handlers. Its whole state lives in its own Tag, so the
    ''' form needs no extra field per marker.
    ''' </summary>
    Private Sub FSH10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH10.Click
        If FSH10.Tag = "gray" Then
            FSH10.Image = red.Image
            FSH10.Tag = "red"
        ElseIf FSH10.Tag = "red" Then
            FSH10.Image = green.Image
            FSH10.Tag = "green"
        ElseIf FSH10.Tag = "green" Then
            FSH10.Image = gray.Image
            FSH10.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Ten clicks on FSH11 from gray give 10 mod 3 = 1, so it ends red.
    ''' </summary>
    Private Sub FSH11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH11.Click
        If FSH11.Tag = "gray" Then
            FSH11.Image = red.Image
            FSH11.Tag = "red"
        ElseIf FSH11.Tag = "red" Then
            FSH11.Image = green.Image
            FSH11.Tag = "green"
        ElseIf FSH11.Tag = "green" Then
            FSH11.Image = gray.Image
            FSH11.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The source controls gray, red and green are read on every click, so replacing their Image at
    ''' run time changes what FSH12 shows from its next click on.
    ''' </summary>
    Private Sub FSH12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH12.Click
        If FSH12.Tag = "gray" Then
            FSH12.Image = red.Image
            FSH12.Tag = "red"
        ElseIf FSH12.Tag = "red" Then
            FSH12.Image = green.Image
            FSH12.Tag = "green"
        ElseIf FSH12.Tag = "green" Then
            FSH12.Image = gray.Image
            FSH12.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH13 moves exactly one step per Click event, so a double-click that raises two Click events
    ''' advances it two steps.
    ''' </summary>
    Private Sub FSH13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH13.Click
        If FSH13.Tag = "gray" Then
            FSH13.Image = red.Image
            FSH13.Tag = "red"
        ElseIf FSH13.Tag = "red" Then
            FSH13.Image = green.Image
            FSH13.Tag = "green"
        ElseIf FSH13.Tag = "green" Then
            FSH13.Image = gray.Image
            FSH13.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The Tag value is the only input this handler reads from FSH14 itself. Its current Image
    ''' plays no part in choosing the branch.
    ''' </summary>
    Private Sub FSH14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH14.Click
        If FSH14.Tag = "gray" Then
            FSH14.Image = red.Image
            FSH14.Tag = "red"
        ElseIf FSH14.Tag = "red" Then
            FSH14.Image = green.Image
            FSH14.Tag = "green"
        ElseIf FSH14.Tag = "green" Then
            FSH14.Image = gray.Image
            FSH14.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Starting from red, FSH15 returns to red after three clicks and is gray after two.
    ''' </summary>
    Private Sub FSH15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH15.Click
        If FSH15.Tag = "gray" Then
            FSH15.Image = red.Image
            FSH15.Tag = "red"
        ElseIf FSH15.Tag = "red" Then
            FSH15.Image = green.Image
            FSH15.Tag = "green"
        ElseIf FSH15.Tag = "green" Then
            FSH15.Image = gray.Image
            FSH15.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to FSH16 alone. Moving the clause to another control
    ''' without editing the body makes clicks on that control change FSH16.
    ''' </summary>
    Private Sub FSH16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH16.Click
        If FSH16.Tag = "gray" Then
            FSH16.Image = red.Image
            FSH16.Tag = "red"
        ElseIf FSH16.Tag = "red" Then
            FSH16.Image = green.Image
            FSH16.Tag = "green"
        ElseIf FSH16.Tag = "green" Then
            FSH16.Image = gray.Image
            FSH16.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Eight clicks on FSH17 from gray give 8 mod 3 = 2, which leaves it green.
    ''' </summary>
    Private Sub FSH17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH17.Click
        If FSH17.Tag = "gray" Then
            FSH17.Image = red.Image
            FSH17.Tag = "red"
        ElseIf FSH17.Tag = "red" Then
            FSH17.Image = green.Image
            FSH17.Tag = "green"
        ElseIf FSH17.Tag = "green" Then
            FSH17.Image = gray.Image
            FSH17.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH18 keeps the same cycle direction as every other marker in this class: red always follows
    ''' gray and green always follows red.
    ''' </summary>
    Private Sub FSH18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH18.Click
        If FSH18.Tag = "gray" Then
            FSH18.Image = red.Image
            FSH18.Tag = "red"
        ElseIf FSH18.Tag = "red" Then
            FSH18.Image = green.Image
            FSH18.Tag = "green"
        ElseIf FSH18.Tag = "green" Then
            FSH18.Image = gray.Image
            FSH18.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' A green FSH19 becomes gray on the next click rather than staying green, since no branch
    ''' leaves the state unchanged.
    ''' </summary>
    Private Sub FSH19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH19.Click
        If FSH19.Tag = "gray" Then
            FSH19.Image = red.Image
            FSH19.Tag = "red"
        ElseIf FSH19.Tag = "red" Then
            FSH19.Image = green.Image
            FSH19.Tag = "green"
        ElseIf FSH19.Tag = "green" Then
            FSH19.Image = gray.Image
            FSH19.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Setting FSH20's Tag from code to one of the three names is enough to place it in that state
    ''' for clicking, though its Image changes only on the next click.
    ''' </summary>
    Private Sub FSH20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH20.Click
        If FSH20.Tag = "gray" Then
            FSH20.Image = red.Image
            FSH20.Tag = "red"
        ElseIf FSH20.Tag = "red" Then
            FSH20.Image = green.Image
            FSH20.Tag = "green"
        ElseIf FSH20.Tag = "green" Then
            FSH20.Image = gray.Image
            FSH20.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Six clicks on FSH21 from any valid state give 6 mod 3 = 0 net steps, leaving it where it
    ''' began.
    ''' </summary>
    Private Sub FSH21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH21.Click
        If FSH21.Tag = "gray" Then
            FSH21.Image = red.Image
            FSH21.Tag = "red"
        ElseIf FSH21.Tag = "red" Then
            FSH21.Image = green.Image
            FSH21.Tag = "green"
        ElseIf FSH21.Tag = "green" Then
            FSH21.Image = gray.Image
            FSH21.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH22 changes only through this handler's writes, so the Tag always holds the last value
    ''' written here unless other code assigns it.
    ''' </summary>
    Private Sub FSH22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH22.Click
        If FSH22.Tag = "gray" Then
            FSH22.Image = red.Image
            FSH22.Tag = "red"
        ElseIf FSH22.Tag = "red" Then
            FSH22.Image = green.Image
            FSH22.Tag = "green"
        ElseIf FSH22.Tag = "green" Then
            FSH22.Image = gray.Image
            FSH22.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' From gray, FSH23 needs two clicks to reach green, because red always comes between them.
    ''' </summary>
    Private Sub FSH23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH23.Click
        If FSH23.Tag = "gray" Then
            FSH23.Image = red.Image
            FSH23.Tag = "red"
        ElseIf FSH23.Tag = "red" Then
            FSH23.Image = green.Image
            FSH23.Tag = "green"
        ElseIf FSH23.Tag = "green" Then
            FSH23.Image = gray.Image
            FSH23.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' An exception while assigning FSH24's Image would stop the handler before the Tag is written,
    ''' leaving the stored state unchanged.
    ''' </summary>
    Private Sub FSH24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH24.Click
        If FSH24.Tag = "gray" Then
            FSH24.Image = red.Image
            FSH24.Tag = "red"
        ElseIf FSH24.Tag = "red" Then
            FSH24.Image = green.Image
            FSH24.Tag = "green"
        ElseIf FSH24.Tag = "green" Then
            FSH24.Image = gray.Image
            FSH24.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' Starting green, FSH25 is gray after one click, red after two and green again after three.
    ''' </summary>
    Private Sub FSH25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH25.Click
        If FSH25.Tag = "gray" Then
            FSH25.Image = red.Image
            FSH25.Tag = "red"
        ElseIf FSH25.Tag = "red" Then
            FSH25.Image = green.Image
            FSH25.Tag = "green"
        ElseIf FSH25.Tag = "green" Then
            FSH25.Image = gray.Image
            FSH25.Tag = "gray"
        End If
    End Sub

    ''' <summary>
    ''' FSH26 follows the same three-state cycle as every handler above. Its body must keep naming
    ''' FSH26 in all six assignments and three tests.
    ''' </summary>
    Private Sub FSH26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSH26.Click
        If FSH26.Tag = "gray" Then
            FSH26.Image = red.Image
            FSH26.Tag = "red"
        ElseIf FSH26.Tag = "red" Then
            FSH26.Image = green.Image
            FSH26.Tag = "green"
        ElseIf FSH26.Tag = "green" Then
            FSH26.Image = gray.Image
            FSH26.Tag = "gray"
        End If
    End Sub


End Class
