Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Writes a book to its .bacc file and reads it back with the BinaryFormatter.
''' </summary>
Public Class Projectserializer
    Public Shared Sub Serialize(ByVal FilePath As String, ByVal Book As AccountsBook)
        Using Stream As New FileStream(FilePath, FileMode.Create)
            Dim Formatter As New BinaryFormatter
            Formatter.Serialize(Stream, Book)
        End Using
    End Sub

    Public Shared Function Deserialize(ByVal FilePath As String) As AccountsBook
        Using Stream As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
            Dim Formatter As New BinaryFormatter
            Return CType(Formatter.Deserialize(Stream), AccountsBook)
        End Using
    End Function
End Class
