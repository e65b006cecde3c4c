''' <summary>
''' The ViewLarge grid form under its own name, with nothing added.
''' </summary>
Public Class Withdraw
    Inherits ViewLarge
End Class
