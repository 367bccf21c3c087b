' Declares the class Form6 inside this namespace, with no members or behavior here.
Namespace WindowsApplication1
Public Class Form6

End Class
End Namespace
