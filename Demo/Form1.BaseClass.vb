Namespace Demo
Partial Public Class Form1
    Inherits Form

End Class
End Namespace
