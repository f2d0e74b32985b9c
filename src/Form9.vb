''' <summary>
''' Declares an empty public class that holds no state and defines no behavior.
''' </summary>
Public Class Form9

End Class
