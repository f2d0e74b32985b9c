''' <summary>
''' Layout comes from Form20.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form20

End Class
