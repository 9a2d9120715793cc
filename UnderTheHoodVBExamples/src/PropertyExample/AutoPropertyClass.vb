' Exposes a text and a number value as auto-implemented properties with implicit backing fields.
Namespace PropertyExample
Public Class AutoPropertyClass
    Public Property Text As String
    Public Property Number As Integer
End Class
End Namespace
