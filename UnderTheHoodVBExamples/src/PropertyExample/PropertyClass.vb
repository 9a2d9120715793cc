' Stores a text and a number value in private fields exposed by explicit properties whose Get and
' Set blocks read and write them directly, with no validation.
Namespace PropertyExample
Public Class PropertyClass
    Private _Text As String
    Private _Number As Integer

    Public Property Text() As String
        Get
            Return _Text
        End Get
        Set(value As String)
            _Text = value
        End Set
    End Property

    Public Property Number() As Integer
        Get
            Return _Number
        End Get
        Set(value As Integer)
            _Number = value
        End Set
    End Property
End Class
End Namespace
