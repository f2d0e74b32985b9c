''' <summary>
''' Layout comes from Form14.Designer.vb; the chart only shows this window.
''' </summary>
Public Class Form14

End Class
