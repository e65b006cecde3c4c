Public Class DataEntry
End Class
