<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.test = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.test2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown102 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown103 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "Appointment"
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 0
        '
        'test
        '
        Me.test.Text = ""
        Me.test.Location = New System.Drawing.Point(140, 12)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(300, 22)
        Me.test.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Text = "Reminder"
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 2
        '
        'test2
        '
        Me.test2.Enabled = False
        Me.test2.Text = ""
        Me.test2.Location = New System.Drawing.Point(140, 46)
        Me.test2.Name = "test2"
        Me.test2.Size = New System.Drawing.Size(300, 22)
        Me.test2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Text = "Date"
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 4
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(140, 80)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(300, 22)
        Me.DateTimePicker1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Text = "Hour : minute"
        Me.Label4.Location = New System.Drawing.Point(12, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 6
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown102.Location = New System.Drawing.Point(140, 114)
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown102.TabIndex = 7
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown103.Location = New System.Drawing.Point(210, 114)
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown103.TabIndex = 8
        '
        'RadioButton2
        '
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Text = "Second date"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Location = New System.Drawing.Point(140, 146)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(300, 24)
        Me.RadioButton2.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Text = "Schedule"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(140, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 30)
        Me.Button1.TabIndex = 10
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 225)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.NumericUpDown103)
        Me.Controls.Add(Me.NumericUpDown102)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.test2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.test)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form11"
        Me.Text = "Schedule an appointment"
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents test As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents test2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown102 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown103 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
