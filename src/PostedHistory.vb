Public Class PostedHistory
End Class
