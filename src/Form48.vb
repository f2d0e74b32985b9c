''' <summary>
''' Layout comes from Form48.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form48

End Class
