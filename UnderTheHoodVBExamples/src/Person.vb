''' <summary>
''' Holds a person's first name, last name and age as auto-properties.
''' </summary>
Public Class Person
    Public Property FirstName As String
    Public Property LastName As String
    Public Property Age As Integer
End Class
