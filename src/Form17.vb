''' <summary>
''' Layout comes from Form17.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form17

End Class
