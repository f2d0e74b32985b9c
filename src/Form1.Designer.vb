<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents contra_item As ComboBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents fav As ListBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Button9 As Button
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents Warning As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents infection_item As ComboBox
    Friend WithEvents pain_item As ComboBox
    Friend WithEvents menopause_item As ComboBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Button5 As Button
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents mylist As ListBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents General_item As ComboBox
    Friend WithEvents menopause As Button
    Friend WithEvents pain As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents urinary As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents General_list As ListBox
    Friend WithEvents Button4 As Button
    Friend WithEvents infertility As Button
    Friend WithEvents fibroid As Button
    Friend WithEvents contra As Button
    Friend WithEvents infect As Button
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents Mens As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Amenorrhea_list As ListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents International As ListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Local As ListBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Menstrual_item As ComboBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
End Class
