''' <summary>
''' Layout comes from Form47.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form47

End Class
