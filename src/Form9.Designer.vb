<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextBox27
        '
        Me.RichTextBox27.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox27.Font = New System.Drawing.Font("Century Gothic", 16.2!)
        Me.RichTextBox27.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox27.Size = New System.Drawing.Size(1249, 772)
        Me.RichTextBox27.TabIndex = 2550
        Me.RichTextBox27.Text = ""
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1273, 796)
        Me.Controls.Add(Me.RichTextBox27)
        Me.Name = "Form9"
        Me.Text = "Form9"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RichTextBox27 As System.Windows.Forms.RichTextBox
End Class
