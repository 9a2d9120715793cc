Imports System.IO
Imports UnderTheHoodVB.Examples

Public Class ExamplesTests
    <Fact>
    Sub EachSelectCaseFormFallsThroughToSomethingElse()
        Dim example As New SelectCaseExample()
        Dim output As New StringWriter()
        Dim standardOutput = Console.Out
        ' Console output goes into the writer so the three methods' lines can be compared; the
        ' finally puts standard output back even if a method throws.
        Console.SetOut(output)
        Try
            example.DoACase()
            example.DoATrueCase()
            example.DoAnIfThenElseIf()
        Finally
            Console.SetOut(standardOutput)
        End Try
        ' Each of the three forms writes one line, and every one has to take the else branch.
        Assert.Equal(Enumerable.Repeat("i is something else.", 3),
                     output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Sub PropertyAndWithExamplesRun()
        ' These calls only have to run without throwing; nothing is asserted.
        Dim propertyUser As New PropertyExample.PropertyUser()
        propertyUser.UseTheAutoProperties()
        propertyUser.UseTheProperties()
        propertyUser.UseTheFunctions()
        Dim withExample As New WithExample.WithExample()
        withExample.ExampleWithoutWith()
        withExample.ExampleUsingWith()
    End Sub
End Class
