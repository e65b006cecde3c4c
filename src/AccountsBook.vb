Public Class AccountsBook
End Class
