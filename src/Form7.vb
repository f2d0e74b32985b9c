''' <summary>
''' Layout comes from Form7.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form7

End Class
