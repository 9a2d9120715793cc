Namespace AnonymousTypeExamples
Public Class BuggedPeopleFactory
    Implements IPeopleFactory

    Public Function GeneratePeople() As System.Collections.IList Implements IPeopleFactory.GeneratePeople
        Dim people As IList = New ArrayList
        ' Properties not marked Key can be written, so the one instance is changed and added again:
        ' the list holds the same object three times, and every row shows the last person.
        Dim person = New With {.FirstName = "Robert", .LastName = "Smith"}
        people.Add(person)
        person.FirstName = "William"
        person.LastName = "Jones"
        people.Add(person)
        person.FirstName = "Elizabeth"
        person.LastName = "Brown"
        people.Add(person)
        'Return the people
        Return people
    End Function
End Class
End Namespace
