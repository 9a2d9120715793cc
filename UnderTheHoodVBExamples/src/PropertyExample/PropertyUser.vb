' Sets "Hello" and 42, then reads them back, on each of three classes: via auto-properties,
' explicit properties, and get_/set_ methods.
Namespace PropertyExample
Public Class PropertyUser
    Sub UseTheAutoProperties()
        Dim obj As New AutoPropertyClass
        obj.Text = "Hello"
        obj.Number = 42

        Dim s = obj.Text
        Dim i = obj.Number
    End Sub

    Sub UseTheProperties()
        Dim obj As New PropertyClass
        obj.Text = "Hello"
        obj.Number = 42

        Dim s = obj.Text
        Dim i = obj.Number
    End Sub

    Sub UseTheFunctions()
        Dim obj As New GetterSetterClass
        obj.set_Text("Hello")
        obj.set_Number(42)

        Dim s = obj.get_Text
        Dim i = obj.get_Number
    End Sub
End Class
End Namespace
