' Declares a single factory contract whose implementations return a non-generic IList.
Namespace AnonymousTypeExamples
Public Interface IPeopleFactory
    Function GeneratePeople() As IList
End Interface
End Namespace
