' Declares member-less Friend classes under the Microsoft, Windows and Word namespaces, usable
' only within this assembly.
Namespace Microsoft
Friend Class Office

End Class

Friend Class VisualBasic

End Class
End Namespace

Namespace Windows
Friend Class Forms

End Class
End Namespace

Namespace Word
Friend Class Application

End Class

Friend Class Document

End Class
End Namespace
