' Fills in a new Person either through a named variable or through a With block.
Namespace WithExample
Public Class WithExample
    Sub ExampleWithoutWith()
        Dim p As New Person
        p.FirstName = "Fu"
        p.LastName = "Bar"
        p.Age = 50
    End Sub

    Sub ExampleUsingWith()
        ' The With block works on an unnamed instance.
        With New Person
            .FirstName = "Fu"
            .LastName = "Bar"
            .Age = 50
        End With
    End Sub
End Class
End Namespace
