Imports UnderTheHoodVB.Examples.AnonymousTypeExamples

Public Class AnonymousTypeForm

    Public Sub New(peopleFactory As IPeopleFactory)

        ' This call is required by the designer.
        InitializeComponent()

        ' The grid makes its columns from the properties of the anonymous type in the list.
        dgvPeople.DataSource = peopleFactory.GeneratePeople()
    End Sub
End Class
