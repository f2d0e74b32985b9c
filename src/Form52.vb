' Declares the fields for one part of a Windows Forms window: check boxes, labels, numeric
' spinners, buttons, rich text boxes, combo boxes, a tab page, a group box and a timer, each
' declared WithEvents so Handles clauses in any part of the class can subscribe to them. It also
' keeps one private Boolean flag, read and written through the overridable Moveable property.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly. WithEvents makes
    ''' each field a property, so assigning a new control moves the Handles subscriptions from the
    ''' old instance to the new one.
    ''' </summary>
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label794 As System.Windows.Forms.Label
    Friend WithEvents Label793 As System.Windows.Forms.Label
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents Label789 As System.Windows.Forms.Label
    Friend WithEvents Label790 As System.Windows.Forms.Label
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents Label786 As System.Windows.Forms.Label
    Friend WithEvents Label787 As System.Windows.Forms.Label
    Friend WithEvents Label788 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown42 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label769 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label770 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown44 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label771 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown38 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label819 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown124 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown128 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown126 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox34 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox33 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label822 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox32 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label821 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox30 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label820 As System.Windows.Forms.Label
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Ctag and Ctag2 are NumericUpDown spinners despite their names, so their Value is a Decimal
    ''' held between Minimum and Maximum rather than text.
    ''' </summary>
    Friend WithEvents Ctag As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ctag2 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Timer3 is the Windows Forms timer, so its Tick handlers run on the UI thread and can update
    ''' these controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' cycleno is a Label, so any count shown in it is stored as its Text string and must be parsed
    ''' to be used as a number.
    ''' </summary>
    Friend WithEvents cycleno As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label824 As System.Windows.Forms.Label
    Friend WithEvents Label825 As System.Windows.Forms.Label
    ''' <summary>
    ''' A combo box with nothing chosen reports SelectedIndex as -1 and SelectedItem as Nothing, so
    ''' readers of these five boxes must handle that case.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' As a Boolean field with no initializer, bMoveable starts False, so Moveable reads False
    ''' until something sets it.
    ''' </summary>
    Private bMoveable As Boolean

    ''' <summary>
    ''' Being Overridable, a derived form can replace both accessors; the Get returns the field by
    ''' assigning to the property name.
    ''' </summary>
    Public Overridable Property Moveable() As Boolean
        Get
            Moveable = bMoveable
        End Get

        Set(ByVal Value As Boolean)
            ' Assigning the value already held skips the write, so only a real change from False
            ' to True, or back, reaches the next line.
            If (bMoveable <> Value) Then
                bMoveable = Value
            End If
        End Set
    End Property

End Class
