Namespace AnonymousTypeExamples
Public Class FormalNamePeopleFactory
    Implements IPeopleFactory

    Public Function GeneratePeople() As System.Collections.IList Implements IPeopleFactory.GeneratePeople
        Dim people As IList = New ArrayList
        ' The three New With expressions name the same properties in the same order, so they
        ' share one anonymous type.
        people.Add(New With {.FirstName = "Robert", .LastName = "Smith"})
        people.Add(New With {.FirstName = "William", .LastName = "Jones"})
        people.Add(New With {.FirstName = "Elizabeth", .LastName = "Brown"})
        'Return the people
        Return people
    End Function
End Class
End Namespace
