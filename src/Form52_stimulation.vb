' Extends the Windows Forms form Form52 and attaches a handler to RadioButton12's CheckedChanged
' event.
Imports System.Math
Imports System.Data.OleDb

Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged

    End Sub

End Class
