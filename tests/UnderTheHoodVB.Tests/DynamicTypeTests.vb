''' <summary>
''' Invokes each public method of the compiled DynamicType with a writer that collects lines, once
''' with each throw flag. Without a throw it expects exactly the entered, succeeded and leaving
''' lines; with a throw, the entered, failed and leaving lines, the exception message, and one more
''' line, the stack trace. EmitTests also uses Write.
''' </summary>
Public Class DynamicTypeTests
    <Theory>
    <InlineData("ExecuteILMethod", "Emit")>
    <InlineData("ExecuteExpressionTreeMethod", "Expression Tree")>
    Sub WritesItsLinesInOrderForBothThrowFlags(methodName As String, label As String)
        For Each throwEx In {False, True}
            Dim lines = Write(methodName, throwEx)
            Dim expected = If(throwEx,
                {"Entered " & label & " method.", label & " method finished unsuccessfully.",
                 "Leaving " & label & " method.", "Well, that's it for you!"},
                {"Entered " & label & " method.", label & " method finished successfully.",
                 "Leaving " & label & " method."})
            Assert.Equal(expected, lines.Take(expected.Length))
            Assert.Equal(expected.Length + If(throwEx, 1, 0), lines.Count)
        Next
    End Sub

    ' Runs the named DynamicType method and returns the lines that it wrote.
    Friend Shared Function Write(methodName As String, throwEx As Boolean) As List(Of String)
        Dim lines As New List(Of String)
        GetType(DynamicType).GetMethod(methodName).Invoke(Nothing, {New Action(Of String)(AddressOf lines.Add), throwEx})
        Return lines
    End Function
End Class
