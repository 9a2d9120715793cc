Public Class EmitTests
    Inherits FormTest

    <Theory>
    <InlineData("ExecuteILMethod", False)>
    <InlineData("ExecuteILMethod", True)>
    <InlineData("ExecuteExpressionTreeMethod", False)>
    <InlineData("ExecuteExpressionTreeMethod", True)>
    Sub EmitWindowWritesWhatDynamicTypeWrites(methodName As String, throwEx As Boolean)
        ' The stack trace comes last and differs between the two types.
        Dim expected = DynamicTypeTests.Write(methodName, throwEx).Take(If(throwEx, 4, 3)).ToList()

        Dim emitForm As New EmitForm(methodName)
        ' The other button first: each click shows only its own lines.
        Click(emitForm, If(throwEx, "btnEmit", "btnEmitException"))
        Click(emitForm, If(throwEx, "btnEmitException", "btnEmit"))
        Dim lines = Find(Of TextBox)(emitForm, "txtEmit").Text.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)

        Assert.Equal(expected, lines.Take(expected.Count))
        Assert.Equal(throwEx, lines.Skip(expected.Count).Any(Function(l) l.Contains("DynamicType." & methodName)))
    End Sub
End Class
