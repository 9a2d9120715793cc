Namespace AnonymousTypeExamples
''' <summary>
''' NickName takes the place of FirstName, so these objects are of a different anonymous type from
''' the formal factory's, and the bound grid shows a NickName column instead.
''' </summary>
Public Class NickNamePeopleFactory
    Implements IPeopleFactory

    Public Function GeneratePeople() As System.Collections.IList Implements IPeopleFactory.GeneratePeople
        Dim people As IList = New ArrayList
        people.Add(New With {.NickName = "Bob", .LastName = "Smith"})
        people.Add(New With {.NickName = "Bill", .LastName = "Jones"})
        people.Add(New With {.NickName = "Liz", .LastName = "Brown"})
        'Return the people
        Return people
    End Function
End Class
End Namespace
