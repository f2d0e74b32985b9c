''' <summary>
''' What a person does on a form, for the tests: an event raised as a click raises it, a button
''' pressed on the tab pages that hold it, and the message boxes that a job shows answered.
''' </summary>
Public Module UserActions

    ''' <summary>Raises a control's event (Click, DoubleClick, Load) as a person's action does.</summary>
    Public Sub Raise(control As Control, name As String)
        control.GetType().GetMethod("On" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                    Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Shows the control's form, after the window messages that earlier tests left (a closed
    ''' window's would keep a form disabled after a message box), with the tab pages that hold it.
    ''' </summary>
    Public Sub Reveal(control As Control)
        Application.DoEvents()
        control.FindForm().Show()
        Dim parent = control.Parent
        Do While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        Loop
    End Sub

    ''' <summary>Clicks a button where a person finds it.</summary>
    Public Sub Press(button As Button)
        Reveal(button)
        button.PerformClick()
    End Sub

    ''' <summary>Runs a job, closing each message box it shows; returns their captions.</summary>
    Public Function Answered(job As Action) As String
        Dim captions = ""
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       captions &= box.Text & ";"
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Dispose()
        End Try
        Return captions
    End Function

    ''' <summary>
    ''' Puts the text in the box and runs the fill; returns the box's text. A fill that goes on
    ''' changing the text is stopped as one that never ends.
    ''' </summary>
    Public Function Filled(box As RichTextBox, text As String, fill As Action) As String
        box.Text = text
        Dim changes = 0
        Dim guard As EventHandler = Sub()
                                        changes += 1
                                        If changes > 1000 Then Throw New TimeoutException("The fill never ends.")
                                    End Sub
        AddHandler box.TextChanged, guard
        Try
            fill()
        Finally
            RemoveHandler box.TextChanged, guard
        End Try
        Return box.Text
    End Function

End Module
