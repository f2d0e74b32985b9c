''' <summary>
''' Layout comes from Form10.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form10

End Class
