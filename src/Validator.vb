Public Class Validator
End Class
