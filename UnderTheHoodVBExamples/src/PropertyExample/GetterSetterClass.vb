' Stores a text and a number value in private fields, reached only through plain get_ and set_
' methods instead of property syntax.
Namespace PropertyExample
Public Class GetterSetterClass
    Private _Text As String
    Private _Number As Integer

    Public Function get_Text() As String
        Return _Text
    End Function

    Public Sub set_Text(value As String)
        _Text = value
    End Sub


    Public Function get_Number() As Integer
        Return _Number
    End Function

    Public Sub set_Number(value As Integer)
        _Number = value
    End Sub
End Class
End Namespace
