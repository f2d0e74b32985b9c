''' <summary>
''' Layout comes from Form44.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form44

End Class
