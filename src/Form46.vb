''' <summary>
''' Layout comes from Form46.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form46

End Class
