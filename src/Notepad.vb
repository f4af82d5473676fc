Public Class Notepad

End Class
