''' <summary>
''' Layout comes from Form45.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form45

End Class
