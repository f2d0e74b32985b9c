''' <summary>
''' Layout comes from Form43.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form43

End Class
