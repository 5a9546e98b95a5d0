Public Class FormMain

End Class
